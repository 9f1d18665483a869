/*
 * Three shared formula objects are built once by the static constructor, each holding a display
 * name and its creation position. Deserialization calls readResolve, which swaps the incoming copy
 * for the shared object at that position, so reference comparison still holds after serialization.
 */
using System;
using System.Runtime.CompilerServices;
using IKVM.Attributes;

namespace com.siemens.sui.pi.sc.flow.data.mass
{
	/// <summary>
	/// Fixed set of three pressure drop formulas, created only in the static constructor, so
	/// instances can be compared by reference.
	/// </summary>
	public class PressureDropFormula : java.lang.Object, java.io.Serializable.__Interface
	{
		internal static PressureDropFormula triomass;

		internal static PressureDropFormula abb;

		internal static PressureDropFormula heinrichs;

		private static int nextOrdinal;

		private int ordinal;

		private string name;

		private static PressureDropFormula[] VALS;

		internal const long serialVersionUID = 1L;

		[MethodImpl(MethodImplOptions.NoInlining)]
		private PressureDropFormula(string name)
		{
			// The counter gives creation order: TRIOMASS gets 0, ABB 1 and HEINRICHS 2.
			ordinal = nextOrdinal++;
			this.name = name;
		}

		static PressureDropFormula()
		{
			nextOrdinal = 0;
			triomass = new PressureDropFormula("TRIOMASS");
			abb = new PressureDropFormula("ABB");
			heinrichs = new PressureDropFormula("HEINRICHS");
			// Array order must match creation order, because readResolve looks up VALS by ordinal.
			VALS = new PressureDropFormula[3]
			{
				triomass,
				abb,
				heinrichs
			};
		}

		public static PressureDropFormula TRIOMASS
		{
			[HideFromJava]
			get
			{
				return triomass;
			}
		}

		public static PressureDropFormula ABB
		{
			[HideFromJava]
			get
			{
				return abb;
			}
		}

		public static PressureDropFormula HEINRICHS
		{
			[HideFromJava]
			get
			{
				return heinrichs;
			}
		}

		public override string toString()
		{
			return name;
		}

		[Throws("java.io.ObjectStreamException")]
		private object readResolve()
		{
			return VALS[ordinal];
		}
	}
}
