/*
 * Sizes a mass flow sensor for a gas or liquid duty from the user's SI parameters and the sensor's
 * geometry and type, computing measurement error, pressure drop, tube and inlet velocity, Reynolds
 * number and Mach number. The overview methods evaluate these at the maximum flow rate, and the
 * error also at the minimum. They return null for sensors that miss the loose limits and mark the
 * rest acceptable or not against stricter limits. The detail methods evaluate the same quantities
 * at twelve flow rates between minimum and maximum. All methods are static and share no state.
 */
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
		/// Number of steps between minimum and maximum flow rate; the detail loops run from 0 to
		/// this value inclusive, so they produce 12 rows.
		/// </summary>
		private const int DETAILS_ELEMENTS_COUNT = 11;

		public static GasOverviewItem calculateGasOverviewItem(GasUserParameters gup, Sensor s)
		{
			if (!Branding.getInstance().allowMASSSensor(s))
			{
				return null;
			}
			double errorMin = accuracyGas(gup, s, gup.getSIMinFlowrate());
			double errorMax = accuracyGas(gup, s, gup.getSIMaxFlowrate());
			double pressureDropMax = pressureDrop(gup, s, gup.getSIMaxFlowrate());
			double velocityMax = velocity(gup, s, gup.getSIMaxFlowrate());
			double soundSpeed = GasCharacteristics.soundSpeed(gup.getSIPressure(), gup.getSIDensityOperating(), gup.getIsoExp());
			double machNoMax = machNo(velocityMax, soundSpeed);
			// Loose limits decide whether the sensor is listed at all: pressure drop below 1.5
			// times the allowed drop and error at most 10.0; with an allowed drop of 1.0, a drop
			// of 1.3 is listed but can never be acceptable.
			if (pressureDropMax < gup.getSIMaxPressureDrop() * 1.5 && errorMax <= 10.0)
			{
				bool acceptable;
				// When a preferred sensor is set, every other sensor is still listed but is never
				// acceptable.
				if (gup.getPreferredSensor() != null && !gup.getPreferredSensor().equals(s))
				{
					acceptable = false;
				}
				else
				{
					acceptable = false;
					// Strict limits: drop within the allowed value, error at most 1.0, and the
					// Mach number rounded to 2 decimals within the sensor type's maximum.
					if (pressureDropMax <= gup.getSIMaxPressureDrop() && errorMax <= 1.0)
					{
						if (Util.round(machNoMax, 2) <= s.getType().getMaxMachNo())
						{
							acceptable = true;
						}
					}
				}
				// The warning does not depend on acceptability but uses the same rounding, so Mach
				// 0.304 rounds to 0.30 and passes a maximum of 0.3.
				bool flowVelocityWarning = Util.round(machNoMax, 2) > s.getType().getMaxMachNo();
				return new GasOverviewItem(gup, acceptable, s, errorMin, errorMax, pressureDropMax, machNoMax, flowVelocityWarning, s.getMLFBmask());
			}
			return null;
		}

		public static double soundSpeed(GasUserParameters gup)
		{
			return GasCharacteristics.soundSpeed(gup.getSIPressure(), gup.getSIDensityOperating(), gup.getIsoExp());
		}

		public static java.util.List calculateGasDetailItems(GasUserParameters gup, Sensor s, string spacing)
		{
			java.util.List list = new java.util.ArrayList();
			// The factory lays out the flow rates between min and max in the given spacing.
			QFunction flowrates = QFunctionFactory.getInstance(spacing, DETAILS_ELEMENTS_COUNT, gup.getSIMinFlowrate(), gup.getSIMaxFlowrate());
			// Speed of sound depends only on the user parameters, so it is computed once outside
			// the loop.
			double soundSpeed = GasCharacteristics.soundSpeed(gup.getSIPressure(), gup.getSIDensityOperating(), gup.getIsoExp());
			for (int i = 0; i <= DETAILS_ELEMENTS_COUNT; i++)
			{
				double flowrate = flowrates.get(i);
				double error = accuracyGas(gup, s, flowrate);
				double pressureDrop = Sizing.pressureDrop(gup, s, flowrate);
				double inletVelocity = velocityInlet(gup, s, flowrate);
				// Mach uses the tube velocity, not the inlet velocity shown in the row.
				double machNo = Sizing.machNo(velocity(gup, s, flowrate), soundSpeed);
				// 1.0 is the same strict error limit the overview uses for acceptability.
				list.add(new GasDetailItem(gup, flowrate, pressureDrop, inletVelocity, error, 1.0, machNo, s.getType().getMaxMachNo()));
			}
			return list;
		}

		/// <summary>
		/// Combines the type's base error with the zero-point error as a percentage of flow rate d,
		/// as a root sum of squares; base 0.1, zero point 0.001 and d 0.5 give sqrt(0.01 + 0.04) ≈
		/// 0.224, and the error grows as d falls.
		/// </summary>
		public static double accuracyLiquid(LiquidUserParameters lup, Sensor s, double d)
		{
			return Math.Sqrt(Math.Pow(s.getType().getMinErrorLiquid(), 2.0) + Math.Pow(s.getZeroPointErrorLiquid() * 100.0 / d, 2.0));
		}

		/// <summary>
		/// The sensor type's formula picks the loss model: TRIOMASS and ABB have their own, and
		/// every other type falls through to a Darcy–Weisbach drop with sensor-specific loss
		/// factors.
		/// </summary>
		public static double pressureDrop(AbstractUserParameters aup, Sensor s, double d)
		{
			if (s.getType().getPressureDropFormula() == PressureDropFormula.TRIOMASS)
			{
				double areaMeas = area(s.getDiameterMeas());
				double tubeVelocity = velocity(aup, s, d);
				double tubeReynoldNo = reynold(tubeVelocity, s.getDiameterMeas(), aup.getSIViscosityKinematic());
				double areaInlet = Math.PI * Math.Pow(s.getDiameterInlet() / 2.0, 2.0);
				double tubeLambda;
				// Friction factor is 64/Re below 2300 and otherwise a turbulent correlation in
				// log10 of Re; above 10000 it is raised by 17 %.
				if (tubeReynoldNo < 2300.0)
				{
					tubeLambda = 64.0 / tubeReynoldNo;
				}
				else
				{
					tubeLambda = 1.0 / Math.Pow(1.82 * Log10(tubeReynoldNo) - 1.64, 2.0);
				}
				if (tubeReynoldNo > 10000.0)
				{
					tubeLambda = 1.17 * tubeLambda;
				}
				double lowReynoldFactor;
				// At or below Re 1000 the tube losses are scaled by a power law in Re; at exactly
				// 1000 it gives about 0.99, close to the 1.0 used above.
				if (tubeReynoldNo <= 1000.0)
				{
					lowReynoldFactor = 811.06 * Math.Pow(tubeReynoldNo, -0.9712);
				}
				else
				{
					lowReynoldFactor = 1.0;
				}
				double zetaTubes;
				if (s.getDiameterInlet() < 0.1)
				{
					zetaTubes = 0.27 * lowReynoldFactor + 0.16 * lowReynoldFactor;
				}
				else
				{
					zetaTubes = 0.28800000000000003 * lowReynoldFactor + 0.18 * lowReynoldFactor;
				}
				double zetaContraction = Math.Pow(areaMeas / (0.97 * areaMeas) - 1.0, 2.0);
				double zetaInlet = Math.Pow(1.0 / (areaInlet / (4.0 * areaMeas)) - 1.0, 2.0);
				double zetaSum = zetaTubes + zetaContraction + zetaInlet;
				// The loss sum, scaled by the measuring diameter, and lambda times pipe length
				// form the denominator under D^5, which sets how strongly flow rate squared turns
				// into pressure drop.
				return 8.0 * Math.Pow(d, 2.0) / (aup.getSIDensityOperating() * Math.Pow(Math.PI, 2.0) * Math.Pow(2.0 * Math.Sqrt(Math.Pow(s.getDiameterMeas(), 5.0) / (zetaSum * s.getDiameterMeas() + tubeLambda * s.getPipeLength())), 2.0));
			}
			if (s.getType().getPressureDropFormula() == PressureDropFormula.ABB)
			{
				// The measuring area is doubled here, and it enters only the inlet loss.
				double areaMeas = 2.0 * area(s.getDiameterMeas());
				double areaInlet = area(s.getDiameterInlet());
				double tubeVelocity = velocity(aup, s, d);
				double tubeReynoldNo = reynold(tubeVelocity, s.getDiameterMeas(), aup.getSIViscosityKinematic());
				double tubeLambda;
				if (tubeReynoldNo < 2300.0)
				{
					tubeLambda = 64.0 / tubeReynoldNo;
				}
				else
				{
					tubeLambda = 1.0 / Math.Pow(1.82 * Log10(tubeReynoldNo) - 1.64, 2.0);
				}
				if (tubeReynoldNo > 10000.0)
				{
					tubeLambda = 1.17 * tubeLambda;
				}
				double lowReynoldFactor;
				if (tubeReynoldNo <= 1000.0)
				{
					lowReynoldFactor = 811.06 * Math.Pow(tubeReynoldNo, -0.9712);
				}
				else
				{
					lowReynoldFactor = 1.0;
				}
				double zetaTubes;
				// Each loss coefficient is multiplied by the measuring diameter before summing, so
				// the pipe factor receives the sum already scaled, as the TRIOMASS branch does in
				// its final formula.
				if (s.getDiameterMeas() < 0.01)
				{
					zetaTubes = 0.35 * lowReynoldFactor * s.getDiameterMeas();
				}
				else
				{
					zetaTubes = 0.31 * lowReynoldFactor * s.getDiameterMeas();
				}
				double zetaContraction = Math.Pow(0.17647058823529416, 2.0) * s.getDiameterMeas();
				double zetaInlet = Math.Pow(2.0 * areaMeas / areaInlet - 1.0, 2.0) * s.getDiameterMeas();
				double zetaSum = zetaTubes + zetaContraction + zetaInlet;
				double pipeFactor = 1.0 / Math.Pow(2.0 * Math.Sqrt(Math.Pow(s.getDiameterMeas(), 5.0) / (zetaSum + tubeLambda * s.getPipeLength())), 2.0);
				return 8.0 * Math.Pow(d, 2.0) / (aup.getSIDensityOperating() * Math.Pow(Math.PI, 2.0)) * pipeFactor;
			}
			// Other types use 0.5·rho·v²·(lambda·L/D + zeta), with lambda = 64/Re when laminar and
			// from LambdaIteration with the sensor's roughness when turbulent, and a separate loss
			// factor for each regime.
			double flowVelocity = velocity(aup, s, d);
			double reynoldNo = reynold(flowVelocity, s.getDiameterMeas(), aup.getSIViscosityKinematic());
			double lambda;
			double zetaFaktor;
			if (reynoldNo < 2300.0)
			{
				lambda = 64.0 / reynoldNo;
				zetaFaktor = s.getTabsfaktorLaminar();
			}
			else
			{
				lambda = LambdaIteration.iterate(s.getRuhed(), reynoldNo, s.getDiameterMeas());
				zetaFaktor = s.getTabsfaktorTurbulent();
			}
			return 0.5 * aup.getSIDensityOperating() * Math.Pow(flowVelocity, 2.0) * (lambda * (s.getPipeLength() / s.getDiameterMeas()) + zetaFaktor);
		}

		/// <summary>
		/// Mean velocity over a single inlet cross-section: mass flow divided by density times
		/// inlet area.
		/// </summary>
		public static double velocityInlet(AbstractUserParameters aup, Sensor s, double d)
		{
			double areaInlet = Math.PI * Math.Pow(s.getDiameterInlet() / 2.0, 2.0);
			return d / (aup.getSIDensityOperating() * areaInlet);
		}

		/// <summary>
		/// For TRIOMASS, HEINRICHS and ABB the flow is split over twice the measuring area; with d
		/// 1.0, density 1000 and diameter 0.02 the single-tube velocity is about 3.18 and the
		/// doubled-area velocity about 1.59.
		/// </summary>
		public static double velocity(AbstractUserParameters aup, Sensor s, double d)
		{
			double areaMeas = Math.PI * Math.Pow(s.getDiameterMeas() / 2.0, 2.0);
			if (s.getType().getPressureDropFormula() == PressureDropFormula.TRIOMASS || s.getType().getPressureDropFormula() == PressureDropFormula.HEINRICHS || s.getType().getPressureDropFormula() == PressureDropFormula.ABB)
			{
				return d / (aup.getSIDensityOperating() * 2.0 * areaMeas);
			}
			return d / (aup.getSIDensityOperating() * areaMeas);
		}

		/// <summary>
		/// Reynolds number as velocity times diameter over kinematic viscosity, in that argument
		/// order.
		/// </summary>
		public static double reynold(double d1, double d2, double d3)
		{
			return d1 * d2 / d3;
		}

		/// <summary>
		/// Same root-sum-square error as for liquids, using the gas error values of the type and
		/// sensor.
		/// </summary>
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

		/// <summary>
		/// Base-10 logarithm computed as a ratio of natural logarithms.
		/// </summary>
		private static double Log10(double a)
		{
			return Math.Log(a) / Math.Log(10.0);
		}

		/// <summary>
		/// Works like the gas overview, but first drops sensors whose maximum flow rate is below
		/// the requested maximum, and checks inlet velocity instead of Mach number.
		/// </summary>
		public static LiquidOverviewItem calculateLiquidOverviewItem(LiquidUserParameters lup, Sensor s)
		{
			if (s.getMaxFlowRate() < lup.getSIMaxFlowrate())
			{
				return null;
			}
			if (!Branding.getInstance().allowMASSSensor(s))
			{
				return null;
			}
			double errorMin = accuracyLiquid(lup, s, lup.getSIMinFlowrate());
			double errorMax = accuracyLiquid(lup, s, lup.getSIMaxFlowrate());
			double pressureDropMax = pressureDrop(lup, s, lup.getSIMaxFlowrate());
			if (pressureDropMax < lup.getSIMaxPressureDrop() * 1.5 && errorMax <= 10.0)
			{
				double inletVelocityMax = velocityInlet(lup, s, lup.getSIMaxFlowrate());
				bool acceptable;
				if (lup.getPreferredSensor() != null && !lup.getPreferredSensor().equals(s))
				{
					acceptable = false;
				}
				else
				{
					// Acceptable needs drop within the allowed value, error at most 1.0 and inlet
					// velocity at most 12.0.
					acceptable = pressureDropMax <= lup.getSIMaxPressureDrop() && errorMax <= 1.0 && inletVelocityMax <= 12.0;
				}
				return new LiquidOverviewItem(lup, acceptable, s, errorMin, errorMax, pressureDropMax, s.getMLFBmask());
			}
			return null;
		}

		public static java.util.List calculateLiquidDetailItems(LiquidUserParameters lup, Sensor s, string spacing)
		{
			java.util.List list = new java.util.ArrayList();
			// Both step sizes are computed up front, and the spacing string picks one in the loop;
			// each spacing reaches the maximum at i = 11, as min·ratio^11, log 12/log 12 = 1 and
			// min + 11·step all give the maximum.
			double expRatio = Math.Pow(lup.getSIMaxFlowrate() / lup.getSIMinFlowrate(), 1.0 / DETAILS_ELEMENTS_COUNT);
			double linearStep = (lup.getSIMaxFlowrate() - lup.getSIMinFlowrate()) / DETAILS_ELEMENTS_COUNT;
			for (int i = 0; i <= DETAILS_ELEMENTS_COUNT; i++)
			{
				double flowrate;
				if (string.Equals(spacing, "exp", StringComparison.OrdinalIgnoreCase))
				{
					// With min 1 and max 12 the ratio is 12^(1/11) ≈ 1.253, so each point is about
					// 25 % above the previous one.
					flowrate = lup.getSIMinFlowrate() * Math.Pow(expRatio, i);
				}
				else if (string.Equals(spacing, "log", StringComparison.OrdinalIgnoreCase))
				{
					// Log spacing packs points towards the maximum: with min 1 and max 12, i = 1
					// gives 11·log 2/log 12 + 1 ≈ 4.07.
					flowrate = (lup.getSIMaxFlowrate() - lup.getSIMinFlowrate()) * (Math.Log(i + 1) / Math.Log(12.0)) + lup.getSIMinFlowrate();
				}
				else
				{
					// Any other spacing gives even linear spacing.
					flowrate = lup.getSIMinFlowrate() + linearStep * i;
				}
				double error = accuracyLiquid(lup, s, flowrate);
				double pressureDrop = Sizing.pressureDrop(lup, s, flowrate);
				double flowVelocity = velocity(lup, s, flowrate);
				double inletVelocity = velocityInlet(lup, s, flowrate);
				double reynoldNo = reynold(flowVelocity, s.getDiameterMeas(), lup.getSIViscosityKinematic());
				// 12.0 matches the inlet velocity limit used for acceptability, and 1.0 matches
				// the error limit.
				list.add(new LiquidDetailItem(lup, flowrate, pressureDrop, inletVelocity, 12.0, error, 1.0, reynoldNo));
			}
			return list;
		}
	}
}
