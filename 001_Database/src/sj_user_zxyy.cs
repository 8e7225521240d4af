/*
 * Defines four serializable records that share UserId, HospitalId, Remark, Status and
 * last_modified. The first has doctor, department, project, amount, check-in and cancellation
 * members. The second has a group name, contacts and male and female head counts. The third
 * describes an item with cost and flags, and the fourth repeats every item member and adds
 * personnel and class fields. None of the classes inherits from or refers to another, so any link
 * between rows, such as matching RecordId or HospitalId values, is left to the code that fills
 * them. Each property only stores and returns its own field, and all are exposed to
 * DataContractSerializer by property name.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only [DataMember] members are serialized. The private fields carry no attribute, so renaming
    /// a field leaves the contract as it is, while renaming a property changes it.
    /// </summary>
    [DataContract]
    public class sj_user_zxyy
    {
        /// <summary>
        /// Empty. The field initializers below apply to objects built with new, not to ones
        /// produced by DataContractSerializer, which skips constructors and leaves missing strings
        /// null.
        /// </summary>
        public sj_user_zxyy()
        {
        }

        string _yhid = string.Empty;
        [ DataMember ]
        public string UserId
        {
            get{ return _yhid;}
            set{ _yhid = value;}
        }
        string _yyid = string.Empty;
        [ DataMember ]
        public string HospitalId
        {
            get{ return _yyid;}
            set{ _yyid = value;}
        }
        string _sdid = string.Empty;
        [ DataMember ]
        public string SdId
        {
            get{ return _sdid;}
            set{ _sdid = value;}
        }
        /// <summary>
        /// openid, dybid and yy_xmid keep lower-case names, and since [DataMember] sets no Name,
        /// those exact spellings are the serialized member names.
        /// </summary>
        string _openid = string.Empty;
        [ DataMember ]
        public string openid
        {
            get{ return _openid;}
            set{ _openid = value;}
        }
        string _dyb = string.Empty;
        [ DataMember ]
        public string Subscription
        {
            get{ return _dyb;}
            set{ _dyb = value;}
        }
        string _dybid = string.Empty;
        [ DataMember ]
        public string dybid
        {
            get{ return _dybid;}
            set{ _dybid = value;}
        }
        /// <summary>
        /// Date and CancelTime are non-nullable DateTime values. The DefaultValue member they start
        /// from is their only unassigned state, and an assigned value equal to it cannot be told
        /// apart.
        /// </summary>
        DateTime _rq = DefaultValue.DefaultValueForNullDate;
        [ DataMember ]
        public DateTime Date
        {
            get{ return _rq;}
            set{ _rq = value;}
        }
        string _ksid = string.Empty;
        [ DataMember ]
        public string DepartmentId
        {
            get{ return _ksid;}
            set{ _ksid = value;}
        }
        string _ksmc = string.Empty;
        [ DataMember ]
        public string DepartmentName
        {
            get{ return _ksmc;}
            set{ _ksmc = value;}
        }
        string _ysid = string.Empty;
        [ DataMember ]
        public string DoctorId
        {
            get{ return _ysid;}
            set{ _ysid = value;}
        }
        string _ysmc = string.Empty;
        [ DataMember ]
        public string DoctorName
        {
            get{ return _ysmc;}
            set{ _ysmc = value;}
        }
        string _yy_xmid = string.Empty;
        [ DataMember ]
        public string yy_xmid
        {
            get{ return _yy_xmid;}
            set{ _yy_xmid = value;}
        }
        string _yy_xmmc = string.Empty;
        [ DataMember ]
        public string ProjectName
        {
            get{ return _yy_xmmc;}
            set{ _yy_xmmc = value;}
        }
        string _yy_xmlx = string.Empty;
        [ DataMember ]
        public string ProjectType
        {
            get{ return _yy_xmlx;}
            set{ _yy_xmlx = value;}
        }
        /// <summary>
        /// TotalAmount is decimal, so amounts keep exact base-10 digits (0.1 + 0.2 is exactly 0.3).
        /// It is not tied to the Amount of any item record; the total is whatever the caller
        /// stores.
        /// </summary>
        decimal _yy_zje = DefaultValue.DefaultValueForDecimal;
        [ DataMember ]
        public decimal TotalAmount
        {
            get{ return _yy_zje;}
            set{ _yy_zje = value;}
        }
        string _yy_bzxx = string.Empty;
        [ DataMember ]
        public string ProjectRemark
        {
            get{ return _yy_bzxx;}
            set{ _yy_bzxx = value;}
        }
        /// <summary>
        /// CheckedIn and Cancelled are separate flags and may both be true; no setter clears one
        /// when the other is set.
        /// </summary>
        bool _qd = false;
        [ DataMember ]
        public bool CheckedIn
        {
            get{ return _qd;}
            set{ _qd = value;}
        }
        /// <summary>
        /// Setting Cancelled does not stamp CancelTime or require CancelReason. Each of the three
        /// is stored only when assigned, so a cancelled row can still carry the starting date and
        /// an empty reason.
        /// </summary>
        bool _qx = false;
        [ DataMember ]
        public bool Cancelled
        {
            get{ return _qx;}
            set{ _qx = value;}
        }
        DateTime _qx_sj = DefaultValue.DefaultValueForNullDate;
        [ DataMember ]
        public DateTime CancelTime
        {
            get{ return _qx_sj;}
            set{ _qx_sj = value;}
        }
        string _qx_sm = string.Empty;
        [ DataMember ]
        public string CancelReason
        {
            get{ return _qx_sm;}
            set{ _qx_sm = value;}
        }
        string _bz = string.Empty;
        [ DataMember ]
        public string Remark
        {
            get{ return _bz;}
            set{ _bz = value;}
        }
        string _dwid = string.Empty;
        [ DataMember ]
        public string UnitId
        {
            get{ return _dwid;}
            set{ _dwid = value;}
        }
        /// <summary>
        /// Status is a byte in every class here, so codes are limited to 0 through 255.
        /// </summary>
        byte _zt = DefaultValue.DefaultValueForByte;
        [ DataMember ]
        public byte Status
        {
            get{ return _zt;}
            set{ _zt = value;}
        }
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [ DataMember ]
        public DateTime last_modified
        {
            get{ return _last_modified;}
            set{ _last_modified = value;}
        }
    }

    /// <summary>
    /// Shares UserId and HospitalId with the other classes but holds no list of people, only a
    /// group name, contact details and two counts.
    /// </summary>
    [DataContract]
    public class sj_user_zxyy_ttxx
    {
        public sj_user_zxyy_ttxx()
        {
        }

        string _yhid = string.Empty;
        [ DataMember ]
        public string UserId
        {
            get{ return _yhid;}
            set{ _yhid = value;}
        }
        string _yyid = string.Empty;
        [ DataMember ]
        public string HospitalId
        {
            get{ return _yyid;}
            set{ _yyid = value;}
        }
        string _ttmc = string.Empty;
        [ DataMember ]
        public string GroupName
        {
            get{ return _ttmc;}
            set{ _ttmc = value;}
        }
        string _lxfs = string.Empty;
        [ DataMember ]
        public string ContactMethod
        {
            get{ return _lxfs;}
            set{ _lxfs = value;}
        }
        string _lxr = string.Empty;
        [ DataMember ]
        public string ContactPerson
        {
            get{ return _lxr;}
            set{ _lxr = value;}
        }
        string _lxr_dh = string.Empty;
        [ DataMember ]
        public string ContactPhone
        {
            get{ return _lxr_dh;}
            set{ _lxr_dh = value;}
        }
        /// <summary>
        /// MaleCount and FemaleCount start from a DefaultValue int member, and no total is stored.
        /// The setters accept any int, negatives included, so a sum has to be computed from both
        /// and no range is enforced here.
        /// </summary>
        int _rs_nan = DefaultValue.DefaultValueForInt;
        [ DataMember ]
        public int MaleCount
        {
            get{ return _rs_nan;}
            set{ _rs_nan = value;}
        }
        int _rs_nv = DefaultValue.DefaultValueForInt;
        [ DataMember ]
        public int FemaleCount
        {
            get{ return _rs_nv;}
            set{ _rs_nv = value;}
        }
        string _bz = string.Empty;
        [ DataMember ]
        public string Remark
        {
            get{ return _bz;}
            set{ _bz = value;}
        }
        byte _zt = DefaultValue.DefaultValueForByte;
        [ DataMember ]
        public byte Status
        {
            get{ return _zt;}
            set{ _zt = value;}
        }
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [ DataMember ]
        public DateTime last_modified
        {
            get{ return _last_modified;}
            set{ _last_modified = value;}
        }
    }

    /// <summary>
    /// Describes one item line: which item, its cost type, amount and unit, and two flags. RecordId
    /// and fwxmid are plain strings with no reference to another object.
    /// </summary>
    [DataContract]
    public class sj_user_zxyy_xmmx
    {
        public sj_user_zxyy_xmmx()
        {
        }

        string _yhid = string.Empty;
        [ DataMember ]
        public string UserId
        {
            get{ return _yhid;}
            set{ _yhid = value;}
        }
        string _sjid = string.Empty;
        [ DataMember ]
        public string RecordId
        {
            get{ return _sjid;}
            set{ _sjid = value;}
        }
        string _yyid = string.Empty;
        [ DataMember ]
        public string HospitalId
        {
            get{ return _yyid;}
            set{ _yyid = value;}
        }
        string _fwxmid = string.Empty;
        [ DataMember ]
        public string fwxmid
        {
            get{ return _fwxmid;}
            set{ _fwxmid = value;}
        }
        string _xmid = string.Empty;
        [ DataMember ]
        public string ItemId
        {
            get{ return _xmid;}
            set{ _xmid = value;}
        }
        string _xmmc = string.Empty;
        [ DataMember ]
        public string ItemName
        {
            get{ return _xmmc;}
            set{ _xmmc = value;}
        }
        string _fylx = string.Empty;
        [ DataMember ]
        public string CostType
        {
            get{ return _fylx;}
            set{ _fylx = value;}
        }
        /// <summary>
        /// Amount is decimal like TotalAmount, so adding item amounts gives an exact sum, e.g.
        /// 19.99 + 0.01 = 20.00 with no rounding drift.
        /// </summary>
        decimal _je = DefaultValue.DefaultValueForDecimal;
        [ DataMember ]
        public decimal Amount
        {
            get{ return _je;}
            set{ _je = value;}
        }
        string _unit = string.Empty;
        [ DataMember ]
        public string Unit
        {
            get{ return _unit;}
            set{ _unit = value;}
        }
        /// <summary>
        /// MandatoryItem and CommonItem both start false and are independent; an item can be both,
        /// either or neither.
        /// </summary>
        bool _bcxm = false;
        [ DataMember ]
        public bool MandatoryItem
        {
            get{ return _bcxm;}
            set{ _bcxm = value;}
        }
        bool _gxxm = false;
        [ DataMember ]
        public bool CommonItem
        {
            get{ return _gxxm;}
            set{ _gxxm = value;}
        }
        string _bz = string.Empty;
        [ DataMember ]
        public string Remark
        {
            get{ return _bz;}
            set{ _bz = value;}
        }
        byte _zt = DefaultValue.DefaultValueForByte;
        [ DataMember ]
        public byte Status
        {
            get{ return _zt;}
            set{ _zt = value;}
        }
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [ DataMember ]
        public DateTime last_modified
        {
            get{ return _last_modified;}
            set{ _last_modified = value;}
        }
    }

    /// <summary>
    /// Carries every member of sj_user_zxyy_xmmx under the same names and types, plus EntryId,
    /// PersonnelId, PersonnelName, ClassCategory and ClassName. The two classes are unrelated
    /// types, so one cannot be passed where the other is expected. A member added to the item class
    /// must be added here by hand to keep the two in step.
    /// </summary>
    [DataContract]
    public class sj_user_zxyy_xmmx_person
    {
        public sj_user_zxyy_xmmx_person()
        {
        }

        string _yhid = string.Empty;
        [ DataMember ]
        public string UserId
        {
            get{ return _yhid;}
            set{ _yhid = value;}
        }
        string _sjid = string.Empty;
        [ DataMember ]
        public string RecordId
        {
            get{ return _sjid;}
            set{ _sjid = value;}
        }
        string _yyid = string.Empty;
        [ DataMember ]
        public string HospitalId
        {
            get{ return _yyid;}
            set{ _yyid = value;}
        }
        /// <summary>
        /// These five members are the only ones this class adds to the item layout. Like the rest,
        /// they start as string.Empty and accept null through their setters.
        /// </summary>
        string _etid = string.Empty;
        [ DataMember ]
        public string EntryId
        {
            get{ return _etid;}
            set{ _etid = value;}
        }
        string _yeyid = string.Empty;
        [ DataMember ]
        public string PersonnelId
        {
            get{ return _yeyid;}
            set{ _yeyid = value;}
        }
        string _yeymc = string.Empty;
        [ DataMember ]
        public string PersonnelName
        {
            get{ return _yeymc;}
            set{ _yeymc = value;}
        }
        string _bjlb = string.Empty;
        [ DataMember ]
        public string ClassCategory
        {
            get{ return _bjlb;}
            set{ _bjlb = value;}
        }
        string _bjmc = string.Empty;
        [ DataMember ]
        public string ClassName
        {
            get{ return _bjmc;}
            set{ _bjmc = value;}
        }
        string _fwxmid = string.Empty;
        [ DataMember ]
        public string fwxmid
        {
            get{ return _fwxmid;}
            set{ _fwxmid = value;}
        }
        string _xmid = string.Empty;
        [ DataMember ]
        public string ItemId
        {
            get{ return _xmid;}
            set{ _xmid = value;}
        }
        string _xmmc = string.Empty;
        [ DataMember ]
        public string ItemName
        {
            get{ return _xmmc;}
            set{ _xmmc = value;}
        }
        string _fylx = string.Empty;
        [ DataMember ]
        public string CostType
        {
            get{ return _fylx;}
            set{ _fylx = value;}
        }
        /// <summary>
        /// Each instance carries its own Amount; nothing here derives it from, or checks it
        /// against, the matching item record.
        /// </summary>
        decimal _je = DefaultValue.DefaultValueForDecimal;
        [ DataMember ]
        public decimal Amount
        {
            get{ return _je;}
            set{ _je = value;}
        }
        string _unit = string.Empty;
        [ DataMember ]
        public string Unit
        {
            get{ return _unit;}
            set{ _unit = value;}
        }
        bool _bcxm = false;
        [ DataMember ]
        public bool MandatoryItem
        {
            get{ return _bcxm;}
            set{ _bcxm = value;}
        }
        bool _gxxm = false;
        [ DataMember ]
        public bool CommonItem
        {
            get{ return _gxxm;}
            set{ _gxxm = value;}
        }
        string _bz = string.Empty;
        [ DataMember ]
        public string Remark
        {
            get{ return _bz;}
            set{ _bz = value;}
        }
        byte _zt = DefaultValue.DefaultValueForByte;
        [ DataMember ]
        public byte Status
        {
            get{ return _zt;}
            set{ _zt = value;}
        }
        /// <summary>
        /// last_modified is a DateTime in all four classes and, like the other members, is set only
        /// by callers; no setter here updates it when another member changes.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [ DataMember ]
        public DateTime last_modified
        {
            get{ return _last_modified;}
            set{ _last_modified = value;}
        }
    }
}
