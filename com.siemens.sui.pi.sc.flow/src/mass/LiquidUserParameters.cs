/*
 * Holds the liquid-specific inputs of a mass-flow calculation (viscosity, density, their units and
 * a liquid name) on top of the base parameters, and turns them into SI values. Unit setters accept
 * only fitting unit types and throw IllegalArgumentException otherwise. The object overloads parse
 * raw input through the number handler with a localized field label, and for units they look the
 * unit up by integer ID before calling the typed setter. Viscosity may be entered as kinematic or
 * dynamic, and each SI viscosity getter converts between the two forms through the SI operating
 * density. Those getters read the fields without null checks, so a caller should first see
 * isComplete return true.
 */
using System;
namespace com.siemens.sui.pi.sc.flow.mass{
	public class LiquidUserParameters : AbstractUserParameters{
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public LiquidUserParameters(NumberHandler nh, com.siemens.sui.pi.sc.flow.data.LanguagePack lp) : base(nh, lp) {
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public override double getSIViscosityKinematic() {
			// Dynamic viscosity divided by density gives kinematic viscosity. For example, a
			// converted 0.001 divided by a density of 1000 gives 1e-6.
			if (viscosityUnit.getType() == com.siemens.sui.pi.sc.flow.data.UnitType.DYNAMIC_VISCOSITY) {
				double dValue = viscosityUnit.convertFrom(userViscosity.doubleValue());
				// This is double division, so a density of zero yields infinity or NaN rather than
				// an exception.
				double dValue2 = dValue / getSIDensityOperating();
				return dValue2;
			}
			// The value is already kinematic, so only the unit conversion is applied.
			return viscosityUnit.convertFrom(userViscosity.doubleValue());
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public override double getSIDensityOperating() {
			return densityUnit.convertFrom(userDensity.doubleValue());
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual void setViscosityUnit(com.siemens.sui.pi.sc.flow.data.Unit u) {
			// Both viscosity forms are allowed because getSIViscosityKinematic and
			// getSIViscosityDynamic each handle either form.
			if (u.getType() != com.siemens.sui.pi.sc.flow.data.UnitType.KINEMATIC_VISCOSITY && u.getType() != com.siemens.sui.pi.sc.flow.data.UnitType.DYNAMIC_VISCOSITY) {
				throw new java.lang.IllegalArgumentException("Invalid unit type");
			}
			viscosityUnit = u;
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual void setDensityUnit(com.siemens.sui.pi.sc.flow.data.Unit u) {
			if (u.getType() != com.siemens.sui.pi.sc.flow.data.UnitType.DENSITY) {
				throw new java.lang.IllegalArgumentException("Invalid unit type");
			}
			densityUnit = u;
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public override bool isComplete() {
			// This is true only when the base is complete and all four viscosity and density
			// values are set. liquidName is not checked.
			return !(!base.isComplete() || userViscosity == null || viscosityUnit == null || userDensity == null || densityUnit == null);
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public override void setFlowrateUnit(com.siemens.sui.pi.sc.flow.data.Unit u) {
			// Flowrate units are narrowed to mass flowrates before the base stores the unit.
			if (u.getType() != com.siemens.sui.pi.sc.flow.data.UnitType.MASS_FLOWRATE) {
				throw new java.lang.IllegalArgumentException("Invalid unit type");
			}
			base.setFlowrateUnit(u);
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual void setLiquidName(object obj) {
			// Null becomes an empty string, so after any call to either overload, getLiquidName
			// returns a non-null value. Before any call it still returns null.
			if (obj == null) {
				liquidName = "";
			} else {
				liquidName = java.lang.Object.instancehelper_toString(obj);
			}
		}
		
		public virtual void setLiquidName(string str) {
			if (str == null) {
				liquidName = "";
			} else {
				liquidName = str;
			}
		}
		
		public virtual string getLiquidName() {
			return liquidName;
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual void setUserViscosity(object obj) {
			// The localized field label and the language pack are passed along to the parser
			// together with the raw input.
			userViscosity = new java.lang.Double(number.parseMandatoryDouble(obj, language.get("input_Viscosity"), language));
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual void setUserViscosity(double d) {
			userViscosity = new java.lang.Double(d);
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual double getUserViscosity() {
			// Unboxing throws NullReferenceException if no viscosity has been set yet.
			return userViscosity.doubleValue();
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual double getSIViscosityDynamic() {
			// Kinematic viscosity times density gives dynamic viscosity. For example, 1e-6 times a
			// density of 1000 gives 0.001.
			if (viscosityUnit.getType() == com.siemens.sui.pi.sc.flow.data.UnitType.KINEMATIC_VISCOSITY) {
				double viscosityKinematic = viscosityUnit.convertFrom(userViscosity.doubleValue());
				return viscosityKinematic * getSIDensityOperating();
			}
			return viscosityUnit.convertFrom(userViscosity.doubleValue());
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual void setViscosityUnit(object obj) {
			// The input is parsed as an integer unit ID, and the unit found for it goes through
			// the typed overload so that its type check still applies.
			setViscosityUnit(units.findUnitByID(number.parseMandatoryInteger(obj, language.get("input_ViscosityUnit"), language)));
		}
		
		public virtual com.siemens.sui.pi.sc.flow.data.Unit getViscosityUnit() {
			return viscosityUnit;
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual void setUserDensity(object obj) {
			userDensity = new java.lang.Double(number.parseMandatoryDouble(obj, language.get("input_Density"), language));
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual void setUserDensity(double d) {
			userDensity = new java.lang.Double(d);
		}
		
		/// <summary>
		/// The boxed value is returned, so the result may be null, unlike getUserViscosity.
		/// </summary>
		public virtual java.lang.Double getUserDensity() {
			return userDensity;
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public virtual void setDensityUnit(object obj) {
			setDensityUnit(units.findUnitByID(number.parseMandatoryInteger(obj, language.get("input_DensityUnit"), language)));
		}
		
		public virtual com.siemens.sui.pi.sc.flow.data.Unit getDensityUnit() {
			return densityUnit;
		}
		
		/// <summary>
		/// The raw viscosity number in the units of viscosityUnit. It stays null until set.
		/// </summary>
		private java.lang.Double userViscosity;
		
		private com.siemens.sui.pi.sc.flow.data.Unit viscosityUnit;
		
		/// <summary>
		/// The raw density number in the units of densityUnit. It stays null until set.
		/// </summary>
		private java.lang.Double userDensity;
		
		private com.siemens.sui.pi.sc.flow.data.Unit densityUnit;
		
		private string liquidName;
	}
}
