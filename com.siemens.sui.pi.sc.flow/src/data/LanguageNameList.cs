/*
 * Holds two parallel static arrays, display names and language codes, where the same index pairs a
 * name with its code, for example index 3 gives "Deutsch" and "de". The properties return the
 * arrays themselves, so a caller that changes an element changes it for every later reader.
 */
namespace com.siemens.sui.pi.sc.flow.data
{
	using Modifiers = IKVM.Attributes.Modifiers;
	
	[IKVM.Attributes.SourceFile("LanguageNameList.java")]
	public sealed class LanguageNameList : java.lang.Object
	{
		internal static string[] languageNames;
		internal static string[] languageCodes;
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public LanguageNameList()
		{
		}
		
		/// <summary>
		/// Both arrays must keep the same length and order, since callers pair them by index.
		/// </summary>
		static LanguageNameList()
		{
			languageNames = new string[] {"English", "Español", "Nederlands", "Deutsch", "Francais", "Svenska", "Dansk", "Italian"};
			languageCodes = new string[] {"en", "es", "nl", "de", "fr", "sv", "da", "it"};
		}
		
		/// <summary> Returns an array containing the language names of the SC Flow applications' GUI.</summary>
		public static string[] names
		{
			[IKVM.Attributes.HideFromJava()]
			
			get
			{
				return languageNames;
			}
			
		}
		
		public static string[] codes
		{
			[IKVM.Attributes.HideFromJava()]
			
			get
			{
				return languageCodes;
			}
			
		}
	}
}
