/*
 * P/Invoke declarations for three kernel32 time-zone functions, marshalled as Unicode; the private
 * constructor keeps the class from being instantiated.
 */
using System.Runtime.InteropServices;

namespace IxmeRel.Util
{
	internal class Win32
	{
		/// <summary>
		/// Returns uint.MaxValue on failure, which Util.GetTimeZoneInformation checks.
		/// </summary>
		[DllImport("Kernel32.dll", CharSet=CharSet.Unicode, EntryPoint="GetTimeZoneInformation")]
		public static extern uint GetTimeZoneInformation (ref TIME_ZONE_INFORMATION timezoneInformation);

		/// <summary>
		/// Both conversions return false on failure; all structures are passed by ref.
		/// </summary>
		[DllImport("Kernel32.dll", CharSet=CharSet.Unicode, EntryPoint="SystemTimeToTzSpecificLocalTime")]
		public static extern bool SystemTimeToTzSpecificLocalTime(ref TIME_ZONE_INFORMATION timezoneInformation, ref SYSTEMTIME universalTime, ref SYSTEMTIME localTime);

		[DllImport("Kernel32.dll", CharSet=CharSet.Unicode, EntryPoint="TzSpecificLocalTimeToSystemTime")]
		public static extern bool TzSpecificLocalTimeToSystemTime(ref TIME_ZONE_INFORMATION timezoneInformation, ref SYSTEMTIME localTime, ref SYSTEMTIME universalTime);

		private Win32()
		{
		}
	}
}
