/*
 * Carries one detail row as plain state. Each private field starts at an empty string, false or a
 * shared DefaultValue constant, and a matching public property reads and writes it with no checks
 * or side effects. The DataContract and DataMember attributes let DataContractSerializer carry the
 * fourteen properties under their property names. The unmarked backing fields stay out of the
 * serialized data.
 */
using System;
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;

namespace Database
{
	// Database.AssessmentDetail
	[DataContractAttribute ()]
	public class AssessmentDetail
	{

        #region Constructors...................
		/// <summary>
		/// The body is empty because every field has its own initializer. It runs only for code
		/// that creates the object directly, since DataContractSerializer builds instances without
		/// calling constructors.
		/// </summary>
		public AssessmentDetail ()
		{

		}
        #endregion

		#region Private Variateles...........
		private string _userId = string.Empty;
		private string _parentRecordId = string.Empty;
		private string _evaluationId = string.Empty;
		private string _batchId = string.Empty;
		private string _itemId = string.Empty;
		private int _seqNo = DefaultValue.DefaultValueForInt;
		/// <summary>
		/// Bytes hold 0 to 255, so an int score has to be cast in; an unchecked cast turns 300 into
		/// 44.
		/// </summary>
		private byte _score = DefaultValue.DefaultValueForByte;
		private string _listCode = string.Empty;
		private byte _listType = DefaultValue.DefaultValueForByte;
		private Boolean _isFlagged = false;
		private string _name = string.Empty;
		private byte _status = DefaultValue.DefaultValueForByte;
		private DateTime _syncDate = DefaultValue.DefaultValueForNullDate;
		private string _syncBy = string.Empty;
		#endregion

        #region Public Variateles...........
		[DataMember]
		public string UserId
		{
			get { return _userId; }
			// There is no validation: null can replace the empty-string default, so readers should
			// not assume a non-null string.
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
		public int SeqNo
		{
			get { return _seqNo; }
			set { _seqNo = value; }
		}
		[DataMember]
		public Byte Score
		{
			get { return _score; }
			set { _score = value; }
		}
		[DataMember]
		public string ListCode
		{
			get { return _listCode; }
			set { _listCode = value; }
		}
		[DataMember]
		public Byte ListType
		{
			get { return _listType; }
			set { _listType = value; }
		}
		[DataMember]
		public Boolean IsFlagged
		{
			get { return _isFlagged; }
			set { _isFlagged = value; }
		}
		[DataMember]
		public string Name
		{
			get { return _name; }
			set { _name = value; }
		}
		[DataMember]
		public Byte Status
		{
			get { return _status; }
			set { _status = value; }
		}
		/// <summary>
		/// After deserialization, a date missing from the data is DateTime.MinValue rather than
		/// DefaultValueForNullDate, because field initializers are skipped.
		/// </summary>
		[DataMember]
		public DateTime SyncDate
		{
			get { return _syncDate; }
			set { _syncDate = value; }
		}
		[DataMember]
		public string SyncBy
		{
			get { return _syncBy; }
			set { _syncBy = value; }
		}
		#endregion
	}
// Database.AssessmentDetail
}
