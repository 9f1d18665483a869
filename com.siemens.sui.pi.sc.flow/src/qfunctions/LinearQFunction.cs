/*
 * Spaces values evenly: get(i) returns minFlow plus i equal steps, so 4 intervals over 10 to 30
 * give steps of 5, with get(0) = 10 and get(4) = 30.
 */
using System;
using IKVM.Attributes;

namespace com.siemens.sui.pi.sc.flow.qfunctions
{
	[Modifiers(Modifiers.Super)]
	internal sealed class LinearQFunction : java.lang.Object, QFunction
	{
		[Modifiers(Modifiers.Private | Modifiers.Final)]
		private double minFlowrate;

		[Modifiers(Modifiers.Private | Modifiers.Final)]
		private double dQ;

		public LinearQFunction(int numIntervals, double minFlow, double maxFlow)
		{
			minFlowrate = minFlow;
			dQ = (maxFlow - minFlow) / numIntervals;
		}

		public double get(int i)
		{
			return minFlowrate + dQ * i;
		}
	}
}
