/*
 * Holds one diagnosis entry as a mutable data-contract object with no behaviour of its own. Each
 * private field backs one public property: the getter returns the field and the setter overwrites
 * it without any check. Because the class is marked DataContract, only the DataMember properties
 * are serialized, under their property names, and the private fields are not. Strings start empty,
 * the referral flag starts false, and the byte status and the dates start from shared values in
 * eroStandComm.DefaultValue. No call order is required, so any property may be read or written at
 * any time.
 */
using System;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// DataContractSerializer creates instances without running the constructor or the field
    /// initializers. A member missing from an incoming payload therefore comes back as null,
    /// DateTime.MinValue, zero or false, not as the defaults set below. Code that relies on those
    /// defaults should only trust them on instances built with new.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]
    public class DiagnosisLog
    {
        
        /// <summary>
        /// String fields start as String.Empty rather than null, so a freshly constructed instance
        /// can be compared or concatenated without null checks. None of the setters reject null, so
        /// after an assignment or a deserialization a null can still appear.
        /// </summary>
        System.String _yhid = System.String.Empty;
        System.String _sjid = System.String.Empty;
        System.String _etid = System.String.Empty;
        /// <summary>
        /// Every date field here starts from the same eroStandComm.DefaultValue member, because a
        /// DateTime cannot be null. To tell whether a date was ever set on a constructed instance,
        /// compare it against that same member.
        /// </summary>
        System.DateTime _zdsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
        System.String _sznl = System.String.Empty;
        System.String _xzcc_qk = System.String.Empty;
        System.String _xzcc_ts = System.String.Empty;
        System.String _zdxx = System.String.Empty;
        System.String _zdjg = System.String.Empty;
        System.String _zd_qz = System.String.Empty;
        System.String _zd_qtqz = System.String.Empty;
        System.String _zd_dqz = System.String.Empty;
        System.String _zd_qtdqz = System.String.Empty;
        /// <summary>
        /// The bool field has no third state. A constructed instance reads false, and that cannot
        /// be told apart from an explicit false.
        /// </summary>
        System.Boolean _zz = false;
        System.String _zddwid = System.String.Empty;
        System.String _zddwmc = System.String.Empty;
        System.String _zdys = System.String.Empty;
        /// <summary>
        /// The status is a plain byte, so it can only hold 0 to 255. An int can be assigned only
        /// through an explicit cast, and with that cast an out-of-range value wraps or throws
        /// depending on the checked context.
        /// </summary>
        System.Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        System.String _dwid = System.String.Empty;
        System.DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        System.String _cjczyxm = System.String.Empty;
        System.DateTime _xgrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        System.String _xgczyxm = System.String.Empty;
        System.DateTime _scrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        System.String _scczyid = System.String.Empty;
        System.String _scczyxm = System.String.Empty;
        System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// The body is empty, so all starting state comes from the field initializers above, which
        /// run before it.
        /// </summary>
        public DiagnosisLog()
        {
            
        }
        
        /// <summary>
        /// No DataMember here sets Name or Order. The serialized element name is therefore the
        /// property name, and members are written in alphabetical order. Renaming a property breaks
        /// payloads produced under the old name.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String UserId
        {
            get { return _yhid; }
            set { _yhid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String RecordId
        {
            get { return _sjid; }
            set { _sjid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String ArchiveId
        {
            get { return _etid; }
            set { _etid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime DiagnosisTime
        {
            get { return _zdsj; }
            set { _zdsj = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String ActualAge
        {
            get { return _sznl; }
            set { _sznl = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String SymptomStatus
        {
            get { return _xzcc_qk; }
            set { _xzcc_qk = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String SymptomRemark
        {
            get { return _xzcc_ts; }
            set { _xzcc_ts = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String DiagnosisInfo
        {
            get { return _zdxx; }
            set { _zdxx = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String DiagnosisResult
        {
            get { return _zdjg; }
            set { _zdjg = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String PrimaryDiagnosis
        {
            get { return _zd_qz; }
            set { _zd_qz = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String OtherDiagnosis
        {
            get { return _zd_qtqz; }
            set { _zd_qtqz = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String PendingDiagnosis
        {
            get { return _zd_dqz; }
            set { _zd_dqz = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String OtherPendingDiagnosis
        {
            get { return _zd_qtdqz; }
            set { _zd_qtdqz = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Boolean IsReferred
        {
            get { return _zz; }
            set { _zz = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String DiagnosingUnitId
        {
            get { return _zddwid; }
            set { _zddwid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String DiagnosingUnitName
        {
            get { return _zddwmc; }
            set { _zddwmc = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String DiagnosingDoctor
        {
            get { return _zdys; }
            set { _zdys = value;}
        }
        
        /// <summary>
        /// This class gives the status byte no meaning and accepts any value; nothing here ties it
        /// to the Deleted fields below.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.Byte Status
        {
            get { return _zt; }
            set { _zt = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String UnitId
        {
            get { return _dwid; }
            set { _dwid = value;}
        }
        
        /// <summary>
        /// The Created, Modified and Deleted groups each pair a date with an operator name, and the
        /// Deleted group also has an id. The setters do not link the halves, so setting one leaves
        /// the other unchanged.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime CreatedDate
        {
            get { return _cjrq; }
            set { _cjrq = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String CreatedByName
        {
            get { return _cjczyxm; }
            set { _cjczyxm = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ModifiedDate
        {
            get { return _xgrq; }
            set { _xgrq = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String ModifiedByName
        {
            get { return _xgczyxm; }
            set { _xgczyxm = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime DeletedDate
        {
            get { return _scrq; }
            set { _scrq = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String DeletedById
        {
            get { return _scczyid; }
            set { _scczyid = value;}
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.String DeletedByName
        {
            get { return _scczyxm; }
            set { _scczyxm = value;}
        }
        
        /// <summary>
        /// The lowercase name is kept here, and because the member name comes from the property,
        /// the serialized element is also called last_modified.
        /// </summary>
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value;}
        }
    }
}
