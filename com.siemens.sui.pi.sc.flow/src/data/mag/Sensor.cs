/*
 * Describes one sensor by its type, size, mask string, nominal and optimized diameters and an
 * integer id, all set through setters after the no-argument constructor. Two sensors are equal
 * when they share an id and the other object's runtime class is exactly Sensor. Sorting orders
 * sensors by nominal diameter, then by id, so sorted collections put smaller bores first. The
 * optimized-diameter getter falls back to the nominal diameter, so callers that compute velocities
 * always get a bore value.
 */
using System;

namespace com.siemens.sui.pi.sc.flow.data.mag
{
	
	[IKVM.Attributes.SourceFile("Sensor.java")]
	[IKVM.Attributes.Implements(new string[]{"java.io.Serializable", "java.lang.Comparable"})]
	public class Sensor : java.lang.Object, java.io.Serializable.__Interface, java.lang.Comparable
	{
		private SensorType type;
		
		private SensorSize size;
		
		private string MLFBmask;
		
		private double diameter_Nominal;
		
		private int id;
		
		// Cached class object, loaded on the first equals call and reused on later calls.
		internal static java.lang.Class sensorClass;
		
		private double diameter_Optimized;
		
		internal const long serialVersionUID = 7L;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public Sensor()
		{
		}
		
		public virtual string getMLFBmask()
		{
			return MLFBmask;
		}
		
		public virtual double getDiameter_Optimized()
		{
			// Any value not above zero, including the default 0 of an unset field, counts as
			// absent; for example, optimized 0 with nominal 0.1 returns 0.1.
			if (diameter_Optimized
				 > 0 == true)
				return diameter_Optimized;
			else
				return diameter_Nominal;
		}
		
		public virtual double getDiameter_Nominal()
		{
			return diameter_Nominal;
		}
		
		public virtual SensorType getType()
		{
			return type;
		}
		
		public virtual SensorSize getSize()
		{
			return size;
		}
		
		public virtual int getId()
		{
			return id;
		}
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public  override bool equals(object obj)
		{
			java.lang.Class objClass = java.lang.Object.instancehelper_getClass(obj);
			if (sensorClass == null)
				sensorClass = loadClass("com.siemens.sui.pi.sc.flow.data.mag.Sensor");
			
			// Instances of a subclass fail this exact-class test and fall back to the base
			// comparison instead of matching by id.
			if (java.lang.Object.instancehelper_equals(objClass, sensorClass))
			{
				Sensor other = (Sensor) obj;
				return id == other.id;
			}
			else
				return base.equals(obj);
		}
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		internal static java.lang.Class loadClass(string className)
		{
			try
			{
				return java.lang.Class.forName(className);
			}
			catch (java.lang.ClassNotFoundException e)
			{
				// Turns the checked lookup failure into an error that carries the same message.
				throw new java.lang.NoClassDefFoundError(java.lang.Throwable.instancehelper_getMessage(e));
			}
		}
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public  override string toString()
		{
			return new java.lang.StringBuffer().append(type.getDefaultName()).append(" ").append(size).append(" ").append(MLFBmask).toString();
		}
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual int compareTo(object obj)
		{
			Sensor other = (Sensor) obj;
			// Equal ids return 0 before any diameters are compared, which keeps the ordering
			// consistent with equals.
			if (equals(other))
				return 0;
			if (diameter_Nominal < other.diameter_Nominal)
				return -1;
			else if (diameter_Nominal > other.diameter_Nominal)
				return 1;
			else if (id < other.id)
				return - 1;
			// Reached when the diameters tie and this id is not smaller; for example, diameters
			// 0.1 and 0.1 with ids 5 and 3 give 1.
			return 1;
		}
		
		public virtual void  setId(int i)
		{
			id = i;
		}
		
		public virtual void  setType(SensorType st)
		{
			type = st;
		}
		
		public virtual void  setSize(SensorSize ss)
		{
			size = ss;
		}
		
		public virtual void  setDiameter_Nominal(double d)
		{
			diameter_Nominal = d;
		}
		
		public virtual void  setDiameter_Optimized(double d)
		{
			diameter_Optimized = d;
		}
		
		public virtual void  setMLFBmask(string str)
		{
			MLFBmask = str;
		}
		
		[IKVM.Attributes.HideFromJava]
		int global::System.IComparable.CompareTo(object obj)
		{
			// Lets .NET sorting use the same ordering as compareTo.
			return this.compareTo(obj);
		}
	}
}
