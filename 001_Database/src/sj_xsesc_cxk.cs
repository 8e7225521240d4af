/*
 * Holds one child's screening case as a serializable record. It covers identity and birth data,
 * sample and batch numbers, family address and parent contacts, and urgent and overdue recall
 * details. It also covers program and charge data, the reporting unit, four decimal results each
 * paired with a text interpretation, diagnosis, positive, recall and follow-up flags with their
 * times, entry staff, and delivery mode. Every property passes straight through to its private
 * field, and the class computes nothing. Any relation between fields is the job of the code that
 * fills and reads it. Several members share property names and types with
 * NewbornScreeningRejection, so the two can be mapped member by member.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database	
{
	/// <summary>
	/// No Order values are set, so DataContractSerializer writes these members in alphabetical
	/// order by name. Moving a property in the source does not change the output, but renaming it
	/// does.
	/// </summary>
	[DataContract]
	public class sj_xsesc_cxk	
	{
		public sj_xsesc_cxk ()
		{
		}
		
		private string _yhid = string.Empty;
		[DataMember]
		public string UserId
		{
		  get { return _yhid; }
		  set { _yhid = value; }
		}

		private string _xkid = string.Empty;
		[DataMember]
		public string ProgramId
		{
		  get { return _xkid; }
		  set { _xkid = value; }
		}

		private string _etid = string.Empty;
		[DataMember]
		public string EntityId
		{
		  get { return _etid; }
		  set { _etid = value; }
		}

		private string _xm = string.Empty;
		[DataMember]
		public string PersonName
		{
		  get { return _xm; }
		  set { _xm = value; }
		}

		private string _xb = string.Empty;
		[DataMember]
		public string Gender
		{
		  get { return _xb; }
		  set { _xb = value; }
		}

		private DateTime _csrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime BirthDate
		{
		  get { return _csrq; }
		  set { _csrq = value; }
		}

		private string _csyz = string.Empty;
		[DataMember]
		public string ScreeningResult
		{
		  get { return _csyz; }
		  set { _csyz = value; }
		}

		private int _csyz2 = eroStandComm.DefaultValue.DefaultValueForInt;
		[DataMember]
		public int ScreeningResultCode
		{
		  get { return _csyz2; }
		  set { _csyz2 = value; }
		}

		private decimal _cstz = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal BodyWeight
		{
		  get { return _cstz; }
		  set { _cstz = value; }
		}

		/// <summary>
		/// SampleNo and BatchNo are strings, so leading zeros are kept and values sort as text
		/// rather than as numbers.
		/// </summary>
		private string _sybh = string.Empty;
		[DataMember]
		public string SampleNo
		{
		  get { return _sybh; }
		  set { _sybh = value; }
		}

		private string _scbh = string.Empty;
		[DataMember]
		public string BatchNo
		{
		  get { return _scbh; }
		  set { _scbh = value; }
		}

		/// <summary>
		/// The four family address strings are independent. None is derived from another, so
		/// changing FamilyAreaId does not refresh FamilyAreaName or FamilyAddressAreaId.
		/// </summary>
		private string _jtzz_arrdqid = string.Empty;
		[DataMember]
		public string FamilyAddressAreaId
		{
		  get { return _jtzz_arrdqid; }
		  set { _jtzz_arrdqid = value; }
		}

		private string _jtzz_dqid = string.Empty;
		[DataMember]
		public string FamilyAreaId
		{
		  get { return _jtzz_dqid; }
		  set { _jtzz_dqid = value; }
		}

		private string _jtzz_dqfhmc = string.Empty;
		[DataMember]
		public string FamilyAreaName
		{
		  get { return _jtzz_dqfhmc; }
		  set { _jtzz_dqfhmc = value; }
		}

		private string _jtzz_mx = string.Empty;
		[DataMember]
		public string FamilyAddressDetail
		{
		  get { return _jtzz_mx; }
		  set { _jtzz_mx = value; }
		}

		/// <summary>
		/// mq_grid and fq_grid sit beside the mother's and father's phone properties, but they are
		/// separate strings. No format is enforced on them and nothing links them to the phones.
		/// </summary>
		private string _mq_grid = string.Empty;
		[DataMember]
		public string mq_grid
		{
		  get { return _mq_grid; }
		  set { _mq_grid = value; }
		}

		private string _mq_lxdh = string.Empty;
		[DataMember]
		public string MotherPhone
		{
		  get { return _mq_lxdh; }
		  set { _mq_lxdh = value; }
		}

		private string _fq_grid = string.Empty;
		[DataMember]
		public string fq_grid
		{
		  get { return _fq_grid; }
		  set { _fq_grid = value; }
		}

		private string _fq_lxdh = string.Empty;
		[DataMember]
		public string FatherPhone
		{
		  get { return _fq_lxdh; }
		  set { _fq_lxdh = value; }
		}

		/// <summary>
		/// UrgentRecall is only a flag. Setting it to false leaves UrgentRecallNote,
		/// UrgentRecallDate, the registrar name and jjcx_djrid untouched, so readers must check the
		/// flag before trusting those values.
		/// </summary>
		private Boolean _jjcx = false;
		[DataMember]
		public Boolean UrgentRecall
		{
		  get { return _jjcx; }
		  set { _jjcx = value; }
		}

		private string _jjcx_sm = string.Empty;
		[DataMember]
		public string UrgentRecallNote
		{
		  get { return _jjcx_sm; }
		  set { _jjcx_sm = value; }
		}

		private DateTime _jjcx_djrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime UrgentRecallDate
		{
		  get { return _jjcx_djrq; }
		  set { _jjcx_djrq = value; }
		}

		private string _jjcx_djr = string.Empty;
		[DataMember]
		public string UrgentRecallRegistrarName
		{
		  get { return _jjcx_djr; }
		  set { _jjcx_djr = value; }
		}

		private string _jjcx_djrid = string.Empty;
		[DataMember]
		public string jjcx_djrid
		{
		  get { return _jjcx_djrid; }
		  set { _jjcx_djrid = value; }
		}

		/// <summary>
		/// The overdue recall group behaves the same way. OverdueRecall neither clears nor requires
		/// its note, dates, registrar or appointment unit fields. Nothing compares
		/// OverdueRecallAppointmentDate with OverdueRecallDate, so either may come first.
		/// </summary>
		private Boolean _yqcx = false;
		[DataMember]
		public Boolean OverdueRecall
		{
		  get { return _yqcx; }
		  set { _yqcx = value; }
		}

		private string _yqcx_sm = string.Empty;
		[DataMember]
		public string OverdueRecallNote
		{
		  get { return _yqcx_sm; }
		  set { _yqcx_sm = value; }
		}

		private DateTime _yqcx_djrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime OverdueRecallDate
		{
		  get { return _yqcx_djrq; }
		  set { _yqcx_djrq = value; }
		}

		private string _yqcx_djr = string.Empty;
		[DataMember]
		public string OverdueRecallRegistrarName
		{
		  get { return _yqcx_djr; }
		  set { _yqcx_djr = value; }
		}

		private string _yqcx_djrid = string.Empty;
		[DataMember]
		public string OverdueRecallRegistrarId
		{
		  get { return _yqcx_djrid; }
		  set { _yqcx_djrid = value; }
		}

		private DateTime _yqcx_yyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime OverdueRecallAppointmentDate
		{
		  get { return _yqcx_yyrq; }
		  set { _yqcx_yyrq = value; }
		}

		private string _yqcx_yydwid = string.Empty;
		[DataMember]
		public string OverdueRecallAppointmentUnitId
		{
		  get { return _yqcx_yydwid; }
		  set { _yqcx_yydwid = value; }
		}

		private string _yqcx_yydwmc = string.Empty;
		[DataMember]
		public string OverdueRecallAppointmentUnitName
		{
		  get { return _yqcx_yydwmc; }
		  set { _yqcx_yydwmc = value; }
		}

		private string _xklx = string.Empty;
		[DataMember]
		public string ProgramType
		{
		  get { return _xklx; }
		  set { _xklx = value; }
		}

		private string _xkbh = string.Empty;
		[DataMember]
		public string ProgramNo
		{
		  get { return _xkbh; }
		  set { _xkbh = value; }
		}

		/// <summary>
		/// Booleans start at false rather than at an eroStandComm constant, so an unset flag cannot
		/// be told apart from an explicit false.
		/// </summary>
		private Boolean _mqjk = false;
		[DataMember]
		public Boolean MotherHealthFlag
		{
		  get { return _mqjk; }
		  set { _mqjk = value; }
		}

		private Boolean _czn = false;
		[DataMember]
		public Boolean RetestFlag
		{
		  get { return _czn; }
		  set { _czn = value; }
		}

		private string _fylx = string.Empty;
		[DataMember]
		public string ChargeType
		{
		  get { return _fylx; }
		  set { _fylx = value; }
		}

		/// <summary>
		/// ChargeAmount is a decimal, so it holds amounts exactly in base ten. Nothing ties it to
		/// ChargeType or rejects a negative value.
		/// </summary>
		private decimal _fyje = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal ChargeAmount
		{
		  get { return _fyje; }
		  set { _fyje = value; }
		}

		private string _cxdwmc = string.Empty;
		[DataMember]
		public string ReportUnitName
		{
		  get { return _cxdwmc; }
		  set { _cxdwmc = value; }
		}

		private string _cxdwid = string.Empty;
		[DataMember]
		public string ReportUnitId
		{
		  get { return _cxdwid; }
		  set { _cxdwid = value; }
		}

		private string _cxys = string.Empty;
		[DataMember]
		public string ReporterName
		{
		  get { return _cxys; }
		  set { _cxys = value; }
		}

		private string _cxysid = string.Empty;
		[DataMember]
		public string cxysid
		{
		  get { return _cxysid; }
		  set { _cxysid = value; }
		}

		private DateTime _cxsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime ReportTime
		{
		  get { return _cxsj; }
		  set { _cxsj = value; }
		}

		/// <summary>
		/// RecheckCount starts at the shared int default, and nothing in this class increments it.
		/// </summary>
		private int _xbgs = eroStandComm.DefaultValue.DefaultValueForInt;
		[DataMember]
		public int RecheckCount
		{
		  get { return _xbgs; }
		  set { _xbgs = value; }
		}

		private string _xbdx = string.Empty;
		[DataMember]
		public string RecheckTarget
		{
		  get { return _xbdx; }
		  set { _xbdx = value; }
		}

		/// <summary>
		/// Each of the four tests is stored as a decimal result plus a text interpretation:
		/// PkuResult with PkuInterpretation, ChResult with ChInterpretation, G6pdResult with
		/// G6pdInterpretation, and CahResult with CahInterpretation. The interpretation is not
		/// computed from the number, so both must be written together to stay in agreement.
		/// </summary>
		private decimal _pku = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal PkuResult
		{
		  get { return _pku; }
		  set { _pku = value; }
		}

		private string _pku_jg = string.Empty;
		[DataMember]
		public string PkuInterpretation
		{
		  get { return _pku_jg; }
		  set { _pku_jg = value; }
		}

		private decimal _ch = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal ChResult
		{
		  get { return _ch; }
		  set { _ch = value; }
		}

		private string _ch_jg = string.Empty;
		[DataMember]
		public string ChInterpretation
		{
		  get { return _ch_jg; }
		  set { _ch_jg = value; }
		}

		private decimal _g6pd = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal G6pdResult
		{
		  get { return _g6pd; }
		  set { _g6pd = value; }
		}

		private string _g6pd_jg = string.Empty;
		[DataMember]
		public string G6pdInterpretation
		{
		  get { return _g6pd_jg; }
		  set { _g6pd_jg = value; }
		}

		private decimal _cah = eroStandComm.DefaultValue.DefaultValueForDecimal;
		[DataMember]
		public decimal CahResult
		{
		  get { return _cah; }
		  set { _cah = value; }
		}

		private string _cah_jg = string.Empty;
		[DataMember]
		public string CahInterpretation
		{
		  get { return _cah_jg; }
		  set { _cah_jg = value; }
		}

		/// <summary>
		/// DiagnosisRecord and DiagnosisTime are set independently. An empty record with a set time
		/// is accepted, and so is the reverse.
		/// </summary>
		private string _jcjl = string.Empty;
		[DataMember]
		public string DiagnosisRecord
		{
		  get { return _jcjl; }
		  set { _jcjl = value; }
		}

		private DateTime _jcjl_sj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime DiagnosisTime
		{
		  get { return _jcjl_sj; }
		  set { _jcjl_sj = value; }
		}

		/// <summary>
		/// PositiveFlag, RecallFlag and FollowUpFlag each pair with a time (PositiveFollowUpTime,
		/// RecallRegisterTime, FollowUpTime) that stays at the null-date default until set. A false
		/// flag with a real time and a true flag with the default time are therefore both possible
		/// states.
		/// </summary>
		private Boolean _kyyx = false;
		[DataMember]
		public Boolean PositiveFlag
		{
		  get { return _kyyx; }
		  set { _kyyx = value; }
		}

		private DateTime _kyyx_qzsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime PositiveFollowUpTime
		{
		  get { return _kyyx_qzsj; }
		  set { _kyyx_qzsj = value; }
		}

		private Boolean _zh = false;
		[DataMember]
		public Boolean RecallFlag
		{
		  get { return _zh; }
		  set { _zh = value; }
		}

		private DateTime _zh_djsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime RecallRegisterTime
		{
		  get { return _zh_djsj; }
		  set { _zh_djsj = value; }
		}

		private string _zh_dybid = string.Empty;
		[DataMember]
		public string zh_dybid
		{
		  get { return _zh_dybid; }
		  set { _zh_dybid = value; }
		}

		private string _zh_dyb = string.Empty;
		[DataMember]
		public string RecallVisitorName
		{
		  get { return _zh_dyb; }
		  set { _zh_dyb = value; }
		}

		/// <summary>
		/// RecallSucceeded is separate from RecallFlag. It can be true while RecallFlag is false,
		/// because no setter checks the other.
		/// </summary>
		private Boolean _zh_suc = false;
		[DataMember]
		public Boolean RecallSucceeded
		{
		  get { return _zh_suc; }
		  set { _zh_suc = value; }
		}

		private Boolean _qzyx = false;
		[DataMember]
		public Boolean FollowUpFlag
		{
		  get { return _qzyx; }
		  set { _qzyx = value; }
		}

		private DateTime _qzyx_qzsj = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime FollowUpTime
		{
		  get { return _qzyx_qzsj; }
		  set { _qzyx_qzsj = value; }
		}

		private string _dwid = string.Empty;
		[DataMember]
		public string UnitId
		{
		  get { return _dwid; }
		  set { _dwid = value; }
		}

		private Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
		[DataMember]
		public Byte Status
		{
		  get { return _zt; }
		  set { _zt = value; }
		}

		private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime last_modified
		{
		  get { return _last_modified; }
		  set { _last_modified = value; }
		}

		/// <summary>
		/// EnteredByName, lrysid and EnteredDate come after last_modified in the source. Because
		/// members are ordered by name, their position in serialized output depends on their names,
		/// not on where they appear here.
		/// </summary>
		private string _lrys = string.Empty;
		[DataMember]
		public string EnteredByName
		{
		  get { return _lrys; }
		  set { _lrys = value; }
		}

		private string _lrysid = string.Empty;
		[DataMember]
		public string lrysid
		{
		  get { return _lrysid; }
		  set { _lrysid = value; }
		}

		private DateTime _lrrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public DateTime EnteredDate
		{
		  get { return _lrrq; }
		  set { _lrrq = value; }
		}

		/// <summary>
		/// DeliveryMode is a free string, and this class checks it against no set of allowed
		/// values.
		/// </summary>
		private string _fmfs = string.Empty;
		[DataMember]
		public string DeliveryMode
		{
		  get { return _fmfs; }
		  set { _fmfs = value; }
		}
	}
}
