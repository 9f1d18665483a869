/*
 * Serializable record for one gas of the MASS data: id, name, chemical name, five double
 * properties and an optional density, with plain getters and setters. toString prints "name
 * (chemicalName)", which is the form MASSDataStore.toString uses when it lists gases.
 */
using System;
using System.Runtime.CompilerServices;
using IKVM.Attributes;
namespace com.siemens.sui.pi.sc.flow.data.mass
{
    [Implements(new string[] { "java.io.Serializable" })]
    [SourceFile(null)]
    public class Gas : java.lang.Object, java.io.Serializable.__Interface
    {
        private string name;
        private string chemicalName;
        // Searched by MASSDataStore.getGasByID, which treats id 0 as no gas, so a gas stored with
        // id 0 can't be found there.
        private int id;
        private double xv;
        private double yv;
        private double tc;
        private double pc;
        private double iso_exp;
        // Boxed so that null can mean that no density is known.
        private java.lang.Double density;
        internal const long serialVersionUID = 1L;

        [MethodImpl(MethodImplOptions.NoInlining)]
        public Gas()
        {
        }

        public virtual int getId()
        {
            return id;
        }

        public virtual string getName()
        {
            return name;
        }

        public virtual java.lang.Double getDensity()
        {
            return density;
        }

        public virtual string getChemicalName()
        {
            return chemicalName;
        }

        public virtual double getIso_exp()
        {
            return iso_exp;
        }

        public virtual double getXv()
        {
            return xv;
        }

        public virtual double getYv()
        {
            return yv;
        }

        [MethodImpl(MethodImplOptions.NoInlining)]
        public override string toString()
        {
            return new java.lang.StringBuffer().append(name).append(" (").append(chemicalName).append(")").toString();
        }

        public virtual void setId(int i)
        {
            id = i;
        }

        public virtual void setName(string str)
        {
            name = str;
        }

        public virtual void setChemicalName(string str)
        {
            chemicalName = str;
        }

        public virtual void setXv(double d)
        {
            xv = d;
        }

        public virtual void setYv(double d)
        {
            yv = d;
        }

        public virtual void setTc(double d)
        {
            tc = d;
        }

        public virtual double getTc()
        {
            return tc;
        }

        public virtual void setPc(double d)
        {
            pc = d;
        }

        public virtual double getPc()
        {
            return pc;
        }

        public virtual void setIso_exp(double d)
        {
            iso_exp = d;
        }

        // Zero is stored as null, so getDensity never returns 0.0. setDensity(0.0) and
        // setDensity(-0.0) both leave null, setDensity(1.2) keeps 1.2, and setDensity(null) stays
        // null. Readers must test for null, not for zero.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public virtual void setDensity(java.lang.Double d)
        {
            density = d;
            if (d != null && d.doubleValue() == 0.0)
            {
                density = null;
            }
        }
    }
}
