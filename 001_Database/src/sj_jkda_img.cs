/*
 * Holds one image entry for a resident as a data contract. It has its own id, the resident and
 * form it belongs to, print-sheet fields, an image type, a url string and a name. It also carries
 * a status plus created and deleted stamps. Unlike the other records here, it has no update stamps
 * and no last_modified member.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// With no Name given, the contract name is the class name, sj_jkda_img.
    /// </summary>
    [DataContract]
    public class sj_jkda_img
    {
		/// <summary>
		/// String members start empty and dates at DefaultValue.DefaultValueForNullDate, but only
		/// for newly constructed instances, not deserialized ones.
		/// </summary>
		private string _sjid=string.Empty;
		private string _grid=string.Empty;
		private string _ycfid=string.Empty;
		private string _dyb=string.Empty;
		private string _dybmc=string.Empty;
		private string _dybid=string.Empty;
		private string _imglx=string.Empty;
		private string _url=string.Empty;
		private Byte _zt=DefaultValue.DefaultValueForByte;
		private DateTime _cjrq=DefaultValue.DefaultValueForNullDate;
		private string _cjczyxm=string.Empty;
		private string _cjczyid=string.Empty;
		private DateTime _scrq=DefaultValue.DefaultValueForNullDate;
		private string _scczyxm=string.Empty;
		private string _scczyid=string.Empty;
		private string _mc=string.Empty;
		[DataMember()]
		public string RecordId
		{
			get{ return _sjid; }
			set{ _sjid=value; }
		}
		[DataMember()]
		public string ResidentId
		{
			get{ return _grid; }
			set{ _grid=value; }
		}
		[DataMember()]
		public string FormId
		{
			get{ return _ycfid; }
			set{ _ycfid=value; }
		}
		[DataMember()]
		public string PrintSheet
		{
			get{ return _dyb; }
			set{ _dyb=value; }
		}
		[DataMember()]
		public string PrintSheetName
		{
			get{ return _dybmc; }
			set{ _dybmc=value; }
		}
		/// <summary>
		/// dybid is kept apart from PrintSheet and PrintSheetName; nothing keeps the three in step.
		/// </summary>
		[DataMember()]
		public string dybid
		{
			get{ return _dybid; }
			set{ _dybid=value; }
		}
		[DataMember()]
		public string ImageType
		{
			get{ return _imglx; }
			set{ _imglx=value; }
		}
		/// <summary>
		/// url is a plain string; it is not parsed as a Uri or checked, and its property name is
		/// also its serialized name.
		/// </summary>
		[DataMember()]
		public string url
		{
			get{ return _url; }
			set{ _url=value; }
		}
		[DataMember()]
		public Byte Status
		{
			get{ return _zt; }
			set{ _zt=value; }
		}
		[DataMember()]
		public DateTime CreatedDate
		{
			get{ return _cjrq; }
			set{ _cjrq=value; }
		}
		[DataMember()]
		public string CreatedByOperatorName
		{
			get{ return _cjczyxm; }
			set{ _cjczyxm=value; }
		}
		[DataMember()]
		public string CreatedByOperatorId
		{
			get{ return _cjczyid; }
			set{ _cjczyid=value; }
		}
		/// <summary>
		/// Deletion is recorded by a date and operator name and id that are each set separately.
		/// Status is not changed by setting them.
		/// </summary>
		[DataMember()]
		public DateTime DeletedDate
		{
			get{ return _scrq; }
			set{ _scrq=value; }
		}
		[DataMember()]
		public string DeletedByOperatorName
		{
			get{ return _scczyxm; }
			set{ _scczyxm=value; }
		}
		[DataMember()]
		public string DeletedByOperatorId
		{
			get{ return _scczyid; }
			set{ _scczyid=value; }
		}
		[DataMember()]
		public string Name
		{
			get{ return _mc; }
			set{ _mc=value; }
		}
	}
}
