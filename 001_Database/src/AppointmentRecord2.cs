/*
 * Holds one appointment and visit entry as a plain data contract. Private fields carry the values,
 * and public properties marked [DataMember] expose them under the property names. Each setter
 * stores its value as given, with no checks and no link between members. The date, weekday, reason
 * and officer values therefore agree only if the caller keeps them in step. A newly constructed
 * record has empty strings, while its dates, number and status start from DefaultValue members.
 */
namespace Database
{
    using eroStandComm;
    using System;
    using System.Runtime.Serialization;

    /// <summary>
    /// [DataContract] makes serialization opt-in, so only the [DataMember] properties are written
    /// and the private fields never are. With no Name or Order given, DataContractSerializer writes
    /// each member under its property name, in alphabetical order. Renaming a property therefore
    /// changes the member name that any peer must read.
    /// </summary>
    [DataContract]
    public class AppointmentRecord2
    {
        /// <summary>
        /// Field initializers run only when the object is built with new. DataContractSerializer
        /// creates instances without running them, so a member missing from the incoming payload
        /// stays at default(T): a string is then null, not string.Empty.
        /// </summary>
        private string _dwid = string.Empty;
        private string _fzjc = string.Empty;
        private string _gwycfid = string.Empty;
        private string _sffs = string.Empty;
        private string _sfsm = string.Empty;
        private string _sfyy = string.Empty;
        private string _sfysid = string.Empty;
        private string _sfyyid = string.Empty;
        private string _sfys = string.Empty;
        private string _sjid = string.Empty;
        private string _yhid = string.Empty;
        private string _yyrq_xqi = string.Empty;
        private string _yyyy = string.Empty;
        private string _yyyyid = string.Empty;
        private string _yyys = string.Empty;
        private string _yyysid = string.Empty;
        private string _yz = string.Empty;
        private string _zs = string.Empty;
        /// <summary>
        /// A DateTime cannot be null, so an unset visit or appointment date holds
        /// DefaultValue.DefaultValueForNullDate, and code testing for "no date" must compare with
        /// that member. A date absent from a deserialized payload holds DateTime.MinValue instead,
        /// which matches only if that member equals it.
        /// </summary>
        private System.DateTime _sfrq = DefaultValue.DefaultValueForNullDate;
        private System.DateTime _yyrq = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Kept apart from the text in _yz, and neither is computed from the other. A record can
        /// carry verification text together with a different or still-default number.
        /// </summary>
        private int _yz2 = DefaultValue.DefaultValueForInt;
        private System.DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// As a byte, the status range is 0 to 255. An int cast into it in an unchecked context
        /// wraps: (byte)256 stores 0 and (byte)300 stores 44.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;

        /// <summary>
        /// Each accessor below is a direct read or write of one field, with no validation or null
        /// check. A null assigned here is kept and later serialized as null.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get
            {
                return this._yhid;
            }
            set
            {
                this._yhid = value;
            }
        }
        [DataMember]
        public string EventId
        {
            get
            {
                return this._sjid;
            }
            set
            {
                this._sjid = value;
            }
        }
        [DataMember]
        public string ArchiveId
        {
            get
            {
                return this._gwycfid;
            }
            set
            {
                this._gwycfid = value;
            }
        }
        [DataMember]
        public System.DateTime VisitDate
        {
            get
            {
                return this._sfrq;
            }
            set
            {
                this._sfrq = value;
            }
        }
        [DataMember]
        public string Verification
        {
            get
            {
                return this._yz;
            }
            set
            {
                this._yz = value;
            }
        }
        [DataMember]
        public int VerificationNumber
        {
            get
            {
                return this._yz2;
            }
            set
            {
                this._yz2 = value;
            }
        }
        [DataMember]
        public string VisitMethod
        {
            get
            {
                return this._sffs;
            }
            set
            {
                this._sffs = value;
            }
        }
        [DataMember]
        public string Certificate
        {
            get
            {
                return this._zs;
            }
            set
            {
                this._zs = value;
            }
        }
        [DataMember]
        public string SupervisionOrg
        {
            get
            {
                return this._fzjc;
            }
            set
            {
                this._fzjc = value;
            }
        }
        [DataMember]
        public string VisitDescription
        {
            get
            {
                return this._sfsm;
            }
            set
            {
                this._sfsm = value;
            }
        }
        [DataMember]
        public string VisitReason
        {
            get
            {
                return this._sfyy;
            }
            set
            {
                this._sfyy = value;
            }
        }
        [DataMember]
        public string VisitReasonId
        {
            get
            {
                return this._sfyyid;
            }
            set
            {
                this._sfyyid = value;
            }
        }
        [DataMember]
        public string VisitOfficer
        {
            get
            {
                return this._sfys;
            }
            set
            {
                this._sfys = value;
            }
        }
        /// <summary>
        /// The lowercase name sfysid is itself the data contract member name, so a peer must match
        /// this exact spelling.
        /// </summary>
        [DataMember]
        public string sfysid
        {
            get
            {
                return this._sfysid;
            }
            set
            {
                this._sfysid = value;
            }
        }
        [DataMember]
        public System.DateTime AppointmentDate
        {
            get
            {
                return this._yyrq;
            }
            set
            {
                this._yyrq = value;
            }
        }
        /// <summary>
        /// Stored text, not derived from AppointmentDate: assigning a new date leaves the weekday
        /// unchanged, so callers that change the date must set this too.
        /// </summary>
        [DataMember]
        public string AppointmentWeekday
        {
            get
            {
                return this._yyrq_xqi;
            }
            set
            {
                this._yyrq_xqi = value;
            }
        }
        [DataMember]
        public string AppointmentReason
        {
            get
            {
                return this._yyyy;
            }
            set
            {
                this._yyyy = value;
            }
        }
        /// <summary>
        /// Name and id pairs such as AppointmentReason with AppointmentReasonId, or
        /// AppointmentOfficer with AppointmentOfficerId, are set separately, and no lookup ties one
        /// to the other.
        /// </summary>
        [DataMember]
        public string AppointmentReasonId
        {
            get
            {
                return this._yyyyid;
            }
            set
            {
                this._yyyyid = value;
            }
        }
        [DataMember]
        public string AppointmentOfficer
        {
            get
            {
                return this._yyys;
            }
            set
            {
                this._yyys = value;
            }
        }
        [DataMember]
        public string AppointmentOfficerId
        {
            get
            {
                return this._yyysid;
            }
            set
            {
                this._yyysid = value;
            }
        }
        /// <summary>
        /// Any byte is accepted, and the class gives no meaning to particular values.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get
            {
                return this._zt;
            }
            set
            {
                this._zt = value;
            }
        }
        [DataMember]
        public string UnitId
        {
            get
            {
                return this._dwid;
            }
            set
            {
                this._dwid = value;
            }
        }
        /// <summary>
        /// No setter in the class updates last_modified, so code that changes a record must assign
        /// it explicitly.
        /// </summary>
        [DataMember]
        public System.DateTime last_modified
        {
            get
            {
                return this._last_modified;
            }
            set
            {
                this._last_modified = value;
            }
        }
    }
}
