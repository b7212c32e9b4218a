using System;
using System.Collections;
using System.Globalization;

namespace IxmeRel.Util
{
	/// <summary>
	/// Orders time zones by Name alone, ignoring case, using the invariant culture, so zones whose
	/// names differ only in case compare equal.
	/// </summary>
	internal class SMTimeZoneComparer : System.Collections.IComparer
	{
		public int Compare(Object xx, Object yy)
		{
			// in unserem fall sind es zullaessigerweise zwei SMTimeZones
			// die ausgewertet werden sollen, d.h. caste die Objekte geeignet
			SMTimeZone x = (SMTimeZone) xx;
			SMTimeZone y = (SMTimeZone) yy;

			// hier wird geprueft, ob die Namen der SMTimeZoneobjekte gleich sind
			int rCmpName = String.Compare(x.Name, y.Name, true, CultureInfo.InvariantCulture);
			if (rCmpName != 0) 
				return rCmpName; 

			return 0;
		}
	}
}
