using System;

namespace IxmeRel.Util
{
	/// <summary>
	/// Wraps TimeSpan so that totals are returned as Decimal, avoiding double rounding, and so that
	/// the 100 ns remainder is exposed.
	/// </summary>
	[Serializable]
	public struct SMTimeSpan : System.IComparable
	{
		public const long TicksPerDay = 864000000000;
		public const long TicksPerHour = 36000000000;
		public const long TicksPerMillisecond = 10000;
		public const long TicksPerMinute = 600000000;
		public const long TicksPerSecond = 10000000;

		private TimeSpan mts;

		public static readonly SMTimeSpan MaxValue;
		public static readonly SMTimeSpan MinValue;
		public static readonly SMTimeSpan Zero;

		public string ToStringRaw()
		{

			// Fixed-width layout: sign, 8-digit days, hh:mm:ss, then 7 digits of sub-second ticks.
			// Each part is taken as an absolute value so only the leading sign shows. Example:
			// -1.5 s gives "-00000000.00:00:01.5000000".
			string r = String.Format("{0}{1:d8}.{2:d2}:{3:d2}:{4:d2}.{5:d7}",
										mts.Ticks >= 0 ? "+" : "-",
										Math.Abs(Days),
										Math.Abs(Hours),
										Math.Abs(Minutes),
										Math.Abs(Seconds),
										Math.Abs(SMMath.Rem(mts.Ticks, TicksPerSecond))
										);
			return r;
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
		
		/// <summary>
		/// nano100s is added as raw ticks, so it may exceed 9999 or be negative; the result is
		/// carried into the higher fields.
		/// </summary>
		public SMTimeSpan(int days, int hours, int minutes, int seconds, int milliseconds, int nano100s)
		{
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
				// Ticks below one millisecond, 0..9999, negative for a negative span. Example:
				// 12345 ticks gives 2345.
				return (int) SMMath.Rem(mts.Ticks, SMTimeSpan.TicksPerMillisecond);
			}
		}

		public Decimal TotalDays
		{
			get
			{
				// Decimal division keeps the fraction exactly where a double would round. Example:
				// 1.5 days of ticks gives 1.5.
				Decimal d1 = SMMath.Quo((Decimal) mts.Ticks, (Decimal) SMTimeSpan.TicksPerDay);
				return d1;
			}
		}
		
		public Decimal TotalHours
		{
			get
			{
				Decimal d1 = SMMath.Quo((Decimal) mts.Ticks, (Decimal) SMTimeSpan.TicksPerHour);
				return d1;
			}
		}
		
		public Decimal TotalMilliseconds
		{
			get
			{
				Decimal d1 = SMMath.Quo((Decimal) mts.Ticks, (Decimal) SMTimeSpan.TicksPerMillisecond);
				return d1;
			}
		}
		
		public Decimal TotalMinutes
		{
			get
			{
				Decimal d1 = SMMath.Quo((Decimal) mts.Ticks, (Decimal) SMTimeSpan.TicksPerMinute);
				return d1;
			}
		}
		
		public Decimal TotalSeconds
		{
			get
			{
				Decimal d1 = SMMath.Quo((Decimal) mts.Ticks, (Decimal) SMTimeSpan.TicksPerSecond);
				return d1;
			}
		}

		public long TotalNano100s
		{
			get
			{
				long l = mts.Ticks;
				return l;
			}
		}
		
		public SMTimeSpan Add(SMTimeSpan value)
		{
			SMTimeSpan ts = new SMTimeSpan(this.mts.Add(value.mts).Ticks);
			return ts;
		}

		public SMTimeSpan Subtract(SMTimeSpan value)
		{
			SMTimeSpan ts = new SMTimeSpan(this.mts.Subtract(value.mts).Ticks);
			return ts;
		}

		public SMTimeSpan Duration()
		{
			SMTimeSpan ts = new SMTimeSpan(this.mts.Duration().Ticks);
			return ts;
		}

		public SMTimeSpan Negate()
		{
			SMTimeSpan ts = new SMTimeSpan(this.mts.Negate().Ticks);
			return ts;
		}

		public static int Compare(SMTimeSpan t1, SMTimeSpan t2)
		{
			int r = TimeSpan.Compare(t1.mts, t2.mts);
			return r;
		}

		public int CompareTo(Object value)
		{
			if (value == null)
			{
				return 1;
			}
			
			// Non-null values of another type throw instead of ordering; null sorts first.
			if (!(value is SMTimeSpan))
			{
				throw new ArgumentException("Argument must be a SMTimeSpan");
			}

			int rCompareTo = mts.CompareTo(((SMTimeSpan) value).mts);
			return rCompareTo;
		}

		public static bool Equals(SMTimeSpan t1, SMTimeSpan t2)
		{
			bool rEquals = TimeSpan.Equals(t1.mts, t2.mts);
			return rEquals;
		}
		
		public override bool Equals(Object value)
		{
			if (!(value is SMTimeSpan))
			{
				return false;
			}

			bool rEquals = mts.Equals(((SMTimeSpan) value).mts);
			return rEquals;
		}

		public override int GetHashCode()
		{
			int rHashCode = mts.GetHashCode();
			return rHashCode;
		}

		public static SMTimeSpan FromDays(Decimal value)
		{
			// The cast to long truncates toward zero, so fractions below one tick are lost. Values
			// beyond the long range throw OverflowException.
			SMTimeSpan ts = new SMTimeSpan((long) (value*SMTimeSpan.TicksPerDay));
			return ts;
		}

		public static SMTimeSpan FromHours(Decimal value)
		{
			SMTimeSpan ts = new SMTimeSpan((long) (value*SMTimeSpan.TicksPerHour));
			return ts;
		}

		public static SMTimeSpan FromMilliseconds(Decimal value)
		{
			SMTimeSpan ts = new SMTimeSpan((long) (value*SMTimeSpan.TicksPerMillisecond));
			return ts;
		}

		public static SMTimeSpan FromMinutes(Decimal value)
		{
			SMTimeSpan ts = new SMTimeSpan((long) (value*SMTimeSpan.TicksPerMinute));
			return ts;
		}

		public static SMTimeSpan FromSeconds(Decimal value)
		{
			SMTimeSpan ts = new SMTimeSpan((long) (value*SMTimeSpan.TicksPerSecond));
			return ts;
		}

		public static SMTimeSpan FromTicks(long value)
		{
			SMTimeSpan ts = new SMTimeSpan(TimeSpan.FromTicks(value).Ticks);
			return ts;
		}
		
		public static SMTimeSpan FromNano100s(long value)
		{
			TimeSpan ts = TimeSpan.FromTicks(value);
			SMTimeSpan sts = new SMTimeSpan(ts.Ticks);
			return sts;
		}

		public static SMTimeSpan Parse(string s)
		{
			// Uses TimeSpan.Parse, so it does not accept the ToStringRaw format with a leading
			// sign and 8-digit days.
			SMTimeSpan r = new SMTimeSpan(TimeSpan.Parse(s).Ticks);
			return r;
		}
		
		public override String ToString()
		{
			return mts.ToString();
		}

		public static SMTimeSpan operator +(SMTimeSpan t1, SMTimeSpan t2)
		{
			TimeSpan tr = t1.mts + t2.mts;
			SMTimeSpan str = new SMTimeSpan(tr.Ticks);
			return str;
		}

		public static SMTimeSpan operator -(SMTimeSpan t1, SMTimeSpan t2)
		{
			TimeSpan tr = t1.mts - t2.mts;
			SMTimeSpan str = new SMTimeSpan(tr.Ticks);
			return str;
		}

		public static bool operator ==(SMTimeSpan t1, SMTimeSpan t2)
		{
			bool r = t1.mts == t2.mts;
			return r;
		}

		public static bool operator !=(SMTimeSpan t1, SMTimeSpan t2)
		{
			bool r = t1.mts != t2.mts;
			return r;
		}
		
		public static bool operator <(SMTimeSpan t1, SMTimeSpan t2)
		{
			bool r = t1.mts < t2.mts;
			return r;
		}
		
		public static bool operator <=(SMTimeSpan t1, SMTimeSpan t2)
		{
			bool r = t1.mts <= t2.mts;
			return r;
		}
		
		public static bool operator >(SMTimeSpan t1, SMTimeSpan t2)
		{
			bool r = t1.mts > t2.mts;
			return r;
		}

		public static bool operator >=(SMTimeSpan t1, SMTimeSpan t2)
		{
			bool r = t1.mts >= t2.mts;
			return r;
		}

		public static SMTimeSpan operator +(SMTimeSpan t)
		{
			TimeSpan tr = + t.mts;
			SMTimeSpan str = new SMTimeSpan(tr.Ticks);
			return str;
		}

		public static SMTimeSpan operator -(SMTimeSpan t)
		{
			TimeSpan tr = - t.mts;
			SMTimeSpan str = new SMTimeSpan(tr.Ticks);
			return str;
		}

		/// <summary>
		/// Static readonly fields must be set here because a struct cannot refer to its own
		/// instances in const fields.
		/// </summary>
		static SMTimeSpan()
		{
			TimeSpan maxvalue = TimeSpan.MaxValue;
			SMTimeSpan.MaxValue = new SMTimeSpan(maxvalue.Ticks);
			TimeSpan minvalue = TimeSpan.MinValue;
			SMTimeSpan.MinValue = new SMTimeSpan(minvalue.Ticks);
			TimeSpan zero = TimeSpan.Zero;
			SMTimeSpan.Zero = new SMTimeSpan(zero.Ticks);
		}
		
	}
}
