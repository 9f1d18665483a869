/*
 * Collects sizing inputs from raw input objects, parsing each through the shared NumberHandler,
 * with field names and messages from the LanguagePack. Flow rates and the maximum velocity are
 * kept in the chosen units and converted only by the getSI getters through Unit.convertFrom, so
 * changing a unit later changes those results. Units and sensor types are found by id in the
 * DataStore singleton. isValid and the SI getters dereference required fields, so isComplete
 * should be checked first.
 */
using System;
using System.Runtime.CompilerServices;

namespace com.siemens.sui.pi.sc.flow.mag
{
	public class UserParameters
	{
		private com.siemens.sui.pi.sc.flow.data.UnitDataStore units;

		private NumberHandler number;

		private com.siemens.sui.pi.sc.flow.data.LanguagePack language;

		/// <summary>
		/// Held in flowrateUnit units; null until set, which isComplete reports.
		/// </summary>
		private java.lang.Double userMinFlowrate;

		private java.lang.Double userMaxFlowrate;

		private com.siemens.sui.pi.sc.flow.data.Unit flowrateUnit;

		private com.siemens.sui.pi.sc.flow.data.Unit velocityUnit;

		private com.siemens.sui.pi.sc.flow.data.mag.SensorType sensorType;

		/// <summary>
		/// Optional; null when the input was empty or unparsable.
		/// </summary>
		private java.lang.Double userMaxVelocity;

		private java.lang.Double minAccuracy;

		private com.siemens.sui.pi.sc.flow.data.mag.SensorSize preferredSize;

		[MethodImpl(MethodImplOptions.NoInlining)]
		public UserParameters(NumberHandler nh, com.siemens.sui.pi.sc.flow.data.LanguagePack lp)
		{
			this.units = com.siemens.sui.pi.sc.flow.data.DataStore.getInstance().getUnits();
			this.number = nh;
			this.language = lp;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual double getSIMinFlowrate()
		{
			// Needs both flowrateUnit and userMinFlowrate set, or the dereference throws.
			return this.flowrateUnit.convertFrom(this.userMinFlowrate.doubleValue());
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual double getSIMaxFlowrate()
		{
			return this.flowrateUnit.convertFrom(this.userMaxFlowrate.doubleValue());
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual java.lang.Double getSIMaxVelocity()
		{
			// The Double overload of convertFrom passes null through, so an unset maximum velocity
			// gives null here, but velocityUnit must still be set.
			return this.velocityUnit.convertFrom(this.userMaxVelocity);
		}

		public virtual java.lang.Double getMinAccuracy()
		{
			return this.minAccuracy;
		}

		public virtual java.lang.Double getUserMaxVelocity()
		{
			return this.userMaxVelocity;
		}

		public virtual com.siemens.sui.pi.sc.flow.data.mag.SensorSize getPreferredSize()
		{
			return this.preferredSize;
		}

		public virtual NumberHandler getNumberHandler()
		{
			return this.number;
		}

		public virtual com.siemens.sui.pi.sc.flow.data.Unit getFlowrateUnit()
		{
			return this.flowrateUnit;
		}

		public virtual com.siemens.sui.pi.sc.flow.data.Unit getVelocityUnit()
		{
			return this.velocityUnit;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual double getUserMaxFlowrate()
		{
			return this.userMaxFlowrate.doubleValue();
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual double getUserMinFlowrate()
		{
			return this.userMinFlowrate.doubleValue();
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void setUserMaxFlowrate(double d)
		{
			this.userMaxFlowrate = new java.lang.Double(d);
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void setFlowrateUnit(com.siemens.sui.pi.sc.flow.data.Unit u)
		{
			if (u == null)
			{
				// Reports a null unit, such as a null id-lookup result from
				// setFlowrateUnit(object), under the flow-unit field name.
				throw new java.lang.IllegalArgumentException(Util.replace(this.language.get("input_Error_NullField"), "<FieldName>", Util.replace(this.language.get("input_FlowUnit"), ":", "")));
			}
			if (u.getType() != com.siemens.sui.pi.sc.flow.data.UnitType.VOLUME_FLOWRATE)
			{
				throw new java.lang.IllegalArgumentException((new java.lang.StringBuffer()).append("Flowrate unit should be volume flowrate and not: ").append(u.getType().toString()).toString());
			}
			// Stores a copy with id 0 and its name without the first character, keeping type,
			// factor and constant, so the caller's Unit is not shared.
			this.flowrateUnit = new com.siemens.sui.pi.sc.flow.data.Unit(0, java.lang.String.instancehelper_substring(u.getName(), 1), u.getType(), u.getFactor(), u.getConstant());
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void setVelocityUnit(com.siemens.sui.pi.sc.flow.data.Unit u)
		{
			if (u.getType() != com.siemens.sui.pi.sc.flow.data.UnitType.VELOCITY)
			{
				throw new java.lang.IllegalArgumentException((new java.lang.StringBuffer()).append("Velocity unit should be velovity and not: ").append(u.getType().toString()).toString());
			}
			// Unlike the flowrate unit, the given instance is stored itself.
			this.velocityUnit = u;
		}

		public virtual void setSensorType(com.siemens.sui.pi.sc.flow.data.mag.SensorType st)
		{
			this.sensorType = st;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void setPreferredSizeID(java.lang.Integer i)
		{
			if (i != null)
			{
				// Looks the size up by id in the mag data; a null id clears the preference.
				this.setPreferredSize(com.siemens.sui.pi.sc.flow.data.DataStore.getInstance().getMagData().getSensorSizeByID(i.intValue()));
				return;
			}
			else
			{
				this.setPreferredSize(null);
				return;
			}
		}

		public virtual void setPreferredSize(com.siemens.sui.pi.sc.flow.data.mag.SensorSize ss)
		{
			this.preferredSize = ss;
		}

		public virtual bool isComplete()
		{
			// True only when both flow rates, both units and the sensor type are set; velocity,
			// accuracy and preferred size are optional.
			return !(this.userMinFlowrate == null || this.userMaxFlowrate == null || this.flowrateUnit == null || this.velocityUnit == null || this.sensorType == null);
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual bool isValid()
		{
			// Equal min and max pass; both must be non-null, so call this only after isComplete.
			return this.userMinFlowrate.compareTo(this.userMaxFlowrate) <= 0;
		}

		public virtual com.siemens.sui.pi.sc.flow.data.LanguagePack getLanguage()
		{
			return this.language;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void setUserMinFlowrate(object obj)
		{
			// The value must parse as a positive number in the input locale, otherwise the
			// exception names the min-flow field.
			this.userMinFlowrate = new java.lang.Double(this.number.parseMandatoryDouble(obj, this.language.get("input_MinFlow"), this.language));
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void setUserMinFlowrate(double d)
		{
			this.userMinFlowrate = new java.lang.Double(d);
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void setUserMaxFlowrate(object obj)
		{
			this.setUserMaxFlowrate(this.number.parseMandatoryDouble(obj, this.language.get("input_MaxFlow"), this.language));
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void setFlowrateUnit(object obj)
		{
			// The id must parse as a positive integer before the unit lookup.
			this.setFlowrateUnit(this.units.findUnitByID(this.number.parseMandatoryInteger(obj, this.language.get("input_FlowUnit"), this.language)));
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void setUserMaxVelocity(object obj)
		{
			// Optional: bad input silently becomes null, and zero or negative values are kept.
			this.userMaxVelocity = this.number.parseNonMandatoryDouble(obj);
		}

		public virtual void setUserMaxVelocity(java.lang.Double d)
		{
			this.userMaxVelocity = d;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void setVelocityUnit(object obj)
		{
			this.setVelocityUnit(this.units.findUnitByID(this.number.parseMandatoryInteger(obj, this.language.get("input_VelocityUnit"), this.language)));
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void setUserMinAccuracy(object obj)
		{
			this.minAccuracy = this.number.parseNonMandatoryDouble(obj);
		}

		public virtual void setMinAccuracy(java.lang.Double d)
		{
			this.minAccuracy = d;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void setSensorType(object obj)
		{
			int id = this.number.parseMandatoryInteger(obj, this.language.get("input_SensorType"), this.language);
			com.siemens.sui.pi.sc.flow.data.mag.SensorType[] sensorTypes = com.siemens.sui.pi.sc.flow.data.DataStore.getInstance().getMagData().getSensorTypes();
			com.siemens.sui.pi.sc.flow.data.mag.SensorType sensorType = null;
			int i = 0;
			// Linear search where the first type with a matching id wins; no match throws with the
			// raw input in the message.
			while (i < sensorTypes.Length)
			{
				if (sensorTypes[i].getId() == id)
				{
					sensorType = sensorTypes[i];
					break;
				}
				i = i + 1;
			}
			if (sensorType == null)
			{
				throw new java.lang.IllegalArgumentException((new java.lang.StringBuffer()).append("Unknown sensor type id: ").append(obj).toString());
			}
			this.setSensorType(sensorType);
		}

		public virtual com.siemens.sui.pi.sc.flow.data.mag.SensorType getSensorType()
		{
			return this.sensorType;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual void setPreferredSizeID(object obj)
		{
			// Empty or unparsable input parses to null and clears the preferred size instead of
			// raising an error.
			this.setPreferredSizeID(this.number.parseNonMandatoryInteger(obj));
		}
	}
}
