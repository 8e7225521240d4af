/*
 * Models one indicator record as a data contract, with twenty-one private fields each exposed by a
 * DataMember property that gets and sets it directly. Besides the identifying strings and the
 * byte-valued score and levels, it carries three audit pairs (created, updated and produced), each
 * holding a date and an operator name, and the produced pair also holds an operator id. It also
 * carries a last_modified stamp. The class never sets these stamps after construction, so they
 * keep the null-date default until a caller assigns them.
 */
using System;
using System.ComponentModel;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
	[DataContractAttribute]
	public class IndicatorRecord
	{
		private string _yhid;
		private string _gtcmid;
		private string _lbdm;
		private byte _yl1;
		private byte _yl2;
		/// <summary>
		/// The standard score and the four level fields are bytes, so each holds 0–255. A larger
		/// value must be clamped or rejected before it is assigned, because an unchecked cast
		/// wraps: (byte)300 gives 44.
		/// </summary>
		private byte _bzf;
		private byte _qtgl_ysf;
		private byte _cjfy_ysf;
		private byte _btg_ysf;
		private byte _xxnl_ysf;
		private string _bz;
		/// <summary>
		/// IsEnabled is backed by this field and starts false, so a newly built record reads as not
		/// enabled until a caller sets it.
		/// </summary>
		private bool _ty;
		private byte _zt;
		private DateTime _cjrq;
		private string _cjczyxm;
		private DateTime _gxrq;
		private string _gxczyxm;
		private DateTime _scrq;
		private string _scczyid;
		private string _scczyxm;
		private DateTime _last_modified;


		#region "IndicatorRecord class constructor"

		/// <summary>
		/// DataContractSerializer skips this constructor when it deserializes. Fields absent from
		/// the payload therefore come back as null strings or zero values instead of string.Empty
		/// and the DefaultValue constants.
		/// </summary>
		public IndicatorRecord()
		{
			_yhid = string.Empty;
			_gtcmid = string.Empty;
			_lbdm = string.Empty;
			_yl1 = DefaultValue.DefaultValueForByte;
			_yl2 = DefaultValue.DefaultValueForByte;
			_bzf = DefaultValue.DefaultValueForByte;
			_qtgl_ysf = DefaultValue.DefaultValueForByte;
			_cjfy_ysf = DefaultValue.DefaultValueForByte;
			_btg_ysf = DefaultValue.DefaultValueForByte;
			_xxnl_ysf = DefaultValue.DefaultValueForByte;
			_bz = string.Empty;
			_ty = false;
			_zt = DefaultValue.DefaultValueForByte;
			// The DateTime fields cannot hold null, so "no date" is
			// DefaultValue.DefaultValueForNullDate, and a test for an unset date must compare
			// against that value.
			_cjrq = DefaultValue.DefaultValueForNullDate;
			_cjczyxm = string.Empty;
			_gxrq = DefaultValue.DefaultValueForNullDate;
			_gxczyxm = string.Empty;
			_scrq = DefaultValue.DefaultValueForNullDate;
			_scczyid = string.Empty;
			_scczyxm = string.Empty;
			_last_modified = DefaultValue.DefaultValueForNullDate;
		}
		#endregion

		#region "IndicatorRecord public Properties"

     
        /// <summary>
        /// Each DataMember takes its property name as its serialized name and has no explicit
        /// Order. Members are therefore written in alphabetical order of those names, whatever
        /// their declaration order here.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        [DataMember]
        public string IndicatorId
        {
            get { return _gtcmid; }
            set { _gtcmid = value; }
        }

        [DataMember]
        public string CategoryCode
        {
            get { return _lbdm; }
            set { _lbdm = value; }
        }

        [DataMember]
        public byte Spare1
        {
            get { return _yl1; }
            set { _yl1 = value; }
        }

        [DataMember]
        public byte Spare2
        {
            get { return _yl2; }
            set { _yl2 = value; }
        }

        [DataMember]
        public byte StandardScore
        {
            get { return _bzf; }
            set { _bzf = value; }
        }

        [DataMember]
        public byte OtherControlLevel
        {
            get { return _qtgl_ysf; }
            set { _qtgl_ysf = value; }
        }

        [DataMember]
        public byte CollectionLevel
        {
            get { return _cjfy_ysf; }
            set { _cjfy_ysf = value; }
        }

        [DataMember]
        public byte FailLevel
        {
            get { return _btg_ysf; }
            set { _btg_ysf = value; }
        }

        [DataMember]
        public byte InfoAbilityLevel
        {
            get { return _xxnl_ysf; }
            set { _xxnl_ysf = value; }
        }

        [DataMember]
        public string Remark
        {
            get { return _bz; }
            set { _bz = value; }
        }

        [DataMember]
        public bool IsEnabled
        {
            get { return _ty; }
            set { _ty = value; }
        }

        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }

        [DataMember]
        public DateTime CreatedDate
        {
            get { return _cjrq; }
            set { _cjrq = value; }
        }

        [DataMember]
        public string CreatedByName
        {
            get { return _cjczyxm; }
            set { _cjczyxm = value; }
        }

        [DataMember]
        public DateTime UpdatedDate
        {
            get { return _gxrq; }
            set { _gxrq = value; }
        }

        [DataMember]
        public string UpdatedByName
        {
            get { return _gxczyxm; }
            set { _gxczyxm = value; }
        }

        [DataMember]
        public DateTime ProducedDate
        {
            get { return _scrq; }
            set { _scrq = value; }
        }

        [DataMember]
        public string ProducedById
        {
            get { return _scczyid; }
            set { _scczyid = value; }
        }

        [DataMember]
        public string ProducedByName
        {
            get { return _scczyxm; }
            set { _scczyxm = value; }
        }

        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
		#endregion
	}
	
}
