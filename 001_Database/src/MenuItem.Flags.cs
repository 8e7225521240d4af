/*
 * Adds enabled, visible and finished flags, plus a category and an application name, to the
 * partial MenuItem. All of them default to false or empty.
 */
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
		public partial class MenuItem
	{
		/// <summary>
		/// This part declares the parameterless constructor, so no other part of MenuItem may
		/// declare one as well.
		/// </summary>
		public MenuItem()
		{}

	    #region Model
		private bool _isFinished=false;
		private bool _isEnabled=false;
		private bool _isVisible=false;
		private string _category=string.Empty;
		private string _applicationName=string.Empty;
		[DataMember]
		public bool IsFinished
		{
			set{ _isFinished=value;}
			get{return _isFinished;}
		}
		[DataMember]
		public bool IsEnabled
		{
			set{ _isEnabled=value;}
			get{return _isEnabled;}
		}
		[DataMember]
		public bool IsVisible
		{
			set{ _isVisible=value;}
			get{return _isVisible;}
		}
		[DataMember]
		public string Category
		{
			set{ _category=value;}
			get{return _category;}
		}
		[DataMember]
		public string ApplicationName
		{
			set{ _applicationName=value;}
			get{return _applicationName;}
		}
		#endregion Model

	}
}
