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
	}
}
