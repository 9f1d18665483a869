/*
 * Collects the gas-side inputs of a flow calculation and turns them into SI values. Raw form
 * values go into the object-taking setters, which parse them and look up units by ID. The typed
 * setters store the values and check each unit's type. Whether a table gas was chosen decides
 * every SI getter: with no gas, the user's operating density and viscosity are used. With a gas,
 * its table data is used, plus a user norm density when the table has none. isComplete and
 * getMissingParams check the same fields the getters dereference, so callers should check
 * completeness before asking for SI values.
 */
using System;
using com.siemens.sui.pi.sc.flow.data.mass;
using com.siemens.sui.pi.sc.flow.data;

namespace com.siemens.sui.pi.sc.flow.mass {

    public class GasUserParameters : AbstractUserParameters {

        /// <summary>
        /// When non-null, the SI getters switch from user-entered operating values to this gas's
        /// table data, and isComplete and getMissingParams change what they require.
        /// </summary>
        private Gas gas;
        /// <summary>
        /// Boxed doubles stay null until set, and isComplete and getMissingParams test for that
        /// null; the unboxing getters throw if called first.
        /// </summary>
        private java.lang.Double userTemperature;
        private java.lang.Double userPressure;
        private Unit pressureUnit;
        private java.lang.Double userDensityNorm;
        private java.lang.Double userDensityOperating;
        private java.lang.Double userViscosityOperating;
        private java.lang.Double userIsoExp;
        private string gasName;
        private Unit densityNormUnit;
        private Unit densityOperatingUnit;
        private Unit viscosityOperatingUnit;
        private Unit temperatureUnit;

        public GasUserParameters(NumberHandler nh, LanguagePack lp)
        : base(nh, lp) {
            gas = null;
        }


        public virtual void setGas(object obj) {
            // A value that parses to null leaves the current gas unchanged rather than clearing
            // it.
            java.lang.Integer gasID = number.parseNonMandatoryInteger(obj);
            if(gasID != null) {
                setGas(DataStore.getInstance().getMassData().getGasByID(gasID.intValue()));
            }
        }



        public virtual void setUserPressure(object obj) {
            userPressure = new java.lang.Double(number.parseMandatoryDouble(obj, language.get("input_Operating_Pres"), language));
        }



        public virtual void setPressureUnit(object obj) {
            setPressureUnit(units.findUnitByID(
            number.parseMandatoryInteger(obj, language.get("input_PressureUnit"), language)));
        }


        public virtual void setUserTemperature(object obj) {
            // Unlike the pressure setter, this passes an extra true argument to the parser.
            userTemperature = new java.lang.Double(number.parseMandatoryDouble(obj, true, language.get("input_Temperature"), language));
        }


        public virtual void setTemperatureUnit(object obj) {
            setTemperatureUnit(units.findUnitByID(number.parseMandatoryInteger(obj, language.get("input_TemperatureUnit"), language)));
        }

        public virtual Gas getGas() {
            return gas;
        }


        public virtual void setUserDensityNorm(object obj) {
            userDensityNorm = new java.lang.Double(
            number.parseMandatoryDouble(obj, language.get("input_Density"), language));
        }


        public virtual void setDensityNormUnit(object obj) {
            setDensityNormUnit(units.findUnitByID(number.parseMandatoryInteger(obj,
             language.get("input_DensityUnit"), language)));
        }


        public virtual void setGasName(object obj) {
            // A null input is stored as an empty string, so gasName becomes non-null and satisfies
            // isComplete even though nothing was entered.
            if(obj == null) {
                setGasName("");
            }
            else {
                setGasName(obj.ToString());
            }
        }


        public virtual void setUserDensityOperating(object obj) {
            userDensityOperating = new java.lang.Double(
            number.parseMandatoryDouble(obj, language.get("input_Density"), language));
        }


        public virtual void setDensityOperatingUnit(object obj) {
            setDensityOperatingUnit(units.findUnitByID(
            number.parseMandatoryInteger(obj, language.get("input_DensityUnit"), language)));
        }


        public virtual void setUserViscosityOperating(object obj) {
            userViscosityOperating = new java.lang.Double(
            number.parseMandatoryDouble(obj, language.get("input_Viscosity"), language));
        }


        public virtual void setViscosityOperatingUnit(object obj) {
            setViscosityOperatingUnit(units.findUnitByID(
            number.parseMandatoryInteger(obj, language.get("input_ViscosityUnit"), language)));
        }


        public virtual void setUserIsoExpFromAtomCount(object obj) {
            // The parse error for a bad value uses the same message key that the int overload
            // throws for an unsupported atom count.
            setUserIsoExpFromAtomCount(
            number.parseMandatoryInteger(obj, language.get("input_Error_NoAtoms")));
        }

        public virtual void setPressureUnit(Unit u) {
            // Each unit setter rejects a unit of the wrong kind before storing it, so the SI
            // getters can convert without checking the type again.
            if(u.getType() != UnitType.PRESSURE) {
                throw new java.lang.IllegalArgumentException("Invalid unit type");
            }
            pressureUnit = u;
        }

        public virtual void setTemperatureUnit(Unit u) {
            if(u.getType() != UnitType.TEMPERATURE) {
                throw new java.lang.IllegalArgumentException("Invalid unit type");
            }
            temperatureUnit = u;
        }

        public virtual void setGas(Gas g) {
            gas = g;
        }

        public virtual void setDensityNormUnit(Unit u) {
            if(u.getType() != UnitType.DENSITY) {
                throw new java.lang.IllegalArgumentException("Invalid unit type");
            }
            densityNormUnit = u;
        }

        public virtual void setGasName(string str) {
            gasName = str;
        }

        public virtual void setDensityOperatingUnit(Unit u) {
            if(u.getType() != UnitType.DENSITY) {
                throw new java.lang.IllegalArgumentException("Invalid unit type");
            }
            densityOperatingUnit = u;
        }

        public virtual void setViscosityOperatingUnit(Unit u) {
            // Both viscosity kinds are accepted; getSIViscosityDynamic and the two viscosity unit
            // getters branch on which one was stored.
            if(u.getType() != UnitType.KINEMATIC_VISCOSITY
            && u.getType() != UnitType.DYNAMIC_VISCOSITY) {
                throw new java.lang.IllegalArgumentException("Invalid unit type");
            }
            viscosityOperatingUnit = u;
        }

        public virtual void setUserIsoExpFromAtomCount(int atomCount) {
            // Only counts 1, 2 and 3 are accepted, mapping to 1.67, 1.4 and 1.33; any other count,
            // including 0, throws and leaves userIsoExp as it was.
            switch(atomCount) {
                case 1:
                userIsoExp = new java.lang.Double(1.67);
                return;
                case 2:
                userIsoExp = new java.lang.Double(1.4);
                return;
                case 3:
                userIsoExp = new java.lang.Double(1.33);
                return;
            }
            throw new java.lang.IllegalArgumentException(language.get("input_Error_NoAtoms"));
        }

        public virtual string getGasName() {
            // With a table gas, the stored gasName is ignored: a gas named "A" with chemical name
            // "B" returns "A (B)".
            if(gas == null) {
                return gasName;
            }
            else {
                return gas.getName()
                + " ("
                + gas.getChemicalName()
                + ")";
            }
        }

        /// <summary>
        /// The branch order matches getSIDensityOperating: user operating unit when there is no
        /// gas, the norm unit when the table lacks a density, otherwise the unit looked up by name
        /// "kg/m3".
        /// </summary>
        public virtual Unit getDensityUnit() {
            if(getGas() == null) {
                return getDensityOperatingUnit();
            }
            if(getGas().getDensity() == null && getUserDensityNorm() != null) {
                return getDensityNormUnit();
            }
            if(getGas().getDensity() != null) {
                return DataStore.getInstance().getUnits().findUnitByName("kg/m3");
            }
            throw new java.lang.IllegalStateException("Incomplete parameter table");
        }

        public override double getSIDensityOperating() {
            // Three sources in priority order: the user's operating density converted from its
            // unit, a user norm density run through GasCharacteristics.density, or the table
            // density run through the same function; a gas with neither density throws.
            if(getGas() == null) {
                return getDensityOperatingUnit().convertFrom(
                getUserDensityOperating().doubleValue());
            }
            // A table density takes precedence; a user norm density is used only when the gas
            // table has none.
            if(getGas().getDensity() == null && getUserDensityNorm() != null) {
                return GasCharacteristics.density(getSIDensityNorm(), getSIPressure(),
                getSITemperature());

            }
            if(getGas().getDensity() != null) {
                return GasCharacteristics.density(getGas().getDensity().doubleValue(),
                getSIPressure(), getSITemperature());
            }
            throw new java.lang.IllegalStateException("Incomplete parameter table");
        }

        public virtual Unit getViscosityDynamicUnit() {
            // The user's unit is returned only for a user-defined gas whose viscosity was entered
            // as dynamic; otherwise a unit is looked up by the exact name "cP  (mPa*s)", two
            // spaces included.
            if(getGas() == null && viscosityOperatingUnit != null
            && viscosityOperatingUnit.getType() == UnitType.DYNAMIC_VISCOSITY) {
                return viscosityOperatingUnit;
            }
            else {
                return DataStore.getInstance().getUnits().findUnitByName("cP  (mPa*s)");
            }
        }

        public virtual double getSIViscosityDynamic() {
            if(getGas() == null) {
                // A kinematic entry is converted to dynamic by multiplying by the SI operating
                // density: a kinematic value of 1e-5 and a density of 2 give 2e-5.
                if(getViscosityOperatingUnit().getType() == UnitType.KINEMATIC_VISCOSITY) {
                    double kinematic = getViscosityOperatingUnit().convertFrom(getUserViscosityOperating().doubleValue());
                    double dynamic = kinematic * getSIDensityOperating();

                    return dynamic;
                }
                else {
                    return getViscosityOperatingUnit().convertFrom(getUserViscosityOperating().doubleValue());
                }
            }
            else {
                // For a table gas, any user viscosity is ignored and the value is computed from
                // the SI temperature and the gas.
                return GasCharacteristics.viscosityDynamic(getSITemperature(), getGas());
            }
        }

        public virtual double getUserPressure() {
            return userPressure.doubleValue();
        }

        public virtual Unit getPressureUnit() {
            return pressureUnit;
        }

        public virtual double getUserTemperature() {
            return userTemperature.doubleValue();
        }

        public virtual Unit getTemperatureUnit() {
            return temperatureUnit;
        }

        public virtual double getSIDensityNorm() {
            if(getGas() == null) {
                // For a user-defined gas, the operating density is scaled back using SI
                // temperature and pressure. A density of 1.2 with SI temperature 20 and SI
                // pressure 100000 gives 1.2 × 293.15 / (1 × 273.15) ≈ 1.288. This calls
                // getSIDensityOperating's no-gas branch, so there is no mutual recursion.
                return getSIDensityOperating() * (getSITemperature() + 273.15)
                / (getSIPressure() * System.Math.Pow(10, -5) * 273.15);
            }
            // With a table gas, this returns the norm density directly; getSIDensityOperating in
            // turn feeds this value into GasCharacteristics.density.
            if(getGas().getDensity() == null && getUserDensityNorm() != null) {
                return getDensityNormUnit().convertFrom(getUserDensityNorm().doubleValue());
            }
            if(getGas().getDensity() != null) {
                return getGas().getDensity().doubleValue();
            }
            throw new java.lang.IllegalStateException("Incomplete parameter table");
        }

        public virtual double getSITemperature() {
            // Reads the field directly rather than calling getTemperatureUnit, so an override of
            // that getter does not affect the conversion.
            return temperatureUnit.convertFrom(getUserTemperature());
        }

        public virtual double getSIPressure() {
            return getPressureUnit().convertFrom(getUserPressure());
        }

        public virtual java.lang.Double getUserDensityNorm() {
            return userDensityNorm;
        }

        public virtual Unit getDensityNormUnit() {
            return densityNormUnit;
        }

        public virtual Unit getDensityOperatingUnit() {
            return densityOperatingUnit;
        }

        public virtual java.lang.Double getUserDensityOperating() {
            return userDensityOperating;
        }

        public virtual Unit getViscosityOperatingUnit() {
            return viscosityOperatingUnit;
        }

        public virtual java.lang.Double getUserViscosityOperating() {
            return userViscosityOperating;
        }

        public override bool isComplete() {
            // Each value is checked together with its unit, which the SI getters dereference.
            bool b = base.isComplete()
            && userTemperature != null
            && temperatureUnit != null
            && userPressure != null
            && pressureUnit != null;
            // A table gas with its own density needs nothing beyond temperature and pressure. One
            // without a density needs a norm value and unit. A user-defined gas needs every
            // operating field, the exponent and a name.
            if(gas != null) {
                if(gas.getDensity() == null) {
                    b = b && userDensityNorm != null && densityNormUnit != null;
                }
            }
            else {
                b = b
                && userDensityOperating != null
                && densityOperatingUnit != null
                && userViscosityOperating != null
                && viscosityOperatingUnit != null
                && userIsoExp != null
                && gasName != null;
            }
            return b;
        }

        public override string getMissingParams() {
            // Each missing item is appended as ", Name" to the base class's list, so the result
            // keeps the base's format.
            string s = base.getMissingParams();
            if(userTemperature == null) {
                s += ", Temperature";
            }
            if(temperatureUnit == null) {
                s += ", TemperatureUnit";
            }
            if(userPressure == null) {
                s += ", Pressure";
            }
            if(pressureUnit == null) {
                s += ", PressureUnit";
            }
            if(gas != null) {
                if(gas.getDensity() == null && userDensityNorm == null) {
                    s += ", DensityNorm";
                }
                if(gas.getDensity() == null && densityNormUnit == null) {
                    s += ", DensityNormUnit";
                }
            }
            else {
                // This note is always appended when no gas is set, even if every user-gas field is
                // present.
                s += ", No GasID so assuming 'Other Gas'";
                if(userDensityOperating == null) {
                    s += ", DensityOperating";
                }
                if(densityOperatingUnit == null) {
                    s += ", DensityOperatingUnit";
                }
                if(userViscosityOperating == null) {
                    s += ", ViscosityOperating";
                }
                if(viscosityOperatingUnit == null) {
                    s += ", ViscosityOperatingUnit";
                }
                if(userIsoExp == null) {
                    s += ", IsoExp";
                }
                if(gasName == null) {
                    s += ", GasName";
                }
            }
            return s;
        }

        public override double getSIMinFlowrate() {
            // A volume-based flowrate limit is multiplied by the SI norm density; other flowrate
            // types pass through unchanged.
            if(base.getFlowrateUnit().getType() == UnitType.VOLUME_FLOWRATE) {
                return base.getSIMinFlowrate() * getSIDensityNorm();
            }
            else {
                return base.getSIMinFlowrate();
            }
        }

        public override double getSIMaxFlowrate() {
            if(base.getFlowrateUnit().getType() == UnitType.VOLUME_FLOWRATE) {
                return base.getSIMaxFlowrate() * getSIDensityNorm();
            }
            else {
                return base.getSIMaxFlowrate();
            }
        }

        public virtual void setUserDensityNorm(java.lang.Double d) {
            userDensityNorm = d;
        }

        public virtual void setUserDensityOperating(java.lang.Double d) {
            userDensityOperating = d;
        }

        public virtual void setUserViscosityOperating(java.lang.Double d) {
            userViscosityOperating = d;
        }

        public override double getSIViscosityKinematic() {
            // Depends on both the dynamic viscosity and the operating density, so it needs the
            // same inputs those two getters need.
            return GasCharacteristics.viscosityKinematic(getSIViscosityDynamic(),
            getSIDensityOperating());
        }

        public virtual Unit getViscosityKinematicUnit() {
            // Mirrors getViscosityDynamicUnit: the user's unit only for a user-defined gas with a
            // kinematic entry, otherwise the unit named "cSt (mm2/s)".
            if(getGas() == null && viscosityOperatingUnit != null
            && viscosityOperatingUnit.getType() == UnitType.KINEMATIC_VISCOSITY) {
                return viscosityOperatingUnit;
            }
            else {
                return DataStore.getInstance().getUnits().findUnitByName("cSt (mm2/s)");
            }
        }

        public virtual void setUserTemperature(java.lang.Double d) {
            userTemperature = d;
        }

        public virtual void setUserPressure(java.lang.Double d) {
            userPressure = d;
        }

        public virtual void setUserIsoExp(java.lang.Double d) {
            userIsoExp = d;
        }

        public virtual double getIsoExp() {
            // A table gas always supplies the exponent; userIsoExp is unboxed only for a
            // user-defined gas, where isComplete has required it.
            if(gas != null) {
                return gas.getIso_exp();
            }
            else {
                return userIsoExp.doubleValue();
            }
        }
    }
}
