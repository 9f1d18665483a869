/*
 * Sizes device systems of one chosen sensor type from user flow parameters and builds localized
 * result maps for an overview table and a detail view. The class holds one piece of state,
 * @params. The base-class locale (checked through inputLocale and outputLocale) must be set before
 * either setParameters overload, and a setParameters call must succeed before getOverview or
 * getDetails. getOverview collects candidate systems and turns each one into an OverviewItem
 * through Sizing. getDetails looks up one system by transmitter and sensor ID, builds five detail
 * lists, and adds a warning text when any detail item reports an out-of-bounds velocity.
 */
using System;

namespace com.siemens.sui.pi.sc.flow
{
	public class SFIMAGSizing : AbstractSizing
	{
		/// <summary>
		/// Null until a setParameters call succeeds, and cleared again when the map overload
		/// rejects its input, so the getters then throw IllegalStateException.
		/// </summary>
		private com.siemens.sui.pi.sc.flow.mag.UserParameters @params;

		public SFIMAGSizing() : base()
		{
			@params = null;
		}

		/// <summary>
		/// showEOLSizes is only passed through to calculateOverviewItem. The result is a Hashtable,
		/// which rejects null keys and values, unlike the HashMap used by getDetails.
		/// </summary>
		public virtual java.util.Map getOverview(bool showEOLSizes)
		{
			if (@params == null)
			{
				throw new java.lang.IllegalStateException("Missing user parameters. Call setParameters first.");
			}
			java.util.ArrayList overviewItems = new java.util.ArrayList();

			// get all systems for chosen sensortype,
			// try to find preferred size first
			com.siemens.sui.pi.sc.flow.data.mag.System[] systems;
			// With no preferred size, every system of the sensor type is considered. Otherwise
			// only a window of at most five sensors centred on the preferred size is used.
			if (@params.getPreferredSize() == null)
			{
				systems = @params.getSensorType().getSystems();
			}
			else
			{
				com.siemens.sui.pi.sc.flow.data.mag.Sensor[] sensByChoice = new com.siemens.sui.pi.sc.flow.data.mag.Sensor[5];
				com.siemens.sui.pi.sc.flow.data.mag.Sensor[] sensAll = @params.getSensorType().getSensors();

				for (int i = 0; i < sensAll.Length; i++)
				{
					if (sensAll[i].getSize().Equals(@params.getPreferredSize()))
					{
						// The window runs from two below to two above the match, clamped to the
						// array. With 10 sensors and a match at index 1, it covers 0..3 and fills
						// four slots, leaving slot 4 null. If no size matches, every slot stays
						// null.
						int downEdge = i-2;
						int upEdge = i+2;
						if (downEdge < 0)
						{
							downEdge= 0;
						}
						if (upEdge >= sensAll.Length)
						{
							upEdge= sensAll.Length-1;
						}
						int j = 0;
						// This reuses the outer loop variable i, which is harmless only because
						// the break right after leaves the outer loop at once.
						for(i = downEdge; i <= upEdge; i++)
						{
							sensByChoice[j] = sensAll[i];
							j++;
						}
						break;
					}
				}
				systems = @params.getSensorType().getSystems(sensByChoice);
			}
			if (systems != null)
			{
				for (int i = 0; i < systems.Length; i++)
				{
					// Null entries are skipped, and items for which calculateOverviewItem returns
					// null are left out of the overview.
					if (systems[i] != null)
					{
						com.siemens.sui.pi.sc.flow.mag.result.OverviewItem item = com.siemens.sui.pi.sc.flow.mag.Sizing.calculateOverviewItem(@params, systems[i], showEOLSizes);
						if (item != null)
						{
							overviewItems.add(item);
						}
					}
				}
			}

			java.util.Hashtable retValue = new java.util.Hashtable();
			retValue.put("Language", @params.getLanguage());
			retValue.put("Overview", overviewItems);
			retValue.put("Sensor_Choice", @params.getSensorType().getName());
			retValue.put("Liquid_Name", @params.getLanguage().get("input_Liquid_Name_Txt"));
			// The flow rates are formatted with the base class's number formatter and suffixed
			// with the flowrate unit's name.
			retValue.put("Min_Flowrate", number.format(@params.getUserMinFlowrate()) + " " + @params.getFlowrateUnit().getName());
			retValue.put("Max_Flowrate", number.format(@params.getUserMaxFlowrate()) + " " + @params.getFlowrateUnit().getName());
			retValue.put("Version", AbstractSizing.getVersion());
			return retValue;
		}

		/// <summary>
		/// Scans the five lists that getDetails stores under these keys and returns true at the
		/// first DetailItem flagged out of bounds. Each key must map to a non-null List of
		/// DetailItems, or the cast or iterator fails.
		/// </summary>
		private bool isVelocityOutOfBound(java.util.Map m)
		{
			string[] keys = new string[] {"LowFlowRange", "MaxFlowRange", "SelectedLogFlowRange", "SelectedLinFlowRange", "SelectedExpFlowRange"};

			for (int i = 0; i < keys.Length; i++)
			{
				java.util.List list = (java.util.List) m.get(keys[i]);

				for (java.util.Iterator it = list.iterator(); it.hasNext();)
				{
					com.siemens.sui.pi.sc.flow.mag.result.DetailItem item = (com.siemens.sui.pi.sc.flow.mag.result.DetailItem) it.next();

					if (item.isVelocityOutOfBounds())
						return true;

				}
			}
			return false;
		}

		public virtual void setParameters(string minFlowrate, string maxFlowrate, com.siemens.sui.pi.sc.flow.data.Unit flowrateUnit, string minAccuracy, string maxVelocity, com.siemens.sui.pi.sc.flow.data.Unit velocityUnit, com.siemens.sui.pi.sc.flow.data.mag.SensorType sensorType, com.siemens.sui.pi.sc.flow.data.mag.SensorSize preferredSize)
		{
			if (inputLocale == null || outputLocale == null)
			{
				throw new java.lang.IllegalStateException("Missing locale. Call setLocale first.");
			}

			@params = new com.siemens.sui.pi.sc.flow.mag.UserParameters(number, lang);
			@params.setUserMinFlowrate(minFlowrate);
			@params.setUserMaxFlowrate(maxFlowrate);
			@params.setFlowrateUnit(flowrateUnit);
			@params.setUserMinAccuracy(minAccuracy);
			@params.setUserMaxVelocity(maxVelocity);
			@params.setVelocityUnit(velocityUnit);
			@params.setSensorType(sensorType);
			@params.setPreferredSize(preferredSize);
		}

		public override void setParameters(java.util.Map m)
		{
			if (inputLocale == null || outputLocale == null)
			{
				throw new java.lang.IllegalStateException("Missing locale. Call setLocale first.");
			}
			// Copying into a case-insensitive TreeMap lets keys match in any letter case, for
			// example "mgwk_7mf1001_flramin". Absent keys yield null.
			java.util.TreeMap sortedMap = new java.util.TreeMap(java.lang.String.CASE_INSENSITIVE_ORDER);
			sortedMap.putAll(m);

			@params = new com.siemens.sui.pi.sc.flow.mag.UserParameters(number, lang);
			@params.setUserMinFlowrate(sortedMap.get("MGWK_7MF1001_FLRAMIN"));
			@params.setUserMaxFlowrate(sortedMap.get("MGWK_7MF1001_FLRAMAX"));
			@params.setFlowrateUnit(sortedMap.get("MGWK_7MF1001_FLRAUNIT"));
			@params.setUserMinAccuracy(sortedMap.get("MGWK_7MF1001_ACCMIN"));
			@params.setUserMaxVelocity(sortedMap.get("MGWK_7MF1001_VELMAX"));
			@params.setVelocityUnit(sortedMap.get("MGWK_7MF1001_VELEINH"));
			@params.setSensorType(sortedMap.get("MGWK_7MF1001_SENSCH"));
			// Here the preferred size is given by ID, whereas the typed overload takes a
			// SensorSize object.
			@params.setPreferredSizeID(sortedMap.get("MGWK_7MF1001_SENSSIZE"));

			// Completeness is checked before validity. Either failure clears @params so that an
			// earlier successful setting does not survive, and the validity error uses a localized
			// message.
			if (!@params.isComplete())
			{
				@params = null;
				throw new java.lang.IllegalArgumentException("Missing parameters from input");
			}
			if (!@params.isValid())
			{
				@params = null;
				throw new java.lang.IllegalArgumentException(lang.get("input_Error_MaxMinFlowrate"));
			}
		}

		/// <summary>
		/// Returns the held instance itself, or null, so changes made by the caller affect later
		/// overview and detail calls.
		/// </summary>
		public virtual com.siemens.sui.pi.sc.flow.mag.UserParameters getParameters()
		{
			return @params;
		}

		public override java.util.Map getOverview()
		{
			return getOverview(false);
		}

		public override java.util.Map getDetails(java.util.Map m)
		{
			// The IDs are parsed before the @params check, so a missing or non-numeric ID raises
			// NumberFormatException even when no parameters are set.
			int transID = java.lang.Integer.parseInt((string)m.get("TransmitterID"));
			int senID = java.lang.Integer.parseInt((string)m.get("SensorID"));
			if (@params == null)
			{
				throw new java.lang.IllegalStateException("Missing user parameters. Call setParameters first.");
			}
			com.siemens.sui.pi.sc.flow.data.DataStore data = com.siemens.sui.pi.sc.flow.data.DataStore.getInstance();
			com.siemens.sui.pi.sc.flow.data.mag.System sys = data.getMagData().getSystemByID(transID, senID);

			// The three user-range lists differ only in the "log", "lin" or "exp" argument. The
			// keys they are stored under below must match those read by isVelocityOutOfBound.
			java.util.List flowMinCalcList = com.siemens.sui.pi.sc.flow.mag.Sizing.calculateDetailMinItems(@params, sys);
			java.util.List flowMaxCalcList = com.siemens.sui.pi.sc.flow.mag.Sizing.calculateDetailMaxItems(@params, sys);
			java.util.List logCalcList = com.siemens.sui.pi.sc.flow.mag.Sizing.calculateDetailUserItems(@params, sys, "log");
			java.util.List linCalcList = com.siemens.sui.pi.sc.flow.mag.Sizing.calculateDetailUserItems(@params, sys, "lin");
			java.util.List expCalcList = com.siemens.sui.pi.sc.flow.mag.Sizing.calculateDetailUserItems(@params, sys, "exp");

			java.util.HashMap retValue = new java.util.HashMap();
			retValue.put("Language", @params.getLanguage());
			retValue.put("Sensor_Size", sys.getSensor().getSize().getName());
			retValue.put("LowFlowRange", flowMinCalcList);
			retValue.put("MaxFlowRange", flowMaxCalcList);
			retValue.put("SelectedLogFlowRange", logCalcList);
			retValue.put("SelectedLinFlowRange", linCalcList);
			retValue.put("SelectedExpFlowRange", expCalcList);
			retValue.put("Flowrate_Unit", @params.getFlowrateUnit().getName());
			retValue.put("Velocity_Unit", @params.getVelocityUnit().getName());
			// This must run after all five lists are put, because it reads them back from
			// retValue.
			if (this.isVelocityOutOfBound(retValue))
			{
				string highVelocityMsg = @params.getLanguage().get("pres_High_Velocity");
				// Both placeholders get the sensor type's maximum velocity with two decimals, the
				// second scaled by 1.25, so a maximum of 10 gives 10 and 12.5.
				highVelocityMsg = com.siemens.sui.pi.sc.flow.Util.replace(highVelocityMsg, "<MaxVelocity>", number.format(sys.getSensor().getType().getMaxVelocity(), 2));
				highVelocityMsg = com.siemens.sui.pi.sc.flow.Util.replace(highVelocityMsg, "<aMaxVelocity>", number.format(sys.getSensor().getType().getMaxVelocity() * 1.25, 2));
				retValue.put("High_Velocity_Msg", highVelocityMsg);
			}
			retValue.put("Converter_Choice", sys.getTransmitter().getName());
			retValue.put("Sensor_Choice", @params.getSensorType().getName());
			retValue.put("Liquid_Name", @params.getLanguage().get("input_Liquid_Name_Txt"));
			retValue.put("Min_Flowrate", number.format(@params.getUserMinFlowrate()) + " " + @params.getFlowrateUnit().getName());
			retValue.put("Max_Flowrate", number.format(@params.getUserMaxFlowrate()) + " " + @params.getFlowrateUnit().getName());
			retValue.put("TransmitterMLFBmask", sys.getTransmitter().getMLFBmask());
			retValue.put("SensorMLFBmask", sys.getSensor().getMLFBmask());
			// A positive low-velocity uncertainty selects the two-part message. The absolute
			// values are multiplied by 1000 to match the mm/s label, so 0.0015 shows as 1.5.
			if (sys.getUncertainty().getAbsolute_low() > 0)
			{
			retValue.put("Accuracy_Msg", @params.getLanguage().get("pres_Accuracy") + ": " + number.format(sys.getUncertainty().getRelative(), 1) + "% ± " + number.format(sys.getUncertainty().getAbsolute() * 1000, 1) + " mm/s (v > 0.25 m/s), " + number.format(sys.getUncertainty().getAbsolute_low() * 1000, 1) + " mm/s (v < 0.25 m/s)");
			}
			else
			{
			retValue.put("Accuracy_Msg", @params.getLanguage().get("pres_Accuracy") + ": " + number.format(sys.getUncertainty().getRelative(), 1) + "% ± " + number.format(sys.getUncertainty().getAbsolute() * 1000, 1) + " mm/s");
			}
			retValue.put("Version", AbstractSizing.getVersion());
			return retValue;
		}

		/// <summary>
		/// Opens the introduction text for the output locale set in the base class.
		/// </summary>
		protected internal override java.io.Reader getIntroductionReader()
		{
			com.siemens.sui.pi.sc.flow.data.ResourceLoader loader = new com.siemens.sui.pi.sc.flow.data.ResourceLoader();
			return loader.openIntroductionMAG(outputLocale);
		}
	}
}
