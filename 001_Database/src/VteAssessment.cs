/*
 * Holds one assessment record of the VteAssessment type as a serializable data contract. It has
 * string identifiers for user, record, check, group and assessment, plus an assessment date, score
 * and grade, the vte_pgys pair, forty integer score items, a revised date, remarks, unit, a status
 * byte and a modification time. Every property passes straight through to a private backing field
 * with no validation, and none computes from another. AssessmentScore and AssessmentGrade are
 * therefore whatever was stored, not a result of the score items. Serialization goes through the
 * [DataMember] properties under their own names, which makes those names part of the format.
 */
using System;
using System.ComponentModel;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// With no Order on any DataMember, DataContractSerializer emits members in ordinal name order.
    /// The score items come out as ScoreItem0, ScoreItem11, ScoreItem110 through ScoreItem117,
    /// ScoreItem12 and so on up to ScoreItem55. The lowercase last_modified, vte_pgys, vte_pgysid
    /// and vteid follow after every capitalized name.
    /// </summary>
    [DataContract]
    public class VteAssessment
    {
        /// <summary>
        /// DataContractSerializer creates instances without running these initializers. A string
        /// member absent from incoming data is therefore left null, not string.Empty, and callers
        /// reading a deserialized instance see that difference.
        /// </summary>
        private String _userId = string.Empty;

        [DataMember]
        public String UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        /// <summary>
        /// No DataMember Name is given, so the lowercase vteid is the exact serialized element
        /// name. Renaming the property to match the others' casing would stop it reading values
        /// written under vteid.
        /// </summary>
        private String _vteid = string.Empty;

        [DataMember]
        public String vteid
        {
            get { return _vteid; }
            set { _vteid = value; }
        }

        private String _checkId = string.Empty;

        [DataMember]
        public String CheckId
        {
            get { return _checkId; }
            set { _checkId = value; }
        }

        private String _groupId = string.Empty;

        [DataMember]
        public String GroupId
        {
            get { return _groupId; }
            set { _groupId = value; }
        }

        private String _assessmentId = string.Empty;

        [DataMember]
        public String AssessmentId
        {
            get { return _assessmentId; }
            set { _assessmentId = value; }
        }

        /// <summary>
        /// DateTime cannot be null, so an unset assessment date is held as
        /// DefaultValue.DefaultValueForNullDate and is detected only by comparing with that
        /// constant.
        /// </summary>
        private DateTime _assessmentDate = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public DateTime AssessmentDate
        {
            get { return _assessmentDate; }
            set { _assessmentDate = value; }
        }

        /// <summary>
        /// Not recomputed from the ScoreItem properties. For example, assigning ScoreItem11 = 2 and
        /// ScoreItem12 = 3 leaves AssessmentScore at whatever it held before, so a total appears
        /// here only if it is assigned.
        /// </summary>
        private Int32 _assessmentScore = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 AssessmentScore
        {
            get { return _assessmentScore; }
            set { _assessmentScore = value; }
        }

        private String _assessmentGrade = string.Empty;

        [DataMember]
        public String AssessmentGrade
        {
            get { return _assessmentGrade; }
            set { _assessmentGrade = value; }
        }

        /// <summary>
        /// vte_pgys and vte_pgysid are independent strings; nothing here keeps one in step with the
        /// other when either is set.
        /// </summary>
        private String _vte_pgys = string.Empty;

        [DataMember]
        public String vte_pgys
        {
            get { return _vte_pgys; }
            set { _vte_pgys = value; }
        }

        private String _vte_pgysid = string.Empty;

        [DataMember]
        public String vte_pgysid
        {
            get { return _vte_pgysid; }
            set { _vte_pgysid = value; }
        }

        /// <summary>
        /// ScoreItem0 stands apart from the numbered runs that follow. Like them, it starts at
        /// DefaultValue.DefaultValueForInt and accepts any Int32, including negative values, with
        /// no range check.
        /// </summary>
        private Int32 _scoreItem0 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem0
        {
            get { return _scoreItem0; }
            set { _scoreItem0 = value; }
        }

        /// <summary>
        /// The remaining items come in runs sharing a leading digit: 51 to 55 here, then 31 to 39,
        /// 21 to 28, and 11 to 19 followed by 110 to 117. Declaration order keeps each run
        /// together, since ScoreItem110 is declared straight after ScoreItem19 even though
        /// serialization sorts it elsewhere.
        /// </summary>
        private Int32 _scoreItem51 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem51
        {
            get { return _scoreItem51; }
            set { _scoreItem51 = value; }
        }

        private Int32 _scoreItem52 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem52
        {
            get { return _scoreItem52; }
            set { _scoreItem52 = value; }
        }

        private Int32 _scoreItem53 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem53
        {
            get { return _scoreItem53; }
            set { _scoreItem53 = value; }
        }

        private Int32 _scoreItem54 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem54
        {
            get { return _scoreItem54; }
            set { _scoreItem54 = value; }
        }

        private Int32 _scoreItem55 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem55
        {
            get { return _scoreItem55; }
            set { _scoreItem55 = value; }
        }

        /// <summary>
        /// A score item that reads 0 after deserialization cannot be told apart from one that was
        /// absent from the data. The serializer leaves missing members at 0 rather than at the
        /// initializer's DefaultValue.DefaultValueForInt.
        /// </summary>
        private Int32 _scoreItem31 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem31
        {
            get { return _scoreItem31; }
            set { _scoreItem31 = value; }
        }

        private Int32 _scoreItem32 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem32
        {
            get { return _scoreItem32; }
            set { _scoreItem32 = value; }
        }

        private Int32 _scoreItem33 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem33
        {
            get { return _scoreItem33; }
            set { _scoreItem33 = value; }
        }

        private Int32 _scoreItem34 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem34
        {
            get { return _scoreItem34; }
            set { _scoreItem34 = value; }
        }

        private Int32 _scoreItem35 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem35
        {
            get { return _scoreItem35; }
            set { _scoreItem35 = value; }
        }

        private Int32 _scoreItem36 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem36
        {
            get { return _scoreItem36; }
            set { _scoreItem36 = value; }
        }

        private Int32 _scoreItem37 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem37
        {
            get { return _scoreItem37; }
            set { _scoreItem37 = value; }
        }

        private Int32 _scoreItem38 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem38
        {
            get { return _scoreItem38; }
            set { _scoreItem38 = value; }
        }

        private Int32 _scoreItem39 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem39
        {
            get { return _scoreItem39; }
            set { _scoreItem39 = value; }
        }

        /// <summary>
        /// This type sums none of the items. An item never assigned still holds
        /// DefaultValue.DefaultValueForInt, so adding ScoreItem21 through ScoreItem28 with two of
        /// them unset includes that constant twice in the result unless those items are filtered
        /// out first.
        /// </summary>
        private Int32 _scoreItem21 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem21
        {
            get { return _scoreItem21; }
            set { _scoreItem21 = value; }
        }

        private Int32 _scoreItem22 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem22
        {
            get { return _scoreItem22; }
            set { _scoreItem22 = value; }
        }

        private Int32 _scoreItem23 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem23
        {
            get { return _scoreItem23; }
            set { _scoreItem23 = value; }
        }

        private Int32 _scoreItem24 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem24
        {
            get { return _scoreItem24; }
            set { _scoreItem24 = value; }
        }

        private Int32 _scoreItem25 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem25
        {
            get { return _scoreItem25; }
            set { _scoreItem25 = value; }
        }

        private Int32 _scoreItem26 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem26
        {
            get { return _scoreItem26; }
            set { _scoreItem26 = value; }
        }

        private Int32 _scoreItem27 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem27
        {
            get { return _scoreItem27; }
            set { _scoreItem27 = value; }
        }

        private Int32 _scoreItem28 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem28
        {
            get { return _scoreItem28; }
            set { _scoreItem28 = value; }
        }

        private Int32 _scoreItem11 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem11
        {
            get { return _scoreItem11; }
            set { _scoreItem11 = value; }
        }

        private Int32 _scoreItem12 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem12
        {
            get { return _scoreItem12; }
            set { _scoreItem12 = value; }
        }

        private Int32 _scoreItem13 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem13
        {
            get { return _scoreItem13; }
            set { _scoreItem13 = value; }
        }

        private Int32 _scoreItem14 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem14
        {
            get { return _scoreItem14; }
            set { _scoreItem14 = value; }
        }

        private Int32 _scoreItem15 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem15
        {
            get { return _scoreItem15; }
            set { _scoreItem15 = value; }
        }

        private Int32 _scoreItem16 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem16
        {
            get { return _scoreItem16; }
            set { _scoreItem16 = value; }
        }

        private Int32 _scoreItem17 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem17
        {
            get { return _scoreItem17; }
            set { _scoreItem17 = value; }
        }

        private Int32 _scoreItem18 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem18
        {
            get { return _scoreItem18; }
            set { _scoreItem18 = value; }
        }

        private Int32 _scoreItem19 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem19
        {
            get { return _scoreItem19; }
            set { _scoreItem19 = value; }
        }

        /// <summary>
        /// ScoreItem110 sorts after ScoreItem11 and before ScoreItem12 in serialized output.
        /// DataContractSerializer expects elements in that ordinal sequence when reading, so an
        /// element placed out of that order is not read into its member.
        /// </summary>
        private Int32 _scoreItem110 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem110
        {
            get { return _scoreItem110; }
            set { _scoreItem110 = value; }
        }

        private Int32 _scoreItem111 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem111
        {
            get { return _scoreItem111; }
            set { _scoreItem111 = value; }
        }

        private Int32 _scoreItem112 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem112
        {
            get { return _scoreItem112; }
            set { _scoreItem112 = value; }
        }

        private Int32 _scoreItem113 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem113
        {
            get { return _scoreItem113; }
            set { _scoreItem113 = value; }
        }

        private Int32 _scoreItem114 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem114
        {
            get { return _scoreItem114; }
            set { _scoreItem114 = value; }
        }

        private Int32 _scoreItem115 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem115
        {
            get { return _scoreItem115; }
            set { _scoreItem115 = value; }
        }

        private Int32 _scoreItem116 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem116
        {
            get { return _scoreItem116; }
            set { _scoreItem116 = value; }
        }

        private Int32 _scoreItem117 = DefaultValue.DefaultValueForInt;

        [DataMember]
        public Int32 ScoreItem117
        {
            get { return _scoreItem117; }
            set { _scoreItem117 = value; }
        }

        /// <summary>
        /// Nothing checks this date against AssessmentDate; a revised date earlier than the
        /// assessment date is stored as given.
        /// </summary>
        private DateTime _revisedAssessmentDate = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public DateTime RevisedAssessmentDate
        {
            get { return _revisedAssessmentDate; }
            set { _revisedAssessmentDate = value; }
        }

        private String _remarks = string.Empty;

        [DataMember]
        public String Remarks
        {
            get { return _remarks; }
            set { _remarks = value; }
        }

        private String _unitId = string.Empty;

        [DataMember]
        public String UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// Status is a Byte, so it holds only 0 to 255. An Int32 source needs an explicit cast, and
        /// in an unchecked context 256 wraps to 0.
        /// </summary>
        private Byte _status = DefaultValue.DefaultValueForByte;

        [DataMember]
        public Byte Status
        {
            get { return _status; }
            set { _status = value; }
        }

        /// <summary>
        /// No setter in this class touches last_modified when other properties change.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

    }
}
