/*
 * Checks, without loading reference data, the helpers the sizing code builds on: locale-aware
 * parsing and formatting, mandatory-field errors built from a language pack, string replacement
 * and rounding, the spacing of flow points, the friction-factor solver, markup escaping, and unit
 * lookup and conversion. Each test builds its own objects, so no test shares state with another.
 */
using System;
using com.siemens.sui.pi.sc.flow;
using com.siemens.sui.pi.sc.flow.data;
using com.siemens.sui.pi.sc.flow.mass;
using com.siemens.sui.pi.sc.flow.qfunctions;
using Xunit;

namespace LibraryTests
{
	/// <summary>The rules the sizing jobs rest on that need no reference data.</summary>
	public class RuleTests
	{
		/// <summary>
		/// Holds only the three templates the mandatory-field test needs; the handler is expected
		/// to fill each &lt;FieldName&gt; with the field label, without a trailing colon, so "Min.
		/// flow:" becomes "Min. flow".
		/// </summary>
		private static LanguagePack Pack()
		{
			LanguagePack pack = new LanguagePack();
			pack.setCode("en");
			pack.insertString("input_Error_EmptyField", "<FieldName> is empty.");
			pack.insertString("input_Error_AlphaField", "<FieldName> must be a number.");
			pack.insertString("input_Error_NullField", "<FieldName> must be above zero.");
			return pack;
		}

		private static string MessageOf(Action action)
		{
			// Assert.Throws passes only for that exact exception type, not for a subclass, and
			// returns the exception so that its Java message can be compared.
			return Assert.Throws<java.lang.IllegalArgumentException>(action).getMessage();
		}

		[Fact]
		public void NumberHandlerParsesInTheInputLocaleAndFormatsInTheOutputLocale()
		{
			NumberHandler number = new NumberHandler(new java.util.Locale("de"), new java.util.Locale("en"));
			// Input uses German separators (comma for decimals, dot for grouping) and output uses
			// English ones. "12abc" gives 12 because parsing stops at the first character that
			// cannot be part of a number, and "2,9" gives 2 because the fraction is cut off, not
			// rounded.
			Assert.Equal(1.5, number.parseDouble("1,5"));
			Assert.Equal(1234.5, number.parseDouble("1.234,5"));
			Assert.Equal(12.0, number.parseDouble("12abc"));
			Assert.Equal(2, number.parseInteger("2,9"));
			Assert.Null(number.parseNonMandatoryDouble("abc"));
			Assert.Equal("1,234.57", number.format(1234.5678, 2));
			// 0.125 is exact in binary yet formats as "0.12", so this formatter rounds a tie to
			// even, while Util.round rounds 2.5 up to 3.
			Assert.Equal("0.12", number.format(0.125, 2));
			Assert.Equal("0.5", number.format(0.5));
		}

		[Fact]
		public void FormatMeaningKeepsSignificantDigitsWhenRoundingAddsOne()
		{
			NumberHandler number = new NumberHandler(new java.util.Locale("en"), new java.util.Locale("en"));
			// With three significant digits, 9.996 rounds up to 10.0 and keeps three digits, not
			// four. 12345.6 keeps all of its integer digits, and the third argument caps the
			// decimals, so 0.000123 shows as 0.0001.
			Assert.Equal("10.0", number.formatMeaning(9.996, 3));
			Assert.Equal("1.23", number.formatMeaning(1.2345, 3));
			Assert.Equal("12,346", number.formatMeaning(12345.6, 3));
			Assert.Equal("0.0001", number.formatMeaning(0.000123, 3, 4));
		}

		[Fact]
		public void MandatoryFieldsReportEmptyAlphaAndNullWithTheFieldName()
		{
			NumberHandler number = new NumberHandler(new java.util.Locale("en"), new java.util.Locale("en"));
			LanguagePack pack = Pack();
			Assert.Equal("Min. flow is empty.", MessageOf(() => number.parseMandatoryDouble("", "Min. flow:", pack)));
			Assert.Equal("Min. flow must be a number.", MessageOf(() => number.parseMandatoryDouble("abc", "Min. flow:", pack)));
			Assert.Equal("Min. flow must be above zero.", MessageOf(() => number.parseMandatoryDouble("0", "Min. flow:", pack)));
			// A negative integer fails the same above-zero check as zero does, while the overload
			// that takes true lets -5 through.
			Assert.Equal("Unit must be above zero.", MessageOf(() => number.parseMandatoryInteger("-2", "Unit", pack)));
			Assert.Equal(-5.0, number.parseMandatoryDouble("-5", true, "Temperature", pack));
		}

		[Fact]
		public void UtilReplacesWithoutOverlapAndRoundsHalfUp()
		{
			// Matches are found from left to right and replaced text is not searched again, so
			// "aaa" holds one match of "aa" and keeps its last "a".
			Assert.Equal("ba", Util.replace("aaa", "aa", "b"));
			Assert.Equal("x y", Util.replace("x<a>y", "<a>", " "));
			Assert.Equal(1.23, Util.round(1.2345, 2));
			// Halves round toward positive infinity: 2.5 becomes 3 and -2.5 becomes -2.
			Assert.Equal(3.0, Util.round(2.5, 0));
			Assert.Equal(-2.0, Util.round(-2.5, 0));
		}

		[Fact]
		public void QFunctionFactorySpreadsFlowsExponentiallyLogarithmicallyOrLinearly()
		{
			// With two steps from 1 to 100, each point is (100/1)^(1/2) = 10 times the one before.
			QFunction exp = QFunctionFactory.getInstance("exp", 2, 1, 100);
			Assert.Equal(new[] { 1.0, 10.0, 100.0 }, new[] { exp.get(0), exp.get(1), exp.get(2) }, new Close(1e-9));
			// The kind name is matched regardless of case. Point i lies at log10(i + 1) of the
			// range, so point 4 is log10(5) * 100, about 69.9, and point 9 reaches 100.
			QFunction log = QFunctionFactory.getInstance("LOG", 9, 0, 100);
			Assert.Equal(0.0, log.get(0), 9);
			Assert.Equal(Math.Log(5) / Math.Log(10) * 100, log.get(4), 9);
			Assert.Equal(100.0, log.get(9), 9);
			// An unknown name gives even steps of (100 - 0) / 10 = 10, so point 3 is 30.
			QFunction lin = QFunctionFactory.getInstance("other", 10, 0, 100);
			Assert.Equal(30.0, lin.get(3), 9);
			Assert.Equal(100.0, lin.get(10), 9);
		}

		[Fact]
		public void LambdaIterationSolvesTheColebrookEquation()
		{
			double roughness = 1e-5, reynolds = 1e5, diameter = 0.05;
			double lambda = LambdaIteration.iterate(roughness, reynolds, diameter);
			// Puts the returned factor back into the Colebrook–White relation. At the solution,
			// 1/sqrt(lambda) equals the right-hand side, so their ratio must lie within one
			// percent of one.
			double colebrook = -2 * Math.Log10(2.51 / (reynolds * Math.Sqrt(lambda)) + roughness / (3.71 * diameter));
			Assert.InRange(1 / Math.Sqrt(lambda) / colebrook, 0.99, 1.01);
			Assert.InRange(lambda, 0.015, 0.025);
		}

		[Fact]
		public void HtmlEncoderEscapesMarkupAndNonAscii()
		{
			// Besides the four markup characters, a newline becomes a line-break tag and é becomes
			// its numeric reference, while a carriage return passes through unchanged.
			Assert.Equal("a&lt;b&gt; &amp; &quot;c&quot;<br/>&#233;\r", HTMLEncoder.encode("a<b> & \"c\"\né\r"));
		}

		[Fact]
		public void UnitStoreFindsUnitsAndUnitsConvertBothWays()
		{
			UnitDataStore store = new UnitDataStore();
			// A unit holds a factor and an offset to its base unit. convertFrom(212) gives 212 *
			// 5/9 - 160/9 = 900/9 = 100, and convertTo reverses it: (100 + 160/9) / (5/9) = 212.
			Unit fahrenheit = new Unit(3, "°F", UnitType.TEMPERATURE, 5.0 / 9.0, -160.0 / 9.0);
			Unit bar = new Unit(7, "bar", UnitType.PRESSURE, 100000, 0);
			store.insertUnit(fahrenheit);
			store.insertUnit(bar);
			Assert.Same(bar, store.findUnitByID(7));
			// Names match regardless of case. An unknown id throws with the id in the message, and
			// a null value converts to null.
			Assert.Same(bar, store.findUnitByName("BAR"));
			Assert.Equal(new[] { fahrenheit }, store.getUnits(UnitType.TEMPERATURE));
			Assert.Equal("Invalid unit ID: 9", MessageOf(() => store.findUnitByID(9)));
			Assert.Equal(100.0, fahrenheit.convertFrom(212.0), 9);
			Assert.Equal(212.0, fahrenheit.convertTo(100.0), 9);
			Assert.Null(bar.convertFrom((java.lang.Double)null));
		}

		/// <summary>
		/// Compares doubles within a fixed tolerance, for element-wise checks of values computed
		/// with powers and logarithms.
		/// </summary>
		private sealed class Close : System.Collections.Generic.IEqualityComparer<double>
		{
			private readonly double tolerance;

			internal Close(double tolerance)
			{
				this.tolerance = tolerance;
			}

			public bool Equals(double a, double b)
			{
				return Math.Abs(a - b) <= tolerance;
			}

			public int GetHashCode(double d)
			{
				// A constant hash means that two values equal within the tolerance can never be
				// told apart by their hashes.
				return 0;
			}
		}
	}
}
