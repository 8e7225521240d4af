/*
 * Holds one post assignment log entry as a data contract. Every private field starts at a fixed
 * default and is read and written only through a matching public property marked [DataMember]. No
 * property validates, converts or derives a value, and no property checks one field against
 * another. The first seven fields (log id through user id) and the last three (unit id, state,
 * last-modified) appear again, with the same types and defaults, in ProductionCheckRecord and
 * SpecialInspectionRecord. Code that handles those shared columns can therefore treat all three
 * records alike.
 */
namespace Database
{
    using System;
    using System.Runtime.Serialization;
    using eroStandComm;

    /// <summary>PostAssignmentRecord</summary>
    [DataContract]
    public class PostAssignmentRecord
    {
        /// <summary>
        /// String fields start as String.Empty rather than null, so a record built with new returns
        /// empty text for any column that was never assigned. A setter still accepts null and
        /// stores it unchanged. Because no DataMember sets Order, a DataContractSerializer writes
        /// members in alphabetical order of the property names, not in the order they are declared
        /// here.
        /// </summary>
        private string _rzid = String.Empty;///<summary>rzid</summary>
        /// <summary>
        /// The operator id and operator name are separate fields. Nothing in the class keeps them
        /// consistent, so setting one leaves the other as it was.
        /// </summary>
        private string _czyid = String.Empty;///<summary>操作员id</summary>
        private string _czyxm = String.Empty;///<summary>操作员姓名</summary>
        /// <summary>
        /// DateTime is a value type and cannot be null, so an unset date is represented by
        /// DefaultValue.DefaultValueForNullDate. Code that tests whether LogDate was filled has to
        /// compare it with that same constant.
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;///<summary>日期</summary>
        /// <summary>
        /// The lowercase status string is distinct from the byte State backed by _zt near the end
        /// of the class. The two are stored independently and neither is derived from the other.
        /// </summary>
        private string _status = String.Empty;///<summary>status</summary>
        private string _rzbz = String.Empty;///<summary>rzbz</summary>
        private string _yhid = String.Empty;///<summary>yhid</summary>
        /// <summary>
        /// _gwycfid backs PostAssignmentId and _ycfid backs TaskId. Both are plain strings, so no
        /// format or length check is made on either id.
        /// </summary>
        private string _gwycfid = String.Empty;///<summary>gwycfid</summary>
        private string _ycfid = String.Empty;///<summary>ycfid</summary>
        /// <summary>
        /// _bh backs Code and is stored as given, with no check for uniqueness or format.
        /// </summary>
        private string _bh = String.Empty;///<summary>bh</summary>
        /// <summary>
        /// Like every DateTime field in this class, the identify date begins at the null-date
        /// constant and keeps it until a caller assigns another value.
        /// </summary>
        private DateTime _gwjdrq = DefaultValue.DefaultValueForNullDate;///<summary>gwjdrq</summary>
        /// <summary>
        /// The identify officer and the identify reason each come as a name field followed by an id
        /// field. The class stores both strings as given and never looks one up from the other.
        /// </summary>
        private string _gwjdys = String.Empty;///<summary>gwjdys</summary>
        private string _gwjdysid = String.Empty;///<summary>gwjdysid</summary>
        private string _gwjdyy = String.Empty;///<summary>gwjdyy</summary>
        private string _gwjdyyid = String.Empty;///<summary>gwjdyyid</summary>
        /// <summary>
        /// _gwjdyz is a string exposed as PostIdentifyLevel, while _gwjdyz2 on the next line is an
        /// int exposed as PostIdentifyLevelCode. Setting one does not update the other.
        /// </summary>
        private string _gwjdyz = String.Empty;///<summary>gwjdyz</summary>
        /// <summary>
        /// Starts at DefaultValue.DefaultValueForInt. As an int it accepts any value from
        /// -2,147,483,648 to 2,147,483,647, with no range check.
        /// </summary>
        private int _gwjdyz2 = DefaultValue.DefaultValueForInt;///<summary>gwjdyz2</summary>
        private string _glyd = String.Empty;///<summary>glyd</summary>
        /// <summary>
        /// Byte fields such as ScoreFactor hold only 0 to 255. Assigning an int expression to a
        /// byte property needs an explicit cast, and an unchecked cast of 300 stores 44 (300 minus
        /// 256).
        /// </summary>
        private byte _pfzf = DefaultValue.DefaultValueForByte;///<summary>pfzf</summary>
        private string _gwjb = String.Empty;///<summary>gwjb</summary>
        /// <summary>
        /// _rgszjb backs IsStaffGrade and _rgjb backs StaffGrade. The flag starts false, and
        /// nothing here clears or checks StaffGrade when the flag is false.
        /// </summary>
        private bool _rgszjb = false;///<summary>rgszjb</summary>
        private byte _rgjb = DefaultValue.DefaultValueForByte;///<summary>rgjb</summary>
        /// <summary>
        /// ManageGrade (a byte) and ManageGradeName (a string) are kept as two independent values.
        /// Changing the number does not change the name.
        /// </summary>
        private byte _gljb = DefaultValue.DefaultValueForByte;///<summary>gljb</summary>
        private string _gljbmc = String.Empty;///<summary>gljbmc</summary>
        /// <summary>
        /// This field is exposed through a property still named gldwid, so its serialized member
        /// name is gldwid, while the neighbouring name field serializes as ManageUnitName.
        /// </summary>
        private string _gldwid = String.Empty;///<summary>gldwid</summary>
        private string _gldwmc = String.Empty;///<summary>gldwmc</summary>
        /// <summary>
        /// topcolor is stored as free text. No parsing or format check is applied to it.
        /// </summary>
        private string _topcolor = String.Empty;///<summary>topcolor</summary>
        /// <summary>
        /// _gwza starts false and backs IsPostA. PostWeight and ValidUnit follow it but are stored
        /// independently of the flag.
        /// </summary>
        private bool _gwza = false;///<summary>gwza</summary>
        /// <summary>
        /// PostWeight is a byte starting at DefaultValue.DefaultValueForByte, so it is limited to
        /// the range 0 to 255.
        /// </summary>
        private byte _gwqz = DefaultValue.DefaultValueForByte;///<summary>gwqz</summary>
        private string _yzdw = String.Empty;///<summary>yzdw</summary>
        /// <summary>
        /// IsPostApproved starts false. The approval date, officer, reason, unit and note below it
        /// keep their own defaults, and none of them is cleared or required when the flag is set or
        /// reset.
        /// </summary>
        private bool _gwja = false;///<summary>gwja</summary>
        private DateTime _gwjarq = DefaultValue.DefaultValueForNullDate;///<summary>gwjarq</summary>
        private string _gwjays = String.Empty;///<summary>gwjays</summary>
        /// <summary>
        /// This field backs a property named gwjaysid, so the approval officer id serializes under
        /// that lowercase name, while the officer name beside it serializes as ApprovalOfficer.
        /// </summary>
        private string _gwjaysid = String.Empty;///<summary>gwjaysid</summary>
        private string _gwjayy = String.Empty;///<summary>gwjayy</summary>
        private string _gwjadw = String.Empty;///<summary>gwjadw</summary>
        private string _gwjadwid = String.Empty;///<summary>gwjadwid</summary>
        /// <summary>
        /// ApprovalNote is free text with no length limit set in this class.
        /// </summary>
        private string _gwjasm = String.Empty;///<summary>gwjasm</summary>
        /// <summary>
        /// Review follows the same pattern as approval: IsPostReview starts false, and the review
        /// date, officer, reason and unit, with their ids, are stored independently of it.
        /// </summary>
        private bool _gwzg = false;///<summary>gwzg</summary>
        private DateTime _gwzgrq = DefaultValue.DefaultValueForNullDate;///<summary>gwzgrq</summary>
        private string _gwzgys = String.Empty;///<summary>gwzgys</summary>
        private string _gwzgysid = String.Empty;///<summary>gwzgysid</summary>
        private string _gwzgyy = String.Empty;///<summary>gwzgyy</summary>
        private string _gwzgdw = String.Empty;///<summary>gwzgdw</summary>
        private string _gwzgdwid = String.Empty;///<summary>gwzgdwid</summary>
        /// <summary>
        /// _dwid (UnitId), _zt (State) and _last_modified close all three record classes, with the
        /// same types and defaults in each.
        /// </summary>
        private string _dwid = String.Empty;///<summary>单位ID</summary>
        /// <summary>
        /// State is a byte starting at DefaultValue.DefaultValueForByte. It is unrelated in code to
        /// the string status field.
        /// </summary>
        private byte _zt = DefaultValue.DefaultValueForByte;///<summary>zt</summary>
        /// <summary>
        /// Nothing in the class stamps last_modified when other properties change. It holds
        /// whatever value a caller last assigned, or the null-date constant.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;///<summary>更新日期</summary>

        /// <summary>
        /// Field initializers run before this empty constructor body, so new PostAssignmentRecord()
        /// yields empty strings, false flags and the DefaultValue constants. A
        /// DataContractSerializer does not call constructors or run field initializers when it
        /// deserializes. Members missing from the incoming data therefore come back as null, false,
        /// 0 or default(DateTime), not as these defaults.
        /// </summary>
        public PostAssignmentRecord()
        {
        }

        /// <summary>rzid</summary>
        [DataMember]
        public string LogId { get { return _rzid; } set { _rzid = value; } }///<summary>rzid</summary>

        /// <summary>操作员id</summary>
        [DataMember]
        public string OperatorId { get { return _czyid; } set { _czyid = value; } }///<summary>操作员id</summary>

        /// <summary>操作员姓名</summary>
        [DataMember]
        public string OperatorName { get { return _czyxm; } set { _czyxm = value; } }///<summary>操作员姓名</summary>

        /// <summary>日期</summary>
        [DataMember]
        public DateTime LogDate { get { return _rq; } set { _rq = value; } }///<summary>日期</summary>

        /// <summary>status</summary>
        [DataMember]
        public string status { get { return _status; } set { _status = value; } }///<summary>status</summary>

        /// <summary>rzbz</summary>
        [DataMember]
        public string LogRemark { get { return _rzbz; } set { _rzbz = value; } }///<summary>rzbz</summary>

        /// <summary>yhid</summary>
        [DataMember]
        public string UserId { get { return _yhid; } set { _yhid = value; } }///<summary>yhid</summary>

        /// <summary>gwycfid</summary>
        [DataMember]
        public string PostAssignmentId { get { return _gwycfid; } set { _gwycfid = value; } }///<summary>gwycfid</summary>

        /// <summary>ycfid</summary>
        [DataMember]
        public string TaskId { get { return _ycfid; } set { _ycfid = value; } }///<summary>ycfid</summary>

        /// <summary>bh</summary>
        [DataMember]
        public string Code { get { return _bh; } set { _bh = value; } }///<summary>bh</summary>

        /// <summary>gwjdrq</summary>
        [DataMember]
        public DateTime PostIdentifyDate { get { return _gwjdrq; } set { _gwjdrq = value; } }///<summary>gwjdrq</summary>

        /// <summary>gwjdys</summary>
        [DataMember]
        public string PostIdentifyOfficer { get { return _gwjdys; } set { _gwjdys = value; } }///<summary>gwjdys</summary>

        /// <summary>gwjdysid</summary>
        [DataMember]
        public string PostIdentifyOfficerId { get { return _gwjdysid; } set { _gwjdysid = value; } }///<summary>gwjdysid</summary>

        /// <summary>gwjdyy</summary>
        [DataMember]
        public string PostIdentifyReason { get { return _gwjdyy; } set { _gwjdyy = value; } }///<summary>gwjdyy</summary>

        /// <summary>gwjdyyid</summary>
        [DataMember]
        public string PostIdentifyReasonId { get { return _gwjdyyid; } set { _gwjdyyid = value; } }///<summary>gwjdyyid</summary>

        /// <summary>gwjdyz</summary>
        [DataMember]
        public string PostIdentifyLevel { get { return _gwjdyz; } set { _gwjdyz = value; } }///<summary>gwjdyz</summary>

        /// <summary>gwjdyz2</summary>
        [DataMember]
        public int PostIdentifyLevelCode { get { return _gwjdyz2; } set { _gwjdyz2 = value; } }///<summary>gwjdyz2</summary>

        /// <summary>glyd</summary>
        [DataMember]
        public string ManageScope { get { return _glyd; } set { _glyd = value; } }///<summary>glyd</summary>

        /// <summary>pfzf</summary>
        [DataMember]
        public byte ScoreFactor { get { return _pfzf; } set { _pfzf = value; } }///<summary>pfzf</summary>

        /// <summary>gwjb</summary>
        [DataMember]
        public string PostGrade { get { return _gwjb; } set { _gwjb = value; } }///<summary>gwjb</summary>

        /// <summary>rgszjb</summary>
        [DataMember]
        public bool IsStaffGrade { get { return _rgszjb; } set { _rgszjb = value; } }///<summary>rgszjb</summary>

        /// <summary>rgjb</summary>
        [DataMember]
        public byte StaffGrade { get { return _rgjb; } set { _rgjb = value; } }///<summary>rgjb</summary>

        /// <summary>gljb</summary>
        [DataMember]
        public byte ManageGrade { get { return _gljb; } set { _gljb = value; } }///<summary>gljb</summary>

        /// <summary>gljbmc</summary>
        [DataMember]
        public string ManageGradeName { get { return _gljbmc; } set { _gljbmc = value; } }///<summary>gljbmc</summary>

        /// <summary>gldwid</summary>
        [DataMember]
        public string gldwid { get { return _gldwid; } set { _gldwid = value; } }///<summary>gldwid</summary>

        /// <summary>gldwmc</summary>
        [DataMember]
        public string ManageUnitName { get { return _gldwmc; } set { _gldwmc = value; } }///<summary>gldwmc</summary>

        /// <summary>topcolor</summary>
        [DataMember]
        public string topcolor { get { return _topcolor; } set { _topcolor = value; } }///<summary>topcolor</summary>

        /// <summary>gwza</summary>
        [DataMember]
        public bool IsPostA { get { return _gwza; } set { _gwza = value; } }///<summary>gwza</summary>

        /// <summary>gwqz</summary>
        [DataMember]
        public byte PostWeight { get { return _gwqz; } set { _gwqz = value; } }///<summary>gwqz</summary>

        /// <summary>yzdw</summary>
        [DataMember]
        public string ValidUnit { get { return _yzdw; } set { _yzdw = value; } }///<summary>yzdw</summary>

        /// <summary>gwja</summary>
        [DataMember]
        public bool IsPostApproved { get { return _gwja; } set { _gwja = value; } }///<summary>gwja</summary>

        /// <summary>gwjarq</summary>
        [DataMember]
        public DateTime PostApprovalDate { get { return _gwjarq; } set { _gwjarq = value; } }///<summary>gwjarq</summary>

        /// <summary>gwjays</summary>
        [DataMember]
        public string ApprovalOfficer { get { return _gwjays; } set { _gwjays = value; } }///<summary>gwjays</summary>

        /// <summary>gwjaysid</summary>
        [DataMember]
        public string gwjaysid { get { return _gwjaysid; } set { _gwjaysid = value; } }///<summary>gwjaysid</summary>

        /// <summary>gwjayy</summary>
        [DataMember]
        public string ApprovalReason { get { return _gwjayy; } set { _gwjayy = value; } }///<summary>gwjayy</summary>

        /// <summary>gwjadw</summary>
        [DataMember]
        public string ApprovalUnit { get { return _gwjadw; } set { _gwjadw = value; } }///<summary>gwjadw</summary>

        /// <summary>gwjadwid</summary>
        [DataMember]
        public string ApprovalUnitId { get { return _gwjadwid; } set { _gwjadwid = value; } }///<summary>gwjadwid</summary>

        /// <summary>gwjasm</summary>
        [DataMember]
        public string ApprovalNote { get { return _gwjasm; } set { _gwjasm = value; } }///<summary>gwjasm</summary>

        /// <summary>gwzg</summary>
        [DataMember]
        public bool IsPostReview { get { return _gwzg; } set { _gwzg = value; } }///<summary>gwzg</summary>

        /// <summary>gwzgrq</summary>
        [DataMember]
        public DateTime ReviewDate { get { return _gwzgrq; } set { _gwzgrq = value; } }///<summary>gwzgrq</summary>

        /// <summary>gwzgys</summary>
        [DataMember]
        public string ReviewOfficer { get { return _gwzgys; } set { _gwzgys = value; } }///<summary>gwzgys</summary>

        /// <summary>gwzgysid</summary>
        [DataMember]
        public string ReviewOfficerId { get { return _gwzgysid; } set { _gwzgysid = value; } }///<summary>gwzgysid</summary>

        /// <summary>gwzgyy</summary>
        [DataMember]
        public string ReviewReason { get { return _gwzgyy; } set { _gwzgyy = value; } }///<summary>gwzgyy</summary>

        /// <summary>gwzgdw</summary>
        [DataMember]
        public string ReviewUnit { get { return _gwzgdw; } set { _gwzgdw = value; } }///<summary>gwzgdw</summary>

        /// <summary>gwzgdwid</summary>
        [DataMember]
        public string ReviewUnitId { get { return _gwzgdwid; } set { _gwzgdwid = value; } }///<summary>gwzgdwid</summary>

        /// <summary>单位ID</summary>
        [DataMember]
        public string UnitId { get { return _dwid; } set { _dwid = value; } }///<summary>单位ID</summary>

        /// <summary>zt</summary>
        [DataMember]
        public byte State { get { return _zt; } set { _zt = value; } }///<summary>zt</summary>

        /// <summary>更新日期</summary>
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }///<summary>更新日期</summary>
    }
}
