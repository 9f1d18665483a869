namespace com.siemens.sui.pi.sc.flow.data.mag
{
	/// <summary>
	/// A magnetic flow transmitter; systems pair it with sensors.
	/// </summary>
	public class Transmitter : java.lang.Object, java.io.Serializable.__Interface
	{
		private int id;

		private string name;

		private string defaultName;

		private string MLFBmask;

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

		public virtual string getMLFBmask()
		{
			return MLFBmask;
		}

		public override string toString()
		{
			return getName();
		}
	}
}
