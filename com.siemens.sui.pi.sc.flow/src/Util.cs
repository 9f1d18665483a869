/*
 * Static helpers: replace swaps every non-overlapping occurrence of a substring, and round trims a
 * double to a given number of decimal places.
 */
using System;
using System.Runtime.CompilerServices;
namespace com.siemens.sui.pi.sc.flow
{
	[global::IKVM.Attributes.SourceFile("Util.java")]
	public class Util : global::java.lang.Object
	{
		[MethodImpl(MethodImplOptions.NoInlining)]
		public Util()
		{
		}
		
		[MethodImpl(MethodImplOptions.NoInlining)]
		public static string replace(string text, string search, string replacement)
		{
			int start = 0;
			global::java.lang.StringBuffer stringBuffer = new global::java.lang.StringBuffer();
			int index;
			// Scans left to right and resumes after each match, so matches never overlap:
			// replace("aaa", "aa", "b") appends "" plus "b", moves start to 2, finds no further
			// match and yields "ba".
			while ((index = global::java.lang.String.instancehelper_indexOf(text, search, start)) >= 0)
			{
				stringBuffer.append(global::java.lang.String.instancehelper_substring(text, start, index)).append(replacement);
				start = index + global::java.lang.String.instancehelper_length(search);
			}
			// Appends whatever follows the last match, or the whole text when nothing matched.
			stringBuffer.append(global::java.lang.String.instancehelper_substring(text, start));
			return stringBuffer.toString();
		}
		
		[MethodImpl(MethodImplOptions.NoInlining)]
		public static double round(double d, int places)
		{
			// Scales by 10^places, rounds half up to a whole number, then scales back:
			// round(1.2345, 2) gives 123 / 100 = 1.23.
			return global::java.lang.Math.round(d * global::java.lang.Math.pow(10.0, places)) / global::java.lang.Math.pow(10.0, places);
		}
	}
}
