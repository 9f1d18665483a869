/*
 * Holds the inputs every sizing needs: the flowrate range, the pressure-drop limit, their units
 * and an optional preferred sensor, while subclasses supply operating density and kinematic
 * viscosity in SI. Setters taking an object parse raw input through the NumberHandler, passing a
 * localized field label from the LanguagePack, while typed setters store values directly. Unit
 * setters reject units of the wrong type. isComplete and getMissingParams check the same five
 * fields, and the SI getters convert each stored user value through its unit.
 */
namespace com.siemens.sui.pi.sc.flow.mass
{
	using java.lang;
	using DataStore = com.siemens.sui.pi.sc.flow.data.DataStore;
	using LanguagePack = com.siemens.sui.pi.sc.flow.data.LanguagePack;
	using Sensor = com.siemens.sui.pi.sc.flow.data.mass.Sensor;
	using Unit = com.siemens.sui.pi.sc.flow.data.Unit;
	using UnitDataStore = com.siemens.sui.pi.sc.flow.data.UnitDataStore;
	using UnitType = com.siemens.sui.pi.sc.flow.data.UnitType;

	public abstract class AbstractUserParameters
	{
		//
		//   CLASS DESCRIPTION
		//   -----------------
		//
		//   This class is a container to hold user-provided parameters for a sizing.
		//
		//   This class implements only common attributes of a sizing.
		//   Which parameters really are mandatory is defined in the specific subclasses.
		//

		protected internal UnitDataStore units;
		protected internal NumberHandler number;
		protected internal LanguagePack language;
		private Double userMinFlowrate;
		private Double userMaxFlowrate;
		private Unit flowrateUnit;
		private Double userMaxPressureDrop;
		private Unit maxPressureDropUnit;
		private Sensor preferredSensor;


		public AbstractUserParameters(NumberHandler nh, LanguagePack lp)
		{
			// Unit lookups by ID in the object setters resolve against this store, taken from the
			// DataStore singleton when the object is built.
			this.units = DataStore.getInstance().getUnits();
			this.number = nh;
			this.language = lp;
		}

		public abstract double getSIDensityOperating();

		public abstract double getSIViscosityKinematic();

		
		public virtual void setUserMinFlowrate(object obj)
		{
			// The localized label names the field for parseMandatoryDouble alongside the language
			// pack.
			this.userMinFlowrate = new Double(number.parseMandatoryDouble(obj, language.get("input_MinFlow"), language));
		}

		
		public virtual void setUserMaxFlowrate(object obj)
		{
			this.userMaxFlowrate = new Double(number.parseMandatoryDouble(obj, language.get("input_MaxFlow"), language));
		}

		
		public virtual void setFlowrateUnit(object obj)
		{
			// The parsed integer is a unit ID, and the found unit goes through
			// setFlowrateUnit(Unit), so a unit that is not a flowrate unit throws
			// IllegalArgumentException there.
			setFlowrateUnit(units.findUnitByID(number.parseMandatoryInteger(obj, language.get("input_FlowUnit"), language)));
		}

		
		public virtual void setUserMaxPressureDrop(object obj)
		{
			this.userMaxPressureDrop = new Double(number.parseMandatoryDouble(obj, language.get("input_Max_Pressure_Drop"), language));
		}

		
		public virtual void setMaxPressureDropUnit(object obj)
		{
			setMaxPressureDropUnit(units.findUnitByID(number.parseMandatoryInteger(obj, language.get("input_Max_Pressure_Drop_Unit"), language)));
		}

		
		public virtual void setPreferredSizeID(object obj)
		{
			// parseNonMandatoryInteger returns an Integer that may be null, and a null clears the
			// preferred sensor in setPreferredSizeID(Integer).
			setPreferredSizeID(number.parseNonMandatoryInteger(obj));
		}

		
		public virtual bool isComplete()
		{
			if (userMinFlowrate == null || userMaxFlowrate == null || flowrateUnit == null || userMaxPressureDrop == null || maxPressureDropUnit == null)
			{
				return false;
			}
			return true;
		}

		
		/// <summary>
		/// Each unset field appends ", Name", so the result is empty when all five are set and
		/// otherwise starts with a comma; for example, missing only both units gives ",
		/// FlowrateUnit, MaxPressureDropUnit".
		/// </summary>
		public virtual string getMissingParams()
		{
			string result = "";
			if (userMinFlowrate == null)
			{
				result = result + ", MinFlowrate";
			}
			if (userMaxFlowrate == null)
			{
				result = result + ", MaxFlowrate";
			}
			if (flowrateUnit == null)
			{
				result = result + ", FlowrateUnit";
			}
			if (userMaxPressureDrop == null)
			{
				result = result + ", MaxPressureDrop";
			}
			if (maxPressureDropUnit == null)
			{
				result = result + ", MaxPressureDropUnit";
			}
			return result;
		}

		/// 
		// <summary>
		// * Tests for consistency: min < max. </summary>
		// * <returns> true, if valid </returns>
		public virtual bool isValid()
		{
			// Both flowrates must be set before this call, and equal minimum and maximum count as
			// valid.
			if (userMinFlowrate.compareTo(userMaxFlowrate) > 0)
			{
				return false;
			}
			return true;
		}

		
		public virtual void setFlowrateUnit(Unit u)
		{
			// Both mass and volume flowrate units are accepted.
			if (u.getType() != UnitType.MASS_FLOWRATE && u.getType() != UnitType.VOLUME_FLOWRATE)
			{
				throw new IllegalArgumentException("Invalid unit type");
			}
			this.flowrateUnit = u;
		}

		
		public virtual void setMaxPressureDropUnit(Unit u)
		{
			if (u.getType() != UnitType.PRESSURE)
			{
				throw new IllegalArgumentException("Invalid unit type");
			}
			this.maxPressureDropUnit = u;
		}

		public virtual void setPreferredSensor(Sensor s)
		{
			this.preferredSensor = s;
		}

		public virtual Sensor getPreferredSensor()
		{
			return this.preferredSensor;
		}

		public virtual LanguagePack getLanguage()
		{
			return language;
		}

		public virtual double getUserMinFlowrate()
		{
			return userMinFlowrate.doubleValue();
		}

		public virtual Unit getFlowrateUnit()
		{
			return flowrateUnit;
		}

		public virtual double getUserMaxFlowrate()
		{
			return userMaxFlowrate.doubleValue();
		}

		public virtual Unit getMaxPressureDropUnit()
		{
			return maxPressureDropUnit;
		}

		public virtual void setPreferredSizeID(Integer i)
		{
			if (i != null)
			{
				// The sensor is looked up by ID in the mass data and stored as returned.
				setPreferredSensor(DataStore.getInstance().getMassData().getSensorByID(i.intValue()));
			}
			else
			{
				setPreferredSensor(null);
			}
		}

		public virtual NumberHandler getNumberHandler()
		{
			return number;
		}

		public virtual void setUserMinFlowrate(double d)
		{
			this.userMinFlowrate = new Double(d);
		}

		public virtual double getSIMinFlowrate()
		{
			// convertFrom turns the value from the chosen flowrate unit into SI, so the unit and
			// the minimum must both be set.
			return flowrateUnit.convertFrom(userMinFlowrate.doubleValue());
		}

		public virtual void setUserMaxFlowrate(double d)
		{
			this.userMaxFlowrate = new Double(d);
		}

		public virtual double getSIMaxFlowrate()
		{
			return flowrateUnit.convertFrom(userMaxFlowrate.doubleValue());
		}

		/// <summary>
		/// This takes a boxed Double, so passing null unsets the limit and makes isComplete return
		/// false again.
		/// </summary>
		public virtual void setUserMaxPressureDrop(Double d)
		{
			this.userMaxPressureDrop = d;
		}

		public virtual Double getUserMaxPressureDrop()
		{
			return userMaxPressureDrop;
		}

		public virtual double getSIMaxPressureDrop()
		{
			return maxPressureDropUnit.convertFrom(userMaxPressureDrop.doubleValue());
		}
	}

}
