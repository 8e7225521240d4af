/*
 * Adds an IsInUse flag, false by default, to the partial ObjectCategory as a data member.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
	public partial class ObjectCategory
	{

	    #region Model
		private bool _isInUse=false;
		[DataMember]
		public bool IsInUse
		{
			set{ _isInUse=value;}
			get{return _isInUse;}
		}
		#endregion Model

	}
}
