/*
 * Wraps a TimeSpan that counts 100-nanosecond ticks, and adds decimal totals, a sub-millisecond
 * component and a fixed-width text form. Every arithmetic member delegates to TimeSpan and wraps
 * the resulting ticks again, so range and overflow rules are those of TimeSpan. The explicit
 * conversions and FromTimeSpan/ToTimeSpan move between the two types through the tick count
 * without loss.
 */
using System;

namespace IxmeRel.Util
{
	[Serializable]
	public struct SMTimeSpan : System.IComparable
	{
		public const long TicksPerDay = TimeSpan.TicksPerDay;
		public const long TicksPerHour = TimeSpan.TicksPerHour;
		public const long TicksPerMillisecond = TimeSpan.TicksPerMillisecond;
		public const long TicksPerMinute = TimeSpan.TicksPerMinute;
		public const long TicksPerSecond = TimeSpan.TicksPerSecond;

		/// <summary>
		/// Sole state, set only by the constructors; the default struct value therefore equals
		/// Zero.
		/// </summary>
		private TimeSpan mts;

		public static readonly SMTimeSpan MaxValue;
		public static readonly SMTimeSpan MinValue;
		public static readonly SMTimeSpan Zero;

		public string ToStringRaw()
		{

			// Components of a negative TimeSpan are negative, so each is printed as an absolute
			// value after a single leading sign; minus one day, two hours and three milliseconds
			// prints as -00000001.02:00:00.0030000, the last field being the 30000 ticks left
			// after whole seconds.
			return String.Format("{0}{1:d8}.{2:d2}:{3:d2}:{4:d2}.{5:d7}",
										mts.Ticks >= 0 ? "+" : "-",
										Math.Abs(Days),
										Math.Abs(Hours),
										Math.Abs(Minutes),
										Math.Abs(Seconds),
										Math.Abs(SMMath.Rem(mts.Ticks, TicksPerSecond))
										);
		}
		
		public static explicit operator TimeSpan(SMTimeSpan ts)
		{
			return ts.mts;
		}

		public TimeSpan ToTimeSpan()
		{
			return mts;
		}

		public static explicit operator SMTimeSpan(TimeSpan ts)
		{
			return new SMTimeSpan(ts.Ticks);
		}

		public static SMTimeSpan FromTimeSpan(TimeSpan ts)
		{
			return new SMTimeSpan(ts.Ticks);
		}
		
		public SMTimeSpan(int days, int hours, int minutes, int seconds)
		{
			mts = new TimeSpan(days, hours, minutes, seconds);
		}

		public SMTimeSpan(int days, int hours, int minutes, int seconds, int milliseconds)
		{
			mts = new TimeSpan(days, hours, minutes, seconds, milliseconds);
		}

		public SMTimeSpan(int hours, int minutes, int seconds)
		{
			mts = new TimeSpan(hours, minutes, seconds);
		}

		public SMTimeSpan(long ticks)
		{
			mts = new TimeSpan(ticks);
		}
		
		public SMTimeSpan(int days, int hours, int minutes, int seconds, int milliseconds, int nano100s)
		{
			// Sub-millisecond ticks are added after the millisecond constructor builds its span,
			// so nano100s may be any int, including negative values or values above 9999.
			mts = new TimeSpan(new TimeSpan(days, hours, minutes, seconds, milliseconds).Ticks + nano100s);
		}

		public int Days
		{
			get
			{
				return mts.Days;
			}
		}
		
		public int Hours
		{
			get
			{
				return mts.Hours;
			}
		}
		
		public int Milliseconds
		{
			get
			{
				return mts.Milliseconds;
			}
		}
		
		public int Minutes
		{
			get
			{
				return mts.Minutes;
			}
		}
		
		public int Seconds
		{
			get
			{
				return mts.Seconds;
			}
		}
		
		public long Ticks
		{
			get
			{
				return mts.Ticks;
			}
		}

		public int Nano100s
		{
			get
			{
				// Ticks left after whole milliseconds, between -9999 and 9999 with the sign of the
				// span; 12345678 ticks give 5678.
				return (int) SMMath.Rem(mts.Ticks, SMTimeSpan.TicksPerMillisecond);
			}
		}

		public Decimal TotalDays
		{
			get
			{
				// Divides in decimal instead of double; 36000000000 ticks, one hour, give 1/24 of
				// a day rounded to decimal precision.
				return SMMath.Quo((Decimal) mts.Ticks, (Decimal) SMTimeSpan.TicksPerDay);
			}
		}
		
		public Decimal TotalHours
		{
			get
			{
				return SMMath.Quo((Decimal) mts.Ticks, (Decimal) SMTimeSpan.TicksPerHour);
			}
		}
		
		public Decimal TotalMilliseconds
		{
			get
			{
				return SMMath.Quo((Decimal) mts.Ticks, (Decimal) SMTimeSpan.TicksPerMillisecond);
			}
		}
		
		public Decimal TotalMinutes
		{
			get
			{
				return SMMath.Quo((Decimal) mts.Ticks, (Decimal) SMTimeSpan.TicksPerMinute);
			}
		}
		
		public Decimal TotalSeconds
		{
			get
			{
				return SMMath.Quo((Decimal) mts.Ticks, (Decimal) SMTimeSpan.TicksPerSecond);
			}
		}

		/// <summary>
		/// Same value as Ticks, under the unit name used by Nano100s and FromNano100s.
		/// </summary>
		public long TotalNano100s
		{
			get
			{
				return mts.Ticks;
			}
		}
		
		public SMTimeSpan Add(SMTimeSpan value)
		{
			// TimeSpan.Add throws OverflowException if the sum leaves the TimeSpan range; Subtract
			// and the binary operators behave the same way.
			return new SMTimeSpan(this.mts.Add(value.mts).Ticks);
		}

		public SMTimeSpan Subtract(SMTimeSpan value)
		{
			return new SMTimeSpan(this.mts.Subtract(value.mts).Ticks);
		}

		/// <summary>
		/// Duration and Negate of MinValue throw OverflowException, since its positive counterpart
		/// is out of range.
		/// </summary>
		public SMTimeSpan Duration()
		{
			return new SMTimeSpan(this.mts.Duration().Ticks);
		}

		public SMTimeSpan Negate()
		{
			return new SMTimeSpan(this.mts.Negate().Ticks);
		}

		public static int Compare(SMTimeSpan t1, SMTimeSpan t2)
		{
			return TimeSpan.Compare(t1.mts, t2.mts);
		}

		/// <summary>
		/// A null argument counts as smaller than any instance, and any other type, TimeSpan
		/// included, throws instead of being compared.
		/// </summary>
		public int CompareTo(Object value)
		{
			if (value == null)
			{
				return 1;
			}
			
			if (!(value is SMTimeSpan))
			{
				throw new ArgumentException("Argument must be a SMTimeSpan");
			}

			return mts.CompareTo(((SMTimeSpan) value).mts);
		}

		public static bool Equals(SMTimeSpan t1, SMTimeSpan t2)
		{
			return TimeSpan.Equals(t1.mts, t2.mts);
		}
		
		public override bool Equals(Object value)
		{
			// Unlike CompareTo, a foreign type, TimeSpan included, just yields false.
			if (!(value is SMTimeSpan))
			{
				return false;
			}

			return mts.Equals(((SMTimeSpan) value).mts);
		}

		public override int GetHashCode()
		{
			return mts.GetHashCode();
		}

		public static SMTimeSpan FromDays(Decimal value)
		{
			// The decimal product is truncated toward zero when cast to long, so
			// FromSeconds(1.23456789m) gives 12345678 ticks; a product beyond the long range
			// throws OverflowException.
			return new SMTimeSpan((long) (value*SMTimeSpan.TicksPerDay));
		}

		public static SMTimeSpan FromHours(Decimal value)
		{
			return new SMTimeSpan((long) (value*SMTimeSpan.TicksPerHour));
		}

		public static SMTimeSpan FromMilliseconds(Decimal value)
		{
			return new SMTimeSpan((long) (value*SMTimeSpan.TicksPerMillisecond));
		}

		public static SMTimeSpan FromMinutes(Decimal value)
		{
			return new SMTimeSpan((long) (value*SMTimeSpan.TicksPerMinute));
		}

		public static SMTimeSpan FromSeconds(Decimal value)
		{
			return new SMTimeSpan((long) (value*SMTimeSpan.TicksPerSecond));
		}

		public static SMTimeSpan FromTicks(long value)
		{
			return new SMTimeSpan(TimeSpan.FromTicks(value).Ticks);
		}
		
		/// <summary>
		/// Identical to FromTicks; both go through TimeSpan.FromTicks only to wrap the same tick
		/// count again.
		/// </summary>
		public static SMTimeSpan FromNano100s(long value)
		{
			return new SMTimeSpan(TimeSpan.FromTicks(value).Ticks);
		}

		/// <summary>
		/// Parsing is done entirely by TimeSpan.Parse, which throws on text it cannot read.
		/// </summary>
		public static SMTimeSpan Parse(string s)
		{
			return new SMTimeSpan(TimeSpan.Parse(s).Ticks);
		}
		
		public override String ToString()
		{
			return mts.ToString();
		}

		public static SMTimeSpan operator +(SMTimeSpan t1, SMTimeSpan t2)
		{
			return new SMTimeSpan((t1.mts + t2.mts).Ticks);
		}

		public static SMTimeSpan operator -(SMTimeSpan t1, SMTimeSpan t2)
		{
			return new SMTimeSpan((t1.mts - t2.mts).Ticks);
		}

		public static bool operator ==(SMTimeSpan t1, SMTimeSpan t2)
		{
			return t1.mts == t2.mts;
		}

		public static bool operator !=(SMTimeSpan t1, SMTimeSpan t2)
		{
			return t1.mts != t2.mts;
		}
		
		public static bool operator <(SMTimeSpan t1, SMTimeSpan t2)
		{
			return t1.mts < t2.mts;
		}
		
		public static bool operator <=(SMTimeSpan t1, SMTimeSpan t2)
		{
			return t1.mts <= t2.mts;
		}
		
		public static bool operator >(SMTimeSpan t1, SMTimeSpan t2)
		{
			return t1.mts > t2.mts;
		}

		public static bool operator >=(SMTimeSpan t1, SMTimeSpan t2)
		{
			return t1.mts >= t2.mts;
		}

		public static SMTimeSpan operator +(SMTimeSpan t)
		{
			return new SMTimeSpan((+ t.mts).Ticks);
		}

		public static SMTimeSpan operator -(SMTimeSpan t)
		{
			return new SMTimeSpan((- t.mts).Ticks);
		}

		/// <summary>
		/// Static readonly fields can only be set here or in their declarations; each copies the
		/// matching TimeSpan limit.
		/// </summary>
		static SMTimeSpan()
		{
			SMTimeSpan.MaxValue = new SMTimeSpan(TimeSpan.MaxValue.Ticks);
			SMTimeSpan.MinValue = new SMTimeSpan(TimeSpan.MinValue.Ticks);
			SMTimeSpan.Zero = new SMTimeSpan(TimeSpan.Zero.Ticks);
		}
		
	}
}
