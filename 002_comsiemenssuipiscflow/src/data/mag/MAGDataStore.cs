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
		public virtual SensorSize getSensorSizeByID(int i)
		{
			// Linear scan in insertion order. With duplicate ids the first inserted entry wins,
			// and an unknown id throws instead of returning null.
			for (int i0 = 0; i0 < sensorSizes.Length; i0++)
				
			{
				if (sensorSizes[i0].getId() == i) {
					return sensorSizes[i0];
				}
			}
			{
				string message = new java.lang.StringBuffer().append("Unknown sensor size id: ").append(i).toString();
				throw new global::java.lang.IllegalArgumentException(message);
			}
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual SensorSize getSensorSizeByName(string str)
		{
			for (int i = 0; i < sensorSizes.Length; i++)
				
			{
				// Compares the metric name only and ignores case.
				if (java.lang.String.instancehelper_equalsIgnoreCase(sensorSizes[i].getNameMetric(), str)) {
					return sensorSizes[i];
				}
			}
			{
				string message = new java.lang.StringBuffer().append("Unknown sensor size name: ").append(str).toString();
				throw new global::java.lang.IllegalArgumentException(message);
			}
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual System getSystemByID(int i1, int i2)
		{
			for (int i = 0; i < systems.Length; i++)
				
			{
				// Both ids must match on the same system: i1 is the transmitter id and i2 the
				// sensor id, in that order.
				if (systems[i].getTransmitter().getId() == i1 && systems[i].getSensor().getId() == i2) {
					return systems[i];
				}
			}
			{
				string message = new java.lang.StringBuffer().append("Unknown combination of transmitterID = ").append(i1).append(" and sensorID = ").append(i2).toString();
				throw new global::java.lang.IllegalArgumentException(message);
			}
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual Sensor[] getSensors()
		{
			return sensors;
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual Sensor getSensorByID(int i)
		{
			for (int i0 = 0; i0 < sensors.Length; i0++)
				
			{
				if (sensors[i0].getId() == i) {
					return sensors[i0];
				}
			}
			{
				string message = new java.lang.StringBuffer().append("Unknown sensor id: ").append(i).toString();
				throw new global::java.lang.IllegalArgumentException(message);
			}
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual Transmitter[] getTransmitters()
		{
			return transmitters;
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual Transmitter getTransmitterByID(int i)
		{
			for (int i0 = 0; i0 < transmitters.Length; i0++)
				
			{
				if (transmitters[i0].getId() == i) {
					return transmitters[i0];
				}
			}
			{
				string message = new java.lang.StringBuffer().append("Unknown transmitter id: ").append(i).toString();
				throw new global::java.lang.IllegalArgumentException(message);
			}
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual Transmitter getTransmitterByName(string str)
		{
			for (int i = 0; i < transmitters.Length; i++)
				
			{
				if (java.lang.String.instancehelper_equalsIgnoreCase(transmitters[i].getDefaultName(), str)) {
					return transmitters[i];
				}
			}
			{
				string message = new java.lang.StringBuffer().append("Unknown transmitter name: ").append(str).toString();
				throw new global::java.lang.IllegalArgumentException(message);
			}
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual string toString(bool b)
		{
			// With b false everything is listed. With b true each level is filtered through
			// Branding, and when allowMAG() refuses, the result is an empty string.
			int obfucated = b ? 1 : 0;
			java.lang.StringBuffer jvmstr = new java.lang.StringBuffer();
			{
				if (obfucated == 0 || com.siemens.sui.pi.sc.flow.data.Branding.getInstance().allowMAG()) {
					jvmstr.append("MAG Data:\n");
					jvmstr.append("  Sensors:");
					// Sensors are reached through their types, so a sensor added with insertSensor
					// but held by no inserted type is not listed.
					for (int i = 0; i < sensorTypes.Length; i++)
						
					{
						SensorType obj = sensorTypes[i];
						if (obfucated == 0 || com.siemens.sui.pi.sc.flow.data.Branding.getInstance().allowMAGSensorType(obj)) {
							jvmstr.append("\n    ").append(obj.getId()).append(". ").append((object) obj).append(':');
							for (int j = 0; j < obj.getSensors().Length; j++)
								
							{
								if (obfucated == 0 || com.siemens.sui.pi.sc.flow.data.Branding.getInstance().allowMAGSensor(obj.getSensors()[j])) {
									jvmstr.append("\n      ").append((object) obj.getSensors()[j]);
								}
							}
						}
					}
					jvmstr.append("\n  Transmitters:");
					for (int i0 = 0; i0 < transmitters.Length; i0++)
						
					{
						if (obfucated == 0 || com.siemens.sui.pi.sc.flow.data.Branding.getInstance().allowMAGTransmitter(transmitters[i0])) {
							jvmstr.append("\n    ").append((object) transmitters[i0]);
						}
					}
				}
			}
			return jvmstr.toString();
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public override string toString()
		{
			return toString(false);
		}
		
		// Each insert copies into an array one longer, so n inserts cost about n²/2 element
		// copies; 100 inserts copy about 4950. Insertion order is the order the lookups search.
		public virtual void insertUncertainty(Uncertainty u)
		{
			Uncertainty[] tmpUncertainties;
			if (uncertainties == null) {
				tmpUncertainties = new Uncertainty[1];
			}
			 else {
				tmpUncertainties = new Uncertainty[uncertainties.Length + 1];
				for (int i = 0; i < uncertainties.Length; i++)
					
				{
					tmpUncertainties[i] = uncertainties[i];
				}
			}
			tmpUncertainties[tmpUncertainties.Length - 1] = u;
			uncertainties = tmpUncertainties;
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual Uncertainty getUncertaintyByID(int i)
		{
			for (int i0 = 0; i0 < uncertainties.Length; i0++)
				
			{
				if (uncertainties[i0].getId() == i) {
					return uncertainties[i0];
				}
			}
			{
				string message = new java.lang.StringBuffer().append("Unknown uncertainty id: ").append(i).toString();
				throw new global::java.lang.IllegalArgumentException(message);
			}
		}
		
		public virtual Uncertainty[] getUncertainties()
		{
			return uncertainties;
		}
		
		public virtual void insertSensorType(SensorType st)
		{
			SensorType[] tmpTypes;
			if (sensorTypes == null) {
				tmpTypes = new SensorType[1];
			}
			 else {
				tmpTypes = new SensorType[sensorTypes.Length + 1];
				for (int i = 0; i < sensorTypes.Length; i++)
					
				{
					tmpTypes[i] = sensorTypes[i];
				}
			}
			tmpTypes[tmpTypes.Length - 1] = st;
			sensorTypes = tmpTypes;
		}
		
		public virtual SensorType[] getSensorTypes()
		{
			return sensorTypes;
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual SensorType getSensorTypeByID(int i)
		{
			for (int i0 = 0; i0 < sensorTypes.Length; i0++)
				
			{
				if (sensorTypes[i0].getId() == i) {
					return sensorTypes[i0];
				}
			}
			{
				string message = new java.lang.StringBuffer().append("Unknown sensor type id: ").append(i).toString();
				throw new global::java.lang.IllegalArgumentException(message);
			}
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual SensorType getSensorTypeByName(string str)
		{
			for (int i = 0; i < sensorTypes.Length; i++)
				
			{
				if (java.lang.String.instancehelper_equalsIgnoreCase(sensorTypes[i].getDefaultName(), str)) {
					return sensorTypes[i];
				}
			}
			{
				string message = new java.lang.StringBuffer().append("Unknown sensor type name: ").append(str).toString();
				throw new global::java.lang.IllegalArgumentException(message);
			}
		}
		
		public virtual void insertSensorSize(SensorSize ss)
		{
			SensorSize[] tmpSizes;
			if (sensorSizes == null) {
				tmpSizes = new SensorSize[1];
			}
			 else {
				tmpSizes = new SensorSize[sensorSizes.Length + 1];
				for (int i = 0; i < sensorSizes.Length; i++)
					
				{
					tmpSizes[i] = sensorSizes[i];
				}
			}
			tmpSizes[tmpSizes.Length - 1] = ss;
			sensorSizes = tmpSizes;
		}
		
		public virtual void insertSystem(System s)
		{
			System[] tmpSystems;
			if (systems == null) {
				tmpSystems = new System[1];
			}
			 else {
				tmpSystems = new System[systems.Length + 1];
				for (int i = 0; i < systems.Length; i++)
					
				{
					tmpSystems[i] = systems[i];
				}
			}
			tmpSystems[tmpSystems.Length - 1] = s;
			systems = tmpSystems;
		}
		
		public virtual System[] getSystems()
		{
			return systems;
		}
		
		public virtual void insertSensor(Sensor s)
		{
			Sensor[] tmpSensors;
			if (sensors == null) {
				tmpSensors = new Sensor[1];
			}
			 else {
				tmpSensors = new Sensor[sensors.Length + 1];
				for (int i = 0; i < sensors.Length; i++)
					
				{
					tmpSensors[i] = sensors[i];
				}
			}
			tmpSensors[tmpSensors.Length - 1] = s;
			sensors = tmpSensors;
		}
		
		public virtual void insertTransmitter(Transmitter t)
		{
			Transmitter[] tmpTransmitters;
			if (transmitters == null) {
				tmpTransmitters = new Transmitter[1];
			}
			 else {
				tmpTransmitters = new Transmitter[transmitters.Length + 1];
				for (int i = 0; i < transmitters.Length; i++)
					
				{
					tmpTransmitters[i] = transmitters[i];
				}
			}
			tmpTransmitters[tmpTransmitters.Length - 1] = t;
			transmitters = tmpTransmitters;
		}
		
		private Uncertainty[] uncertainties;
		
		private SensorType[] sensorTypes;
		
		private SensorSize[] sensorSizes;
		
		private System[] systems;
		
		private Sensor[] sensors;
		
		private Transmitter[] transmitters;
		
		// Changing this value makes objects serialized under the old value fail to deserialize
		// with InvalidClassException.
		internal const long serialVersionUID = 3L;
	}
}
