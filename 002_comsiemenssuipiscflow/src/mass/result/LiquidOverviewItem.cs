namespace com.siemens.sui.pi.sc.flow.mass.result
{
	using System.Runtime.CompilerServices;
	
	[IKVM.Attributes.SourceFile("LiquidOverviewItem.java")]
	public class LiquidOverviewItem : AbstractOverviewItem
	{
		[MethodImpl(MethodImplOptions.NoInlining)]
		public LiquidOverviewItem()
		{
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public LiquidOverviewItem(com.siemens.sui.pi.sc.flow.mass.LiquidUserParameters lup, bool b, com.siemens.sui.pi.sc.flow.data.mass.Sensor s, double d1, double d2, double d3, string str) : base(lup, b, s, d1, d2, d3, str)
		{
		}
	}
}
