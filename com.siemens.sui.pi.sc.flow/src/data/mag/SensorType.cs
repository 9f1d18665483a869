using System;
using System.Runtime.CompilerServices;

namespace com.siemens.sui.pi.sc.flow.data.mag
{
	/// <summary>
	/// A magnetic sensor family with its sensors and its velocity limits in m/s.
	/// </summary>
	public class SensorType : java.lang.Object, java.io.Serializable.__Interface
	{
		private int id;

		private string name;

		private string defaultName;

		private Sensor[] sensors;

		private double maxVelocity;

		private double minVelocity;

		internal const long serialVersionUID = 1L;

		public virtual int getId()
		{
			return id;
		}

		// The branded name falls back to the default name when none is stored.
		public virtual string getName()
		{
			return name ?? defaultName;
		}

		public virtual string getDefaultName()
		{
			return defaultName;
		}

		/// <summary>The type's sensors, smallest nominal diameter first.</summary>
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual Sensor[] getSensors()
		{
			Sensor[] sorted = (Sensor[])sensors.Clone();
			Array.Sort(sorted);
			return sorted;
		}

		/// <summary>The data store's systems whose sensor is of this type.</summary>
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual System[] getSystems()
		{
			java.util.ArrayList list = new java.util.ArrayList();
			System[] all = DataStore.getInstance().getMagData().getSystems();
			for (int i = 0; i < all.Length; i++)
			{
				if (all[i].getSensor().getType() == this)
				{
					list.add(all[i]);
				}
			}
			return (System[])list.toArray(new System[0]);
		}

		/// <summary>The data store's systems of the given sensors; null entries are skipped.</summary>
		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual System[] getSystems(Sensor[] sarr)
		{
			java.util.ArrayList list = new java.util.ArrayList();
			System[] all = DataStore.getInstance().getMagData().getSystems();
			for (int i = 0; i < sarr.Length; i++)
			{
				for (int j = 0; sarr[i] != null && j < all.Length; j++)
				{
					if (all[j].getSensor().equals(sarr[i]))
					{
						list.add(all[j]);
					}
				}
			}
			return (System[])list.toArray(new System[0]);
		}

		public virtual double getMaxVelocity()
		{
			return maxVelocity;
		}

		public virtual double getMinVelocity()
		{
			return minVelocity;
		}

		public override string toString()
		{
			return getName();
		}
	}
}
