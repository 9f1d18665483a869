using Object = java.lang.Object;
using NumberHandler = com.siemens.sui.pi.sc.flow.NumberHandler;
using AbstractUserParameters = com.siemens.sui.pi.sc.flow.mass.AbstractUserParameters;
namespace com.siemens.sui.pi.sc.flow.mass.result
{
	/// <summary>
	/// Detail table row; the out-of-bounds flags start false and subclasses set them.
	/// </summary>
	public class AbstractDetailItem:Object
	{
		private System.String flowrate;
		
		private System.String pressureDrop;
		
		private System.String velocity;
		
		private bool velocityOutOfBounds;
		
		private System.String maxError;
		
		private bool maxErrorOutOfBounds;

		
		public AbstractDetailItem()
		{
		}
		
		public AbstractDetailItem(System.String str1, System.String str2, System.String str3, bool b1, System.String str4, bool b2)
		{
			setFlowrate(str1);
			setPressureDrop(str2);
			setVelocity(str3);
			setVelocityOutOfBounds(b1);
			setMaxError(str4);
			setMaxErrorOutOfBounds(b2);
		}
		
		public AbstractDetailItem(AbstractUserParameters aup, double d1, double d2, double d3, double d4)
		{
			NumberHandler numberhandler = aup.getNumberHandler();
			// The flow rate is converted from SI into the user's unit; a subclass may replace this
			// value.
			setFlowrate(numberhandler.format(aup.getFlowrateUnit().convertTo(d1), 2));
			setPressureDrop(numberhandler.formatMeaning(aup.getMaxPressureDropUnit().convertTo(d2), 2));
			setVelocity(numberhandler.format(d3, 2));
			setVelocityOutOfBounds(false);
			// Unlike the overview, no "%" is appended here.
			setMaxError(new System.Text.StringBuilder().Append("± ").Append(numberhandler.format(d4, 2)).ToString());
			setMaxErrorOutOfBounds(false);
		}

		public virtual void  setFlowrate(System.String str)
		{
			flowrate = str;
		}
		
		public virtual void  setPressureDrop(System.String str)
		{
			pressureDrop = str;
		}
		
		public virtual void  setVelocity(System.String str)
		{
			velocity = str;
		}
		
		public virtual void  setVelocityOutOfBounds(bool b)
		{
			velocityOutOfBounds = b;
		}
		
		public virtual void  setMaxError(System.String str)
		{
			maxError = str;
		}
		
		public virtual void  setMaxErrorOutOfBounds(bool b)
		{
			maxErrorOutOfBounds = b;
		}

		public virtual System.String getFlowrate()
		{
			return flowrate;
		}
		
		public virtual System.String getPressureDrop()
		{
			return pressureDrop;
		}
		
		public virtual System.String getVelocity()
		{
			return velocity;
		}
		
		public virtual bool isVelocityOutOfBounds()
		{
			return velocityOutOfBounds;
		}
		
		public virtual System.String getMaxError()
		{
			return maxError;
		}
		
		public virtual bool isMaxErrorOutOfBounds()
		{
			return maxErrorOutOfBounds;
		}
		
		/// <summary>
		/// The maxErrorOutOfBounds flag is not part of this text.
		/// </summary>
		public override System.String ToString()
		{
			return new System.Text.StringBuilder().Append(flowrate).Append(", ").Append(pressureDrop).Append(", ").Append(velocity).Append(", ").Append(velocityOutOfBounds ? "true" : "false").Append(", ").Append(maxError).ToString();
		}
	}
}
