/*
 * Holds one operation-log entry for a surgery as a flat data object for DataContractSerializer.
 * Each private field has one public [DataMember] property that stores and returns the value
 * unchanged. A new instance starts with empty strings and DefaultValue sentinels for the dates and
 * the byte. Nothing in the class links the log fields to the surgery fields or validates any of
 * them.
 */
namespace Database
{
	using System;
	using System.Runtime.Serialization ;
	using eroStandComm ;

	[DataContract]
	public class SurgeryOperationLog
	{
		private string _logId = string.Empty;
		private string _operatorId = string.Empty;
		private string _operatorName = string.Empty;
		private DateTime _logDate = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// The class has two separate status-like members: the string _status, exposed as status,
		/// and the byte _state, exposed as State. Their property names differ only in case, the
		/// serializer treats them as distinct members, and nothing keeps them consistent.
		/// </summary>
		private string _status = string.Empty;
		private string _logRemark = string.Empty;
		private string _patientId = string.Empty;
		private string _inpatientId = string.Empty;
		private string _operatingRoomId = string.Empty;
		private DateTime _surgeryDate = DefaultValue.DefaultValueForNullDate;
		private string _anesthesiaMethod = string.Empty;
		private string _surgeryMethod = string.Empty;
		private string _surgeonName = string.Empty;
		private string _surgeonId = string.Empty;
		private string _anesthetistName = string.Empty;
		private string _anesthetistId = string.Empty;
		private string _scrubNurseName = string.Empty;
		private string _scrubNurseId = string.Empty;
		private string _process = string.Empty;
		private byte _state = DefaultValue.DefaultValueForByte;
		private string _unitId = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

		/// <summary>
		/// Field initializers run only through this constructor. An instance read back by
		/// DataContractSerializer skips it, so members missing from the data stay null or zero.
		/// </summary>
		public SurgeryOperationLog(){}

        [DataMember]
        public string LogId { get { return _logId; } set { _logId = value; } }

        [DataMember]
        public string OperatorId { get { return _operatorId; } set { _operatorId = value; } }

        [DataMember]
        public string OperatorName { get { return _operatorName; } set { _operatorName = value; } }

        [DataMember]
        public DateTime LogDate { get { return _logDate; } set { _logDate = value; } }

        [DataMember]
        public string status { get { return _status; } set { _status = value; } }

        [DataMember]
        public string LogRemark { get { return _logRemark; } set { _logRemark = value; } }

        [DataMember]
        public string PatientId { get { return _patientId; } set { _patientId = value; } }

        [DataMember]
        public string InpatientId { get { return _inpatientId; } set { _inpatientId = value; } }

        [DataMember]
        public string OperatingRoomId { get { return _operatingRoomId; } set { _operatingRoomId = value; } }

        [DataMember]
        public DateTime SurgeryDate { get { return _surgeryDate; } set { _surgeryDate = value; } }

        [DataMember]
        public string AnesthesiaMethod { get { return _anesthesiaMethod; } set { _anesthesiaMethod = value; } }

        [DataMember]
        public string SurgeryMethod { get { return _surgeryMethod; } set { _surgeryMethod = value; } }

        [DataMember]
        public string SurgeonName { get { return _surgeonName; } set { _surgeonName = value; } }

        [DataMember]
        public string SurgeonId { get { return _surgeonId; } set { _surgeonId = value; } }

        [DataMember]
        public string AnesthetistName { get { return _anesthetistName; } set { _anesthetistName = value; } }

        [DataMember]
        public string AnesthetistId { get { return _anesthetistId; } set { _anesthetistId = value; } }

        [DataMember]
        public string ScrubNurseName { get { return _scrubNurseName; } set { _scrubNurseName = value; } }

        [DataMember]
        public string ScrubNurseId { get { return _scrubNurseId; } set { _scrubNurseId = value; } }

        /// <summary>
        /// The lower-case names process and status are also the serialized member names, so
        /// renaming or recasing them changes the data contract.
        /// </summary>
        [DataMember]
        public string process { get { return _process; } set { _process = value; } }

        [DataMember]
        public byte State { get { return _state; } set { _state = value; } }

        [DataMember]
        public string UnitId { get { return _unitId; } set { _unitId = value; } }

        /// <summary>
        /// No setter updates this timestamp, so code that changes a log entry has to set it itself.
        /// </summary>
        [DataMember]
        public DateTime last_modified { get { return _last_modified; } set { _last_modified = value; } }
	}
}
