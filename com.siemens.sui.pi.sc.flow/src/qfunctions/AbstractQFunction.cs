/*
 * Abstract QFunction base whose subclasses supply get(i); it adds no fields or behaviour of its
 * own.
 */
using System;
using System.Runtime.CompilerServices;
using IKVM.Attributes;

namespace com.siemens.sui.pi.sc.flow.qfunctions
{
	internal abstract class AbstractQFunction : java.lang.Object, QFunction
	{
		[HideFromReflection]
		public abstract double get(int i);

		[MethodImpl(MethodImplOptions.NoInlining)]
		internal AbstractQFunction()
		{
		}
	}
}
