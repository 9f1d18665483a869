/*
 * Chooses a QFunction by spacing name, ignoring case: "exp" gives exponential and "log"
 * logarithmic spacing, and any other string falls back to linear spacing over the same count and
 * range.
 */
using System;

namespace com.siemens.sui.pi.sc.flow.qfunctions
{
	public class QFunctionFactory : java.lang.Object
	{
		public static QFunction getInstance(string spacing, int count, double minFlowrate, double maxFlowrate)
		{
			if (java.lang.String.instancehelper_equalsIgnoreCase(spacing, "exp"))
			{
				return new ExponentialQFunction(count, minFlowrate, maxFlowrate);
			}
			if (java.lang.String.instancehelper_equalsIgnoreCase(spacing, "log"))
			{
				return new LogarithmicQFunction(count, minFlowrate, maxFlowrate);
			}
			return new LinearQFunction(count, minFlowrate, maxFlowrate);
		}
	}
}
