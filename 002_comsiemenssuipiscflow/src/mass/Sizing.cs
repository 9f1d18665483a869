using System;
using com.siemens.sui.pi.sc.flow.data;
using com.siemens.sui.pi.sc.flow.data.mass;
using com.siemens.sui.pi.sc.flow.mass.result;
using com.siemens.sui.pi.sc.flow.qfunctions;
using Util = com.siemens.sui.pi.sc.flow.Util;

namespace com.siemens.sui.pi.sc.flow.mass
{
	public class Sizing : java.lang.Object
	{
		/// <summary>
		/// Detail tables have DETAILS_ELEMENTS_COUNT + 1 rows, because the loops run from 0 to this
		/// value inclusive; the liquid spacing divides by 11 and log base 12 to match.
		/// </summary>
		private const int DETAILS_ELEMENTS_COUNT = 11;

		/// <summary>
		/// Returns null when branding rejects the sensor or when the pressure drop reaches 1.5
		/// times the limit or the error at max flow exceeds 10 %; otherwise it returns a row,
		/// acceptable or not.
		/// </summary>
		public static GasOverviewItem calculateGasOverviewItem(GasUserParameters gup, Sensor s)
		{
			if (!Branding.getInstance().allowMASSSensor(s))
			{
				return null;
			}
			double num = accuracyGas(gup, s, gup.getSIMinFlowrate());
			double num2 = accuracyGas(gup, s, gup.getSIMaxFlowrate());
			double num3 = pressureDrop(gup, s, gup.getSIMaxFlowrate());
			double d = velocity(gup, s, gup.getSIMaxFlowrate());
			double num4 = GasCharacteristics.soundSpeed(gup.getSIPressure(), gup.getSIDensityOperating(), gup.getIsoExp());
			double num5 = machNo(d, num4);
			// The 1.5 factor and the 10 % limit only decide whether a row is listed; the stricter
			// limits for acceptance are checked below.
			if (num3 < gup.getSIMaxPressureDrop() * 1.5 && num2 <= 10.0)
			{
				bool flag;
				// When a preferred sensor is set, every other sensor is listed but never marked
				// acceptable.
				if (gup.getPreferredSensor() != null && !gup.getPreferredSensor().equals(s))
				{
					flag = false;
				}
				else
				{
					flag = false;
					// Acceptance needs the pressure drop within the limit, the error at most 1 %
					// and the Mach number, rounded to 2 places, at most the type's maximum.
					if (num3 <= gup.getSIMaxPressureDrop() && num2 <= 1f)
					{
						double num6 = Util.round(num5, 2);
						double maxMachNo = s.getType().getMaxMachNo();
						if (num6 <= maxMachNo)
						{
							flag = true;
						}
					}
				}
				double num7 = Util.round(num5, 2);
				double maxMachNo2 = s.getType().getMaxMachNo();
				// The warning uses the same rounded comparison, so 0.304 against a maximum of 0.3
				// rounds to 0.30 and gives no warning.
				bool flowVelocityWarning = num7 > maxMachNo2;
				return new GasOverviewItem(gup, flag, s, num, num2, num3, num5, flowVelocityWarning, s.getMLFBmask());
			}
			return null;
		}

		public static double soundSpeed(GasUserParameters gup)
		{
			double result = GasCharacteristics.soundSpeed(gup.getSIPressure(), gup.getSIDensityOperating(), gup.getIsoExp());
			return result;
		}

		public static java.util.List calculateGasDetailItems(GasUserParameters gup, Sensor s, string str)
		{
			java.util.List list = new java.util.ArrayList();
			// The factory lays out the flow rates between min and max in the spacing named by str.
			QFunction instance = QFunctionFactory.getInstance(str, DETAILS_ELEMENTS_COUNT, gup.getSIMinFlowrate(), gup.getSIMaxFlowrate());
			double num = GasCharacteristics.soundSpeed(gup.getSIPressure(), gup.getSIDensityOperating(), gup.getIsoExp());
			for (int i = 0; i <= DETAILS_ELEMENTS_COUNT; i++)
			{
				double num2 = instance.get(i);
				double b = accuracyGas(gup, s, num2);
				double num3 = pressureDrop(gup, s, num2);
				double num4 = velocity(gup, s, num2);
				double inletVelocity = velocityInlet(gup, s, num2);
				double num5 = machNo(num4, num);
				// The fixed 1 is the error bound that GasDetailItem uses to flag rows above 1 %.
				list.add(new GasDetailItem(gup, num2, num3, inletVelocity, b, 1f, num5, s.getType().getMaxMachNo()));
			}
			return list;
		}

		/// <summary>
		/// Fixed type error combined with zero point error in percent of d, root-sum-square; d must
		/// be nonzero, and a small d makes the zero point term dominate.
		/// </summary>
		public static double accuracyLiquid(LiquidUserParameters lup, Sensor s, double d)
		{
			return Math.Sqrt(Math.Pow(s.getType().getMinErrorLiquid(), 2.0) + Math.Pow(s.getZeroPointErrorLiquid() * 100.0 / d, 2.0));
		}

		/// <summary>
		/// Mass flow d in SI units gives the pressure drop; the branch is picked by the type's
		/// formula, and every other type falls through to the Darcy form at the end.
		/// </summary>
		public static double pressureDrop(AbstractUserParameters aup, Sensor s, double d)
		{
			if (s.getType().getPressureDropFormula() == PressureDropFormula.TRIOMASS)
			{
				double num = area(s.getDiameterMeas());
				double num2 = velocity(aup, s, d);
				double num3 = reynold(num2, s.getDiameterMeas(), aup.getSIViscosityKinematic());
				double num4 = Math.PI * Math.Pow(s.getDiameterInlet() / 2.0, 2.0);
				double num5;
				// Laminar below Re 2300 uses 64/Re; Re of zero would divide by zero.
				if (num3 < 2300.0)
				{
					num5 = 64.0 / num3;
				}
				else
				{
					num5 = 1f / Math.Pow(1.82 * Log10(num3) - 1.64, 2.0);
				}
				// Above Re 10000 the turbulent friction factor is raised by 17 %.
				if (num3 > 10000.0)
				{
					num5 = 1.17 * num5;
				}
				double num6;
				// At Re up to 1000 the loss coefficients grow by a power law; above that they stay
				// at 1.
				if (num3 <= 1000.0)
				{
					num6 = 811.06 * Math.Pow(num3, -0.9712);
				}
				else
				{
					num6 = 1f;
				}
				double num7;
				if (s.getDiameterInlet() < 0.1)
				{
					num7 = 0.27 * num6 + 0.16 * num6;
				}
				else
				{
					num7 = 0.28800000000000003 * num6 + 0.18 * num6;
				}
				double num8 = Math.Pow(num / (0.97 * num) - 1f, 2.0);
				double num9 = Math.Pow(1f / (num4 / (4.0 * num)) - 1f, 2.0);
				double num10 = num7 + num8 + num9;
				double num11 = 8.0 * Math.Pow(d, 2.0) / (aup.getSIDensityOperating() * Math.Pow(Math.PI, 2.0) * Math.Pow(2.0 * Math.Sqrt(Math.Pow(s.getDiameterMeas(), 5.0) / (num10 * s.getDiameterMeas() + num5 * s.getPipeLength())), 2.0));
				return num11;
			}
			if (s.getType().getPressureDropFormula() == PressureDropFormula.ABB)
			{
				// Both measuring tubes are counted here, so the flow area is doubled.
				double num = 2.0 * area(s.getDiameterMeas());
				double num2 = area(s.getDiameterInlet());
				double num2b = velocity(aup, s, d);
				double num3 = reynold(num2b, s.getDiameterMeas(), aup.getSIViscosityKinematic());
				double num5;
				if (num3 < 2300.0)
				{
					num5 = 64.0 / num3;
				}
				else
				{
					num5 = 1f / Math.Pow(1.82 * Log10(num3) - 1.64, 2.0);
				}
				if (num3 > 10000.0)
				{
					num5 = 1.17 * num5;
				}
				double num6;
				if (num3 <= 1000.0)
				{
					num6 = 811.06 * Math.Pow(num3, -0.9712);
				}
				else
				{
					num6 = 1f;
				}
				double num7;
				if (s.getDiameterMeas() < 0.01)
				{
					num7 = 0.35 * num6 * s.getDiameterMeas();
				}
				else
				{
					num7 = 0.31 * num6 * s.getDiameterMeas();
				}
				double num8 = Math.Pow(0.17647058823529416, 2.0) * s.getDiameterMeas();
				double num9 = Math.Pow(2.0 * num / num2 - 1f, 2.0) * s.getDiameterMeas();
				double num10 = num7 + num8 + num9;
				double num11 = 1f / Math.Pow(2.0 * Math.Sqrt(Math.Pow(s.getDiameterMeas(), 5.0) / (num10 + num5 * s.getPipeLength())), 2.0);
				double result = 8.0 * Math.Pow(d, 2.0) / (aup.getSIDensityOperating() * Math.Pow(Math.PI, 2.0)) * num11;
				return result;
			}
			double num12 = velocity(aup, s, d);
			double num13 = reynold(num12, s.getDiameterMeas(), aup.getSIViscosityKinematic());
			double lambda;
			double zetaFaktor;
			if (num13 < 2300.0)
			{
				lambda = 64.0 / num13;
				zetaFaktor = s.getTabsfaktorLaminar();
			}
			else
			{
				// Turbulent flow uses the iterated friction factor from pipe roughness instead of
				// a closed formula.
				lambda = LambdaIteration.iterate(s.getRuhed(), num13, s.getDiameterMeas());
				zetaFaktor = s.getTabsfaktorTurbulent();
			}
			double result2 = 0.5 * aup.getSIDensityOperating() * Math.Pow(num12, 2.0) * (lambda * (s.getPipeLength() / s.getDiameterMeas()) + zetaFaktor);
			return result2;
		}

		/// <summary>
		/// Velocity in the inlet, one full cross-section of the inlet diameter.
		/// </summary>
		public static double velocityInlet(AbstractUserParameters aup, Sensor s, double d)
		{
			double num = Math.PI * Math.Pow(s.getDiameterInlet() / 2.0, 2.0);
			return d / (aup.getSIDensityOperating() * num);
		}

		public static double velocity(AbstractUserParameters aup, Sensor s, double d)
		{
			double num = Math.PI * Math.Pow(s.getDiameterMeas() / 2.0, 2.0);
			// These types split the flow over two tubes, so the velocity is halved; for example 1
			// kg/s at 1000 kg/m3 through two tubes of 0.01 m gives about 6.4 m/s.
			if (s.getType().getPressureDropFormula() == PressureDropFormula.TRIOMASS || s.getType().getPressureDropFormula() == PressureDropFormula.HEINRICHS || s.getType().getPressureDropFormula() == PressureDropFormula.ABB)
			{
				return d / (aup.getSIDensityOperating() * 2.0 * num);
			}
			return d / (aup.getSIDensityOperating() * num);
		}

		/// <summary>
		/// Re = velocity × diameter / kinematic viscosity.
		/// </summary>
		public static double reynold(double d1, double d2, double d3)
		{
			return d1 * d2 / d3;
		}

		public static double accuracyGas(GasUserParameters gup, Sensor s, double d)
		{
			return Math.Sqrt(Math.Pow(s.getType().getMinErrorGas(), 2.0) + Math.Pow(s.getZeroPointErrorGas() * 100.0 / d, 2.0));
		}

		public static double machNo(double d1, double d2)
		{
			return d1 / d2;
		}

		public static double area(double d)
		{
			return Math.PI * Math.Pow(d / 2.0, 2.0);
		}

		private static double Log10(double a)
		{
			return Math.Log(a) / Math.Log(10.0);
		}

		public static LiquidOverviewItem calculateLiquidOverviewItem(LiquidUserParameters lup, Sensor s)
		{
			// Sensors whose maximum flow is below the required maximum are dropped before any
			// calculation.
			if (s.getMaxFlowRate() < lup.getSIMaxFlowrate())
			{
				return null;
			}
			if (!Branding.getInstance().allowMASSSensor(s))
			{
				return null;
			}
			double num = accuracyLiquid(lup, s, lup.getSIMinFlowrate());
			double num2 = accuracyLiquid(lup, s, lup.getSIMaxFlowrate());
			double num3 = pressureDrop(lup, s, lup.getSIMaxFlowrate());
			if (num3 < lup.getSIMaxPressureDrop() * 1.5 && num2 <= 10.0)
			{
				double num4 = velocityInlet(lup, s, lup.getSIMaxFlowrate());
				bool flag;
				if (lup.getPreferredSensor() != null && !lup.getPreferredSensor().equals(s))
				{
					flag = false;
				}
				else
				{
					// Liquid acceptance adds a cap of 12 m/s on the inlet velocity at maximum
					// flow.
					flag = num3 <= lup.getSIMaxPressureDrop() && num2 <= 1f && num4 <= 12f;
				}
				return new LiquidOverviewItem(lup, flag, s, num, num2, num3, s.getMLFBmask());
			}
			return null;
		}

		public static java.util.List calculateLiquidDetailItems(LiquidUserParameters lup, Sensor s, string str)
		{
			java.util.List list = new java.util.ArrayList();
			// Ratio for geometric spacing: 11 steps take min to max, so min must be nonzero; for 1
			// to 2048 the ratio is 2.
			double num = Math.Pow(lup.getSIMaxFlowrate() / lup.getSIMinFlowrate(), 1.0 / 11.0);
			double num2 = (lup.getSIMaxFlowrate() - lup.getSIMinFlowrate()) / 11.0;
			for (int i = 0; i <= DETAILS_ELEMENTS_COUNT; i++)
			{
				double num3;
				if (string.Equals(str, "exp", StringComparison.OrdinalIgnoreCase))
				{
					num3 = lup.getSIMinFlowrate() * Math.Pow(num, i);
				}
				else if (string.Equals(str, "log", StringComparison.OrdinalIgnoreCase))
				{
					// Log spacing puts row 0 at min and row 11 at max, since log(12)/log(12) is 1.
					num3 = (lup.getSIMaxFlowrate() - lup.getSIMinFlowrate()) * (Math.Log(i + 1) / Math.Log(12.0)) + lup.getSIMinFlowrate();
				}
				else
				{
					// Any other value of str gives even linear spacing.
					num3 = lup.getSIMinFlowrate() + num2 * i;
				}
				double num4 = accuracyLiquid(lup, s, num3);
				double b = pressureDrop(lup, s, num3);
				double num5 = velocity(lup, s, num3);
				double inletVelocity = velocityInlet(lup, s, num3);
				double reynoldNo = reynold(num5, s.getDiameterMeas(), lup.getSIViscosityKinematic());
				// The fixed 12 is the inlet velocity limit used for the acceptance check.
				list.add(new LiquidDetailItem(lup, num3, b, inletVelocity, 12.0, num4, 1f, reynoldNo));
			}
			return list;
		}
	}
}
