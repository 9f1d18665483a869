/*
 * Spreads flow rates from minFlowrate to maxFlowrate along a logarithmic curve of the index:
 * get(i) = min + (max − min)·ln(i+1)/ln(count+1). get(0) is the minimum, get(count) the maximum,
 * and the steps shrink as i grows. Example: count=3, min=0 and max=100 give about 0, 50, 79.2 and
 * 100.
 */
namespace com.siemens.sui.pi.sc.flow.qfunctions
{
	using java.lang;
	using Modifiers = IKVM.Attributes.Modifiers;
	using System.Runtime.CompilerServices;
	
	/// <summary> Mathematical functions to calculate a logarithmic growth of the flow
	/// 
	/// </summary>
	[IKVM.Attributes.ImplementsAttribute(new string[] { "com.siemens.sui.pi.sc.flow.qfunctions.QFunction" })]
	[IKVM.Attributes.SourceFile("LogarithmicQFunction.java")]
	public class LogarithmicQFunction : java.lang.Object, QFunction
	{
		
		[IKVM.Attributes.Modifiers(IKVM.Attributes.Modifiers.Private | IKVM.Attributes.Modifiers.Final)]
		private int count;
		
		[IKVM.Attributes.Modifiers(IKVM.Attributes.Modifiers.Private | IKVM.Attributes.Modifiers.Final)]
		private double minFlowrate;
		
		[IKVM.Attributes.Modifiers(IKVM.Attributes.Modifiers.Private | IKVM.Attributes.Modifiers.Final)]
		private double maxFlowrate;
		
		[MethodImpl(MethodImplOptions.NoInlining)]
		public LogarithmicQFunction(int count, double minFlowrate, double maxFlowrate)
		{
			this.count = count;
			this.minFlowrate = minFlowrate;
			this.maxFlowrate = maxFlowrate;
		}
		
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual double  get(int i)
		{
			// A count of 0 makes the divisor ln 1 = 0, which yields infinity or NaN; an i above
			// count gives values above maxFlowrate.
			return (maxFlowrate - minFlowrate) * (java.lang.Math.log(i + 1) / java.lang.Math.log(count + 1)) + minFlowrate;
		}
	}
}
