/*
 * Bundles one transmitter, one sensor and one uncertainty into a candidate combination that the
 * sizing code reads. It is a plain mutable holder with no checks, so any part left unset stays
 * null.
 */
using System;

namespace com.siemens.sui.pi.sc.flow.data.mag
{
	
	[IKVM.Attributes.SourceFile("System.java")]
	[IKVM.Attributes.Implements(new string[]{"java.io.Serializable"})]
	public class System : java.lang.Object, java.io.Serializable.__Interface
	{
		private Transmitter transmitter;
		
		private Sensor sensor;
		
		// Supplies the formula choice and the relative and absolute terms that the sizing error
		// calculation reads.
		private Uncertainty uncertainty;
		
		internal const long serialVersionUID = 4L;
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public System()
		{
		}
		
		public virtual Sensor getSensor()
		{
			return sensor;
		}
		
		public virtual Transmitter getTransmitter()
		{
			return transmitter;
		}
		
		public virtual Uncertainty getUncertainty()
		{
			return uncertainty;
		}
		
		public virtual void  setTransmitter(Transmitter t)
		{
			transmitter = t;
		}
		
		public virtual void  setSensor(Sensor s)
		{
			sensor = s;
		}
		
		public virtual void  setUncertainty(Uncertainty u)
		{
			uncertainty = u;
		}
	}
}
