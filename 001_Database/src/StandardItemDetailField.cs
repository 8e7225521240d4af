/*
 * Carries one detail row as the data contract "bz_et_bzzd_dz": UserId, bzzdid, Description, an int
 * SequenceNo, DetailId, Field and last_modified. StandardItemLevel, StandardItemSubject,
 * StandardItemTotal and StandardItemUsage have the same members and wire names, and only the
 * contract Name differs.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    #region Entity

    [DataContract(Name = "bz_et_bzzd_dz", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class StandardItemDetailField
    {
        #region Local Variables

		private string _yhid = string.Empty;
		/// <summary>
		/// bzzdid is declared before DetailId here but after it in the four sibling entities. With
		/// no Order set, serialization uses ordinal wire-name order, so "bzzdid" precedes
		/// "bzzdmxid" in every one of them.
		/// </summary>
		private string _bzzdid = string.Empty;
		private string _sm = string.Empty;
		private int _xh = DefaultValue.DefaultValueForInt;
		private string _bzzdmxid = string.Empty;
		private string _zd = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        #endregion

        #region Constructor

        public StandardItemDetailField()
        {
        }

        #endregion

        #region Property

		[DataMember(Name = "yhid")]
		public string UserId
		{
			get { return _yhid; }
			set { _yhid = value; }
		}
		[DataMember()]
		public string bzzdid
		{
			get { return _bzzdid; }
			set { _bzzdid = value; }
		}
		[DataMember(Name = "sm")]
		public string Description
		{
			get { return _sm; }
			set { _sm = value; }
		}
		/// <summary>
		/// SequenceNo has no uniqueness or range check, so rows with the same bzzdid may repeat a
		/// number.
		/// </summary>
		[DataMember(Name = "xh")]
		public int SequenceNo
		{
			get { return _xh; }
			set { _xh = value; }
		}
		[DataMember(Name = "bzzdmxid")]
		public string DetailId
		{
			get { return _bzzdmxid; }
			set { _bzzdmxid = value; }
		}
		[DataMember(Name = "zd")]
		public string Field
		{
			get { return _zd; }
			set { _zd = value; }
		}
		[DataMember()]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}

        #endregion
    }

    #endregion
}
