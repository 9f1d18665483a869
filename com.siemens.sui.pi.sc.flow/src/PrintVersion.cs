/*
 * Prints a five-line identification report to standard output: a fixed product title, the
 * implementation version read from the package of this class, the company name from the Branding
 * singleton, the revision date from the DataStore singleton, and the version string from
 * AbstractSizing. main ignores its arguments and runs these steps in a fixed order with no error
 * handling, so an exception in any lookup stops the lines after it.
 */
namespace com.siemens.sui.pi.sc.flow
{
	
	using com.siemens.sui.pi.sc.flow.data;
	using java.lang;
	using System.Runtime.CompilerServices;
	
	[IKVM.Attributes.SourceFile("PrintVersion.java")]
	public class PrintVersion : java.lang.Object
	{
		[MethodImpl(MethodImplOptions.NoInlining)]
		public PrintVersion()
		{
		}
		
        /// <summary>
        /// Wraps Class.forName so that a missing class is rethrown as NoClassDefFoundError with the
        /// original message, which callers need not declare or catch.
        /// </summary>
        [MethodImpl(MethodImplOptions.NoInlining)]
        internal static java.lang.Class classForName(string name)
        {
            try
            {
                return java.lang.Class.forName(name);
            }
            catch (java.lang.ClassNotFoundException e)
            {
                throw new java.lang.NoClassDefFoundError(e.getMessage());
            }
        }
        
        /// <summary>
        /// Cached Class object for this type, filled on first use in main and reused on later
        /// calls.
        /// </summary>
        internal static java.lang.Class printVersionClass;
        
        /// <summary> Version printing method, shows the product version, branding, 
        /// data revision and version string.
        /// 
        /// </summary>
        /// <param name="args">
        /// </param>
        [MethodImpl(MethodImplOptions.NoInlining)]
        public static void  main(string[] args)
        {                    
            java.lang.System.@out.println("Siemens Process Instrumentation Product Sizing Library");
            // getImplementationVersion returns null when the package carries no version, and
            // StringBuffer.append then prints the text "null".
            java.lang.System.@out.println(new java.lang.StringBuffer().append("Version: ").append(((printVersionClass != null)?printVersionClass:(printVersionClass = classForName("com.siemens.sui.pi.sc.flow.PrintVersion"))).getPackage().getImplementationVersion()).toString());
            com.siemens.sui.pi.sc.flow.data.Branding b = com.siemens.sui.pi.sc.flow.data.Branding.getInstance();
            java.lang.System.@out.println(new java.lang.StringBuffer().append("Branding: ").append(b.getCompanyName()).toString());
            DataStore ds = DataStore.getInstance();
            java.lang.System.@out.println(new java.lang.StringBuffer().append("Data revision: ").append(ds.getRevisionDate()).toString());
            java.lang.System.@out.println(new java.lang.StringBuffer().append("Version string: ").append(com.siemens.sui.pi.sc.flow.AbstractSizing.getVersion()).toString());
            
        }
    }
}
