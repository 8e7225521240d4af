/*
 * Holds one person record as a flat data contract: each value sits in a private field behind a
 * public property marked DataMemberAttribute, whose getter returns the field and whose setter
 * stores what it is given. No member reads or writes another, so there is no required call order
 * and no shared state beyond the individual fields. Strings start empty, flags start false, and
 * byte and DateTime fields start from constants in eroStandComm.DefaultValue, which are the only
 * markers of an unset value. Only the property names form the serialized contract, so the fields
 * can be renamed without changing stored or transmitted data.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;
    
    /// <summary>
    /// With DataContractAttribute present, DataContractSerializer serializes only members marked
    /// DataMemberAttribute. No Name or Namespace is given, so the contract name comes from the
    /// class name and its namespace from the CLR namespace Database. Renaming either breaks
    /// payloads written under the old names.
    /// </summary>
    [DataContractAttribute()]
    public class PersonRecord3
    {
        /// <summary>
        /// None of the fields carries a serialization attribute, so the serializer reaches them
        /// only through the properties. The initializers apply to objects built with new.
        /// DataContractSerializer creates instances without running constructors or initializers,
        /// so a string member missing from the payload comes back null, not string.Empty.
        /// </summary>
        private string _yhid = string.Empty;

        private string _swid = string.Empty;

        private string _xm = string.Empty;

        private string _sfz_hm = string.Empty;

        /// <summary>
        /// Dates start from the shared DefaultValueForNullDate constant rather than a literal, so
        /// code that tests for an unset date has to compare with that same constant. A date missing
        /// from a deserialized payload holds default(DateTime) instead, which need not equal the
        /// constant.
        /// </summary>
        private System.DateTime _csrq = eroStandComm.DefaultValue.DefaultValueForNullDate;

        private string _mz = string.Empty;

        private string _lxdh = string.Empty;

        private string _whcd = string.Empty;

        private string _hyzk = string.Empty;

        private string _hkdz_arrdqid = string.Empty;

        private string _hkdz_dqid = string.Empty;

        private string _hkdz_dqfhmc = string.Empty;

        private string _hkdz_mx = string.Empty;

        private string _jtzz_arrdqid = string.Empty;

        private string _jtzz_dqid = string.Empty;

        private string _jtzz_dqfhmc = string.Empty;

        private string _jtzz_mx = string.Empty;

        /// <summary>
        /// Byte fields start from DefaultValueForByte. As bytes they hold 0 to 255, and nothing
        /// here narrows that range, so any tighter limit has to be enforced by whoever assigns
        /// them.
        /// </summary>
        private byte _yc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _cc = eroStandComm.DefaultValue.DefaultValueForByte;

        private string _rsfs = string.Empty;

        private System.DateTime _mcyj = eroStandComm.DefaultValue.DefaultValueForNullDate;

        private string _jdyy = string.Empty;

        private string _jdyyid = string.Empty;

        private string _ar_xm = string.Empty;

        private string _ar_sfzh = string.Empty;

        private string _ar_lxdh = string.Empty;

        private string _ar_whcd = string.Empty;

        private string _ar_mz = string.Empty;

        private string _ar_hkdz_arrdqid = string.Empty;

        private string _ar_hkdz_dqid = string.Empty;

        private string _ar_hkdz_dqfhmc = string.Empty;

        private string _ar_hkdz_mx = string.Empty;

        private string _ar_xy = string.Empty;

        private string _ar_yj = string.Empty;

        private string _ar_stqk = string.Empty;

        private string _ar_aboxx = string.Empty;

        private string _lxr_xm = string.Empty;

        private string _lxr_gx = string.Empty;

        private string _lxr_lxdh = string.Empty;

        private byte _yjs_cc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _yjs_jq = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _yjs_zq = eroStandComm.DefaultValue.DefaultValueForByte;

        private string _yjs_s = string.Empty;

        private string _yjs_l = string.Empty;

        private string _yjs_xk = string.Empty;

        private string _yjs_tj = string.Empty;

        private byte _ycs_ydzc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_pgc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_zrlc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_rglc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_ywlc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_zc = eroStandComm.DefaultValue.DefaultValueForByte;

        private byte _ycs_zqyc = eroStandComm.DefaultValue.DefaultValueForByte;

        private string _bz = string.Empty;

        /// <summary>
        /// _qr and _qrjd are independent flags that both start false; nothing in this class keeps
        /// them consistent with each other or with _qr_rq.
        /// </summary>
        private bool _qr = false;

        private bool _qrjd = false;

        private System.DateTime _qr_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;

        private string _qr_ys = string.Empty;

        private string _qr_ysid = string.Empty;

        private string _qr_status = string.Empty;

        private string _qr_sm = string.Empty;

        private string _qr_dyb = string.Empty;

        private string _qr_dybid = string.Empty;

        private string _dwid = string.Empty;

        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;

        /// <summary>
        /// No other setter touches this field, so writing any other property leaves the timestamp
        /// unchanged until a caller assigns last_modified explicitly.
        /// </summary>
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Like every property below, this one does no trimming, validation or change notification.
        /// A null or empty string is stored exactly as given and returned as is.
        /// </summary>
        [DataMemberAttribute()]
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
        /// The property and field names differ (TaxId over _swid). Serializers and callers see only
        /// TaxId, so renaming the field is harmless, but renaming the property breaks existing
        /// payloads.
        /// </summary>
        [DataMemberAttribute()]
        public string TaxId
        {
            get
            {
                return _swid;
            }
            set
            {
                _swid = value;
            }
        }

        [DataMemberAttribute()]
        public string Name
        {
            get
            {
                return _xm;
            }
            set
            {
                _xm = value;
            }
        }

        /// <summary>
        /// No length or format check applies, so an identifier of any length or content is stored
        /// unchanged.
        /// </summary>
        [DataMemberAttribute()]
        public string IdNumber
        {
            get
            {
                return _sfz_hm;
            }
            set
            {
                _sfz_hm = value;
            }
        }

        /// <summary>
        /// DateTime is a value type, so this is never null; an unset birth date shows only as the
        /// initial sentinel, or as default(DateTime) after deserialization.
        /// </summary>
        [DataMemberAttribute()]
        public System.DateTime BirthDate
        {
            get
            {
                return _csrq;
            }
            set
            {
                _csrq = value;
            }
        }

        [DataMemberAttribute()]
        public string Ethnicity
        {
            get
            {
                return _mz;
            }
            set
            {
                _mz = value;
            }
        }

        [DataMemberAttribute()]
        public string PhoneNumber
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

        [DataMemberAttribute()]
        public string EducationLevel
        {
            get
            {
                return _whcd;
            }
            set
            {
                _whcd = value;
            }
        }

        [DataMemberAttribute()]
        public string MaritalStatus
        {
            get
            {
                return _hyzk;
            }
            set
            {
                _hyzk = value;
            }
        }

        /// <summary>
        /// The four Household properties are stored separately. Setting HouseholdAreaId does not
        /// update HouseholdAreaName or the other two, so callers must keep them matched themselves.
        /// </summary>
        [DataMemberAttribute()]
        public string HouseholdRegionId
        {
            get
            {
                return _hkdz_arrdqid;
            }
            set
            {
                _hkdz_arrdqid = value;
            }
        }

        [DataMemberAttribute()]
        public string HouseholdAreaId
        {
            get
            {
                return _hkdz_dqid;
            }
            set
            {
                _hkdz_dqid = value;
            }
        }

        [DataMemberAttribute()]
        public string HouseholdAreaName
        {
            get
            {
                return _hkdz_dqfhmc;
            }
            set
            {
                _hkdz_dqfhmc = value;
            }
        }

        [DataMemberAttribute()]
        public string HouseholdAddress
        {
            get
            {
                return _hkdz_mx;
            }
            set
            {
                _hkdz_mx = value;
            }
        }

        /// <summary>
        /// The Residence properties mirror the Household group field for field, and nothing copies
        /// one group into the other or checks that they agree.
        /// </summary>
        [DataMemberAttribute()]
        public string ResidenceRegionId
        {
            get
            {
                return _jtzz_arrdqid;
            }
            set
            {
                _jtzz_arrdqid = value;
            }
        }

        [DataMemberAttribute()]
        public string ResidenceAreaId
        {
            get
            {
                return _jtzz_dqid;
            }
            set
            {
                _jtzz_dqid = value;
            }
        }

        [DataMemberAttribute()]
        public string ResidenceAreaName
        {
            get
            {
                return _jtzz_dqfhmc;
            }
            set
            {
                _jtzz_dqfhmc = value;
            }
        }

        [DataMemberAttribute()]
        public string ResidenceAddress
        {
            get
            {
                return _jtzz_mx;
            }
            set
            {
                _jtzz_mx = value;
            }
        }

        /// <summary>
        /// Assigning an int requires an explicit cast, and an unchecked cast wraps silently:
        /// (byte)300 stores 44, because 300 minus 256 is 44.
        /// </summary>
        [DataMemberAttribute()]
        public byte Rank
        {
            get
            {
                return _yc;
            }
            set
            {
                _yc = value;
            }
        }

        [DataMemberAttribute()]
        public byte Category
        {
            get
            {
                return _cc;
            }
            set
            {
                _cc = value;
            }
        }

        [DataMemberAttribute()]
        public string EntryMethod
        {
            get
            {
                return _rsfs;
            }
            set
            {
                _rsfs = value;
            }
        }

        /// <summary>
        /// The setter does no Kind conversion, so a local or UTC value keeps the Kind the caller
        /// gave it.
        /// </summary>
        [DataMemberAttribute()]
        public System.DateTime ExemptionDate
        {
            get
            {
                return _mcyj;
            }
            set
            {
                _mcyj = value;
            }
        }

        [DataMemberAttribute()]
        public string ReviewReason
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

        /// <summary>
        /// ReviewReason and ReviewReasonId are separate strings. Nothing here derives one from the
        /// other, so changing one leaves the other stale unless the caller sets both.
        /// </summary>
        [DataMemberAttribute()]
        public string ReviewReasonId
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

        /// <summary>
        /// The Relative properties form a second person block with its own identity, contact and
        /// address fields, independent of the primary person's values above.
        /// </summary>
        [DataMemberAttribute()]
        public string RelativeName
        {
            get
            {
                return _ar_xm;
            }
            set
            {
                _ar_xm = value;
            }
        }

        [DataMemberAttribute()]
        public string RelativeIdNumber
        {
            get
            {
                return _ar_sfzh;
            }
            set
            {
                _ar_sfzh = value;
            }
        }

        [DataMemberAttribute()]
        public string RelativePhone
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

        [DataMemberAttribute()]
        public string RelativeEducation
        {
            get
            {
                return _ar_whcd;
            }
            set
            {
                _ar_whcd = value;
            }
        }

        [DataMemberAttribute()]
        public string RelativeEthnicity
        {
            get
            {
                return _ar_mz;
            }
            set
            {
                _ar_mz = value;
            }
        }

        [DataMemberAttribute()]
        public string RelativeHouseholdRegionId
        {
            get
            {
                return _ar_hkdz_arrdqid;
            }
            set
            {
                _ar_hkdz_arrdqid = value;
            }
        }

        [DataMemberAttribute()]
        public string RelativeHouseholdAreaId
        {
            get
            {
                return _ar_hkdz_dqid;
            }
            set
            {
                _ar_hkdz_dqid = value;
            }
        }

        [DataMemberAttribute()]
        public string RelativeHouseholdAreaName
        {
            get
            {
                return _ar_hkdz_dqfhmc;
            }
            set
            {
                _ar_hkdz_dqfhmc = value;
            }
        }

        [DataMemberAttribute()]
        public string RelativeHouseholdAddress
        {
            get
            {
                return _ar_hkdz_mx;
            }
            set
            {
                _ar_hkdz_mx = value;
            }
        }

        [DataMemberAttribute()]
        public string RelativeOccupation
        {
            get
            {
                return _ar_xy;
            }
            set
            {
                _ar_xy = value;
            }
        }

        [DataMemberAttribute()]
        public string RelativeOpinion
        {
            get
            {
                return _ar_yj;
            }
            set
            {
                _ar_yj = value;
            }
        }

        [DataMemberAttribute()]
        public string RelativeHealthStatus
        {
            get
            {
                return _ar_stqk;
            }
            set
            {
                _ar_stqk = value;
            }
        }

        /// <summary>
        /// This member keeps the lower-case name of its field, and DataContractSerializer writes
        /// that exact name as the element name, so renaming the property changes the wire format.
        /// </summary>
        [DataMemberAttribute()]
        public string ar_aboxx
        {
            get
            {
                return _ar_aboxx;
            }
            set
            {
                _ar_aboxx = value;
            }
        }

        /// <summary>
        /// The three Contact properties are plain strings with no link to the Relative block; the
        /// same person can appear in both without any check.
        /// </summary>
        [DataMemberAttribute()]
        public string ContactName
        {
            get
            {
                return _lxr_xm;
            }
            set
            {
                _lxr_xm = value;
            }
        }

        [DataMemberAttribute()]
        public string ContactRelation
        {
            get
            {
                return _lxr_gx;
            }
            set
            {
                _lxr_gx = value;
            }
        }

        [DataMemberAttribute()]
        public string ContactPhone
        {
            get
            {
                return _lxr_lxdh;
            }
            set
            {
                _lxr_lxdh = value;
            }
        }

        /// <summary>
        /// SchoolClass, SchoolCollege and SchoolTerm are bytes limited to 0 to 255, while the four
        /// School properties that follow are free strings.
        /// </summary>
        [DataMemberAttribute()]
        public byte SchoolClass
        {
            get
            {
                return _yjs_cc;
            }
            set
            {
                _yjs_cc = value;
            }
        }

        [DataMemberAttribute()]
        public byte SchoolCollege
        {
            get
            {
                return _yjs_jq;
            }
            set
            {
                _yjs_jq = value;
            }
        }

        [DataMemberAttribute()]
        public byte SchoolTerm
        {
            get
            {
                return _yjs_zq;
            }
            set
            {
                _yjs_zq = value;
            }
        }

        [DataMemberAttribute()]
        public string SchoolProvince
        {
            get
            {
                return _yjs_s;
            }
            set
            {
                _yjs_s = value;
            }
        }

        [DataMemberAttribute()]
        public string SchoolLevel
        {
            get
            {
                return _yjs_l;
            }
            set
            {
                _yjs_l = value;
            }
        }

        [DataMemberAttribute()]
        public string SchoolMajor
        {
            get
            {
                return _yjs_xk;
            }
            set
            {
                _yjs_xk = value;
            }
        }

        [DataMemberAttribute()]
        public string SchoolDetail
        {
            get
            {
                return _yjs_tj;
            }
            set
            {
                _yjs_tj = value;
            }
        }

        /// <summary>
        /// The seven EvaluationScore properties each hold one byte, and nothing computes a total
        /// here. A caller that sums them must use a wider type: seven values of 255 add up to 1785,
        /// far beyond a byte's range.
        /// </summary>
        [DataMemberAttribute()]
        public byte EvaluationScore1
        {
            get
            {
                return _ycs_ydzc;
            }
            set
            {
                _ycs_ydzc = value;
            }
        }

        [DataMemberAttribute()]
        public byte EvaluationScore2
        {
            get
            {
                return _ycs_pgc;
            }
            set
            {
                _ycs_pgc = value;
            }
        }

        [DataMemberAttribute()]
        public byte EvaluationScore3
        {
            get
            {
                return _ycs_zrlc;
            }
            set
            {
                _ycs_zrlc = value;
            }
        }

        [DataMemberAttribute()]
        public byte EvaluationScore4
        {
            get
            {
                return _ycs_rglc;
            }
            set
            {
                _ycs_rglc = value;
            }
        }

        [DataMemberAttribute()]
        public byte EvaluationScore5
        {
            get
            {
                return _ycs_ywlc;
            }
            set
            {
                _ycs_ywlc = value;
            }
        }

        [DataMemberAttribute()]
        public byte EvaluationScore6
        {
            get
            {
                return _ycs_zc;
            }
            set
            {
                _ycs_zc = value;
            }
        }

        [DataMemberAttribute()]
        public byte EvaluationScore7
        {
            get
            {
                return _ycs_zqyc;
            }
            set
            {
                _ycs_zqyc = value;
            }
        }

        [DataMemberAttribute()]
        public string Remarks
        {
            get
            {
                return _bz;
            }
            set
            {
                _bz = value;
            }
        }

        /// <summary>
        /// This flag is stored on its own; setting it does not fill ConfirmationDate,
        /// ConfirmingOfficer or any other confirmation field.
        /// </summary>
        [DataMemberAttribute()]
        public bool IsConfirmed
        {
            get
            {
                return _qr;
            }
            set
            {
                _qr = value;
            }
        }

        [DataMemberAttribute()]
        public bool IsConfirmationReviewed
        {
            get
            {
                return _qrjd;
            }
            set
            {
                _qrjd = value;
            }
        }

        /// <summary>
        /// A confirmation date can be set while IsConfirmed is still false, because no setter
        /// checks the two against each other.
        /// </summary>
        [DataMemberAttribute()]
        public System.DateTime ConfirmationDate
        {
            get
            {
                return _qr_rq;
            }
            set
            {
                _qr_rq = value;
            }
        }

        [DataMemberAttribute()]
        public string ConfirmingOfficer
        {
            get
            {
                return _qr_ys;
            }
            set
            {
                _qr_ys = value;
            }
        }

        /// <summary>
        /// The lower-case member name is also the serialized element name, as with ar_aboxx.
        /// </summary>
        [DataMemberAttribute()]
        public string qr_ysid
        {
            get
            {
                return _qr_ysid;
            }
            set
            {
                _qr_ysid = value;
            }
        }

        /// <summary>
        /// The status is a free string with no fixed set of values enforced here, so comparisons
        /// against it depend on exact spelling and case.
        /// </summary>
        [DataMemberAttribute()]
        public string qr_status
        {
            get
            {
                return _qr_status;
            }
            set
            {
                _qr_status = value;
            }
        }

        [DataMemberAttribute()]
        public string ConfirmationNote
        {
            get
            {
                return _qr_sm;
            }
            set
            {
                _qr_sm = value;
            }
        }

        [DataMemberAttribute()]
        public string ConfirmationRecordName
        {
            get
            {
                return _qr_dyb;
            }
            set
            {
                _qr_dyb = value;
            }
        }

        [DataMemberAttribute()]
        public string qr_dybid
        {
            get
            {
                return _qr_dybid;
            }
            set
            {
                _qr_dybid = value;
            }
        }

        /// <summary>
        /// UnitId is held as a plain string with no lookup or existence check in this class.
        /// </summary>
        [DataMemberAttribute()]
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
        /// State is a raw byte with no enumeration bound to it, so any value from 0 to 255 is
        /// accepted and round-trips unchanged.
        /// </summary>
        [DataMemberAttribute()]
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
        /// No DataMember sets an Order, so DataContractSerializer writes members by name in ordinal
        /// order, which puts lower-case names such as last_modified and qr_status after all
        /// capitalized ones. A new member therefore lands by its name, not by its position in the
        /// class. On reading, the serializer expects that order and skips elements that arrive out
        /// of sequence.
        /// </summary>
        [DataMemberAttribute()]
        public System.DateTime last_modified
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
