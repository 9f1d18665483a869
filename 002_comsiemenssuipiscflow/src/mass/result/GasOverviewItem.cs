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
		public GasOverviewItem(com.siemens.sui.pi.sc.flow.mass.GasUserParameters gup, bool b, com.siemens.sui.pi.sc.flow.data.mass.Sensor s, double d1, double d2, double d3, double d4, bool b2, System.String str) : base(gup, b, s, d1, d2, d3, str)
		{
			machNo = gup.getNumberHandler().format(d4, 2);
			flowVelocityWarning = b2;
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
