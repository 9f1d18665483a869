using System;

namespace com.siemens.sui.pi.sc.flow.mag
{
	/// <summary>
	/// Sizing works out velocities, errors and suitability for one sensor and transmitter pair
	/// against the user's flow range.
	/// </summary>
	[IKVM.Attributes.SourceFile("Sizing.java")]
	public class Sizing : java.lang.Object
	{
		private const int DETAILS_ELEMENTS_COUNT = 6;
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public Sizing()
		{
		}
		/// <summary>
		/// Returns the error in percent as relative plus absolute * 100 / velocity, e.g. 0.2 +
		/// 0.001 * 100 / 0.5 = 0.4. With the cutoff formula, a velocity below 0.1 gives null,
		/// meaning no value. With the transmag formula, a velocity below 0.25 uses the low absolute
		/// term instead.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		private static java.lang.Double uncertainty(com.siemens.sui.pi.sc.flow.data.mag.System system, double velocity)
		{
			if (system.getUncertainty().getFormula() == com.siemens.sui.pi.sc.flow.data.mag.UncertaintyFormula.ZEROPOINT_WITH_CUTOFF)
			{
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
		/// unsuitable and b is false. Otherwise it returns an item whose acceptable flag uses the
		/// tighter, unscaled limits.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public static com.siemens.sui.pi.sc.flow.mag.result.OverviewItem calculateOverviewItem(UserParameters up, com.siemens.sui.pi.sc.flow.data.mag.System s, bool b)
		{
			int showAll = b?1:0;
			com.siemens.sui.pi.sc.flow.data.mag.Sensor sensor = s.getSensor();
			com.siemens.sui.pi.sc.flow.data.mag.Transmitter transmitter = s.getTransmitter();
			com.siemens.sui.pi.sc.flow.data.Branding branding = com.siemens.sui.pi.sc.flow.data.Branding.getInstance();
			int suitable = (branding.allowMAGSensor(sensor)?1:0);
			int transmitterAllowed = (branding.allowMAGTransmitter(transmitter)?1:0);
			if ((suitable != 0 ? false : true) || (transmitterAllowed != 0 ? false : true))
				return null;
			// v = 4Q / (pi d^2). For example, Q = 0.001 and d = 0.05 give about 0.509. The
			// optimized diameter feeds the hardware limit checks; the nominal diameter feeds the
			// error and user-limit checks.
			double velocityMin = 4.000000d * up.getSIMinFlowrate() / (java.lang.Math.pow(s.getSensor().getDiameter_Optimized(), 2.000000d) * 3.141592653589793d);
			double velocityMax = 4.000000d * up.getSIMaxFlowrate() / (java.lang.Math.pow(s.getSensor().getDiameter_Optimized(), 2.000000d) * 3.141592653589793d);
			double nominalVelocityMin = 4.000000d * up.getSIMinFlowrate() / (java.lang.Math.pow(s.getSensor().getDiameter_Nominal(), 2.000000d) * 3.141592653589793d);
			double nominalVelocityMax = 4.000000d * up.getSIMaxFlowrate() / (java.lang.Math.pow(s.getSensor().getDiameter_Nominal(), 2.000000d) * 3.141592653589793d);
			// Flow that gives 0.5 in velocity units through the nominal bore.
			double minFlowrate = 0.500000d * java.lang.Math.pow(s.getSensor().getDiameter_Nominal(), 2.000000d) * 3.141592653589793d / 4.000000d;
			java.lang.Double errorMin = uncertainty(s, nominalVelocityMin);
			java.lang.Double errorMax = uncertainty(s, nominalVelocityMax);
			// Suitability filters allow 25 % over the maximum limits and 25 % under the minimum
			// velocity; the acceptable flag below applies the limits without that margin.
			if (!(velocityMin <= sensor.getType().getMaxVelocity() * 1.25d)
					|| !(velocityMax <= sensor.getType().getMaxVelocity() * 1.25d))
				suitable = 0;
			if (suitable != 0 && up.getSIMaxVelocity() != null
					&& (!(nominalVelocityMin <= up.getSIMaxVelocity().doubleValue() * 1.25d)
						|| !(nominalVelocityMax <= up.getSIMaxVelocity().doubleValue() * 1.25d)))
				suitable = 0;
			// A null error at the maximum flow can only come from the cutoff formula; such a pair
			// is dropped before errorMax is dereferenced below.
			if (suitable != 0 && errorMax == null)
				suitable = 0;
			if (suitable != 0 && up.getMinAccuracy() != null
					&& !(errorMax.doubleValue() <= up.getMinAccuracy().doubleValue() * 1.25d))
				suitable = 0;
			// Errors above 50 % are never suitable, even without a user accuracy limit.
			if (suitable != 0 && !(errorMax.doubleValue() <= 50.000000d))
				suitable = 0;
			if (suitable != 0 && !(velocityMax >= sensor.getType().getMinVelocity() * 0.75d))
				suitable = 0;
			if (suitable == 0 && showAll == 0)
				return null;
			com.siemens.sui.pi.sc.flow.mag.result.OverviewItem item = new com.siemens.sui.pi.sc.flow.mag.result.OverviewItem();
			// Reached with a null errorMax only when b is true.
			if ((java.lang.Object) errorMax == null)
			{
				item.setAcceptable(false);
			}
			else if (((java.lang.Object) up.getMinAccuracy() != null && Util.round(errorMax.doubleValue(), 2) > up.getMinAccuracy().doubleValue())
					 || ((java.lang.Object) up.getSIMaxVelocity() != null && (Util.round(nominalVelocityMin, 2) > up.getSIMaxVelocity().doubleValue() || Util.round(nominalVelocityMax, 2) > up.getSIMaxVelocity().doubleValue())))
				item.setAcceptable(false);
			else if (Util.round(velocityMax, 1) > sensor.getType().getMaxVelocity())
				item.setAcceptable(false);
			else if (Util.round(velocityMax, 1) < sensor.getType().getMinVelocity())
				item.setAcceptable(false);
			else if ((java.lang.Object) up.getPreferredSize() != null && (java.lang.Object.instancehelper_equals(up.getPreferredSize(), sensor.getSize()) ? false : true))
				item.setAcceptable(false);
			else
				item.setAcceptable(true);
			item.setSensorID(sensor.getId());
			item.setTransmitterID(transmitter.getId());
			NumberHandler numberHandler = up.getNumberHandler();
			item.setProduct_Ver(transmitter.getName());
			item.setMeter_Size(sensor.getSize().getName());
			item.setMeter_Min_Flowrate(new java.lang.StringBuffer().append(numberHandler.format(up.getFlowrateUnit().convertTo(minFlowrate), 2)).append(" ").append(up.getFlowrateUnit().getName()).toString());
			item.setVelocity_Max(new java.lang.StringBuffer().append(numberHandler.format(up.getVelocityUnit().convertTo(nominalVelocityMax), 2)).append(" ").append(up.getVelocityUnit().getName()).toString());
			if ((java.lang.Object) errorMin == null)
				item.setError_Min("");
			else
				item.setError_Min(new java.lang.StringBuffer().append(new java.lang.StringBuffer().append(new java.lang.StringBuffer().append("± ").append(numberHandler.format(errorMin.doubleValue(), 2)).toString()).append(" %").toString()).toString());
			if ((java.lang.Object) errorMax == null)
				item.setError_Max("");
			else
				item.setError_Max(new java.lang.StringBuffer().append(new java.lang.StringBuffer().append(new java.lang.StringBuffer().append("± ").append(numberHandler.format(errorMax.doubleValue(), 2)).toString()).append(" %").toString()).toString());
			item.setSensorMLFBmask(sensor.getMLFBmask());
			item.setTransmitterMLFBmask(transmitter.getMLFBmask());
			return item;
		}
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public static java.util.List calculateDetailMinItems(UserParameters up, com.siemens.sui.pi.sc.flow.data.mag.System s)
		{
			java.util.ArrayList arrayList = new java.util.ArrayList();
			
			double lowestAccuracy = 0.5d;
			if (s.getUncertainty().getFormula() == com.siemens.sui.pi.sc.flow.data.mag.UncertaintyFormula.ZEROPOINT_TRANSMAG)
				lowestAccuracy = 0.6d;
			// Targets in percent, worst to best; transmag gets 0.6 as its best target instead of
			// 0.5.
			double[] accuracies = new double[]{2.000000d, 1d, lowestAccuracy};
			com.siemens.sui.pi.sc.flow.data.mag.Sensor sensor = s.getSensor();
			for (int i = 0; i < accuracies.Length; i++)
			{
				// Inverts the uncertainty formula to find the velocity reaching each target, e.g.
				// (2 - 0.2) gives 0.001 * 100 / 1.8 ≈ 0.056.
				double velocity = s.getUncertainty().getAbsolute() * 100.000000d / (accuracies[i] - s.getUncertainty().getRelative());
				if (s.getUncertainty().getFormula() == com.siemens.sui.pi.sc.flow.data.mag.UncertaintyFormula.ZEROPOINT_WITH_CUTOFF)
				{
					// Clamped so the error lookup at the cutoff stays non-null.
					if (velocity < 0.100000d)
						velocity = 0.100000d;
				}
				else if (s.getUncertainty().getFormula() == com.siemens.sui.pi.sc.flow.data.mag.UncertaintyFormula.ZEROPOINT_TRANSMAG)
				{
					if (velocity < 0.25d)
						velocity = s.getUncertainty().getAbsolute_low() * 100.000000d / (accuracies[i] - s.getUncertainty().getRelative());
				}
				
				// Converts the velocity back to a flow through the nominal bore, then to the
				// velocity through the optimized bore.
				double flowrate = velocity * java.lang.Math.pow(sensor.getDiameter_Nominal(), 2.000000d) * 3.141592653589793d / 4.000000d;
				double velocityOptimized = 4.000000d * flowrate / (java.lang.Math.pow(sensor.getDiameter_Optimized(), 2.000000d) * 3.141592653589793d);
				java.lang.Double error = uncertainty(s, velocity);
				com.siemens.sui.pi.sc.flow.mag.result.DetailItem item = new com.siemens.sui.pi.sc.flow.mag.result.DetailItem(up, flowrate, velocity, velocityOptimized, error);
				((java.util.List) arrayList).add(item);
			}
			return arrayList;
		}
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public static java.util.List calculateDetailMaxItems(UserParameters up, com.siemens.sui.pi.sc.flow.data.mag.System s)
		{
			com.siemens.sui.pi.sc.flow.data.mag.Sensor sensor = s.getSensor();
			// The single detail point sits at the sensor type's maximum velocity through the
			// optimized bore. Note the argument order to DetailItem differs from the other two
			// methods.
			double velocity = sensor.getType().getMaxVelocity();
			double flowrate = velocity * java.lang.Math.pow(sensor.getDiameter_Optimized(), 2.000000d) * 3.141592653589793d / 4.000000d;
			double nominalVelocity = 4.000000d * flowrate / (java.lang.Math.pow(sensor.getDiameter_Nominal(), 2.000000d) * 3.141592653589793d);
			java.lang.Double error = uncertainty(s, nominalVelocity);
			com.siemens.sui.pi.sc.flow.mag.result.DetailItem item = new com.siemens.sui.pi.sc.flow.mag.result.DetailItem(up, flowrate, nominalVelocity, velocity, error);
			java.util.ArrayList arrayList = new java.util.ArrayList();
			((java.util.List) arrayList).add(item);
			return arrayList;
		}
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public static java.util.List calculateDetailUserItems(UserParameters up, com.siemens.sui.pi.sc.flow.data.mag.System s, System.String str)
		{
			java.util.ArrayList arrayList = new java.util.ArrayList();
			com.siemens.sui.pi.sc.flow.data.mag.Sensor sensor = s.getSensor();
			// Asks the factory for points 0 to 6, inclusive, between the user's minimum and
			// maximum flow.
			com.siemens.sui.pi.sc.flow.qfunctions.QFunction qFunction = com.siemens.sui.pi.sc.flow.qfunctions.QFunctionFactory.getInstance(str, 6, up.getSIMinFlowrate(), up.getSIMaxFlowrate());
			for (int i = 0; i <= 6; i++)
			{
				double flowrate = qFunction.get(i);
				double velocityOptimized = 4.000000d * flowrate / (java.lang.Math.pow(sensor.getDiameter_Optimized(), 2.000000d) * 3.141592653589793d);
				double velocity = 4.000000d * flowrate / (java.lang.Math.pow(sensor.getDiameter_Nominal(), 2.000000d) * 3.141592653589793d);
				java.lang.Double error = uncertainty(s, velocity);
				com.siemens.sui.pi.sc.flow.mag.result.DetailItem item = new com.siemens.sui.pi.sc.flow.mag.result.DetailItem(up, flowrate, velocity, velocityOptimized, sensor.getType().getMaxVelocity(), error);
				((java.util.List) arrayList).add(item);
			}
			return arrayList;
		}
	}
}
