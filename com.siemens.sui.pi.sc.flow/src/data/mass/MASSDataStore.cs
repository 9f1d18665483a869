/*
 * Serializable holder for MASS reference data: a nomogram constant, gases, sensor types and
 * sensors. Each collection grows by copying into a new array one element longer, so the arrays
 * stay null until their first insert. insertSensor files every sensor in allSensors and, according
 * to what its type accepts, in the liquid and gas lists too. Lookups scan linearly, return the
 * first match and throw IllegalArgumentException when nothing matches. The exception is
 * getGasByID(0), which returns null.
 */
using System;
using System.Runtime.CompilerServices;
using IKVM.Attributes;
namespace com.siemens.sui.pi.sc.flow.data.mass
{
    [Implements(new string[] { "java.io.Serializable" })]
    [SourceFile(null)]
    public class MASSDataStore : java.lang.Object, java.io.Serializable.__Interface
    {
        private com.siemens.sui.pi.sc.flow.data.mass.NomogramConst nomogramConst;
        private com.siemens.sui.pi.sc.flow.data.mass.Gas[] gases;
        private SensorType[] sensorTypes;
        // Sensors whose type accepts liquid, in insertion order; null until the first such insert.
        private Sensor[] liquidSensors;
        // Likewise for sensors whose type accepts gas; one sensor can be in both lists.
        private Sensor[] gasSensors;
        // Every inserted sensor, searched by getSensorByID and getSensorByName.
        private Sensor[] allSensors;
        internal const long serialVersionUID = 2L;

        [MethodImpl(MethodImplOptions.NoInlining)]
        public MASSDataStore()
        {
        }

        // Returns a new array one longer than sensors with sensor appended; a null array is treated
        // as empty, giving a one-element array. The input array is never modified.
        private static Sensor[] insertSensor(Sensor[] sensors, Sensor sensor)
        {
            Sensor[] result;
            if (sensors == null)
            {
                result = new Sensor[1];
            }
            else
            {
                result = new Sensor[sensors.Length + 1];
                for (int i = 0; i < sensors.Length; i++)
                {
                    result[i] = sensors[i];
                }
            }
            result[result.Length - 1] = sensor;
            return result;
        }

        // When useBranding is true, output is filtered by Branding: nothing at all unless MASS is
        // allowed, and only the sensors Branding allows. When it is false everything is listed.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public virtual string toString(bool useBranding)
        {
            java.lang.StringBuffer stringBuffer = new java.lang.StringBuffer();
            if (!useBranding || Branding.getInstance().allowMASS())
            {
                stringBuffer.append("MASS Data:\n");
                stringBuffer.append("  Gases:");
                // gases and sensorTypes are read without null checks, so each needs at least one
                // insert before this branch runs.
                for (int i = 0; i < gases.Length; i++)
                {
                    stringBuffer.append("\n    ").append(gases[i]);
                }
                stringBuffer.append("\n  Sensor types:");
                for (int j = 0; j < sensorTypes.Length; j++)
                {
                    SensorType sensorType = sensorTypes[j];
                    stringBuffer.append("\n    ").append(sensorType).append(':');
                    // Sensors here come from each type's own getSensors() array, not from
                    // allSensors.
                    for (int k = 0; k < sensorType.getSensors().Length; k++)
                    {
                        Sensor sensor = sensorType.getSensors()[k];
                        if (!useBranding || Branding.getInstance().allowMASSSensor(sensor))
                        {
                            stringBuffer.append("\n      ").append(sensor).append(' ').append(sensor.getMLFBmask());
                        }
                    }
                }
                stringBuffer.append('\n').append(nomogramConst);
            }
            return stringBuffer.toString();
        }

        public virtual com.siemens.sui.pi.sc.flow.data.mass.NomogramConst getNomogramConst()
        {
            return nomogramConst;
        }

        public virtual void setNomogramConst(NomogramConst nc)
        {
            nomogramConst = nc;
        }

        // Id 0 returns null before the array is touched. Any other id with no match throws, for
        // example getGasByID(99) when no gas has id 99.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public virtual com.siemens.sui.pi.sc.flow.data.mass.Gas getGasByID(int id)
        {
            if (id == 0)
            {
                return null;
            }
            for (int i = 0; i < gases.Length; i++)
            {
                if (gases[i].getId() == id)
                {
                    return gases[i];
                }
            }
            throw new java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Unknown gas id: ").append(id).toString());
        }

        // Matches case-insensitively, so "air" finds a gas named "AIR"; a null name matches
        // nothing and throws.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public virtual com.siemens.sui.pi.sc.flow.data.mass.Gas getGasByName(string name)
        {
            for (int i = 0; i < gases.Length; i++)
            {
                if (java.lang.String.instancehelper_equalsIgnoreCase(gases[i].getName(), name))
                {
                    return gases[i];
                }
            }
            throw new java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Unknown gas name: ").append(name).toString());
        }

        // Same copy-and-append as the private insertSensor helper, written out for Gas. Duplicate
        // ids are not checked, so getGasByID then returns the gas inserted first.
        public virtual void insertGas(com.siemens.sui.pi.sc.flow.data.mass.Gas g)
        {
            Gas[] array;
            if (gases == null)
            {
                array = new Gas[1];
            }
            else
            {
                array = new Gas[gases.Length + 1];
                for (int i = 0; i < gases.Length; i++)
                {
                    array[i] = gases[i];
                }
            }
            array[array.Length - 1] = g;
            gases = array;
        }

        // Returns the internal array itself, so writes into it change this store.
        public virtual com.siemens.sui.pi.sc.flow.data.mass.Gas[] getGases()
        {
            return gases;
        }

        // Copy-and-append like insertGas, with no duplicate check; getSensorTypeByID returns the
        // earliest match.
        public virtual void insertSensorType(SensorType st)
        {
            SensorType[] array;
            if (sensorTypes == null)
            {
                array = new SensorType[1];
            }
            else
            {
                array = new SensorType[sensorTypes.Length + 1];
                for (int i = 0; i < sensorTypes.Length; i++)
                {
                    array[i] = sensorTypes[i];
                }
            }
            array[array.Length - 1] = st;
            sensorTypes = array;
        }

        // Unlike getGasByID, id 0 has no special case and is searched like any other id.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public virtual SensorType getSensorTypeByID(int id)
        {
            for (int i = 0; i < sensorTypes.Length; i++)
            {
                if (sensorTypes[i].getId() == id)
                {
                    return sensorTypes[i];
                }
            }
            throw new java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Unknown sensor type id: ").append(id).toString());
        }

        // s and s.getType() must be non-null. Example: after inserting one liquid-only sensor and
        // one whose type accepts both, liquidSensors holds 2, gasSensors 1 and allSensors 2. A
        // sensor whose type accepts neither still lands in allSensors.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public virtual void insertSensor(Sensor s)
        {
            if (s.getType().acceptLiquid())
            {
                liquidSensors = insertSensor(liquidSensors, s);
            }
            if (s.getType().acceptGas())
            {
                gasSensors = insertSensor(gasSensors, s);
            }
            allSensors = insertSensor(allSensors, s);
        }

        // Null when no liquid-accepting sensor was inserted; otherwise returns the internal array.
        public virtual Sensor[] getLiquidSensors()
        {
            return liquidSensors;
        }

        // Null when no gas-accepting sensor was inserted; otherwise returns the internal array.
        public virtual Sensor[] getGasSensors()
        {
            return gasSensors;
        }

        // An id missing from allSensors throws, with the id in the message.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public virtual Sensor getSensorByID(int id)
        {
            for (int i = 0; i < allSensors.Length; i++)
            {
                if (allSensors[i].getId() == id)
                {
                    return allSensors[i];
                }
            }
            throw new java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Unknown Sensor id: ").append(java.lang.Integer.toString(id)).toString());
        }

        // Case-insensitive first match over allSensors, like getGasByName.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public virtual Sensor getSensorByName(string name)
        {
            for (int i = 0; i < allSensors.Length; i++)
            {
                if (java.lang.String.instancehelper_equalsIgnoreCase(allSensors[i].getName(), name))
                {
                    return allSensors[i];
                }
            }
            throw new java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Unknown Sensor name: ").append(name).toString());
        }

        // Unbranded form, listing every gas, sensor type and sensor.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public override string toString()
        {
            return toString(false);
        }
    }
}
