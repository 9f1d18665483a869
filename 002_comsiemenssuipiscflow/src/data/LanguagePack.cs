using global::java.io;
using global::java.util;
using System;
using System.Runtime.CompilerServices;
namespace com.siemens.sui.pi.sc.flow.data
{
	[global::IKVM.Attributes.Implements(new string[] {"java.io.Serializable"})]
	[global::IKVM.Attributes.SourceFile("LanguagePack.java")]
	public class LanguagePack : global::java.lang.Object, Serializable.__Interface
	{
		[MethodImpl(MethodImplOptions.NoInlining)]
		public LanguagePack()
		{
			// TreeMap keeps keys in natural string order, so getKeys and toString list them
			// sorted.
			this.data = new TreeMap();
		}
		
		public virtual string getCode()
		{
			return this.code;
		}
		
		public virtual string getName()
		{
			return this.name;
		}
		
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual string @get(string str)
		{
			if (this.data.containsKey(str))
			{
				return this.applyBranding(str, (string)this.data.@get(str));
			}
			// Unknown keys give a visible marker instead of null, so callers always get text.
			return "MISSING: " + str;
		}
		
		[MethodImpl(MethodImplOptions.NoInlining)]
		private string applyBranding(string a, string b)
		{
			return Branding.getInstance().applyBranding(a, b);
		}
		
		public virtual void setName(string str)
		{
			this.name = str;
		}
		
		public virtual void setCode(string str)
		{
			this.code = str;
		}
		
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void insertString(string str1, string str2)
		{
			// Inserting an existing key replaces its text.
			this.data.put(str1, str2);
		}
		
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual Collection getKeys()
		{
			return this.data.keySet();
		}
		
		[MethodImpl(MethodImplOptions.NoInlining)]
		public override string toString()
		{
			global::java.lang.StringBuffer stringBuilder = new global::java.lang.StringBuffer(256);
			stringBuilder.append(this.name).append(" (").append(this.code).append("):");
			Iterator iterator = this.data.keySet().iterator();
			while (iterator.hasNext())
			{
				string text = (string)iterator.next();
				// This goes through get, so the listed texts are branded.
				string text2 = this.@get(text);
				// Texts over 20 characters are cut to their first 20, followed by "...".
				if (global::java.lang.String.instancehelper_length(text2) > 20)
				{
					stringBuilder.append("\n  ").append(text).append(": ").append(global::java.lang.String.instancehelper_substring(text2, 0, 20)).append("...");
				}
				else
				{
					stringBuilder.append("\n  ").append(text).append(": ").append(text2);
				}
			}
			return stringBuilder.toString();
		}
		
		// Changing this makes packs serialized with the old value fail to deserialize.
		internal const long serialVersionUID = 2L;
		
		private Map data;
		
		private string name;
		
		private string code;
	}
}
