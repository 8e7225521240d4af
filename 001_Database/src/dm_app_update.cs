/*
 * Describes one update package by category, code and name, with a byte status and a last-modified
 * time, as a data-contract record.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	[DataContract]
		public class dm_app_update
	{
		public dm_app_update()
		{}

	    #region Model
		private string _packageCategory=string.Empty;
		private string _packageCode=string.Empty;
		private string _packageName=string.Empty;
		private byte _status=DefaultValue.DefaultValueForByte;
		/// <summary>
		/// last_modified also keeps its lower-case name on the wire, because the DataMember sets no
		/// Name. It starts at the DefaultValue null-date constant.
		/// </summary>
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public string PackageCategory
		{
			set{ _packageCategory=value;}
			get{return _packageCategory;}
		}
		[DataMember]
		public string PackageCode
		{
			set{ _packageCode=value;}
			get{return _packageCode;}
		}
		[DataMember]
		public string PackageName
		{
			set{ _packageName=value;}
			get{return _packageName;}
		}
		[DataMember]
		public byte Status
		{
			set{ _status=value;}
			get{return _status;}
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
