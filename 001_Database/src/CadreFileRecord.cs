/*
 * Holds one file record as a data contract for DataContractSerializer. It has groups for
 * assessment, review, approval, and current management level. The old_gljb and old_gljgid pair, an
 * info-sheet group in the _xxb fields, and a nested group in the _zygwe_ fields complete it. Every
 * property passes straight through to its field, so nothing keeps a group consistent: IsReviewed
 * can be true while ReviewDate still holds the null-date sentinel. Field initializers apply only
 * to objects made with new. Deserialized instances get CLR defaults for members missing from the
 * data.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	[DataContract]
	public class CadreFileRecord
	{
		/// <summary>
		/// Only code that calls new runs the field initializers; the serializer bypasses this
		/// constructor when it rebuilds an object.
		/// </summary>
		public CadreFileRecord()
		{
		}
		
		private string _yhid = string.Empty;
		private string _gwezaid = string.Empty;
		private string _etid = string.Empty;
		private string _zabh = string.Empty;
		private string _ly = string.Empty;
		private DateTime _jdrq = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Age and ServiceYears are bytes, so values above 255 cannot be stored. An unchecked cast
		/// wraps, so (byte)256 is 0, while a checked cast throws OverflowException.
		/// </summary>
		private byte _nl = DefaultValue.DefaultValueForByte;
		private byte _yl = DefaultValue.DefaultValueForByte;
		/// <summary>
		/// _sznl is a string and _nl a byte. Nothing here derives one from the other, so AgeBracket
		/// must be set separately when Age changes.
		/// </summary>
		private string _sznl = string.Empty;
		private bool _zdpd = false;
		private string _gwlb = string.Empty;
		private string _dyb = string.Empty;
		private string _dybid = string.Empty;
		private string _jddwid = string.Empty;
		private string _jddwmc = string.Empty;
		private string _jdys = string.Empty;
		private string _zhg = string.Empty;
		private string _zhg_qt = string.Empty;
		private bool _zg = false;
		private DateTime _zgrq = DefaultValue.DefaultValueForNullDate;
		private string _zgdwmc = string.Empty;
		private string _zgys = string.Empty;
		private string _zgyy = string.Empty;
		private bool _ja = false;
		private DateTime _jarq = DefaultValue.DefaultValueForNullDate;
		private string _jadwmc = string.Empty;
		private string _jays = string.Empty;
		private string _jayy = string.Empty;
		private byte _dqgljb = DefaultValue.DefaultValueForByte;
		private string _dqgljgid = string.Empty;
		private string _dqgljgmc = string.Empty;
		/// <summary>
		/// _old_gljb and _old_gljgid do not follow the current-level fields. Assigning
		/// CurrentManageLevel does not copy the previous value into them, so a caller that needs
		/// the earlier value must save it before overwriting.
		/// </summary>
		private byte _old_gljb = DefaultValue.DefaultValueForByte;
		private string _old_gljgid = string.Empty;
		private string _glys = string.Empty;
		private string _clcs = string.Empty;
		private string _bz = string.Empty;
		private byte _zt = DefaultValue.DefaultValueForByte;
		private string _dwid = string.Empty;
		private DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
		private string _cjczyxm = string.Empty;
		private DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
		private string _gxczyxm = string.Empty;
		private string _jqid = string.Empty;
		/// <summary>
		/// _last_modified is an ordinary settable DateTime; nothing here updates it when other
		/// properties change.
		/// </summary>
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
		private string _wyfs = string.Empty;
		private DateTime _scrq = DefaultValue.DefaultValueForNullDate;
		private string _scczyid = string.Empty;
		private string _scczyxm = string.Empty;
		/// <summary>
		/// The _xxb fields form their own flag, date and name group, separate from the main
		/// approval fields _ja, _jarq and _jays. Setting one group does not affect the other.
		/// </summary>
		private bool _xxb = false;
		private DateTime _xxb_jdrq = DefaultValue.DefaultValueForNullDate;
		private string _xxb_jdczyxm = string.Empty;
		private bool _xxb_ja = false;
		private DateTime _xxb_jarq = DefaultValue.DefaultValueForNullDate;
		private string _xxb_jaczyxm = string.Empty;
		/// <summary>
		/// _zygwe_la and the _zygwe_ fields after it form a nested group. _zygwe_nf is stored as a
		/// string, so SpecialCaseYear is never checked as a number.
		/// </summary>
		private bool _zygwe_la = false;
		private DateTime _zygwe_lasj = DefaultValue.DefaultValueForNullDate;
		private string _zygwe_ladwid = string.Empty;
		private string _zygwe_ladwmc = string.Empty;
		private string _zygwe_laczy = string.Empty;
		private string _zygwe_yeyid = string.Empty;
		private string _zygwe_yeymc = string.Empty;
		private string _zygwe_bjlb = string.Empty;
		private string _zygwe_bjmc = string.Empty;
		private string _zygwe_nf = string.Empty;
		private string _zygwe_jj = string.Empty;
		private string _zygwe_dyb = string.Empty;
		private string _zygwe_dybid = string.Empty;
		private DateTime _zygwe_qxlasj = DefaultValue.DefaultValueForNullDate;
		private string _zygwe_qxlaczy = string.Empty;
		private string _lrr = string.Empty;

		[DataMember]
		public string UserId
		{
			get { return _yhid; }
			set { _yhid = value; }
		}

		[DataMember]
		public string CadreFileId
		{
			get { return _gwezaid; }
			set { _gwezaid = value; }
		}

		[DataMember]
		public string CaseId
		{
			get { return _etid; }
			set { _etid = value; }
		}

		[DataMember]
		public string FileNumber
		{
			get { return _zabh; }
			set { _zabh = value; }
		}

		[DataMember]
		public string Source
		{
			get { return _ly; }
			set { _ly = value; }
		}

		[DataMember]
		public DateTime AssessmentDate
		{
			get { return _jdrq; }
			set { _jdrq = value; }
		}

		[DataMember]
		public byte Age
		{
			get { return _nl; }
			set { _nl = value; }
		}

		[DataMember]
		public byte ServiceYears
		{
			get { return _yl; }
			set { _yl = value; }
		}

		[DataMember]
		public string AgeBracket
		{
			get { return _sznl; }
			set { _sznl = value; }
		}

		[DataMember]
		public bool IsAutoVerdict
		{
			get { return _zdpd; }
			set { _zdpd = value; }
		}

		[DataMember]
		public string PostCategory
		{
			get { return _gwlb; }
			set { _gwlb = value; }
		}

		[DataMember]
		public string Grade
		{
			get { return _dyb; }
			set { _dyb = value; }
		}

		/// <summary>
		/// dybid is exposed under its field-style name. With no DataMember Name given, that exact
		/// spelling is the serialized name, as it is for jddwid, old_gljb, old_gljgid,
		/// last_modified, zygwe_ladwid, zygwe_laczy and zygwe_dybid.
		/// </summary>
		[DataMember]
		public string dybid
		{
			get { return _dybid; }
			set { _dybid = value; }
		}

		[DataMember]
		public string jddwid
		{
			get { return _jddwid; }
			set { _jddwid = value; }
		}

		[DataMember]
		public string AssessingUnitName
		{
			get { return _jddwmc; }
			set { _jddwmc = value; }
		}

		[DataMember]
		public string AssessorName
		{
			get { return _jdys; }
			set { _jdys = value; }
		}

		[DataMember]
		public string Supervisor
		{
			get { return _zhg; }
			set { _zhg = value; }
		}

		[DataMember]
		public string OtherSupervisor
		{
			get { return _zhg_qt; }
			set { _zhg_qt = value; }
		}

		/// <summary>
		/// Review flag, date, unit, reviewer and reason are written one by one, so readers should
		/// not assume ReviewDate is meaningful just because IsReviewed is true.
		/// </summary>
		[DataMember]
		public bool IsReviewed
		{
			get { return _zg; }
			set { _zg = value; }
		}

		[DataMember]
		public DateTime ReviewDate
		{
			get { return _zgrq; }
			set { _zgrq = value; }
		}

		[DataMember]
		public string ReviewUnitName
		{
			get { return _zgdwmc; }
			set { _zgdwmc = value; }
		}

		[DataMember]
		public string ReviewerName
		{
			get { return _zgys; }
			set { _zgys = value; }
		}

		[DataMember]
		public string ReviewReason
		{
			get { return _zgyy; }
			set { _zgyy = value; }
		}

		[DataMember]
		public bool IsApproved
		{
			get { return _ja; }
			set { _ja = value; }
		}

		[DataMember]
		public DateTime ApprovalDate
		{
			get { return _jarq; }
			set { _jarq = value; }
		}

		[DataMember]
		public string ApprovingUnitName
		{
			get { return _jadwmc; }
			set { _jadwmc = value; }
		}

		[DataMember]
		public string ApproverName
		{
			get { return _jays; }
			set { _jays = value; }
		}

		[DataMember]
		public string ApprovalReason
		{
			get { return _jayy; }
			set { _jayy = value; }
		}

		/// <summary>
		/// CurrentManageLevel is a byte with no range check. Any 0 to 255 value is accepted, and
		/// changing it leaves CurrentManagingOrgId and CurrentManagingOrgName as they were.
		/// </summary>
		[DataMember]
		public byte CurrentManageLevel
		{
			get { return _dqgljb; }
			set { _dqgljb = value; }
		}

		[DataMember]
		public string CurrentManagingOrgId
		{
			get { return _dqgljgid; }
			set { _dqgljgid = value; }
		}

		[DataMember]
		public string CurrentManagingOrgName
		{
			get { return _dqgljgmc; }
			set { _dqgljgmc = value; }
		}

		[DataMember]
		public byte old_gljb
		{
			get { return _old_gljb; }
			set { _old_gljb = value; }
		}

		[DataMember]
		public string old_gljgid
		{
			get { return _old_gljgid; }
			set { _old_gljgid = value; }
		}

		[DataMember]
		public string ManagerName
		{
			get { return _glys; }
			set { _glys = value; }
		}

		[DataMember]
		public string ProcessMethod
		{
			get { return _clcs; }
			set { _clcs = value; }
		}

		[DataMember]
		public string Remarks
		{
			get { return _bz; }
			set { _bz = value; }
		}

		[DataMember]
		public byte Status
		{
			get { return _zt; }
			set { _zt = value; }
		}

		[DataMember]
		public string UnitId
		{
			get { return _dwid; }
			set { _dwid = value; }
		}

		[DataMember]
		public DateTime CreatedDate
		{
			get { return _cjrq; }
			set { _cjrq = value; }
		}

		[DataMember]
		public string CreatedByName
		{
			get { return _cjczyxm; }
			set { _cjczyxm = value; }
		}

		[DataMember]
		public DateTime UpdatedDate
		{
			get { return _gxrq; }
			set { _gxrq = value; }
		}

		[DataMember]
		public string UpdatedByName
		{
			get { return _gxczyxm; }
			set { _gxczyxm = value; }
		}

		[DataMember]
		public string AlarmId
		{
			get { return _jqid; }
			set { _jqid = value; }
		}

		/// <summary>
		/// The serialized name is last_modified exactly, so renaming this property breaks peers
		/// that read that member.
		/// </summary>
		[DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}

		[DataMember]
		public string SubmissionMethod
		{
			get { return _wyfs; }
			set { _wyfs = value; }
		}

		/// <summary>
		/// Deletion is described only by DeletedDate, DeletedById and DeletedByName. Setting them
		/// does not change Status, and nothing here treats a record with a deletion date as
		/// removed.
		/// </summary>
		[DataMember]
		public DateTime DeletedDate
		{
			get { return _scrq; }
			set { _scrq = value; }
		}

		[DataMember]
		public string DeletedById
		{
			get { return _scczyid; }
			set { _scczyid = value; }
		}

		[DataMember]
		public string DeletedByName
		{
			get { return _scczyxm; }
			set { _scczyxm = value; }
		}

		[DataMember]
		public bool IsInfoSheet
		{
			get { return _xxb; }
			set { _xxb = value; }
		}

		[DataMember]
		public DateTime InfoSheetAssessmentDate
		{
			get { return _xxb_jdrq; }
			set { _xxb_jdrq = value; }
		}

		[DataMember]
		public string InfoSheetAssessorName
		{
			get { return _xxb_jdczyxm; }
			set { _xxb_jdczyxm = value; }
		}

		[DataMember]
		public bool IsInfoSheetApproved
		{
			get { return _xxb_ja; }
			set { _xxb_ja = value; }
		}

		[DataMember]
		public DateTime InfoSheetApprovalDate
		{
			get { return _xxb_jarq; }
			set { _xxb_jarq = value; }
		}

		[DataMember]
		public string InfoSheetApproverName
		{
			get { return _xxb_jaczyxm; }
			set { _xxb_jaczyxm = value; }
		}

		/// <summary>
		/// Setting IsSpecialCase does not fill SpecialCaseTime or the unit and operator fields;
		/// each must be assigned on its own.
		/// </summary>
		[DataMember]
		public bool IsSpecialCase
		{
			get { return _zygwe_la; }
			set { _zygwe_la = value; }
		}

		[DataMember]
		public DateTime SpecialCaseTime
		{
			get { return _zygwe_lasj; }
			set { _zygwe_lasj = value; }
		}

		[DataMember]
		public string zygwe_ladwid
		{
			get { return _zygwe_ladwid; }
			set { _zygwe_ladwid = value; }
		}

		[DataMember]
		public string SpecialCaseUnitName
		{
			get { return _zygwe_ladwmc; }
			set { _zygwe_ladwmc = value; }
		}

		[DataMember]
		public string zygwe_laczy
		{
			get { return _zygwe_laczy; }
			set { _zygwe_laczy = value; }
		}

		[DataMember]
		public string SpecialConclusionId
		{
			get { return _zygwe_yeyid; }
			set { _zygwe_yeyid = value; }
		}

		[DataMember]
		public string SpecialConclusionName
		{
			get { return _zygwe_yeymc; }
			set { _zygwe_yeymc = value; }
		}

		[DataMember]
		public string SpecialCaseCategory
		{
			get { return _zygwe_bjlb; }
			set { _zygwe_bjlb = value; }
		}

		[DataMember]
		public string SpecialCaseName
		{
			get { return _zygwe_bjmc; }
			set { _zygwe_bjmc = value; }
		}

		[DataMember]
		public string SpecialCaseYear
		{
			get { return _zygwe_nf; }
			set { _zygwe_nf = value; }
		}

		[DataMember]
		public string SpecialCaseBasis
		{
			get { return _zygwe_jj; }
			set { _zygwe_jj = value; }
		}

		[DataMember]
		public string SpecialCaseGroup
		{
			get { return _zygwe_dyb; }
			set { _zygwe_dyb = value; }
		}

		[DataMember]
		public string zygwe_dybid
		{
			get { return _zygwe_dybid; }
			set { _zygwe_dybid = value; }
		}

		/// <summary>
		/// CancelTime and CancelOperator live in _zygwe_qxlasj and _zygwe_qxlaczy. Setting them
		/// leaves IsSpecialCase untouched, so the flag must be cleared separately if needed.
		/// </summary>
		[DataMember]
		public DateTime CancelTime
		{
			get { return _zygwe_qxlasj; }
			set { _zygwe_qxlasj = value; }
		}

		[DataMember]
		public string CancelOperator
		{
			get { return _zygwe_qxlaczy; }
			set { _zygwe_qxlaczy = value; }
		}

		/// <summary>
		/// EnteredByName is a separate field from CreatedByName; nothing copies one into the other.
		/// </summary>
		[DataMember]
		public string EnteredByName
		{
			get { return _lrr; }
			set { _lrr = value; }
		}
	}
}
