/*
 * Abstract base for Calculator implementations that keeps per-instance locale state, number
 * handling and a language pack, leaving the calculation entry points abstract. setLocale fills
 * number and lang, which stay null until a setLocale call succeeds. setIdentification stores a map
 * that the no-argument getDetails passes to the abstract getDetails(Map). getIntroduction reads
 * the subclass-supplied reader once and caches the text. The static getVersion joins this
 * package's implementation version with DataStore's revision date.
 */
using System;
using System.Runtime.CompilerServices;
using IKVM.Attributes;
namespace com.siemens.sui.pi.sc.flow
{
    [Implements(new string[] { "com.siemens.sui.pi.sc.Calculator" })]
    [SourceFile(null)]
    public abstract class AbstractSizing : java.lang.Object, Calculator
    {
        protected internal java.util.Locale inputLocale;
        protected internal java.util.Locale outputLocale;
        // Built by setLocale from either the given locales or the JVM default, depending on its
        // useLocale flag.
        protected internal NumberHandler number;
        protected internal com.siemens.sui.pi.sc.flow.data.LanguagePack lang;
        // Cache for getIntroduction: null means not loaded yet, and any other value, including "",
        // is returned without reading again.
        protected internal string introduction;
        // Only stored here, from the last setLocale call.
        protected internal bool useLocaleForNumbers;

        // Filled on first use by getVersion, so later calls reuse the Class found by name.
        internal static java.lang.Class abstractSizingClass;
        // Null until setIdentification is called; then passed unchanged to getDetails(Map).
        private java.util.Map identification;

        [HideFromReflection]
        public abstract java.util.Map getDetails(java.util.Map p0);

        [Throws(new string[] { "java.io.StreamCorruptedException", "java.io.IOException" })]
        protected internal abstract java.io.Reader getIntroductionReader();

        [HideFromReflection]
        public abstract void setParameters(java.util.Map p0);

        [HideFromReflection]
        public abstract java.util.Map getOverview();

        [MethodImpl(MethodImplOptions.NoInlining)]
        public AbstractSizing()
        {
            inputLocale = null;
            outputLocale = null;
            number = null;
            lang = null;
            introduction = null;
        }

        [MethodImpl(MethodImplOptions.NoInlining)]
        public virtual void setLocale(java.util.Locale inputLocale, java.util.Locale outputLocale, bool useLocale)
        {
            // When useLocale is false, the given locales are still stored and still choose the
            // language pack, but numbers are parsed and formatted with the JVM default locale.
            this.inputLocale = inputLocale;
            this.outputLocale = outputLocale;
            useLocaleForNumbers = useLocale;
            com.siemens.sui.pi.sc.flow.data.DataStore dataStore = com.siemens.sui.pi.sc.flow.data.DataStore.getInstance();
            if (useLocale)
            {
                number = new NumberHandler(inputLocale, outputLocale);
            }
            else
            {
                number = new NumberHandler(java.util.Locale.getDefault(), java.util.Locale.getDefault());
            }
            // The language pack follows the output locale; with no pack for it the call throws,
            // though fields set above stay changed.
            lang = dataStore.getLanguagePacks().getLanguageByLocale(outputLocale);
            if (lang == null)
            {
                throw new java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Missing languagePack for locale: ").append(outputLocale).toString());
            }
        }

        // Wraps Class.forName, turning the checked ClassNotFoundException into an unchecked
        // NoClassDefFoundError that keeps only the message.
        [MethodImpl(MethodImplOptions.NoInlining)]
        internal static java.lang.Class classForName(string className)
        {
            try
            {
                return java.lang.Class.forName(className);
            }
            catch (java.lang.ClassNotFoundException ex)
            {
                throw new java.lang.NoClassDefFoundError(ex.getMessage());
            }
        }

        // Same as the three-argument overload with useLocale true, so numbers follow the given
        // locales.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public virtual void setLocale(java.util.Locale inputLocale, java.util.Locale outputLocale)
        {
            setLocale(inputLocale, outputLocale, true);
        }

        // Does nothing here; it is virtual so a subclass can override it.
        public virtual void setDatabaseConnection(java.sql.Connection c)
        {
        }

        // The result is the implementation version, a space, and the revision date as yyyy-MM-dd
        // in parentheses. A manifest with no version puts "null" in front, because StringBuffer
        // appends a null string as that text.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public static string getVersion()
        {
            com.siemens.sui.pi.sc.flow.data.DataStore dataStore = com.siemens.sui.pi.sc.flow.data.DataStore.getInstance();
            java.text.SimpleDateFormat simpleDateFormat = new java.text.SimpleDateFormat("yyyy-MM-dd");
            java.lang.StringBuffer stringBuffer = new java.lang.StringBuffer();
            java.lang.Class clazz;
            if (abstractSizingClass == null)
            {
                clazz = classForName("com.siemens.sui.pi.sc.flow.AbstractSizing");
                abstractSizingClass = clazz;
            }
            else
            {
                clazz = abstractSizingClass;
            }
            return stringBuffer.append(clazz.getPackage().getImplementationVersion()).append(" (").append(simpleDateFormat.format(dataStore.getRevisionDate())).append(")").toString();
        }

        public virtual void setIdentification(java.util.Map m)
        {
            identification = m;
        }

        // Without an earlier setIdentification call, the subclass receives null.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public virtual java.util.Map getDetails()
        {
            return getDetails(identification);
        }

        // Loads the introduction on the first call and returns the cached string afterwards. It
        // sets introduction to "" before reading, so a null reader or an IOException still leaves
        // a non-null value, and later calls don't read again.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public virtual string getIntroduction()
        {
            if (introduction == null)
            {
                try
                {
                    introduction = "";
                    java.io.Reader reader = getIntroductionReader();
                    if (reader != null)
                    {
                        char[] array = new char[8192];
                        int count;
                        // read returns -1 at end of stream, and only count chars are appended per
                        // pass; for example, 10000 chars arrive as 8192 then 1808.
                        while ((count = reader.read(array)) != -1)
                        {
                            introduction = new java.lang.StringBuffer().append(introduction).append(new string(array, 0, count)).toString();
                        }
                        reader.close();
                    }
                }
                catch (java.io.StreamCorruptedException ex)
                {
                    ex.printStackTrace();
                }
                catch (java.io.IOException ex)
                {
                    ex.printStackTrace();
                }
            }
            return introduction;
        }
    }
}
