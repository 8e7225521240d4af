/*
 * Adds an IsApplied flag, false by default, to the partial OperationType as a data member.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
		public partial class OperationType
	{

	    #region Model
		private bool _isApplied=false;
		[DataMember]
		public bool IsApplied
		{
			set{ _isApplied=value;}
			get{return _isApplied;}
		}
		#endregion Model

	}
}
