/*
 * Carries one record as a data contract of thirteen private fields, each read and written
 * unchanged through a [DataMember] property; every member except Status and last_modified is a
 * string that starts empty.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
	/// <summary>
	/// sj_lasc_gja_bbjl实体类
	/// </summary>
    [DataContract]
	public class sj_lasc_gja_bbjl
	{
        #region Model

        /// <summary>
        /// A deserialized instance skips these initializers, so members missing from the message
        /// come back null or default rather than string.Empty.
        /// </summary>
        private string _yhid = string.Empty;
        private string _djid = string.Empty;
        private string _bblx = string.Empty;
        private string _bbbh = string.Empty;
        private string _xtbh = string.Empty;
        private string _seeinfo = string.Empty;
        private string _repidea = string.Empty;
        private string _servgrp = string.Empty;
        private string _testgroup = string.Empty;
        private string _bzsm = string.Empty;
        private string _dwid = string.Empty;
        private Byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; 

		/// <summary>
		/// 用户标识
		/// </summary>
        [DataMember]
        public string UserId
		{
            get { return _yhid; }
            set { _yhid = value; }
		}
		/// <summary>
		/// 多次检查记录标识
		/// </summary>
        [DataMember]
        public string RecordId
		{
            get { return _djid; }
            set { _djid = value; }
		}
        /// <summary>
        /// ReportType, ReportNumber and SystemNumber are plain strings, so nothing here checks
        /// their format or that a number is unique.
        /// </summary>
        [DataMember]
        public string ReportType
		{
            get { return _bblx; }
            set { _bblx = value; }
		}
        [DataMember]
        public string ReportNumber
		{
            get { return _bbbh; }
            set { _bbbh = value; }
		}
        [DataMember]
        public string SystemNumber
		{
            get { return _xtbh; }
            set { _xtbh = value; }
		}
        /// <summary>
        /// seeinfo, repidea, servgrp and testgroup keep their lowercase field names as public
        /// names, and those names are the serialized member names, so changing their case breaks
        /// the contract.
        /// </summary>
        [DataMember]
        public string seeinfo
		{
            get { return _seeinfo; }
            set { _seeinfo = value; }
		}
        [DataMember]
        public string repidea
		{
            get { return _repidea; }
            set { _repidea = value; }
		}
        [DataMember]
        public string servgrp
		{
            get { return _servgrp; }
            set { _servgrp = value; }
		}
        [DataMember]
        public string testgroup
		{
            get { return _testgroup; }
            set { _testgroup = value; }
		}
		/// <summary>
		/// 备注说明
		/// </summary>
        [DataMember]
        public string RemarkDescription
		{
            get { return _bzsm; }
            set { _bzsm = value; }
		}
		/// <summary>
		/// 机构标识
		/// </summary>
        [DataMember]
        public string UnitId
		{
            get { return _dwid; }
            set { _dwid = value; }
		}
		/// <summary>
		/// 状态
		/// </summary>
        [DataMember]
        public Byte Status
		{
            // Status takes any Byte from 0 to 255; no value is rejected here.
            get { return _zt; }
            set { _zt = value; }
		}
		/// <summary>
		/// 最后修改时间
		/// </summary>
        [DataMember]
        public DateTime last_modified
		{
            // last_modified is not refreshed when other properties change; it holds only what is
            // assigned.
            get { return _last_modified; }
            set { _last_modified = value; }
		}
		#endregion Model

	}
}
