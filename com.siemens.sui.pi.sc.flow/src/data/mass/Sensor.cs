using System;
using System.Runtime.CompilerServices;

namespace com.siemens.sui.pi.sc.flow.data.mass
{
	/// <summary>
	/// One Coriolis sensor size: tube geometry in m, roughness in m, the zeta factors for laminar
	/// and turbulent flow, zero-point errors and maximum flow in kg/s. Equality goes by id, and
	/// ordering by maximum flow, so a smaller sensor sorts first.
	/// </summary>
	public class Sensor : java.lang.Object, java.io.Serializable.__Interface, java.lang.Comparable
	{
		private int id;

		private string name;

		private SensorType type;

		private string MLFBmask;

		private double diameterMeas;

		private double diameterInlet;

		private double pipeLength;

		private double ruhed;

		private double tabsfaktorLaminar;

		private double tabsfaktorTurbulent;

		private double zeroPointErrorLiquid;

		private double zeroPointErrorGas;

		private double maxFlowRate;

		internal const long serialVersionUID = 1L;

		public virtual int getId()
		{
			return id;
		}

		public virtual string getName()
		{
			return name;
		}

		public virtual SensorType getType()
		{
			return type;
		}

		public virtual string getMLFBmask()
		{
			return MLFBmask;
		}

		public virtual double getDiameterMeas()
		{
			return diameterMeas;
		}

		public virtual double getDiameterInlet()
		{
			return diameterInlet;
		}

		public virtual double getPipeLength()
		{
			return pipeLength;
		}

		public virtual double getRuhed()
		{
			return ruhed;
		}

		public virtual double getTabsfaktorLaminar()
		{
			return tabsfaktorLaminar;
		}

		public virtual double getTabsfaktorTurbulent()
		{
			return tabsfaktorTurbulent;
		}

		public virtual double getZeroPointErrorLiquid()
		{
			return zeroPointErrorLiquid;
		}

		public virtual double getZeroPointErrorGas()
		{
			return zeroPointErrorGas;
		}

		public virtual double getMaxFlowRate()
		{
			return maxFlowRate;
		}

		public override bool equals(object obj)
		{
			return obj is Sensor && ((Sensor)obj).id == id;
		}

		public override int hashCode()
		{
			return id;
		}

		/// <summary>Equal ids give 0; otherwise the smaller maximum flow, then the smaller id, sorts first.</summary>
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual int compareTo(object obj)
		{
			Sensor other = (Sensor)obj;
			if (equals(other))
			{
				return 0;
			}
			if (maxFlowRate != other.maxFlowRate)
			{
				return maxFlowRate < other.maxFlowRate ? -1 : 1;
			}
			return id < other.id ? -1 : 1;
		}

		int IComparable.CompareTo(object obj)
		{
			return compareTo(obj);
		}

		public override string toString()
		{
			return name;
		}
	}
}
