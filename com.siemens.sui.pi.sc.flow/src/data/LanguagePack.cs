/*
 * Holds one language's display texts as a key-to-text map, along with a name and code for the
 * language. Texts are added through insertString and read through get, which passes each found
 * text through the Branding singleton and returns a "MISSING: " marker for unknown keys. toString
 * lists every entry in key order and calls get, so its preview shows branded text.
 */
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
			// A TreeMap keeps the keys sorted, so getKeys and toString walk them in key order.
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
		public virtual string @get(string key)
		{
			if (this.data.containsKey(key))
			{
				return this.applyBranding(key, (string)this.data.@get(key));
			}
			// An unknown key yields a visible marker instead of null, for example "MISSING:
			// title".
			return "MISSING: " + key;
		}
		
		[MethodImpl(MethodImplOptions.NoInlining)]
		private string applyBranding(string key, string text)
		{
			return Branding.getInstance().applyBranding(key, text);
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
		public virtual void insertString(string key, string text)
		{
			// Inserting a key that already exists replaces its earlier text.
			this.data.put(key, text);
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
				string key = (string)iterator.next();
				string text = this.@get(key);
				// A 25-character text is cut to its first 20 characters followed by "...", while a
				// text of 20 characters or fewer appears whole.
				if (global::java.lang.String.instancehelper_length(text) > 20)
				{
					stringBuilder.append("\n  ").append(key).append(": ").append(global::java.lang.String.instancehelper_substring(text, 0, 20)).append("...");
				}
				else
				{
					stringBuilder.append("\n  ").append(key).append(": ").append(text);
				}
			}
			return stringBuilder.toString();
		}
		
		internal const long serialVersionUID = 2L;
		
		private Map data;
		
		private string name;
		
		private string code;
	}
}
