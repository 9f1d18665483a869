/*
 * Produces flow rates spaced geometrically from minFlowrate to maxFlowrate in n steps: get(i)
 * returns minFlowrate·a^i, so get(0) is the minimum and get(n) the maximum. Example: n=2, min=1
 * and max=100 give a=10 and the values 1, 10, 100.
 */
namespace com.siemens.sui.pi.sc.flow.qfunctions
{
	
	using java.lang;
	using Modifiers = IKVM.Attributes.Modifiers;
	using System.Runtime.CompilerServices;
	
	/// <summary> Mathematical functions to calculate a exponential growth of the flow
	/// 
	/// </summary>
	[IKVM.Attributes.ImplementsAttribute(new string[] { "com.siemens.sui.pi.sc.flow.qfunctions.QFunction" })]
	[IKVM.Attributes.SourceFile("ExponentialQFunction.java")]
	[IKVM.Attributes.Modifiers(IKVM.Attributes.Modifiers.Super)]
	internal sealed class ExponentialQFunction : java.lang.Object, QFunction
	{
		
		[IKVM.Attributes.Modifiers(IKVM.Attributes.Modifiers.Private | IKVM.Attributes.Modifiers.Final)]
		private double a;
		
		[IKVM.Attributes.Modifiers(IKVM.Attributes.Modifiers.Private | IKVM.Attributes.Modifiers.Final)]
		private double minFlowrate;
		
		[MethodImpl(MethodImplOptions.NoInlining)]
		public ExponentialQFunction(int n, double minFlowrate, double maxFlowrate)
		{
			// a^n = maxFlowrate / minFlowrate
			this.minFlowrate = minFlowrate;
			// A finite a needs a nonzero minFlowrate and a positive n.
			a = java.lang.Math.pow(maxFlowrate / minFlowrate, 1.0 / n);
		}
		
		[MethodImpl(MethodImplOptions.NoInlining)]
		public double  get(int i)
		{
			// An i above n extrapolates beyond maxFlowrate, and a negative i gives values below
			// minFlowrate.
			return minFlowrate * java.lang.Math.pow(a, i);
		}
	}
}
