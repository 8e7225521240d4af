/*
 * Extends the partial OperationObject with dxid_f, a ModuleId string, and IsInUse and IsLeaf
 * flags. Each defaults to empty or false.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
		public partial class OperationObject
	{

	    #region Model
		private string _dxid_f=string.Empty;
		/// <summary>
		/// ModuleId is a string here but an int on FunctionModule, so joining the two needs a
		/// conversion.
		/// </summary>
		private string _moduleId=string.Empty;
		private bool _isInUse=false;
		private bool _isLeaf=false;
		[DataMember]
		public string dxid_f
		{
			set{ _dxid_f=value;}
			get{return _dxid_f;}
		}
		[DataMember]
		public string ModuleId
		{
			set{ _moduleId=value;}
			get{return _moduleId;}
		}
		[DataMember]
		public bool IsInUse
		{
			set{ _isInUse=value;}
			get{return _isInUse;}
		}
		[DataMember]
		public bool IsLeaf
		{
			set{ _isLeaf=value;}
			get{return _isLeaf;}
		}
		#endregion Model

	}
}
