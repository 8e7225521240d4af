/*
 * Holds one timed row of monitoring readings as a serializable data contract: identifiers, a
 * record time, two heart-rate channels, a contraction channel and a movement channel. Each channel
 * carries an Int32 reading, a text state and two Int32 companions, and the row also has two
 * Boolean flags and a voice text value. Every property is a plain get/set over a private field
 * with no validation, so callers may store null strings or any number. Every property is marked
 * [DataMember], so DataContractSerializer reads and writes all of them.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
    /// <summary>
    /// 数据表 sj_ycf_tejh_mx 的数据实体定义文件。
    /// </summary>
    [DataContract]
    public class FetalMonitoringDetail {

	/// <summary>
	/// Every backing field here is initialized in its declaration, but DataContractSerializer
	/// creates instances without running those initializers. A member missing from incoming data
	/// therefore comes back null or zero, not String.Empty or a DefaultValue constant.
	/// </summary>
	private String _userId = String.Empty;
	/// <summary>
	/// 用户身份
	/// </summary>
	[DataMember]
	public String UserId {
	    get { return this._userId; }
	    set { this._userId = value; }
	}

	private String _eventId = String.Empty;
	/// <summary>
	/// 数据字段ID
	/// </summary>
	[DataMember]
	public String EventId {
	    get { return this._eventId; }
	    set { this._eventId = value; }
	}

	/// <summary>
	/// FetalMonitoringRecord also has a CheckId string, so callers can pair a detail row and a
	/// record row that carry the same value.
	/// </summary>
	private String _checkId = String.Empty;
	/// <summary>
	/// 与home数据关联
	/// </summary>
	[DataMember]
	public String CheckId {
	    get { return this._checkId; }
	    set { this._checkId = value; }
	}

	/// <summary>
	/// Starts at DefaultValue.DefaultValueForNullDate rather than DateTime's own default, so a test
	/// for a time that was never assigned has to compare against that constant.
	/// </summary>
	private DateTime _recordTime = DefaultValue.DefaultValueForNullDate;
	/// <summary>
	/// 记录时间
	/// </summary>
	[DataMember]
	public DateTime RecordTime {
	    get { return this._recordTime; }
	    set { this._recordTime = value; }
	}

	/// <summary>
	/// The four channels repeat the same group: an Int32 reading, a String state, then _value and
	/// _most Int32 fields. Adding a channel means adding all four members, each with its
	/// [DataMember] attribute; DataContractSerializer ignores any member without it.
	/// </summary>
	private Int32 _fetalHeartRate1 = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// 第1路胎心值
	/// </summary>
	[DataMember]
	public Int32 FetalHeartRate1 {
	    get { return this._fetalHeartRate1; }
	    set { this._fetalHeartRate1 = value; }
	}

	private String _fhr1_state = String.Empty;
	/// <summary>
	/// 第1路胎心状态
	/// </summary>
	[DataMember]
	public String fhr1_state {
	    get { return this._fhr1_state; }
	    set { this._fhr1_state = value; }
	}

	private Int32 _fhr1_state_value = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// 第1路胎心持续时间
	/// </summary>
	[DataMember]
	public Int32 fhr1_state_value {
	    get { return this._fhr1_state_value; }
	    set { this._fhr1_state_value = value; }
	}

	private Int32 _fhr1_state_most = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// 第1路胎心最高量
	/// </summary>
	[DataMember]
	public Int32 fhr1_state_most {
	    get { return this._fhr1_state_most; }
	    set { this._fhr1_state_most = value; }
	}

	private Int32 _fetalHeartRate2 = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// 第2路胎心值
	/// </summary>
	[DataMember]
	public Int32 FetalHeartRate2 {
	    get { return this._fetalHeartRate2; }
	    set { this._fetalHeartRate2 = value; }
	}

	private String _fhr2_state = String.Empty;
	/// <summary>
	/// 第2路胎心状态
	/// </summary>
	[DataMember]
	public String fhr2_state {
	    get { return this._fhr2_state; }
	    set { this._fhr2_state = value; }
	}

	private Int32 _fhr2_state_value = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// 第2路胎心持续时间
	/// </summary>
	[DataMember]
	public Int32 fhr2_state_value {
	    get { return this._fhr2_state_value; }
	    set { this._fhr2_state_value = value; }
	}

	private Int32 _fhr2_state_most = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// 第2路胎心最高量
	/// </summary>
	[DataMember]
	public Int32 fhr2_state_most {
	    get { return this._fhr2_state_most; }
	    set { this._fhr2_state_most = value; }
	}

	private Int32 _contraction = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// 宫缩
	/// </summary>
	[DataMember]
	public Int32 Contraction {
	    get { return this._contraction; }
	    set { this._contraction = value; }
	}

	private String _toco_state = String.Empty;
	/// <summary>
	/// 宫缩状态
	/// </summary>
	[DataMember]
	public String toco_state {
	    get { return this._toco_state; }
	    set { this._toco_state = value; }
	}

	private Int32 _toco_state_value = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// 宫缩持续时间
	/// </summary>
	[DataMember]
	public Int32 toco_state_value {
	    get { return this._toco_state_value; }
	    set { this._toco_state_value = value; }
	}

	private Int32 _toco_state_most = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// 宫缩最高力
	/// </summary>
	[DataMember]
	public Int32 toco_state_most {
	    get { return this._toco_state_most; }
	    set { this._toco_state_most = value; }
	}

	private Int32 _activeFetalMovement = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// AFM胎动
	/// </summary>
	[DataMember]
	public Int32 ActiveFetalMovement {
	    get { return this._activeFetalMovement; }
	    set { this._activeFetalMovement = value; }
	}

	private String _afm_state = String.Empty;
	/// <summary>
	/// AFM状态
	/// </summary>
	[DataMember]
	public String afm_state {
	    get { return this._afm_state; }
	    set { this._afm_state = value; }
	}

	private Int32 _afm_state_value = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// AFM状态持续变化时间
	/// </summary>
	[DataMember]
	public Int32 afm_state_value {
	    get { return this._afm_state_value; }
	    set { this._afm_state_value = value; }
	}

	private Int32 _afm_state_most = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// AFM变化值
	/// </summary>
	[DataMember]
	public Int32 afm_state_most {
	    get { return this._afm_state_most; }
	    set { this._afm_state_most = value; }
	}

	/// <summary>
	/// hasAfm is stored apart from ActiveFetalMovement, and nothing here keeps the two consistent:
	/// setting one leaves the other unchanged.
	/// </summary>
	private Boolean _hasAfm = false;
	/// <summary>
	/// 是否存在胎动
	/// </summary>
	[DataMember]
	public Boolean hasAfm {
	    get { return this._hasAfm; }
	    set { this._hasAfm = value; }
	}

	private String _voiceValue = String.Empty;
	/// <summary>
	/// 语音数据值
	/// </summary>
	[DataMember]
	public String voiceValue {
	    get { return this._voiceValue; }
	    set { this._voiceValue = value; }
	}

	private Boolean _hasValue = false;
	/// <summary>
	/// hasValue is an independent flag and is not derived from any reading above, so whoever fills
	/// the object must set it.
	/// </summary>
	[DataMember]
	public Boolean hasValue {
	    get { return this._hasValue; }
	    set { this._hasValue = value; }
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
	/// Status is a Byte, so it can only hold 0 to 255; it starts at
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
	/// No setter in this class updates last_modified; it changes only when a caller assigns it.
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
