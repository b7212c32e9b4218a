/*
 * Integer and decimal division helpers: QuoRem, Quo and Rem use C#'s truncating operators. DivMod,
 * Div and Mod floor the quotient so that the remainder takes the divisor's sign. ModAdj builds on
 * Mod to map a value into a one-based cycle.
 */
namespace IxmeRel.Util
{
	internal class SMMath
	{
		private SMMath()
		{
		}

		// quotient and remainder

		public static int QuoRem(int x1, int x2, out int r)
		{
			// Truncates toward zero, so QuoRem(-7, 2) gives quotient -3 and remainder -1; a zero
			// divisor throws DivideByZeroException for int, long and decimal alike.
			r = x1 % x2;
			return x1 / x2;
		}

		public static int Quo(int x1, int x2)
		{
			return x1 / x2;
		}

		public static int Rem(int x1, int x2)
		{
			return x1 % x2;
		}

		// long overloads

		public static long QuoRem(long x1, long x2, out long r)
		{
			r = x1 % x2;
			return x1 / x2;
		}

		public static long Quo(long x1, long x2)
		{
			return x1 / x2;
		}

		public static long Rem(long x1, long x2)
		{
			return x1 % x2;
		}

		// decimal overloads

		public static decimal QuoRem(decimal x1, decimal x2, out decimal r)
		{
			r = x1 % x2;
			return x1 / x2;
		}

		public static decimal Quo(decimal x1, decimal x2)
		{
			return x1 / x2;
		}

		public static decimal Rem(decimal x1, decimal x2)
		{
			return x1 % x2;
		}

		// div and modulo

		public static int DivMod(int x1, int x2, out int m)
		{
			int d = x1 / x2;
			m = x1 % x2;

			// When the signs differ and the division is inexact, step the quotient down and shift
			// the remainder by the divisor: DivMod(-7, 2) goes from -3, -1 to -4, 1, and DivMod(7,
			// -2) goes from -3, 1 to -4, -1.
			if (Sig (x1) * Sig (x2) < 0 && m != 0)
			{
				d--;
				m = m + x2;
			}

			return d;
		}

		public static int Div(int x1, int x2)
		{
			int i;
			return DivMod (x1, x2, out i);
		}

		public static int Mod(int x1, int x2)
		{
			int i;
			DivMod (x1, x2, out i);
			return i;
		}

		// long overloads

		public static long DivMod(long x1, long x2, out long m)
		{
			long d = x1 / x2;
			m = x1 % x2;

			if (Sig (x1) * Sig (x2) < 0 && m != 0)
			{
				d--;
				m = m + x2;
			}

			return d;
		}

		public static long Div(long x1, long x2)
		{
			long i;
			return DivMod (x1, x2, out i);
		}

		public static long Mod(long x1, long x2)
		{
			long i;
			DivMod (x1, x2, out i);
			return i;
		}

		// signum

		public static int Sig(int x)
		{
			if (x < 0)
			{
				return -1;
			}
			else if (x == 0)
			{
				return 0;
			}
			else
			{
				return 1;
			}
		}

		public static int Sig(long x)
		{
			if (x < 0)
			{
				return -1;
			}
			else if (x == 0)
			{
				return 0;
			}
			else
			{
				return 1;
			}
		}

		// adjustment

		public static int Adj(int x1, int x2)
		{
			return x1 == 0 ?  x2 : x1;
		}

		/// <summary>
		/// ModAdj(24, 12) gives 12 rather than 0, while ModAdj(13, 12) gives 1.
		/// </summary>
		public static int ModAdj(int x1, int x2)
		{
			return Adj (Mod (x1, x2), x2);
		}
	}
}
