/*
 * Defines a fixed set of eight unit-kind constants as a typesafe enumeration. The static
 * constructor creates each instance once and numbers it by creation order, then exposes the
 * instances through read-only properties and an unmodifiable list. Serialization keeps identity by
 * mapping a deserialized object back to the shared instance with the same ordinal.
 */
using System;
using System.Runtime.CompilerServices;
using IKVM.Attributes;

namespace com.siemens.sui.pi.sc.flow.data
{
	public class UnitType : java.lang.Object, java.io.Serializable.__Interface
	{
		internal static UnitType massFlowrate;

		internal static UnitType volumeFlowrate;

		internal static UnitType pressure;

		internal static UnitType density;

		internal static UnitType kinematicViscosity;

		internal static UnitType dynamicViscosity;

		internal static UnitType temperature;

		internal static UnitType velocity;

		private static int nextOrdinal;

		private int ordinal;

		private string name;

		private static UnitType[] VALS;

		internal static java.util.List values;

		internal const long serialVersionUID = 1L;

		[MethodImpl(MethodImplOptions.NoInlining)]
		private UnitType(string name)
		{
			// Ordinals come from a shared counter, so each instance's number equals its position
			// in creation order.
			ordinal = nextOrdinal++;
			this.name = name;
		}

		static UnitType()
		{
			// Reset before any instance is built, so the first instance gets ordinal 0.
			nextOrdinal = 0;
			// This creation order gives massFlowrate 0 through temperature 7, and it must match
			// the VALS order below, which readResolve relies on.
			massFlowrate = new UnitType("MASS_FLOWRATE");
			volumeFlowrate = new UnitType("VOLUME_FLOWRATE");
			density = new UnitType("DENSITY");
			velocity = new UnitType("VELOCITY");
			dynamicViscosity = new UnitType("Dynamic viscosity");
			kinematicViscosity = new UnitType("Kinematic viscosity");
			pressure = new UnitType("PRESSURE");
			temperature = new UnitType("TEMPERATURE");
			// Indexed by ordinal; for example, a deserialized object with ordinal 2 resolves to
			// density. Reordering entries here without also reordering the constructor calls would
			// resolve streams to the wrong constant.
			VALS = new UnitType[8]
			{
				massFlowrate,
				volumeFlowrate,
				density,
				velocity,
				dynamicViscosity,
				kinematicViscosity,
				pressure,
				temperature
			};
			// Wraps VALS in the same order and rejects changes made through the list.
			values = java.util.Collections.unmodifiableList(java.util.Arrays.asList(VALS));
		}

		public static UnitType MASS_FLOWRATE
		{
			[HideFromJava]
			get
			{
				return massFlowrate;
			}
		}

		public static UnitType VOLUME_FLOWRATE
		{
			[HideFromJava]
			get
			{
				return volumeFlowrate;
			}
		}

		public static UnitType PRESSURE
		{
			[HideFromJava]
			get
			{
				return pressure;
			}
		}

		public static UnitType DENSITY
		{
			[HideFromJava]
			get
			{
				return density;
			}
		}

		public static UnitType KINEMATIC_VISCOSITY
		{
			[HideFromJava]
			get
			{
				return kinematicViscosity;
			}
		}

		public static UnitType DYNAMIC_VISCOSITY
		{
			[HideFromJava]
			get
			{
				return dynamicViscosity;
			}
		}

		public static UnitType TEMPERATURE
		{
			[HideFromJava]
			get
			{
				return temperature;
			}
		}

		/// <summary>
		/// Returns the label given at construction, which is not always the property name;
		/// DYNAMIC_VISCOSITY prints as "Dynamic viscosity".
		/// </summary>
		public override string toString()
		{
			return name;
		}

		public static UnitType VELOCITY
		{
			[HideFromJava]
			get
			{
				return velocity;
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

		/// <summary>
		/// Java serialization calls this after reading an object, so the copy is replaced by the
		/// existing constant with the same ordinal and reference comparisons keep working.
		/// </summary>
		[Throws("java.io.ObjectStreamException")]
		private object readResolve()
		{
			return VALS[ordinal];
		}
	}
}
