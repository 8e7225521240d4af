/*
 * Carries one case report as a serializable record: who reported it, when, from which unit and
 * why, and whether, when and by whom it was processed. Every property just stores and returns its
 * backing field, with no validation or cross-field checks. Nothing keeps IsProcessed consistent
 * with ProcessedDate or the processor fields, so callers must set them together.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	/// <summary>
	/// Only the [DataMember] properties below are written by DataContractSerializer, each under its
	/// property name. Renaming a property therefore changes the wire contract.
	/// </summary>
	[DataContract]
		public class CaseReport
	{
		public CaseReport()
		{}

	    #region Model
		/// <summary>
		/// These defaults apply only to objects built through the constructor.
		/// DataContractSerializer skips field initializers, so a member missing from incoming data
		/// arrives as null or default.
		/// </summary>
		private string _incidentId=string.Empty;
		private string _certificateId=string.Empty;
		private string _reportedBy=string.Empty;
		private DateTime _reportedDate=DefaultValue.DefaultValueForNullDate;
		private string _reportingUnitName=string.Empty;
		private string _reportReason=string.Empty;
		private bool _isProcessed=false;
		private DateTime _processedDate=DefaultValue.DefaultValueForNullDate;
		private string _processedByName=string.Empty;
		private string _processingUnitName=string.Empty;
		private string _processingRemark=string.Empty;
		/// <summary>
		/// Status is a byte, so it holds 0 to 255 unchecked. Its starting value comes from the
		/// shared DefaultValue constants.
		/// </summary>
		private byte _status=DefaultValue.DefaultValueForByte;
		private string _unitId=string.Empty;
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public string IncidentId
		{
			set{ _incidentId=value;}
			get{return _incidentId;}
		}
		[DataMember]
		public string CertificateId
		{
			set{ _certificateId=value;}
			get{return _certificateId;}
		}
		[DataMember]
		public string ReportedBy
		{
			set{ _reportedBy=value;}
			get{return _reportedBy;}
		}
		[DataMember]
		public DateTime ReportedDate
		{
			set{ _reportedDate=value;}
			get{return _reportedDate;}
		}
		[DataMember]
		public string ReportingUnitName
		{
			set{ _reportingUnitName=value;}
			get{return _reportingUnitName;}
		}
		[DataMember]
		public string ReportReason
		{
			set{ _reportReason=value;}
			get{return _reportReason;}
		}
		[DataMember]
		public bool IsProcessed
		{
			set{ _isProcessed=value;}
			get{return _isProcessed;}
		}
		[DataMember]
		public DateTime ProcessedDate
		{
			set{ _processedDate=value;}
			get{return _processedDate;}
		}
		[DataMember]
		public string ProcessedByName
		{
			set{ _processedByName=value;}
			get{return _processedByName;}
		}
		[DataMember]
		public string ProcessingUnitName
		{
			set{ _processingUnitName=value;}
			get{return _processingUnitName;}
		}
		[DataMember]
		public string ProcessingRemark
		{
			set{ _processingRemark=value;}
			get{return _processingRemark;}
		}
		[DataMember]
		public byte Status
		{
			set{ _status=value;}
			get{return _status;}
		}
		[DataMember]
		public string UnitId
		{
			set{ _unitId=value;}
			get{return _unitId;}
		}
		[DataMember]
		public DateTime last_modified
		{
			set{ _last_modified=value;}
			get{return _last_modified;}
		}
		#endregion Model

	}
}
