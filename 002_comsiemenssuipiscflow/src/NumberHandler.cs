using System;
using System.Runtime.CompilerServices;

namespace com.siemens.sui.pi.sc.flow
{
	/// <summary>
	/// Parses input with one locale and formats output with another, so a value can be typed with a
	/// comma decimal and shown with a point. The output format is shared state changed by every
	/// format call, so one instance must not be used by several threads at once.
	/// </summary>
	public class NumberHandler
	{
		protected internal java.text.NumberFormat inFormat;

		protected internal java.text.NumberFormat outFormat;

		[MethodImpl(MethodImplOptions.NoInlining)]
		public NumberHandler(java.util.Locale l1, java.util.Locale l2)
		{
			this.inFormat = java.text.NumberFormat.getNumberInstance(l1);
			this.outFormat = java.text.NumberFormat.getNumberInstance(l2);
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual string format(double d, int i)
		{
			this.outFormat.setMaximumFractionDigits(i);
			this.outFormat.setMinimumFractionDigits(i);
			return this.outFormat.format(d);
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual string format(double d)
		{
			this.outFormat.setMaximumFractionDigits(8);
			this.outFormat.setMinimumFractionDigits(0);
			return this.outFormat.format(d);
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual string formatMeaning(double d, int i)
		{
			int num = i;
			// Number of digits before the decimal point, e.g. 123.4 gives floor(2.09)+1 = 3 and
			// 0.05 gives -1. Zero gives negative infinity from the log.
			int num1 = (int)Math.Floor(NumberHandler.log10(Math.Abs(d))) + 1;
			// The integer digits are never cut, so with 3 significant digits 12345.6 prints as
			// 12346.
			if (num < num1)
			{
				num = num1;
			}
			// Fraction digits are what remains of the significant-digit budget, e.g. 3 digits for
			// 1.2345 gives 2 places, "1.23".
			this.outFormat.setMaximumFractionDigits(num - num1);
			this.outFormat.setMinimumFractionDigits(num - num1);
			string str = this.outFormat.format(d);
			try
			{
				// Rounding can add a digit, e.g. 9.996 to 3 digits shows "10.00"; the value is
				// parsed back and reformatted with one fewer place to give "10.0".
				int num2 = (int)Math.Floor(NumberHandler.log10(Math.Abs(this.outFormat.parse(str).doubleValue()))) + 1;
				if (num2 > num1)
				{
					if (num < num1)
					{
						num = num2;
					}
					this.outFormat.setMaximumFractionDigits(num - num2);
					this.outFormat.setMinimumFractionDigits(num - num2);
					str = this.outFormat.format(d);
				}
			}
			catch (java.text.ParseException)
			{
			}
			return str;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual double parseMandatoryDouble(object obj, string str, com.siemens.sui.pi.sc.flow.data.LanguagePack lp)
		{
			return this.parseMandatoryDouble(obj, false, str, lp);
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual int parseMandatoryInteger(object obj, string str, com.siemens.sui.pi.sc.flow.data.LanguagePack lp)
		{
			string text;
			// Empty input reports the empty-field message; anything else that fails to parse
			// reports the alpha-field message.
			if (obj == null || obj.ToString().Length == 0)
			{
				text = Util.replace(lp.get("input_Error_EmptyField"), "<FieldName>", Util.replace(str, ":", ""));
				string str1 = text;
				throw new java.lang.IllegalArgumentException(str1);
			}
			text = Util.replace(lp.get("input_Error_AlphaField"), "<FieldName>", Util.replace(str, ":", ""));
			int num = this.parseMandatoryInteger(obj, text);
			// Zero and negative values are rejected with the null-field message, so callers always
			// get an id of at least 1.
			if (num <= 0)
			{
				text = Util.replace(lp.get("input_Error_NullField"), "<FieldName>", Util.replace(str, ":", ""));
				string str2 = text;
				throw new java.lang.IllegalArgumentException(str2);
			}
			return num;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual java.lang.Integer parseNonMandatoryInteger(object obj)
		{
			try
			{
				return new java.lang.Integer(java.lang.Integer.parseInt(obj.ToString()));
			}
			catch (System.Exception)
			{
				return null;
			}
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual double parseMandatoryDouble(object obj, bool b, string str, com.siemens.sui.pi.sc.flow.data.LanguagePack lp)
		{
			bool flag = b;
			string text;
			if (obj == null || obj.ToString().Length == 0)
			{
				text = Util.replace(lp.get("input_Error_EmptyField"), "<FieldName>", Util.replace(str, ":", ""));
				string str1 = text;
				throw new java.lang.IllegalArgumentException(str1);
			}
			double num;
			try
			{
				num = this.parseDouble(obj);
			}
			catch (System.Exception)
			{
				text = Util.replace(lp.get("input_Error_AlphaField"), "<FieldName>", Util.replace(str, ":", ""));
				string str2 = text;
				throw new java.lang.IllegalArgumentException(str2);
			}
			if (!flag)
			{
				if (num <= 0)
				{
					text = Util.replace(lp.get("input_Error_NullField"), "<FieldName>", Util.replace(str, ":", ""));
					string str3 = text;
					throw new java.lang.IllegalArgumentException(str3);
				}
			}
			return num;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual int parseMandatoryInteger(object obj, string str)
		{
			try
			{
				return this.parseInteger(obj);
			}
			catch (System.Exception)
			{
				string str1 = str;
				throw new java.lang.IllegalArgumentException(str1);
			}
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual string formatMeaning(double d, int i1, int i2)
		{
			int num = i1;
			double num1 = NumberHandler.log10(Math.Abs(d));
			int num2 = (int)Math.Floor(num1) + 1;
			if (num < num2)
			{
				num = num2;
			}
			int num3 = num - num2;
			// The third argument caps fraction places; zero or less means no cap, e.g. 0.000123
			// with 3 digits and cap 4 prints 0.0001.
			if (i2 > 0 && num3 > i2)
			{
				num3 = i2;
			}
			this.outFormat.setMaximumFractionDigits(num3);
			this.outFormat.setMinimumFractionDigits(num3);
			string str = this.outFormat.format(d);
			try
			{
				int num4 = (int)Math.Floor(NumberHandler.log10(Math.Abs(this.outFormat.parse(str).doubleValue()))) + 1;
				if (num4 > num2)
				{
					num2 = num4;
					if (num < num2)
					{
						num = num2;
					}
					num3 = num - num2;
					if (i2 > 0 && num3 > i2)
					{
						num3 = i2;
					}
					this.outFormat.setMaximumFractionDigits(num3);
					this.outFormat.setMinimumFractionDigits(num3);
					str = this.outFormat.format(d);
				}
			}
			catch (java.text.ParseException)
			{
			}
			return str;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual java.lang.Double parseNonMandatoryDouble(object obj)
		{
			try
			{
				return new java.lang.Double(this.parseDouble(obj));
			}
			catch (System.Exception)
			{
				return null;
			}
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		private static double log10(double a)
		{
			return Math.Log(a) / Math.Log(10);
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual double parseDouble(string str)
		{
			// NumberFormat parse stops at the first character it cannot read, so "12abc" yields 12
			// and only text starting with no number fails.
			return this.inFormat.parse(str).doubleValue();
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual double parseDouble(object obj)
		{
			return this.parseDouble(obj.ToString());
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual int parseInteger(string str)
		{
			// Fractions are truncated, so "2.9" becomes 2.
			return this.inFormat.parse(str).intValue();
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual int parseInteger(object obj)
		{
			return this.parseInteger(obj.ToString());
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual string formatMax(double d, int i)
		{
			// Only the maximum is set, so the minimum left by an earlier call still pads with
			// trailing zeros.
			this.outFormat.setMaximumFractionDigits(i);
			return this.outFormat.format(d);
		}
	}
}
