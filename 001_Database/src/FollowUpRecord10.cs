using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database {
	/// <summary>
	/// This is a data contract with the same rules as the case record. Property names are the wire
	/// names, members are written in alphabetical order, and on deserialization field initializers
	/// do not run, so missing members come back as CLR defaults.
	/// </summary>
	[DataContract(Name = "FollowUpRecord3")]
	public class FollowUpRecord10{ 
		#region 成员变量

		/// <summary>
		/// RecordId is the record key, stored as a string. The class does not check its format or
		/// uniqueness.
		/// </summary>
		private string _sjid=string.Empty;
		private string _zaid=string.Empty;
		private string _grid=string.Empty;
		/// <summary>
		/// The follow-up date and the appointment date are full DateTime values. A date left at
		/// DefaultValue.DefaultValueForNullDate, or at DateTime.MinValue after deserialization,
		/// means "not entered".
		/// </summary>
		private DateTime _sfsj=DefaultValue.DefaultValueForNullDate;
		private string _sffs=string.Empty;
		private string _zz=string.Empty;
		/// <summary>
		/// Blood pressure is held as two int members. The first and second values must be assigned
		/// to the matching properties, since nothing here checks their relative size.
		/// </summary>
		private int _tz_xy1=DefaultValue.DefaultValueForInt;
		private int _tz_xy2=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// Height is in centimetres and weight in kilograms. A BMI derived from them is weight
		/// divided by height in metres squared. For example, 70 kg at 175 cm gives 70 / 1.75² ≈
		/// 22.9.
		/// </summary>
		private decimal _tz_sg=DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// Each lifestyle and vital-sign measure comes as a pair: a "this visit" member and a
		/// second member for the other visit. Copy both sides together when carrying values from
		/// one record to the next.
		/// </summary>
		private decimal _tz_tz_bc=DefaultValue.DefaultValueForDecimal;
		private decimal _tz_tz_xc=DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// The BMI members are stored, not computed from height and weight. After changing either
		/// measurement, recompute the BMI, or the stored value will no longer match.
		/// </summary>
		private decimal _tz_tzzs_bc=DefaultValue.DefaultValueForDecimal;
		private decimal _tz_tzzs_xc=DefaultValue.DefaultValueForDecimal;
		private string _tz_zbdmbd=string.Empty;
		private string _tz_qt=string.Empty;
		/// <summary>
		/// This byte holds a single-choice code taken from the listed options 1, 2 and 3. Any other
		/// byte value is accepted unchanged, and an unset value equals
		/// DefaultValue.DefaultValueForByte.
		/// </summary>
		private byte _shfs_xy_bc=DefaultValue.DefaultValueForByte;
		private byte _shfs_xy_xc=DefaultValue.DefaultValueForByte;
		private decimal _shfs_yj_bc=DefaultValue.DefaultValueForDecimal;
		private decimal _shfs_yj_xc=DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// The exercise count per week is a byte, limited to 0 to 255.
		/// </summary>
		private byte _shfs_ydcs_bc=DefaultValue.DefaultValueForByte;
		private byte _shfs_ydcs_xc=DefaultValue.DefaultValueForByte;
		/// <summary>
		/// Exercise minutes per session are a byte, so at most 255 minutes. The field note asks for
		/// 0 when no exercise is reported.
		/// </summary>
		private byte _shfs_ydsj_bc=DefaultValue.DefaultValueForByte;
		private byte _shfs_ydsj_xc=DefaultValue.DefaultValueForByte;
		/// <summary>
		/// These two members are int rather than decimal, so fractional grams per day cannot be
		/// stored.
		/// </summary>
		private int _shfs_zs_bc=DefaultValue.DefaultValueForInt;
		private int _shfs_zs_xc=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// This is a multi-choice field stored as one string. How the selected codes are joined is
		/// decided by the code that writes it.
		/// </summary>
		private string _shfs_xltz=string.Empty;
		private string _shfs_zyxw=string.Empty;
		/// <summary>
		/// Fasting glucose is a decimal in mmol/L. Its default is
		/// DefaultValue.DefaultValueForDecimal, which is kept distinct from a measured value.
		/// </summary>
		private decimal _fzjc_kfxt=DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// The unit is noted as either percent or mmol/L, and no unit is stored with the value.
		/// Readers must know which unit was used.
		/// </summary>
		private decimal _fzjc_thxhdb=DefaultValue.DefaultValueForDecimal;
		/// <summary>
		/// The test date belongs to the glycated-hemoglobin value only. It can stay at its default
		/// while the value is filled in.
		/// </summary>
		private DateTime _fzjc_thxhdb_jcsj=DefaultValue.DefaultValueForNullDate;
		private string _fzjc_qt=string.Empty;
		private string _fyycx=string.Empty;
		private string _ywblfy=string.Empty;
		private string _dxtfy=string.Empty;
		private string _sffl=string.Empty;
		private string _fyqk_ybyw=string.Empty;
		private string _fyqk_yds_zl=string.Empty;
		private string _fyqk_yds_yfyl=string.Empty;
		/// <summary>
		/// The referral text, reason and institution/department are separate strings. The rule that
		/// institution/department is required once a referral is chosen is not enforced here.
		/// </summary>
		private string _zhuanz=string.Empty;
		private string _zhuanz_yy=string.Empty;
		private string _zhuanz_jgks=string.Empty;
		private DateTime _yyrq=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The weekday is free text, separate from the appointment date. It is not derived from
		/// that date, so the two can disagree.
		/// </summary>
		private string _xinqi=string.Empty;
		private string _sfdwid=string.Empty;
		private string _sfdwmc=string.Empty;
		private string _sfys=string.Empty;
		/// <summary>
		/// Status is a raw byte whose meaning is set by the code using it.
		/// </summary>
		private byte _zt=DefaultValue.DefaultValueForByte;
		private string _dwid=string.Empty;
		/// <summary>
		/// The version member is a timestamp, not a counter.
		/// </summary>
		private DateTime _bbh=DefaultValue.DefaultValueForNullDate;
		private DateTime _cjrq=DefaultValue.DefaultValueForNullDate;
		private string _cjczyxm=string.Empty;
		private DateTime _gxrq=DefaultValue.DefaultValueForNullDate;
		private string _gxczyxm=string.Empty;
		private DateTime _scrq=DefaultValue.DefaultValueForNullDate;
		private string _scczyid=string.Empty;
		private string _scczyxm=string.Empty;
		private string _jqid=string.Empty;
		/// <summary>
		/// The sync flag starts false and is not reset when other members change.
		/// </summary>
		private bool _tb_ysc=false;
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// This decimal starts at DefaultValue.DefaultValueForDecimal. Check for that value before
		/// treating it as a real amount.
		/// </summary>
		private decimal _zlwzl=DefaultValue.DefaultValueForDecimal;
		#endregion

		#region 构造函数

		/// <summary>
		/// No initialization beyond the field defaults. A deserialized instance skips even those.
		/// </summary>
		public FollowUpRecord10(){}
		#endregion

		#region 属性

		/// <summary>
		/// <para>字段名:sjid;</para>
		/// <para>描述：GUID，随访表格主键</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string RecordId{
			// Every property is a plain get/set with no validation. Nulls and out-of-range values
			// pass straight through to serialization.
			get{ return _sjid; }
			set{ _sjid=value;}
		}
		/// <summary>
		/// <para>字段名:zaid;</para>
		/// <para>描述：档案Guid</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string ArchiveId{
			get{ return _zaid; }
			set{ _zaid=value;}
		}
		/// <summary>
		/// <para>字段名:grid;</para>
		/// <para>描述：家庭档案guid</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string ResidentId{
			get{ return _grid; }
			set{ _grid=value;}
		}
		/// <summary>
		/// <para>字段名:sfsj datetime;</para>
		/// <para>描述：随访表格-随访时间</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public DateTime FollowUpDate{
			get{ return _sfsj; }
			set{ _sfsj=value;}
		}
		/// <summary>
		/// <para>字段名:sffs;</para>
		/// <para>描述：随访表格-随访方式</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string FollowUpMethod{
			get{ return _sffs; }
			set{ _sffs=value;}
		}
		/// <summary>
		/// <para>字段名:zz;</para>
		/// <para>描述：随访表格-症状</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string Residence{
			get{ return _zz; }
			set{ _zz=value;}
		}
		/// <summary>
		/// <para>字段名:tz_xy1 int;</para>
		/// <para>描述：随访表格-本次体征-血压</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public int BloodPressureFirst{
			get{ return _tz_xy1; }
			set{ _tz_xy1=value;}
		}
		/// <summary>
		/// <para>字段名:tz_xy2 int;</para>
		/// <para>描述：随访表格-本次体征-血压</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public int BloodPressureSecond{
			get{ return _tz_xy2; }
			set{ _tz_xy2=value;}
		}
		/// <summary>
		/// <para>字段名:tz_sg decimal;</para>
		/// <para>描述：随访表格-本次体征-身高，cm</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public decimal Height{
			get{ return _tz_sg; }
			set{ _tz_sg=value;}
		}
		/// <summary>
		/// <para>字段名:tz_tz_bc decimal;</para>
		/// <para>描述：随访表格-本次体征-体重本次，kg</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public decimal WeightThisVisit{
			get{ return _tz_tz_bc; }
			set{ _tz_tz_bc=value;}
		}
		/// <summary>
		/// <para>字段名:tz_tz_xc decimal;</para>
		/// <para>描述：随访表格-本次体征-体重上次，kg</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public decimal WeightNextVisit{
			get{ return _tz_tz_xc; }
			set{ _tz_tz_xc=value;}
		}
		/// <summary>
		/// <para>字段名:tz_tzzs_bc decimal;</para>
		/// <para>描述：随访表格-本次体征-体重指数本次，kg/m2</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public decimal BmiThisVisit{
			get{ return _tz_tzzs_bc; }
			set{ _tz_tzzs_bc=value;}
		}
		/// <summary>
		/// <para>字段名:tz_tzzs_xc decimal;</para>
		/// <para>描述：随访表格-本次体征-体重指数上次，kg/m2</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public decimal BmiNextVisit{
			get{ return _tz_tzzs_xc; }
			set{ _tz_tzzs_xc=value;}
		}
		/// <summary>
		/// <para>字段名:tz_zbdmbd;</para>
		/// <para>描述：随访表格-本次体征-足背动脉搏动</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string BodyAssessment{
			get{ return _tz_zbdmbd; }
			set{ _tz_zbdmbd=value;}
		}
		/// <summary>
		/// <para>字段名:tz_qt;</para>
		/// <para>描述：随访表格-本次体征-其他</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string VitalsOther{
			get{ return _tz_qt; }
			set{ _tz_qt=value;}
		}
		/// <summary>
		/// <para>字段名:shfs_xy_bc byte;</para>
		/// <para>描述：随访表格-生活方式-吸烟，本次，单选项，1=戒烟，2=吸烟，3=未吸烟</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public byte SaltLimitThisVisit{
			get{ return _shfs_xy_bc; }
			set{ _shfs_xy_bc=value;}
		}
		/// <summary>
		/// <para>字段名:shfs_xy_xc byte;</para>
		/// <para>描述：随访表格-生活方式-吸烟，上次，单选项，1=戒烟，2=吸烟，3=未吸烟</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public byte SaltLimitNextVisit{
			get{ return _shfs_xy_xc; }
			set{ _shfs_xy_xc=value;}
		}
		/// <summary>
		/// <para>字段名:shfs_yj_bc decimal;</para>
		/// <para>描述：随访表格-生活方式-饮酒，本次，单位：g/day</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public decimal OilLimitThisVisit{
			get{ return _shfs_yj_bc; }
			set{ _shfs_yj_bc=value;}
		}
		/// <summary>
		/// <para>字段名:shfs_yj_xc decimal;</para>
		/// <para>描述：随访表格-生活方式-饮酒，上次，单位：g/day</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public decimal OilLimitNextVisit{
			get{ return _shfs_yj_xc; }
			set{ _shfs_yj_xc=value;}
		}
		/// <summary>
		/// <para>字段名:shfs_ydcs_bc byte;</para>
		/// <para>描述：随访表格-生活方式-运动次数，本次，单位：次/周</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public byte ExerciseCountThisVisit{
			get{ return _shfs_ydcs_bc; }
			set{ _shfs_ydcs_bc=value;}
		}
		/// <summary>
		/// <para>字段名:shfs_ydcs_xc byte;</para>
		/// <para>描述：随访表格-生活方式-运动次数，上次，单位：次/周</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public byte ExerciseCountNextVisit{
			get{ return _shfs_ydcs_xc; }
			set{ _shfs_ydcs_xc=value;}
		}
		/// <summary>
		/// <para>字段名:shfs_ydsj_bc byte;</para>
		/// <para>描述：随访表格-生活方式-运动时间，本次，单位：min/次。如果运动方式写没有，则此项为0</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public byte ExerciseMinutesThisVisit{
			get{ return _shfs_ydsj_bc; }
			set{ _shfs_ydsj_bc=value;}
		}
		/// <summary>
		/// <para>字段名:shfs_ydsj_xc byte;</para>
		/// <para>描述：随访表格-生活方式-运动时间，上次，单位：min/次。如果运动方式写没有，则此项为0</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public byte ExerciseMinutesNextVisit{
			get{ return _shfs_ydsj_xc; }
			set{ _shfs_ydsj_xc=value;}
		}
		/// <summary>
		/// <para>字段名:shfs_zs_bc int;</para>
		/// <para>描述：随访表格-生活方式-摄盐，本次，单位：g/day</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public int StapleFoodThisVisit{
			get{ return _shfs_zs_bc; }
			set{ _shfs_zs_bc=value;}
		}
		/// <summary>
		/// <para>字段名:shfs_zs_xc int;</para>
		/// <para>描述：随访表格-生活方式-摄盐，上次，单位：g/day</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public int StapleFoodNextVisit{
			get{ return _shfs_zs_xc; }
			set{ _shfs_zs_xc=value;}
		}
		/// <summary>
		/// <para>字段名:shfs_xltz;</para>
		/// <para>描述：随访表格-生活方式-心里调整，多选项，1=保持心态平衡，2=遇事不怒，3=良好睡眠</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string PsychAdjustment{
			get{ return _shfs_xltz; }
			set{ _shfs_xltz=value;}
		}
		/// <summary>
		/// <para>字段名:shfs_zyxw;</para>
		/// <para>描述：随访表格-生活方式-治疗性生活方式</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string BehaviorAssessment{
			get{ return _shfs_zyxw; }
			set{ _shfs_zyxw=value;}
		}
		/// <summary>
		/// <para>字段名:fzjc_kfxt decimal;</para>
		/// <para>描述：随访表格-辅助检查-空腹血糖，单位：mmol/L</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public decimal FastingGlucose{
			get{ return _fzjc_kfxt; }
			set{ _fzjc_kfxt=value;}
		}
		/// <summary>
		/// <para>字段名:fzjc_thxhdb decimal;</para>
		/// <para>描述：随访表格-辅助检查-糖化血红蛋白，单位：%或mmol/L</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public decimal GlycatedHemoglobin{
			get{ return _fzjc_thxhdb; }
			set{ _fzjc_thxhdb=value;}
		}
		/// <summary>
		/// <para>字段名:fzjc_thxhdb_jcsj datetime;</para>
		/// <para>描述：检查时间</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public DateTime GlycatedHemoglobinDate{
			get{ return _fzjc_thxhdb_jcsj; }
			set{ _fzjc_thxhdb_jcsj=value;}
		}
		/// <summary>
		/// <para>字段名:fzjc_qt;</para>
		/// <para>描述：随访表格-辅助检查-其他</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string OtherExamResults{
			get{ return _fzjc_qt; }
			set{ _fzjc_qt=value;}
		}
		/// <summary>
		/// <para>字段名:fyycx;</para>
		/// <para>描述：随访表格-药物依从性/不良反应</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string MedicationAdherence{
			get{ return _fyycx; }
			set{ _fyycx=value;}
		}
		/// <summary>
		/// <para>字段名:ywblfy;</para>
		/// <para>描述：随访表格-并发及并发症-血管</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string DrugReactionRecord{
			get{ return _ywblfy; }
			set{ _ywblfy=value;}
		}
		/// <summary>
		/// <para>字段名:dxtfy;</para>
		/// <para>描述：随访表格-并发及并发症-低血糖</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string AntihypertensiveDrugs{
			get{ return _dxtfy; }
			set{ _dxtfy=value;}
		}
		/// <summary>
		/// <para>字段名:sffl;</para>
		/// <para>描述：随访表格-分类</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string FollowUpCategory{
			get{ return _sffl; }
			set{ _sffl=value;}
		}
		/// <summary>
		/// <para>字段名:fyqk_ybyw;</para>
		/// <para>描述：随访表格-异常情况后处理-药物治疗，输入示例：药片口服，每天服用一片，药名</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string GeneralMedication{
			get{ return _fyqk_ybyw; }
			set{ _fyqk_ybyw=value;}
		}
		/// <summary>
		/// <para>字段名:fyqk_yds_zl;</para>
		/// <para>描述：随访表格-异常情况后处理-用药的种类，输入示例：2种</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string HypoglycemicDrugType{
			get{ return _fyqk_yds_zl; }
			set{ _fyqk_yds_zl=value;}
		}
		/// <summary>
		/// <para>字段名:fyqk_yds_yfyl;</para>
		/// <para>描述：随访表格-异常情况后处理-胰岛素用法用量，输入示例：早餐前3个单位，中餐前2各单位，晚餐前4个单位</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string DrugDosage{
			get{ return _fyqk_yds_yfyl; }
			set{ _fyqk_yds_yfyl=value;}
		}
		/// <summary>
		/// <para>字段名:zhuanz;</para>
		/// <para>描述：随访表格-转诊-转诊，输入示例：考虑血糖控制不好，因血雨性脑梗死转诊治疗</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string Referral{
			get{ return _zhuanz; }
			set{ _zhuanz=value;}
		}
		/// <summary>
		/// <para>字段名:zhuanz_yy;</para>
		/// <para>描述：随访表格-转诊-转诊-原因</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string ReferralReason{
			get{ return _zhuanz_yy; }
			set{ _zhuanz_yy=value;}
		}
		/// <summary>
		/// <para>字段名:zhuanz_jgks;</para>
		/// <para>描述：随访表格-转诊-转诊-机构和科室，多选项，若选转诊，则此项必屑填写</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string ReferralDepartment{
			get{ return _zhuanz_jgks; }
			set{ _zhuanz_jgks=value;}
		}
		/// <summary>
		/// <para>字段名:yyrq datetime;</para>
		/// <para>描述：随访表格-预约</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public DateTime AppointmentDate{
			get{ return _yyrq; }
			set{ _yyrq=value;}
		}
		/// <summary>
		/// <para>字段名:xinqi;</para>
		/// <para>描述：随访表格-预约-下期</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string Weekday{
			get{ return _xinqi; }
			set{ _xinqi=value;}
		}
		/// <summary>
		/// <para>字段名:sfdwid;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string FollowUpUnitId{
			get{ return _sfdwid; }
			set{ _sfdwid=value;}
		}
		/// <summary>
		/// <para>字段名:sfdwmc;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string FollowUpUnitName{
			get{ return _sfdwmc; }
			set{ _sfdwmc=value;}
		}
		/// <summary>
		/// <para>字段名:sfys;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string FollowUpDoctor{
			get{ return _sfys; }
			set{ _sfys=value;}
		}
		/// <summary>
		/// <para>字段名:zt byte;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public byte Status{
			get{ return _zt; }
			set{ _zt=value;}
		}
		/// <summary>
		/// <para>字段名:dwid;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string UnitId{
			get{ return _dwid; }
			set{ _dwid=value;}
		}
		/// <summary>
		/// <para>字段名:bbh datetime;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public DateTime VersionNumber{
			get{ return _bbh; }
			set{ _bbh=value;}
		}
		/// <summary>
		/// <para>字段名:cjrq;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public DateTime CreatedDate{
			get{ return _cjrq; }
			set{ _cjrq=value;}
		}
		/// <summary>
		/// <para>字段名:cjczyxm;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string CreatedByName{
			get{ return _cjczyxm; }
			set{ _cjczyxm=value;}
		}
		/// <summary>
		/// <para>字段名:gxrq;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public DateTime UpdatedDate{
			get{ return _gxrq; }
			set{ _gxrq=value;}
		}
		/// <summary>
		/// <para>字段名:gxczyxm;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string UpdatedByName{
			get{ return _gxczyxm; }
			set{ _gxczyxm=value;}
		}
		/// <summary>
		/// <para>字段名:scrq;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public DateTime DeletedDate{
			get{ return _scrq; }
			set{ _scrq=value;}
		}
		/// <summary>
		/// <para>字段名:scczyid;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string DeletedById{
			get{ return _scczyid; }
			set{ _scczyid=value;}
		}
		/// <summary>
		/// <para>字段名:scczyxm;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string DeletedByName{
			get{ return _scczyxm; }
			set{ _scczyxm=value;}
		}
		/// <summary>
		/// <para>字段名:jqid;</para>
		/// <para>描述：网格GUID</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public string HouseholdId{
			get{ return _jqid; }
			set{ _jqid=value;}
		}
		/// <summary>
		/// <para>字段名:tb_ysc;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public bool IsSynced{
			get{ return _tb_ysc; }
			set{ _tb_ysc=value;}
		}
		/// <summary>
		/// <para>字段名:last_modified datetime;</para>
		/// <para>描述：</para>
		/// <para>创建时间:2014/11/28 15:16:08</para>
		/// </summary>
		[DataMember]
		public DateTime last_modified{
			// The lower-case name is the serialized member name. Renaming it changes the contract.
			get{ return _last_modified; }
			set{ _last_modified=value;}
		}
		/// <summary>
		/// <para>字段名:zlwzl decimal;</para>
		/// <para>描述：总量往中</para>
		/// <para>创建时间:2016/5/4 20:38:54</para>
		/// </summary>
		[DataMember]
		public decimal Weight{
			get{ return _zlwzl; }
			set{ _zlwzl=value;}
		}
		#endregion
	}
}
