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
		public static double  iterate(double d1, double d2, double d3)
		{
			// Newton's method starts from 1e-10. The loop always runs 49 steps and has no
			// convergence test.
			double lambda0 = java.lang.Math.pow(10.0, - 10.0);
			
			double lambda1 = 0.0;
			
			for (int i = 1; i < MAX_ITERATIONS; i++)
			{
				// Newton step: lambda minus f over its derivative.
				lambda1 = lambda0 - f(lambda0, d1, d2, d3) / df(lambda0, d1, d2, d3);
				lambda0 = lambda1;
			}
			return lambda1;
		}
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		private static double  f(double a, double b, double c, double d)
		{
            double v = K2 / (c * java.lang.Math.sqrt(a)) + K3 * b / d;
			// A log argument of zero or less has no real log, so the iteration stops with an
			// exception.
			if (v > 0)
			{
				// Residual of the Colebrook-type equation written with the natural log: K1 = -0.87
				// is about -2/ln 10. The root is where this residual equals zero.
				return K1 * java.lang.Math.log(K2 / (c * java.lang.Math.sqrt(a)) + K3 * b / d) - 1.0 / java.lang.Math.sqrt(a);
			}
			else
			{

                    string tempString = "Error in Lambda Iteration";

                    throw new IllegalStateException(tempString);
			}
		}
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		private static double  df(double a, double b, double c, double d)
		{			
			// Derivative of f with respect to a, used as the Newton slope.
			return 1.0 / (2 * java.lang.Math.pow(a, 1.5)) - - 2.1837 / (2 * c * (K3 * b / d + K2 / (c * java.lang.Math.sqrt(a))) * java.lang.Math.pow(a, 1.5));
		}


    }
}
