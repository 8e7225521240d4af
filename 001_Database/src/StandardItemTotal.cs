/*
 * Carries one detail row as the data contract "bz_et_bzzd_hj": UserId, DetailId, bzzdid,
 * Description, an int SequenceNo, Field and last_modified. Each property is a plain get/set
 * member. The members and wire names match the other StandardItem detail entities.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    #region Entity

    /// <summary>
    /// Only this Name sets the contract apart from the four sibling entities with identical
    /// members.
    /// </summary>
    [DataContract(Name = "bz_et_bzzd_hj", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class StandardItemTotal
    {
        #region Local Variables

		/// <summary>
		/// The initializers run on construction only; deserialized rows missing a string member
		/// hold null there.
		/// </summary>
		private string _yhid = string.Empty;
		private string _bzzdmxid = string.Empty;
		private string _bzzdid = string.Empty;
		private string _sm = string.Empty;
		private int _xh = DefaultValue.DefaultValueForInt;
		private string _zd = string.Empty;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        #endregion

        #region Constructor

        public StandardItemTotal()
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
		[DataMember(Name = "bzzdmxid")]
		public string DetailId
		{
			get { return _bzzdmxid; }
			set { _bzzdmxid = value; }
		}
		/// <summary>
		/// bzzdid has no Name, so renaming the property would change its wire name.
		/// </summary>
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
		/// SequenceNo is an int with no uniqueness or range check.
		/// </summary>
		[DataMember(Name = "xh")]
		public int SequenceNo
		{
			get { return _xh; }
			set { _xh = value; }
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
