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
		public static string replace(string str1, string str2, string str3)
		{
			int num = 0;
			global::java.lang.StringBuffer stringBuffer = new global::java.lang.StringBuffer();
			int num2;
			// Search resumes after each match, so matches never overlap: replace("aaa", "aa", "b")
			// gives "ba".
			while ((num2 = global::java.lang.String.instancehelper_indexOf(str1, str2, num)) >= 0)
			{
				stringBuffer.append(global::java.lang.String.instancehelper_substring(str1, num, num2)).append(str3);
				num = num2 + global::java.lang.String.instancehelper_length(str2);
			}
			stringBuffer.append(global::java.lang.String.instancehelper_substring(str1, num));
			return stringBuffer.toString();
		}
		
		[MethodImpl(MethodImplOptions.NoInlining)]
		public static double round(double d, int i)
		{
			// Scales by 10^i, rounds half up to a whole number, then scales back: round(1.2345, 2)
			// gives 123 / 100 = 1.23.
			return global::java.lang.Math.round(d * global::java.lang.Math.pow(10.0, (double)i)) / global::java.lang.Math.pow(10.0, (double)i);
		}
	}
}
