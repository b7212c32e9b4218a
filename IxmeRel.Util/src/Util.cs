/*
 * Windows time-zone helpers. The OS checks choose between the NT and older registry paths, and
 * GetTimeZones lists zone keys with the NT suffix removed. GetTimeZoneInformation turns a name
 * from that list, or the words UTC or Current, into a TIME_ZONE_INFORMATION from fixed values, a
 * kernel32 call or a registry TZI record. ShortenTimeZoneName pads or cuts a name to a fixed
 * column width.
 */
using System;
using Microsoft.Win32;
using System.Diagnostics;
using System.Globalization;

namespace IxmeRel.Util
{
	internal class Util
	{
		private Util()
		{
		}

		/// <summary>
		/// ConditionalAttribute drops every call to Eval unless the calling code is built with the
		/// EVAL symbol.
		/// </summary>
		[Conditional ("EVAL")]
		public static void Eval()
		{
		}

		public static void AssertImpossible()
		{
			// Always fails, so Trace listeners report the assertion wherever this is reached.
			Trace.Assert(false);
		}

		public static bool IsWinNT()
		{
			// nt oder 2k
			if (Environment.OSVersion.Platform == PlatformID.Win32NT) 
			{
				return true;
			}

			return false;
		}

		public static bool IsWinXP()
		{
			// Accepts 5.1 and any later version, including those whose minor number is 0.
			if (Environment.OSVersion.Platform == PlatformID.Win32NT 
				&& (Environment.OSVersion.Version.Major > 5
				|| (Environment.OSVersion.Version.Major == 5 && Environment.OSVersion.Version.Minor >= 1)))
			{
				return true;
			}

			return false;
		}

		public static string[] GetTimeZones()
		{
			// NT-family systems keep the zone list under "Windows NT", others under "Windows".
			string s = @"SOFTWARE\Microsoft\Windows" + (IsWinNT() ? " NT" : "") + @"\CurrentVersion\Time Zones";
			RegistryKey regkey = Registry.LocalMachine.OpenSubKey(s);
			if(null == regkey)
			{
				return new string[0];
			}

			string[] zl = regkey.GetSubKeyNames();
			regkey.Close();

			if (IsWinNT())
			{
				for (int i=0; i<zl.Length; i++)
				{
					// A key named exactly " Standard Time" gives n = 0 and stays whole; "W. Europe
					// Standard Time" becomes "W. Europe".
					int n = zl[i].Length-" Standard Time".Length;
					if (n > 0 && zl[i].Substring(n) == " Standard Time")
					{
						zl[i] = zl[i].Substring(0, n);
					}
				}
			}

			return zl;
		}

		public static bool GetTimeZoneInformation(string tzname, out TIME_ZONE_INFORMATION tzi)
		{
			// Assigned first because the out parameter must be set on every return path, failures
			// included.
			tzi = new TIME_ZONE_INFORMATION();

			if(null == tzname)
			{
				return false;
			}

			if(  0 == String.Compare(tzname, "UTC", true, CultureInfo.InvariantCulture))
			{
				// Universal Coordinated Time
				tzi.Bias = 0;

				tzi.StandardName = "Universal Coordinated Time";
				tzi.StandardDate = new SYSTEMTIME (); 
				tzi.StandardBias = 0;

				tzi.DaylightName = "Universal Coordinated Time";
				tzi.DaylightDate = new SYSTEMTIME ();
				tzi.DaylightBias = 0;
			}
			else if(0 == String.Compare(tzname, "Current", true, CultureInfo.InvariantCulture))
			{
				uint w32return = Win32.GetTimeZoneInformation (ref tzi);
				// uint.MaxValue is TIME_ZONE_ID_INVALID, the failure code of the kernel32 call.
				if (uint.MaxValue == w32return)
				{
					return false;
				}
			}
			else
			{
				string s = @"SOFTWARE\Microsoft\Windows" + (IsWinNT() ? " NT" : "") + @"\CurrentVersion\Time Zones\" + tzname;
				// Appends the suffix that GetTimeZones stripped, unless the caller already passed
				// the full key name; falls back to the name as given if no such key exists.
				RegistryKey regkey = null;
				if (IsWinNT() && -1 == tzname.IndexOf(" Standard Time"))
				{
					regkey = Registry.LocalMachine.OpenSubKey(s + " Standard Time");
				}

				if (null == regkey)
				{
					regkey = Registry.LocalMachine.OpenSubKey(s);
				}
				if(null == regkey)
				{
					return false;
				}

				byte[] tzb = (byte[]) regkey.GetValue("TZI", new byte[0]);
				// A TZI value holds three 32-bit biases followed by two 16-byte SYSTEMTIME
				// records; a shorter or missing value leaves biases and dates at zero but still
				// returns true with the names below.
				if(44 <= tzb.Length)
				{
					tzi.Bias = BitConverter.ToInt32(tzb,  0);
					tzi.StandardBias = BitConverter.ToInt32(tzb,  4);
					tzi.DaylightBias = BitConverter.ToInt32(tzb,  8);
					tzi.StandardDate.wYear         = BitConverter.ToInt16(tzb, 12);
					tzi.StandardDate.wMonth        = BitConverter.ToInt16(tzb, 14);
					tzi.StandardDate.wDayOfWeek    = BitConverter.ToInt16(tzb, 16);
					tzi.StandardDate.wDay          = BitConverter.ToInt16(tzb, 18);
					tzi.StandardDate.wHour         = BitConverter.ToInt16(tzb, 20);
					tzi.StandardDate.wMinute       = BitConverter.ToInt16(tzb, 22);
					tzi.StandardDate.wSecond       = BitConverter.ToInt16(tzb, 24);
					tzi.StandardDate.wMillisecond  = BitConverter.ToInt16(tzb, 26);
					tzi.DaylightDate.wYear         = BitConverter.ToInt16(tzb, 28);
					tzi.DaylightDate.wMonth        = BitConverter.ToInt16(tzb, 30);
					tzi.DaylightDate.wDayOfWeek    = BitConverter.ToInt16(tzb, 32);
					tzi.DaylightDate.wDay          = BitConverter.ToInt16(tzb, 34);
					tzi.DaylightDate.wHour         = BitConverter.ToInt16(tzb, 36);
					tzi.DaylightDate.wMinute       = BitConverter.ToInt16(tzb, 38);
					tzi.DaylightDate.wSecond       = BitConverter.ToInt16(tzb, 40);
					tzi.DaylightDate.wMillisecond  = BitConverter.ToInt16(tzb, 42);
				}
			
				// Missing name values fall back to these placeholder names.
				tzi.StandardName = (string) regkey.GetValue("Std", "Unknown Standard Time");
				tzi.DaylightName = (string) regkey.GetValue("Dlt", "Unknown Daylight Time");

				regkey.Close();
			}

			return true;
		}

		public static string ShortenTimeZoneName(string s, int max)
		{
			if (s.Length > max)
			{
				// Spaces become hyphens only when cutting; "Pacific Standard Time" with max 10
				// becomes "Pacific-S.", and max must be at least 1 for this Substring.
				s = s.Replace(' ', '-').Substring(0, max-1) + ".";
			}

			// Pads shorter names with spaces, so the result is always max characters wide.
			return String.Format("{0}{1}", s, new string (' ', max - s.Length));
		}
	}
}
