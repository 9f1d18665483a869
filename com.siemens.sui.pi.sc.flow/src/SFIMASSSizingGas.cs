namespace com.siemens.sui.pi.sc.flow
{
	using java.lang;
	using java.util;
	using Sizing = com.siemens.sui.pi.sc.flow.mass.Sizing;
	using AbstractUserParameters = com.siemens.sui.pi.sc.flow.mass.AbstractUserParameters;
	using DataStore = com.siemens.sui.pi.sc.flow.data.DataStore;
	using Gas = com.siemens.sui.pi.sc.flow.data.mass.Gas;
	using Sensor = com.siemens.sui.pi.sc.flow.data.mass.Sensor;
	using Unit = com.siemens.sui.pi.sc.flow.data.Unit;
	using GasDetailItem = com.siemens.sui.pi.sc.flow.mass.result.GasDetailItem;
	using GasOverviewItem = com.siemens.sui.pi.sc.flow.mass.result.GasOverviewItem;
	using GasUserParameters = com.siemens.sui.pi.sc.flow.mass.GasUserParameters;

	public class SFIMASSSizingGas : AbstractSFIMASSSizing
	{
		//
		//   CLASS DESCRIPTION
		//   -----------------
		//
		//
		//   External applications can use this class to run product sizings for gases.
		//
		//   The gas sizing requires the following minimum input parameters:
		//   - a gas, or a gas name together with density, viscosity and number of atoms
		//   - a range of flowrate values to be provided by a min value until a max value
		//   - the unit of scale of the flowrate values to be provided
		//   - a value for the maximum allowed pressure drop
		//   - the unit of scale of the maximum pressure drop
		//   - a value for the operating pressure
		//   - the unit of scale of the operating pressure
		//   - a value for the operating temperature
		//   - the unit of scale of the operating temperature
		//
		//   Use the calculation methods of this class only after you have set the user-defined paramaters.
		//       If not, an IllegalStateException is thrown.
		//
		//

		protected internal GasUserParameters @params;


		public SFIMASSSizingGas() : base()
		{
			this.@params = null;
		}

		/// <summary>
		/// Sets the user-provided parameters common to all gas sizings.
		/// </summary>
		/// <exception cref="IllegalArgumentException"> if any invalid values are given </exception>
		private void setParameters(string minFlowrate, string maxFlowrate, Unit flowrateUnit, string pressure, Unit pressureUnit, string temperature, Unit temperatureUnit, string maxPressureDrop, Unit maxPressureDropUnit, Sensor sensor)
		{
			// The common flow, pressure drop and sensor values are set first; the operating
			// pressure and temperature setters below then write into the parameter object the base
			// call leaves in place.
			setParameters(minFlowrate, maxFlowrate, flowrateUnit, maxPressureDrop, maxPressureDropUnit, sensor);
			@params.setUserPressure(pressure);
			@params.setPressureUnit(pressureUnit);
			@params.setUserTemperature(temperature);
			@params.setTemperatureUnit(temperatureUnit);
		}

		/// <summary>
		/// Sets the user-provided parameters for a regular sizing with a gas taken from the data store.
		/// </summary>
		/// <exception cref="IllegalArgumentException"> if any invalid values are given </exception>
		public virtual void setParameters(Gas gas, string minFlowrate, string maxFlowrate, Unit flowrateUnit, string pressure, Unit pressureUnit, string temperature, Unit temperatureUnit, string maxPressureDrop, Unit maxPressureDropUnit, Sensor sensor)
		{
			// The shared values go in first, so the gas set on the next line is applied to the
			// parameter object they were stored in.
			setParameters(minFlowrate, maxFlowrate, flowrateUnit, pressure, pressureUnit, temperature, temperatureUnit, maxPressureDrop, maxPressureDropUnit, sensor);
			@params.setGas(gas);
		}

		/// <summary>
		/// Sets the user-provided parameters for a regular sizing with a gas and a normal density.
		/// </summary>
		/// <exception cref="IllegalArgumentException"> if any invalid values are given </exception>
		public virtual void setParameters(Gas gas, string minFlowrate, string maxFlowrate, Unit flowrateUnit, string pressure, Unit pressureUnit, string temperature, Unit temperatureUnit, string densityNorm, Unit densityNormUnit, string maxPressureDrop, Unit maxPressureDropUnit, Sensor sensor)
		{
			// The fourth value/unit pair is passed on as the maximum pressure drop, while the
			// third pair (densityNorm, densityNormUnit) is kept back and stored afterwards.
			setParameters(gas, minFlowrate, maxFlowrate, flowrateUnit, pressure, pressureUnit, temperature, temperatureUnit, maxPressureDrop, maxPressureDropUnit, sensor);
			@params.setUserDensityNorm(densityNorm);
			@params.setDensityNormUnit(densityNormUnit);
		}

		/// <summary>
		/// Sets the user-provided parameters for a regular sizing with a user-defined gas
		/// given by its name, operating density, dynamic viscosity and number of atoms.
		/// </summary>
		/// <exception cref="IllegalArgumentException"> if any invalid values are given </exception>
		public virtual void setParameters(string gasName, string minFlowrate, string maxFlowrate, Unit flowrateUnit, string pressure, Unit pressureUnit, string temperature, Unit temperatureUnit, string densityOperating, Unit densityOperatingUnit, string viscosityOperating, Unit viscosityOperatingUnit, int atomCount, string maxPressureDrop, Unit maxPressureDropUnit, Sensor sensor)
		{
			// The gas name is not passed on; it is stored with the values that describe the gas.
			setParameters(minFlowrate, maxFlowrate, flowrateUnit, pressure, pressureUnit, temperature, temperatureUnit, maxPressureDrop, maxPressureDropUnit, sensor);
			@params.setGasName(gasName);
			@params.setUserDensityOperating(densityOperating);
			@params.setDensityOperatingUnit(densityOperatingUnit);
			@params.setUserViscosityOperating(viscosityOperating);
			@params.setViscosityOperatingUnit(viscosityOperatingUnit);
			// The atom count is handed over as given; the parameter object derives the isentropic
			// exponent from it.
			@params.setUserIsoExpFromAtomCount(atomCount);
		}

		public virtual GasUserParameters getParameters()
		{
			return @params;
		}

		/// <summary>
		/// returns an overview page.
		/// </summary>
		/// <returns>  a HashMap for transmission with the key words
		/// Version (String): version number of the library
		/// CalculationType (String): type of calculation ("gas")
		/// Language (LanguagePack)
		/// Overview (List of GasOverviewItem)
		/// </returns>
		/// <exception cref="IllegalStateException"> if user parameters are not set </exception>
		public override Map getOverview()
		{
			// Guard for the rule in the class description: without setParameters there is nothing
			// to size against.
			if (@params == null)
			{
				throw new IllegalStateException("Missing user parameters. Call setParameters first.");
			}
			ArrayList result = new ArrayList();
			// All gas sensors are sized unless a preferred sensor narrows the list down.
			Sensor[] activeSensors = DataStore.getInstance().getMassData().getGasSensors();
			if (@params.getPreferredSensor() != null)
			{
				activeSensors = this.getPreferredSensors(activeSensors, @params.getPreferredSensor());
			}
			int sensorCounter;
			GasOverviewItem currentItem;
			// Sensors that are null or for which no overview item is returned are skipped, so the
			// overview list can be empty but is never null.
			if (activeSensors != null)
			{
				for (sensorCounter = 0; sensorCounter < activeSensors.Length; sensorCounter++)
				{
					if (activeSensors[sensorCounter] != null)
					{
						currentItem = Sizing.calculateGasOverviewItem(@params, activeSensors[sensorCounter]);
						if (currentItem != null)
						{
							result.add(currentItem);
						}
					}
				}
			}
			HashMap resultMap = new HashMap();
			resultMap.put("Language", @params.getLanguage());
			resultMap.put("Overview", result);
			resultMap.put("Gas_Name", @params.getGasName());
			resultMap.put("Min_Flowrate", number.format(@params.getUserMinFlowrate()) + " " + @params.getFlowrateUnit().getName());
			resultMap.put("Max_Flowrate", number.format(@params.getUserMaxFlowrate()) + " " + @params.getFlowrateUnit().getName());
			// Density and viscosity are held in SI units and converted back into the display unit,
			// shown with 4 significant digits here against 2 on the details page.
			resultMap.put("Density", number.formatMeaning(@params.getDensityUnit().convertTo(@params.getSIDensityOperating()), 4) + " " + @params.getDensityUnit().getName());
			resultMap.put("Viscosity", number.formatMeaning(@params.getViscosityDynamicUnit().convertTo(@params.getSIViscosityDynamic()), 4) + " " + @params.getViscosityDynamicUnit().getName());
			resultMap.put("OperatingPressure", number.format(@params.getUserPressure()) + " " + @params.getPressureUnit().getName());
			// Sound speed is always reported in m/s, whatever units the user chose.
			resultMap.put("SoundSpeed", number.formatMeaning(Sizing.soundSpeed(@params), 4) + " m/s");
			resultMap.put("Temperature", number.format(@params.getUserTemperature()) + " " + @params.getTemperatureUnit().getName());
			resultMap.put("CalculationType", "gas");
			resultMap.put("Version", AbstractSizing.getVersion());
			return resultMap;
		}

		/// <summary>
		/// returns a details page for a selected sensor.
		/// </summary>
		/// <param name="m">
		/// 	a HashMap containing the key value SensorID (String) defining the sensor for which the details should be displayed.
		/// </param>
		/// <returns>  a HashMap for transmission with the key words
		/// Version (String): version number of the library
		/// CalculationType (String): type of calculation ("gas")
		/// Language (LanguagePack)
		/// LinFlowRange (List of DetailItem): the detail items for the output linear flow scale
		/// LogFlowRange (List of DetailItem): the detail items for the output logarithmic flow scale
		/// ExpFlowRange (List of DetailItem): the detail items for the output exponential flow scale
		/// Flowrate_Unit (String)
		/// PressureDrop_Unit (String)
		/// Velocity_Unit (String)
		/// ProductType (String)
		/// ProductName (String)
		/// Max_Flowrate (String): description of the user parameter maximum flowrate
		/// Min_Flowrate (String): description of the user parameter minimum flowrate
		/// Density (String): description of the user parameter density
		/// Viscosity (String): description of the user parameter viscosity
		/// OperatingPressure (String): description of the user parameter operating pressure
		/// Temperature (String): description of the user parameter temperature
		/// SoundSpeed (String): description of the sound velocity in the pipe
		/// </returns>
		/// <exception cref="IllegalStateException"> if user parameters are not set </exception>
		/// <exception cref="IllegalArgumentException"> if sensor ID given is not okay </exception>
		public override Map getDetails(Map m)
		{
			// The sensor ID is parsed before the parameter check, so a missing or non-numeric
			// SensorID fails even when parameters are set.
			int sensorID = Integer.parseInt((string) m.get("SensorID"));
			if (@params == null)
			{
				throw new IllegalStateException("Missing user parameters. Call setParameters first.");
			}
			DataStore store = DataStore.getInstance();
			// The sensor is used below without a null check, so an ID unknown to the data store
			// fails when its type and name are read.
			Sensor sensor = store.getMassData().getSensorByID(sensorID);
			// The same sensor is sized over three flow scales; only the linear scale feeds the
			// flow velocity warning.
			List logPressure = Sizing.calculateGasDetailItems(@params, sensor, "log");
			List linPressure = Sizing.calculateGasDetailItems(@params, sensor, "lin");
			List expPressure = Sizing.calculateGasDetailItems(@params, sensor, "exp");
			HashMap resultMap = new HashMap();
			resultMap.put("Language", @params.getLanguage());
			resultMap.put("LogFlowRange", logPressure);
			resultMap.put("LinFlowRange", linPressure);
			resultMap.put("ExpFlowRange", expPressure);
			resultMap.put("Flowrate_Unit", @params.getFlowrateUnit().getName());
			resultMap.put("PressureDrop_Unit", @params.getMaxPressureDropUnit().getName());
			resultMap.put("Velocity_Unit", "m/s");
			resultMap.put("ProductType", sensor.getType().getName());
			resultMap.put("ProductName", sensor.getName());
			// Both branches give the maximum Mach number text; only when a linear item exceeds it
			// is the extra heading added and the highlight flag set.
			if (isFlowVelocityWarning(linPressure))
			{
				resultMap.put("FlowVelocityWarningHighlight", Boolean.TRUE);
				resultMap.put("FlowVelocityWarning", lang.get("show_High_MachNo") + "\n" + Util.replace(lang.get("pres_High_MachNo"), "<MaxMachNo>", number.format(sensor.getType().getMaxMachNo(), 2)) + "\n" + lang.get("show_Mach_No_Def"));
			}
			else
			{
				resultMap.put("FlowVelocityWarningHighlight", Boolean.FALSE);
				resultMap.put("FlowVelocityWarning", Util.replace(lang.get("pres_High_MachNo"), "<MaxMachNo>", number.format(sensor.getType().getMaxMachNo(), 2)) + "\n" + lang.get("show_Mach_No_Def"));
			}
			resultMap.put("MLFBmask", sensor.getMLFBmask());
			resultMap.put("Gas_Name", @params.getGasName());
			resultMap.put("Min_Flowrate", number.format(@params.getUserMinFlowrate()) + " " + @params.getFlowrateUnit().getName());
			resultMap.put("Max_Flowrate", number.format(@params.getUserMaxFlowrate()) + " " + @params.getFlowrateUnit().getName());
			resultMap.put("Density", number.formatMeaning(@params.getDensityUnit().convertTo(@params.getSIDensityOperating()), 2) + " " + @params.getDensityUnit().getName());
			resultMap.put("Viscosity", number.formatMeaning(@params.getViscosityDynamicUnit().convertTo(@params.getSIViscosityDynamic()), 2) + " " + @params.getViscosityDynamicUnit().getName());
			resultMap.put("OperatingPressure", number.format(@params.getUserPressure()) + " " + @params.getPressureUnit().getName());
			resultMap.put("SoundSpeed", number.formatMeaning(Sizing.soundSpeed(@params), 2) + " m/s");
			resultMap.put("Temperature", number.format(@params.getUserTemperature()) + " " + @params.getTemperatureUnit().getName());
			resultMap.put("CalculationType", "gas");
			resultMap.put("Version", AbstractSizing.getVersion());
			return resultMap;
		}

		/// <summary>
		/// True as soon as one detail item reports its Mach number out of bounds; an empty list
		/// gives false.
		/// </summary>
		private bool isFlowVelocityWarning(List items)
		{
			Iterator iterator = items.iterator();
			while (iterator.hasNext())
			{
				// Every item is cast to GasDetailItem, so the list must hold only those.
				GasDetailItem item = (GasDetailItem)iterator.next();
				if (item.isMachNoOutOfBounds())
				{
					return true;
				}
			}
			return false;
		}

		protected internal override AbstractUserParameters constructParameters()
		{
			// The new object is kept in the field as well as returned, so getOverview and
			// getDetails see the same instance the caller fills.
			this.@params = new GasUserParameters(number, lang);
			return @params;
		}

		protected internal override void parseParameters(Map m)
		{
			// The gas from the map decides which fields follow: a known gas needs only a normal
			// density when it has none stored, an unknown gas needs name, operating density,
			// viscosity and atom count.
			@params.setGas(m.get("MGWK_7MF1002_GASNAME"));
			@params.setUserPressure(m.get("MGWK_7MF1002_OPPPRE"));
			@params.setPressureUnit(m.get("MGWK_7MF1002_OPPPREUNIT"));
			@params.setUserTemperature(m.get("MGWK_7MF1002_TEMP"));
			@params.setTemperatureUnit(m.get("MGWK_7MF1002_TEMPUNIT"));
			if (@params.getGas() != null)
			{
				if (@params.getGas().getDensity() == null)
				{
					@params.setUserDensityNorm(m.get("MGWK_7MF1002_DENSNO"));
					@params.setDensityNormUnit(m.get("MGWK_7MF1002_DENSNOUNIT"));
				}
			}
			else
			{
				@params.setGasName(m.get("MGWK_7MF1002_GASNAMEINP"));
				@params.setUserDensityOperating(m.get("MGWK_7MF1002_DENSOP"));
				@params.setDensityOperatingUnit(m.get("MGWK_7MF1002_DENSOPUNIT"));
				@params.setUserViscosityOperating(m.get("MGWK_7MF1002_VISC"));
				@params.setViscosityOperatingUnit(m.get("MGWK_7MF1002_VISCUNIT"));
				@params.setUserIsoExpFromAtomCount(m.get("MGWK_7MF1002_NOATOMS"));
			}
		}
	}

}
