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
		private int sensorID;
		
		private bool acceptable;
		
		private System.String productVersion;
		
		private System.String meterSize;
		
		private System.String errorMinFlowRate;
		
		private System.String errorMaxFlowRate;
		
		private System.String pressureDropMaxFlowRate;
		
		private System.String MLFBmask;
		
		public AbstractOverviewItem()
		{
		}
		
		public AbstractOverviewItem(int i, bool b, System.String str1, System.String str2, System.String str3, System.String str4, System.String str5, System.String str6)
		{
			sensorID = i;
			acceptable = b;
			productVersion = str1;
			meterSize = str2;
			errorMinFlowRate = str3;
			errorMaxFlowRate = str4;
			pressureDropMaxFlowRate = str5;
			MLFBmask = str6;
		}
		
		public AbstractOverviewItem(AbstractUserParameters aup, bool b, Sensor s, double d1, double d2, double d3, System.String str)
		{
			NumberHandler numberhandler = aup.getNumberHandler();
			sensorID = s.getId();
			acceptable = b;
			productVersion = s.getType().getName();
			meterSize = s.getName();
			// Errors are shown as "± x %" with 2 decimals in the user's number format.
			errorMinFlowRate = new System.Text.StringBuilder().Append("± ").Append(numberhandler.format(d1, 2)).Append(" %").ToString();
			errorMaxFlowRate = new System.Text.StringBuilder().Append("± ").Append(numberhandler.format(d2, 2)).Append(" %").ToString();
			// The pressure drop is converted from SI into the user's chosen unit before it is
			// formatted, then the unit name is appended.
			pressureDropMaxFlowRate = new System.Text.StringBuilder().Append(numberhandler.formatMeaning(aup.getMaxPressureDropUnit().convertTo(d3), 2, 2)).Append(" ").Append(aup.getMaxPressureDropUnit().getName()).ToString();
			MLFBmask = str;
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
		
		public virtual void  setPressureDropMaxFlowRate(System.String str)
		{
			pressureDropMaxFlowRate = str;
		}
		
		public virtual System.String getPressureDropMaxFlowRate()
		{
			return pressureDropMaxFlowRate;
		}
		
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
