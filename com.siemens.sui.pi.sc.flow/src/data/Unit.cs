/*
 * Describes a unit by a linear mapping to a base value: convertFrom computes d*factor+constant and
 * convertTo reverses it. The Double overloads pass null straight through.
 */
using System;
using System.Runtime.CompilerServices;

namespace com.siemens.sui.pi.sc.flow.data
{
	public class Unit : java.io.Serializable.__Interface
	{
		protected internal int id;

		private string name;

		private UnitType type;

		protected internal double factor;

		protected internal double constant;

		internal const long serialVersionUID = 2L;

		[MethodImpl(MethodImplOptions.NoInlining)]
		public Unit(int id, string name, UnitType type, double factor, double constant)
		{
			this.id = id;
			this.name = name;
			this.type = type;
			this.factor = factor;
			this.constant = constant;
		}

		public virtual double convertTo(double d)
		{
			// Inverse of convertFrom: with factor 2 and constant 3, convertFrom(5) is 13 and
			// convertTo(13) is 5. A zero factor yields infinity or NaN.
			return (d - this.constant) / this.factor;
		}

		public virtual string getName()
		{
			return this.name;
		}

		public virtual UnitType getType()
		{
			return this.type;
		}

		public virtual double convertFrom(double d)
		{
			return d * this.factor + this.constant;
		}

		public override string ToString()
		{
			return this.name;
		}

		public virtual int getId()
		{
			return this.id;
		}

		public virtual double getFactor()
		{
			return this.factor;
		}

		public virtual double getConstant()
		{
			return this.constant;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual java.lang.Double convertFrom(java.lang.Double d)
		{
			if (d == null)
			{
				return null;
			}
			return new java.lang.Double(this.convertFrom(d.doubleValue()));
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual java.lang.Double convertTo(java.lang.Double d)
		{
			if (d == null)
			{
				return null;
			}
			return new java.lang.Double(this.convertTo(d.doubleValue()));
		}
	}
}
