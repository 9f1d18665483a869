using System;

namespace com.siemens.sui.pi.sc.flow.qfunctions
{
	public class QFunctionFactory : java.lang.Object
	{
		/// <summary>
		/// Any name other than "exp" or "log", matched ignoring case, falls back to the linear
		/// spread.
		/// </summary>
		public static QFunction getInstance(string str, int i, double d1, double d2)
		{
			if (java.lang.String.instancehelper_equalsIgnoreCase(str, "exp"))
			{
				return new ExponentialQFunction(i, d1, d2);
			}
			if (java.lang.String.instancehelper_equalsIgnoreCase(str, "log"))
			{
				return new LogarithmicQFunction(i, d1, d2);
			}
			return new LinearQFunction(i, d1, d2);
		}
	}
}
