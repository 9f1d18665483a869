/*
 * Holds one row of a detail table as display strings plus two out-of-bounds flags. The numeric
 * constructor converts the flow rate and pressure drop from SI into the user's units and formats
 * every number to 2 decimals. It prefixes the error with "± " and clears both flags. The string
 * constructor stores ready-made text through the virtual setters.
 */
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
		
		/// <summary>
		/// Nothing in this class sets this to true; only the setter or the string constructor can.
		/// </summary>
		private bool velocityOutOfBounds;
		
		private System.String maxError;
		
		private bool maxErrorOutOfBounds;

		
		public AbstractDetailItem()
		{
		}
		
		/// <summary>
		/// The setters are virtual, so a subclass override runs here, before the subclass's own
		/// constructor body.
		/// </summary>
		public AbstractDetailItem(System.String flowrate, System.String pressureDrop, System.String velocity, bool velocityOutOfBounds, System.String maxError, bool maxErrorOutOfBounds)
		{
			setFlowrate(flowrate);
			setPressureDrop(pressureDrop);
			setVelocity(velocity);
			setVelocityOutOfBounds(velocityOutOfBounds);
			setMaxError(maxError);
			setMaxErrorOutOfBounds(maxErrorOutOfBounds);
		}
		
		public AbstractDetailItem(AbstractUserParameters aup, double flowrate, double pressureDrop, double velocity, double error)
		{
			NumberHandler numberhandler = aup.getNumberHandler();
			// The flow rate is converted from SI into the user's unit; a subclass may replace this
			// value.
			setFlowrate(numberhandler.format(aup.getFlowrateUnit().convertTo(flowrate), 2));
			// The value is unit-converted but, unlike the overview's pressure drop, gets no unit
			// name appended.
			setPressureDrop(numberhandler.formatMeaning(aup.getMaxPressureDropUnit().convertTo(pressureDrop), 2));
			// Velocity is formatted exactly as passed, with no unit conversion.
			setVelocity(numberhandler.format(velocity, 2));
			setVelocityOutOfBounds(false);
			// Unlike the overview, no "%" is appended here.
			setMaxError(new System.Text.StringBuilder().Append("± ").Append(numberhandler.format(error, 2)).ToString());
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
			// Fields are joined with ", " in the order flowrate, pressure drop, velocity, flag,
			// maxError. A null field adds nothing, so an item with only the flag false yields ", ,
			// , false, ".
			return new System.Text.StringBuilder().Append(flowrate).Append(", ").Append(pressureDrop).Append(", ").Append(velocity).Append(", ").Append(velocityOutOfBounds ? "true" : "false").Append(", ").Append(maxError).ToString();
		}
	}
}
