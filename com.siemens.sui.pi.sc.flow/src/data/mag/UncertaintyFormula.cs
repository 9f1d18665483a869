/*
 * Provides three uncertainty formula constants as a typesafe enumeration. A counter numbers them
 * in creation order, VALS holds them in that order, and byName lets callers pick one from a string
 * without regard to case. Deserialization maps each object back to the shared instance by its
 * ordinal.
 */
using System;
using System.Runtime.CompilerServices;
using IKVM.Attributes;

namespace com.siemens.sui.pi.sc.flow.data.mag
{
	public class UncertaintyFormula : java.lang.Object, java.io.Serializable.__Interface
	{
		internal static UncertaintyFormula zeropointTransmag;

		internal static UncertaintyFormula zeropointWithCutoff;

		private static int nextOrdinal;

		private int ordinal;

		private string name;

		private static UncertaintyFormula[] VALS;

		internal static UncertaintyFormula zeropoint;

		internal static java.util.List values;

		internal const long serialVersionUID = 2L;

		[MethodImpl(MethodImplOptions.NoInlining)]
		private UncertaintyFormula(string name)
		{
			// Ordinals follow construction order: zeropointWithCutoff 0, zeropoint 1,
			// zeropointTransmag 2. This must stay the order of VALS.
			ordinal = nextOrdinal++;
			this.name = name;
		}

		static UncertaintyFormula()
		{
			nextOrdinal = 0;
			zeropointWithCutoff = new UncertaintyFormula("ZEROPOINT_WITH_CUTOFF");
			zeropoint = new UncertaintyFormula("ZEROPOINT");
			zeropointTransmag = new UncertaintyFormula("ZEROPOINT_TRANSMAG");
			VALS = new UncertaintyFormula[3]
			{
				zeropointWithCutoff,
				zeropoint,
				zeropointTransmag
			};
			values = java.util.Collections.unmodifiableList(java.util.Arrays.asList(VALS));
		}

		public static UncertaintyFormula ZEROPOINT_TRANSMAG
		{
			[HideFromJava]
			get
			{
				return zeropointTransmag;
			}
		}

		public static UncertaintyFormula ZEROPOINT_WITH_CUTOFF
		{
			[HideFromJava]
			get
			{
				return zeropointWithCutoff;
			}
		}

		public static UncertaintyFormula ZEROPOINT
		{
			[HideFromJava]
			get
			{
				return zeropoint;
			}
		}

		public static java.util.List VALUES
		{
			[HideFromJava]
			get
			{
				return values;
			}
		}

		public override string toString()
		{
			return name;
		}

		/// <summary>
		/// Replaces a deserialized copy with the shared constant at its ordinal, so reference
		/// equality holds.
		/// </summary>
		[Throws("java.io.ObjectStreamException")]
		private object readResolve()
		{
			return VALS[ordinal];
		}

		/// <summary>
		/// Does a linear, case-insensitive match on the constructor name, so "zeropoint" returns
		/// ZEROPOINT; a name matching none of the three throws IllegalArgumentException quoting
		/// that name.
		/// </summary>
		[MethodImpl(MethodImplOptions.NoInlining)]
		public static UncertaintyFormula byName(string formulaName)
		{
			for (int i = 0; i < VALS.Length; i++)
			{
				if (java.lang.String.instancehelper_equalsIgnoreCase(formulaName, VALS[i].name))
				{
					return VALS[i];
				}
			}
			throw new java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Unknown uncertainty formula: ").append(formulaName)
				.toString());
		}
	}
}
