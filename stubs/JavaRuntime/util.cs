// Stand-in for the Java-on-.NET runtime: java.util, as far as the sizing library calls it.
// Not the real runtime; written from the library's calls, with the Java behaviour they rely on.
using System.Collections.Generic;
using System.Globalization;

namespace java.util
{
	public interface Comparator
	{
		int compare(object a, object b);
	}

	public interface Iterator
	{
		bool hasNext();

		object next();
	}

	public interface Collection
	{
		int size();

		Iterator iterator();

		object[] toArray();
	}

	public interface Set : Collection
	{
	}

	public interface List : Collection
	{
		bool add(object obj);

		object get(int index);

		bool addAll(Collection c);

		bool removeAll(Collection c);

		List subList(int from, int to);

		object[] toArray(object[] a);
	}

	public interface Map
	{
		object get(object key);

		object put(object key, object value);

		bool containsKey(object key);

		void putAll(Map m);

		int size();

		Set keySet();
	}

	/// <summary>Orders by a Comparator, or by natural order: ordinal for strings, else compareTo.</summary>
	internal sealed class Ordering : IComparer<object>
	{
		private readonly Comparator comparator;

		internal Ordering(Comparator comparator)
		{
			this.comparator = comparator;
		}

		public int Compare(object a, object b)
		{
			if (comparator != null)
			{
				return comparator.compare(a, b);
			}
			if (a is string)
			{
				return string.CompareOrdinal((string)a, (string)b);
			}
			return ((System.IComparable)a).CompareTo(b);
		}
	}

	/// <summary>Compares keys as Java does, by equals and hashCode.</summary>
	internal sealed class JavaEquality : IEqualityComparer<object>
	{
		internal static readonly JavaEquality Instance = new JavaEquality();

		public new bool Equals(object a, object b)
		{
			return a == null ? b == null : a.Equals(b);
		}

		public int GetHashCode(object obj)
		{
			return obj == null ? 0 : obj.GetHashCode();
		}
	}

	internal sealed class ListIterator : Iterator
	{
		private readonly IList<object> items;
		private int position;

		internal ListIterator(IList<object> items)
		{
			this.items = items;
		}

		public bool hasNext()
		{
			return position < items.Count;
		}

		public object next()
		{
			// Past the end this throws ArgumentOutOfRangeException rather than Java's
			// NoSuchElementException, and a change to the list meanwhile goes unnoticed, where
			// Java throws ConcurrentModificationException.
			return items[position++];
		}
	}

	/// <summary>A snapshot of keys, in the map's order.</summary>
	internal sealed class KeySet : lang.Object, Set
	{
		private readonly List<object> keys;

		internal KeySet(IEnumerable<object> keys)
		{
			this.keys = new List<object>(keys);
		}

		public int size()
		{
			return keys.Count;
		}

		public Iterator iterator()
		{
			return new ListIterator(keys);
		}

		public object[] toArray()
		{
			return keys.ToArray();
		}
	}

	public class ArrayList : lang.Object, List
	{
		internal readonly List<object> items;

		public ArrayList()
		{
			items = new List<object>();
		}

		public ArrayList(int capacity)
		{
			items = new List<object>(capacity);
		}

		internal ArrayList(IEnumerable<object> items)
		{
			this.items = new List<object>(items);
		}

		public virtual bool add(object obj)
		{
			items.Add(obj);
			return true;
		}

		public object get(int index)
		{
			return items[index];
		}

		public int size()
		{
			return items.Count;
		}

		public bool addAll(Collection c)
		{
			foreach (object obj in c.toArray())
			{
				add(obj);
			}
			return c.size() > 0;
		}

		public bool removeAll(Collection c)
		{
			object[] removed = c.toArray();
			return items.RemoveAll(obj => System.Array.Exists(removed, other => JavaEquality.Instance.Equals(obj, other))) > 0;
		}

		/// <summary>A copy of the range, not a view: the library only reads and sorts it.</summary>
		public List subList(int from, int to)
		{
			return new ArrayList(items.GetRange(from, to - from));
		}

		public Iterator iterator()
		{
			return new ListIterator(items);
		}

		public object[] toArray()
		{
			return items.ToArray();
		}

		/// <summary>Returns an array of the argument's element type, as Java does.</summary>
		public object[] toArray(object[] a)
		{
			// Always allocates a new array; Java reuses the argument when it is large enough and
			// nulls the slot after the last element.
			object[] result = (object[])System.Array.CreateInstance(a.GetType().GetElementType(), items.Count);
			items.CopyTo(result);
			return result;
		}

		public override string toString()
		{
			return "[" + string.Join(", ", items.ConvertAll(lang.String.valueOf)) + "]";
		}
	}

	public class HashMap : lang.Object, Map
	{
		private readonly Dictionary<object, object> entries = new Dictionary<object, object>(JavaEquality.Instance);
		private object nullKeyValue;
		private bool hasNullKey;

		public object get(object key)
		{
			object value;
			if (key == null)
			{
				return nullKeyValue;
			}
			return entries.TryGetValue(key, out value) ? value : null;
		}

		public object put(object key, object value)
		{
			object old = get(key);
			if (key == null)
			{
				nullKeyValue = value;
				hasNullKey = true;
			}
			else
			{
				entries[key] = value;
			}
			return old;
		}

		public bool containsKey(object key)
		{
			return key == null ? hasNullKey : entries.ContainsKey(key);
		}

		public void putAll(Map m)
		{
			foreach (object key in m.keySet().toArray())
			{
				put(key, m.get(key));
			}
		}

		public int size()
		{
			return entries.Count + (hasNullKey ? 1 : 0);
		}

		public Set keySet()
		{
			List<object> keys = new List<object>(entries.Keys);
			if (hasNullKey)
			{
				keys.Add(null);
			}
			return new KeySet(keys);
		}
	}

	/// <summary>
	/// Inherits HashMap's null handling, so null keys and values are stored; Java's Hashtable
	/// throws NullPointerException for either.
	/// </summary>
	public class Hashtable : HashMap
	{
	}

	/// <summary>A map sorted by its comparator, or by the keys' natural order.</summary>
	public class TreeMap : lang.Object, Map
	{
		private readonly SortedDictionary<object, object> entries;

		public TreeMap()
			: this((Comparator)null)
		{
		}

		public TreeMap(Comparator comparator)
		{
			entries = new SortedDictionary<object, object>(new Ordering(comparator));
		}

		public object get(object key)
		{
			object value;
			return entries.TryGetValue(key, out value) ? value : null;
		}

		public object put(object key, object value)
		{
			object old = get(key);
			entries[key] = value;
			return old;
		}

		public bool containsKey(object key)
		{
			return entries.ContainsKey(key);
		}

		public void putAll(Map m)
		{
			foreach (object key in m.keySet().toArray())
			{
				put(key, m.get(key));
			}
		}

		public int size()
		{
			return entries.Count;
		}

		public Set keySet()
		{
			return new KeySet(entries.Keys);
		}
	}

	public static class Collections
	{
		public static void sort(List list)
		{
			// Only an ArrayList is accepted, and its backing list is rewritten directly, so an
			// unmodifiable list gets sorted too; Java sorts any List and throws
			// UnsupportedOperationException for an unmodifiable one.
			List<object> items = ((ArrayList)list).items;
			object[] sorted = items.ToArray();
			// Array.Sort is not stable; a stable merge keeps equal elements in order, as Java does.
			MergeSort(sorted, new Ordering(null));
			items.Clear();
			items.AddRange(sorted);
		}

		private static void MergeSort(object[] a, IComparer<object> order)
		{
			if (a.Length < 2)
			{
				return;
			}
			object[] left = new object[a.Length / 2];
			object[] right = new object[a.Length - left.Length];
			System.Array.Copy(a, left, left.Length);
			System.Array.Copy(a, left.Length, right, 0, right.Length);
			MergeSort(left, order);
			MergeSort(right, order);
			int i = 0, j = 0, k = 0;
			while (i < left.Length && j < right.Length)
			{
				a[k++] = order.Compare(left[i], right[j]) <= 0 ? left[i++] : right[j++];
			}
			while (i < left.Length)
			{
				a[k++] = left[i++];
			}
			while (j < right.Length)
			{
				a[k++] = right[j++];
			}
		}

		public static List unmodifiableList(List list)
		{
			// A copy, not Java's view of the list, and only add is blocked, so removeAll still
			// changes it where Java throws UnsupportedOperationException.
			return new UnmodifiableList(list.toArray());
		}

		private sealed class UnmodifiableList : ArrayList
		{
			internal UnmodifiableList(object[] items) : base(items)
			{
			}

			public override bool add(object obj)
			{
				throw new lang.UnsupportedOperationException();
			}
		}
	}

	public static class Arrays
	{
		public static List asList(params object[] a)
		{
			// A growable copy; Java's asList is a fixed-size view that writes through to the array
			// and rejects add.
			return new ArrayList(a);
		}
	}

	/// <summary>An instant, held as milliseconds since 1970-01-01 UTC.</summary>
	public class Date : lang.Object
	{
		private readonly long millis;

		public Date()
			: this((System.DateTime.UtcNow.Ticks - Epoch.Ticks) / System.TimeSpan.TicksPerMillisecond)
		{
		}

		public Date(long millis)
		{
			this.millis = millis;
		}

		internal static readonly System.DateTime Epoch = new System.DateTime(1970, 1, 1, 0, 0, 0, System.DateTimeKind.Utc);

		public long getTime()
		{
			return millis;
		}

		internal System.DateTime toLocalTime()
		{
			return Epoch.AddMilliseconds(millis).ToLocalTime();
		}

		public override bool equals(object obj)
		{
			return obj is Date && ((Date)obj).millis == millis;
		}

		public override int hashCode()
		{
			return millis.GetHashCode();
		}

		/// <summary>Java's form, e.g. "Fri Mar 01 12:00:00 UTC 2024", in local time.</summary>
		public override string toString()
		{
			System.DateTime local = toLocalTime();
			System.TimeSpan offset = System.TimeZoneInfo.Local.GetUtcOffset(local);
			// The zone shows as UTC or a GMT offset, where Java prints the zone's short name, such
			// as CET.
			string zone = offset == System.TimeSpan.Zero ? "UTC" : "GMT" + (offset < System.TimeSpan.Zero ? "-" : "+") + offset.ToString("hh\\:mm");
			return local.ToString("ddd MMM dd HH:mm:ss ", CultureInfo.InvariantCulture) + zone + local.ToString(" yyyy", CultureInfo.InvariantCulture);
		}
	}

	/// <summary>A language and optional country. getDefault follows the process's current culture.</summary>
	public sealed class Locale : lang.Object
	{
		private readonly string language;
		private readonly string country;

		public Locale(string language)
			: this(language, "")
		{
		}

		public Locale(string language, string country)
		{
			this.language = language.ToLowerInvariant();
			this.country = country.ToUpperInvariant();
		}

		public static Locale getDefault()
		{
			CultureInfo culture = CultureInfo.CurrentCulture;
			if (culture.Name.Length == 0)
			{
				return new Locale("");
			}
			string[] parts = culture.Name.Split('-');
			return new Locale(parts[0], parts.Length > 1 ? parts[parts.Length - 1] : "");
		}

		public string getLanguage()
		{
			return language;
		}

		/// <summary>The culture whose number symbols this locale uses; invariant when unknown.</summary>
		internal CultureInfo toCulture()
		{
			try
			{
				return language.Length == 0 ? CultureInfo.InvariantCulture : new CultureInfo(country.Length == 0 ? language : language + "-" + country);
			}
			catch (System.ArgumentException)
			{
				return CultureInfo.InvariantCulture;
			}
		}

		public override bool equals(object obj)
		{
			return obj is Locale && ((Locale)obj).language == language && ((Locale)obj).country == country;
		}

		public override int hashCode()
		{
			return (language + "_" + country).GetHashCode();
		}

		public override string toString()
		{
			return country.Length == 0 ? language : language + "_" + country;
		}
	}
}
