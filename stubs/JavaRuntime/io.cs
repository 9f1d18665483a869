// Stand-in for the Java-on-.NET runtime: java.io, java.sql and IKVM.Attributes, as far as the
// sizing library calls them. Not the real runtime; written from the library's calls.
namespace java.io
{
	/// <summary>Marks serializable classes; the library implements Serializable.__Interface.</summary>
	public static class Serializable
	{
		public interface __Interface
		{
		}
	}

	public class IOException : lang.Exception
	{
		public IOException(string message) : base(message) { }
	}

	public class ObjectStreamException : IOException
	{
		public ObjectStreamException(string message) : base(message) { }
	}

	public class StreamCorruptedException : ObjectStreamException
	{
		public StreamCorruptedException(string message) : base(message) { }
	}

	/// <summary>A byte stream over a .NET stream.</summary>
	public class InputStream : lang.Object
	{
		internal readonly System.IO.Stream stream;

		internal InputStream(System.IO.Stream stream)
		{
			this.stream = stream;
		}

		/// <summary>Reads into the buffer from its start; returns the count read, or -1 at the end.</summary>
		public virtual int read(byte[] buffer)
		{
			int count = stream.Read(buffer, 0, buffer.Length);
			return count == 0 && buffer.Length > 0 ? -1 : count;
		}

		public virtual void close()
		{
			stream.Dispose();
		}
	}

	public class OutputStream : lang.Object
	{
		internal readonly System.IO.Stream stream;

		internal OutputStream(System.IO.Stream stream)
		{
			this.stream = stream;
		}

		public virtual void close()
		{
			stream.Dispose();
		}
	}

	public class File : lang.Object
	{
		private readonly string path;

		public File(string path)
		{
			this.path = path;
		}

		public string getPath()
		{
			return path;
		}

		/// <summary>Opens the file; a failure is reported as java.io.IOException.</summary>
		internal System.IO.Stream open(System.IO.FileMode mode, System.IO.FileAccess access)
		{
			try
			{
				return new System.IO.FileStream(path, mode, access);
			}
			catch (System.Exception e) when (e is System.IO.IOException || e is System.UnauthorizedAccessException)
			{
				throw new IOException(e.Message);
			}
		}
	}

	public class FileOutputStream : OutputStream
	{
		public FileOutputStream(File file) : base(file.open(System.IO.FileMode.Create, System.IO.FileAccess.Write))
		{
		}
	}

	public class FileInputStream : InputStream
	{
		public FileInputStream(File file) : base(file.open(System.IO.FileMode.Open, System.IO.FileAccess.Read))
		{
		}
	}

	public abstract class Reader : lang.Object
	{
		/// <summary>Fills the buffer from its start; returns the count read, or -1 at the end.</summary>
		public abstract int read(char[] buffer);

		public abstract void close();
	}

	public class InputStreamReader : Reader
	{
		private readonly System.IO.StreamReader reader;

		public InputStreamReader(InputStream input, string charsetName)
		{
			reader = new System.IO.StreamReader(input.stream, System.Text.Encoding.GetEncoding(charsetName));
		}

		public override int read(char[] buffer)
		{
			int count = reader.Read(buffer, 0, buffer.Length);
			return count == 0 && buffer.Length > 0 ? -1 : count;
		}

		public override void close()
		{
			reader.Dispose();
		}
	}

	public class BufferedReader : Reader
	{
		private readonly Reader reader;

		public BufferedReader(Reader reader)
		{
			this.reader = reader;
		}

		public override int read(char[] buffer)
		{
			return reader.read(buffer);
		}

		public override void close()
		{
			reader.close();
		}
	}
}

namespace java.sql
{
	/// <summary>A database connection; the sizing library accepts one and does not use it.</summary>
	public interface Connection
	{
	}
}

namespace IKVM.Attributes
{
	using System;

	[Flags]
	public enum Modifiers
	{
		Public = 0x0001,
		Private = 0x0002,
		Protected = 0x0004,
		Static = 0x0008,
		Final = 0x0010,
		Super = 0x0020,
	}

	[AttributeUsage(AttributeTargets.All)]
	public sealed class ModifiersAttribute : Attribute
	{
		public ModifiersAttribute(Modifiers modifiers) { }
	}

	[AttributeUsage(AttributeTargets.All)]
	public sealed class ImplementsAttribute : Attribute
	{
		public ImplementsAttribute(string[] interfaces) { }
	}

	[AttributeUsage(AttributeTargets.All)]
	public sealed class SourceFileAttribute : Attribute
	{
		public SourceFileAttribute(string file) { }
	}

	[AttributeUsage(AttributeTargets.All)]
	public sealed class ThrowsAttribute : Attribute
	{
		public ThrowsAttribute(params string[] classes) { }
	}

	[AttributeUsage(AttributeTargets.All)]
	public sealed class HideFromReflectionAttribute : Attribute
	{
	}

	[AttributeUsage(AttributeTargets.All)]
	public sealed class HideFromJavaAttribute : Attribute
	{
	}
}
