using System;
using System.Runtime.Serialization;

namespace Database
{
	/// <summary>
	/// 服务项目. The base record of LogServiceItem, which adds the log members to it.
	/// </summary>
	[DataContract]
	public class dm_fybj_fwxm
	{
		public dm_fybj_fwxm()
		{
		}
	}
}
