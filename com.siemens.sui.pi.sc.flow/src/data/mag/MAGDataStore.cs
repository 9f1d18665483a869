/*
 * Stores the magnetic flowmeter catalogue (sensor types, sensor sizes, sensors, transmitters,
 * systems and uncertainties) in arrays that grow by one on each insert call. Entries are found
 * again by id or by name with linear scans that throw IllegalArgumentException when nothing
 * matches. Inserts have to come before lookups, because each array starts null. toString(bool)
 * walks sensor types and transmitters into a text listing, optionally filtered through the
 * Branding singleton. The class is Serializable, so all six arrays are written and read together
 * with the store.
 */
namespace com.siemens.sui.pi.sc.flow.data.mag
{
	/// <summary>
	/// Holds the magnetic flowmeter catalogue as plain arrays that only grow through the insert
	/// methods. Each array stays null until its first insert, so the lookups and toString(bool)
	/// need at least one entry of the kind they scan.
	/// </summary>
	[global::IKVM.Attributes.ImplementsAttribute(new string[] {
		"java.io.Serializable"})]
	[global::IKVM.Attributes.SourceFileAttribute(null)]
	public class MAGDataStore : java.lang.Object, java.io.Serializable.__Interface
	{
		// All six arrays stay null after construction; nothing is allocated until the matching
		// insert runs.
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public MAGDataStore()
		{
		}
		
		// Returns the stored array itself rather than a copy, so a caller's changes show up in
		// later lookups.
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual SensorSize[] getSensorSizes()
		{
			return sensorSizes;
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual SensorSize getSensorSizeByID(int id)
		{
			// Linear scan in insertion order. With duplicate ids the first inserted entry wins,
			// and an unknown id throws instead of returning null.
			for (int i = 0; i < sensorSizes.Length; i++)
				
			{
				if (sensorSizes[i].getId() == id) {
					return sensorSizes[i];
				}
			}
			// The message carries the requested id, so a lookup of 7 that fails reads "Unknown
			// sensor size id: 7".
			throw new global::java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Unknown sensor size id: ").append(id).toString());
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual SensorSize getSensorSizeByName(string name)
		{
			// A null name matches no entry, because equalsIgnoreCase returns false for null, so
			// the loop ends and the message reads "Unknown sensor size name: null".
			for (int i = 0; i < sensorSizes.Length; i++)
				
			{
				// Compares the metric name only and ignores case.
				if (java.lang.String.instancehelper_equalsIgnoreCase(sensorSizes[i].getNameMetric(), name)) {
					return sensorSizes[i];
				}
			}
			throw new global::java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Unknown sensor size name: ").append(name).toString());
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual System getSystemByID(int transmitterID, int sensorID)
		{
			for (int i = 0; i < systems.Length; i++)
				
			{
				// Both ids must match on the same system: the transmitter id comes first and the
				// sensor id second.
				if (systems[i].getTransmitter().getId() == transmitterID && systems[i].getSensor().getId() == sensorID) {
					return systems[i];
				}
			}
			// Both ids appear in the message, so a caller can tell which pair had no system behind
			// it.
			throw new global::java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Unknown combination of transmitterID = ").append(transmitterID).append(" and sensorID = ").append(sensorID).toString());
		}
		
		// Returns the flat array filled only by insertSensor; it is null until the first such
		// insert.
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual Sensor[] getSensors()
		{
			return sensors;
		}
		
		// Searches only sensors added with insertSensor. A sensor held by a SensorType but never
		// inserted here is not found and makes this throw.
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual Sensor getSensorByID(int id)
		{
			for (int i = 0; i < sensors.Length; i++)
				
			{
				if (sensors[i].getId() == id) {
					return sensors[i];
				}
			}
			throw new global::java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Unknown sensor id: ").append(id).toString());
		}
		
		// The same array is shared with toString, so changes a caller makes to it show up in the
		// listing.
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual Transmitter[] getTransmitters()
		{
			return transmitters;
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual Transmitter getTransmitterByID(int id)
		{
			for (int i = 0; i < transmitters.Length; i++)
				
			{
				if (transmitters[i].getId() == id) {
					return transmitters[i];
				}
			}
			throw new global::java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Unknown transmitter id: ").append(id).toString());
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual Transmitter getTransmitterByName(string name)
		{
			for (int i = 0; i < transmitters.Length; i++)
				
			{
				// Matches the transmitter's default name only, ignoring case; the first match in
				// insertion order is returned.
				if (java.lang.String.instancehelper_equalsIgnoreCase(transmitters[i].getDefaultName(), name)) {
					return transmitters[i];
				}
			}
			throw new global::java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Unknown transmitter name: ").append(name).toString());
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual string toString(bool useBranding)
		{
			// With useBranding false everything is listed. With it true each level is filtered
			// through Branding, and when allowMAG() refuses, the result is an empty string.
			java.lang.StringBuffer stringBuffer = new java.lang.StringBuffer();
			{
				// When branding is off, the Branding singleton is never consulted, so the
				// unfiltered listing works without it.
				if (!useBranding || com.siemens.sui.pi.sc.flow.data.Branding.getInstance().allowMAG()) {
					stringBuffer.append("MAG Data:\n");
					stringBuffer.append("  Sensors:");
					// Sensors are reached through their types, so a sensor added with insertSensor
					// but held by no inserted type is not listed.
					for (int i = 0; i < sensorTypes.Length; i++)
						
					{
						SensorType sensorType = sensorTypes[i];
						if (!useBranding || com.siemens.sui.pi.sc.flow.data.Branding.getInstance().allowMAGSensorType(sensorType)) {
							// Each type prints as a header line of its id, a dot, the type's own
							// text and a colon; a type with id 2 starts with "2. ".
							stringBuffer.append("\n    ").append(sensorType.getId()).append(". ").append(sensorType).append(':');
							for (int j = 0; j < sensorType.getSensors().Length; j++)
								
							{
								// Sensors are filtered one by one under an already accepted type,
								// so a type whose sensors are all refused still prints its header
								// with nothing under it.
								if (!useBranding || com.siemens.sui.pi.sc.flow.data.Branding.getInstance().allowMAGSensor(sensorType.getSensors()[j])) {
									stringBuffer.append("\n      ").append(sensorType.getSensors()[j]);
								}
							}
						}
					}
					stringBuffer.append("\n  Transmitters:");
					for (int i = 0; i < transmitters.Length; i++)
						
					{
						// Transmitters are listed from the flat array in insertion order, filtered
						// one at a time.
						if (!useBranding || com.siemens.sui.pi.sc.flow.data.Branding.getInstance().allowMAGTransmitter(transmitters[i])) {
							stringBuffer.append("\n    ").append(transmitters[i]);
						}
					}
				}
			}
			return stringBuffer.toString();
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public override string toString()
		{
			// Unfiltered, so the plain string form lists every type, sensor and transmitter
			// regardless of Branding.
			return toString(false);
		}
		
		// Each insert copies into an array one longer, so n inserts cost about n²/2 element
		// copies; 100 inserts copy about 4950. Insertion order is the order the lookups search.
		public virtual void insertUncertainty(Uncertainty u)
		{
			Uncertainty[] array;
			if (uncertainties == null) {
				array = new Uncertainty[1];
			}
			 else {
				array = new Uncertainty[uncertainties.Length + 1];
				for (int i = 0; i < uncertainties.Length; i++)
					
				{
					array[i] = uncertainties[i];
				}
			}
			// The new entry always takes the last slot, so inserting A and then B leaves the array
			// as A, B.
			array[array.Length - 1] = u;
			// The field is replaced only after the copy is complete. A caller still holding the
			// array from getUncertainties keeps the old, shorter one.
			uncertainties = array;
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual Uncertainty getUncertaintyByID(int id)
		{
			// The scan runs in insertion order, so with duplicate ids the first uncertainty
			// inserted wins.
			for (int i = 0; i < uncertainties.Length; i++)
				
			{
				if (uncertainties[i].getId() == id) {
					return uncertainties[i];
				}
			}
			throw new global::java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Unknown uncertainty id: ").append(id).toString());
		}
		
		public virtual Uncertainty[] getUncertainties()
		{
			return uncertainties;
		}
		
		public virtual void insertSensorType(SensorType st)
		{
			// Same grow-by-one copy as insertUncertainty. The order of types here is the order
			// toString lists them in.
			SensorType[] array;
			if (sensorTypes == null) {
				array = new SensorType[1];
			}
			 else {
				array = new SensorType[sensorTypes.Length + 1];
				for (int i = 0; i < sensorTypes.Length; i++)
					
				{
					array[i] = sensorTypes[i];
				}
			}
			array[array.Length - 1] = st;
			sensorTypes = array;
		}
		
		public virtual SensorType[] getSensorTypes()
		{
			// Returns the stored array itself, so a caller's changes to it show up in later
			// lookups and in toString.
			return sensorTypes;
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual SensorType getSensorTypeByID(int id)
		{
			for (int i = 0; i < sensorTypes.Length; i++)
				
			{
				if (sensorTypes[i].getId() == id) {
					return sensorTypes[i];
				}
			}
			throw new global::java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Unknown sensor type id: ").append(id).toString());
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual SensorType getSensorTypeByName(string name)
		{
			for (int i = 0; i < sensorTypes.Length; i++)
				
			{
				// Matches the type's default name ignoring case, the same rule
				// getTransmitterByName uses.
				if (java.lang.String.instancehelper_equalsIgnoreCase(sensorTypes[i].getDefaultName(), name)) {
					return sensorTypes[i];
				}
			}
			throw new global::java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Unknown sensor type name: ").append(name).toString());
		}
		
		public virtual void insertSensorSize(SensorSize ss)
		{
			SensorSize[] array;
			if (sensorSizes == null) {
				array = new SensorSize[1];
			}
			 else {
				array = new SensorSize[sensorSizes.Length + 1];
				for (int i = 0; i < sensorSizes.Length; i++)
					
				{
					array[i] = sensorSizes[i];
				}
			}
			array[array.Length - 1] = ss;
			sensorSizes = array;
		}
		
		public virtual void insertSystem(System s)
		{
			// A system is added without checking its transmitter and sensor pair. With duplicate
			// pairs, getSystemByID returns the one inserted first.
			System[] array;
			if (systems == null) {
				array = new System[1];
			}
			 else {
				array = new System[systems.Length + 1];
				for (int i = 0; i < systems.Length; i++)
					
				{
					array[i] = systems[i];
				}
			}
			array[array.Length - 1] = s;
			systems = array;
		}
		
		public virtual System[] getSystems()
		{
			return systems;
		}
		
		public virtual void insertSensor(Sensor s)
		{
			// Adding a sensor here does not attach it to any SensorType; toString reaches sensors
			// only through their types.
			Sensor[] array;
			if (sensors == null) {
				array = new Sensor[1];
			}
			 else {
				array = new Sensor[sensors.Length + 1];
				for (int i = 0; i < sensors.Length; i++)
					
				{
					array[i] = sensors[i];
				}
			}
			array[array.Length - 1] = s;
			sensors = array;
		}
		
		public virtual void insertTransmitter(Transmitter t)
		{
			Transmitter[] array;
			if (transmitters == null) {
				array = new Transmitter[1];
			}
			 else {
				array = new Transmitter[transmitters.Length + 1];
				for (int i = 0; i < transmitters.Length; i++)
					
				{
					array[i] = transmitters[i];
				}
			}
			array[array.Length - 1] = t;
			transmitters = array;
		}
		
		// Each of these arrays is null until its first insert and only ever grows by one element
		// per insert.
		private Uncertainty[] uncertainties;
		
		private SensorType[] sensorTypes;
		
		private SensorSize[] sensorSizes;
		
		// Here System names the catalogue type that holds a transmitter and a sensor, not the .NET
		// System namespace.
		private System[] systems;
		
		private Sensor[] sensors;
		
		private Transmitter[] transmitters;
		
		// Changing this value makes objects serialized under the old value fail to deserialize
		// with InvalidClassException.
		internal const long serialVersionUID = 3L;
	}
}
