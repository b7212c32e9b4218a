/*
 * ArrayList subclass whose indexer casts each stored item to SMTimeZone on read.
 */
using System.Collections;

namespace IxmeRel.Util
{
	internal class SMTimeZoneList : System.Collections.ArrayList
	{
		public SMTimeZoneList(int capacity) : base(capacity)
		{
		}

		public SMTimeZone this[int idx]
		{
			get { return (SMTimeZone) base[idx]; }
			set { base[idx] = value; }
		}

	}
}
