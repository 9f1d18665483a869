/*
 * Serializable root of the reference data: a revision date, unit, MAG and MASS stores, and
 * language packs, each kept by a getter/setter pair. getInstance and saveInFile both go through
 * ResourceLoader, which supplies the instance and writes it out. toString(bool) builds a
 * multi-line summary. In it, the language packs, MAG data and MASS data render themselves with the
 * branding flag, while units use their plain form.
 */
using System;
using System.Runtime.CompilerServices;
using IKVM.Attributes;
using com.siemens.sui.pi.sc.flow.data.mag;
using com.siemens.sui.pi.sc.flow.data.mass;
namespace com.siemens.sui.pi.sc.flow.data
{
    [Implements(new string[] { "java.io.Serializable" })]
    [SourceFile(null)]
    public class DataStore : java.lang.Object, java.io.Serializable.__Interface
    {
        private java.util.Date revisionDate;
        private UnitDataStore units;
        private MAGDataStore magData;
        private MASSDataStore massData;
        private LanguagePacks languagePacks;
        // Java serialization checks this value; a stored file written with a different value fails
        // to load with InvalidClassException.
        internal const long serialVersionUID = 2L;

        [MethodImpl(MethodImplOptions.NoInlining)]
        public DataStore()
        {
        }

        // Constructs nothing; each call returns what ResourceLoader.getDataStore gives.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public static com.siemens.sui.pi.sc.flow.data.DataStore getInstance()
        {
            return ResourceLoader.getDataStore();
        }

        public virtual LanguagePacks getLanguagePacks()
        {
            return languagePacks;
        }

        public virtual java.util.Date getRevisionDate()
        {
            return revisionDate;
        }

        // When useBranding is true, Branding's company name is added and the nested stores filter
        // their output by Branding.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public virtual string toString(bool useBranding)
        {
            java.lang.StringBuffer stringBuffer = new java.lang.StringBuffer();
            // A null revision date is appended as the text "null" rather than failing.
            stringBuffer.append("DataStore. Revision: ").append(revisionDate).append('\n');
            if (useBranding)
            {
                stringBuffer.append("Branding: ").append(Branding.getInstance().getCompanyName()).append('\n');
            }
            // Units print the same with or without branding, and null units print as "null".
            stringBuffer.append(units).append('\n');
            stringBuffer.append(languagePacks.toString(useBranding)).append('\n');
            stringBuffer.append(magData.toString(useBranding)).append('\n');
            stringBuffer.append(massData.toString(useBranding)).append('\n');
            return stringBuffer.toString();
        }

        public virtual void setRevisionDate(java.util.Date d)
        {
            revisionDate = d;
        }

        public virtual void setUnits(UnitDataStore uds)
        {
            units = uds;
        }

        public virtual UnitDataStore getUnits()
        {
            return units;
        }

        public virtual void setMagData(MAGDataStore magds)
        {
            magData = magds;
        }

        public virtual MAGDataStore getMagData()
        {
            return magData;
        }

        public virtual void setMassData(MASSDataStore massds)
        {
            massData = massds;
        }

        public virtual MASSDataStore getMassData()
        {
            return massData;
        }

        public virtual void setLanguagePacks(LanguagePacks lp)
        {
            languagePacks = lp;
        }

        // Writing is delegated to ResourceLoader with fileName as its target.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public virtual void saveInFile(string fileName)
        {
            ResourceLoader.saveDatastore(this, fileName);
        }

        // Unbranded form, so the full contents are listed and Branding is not consulted.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public override string toString()
        {
            return toString(false);
        }
    }
}
