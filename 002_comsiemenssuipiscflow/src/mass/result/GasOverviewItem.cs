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
