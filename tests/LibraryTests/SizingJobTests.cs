/*
 * Runs each sizing job from start to end against the shipped reference data in the DataStore
 * singleton, which all tests share, and compares the formatted strings and row objects returned in
 * Java maps. A sizer gets both locales before its parameters, given either as a key map or as
 * typed values. getOverview returns candidate meters as rows, and getDetails takes a sensor id and
 * a transmitter id and returns flow tables and messages for that choice. Calling setParameters
 * again on the same sizer replaces the earlier job. The last tests cover the version text,
 * serialization of the store, and input errors.
 */
using System;
using System.IO;
using com.siemens.sui.pi.sc.flow;
using com.siemens.sui.pi.sc.flow.data;
using com.siemens.sui.pi.sc.flow.mass;
using com.siemens.sui.pi.sc.flow.mag.result;
using com.siemens.sui.pi.sc.flow.mass.result;
using Xunit;

namespace LibraryTests
{
	/// <summary>The library's jobs, as its callers join it: setLocale, setParameters, getOverview, getDetails.</summary>
	public class SizingJobTests
	{
		// Unit ids of the shipped reference data.
		private const string KgPerHour = "3", NormalM3PerHour = "10", KgPerM3 = "16", MetrePerSecond = "19", CentiPoise = "21", Bar = "25", Celsius = "31";

		private static readonly java.util.Locale English = new java.util.Locale("en");

		/// <summary>
		/// Uses English for both reading input and writing results, so the expected strings use
		/// English separators. It returns the sizer so that a test can create and configure it in
		/// one expression.
		/// </summary>
		private static T Sizer<T>(T sizer) where T : AbstractSizing
		{
			sizer.setLocale(English, English);
			return sizer;
		}

		/// <summary>
		/// Reads its arguments as key, value, key, value. An odd count throws at pairs[i + 1], and
		/// a repeated key keeps its last value.
		/// </summary>
		private static java.util.Map Keys(params string[] pairs)
		{
			java.util.HashMap map = new java.util.HashMap();
			for (int i = 0; i < pairs.Length; i += 2)
			{
				map.put(pairs[i], pairs[i + 1]);
			}
			return map;
		}

		private static java.util.List Rows(java.util.Map result, string key)
		{
			return (java.util.List)result.get(key);
		}

		private static java.util.Map Liquid(string minFlow, string maxFlow)
		{
			// Fills every liquid key except the flow range with fixed values: water at 1000 kg/m3
			// and 1 cP, a maximum pressure drop of 1 bar, and flows in kg/h.
			return Keys("MGWK_7MF1002_FLRAMIN", minFlow, "MGWK_7MF1002_FLRAMAX", maxFlow, "MGWK_7MF1002_FLRAUNIT", KgPerHour,
				"MGWK_7MF1002_PREDROPMAX", "1", "MGWK_7MF1002_PREDROPUNIT", Bar, "MGWK_7MF1002_LIQNAME", "Water",
				"MGWK_7MF1002_VISC", "1", "MGWK_7MF1002_VISCUNIT", CentiPoise, "MGWK_7MF1002_DENS", "1000", "MGWK_7MF1002_DENSUNIT", KgPerM3);
		}

		private static java.util.Map Gas(params string[] gasKeys)
		{
			java.util.Map map = Keys("MGWK_7MF1002_FLRAMIN", "10", "MGWK_7MF1002_FLRAMAX", "100", "MGWK_7MF1002_FLRAUNIT", KgPerHour,
				"MGWK_7MF1002_PREDROPMAX", "0.5", "MGWK_7MF1002_PREDROPUNIT", Bar, "MGWK_7MF1002_OPPPRE", "10", "MGWK_7MF1002_OPPPREUNIT", Bar,
				"MGWK_7MF1002_TEMP", "20", "MGWK_7MF1002_TEMPUNIT", Celsius);
			// Added after the base keys, so a gas key given by the caller replaces a default with
			// the same name.
			map.putAll(Keys(gasKeys));
			return map;
		}

		private static java.util.Map Details(AbstractSizing sizer, string sensorId)
		{
			// Details always use transmitter "1"; only the sensor changes.
			return sizer.getDetails(Keys("SensorID", sensorId, "TransmitterID", "1"));
		}

		[Fact]
		public void MagSizingWithTypedParametersListsSystemsAndDetailsOne()
		{
			SFIMAGSizing sizer = Sizer(new SFIMAGSizing());
			UnitDataStore units = DataStore.getInstance().getUnits();
			sizer.setParameters("1", "10", units.findUnitByName("Nm3/h"), "", "", units.findUnitByName("m/s"),
				DataStore.getInstance().getMagData().getSensorTypeByName("MAG3100"), null);
			java.util.Map overview = sizer.getOverview();
			// The minimum is shown as "1 m3/h" although it was given in Nm3/h.
			Assert.Equal("1 m3/h", overview.get("Min_Flowrate"));
			Assert.Equal("MAG3100", overview.get("Sensor_Choice"));
			OverviewItem first = (OverviewItem)Rows(overview, "Overview").get(0);
			Assert.Equal("DN 25 / 1\"", first.getMeter_Size());
			Assert.Equal("5.66 m/s", first.getVelocity_Max());
			Assert.True(first.isAcceptable());

			// The ids come from the chosen row rather than from fixed values, so the details
			// follow whichever system the overview lists first.
			java.util.Map details = sizer.getDetails(Keys("TransmitterID", first.getTransmitterID().ToString(), "SensorID", first.getSensorID().ToString()));
			// Seven linear points start at the minimum flow, so the first one reads "1.00". The
			// high-velocity message is left out of the map entirely rather than set to an empty
			// value.
			Assert.Equal(7, Rows(details, "SelectedLinFlowRange").size());
			Assert.Equal(3, Rows(details, "LowFlowRange").size());
			Assert.Equal("1.00", ((DetailItem)Rows(details, "SelectedLinFlowRange").get(0)).getFlowrate());
			Assert.Equal("Accuracy: 0.4% ± 1.0 mm/s", details.get("Accuracy_Msg"));
			Assert.False(details.containsKey("High_Velocity_Msg"));

			// A maximum velocity of 15 ft/s (4.57 m/s) is below DN 25's 5.66 m/s.
			sizer.setParameters("1", "10", units.findUnitByName("Nm3/h"), "", "15", units.findUnitByName("ft/s"),
				DataStore.getInstance().getMagData().getSensorTypeByName("MAG3100"), null);
			OverviewItem limited = (OverviewItem)Rows(sizer.getOverview(), "Overview").get(0);
			// Velocities are now shown in the chosen unit: 5.66 / 0.3048 is about 18.57 ft/s,
			// which exceeds the 15 ft/s limit, so the row is no longer acceptable.
			Assert.Equal("18.57 ft/s", limited.getVelocity_Max());
			Assert.False(limited.isAcceptable());
		}

		[Fact]
		public void MagSizingByKeyMapWithPreferredSizeAcceptsOnlyThatSizeAmongItsNeighbours()
		{
			SFIMAGSizing sizer = Sizer(new SFIMAGSizing());
			// The velocity-unit key is in lower case here and in upper case elsewhere, so key
			// lookup is expected to ignore case.
			sizer.setParameters(Keys("MGWK_7MF1001_FLRAMIN", "1", "MGWK_7MF1001_FLRAMAX", "10", "MGWK_7MF1001_FLRAUNIT", NormalM3PerHour,
				"mgwk_7mf1001_veleinh", MetrePerSecond, "MGWK_7MF1001_SENSCH", "1", "MGWK_7MF1001_SENSSIZE", "5"));
			java.util.List rows = Rows(sizer.getOverview(), "Overview");
			// A set, so a size listed for more than one system is counted once.
			System.Collections.Generic.HashSet<string> sizes = new System.Collections.Generic.HashSet<string>();
			for (int i = 0; i < rows.size(); i++)
			{
				OverviewItem item = (OverviewItem)rows.get(i);
				sizes.Add(item.getMeter_Size());
				// Only the preferred size may be acceptable; the rows around it are listed for
				// comparison but not accepted.
				Assert.Equal(item.getMeter_Size() == "DN 50 / 2\"", item.isAcceptable());
			}
			// Two smaller sizes and two larger sizes are expected around the preferred DN 50.
			Assert.Equal(new[] { "DN 25 / 1\"", "DN 40 / 1 1/2\"", "DN 50 / 2\"", "DN 65 / 2 1/2\"", "DN 80 / 3\"" }, sizes);
		}

		[Fact]
		public void MagDetailsAboveTheTypesVelocityWarn()
		{
			SFIMAGSizing sizer = Sizer(new SFIMAGSizing());
			sizer.setParameters(Keys("MGWK_7MF1001_FLRAMIN", "1", "MGWK_7MF1001_FLRAMAX", "20", "MGWK_7MF1001_FLRAUNIT", NormalM3PerHour,
				"MGWK_7MF1001_VELEINH", MetrePerSecond, "MGWK_7MF1001_SENSCH", "1"));
			// At 20 Nm3/h the flow passes this sensor's velocity limit. The message gives the
			// specified limit and a higher limit for reduced accuracy, and the last of the seven
			// linear points, at index 6, is flagged.
			java.util.Map details = Details(sizer, "2");
			Assert.Equal("Velocities above 10.00 m/s (red) are outside the specification; up to 12.50 m/s the sensor may be used with reduced accuracy.", details.get("High_Velocity_Msg"));
			Assert.True(((DetailItem)Rows(details, "SelectedLinFlowRange").get(6)).isVelocityOutOfBounds());
		}

		[Fact]
		public void LiquidSizingListsSensorsAndDetailsOne()
		{
			SFIMASSSizingLiquid sizer = Sizer(new SFIMASSSizingLiquid());
			sizer.setParameters(Liquid("100", "1000"));
			java.util.Map overview = sizer.getOverview();
			Assert.Equal("1,000 kg/m3", overview.get("Density"));
			LiquidOverviewItem standard15 = null;
			java.util.List rows = Rows(overview, "Overview");
			for (int i = 0; i < rows.size(); i++)
			{
				LiquidOverviewItem item = (LiquidOverviewItem)rows.get(i);
				// Keeps the row for sensor 115. If no row matches, standard15 stays null and the
				// next line throws.
				if (item.getSensorID() == 115) standard15 = item;
			}
			Assert.Equal("MASS Standard DN 15", standard15.getProductVersion() + " " + standard15.getMeterSize());
			// Error and pressure drop are both given for the maximum flow of 1000 kg/h.
			Assert.Equal("± 0.10 %", standard15.getErrorMaxFlowRate());
			Assert.Equal("0.23 bar", standard15.getPressureDropMaxFlowRate());
			Assert.True(standard15.isAcceptable());

			java.util.Map details = Details(sizer, "115");
			Assert.Equal("MS-015-****", details.get("MLFBmask"));
			java.util.List lin = Rows(details, "LinFlowRange");
			// Twelve linear points end at the maximum flow, and 26,006 is the Reynolds number at
			// that last point.
			Assert.Equal(12, lin.size());
			LiquidDetailItem last = (LiquidDetailItem)lin.get(11);
			Assert.Equal("1,000.00", last.getFlowrate());
			Assert.Equal("26,006", last.getReynoldNo());
			Assert.Equal(12, Rows(details, "ExpFlowRange").size());

			// Standard DN 10 has one smaller sensor of its type, DN 6, which is also the only
			// smaller one overall: it is listed once.
			java.util.Map preferred = Liquid("10", "100");
			preferred.put("MGWK_7MF1002_SENSSIZE", "110");
			sizer.setParameters(preferred);
			rows = Rows(sizer.getOverview(), "Overview");
			int[] ids = new int[rows.size()];
			for (int i = 0; i < ids.Length; i++)
			{
				ids[i] = ((LiquidOverviewItem)rows.get(i)).getSensorID();
			}
			// Rows are expected in ascending id order, with the preferred id second and no id
			// repeated.
			Assert.Equal(new[] { 106, 110, 115, 125 }, ids);
		}

		[Fact]
		public void GasSizingOfACatalogueGasGivesMachNumbersAndDetails()
		{
			SFIMASSSizingGas sizer = Sizer(new SFIMASSSizingGas());
			// Gas "1" is taken from the catalogue, which supplies density, viscosity and speed of
			// sound at the given 10 bar and 20 °C.
			sizer.setParameters(Gas("MGWK_7MF1002_GASNAME", "1"));
			java.util.Map overview = sizer.getOverview();
			Assert.Equal("Air (N2/O2)", overview.get("Gas_Name"));
			Assert.Equal("12.05 kg/m3", overview.get("Density"));
			Assert.Equal("0.01803 cP  (mPa*s)", overview.get("Viscosity"));
			Assert.Equal("340.9 m/s", overview.get("SoundSpeed"));
			GasOverviewItem first = (GasOverviewItem)Rows(overview, "Overview").get(0);
			Assert.Equal("DN 15", first.getMeterSize());
			// The Mach number is the flow velocity divided by the 340.9 m/s speed of sound. 0.09
			// stays below the 0.30 limit, so neither the row warning nor the highlight in the
			// details is set.
			Assert.Equal("0.09", first.getMachNo());
			Assert.False(first.isFlowVelocityWarning());

			java.util.Map details = Details(sizer, "115");
			Assert.Equal(java.lang.Boolean.FALSE, details.get("FlowVelocityWarningHighlight"));
			Assert.Equal("The Mach number should not exceed 0.30.\nMach number = flow velocity / speed of sound.", details.get("FlowVelocityWarning"));
			Assert.Equal(12, Rows(details, "LogFlowRange").size());

			// Parameters filled in directly without a temperature unit are incomplete.
			GasUserParameters incomplete = new GasUserParameters(sizer.getParameters().getNumberHandler(), sizer.getParameters().getLanguage());
			incomplete.setGas("1");
			incomplete.setUserMinFlowrate("10");
			incomplete.setUserMaxFlowrate("100");
			incomplete.setFlowrateUnit(KgPerHour);
			incomplete.setUserMaxPressureDrop("0.5");
			incomplete.setMaxPressureDropUnit(Bar);
			incomplete.setUserPressure("10");
			incomplete.setPressureUnit(Bar);
			incomplete.setUserTemperature("20");
			Assert.False(incomplete.isComplete());
			// The missing name comes with a leading ", " separator, so a single gap reads ",
			// TemperatureUnit".
			Assert.Equal(", TemperatureUnit", incomplete.getMissingParams());
		}

		[Fact]
		public void GasSizingOfACatalogueGasWithoutDensityUsesTheGivenNormalDensity()
		{
			SFIMASSSizingGas sizer = Sizer(new SFIMASSSizingGas());
			// For gas "11" the test relies on the normal density of 0.8 kg/m3 from the keys, which
			// is turned into an operating density of 7.454 kg/m3 at the given pressure and
			// temperature.
			sizer.setParameters(Gas("MGWK_7MF1002_GASNAME", "11", "MGWK_7MF1002_DENSNO", "0.8", "MGWK_7MF1002_DENSNOUNIT", KgPerM3));
			java.util.Map overview = sizer.getOverview();
			Assert.Equal("Natural gas (CH4 mix)", overview.get("Gas_Name"));
			Assert.Equal("7.454 kg/m3", overview.get("Density"));
			Assert.True(Rows(overview, "Overview").size() > 0);
		}

		[Fact]
		public void GasSizingOfAGasDescribedByTheUserUsesItsValues()
		{
			SFIMASSSizingGas sizer = Sizer(new SFIMASSSizingGas());
			// No catalogue id is given, so the name, operating density, viscosity and atom count
			// all come from the keys.
			sizer.setParameters(Gas("MGWK_7MF1002_GASNAMEINP", "Biogas", "MGWK_7MF1002_DENSOP", "9", "MGWK_7MF1002_DENSOPUNIT", KgPerM3,
				"MGWK_7MF1002_VISC", "0.012", "MGWK_7MF1002_VISCUNIT", CentiPoise, "MGWK_7MF1002_NOATOMS", "3"));
			java.util.Map overview = sizer.getOverview();
			Assert.Equal("Biogas", overview.get("Gas_Name"));
			Assert.Equal("0.01200 cP  (mPa*s)", overview.get("Viscosity"));
			Assert.Equal("384.4 m/s", overview.get("SoundSpeed"));
			Assert.True(Rows(Details(sizer, "115"), "LinFlowRange").size() == 12);
		}

		[Fact]
		public void WrapperChoosesLiquidOrGasByApplicationType()
		{
			// One wrapper serves both kinds: each setParameters call picks liquid or gas from the
			// application type, matched regardless of case ("LI", "ga").
			SFIMASSSizingWrapper wrapper = Sizer(new SFIMASSSizingWrapper());
			java.util.Map liquid = Liquid("100", "1000");
			liquid.put("MGWK_7MF1002_APPTYPE", "LI");
			wrapper.setParameters(liquid);
			Assert.Equal("liquid", wrapper.getOverview().get("CalculationType"));
			Assert.Equal(12, Rows(Details(wrapper, "115"), "LinFlowRange").size());

			java.util.Map gas = Gas("MGWK_7MF1002_GASNAME", "1");
			gas.put("MGWK_7MF1002_APPTYPE", "ga");
			wrapper.setParameters(gas);
			Assert.Equal("gas", wrapper.getOverview().get("CalculationType"));

			gas.put("MGWK_7MF1002_APPTYPE", "XX");
			// setParameters rejects an unknown type and puts both the key and the value in the
			// message.
			Assert.Equal("Invalid value for MGWK_7MF1002_APPTYPE key: XX", Assert.Throws<java.lang.IllegalArgumentException>(() => wrapper.setParameters(gas)).getMessage());
		}

		[Fact]
		public void IntroductionFollowsTheFamilyAndTheOutputLanguage()
		{
			// Not created with Sizer, because this test needs a German output locale; an Austrian
			// German output locale gets the German introduction.
			SFIMAGSizing mag = new SFIMAGSizing();
			mag.setLocale(English, new java.util.Locale("de", "AT"));
			Assert.StartsWith("Auslegung eines magnetisch-induktiven Durchflussmessers\n", mag.getIntroduction());
			Assert.StartsWith("Sizing a Coriolis mass flow meter\n", Sizer(new SFIMASSSizingLiquid()).getIntroduction());
		}

		[Fact]
		public void VersionJoinsAssemblyVersionAndDataRevision()
		{
			Assert.Equal("1.0.0 (2026-12-01)", AbstractSizing.getVersion());
			// PrintVersion.main writes to the console, so Console.Out is swapped for a buffer and
			// restored in finally, which keeps later output working even if main throws.
			TextWriter console = Console.Out;
			StringWriter printed = new StringWriter();
			Console.SetOut(printed);
			try
			{
				PrintVersion.main(new string[0]);
			}
			finally
			{
				Console.SetOut(console);
			}
			// Carriage returns are removed so that the "\n" checks hold with either line ending;
			// the last check needs no newline.
			Assert.Contains("Version: 1.0.0\n", printed.ToString().Replace("\r", ""));
			Assert.Contains("Branding: Process Instrumentation\n", printed.ToString().Replace("\r", ""));
			Assert.Contains("Version string: 1.0.0 (2026-12-01)", printed.ToString());
		}

		[Fact]
		public void SavedDataReadsBackAsAnEqualStore()
		{
			DataStore store = DataStore.getInstance();
			string path = Path.GetTempFileName();
			try
			{
				// Writes the store with Java serialization and reads it back through an
				// ObjectInputStream.
				store.saveInFile(path);
				java.io.ObjectInputStream input = new java.io.ObjectInputStream(new java.io.FileInputStream(new java.io.File(path)));
				DataStore copy = (DataStore)input.readObject();
				// The stream is closed before the file is deleted in finally, because an open file
				// may not be deletable.
				input.close();
				// The copy is a new object with the same text form. Within the copy, a sensor
				// reached from the sensor list and from a system is one object, and the unit type
				// is the same constant instance.
				Assert.NotSame(store, copy);
				Assert.Equal(store.toString(), copy.toString());
				Assert.Same(copy.getMagData().getSensors()[0], copy.getMagData().getSystems()[0].getSensor());
				Assert.Same(UnitType.MASS_FLOWRATE, copy.getUnits().getUnits()[0].getType());
			}
			finally
			{
				File.Delete(path);
			}
			// With true, the text form also includes the branding line.
			Assert.Contains("Branding: Process Instrumentation\n", store.toString(true));
		}

		[Fact]
		public void InputMistakesAreReportedWithThePacksMessages()
		{
			SFIMAGSizing mag = Sizer(new SFIMAGSizing());
			// Each mistake surfaces as an IllegalArgumentException with the pack's message, such
			// as an empty minimum flow or a maximum below the minimum.
			Assert.Equal("Please fill in Min. flow rate.", Assert.Throws<java.lang.IllegalArgumentException>(() => mag.setParameters(Keys("MGWK_7MF1001_FLRAMIN", ""))).getMessage());

			SFIMASSSizingLiquid liquid = Sizer(new SFIMASSSizingLiquid());
			Assert.Equal("The maximum flow rate must not be below the minimum flow rate.", Assert.Throws<java.lang.IllegalArgumentException>(() => liquid.setParameters(Liquid("1000", "100"))).getMessage());
			// Valid parameters are set first so that getDetails reports the unknown sensor rather
			// than a missing job.
			liquid.setParameters(Liquid("100", "1000"));
			Assert.Equal("Unknown Sensor id: 999", Assert.Throws<java.lang.IllegalArgumentException>(() => Details(liquid, "999")).getMessage());
		}
	}
}
