/*
 * Finds the friction factor lambda at which f is zero, where f(λ) = K1·ln(K2/(Re·√λ) +
 * K3·roughness/diameter) − 1/√λ, using Newton steps with df as the slope. The iteration starts at
 * 1e-10, runs a fixed count of steps with no convergence test, and returns the last value. If the
 * log argument ever falls to zero or below, f throws IllegalStateException and the iteration
 * stops.
 */
namespace com.siemens.sui.pi.sc.flow.mass
{
	using java.lang;

    [IKVM.Attributes.SourceFile("LambdaIteration.java")]
	public class LambdaIteration : java.lang.Object
	{
		
		private const int MAX_ITERATIONS = 50;
		
		private const double K1 = - 0.87;
		
		private const double K2 = 2.51;
		
		private const double K3 = 0.27;
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public LambdaIteration()
		{
		}
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public static double  iterate(double roughness, double reynoldNo, double diameter)
		{
			double lambda0 = java.lang.Math.pow(10.0, - 10.0);
			
			double lambda1 = 0.0;
			
			// i runs from 1 to 49, so 49 Newton steps are taken; a MAX_ITERATIONS of 1 or less
			// would return 0.0.
			for (int i = 1; i < MAX_ITERATIONS; i++)
			{
				lambda1 = lambda0 - f(lambda0, roughness, reynoldNo, diameter) / df(lambda0, roughness, reynoldNo, diameter);
				lambda0 = lambda1;
			}
			return lambda1;
		}
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		private static double  f(double lambda, double roughness, double reynoldNo, double diameter)
		{
            double v = K2 / (reynoldNo * java.lang.Math.sqrt(lambda)) + K3 * roughness / diameter;
			// A log argument of zero or below has no real logarithm, so the step is refused
			// instead of continuing with NaN.
			if (v > 0)
			{
				return K1 * java.lang.Math.log(K2 / (reynoldNo * java.lang.Math.sqrt(lambda)) + K3 * roughness / diameter) - 1.0 / java.lang.Math.sqrt(lambda);
			}
			else
			{
                    throw new IllegalStateException("Error in Lambda Iteration");
			}
		}
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		private static double  df(double lambda, double roughness, double reynoldNo, double diameter)
		{			
			// Derivative of f with respect to lambda, used as the Newton slope.
			return 1.0 / (2 * java.lang.Math.pow(lambda, 1.5)) - - 2.1837 / (2 * reynoldNo * (K3 * roughness / diameter + K2 / (reynoldNo * java.lang.Math.sqrt(lambda))) * java.lang.Math.pow(lambda, 1.5));
		}


    }
}
