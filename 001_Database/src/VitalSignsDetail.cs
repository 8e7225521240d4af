/*
 * Holds one vital-signs observation as a serializable record. It is tied to a visit by
 * VisitRecordId and to an exam by ExamId. It records the time taken, the measurements, treatment
 * notes and the recording doctor. Each DataMember property reads and writes its field directly
 * with no validation.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
 
namespace Database
{
	 /// <summary>
	 /// Serialized names are the property names, including the lowercase steward and jlysid, so
	 /// renaming any property changes the contract.
	 /// </summary>
	 [DataContract ]
	public class VitalSignsDetail
	{
		#region 构造函数
		public VitalSignsDetail()
		{
		}
		#endregion
		
		#region 公共属性
		private string _yhid  = string.Empty;//用户id
		private string _hfid  = string.Empty;//随访id
		private string _jcid  = string.Empty;//监测id
		/// <summary>
		/// ExamTime and RecordedDate are separate dates, and the recorded date is not derived from
		/// the exam time.
		/// </summary>
		private DateTime _jcsj  = DefaultValue.DefaultValueForNullDate;//监测时间
		private string _steward  = string.Empty;
		/// <summary>
		/// Both blood-pressure values are ints that start at DefaultValue.DefaultValueForInt. A
		/// reading never set keeps that constant, so check for it before averaging or comparing.
		/// Nothing here requires systolic to exceed diastolic.
		/// </summary>
		private int _xy1  = DefaultValue.DefaultValueForInt;//收缩压
		private int _xy2  = DefaultValue.DefaultValueForInt;//舒张压
		/// <summary>
		/// Unlike the blood pressures, heart rate, SpO2 and pain score are strings. Callers must
		/// parse them and allow for empty or non-numeric text.
		/// </summary>
		private string _xl  = string.Empty;//心率
		private string _spo2  = string.Empty;//SpO2/经皮血氧饱和度
		private string _vas  = string.Empty;
		private string _exot  = string.Empty;
		private string _qt  = string.Empty;//其他
		private string _cl  = string.Empty;//处理
		private string _sntsqk  = string.Empty;
		private string _jlysid  = string.Empty;//记录医生ID
		private string _jlys  = string.Empty;//记录医生
		private DateTime _jlrq  = DefaultValue.DefaultValueForNullDate;//记录日期
		private string _dwid  = string.Empty;//单位ID
		/// <summary>
		/// A byte with no enum or range check, so any value from 0 to 255 is accepted.
		/// </summary>
		private byte _zt  = DefaultValue.DefaultValueForByte;//状态
		private DateTime _last_modified  = DefaultValue.DefaultValueForNullDate;//最后修改时间
		#endregion
		
		#region 公共方法
		
		[DataMember]
		public string UserId
		{
		   get{return _yhid;}
		   set{_yhid = value;}
		}
		
		[DataMember]
		public string VisitRecordId
		{
		   get{return _hfid;}
		   set{_hfid = value;}
		}
		
		[DataMember]
		public string ExamId
		{
		   get{return _jcid;}
		   set{_jcid = value;}
		}
		
		[DataMember]
		public DateTime ExamTime
		{
		   get{return _jcsj;}
		   set{_jcsj = value;}
		}
		
		[DataMember]
		public string steward
		{
		   get{return _steward;}
		   set{_steward = value;}
		}
		
		[DataMember]
		public int SystolicPressure
		{
		   get{return _xy1;}
		   set{_xy1 = value;}
		}
		
		[DataMember]
		public int DiastolicPressure
		{
		   get{return _xy2;}
		   set{_xy2 = value;}
		}
		
		[DataMember]
		public string HeartRate
		{
		   get{return _xl;}
		   set{_xl = value;}
		}
		
		[DataMember]
		public string OxygenSaturation
		{
		   get{return _spo2;}
		   set{_spo2 = value;}
		}
		
		[DataMember]
		public string PainScore
		{
		   get{return _vas;}
		   set{_vas = value;}
		}
		
		[DataMember]
		public string ExtraObservation
		{
		   get{return _exot;}
		   set{_exot = value;}
		}
		
		[DataMember]
		public string OtherMeasure
		{
		   get{return _qt;}
		   set{_qt = value;}
		}
		
		[DataMember]
		public string Treatment
		{
		   get{return _cl;}
		   set{_cl = value;}
		}
		
		[DataMember]
		public string SymptomStatus
		{
		   get{return _sntsqk;}
		   set{_sntsqk = value;}
		}
		
		[DataMember]
		public string jlysid
		{
		   get{return _jlysid;}
		   set{_jlysid = value;}
		}
		
		[DataMember]
		public string RecorderName
		{
		   get{return _jlys;}
		   set{_jlys = value;}
		}
		
		[DataMember]
		public DateTime RecordedDate
		{
		   get{return _jlrq;}
		   set{_jlrq = value;}
		}
		
		[DataMember]
		public string UnitId
		{
		   get{return _dwid;}
		   set{_dwid = value;}
		}
		
		[DataMember]
		public byte Status
		{
		   get{return _zt;}
		   set{_zt = value;}
		}
		
		[DataMember]
		public DateTime last_modified
		{
		   get{return _last_modified;}
		   set{_last_modified = value;}
		}
		
		#endregion
	}
}
