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
		
		public GasDetailItem(GasUserParameters gup, double d1, double d2, double d3, double d4, double d5, double d6, double d7):base(gup, d1, d2, d3, d4)
		{
			NumberHandler numberhandler = gup.getNumberHandler();
			// For a volume unit, mass flow is first divided by norm density, so the volume shown
			// is at norm conditions.
			if (gup.getFlowrateUnit().getType() == UnitType.VOLUME_FLOWRATE)
			{
				setFlowrate(numberhandler.format(gup.getFlowrateUnit().convertTo(d1 / gup.getSIDensityNorm()), 2));
			}
			else
			{
				setFlowrate(numberhandler.format(gup.getFlowrateUnit().convertTo(d1), 2));
			}
			setMachNo(numberhandler.format(d6, 2));
			// Rounding to 2 places before comparing matches the warning in the overview.
			setMachNoOutOfBounds(Util.round(d6, 2) > d7 ? true : false);
			// A bound of zero or below turns off the error flag, which then stays false.
			if (d5 > 0)
			{
				setMaxErrorOutOfBounds(Util.round(d4, 2) > d5 ? true : false);
			}
		}
		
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
