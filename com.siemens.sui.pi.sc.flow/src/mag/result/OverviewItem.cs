/*
 * A mutable record for one row. The full constructor fills every field at once, while the empty
 * constructor leaves the strings null, both ids zero and acceptable false until the setters are
 * called. No setter checks or converts its argument, and each getter returns the stored field
 * unchanged, so rounding, unit conversion and text for the row must be done before the values are
 * set.
 */
using System.Runtime.CompilerServices;

namespace com.siemens.sui.pi.sc.flow.mag.result
{
	/// <summary>
	/// One result row for a sensor and transmitter pair; values are kept as preformatted display
	/// strings, except the two ids.
	/// </summary>
	public class OverviewItem
	{
		/// <summary>
		/// A flag set by the caller; nothing here derives it from the error or velocity strings.
		/// </summary>
		private bool acceptable;

		private string product_Ver;

		private string meter_Size;

		/// <summary>
		/// These values are held as text, so sorting or comparing rows by them compares strings,
		/// not numbers; for example "10" sorts before "9".
		/// </summary>
		private string meter_Min_Flowrate;

		private string velocity_Max;

		private string error_Min;

		private string error_Max;

		/// <summary>
		/// After the empty constructor this reads zero until setTransmitterID is called.
		/// </summary>
		private int transmitterID;

		/// <summary>
		/// After the empty constructor this reads zero until setSensorID is called.
		/// </summary>
		private int sensorID;

		/// <summary>
		/// Stored as given; no check ties this mask to sensorID or the transmitter mask to
		/// transmitterID.
		/// </summary>
		private string sensorMLFBmask;

		private string transmitterMLFBmask;

		[MethodImpl(MethodImplOptions.NoInlining)]
		public OverviewItem()
		{
		}

		/// <summary>
		/// Argument order is acceptable, product, size, minimum flowrate, maximum velocity, minimum
		/// and maximum error, transmitter id, sensor id, sensor mask, transmitter mask; transmitter
		/// id comes before sensor id here.
		/// </summary>
		[MethodImpl(MethodImplOptions.NoInlining)]
		public OverviewItem(bool acceptable, string product_Ver, string meter_Size, string meter_Min_Flowrate, string velocity_Max, string error_Min, string error_Max, int transmitterID, int sensorID, string sensorMLFBmask, string transmitterMLFBmask)
		{
			this.acceptable = acceptable;
			this.product_Ver = product_Ver;
			this.meter_Size = meter_Size;
			this.meter_Min_Flowrate = meter_Min_Flowrate;
			this.velocity_Max = velocity_Max;
			this.error_Min = error_Min;
			this.error_Max = error_Max;
			// The ids are assigned in the same transmitter-then-sensor order as the parameters, so
			// swapping two int arguments at a call site still compiles but swaps the ids.
			this.transmitterID = transmitterID;
			this.sensorID = sensorID;
			this.sensorMLFBmask = sensorMLFBmask;
			this.transmitterMLFBmask = transmitterMLFBmask;
		}

		public virtual void setAcceptable(bool b)
		{
			this.acceptable = b;
		}

		public virtual void setSensorID(int i)
		{
			this.sensorID = i;
		}

		public virtual void setTransmitterID(int i)
		{
			this.transmitterID = i;
		}

		public virtual void setProduct_Ver(string str)
		{
			this.product_Ver = str;
		}

		public virtual void setMeter_Size(string str)
		{
			this.meter_Size = str;
		}

		public virtual void setMeter_Min_Flowrate(string str)
		{
			this.meter_Min_Flowrate = str;
		}

		public virtual void setVelocity_Max(string str)
		{
			this.velocity_Max = str;
		}

		public virtual void setError_Min(string str)
		{
			this.error_Min = str;
		}

		public virtual void setError_Max(string str)
		{
			this.error_Max = str;
		}

		public virtual void setSensorMLFBmask(string str)
		{
			this.sensorMLFBmask = str;
		}

		public virtual void setTransmitterMLFBmask(string str)
		{
			this.transmitterMLFBmask = str;
		}

		public virtual bool isAcceptable()
		{
			return this.acceptable;
		}

		public virtual string getProduct_Ver()
		{
			return this.product_Ver;
		}

		public virtual string getMeter_Size()
		{
			return this.meter_Size;
		}

		public virtual string getMeter_Min_Flowrate()
		{
			return this.meter_Min_Flowrate;
		}

		public virtual string getVelocity_Max()
		{
			return this.velocity_Max;
		}

		public virtual string getError_Min()
		{
			return this.error_Min;
		}

		public virtual string getError_Max()
		{
			return this.error_Max;
		}

		public virtual int getTransmitterID()
		{
			return this.transmitterID;
		}

		public virtual int getSensorID()
		{
			return this.sensorID;
		}

		public virtual string getSensorMLFBmask()
		{
			return this.sensorMLFBmask;
		}

		public virtual string getTransmitterMLFBmask()
		{
			return this.transmitterMLFBmask;
		}
	}
}
