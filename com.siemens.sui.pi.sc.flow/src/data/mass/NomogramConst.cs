/*
 * Keeps fourteen independent double constants for mass-flow sizing, each with its own setter and
 * getter, with no validation or derived state; MASSDataStore holds one instance and appends its
 * text form after the sensor listing.
 */
using System;
using System.Runtime.CompilerServices;
using IKVM.Attributes;
namespace com.siemens.sui.pi.sc.flow.data.mass
{
    /// <summary>
    /// Plain serializable holder for the nomogram constants; every field defaults to 0.0 until its
    /// setter is called.
    /// </summary>
    [SourceFile(null)]
    [Implements(new string[] { "java.io.Serializable" })]
    public class NomogramConst : java.lang.Object, java.io.Serializable.__Interface
    {
        // Java default serialization writes these fields by name, so renaming or removing one
        // while keeping serialVersionUID makes old data load with that field silently left at 0.0
        // rather than failing.
        private double lMax;
        private double hMax;
        private double lxMax;
        private double hyMax;
        private double l00;
        private double h00;
        private double xMax;
        private double yMax;
        private double x0;
        private double x1;
        private double x2;
        private double x3;
        private double x4;
        private double x5;
        // Changing this value breaks reading of previously serialized instances.
        internal const long serialVersionUID = 1L;

        // Nothing is initialized here, so a constant whose setter was never called reads as 0.0
        // and cannot be told apart from one explicitly set to zero.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public NomogramConst()
        {
        }

        // Setters store the value as given, with no range check, so NaN, infinities and negatives
        // pass through unchanged to the matching getter and to toString.
        public virtual void setLMax(double d)
        {
            lMax = d;
        }

        public virtual double getLMax()
        {
            return lMax;
        }

        public virtual void setHMax(double d)
        {
            hMax = d;
        }

        public virtual double getHMax()
        {
            return hMax;
        }

        public virtual void setLxMax(double d)
        {
            lxMax = d;
        }

        public virtual double getLxMax()
        {
            return lxMax;
        }

        public virtual void setHyMax(double d)
        {
            hyMax = d;
        }

        public virtual double getHyMax()
        {
            return hyMax;
        }

        public virtual void setL00(double d)
        {
            l00 = d;
        }

        public virtual double getL00()
        {
            return l00;
        }

        public virtual void setH00(double d)
        {
            h00 = d;
        }

        public virtual double getH00()
        {
            return h00;
        }

        public virtual void setXMax(double d)
        {
            xMax = d;
        }

        public virtual double getXMax()
        {
            return xMax;
        }

        public virtual void setYMax(double d)
        {
            yMax = d;
        }

        public virtual double getYMax()
        {
            return yMax;
        }

        // The six x fields follow the same pattern as the others: each setter writes only its own
        // field, so calls may come in any order and no setter affects another value.
        public virtual void setX0(double d)
        {
            x0 = d;
        }

        public virtual double getX0()
        {
            return x0;
        }

        public virtual void setX1(double d)
        {
            x1 = d;
        }

        public virtual double getX1()
        {
            return x1;
        }

        public virtual void setX2(double d)
        {
            x2 = d;
        }

        public virtual double getX2()
        {
            return x2;
        }

        public virtual void setX3(double d)
        {
            x3 = d;
        }

        public virtual double getX3()
        {
            return x3;
        }

        public virtual void setX4(double d)
        {
            x4 = d;
        }

        public virtual double getX4()
        {
            return x4;
        }

        public virtual void setX5(double d)
        {
            x5 = d;
        }

        public virtual double getX5()
        {
            return x5;
        }

        // MASSDataStore.toString appends this text after its own newline; the two-space header and
        // four-space value lines line up with that listing's nesting.
        [MethodImpl(MethodImplOptions.NoInlining)]
        public override string toString()
        {
            // Initial capacity 100 is only a hint; the buffer grows as the fourteen lines are
            // appended.
            java.lang.StringBuffer stringBuffer = new java.lang.StringBuffer(100);
            stringBuffer.append("  Nomogram:\n");
            // Each value is written on its own line in field order; the last line has no trailing
            // newline, so callers appending after it must add their own separator.
            stringBuffer.append("    lMax = ").append(lMax).append('\n');
            // Doubles are printed through StringBuffer.append, which uses Java's Double.toString:
            // 0.0 prints as "0.0", and 12000000.0 prints as "1.2E7", since values of at least ten
            // million or below one thousandth switch to scientific notation.
            stringBuffer.append("    hMax = ").append(hMax).append('\n');
            stringBuffer.append("    lxMax = ").append(lxMax).append('\n');
            stringBuffer.append("    hyMax = ").append(hyMax).append('\n');
            stringBuffer.append("    l00 = ").append(l00).append('\n');
            stringBuffer.append("    h00 = ").append(h00).append('\n');
            stringBuffer.append("    xMax = ").append(xMax).append('\n');
            stringBuffer.append("    yMax = ").append(yMax).append('\n');
            stringBuffer.append("    x0 = ").append(x0).append('\n');
            stringBuffer.append("    x1 = ").append(x1).append('\n');
            stringBuffer.append("    x2 = ").append(x2).append('\n');
            stringBuffer.append("    x3 = ").append(x3).append('\n');
            stringBuffer.append("    x4 = ").append(x4).append('\n');
            // The labels are fixed strings written separately from the field names, so renaming a
            // field leaves its printed label unchanged until this text is edited as well.
            stringBuffer.append("    x5 = ").append(x5);
            return stringBuffer.toString();
        }
    }
}
