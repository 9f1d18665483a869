/*
 * Gives liquid sizing its own overview item type; both constructors only hand their arguments to
 * the base overview item and add no fields or behaviour.
 */
namespace com.siemens.sui.pi.sc.flow.mass.result
{
	using System.Runtime.CompilerServices;
	
	[IKVM.Attributes.SourceFile("LiquidOverviewItem.java")]
	public class LiquidOverviewItem : AbstractOverviewItem
	{
		/// <summary>
		/// Runs the base no-argument constructor implicitly and sets nothing else.
		/// </summary>
		[MethodImpl(MethodImplOptions.NoInlining)]
		public LiquidOverviewItem()
		{
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public LiquidOverviewItem(com.siemens.sui.pi.sc.flow.mass.LiquidUserParameters lup, bool acceptable, com.siemens.sui.pi.sc.flow.data.mass.Sensor s, double errorMin, double errorMax, double pressureDropMax, string mlfbMask) : base(lup, acceptable, s, errorMin, errorMax, pressureDropMax, mlfbMask)
		{
		}
	}
}
