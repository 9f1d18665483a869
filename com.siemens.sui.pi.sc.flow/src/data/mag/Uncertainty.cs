/*
 * Serializable uncertainty entry holding a formula and relative, absolute and absolute_low values.
 * They are set through setters after the no-argument constructor and read back through getters; no
 * calculation happens here.
 */
using System;
using System.Runtime.CompilerServices;

namespace com.siemens.sui.pi.sc.flow.data.mag
{
	public class Uncertainty : java.io.Serializable.__Interface
	{
		private int id;

		private UncertaintyFormula formula;

		private double relative;

		private double absolute;

		private double absolute_low;

		private const long serialVersionUID = 2L;

		[MethodImpl(MethodImplOptions.NoInlining)]
		public Uncertainty()
		{
		}

		public virtual UncertaintyFormula getFormula()
		{
			return this.formula;
		}

		public virtual double getAbsolute()
		{
			return this.absolute;
		}

		public virtual double getRelative()
		{
			return this.relative;
		}

		public virtual double getAbsolute_low()
		{
			return this.absolute_low;
		}

		public virtual int getId()
		{
			return this.id;
		}

		public virtual void setId(int i)
		{
			this.id = i;
		}

		public virtual void setFormula(UncertaintyFormula uf)
		{
			this.formula = uf;
		}

		public virtual void setRelative(double d)
		{
			this.relative = d;
		}

		public virtual void setAbsolute(double d)
		{
			this.absolute = d;
		}

		public virtual void setAbsolute_low(double d)
		{
			this.absolute_low = d;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public override string ToString()
		{
			// Renders formula(id, relative, absolute); absolute_low is left out, and a null
			// formula is appended as "null".
			return (new java.lang.StringBuffer()).append(this.formula).append("(").append(this.id).append(", ").append(this.relative).append(", ").append(this.absolute).append(")").toString();
		}
	}
}
