namespace com.siemens.sui.pi.sc.flow.mass.result
{
	/// <summary>
	/// Gas overview row; the Mach number and the warning are carried next to the common columns.
	/// </summary>
	public class GasOverviewItem:AbstractOverviewItem
	{
		private System.String machNo;
		
		private bool flowVelocityWarning;
		
		public GasOverviewItem()
		{
		}

		/// <summary>
		/// The common columns come from the base; the Mach number is kept as text with 2 decimals,
		/// as on the details page.
		/// </summary>
		public GasOverviewItem(com.siemens.sui.pi.sc.flow.mass.GasUserParameters gup, bool acceptable, com.siemens.sui.pi.sc.flow.data.mass.Sensor s, double errorMin, double errorMax, double pressureDropMax, double machNo, bool flowVelocityWarning, System.String mlfbMask) : base(gup, acceptable, s, errorMin, errorMax, pressureDropMax, mlfbMask)
		{
			this.machNo = gup.getNumberHandler().format(machNo, 2);
			this.flowVelocityWarning = flowVelocityWarning;
		}
		
		public virtual void  setMachNo(System.String str)
		{
			machNo = str;
		}
		
		public virtual System.String getMachNo()
		{
			return machNo;
		}
		
		public virtual void  setFlowVelocityWarning(bool b)
		{
			flowVelocityWarning = b;
		}
		
		public virtual bool isFlowVelocityWarning()
		{
			return flowVelocityWarning;
		}
	}
}
