/*
 * Runs two sizing calculations end to end and prints their results. Each Calculator first gets a
 * locale, then a HashMap of string inputs in which unit values are ids looked up by unit name.
 * getOverview then yields a list of candidate rows, and the ids of the first row go back to
 * getDetails for one detailed result. Both calculators are called in the order setLocale,
 * setParameters, getOverview, getDetails, and every printed value passes through
 * HTMLEncoder.encode first.
 */
using System;
using com.siemens.sui.pi.sc;
using com.siemens.sui.pi.sc.flow;
using com.siemens.sui.pi.sc.flow.data;
using com.siemens.sui.pi.sc.flow.mag.result;
using com.siemens.sui.pi.sc.flow.mass.result;

namespace SizingExample
{
	/// <summary>
	/// Sizes one MAG case and one gas case through the Calculator interface and its key maps, and
	/// prints the results HTML-encoded, as a page that shows them would.
	/// </summary>
	public static class Program
	{
		public static void Main()
		{
			// The version is printed first, with an empty argument array.
			PrintVersion.main(new string[0]);
			UnitDataStore units = DataStore.getInstance().getUnits();
			java.util.Locale english = new java.util.Locale("en");

			// MAG: 1 to 10 m3/h of a conductive liquid through the sensor type with id 1.
			Calculator mag = new SFIMAGSizing();
			mag.setLocale(english, english);
			java.util.HashMap magInput = new java.util.HashMap();
			magInput.put("MGWK_7MF1001_FLRAMIN", "1");
			magInput.put("MGWK_7MF1001_FLRAMAX", "10");
			// Unit inputs are ids, not names. If findUnitByName gives null for a name, the getId
			// call in Id throws.
			magInput.put("MGWK_7MF1001_FLRAUNIT", Id(units, "Nm3/h"));
			magInput.put("MGWK_7MF1001_VELEINH", Id(units, "m/s"));
			magInput.put("MGWK_7MF1001_SENSCH", "1");
			mag.setParameters(magInput);
			java.util.List magRows = (java.util.List)mag.getOverview().get("Overview");
			Console.WriteLine("\nMAG overview");
			for (int i = 0; i < magRows.size(); i++)
			{
				OverviewItem row = (OverviewItem)magRows.get(i);
				Print(row.getProduct_Ver(), row.getMeter_Size(), row.getVelocity_Max(), row.getError_Max(), row.isAcceptable() ? "acceptable" : "");
			}
			// The first row is taken as the choice whether or not it is acceptable. An empty
			// overview makes get(0) throw.
			OverviewItem magChoice = (OverviewItem)magRows.get(0);
			java.util.HashMap magIds = new java.util.HashMap();
			// MAG details are looked up by both transmitter and sensor id, while the gas details
			// call below passes only SensorID.
			magIds.put("TransmitterID", magChoice.getTransmitterID().ToString());
			magIds.put("SensorID", magChoice.getSensorID().ToString());
			java.util.Map magDetails = mag.getDetails(magIds);
			Console.WriteLine("MAG details of " + HTMLEncoder.encode(magChoice.getMeter_Size()) + ": " + HTMLEncoder.encode((string)magDetails.get("Accuracy_Msg")));

			// Gas: 10 to 100 kg/h of air at 10 bar and 20 °C, at most 0.5 bar pressure drop.
			Calculator gas = new SFIMASSSizingWrapper();
			gas.setLocale(english, english);
			java.util.HashMap gasInput = new java.util.HashMap();
			gasInput.put("MGWK_7MF1002_APPTYPE", "GA");
			// The gas is passed as the id of the mass data's entry named "Air", as a string.
			gasInput.put("MGWK_7MF1002_GASNAME", DataStore.getInstance().getMassData().getGasByName("Air").getId().ToString());
			gasInput.put("MGWK_7MF1002_FLRAMIN", "10");
			gasInput.put("MGWK_7MF1002_FLRAMAX", "100");
			gasInput.put("MGWK_7MF1002_FLRAUNIT", Id(units, "kg/h"));
			gasInput.put("MGWK_7MF1002_PREDROPMAX", "0.5");
			gasInput.put("MGWK_7MF1002_PREDROPUNIT", Id(units, "bar"));
			gasInput.put("MGWK_7MF1002_OPPPRE", "10");
			gasInput.put("MGWK_7MF1002_OPPPREUNIT", Id(units, "bar"));
			gasInput.put("MGWK_7MF1002_TEMP", "20");
			gasInput.put("MGWK_7MF1002_TEMPUNIT", Id(units, "°C"));
			gas.setParameters(gasInput);
			java.util.List gasRows = (java.util.List)gas.getOverview().get("Overview");
			Console.WriteLine("\nGas overview");
			for (int i = 0; i < gasRows.size(); i++)
			{
				GasOverviewItem row = (GasOverviewItem)gasRows.get(i);
				// The last column is built as text, for example "Mach 0.1", before Print encodes
				// it.
				Print(row.getProductVersion(), row.getMeterSize(), row.getPressureDropMaxFlowRate(), row.getErrorMaxFlowRate(), "Mach " + row.getMachNo());
			}
			java.util.HashMap gasIds = new java.util.HashMap();
			gasIds.put("SensorID", ((GasOverviewItem)gasRows.get(0)).getSensorID().ToString());
			java.util.Map gasDetails = gas.getDetails(gasIds);
			Console.WriteLine("Gas details of " + HTMLEncoder.encode((string)gasDetails.get("ProductName")) + ": " + HTMLEncoder.encode((string)gasDetails.get("FlowVelocityWarning")));
		}

		private static string Id(UnitDataStore units, string name)
		{
			return units.findUnitByName(name).getId().ToString();
		}

		/// <summary>
		/// Print encodes the cells array in place before joining it. With params, each call gets a
		/// fresh array, so the caller's values are untouched.
		/// </summary>
		private static void Print(params string[] cells)
		{
			for (int i = 0; i < cells.Length; i++)
			{
				cells[i] = HTMLEncoder.encode(cells[i]);
			}
			Console.WriteLine(string.Join(" | ", cells));
		}
	}
}
