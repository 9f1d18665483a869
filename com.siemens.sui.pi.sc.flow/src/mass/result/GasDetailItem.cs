/*
 * Builds one row of the gas details table from values the sizing code computes per flow rate. It
 * replaces the base flow rate text with one in the user's chosen unit and adds the Mach number as
 * text with 2 decimals, with flags for the Mach and error limits.
 */
using NumberHandler = com.siemens.sui.pi.sc.flow.NumberHandler;
using UnitType = com.siemens.sui.pi.sc.flow.data.UnitType;
using GasUserParameters = com.siemens.sui.pi.sc.flow.mass.GasUserParameters;
using Util = com.siemens.sui.pi.sc.flow.Util;
namespace com.siemens.sui.pi.sc.flow.mass.result
{
	public class GasDetailItem:AbstractDetailItem
	{ 
		private System.String machNo;
		
		private bool machNoOutOfBounds;
		
		public GasDetailItem(GasUserParameters gup, double flowrate, double pressureDrop, double velocity, double error, double maxError, double machNo, double maxMachNo):base(gup, flowrate, pressureDrop, velocity, error)
		{
			NumberHandler numberhandler = gup.getNumberHandler();
			if (gup.getFlowrateUnit().getType() == UnitType.VOLUME_FLOWRATE)
			{
				// A volume unit first needs the mass flow rate divided by the norm density, so 2.0
				// with a norm density of 1.25 gives 1.6 before unit conversion.
				setFlowrate(numberhandler.format(gup.getFlowrateUnit().convertTo(flowrate / gup.getSIDensityNorm()), 2));
			}
			else
			{
				setFlowrate(numberhandler.format(gup.getFlowrateUnit().convertTo(flowrate), 2));
			}
			setMachNo(numberhandler.format(machNo, 2));
			// The flag compares the Mach number rounded to 2 decimals, the same rounding the
			// overview's flow velocity warning uses.
			setMachNoOutOfBounds(Util.round(machNo, 2) > maxMachNo);
			// A maxError of 0 or below skips the error check, and the error flag is not set here.
			if (maxError > 0)
			{
				setMaxErrorOutOfBounds(Util.round(error, 2) > maxError);
			}
		}
		
		/// <summary>
		/// Leaves the Mach text null and the Mach flag false.
		/// </summary>
		public GasDetailItem()
		{
		}

		public virtual bool isMachNoOutOfBounds()
		{
			return machNoOutOfBounds;
		}
		
		public virtual void  setMachNo(System.String str)
		{
			machNo = str;
		}
		
		public virtual void  setMachNoOutOfBounds(bool b)
		{
			machNoOutOfBounds = b;
		}
		
		public virtual System.String getMachNo()
		{
			return machNo;
		}
	}
}
