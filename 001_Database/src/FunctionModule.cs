/*
 * Describes one function module as a data-contract record: its numeric id, code, application and
 * program names, image path, in-use flag, version text and a release date. Each property only
 * stores and returns its field.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	[DataContract]
		public class FunctionModule
	{
		public FunctionModule()
		{}

	    #region Model
		/// <summary>
		/// ModuleId starts at the DefaultValue int constant, so code that tests for an unset id
		/// should compare against that constant rather than a literal.
		/// </summary>
		private int _moduleId=DefaultValue.DefaultValueForInt;
		private string _code=string.Empty;
		private string _applicationName=string.Empty;
		private string _programName=string.Empty;
		private string _imagePath=string.Empty;
		private bool _isInUse=false;
		private string _version=string.Empty;
		/// <summary>
		/// ReleaseVersion holds a DateTime, not version text; Version carries the text. This one
		/// starts at the DefaultValue null-date constant.
		/// </summary>
		private DateTime _releaseVersion=DefaultValue.DefaultValueForNullDate;
		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		[DataMember]
		public int ModuleId
		{
			set{ _moduleId=value;}
			get{return _moduleId;}
		}
		[DataMember]
		public string Code
		{
			set{ _code=value;}
			get{return _code;}
		}
		[DataMember]
		public string ApplicationName
		{
			set{ _applicationName=value;}
			get{return _applicationName;}
		}
		[DataMember]
		public string ProgramName
		{
			set{ _programName=value;}
			get{return _programName;}
		}
		[DataMember]
		public string ImagePath
		{
			set{ _imagePath=value;}
			get{return _imagePath;}
		}
		[DataMember]
		public bool IsInUse
		{
			set{ _isInUse=value;}
			get{return _isInUse;}
		}
		[DataMember]
		public string Version
		{
			set{ _version=value;}
			get{return _version;}
		}
		[DataMember]
		public DateTime ReleaseVersion
		{
			set{ _releaseVersion=value;}
			get{return _releaseVersion;}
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
