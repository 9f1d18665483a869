/*
 * Turns user input into a parameter object for a mass flow sizing, and picks a short list of
 * sensors around the preferred one. Subclasses supply the parameter object through
 * constructParameters and read their own extra keys in parseParameters. The map form of
 * setParameters calls parseParameters after it has filled the common flow rate, pressure drop and
 * size fields. Both setParameters forms need the input and output locales set beforehand.
 * getPreferredSensors joins the smaller and larger helpers: each filters a sensor array by
 * compareTo against the preferred sensor, and getEndList or getStartList trims the result to two
 * and sorts it.
 */
namespace com.siemens.sui.pi.sc.flow
{
	[global::IKVM.Attributes.SourceFileAttribute(null)]
	public abstract class AbstractSFIMASSSizing : AbstractSizing
	{
		/// <summary>
		/// Hook for the concrete parameter type; both setParameters forms call it once per call and
		/// fill the object it returns.
		/// </summary>
		protected internal abstract com.siemens.sui.pi.sc.flow.mass.AbstractUserParameters constructParameters();
		
		/// <summary>
		/// Receives the same case-insensitive map that was used for the common keys, so a
		/// subclass's keys also match whatever their case.
		/// </summary>
		protected internal abstract void parseParameters(java.util.Map m);
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public AbstractSFIMASSSizing()
		{
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		private static global::java.util.List getSmallerPreferredSensors(com.siemens.sui.pi.sc.flow.data.mass.Sensor[] all, com.siemens.sui.pi.sc.flow.data.mass.Sensor preferred)
		{
			// Sensors of the preferred sensor's own type are tried first. Only when that type has
			// fewer than two smaller ones are smaller sensors from the whole list used, with the
			// same-type ones moved after them.
			java.util.ArrayList smaller = getSmallerSensors(preferred.getType().getSensors(), preferred);
			// With two or more same-type candidates, only that list is used, and getEndList keeps
			// its last two.
			if (smaller.size() >= 2) {
				return getEndList(smaller);
			}
			// Example: the type has one smaller sensor A and the whole array gives [X, A, Y].
			// Removing and re-adding A yields [X, Y, A], and getEndList keeps [Y, A] before
			// sorting, so the same-type sensor stays in the result.
			java.util.ArrayList all_smaller = getSmallerSensors(all, preferred);
			all_smaller.removeAll(smaller);
			all_smaller.addAll(smaller);
			return getEndList(all_smaller);
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		private static global::java.util.List getLargerPreferredSensors(com.siemens.sui.pi.sc.flow.data.mass.Sensor[] all, com.siemens.sui.pi.sc.flow.data.mass.Sensor preferred)
		{
			java.util.ArrayList larger = getLargerSensors(preferred.getType().getSensors(), preferred);
			// Two or more same-type larger sensors are enough; getStartList then keeps the first
			// two of them in array order.
			if (larger.size() >= 2) {
				return getStartList(larger);
			}
			java.util.ArrayList all_larger = getLargerSensors(all, preferred);
			// Same-type ones already in the list keep their place; only the others are appended.
			larger.removeAll(all_larger);
			all_larger.addAll(larger);
			return getStartList(all_larger);
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		private static global::java.util.ArrayList getLargerSensors(com.siemens.sui.pi.sc.flow.data.mass.Sensor[] all, com.siemens.sui.pi.sc.flow.data.mass.Sensor preferred)
		{
			java.util.ArrayList larger = new java.util.ArrayList(2);
			for (int i = 0; i < all.Length; i++)
				
			{
				// Strictly greater only, so the preferred sensor and any sensor comparing equal to
				// it are left out; the result keeps the array's order.
				if (all[i].compareTo(preferred) > 0) {
					larger.add(all[i]);
				}
			}
			return larger;
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		private static global::java.util.List getStartList(global::java.util.List larger)
		{
			// Takes at most the first two entries: with [C, B, D] it keeps [C, B], and sorting
			// puts them in compareTo order. subList is a view, so the sort reorders the head of
			// the list passed in, and the view is what is returned.
			larger = larger.subList(0, larger.size() <= 2 ? larger.size() : 2);
			java.util.Collections.sort(larger);
			return larger;
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		private static global::java.util.ArrayList getSmallerSensors(com.siemens.sui.pi.sc.flow.data.mass.Sensor[] all, com.siemens.sui.pi.sc.flow.data.mass.Sensor preferred)
		{
			java.util.ArrayList smaller = new java.util.ArrayList(2);
			for (int i = 0; i < all.Length; i++)
				
			{
				// Strictly smaller only; the preferred sensor and sensors comparing equal to it
				// are excluded.
				if (all[i].compareTo(preferred) < 0) {
					smaller.add(all[i]);
				}
			}
			return smaller;
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		private static global::java.util.List getEndList(global::java.util.List smaller)
		{
			// Keeps the last two entries, or the whole list when it has two or fewer: with five
			// entries the range is 3 to 5.
			smaller = smaller.subList(smaller.size() <= 2 ? 0 : smaller.size() - 2, smaller.size());
			java.util.Collections.sort(smaller);
			return smaller;
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		public override void setParameters(java.util.Map m)
		{
			// inputLocale and outputLocale are inherited fields; the message tells the caller to
			// set them through setLocale before passing any parameters.
			if (inputLocale == null || outputLocale == null) {
				throw new global::java.lang.IllegalStateException("Missing locale. Call setLocale first.");
			}
			// Copying into a TreeMap ordered by CASE_INSENSITIVE_ORDER lets keys match whatever
			// their case. If the input holds two keys that differ only in case, the one copied
			// last overwrites the other.
			global::java.util.TreeMap treemap = new java.util.TreeMap(global::java.lang.String.CASE_INSENSITIVE_ORDER);
			treemap.putAll(m);
			com.siemens.sui.pi.sc.flow.mass.AbstractUserParameters abstractuserparameters = constructParameters();
			// A key absent from the map yields null from get, and the setter receives that null as
			// it is.
			abstractuserparameters.setUserMinFlowrate(treemap.get("MGWK_7MF1002_FLRAMIN"));
			abstractuserparameters.setUserMaxFlowrate(treemap.get("MGWK_7MF1002_FLRAMAX"));
			abstractuserparameters.setFlowrateUnit(treemap.get("MGWK_7MF1002_FLRAUNIT"));
			abstractuserparameters.setUserMaxPressureDrop(treemap.get("MGWK_7MF1002_PREDROPMAX"));
			abstractuserparameters.setMaxPressureDropUnit(treemap.get("MGWK_7MF1002_PREDROPUNIT"));
			abstractuserparameters.setPreferredSizeID(treemap.get("MGWK_7MF1002_SENSSIZE"));
			// Called after the common fields are set and before both checks below.
			parseParameters(treemap);
			// Completeness is checked before validity, so a missing value is reported with the
			// names from getMissingParams rather than as a flow rate error.
			if (!abstractuserparameters.isComplete()) {
				throw new global::java.lang.IllegalArgumentException(new java.lang.StringBuffer().append("Missing parameters from input").append(abstractuserparameters.getMissingParams()).toString());
			}
			if (!abstractuserparameters.isValid()) {
				// The error text comes localized from lang under the key
				// input_Error_MaxMinFlowrate.
				throw new global::java.lang.IllegalArgumentException(lang.@get("input_Error_MaxMinFlowrate"));
			}
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		protected internal virtual void setParameters(string minFlowrate, string maxFlowrate, com.siemens.sui.pi.sc.flow.data.Unit flowrateUnit, string maxPressureDrop, com.siemens.sui.pi.sc.flow.data.Unit maxPressureDropUnit, com.siemens.sui.pi.sc.flow.data.mass.Sensor s)
		{
			// Typed counterpart of the map form: units and the preferred Sensor are passed as
			// objects, parseParameters is not called, and neither completeness nor validity is
			// checked here.
			if (inputLocale == null || outputLocale == null) {
				throw new global::java.lang.IllegalStateException("Missing locale. Call setLocale first.");
			}
			com.siemens.sui.pi.sc.flow.mass.AbstractUserParameters abstractuserparameters = constructParameters();
			abstractuserparameters.setUserMinFlowrate(minFlowrate);
			abstractuserparameters.setUserMaxFlowrate(maxFlowrate);
			abstractuserparameters.setFlowrateUnit(flowrateUnit);
			abstractuserparameters.setUserMaxPressureDrop(maxPressureDrop);
			abstractuserparameters.setMaxPressureDropUnit(maxPressureDropUnit);
			abstractuserparameters.setPreferredSensor(s);
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		[global::IKVM.Attributes.ThrowsAttribute(new string[] {
			"java.io.StreamCorruptedException", 
			"java.io.IOException"})]
		protected internal override java.io.Reader getIntroductionReader()
		{
			// Opens the coriolis introduction text for the output locale's language;
			// ResourceLoader returns null when no such resource exists.
			return new com.siemens.sui.pi.sc.flow.data.ResourceLoader().openIntroductionMASS(outputLocale);
		}
		
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.NoInlining)]
		protected internal virtual com.siemens.sui.pi.sc.flow.data.mass.Sensor[] getPreferredSensors(com.siemens.sui.pi.sc.flow.data.mass.Sensor[] sarr, com.siemens.sui.pi.sc.flow.data.mass.Sensor s)
		{
			// Capacity 5 fits the largest result: up to two smaller sensors, the preferred one,
			// and up to two larger ones.
			java.util.ArrayList preferredsensors = new java.util.ArrayList(5);
			preferredsensors.addAll(getSmallerPreferredSensors(sarr, s));
			preferredsensors.add(s);
			preferredsensors.addAll(getLargerPreferredSensors(sarr, s));
			// The result is ordered smaller, preferred, larger. With two of each it holds five
			// sensors; with no smaller ones it holds only the preferred sensor and the larger
			// ones.
			return (com.siemens.sui.pi.sc.flow.data.mass.Sensor[]) preferredsensors.toArray(new com.siemens.sui.pi.sc.flow.data.mass.Sensor[0]);
		}
	}
}
