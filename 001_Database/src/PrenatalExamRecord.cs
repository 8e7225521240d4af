/*
 * Holds one examination record as a serializable data contract. It contains general text fields,
 * including medicine and history text each paired with an Int32 time value, one text field per
 * body area examined, and six pelvic text fields. Every member is a plain get/set pair over a
 * private field with no validation. Every member is a [DataMember], so DataContractSerializer
 * writes and reads all of them under their property names. The class ends with the same UnitId,
 * Status and last_modified members that the other entity classes carry.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
    /// <summary>
    /// 数据表 sj_ycf_stqk 的数据实体定义文件。
    /// </summary>
    [DataContract]
    public class PrenatalExamRecord {

	/// <summary>
	/// String fields start as String.Empty only when an instance is built with new.
	/// DataContractSerializer skips field initializers, so a member missing from the serialized
	/// data comes back null.
	/// </summary>
	private String _userId = String.Empty;
	/// <summary>
	/// 用户id（外键）
	/// </summary>
	[DataMember]
	public String UserId {
	    get { return this._userId; }
	    set { this._userId = value; }
	}

	private String _recordId = String.Empty;
	/// <summary>
	/// 孕产妇id（外键）
	/// </summary>
	[DataMember]
	public String RecordId {
	    get { return this._recordId; }
	    set { this._recordId = value; }
	}

	/// <summary>
	/// The General members carry no summaries; each is free text, and this class enforces no fixed
	/// vocabulary for any of them.
	/// </summary>
	private String _generalExtra = String.Empty;
	[DataMember]
	public String GeneralExtra {
	    get { return this._generalExtra; }
	    set { this._generalExtra = value; }
	}

	private String _generalOther = String.Empty;
	[DataMember]
	public String GeneralOther {
	    get { return this._generalOther; }
	    set { this._generalOther = value; }
	}

	private String _generalType = String.Empty;
	[DataMember]
	public String GeneralType {
	    get { return this._generalType; }
	    set { this._generalType = value; }
	}

	private String _generalTitle = String.Empty;
	[DataMember]
	public String GeneralTitle {
	    get { return this._generalTitle; }
	    set { this._generalTitle = value; }
	}

	private String _generalCategory = String.Empty;
	[DataMember]
	public String GeneralCategory {
	    get { return this._generalCategory; }
	    set { this._generalCategory = value; }
	}

	private String _generalSubCategory = String.Empty;
	[DataMember]
	public String GeneralSubCategory {
	    get { return this._generalSubCategory; }
	    set { this._generalSubCategory = value; }
	}

	private String _generalMobility = String.Empty;
	[DataMember]
	public String GeneralMobility {
	    get { return this._generalMobility; }
	    set { this._generalMobility = value; }
	}

	private String _generalBirthDefect = String.Empty;
	[DataMember]
	public String GeneralBirthDefect {
	    get { return this._generalBirthDefect; }
	    set { this._generalBirthDefect = value; }
	}

	private String _generalMedicine = String.Empty;
	[DataMember]
	public String GeneralMedicine {
	    get { return this._generalMedicine; }
	    set { this._generalMedicine = value; }
	}

	/// <summary>
	/// GeneralMedicineTime is paired with GeneralMedicine only by name; no code links them. The
	/// number can be set while the text stays empty, and it starts at
	/// DefaultValue.DefaultValueForInt.
	/// </summary>
	private Int32 _generalMedicineTime = DefaultValue.DefaultValueForInt;
	[DataMember]
	public Int32 GeneralMedicineTime {
	    get { return this._generalMedicineTime; }
	    set { this._generalMedicineTime = value; }
	}

	private String _generalHistory = String.Empty;
	[DataMember]
	public String GeneralHistory {
	    get { return this._generalHistory; }
	    set { this._generalHistory = value; }
	}

	/// <summary>
	/// GeneralHistoryTime follows the same pattern: an independent Int32 beside the GeneralHistory
	/// text, starting at DefaultValue.DefaultValueForInt.
	/// </summary>
	private Int32 _generalHistoryTime = DefaultValue.DefaultValueForInt;
	[DataMember]
	public Int32 GeneralHistoryTime {
	    get { return this._generalHistoryTime; }
	    set { this._generalHistoryTime = value; }
	}

	/// <summary>
	/// Each body-area field from HeartExam to LymphExam stores its result string exactly as given.
	/// Adding an area means adding a field, a property and its [DataMember] attribute, or
	/// DataContractSerializer ignores the new member.
	/// </summary>
	private String _heartExam = String.Empty;
	/// <summary>
	/// 心音
	/// </summary>
	[DataMember]
	public String HeartExam {
	    get { return this._heartExam; }
	    set { this._heartExam = value; }
	}

	private String _liverExam = String.Empty;
	/// <summary>
	/// 肝脏
	/// </summary>
	[DataMember]
	public String LiverExam {
	    get { return this._liverExam; }
	    set { this._liverExam = value; }
	}

	private String _spleenExam = String.Empty;
	/// <summary>
	/// 脾脏
	/// </summary>
	[DataMember]
	public String SpleenExam {
	    get { return this._spleenExam; }
	    set { this._spleenExam = value; }
	}

	private String _lungExam = String.Empty;
	/// <summary>
	/// 肺
	/// </summary>
	[DataMember]
	public String LungExam {
	    get { return this._lungExam; }
	    set { this._lungExam = value; }
	}

	private String _spineExam = String.Empty;
	[DataMember]
	public String SpineExam {
	    get { return this._spineExam; }
	    set { this._spineExam = value; }
	}

	private String _neckExam = String.Empty;
	/// <summary>
	/// Members without a summary, such as NeckExam, follow the same rule as the rest: any string,
	/// including null, can be assigned.
	/// </summary>
	[DataMember]
	public String NeckExam {
	    get { return this._neckExam; }
	    set { this._neckExam = value; }
	}

	private String _jointExam = String.Empty;
	[DataMember]
	public String JointExam {
	    get { return this._jointExam; }
	    set { this._jointExam = value; }
	}

	private String _airwayExam = String.Empty;
	[DataMember]
	public String AirwayExam {
	    get { return this._airwayExam; }
	    set { this._airwayExam = value; }
	}

	private String _skinExam = String.Empty;
	/// <summary>
	/// 皮肤
	/// </summary>
	[DataMember]
	public String SkinExam {
	    get { return this._skinExam; }
	    set { this._skinExam = value; }
	}

	private String _reflexExam = String.Empty;
	[DataMember]
	public String ReflexExam {
	    get { return this._reflexExam; }
	    set { this._reflexExam = value; }
	}

	private String _breastExam = String.Empty;
	[DataMember]
	public String BreastExam {
	    get { return this._breastExam; }
	    set { this._breastExam = value; }
	}

	private String _nippleExam = String.Empty;
	[DataMember]
	public String NippleExam {
	    get { return this._nippleExam; }
	    set { this._nippleExam = value; }
	}

	private String _eyeExam = String.Empty;
	/// <summary>
	/// 眼外观
	/// </summary>
	[DataMember]
	public String EyeExam {
	    get { return this._eyeExam; }
	    set { this._eyeExam = value; }
	}

	private String _throatExam = String.Empty;
	[DataMember]
	public String ThroatExam {
	    get { return this._throatExam; }
	    set { this._throatExam = value; }
	}

	private String _limbExam = String.Empty;
	[DataMember]
	public String LimbExam {
	    get { return this._limbExam; }
	    set { this._limbExam = value; }
	}

	private String _oralCavityExam = String.Empty;
	[DataMember]
	public String OralCavityExam {
	    get { return this._oralCavityExam; }
	    set { this._oralCavityExam = value; }
	}

	private String _abdomenExam = String.Empty;
	[DataMember]
	public String AbdomenExam {
	    get { return this._abdomenExam; }
	    set { this._abdomenExam = value; }
	}

	private String _lymphExam = String.Empty;
	[DataMember]
	public String LymphExam {
	    get { return this._lymphExam; }
	    set { this._lymphExam = value; }
	}

	/// <summary>
	/// All six pelvic members are strings, so any measurement in them is text and no numeric range
	/// is checked.
	/// </summary>
	private String _pelvicShape = String.Empty;
	[DataMember]
	public String PelvicShape {
	    get { return this._pelvicShape; }
	    set { this._pelvicShape = value; }
	}

	private String _pelvicDescent = String.Empty;
	[DataMember]
	public String PelvicDescent {
	    get { return this._pelvicDescent; }
	    set { this._pelvicDescent = value; }
	}

	private String _pelvicBones = String.Empty;
	[DataMember]
	public String PelvicBones {
	    get { return this._pelvicBones; }
	    set { this._pelvicBones = value; }
	}

	private String _pelvicCavity = String.Empty;
	[DataMember]
	public String PelvicCavity {
	    get { return this._pelvicCavity; }
	    set { this._pelvicCavity = value; }
	}

	private String _pelvicOutlet = String.Empty;
	[DataMember]
	public String PelvicOutlet {
	    get { return this._pelvicOutlet; }
	    set { this._pelvicOutlet = value; }
	}

	/// <summary>
	/// DataContractSerializer sorts members alphabetically when no Order is set, so moving these
	/// pelvic declarations does not change the serialized order.
	/// </summary>
	private String _pelvicTissue = String.Empty;
	[DataMember]
	public String PelvicTissue {
	    get { return this._pelvicTissue; }
	    set { this._pelvicTissue = value; }
	}

	/// <summary>
	/// No format rule applies to UnitId here, and an empty string is its starting value.
	/// </summary>
	private String _unitId = String.Empty;
	/// <summary>
	/// 单位代码
	/// </summary>
	[DataMember]
	public String UnitId {
	    get { return this._unitId; }
	    set { this._unitId = value; }
	}

	/// <summary>
	/// Status is a Byte, so it holds 0 to 255. Wider codes would need a type change, which also
	/// changes the data contract.
	/// </summary>
	private Byte _status = DefaultValue.DefaultValueForByte;
	/// <summary>
	/// 状态值
	/// </summary>
	[DataMember]
	public Byte Status {
	    get { return this._status; }
	    set { this._status = value; }
	}

	/// <summary>
	/// last_modified is never set automatically; a caller saving changes has to assign it.
	/// </summary>
	private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
	/// <summary>
	/// 修改数据的时间
	/// </summary>
	[DataMember]
	public DateTime last_modified {
	    get { return this._last_modified; }
	    set { this._last_modified = value; }
	}
    }
}
