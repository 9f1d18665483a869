using System;
using System.Runtime.CompilerServices;

namespace com.siemens.sui.pi.sc.flow.data
{
	/// <summary>
	/// Settings of one branding, read once from the library resource branding.properties (key=value
	/// lines): the company name, which families and languages are allowed, text overrides by
	/// language key, and the resource names of the icon, logo and product pictures.
	/// </summary>
	public class Branding : java.lang.Object
	{
		private static Branding instance;

		private static readonly object syncRoot = new object();

		private readonly System.Collections.Generic.Dictionary<string, string> settings = new System.Collections.Generic.Dictionary<string, string>();

		[MethodImpl(MethodImplOptions.NoInlining)]
		private Branding()
		{
			java.io.InputStream input = getClass().getClassLoader().getResourceAsStream("branding.properties");
			if (input == null)
			{
				return;
			}
			java.io.BufferedReader reader = new java.io.BufferedReader(new java.io.InputStreamReader(input, "utf-8"));
			System.Text.StringBuilder text = new System.Text.StringBuilder();
			char[] buffer = new char[4096];
			int count;
			while ((count = reader.read(buffer)) != -1)
			{
				text.Append(buffer, 0, count);
			}
			reader.close();
			foreach (string line in text.ToString().Split('\n'))
			{
				string entry = line.Trim();
				int separator = entry.IndexOf('=');
				// Blank lines, comments and lines without "=" are skipped.
				if (separator > 0 && !entry.StartsWith("#"))
				{
					settings[entry.Substring(0, separator).Trim()] = entry.Substring(separator + 1).Trim();
				}
			}
		}

		public static Branding getInstance()
		{
			lock (syncRoot)
			{
				if (instance == null)
				{
					instance = new Branding();
				}
				return instance;
			}
		}

		private string setting(string key)
		{
			string value;
			return settings.TryGetValue(key, out value) && value.Length > 0 ? value : null;
		}

		// A family is allowed unless its flag says false.
		private bool flag(string key)
		{
			return !"false".Equals(setting(key), StringComparison.OrdinalIgnoreCase);
		}

		public virtual string getCompanyName()
		{
			return setting("company");
		}

		/// <summary>The branded text of a language key, or the pack's own text when none is set.</summary>
		public virtual string applyBranding(string key, string text)
		{
			return setting("text." + key) ?? text;
		}

		/// <summary>All languages are allowed when no list is set; otherwise the listed codes.</summary>
		public virtual bool allowLanguagePack(LanguagePack lp)
		{
			string languages = setting("languages");
			if (languages == null)
			{
				return true;
			}
			foreach (string code in languages.Split(','))
			{
				if (java.lang.String.instancehelper_equalsIgnoreCase(code.Trim(), lp.getCode()))
				{
					return true;
				}
			}
			return false;
		}

		public virtual bool allowMAG()
		{
			return flag("allowMAG");
		}

		public virtual bool allowMASS()
		{
			return flag("allowMASS");
		}

		public virtual bool allowMAGSensorType(mag.SensorType st)
		{
			return allowMAG();
		}

		public virtual bool allowMAGSensor(mag.Sensor s)
		{
			return allowMAG();
		}

		public virtual bool allowMAGTransmitter(mag.Transmitter t)
		{
			return allowMAG();
		}

		public virtual bool allowMASSSensor(mass.Sensor s)
		{
			return allowMASS();
		}

		public virtual byte[] getIcon()
		{
			return picture("icon");
		}

		public virtual byte[] getLogo()
		{
			return picture("logo");
		}

		public virtual byte[] getMagnetic()
		{
			return picture("magnetic");
		}

		public virtual byte[] getCoriolis()
		{
			return picture("coriolis");
		}

		/// <summary>The bytes of the resource named by the setting, or null when none is named.</summary>
		private byte[] picture(string key)
		{
			string name = setting(key);
			java.io.InputStream input = name == null ? null : getClass().getClassLoader().getResourceAsStream(name);
			if (input == null)
			{
				return null;
			}
			using (System.IO.MemoryStream bytes = new System.IO.MemoryStream())
			{
				byte[] buffer = new byte[4096];
				int count;
				while ((count = input.read(buffer)) != -1)
				{
					bytes.Write(buffer, 0, count);
				}
				input.close();
				return bytes.ToArray();
			}
		}
	}
}
