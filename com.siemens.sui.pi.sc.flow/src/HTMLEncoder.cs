using System;

namespace com.siemens.sui.pi.sc.flow
{
	public class HTMLEncoder : java.lang.Object
	{
		public static string encode(string str)
		{
			// The doubled length only sets the starting capacity; the buffer grows if entities
			// need more room.
			java.lang.StringBuffer stringBuffer = new java.lang.StringBuffer(java.lang.String.instancehelper_length(str) * 2);
			for (int i = 0; i < java.lang.String.instancehelper_length(str); i++)
			{
				int c = java.lang.String.instancehelper_charAt(str, i);
				// A surrogate pair is one character outside the basic plane and gets one reference.
				if (char.IsSurrogatePair(str, i))
				{
					c = char.ConvertToUtf32(str, i);
					i++;
				}
				// Every char above 127 becomes a decimal reference, e.g. 'é' (233) becomes &#233;,
				// so the output stays ASCII.
				if (c > 127)
				{
					stringBuffer.append("&#");
					stringBuffer.append(java.lang.Integer.toString(c, 10));
					stringBuffer.append(';');
				}
				else if (c == 60)
				{
					stringBuffer.append("&lt;");
				}
				else if (c == 62)
				{
					stringBuffer.append("&gt;");
				}
				else if (c == 38)
				{
					stringBuffer.append("&amp;");
				}
				else if (c == 34)
				{
					stringBuffer.append("&quot;");
				}
				else if (c == 10)
				{
					// Newlines become <br/> so line breaks survive in HTML; carriage returns pass
					// through unchanged.
					stringBuffer.append("<br/>");
				}
				else
				{
					stringBuffer.append((char)c);
				}
			}
			return stringBuffer.toString();
		}
	}
}
