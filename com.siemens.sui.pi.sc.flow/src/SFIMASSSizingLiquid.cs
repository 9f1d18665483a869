/*
 * Liquid variant of the mass-sizing calculator. It plugs into AbstractSFIMASSSizing through
 * constructParameters, which creates and stores LiquidUserParameters, and parseParameters, which
 * reads the liquid-specific map keys. getOverview evaluates every liquid sensor, or the subset
 * that getPreferredSensors returns for a preferred sensor, through calculateLiquidOverviewItem.
 * getDetails computes log, lin and exp detail lists for one sensor ID. @params is the shared state
 * and stays null until parameters are set.
 */
using System;

namespace com.siemens.sui.pi.sc.flow
{
	public class SFIMASSSizingLiquid : AbstractSFIMASSSizing
	{
		/// <summary>
		/// constructParameters stores here the same object it returns, so the liquid fields written
		/// later land on that instance.
		/// </summary>
		protected internal com.siemens.sui.pi.sc.flow.mass.LiquidUserParameters @params;

		public SFIMASSSizingLiquid() : base()
		{
			@params = null;
		}

		protected internal override com.siemens.sui.pi.sc.flow.mass.AbstractUserParameters constructParameters()
		{
			@params = new com.siemens.sui.pi.sc.flow.mass.LiquidUserParameters(number, lang);
			return @params;
		}

		protected internal override void parseParameters(java.util.Map m)
		{
			@params.setLiquidName(m.get("MGWK_7MF1002_LIQNAME"));
			@params.setUserViscosity(m.get("MGWK_7MF1002_VISC"));
			@params.setViscosityUnit(m.get("MGWK_7MF1002_VISCUNIT"));
			@params.setUserDensity(m.get("MGWK_7MF1002_DENS"));
			@params.setDensityUnit(m.get("MGWK_7MF1002_DENSUNIT"));
		}

		public virtual void setParameters(string liquidName, string minFlowrate, string maxFlowrate, com.siemens.sui.pi.sc.flow.data.Unit flowrateUnit, string viscosity, com.siemens.sui.pi.sc.flow.data.Unit viscosityUnit, string density, com.siemens.sui.pi.sc.flow.data.Unit densityUnit, string maxPressureDrop, com.siemens.sui.pi.sc.flow.data.Unit maxPressureDropUnit, com.siemens.sui.pi.sc.flow.data.mass.Sensor s)
		{
			// The shared fields go through the six-argument setParameters first. @params must be
			// non-null after that call, because the liquid setters below dereference it.
			this.setParameters(minFlowrate, maxFlowrate, flowrateUnit, maxPressureDrop, maxPressureDropUnit, s);
			@params.setLiquidName(liquidName);
			@params.setUserViscosity(viscosity);
			@params.setViscosityUnit(viscosityUnit);
			@params.setUserDensity(density);
			@params.setDensityUnit(densityUnit);
		}

		/// <summary>
		/// Returns the stored instance, or null before parameters are set.
		/// </summary>
		public virtual com.siemens.sui.pi.sc.flow.mass.LiquidUserParameters getParameters()
		{
			return @params;
		}

		public override java.util.Map getOverview()
		{
			if (@params == null)
			{
				throw new java.lang.IllegalStateException("Missing user parameters. Call setParameters first.");
			}
			java.util.ArrayList items = new java.util.ArrayList();
			// Starts from every liquid sensor in the DataStore singleton and narrows the list only
			// when a preferred sensor is set. Null entries and null items are skipped.
			com.siemens.sui.pi.sc.flow.data.mass.Sensor[] sensors = com.siemens.sui.pi.sc.flow.data.DataStore.getInstance().getMassData().getLiquidSensors();
			if (@params.getPreferredSensor() != null)
			{
				sensors = this.getPreferredSensors(sensors, @params.getPreferredSensor());
			}
			if (sensors != null)
			{
				for (int i = 0; i < sensors.Length; i++)
				{
					if (sensors[i] != null)
					{
						com.siemens.sui.pi.sc.flow.mass.result.LiquidOverviewItem item = com.siemens.sui.pi.sc.flow.mass.Sizing.calculateLiquidOverviewItem(@params, sensors[i]);
						if (item != null)
						{
							items.add(item);
						}
					}
				}
			}

			java.util.HashMap retValue = new java.util.HashMap();
			retValue.put("Language", @params.getLanguage());
			retValue.put("Overview", items);
			retValue.put("Liquid_Name", @params.getLiquidName());
			retValue.put("Min_Flowrate", number.format(@params.getUserMinFlowrate()) + " " + @params.getFlowrateUnit().getName());
			retValue.put("Max_Flowrate", number.format(@params.getUserMaxFlowrate()) + " " + @params.getFlowrateUnit().getName());
			retValue.put("Density", number.format(@params.getUserDensity().doubleValue()) + " " + @params.getDensityUnit().getName());
			retValue.put("Viscosity", number.format(@params.getUserViscosity()) + " " + @params.getViscosityUnit().getName());
			// Tags both result maps so that consumers can tell liquid results apart.
			retValue.put("CalculationType", "liquid");
			retValue.put("Version", AbstractSizing.getVersion());
			return retValue;
		}

		public override java.util.Map getDetails(java.util.Map m)
		{
			// The ID is parsed before the @params check, so a bad or missing SensorID fails with
			// NumberFormatException first.
			int sensorID = java.lang.Integer.parseInt((string)m.get("SensorID"));
			if (@params == null)
			{
				throw new java.lang.IllegalStateException("Missing user parameters. Call setParameters first.");
			}
			com.siemens.sui.pi.sc.flow.data.DataStore data = com.siemens.sui.pi.sc.flow.data.DataStore.getInstance();
			com.siemens.sui.pi.sc.flow.data.mass.Sensor sensor = data.getMassData().getSensorByID(sensorID);

			java.util.List logCalcList = com.siemens.sui.pi.sc.flow.mass.Sizing.calculateLiquidDetailItems(@params, sensor, "log");
			java.util.List linCalcList = com.siemens.sui.pi.sc.flow.mass.Sizing.calculateLiquidDetailItems(@params, sensor, "lin");
			java.util.List expCalcList = com.siemens.sui.pi.sc.flow.mass.Sizing.calculateLiquidDetailItems(@params, sensor, "exp");

			java.util.HashMap retValue = new java.util.HashMap();
			retValue.put("Language", @params.getLanguage());
			retValue.put("LogFlowRange", logCalcList);
			retValue.put("LinFlowRange", linCalcList);
			retValue.put("ExpFlowRange", expCalcList);
			retValue.put("Flowrate_Unit", @params.getFlowrateUnit().getName());
			retValue.put("PressureDrop_Unit", @params.getMaxPressureDropUnit().getName());
			// The velocity unit is the fixed string "m/s", not a value taken from the parameters.
			retValue.put("Velocity_Unit", "m/s");
			retValue.put("MLFBmask", sensor.getMLFBmask());
			retValue.put("ProductType", sensor.getType().getName());
			retValue.put("ProductName", sensor.getName());
			retValue.put("Liquid_Name", @params.getLiquidName());
			retValue.put("Min_Flowrate", number.format(@params.getUserMinFlowrate()) + " " + @params.getFlowrateUnit().getName());
			retValue.put("Max_Flowrate", number.format(@params.getUserMaxFlowrate()) + " " + @params.getFlowrateUnit().getName());
			retValue.put("Density", number.format(@params.getUserDensity().doubleValue()) + " " + @params.getDensityUnit().getName());
			retValue.put("Viscosity", number.format(@params.getUserViscosity()) + " " + @params.getViscosityUnit().getName());
			retValue.put("CalculationType", "liquid");
			retValue.put("Version", AbstractSizing.getVersion());
			return retValue;
		}
	}
}
