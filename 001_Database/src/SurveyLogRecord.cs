/*
 * Holds one SurveyLogRecord as private fields behind plain get/set properties marked [DataMember],
 * so a DataContractSerializer can carry the whole object between service and client as a single
 * flat payload. The class only stores values: no property validates, derives or clears another, so
 * related values such as a flag and its reason, or a name and its id, agree only if callers set
 * both. Field initializers give strings string.Empty, booleans false, and dates, bytes, decimals
 * and ints DefaultValue constants from eroStandComm. It shares LogId through UserId, TargetId,
 * UnitId, State and last_modified with SurveyLogDetail and SurveyLogSummary, adds GroupId, and has
 * no DocumentId or ExceptionId.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// The contract name comes from the class name and the CLR namespace Database, since neither is
    /// set here; renaming or moving the class changes what serialized peers must match.
    /// </summary>
    [DataContract]
    public class SurveyLogRecord
    {
        /// <summary>
        /// These initializers run only when code calls new; an instance rebuilt by
        /// DataContractSerializer skips them, so any member absent from the incoming data is null,
        /// false, 0 or default(DateTime).
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _ckid = string.Empty;
        private string _grid = string.Empty;
        private DateTime _fmsj = DefaultValue.DefaultValueForNullDate;
        private string _fmyz = string.Empty;
        /// <summary>
        /// _fmyz and _fmyz2 are a string and a byte stored side by side, as are _ts and _ts2; no
        /// code links the halves of either pair.
        /// </summary>
        private byte _fmyz2 = DefaultValue.DefaultValueForByte;
        private string _csddfl = string.Empty;
        /// <summary>
        /// _csd_dqid, _csd_arrdqid and _csd_dqfhmc are three independent strings; setting one never
        /// fills in or checks the others.
        /// </summary>
        private string _csd_dqid = string.Empty;
        private string _csd_arrdqid = string.Empty;
        private string _csd_dqfhmc = string.Empty;
        private string _ts = string.Empty;
        private byte _ts2 = DefaultValue.DefaultValueForByte;
        private string _tfw = string.Empty;
        private string _fmfs = string.Empty;
        private string _sszz = string.Empty;
        private string _ysqk_q = string.Empty;
        /// <summary>
        /// A decimal absent from deserialized data becomes 0m, which matches this initializer only
        /// if DefaultValue.DefaultValueForDecimal is 0m itself.
        /// </summary>
        private decimal _ysqk_q_liang = DefaultValue.DefaultValueForDecimal;
        private string _hyqk = string.Empty;
        private string _hylscd = string.Empty;
        private string _gjls = string.Empty;
        /// <summary>
        /// _gjls_bw (byte) and _gjls_cd (decimal) sit beside the _gjls string; nothing here
        /// converts between them or keeps them consistent.
        /// </summary>
        private byte _gjls_bw = DefaultValue.DefaultValueForByte;
        private decimal _gjls_cd = DefaultValue.DefaultValueForDecimal;
        private string _fmtsqk = string.Empty;
        /// <summary>
        /// Text and id are kept in separate strings for each of _jsyy, _jsys, _zdys and _fhys;
        /// changing one of a pair leaves the other as it was.
        /// </summary>
        private string _jsyy = string.Empty;
        private string _jsyyid = string.Empty;
        private string _jsys = string.Empty;
        private string _jsysid = string.Empty;
        private string _zdys = string.Empty;
        private string _zdysid = string.Empty;
        /// <summary>
        /// _tpmc is a plain flag: the _tpmc... detail fields after it keep whatever was assigned
        /// even when it is false, because no setter clears them.
        /// </summary>
        private bool _tpmc = false;
        private DateTime _tpmcsj = DefaultValue.DefaultValueForNullDate;
        private string _tpmcqk = string.Empty;
        private string _tpmcfs = string.Empty;
        /// <summary>
        /// A byte holds 0 to 255; a larger count needs an explicit cast, and in the default
        /// unchecked context (byte)300 stores 44.
        /// </summary>
        private byte _tpmc_sl = DefaultValue.DefaultValueForByte;
        private string _tpmc_qs = string.Empty;
        private string _tpmc_cc = string.Empty;
        private decimal _tpmc_tp_z = DefaultValue.DefaultValueForDecimal;
        private string _tpmcycqk = string.Empty;
        private string _ysqk_h = string.Empty;
        private decimal _ysqk_h_liang = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// _chcx with _chcxyy, and _zg_sw with _zg_swyy, pair a flag with a reason string; a reason
        /// can be set while its flag is false.
        /// </summary>
        private bool _chcx = false;
        private string _chcxyy = string.Empty;
        /// <summary>
        /// After deserialization an absent int is 0, which matches DefaultValue.DefaultValueForInt
        /// only if that constant is 0.
        /// </summary>
        private int _fhzs_n = DefaultValue.DefaultValueForInt;
        private int _fhzs_w = DefaultValue.DefaultValueForInt;
        private string _fhys = string.Empty;
        private string _fhysid = string.Empty;
        private string _wjqk = string.Empty;
        private string _wjqk_zz = string.Empty;
        private string _wjqk_qj = string.Empty;
        private string _zz = string.Empty;
        private string _zz_yy = string.Empty;
        private string _zz_ks = string.Empty;
        private string _zz_sm = string.Empty;
        private string _zg = string.Empty;
        private bool _zg_sw = false;
        private string _zg_swyy = string.Empty;
        private string _bzsm = string.Empty;
        private string _dwid = string.Empty;
        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

     /// <summary>
     /// Empty; all starting values come from the field initializers, and the serializer does not
     /// call this when it builds an instance.
     /// </summary>
     public SurveyLogRecord()
      {	}
     
     /// <summary>
     /// Without a Name on [DataMember], the property name is the wire name, so renaming breaks
     /// stored or remote payloads; without Order, members are written alphabetically.
     /// </summary>
     [DataMember]
     public string LogId
     {
         get { return _rzid; }
         set { _rzid = value; }
     }

     [DataMember]
     public string OperatorId
     {
         get { return _czyid; }
         set { _czyid = value; }
     }

     [DataMember]
     public string OperatorName
     {
         get { return _czyxm; }
         set { _czyxm = value; }
     }

     [DataMember]
     public DateTime RecordDate
     {
         get { return _rq; }
         set { _rq = value; }
     }

     /// <summary>
     /// status is lowercase on the wire, as are ysqk_q_liang, jsysid, ysqk_h_liang, fhysid and
     /// last_modified below; renaming any of them changes the contract.
     /// </summary>
     [DataMember]
     public string status
     {
         get { return _status; }
         set { _status = value; }
     }

     [DataMember]
     public string LogRemark
     {
         get { return _rzbz; }
         set { _rzbz = value; }
     }

     [DataMember]
     public string UserId
     {
         get { return _yhid; }
         set { _yhid = value; }
     }

    [DataMember]
     public string TargetId
     {
         get { return _ckid; }
         set { _ckid = value; }
     }

        /// <summary>
        /// Neither SurveyLogDetail nor SurveyLogSummary has this member.
        /// </summary>
        [DataMember]
        public string GroupId
        {
            get { return _grid; }
            set { _grid = value; }
        }


     [DataMember]
     public DateTime IssueTime
     {
         get { return _fmsj; }
         set { _fmsj = value; }
     }

     [DataMember]
     public string IssueCode
     {
         get { return _fmyz; }
         set { _fmyz = value; }
     }

        [DataMember]
        public byte IssueCodeLevel
        {
            get { return _fmyz2; }
            set { _fmyz2 = value; }
        }

        [DataMember]
     public string OriginClassification
     {
         get { return _csddfl; }
         set { _csddfl = value; }
     }


     [DataMember]
     public string OriginRegionId
     {
         get { return _csd_dqid; }
         set { _csd_dqid = value; }
     }

    [DataMember]
     public string OriginParentRegionId
     {
         get { return _csd_arrdqid; }
         set { _csd_arrdqid = value; }
     }


     [DataMember]
     public string OriginRegionName
     {
         get { return _csd_dqfhmc; }
         set { _csd_dqfhmc = value; }
     }


     [DataMember]
     public string Remarks
     {
         get { return _ts; }
         set { _ts = value; }
     }

        [DataMember]
        public byte RemarksLevel
        {
            get { return _ts2; }
            set { _ts2 = value; }
        }

     [DataMember]
     public string Scope
     {
         get { return _tfw; }
         set { _tfw = value; }
     }

     [DataMember]
     public string IssueMethod
     {
         get { return _fmfs; }
         set { _fmfs = value; }
     }



     [DataMember]
     public string BelongingOrganization
     {
         get { return _sszz; }
         set { _sszz = value; }
     }


     [DataMember]
     public string ExpectedQualityText
     {
         get { return _ysqk_q; }
         set { _ysqk_q = value; }
     }


     /// <summary>
     /// Holds a decimal next to the string ExpectedQualityText; the two are set independently.
     /// </summary>
     [DataMember]
     public decimal ysqk_q_liang
     {
         get { return _ysqk_q_liang; }
         set { _ysqk_q_liang = value; }
     }

     [DataMember]
     public string TradeStatus
     {
         get { return _hyqk; }
         set { _hyqk = value; }
     }


     [DataMember]
     public string TradeHistory
     {
         get { return _hylscd; }
         set { _hylscd = value; }
     }

     [DataMember]
     public string ForeignHistory
     {
         get { return _gjls; }
         set { _gjls = value; }
     }

        /// <summary>
        /// The unit byte and ForeignHistoryLength are stored as given; no code here converts a
        /// length between units.
        /// </summary>
        [DataMember]
        public byte ForeignHistoryUnit
        {
            get { return _gjls_bw; }
            set { _gjls_bw = value; }
        }

        [DataMember]
        public decimal ForeignHistoryLength
        {
            get { return _gjls_cd; }
            set { _gjls_cd = value; }
        }
        
        [DataMember]
     public string IssueSituation
     {
         get { return _fmtsqk; }
         set { _fmtsqk = value; }
     }

        [DataMember]
        public string SettlementReason
        {
            get { return _jsyy; }
            set { _jsyy = value; }
        }

        [DataMember]
        public string SettlementReasonId
        {
            get { return _jsyyid; }
            set { _jsyyid = value; }
        }

        [DataMember]
        public string SettlementOfficer
        {
            get { return _jsys; }
            set { _jsys = value; }
        }

        /// <summary>
        /// Pairs with SettlementOfficer only by convention; nothing checks that this id matches the
        /// name.
        /// </summary>
        [DataMember]
        public string jsysid
        {
            get { return _jsysid; }
            set { _jsysid = value; }
        }

        [DataMember]
        public string ArbitrationOfficer
        {
            get { return _zdys; }
            set { _zdys = value; }
        }

        [DataMember]
        public string ArbitrationOfficerId
        {
            get { return _zdysid; }
            set { _zdysid = value; }
        }

        /// <summary>
        /// Setting this to false keeps TransferTime and the other Transfer... values; readers have
        /// to check the flag themselves.
        /// </summary>
        [DataMember]
        public bool Transferred
        {
            get { return _tpmc; }
            set { _tpmc = value; }
        }

        [DataMember]
        public DateTime TransferTime
        {
            get { return _tpmcsj; }
            set { _tpmcsj = value; }
        }

        [DataMember]
        public string TransferStatus
        {
            get { return _tpmcqk; }
            set { _tpmcqk = value; }
        }

        [DataMember]
        public string TransferMethod
        {
            get { return _tpmcfs; }
            set { _tpmcfs = value; }
        }

        /// <summary>
        /// Limited to 0..255 by its byte type, so a quantity above 255 cannot be stored here.
        /// </summary>
        [DataMember]
        public byte TransferQuantity
        {
            get { return _tpmc_sl; }
            set { _tpmc_sl = value; }
        }

        [DataMember]
        public string TransferBatch
        {
            get { return _tpmc_qs; }
            set { _tpmc_qs = value; }
        }

        [DataMember]
        public string TransferStorage
        {
            get { return _tpmc_cc; }
            set { _tpmc_cc = value; }
        }

        /// <summary>
        /// Not computed from TransferQuantity or any other member; it is whatever the caller
        /// assigned.
        /// </summary>
        [DataMember]
        public decimal TransferTotalWeight
        {
            get { return _tpmc_tp_z; }
            set { _tpmc_tp_z = value; }
        }

        [DataMember]
        public string TransferPriorStatus
        {
            get { return _tpmcycqk; }
            set { _tpmcycqk = value; }
        }

        [DataMember]
        public string ExpectedHorizontal
        {
            get { return _ysqk_h; }
            set { _ysqk_h = value; }
        }

        [DataMember]
        public decimal ysqk_h_liang
        {
            get { return _ysqk_h_liang; }
            set { _ysqk_h_liang = value; }
        }

        /// <summary>
        /// RecheckReason is kept even when this is false.
        /// </summary>
        [DataMember]
        public bool Recheck
        {
            get { return _chcx; }
            set { _chcx = value; }
        }

        [DataMember]
        public string RecheckReason
        {
            get { return _chcxyy; }
            set { _chcxyy = value; }
        }

        /// <summary>
        /// Both return counts are plain ints with no range check, so a negative value is stored as
        /// given.
        /// </summary>
        [DataMember]
        public int ReturnCountNew
        {
            get { return _fhzs_n; }
            set { _fhzs_n = value; }
        }

        [DataMember]
        public int ReturnCountWorn
        {
            get { return _fhzs_w; }
            set { _fhzs_w = value; }
        }

        [DataMember]
        public string ReturnOfficer
        {
            get { return _fhys; }
            set { _fhys = value; }
        }

        /// <summary>
        /// Pairs with ReturnOfficer only by convention; no code keeps the two in step.
        /// </summary>
        [DataMember]
        public string fhysid
        {
            get { return _fhysid; }
            set { _fhysid = value; }
        }

        [DataMember]
        public string ViolationSituation
        {
            get { return _wjqk; }
            set { _wjqk = value; }
        }

        [DataMember]
        public string ViolationOrganization
        {
            get { return _wjqk_zz; }
            set { _wjqk_zz = value; }
        }

        [DataMember]
        public string ViolationArrears
        {
            get { return _wjqk_qj; }
            set { _wjqk_qj = value; }
        }

        [DataMember]
        public string Organization
        {
            get { return _zz; }
            set { _zz = value; }
        }

        [DataMember]
        public string OrganizationReason
        {
            get { return _zz_yy; }
            set { _zz_yy = value; }
        }

        [DataMember]
        public string OrganizationDepartment
        {
            get { return _zz_ks; }
            set { _zz_ks = value; }
        }

        [DataMember]
        public string OrganizationDescription
        {
            get { return _zz_sm; }
            set { _zz_sm = value; }
        }

        [DataMember]
        public string Supervision
        {
            get { return _zg; }
            set { _zg = value; }
        }

        /// <summary>
        /// SupervisionWaiverReason is kept even when this is false.
        /// </summary>
        [DataMember]
        public bool SupervisionWaived
        {
            get { return _zg_sw; }
            set { _zg_sw = value; }
        }

        [DataMember]
        public string SupervisionWaiverReason
        {
            get { return _zg_swyy; }
            set { _zg_swyy = value; }
        }


        [DataMember]
        public string Notes
        {
            get { return _bzsm; }
            set { _bzsm = value; }
        }

        [DataMember]
     public string UnitId
     {
         get { return _dwid; }
         set { _dwid = value; }
     }

        [DataMember]
        public byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }

     /// <summary>
     /// Not refreshed when other properties change; only callers set it.
     /// </summary>
     [DataMember]
     public DateTime last_modified
     {
         get { return _last_modified; }
         set { _last_modified = value; }
     }
    }
}
