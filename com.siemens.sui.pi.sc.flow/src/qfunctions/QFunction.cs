namespace com.siemens.sui.pi.sc.flow.qfunctions
{
	/// <summary>
	/// Interface representing a qFunction for calculation.
	/// </summary>
	public interface QFunction
	{
		/// <summary>
		/// Returns the function value for the integer argument i.
		/// </summary>
		double get(int i);
	}
}
