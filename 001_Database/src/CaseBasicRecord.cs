/*
 * Holds one log entry for a case's basic record as private fields, each exposed through a property
 * whose getter and setter only read or write that one field. The class has no logic of its own.
 * Values come in through setters or through data contract deserialization and go out unchanged.
 * Nothing here validates a value, links two members or derives one member from another. The first
 * seven fields (LogId through UserId) and the closing UnitId, State and last_modified members are
 * laid out the same way in the other three record classes of this namespace.
 */
using System;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// DataContract makes serialization opt-in. Only the properties marked DataMember are written,
    /// and they are written under their property names, so the private underscore fields never
    /// appear in the payload and renaming a property changes the serialized name. With no Namespace
    /// given, the contract namespace is derived from the CLR namespace Database. Members without an
    /// Order are emitted in ordinal name order, so capitalized names such as ArchiveId and
    /// UsesAntiviral come before lowercase ones such as ar_grid, dybid and status.
    /// </summary>
    [System.Runtime.Serialization.DataContract]
    public class CaseBasicRecord
    {
        //日志id
        private string _rzid = string.Empty;
        //操作员id
        private string _czyid = string.Empty;
        //操作员姓名
        private string _czyxm = string.Empty;
        //日期
        private DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        //状态
        private string _status = string.Empty;
        //日志备注
        private string _rzbz = string.Empty;
        //用户id
        private string _yhid = string.Empty;
        //档案id
        private string _daid = string.Empty;
        //档案编号
        private string _dabh = string.Empty;
        //个人id
        private string _grid = string.Empty;
        //联系电话(个人)
        private string _lxdh = string.Empty;
        //个人id(爱人)
        private string _ar_grid = string.Empty;
        //联系电话(爱人)
        private string _ar_lxdh = string.Empty;
        /// <summary>
        /// _jdrq starts at the same null-date value as _rq, so test for an unset date by comparing
        /// against eroStandComm.DefaultValue.DefaultValueForNullDate rather than a fixed date.
        /// These defaults are field initializers. DataContractSerializer builds instances without
        /// running initializers or constructors, so after deserialization a member missing from the
        /// payload is null for strings and default(DateTime) for dates, not these values.
        /// </summary>
        private DateTime _jdrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// _jdyyid and _jdyy are stored independently and exposed as ResolutionReasonId and
        /// ResolutionReason. No setter copies or checks one against the other, so updating one
        /// leaves the other as it was.
        /// </summary>
        private string _jdyyid = string.Empty;
        private string _jdyy = string.Empty;
        /// <summary>
        /// _jsys and _jsysid become Handler and jsysid. They are separate fields with no link kept
        /// between them.
        /// </summary>
        private string _jsys = string.Empty;
        private string _jsysid = string.Empty;
        /// <summary>
        /// _jdsm is exposed as ResolutionNote. Like every string field here, its setter accepts
        /// null, so the Empty initializer is a starting value and not a guarantee.
        /// </summary>
        private string _jdsm = string.Empty;
        /// <summary>
        /// _dyb and _dybid become TemplateTable and dybid, the same member names used by the
        /// condition and message records in this namespace.
        /// </summary>
        private string _dyb = string.Empty;
        private string _dybid = string.Empty;
        //hiv
        private string _hiv = string.Empty;
        //梅毒
        private string _tp = string.Empty;
        //乙肝
        private string _hbv = string.Empty;
        //是否服用抗病毒药物
        private bool _fyyw = false;
        /// <summary>
        /// _fyyw_sd, _fyyw_mc and _fyyw_gl are plain strings beside the _fyyw flag. The flag does
        /// not gate them, so their text stays stored while UsesAntiviral is false.
        /// </summary>
        private string _fyyw_sd = string.Empty;
        //药物名称
        private string _fyyw_mc = string.Empty;
        private string _fyyw_gl = string.Empty;
        //配偶hiv
        private string _ar_hiv = string.Empty;
        //配偶梅毒
        private string _ar_tp = string.Empty;
        //配偶乙肝
        private string _ar_hbv = string.Empty;
        //管理日期
        private DateTime _glrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        //管理单位
        private string _gldw = string.Empty;
        //管理单位id
        private string _gldwid = string.Empty;
        //是否结案
        private bool _ja = false;
        //结案时间
        private DateTime _ja_sj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        //结案原因
        private string _ja_yy = string.Empty;
        //单位id
        private string _dwid = string.Empty;
        //状态
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        //最后修改
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Each DataMember here keeps the default settings. IsRequired is false, so a payload
        /// without this member still deserializes. EmitDefaultValue is true, so empty strings,
        /// false and zero are still written out.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string LogId
        {
            get
            {
                return _rzid;
            }
            // DataContractSerializer needs both accessors on a DataMember property; without a
            // setter the type can no longer be serialized.
            set
            {
                _rzid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string OperatorId
        {
            get
            {
                return _czyid;
            }
            set
            {
                _czyid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string OperatorName
        {
            get
            {
                return _czyxm;
            }
            set
            {
                _czyxm = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public DateTime LogDate
        {
            get
            {
                return _rq;
            }
            set
            {
                _rq = value;
            }
        }
        /// <summary>
        /// status (a string, backed by _status) and State (a byte, backed by _zt) are separate data
        /// members with separate storage, and setting one never changes the other.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string status
        {
            get
            {
                return _status;
            }
            set
            {
                _status = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string LogRemark
        {
            get
            {
                return _rzbz;
            }
            set
            {
                _rzbz = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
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
        [System.Runtime.Serialization.DataMember()]
        public string ArchiveId
        {
            get
            {
                return _daid;
            }
            set
            {
                _daid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string ArchiveNumber
        {
            get
            {
                return _dabh;
            }
            set
            {
                _dabh = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string PersonId
        {
            get
            {
                return _grid;
            }
            set
            {
                _grid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string ContactPhone
        {
            get
            {
                return _lxdh;
            }
            set
            {
                _lxdh = value;
            }
        }
        /// <summary>
        /// ar_grid keeps the field's own spelling as its member name, so clients see it as ar_grid,
        /// while its partner phone field is exposed as RelatedContactPhone.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string ar_grid
        {
            get
            {
                return _ar_grid;
            }
            set
            {
                _ar_grid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string RelatedContactPhone
        {
            get
            {
                return _ar_lxdh;
            }
            set
            {
                _ar_lxdh = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public DateTime ResolutionDate
        {
            get
            {
                return _jdrq;
            }
            set
            {
                _jdrq = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string ResolutionReasonId
        {
            get
            {
                return _jdyyid;
            }
            set
            {
                _jdyyid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string ResolutionReason
        {
            get
            {
                return _jdyy;
            }
            set
            {
                _jdyy = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string Handler
        {
            get
            {
                return _jsys;
            }
            set
            {
                _jsys = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string jsysid
        {
            get
            {
                return _jsysid;
            }
            set
            {
                _jsysid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string ResolutionNote
        {
            get
            {
                return _jdsm;
            }
            set
            {
                _jdsm = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string TemplateTable
        {
            get
            {
                return _dyb;
            }
            set
            {
                _dyb = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string dybid
        {
            get
            {
                return _dybid;
            }
            set
            {
                _dybid = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string HivStatus
        {
            get
            {
                return _hiv;
            }
            set
            {
                _hiv = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string SyphilisStatus
        {
            get
            {
                return _tp;
            }
            set
            {
                _tp = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string HepatitisBStatus
        {
            get
            {
                return _hbv;
            }
            set
            {
                _hbv = value;
            }
        }
        /// <summary>
        /// A bool defaults to false both from its initializer and as default(bool). After
        /// deserialization, a missing member and an explicit false therefore look the same.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public bool UsesAntiviral
        {
            get
            {
                return _fyyw;
            }
            set
            {
                _fyyw = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string AntiviralDosage
        {
            get
            {
                return _fyyw_sd;
            }
            set
            {
                _fyyw_sd = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string AntiviralDrugName
        {
            get
            {
                return _fyyw_mc;
            }
            set
            {
                _fyyw_mc = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string AntiviralManagement
        {
            get
            {
                return _fyyw_gl;
            }
            set
            {
                _fyyw_gl = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string RelatedHivStatus
        {
            get
            {
                return _ar_hiv;
            }
            set
            {
                _ar_hiv = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string RelatedSyphilisStatus
        {
            get
            {
                return _ar_tp;
            }
            set
            {
                _ar_tp = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string RelatedHepatitisBStatus
        {
            get
            {
                return _ar_hbv;
            }
            set
            {
                _ar_hbv = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public DateTime ManagementDate
        {
            get
            {
                return _glrq;
            }
            set
            {
                _glrq = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string ManagingUnit
        {
            get
            {
                return _gldw;
            }
            set
            {
                _gldw = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string gldwid
        {
            get
            {
                return _gldwid;
            }
            set
            {
                _gldwid = value;
            }
        }
        /// <summary>
        /// CaseClosed, CaseClosedDate and CaseClosedReason are not tied together. Setting
        /// CaseClosed to true leaves the date at its null-date default until a caller sets it, and
        /// setting it back to false clears neither the date nor the reason.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public bool CaseClosed
        {
            get
            {
                return _ja;
            }
            set
            {
                _ja = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public DateTime CaseClosedDate
        {
            get
            {
                return _ja_sj;
            }
            set
            {
                _ja_sj = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string CaseClosedReason
        {
            get
            {
                return _ja_yy;
            }
            set
            {
                _ja_yy = value;
            }
        }
        [System.Runtime.Serialization.DataMember()]
        public string UnitId
        {
            get
            {
                return _dwid;
            }
            set
            {
                _dwid = value;
            }
        }
        /// <summary>
        /// A byte holds 0 to 255. Assigning a larger int needs an explicit cast, which in an
        /// unchecked context keeps only the low eight bits, so 256 becomes 0 and 300 becomes 44.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public byte State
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
        /// <summary>
        /// Nothing in this class updates last_modified when other setters run. It changes only
        /// through this setter or through deserialization, so any timestamp it holds was supplied
        /// from outside.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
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
