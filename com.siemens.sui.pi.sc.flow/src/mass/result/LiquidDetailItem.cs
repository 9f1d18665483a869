/*
 * Result row for a liquid sizing point that adds a formatted Reynolds number to the fields kept by
 * AbstractDetailItem and sets flags for velocity and error limit violations. The constructor
 * compares the values after Util.round to 2 with the limits. The Reynolds number is stored as
 * text, formatted with 0 decimals by the number handler of the user parameters.
 */
namespace com.siemens.sui.pi.sc.flow.mass.result
{
	using com.siemens.sui.pi.sc.flow.data;
	using com.siemens.sui.pi.sc.flow.data.mass;
	using java.lang;
	using java.util;
	using System.Runtime.CompilerServices;
	
	[IKVM.Attributes.SourceFile("LiquidDetailItem.java")]
	public class LiquidDetailItem : AbstractDetailItem
	{
		
		private string reynoldNo;

        [MethodImpl(MethodImplOptions.NoInlining)]
        public LiquidDetailItem(LiquidUserParameters lup, double flowrate, double pressureDrop, double velocity, double maxVelocity, double error, double maxError, double reynoldNo) : base(lup, flowrate, pressureDrop, velocity, error)
        {
            // violation occurs with rounded number
            setVelocityOutOfBounds(Util.round(velocity, 2) > maxVelocity);

            // A maxError of zero or below skips the error check, so this constructor does not set
            // that flag.
            if (maxError > 0)
            {
                // violation occurs with rounded number
                setMaxErrorOutOfBounds(Util.round(error, 2) > maxError);
            }
            NumberHandler numberHandler = lup.getNumberHandler();
            
            setReynoldNo(numberHandler.format(reynoldNo, 0));
        }
		
		
		/// <summary>
		/// Leaves reynoldNo null until setReynoldNo is called.
		/// </summary>
		[MethodImpl(MethodImplOptions.NoInlining)]
		public LiquidDetailItem() : base()
		{
		}


        [MethodImpl(MethodImplOptions.NoInlining)]
        public virtual void setReynoldNo(string str)
        {
            reynoldNo = str;
        }

        [MethodImpl(MethodImplOptions.NoInlining)]
        public virtual string getReynoldNo()
        {
            return reynoldNo;
        }
		
		/// <summary>
		/// Appends ", " and the Reynolds text to the base text; if reynoldNo is unset, the result
		/// ends in "null".
		/// </summary>
		[MethodImpl(MethodImplOptions.NoInlining)]
        public override string toString()
        {
            return new java.lang.StringBuffer().append(base.toString()).append(", ").append(reynoldNo).toString();
        }
    }
}
