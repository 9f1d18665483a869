/*
 * Builds one display row of formatted result strings: flowrate, velocity and a "±" maximum error,
 * plus flags marking velocity and error as out of bounds. The five-value constructor converts and
 * formats raw numbers through the user parameters' units and number handler. The six-value
 * constructor runs it first and then sets the velocity flag, and the string constructor takes
 * values already formatted.
 */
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
		public DetailItem(UserParameters up, double flowrate, double velocity, double velocityOptimized, java.lang.Double error)
		{
			NumberHandler numberHandler = up.getNumberHandler();
			// Flowrate shows whole numbers unless the user range is narrow or starts low; min 5,
			// max 100 gives 2 digits (min below 10), min 20, max 60 gives 2 (span 40 under 50),
			// and min 20, max 200 gives 0.
			int fractionDigits = 0;
			if (up.getUserMaxFlowrate() - up.getUserMinFlowrate() < 50.0)
			{
				fractionDigits = 2;
			}
			if (up.getUserMinFlowrate() < 10.0)
			{
				fractionDigits = 2;
			}
			// Values are converted into the user's chosen units before formatting, and velocity
			// always shows 2 digits.
			setFlowrate(numberHandler.format(up.getFlowrateUnit().convertTo(flowrate), fractionDigits));
			setVelocity(numberHandler.format(up.getVelocityUnit().convertTo(velocity), 2));
			// Left false here; only the six-value constructor sets it from a bound check.
			setVelocityOutOfBounds(false);
			// A missing error shows as empty text and is flagged out of bounds.
			if (error == null)
			{
				setMaxError(string.Empty);
				setMaxErrorOutOfBounds(true);
			}
			else
			{
				setMaxError(new java.lang.StringBuffer().append("± ").append(numberHandler.format(error.doubleValue(), 2))
					.toString());
				setMaxErrorOutOfBounds(false);
				// With no minimum accuracy the error is never flagged; otherwise an error of 0.6
				// against 0.5 is flagged, but 0.5 against 0.5 is not.
				if (up.getMinAccuracy() != null)
				{
					setMaxErrorOutOfBounds(error.doubleValue() > up.getMinAccuracy().doubleValue());
				}
			}
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		public DetailItem(UserParameters up, double flowrate, double velocity, double velocityOptimized, double maxVelocity, java.lang.Double error)
			: this(up, flowrate, velocity, velocityOptimized, error)
		{
			// Runs after the base constructor and replaces its false; the unconverted velocity is
			// checked against the SI maximum only when one is set.
			setVelocityOutOfBounds(velocityOptimized > maxVelocity);
			// With maxVelocity 10 and velocityOptimized 8, the flag turns true only if velocity
			// exceeds the SI maximum, say 12 against 11.
			if (up.getSIMaxVelocity() != null)
			{
				setVelocityOutOfBounds(velocityOptimized > maxVelocity || velocity > up.getSIMaxVelocity().doubleValue());
			}
		}

		/// <summary>
		/// Stores the given strings and flags as they are, without conversion or checks.
		/// </summary>
		[MethodImpl(MethodImplOptions.NoInlining)]
		public DetailItem(string flowrate, string velocity, bool velocityOutOfBounds, string maxError, bool maxErrorOutOfBounds)
		{
			this.flowrate = flowrate;
			this.velocity = velocity;
			this.velocityOutOfBounds = velocityOutOfBounds;
			this.maxError = maxError;
			this.maxErrorOutOfBounds = maxErrorOutOfBounds;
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
