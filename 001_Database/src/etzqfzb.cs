/*
 * Defines seven serializable record classes, each mirroring the table named in its summary, that
 * carry score details, score standards, category scales, scored question items, a project
 * dictionary, project item links and health check templates. Each class keeps one private field
 * per column, starts it at string.Empty, false, or a default from eroStandComm.DefaultValue, and
 * exposes it through a DataMember property that stores and returns the value unchanged. No
 * validation, conversion or side effects happen anywhere. The classes do not reference one
 * another; they relate only through fields of matching name and type such as UserId, DataId,
 * ItemId and CategoryCode, which callers must keep consistent themselves.
 */
using System;


namespace Database
{
	#region ScoreDetail Class 对应表 dm_etzqfz_wppsi_pfb_dfw
	/// <summary>
	/// 表名：dm_etzqfz_wppsi_pfb_dfw
	/// </summary>
	[System.Runtime.Serialization.DataContract] public class ScoreDetail
	{
		/// <summary>
		/// The body is empty; every starting value comes from the field initializers below, which
		/// run only when the object is created with new. DataContractSerializer builds instances
		/// without running constructors or initializers, so after deserialization a member absent
		/// from the payload holds the CLR default (null string, 0 byte, DateTime.MinValue) rather
		/// than string.Empty or the eroStandComm defaults.
		/// </summary>
		public ScoreDetail()
        {
		}
		// private variables declaration
		private string _userId = string.Empty;//医护id（主'PK'）
		/// <summary>
		/// Starts as string.Empty rather than null, so a new instance can be compared or
		/// concatenated at once; nothing in this class checks that an identifier was ever filled
		/// in.
		/// </summary>
		private string _dataId = string.Empty;//数据id（主'PK'）
		/// <summary>
		/// Each byte field holds 0 to 255 and starts at
		/// eroStandComm.DefaultValue.DefaultValueForByte, so code that must tell an entered score
		/// from an untouched one has to compare against that value rather than assume zero.
		/// </summary>
		private byte _femaleGrade1 = eroStandComm.DefaultValue.DefaultValueForByte;//f1
		private byte _maleGrade1 = eroStandComm.DefaultValue.DefaultValueForByte;//m1
		private byte _femaleGrade2 = eroStandComm.DefaultValue.DefaultValueForByte;//f2
		private byte _maleGrade2 = eroStandComm.DefaultValue.DefaultValueForByte;//m2
		/// <summary>
		/// _metric0 through _metric20 are twenty-one separate fields, not an array, so code that
		/// walks them must name each property in turn; adding a column means adding a field, a
		/// property and its DataMember attribute together.
		/// </summary>
		private byte _metric0 = eroStandComm.DefaultValue.DefaultValueForByte;//c0
		private byte _metric1 = eroStandComm.DefaultValue.DefaultValueForByte;//c1
		private byte _metric2 = eroStandComm.DefaultValue.DefaultValueForByte;//c2
		private byte _metric3 = eroStandComm.DefaultValue.DefaultValueForByte;//c3
		private byte _metric4 = eroStandComm.DefaultValue.DefaultValueForByte;//c4
		private byte _metric5 = eroStandComm.DefaultValue.DefaultValueForByte;//c5
		private byte _metric6 = eroStandComm.DefaultValue.DefaultValueForByte;//c6
		private byte _metric7 = eroStandComm.DefaultValue.DefaultValueForByte;//c7
		private byte _metric8 = eroStandComm.DefaultValue.DefaultValueForByte;//c8
		private byte _metric9 = eroStandComm.DefaultValue.DefaultValueForByte;//c9
		private byte _metric10 = eroStandComm.DefaultValue.DefaultValueForByte;//c10
		private byte _metric11 = eroStandComm.DefaultValue.DefaultValueForByte;//c11
		private byte _metric12 = eroStandComm.DefaultValue.DefaultValueForByte;//c12
		private byte _metric13 = eroStandComm.DefaultValue.DefaultValueForByte;//c13
		private byte _metric14 = eroStandComm.DefaultValue.DefaultValueForByte;//c14
		private byte _metric15 = eroStandComm.DefaultValue.DefaultValueForByte;//c15
		private byte _metric16 = eroStandComm.DefaultValue.DefaultValueForByte;//c16
		private byte _metric17 = eroStandComm.DefaultValue.DefaultValueForByte;//c17
		private byte _metric18 = eroStandComm.DefaultValue.DefaultValueForByte;//c18
		private byte _metric19 = eroStandComm.DefaultValue.DefaultValueForByte;//c19
		private byte _metric20 = eroStandComm.DefaultValue.DefaultValueForByte;//c20
		/// <summary>
		/// Starts false, so a freshly created instance is never flagged until a caller sets it.
		/// </summary>
		private bool _isDisabled = false;//停用标记
		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;//状态
		/// <summary>
		/// DateTime cannot be null, so every date field here starts at
		/// eroStandComm.DefaultValue.DefaultValueForNullDate; any check for an unset date must
		/// compare against that same value.
		/// </summary>
		private System.DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;//创建日期
		private string _createdByName = string.Empty;//创建操作员姓名
		private System.DateTime _modifiedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;//删除日期
		private string _modifiedByName = string.Empty;//删除操作员姓名
		/// <summary>
		/// Kept apart from _modifiedDate; setting either date leaves the other untouched, so
		/// callers must update each one themselves.
		/// </summary>
		private System.DateTime _last_mofied = eroStandComm.DefaultValue.DefaultValueForNullDate;//修改日期

		#region Public Properties
		/// <summary>
		/// DataMember sits on the property, not the field, so the serialized member name is the
		/// property name; renaming this or any other property changes the data contract and breaks
		/// peers still using the old name.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public string UserId
		{
			get{return _userId;}
			// The setter accepts null and replaces the string.Empty default with it, so readers
			// cannot rely on a non-null value after external assignment or deserialization.
			set{_userId=value;}
		}
		[System.Runtime.Serialization.DataMember] public string DataId
		{
			get{return _dataId;}
			set{_dataId=value;}
		}
		/// <summary>
		/// FemaleGrade1, MaleGrade1, FemaleGrade2 and MaleGrade2 are independent bytes; nothing
		/// here ties them to each other or to the Metric values.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public byte FemaleGrade1
		{
			get{return _femaleGrade1;}
			set{_femaleGrade1=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte MaleGrade1
		{
			get{return _maleGrade1;}
			set{_maleGrade1=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte FemaleGrade2
		{
			get{return _femaleGrade2;}
			set{_femaleGrade2=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte MaleGrade2
		{
			get{return _maleGrade2;}
			set{_maleGrade2=value;}
		}
		/// <summary>
		/// Metric0 to Metric20 each become their own data member, named exactly Metric0 through
		/// Metric20, so their order and spelling are part of the serialized shape.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public byte Metric0
		{
			get{return _metric0;}
			set{_metric0=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric1
		{
			get{return _metric1;}
			set{_metric1=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric2
		{
			get{return _metric2;}
			set{_metric2=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric3
		{
			get{return _metric3;}
			set{_metric3=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric4
		{
			get{return _metric4;}
			set{_metric4=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric5
		{
			get{return _metric5;}
			set{_metric5=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric6
		{
			get{return _metric6;}
			set{_metric6=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric7
		{
			get{return _metric7;}
			set{_metric7=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric8
		{
			get{return _metric8;}
			set{_metric8=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric9
		{
			get{return _metric9;}
			set{_metric9=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric10
		{
			get{return _metric10;}
			set{_metric10=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric11
		{
			get{return _metric11;}
			set{_metric11=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric12
		{
			get{return _metric12;}
			set{_metric12=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric13
		{
			get{return _metric13;}
			set{_metric13=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric14
		{
			get{return _metric14;}
			set{_metric14=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric15
		{
			get{return _metric15;}
			set{_metric15=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric16
		{
			get{return _metric16;}
			set{_metric16=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric17
		{
			get{return _metric17;}
			set{_metric17=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric18
		{
			get{return _metric18;}
			set{_metric18=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric19
		{
			get{return _metric19;}
			set{_metric19=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Metric20
		{
			get{return _metric20;}
			set{_metric20=value;}
		}
		[System.Runtime.Serialization.DataMember] public bool IsDisabled
		{
			get{return _isDisabled;}
			set{_isDisabled=value;}
		}
		/// <summary>
		/// A plain byte with no enum behind it, so any value from 0 to 255 is accepted and its
		/// meaning is left to the code that reads it.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public byte Status
		{
			get{return _status;}
			set{_status=value;}
		}
		/// <summary>
		/// The DateTime is stored as given; no time zone conversion or Kind normalization happens
		/// here.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public System.DateTime CreatedDate
		{
			get{return _createdDate;}
			set{_createdDate=value;}
		}
		[System.Runtime.Serialization.DataMember] public string CreatedByName
		{
			get{return _createdByName;}
			set{_createdByName=value;}
		}
		[System.Runtime.Serialization.DataMember] public System.DateTime ModifiedDate
		{
			get{return _modifiedDate;}
			set{_modifiedDate=value;}
		}
		[System.Runtime.Serialization.DataMember] public string ModifiedByName
		{
			get{return _modifiedByName;}
			set{_modifiedByName=value;}
		}
		/// <summary>
		/// The lower-case name is serialized as it stands, so any consumer must use last_mofied
		/// exactly.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public System.DateTime last_mofied
		{
			get{return _last_mofied;}
			set{_last_mofied=value;}
		}
		#endregion
	}
	#endregion

	#region ScoreStandard Class 对应表 dm_etzqfz_wppsi_pfb_fxpf
	/// <summary>
	/// 表名：dm_etzqfz_wppsi_pfb_fxpf
	/// </summary>
	[System.Runtime.Serialization.DataContract] public class ScoreStandard
	{
		/// <summary>
		/// Same pattern as the class above: an empty body, with the field initializers supplying
		/// all defaults for instances built with new.
		/// </summary>
		public ScoreStandard()
        {
		}
		// private variables declaration
		private string _userId = string.Empty;//医护id（主'PK'）
		private string _dataId = string.Empty;//数据id（主'PK'）
		/// <summary>
		/// Unlike ScoreDetail, a third identifier sits beside _userId and _dataId, so locating a
		/// row takes all three values.
		/// </summary>
		private string _itemId = string.Empty;//项目ID（主'PK'）
		private string _pinyinCode = string.Empty;//拼音代码
		private string _itemName = string.Empty;//项目名称
		/// <summary>
		/// Held as text, not a number, so comparisons and sorting are textual; for example "10"
		/// orders before "9".
		/// </summary>
		private string _ageGroup = string.Empty;//年龄段
		/// <summary>
		/// Six bytes in two groups of three (FirstGradeA to C, SecondGradeA to C); each is stored
		/// alone and none is derived from another.
		/// </summary>
		private byte _firstGradeA = eroStandComm.DefaultValue.DefaultValueForByte;//nn1
		private byte _firstGradeB = eroStandComm.DefaultValue.DefaultValueForByte;//yy1
		private byte _firstGradeC = eroStandComm.DefaultValue.DefaultValueForByte;//tt1
		private byte _secondGradeA = eroStandComm.DefaultValue.DefaultValueForByte;//nn2
		private byte _secondGradeB = eroStandComm.DefaultValue.DefaultValueForByte;//yy2
		private byte _secondGradeC = eroStandComm.DefaultValue.DefaultValueForByte;//tt2
		private byte _rewardScore = eroStandComm.DefaultValue.DefaultValueForByte;//jlf
		/// <summary>
		/// Shares its name and byte type with CategoryScale.CategoryScore; keeping both within 0 to
		/// 255 lets values pass between the classes without conversion.
		/// </summary>
		private byte _categoryScore = eroStandComm.DefaultValue.DefaultValueForByte;//类别分
		private bool _isDisabled = false;//停用标记
		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;//状态
		private System.DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;//创建日期
		private string _createdByName = string.Empty;//创建操作员姓名
		private System.DateTime _modifiedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;//删除日期
		private string _modifiedByName = string.Empty;//删除操作员姓名
		private System.DateTime _last_mofied = eroStandComm.DefaultValue.DefaultValueForNullDate;//修改日期

		#region Public Properties
		[System.Runtime.Serialization.DataMember] public string UserId
		{
			get{return _userId;}
			set{_userId=value;}
		}
		[System.Runtime.Serialization.DataMember] public string DataId
		{
			get{return _dataId;}
			set{_dataId=value;}
		}
		/// <summary>
		/// ItemId is serialized as its own member; ScoreItem, ProjectDictionary and ProjectItemLink
		/// also expose an ItemId string.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public string ItemId
		{
			get{return _itemId;}
			set{_itemId=value;}
		}
		[System.Runtime.Serialization.DataMember] public string PinyinCode
		{
			get{return _pinyinCode;}
			set{_pinyinCode=value;}
		}
		[System.Runtime.Serialization.DataMember] public string ItemName
		{
			get{return _itemName;}
			set{_itemName=value;}
		}
		/// <summary>
		/// Setting this to null replaces the string.Empty default, which any textual comparison on
		/// AgeGroup must allow for.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public string AgeGroup
		{
			get{return _ageGroup;}
			set{_ageGroup=value;}
		}
		/// <summary>
		/// FirstGradeA through SecondGradeC keep their initializer default until assigned, so a
		/// standard loaded with only some grades still returns the default for the rest.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public byte FirstGradeA
		{
			get{return _firstGradeA;}
			set{_firstGradeA=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte FirstGradeB
		{
			get{return _firstGradeB;}
			set{_firstGradeB=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte FirstGradeC
		{
			get{return _firstGradeC;}
			set{_firstGradeC=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte SecondGradeA
		{
			get{return _secondGradeA;}
			set{_secondGradeA=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte SecondGradeB
		{
			get{return _secondGradeB;}
			set{_secondGradeB=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte SecondGradeC
		{
			get{return _secondGradeC;}
			set{_secondGradeC=value;}
		}
		/// <summary>
		/// RewardScore is an independent byte; nothing here sums it with the grade fields.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public byte RewardScore
		{
			get{return _rewardScore;}
			set{_rewardScore=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte CategoryScore
		{
			get{return _categoryScore;}
			set{_categoryScore=value;}
		}
		[System.Runtime.Serialization.DataMember] public bool IsDisabled
		{
			get{return _isDisabled;}
			set{_isDisabled=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Status
		{
			get{return _status;}
			set{_status=value;}
		}
		[System.Runtime.Serialization.DataMember] public System.DateTime CreatedDate
		{
			get{return _createdDate;}
			set{_createdDate=value;}
		}
		[System.Runtime.Serialization.DataMember] public string CreatedByName
		{
			get{return _createdByName;}
			set{_createdByName=value;}
		}
		[System.Runtime.Serialization.DataMember] public System.DateTime ModifiedDate
		{
			get{return _modifiedDate;}
			set{_modifiedDate=value;}
		}
		[System.Runtime.Serialization.DataMember] public string ModifiedByName
		{
			get{return _modifiedByName;}
			set{_modifiedByName=value;}
		}
		[System.Runtime.Serialization.DataMember] public System.DateTime last_mofied
		{
			get{return _last_mofied;}
			set{_last_mofied=value;}
		}
		#endregion
	}
	#endregion

	#region CategoryScale Class 对应表 dm_etzqfz_wppsi_pfb_zsb
	/// <summary>
	/// 表名：dm_etzqfz_wppsi_pfb_zsb
	/// </summary>
	[System.Runtime.Serialization.DataContract] public class CategoryScale
	{
		/// <summary>
		/// Another empty constructor; defaults come only from the initializers, and deserialization
		/// skips both.
		/// </summary>
		public CategoryScale()
        {
		}
		// private variables declaration
		private string _userId = string.Empty;//医护id（主'PK'）
		private string _dataId = string.Empty;//数据id（主'PK'）
		/// <summary>
		/// A string code, matching the CategoryCode string on ProjectDictionary, so comparisons
		/// between the two are textual and case-sensitive under ordinary string equality.
		/// </summary>
		private string _categoryCode = string.Empty;//类别代码
		private string _categoryName = string.Empty;//类别名称
		private byte _categoryScore = eroStandComm.DefaultValue.DefaultValueForByte;//类别分
		/// <summary>
		/// As a byte this tops out at 255; a caller casting a wider integer in an unchecked context
		/// wraps, for example (byte)300 gives 44, so range checks belong before assignment.
		/// </summary>
		private byte _threshold = eroStandComm.DefaultValue.DefaultValueForByte;//iq
		private bool _isDisabled = false;//停用标记
		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;//状态
		private System.DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;//创建日期
		private string _createdByName = string.Empty;//创建操作员姓名
		private System.DateTime _modifiedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;//删除日期
		private string _modifiedByName = string.Empty;//删除操作员姓名
		private System.DateTime _last_mofied = eroStandComm.DefaultValue.DefaultValueForNullDate;//修改日期

		#region Public Properties
		[System.Runtime.Serialization.DataMember] public string UserId
		{
			get{return _userId;}
			set{_userId=value;}
		}
		[System.Runtime.Serialization.DataMember] public string DataId
		{
			get{return _dataId;}
			set{_dataId=value;}
		}
		[System.Runtime.Serialization.DataMember] public string CategoryCode
		{
			get{return _categoryCode;}
			set{_categoryCode=value;}
		}
		[System.Runtime.Serialization.DataMember] public string CategoryName
		{
			get{return _categoryName;}
			set{_categoryName=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte CategoryScore
		{
			get{return _categoryScore;}
			set{_categoryScore=value;}
		}
		/// <summary>
		/// Serialized under the name Threshold, whatever the column is called.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public byte Threshold
		{
			get{return _threshold;}
			set{_threshold=value;}
		}
		[System.Runtime.Serialization.DataMember] public bool IsDisabled
		{
			get{return _isDisabled;}
			set{_isDisabled=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Status
		{
			get{return _status;}
			set{_status=value;}
		}
		[System.Runtime.Serialization.DataMember] public System.DateTime CreatedDate
		{
			get{return _createdDate;}
			set{_createdDate=value;}
		}
		[System.Runtime.Serialization.DataMember] public string CreatedByName
		{
			get{return _createdByName;}
			set{_createdByName=value;}
		}
		[System.Runtime.Serialization.DataMember] public System.DateTime ModifiedDate
		{
			get{return _modifiedDate;}
			set{_modifiedDate=value;}
		}
		[System.Runtime.Serialization.DataMember] public string ModifiedByName
		{
			get{return _modifiedByName;}
			set{_modifiedByName=value;}
		}
		[System.Runtime.Serialization.DataMember] public System.DateTime last_mofied
		{
			get{return _last_mofied;}
			set{_last_mofied=value;}
		}
		#endregion
	}
	#endregion

	#region ScoreItem Class 对应表 dm_etzqfz_wspfff
	/// <summary>
	/// 表名：dm_etzqfz_wspfff
	/// </summary>
	[System.Runtime.Serialization.DataContract] public class ScoreItem
	{
		/// <summary>
		/// Empty constructor; instances created with new get the initializer defaults, deserialized
		/// ones do not.
		/// </summary>
		public ScoreItem()
        {
		}
		// private variables declaration
		private string _userId = string.Empty;//医护ID（主'PK'）
		/// <summary>
		/// This class identifies its row by _scoreId where the earlier score classes use _dataId,
		/// so the two cannot be exchanged without mapping.
		/// </summary>
		private string _scoreId = string.Empty;//评分ID（主'PK'）
		private string _itemId = string.Empty;//项目ID（主'PK'）
		/// <summary>
		/// A byte, so question numbers run from 0 to 255; with _userId, _scoreId and _itemId fixed,
		/// at most 256 distinct questions can be told apart.
		/// </summary>
		private byte _questionNo = eroStandComm.DefaultValue.DefaultValueForByte;//题号（主'PK'）
		private string _questionTitle = string.Empty;//题目
		/// <summary>
		/// Stored as given; nothing here checks it against _factor1 through _factor6.
		/// </summary>
		private byte _points = eroStandComm.DefaultValue.DefaultValueForByte;//选分值
		/// <summary>
		/// _factor1 to _factor6 are six independent bytes with no array behind them, so code
		/// reading them in order must name each one.
		/// </summary>
		private byte _factor1 = eroStandComm.DefaultValue.DefaultValueForByte;//1
		private byte _factor2 = eroStandComm.DefaultValue.DefaultValueForByte;//2
		private byte _factor3 = eroStandComm.DefaultValue.DefaultValueForByte;//3
		private byte _factor4 = eroStandComm.DefaultValue.DefaultValueForByte;//4
		private byte _factor5 = eroStandComm.DefaultValue.DefaultValueForByte;//5
		private byte _factor6 = eroStandComm.DefaultValue.DefaultValueForByte;//6
		/// <summary>
		/// A bool starting false, so a new item counts as not abnormal until a caller sets it.
		/// </summary>
		private bool _isAbnormal = false;//abt
		private string _scoreRemark = string.Empty;//评分备注
		/// <summary>
		/// Two free-text strings, _scoreRemark and _remark, are kept apart; writing one never
		/// touches the other.
		/// </summary>
		private string _remark = string.Empty;//备注
		private bool _isDisabled = false;//是否停用
		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;//数据状态
		/// <summary>
		/// This class carries only a creation date, with no operator name or later dates, unlike
		/// the score classes above.
		/// </summary>
		private System.DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;//创建日期

		#region Public Properties
		[System.Runtime.Serialization.DataMember] public string UserId
		{
			get{return _userId;}
			set{_userId=value;}
		}
		[System.Runtime.Serialization.DataMember] public string ScoreId
		{
			get{return _scoreId;}
			set{_scoreId=value;}
		}
		[System.Runtime.Serialization.DataMember] public string ItemId
		{
			get{return _itemId;}
			set{_itemId=value;}
		}
		/// <summary>
		/// Serialized as a byte, so any peer must also send a value within 0 to 255.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public byte QuestionNo
		{
			get{return _questionNo;}
			set{_questionNo=value;}
		}
		[System.Runtime.Serialization.DataMember] public string QuestionTitle
		{
			get{return _questionTitle;}
			set{_questionTitle=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Points
		{
			get{return _points;}
			set{_points=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Factor1
		{
			get{return _factor1;}
			set{_factor1=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Factor2
		{
			get{return _factor2;}
			set{_factor2=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Factor3
		{
			get{return _factor3;}
			set{_factor3=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Factor4
		{
			get{return _factor4;}
			set{_factor4=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Factor5
		{
			get{return _factor5;}
			set{_factor5=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Factor6
		{
			get{return _factor6;}
			set{_factor6=value;}
		}
		/// <summary>
		/// IsAbnormal is written to the contract as a boolean and read back as given.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public bool IsAbnormal
		{
			get{return _isAbnormal;}
			set{_isAbnormal=value;}
		}
		[System.Runtime.Serialization.DataMember] public string ScoreRemark
		{
			get{return _scoreRemark;}
			set{_scoreRemark=value;}
		}
		[System.Runtime.Serialization.DataMember] public string Remark
		{
			get{return _remark;}
			set{_remark=value;}
		}
		[System.Runtime.Serialization.DataMember] public bool IsDisabled
		{
			get{return _isDisabled;}
			set{_isDisabled=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Status
		{
			get{return _status;}
			set{_status=value;}
		}
		[System.Runtime.Serialization.DataMember] public System.DateTime CreatedDate
		{
			get{return _createdDate;}
			set{_createdDate=value;}
		}
		#endregion
	}
	#endregion

	#region ProjectDictionary Class 对应表 dm_etzqfz_wsxmdm
	/// <summary>
	/// 表名：dm_etzqfz_wsxmdm
	/// </summary>
	[System.Runtime.Serialization.DataContract] public class ProjectDictionary
	{
		/// <summary>
		/// Empty constructor; field initializers alone supply defaults for new instances.
		/// </summary>
		public ProjectDictionary()
        {
		}
		// private variables declaration
		private string _userId = string.Empty;//医护ID（主'PK'）
		/// <summary>
		/// The row is identified by _userId and _itemId only, so one item entry per user and item
		/// identifier.
		/// </summary>
		private string _itemId = string.Empty;//项目ID（主'PK'）
		/// <summary>
		/// The descriptive fields from _reportType to _itemName are plain strings starting at
		/// string.Empty; no format or length is enforced here.
		/// </summary>
		private string _reportType = string.Empty;//版本类型
		private string _secondaryCategory = string.Empty;//儿童类别
		private string _reportName = string.Empty;//版本名称
		private string _categoryCode = string.Empty;//类别代码
		private string _categoryName = string.Empty;//类别名称
		private string _itemCode = string.Empty;//项目代码
		private string _pinyinCode = string.Empty;//拼音代码
		private string _itemName = string.Empty;//项目名称
		/// <summary>
		/// Two byte attributes, each limited to 0 to 255 and starting at the eroStandComm byte
		/// default.
		/// </summary>
		private byte _primaryAttribute = eroStandComm.DefaultValue.DefaultValueForByte;//zlsx
		private byte _secondaryAttribute = eroStandComm.DefaultValue.DefaultValueForByte;//zsx
		/// <summary>
		/// Starts false, so an item counts as not optional until set.
		/// </summary>
		private bool _isOptionalItem = false;//byxm
		private bool _isDisabled = false;//是否停用
		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;//数据状态
		/// <summary>
		/// A creation date and a later date with its operator name are kept, but no creator name,
		/// unlike ScoreStandard and CategoryScale.
		/// </summary>
		private System.DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;//创建日期
		private System.DateTime _modifiedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;//删除日期
		private string _modifiedByName = string.Empty;//删除操作员姓名

		#region Public Properties
		[System.Runtime.Serialization.DataMember] public string UserId
		{
			get{return _userId;}
			set{_userId=value;}
		}
		[System.Runtime.Serialization.DataMember] public string ItemId
		{
			get{return _itemId;}
			set{_itemId=value;}
		}
		[System.Runtime.Serialization.DataMember] public string ReportType
		{
			get{return _reportType;}
			set{_reportType=value;}
		}
		[System.Runtime.Serialization.DataMember] public string SecondaryCategory
		{
			get{return _secondaryCategory;}
			set{_secondaryCategory=value;}
		}
		[System.Runtime.Serialization.DataMember] public string ReportName
		{
			get{return _reportName;}
			set{_reportName=value;}
		}
		/// <summary>
		/// CategoryCode and CategoryName are serialized as separate members and are not kept in
		/// step by this class.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public string CategoryCode
		{
			get{return _categoryCode;}
			set{_categoryCode=value;}
		}
		[System.Runtime.Serialization.DataMember] public string CategoryName
		{
			get{return _categoryName;}
			set{_categoryName=value;}
		}
		[System.Runtime.Serialization.DataMember] public string ItemCode
		{
			get{return _itemCode;}
			set{_itemCode=value;}
		}
		[System.Runtime.Serialization.DataMember] public string PinyinCode
		{
			get{return _pinyinCode;}
			set{_pinyinCode=value;}
		}
		[System.Runtime.Serialization.DataMember] public string ItemName
		{
			get{return _itemName;}
			set{_itemName=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte PrimaryAttribute
		{
			get{return _primaryAttribute;}
			set{_primaryAttribute=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte SecondaryAttribute
		{
			get{return _secondaryAttribute;}
			set{_secondaryAttribute=value;}
		}
		/// <summary>
		/// Serialized as IsOptionalItem, a plain boolean.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public bool IsOptionalItem
		{
			get{return _isOptionalItem;}
			set{_isOptionalItem=value;}
		}
		[System.Runtime.Serialization.DataMember] public bool IsDisabled
		{
			get{return _isDisabled;}
			set{_isDisabled=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Status
		{
			get{return _status;}
			set{_status=value;}
		}
		[System.Runtime.Serialization.DataMember] public System.DateTime CreatedDate
		{
			get{return _createdDate;}
			set{_createdDate=value;}
		}
		[System.Runtime.Serialization.DataMember] public System.DateTime ModifiedDate
		{
			get{return _modifiedDate;}
			set{_modifiedDate=value;}
		}
		[System.Runtime.Serialization.DataMember] public string ModifiedByName
		{
			get{return _modifiedByName;}
			set{_modifiedByName=value;}
		}
		#endregion
	}
	#endregion

	#region ProjectItemLink Class 对应表 dm_etzqfz_xxza
	/// <summary>
	/// 表名：dm_etzqfz_xxza
	/// </summary>
	[System.Runtime.Serialization.DataContract] public class ProjectItemLink
	{
		/// <summary>
		/// Empty constructor; defaults come only from the initializers.
		/// </summary>
		public ProjectItemLink()
        {
		}
		// private variables declaration
		private string _userId = string.Empty;//医护id（主'PK'）
		private string _itemId = string.Empty;//分项ID（主'PK'）
		/// <summary>
		/// Kept beside _itemId as a second item identifier; the odd name carries through to the
		/// property and the serialized member.
		/// </summary>
		private string _xmid_f = string.Empty;//项目ID（主'PK'）
		/// <summary>
		/// A byte, so question numbers here also range from 0 to 255.
		/// </summary>
		private byte _questionNo = eroStandComm.DefaultValue.DefaultValueForByte;//题号（主'PK'）
		private string _name = string.Empty;//题目
		/// <summary>
		/// Held as a byte, not the string category codes used by CategoryScale and
		/// ProjectDictionary, so joining them needs an explicit conversion.
		/// </summary>
		private byte _category = eroStandComm.DefaultValue.DefaultValueForByte;//类别
		/// <summary>
		/// The initializers stay unambiguous because eroStandComm.DefaultValue is qualified by
		/// eroStandComm and does not bind to this class's own DefaultValue property.
		/// </summary>
		private byte _defaultValue = eroStandComm.DefaultValue.DefaultValueForByte;//df
		private bool _isDisabled = false;//停用标记

		#region Public Properties
		[System.Runtime.Serialization.DataMember] public string UserId
		{
			get{return _userId;}
			set{_userId=value;}
		}
		[System.Runtime.Serialization.DataMember] public string ItemId
		{
			get{return _itemId;}
			set{_itemId=value;}
		}
		/// <summary>
		/// Serialized as xmid_f, lower case, exactly as named.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public string xmid_f
		{
			get{return _xmid_f;}
			set{_xmid_f=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte QuestionNo
		{
			get{return _questionNo;}
			set{_questionNo=value;}
		}
		[System.Runtime.Serialization.DataMember] public string Name
		{
			get{return _name;}
			set{_name=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Category
		{
			get{return _category;}
			set{_category=value;}
		}
		/// <summary>
		/// This property shares its name with the eroStandComm.DefaultValue type, so unqualified
		/// uses of DefaultValue inside the class mean this property.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public byte DefaultValue
		{
			get{return _defaultValue;}
			set{_defaultValue=value;}
		}
		[System.Runtime.Serialization.DataMember] public bool IsDisabled
		{
			get{return _isDisabled;}
			set{_isDisabled=value;}
		}
		#endregion
	}
	#endregion

	#region HealthCheckTemplate Class 对应表 dm_et_hyjc_mb
	/// <summary>
	/// 表名：dm_et_hyjc_mb
	/// </summary>
	[System.Runtime.Serialization.DataContract] public class HealthCheckTemplate
	{
		/// <summary>
		/// Empty constructor; initializers supply all defaults for instances made with new.
		/// </summary>
		public HealthCheckTemplate()
        {
		}
		// private variables declaration
		private string _userId = string.Empty;//医护id（主'PK'）
		/// <summary>
		/// Rows are identified by _userId and _templateId, with _unitId kept as an ordinary field.
		/// </summary>
		private string _templateId = string.Empty;//模板id（主'PK'）
		private string _unitId = string.Empty;//单位id
		private string _code = string.Empty;//模板代码
		private string _templateName = string.Empty;//模板名称
		private string _templateCategory = string.Empty;//模板类别
		private string _templateCategoryName = string.Empty;//模板类别名称
		/// <summary>
		/// Starts false, so a new template is not marked shared until a caller sets it.
		/// </summary>
		private bool _isShared = false;//公用
		private string _remark = string.Empty;//备注
		/// <summary>
		/// This class has no IsDisabled flag, so any disabling is expressed only through other
		/// fields such as _status.
		/// </summary>
		private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;//数据状态
		/// <summary>
		/// Three audit groups follow, created, revised and modified, each with a date, an operator
		/// name and an operator id; every field is set on its own and none is filled in
		/// automatically.
		/// </summary>
		private System.DateTime _createdDate = eroStandComm.DefaultValue.DefaultValueForNullDate;//创建日期
		private string _createdByName = string.Empty;//创建操作员姓名
		private string _createdById = string.Empty;//创建操作员id
		/// <summary>
		/// Starts at the same eroStandComm null-date default as the other dates, so an unrevised
		/// template is recognized by comparing against that value.
		/// </summary>
		private System.DateTime _revisedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;//更新日期
		private string _revisedByName = string.Empty;//更新操作员姓名
		private string _revisedById = string.Empty;//更新操作员id
		private System.DateTime _modifiedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;//删除日期
		private string _modifiedByName = string.Empty;//删除操作员姓名
		private string _modifiedById = string.Empty;//删除操作员id

		#region Public Properties
		[System.Runtime.Serialization.DataMember] public string UserId
		{
			get{return _userId;}
			set{_userId=value;}
		}
		[System.Runtime.Serialization.DataMember] public string TemplateId
		{
			get{return _templateId;}
			set{_templateId=value;}
		}
		[System.Runtime.Serialization.DataMember] public string UnitId
		{
			get{return _unitId;}
			set{_unitId=value;}
		}
		[System.Runtime.Serialization.DataMember] public string Code
		{
			get{return _code;}
			set{_code=value;}
		}
		[System.Runtime.Serialization.DataMember] public string TemplateName
		{
			get{return _templateName;}
			set{_templateName=value;}
		}
		[System.Runtime.Serialization.DataMember] public string TemplateCategory
		{
			get{return _templateCategory;}
			set{_templateCategory=value;}
		}
		[System.Runtime.Serialization.DataMember] public string TemplateCategoryName
		{
			get{return _templateCategoryName;}
			set{_templateCategoryName=value;}
		}
		/// <summary>
		/// IsShared is serialized as a plain boolean and carries no access checks of its own.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public bool IsShared
		{
			get{return _isShared;}
			set{_isShared=value;}
		}
		[System.Runtime.Serialization.DataMember] public string Remark
		{
			get{return _remark;}
			set{_remark=value;}
		}
		[System.Runtime.Serialization.DataMember] public byte Status
		{
			get{return _status;}
			set{_status=value;}
		}
		[System.Runtime.Serialization.DataMember] public System.DateTime CreatedDate
		{
			get{return _createdDate;}
			set{_createdDate=value;}
		}
		[System.Runtime.Serialization.DataMember] public string CreatedByName
		{
			get{return _createdByName;}
			set{_createdByName=value;}
		}
		[System.Runtime.Serialization.DataMember] public string CreatedById
		{
			get{return _createdById;}
			set{_createdById=value;}
		}
		/// <summary>
		/// RevisedDate, RevisedByName and RevisedById are independent members; setting the date
		/// does not record who made the change.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public System.DateTime RevisedDate
		{
			get{return _revisedDate;}
			set{_revisedDate=value;}
		}
		[System.Runtime.Serialization.DataMember] public string RevisedByName
		{
			get{return _revisedByName;}
			set{_revisedByName=value;}
		}
		[System.Runtime.Serialization.DataMember] public string RevisedById
		{
			get{return _revisedById;}
			set{_revisedById=value;}
		}
		[System.Runtime.Serialization.DataMember] public System.DateTime ModifiedDate
		{
			get{return _modifiedDate;}
			set{_modifiedDate=value;}
		}
		[System.Runtime.Serialization.DataMember] public string ModifiedByName
		{
			get{return _modifiedByName;}
			set{_modifiedByName=value;}
		}
		/// <summary>
		/// ModifiedById completes the last audit group and, like the rest, is stored exactly as
		/// assigned.
		/// </summary>
		[System.Runtime.Serialization.DataMember] public string ModifiedById
		{
			get{return _modifiedById;}
			set{_modifiedById=value;}
		}
		#endregion
	}
	#endregion

}
