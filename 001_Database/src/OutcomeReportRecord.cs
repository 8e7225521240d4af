/*
 * Holds one outcome report as a serializable data contract: who filed it and for which record, and
 * when and where the outcome and any delivery happened. It also holds four cause text fields, a
 * diagnosis basis, a classification code and name pair, and registration details down to hospital
 * and region. Each member is a plain get/set over a private field with no validation, and each is
 * a [DataMember] that DataContractSerializer reads and writes. Dates start at
 * DefaultValue.DefaultValueForNullDate and strings at String.Empty, and deserialization does not
 * reapply either value.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
    /// <summary>
    /// 数据表 sj_ycf_swbgk 的数据实体定义文件。
    /// </summary>
    [DataContract]
    public class OutcomeReportRecord {

	private String _userId = String.Empty;
	/// <summary>
	/// 人员ID
	/// </summary>
	[DataMember]
	public String UserId {
	    get { return this._userId; }
	    set { this._userId = value; }
	}

	private String _recordId = String.Empty;
	/// <summary>
	/// 孕产妇ID
	/// </summary>
	[DataMember]
	public String RecordId {
	    get { return this._recordId; }
	    set { this._recordId = value; }
	}

	/// <summary>
	/// Judged is a bare Boolean flag; nothing in this class reads or sets it apart from its own
	/// property.
	/// </summary>
	private Boolean _judged = false;
	[DataMember]
	public Boolean Judged {
	    get { return this._judged; }
	    set { this._judged = value; }
	}

	private String _reportNumber = String.Empty;
	/// <summary>
	/// 编号
	/// </summary>
	[DataMember]
	public String ReportNumber {
	    get { return this._reportNumber; }
	    set { this._reportNumber = value; }
	}

	/// <summary>
	/// HasDelivery does not govern the Delivery members. DeliveryTime, DeliveryPlace,
	/// DeliveryMethod, DeliveryResuscitated and DeliveryAttendant can be set or left at their
	/// defaults whatever its value.
	/// </summary>
	private Boolean _hasDelivery = false;
	[DataMember]
	public Boolean HasDelivery {
	    get { return this._hasDelivery; }
	    set { this._hasDelivery = value; }
	}

	/// <summary>
	/// OutcomeTime and DeliveryTime are independent values, and no ordering between them is
	/// checked.
	/// </summary>
	private DateTime _outcomeTime = DefaultValue.DefaultValueForNullDate;
	/// <summary>
	/// 死亡时间
	/// </summary>
	[DataMember]
	public DateTime OutcomeTime {
	    get { return this._outcomeTime; }
	    set { this._outcomeTime = value; }
	}

	private String _outcomePlace = String.Empty;
	/// <summary>
	/// 死亡地点
	/// </summary>
	[DataMember]
	public String OutcomePlace {
	    get { return this._outcomePlace; }
	    set { this._outcomePlace = value; }
	}

	/// <summary>
	/// A DeliveryTime that was never assigned keeps DefaultValue.DefaultValueForNullDate, so
	/// consumers detect a missing date by comparing against that constant.
	/// </summary>
	private DateTime _deliveryTime = DefaultValue.DefaultValueForNullDate;
	[DataMember]
	public DateTime DeliveryTime {
	    get { return this._deliveryTime; }
	    set { this._deliveryTime = value; }
	}

	private String _deliveryPlace = String.Empty;
	[DataMember]
	public String DeliveryPlace {
	    get { return this._deliveryPlace; }
	    set { this._deliveryPlace = value; }
	}

	private String _deliveryMethod = String.Empty;
	[DataMember]
	public String DeliveryMethod {
	    get { return this._deliveryMethod; }
	    set { this._deliveryMethod = value; }
	}

	private Boolean _deliveryResuscitated = false;
	[DataMember]
	public Boolean DeliveryResuscitated {
	    get { return this._deliveryResuscitated; }
	    set { this._deliveryResuscitated = value; }
	}

	private String _deliveryAttendant = String.Empty;
	/// <summary>
	/// 接生人
	/// </summary>
	[DataMember]
	public String DeliveryAttendant {
	    get { return this._deliveryAttendant; }
	    set { this._deliveryAttendant = value; }
	}

	/// <summary>
	/// The four cause fields A to D are independent strings; nothing requires A to be filled before
	/// B, C or D.
	/// </summary>
	private String _basicCauseA = String.Empty;
	/// <summary>
	/// 死亡疾病直接原因
	/// </summary>
	[DataMember]
	public String BasicCauseA {
	    get { return this._basicCauseA; }
	    set { this._basicCauseA = value; }
	}

	private String _basicCauseB = String.Empty;
	/// <summary>
	/// 引起上述疾病的原因
	/// </summary>
	[DataMember]
	public String BasicCauseB {
	    get { return this._basicCauseB; }
	    set { this._basicCauseB = value; }
	}

	private String _basicCauseC = String.Empty;
	/// <summary>
	/// 引起上述原因的原因
	/// </summary>
	[DataMember]
	public String BasicCauseC {
	    get { return this._basicCauseC; }
	    set { this._basicCauseC = value; }
	}

	private String _basicCauseD = String.Empty;
	/// <summary>
	/// 孕产妇死亡的其他重要情况
	/// </summary>
	[DataMember]
	public String BasicCauseD {
	    get { return this._basicCauseD; }
	    set { this._basicCauseD = value; }
	}

	private String _outcomeOpinion = String.Empty;
	/// <summary>
	/// 死亡诊断依据
	/// </summary>
	[DataMember]
	public String OutcomeOpinion {
	    get { return this._outcomeOpinion; }
	    set { this._outcomeOpinion = value; }
	}

	/// <summary>
	/// sw_syfl_dm and sw_syfl_mc are stored side by side with no lookup between them. The code and
	/// the name can disagree unless the caller keeps them matched.
	/// </summary>
	private String _sw_syfl_dm = String.Empty;
	/// <summary>
	/// 死亡分类代码
	/// </summary>
	[DataMember]
	public String sw_syfl_dm {
	    get { return this._sw_syfl_dm; }
	    set { this._sw_syfl_dm = value; }
	}

	private String _sw_syfl_mc = String.Empty;
	/// <summary>
	/// 死亡分类名称
	/// </summary>
	[DataMember]
	public String sw_syfl_mc {
	    get { return this._sw_syfl_mc; }
	    set { this._sw_syfl_mc = value; }
	}

	private DateTime _registrationDate = DefaultValue.DefaultValueForNullDate;
	/// <summary>
	/// 登记日期
	/// </summary>
	[DataMember]
	public DateTime RegistrationDate {
	    get { return this._registrationDate; }
	    set { this._registrationDate = value; }
	}

	private String _registrarName = String.Empty;
	/// <summary>
	/// 登记医生
	/// </summary>
	[DataMember]
	public String RegistrarName {
	    get { return this._registrarName; }
	    set { this._registrarName = value; }
	}

	private String _registrarId = String.Empty;
	/// <summary>
	/// 登记医生ID
	/// </summary>
	[DataMember]
	public String RegistrarId {
	    get { return this._registrarId; }
	    set { this._registrarId = value; }
	}

	private String _registrationReason = String.Empty;
	/// <summary>
	/// 登记医院
	/// </summary>
	[DataMember]
	public String RegistrationReason {
	    get { return this._registrationReason; }
	    set { this._registrationReason = value; }
	}

	/// <summary>
	/// HospitalId and RegionId are plain strings, with no format or existence check on either.
	/// </summary>
	private String _hospitalId = String.Empty;
	/// <summary>
	/// 登记医院id
	/// </summary>
	[DataMember]
	public String HospitalId {
	    get { return this._hospitalId; }
	    set { this._hospitalId = value; }
	}

	private String _regionId = String.Empty;
	/// <summary>
	/// 登记地区id
	/// </summary>
	[DataMember]
	public String RegionId {
	    get { return this._regionId; }
	    set { this._regionId = value; }
	}

	/// <summary>
	/// RegionName is kept apart from RegionId, so changing one does not update the other.
	/// </summary>
	private String _regionName = String.Empty;
	/// <summary>
	/// 登记的地区的非行政名称
	/// </summary>
	[DataMember]
	public String RegionName {
	    get { return this._regionName; }
	    set { this._regionName = value; }
	}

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
	/// As in the other entity classes here, Status is a Byte starting at
	/// DefaultValue.DefaultValueForByte.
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
	/// last_modified changes only by explicit assignment; no other setter in this class touches it.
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
