/*
 * Holds one overview-table row, one row per sensor, meant to be built by subclasses since the
 * class is abstract. All columns except the sensor ID and the acceptable flag are kept as display
 * text. The numeric constructor reads the ID, type name and name from the sensor and formats both
 * errors with a "± " prefix and " %" suffix. It converts the pressure drop into the user's unit
 * and appends that unit's name. The string constructor and setters store text as given.
 */
using java.lang;
using NumberHandler = com.siemens.sui.pi.sc.flow.NumberHandler;
using Sensor = com.siemens.sui.pi.sc.flow.data.mass.Sensor;
using AbstractUserParameters = com.siemens.sui.pi.sc.flow.mass.AbstractUserParameters;
namespace com.siemens.sui.pi.sc.flow.mass.result
{
	/// <summary>
	/// Overview row holding preformatted display strings; the numeric constructor formats them
	/// once.
	/// </summary>
	public abstract class AbstractOverviewItem:Object
	{
		/// <summary>
		/// Copied from the sensor's ID; after construction there is no link back to the sensor
		/// object.
		/// </summary>
		private int sensorID;
		
		private bool acceptable;
		
		/// <summary>
		/// Filled from the name of the sensor's type, not from the sensor itself.
		/// </summary>
		private System.String productVersion;
		
		/// <summary>
		/// Filled from the sensor's own name.
		/// </summary>
		private System.String meterSize;
		
		private System.String errorMinFlowRate;
		
		private System.String errorMaxFlowRate;
		
		/// <summary>
		/// Unlike the other text columns, this one carries the unit name as a suffix.
		/// </summary>
		private System.String pressureDropMaxFlowRate;
		
		private System.String MLFBmask;
		
		public AbstractOverviewItem()
		{
		}
		
		/// <summary>
		/// Stores every value unchanged, so callers must pass finished display text, including "%"
		/// and unit names.
		/// </summary>
		public AbstractOverviewItem(int sensorID, bool acceptable, System.String productVersion, System.String meterSize, System.String errorMinFlowRate, System.String errorMaxFlowRate, System.String pressureDropMaxFlowRate, System.String MLFBmask)
		{
			this.sensorID = sensorID;
			this.acceptable = acceptable;
			this.productVersion = productVersion;
			this.meterSize = meterSize;
			this.errorMinFlowRate = errorMinFlowRate;
			this.errorMaxFlowRate = errorMaxFlowRate;
			this.pressureDropMaxFlowRate = pressureDropMaxFlowRate;
			this.MLFBmask = MLFBmask;
		}
		
		public AbstractOverviewItem(AbstractUserParameters aup, bool acceptable, Sensor s, double errorMin, double errorMax, double pressureDropMax, System.String mlfbMask)
		{
			NumberHandler numberhandler = aup.getNumberHandler();
			sensorID = s.getId();
			this.acceptable = acceptable;
			productVersion = s.getType().getName();
			meterSize = s.getName();
			// Errors are shown as "± x %" with 2 decimals in the user's number format.
			errorMinFlowRate = new System.Text.StringBuilder().Append("± ").Append(numberhandler.format(errorMin, 2)).Append(" %").ToString();
			errorMaxFlowRate = new System.Text.StringBuilder().Append("± ").Append(numberhandler.format(errorMax, 2)).Append(" %").ToString();
			// The pressure drop is converted from SI into the user's chosen unit before it is
			// formatted, then the unit name is appended.
			pressureDropMaxFlowRate = new System.Text.StringBuilder().Append(numberhandler.formatMeaning(aup.getMaxPressureDropUnit().convertTo(pressureDropMax), 2, 2)).Append(" ").Append(aup.getMaxPressureDropUnit().getName()).ToString();
			// The mask is kept exactly as passed, without formatting.
			MLFBmask = mlfbMask;
		}
		
		public virtual void  setSensorID(int i)
		{
			sensorID = i;
		}
		
		public virtual int getSensorID()
		{
			return sensorID;
		}
		
		public virtual void  setAcceptable(bool b)
		{
			acceptable = b;
		}
		
		public virtual bool isAcceptable()
		{
			return acceptable;
		}
		
		public virtual void  setProductVersion(System.String str)
		{
			productVersion = str;
		}
		
		public virtual System.String getProductVersion()
		{
			return productVersion;
		}
		
		public virtual void  setMeterSize(System.String str)
		{
			meterSize = str;
		}
		
		public virtual System.String getMeterSize()
		{
			return meterSize;
		}
		
		public virtual void  setErrorMinFlowRate(System.String str)
		{
			errorMinFlowRate = str;
		}
		
		public virtual System.String getErrorMinFlowRate()
		{
			return errorMinFlowRate;
		}
		
		public virtual void  setErrorMaxFlowRate(System.String str)
		{
			errorMaxFlowRate = str;
		}
		
		public virtual System.String getErrorMaxFlowRate()
		{
			return errorMaxFlowRate;
		}
		
		/// <summary>
		/// Replaces the whole text, so a caller must supply the unit name itself to match what the
		/// numeric constructor produces.
		/// </summary>
		public virtual void  setPressureDropMaxFlowRate(System.String str)
		{
			pressureDropMaxFlowRate = str;
		}
		
		public virtual System.String getPressureDropMaxFlowRate()
		{
			return pressureDropMaxFlowRate;
		}
		
		/// <summary>
		/// Like the other setters, this overwrites the constructor's value with no validation.
		/// </summary>
		public virtual void  setMLFBmask(System.String str)
		{
			MLFBmask = str;
		}
		
		public virtual System.String getMLFBmask()
		{
			return MLFBmask;
		}
	}
}
