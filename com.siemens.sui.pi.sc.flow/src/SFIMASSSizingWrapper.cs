/*
 * Picks a liquid or gas sizing implementation from the application type in the parameter map and
 * forwards later calls to it. setParameters must run first: it creates the delegate, passes it the
 * locale settings stored by the base class, and then hands it the whole map. getOverview,
 * getDetails and getIntroductionReader go straight to that delegate. setLocale updates both the
 * base class and any existing delegate, so locale changes take effect whether they come before or
 * after the parameters.
 */
namespace com.siemens.sui.pi.sc.flow
{
	using java.io;
	using Map = java.util.Map;
	using Locale = java.util.Locale;
	using Modifiers = IKVM.Attributes.Modifiers;
	using System.Runtime.CompilerServices;
	
	[IKVM.Attributes.SourceFile("SFIMASSSizingWrapper.java")]
	public class SFIMASSSizingWrapper : AbstractSizing
	{
		[MethodImpl(MethodImplOptions.NoInlining)]
		public SFIMASSSizingWrapper()
		{
		}
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public override void  setLocale(java.util.Locale inputLocale, java.util.Locale outputLocale, bool useLocale)
		{
			base.setLocale(inputLocale, outputLocale, useLocale);
			if (sizer != null)
			{
                sizer.setLocale(inputLocale, outputLocale, useLocale);
			}
		}
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public override void  setParameters(Map m)
		{
			if (!m.containsKey("MGWK_7MF1002_APPTYPE"))
			{
                throw new java.lang.IllegalArgumentException("Missing MGWK_7MF1002_APPTYPE key.");
			}
			
			string appType = m.@get("MGWK_7MF1002_APPTYPE").ToString();
			
			// Matching ignores case, so "li" or "Ga" also select a sizer; any other value throws
			// and leaves any earlier sizer in place, because sizer is assigned only inside the
			// branches.
			if (appType.Equals("LI", System.StringComparison.OrdinalIgnoreCase))
			{
				sizer = new SFIMASSSizingLiquid();
			}
            else if (appType.Equals("GA", System.StringComparison.OrdinalIgnoreCase))
			{
				sizer = new SFIMASSSizingGas();
			}
			else
			{
                throw new java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Invalid value for MGWK_7MF1002_APPTYPE key: ").append(appType).toString());
			}
			
			// A new sizer starts without the earlier setLocale calls, so the base class locale
			// fields are copied to it before it reads the parameters.
			sizer.setLocale(inputLocale, outputLocale, useLocaleForNumbers);
			sizer.setParameters(m);


		}


        /// <summary>
        /// Requires a prior setParameters, since sizer is null until then; the same holds for
        /// getDetails and getIntroductionReader.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining)]
		public override Map getOverview()
		{
			return sizer.getOverview();
		}
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public override Map getDetails(Map m)
		{

			return sizer.getDetails(m);
		}
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
        [IKVM.Attributes.Throws(new string[] { "java.io.StreamCorruptedException", "java.io.IOException" })]
		protected internal override java.io.Reader getIntroductionReader()
		{
			return sizer.getIntroductionReader();
		}
		
		/// <summary>
		/// Delegate created by setParameters and replaced by each valid call; null before the first
		/// one.
		/// </summary>
		private AbstractSizing sizer;
	}
}
