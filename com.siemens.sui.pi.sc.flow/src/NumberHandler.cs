/*
 * Parses user-entered numbers with an input-locale NumberFormat and renders numbers with an
 * output-locale NumberFormat. The mandatory parsers throw an IllegalArgumentException built from a
 * LanguagePack message for empty text, for unparsable text and, unless allowed, for values at or
 * below zero. The non-mandatory parsers return null instead. Every format method reconfigures the
 * one shared outFormat before formatting, so fraction-digit settings left by one call carry into
 * the next. The formatMeaning overloads derive the fraction digits from a count of significant
 * digits and re-check after rounding.
 */
using System;
using System.Runtime.CompilerServices;

namespace com.siemens.sui.pi.sc.flow
{
	public class NumberHandler
	{
		protected internal java.text.NumberFormat inFormat;

		/// <summary>
		/// Shared by every format method; each call overwrites its fraction-digit limits before
		/// use.
		/// </summary>
		protected internal java.text.NumberFormat outFormat;

		[MethodImpl(MethodImplOptions.NoInlining)]
		public NumberHandler(java.util.Locale inputLocale, java.util.Locale outputLocale)
		{
			this.inFormat = java.text.NumberFormat.getNumberInstance(inputLocale);
			this.outFormat = java.text.NumberFormat.getNumberInstance(outputLocale);
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual string format(double d, int fractionDigits)
		{
			// Setting both limits to the same value gives exactly fractionDigits places: with 2,
			// 1.5 becomes 1.50 and 1.456 becomes 1.46, with separators from the output locale.
			this.outFormat.setMaximumFractionDigits(fractionDigits);
			this.outFormat.setMinimumFractionDigits(fractionDigits);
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
		public virtual string formatMeaning(double d, int significantDigits)
		{
			int digits = significantDigits;
			// Counts the digits before the decimal point from the base-10 magnitude: 123.456 gives
			// floor(2.09)+1 = 3, and 0.01234 gives floor(-1.91)+1 = -1.
			int integerDigits = (int)Math.Floor(NumberHandler.log10(Math.Abs(d))) + 1;
			if (digits < integerDigits)
			{
				digits = integerDigits;
			}
			// The fraction places are the significant digits left after the integer part, and
			// never negative: 123.456 with 5 gives 2 places (123.46), and 0.01234 with 2 gives
			// 2-(-1) = 3 places (0.012).
			this.outFormat.setMaximumFractionDigits(digits - integerDigits);
			this.outFormat.setMinimumFractionDigits(digits - integerDigits);
			string text = this.outFormat.format(d);
			// Rounding can add an integer digit: 99.96 with 3 significant digits first formats as
			// 100.0. Re-parsing that text gives 100, which has 3 integer digits instead of 2, so
			// it is formatted again with 0 places as 100. If parsing fails, the first text is
			// kept.
			try
			{
				int roundedIntegerDigits = (int)Math.Floor(NumberHandler.log10(Math.Abs(this.outFormat.parse(text).doubleValue()))) + 1;
				if (roundedIntegerDigits > integerDigits)
				{
					if (digits < integerDigits)
					{
						digits = roundedIntegerDigits;
					}
					this.outFormat.setMaximumFractionDigits(digits - roundedIntegerDigits);
					this.outFormat.setMinimumFractionDigits(digits - roundedIntegerDigits);
					text = this.outFormat.format(d);
				}
			}
			catch (java.text.ParseException)
			{
			}
			return text;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual double parseMandatoryDouble(object obj, string fieldName, com.siemens.sui.pi.sc.flow.data.LanguagePack lp)
		{
			return this.parseMandatoryDouble(obj, false, fieldName, lp);
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual int parseMandatoryInteger(object obj, string fieldName, com.siemens.sui.pi.sc.flow.data.LanguagePack lp)
		{
			if (obj == null || obj.ToString().Length == 0)
			{
				throw new java.lang.IllegalArgumentException(Util.replace(lp.get("input_Error_EmptyField"), "<FieldName>", Util.replace(fieldName, ":", "")));
			}
			// Empty input was rejected above, so a failure here gets the alpha-field message.
			// parse reads only a leading number and intValue truncates, so "3.7" yields 3.
			int value = this.parseMandatoryInteger(obj, Util.replace(lp.get("input_Error_AlphaField"), "<FieldName>", Util.replace(fieldName, ":", "")));
			if (value <= 0)
			{
				throw new java.lang.IllegalArgumentException(Util.replace(lp.get("input_Error_NullField"), "<FieldName>", Util.replace(fieldName, ":", "")));
			}
			return value;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual java.lang.Integer parseNonMandatoryInteger(object obj)
		{
			try
			{
				// Uses Integer.parseInt rather than the locale format, so grouping or decimal
				// separators fail. Any failure, including a null obj, returns null.
				return new java.lang.Integer(java.lang.Integer.parseInt(obj.ToString()));
			}
			catch (System.Exception)
			{
				return null;
			}
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual double parseMandatoryDouble(object obj, bool allowNonPositive, string fieldName, com.siemens.sui.pi.sc.flow.data.LanguagePack lp)
		{
			if (obj == null || obj.ToString().Length == 0)
			{
				throw new java.lang.IllegalArgumentException(Util.replace(lp.get("input_Error_EmptyField"), "<FieldName>", Util.replace(fieldName, ":", "")));
			}
			double value;
			try
			{
				value = this.parseDouble(obj);
			}
			catch (System.Exception)
			{
				throw new java.lang.IllegalArgumentException(Util.replace(lp.get("input_Error_AlphaField"), "<FieldName>", Util.replace(fieldName, ":", "")));
			}
			// The three-argument overload passes false, so zero and negatives are rejected there;
			// with true, any parsed value is returned.
			if (!allowNonPositive)
			{
				if (value <= 0)
				{
					throw new java.lang.IllegalArgumentException(Util.replace(lp.get("input_Error_NullField"), "<FieldName>", Util.replace(fieldName, ":", "")));
				}
			}
			return value;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual int parseMandatoryInteger(object obj, string errorMessage)
		{
			try
			{
				return this.parseInteger(obj);
			}
			catch (System.Exception)
			{
				throw new java.lang.IllegalArgumentException(errorMessage);
			}
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual string formatMeaning(double d, int significantDigits, int maxFractionDigits)
		{
			int digits = significantDigits;
			int integerDigits = (int)Math.Floor(NumberHandler.log10(Math.Abs(d))) + 1;
			if (digits < integerDigits)
			{
				digits = integerDigits;
			}
			int fractionDigits = digits - integerDigits;
			// A positive maxFractionDigits caps the places, while zero or less leaves them
			// uncapped. For 0.001234 with 3 significant digits and a cap of 4, integerDigits is
			// -2, so 5 places are wanted, 4 are used, and the result is 0.0012.
			if (maxFractionDigits > 0 && fractionDigits > maxFractionDigits)
			{
				fractionDigits = maxFractionDigits;
			}
			this.outFormat.setMaximumFractionDigits(fractionDigits);
			this.outFormat.setMinimumFractionDigits(fractionDigits);
			string text = this.outFormat.format(d);
			try
			{
				int roundedIntegerDigits = (int)Math.Floor(NumberHandler.log10(Math.Abs(this.outFormat.parse(text).doubleValue()))) + 1;
				if (roundedIntegerDigits > integerDigits)
				{
					integerDigits = roundedIntegerDigits;
					if (digits < integerDigits)
					{
						digits = integerDigits;
					}
					fractionDigits = digits - integerDigits;
					if (maxFractionDigits > 0 && fractionDigits > maxFractionDigits)
					{
						fractionDigits = maxFractionDigits;
					}
					this.outFormat.setMaximumFractionDigits(fractionDigits);
					this.outFormat.setMinimumFractionDigits(fractionDigits);
					text = this.outFormat.format(d);
				}
			}
			catch (java.text.ParseException)
			{
			}
			return text;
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
		public virtual double parseDouble(string text)
		{
			// NumberFormat.parse reads the longest leading number and ignores the rest, so with an
			// English input locale "1,234.5kg" gives 1234.5. It throws ParseException only when no
			// number starts the text.
			return this.inFormat.parse(text).doubleValue();
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual double parseDouble(object obj)
		{
			return this.parseDouble(obj.ToString());
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual int parseInteger(string text)
		{
			return this.inFormat.parse(text).intValue();
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual int parseInteger(object obj)
		{
			return this.parseInteger(obj.ToString());
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual string formatMax(double d, int maxFractionDigits)
		{
			// Only the maximum changes, so the minimum stays as the previous call left it: after
			// format(d, 2), formatMax(1, 3) still prints 1.00.
			this.outFormat.setMaximumFractionDigits(maxFractionDigits);
			return this.outFormat.format(d);
		}
	}
}
