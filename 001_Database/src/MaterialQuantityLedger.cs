/*
 * Holds one stock quantity ledger entry as a serializable record: identifiers, a before and after
 * quantity pair, the entry quantity, date, unit, note, operator and a status byte. Each property
 * reads or writes only its own private field. No value is checked, converted or kept in step with
 * another. Only the properties marked as data members take part in serialization, and each one
 * uses its property name.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database	
{
	/// <summary>
	/// When DataContractSerializer reads this type, it creates the object without running the
	/// constructor or these field initializers. A member missing from the incoming data therefore
	/// keeps the CLR default (null, 0 or DateTime.MinValue), not string.Empty or the eroStandComm
	/// defaults.
	/// </summary>
	[DataContract]
	public class MaterialQuantityLedger	
	{
		public MaterialQuantityLedger ()
		{
		}
		
		private string _yhid = string.Empty;
		[DataMember]
		public string UserId
		{
		  get { return _yhid; }
		  set { _yhid = value; }
		}

		private string _tzid = string.Empty;
		[DataMember]
		public string LedgerId
		{
		  get { return _tzid; }
		  set { _tzid = value; }
		}

		private string _mkid = string.Empty;
		[DataMember]
		public string ModuleId
		{
		  get { return _mkid; }
		  set { _mkid = value; }
		}

		private string _kcid = string.Empty;
		[DataMember]
		public string StockId
		{
		  get { return _kcid; }
		  set { _kcid = value; }
		}

		/// <summary>
		/// The setters of sl_before, sl_after and LedgerQuantity store each number on its own.
		/// Nothing here makes the after value equal the before value plus or minus the entry
		/// quantity, so a caller that needs that balance must compute it.
		/// </summary>
		private int _sl_before = eroStandComm.DefaultValue.DefaultValueForInt;
		[DataMember]
		public int sl_before
		{
		  get { return _sl_before; }
		  set { _sl_before = value; }
		}

		private int _sl_after = eroStandComm.DefaultValue.DefaultValueForInt;
		[DataMember]
		public int sl_after
		{
		  get { return _sl_after; }
		  set { _sl_after = value; }
		}

		private int _tzsl = eroStandComm.DefaultValue.DefaultValueForInt;
		[DataMember]
		public int LedgerQuantity
		{
		  get { return _tzsl; }
		  set { _tzsl = value; }
		}

		private DateTime _tzrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime LedgerDate
		{
		  get { return _tzrq; }
		  set { _tzrq = value; }
		}

		private string _tzdwmc = string.Empty;
		[DataMember]
		public string LedgerUnitName
		{
		  get { return _tzdwmc; }
		  set { _tzdwmc = value; }
		}

		private string _tzdwid = string.Empty;
		[DataMember]
		public string LedgerUnitId
		{
		  get { return _tzdwid; }
		  set { _tzdwid = value; }
		}

		private string _tzsm = string.Empty;
		[DataMember]
		public string LedgerNote
		{
		  get { return _tzsm; }
		  set { _tzsm = value; }
		}

		private string _tzr = string.Empty;
		[DataMember]
		public string LedgerOperatorName
		{
		  get { return _tzr; }
		  set { _tzr = value; }
		}

		private string _tzrid = string.Empty;
		[DataMember]
		public string tzrid
		{
		  get { return _tzrid; }
		  set { _tzrid = value; }
		}

		private string _dwid = string.Empty;
		[DataMember]
		public string UnitId
		{
		  get { return _dwid; }
		  set { _dwid = value; }
		}

		private Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public Byte Status
		{
		  get { return _zt; }
		  set { _zt = value; }
		}

		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime last_modified
		{
		  get { return _last_modified; }
		  set { _last_modified = value; }
		}
	}
}
