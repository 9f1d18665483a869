// Stand-in for the Java-on-.NET runtime: java.text, as far as the sizing library calls it.
// Not the real runtime; written from the library's calls, with Java's DecimalFormat behaviour.
using System.Globalization;
using System.Numerics;
using System.Text;

namespace java.text
{
	public class ParseException : lang.Exception
	{
		private readonly int errorOffset;

		public ParseException(string message, int errorOffset) : base(message)
		{
			this.errorOffset = errorOffset;
		}

		public int getErrorOffset()
		{
			return errorOffset;
		}
	}

	public abstract class NumberFormat : lang.Object
	{
		public static NumberFormat getNumberInstance(util.Locale locale)
		{
			return new DecimalFormat(locale.toCulture().NumberFormat);
		}

		public abstract void setMaximumFractionDigits(int digits);

		public abstract void setMinimumFractionDigits(int digits);

		public abstract string format(double d);

		public abstract lang.Number parse(string text);
	}

	/// <summary>
	/// The number pattern "#,##0.###" in a culture's symbols: groups of three, half-even rounding
	/// of the double's exact value, and a lenient parse that reads as far as it can.
	/// </summary>
	public class DecimalFormat : NumberFormat
	{
		private readonly string decimalSeparator;
		private readonly string groupingSeparator;
		private readonly string minusSign;
		private int minimumFractionDigits = 0;
		private int maximumFractionDigits = 3;

		internal DecimalFormat(NumberFormatInfo symbols)
		{
			decimalSeparator = symbols.NumberDecimalSeparator;
			groupingSeparator = symbols.NumberGroupSeparator;
			minusSign = symbols.NegativeSign;
		}

		// As in Java, raising one bound past the other moves the other with it.
		public override void setMaximumFractionDigits(int digits)
		{
			maximumFractionDigits = System.Math.Max(0, digits);
			if (minimumFractionDigits > maximumFractionDigits)
			{
				minimumFractionDigits = maximumFractionDigits;
			}
		}

		public override void setMinimumFractionDigits(int digits)
		{
			minimumFractionDigits = System.Math.Max(0, digits);
			if (maximumFractionDigits < minimumFractionDigits)
			{
				maximumFractionDigits = minimumFractionDigits;
			}
		}

		public override string format(double d)
		{
			if (double.IsNaN(d))
			{
				return "NaN";
			}
			if (double.IsInfinity(d))
			{
				return (d < 0 ? minusSign : "") + "\u221E";
			}
			bool negative = d < 0 || (d == 0 && 1 / d < 0);
			BigInteger scaled = RoundHalfEven(System.Math.Abs(d), maximumFractionDigits);
			string digits = scaled.ToString(CultureInfo.InvariantCulture).PadLeft(maximumFractionDigits + 1, '0');
			string whole = digits.Substring(0, digits.Length - maximumFractionDigits);
			string fraction = digits.Substring(digits.Length - maximumFractionDigits);
			while (fraction.Length > minimumFractionDigits && fraction.EndsWith("0"))
			{
				fraction = fraction.Substring(0, fraction.Length - 1);
			}
			StringBuilder text = new StringBuilder();
			for (int i = 0; i < whole.Length; i++)
			{
				if (i > 0 && (whole.Length - i) % 3 == 0)
				{
					text.Append(groupingSeparator);
				}
				text.Append(whole[i]);
			}
			if (fraction.Length > 0)
			{
				text.Append(decimalSeparator).Append(fraction);
			}
			return (negative ? minusSign : "") + text;
		}

		/// <summary>The exact value of a ≥ 0 times 10^places, rounded half-even to a whole number.</summary>
		private static BigInteger RoundHalfEven(double a, int places)
		{
			long bits = System.BitConverter.DoubleToInt64Bits(a);
			int exponent = (int)((bits >> 52) & 0x7FF);
			long mantissa = bits & 0xFFFFFFFFFFFFFL;
			if (exponent == 0)
			{
				exponent = 1;
			}
			else
			{
				mantissa |= 1L << 52;
			}
			exponent -= 1075;
			// a = mantissa * 2^exponent, so a * 10^places = numerator / denominator exactly.
			BigInteger numerator = new BigInteger(mantissa) * BigInteger.Pow(10, places);
			BigInteger denominator = BigInteger.One;
			if (exponent >= 0)
			{
				numerator <<= exponent;
			}
			else
			{
				denominator <<= -exponent;
			}
			BigInteger remainder;
			BigInteger quotient = BigInteger.DivRem(numerator, denominator, out remainder);
			int half = (remainder * 2).CompareTo(denominator);
			if (half > 0 || (half == 0 && !quotient.IsEven))
			{
				quotient += 1;
			}
			return quotient;
		}

		/// <summary>
		/// Reads a sign, digits with grouping separators skipped, one decimal separator and an
		/// exponent, and stops at the first character that does not fit: "12abc" gives 12.
		/// Throws ParseException when no digit is read at all.
		/// </summary>
		public override lang.Number parse(string text)
		{
			int position = 0;
			bool negative = false;
			if (text.StartsWith(minusSign) || text.StartsWith("-"))
			{
				negative = true;
				position = text.StartsWith(minusSign) ? minusSign.Length : 1;
			}
			StringBuilder digits = new StringBuilder();
			bool inFraction = false;
			bool anyDigit = false;
			while (position < text.Length)
			{
				char c = text[position];
				if (c >= '0' && c <= '9')
				{
					digits.Append(c);
					anyDigit = true;
					position++;
				}
				else if (!inFraction && string.CompareOrdinal(text, position, decimalSeparator, 0, decimalSeparator.Length) == 0)
				{
					inFraction = true;
					digits.Append('.');
					position += decimalSeparator.Length;
				}
				else if (!inFraction && anyDigit && groupingSeparator.Length > 0 && string.CompareOrdinal(text, position, groupingSeparator, 0, groupingSeparator.Length) == 0)
				{
					position += groupingSeparator.Length;
				}
				else
				{
					break;
				}
			}
			if (!anyDigit)
			{
				throw new ParseException("Unparseable number: \"" + text + "\"", 0);
			}
			if (position < text.Length && text[position] == 'E')
			{
				int start = position + 1;
				int end = start;
				if (end < text.Length && (text[end] == '-' || text[end] == '+'))
				{
					end++;
				}
				int digitStart = end;
				while (end < text.Length && text[end] >= '0' && text[end] <= '9')
				{
					end++;
				}
				if (end > digitStart)
				{
					digits.Append('E').Append(text, start, end - start);
				}
			}
			double value = double.Parse(digits.ToString(), NumberStyles.Float, CultureInfo.InvariantCulture);
			if (negative)
			{
				value = -value;
			}
			if (value == System.Math.Floor(value) && System.Math.Abs(value) <= long.MaxValue && !(value == 0 && negative))
			{
				return new lang.Long((long)value);
			}
			return new lang.Double(value);
		}
	}

	public abstract class DateFormat : lang.Object
	{
		public abstract string format(util.Date date);
	}

	/// <summary>Formats a date in local time with the pattern letters y, M, d, H, m and s.</summary>
	public class SimpleDateFormat : DateFormat
	{
		private readonly string pattern;

		public SimpleDateFormat(string pattern)
		{
			this.pattern = pattern;
		}

		public override string format(util.Date date)
		{
			return date.toLocalTime().ToString(pattern, CultureInfo.InvariantCulture);
		}
	}
}
