/*
 * Holds one scrap report as a serializable record. Reporting, scrapping and review details sit in
 * private fields with defaults, each exposed through a get/set property marked DataMember. Setters
 * store values as given and no property reads another, so a review can be filled in or left at its
 * defaults independently of the scrap details.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only members marked DataMember are part of the contract, under names taken from the
    /// properties.
    /// </summary>
    [DataContract()]
    public class MaterialScrapReport
    {
        private string _yhid = string.Empty;
        private string _bfbsid = string.Empty;
        private string _rkid = string.Empty;
        private string _bsdw_mc = string.Empty;
        private string _bsdw_id = string.Empty;
        /// <summary>
        /// Any Int32 is accepted, so zero or negative counts are stored unchanged.
        /// </summary>
        private Int32 _bs_sl = eroStandComm.DefaultValue.DefaultValueForInt;
        private string _bfr_xm = string.Empty;
        private string _bfr_id = string.Empty;
        /// <summary>
        /// ScrapDate and ReviewDate are independent. Neither is checked against the other, and each
        /// stays at the null-date default until assigned.
        /// </summary>
        private DateTime _bf_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _bf_yy = string.Empty;
        private string _shr_xm = string.Empty;
        private string _shr_id = string.Empty;
        private DateTime _sh_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _sh_bz = string.Empty;
        /// <summary>
        /// A byte holds 0 to 255, and casting a larger int in an unchecked context wraps, so 256
        /// becomes 0.
        /// </summary>
        private Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Deserialization skips this constructor and the initializers, so absent string members
        /// arrive as null rather than empty.
        /// </summary>
        public MaterialScrapReport()
        {
        }

        [DataMember()]
        public string UserId
        {
            get
            {
                return _yhid;
            }
            set
            {
                _yhid = value;
            }
        }
        /// <summary>
        /// bfbsid is serialized under exactly this name, and members are written in name order
        /// rather than declaration order.
        /// </summary>
        [DataMember()]
        public string bfbsid
        {
            get
            {
                return _bfbsid;
            }
            set
            {
                _bfbsid = value;
            }
        }
        /// <summary>
        /// A plain string identifier; nothing here loads or checks the record it names.
        /// </summary>
        [DataMember()]
        public string StockInId
        {
            get
            {
                return _rkid;
            }
            set
            {
                _rkid = value;
            }
        }
        [DataMember()]
        public string ReportingUnitName
        {
            get
            {
                return _bsdw_mc;
            }
            set
            {
                _bsdw_mc = value;
            }
        }
        [DataMember()]
        public string ReportingUnitId
        {
            get
            {
                return _bsdw_id;
            }
            set
            {
                _bsdw_id = value;
            }
        }
        [DataMember()]
        public Int32 ReportedQuantity
        {
            get
            {
                return _bs_sl;
            }
            set
            {
                _bs_sl = value;
            }
        }
        [DataMember()]
        public string ScrapperName
        {
            get
            {
                return _bfr_xm;
            }
            set
            {
                _bfr_xm = value;
            }
        }
        [DataMember()]
        public string ScrapperId
        {
            get
            {
                return _bfr_id;
            }
            set
            {
                _bfr_id = value;
            }
        }
        [DataMember()]
        public DateTime ScrapDate
        {
            get
            {
                return _bf_rq;
            }
            set
            {
                _bf_rq = value;
            }
        }
        [DataMember()]
        public string ScrapReason
        {
            get
            {
                return _bf_yy;
            }
            set
            {
                _bf_yy = value;
            }
        }
        [DataMember()]
        public string ReviewerName
        {
            get
            {
                return _shr_xm;
            }
            set
            {
                _shr_xm = value;
            }
        }
        /// <summary>
        /// Stored separately from ReviewerName, and the two are never synchronized here.
        /// </summary>
        [DataMember()]
        public string ReviewerId
        {
            get
            {
                return _shr_id;
            }
            set
            {
                _shr_id = value;
            }
        }
        [DataMember()]
        public DateTime ReviewDate
        {
            get
            {
                return _sh_rq;
            }
            set
            {
                _sh_rq = value;
            }
        }
        [DataMember()]
        public string ReviewRemark
        {
            get
            {
                return _sh_bz;
            }
            set
            {
                _sh_bz = value;
            }
        }
        [DataMember()]
        public Byte State
        {
            get
            {
                return _zt;
            }
            set
            {
                _zt = value;
            }
        }
        [DataMember()]
        public DateTime last_modified
        {
            get
            {
                return _last_modified;
            }
            set
            {
                _last_modified = value;
            }
        }
    }
}
