/*
 * Holds one material return as a serializable record: its link to a stock-in through StockInId,
 * the returned quantity, handler, shipper, return method, receiving unit, reviewer, return and
 * settlement dates, and status. Every property passes straight through to a private field with no
 * validation. A zero or negative ReturnQuantity is stored as given, and so is a SettlementDate
 * earlier than ReturnDate.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database	
{
	/// <summary>
	/// Member names default to the property names. Renaming a property such as ReturnId therefore
	/// changes the serialized element name and breaks data exchanged with peers that still use the
	/// old contract.
	/// </summary>
	[DataContract]
	public class MaterialReturn	
	{
		public MaterialReturn ()
		{
		}
		
		private string _yhid = string.Empty;
		[DataMember]
		public string UserId
		{
		  get { return _yhid; }
		  set { _yhid = value; }
		}

		private string _thid = string.Empty;
		[DataMember]
		public string ReturnId
		{
		  get { return _thid; }
		  set { _thid = value; }
		}

		private string _rkid = string.Empty;
		[DataMember]
		public string StockInId
		{
		  get { return _rkid; }
		  set { _rkid = value; }
		}

		/// <summary>
		/// Nothing ties ReturnQuantity to any quantity on the referenced stock-in; the value is
		/// kept exactly as set.
		/// </summary>
		private int _th_sl = eroStandComm.DefaultValue.DefaultValueForInt;
		[DataMember]
		public int ReturnQuantity
		{
		  get { return _th_sl; }
		  set { _th_sl = value; }
		}

		private string _jbr_xm = string.Empty;
		[DataMember]
		public string HandlerName
		{
		  get { return _jbr_xm; }
		  set { _jbr_xm = value; }
		}

		private string _jbr_id = string.Empty;
		[DataMember]
		public string HandlerId
		{
		  get { return _jbr_id; }
		  set { _jbr_id = value; }
		}

		private string _fhr_xm = string.Empty;
		[DataMember]
		public string ShipperName
		{
		  get { return _fhr_xm; }
		  set { _fhr_xm = value; }
		}

		private string _fhr_id = string.Empty;
		[DataMember]
		public string ShipperId
		{
		  get { return _fhr_id; }
		  set { _fhr_id = value; }
		}

		private string _fhr_dh = string.Empty;
		[DataMember]
		public string ShipperPhone
		{
		  get { return _fhr_dh; }
		  set { _fhr_dh = value; }
		}

		private string _th_fs = string.Empty;
		[DataMember]
		public string ReturnMethod
		{
		  get { return _th_fs; }
		  set { _th_fs = value; }
		}

		private string _jsdw_mc = string.Empty;
		[DataMember]
		public string ReceivingUnitName
		{
		  get { return _jsdw_mc; }
		  set { _jsdw_mc = value; }
		}

		private string _jsdw_xq = string.Empty;
		[DataMember]
		public string ReceivingUnitAddress
		{
		  get { return _jsdw_xq; }
		  set { _jsdw_xq = value; }
		}

		private string _shr_id = string.Empty;
		[DataMember]
		public string ReviewerId
		{
		  get { return _shr_id; }
		  set { _shr_id = value; }
		}

		private string _shr_xm = string.Empty;
		[DataMember]
		public string ReviewerName
		{
		  get { return _shr_xm; }
		  set { _shr_xm = value; }
		}

		/// <summary>
		/// ReturnDate and SettlementDate start at the shared null-date default. Code that reads
		/// them must compare against eroStandComm.DefaultValue.DefaultValueForNullDate to tell an
		/// unset date from a real one.
		/// </summary>
		private DateTime _th_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime ReturnDate
		{
		  get { return _th_rq; }
		  set { _th_rq = value; }
		}

		private DateTime _js_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime SettlementDate
		{
		  get { return _js_rq; }
		  set { _js_rq = value; }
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
