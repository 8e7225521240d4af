/*
 * Holds the summary of one monitoring session as a serializable data contract: identifiers, start
 * and end times, and two Boolean flags for the NST and CST checks. It also holds two parallel
 * groups of Int32 measures, each with a score and a type string. Properties are plain get/set
 * pairs over private fields with no validation or cross-checks, and each one is a [DataMember]
 * that DataContractSerializer reads and writes. It shares UserId, CheckId, UnitId, Status and
 * last_modified with FetalMonitoringDetail.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
    /// <summary>
    /// 数据表 sj_ycf_tejh 的数据实体定义文件。
    /// </summary>
    [DataContract]
    public class FetalMonitoringRecord {

	/// <summary>
	/// The field initializers supply String.Empty, false and DefaultValue constants, but
	/// DataContractSerializer does not run them when deserializing. Members absent from the payload
	/// therefore arrive as null, false or zero.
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

	private String _checkId = String.Empty;
	/// <summary>
	/// 对应home中的ID
	/// </summary>
	[DataMember]
	public String CheckId {
	    get { return this._checkId; }
	    set { this._checkId = value; }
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

	private String _dataType = String.Empty;
	/// <summary>
	/// No fixed set of values is enforced for dataType; any string, including null, is accepted.
	/// </summary>
	[DataMember]
	public String dataType {
	    get { return this._dataType; }
	    set { this._dataType = value; }
	}

	private DateTime _startTime = DefaultValue.DefaultValueForNullDate;
	/// <summary>
	/// 开始时间
	/// </summary>
	[DataMember]
	public DateTime StartTime {
	    get { return this._startTime; }
	    set { this._startTime = value; }
	}

	/// <summary>
	/// Nothing requires EndTime to be later than StartTime. A session whose end was never assigned
	/// keeps DefaultValue.DefaultValueForNullDate.
	/// </summary>
	private DateTime _endTime = DefaultValue.DefaultValueForNullDate;
	/// <summary>
	/// 结束时间
	/// </summary>
	[DataMember]
	public DateTime EndTime {
	    get { return this._endTime; }
	    set { this._endTime = value; }
	}

	/// <summary>
	/// The two Has flags are not tied to the measures. The Nst and Cst fields keep their
	/// DefaultValue starting values whether or not the matching flag is true, so check the flag
	/// before reading them.
	/// </summary>
	private Boolean _hasNonStressTest = false;
	/// <summary>
	/// 标识是否做过NST检查
	/// </summary>
	[DataMember]
	public Boolean HasNonStressTest {
	    get { return this._hasNonStressTest; }
	    set { this._hasNonStressTest = value; }
	}

	private Boolean _hasContractionStressTest = false;
	/// <summary>
	/// 标识是否做过CST检查
	/// </summary>
	[DataMember]
	public Boolean HasContractionStressTest {
	    get { return this._hasContractionStressTest; }
	    set { this._hasContractionStressTest = value; }
	}

	private Int32 _nstBaseline = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// 基线率
	/// </summary>
	[DataMember]
	public Int32 NstBaseline {
	    get { return this._nstBaseline; }
	    set { this._nstBaseline = value; }
	}

	private Int32 _nstAmplitude = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// 振幅
	/// </summary>
	[DataMember]
	public Int32 NstAmplitude {
	    get { return this._nstAmplitude; }
	    set { this._nstAmplitude = value; }
	}

	private Int32 _nstUpwardTrend = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// 胎动宫缩上升值
	/// </summary>
	[DataMember]
	public Int32 NstUpwardTrend {
	    get { return this._nstUpwardTrend; }
	    set { this._nstUpwardTrend = value; }
	}

	private Int32 _nstHeartRate = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// 胎动增快值
	/// </summary>
	[DataMember]
	public Int32 NstHeartRate {
	    get { return this._nstHeartRate; }
	    set { this._nstHeartRate = value; }
	}

	private Int32 _nstContractions = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// 胎动次数（次/10min）
	/// </summary>
	[DataMember]
	public Int32 NstContractions {
	    get { return this._nstContractions; }
	    set { this._nstContractions = value; }
	}

	/// <summary>
	/// NstScore is stored exactly as given; this class does not compute it from NstBaseline,
	/// NstAmplitude or the other Nst fields.
	/// </summary>
	private Int32 _nstScore = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// 得分
	/// </summary>
	[DataMember]
	public Int32 NstScore {
	    get { return this._nstScore; }
	    set { this._nstScore = value; }
	}

	private String _nstType = String.Empty;
	/// <summary>
	/// NST类型
	/// </summary>
	[DataMember]
	public String NstType {
	    get { return this._nstType; }
	    set { this._nstType = value; }
	}

	private Int32 _cstBaseline = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// 基线率
	/// </summary>
	[DataMember]
	public Int32 CstBaseline {
	    get { return this._cstBaseline; }
	    set { this._cstBaseline = value; }
	}

	private Int32 _cstFrequency = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// When no Order is given, DataContractSerializer writes members in alphabetical order, not
	/// declaration order. Moving CstFrequency among the Cst fields therefore does not change the
	/// serialized layout.
	/// </summary>
	[DataMember]
	public Int32 CstFrequency {
	    get { return this._cstFrequency; }
	    set { this._cstFrequency = value; }
	}

	private Int32 _cstRhythm = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// 频率
	/// </summary>
	[DataMember]
	public Int32 CstRhythm {
	    get { return this._cstRhythm; }
	    set { this._cstRhythm = value; }
	}

	private Int32 _cstUpstroke = DefaultValue.DefaultValueForInt;
	[DataMember]
	public Int32 CstUpstroke {
	    get { return this._cstUpstroke; }
	    set { this._cstUpstroke = value; }
	}

	private Int32 _cst_tx_down = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// cst_tx_down keeps its lower-case name on the wire because [DataMember] sets no Name.
	/// </summary>
	[DataMember]
	public Int32 cst_tx_down {
	    get { return this._cst_tx_down; }
	    set { this._cst_tx_down = value; }
	}

	private Int32 _cstScore = DefaultValue.DefaultValueForInt;
	/// <summary>
	/// 得分
	/// </summary>
	[DataMember]
	public Int32 CstScore {
	    get { return this._cstScore; }
	    set { this._cstScore = value; }
	}

	private String _cstType = String.Empty;
	/// <summary>
	/// CST类型
	/// </summary>
	[DataMember]
	public String CstType {
	    get { return this._cstType; }
	    set { this._cstType = value; }
	}

	/// <summary>
	/// voice_url is held as a plain string, and no check is made that the path points to an
	/// existing file.
	/// </summary>
	private String _voice_url = String.Empty;
	/// <summary>
	/// 语音数据文件路径
	/// </summary>
	[DataMember]
	public String voice_url {
	    get { return this._voice_url; }
	    set { this._voice_url = value; }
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
	/// Status is a Byte, so only values from 0 to 255 can be stored.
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
