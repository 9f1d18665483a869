/*
 * A sizing calculator contract. The implementations shown need locales before setParameters, and
 * parameters before getOverview or getDetails.
 */
namespace com.siemens.sui.pi.sc
{
	public interface Calculator
	{
		void setLocale(java.util.Locale inputLocale, java.util.Locale outputLocale);
		void setLocale(java.util.Locale inputLocale, java.util.Locale outputLocale, bool useLocale);
		void setParameters(java.util.Map m);
		void setDatabaseConnection(java.sql.Connection c);
		java.util.Map getOverview();
		java.util.Map getDetails(java.util.Map m);
	}
}
