/*
 * Keeps units in insertion order and picks them out by type, id or name. The one-type and two-type
 * getUnits overloads wrap their arguments into an array for the array version, which does the
 * matching. The id and name lookups throw IllegalArgumentException rather than return null. Every
 * read uses units.Length, so units must be set by an insert or by deserialization first.
 */
using System;
using System.Runtime.CompilerServices;

namespace com.siemens.sui.pi.sc.flow.data
{
	public class UnitDataStore : java.lang.Object, java.io.Serializable.__Interface
	{
		private Unit[] units;

		internal const long serialVersionUID = 1L;

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual Unit[] getUnits(UnitType[] types)
		{
			// Results are grouped by the order of the types given, then by store order; e.g.
			// {PRESSURE, DENSITY} gives all pressure units, then all density units, and a type
			// listed twice adds its units twice.
			java.util.ArrayList al = new java.util.ArrayList();
			for (int i = 0; i < types.Length; i++)
			{
				for (int j = 0; j < units.Length; j++)
				{
					// Reference comparison works because UnitType instances are canonical, even
					// after deserialization.
					if (units[j].getType() == types[i])
					{
						al.add(units[j]);
					}
				}
			}
			Unit[] array = new Unit[al.size()];
			for (int k = 0; k < al.size(); k++)
			{
				array[k] = (Unit)al.get(k);
			}
			return array;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual Unit findUnitByID(int id)
		{
			for (int i = 0; i < units.Length; i++)
			{
				// If two units share an id, the first one inserted wins.
				if (units[i].id == id)
				{
					return units[i];
				}
			}
			throw new java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Invalid unit ID: ").append(id)
				.toString());
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual Unit findUnitByName(string name)
		{
			for (int i = 0; i < units.Length; i++)
			{
				// Case is ignored and the first match in insertion order wins.
				if (java.lang.String.instancehelper_equalsIgnoreCase(units[i].getName(), name))
				{
					return units[i];
				}
			}
			throw new java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Invalid unit name: ").append(name)
				.toString());
		}

		public virtual Unit[] getUnits()
		{
			// Returns the internal array itself, so changes to its slots change the store.
			return units;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual Unit[] getUnits(UnitType ut)
		{
			return getUnits(new UnitType[1]
			{
				ut
			});
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual Unit[] getUnits(UnitType ut1, UnitType ut2)
		{
			return getUnits(new UnitType[2]
			{
				ut1,
				ut2
			});
		}

		/// <summary>
		/// Grows the array by one each call, keeping insertion order; the first insert allocates
		/// it.
		/// </summary>
		public virtual void insertUnit(Unit u)
		{
			if (units == null)
			{
				units = new Unit[1];
			}
			else
			{
				Unit[] array = new Unit[units.Length + 1];
				for (int i = 0; i < units.Length; i++)
				{
					array[i] = units[i];
				}
				units = array;
			}
			units[units.Length - 1] = u;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public override string toString()
		{
			java.lang.StringBuffer stringBuffer = new java.lang.StringBuffer();
			stringBuffer.append("Units:");
			for (int i = 0; i < units.Length; i++)
			{
				// Each unit goes on its own line, indented by two spaces under the header.
				stringBuffer.append("\n  ").append(units[i]);
			}
			return stringBuffer.toString();
		}
	}
}
