// Stand-in for the Java-on-.NET runtime: java.io.ObjectOutputStream and ObjectInputStream.
// Not Java's binary format: the stand-in writes a whole object graph as readable XML, so the
// reference data can be read and edited as text. Every instance field is written, private and
// inherited; shared references stay shared; a private readResolve is honoured on reading.
using System.Collections.Generic;
using System.Globalization;
using System.Reflection;
using System.Runtime.Serialization;
using System.Xml;

namespace java.io
{
	internal static class ObjectStreamFormat
	{
		internal const string Root = "object-stream";

		internal const BindingFlags InstanceFields = BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic | BindingFlags.DeclaredOnly;

		/// <summary>Instance fields from the root class down, each class's in declaration order.</summary>
		internal static List<FieldInfo> Fields(System.Type type)
		{
			List<FieldInfo> fields = new List<FieldInfo>();
			for (System.Type t = type; t != null && t != typeof(object); t = t.BaseType)
			{
				fields.InsertRange(0, t.GetFields(InstanceFields));
			}
			return fields;
		}
	}

	public class ObjectOutputStream : lang.Object
	{
		private readonly OutputStream output;
		private readonly XmlWriter writer;
		private readonly Dictionary<object, int> ids = new Dictionary<object, int>(new Identity());

		public ObjectOutputStream(OutputStream output)
		{
			this.output = output;
			XmlWriterSettings settings = new XmlWriterSettings();
			settings.Indent = true;
			settings.IndentChars = " ";
			settings.CloseOutput = false;
			writer = XmlWriter.Create(output.stream, settings);
			writer.WriteStartElement(ObjectStreamFormat.Root);
		}

		/// <summary>
		/// This stub writes any object, unlike Java, which throws NotSerializableException for an
		/// object whose class does not implement Serializable.
		/// </summary>
		public void writeObject(object obj)
		{
			Write(obj, null);
		}

		public void close()
		{
			try
			{
				writer.WriteEndElement();
				writer.Dispose();
			}
			finally
			{
				output.close();
			}
		}

		private void Write(object value, string name)
		{
			if (value == null)
			{
				Start("null", name);
				writer.WriteEndElement();
				return;
			}
			string simple = SimpleName(value);
			if (simple != null)
			{
				Start(simple, name);
				writer.WriteString(SimpleText(value));
				writer.WriteEndElement();
				return;
			}
			int id;
			if (ids.TryGetValue(value, out id))
			{
				Start("ref", name);
				writer.WriteAttributeString("id", id.ToString(CultureInfo.InvariantCulture));
				writer.WriteEndElement();
				return;
			}
			id = ids.Count + 1;
			ids.Add(value, id);
			System.Array array = value as System.Array;
			if (array != null)
			{
				Start("array", name);
				writer.WriteAttributeString("id", id.ToString(CultureInfo.InvariantCulture));
				writer.WriteAttributeString("of", value.GetType().GetElementType().FullName);
				foreach (object item in array)
				{
					Write(item, null);
				}
			}
			else if (value is util.Map)
			{
				util.Map map = (util.Map)value;
				Start("map", name);
				writer.WriteAttributeString("id", id.ToString(CultureInfo.InvariantCulture));
				writer.WriteAttributeString("class", value.GetType().FullName);
				foreach (object key in map.keySet().toArray())
				{
					writer.WriteStartElement("entry");
					Write(key, null);
					Write(map.get(key), null);
					writer.WriteEndElement();
				}
			}
			else if (value is util.ArrayList)
			{
				Start("list", name);
				writer.WriteAttributeString("id", id.ToString(CultureInfo.InvariantCulture));
				writer.WriteAttributeString("class", value.GetType().FullName);
				foreach (object item in ((util.ArrayList)value).toArray())
				{
					Write(item, null);
				}
			}
			else
			{
				// Fields are written by reflection only, and a class's own private writeObject
				// method is never called, unlike Java, which lets such a method write the class's
				// state.
				Start("object", name);
				writer.WriteAttributeString("id", id.ToString(CultureInfo.InvariantCulture));
				writer.WriteAttributeString("class", value.GetType().FullName);
				foreach (FieldInfo field in ObjectStreamFormat.Fields(value.GetType()))
				{
					Write(field.GetValue(value), field.Name);
				}
			}
			writer.WriteEndElement();
		}

		private void Start(string element, string name)
		{
			writer.WriteStartElement(element);
			if (name != null)
			{
				writer.WriteAttributeString("name", name);
			}
		}

		/// <summary>The element name of a value written as plain text, or null for any other.</summary>
		private static string SimpleName(object value)
		{
			if (value is string) return "string";
			if (value is int) return "int";
			if (value is long) return "long";
			if (value is short) return "short";
			if (value is double) return "double";
			if (value is float) return "float";
			if (value is bool) return "boolean";
			if (value is char) return "char";
			if (value is lang.Double) return "Double";
			if (value is lang.Integer) return "Integer";
			if (value is lang.Long) return "Long";
			if (value is lang.Boolean) return "Boolean";
			if (value is util.Date) return "Date";
			return null;
		}

		private static string SimpleText(object value)
		{
			if (value is double) return ((double)value).ToString("R", CultureInfo.InvariantCulture);
			if (value is float) return ((float)value).ToString("R", CultureInfo.InvariantCulture);
			if (value is bool) return (bool)value ? "true" : "false";
			if (value is lang.Double) return ((lang.Double)value).doubleValue().ToString("R", CultureInfo.InvariantCulture);
			if (value is util.Date) return util.Date.Epoch.AddMilliseconds(((util.Date)value).getTime()).ToString("yyyy-MM-dd'T'HH:mm:ss.fff'Z'", CultureInfo.InvariantCulture);
			return System.Convert.ToString(value, CultureInfo.InvariantCulture);
		}

		private sealed class Identity : IEqualityComparer<object>
		{
			public new bool Equals(object a, object b)
			{
				return ReferenceEquals(a, b);
			}

			public int GetHashCode(object obj)
			{
				return System.Runtime.CompilerServices.RuntimeHelpers.GetHashCode(obj);
			}
		}
	}

	public class ObjectInputStream : lang.Object
	{
		private readonly InputStream input;
		private XmlElement next;
		private bool started;
		private readonly Dictionary<string, object> objects = new Dictionary<string, object>();

		public ObjectInputStream(InputStream input)
		{
			this.input = input;
		}

		/// <summary>Reads the next whole object graph in the stream.</summary>
		public object readObject()
		{
			if (!started)
			{
				started = true;
				XmlDocument document = new XmlDocument();
				try
				{
					document.Load(input.stream);
				}
				catch (XmlException e)
				{
					throw new StreamCorruptedException(e.Message);
				}
				if (document.DocumentElement == null || document.DocumentElement.Name != ObjectStreamFormat.Root)
				{
					throw new StreamCorruptedException("not an object stream");
				}
				next = FirstElement(document.DocumentElement.FirstChild);
			}
			if (next == null)
			{
				// At the end of the stream this stub gives a plain IOException, while Java throws
				// EOFException, a subclass of IOException.
				throw new IOException("end of object stream");
			}
			XmlElement current = next;
			next = FirstElement(current.NextSibling);
			return Read(current);
		}

		public void close()
		{
			input.close();
		}

		private static XmlElement FirstElement(XmlNode node)
		{
			while (node != null && !(node is XmlElement))
			{
				node = node.NextSibling;
			}
			return (XmlElement)node;
		}

		private static IEnumerable<XmlElement> Children(XmlElement element)
		{
			for (XmlElement child = FirstElement(element.FirstChild); child != null; child = FirstElement(child.NextSibling))
			{
				yield return child;
			}
		}

		private object Read(XmlElement element)
		{
			string text = element.InnerText;
			switch (element.Name)
			{
				case "null": return null;
				case "string": return text;
				case "int": return int.Parse(text, CultureInfo.InvariantCulture);
				case "long": return long.Parse(text, CultureInfo.InvariantCulture);
				case "short": return short.Parse(text, CultureInfo.InvariantCulture);
				case "double": return double.Parse(text, CultureInfo.InvariantCulture);
				case "float": return float.Parse(text, CultureInfo.InvariantCulture);
				case "boolean": return text == "true";
				case "char": return text[0];
				case "Double": return new lang.Double(double.Parse(text, CultureInfo.InvariantCulture));
				case "Integer": return new lang.Integer(int.Parse(text, CultureInfo.InvariantCulture));
				case "Long": return new lang.Long(long.Parse(text, CultureInfo.InvariantCulture));
				case "Boolean": return text == "true" ? lang.Boolean.TRUE : lang.Boolean.FALSE;
				case "Date":
					System.DateTime instant = System.DateTime.Parse(text, CultureInfo.InvariantCulture, DateTimeStyles.AdjustToUniversal | DateTimeStyles.AssumeUniversal);
					return new util.Date((instant.Ticks - util.Date.Epoch.Ticks) / System.TimeSpan.TicksPerMillisecond);
				case "ref":
					object shared;
					if (!objects.TryGetValue(element.GetAttribute("id"), out shared))
					{
						throw new StreamCorruptedException("unknown reference " + element.GetAttribute("id"));
					}
					return shared;
				case "array": return ReadArray(element);
				case "map": return ReadMap(element);
				case "list": return ReadList(element);
				case "object": return ReadFields(element);
				default: throw new StreamCorruptedException("unknown element " + element.Name);
			}
		}

		private object ReadArray(XmlElement element)
		{
			List<XmlElement> items = new List<XmlElement>(Children(element));
			System.Array array = System.Array.CreateInstance(FindType(element.GetAttribute("of")), items.Count);
			objects[element.GetAttribute("id")] = array;
			for (int i = 0; i < items.Count; i++)
			{
				array.SetValue(Read(items[i]), i);
			}
			return array;
		}

		private object ReadMap(XmlElement element)
		{
			util.Map map = (util.Map)System.Activator.CreateInstance(FindType(element.GetAttribute("class")));
			objects[element.GetAttribute("id")] = map;
			foreach (XmlElement entry in Children(element))
			{
				List<XmlElement> pair = new List<XmlElement>(Children(entry));
				map.put(Read(pair[0]), Read(pair[1]));
			}
			return map;
		}

		private object ReadList(XmlElement element)
		{
			util.List list = (util.List)System.Activator.CreateInstance(FindType(element.GetAttribute("class")));
			objects[element.GetAttribute("id")] = list;
			foreach (XmlElement item in Children(element))
			{
				list.add(Read(item));
			}
			return list;
		}

		/// <summary>Sets each named field without running a constructor, then applies readResolve.</summary>
		private object ReadFields(XmlElement element)
		{
			System.Type type = FindType(element.GetAttribute("class"));
			// No constructor runs at all, unlike Java, which runs the no-argument constructor of
			// the nearest superclass that is not serializable.
			object obj = FormatterServices.GetUninitializedObject(type);
			string id = element.GetAttribute("id");
			objects[id] = obj;
			Dictionary<string, FieldInfo> fields = new Dictionary<string, FieldInfo>();
			foreach (FieldInfo field in ObjectStreamFormat.Fields(type))
			{
				fields[field.Name] = field;
			}
			foreach (XmlElement child in Children(element))
			{
				FieldInfo field;
				// A stream field that the class lacks throws here, whereas Java ignores stream
				// fields the local class does not declare.
				if (!fields.TryGetValue(child.GetAttribute("name"), out field))
				{
					throw new StreamCorruptedException("no field " + child.GetAttribute("name") + " in " + type.FullName);
				}
				field.SetValue(obj, Read(child));
			}
			for (System.Type t = type; t != null; t = t.BaseType)
			{
				MethodInfo readResolve = t.GetMethod("readResolve", BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.Public | BindingFlags.DeclaredOnly, null, System.Type.EmptyTypes, null);
				if (readResolve != null)
				{
					obj = readResolve.Invoke(obj, null);
					objects[id] = obj;
					break;
				}
			}
			return obj;
		}

		private static System.Type FindType(string name)
		{
			System.Type type = System.Type.GetType(name, false);
			if (type != null)
			{
				return type;
			}
			foreach (Assembly assembly in System.AppDomain.CurrentDomain.GetAssemblies())
			{
				type = assembly.GetType(name, false);
				if (type != null)
				{
					return type;
				}
			}
			throw new lang.ClassNotFoundException(name);
		}
	}
}
