/*
 * Serializable sensor size with an id, a metric name and a US name, filled through setters after
 * the no-argument constructor. Its display name, which ToString also returns, joins both names.
 */
using System;
using System.Runtime.CompilerServices;

namespace com.siemens.sui.pi.sc.flow.data.mag
{
	public class SensorSize : java.lang.Object, java.io.Serializable.__Interface
	{
		private int id;

		private string nameMetric;

		private string nameUS;

		internal const long serialVersionUID = 1L;

		[MethodImpl(MethodImplOptions.NoInlining)]
		public SensorSize()
		{
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual string getName()
		{
			// Shows the US name from its fourth character on, so nameUS must be non-null and at
			// least three characters long, or substring throws; getName and ToString both depend
			// on this.
			return (new java.lang.StringBuffer()).append(this.nameMetric).append(" / ").append(java.lang.String.instancehelper_substring(this.nameUS, 3)).toString();
		}

		public virtual void setId(int i)
		{
			this.id = i;
		}

		public virtual int getId()
		{
			return this.id;
		}

		public virtual void setNameMetric(string str)
		{
			this.nameMetric = str;
		}

		public virtual string getNameMetric()
		{
			return this.nameMetric;
		}

		public virtual void setNameUS(string str)
		{
			this.nameUS = str;
		}

		public virtual string getNameUS()
		{
			return this.nameUS;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public override string ToString()
		{
			return this.getName();
		}
	}
}
