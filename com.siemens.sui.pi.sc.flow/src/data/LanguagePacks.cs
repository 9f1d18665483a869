/*
 * Keeps an array of language packs and answers lookups and listings over it. The name and code
 * lists go through getFilteredLanguages, which keeps only the packs the Branding singleton allows,
 * while the lookups by locale, code and name search every pack. toString(bool) filters only when
 * asked, and the plain toString never does. The other methods read packs.Length, so packs must be
 * set, by an insert or by deserialization, before they run.
 */
using System;
using System.Runtime.CompilerServices;

namespace com.siemens.sui.pi.sc.flow.data
{
	public class LanguagePacks : java.lang.Object, java.io.Serializable.__Interface
	{
		private LanguagePack[] packs;

		internal const long serialVersionUID = 1L;

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual LanguagePack[] getFilteredLanguages()
		{
			// The capacity is the most the result can hold, and results keep the order of packs.
			java.util.ArrayList arrayList = new java.util.ArrayList(packs.Length);
			for (int i = 0; i < packs.Length; i++)
			{
				// Branding is asked again for each pack on every call, so the result follows its
				// current answers.
				if (Branding.getInstance().allowLanguagePack(packs[i]))
				{
					arrayList.add(packs[i]);
				}
			}
			// The ArrayList holds plain objects, so each one is cast back into a typed array.
			LanguagePack[] array = new LanguagePack[arrayList.size()];
			for (int j = 0; j < array.Length; j++)
			{
				array[j] = (LanguagePack)arrayList.get(j);
			}
			return array;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual string toString(bool useBranding)
		{
			java.lang.StringBuffer stringBuffer = new java.lang.StringBuffer("Languages:");
			for (int i = 0; i < packs.Length; i++)
			{
				// For example, with two packs of which one is disallowed, toString(true) lists one
				// pack and toString(false) lists both.
				if (!useBranding || Branding.getInstance().allowLanguagePack(packs[i]))
				{
					stringBuffer.append('\n').append(packs[i]);
				}
			}
			return stringBuffer.toString();
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual LanguagePack getLanguageByLocale(java.util.Locale l)
		{
			for (int i = 0; i < packs.Length; i++)
			{
				// Matches only the locale's language, ignoring country; the first match wins and
				// null means none.
				if (java.lang.String.instancehelper_equalsIgnoreCase(packs[i].getCode(), l.getLanguage()))
				{
					return packs[i];
				}
			}
			return null;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual LanguagePack getLanguageByCode(string code)
		{
			for (int i = 0; i < packs.Length; i++)
			{
				// Case is ignored, so "DE" finds a pack coded "de", even one that branding hides
				// from the lists.
				if (java.lang.String.instancehelper_equalsIgnoreCase(packs[i].getCode(), code))
				{
					return packs[i];
				}
			}
			return null;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual LanguagePack getLanguageByName(string name)
		{
			for (int i = 0; i < packs.Length; i++)
			{
				if (java.lang.String.instancehelper_equalsIgnoreCase(packs[i].getName(), name))
				{
					return packs[i];
				}
			}
			return null;
		}

		public virtual LanguagePack[] getLanguages()
		{
			// Unfiltered internal array, unlike the name and code lists.
			return packs;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual string[] getLanguageNameList()
		{
			// The name and code lists each filter on their own, so index i names the same pack in
			// both only if Branding answers alike for both calls.
			LanguagePack[] filteredLanguages = getFilteredLanguages();
			string[] array = new string[filteredLanguages.Length];
			for (int i = 0; i < filteredLanguages.Length; i++)
			{
				array[i] = filteredLanguages[i].getName();
			}
			return array;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public virtual string[] getLanguageCodeList()
		{
			LanguagePack[] filteredLanguages = getFilteredLanguages();
			string[] array = new string[filteredLanguages.Length];
			for (int i = 0; i < filteredLanguages.Length; i++)
			{
				array[i] = filteredLanguages[i].getCode();
			}
			return array;
		}

		/// <summary>
		/// The new array is filled before it replaces packs, so packs never holds a null slot after
		/// this returns.
		/// </summary>
		public virtual void insertNewLanguagePack(LanguagePack lp)
		{
			LanguagePack[] array;
			if (packs == null)
			{
				// A null packs means this is the first insert.
				array = new LanguagePack[1];
			}
			else
			{
				array = new LanguagePack[packs.Length + 1];
				for (int i = 0; i < packs.Length; i++)
				{
					array[i] = packs[i];
				}
			}
			array[array.Length - 1] = lp;
			packs = array;
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public override string toString()
		{
			return toString(false);
		}
	}
}
