using System;
using System.Runtime.CompilerServices;

namespace com.siemens.sui.pi.sc.flow.mag.result
{
	public class DetailItem : java.lang.Object
	{
		private string flowrate;

		private string velocity;

		private bool velocityOutOfBounds;

		private string maxError;

		private bool maxErrorOutOfBounds;

		[MethodImpl(MethodImplOptions.NoInlining)]
		public DetailItem(UserParameters up, double d1, double d2, double d3, java.lang.Double d4)
		{
			NumberHandler numberHandler = up.getNumberHandler();
			int num = 0;
			// Two decimals for a range under 50 or a minimum under 10; otherwise 0 is passed as
			// the digit count.
			if (up.getUserMaxFlowrate() - up.getUserMinFlowrate() < 50.0)
			{
				num = 2;
			}
			if (up.getUserMinFlowrate() < 10.0)
			{
				num = 2;
			}
			setFlowrate(numberHandler.format(up.getFlowrateUnit().convertTo(d1), num));
			setVelocity(numberHandler.format(up.getVelocityUnit().convertTo(d2), 2));
			setVelocityOutOfBounds(false);
			// A missing error value is shown blank and always flagged out of bounds.
			if (d4 == null)
			{
				setMaxError(string.Empty);
				setMaxErrorOutOfBounds(true);
			}
			else
			{
				setMaxError(new java.lang.StringBuffer().append("± ").append(numberHandler.format(d4.doubleValue(), 2))
					.toString());
				setMaxErrorOutOfBounds(false);
				// Without a minimum accuracy, a known error value is never flagged.
				if (up.getMinAccuracy() != null)
				{
					setMaxErrorOutOfBounds(d4.doubleValue() > up.getMinAccuracy().doubleValue());
				}
			}
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public DetailItem(UserParameters up, double d1, double d2, double d3, double d4, java.lang.Double d5)
			: this(up, d1, d2, d3, d5)
		{
			// Runs after the base constructor and replaces its false; the unconverted d2 is
			// checked against the SI maximum only when one is set.
			setVelocityOutOfBounds(d3 > d4);
			if (up.getSIMaxVelocity() != null)
			{
				setVelocityOutOfBounds(d3 > d4 || d2 > up.getSIMaxVelocity().doubleValue());
			}
		}

		/// <summary>
		/// Takes already formatted values as given, with no conversion or bound checks.
		/// </summary>
		[MethodImpl(MethodImplOptions.NoInlining)]
		public DetailItem(string str1, string str2, bool b1, string str3, bool b2)
		{
			flowrate = str1;
			velocity = str2;
			velocityOutOfBounds = b1;
			maxError = str3;
			maxErrorOutOfBounds = b2;
		}

		private void setVelocityOutOfBounds(bool velocityOutOfBounds)
		{
			this.velocityOutOfBounds = velocityOutOfBounds;
		}

		private void setFlowrate(string flowrate)
		{
			this.flowrate = flowrate;
		}

		private void setVelocity(string velocity)
		{
			this.velocity = velocity;
		}

		private void setMaxError(string maxError)
		{
			this.maxError = maxError;
		}

		private void setMaxErrorOutOfBounds(bool maxErrorOutOfBounds)
		{
			this.maxErrorOutOfBounds = maxErrorOutOfBounds;
		}

		public virtual string getFlowrate()
		{
			return flowrate;
		}

		public virtual string getVelocity()
		{
			return velocity;
		}

		public virtual bool isVelocityOutOfBounds()
		{
			return velocityOutOfBounds;
		}

		public virtual string getMaxError()
		{
			return maxError;
		}

		public virtual bool isMaxErrorOutOfBounds()
		{
			return maxErrorOutOfBounds;
		}
	}
}
