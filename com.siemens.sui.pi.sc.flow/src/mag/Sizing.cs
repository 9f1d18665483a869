/*
 * Sizes a flowmeter combination against the user's flow limits. Flow rates become mean velocities
 * through the bore area, 4Q/(πd²), and velocities become a percentage error in the private
 * uncertainty helper. calculateOverviewItem first screens a combination with 25% slack on each
 * limit, then judges acceptability on the exact limits and formats the display strings. The three
 * detail methods build rows for one combination: at target accuracies, at the sensor type's
 * maximum velocity, and at flow points between the user's minimum and maximum. All methods are
 * static and keep no state between calls.
 */
using System;

namespace com.siemens.sui.pi.sc.flow.mag
{
	[IKVM.Attributes.SourceFile("Sizing.java")]
	public class Sizing : java.lang.Object
	{
		/// <summary>
		/// Passed to the flow-point factory as the count; the user-items loop runs through it
		/// inclusively, so it yields seven rows.
		/// </summary>
		private const int DETAILS_ELEMENTS_COUNT = 6;
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public Sizing()
		{
		}
		/// <summary>
		/// The error is relative + absolute·100/velocity; for example, relative 0.2, absolute
		/// 0.0015 and velocity 1.0 give 0.2 + 0.15 = 0.35, and the low-range absolute term replaces
		/// the normal one below 0.25 under TRANSMAG.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		private static java.lang.Double uncertainty(com.siemens.sui.pi.sc.flow.data.mag.System system, double velocity)
		{
			if (system.getUncertainty().getFormula() == com.siemens.sui.pi.sc.flow.data.mag.UncertaintyFormula.ZEROPOINT_WITH_CUTOFF)
			{
				// Below 0.1 the cutoff formula gives no error at all, and callers then treat the
				// combination as unsuitable or show an empty string.
				if (velocity < 0.1d)
					return null;
			}
			else if (system.getUncertainty().getFormula() == com.siemens.sui.pi.sc.flow.data.mag.UncertaintyFormula.ZEROPOINT_TRANSMAG)
			{
				if (velocity < 0.25d)
				{
					return new java.lang.Double(system.getUncertainty().getRelative() + system.getUncertainty().getAbsolute_low() * 100.0d / velocity);
				}
			}
			
			return new java.lang.Double(system.getUncertainty().getRelative() + system.getUncertainty().getAbsolute() * 100.0d / velocity);
		}
		/// <summary>
		/// Returns null when branding forbids the sensor or transmitter, or when the pair is
		/// unsuitable and showAll is false. Otherwise it returns an item whose acceptable flag uses the
		/// tighter, unscaled limits.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public static com.siemens.sui.pi.sc.flow.mag.result.OverviewItem calculateOverviewItem(UserParameters up, com.siemens.sui.pi.sc.flow.data.mag.System s, bool showAll)
		{
			com.siemens.sui.pi.sc.flow.data.mag.Sensor sensor = s.getSensor();
			com.siemens.sui.pi.sc.flow.data.mag.Transmitter transmitter = s.getTransmitter();
			com.siemens.sui.pi.sc.flow.data.Branding branding = com.siemens.sui.pi.sc.flow.data.Branding.getInstance();
			bool suitable = branding.allowMAGSensor(sensor);
			bool transmitterAllowed = branding.allowMAGTransmitter(transmitter);
			if (!suitable || !transmitterAllowed)
				return null;
			// Velocity is flow divided by the bore area πd²/4; for example, a flow of 0.01 through
			// d = 0.1 gives 0.01/0.007854 ≈ 1.273. The optimized diameter drives the checks
			// against the sensor type, and the nominal diameter drives the error and user-velocity
			// checks.
			double velocityMin = 4.0 * up.getSIMinFlowrate() / (java.lang.Math.pow(s.getSensor().getDiameter_Optimized(), 2.0) * Math.PI);
			double velocityMax = 4.0 * up.getSIMaxFlowrate() / (java.lang.Math.pow(s.getSensor().getDiameter_Optimized(), 2.0) * Math.PI);
			double nominalVelocityMin = 4.0 * up.getSIMinFlowrate() / (java.lang.Math.pow(s.getSensor().getDiameter_Nominal(), 2.0) * Math.PI);
			double nominalVelocityMax = 4.0 * up.getSIMaxFlowrate() / (java.lang.Math.pow(s.getSensor().getDiameter_Nominal(), 2.0) * Math.PI);
			// This is the flow at a velocity of 0.5 through the nominal bore; d = 0.1 gives 0.5 ×
			// 0.007854 ≈ 0.003927.
			double minFlowrate = 0.5 * java.lang.Math.pow(s.getSensor().getDiameter_Nominal(), 2.0) * Math.PI / 4.0;
			java.lang.Double errorMin = uncertainty(s, nominalVelocityMin);
			java.lang.Double errorMax = uncertainty(s, nominalVelocityMax);
			// Screening allows 25% above the type's maximum; a maximum of 10 lets velocities up to
			// 12.5 through.
			if (!(velocityMin <= sensor.getType().getMaxVelocity() * 1.25d)
					|| !(velocityMax <= sensor.getType().getMaxVelocity() * 1.25d))
				suitable = false;
			// Applied only when the user set a maximum velocity, and compared against the nominal
			// velocities with the same slack.
			if (suitable && up.getSIMaxVelocity() != null
					&& (!(nominalVelocityMin <= up.getSIMaxVelocity().doubleValue() * 1.25d)
						|| !(nominalVelocityMax <= up.getSIMaxVelocity().doubleValue() * 1.25d)))
				suitable = false;
			// This check must stay before the two below, which call errorMax.doubleValue() and are
			// guarded only by suitable.
			if (suitable && errorMax == null)
				suitable = false;
			if (suitable && up.getMinAccuracy() != null
					&& !(errorMax.doubleValue() <= up.getMinAccuracy().doubleValue() * 1.25d))
				suitable = false;
			if (suitable && !(errorMax.doubleValue() <= 50.0))
				suitable = false;
			// The lower bound allows 25% below the type's minimum; a minimum of 0.4 accepts
			// velocityMax down to 0.3.
			if (suitable && !(velocityMax >= sensor.getType().getMinVelocity() * 0.75d))
				suitable = false;
			if (!suitable && !showAll)
				return null;
			// The checks that follow run in order, and the first failure marks the item not
			// acceptable: first the user's accuracy and velocity limits on rounded values, then
			// the type's velocity range, then a preferred size that differs from the sensor's
			// size.
			com.siemens.sui.pi.sc.flow.mag.result.OverviewItem item = new com.siemens.sui.pi.sc.flow.mag.result.OverviewItem();
			// Reached with a null errorMax only when showAll is true.
			if (errorMax == null)
			{
				item.setAcceptable(false);
			}
			else if ((up.getMinAccuracy() != null && Util.round(errorMax.doubleValue(), 2) > up.getMinAccuracy().doubleValue())
					 || (up.getSIMaxVelocity() != null && (Util.round(nominalVelocityMin, 2) > up.getSIMaxVelocity().doubleValue() || Util.round(nominalVelocityMax, 2) > up.getSIMaxVelocity().doubleValue())))
				item.setAcceptable(false);
			else if (Util.round(velocityMax, 1) > sensor.getType().getMaxVelocity())
				item.setAcceptable(false);
			else if (Util.round(velocityMax, 1) < sensor.getType().getMinVelocity())
				item.setAcceptable(false);
			else if (up.getPreferredSize() != null && !java.lang.Object.instancehelper_equals(up.getPreferredSize(), sensor.getSize()))
				item.setAcceptable(false);
			else
				item.setAcceptable(true);
			item.setSensorID(sensor.getId());
			item.setTransmitterID(transmitter.getId());
			NumberHandler numberHandler = up.getNumberHandler();
			item.setProduct_Ver(transmitter.getName());
			item.setMeter_Size(sensor.getSize().getName());
			// Flows and velocities are held in SI and are converted to the user's unit here,
			// formatted to two decimals with the unit name appended.
			item.setMeter_Min_Flowrate(new java.lang.StringBuffer().append(numberHandler.format(up.getFlowrateUnit().convertTo(minFlowrate), 2)).append(" ").append(up.getFlowrateUnit().getName()).toString());
			// The velocity shown is the nominal-bore one, not the optimized one used in the type
			// checks.
			item.setVelocity_Max(new java.lang.StringBuffer().append(numberHandler.format(up.getVelocityUnit().convertTo(nominalVelocityMax), 2)).append(" ").append(up.getVelocityUnit().getName()).toString());
			if (errorMin == null)
				item.setError_Min("");
			else
				item.setError_Min(new java.lang.StringBuffer().append("± ").append(numberHandler.format(errorMin.doubleValue(), 2)).append(" %").toString());
			if (errorMax == null)
				item.setError_Max("");
			else
				item.setError_Max(new java.lang.StringBuffer().append("± ").append(numberHandler.format(errorMax.doubleValue(), 2)).append(" %").toString());
			item.setSensorMLFBmask(sensor.getMLFBmask());
			item.setTransmitterMLFBmask(transmitter.getMLFBmask());
			return item;
		}
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public static java.util.List calculateDetailMinItems(UserParameters up, com.siemens.sui.pi.sc.flow.data.mag.System s)
		{
			// Builds one row for each target accuracy: 2, 1 and a lowest value of 0.5, or 0.6
			// under the TRANSMAG formula.
			java.util.ArrayList arrayList = new java.util.ArrayList();
			
			double lowestAccuracy = 0.5d;
			if (s.getUncertainty().getFormula() == com.siemens.sui.pi.sc.flow.data.mag.UncertaintyFormula.ZEROPOINT_TRANSMAG)
				lowestAccuracy = 0.6d;
			double[] accuracies = new double[]{2.0, 1d, lowestAccuracy};
			com.siemens.sui.pi.sc.flow.data.mag.Sensor sensor = s.getSensor();
			for (int i = 0; i < accuracies.Length; i++)
			{
				// Inverts the error formula to find the velocity where the error equals the
				// target; for example, absolute 0.0015, relative 0.2 and target 1 give 0.15/0.8 =
				// 0.1875.
				double velocity = s.getUncertainty().getAbsolute() * 100.0 / (accuracies[i] - s.getUncertainty().getRelative());
				if (s.getUncertainty().getFormula() == com.siemens.sui.pi.sc.flow.data.mag.UncertaintyFormula.ZEROPOINT_WITH_CUTOFF)
				{
					// Clamped to the cutoff so the error lookup below returns a value instead of
					// null; that row's error then differs from its target.
					if (velocity < 0.1)
						velocity = 0.1;
				}
				else if (s.getUncertainty().getFormula() == com.siemens.sui.pi.sc.flow.data.mag.UncertaintyFormula.ZEROPOINT_TRANSMAG)
				{
					// Recomputed with the low-range term, matching the branch the uncertainty
					// helper takes below 0.25.
					if (velocity < 0.25d)
						velocity = s.getUncertainty().getAbsolute_low() * 100.0 / (accuracies[i] - s.getUncertainty().getRelative());
				}
				
				// Flow is taken through the nominal bore, and the optimized velocity is derived
				// from that same flow.
				double flowrate = velocity * java.lang.Math.pow(sensor.getDiameter_Nominal(), 2.0) * Math.PI / 4.0;
				double velocityOptimized = 4.0 * flowrate / (java.lang.Math.pow(sensor.getDiameter_Optimized(), 2.0) * Math.PI);
				java.lang.Double error = uncertainty(s, velocity);
				com.siemens.sui.pi.sc.flow.mag.result.DetailItem item = new com.siemens.sui.pi.sc.flow.mag.result.DetailItem(up, flowrate, velocity, velocityOptimized, error);
				arrayList.add(item);
			}
			return arrayList;
		}
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public static java.util.List calculateDetailMaxItems(UserParameters up, com.siemens.sui.pi.sc.flow.data.mag.System s)
		{
			com.siemens.sui.pi.sc.flow.data.mag.Sensor sensor = s.getSensor();
			// Treats the type's maximum velocity as the optimized-bore velocity, derives the flow
			// from it, then the nominal velocity used for the error; the list always holds one
			// row.
			double velocity = sensor.getType().getMaxVelocity();
			double flowrate = velocity * java.lang.Math.pow(sensor.getDiameter_Optimized(), 2.0) * Math.PI / 4.0;
			double nominalVelocity = 4.0 * flowrate / (java.lang.Math.pow(sensor.getDiameter_Nominal(), 2.0) * Math.PI);
			java.lang.Double error = uncertainty(s, nominalVelocity);
			com.siemens.sui.pi.sc.flow.mag.result.DetailItem item = new com.siemens.sui.pi.sc.flow.mag.result.DetailItem(up, flowrate, nominalVelocity, velocity, error);
			java.util.ArrayList arrayList = new java.util.ArrayList();
			arrayList.add(item);
			return arrayList;
		}
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public static java.util.List calculateDetailUserItems(UserParameters up, com.siemens.sui.pi.sc.flow.data.mag.System s, System.String spacing)
		{
			java.util.ArrayList arrayList = new java.util.ArrayList();
			com.siemens.sui.pi.sc.flow.data.mag.Sensor sensor = s.getSensor();
			// The spacing name, the count and the user's SI minimum and maximum flow go to the
			// factory, and the loop then reads indices 0 through 6 from the returned function.
			com.siemens.sui.pi.sc.flow.qfunctions.QFunction qFunction = com.siemens.sui.pi.sc.flow.qfunctions.QFunctionFactory.getInstance(spacing, DETAILS_ELEMENTS_COUNT, up.getSIMinFlowrate(), up.getSIMaxFlowrate());
			for (int i = 0; i <= DETAILS_ELEMENTS_COUNT; i++)
			{
				double flowrate = qFunction.get(i);
				double velocityOptimized = 4.0 * flowrate / (java.lang.Math.pow(sensor.getDiameter_Optimized(), 2.0) * Math.PI);
				double velocity = 4.0 * flowrate / (java.lang.Math.pow(sensor.getDiameter_Nominal(), 2.0) * Math.PI);
				java.lang.Double error = uncertainty(s, velocity);
				// Unlike the other detail rows, these rows also pass the type's maximum velocity
				// to the item.
				com.siemens.sui.pi.sc.flow.mag.result.DetailItem item = new com.siemens.sui.pi.sc.flow.mag.result.DetailItem(up, flowrate, velocity, velocityOptimized, sensor.getType().getMaxVelocity(), error);
				arrayList.add(item);
			}
			return arrayList;
		}
	}
}
