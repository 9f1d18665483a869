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
        public LiquidDetailItem(LiquidUserParameters lup, double d1, double d2, double d3, double d4, double d5, double d6, double d7) : base(lup, d1, d2, d3, d5)
        {
            // violation occurs with rounded number
            setVelocityOutOfBounds(Util.round(d3, 2) > d4);

            double minv = d6;
            // The max-error check runs only for a positive limit. Zero or a negative value leaves
            // the flag at the base default.
            if (minv > 0)
            {
                // violation occurs with rounded number
                setMaxErrorOutOfBounds(Util.round(d5, 2) > d6);
            }
            NumberHandler numberHandler = lup.getNumberHandler();
            
            // The Reynolds number is stored as text formatted with no decimals through the user's
            // number handler.
            setReynoldNo(numberHandler.format(d7, 0));
        }
		
		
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
		
		[MethodImpl(MethodImplOptions.NoInlining)]
        public override string toString()
        {
            // Appends the Reynolds text to the base description.
            return new java.lang.StringBuffer().append(base.toString()).append(", ").append(reynoldNo).toString();
        }
    }
}
