/*
 * Computes gas properties: density corrected for pressure and temperature, kinematic viscosity,
 * speed of sound, and dynamic viscosity read from a nomogram model. The viscosity path runs
 * temperature through ht to get a height on the nomogram, then hv to shift that height by the
 * gas's x and y coordinates, then visc to map the height onto a logarithmic scale in centipoise.
 * The nomogram constants are loaded once from the data store in the static constructor, so the
 * store must be readable when this class is first used.
 */
namespace com.siemens.sui.pi.sc.flow.mass
{
	using java.lang;
	using Modifiers = IKVM.Attributes.Modifiers;
	using System.Runtime.CompilerServices;
	using NomogramConst = com.siemens.sui.pi.sc.flow.data.mass.NomogramConst;
	using Gas = com.siemens.sui.pi.sc.flow.data.mass.Gas;
	using DataStore = com.siemens.sui.pi.sc.flow.data.DataStore;
	using com.siemens.sui.pi.sc.flow.data.mass;
	
	[IKVM.Attributes.SourceFile("GasCharacteristics.java")]
	public class GasCharacteristics : java.lang.Object
	{
		
		static GasCharacteristics()
		{
			nomo = DataStore.getInstance().getMassData().getNomogramConst();
		}
		[MethodImpl(MethodImplOptions.NoInlining)]
		public GasCharacteristics()
		{
		}
		
		/// <summary> Viscosity lookup
		/// 
		/// </summary>
		/// <returns> viscosity [cP]
		/// </returns>
		[MethodImpl(MethodImplOptions.NoInlining)]
		private static double  visc_cP(double temperature, double x, double y)
		{
			return visc(hv(ht(temperature), x, y));
		}
		
		/// <summary>
		/// Fifth-degree polynomial in temperature with coefficients X0 to X5 from the nomogram
		/// constants.
		/// </summary>
		[MethodImpl(MethodImplOptions.NoInlining)]
		private static double  ht(double temperature)
		{
			return nomo.getX0() + nomo.getX1() * temperature + nomo.getX2() * java.lang.Math.pow(temperature, 2.0) + nomo.getX3() * java.lang.Math.pow(temperature, 3.0) + nomo.getX4() * java.lang.Math.pow(temperature, 4.0) + nomo.getX5() * java.lang.Math.pow(temperature, 5.0);
		}
		
		[MethodImpl(MethodImplOptions.NoInlining)]
		private static double  hv(double height, double x, double y)
		{
			// hy scales the gas y coordinate linearly from H00 at y=0 to HyMax at y=YMax; lx does
			// the same for x between L00 and LxMax.
			double hy = nomo.getH00() + y / nomo.getYMax() * (nomo.getHyMax() - nomo.getH00());
			double lx = nomo.getL00() + x / nomo.getXMax() * (nomo.getLxMax() - nomo.getL00());
			// Moves from the temperature height toward hy by the ratio LMax/lx; when lx equals
			// LMax the result is hy itself.
			return height - nomo.getLMax() / lx * (height - hy);
		}
		
		[MethodImpl(MethodImplOptions.NoInlining)]
		private static double  visc(double height)
		{
			// Log-linear scale: height 0 gives 0.005, height HMax gives 0.1, and heights outside
			// that range extrapolate along the same line.
			return java.lang.Math.exp(height / nomo.getHMax() * (java.lang.Math.log(0.1) - java.lang.Math.log(0.005)) + java.lang.Math.log(0.005));
		}
		
		[MethodImpl(MethodImplOptions.NoInlining)]
		public static double  density(double densityNorm, double pressure, double temperature)
		{
			// densityNorm * pressure * 1e-5 * 273.15 / (temperature + 273.15), with the
			// temperature offset as a Celsius value. Example: densityNorm=1, pressure=100000,
			// temperature=0 gives 1.0.
			return densityNorm * (pressure * java.lang.Math.pow(10.0, - 5.0)) * (273.15 / (temperature + 273.15));
		}
		
		/// <summary> Dynamic viscosity
		/// 
		/// </summary>
		/// <returns> [Pa s]
		/// </returns>
		[MethodImpl(MethodImplOptions.NoInlining)]
		public static double  viscosityDynamic(double temperature, Gas g)
		{
			// Multiplying by 0.001 converts centipoise to Pa s.
			return visc_cP(temperature, g.getXv(), g.getYv()) * 0.001;
		}
		
		/// <summary> Kinematic viscosity</summary>
		public static double  viscosityKinematic(double viscosityDynamic, double density)
		{
			return viscosityDynamic / density;
		}
		
		/// <summary> Speed of sound</summary>
		[MethodImpl(MethodImplOptions.NoInlining)]
		public static double  soundSpeed(double pressure, double density, double isoExp)
		{
			// sqrt(isoExp * pressure / density). Example: isoExp=1.4, pressure=100000,
			// density=1.4 gives sqrt(100000), about 316.2.
			return java.lang.Math.sqrt(isoExp * (pressure / density));
		}
		
		/// <summary>
		/// Looks up the gas by its id and returns viscosityDynamic, so the value is in Pa s.
		/// </summary>
		[MethodImpl(MethodImplOptions.NoInlining)]
		public static double  viscosity_cP(double temperature, int gasID)
		{
			Gas g = DataStore.getInstance().getMassData().getGasByID(gasID);
			return viscosityDynamic(temperature, g);
		}
		
		private static NomogramConst nomo;
	}
}
