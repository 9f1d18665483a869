// Stand-in for the Java-on-.NET runtime: java.lang, as far as the sizing library calls it.
// Not the real runtime; written from the library's calls, with the Java behaviour they rely on.
using System.Globalization;
using System.Reflection;
using System.Runtime.CompilerServices;

namespace java.lang
{
	/// <summary>Root of the converted classes. The .NET names forward to the Java names.</summary>
	public class Object
	{
		public virtual string toString()
		{
			return getClass().getName() + "@" + ((uint)hashCode()).ToString("x");
		}

		public virtual bool equals(object obj)
		{
			return ReferenceEquals(this, obj);
		}

		public virtual int hashCode()
		{
			return RuntimeHelpers.GetHashCode(this);
		}

		public Class getClass()
		{
			return new Class(GetType());
		}

		public override string ToString()
		{
			return toString();
		}

		public override bool Equals(object obj)
		{
			return equals(obj);
		}

		public override int GetHashCode()
		{
			return hashCode();
		}

		// The instancehelper_ forms take any object, .NET ones too.
		public static Class instancehelper_getClass(object obj)
		{
			return new Class(obj.GetType());
		}

		public static bool instancehelper_equals(object obj, object other)
		{
			return obj.Equals(other);
		}

		public static string instancehelper_toString(object obj)
		{
			return String.valueOf(obj);
		}
	}

	public sealed class Class : Object
	{
		private readonly global::System.Type type;

		internal Class(global::System.Type type)
		{
			this.type = type;
		}

		/// <summary>Finds the class by its full name in every loaded assembly.</summary>
		public static Class forName(string name)
		{
			foreach (Assembly assembly in global::System.AppDomain.CurrentDomain.GetAssemblies())
			{
				global::System.Type found = assembly.GetType(name, false);
				if (found != null)
				{
					return new Class(found);
				}
			}
			throw new ClassNotFoundException(name);
		}

		public string getName()
		{
			return type.FullName;
		}

		public ClassLoader getClassLoader()
		{
			return new ClassLoader(type.Assembly);
		}

		public Package getPackage()
		{
			return new Package(type.Assembly);
		}

		public override bool equals(object obj)
		{
			return obj is Class && ((Class)obj).type == type;
		}

		public override int hashCode()
		{
			return type.GetHashCode();
		}

		public override string toString()
		{
			return "class " + getName();
		}
	}

	/// <summary>Loads resources embedded in one assembly, by their exact name.</summary>
	public sealed class ClassLoader : Object
	{
		private readonly Assembly assembly;

		internal ClassLoader(Assembly assembly)
		{
			this.assembly = assembly;
		}

		public io.InputStream getResourceAsStream(string name)
		{
			global::System.IO.Stream stream = assembly.GetManifestResourceStream(name);
			return stream == null ? null : new io.InputStream(stream);
		}
	}

	public sealed class Package : Object
	{
		private readonly Assembly assembly;

		internal Package(Assembly assembly)
		{
			this.assembly = assembly;
		}

		/// <summary>The assembly version as major.minor.build.</summary>
		public string getImplementationVersion()
		{
			// Gives the assembly version, unlike Java, which reads Implementation-Version from the
			// package's manifest and gives null when it has none.
			return assembly.GetName().Version.ToString(3);
		}
	}

	public static class String
	{
		public static readonly util.Comparator CASE_INSENSITIVE_ORDER = new CaseInsensitiveComparator();

		public static int instancehelper_length(string str)
		{
			return str.Length;
		}

		public static string instancehelper_substring(string str, int begin)
		{
			// A bad index throws ArgumentOutOfRangeException here, not Java's
			// StringIndexOutOfBoundsException.
			return str.Substring(begin);
		}

		public static string instancehelper_substring(string str, int begin, int end)
		{
			return str.Substring(begin, end - begin);
		}

		public static int instancehelper_indexOf(string str, string sub, int from)
		{
			return from >= str.Length ? (sub.Length == 0 ? str.Length : -1) : str.IndexOf(sub, global::System.Math.Max(from, 0), global::System.StringComparison.Ordinal);
		}

		public static char instancehelper_charAt(string str, int index)
		{
			return str[index];
		}

		public static bool instancehelper_equalsIgnoreCase(string str, string other)
		{
			return other != null && string.Equals(str, other, global::System.StringComparison.OrdinalIgnoreCase);
		}

		/// <summary>Text of any value as Java prints it: null as "null", doubles in Java's form.</summary>
		internal static string valueOf(object obj)
		{
			if (obj == null)
			{
				return "null";
			}
			if (obj is bool)
			{
				return (bool)obj ? "true" : "false";
			}
			if (obj is double)
			{
				return Double.toString((double)obj);
			}
			if (obj is float)
			{
				// The float is widened first, so 0.1f prints as 0.10000000149011612, where Java's
				// Float.toString gives 0.1.
				return Double.toString((float)obj);
			}
			return obj.ToString();
		}

		private sealed class CaseInsensitiveComparator : Object, util.Comparator
		{
			public int compare(object a, object b)
			{
				// OrdinalIgnoreCase compares upper-cased characters, while Java falls back to
				// lower-cased ones, so '_' sorts after letters here and before them in Java.
				return string.Compare((string)a, (string)b, global::System.StringComparison.OrdinalIgnoreCase);
			}
		}
	}

	public sealed class StringBuffer : Object
	{
		private readonly global::System.Text.StringBuilder text;

		public StringBuffer()
		{
			text = new global::System.Text.StringBuilder();
		}

		public StringBuffer(int capacity)
		{
			text = new global::System.Text.StringBuilder(capacity);
		}

		public StringBuffer(string str)
		{
			text = new global::System.Text.StringBuilder(str);
		}

		public StringBuffer append(string str)
		{
			text.Append(str ?? "null");
			return this;
		}

		public StringBuffer append(object obj)
		{
			text.Append(String.valueOf(obj));
			return this;
		}

		public StringBuffer append(char c)
		{
			text.Append(c);
			return this;
		}

		public StringBuffer append(int i)
		{
			text.Append(i.ToString(CultureInfo.InvariantCulture));
			return this;
		}

		public StringBuffer append(long l)
		{
			text.Append(l.ToString(CultureInfo.InvariantCulture));
			return this;
		}

		public StringBuffer append(double d)
		{
			text.Append(Double.toString(d));
			return this;
		}

		public StringBuffer append(bool b)
		{
			text.Append(b ? "true" : "false");
			return this;
		}

		public override string toString()
		{
			return text.ToString();
		}
	}

	public interface Comparable : global::System.IComparable
	{
		int compareTo(object obj);
	}

	public abstract class Number : Object
	{
		public abstract double doubleValue();

		public virtual int intValue()
		{
			// Java's Double.intValue clamps to the int range and turns NaN into 0; a C# cast of
			// such values in unchecked code is unspecified.
			return (int)doubleValue();
		}
	}

	public sealed class Double : Number, Comparable
	{
		private readonly double value;

		public Double(double value)
		{
			this.value = value;
		}

		public override double doubleValue()
		{
			return value;
		}

		public int compareTo(Double other)
		{
			// double.CompareTo puts NaN below every number and treats -0.0 as equal to 0.0; Java's
			// Double.compareTo puts NaN above all and -0.0 below 0.0.
			return value.CompareTo(other.value);
		}

		public int compareTo(object other)
		{
			return compareTo((Double)other);
		}

		int global::System.IComparable.CompareTo(object other)
		{
			return compareTo(other);
		}

		public override bool equals(object obj)
		{
			// double.Equals treats -0.0 and 0.0 as equal, while Java's Double.equals compares bit
			// patterns and tells them apart.
			return obj is Double && ((Double)obj).value.Equals(value);
		}

		public override int hashCode()
		{
			return value.GetHashCode();
		}

		public override string toString()
		{
			return toString(value);
		}

		/// <summary>
		/// Java's form: the shortest digits that read back, plain between 10^-3 and 10^7 with at
		/// least one fraction digit ("1.0"), otherwise as d.dddE±n ("1.0E-4").
		/// </summary>
		public static string toString(double d)
		{
			if (double.IsNaN(d))
			{
				return "NaN";
			}
			if (double.IsInfinity(d))
			{
				return d > 0 ? "Infinity" : "-Infinity";
			}
			if (d == 0)
			{
				return 1 / d < 0 ? "-0.0" : "0.0";
			}
			string r = d.ToString("R", CultureInfo.InvariantCulture);
			string sign = r.StartsWith("-") ? "-" : "";
			r = r.TrimStart('-');
			int exponent = 0;
			int e = r.IndexOfAny(new[] { 'E', 'e' });
			if (e >= 0)
			{
				exponent = int.Parse(r.Substring(e + 1), CultureInfo.InvariantCulture);
				r = r.Substring(0, e);
			}
			int point = r.IndexOf('.');
			string digits = point < 0 ? r : r.Remove(point, 1);
			int intDigits = (point < 0 ? r.Length : point) + exponent;
			int lead = digits.Length - digits.TrimStart('0').Length;
			digits = digits.Trim('0');
			intDigits -= lead;
			if (digits.Length == 0)
			{
				digits = "0";
			}
			double abs = global::System.Math.Abs(d);
			if (abs >= 1e-3 && abs < 1e7)
			{
				string whole = intDigits <= 0 ? "0" : digits.PadRight(intDigits, '0').Substring(0, intDigits);
				string fraction = intDigits <= 0 ? new string('0', -intDigits) + digits : (digits.Length > intDigits ? digits.Substring(intDigits) : "0");
				return sign + whole + "." + fraction;
			}
			return sign + digits.Substring(0, 1) + "." + (digits.Length > 1 ? digits.Substring(1) : "0") + "E" + (intDigits - 1).ToString(CultureInfo.InvariantCulture);
		}
	}

	public sealed class Long : Number
	{
		private readonly long value;

		public Long(long value)
		{
			this.value = value;
		}

		public override double doubleValue()
		{
			return value;
		}

		public override int intValue()
		{
			return (int)value;
		}

		public override bool equals(object obj)
		{
			return obj is Long && ((Long)obj).value == value;
		}

		public override int hashCode()
		{
			return value.GetHashCode();
		}

		public override string toString()
		{
			return value.ToString(CultureInfo.InvariantCulture);
		}
	}

	public sealed class Integer : Number
	{
		private readonly int value;

		public Integer(int value)
		{
			this.value = value;
		}

		public override double doubleValue()
		{
			return value;
		}

		public override int intValue()
		{
			return value;
		}

		/// <summary>An optional sign and decimal digits only; anything else throws.</summary>
		public static int parseInt(string str)
		{
			int result;
			if (str == null || str.Length == 0 || char.IsWhiteSpace(str[0]) || char.IsWhiteSpace(str[str.Length - 1])
				|| !int.TryParse(str, NumberStyles.AllowLeadingSign, CultureInfo.InvariantCulture, out result))
			{
				throw new NumberFormatException("For input string: \"" + str + "\"");
			}
			return result;
		}

		public static string toString(int i)
		{
			return i.ToString(CultureInfo.InvariantCulture);
		}

		public static string toString(int i, int radix)
		{
			// A radix outside 2 to 36 is used as given instead of becoming 10 as in Java, so 0
			// divides by zero and 1 loops forever on a nonzero value.
			if (radix == 10)
			{
				return toString(i);
			}
			const string symbols = "0123456789abcdefghijklmnopqrstuvwxyz";
			long rest = global::System.Math.Abs((long)i);
			string text = "";
			do
			{
				text = symbols[(int)(rest % radix)] + text;
				rest /= radix;
			}
			while (rest > 0);
			return (i < 0 ? "-" : "") + text;
		}

		public override bool equals(object obj)
		{
			return obj is Integer && ((Integer)obj).value == value;
		}

		public override int hashCode()
		{
			return value;
		}

		public override string toString()
		{
			return toString(value);
		}
	}

	public sealed class Boolean : Object
	{
		public static readonly Boolean TRUE = new Boolean(true);

		public static readonly Boolean FALSE = new Boolean(false);

		private readonly bool value;

		public Boolean(bool value)
		{
			this.value = value;
		}

		public bool booleanValue()
		{
			return value;
		}

		public override bool equals(object obj)
		{
			return obj is Boolean && ((Boolean)obj).value == value;
		}

		public override int hashCode()
		{
			return value ? 1231 : 1237;
		}

		public override string toString()
		{
			return value ? "true" : "false";
		}
	}

	public static class Math
	{
		public static double pow(double a, double b)
		{
			return global::System.Math.Pow(a, b);
		}

		public static double log(double a)
		{
			return global::System.Math.Log(a);
		}

		public static double sqrt(double a)
		{
			return global::System.Math.Sqrt(a);
		}

		public static double exp(double a)
		{
			return global::System.Math.Exp(a);
		}

		/// <summary>Rounds half up: floor(a + 0.5).</summary>
		public static long round(double a)
		{
			// Java gives 0 for NaN and clamps to the long range; a C# cast of those values is
			// unspecified.
			return (long)global::System.Math.Floor(a + 0.5);
		}
	}

	public class Throwable : global::System.Exception
	{
		private readonly string message;

		public Throwable() : base()
		{
		}

		public Throwable(string message) : base(message)
		{
			this.message = message;
		}

		public virtual string getMessage()
		{
			return message;
		}

		public virtual void printStackTrace()
		{
			// Stack lines come in .NET's format and only once the exception has been thrown; Java
			// records its frames when the Throwable is created.
			global::System.Console.Error.WriteLine(toString());
			if (StackTrace != null)
			{
				global::System.Console.Error.WriteLine(StackTrace);
			}
		}

		public virtual string toString()
		{
			return GetType().FullName + (message == null ? "" : ": " + message);
		}

		public override string ToString()
		{
			return toString();
		}

		public static string instancehelper_getMessage(global::System.Exception e)
		{
			return e is Throwable ? ((Throwable)e).getMessage() : e.Message;
		}

		public static string instancehelper_toString(global::System.Exception e)
		{
			return e.ToString();
		}

		public static void instancehelper_printStackTrace(global::System.Exception e)
		{
			if (e is Throwable)
			{
				((Throwable)e).printStackTrace();
			}
			else
			{
				global::System.Console.Error.WriteLine(e);
			}
		}
	}

	public class Exception : Throwable
	{
		public Exception() { }

		public Exception(string message) : base(message) { }
	}

	public class RuntimeException : Exception
	{
		public RuntimeException() { }

		public RuntimeException(string message) : base(message) { }
	}

	public class IllegalArgumentException : RuntimeException
	{
		public IllegalArgumentException(string message) : base(message) { }
	}

	public class NumberFormatException : IllegalArgumentException
	{
		public NumberFormatException(string message) : base(message) { }
	}

	public class IllegalStateException : RuntimeException
	{
		public IllegalStateException(string message) : base(message) { }
	}

	public class UnsupportedOperationException : RuntimeException
	{
		public UnsupportedOperationException() { }
	}

	public class ClassNotFoundException : Exception
	{
		public ClassNotFoundException(string message) : base(message) { }
	}

	public class Error : Throwable
	{
		public Error(string message) : base(message) { }
	}

	public class NoClassDefFoundError : Error
	{
		public NoClassDefFoundError(string message) : base(message) { }
	}
}

// java.lang.System is a namespace here, not a class, so that a file importing java.lang still
// reaches the platform's System namespace by that name; System.@out.println reads the same.
namespace java.lang.System
{
	public static class @out
	{
		public static void println(string line)
		{
			global::System.Console.WriteLine(line);
		}
	}
}
