using System;
using System.Globalization;
using System.Collections;


namespace IxmeRel.Util
{
	#region SMTimeZone
	
	/// <summary>
	/// Current Time zone description.
	/// </summary>
	[Serializable()]
	
	public class SMTimeZone 
	{
		private static SMTimeZoneList mtzs;		// All time zones
		private string name;					// Name by constructor
		private TIME_ZONE_INFORMATION tzi;		// Native Microsoft TZ info block
		
		/// <summary>
		/// The static constructor initializes the timezone table.
		/// </summary>
		static SMTimeZone()
		{			
			// Index 0 must be UTC and index 1 the current zone; UtcTimeZone, CurrentTimeZone and
			// the name lookups read those fixed positions.
			mtzs = new SMTimeZoneList(100);

			// Read Timezone information from OS and fill database.
			// UTC comes first, then the Current time zone.

			// First the UTC:
			// Build and remember a new Timezone object.
			SMTimeZone utctz = new SMTimeZone("UTC");
			if (Util.GetTimeZoneInformation(utctz.Name, out utctz.tzi))
			{
				mtzs.Add(utctz);
			}
			else 
			{
				Util.AssertImpossible();
			}

			// And the Current:
			// Build and remember a new Timezone object.
			SMTimeZone curtz = new SMTimeZone("Current");
			if (Util.GetTimeZoneInformation(curtz.Name, out curtz.tzi))
			{
				mtzs.Add(curtz);
			}
			else 
			{
				// An exception here escapes the static constructor, so the first use of the type
				// fails with a TypeInitializationException.
				throw new ArgumentException("Current timezone not found.");
			}

			// And then the rest sorted.
			// Query the OS for a list of all time zone names.
			string[] tzids = Util.GetTimeZones();
			foreach (string tzid in tzids)
			{
				// Build and remember a new Timezone object.
				SMTimeZone tz = new SMTimeZone(tzid);
				// OS names whose information cannot be read are skipped, not reported.
				if (Util.GetTimeZoneInformation(tz.Name, out tz.tzi))
				{
					mtzs.Add(tz);
				}
			}

			// Sort the fetched rules (but not the first two timezones) for binary search.
			mtzs.Sort(2, mtzs.Count-2, ((IComparer)new SMTimeZoneComparer()));
		}
		
		public string ToStringRaw()
		{
			// Bias gives UTC minus local time in minutes, so the shown offset is its negation. For
			// example, Bias -90 gives "UTC+01:30", followed by "*" if the zone has daylight
			// changes and "=" if not.
			return string.Format
				("UTC{0}{1:d2}:{2:d2}{3}{4}", 
				(-tzi.Bias) >= 0 ? "+" : "-",
				Math.Abs((-tzi.Bias)) / 60,
				Math.Abs((-tzi.Bias)) % 60,
				HasDaylightChanges() ? "*" : "=",
				Util.ShortenTimeZoneName(this.name, 8));
		}


		private static SMTimeZone CheckAndThrowTZ(string sParamName, string tzname)
		{
			// Get index 
			int idx;

			if (tzname == null)
			{
				throw new ArgumentNullException(sParamName);
			}
			else 		
				if (String.Compare(tzname,
				"UTC", true, System.Globalization.CultureInfo.InvariantCulture) == 0)
			{
				idx = 0;
			}
			else 
				if (String.Compare(tzname,
				"Current", true, System.Globalization.CultureInfo.InvariantCulture) == 0)
			{
				idx = 1;
			}
			else 
			{
				// The probe carries only the name and serves as the search key.
				SMTimeZone tz = new SMTimeZone(tzname);

				// The search runs over the whole list but is limited to the sorted part, so a hit
				// is always 2 or more and a miss is negative.
				idx = mtzs.BinarySearch(2, mtzs.Count-2, 
					tz, ((IComparer)new SMTimeZoneComparer()));
					
				if (idx < 0)
				{
					string s = string.Format("Argument {0} must be a valid timezone.", sParamName);
					
					throw new ArgumentOutOfRangeException(sParamName, tzname, s);
				}
			}

			return mtzs[idx];
		}


		/// <summary>
		/// Lookup Timezone by name.
		/// </summary>
		/// <param name="tzname">A valid Windows OS TimeZone name. (Use UTC, and Current for common UTC and user display)</param>
		/// <returns>Timezone Object</returns>
		public static SMTimeZone GetTimeZone(string tzname)
		{
			return CheckAndThrowTZ("tzname", tzname);
		}
		
		/// <summary>
		/// Returns list of all timezones that are in the databse.
		/// </summary>
		/// <returns>array of timezone names</returns>
		public static string[] GetTimeZones()
		{
			string[] names;

			// UTC and Current are left out, so the result holds only the sorted zones.
			names = new string[mtzs.Count -2];

			for (int i = 2; i < mtzs.Count; i++)
			{
				names[i-2] = mtzs[i].name;
			}

			return names;
		}
		
		/// <summary>
		/// Timezone Name
		/// </summary>
		public string Name
		{
			get { return name; }
		}

		/// <summary>
		/// Windows OS Timezone information 
		/// </summary>
		public TIME_ZONE_INFORMATION TimeZoneInformation
		{
			get { return tzi; }
		}
		
		/// <summary>
		/// Has daylight saving time changes.
		/// </summary>
		public bool HasDaylightChanges()
		{
			// A zero month in either transition date means the zone has no daylight saving time.
			if (!(tzi.DaylightDate.wMonth == 0 || tzi.StandardDate.wMonth == 0))
			{
				return true;
			}
			else
			{
				return false;
			}
		}

		/// <summary>
		/// Adds a new user-defined TimeZone.
		/// </summary>
		public static void AddTimeZone(string tzname, TIME_ZONE_INFORMATION timeZoneInformation)
		{
			if (tzname == null)
			{
				throw new ArgumentNullException("tzname");
			}
			else if (String.Compare(tzname, "UTC", true, System.Globalization.CultureInfo.InvariantCulture) == 0)
			{
                throw new ArgumentException("UTC and Current timezone can not be added or removed.");
			}
			else if (String.Compare(tzname, "Current", true, System.Globalization.CultureInfo.InvariantCulture) == 0)
			{
                throw new ArgumentException("UTC and Current timezone can not be added or removed.");
			}

			SMTimeZone tz = new SMTimeZone(tzname);

			// Test if exists.
			int idx = mtzs.BinarySearch(2, mtzs.Count-2, 
				tz, ((IComparer)new SMTimeZoneComparer()));

			// The search starts at 2, so only a hit of 2 or more is a real match.
			if (idx >= 2)
			{
				// Yes it exists.
				throw new ArgumentException("Timezone " + tzname + " exists already.");
			}
			
			if (idx >= 0)
			{
				// Just to be shure...
				Util.AssertImpossible();
				return;
			}
			
			tz.tzi = timeZoneInformation;
			mtzs.Add(tz);

			// The list is sorted again after the append so that later binary searches stay valid.
			mtzs.Sort(2, mtzs.Count-2, ((IComparer)new SMTimeZoneComparer()));
		}

		/// <summary>
		/// Removes a timezone from the database.
		/// </summary>
		public static void RemoveTimeZone(string tzname)
		{
			if (tzname == null)
			{
				throw new ArgumentNullException("tzname");
			}
			else if (String.Compare(tzname, "UTC", true, System.Globalization.CultureInfo.InvariantCulture) == 0)
			{
                throw new ArgumentException("UTC and Current timezone can not be added or removed.");
			}
			else if (String.Compare(tzname, "Current", true, System.Globalization.CultureInfo.InvariantCulture) == 0)
			{
                throw new ArgumentException("UTC and Current timezone can not be added or removed.");
			}

			SMTimeZone tz = new SMTimeZone(tzname);

			// Test if exists.
			int idx = mtzs.BinarySearch(2, mtzs.Count-2, 
				tz, ((IComparer)new SMTimeZoneComparer()));

			// Removing an entry leaves the rest in order, so no sort is needed.
			if (idx >= 2)
			{
				// Yes it exists. Remove it.
				mtzs.RemoveAt(idx);
				return;
			}
			
			if (idx >= 0)
			{
				// Just to be shure...
				Util.AssertImpossible();
				return;
			}

			// Just do nothing (by design)
		}

		/// <summary>
		/// Private constructor only for internal use.
		/// </summary>
		private SMTimeZone(string tzname)
		{
			name = tzname;
		}
		
		/// <summary>
		/// Special UTC No Daylight savings time zone.
		/// </summary>
		public static SMTimeZone UtcTimeZone
		{
			get {return mtzs[0];}
		}
		
		/// <summary>
		/// Special Current Daylight Zone
		/// </summary>
		public static SMTimeZone CurrentTimeZone
		{
			get {return mtzs[1];}
		}
		
		/// <summary>
		/// Name of daylight saving time (Sommerzeit) Timezone
		/// or "" if not used.
		/// </summary>
		public string DaylightName
		{
			get
			{
				if (!(tzi.DaylightDate.wMonth == 0 || tzi.StandardDate.wMonth == 0))
				{
					return tzi.DaylightName;
				}
				else
				{
					return "";
				}
			}
		}
		
		/// <summary>
		/// Name of standard Timezone (winter).
		/// </summary>
		public string StandardName
		{
			get {return tzi.StandardName;}
		}
		
		/// <summary>
		/// Get daylight saving time values.
		/// </summary>
		/// <param name="year">Year to calculate data for.</param>
		/// <param name="start">Datetime of daylight saving time beginn</param>
		/// <param name="end"> Datetime of daylight saving time end</param>
		/// <param name="delta">Time change runs this amount of time.</param>
		/// <returns>True if the timezone has daylight saving time, otherwise false</returns>
		public bool GetDaylightChanges 
			(int year, out SMDateTime start, out SMDateTime end, out SMTimeSpan delta)
		{
			if (!(tzi.DaylightDate.wMonth == 0 || tzi.StandardDate.wMonth == 0))
			{
				// Dates are built in the UTC zone. wDay selects the occurrence of wDayOfWeek
				// within the month, and adding Bias shifts the local transition time to UTC. For
				// example, 02:00 with Bias -60 gives 01:00.
				start	= 
					new SMDateTime(mtzs[0], year, (int)tzi.DaylightDate.wMonth, 1).
						SetDayOfWeekInMonth((int)tzi.DaylightDate.wDay, (DayOfWeek)tzi.DaylightDate.wDayOfWeek).
						SetTimeOfDay((int)tzi.DaylightDate.wHour, (int)tzi.DaylightDate.wMinute, 0).
						AddMinutes(tzi.Bias);
				
				end		= 
					new SMDateTime(mtzs[0], year, (int)tzi.StandardDate.wMonth,  1).
						SetDayOfWeekInMonth((int)tzi.StandardDate.wDay, (DayOfWeek)tzi.StandardDate.wDayOfWeek).
						SetTimeOfDay((int)tzi.StandardDate.wHour, (int)tzi.StandardDate.wMinute, 0).
						AddMinutes(tzi.Bias + tzi.DaylightBias);
				
				// DaylightBias is negated so that the usual negative bias for a forward change
				// yields a positive shift.
				delta = new SMTimeSpan(0,0, -tzi.DaylightBias, 0);
				return true;
			}
			else
			{
				start = SMDateTime.Init;
				end = SMDateTime.Init;
				delta = SMTimeSpan.Zero;
				return false;
			}
		}
	}

	#endregion
}
