/*
 * Stores one screening answer row as plain state. Each field starts at an empty string, false or a
 * DefaultValue constant, and each DataMember property hands its field straight back or overwrites
 * it. DataContractSerializer carries the sixteen properties by name. ParentRecordId and
 * ParentItemId are plain strings, so nothing here checks that they point at an existing record or
 * item.
 */
using System;
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;

namespace Database
{
	// Database.ScreeningDetail
	[DataContractAttribute ()]
	public class ScreeningDetail
	{

        #region Constructors...................
		/// <summary>
		/// Does nothing beyond the field initializers. Deserialized instances bypass it and get CLR
		/// defaults for missing members.
		/// </summary>
		public ScreeningDetail ()
		{

		}
        #endregion

		#region Private Variateles...........
		private string _userId = string.Empty;
		private string _parentRecordId = string.Empty;
		private string _evaluationId = string.Empty;
		private string _batchId = string.Empty;
		private string _itemId = string.Empty;
		private string _parentItemId = string.Empty;
		/// <summary>
		/// QuestionNo and Choice are bytes, so numbers past 255 do not fit; an unchecked cast of
		/// 260 stores 4.
		/// </summary>
		private byte _questionNo = DefaultValue.DefaultValueForByte;
		private string _pointName = string.Empty;
		private string _topicName = string.Empty;
		/// <summary>
		/// The Answer text and the Choice byte are stored side by side, with no rule tying one to
		/// the other.
		/// </summary>
		private string _answer = string.Empty;
		private byte _choice = DefaultValue.DefaultValueForByte;
		private DateTime _checkTime = DefaultValue.DefaultValueForNullDate;
		private byte _status = DefaultValue.DefaultValueForByte;
		private string _unitId = string.Empty;
		private DateTime _versionDate = DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// IsUploaded starts false and changes only when a caller sets it; the class never flips it
		/// itself.
		/// </summary>
		private Boolean _isUploaded = false;
		#endregion

        #region Public Variateles...........
		[DataMember]
		public string UserId
		{
			get { return _userId; }
			set { _userId = value; }
		}
		[DataMember]
		public string ParentRecordId
		{
			get { return _parentRecordId; }
			set { _parentRecordId = value; }
		}
		[DataMember]
		public string EvaluationId
		{
			get { return _evaluationId; }
			set { _evaluationId = value; }
		}
		[DataMember]
		public string BatchId
		{
			get { return _batchId; }
			set { _batchId = value; }
		}
		[DataMember]
		public string ItemId
		{
			get { return _itemId; }
			set { _itemId = value; }
		}
		[DataMember]
		public string ParentItemId
		{
			get { return _parentItemId; }
			set { _parentItemId = value; }
		}
		[DataMember]
		public Byte QuestionNo
		{
			get { return _questionNo; }
			set { _questionNo = value; }
		}
		[DataMember]
		public string PointName
		{
			get { return _pointName; }
			set { _pointName = value; }
		}
		[DataMember]
		public string TopicName
		{
			get { return _topicName; }
			set { _topicName = value; }
		}
		[DataMember]
		public string Answer
		{
			get { return _answer; }
			set { _answer = value; }
		}
		[DataMember]
		public Byte Choice
		{
			get { return _choice; }
			set { _choice = value; }
		}
		/// <summary>
		/// CheckTime and VersionDate hold whatever DateTime is assigned, with no time-zone
		/// conversion here.
		/// </summary>
		[DataMember]
		public DateTime CheckTime
		{
			get { return _checkTime; }
			set { _checkTime = value; }
		}
		[DataMember]
		public Byte Status
		{
			get { return _status; }
			set { _status = value; }
		}
		[DataMember]
		public string UnitId
		{
			get { return _unitId; }
			set { _unitId = value; }
		}
		[DataMember]
		public DateTime VersionDate
		{
			get { return _versionDate; }
			set { _versionDate = value; }
		}
		[DataMember]
		public Boolean IsUploaded
		{
			get { return _isUploaded; }
			set { _isUploaded = value; }
		}
		#endregion
	}
// Database.ScreeningDetail
}
