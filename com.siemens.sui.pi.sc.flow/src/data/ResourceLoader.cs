/*
 * Reads the shared DataStore from the serialized class-path resource flowsizing.bin once, keeps it
 * in a static field, and hands the same instance to later callers of getDataStore. Loading runs
 * getDataStore, then loadDataStore, then readDataObject, which opens the stream through openInput.
 * The lock on syncRoot covers that chain, so only one thread reads the stream at a time.
 * saveDatastore writes a DataStore to a named file by Java serialization. The instance methods
 * open UTF-8 introduction texts chosen by sensor family and locale language.
 */
using System;

namespace com.siemens.sui.pi.sc.flow.data
{
	[global::IKVM.Attributes.SourceFileAttribute(null)]
	public class ResourceLoader : java.lang.Object
	{
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public ResourceLoader()
		{
		}
		
		/// <summary>
		/// Creates the lock object before any static member is used, so getDataStore always has a
		/// non-null monitor.
		/// </summary>
		static ResourceLoader()
		{
			syncRoot = new java.lang.Object();
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public static void saveDatastore(DataStore ds, string fileName)
		{
			java.io.File f;
			java.io.ObjectOutputStream objoutputstream;
			try
			{
				f = new java.io.File(fileName);
				// FileOutputStream creates or truncates the file; the finally block closes the
				// stream even when writeObject fails.
				objoutputstream = new java.io.ObjectOutputStream(new java.io.FileOutputStream(f));
				try
				{
					objoutputstream.writeObject(ds);
				}
				finally
				{
					objoutputstream.close();
				}
				java.lang.System.@out.println(new java.lang.StringBuffer().append("Data written to: ").append(f.getPath()).toString());
			}
			catch (java.io.IOException ioexception)
			{
				// Any IOException, from opening or from writing, is printed and rethrown as an
				// unchecked IllegalStateException, so callers need no throws clause.
				java.lang.Throwable.instancehelper_printStackTrace(ioexception);
				throw new global::java.lang.IllegalStateException(new java.lang.StringBuffer().append("Unable to write data file: ").append(java.lang.Throwable.instancehelper_toString(ioexception)).toString());
			}
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public static DataStore getDataStore()
		{
			// Holding syncRoot across the load makes concurrent first callers wait instead of
			// reading the shared stream together. If loading throws, dataStore stays null and the
			// next call goes through readDataObject again.
			lock (syncRoot)
			{
				loadDataStore();
				return dataStore;
			}
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		[global::IKVM.Attributes.ThrowsAttribute(new string[] {
			"java.io.StreamCorruptedException", 
			"java.io.IOException"})]
		public virtual java.io.Reader openIntroductionMASS(java.util.Locale l)
		{
			return openIntroduction("coriolis", l);
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		[global::IKVM.Attributes.ThrowsAttribute(new string[] {
			"java.io.StreamCorruptedException", 
			"java.io.IOException"})]
		public virtual java.io.Reader openIntroductionMAG(java.util.Locale l)
		{
			return openIntroduction("magnetic", l);
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		[global::IKVM.Attributes.ThrowsAttribute(new string[] {
			"java.io.StreamCorruptedException", 
			"java.io.IOException"})]
		private java.io.Reader openIntroduction(string family, java.util.Locale locale)
		{
			java.lang.ClassLoader classloader = base.getClass().getClassLoader();
			// Only the language part of the locale counts: family coriolis with a German locale
			// gives coriolis-introduction-de.txt, whatever the country.
			string resourceName = new java.lang.StringBuffer().append(family).append("-introduction-").append(locale.getLanguage()).append(".txt").toString();
			java.io.InputStream inputstream = classloader.getResourceAsStream(resourceName);
			if (inputstream != null)
			{
				java.io.InputStreamReader inputstreamreader = new java.io.InputStreamReader(inputstream, "utf-8");
				return new java.io.BufferedReader(inputstreamreader);
			}
			else
			{
				// A missing resource gives null rather than an exception; the caller must check
				// for null, and otherwise close the reader it gets.
				return null;
			}
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		[global::IKVM.Attributes.ThrowsAttribute(new string[] {
			"java.io.StreamCorruptedException", 
			"java.io.IOException"})]
		private java.io.ObjectInputStream openInput()
		{
			java.lang.ClassLoader classloader = base.getClass().getClassLoader();
			// The resource is looked up through this class's loader; the ObjectInputStream
			// constructor already reads the serialization header, which is where
			// StreamCorruptedException can arise.
			return new java.io.ObjectInputStream(classloader.getResourceAsStream("flowsizing.bin"));
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		private static void readDataObject()
		{
			object obj;
			try
			{
				// The stream is kept in the static field between calls and is opened only when
				// none is held.
				if (@in == null)
				{
					ResourceLoader resourceloader = new ResourceLoader();
					@in = resourceloader.openInput();
				}
				// ClassNotFoundException here means the serialized data names a class this loader
				// cannot find; it is wrapped below in the same way as an I/O failure.
				obj = @in.readObject();
				if (obj is DataStore)
				{
					dataStore = (DataStore) obj;
				}
				else
				{
					throw new global::java.lang.IllegalStateException(new java.lang.StringBuffer().append("Unsupported object type found in data file: ").append(java.lang.Object.instancehelper_getClass(obj)).toString());
				}
				// After the assignment above dataStore is set, so the stream is closed and cleared
				// once the object has been read.
				if (dataStore != null)
				{
					@in.close();
					@in = null;
				}
			}
			catch (java.io.IOException ioexception)
			{
				throw new global::java.lang.IllegalStateException(new java.lang.StringBuffer().append("Unable to retrive data file: ").append(java.lang.Throwable.instancehelper_toString(ioexception)).toString());
			}
			catch (java.lang.ClassNotFoundException classnotfoundexception)
			{
				throw new global::java.lang.IllegalStateException(new java.lang.StringBuffer().append("Unable to retrive data file: ").append(java.lang.Throwable.instancehelper_toString(classnotfoundexception)).toString());
			}
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		private static void loadDataStore()
		{
			// Reads only when nothing is cached; it relies on getDataStore holding syncRoot,
			// because the static fields have no other guard.
			if (dataStore == null)
			{
				readDataObject();
			}
		}
		
		/// <summary>
		/// Set by openInput and cleared once a DataStore has been read from it.
		/// </summary>
		private static java.io.ObjectInputStream @in;
		
		/// <summary>
		/// Cached store; null until the first successful read.
		/// </summary>
		private static DataStore dataStore;
		
		private static object syncRoot;
	}
}
