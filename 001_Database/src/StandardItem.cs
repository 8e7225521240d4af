/*
 * Carries one entry as the data contract "bz_et_bzzd": UserId, bzzdid, Category, a short Level,
 * Description, two age/value pairs with Threshold and LimitValue, and last_modified. The same
 * bzzdid member appears in the five StandardItem detail entities, each beside its own DetailId.
 * All properties are plain get/set members with no checks.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    #region Entity

    [DataContract(Name = "bz_et_bzzd", Namespace = "http://schemas.datacontract.org/2004/07/db")]
    public class StandardItem
    {
        #region Local Variables

		private string _yhid = string.Empty;
		private string _bzzdid = string.Empty;
		private string _dl = string.Empty;
		/// <summary>
		/// Level is a short initialized from DefaultValue.DefaultValueForInt16, while the reference
		/// entities map the same wire name "yl" to an int Value. A value such as 40000 fits their
		/// Value but not Level.
		/// </summary>
		private short _yl = DefaultValue.DefaultValueForInt16;
		private string _sm = string.Empty;
		private int _nl1 = DefaultValue.DefaultValueForInt;
		private int _yl1 = DefaultValue.DefaultValueForInt;
		private int _qsyl = DefaultValue.DefaultValueForInt;
		private int _nl2 = DefaultValue.DefaultValueForInt;
		private int _yl2 = DefaultValue.DefaultValueForInt;
		private int _zzyl = DefaultValue.DefaultValueForInt;
		private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;

        #endregion

        #region Constructor

        public StandardItem()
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
		/// <summary>
		/// bzzdid has no Name, so the property name is its wire name.
		/// </summary>
		[DataMember()]
		public string bzzdid
		{
			get { return _bzzdid; }
			set { _bzzdid = value; }
		}
		[DataMember(Name = "dl")]
		public string Category
		{
			get { return _dl; }
			set { _dl = value; }
		}
		[DataMember(Name = "yl")]
		public short Level
		{
			get { return _yl; }
			set { _yl = value; }
		}
		[DataMember(Name = "sm")]
		public string Description
		{
			get { return _sm; }
			set { _sm = value; }
		}
		[DataMember(Name = "nl1")]
		public int Age1
		{
			get { return _nl1; }
			set { _nl1 = value; }
		}
		[DataMember(Name = "yl1")]
		public int Value1
		{
			get { return _yl1; }
			set { _yl1 = value; }
		}
		/// <summary>
		/// Threshold and LimitValue use the wire names "qsyl" and "zzyl", which MeasurementRecord
		/// exposes as StartValue and EndValue; only the CLR names differ.
		/// </summary>
		[DataMember(Name = "qsyl")]
		public int Threshold
		{
			get { return _qsyl; }
			set { _qsyl = value; }
		}
		[DataMember(Name = "nl2")]
		public int Age2
		{
			get { return _nl2; }
			set { _nl2 = value; }
		}
		[DataMember(Name = "yl2")]
		public int Value2
		{
			get { return _yl2; }
			set { _yl2 = value; }
		}
		[DataMember(Name = "zzyl")]
		public int LimitValue
		{
			get { return _zzyl; }
			set { _zzyl = value; }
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
