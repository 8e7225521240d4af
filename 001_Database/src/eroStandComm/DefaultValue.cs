// The same class is also written dorrevanStandComm.DefaultValue and brinoDorComm.DefaultValue by
// some records; those names point here.
global using dorrevanStandComm = eroStandComm;
global using brinoDorComm = eroStandComm;
using System;

namespace eroStandComm
{
	/// <summary>
	/// The "not set" values every record starts its members with. They are kept apart from zero
	/// and from DateTime.MinValue, so a value never assigned can be told from a real one.
	/// </summary>
	public static class DefaultValue
	{
		public const byte DefaultValueForByte = byte.MaxValue;
		public const short DefaultValueForInt16 = short.MinValue;
		public const int DefaultValueForInt = int.MinValue;
		public const long DefaultValueForInt64 = long.MinValue;
		public const decimal DefaultValueForDecimal = decimal.MinValue;
		public const double DefaultValueForDouble = double.MinValue;
		public static readonly DateTime DefaultValueForNullDate = new DateTime(1900, 1, 1);
	}
}
