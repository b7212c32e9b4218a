/*
 * Declares internal contracts for supplying an assembly, supplying a name and writing log text,
 * plus a combinable flag set and an ordered eight-step level enum.
 */
using System;

namespace C1
{
	namespace Win
	{
		#region .: Interfaces :.

		#region .: IAssemblyProvider :.

		internal interface IAssemblyProvider
		{
			System.Reflection.Assembly GetAssembly();
		}

		#endregion

		#region .: INameProvider :.

		internal interface INameProvider 
		{
			string GetName();
		}

		#endregion

		#region .: ILogWriter :.

		internal interface ILogWriter
		{
			void Write(string des);
		}

		#endregion

		#endregion

		#region .: Enums :.

		/// <summary>
		/// Each member is a distinct single bit, so members combine with bitwise OR, and None means
		/// no bit is set.
		/// </summary>
		[Flags]
		internal enum BehaviorFlags
		{
			None=0x0000,
			Bit1=0x0001,
			Bit2=0x0002,
			Bit3=0x0004,
			Bit4=0x0008,
			Bit30=0x40000000,
		}

		internal enum Level
		{
			Level0		= 0, 
			Level1		= 1,
			Level2		= 2,
			Level3		= 3,
			Level4		= 4,
			Level5		= 5,
			Level6		= 6,
			Level7		= 7,
		}

		#endregion
	}
}
