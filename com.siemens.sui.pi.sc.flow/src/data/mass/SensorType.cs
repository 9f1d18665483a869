namespace com.siemens.sui.pi.sc.flow.data.mass
{
	/// <summary>
	/// A Coriolis sensor family: which media it takes, its least errors in percent, its highest
	/// Mach number for gas, and the formula its pressure drop follows.
	/// </summary>
	public class SensorType : java.lang.Object, java.io.Serializable.__Interface
	{
		private int id;

		private string name;

		private Sensor[] sensors;

		private bool liquid;

		private bool gas;

		private double minErrorLiquid;

		private double minErrorGas;

		private double maxMachNo;

		private PressureDropFormula pressureDropFormula;

		internal const long serialVersionUID = 1L;

		public virtual int getId()
		{
			return id;
		}

		public virtual string getName()
		{
			return name;
		}

		public virtual Sensor[] getSensors()
		{
			return sensors;
		}

		public virtual bool acceptLiquid()
		{
			return liquid;
		}

		public virtual bool acceptGas()
		{
			return gas;
		}

		public virtual double getMinErrorLiquid()
		{
			return minErrorLiquid;
		}

		public virtual double getMinErrorGas()
		{
			return minErrorGas;
		}

		public virtual double getMaxMachNo()
		{
			return maxMachNo;
		}

		public virtual PressureDropFormula getPressureDropFormula()
		{
			return pressureDropFormula;
		}

		public override string toString()
		{
			return name;
		}
	}
}
