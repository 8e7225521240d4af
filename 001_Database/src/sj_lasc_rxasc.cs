/*
 * Holds one record as a flat, mutable set of values that System.Runtime.Serialization data
 * contract serialization can carry. Every public property is marked [DataMember] and only reads or
 * writes its own private backing field. By their name prefixes, the properties fall into blocks:
 * screening, left and right findings and signs, Nc, left and right assessment, X, case and
 * diagnosis, TNM, review and archive. Several blocks repeat one pattern: hospital id and name, a
 * *_jcys string, a date, a *_lr_dwid string, an entry date and an entry clerk. No member calls
 * another, and no setter validates, converts or links values, so every rule about which fields
 * belong together lives in the code that fills or reads this object. Strings start as string.Empty
 * and flags as false, while numeric and date fields take their starting values from DefaultValue
 * in eroStandComm.
 */
using System;
using System.Runtime.Serialization;//DataContract引用

using eroStandComm;

namespace Database
{
    /// <summary>
    /// [DataContract] makes serialization opt-in: only members carrying [DataMember] are written or
    /// read, so the private backing fields travel only through their public properties. No Name or
    /// Namespace is set, so the contract name is the class name sj_lasc_rxasc and the contract
    /// namespace comes from the CLR namespace Database. Renaming the class or moving it to another
    /// namespace therefore changes the contract that both sender and receiver must agree on.
    /// </summary>
    [DataContract]
    public class sj_lasc_rxasc
    {
        /// <summary>
        /// The constructor body is empty, but calling it with new runs the field initializers
        /// below, which is how a fresh instance gets string.Empty, false and the DefaultValue
        /// constants. DataContractSerializer does not run constructors or field initializers when
        /// it deserializes. A member absent from incoming data is therefore left at its CLR default
        /// (null, false, 0, DateTime.MinValue), not at the starting value written here.
        /// </summary>
        public sj_lasc_rxasc() { }

        /// <summary>
        /// RecordId and PatientId are plain strings with no format or emptiness check. The class
        /// does not override Equals or GetHashCode, so two instances with the same RecordId remain
        /// distinct objects in lists, dictionaries and comparisons.
        /// </summary>
        private  string _recordId = string.Empty;
        /// <summary>
        /// No [DataMember] in this class sets Name, Order or IsRequired. Each member is therefore
        /// serialized under its property name, members are written in alphabetical order rather
        /// than declaration order, and members missing on read are accepted silently. Renaming a
        /// property breaks compatibility with data written under the old name, while moving a
        /// declaration within the file has no effect on the output.
        /// </summary>
        [DataMember]
        public  string RecordId
        {
             get {return _recordId;}
             // Like every setter in this class, this stores the value exactly as given, and that
             // includes null. A null replaces the string.Empty default, so readers that call
             // string methods on these properties cannot assume non-null. During deserialization
             // the serializer fills the object through these setters, so any logic later added to
             // a setter also runs on every read.
             set {_recordId = value;}
        } 
        private  string _patientId = string.Empty;
        [DataMember]
        public  string PatientId
        {
             get {return _patientId;}
             set {_patientId = value;}
        } 
        /// <summary>
        /// ScreenExamDone and ScreenExamYear are stored independently. Clearing the flag leaves any
        /// year already set in place. The year keeps DefaultValue.DefaultValueForInt until
        /// something writes it, so a check for "no year entered" has to compare against that same
        /// constant rather than a literal.
        /// </summary>
        private  bool _screenExamDone = false;
        [DataMember]
        public  bool ScreenExamDone
        {
            get { return _screenExamDone; }
            set { _screenExamDone = value; }
        } 
        private  int _screenExamYear = DefaultValue.DefaultValueForInt;
        [DataMember]
        public  int ScreenExamYear
        {
            get { return _screenExamYear; }
            set { _screenExamYear = value; }
        } 
        /// <summary>
        /// The ScreenItem flags are separate booleans, so any combination, including all or none,
        /// can be true at once. Nothing here requires that at least one is set or that they exclude
        /// each other.
        /// </summary>
        private  bool _screenItemBx = false;
        [DataMember]
        public  bool ScreenItemBx
        {
            get { return _screenItemBx; }
            set { _screenItemBx = value; }
        } 
        private  bool _screenItemSz = false;
        [DataMember]
        public  bool ScreenItemSz
        {
            get { return _screenItemSz; }
            set { _screenItemSz = value; }
        } 
        private  bool _screenItemCs = false;
        [DataMember]
        public  bool ScreenItemCs
        {
            get { return _screenItemCs; }
            set { _screenItemCs = value; }
        } 
        private  bool _screenItemSx = false;
        [DataMember]
        public  bool ScreenItemSx
        {
            get { return _screenItemSx; }
            set { _screenItemSx = value; }
        } 
        private  bool _screenItemOther = false;
        [DataMember]
        public  bool ScreenItemOther
        {
            get { return _screenItemOther; }
            set { _screenItemOther = value; }
        } 
        /// <summary>
        /// ScreenItemOtherNote is not tied to ScreenItemOther: clearing the flag keeps the note
        /// text, and a note can be stored while the flag is false. The same holds for every flag
        /// and Note pair in this class, so code that displays or saves notes decides for itself
        /// whether the matching flag must be true.
        /// </summary>
        private  string _screenItemOtherNote = string.Empty;
        [DataMember]
        public  string ScreenItemOtherNote
        {
             get {return _screenItemOtherNote;}
             set {_screenItemOtherNote = value;}
        } 
        private  bool _screenSurgeryDone = false;
        [DataMember]
        public  bool ScreenSurgeryDone
        {
            get { return _screenSurgeryDone; }
            set { _screenSurgeryDone = value; }
        } 
        /// <summary>
        /// ScreenSurgeryCount is a byte, so it holds 0 to 255. A caller converting from int with an
        /// unchecked cast wraps around: (byte)300 gives 300 − 256 = 44. A checked conversion or
        /// Convert.ToByte throws OverflowException instead. The count is not compared with
        /// ScreenSurgeryDone anywhere here.
        /// </summary>
        private  byte _screenSurgeryCount = DefaultValue.DefaultValueForByte;
        [DataMember]
        public  byte ScreenSurgeryCount
        {
            get { return _screenSurgeryCount; }
            set { _screenSurgeryCount = value; }
        } 
        /// <summary>
        /// ScreenSurgeryOutcome is free text. Its longer companion, ScreenSurgeryOutcomeNote, is
        /// declared much further down, and the two are written and read separately.
        /// </summary>
        private  string _screenSurgeryOutcome = string.Empty;
        [DataMember]
        public  string ScreenSurgeryOutcome
        {
             get {return _screenSurgeryOutcome;}
             set {_screenSurgeryOutcome = value;}
        } 
        private  bool _screenTreatmentDone = false;
        [DataMember]
        public  bool ScreenTreatmentDone
        {
            get { return _screenTreatmentDone; }
            set { _screenTreatmentDone = value; }
        } 
        /// <summary>
        /// ScreenTreatmentMonths is also a byte, so 0 to 255 months can be stored. For example, 36
        /// fits, but a duration past 255 cannot be represented, and the same wrap-or-throw
        /// behaviour applies as for ScreenSurgeryCount.
        /// </summary>
        private  byte _screenTreatmentMonths = DefaultValue.DefaultValueForByte;
        [DataMember]
        public  byte ScreenTreatmentMonths
        {
            get { return _screenTreatmentMonths; }
            set { _screenTreatmentMonths = value; }
        } 
        private  bool _screenFollowUpDone = false;
        [DataMember]
        public  bool ScreenFollowUpDone
        {
            get { return _screenFollowUpDone; }
            set { _screenFollowUpDone = value; }
        } 
        /// <summary>
        /// The follow-up relation flags are independent booleans, so Relation1 and RelationOther
        /// can both be true. The text in ScreenFollowUpRelationOtherNote is kept whatever
        /// RelationOther holds.
        /// </summary>
        private  bool _screenFollowUpRelation1 = false;
        [DataMember]
        public  bool ScreenFollowUpRelation1
        {
            get { return _screenFollowUpRelation1; }
            set { _screenFollowUpRelation1 = value; }
        } 
        private  bool _screenFollowUpRelationOther = false;
        [DataMember]
        public  bool ScreenFollowUpRelationOther
        {
            get { return _screenFollowUpRelationOther; }
            set { _screenFollowUpRelationOther = value; }
        } 
        private  string _screenFollowUpRelationOtherNote = string.Empty;
        [DataMember]
        public  string ScreenFollowUpRelationOtherNote
        {
             get {return _screenFollowUpRelationOtherNote;}
             set {_screenFollowUpRelationOtherNote = value;}
        } 
        /// <summary>
        /// The ScreenFollowUpCheck group repeats the shape of the ScreenFollowUp group just above
        /// it: a main flag, a Relation1 flag, a RelationOther flag and its note. The two groups are
        /// separate fields, and nothing copies values between them.
        /// </summary>
        private  bool _screenFollowUpCheck = false;
        [DataMember]
        public  bool ScreenFollowUpCheck
        {
            get { return _screenFollowUpCheck; }
            set { _screenFollowUpCheck = value; }
        } 
        private  bool _screenFollowUpCheckRelation1 = false;
        [DataMember]
        public  bool ScreenFollowUpCheckRelation1
        {
            get { return _screenFollowUpCheckRelation1; }
            set { _screenFollowUpCheckRelation1 = value; }
        } 
        private  bool _screenFollowUpCheckRelationOther = false;
        [DataMember]
        public  bool ScreenFollowUpCheckRelationOther
        {
            get { return _screenFollowUpCheckRelationOther; }
            set { _screenFollowUpCheckRelationOther = value; }
        } 
        private  string _screenFollowUpCheckRelationOtherNote = string.Empty;
        [DataMember]
        public  string ScreenFollowUpCheckRelationOtherNote
        {
             get {return _screenFollowUpCheckRelationOtherNote;}
             set {_screenFollowUpCheckRelationOtherNote = value;}
        } 
        /// <summary>
        /// bs_lr_dwid, ScreenEntryClerk and ScreenEntryDate close the screening block with a
        /// three-part entry stamp. The Nc, cc_ and X blocks repeat this stamp below. All three are
        /// ordinary settable values, and nothing fills them in automatically when other screening
        /// fields change.
        /// </summary>
        private  string _bs_lr_dwid = string.Empty;
        [DataMember]
        public  string bs_lr_dwid
        {
             get {return _bs_lr_dwid;}
             set {_bs_lr_dwid = value;}
        } 
        private  string _screenEntryClerk = string.Empty;
        [DataMember]
        public  string ScreenEntryClerk
        {
             get {return _screenEntryClerk;}
             set {_screenEntryClerk = value;}
        } 
        /// <summary>
        /// DateTime cannot be null, so an unset date starts at
        /// DefaultValue.DefaultValueForNullDate. A date equal to that constant is how "not entered"
        /// appears on objects built with new. A deserialized object missing this member holds
        /// default(DateTime) instead, so code testing for "no date" should accept both unless the
        /// two values are the same.
        /// </summary>
        private  DateTime _screenEntryDate= DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public  DateTime ScreenEntryDate
        {
            get { return _screenEntryDate; }
            set { _screenEntryDate = value; }
        } 
        /// <summary>
        /// The left group, from LeftFindingW through LeftSignOtherNote, is mirrored member for
        /// member by the right group starting at RightFindingW. rxcz_z_zz_rtyy and rxcz_y_zz_rtyy
        /// occupy the matching slot on each side. Nothing in the class links the two sides, so a
        /// change to one side's shape normally needs the same change on the other.
        /// </summary>
        private  bool _leftFindingW = false;
        [DataMember]
        public  bool LeftFindingW
        {
            get { return _leftFindingW; }
            set { _leftFindingW = value; }
        } 
        private  bool _leftFindingY = false;
        [DataMember]
        public  bool LeftFindingY
        {
            get { return _leftFindingY; }
            set { _leftFindingY = value; }
        } 
        private  bool _leftFindingRxtt = false;
        [DataMember]
        public  bool LeftFindingRxtt
        {
            get { return _leftFindingRxtt; }
            set { _leftFindingRxtt = value; }
        } 
        private  bool _rxcz_z_zz_rtyy = false;
        [DataMember]
        public  bool rxcz_z_zz_rtyy
        {
            get { return _rxcz_z_zz_rtyy; }
            set { _rxcz_z_zz_rtyy = value; }
        } 
        private  bool _leftSignWjyc = false;
        [DataMember]
        public  bool LeftSignWjyc
        {
            get { return _leftSignWjyc; }
            set { _leftSignWjyc = value; }
        } 
        private  bool _leftSignRfzk = false;
        [DataMember]
        public  bool LeftSignRfzk
        {
            get { return _leftSignRfzk; }
            set { _leftSignRfzk = value; }
        } 
        /// <summary>
        /// LeftSignRfzkValue is a decimal stored next to the LeftSignRfzk flag. Decimal keeps
        /// base-10 digits exactly, so a value such as 1.5 or 0.1 taken from a form round-trips
        /// unchanged. An untouched instance reads DefaultValue.DefaultValueForDecimal here even
        /// when the flag is false.
        /// </summary>
        private  decimal _leftSignRfzkValue = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public  decimal LeftSignRfzkValue
        {
            get { return _leftSignRfzkValue; }
            set { _leftSignRfzkValue = value; }
        } 
        private  bool _leftSignJj = false;
        [DataMember]
        public  bool LeftSignJj
        {
            get { return _leftSignJj; }
            set { _leftSignJj = value; }
        } 
        private  bool _leftSignPfgb = false;
        [DataMember]
        public  bool LeftSignPfgb
        {
            get { return _leftSignPfgb; }
            set { _leftSignPfgb = value; }
        } 
        /// <summary>
        /// LeftSignPfgbNote goes with LeftSignPfgb, and LeftSignOtherNote goes with LeftSignOther.
        /// As elsewhere, the note survives when its flag is cleared.
        /// </summary>
        private  string _leftSignPfgbNote = string.Empty;
        [DataMember]
        public  string LeftSignPfgbNote
        {
             get {return _leftSignPfgbNote;}
             set {_leftSignPfgbNote = value;}
        } 
        private  bool _leftSignNbj = false;
        [DataMember]
        public  bool LeftSignNbj
        {
            get { return _leftSignNbj; }
            set { _leftSignNbj = value; }
        } 
        private  bool _leftSignOther = false;
        [DataMember]
        public  bool LeftSignOther
        {
            get { return _leftSignOther; }
            set { _leftSignOther = value; }
        } 
        private  string _leftSignOtherNote = string.Empty;
        [DataMember]
        public  string LeftSignOtherNote
        {
             get {return _leftSignOtherNote;}
             set {_leftSignOtherNote = value;}
        } 
        /// <summary>
        /// The right group begins here and uses the same types and defaults as the left group above
        /// it. Each Right member can be set without touching its Left counterpart.
        /// </summary>
        private  bool _rightFindingW = false;
        [DataMember]
        public  bool RightFindingW
        {
            get { return _rightFindingW; }
            set { _rightFindingW = value; }
        } 
        private  bool _rightFindingY = false;
        [DataMember]
        public  bool RightFindingY
        {
            get { return _rightFindingY; }
            set { _rightFindingY = value; }
        } 
        private  bool _rightFindingRxtt = false;
        [DataMember]
        public  bool RightFindingRxtt
        {
            get { return _rightFindingRxtt; }
            set { _rightFindingRxtt = value; }
        } 
        private  bool _rxcz_y_zz_rtyy = false;
        [DataMember]
        public  bool rxcz_y_zz_rtyy
        {
            get { return _rxcz_y_zz_rtyy; }
            set { _rxcz_y_zz_rtyy = value; }
        } 
        private  bool _rightSignWjyc = false;
        [DataMember]
        public  bool RightSignWjyc
        {
            get { return _rightSignWjyc; }
            set { _rightSignWjyc = value; }
        } 
        private  bool _rightSignRfzk = false;
        [DataMember]
        public  bool RightSignRfzk
        {
            get { return _rightSignRfzk; }
            set { _rightSignRfzk = value; }
        } 
        /// <summary>
        /// RightSignRfzkValue is the right-side counterpart of LeftSignRfzkValue: a decimal
        /// starting at DefaultValue.DefaultValueForDecimal. It is kept apart from the RightSignRfzk
        /// flag.
        /// </summary>
        private  decimal _rightSignRfzkValue = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public  decimal RightSignRfzkValue
        {
            get { return _rightSignRfzkValue; }
            set { _rightSignRfzkValue = value; }
        } 
        private  bool _rightSignJj = false;
        [DataMember]
        public  bool RightSignJj
        {
            get { return _rightSignJj; }
            set { _rightSignJj = value; }
        } 
        private  bool _rightSignPfgb = false;
        [DataMember]
        public  bool RightSignPfgb
        {
            get { return _rightSignPfgb; }
            set { _rightSignPfgb = value; }
        } 
        private  string _rightSignPfgbNote = string.Empty;
        [DataMember]
        public  string RightSignPfgbNote
        {
             get {return _rightSignPfgbNote;}
             set {_rightSignPfgbNote = value;}
        } 
        private  bool _rightSignNbj = false;
        [DataMember]
        public  bool RightSignNbj
        {
            get { return _rightSignNbj; }
            set { _rightSignNbj = value; }
        } 
        private  bool _rightSignOther = false;
        [DataMember]
        public  bool RightSignOther
        {
            get { return _rightSignOther; }
            set { _rightSignOther = value; }
        } 
        private  string _rightSignOtherNote = string.Empty;
        [DataMember]
        public  string RightSignOtherNote
        {
             get {return _rightSignOtherNote;}
             set {_rightSignOtherNote = value;}
        } 
        /// <summary>
        /// ExamResult and ExamResultReportNote are unconstrained strings. Any code that branches on
        /// ExamResult must match the exact spelling that the writer used, because no enumeration or
        /// lookup is enforced here.
        /// </summary>
        private  string _examResult = string.Empty;
        [DataMember]
        public  string ExamResult
        {
             get {return _examResult;}
             set {_examResult = value;}
        } 
        private  string _examResultReportNote = string.Empty;
        [DataMember]
        public  string ExamResultReportNote
        {
             get {return _examResultReportNote;}
             set {_examResultReportNote = value;}
        } 
        /// <summary>
        /// The hospital name and id are stored as two independent strings. Updating one without the
        /// other leaves a mismatched pair, and the class gives no way to derive one from the other.
        /// </summary>
        private  string _examHospitalName = string.Empty;
        [DataMember]
        public  string ExamHospitalName
        {
             get {return _examHospitalName;}
             set {_examHospitalName = value;}
        } 
        private  string _examHospitalId = string.Empty;
        [DataMember]
        public  string ExamHospitalId
        {
             get {return _examHospitalId;}
             set {_examHospitalId = value;}
        } 
        /// <summary>
        /// rxcz_jcys and ExamDate complete the exam block. ExamDate uses the same null-date
        /// constant as the other DateTime members.
        /// </summary>
        private  string _rxcz_jcys = string.Empty;
        [DataMember]
        public  string rxcz_jcys
        {
             get {return _rxcz_jcys;}
             set {_rxcz_jcys = value;}
        } 
        private  DateTime _examDate= DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public  DateTime ExamDate
        {
            get { return _examDate; }
            set { _examDate = value; }
        } 
        /// <summary>
        /// The Nc block follows the same layout as the exam block: a result, a result note, a
        /// hospital id and name, ncjc_jcys and NcDate. It then adds the ncjc_lr_dwid, NcEntryDate
        /// and NcEntryClerk entry stamp.
        /// </summary>
        private  string _ncResult = string.Empty;
        [DataMember]
        public  string NcResult
        {
             get {return _ncResult;}
             set {_ncResult = value;}
        } 
        private  string _ncResultNote = string.Empty;
        [DataMember]
        public  string NcResultNote
        {
             get {return _ncResultNote;}
             set {_ncResultNote = value;}
        } 
        private  string _ncHospitalId = string.Empty;
        [DataMember]
        public  string NcHospitalId
        {
             get {return _ncHospitalId;}
             set {_ncHospitalId = value;}
        } 
        private  string _ncHospitalName = string.Empty;
        [DataMember]
        public  string NcHospitalName
        {
             get {return _ncHospitalName;}
             set {_ncHospitalName = value;}
        } 
        private  string _ncjc_jcys = string.Empty;
        [DataMember]
        public  string ncjc_jcys
        {
             get {return _ncjc_jcys;}
             set {_ncjc_jcys = value;}
        } 
        /// <summary>
        /// NcDate and NcEntryDate are two unrelated DateTime fields. No order is enforced, so an
        /// entry date earlier than NcDate, or either one left at the null-date constant while the
        /// other is set, is accepted as is.
        /// </summary>
        private  DateTime _ncDate= DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public  DateTime NcDate
        {
            get { return _ncDate; }
            set { _ncDate = value; }
        } 
        private  string _ncjc_lr_dwid = string.Empty;
        [DataMember]
        public  string ncjc_lr_dwid
        {
             get {return _ncjc_lr_dwid;}
             set {_ncjc_lr_dwid = value;}
        } 
        private  DateTime _ncEntryDate= DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public  DateTime NcEntryDate
        {
            get { return _ncEntryDate; }
            set { _ncEntryDate = value; }
        } 
        private  string _ncEntryClerk = string.Empty;
        [DataMember]
        public  string NcEntryClerk
        {
             get {return _ncEntryClerk;}
             set {_ncEntryClerk = value;}
        } 
        /// <summary>
        /// LeftAssessNodule and LeftAssessMass are separate flags, each with its own Note string.
        /// The nodule's sizes, site and count are declared near the end of the class, and the mass
        /// details follow immediately below.
        /// </summary>
        private  bool _leftAssessNodule = false;
        [DataMember]
        public  bool LeftAssessNodule
        {
            get { return _leftAssessNodule; }
            set { _leftAssessNodule = value; }
        } 
        private  string _leftAssessNoduleNote = string.Empty;
        [DataMember]
        public  string LeftAssessNoduleNote
        {
             get {return _leftAssessNoduleNote;}
             set {_leftAssessNoduleNote = value;}
        } 
        private  bool _leftAssessMass = false;
        [DataMember]
        public  bool LeftAssessMass
        {
            get { return _leftAssessMass; }
            set { _leftAssessMass = value; }
        } 
        private  string _leftAssessMassNote = string.Empty;
        [DataMember]
        public  string LeftAssessMassNote
        {
             get {return _leftAssessMassNote;}
             set {_leftAssessMassNote = value;}
        } 
        /// <summary>
        /// LeftAssessMassSize1 and LeftAssessMassSize2 are two decimals with no rule between them.
        /// Neither has to be the larger one, and zero or negative values are stored without
        /// complaint. Both start at DefaultValue.DefaultValueForDecimal.
        /// </summary>
        private  decimal _leftAssessMassSize1 = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public  decimal LeftAssessMassSize1
        {
            get { return _leftAssessMassSize1; }
            set { _leftAssessMassSize1 = value; }
        } 
        private  decimal _leftAssessMassSize2 = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public  decimal LeftAssessMassSize2
        {
            get { return _leftAssessMassSize2; }
            set { _leftAssessMassSize2 = value; }
        } 
        /// <summary>
        /// The mass descriptors from Shape through Calcification are free-text strings. Any fixed
        /// list of allowed values has to be applied by the code that writes them, because these
        /// setters accept anything, including empty and null.
        /// </summary>
        private  string _leftAssessMassShape = string.Empty;
        [DataMember]
        public  string LeftAssessMassShape
        {
             get {return _leftAssessMassShape;}
             set {_leftAssessMassShape = value;}
        } 
        private  string _leftAssessMassDirection = string.Empty;
        [DataMember]
        public  string LeftAssessMassDirection
        {
             get {return _leftAssessMassDirection;}
             set {_leftAssessMassDirection = value;}
        } 
        private  string _leftAssessMassMargin = string.Empty;
        [DataMember]
        public  string LeftAssessMassMargin
        {
             get {return _leftAssessMassMargin;}
             set {_leftAssessMassMargin = value;}
        } 
        private  string _leftAssessMassEcho = string.Empty;
        [DataMember]
        public  string LeftAssessMassEcho
        {
             get {return _leftAssessMassEcho;}
             set {_leftAssessMassEcho = value;}
        } 
        private  string _leftAssessMassInternal = string.Empty;
        [DataMember]
        public  string LeftAssessMassInternal
        {
             get {return _leftAssessMassInternal;}
             set {_leftAssessMassInternal = value;}
        } 
        private  string _leftAssessMassVascularity = string.Empty;
        [DataMember]
        public  string LeftAssessMassVascularity
        {
             get {return _leftAssessMassVascularity;}
             set {_leftAssessMassVascularity = value;}
        } 
        private  string _leftAssessMassCalcification = string.Empty;
        [DataMember]
        public  string LeftAssessMassCalcification
        {
             get {return _leftAssessMassCalcification;}
             set {_leftAssessMassCalcification = value;}
        } 
        /// <summary>
        /// LeftAssessDuctSign and LeftAssessOther are further free-text fields for the left
        /// assessment. They are independent of the mass and nodule flags above.
        /// </summary>
        private  string _leftAssessDuctSign = string.Empty;
        [DataMember]
        public  string LeftAssessDuctSign
        {
             get {return _leftAssessDuctSign;}
             set {_leftAssessDuctSign = value;}
        } 
        private  string _leftAssessOther = string.Empty;
        [DataMember]
        public  string LeftAssessOther
        {
             get {return _leftAssessOther;}
             set {_leftAssessOther = value;}
        } 
        /// <summary>
        /// LeftAssessCategory is a byte, with range 0 to 255, starting at
        /// DefaultValue.DefaultValueForByte. Because that constant is what an untouched category
        /// reads as, a real category equal to it cannot be told apart from "not set".
        /// </summary>
        private  byte _leftAssessCategory = DefaultValue.DefaultValueForByte;
        [DataMember]
        public  byte LeftAssessCategory
        {
            get { return _leftAssessCategory; }
            set { _leftAssessCategory = value; }
        } 
        /// <summary>
        /// The right assessment block mirrors the left one: RightAssessNodule, its note, the mass
        /// flag, note, sizes and descriptors, and RightAssessCategory, with the same types and
        /// defaults. Its site, site parts, nodule sizes and count are also declared later in the
        /// file.
        /// </summary>
        private  bool _rightAssessNodule = false;
        [DataMember]
        public  bool RightAssessNodule
        {
            get { return _rightAssessNodule; }
            set { _rightAssessNodule = value; }
        } 
        private  string _rightAssessNoduleNote = string.Empty;
        [DataMember]
        public  string RightAssessNoduleNote
        {
             get {return _rightAssessNoduleNote;}
             set {_rightAssessNoduleNote = value;}
        } 
        private  bool _rightAssessMass = false;
        [DataMember]
        public  bool RightAssessMass
        {
            get { return _rightAssessMass; }
            set { _rightAssessMass = value; }
        } 
        private  string _rightAssessMassNote = string.Empty;
        [DataMember]
        public  string RightAssessMassNote
        {
             get {return _rightAssessMassNote;}
             set {_rightAssessMassNote = value;}
        } 
        private  decimal _rightAssessMassSize1 = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public  decimal RightAssessMassSize1
        {
            get { return _rightAssessMassSize1; }
            set { _rightAssessMassSize1 = value; }
        } 
        private  decimal _rightAssessMassSize2 = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public  decimal RightAssessMassSize2
        {
            get { return _rightAssessMassSize2; }
            set { _rightAssessMassSize2 = value; }
        } 
        private  string _rightAssessMassShape = string.Empty;
        [DataMember]
        public  string RightAssessMassShape
        {
             get {return _rightAssessMassShape;}
             set {_rightAssessMassShape = value;}
        } 
        private  string _rightAssessMassDirection = string.Empty;
        [DataMember]
        public  string RightAssessMassDirection
        {
             get {return _rightAssessMassDirection;}
             set {_rightAssessMassDirection = value;}
        } 
        private  string _rightAssessMassMargin = string.Empty;
        [DataMember]
        public  string RightAssessMassMargin
        {
             get {return _rightAssessMassMargin;}
             set {_rightAssessMassMargin = value;}
        } 
        private  string _rightAssessMassEcho = string.Empty;
        [DataMember]
        public  string RightAssessMassEcho
        {
             get {return _rightAssessMassEcho;}
             set {_rightAssessMassEcho = value;}
        } 
        private  string _rightAssessMassInternal = string.Empty;
        [DataMember]
        public  string RightAssessMassInternal
        {
             get {return _rightAssessMassInternal;}
             set {_rightAssessMassInternal = value;}
        } 
        private  string _rightAssessMassVascularity = string.Empty;
        [DataMember]
        public  string RightAssessMassVascularity
        {
             get {return _rightAssessMassVascularity;}
             set {_rightAssessMassVascularity = value;}
        } 
        private  string _rightAssessMassCalcification = string.Empty;
        [DataMember]
        public  string RightAssessMassCalcification
        {
             get {return _rightAssessMassCalcification;}
             set {_rightAssessMassCalcification = value;}
        } 
        private  string _rightAssessDuctSign = string.Empty;
        [DataMember]
        public  string RightAssessDuctSign
        {
             get {return _rightAssessDuctSign;}
             set {_rightAssessDuctSign = value;}
        } 
        private  string _rightAssessOther = string.Empty;
        [DataMember]
        public  string RightAssessOther
        {
             get {return _rightAssessOther;}
             set {_rightAssessOther = value;}
        } 
        private  byte _rightAssessCategory = DefaultValue.DefaultValueForByte;
        [DataMember]
        public  byte RightAssessCategory
        {
            get { return _rightAssessCategory; }
            set { _rightAssessCategory = value; }
        } 
        /// <summary>
        /// ReviewCurrentExam, ReviewSuspicious and ReviewFollowUp are independent booleans, so
        /// several can be true together. Nothing requires that only one review choice is recorded.
        /// </summary>
        private  bool _reviewCurrentExam = false;
        [DataMember]
        public  bool ReviewCurrentExam
        {
            get { return _reviewCurrentExam; }
            set { _reviewCurrentExam = value; }
        } 
        private  bool _reviewSuspicious = false;
        [DataMember]
        public  bool ReviewSuspicious
        {
            get { return _reviewSuspicious; }
            set { _reviewSuspicious = value; }
        } 
        private  bool _reviewFollowUp = false;
        [DataMember]
        public  bool ReviewFollowUp
        {
            get { return _reviewFollowUp; }
            set { _reviewFollowUp = value; }
        } 
        /// <summary>
        /// The assess block's stamp uses the cc_ prefix: AssessHospitalId and AssessHospitalName,
        /// cc_jcys, AssessDate, cc_lr_dwid, AssessEntryDate and AssessEntryClerk, all in the same
        /// pattern as the Nc block.
        /// </summary>
        private  string _assessHospitalId = string.Empty;
        [DataMember]
        public  string AssessHospitalId
        {
             get {return _assessHospitalId;}
             set {_assessHospitalId = value;}
        } 
        private  string _assessHospitalName = string.Empty;
        [DataMember]
        public  string AssessHospitalName
        {
             get {return _assessHospitalName;}
             set {_assessHospitalName = value;}
        } 
        private  string _cc_jcys = string.Empty;
        [DataMember]
        public  string cc_jcys
        {
             get {return _cc_jcys;}
             set {_cc_jcys = value;}
        } 
        private  DateTime _assessDate= DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public  DateTime AssessDate
        {
            get { return _assessDate; }
            set { _assessDate = value; }
        } 
        private  string _cc_lr_dwid = string.Empty;
        [DataMember]
        public  string cc_lr_dwid
        {
             get {return _cc_lr_dwid;}
             set {_cc_lr_dwid = value;}
        } 
        private  DateTime _assessEntryDate= DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public  DateTime AssessEntryDate
        {
            get { return _assessEntryDate; }
            set { _assessEntryDate = value; }
        } 
        private  string _assessEntryClerk = string.Empty;
        [DataMember]
        public  string AssessEntryClerk
        {
             get {return _assessEntryClerk;}
             set {_assessEntryClerk = value;}
        } 
        /// <summary>
        /// LeftXCategory is a byte category in the same 0 to 255 range as LeftAssessCategory, but
        /// it is a separate field. Setting one does not affect the other.
        /// </summary>
        private  byte _leftXCategory = DefaultValue.DefaultValueForByte;
        [DataMember]
        public  byte LeftXCategory
        {
            get { return _leftXCategory; }
            set { _leftXCategory = value; }
        } 
        private  bool _leftXMass = false;
        [DataMember]
        public  bool LeftXMass
        {
            get { return _leftXMass; }
            set { _leftXMass = value; }
        } 
        /// <summary>
        /// LeftXMassSize1 and LeftXMassSize2 behave like the assess mass sizes: two unconstrained
        /// decimals that are kept even when LeftXMass is false.
        /// </summary>
        private  decimal _leftXMassSize1 = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public  decimal LeftXMassSize1
        {
            get { return _leftXMassSize1; }
            set { _leftXMassSize1 = value; }
        } 
        private  decimal _leftXMassSize2 = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public  decimal LeftXMassSize2
        {
            get { return _leftXMassSize2; }
            set { _leftXMassSize2 = value; }
        } 
        private  bool _leftXOtherFinding = false;
        [DataMember]
        public  bool LeftXOtherFinding
        {
            get { return _leftXOtherFinding; }
            set { _leftXOtherFinding = value; }
        } 
        private  bool _leftXStructure = false;
        [DataMember]
        public  bool LeftXStructure
        {
            get { return _leftXStructure; }
            set { _leftXStructure = value; }
        } 
        /// <summary>
        /// LeftXStructureSite and LeftXStructureSiteOther are both free text. The Other string is
        /// stored whatever value the site holds.
        /// </summary>
        private  string _leftXStructureSite = string.Empty;
        [DataMember]
        public  string LeftXStructureSite
        {
             get {return _leftXStructureSite;}
             set {_leftXStructureSite = value;}
        } 
        private  string _leftXStructureSiteOther = string.Empty;
        [DataMember]
        public  string LeftXStructureSiteOther
        {
             get {return _leftXStructureSiteOther;}
             set {_leftXStructureSiteOther = value;}
        } 
        /// <summary>
        /// The right X block mirrors the left one exactly, from RightXCategory down to
        /// RightXStructureSiteOther.
        /// </summary>
        private  byte _rightXCategory = DefaultValue.DefaultValueForByte;
        [DataMember]
        public  byte RightXCategory
        {
            get { return _rightXCategory; }
            set { _rightXCategory = value; }
        } 
        private  bool _rightXMass = false;
        [DataMember]
        public  bool RightXMass
        {
            get { return _rightXMass; }
            set { _rightXMass = value; }
        } 
        private  decimal _rightXMassSize1 = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public  decimal RightXMassSize1
        {
            get { return _rightXMassSize1; }
            set { _rightXMassSize1 = value; }
        } 
        private  decimal _rightXMassSize2 = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public  decimal RightXMassSize2
        {
            get { return _rightXMassSize2; }
            set { _rightXMassSize2 = value; }
        } 
        private  bool _rightXOtherFinding = false;
        [DataMember]
        public  bool RightXOtherFinding
        {
            get { return _rightXOtherFinding; }
            set { _rightXOtherFinding = value; }
        } 
        private  bool _rightXStructure = false;
        [DataMember]
        public  bool RightXStructure
        {
            get { return _rightXStructure; }
            set { _rightXStructure = value; }
        } 
        private  string _rightXStructureSite = string.Empty;
        [DataMember]
        public  string RightXStructureSite
        {
             get {return _rightXStructureSite;}
             set {_rightXStructureSite = value;}
        } 
        private  string _rightXStructureSiteOther = string.Empty;
        [DataMember]
        public  string RightXStructureSiteOther
        {
             get {return _rightXStructureSiteOther;}
             set {_rightXStructureSiteOther = value;}
        } 
        /// <summary>
        /// XReviewCurrent and XReviewIsCurrent are two distinct booleans, each serialized under its
        /// own name. Setting one leaves the other unchanged, so code must read the specific
        /// property it needs.
        /// </summary>
        private  bool _xReviewCurrent = false;
        [DataMember]
        public  bool XReviewCurrent
        {
            get { return _xReviewCurrent; }
            set { _xReviewCurrent = value; }
        } 
        private  bool _xReviewIsCurrent = false;
        [DataMember]
        public  bool XReviewIsCurrent
        {
            get { return _xReviewIsCurrent; }
            set { _xReviewIsCurrent = value; }
        } 
        private  bool _xReviewCategoryHj = false;
        [DataMember]
        public  bool XReviewCategoryHj
        {
            get { return _xReviewCategoryHj; }
            set { _xReviewCategoryHj = value; }
        } 
        /// <summary>
        /// XReviewOtherNote is text that goes with the XReviewOther flag and is kept regardless of
        /// that flag's value.
        /// </summary>
        private  bool _xReviewOther = false;
        [DataMember]
        public  bool XReviewOther
        {
            get { return _xReviewOther; }
            set { _xReviewOther = value; }
        } 
        private  string _xReviewOtherNote = string.Empty;
        [DataMember]
        public  string XReviewOtherNote
        {
             get {return _xReviewOtherNote;}
             set {_xReviewOtherNote = value;}
        } 
        /// <summary>
        /// The X block's stamp repeats the usual pattern: XHospitalId and XHospitalName, x_jcys,
        /// XDate, x_lr_dwid, XEntryDate and XEntryClerk.
        /// </summary>
        private  string _xHospitalId = string.Empty;
        [DataMember]
        public  string XHospitalId
        {
             get {return _xHospitalId;}
             set {_xHospitalId = value;}
        } 
        private  string _xHospitalName = string.Empty;
        [DataMember]
        public  string XHospitalName
        {
             get {return _xHospitalName;}
             set {_xHospitalName = value;}
        } 
        private  string _x_jcys = string.Empty;
        [DataMember]
        public  string x_jcys
        {
             get {return _x_jcys;}
             set {_x_jcys = value;}
        } 
        private  DateTime _xDate= DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public  DateTime XDate
        {
            get { return _xDate; }
            set { _xDate = value; }
        } 
        private  string _x_lr_dwid = string.Empty;
        [DataMember]
        public  string x_lr_dwid
        {
             get {return _x_lr_dwid;}
             set {_x_lr_dwid = value;}
        } 
        private  DateTime _xEntryDate= DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public  DateTime XEntryDate
        {
            get { return _xEntryDate; }
            set { _xEntryDate = value; }
        } 
        private  string _xEntryClerk = string.Empty;
        [DataMember]
        public  string XEntryClerk
        {
             get {return _xEntryClerk;}
             set {_xEntryClerk = value;}
        } 
        /// <summary>
        /// The case block holds CaseExam with its hospital id and name, bljc_jcys and CaseDate.
        /// Unlike the Nc, assess and X blocks, it has no entry-stamp fields.
        /// </summary>
        private  string _caseExam = string.Empty;
        [DataMember]
        public  string CaseExam
        {
             get {return _caseExam;}
             set {_caseExam = value;}
        } 
        private  string _caseHospitalId = string.Empty;
        [DataMember]
        public  string CaseHospitalId
        {
             get {return _caseHospitalId;}
             set {_caseHospitalId = value;}
        } 
        private  string _caseHospitalName = string.Empty;
        [DataMember]
        public  string CaseHospitalName
        {
             get {return _caseHospitalName;}
             set {_caseHospitalName = value;}
        } 
        private  string _bljc_jcys = string.Empty;
        [DataMember]
        public  string bljc_jcys
        {
             get {return _bljc_jcys;}
             set {_bljc_jcys = value;}
        } 
        private  DateTime _caseDate= DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public  DateTime CaseDate
        {
            get { return _caseDate; }
            set { _caseDate = value; }
        } 
        /// <summary>
        /// DiagNotDetermined, DiagType and the two DiagType sub-flags are all independent booleans.
        /// DiagTypeInSitu and DiagTypeInvasive can both be true, or either can be true while
        /// DiagType is false; the class does not enforce any nesting.
        /// </summary>
        private  bool _diagNotDetermined = false;
        [DataMember]
        public  bool DiagNotDetermined
        {
            get { return _diagNotDetermined; }
            set { _diagNotDetermined = value; }
        } 
        private  bool _diagType = false;
        [DataMember]
        public  bool DiagType
        {
            get { return _diagType; }
            set { _diagType = value; }
        } 
        private  bool _diagTypeInSitu = false;
        [DataMember]
        public  bool DiagTypeInSitu
        {
            get { return _diagTypeInSitu; }
            set { _diagTypeInSitu = value; }
        } 
        private  bool _diagTypeInvasive = false;
        [DataMember]
        public  bool DiagTypeInvasive
        {
            get { return _diagTypeInvasive; }
            set { _diagTypeInvasive = value; }
        } 
        private  string _diagTypeOtherNote = string.Empty;
        [DataMember]
        public  string DiagTypeOtherNote
        {
             get {return _diagTypeOtherNote;}
             set {_diagTypeOtherNote = value;}
        } 
        /// <summary>
        /// The DiagClassAb flags form a named hierarchy (Lesion, then LesionDg and LesionXy, plus
        /// Drug and DiagDrugDg), but each one is a plain bool that can be set on its own.
        /// </summary>
        private  bool _diagClassAb = false;
        [DataMember]
        public  bool DiagClassAb
        {
            get { return _diagClassAb; }
            set { _diagClassAb = value; }
        } 
        private  bool _diagClassAbLesion = false;
        [DataMember]
        public  bool DiagClassAbLesion
        {
            get { return _diagClassAbLesion; }
            set { _diagClassAbLesion = value; }
        } 
        private  bool _diagClassAbLesionDg = false;
        [DataMember]
        public  bool DiagClassAbLesionDg
        {
            get { return _diagClassAbLesionDg; }
            set { _diagClassAbLesionDg = value; }
        } 
        private  bool _diagClassAbLesionXy = false;
        [DataMember]
        public  bool DiagClassAbLesionXy
        {
            get { return _diagClassAbLesionXy; }
            set { _diagClassAbLesionXy = value; }
        } 
        private  bool _diagClassAbDrug = false;
        [DataMember]
        public  bool DiagClassAbDrug
        {
            get { return _diagClassAbDrug; }
            set { _diagClassAbDrug = value; }
        } 
        private  bool _diagDrugDg = false;
        [DataMember]
        public  bool DiagDrugDg
        {
            get { return _diagDrugDg; }
            set { _diagDrugDg = value; }
        } 
        /// <summary>
        /// DiagOutcome, with its DiagOutcomeDga and DiagOutcomeXya flags and the DiagOutcomeOther
        /// text, follows the same unlinked flag pattern.
        /// </summary>
        private  bool _diagOutcome = false;
        [DataMember]
        public  bool DiagOutcome
        {
            get { return _diagOutcome; }
            set { _diagOutcome = value; }
        } 
        private  bool _diagOutcomeDga = false;
        [DataMember]
        public  bool DiagOutcomeDga
        {
            get { return _diagOutcomeDga; }
            set { _diagOutcomeDga = value; }
        } 
        private  bool _diagOutcomeXya = false;
        [DataMember]
        public  bool DiagOutcomeXya
        {
            get { return _diagOutcomeXya; }
            set { _diagOutcomeXya = value; }
        } 
        private  string _diagOutcomeOther = string.Empty;
        [DataMember]
        public  string DiagOutcomeOther
        {
             get {return _diagOutcomeOther;}
             set {_diagOutcomeOther = value;}
        } 
        /// <summary>
        /// TnmClinicalStaging, TnmClinicalFlag and TnmClinicalFlagName belong with the
        /// TnmClinicalFlagT, TnmClinicalFlagM and TnmClinicalFlagStage strings declared near the
        /// end of the class. They are set separately, and no value is computed from the others.
        /// </summary>
        private  bool _tnmClinicalStaging = false;
        [DataMember]
        public  bool TnmClinicalStaging
        {
            get { return _tnmClinicalStaging; }
            set { _tnmClinicalStaging = value; }
        } 
        private  bool _tnmClinicalFlag = false;
        [DataMember]
        public  bool TnmClinicalFlag
        {
            get { return _tnmClinicalFlag; }
            set { _tnmClinicalFlag = value; }
        } 
        private  string _tnmClinicalFlagName = string.Empty;
        [DataMember]
        public  string TnmClinicalFlagName
        {
             get {return _tnmClinicalFlagName;}
             set {_tnmClinicalFlagName = value;}
        } 
        /// <summary>
        /// The pathological TNM members mirror the clinical ones. Their T, M and stage strings are
        /// likewise declared further down.
        /// </summary>
        private  bool _tnmPathologicalStaging = false;
        [DataMember]
        public  bool TnmPathologicalStaging
        {
            get { return _tnmPathologicalStaging; }
            set { _tnmPathologicalStaging = value; }
        } 
        private  bool _tnmPathologicalFlag = false;
        [DataMember]
        public  bool TnmPathologicalFlag
        {
            get { return _tnmPathologicalFlag; }
            set { _tnmPathologicalFlag = value; }
        } 
        private  string _tnmPathologicalFlagName = string.Empty;
        [DataMember]
        public  string TnmPathologicalFlagName
        {
             get {return _tnmPathologicalFlagName;}
             set {_tnmPathologicalFlagName = value;}
        } 
        /// <summary>
        /// SpecimenKind and the Organization fields (name, id and OrganizationDate) are stored
        /// independently. OrganizationDate uses the same null-date constant as the other DateTime
        /// members.
        /// </summary>
        private  string _specimenKind = string.Empty;
        [DataMember]
        public  string SpecimenKind
        {
             get {return _specimenKind;}
             set {_specimenKind = value;}
        } 
        private  string _organizationName = string.Empty;
        [DataMember]
        public  string OrganizationName
        {
             get {return _organizationName;}
             set {_organizationName = value;}
        } 
        private  string _organizationId = string.Empty;
        [DataMember]
        public  string OrganizationId
        {
             get {return _organizationId;}
             set {_organizationId = value;}
        } 
        private  DateTime _organizationDate= DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public  DateTime OrganizationDate
        {
            get { return _organizationDate; }
            set { _organizationDate = value; }
        } 
        /// <summary>
        /// The review block holds ReviewOutcome, ReviewDate, the unit name and id, ReviewPhysician
        /// and ReviewMethod, all as free values with no check that they agree with each other.
        /// </summary>
        private  string _reviewOutcome = string.Empty;
        [DataMember]
        public  string ReviewOutcome
        {
             get {return _reviewOutcome;}
             set {_reviewOutcome = value;}
        } 
        private  DateTime _reviewDate= DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public  DateTime ReviewDate
        {
            get { return _reviewDate; }
            set { _reviewDate = value; }
        } 
        private  string _reviewUnitName = string.Empty;
        [DataMember]
        public  string ReviewUnitName
        {
             get {return _reviewUnitName;}
             set {_reviewUnitName = value;}
        } 
        private  string _reviewUnitId = string.Empty;
        [DataMember]
        public  string ReviewUnitId
        {
             get {return _reviewUnitId;}
             set {_reviewUnitId = value;}
        } 
        private  string _reviewPhysician = string.Empty;
        [DataMember]
        public  string ReviewPhysician
        {
             get {return _reviewPhysician;}
             set {_reviewPhysician = value;}
        } 
        private  string _reviewMethod = string.Empty;
        [DataMember]
        public  string ReviewMethod
        {
             get {return _reviewMethod;}
             set {_reviewMethod = value;}
        } 
        /// <summary>
        /// RecordStatus is a byte starting at DefaultValue.DefaultValueForByte. Any meaning given
        /// to particular numbers lives outside this class, and any value from 0 to 255 is accepted.
        /// </summary>
        private  byte _recordStatus = DefaultValue.DefaultValueForByte;
        [DataMember]
        public  byte RecordStatus
        {
            get { return _recordStatus; }
            set { _recordStatus = value; }
        } 
        /// <summary>
        /// last_modified is an ordinary settable DateTime. Nothing in this class updates it when
        /// other properties change, so code that relies on it must set it explicitly before saving.
        /// </summary>
        private  DateTime _last_modified= DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public  DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        } 
        /// <summary>
        /// Archived, ArchiveOperator, ja_dwid, ArchiveDate and ArchiveReason are separate values.
        /// Clearing Archived does not reset the others, so the operator, date and reason from an
        /// earlier archive stay on the object until they are overwritten.
        /// </summary>
        private  bool _archived = false;
        [DataMember]
        public  bool Archived
        {
            get { return _archived; }
            set { _archived = value; }
        } 
        private  string _archiveOperator = string.Empty;
        [DataMember]
        public  string ArchiveOperator
        {
             get {return _archiveOperator;}
             set {_archiveOperator = value;}
        } 
        private  string _ja_dwid = string.Empty;
        [DataMember]
        public  string ja_dwid
        {
             get {return _ja_dwid;}
             set {_ja_dwid = value;}
        } 
        private  DateTime _archiveDate= DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public  DateTime ArchiveDate
        {
            get { return _archiveDate; }
            set { _archiveDate = value; }
        } 
        private  string _archiveReason = string.Empty;
        [DataMember]
        public  string ArchiveReason
        {
             get {return _archiveReason;}
             set {_archiveReason = value;}
        } 
        /// <summary>
        /// These nodule sizes belong with LeftAssessNodule and RightAssessNodule above. Their place
        /// in the file has no effect on serialization, which orders members alphabetically. Like
        /// the mass sizes, the two values of each pair are unconstrained decimals.
        /// </summary>
        private  decimal _leftAssessNoduleSize1 = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public  decimal LeftAssessNoduleSize1
        {
            get { return _leftAssessNoduleSize1; }
            set { _leftAssessNoduleSize1 = value; }
        } 
        private  decimal _leftAssessNoduleSize2 = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public  decimal LeftAssessNoduleSize2
        {
            get { return _leftAssessNoduleSize2; }
            set { _leftAssessNoduleSize2 = value; }
        } 
        private  decimal _rightAssessNoduleSize1 = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public  decimal RightAssessNoduleSize1
        {
            get { return _rightAssessNoduleSize1; }
            set { _rightAssessNoduleSize1 = value; }
        } 
        private  decimal _rightAssessNoduleSize2 = DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public  decimal RightAssessNoduleSize2
        {
            get { return _rightAssessNoduleSize2; }
            set { _rightAssessNoduleSize2 = value; }
        } 
        /// <summary>
        /// LeftAssessMassSite and RightAssessMassSite, each with its SitePart1 and SitePart2, are
        /// stored as three independent strings per side. No combined value is built from the parts
        /// and no split is made from the site, so code that needs them consistent must keep them so
        /// itself.
        /// </summary>
        private  string _leftAssessMassSite = string.Empty;
        [DataMember]
        public  string LeftAssessMassSite
        {
             get {return _leftAssessMassSite;}
             set {_leftAssessMassSite = value;}
        } 
        private  string _rightAssessMassSite = string.Empty;
        [DataMember]
        public  string RightAssessMassSite
        {
             get {return _rightAssessMassSite;}
             set {_rightAssessMassSite = value;}
        } 
        private  string _leftAssessMassSitePart1 = string.Empty;
        [DataMember]
        public  string LeftAssessMassSitePart1
        {
             get {return _leftAssessMassSitePart1;}
             set {_leftAssessMassSitePart1 = value;}
        } 
        private  string _leftAssessMassSitePart2 = string.Empty;
        [DataMember]
        public  string LeftAssessMassSitePart2
        {
             get {return _leftAssessMassSitePart2;}
             set {_leftAssessMassSitePart2 = value;}
        } 
        private  string _rightAssessMassSitePart1 = string.Empty;
        [DataMember]
        public  string RightAssessMassSitePart1
        {
             get {return _rightAssessMassSitePart1;}
             set {_rightAssessMassSitePart1 = value;}
        } 
        private  string _rightAssessMassSitePart2 = string.Empty;
        [DataMember]
        public  string RightAssessMassSitePart2
        {
             get {return _rightAssessMassSitePart2;}
             set {_rightAssessMassSitePart2 = value;}
        } 
        /// <summary>
        /// ScreenSurgeryCategoryA and ScreenSurgeryCategoryB each pair a flag with a note, and both
        /// can be true at once. They extend the screening surgery fields near the top of the class,
        /// ScreenSurgeryDone and ScreenSurgeryCount, without any link to them.
        /// </summary>
        private  bool _screenSurgeryCategoryA = false;
        [DataMember]
        public  bool ScreenSurgeryCategoryA
        {
            get { return _screenSurgeryCategoryA; }
            set { _screenSurgeryCategoryA = value; }
        } 
        private  string _screenSurgeryCategoryANote = string.Empty;
        [DataMember]
        public  string ScreenSurgeryCategoryANote
        {
             get {return _screenSurgeryCategoryANote;}
             set {_screenSurgeryCategoryANote = value;}
        } 
        private  bool _screenSurgeryCategoryB = false;
        [DataMember]
        public  bool ScreenSurgeryCategoryB
        {
            get { return _screenSurgeryCategoryB; }
            set { _screenSurgeryCategoryB = value; }
        } 
        private  string _screenSurgeryCategoryBNote = string.Empty;
        [DataMember]
        public  string ScreenSurgeryCategoryBNote
        {
             get {return _screenSurgeryCategoryBNote;}
             set {_screenSurgeryCategoryBNote = value;}
        } 
        /// <summary>
        /// ScreenSurgeryOutcomeNote goes with ScreenSurgeryOutcome, declared near the top. The two
        /// strings are read and written separately.
        /// </summary>
        private  string _screenSurgeryOutcomeNote = string.Empty;
        [DataMember]
        public  string ScreenSurgeryOutcomeNote
        {
             get {return _screenSurgeryOutcomeNote;}
             set {_screenSurgeryOutcomeNote = value;}
        } 
        /// <summary>
        /// ScreenSurgeryTargetedTherapy and ScreenSurgeryOther follow the same flag-plus-note
        /// shape. Each note is kept when its flag is false.
        /// </summary>
        private  bool _screenSurgeryTargetedTherapy = false;
        [DataMember]
        public  bool ScreenSurgeryTargetedTherapy
        {
            get { return _screenSurgeryTargetedTherapy; }
            set { _screenSurgeryTargetedTherapy = value; }
        } 
        private  string _screenSurgeryTargetedTherapyNote = string.Empty;
        [DataMember]
        public  string ScreenSurgeryTargetedTherapyNote
        {
             get {return _screenSurgeryTargetedTherapyNote;}
             set {_screenSurgeryTargetedTherapyNote = value;}
        } 
        private  bool _screenSurgeryOther = false;
        [DataMember]
        public  bool ScreenSurgeryOther
        {
            get { return _screenSurgeryOther; }
            set { _screenSurgeryOther = value; }
        } 
        private  string _screenSurgeryOtherNote = string.Empty;
        [DataMember]
        public  string ScreenSurgeryOtherNote
        {
             get {return _screenSurgeryOtherNote;}
             set {_screenSurgeryOtherNote = value;}
        } 
        /// <summary>
        /// DiagRemark is free text for the diagnosis block and is not tied to any of the Diag
        /// flags.
        /// </summary>
        private  string _diagRemark = string.Empty;
        [DataMember]
        public  string DiagRemark
        {
             get {return _diagRemark;}
             set {_diagRemark = value;}
        } 
        /// <summary>
        /// ScreenSubEntry, ScreenSubEntryRecord and ScreenSubEntryRecordOther are three independent
        /// strings. The Other text is stored whatever the record value is.
        /// </summary>
        private  string _screenSubEntry = string.Empty;
        [DataMember]
        public  string ScreenSubEntry
        {
             get {return _screenSubEntry;}
             set {_screenSubEntry = value;}
        } 
        private  string _screenSubEntryRecord = string.Empty;
        [DataMember]
        public  string ScreenSubEntryRecord
        {
             get {return _screenSubEntryRecord;}
             set {_screenSubEntryRecord = value;}
        } 
        private  string _screenSubEntryRecordOther = string.Empty;
        [DataMember]
        public  string ScreenSubEntryRecordOther
        {
             get {return _screenSubEntryRecordOther;}
             set {_screenSubEntryRecordOther = value;}
        } 
        /// <summary>
        /// bs_jzncabs and its _sm and _gx companions are plain strings with no link to one another
        /// beyond the shared prefix.
        /// </summary>
        private  string _bs_jzncabs = string.Empty;
        [DataMember]
        public  string bs_jzncabs
        {
             get {return _bs_jzncabs;}
             set {_bs_jzncabs = value;}
        } 
        private  string _bs_jzncabs_sm = string.Empty;
        [DataMember]
        public  string bs_jzncabs_sm
        {
             get {return _bs_jzncabs_sm;}
             set {_bs_jzncabs_sm = value;}
        } 
        private  string _bs_jzncabs_gx = string.Empty;
        [DataMember]
        public  string bs_jzncabs_gx
        {
             get {return _bs_jzncabs_gx;}
             set {_bs_jzncabs_gx = value;}
        } 
        /// <summary>
        /// LeftAssessNoduleSite and LeftAssessNoduleCount are strings. The count is held as text,
        /// so it is not range-checked, and sorting or adding counts requires parsing by the caller;
        /// for example, "10" sorts before "9" as text.
        /// </summary>
        private  string _leftAssessNoduleSite = string.Empty;
        [DataMember]
        public  string LeftAssessNoduleSite
        {
             get {return _leftAssessNoduleSite;}
             set {_leftAssessNoduleSite = value;}
        } 
        private  string _leftAssessNoduleCount = string.Empty;
        [DataMember]
        public  string LeftAssessNoduleCount
        {
             get {return _leftAssessNoduleCount;}
             set {_leftAssessNoduleCount = value;}
        } 
        private  string _rightAssessNoduleSite = string.Empty;
        [DataMember]
        public  string RightAssessNoduleSite
        {
             get {return _rightAssessNoduleSite;}
             set {_rightAssessNoduleSite = value;}
        } 
        /// <summary>
        /// The CaseLog flags can be combined freely. CaseLogOtherNote goes with CaseLogOther and,
        /// like every other note, is kept when its flag is cleared.
        /// </summary>
        private  bool _caseLogSurgery = false;
        [DataMember]
        public  bool CaseLogSurgery
        {
            get { return _caseLogSurgery; }
            set { _caseLogSurgery = value; }
        } 
        private  bool _caseLogOtherTherapy = false;
        [DataMember]
        public  bool CaseLogOtherTherapy
        {
            get { return _caseLogOtherTherapy; }
            set { _caseLogOtherTherapy = value; }
        } 
        private  bool _caseLogOther = false;
        [DataMember]
        public  bool CaseLogOther
        {
            get { return _caseLogOther; }
            set { _caseLogOther = value; }
        } 
        private  string _caseLogOtherNote = string.Empty;
        [DataMember]
        public  string CaseLogOtherNote
        {
             get {return _caseLogOtherNote;}
             set {_caseLogOtherNote = value;}
        } 
        /// <summary>
        /// CaseTechniqueBx is free text. It pairs in name only with CaseTechniqueNoteFou, declared
        /// near the end of the class.
        /// </summary>
        private  string _caseTechniqueBx = string.Empty;
        [DataMember]
        public  string CaseTechniqueBx
        {
             get {return _caseTechniqueBx;}
             set {_caseTechniqueBx = value;}
        } 
        /// <summary>
        /// OrgRevisitOutcome and OrgRevisitDate go together, but they are separate strings with no
        /// check between them.
        /// </summary>
        private  string _orgRevisitOutcome = string.Empty;
        [DataMember]
        public  string OrgRevisitOutcome
        {
             get {return _orgRevisitOutcome;}
             set {_orgRevisitOutcome = value;}
        } 
        /// <summary>
        /// zzzd_sfry is a standalone string with no companion flag in this class.
        /// </summary>
        private  string _zzzd_sfry = string.Empty;
        [DataMember]
        public  string zzzd_sfry
        {
             get {return _zzzd_sfry;}
             set {_zzzd_sfry = value;}
        } 
        /// <summary>
        /// RightAssessNoduleCount is also a string, the right-side counterpart of
        /// LeftAssessNoduleCount, with the same parsing caveat.
        /// </summary>
        private  string _rightAssessNoduleCount = string.Empty;
        [DataMember]
        public  string RightAssessNoduleCount
        {
             get {return _rightAssessNoduleCount;}
             set {_rightAssessNoduleCount = value;}
        } 
        /// <summary>
        /// OrgRevisitDate is held as a string, unlike the DateTime members elsewhere. No parsing or
        /// null-date constant applies to it: an unset value is string.Empty, or null after
        /// deserialization, and its format is whatever the writer chose.
        /// </summary>
        private  string _orgRevisitDate = string.Empty;
        [DataMember]
        public  string OrgRevisitDate
        {
             get {return _orgRevisitDate;}
             set {_orgRevisitDate = value;}
        } 
        /// <summary>
        /// TnmClinicalFlagT, TnmClinicalFlagM and TnmClinicalFlagStage hold the parts of the
        /// clinical staging that begins with TnmClinicalStaging above. Each is set independently,
        /// and no stage is derived from the T and M values.
        /// </summary>
        private  string _tnmClinicalFlagT = string.Empty;
        [DataMember]
        public  string TnmClinicalFlagT
        {
             get {return _tnmClinicalFlagT;}
             set {_tnmClinicalFlagT = value;}
        } 
        private  string _tnmClinicalFlagM = string.Empty;
        [DataMember]
        public  string TnmClinicalFlagM
        {
             get {return _tnmClinicalFlagM;}
             set {_tnmClinicalFlagM = value;}
        } 
        private  string _tnmClinicalFlagStage = string.Empty;
        [DataMember]
        public  string TnmClinicalFlagStage
        {
             get {return _tnmClinicalFlagStage;}
             set {_tnmClinicalFlagStage = value;}
        } 
        /// <summary>
        /// The pathological T, M and stage strings mirror the clinical ones and are likewise never
        /// computed from each other.
        /// </summary>
        private  string _tnmPathologicalFlagT = string.Empty;
        [DataMember]
        public  string TnmPathologicalFlagT
        {
             get {return _tnmPathologicalFlagT;}
             set {_tnmPathologicalFlagT = value;}
        } 
        private  string _tnmPathologicalFlagM = string.Empty;
        [DataMember]
        public  string TnmPathologicalFlagM
        {
             get {return _tnmPathologicalFlagM;}
             set {_tnmPathologicalFlagM = value;}
        } 
        private  string _tnmPathologicalFlagStage = string.Empty;
        [DataMember]
        public  string TnmPathologicalFlagStage
        {
             get {return _tnmPathologicalFlagStage;}
             set {_tnmPathologicalFlagStage = value;}
        } 
        /// <summary>
        /// CaseTechniqueNoteFou is free text stored next to the case technique fields by name only.
        /// </summary>
        private  string _caseTechniqueNoteFou = string.Empty;
        [DataMember]
        public  string CaseTechniqueNoteFou
        {
             get {return _caseTechniqueNoteFou;}
             set {_caseTechniqueNoteFou = value;}
        } 
        /// <summary>
        /// XRevisitExam, XRevisitReason and XRevisitReasonOtherNote close the class. They are three
        /// independent strings, and the Other note is stored whatever reason is recorded.
        /// </summary>
        private  string _xRevisitExam = string.Empty;
        [DataMember]
        public  string XRevisitExam
        {
             get {return _xRevisitExam;}
             set {_xRevisitExam = value;}
        } 
        private  string _xRevisitReason = string.Empty;
        [DataMember]
        public  string XRevisitReason
        {
             get {return _xRevisitReason;}
             set {_xRevisitReason = value;}
        } 
        private  string _xRevisitReasonOtherNote = string.Empty;
        [DataMember]
        public  string XRevisitReasonOtherNote
        {
             get {return _xRevisitReasonOtherNote;}
             set {_xRevisitReasonOtherNote = value;}
        } 
  }
}
