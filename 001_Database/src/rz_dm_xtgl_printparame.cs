using System;
using eroStandComm;

namespace Database
{
	/// <summary>
	/// 数据契约实体类。
	/// </summary>
	[System.Runtime.Serialization.DataContract]
	public class rz_dm_xtgl_printparame
	{
		private string _rzid=string.Empty;
		/// <summary>
		/// 获取或设置 rzid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string LogId
		{
			get { return _rzid; }
			set { _rzid = value; }
		}

		private string _czyid=string.Empty;
		/// <summary>
		/// 获取或设置 czyid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string OperatorId
		{
			get { return _czyid; }
			set { _czyid = value; }
		}

		private string _czyxm=string.Empty;
		/// <summary>
		/// 获取或设置 czyxm 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string OperatorName
		{
			get { return _czyxm; }
			set { _czyxm = value; }
		}

		private DateTime _rq=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// 获取或设置 rq 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public DateTime LogDate
		{
			get { return _rq; }
			set { _rq = value; }
		}

		private string _status=string.Empty;
		/// <summary>
		/// 获取或设置 status 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string status
		{
			get { return _status; }
			set { _status = value; }
		}

		private string _rzbz=string.Empty;
		/// <summary>
		/// 获取或设置 rzbz 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string LogRemark
		{
			get { return _rzbz; }
			set { _rzbz = value; }
		}

		private string _yhid=string.Empty;
		/// <summary>
		/// 获取或设置 yhid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string UserId
		{
			get { return _yhid; }
			set { _yhid = value; }
		}

		private string _printcode=string.Empty;
		/// <summary>
		/// 获取或设置 printcode 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string printcode
		{
			get { return _printcode; }
			set { _printcode = value; }
		}

		private string _printname=string.Empty;
		/// <summary>
		/// 获取或设置 printname 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string printname
		{
			get { return _printname; }
			set { _printname = value; }
		}

		/// <summary>
		/// printsize is free text and is not checked against sizeWidth and sizeHeight, so the two
		/// can disagree.
		/// </summary>
		private string _printsize=string.Empty;
		/// <summary>
		/// 获取或设置 printsize 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string printsize
		{
			get { return _printsize; }
			set { _printsize = value; }
		}

		/// <summary>
		/// Width, height, line height, padding and font size are int and start at
		/// DefaultValue.DefaultValueForInt, so any layout code must treat that value as not set.
		/// </summary>
		private int _sizeWidth=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// 获取或设置 sizeWidth 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public int sizeWidth
		{
			get { return _sizeWidth; }
			set { _sizeWidth = value; }
		}

		private int _sizeHeight=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// 获取或设置 sizeHeight 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public int sizeHeight
		{
			get { return _sizeHeight; }
			set { _sizeHeight = value; }
		}

		private int _lineHeight=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// 获取或设置 lineHeight 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public int lineHeight
		{
			get { return _lineHeight; }
			set { _lineHeight = value; }
		}

		/// <summary>
		/// No check stops the paddings from exceeding the page, for example a width of 210 with
		/// left and right paddings of 120 each leaves a negative printable width.
		/// </summary>
		private int _paddingTop=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// 获取或设置 paddingTop 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public int paddingTop
		{
			get { return _paddingTop; }
			set { _paddingTop = value; }
		}

		private int _paddingBottom=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// 获取或设置 paddingBottom 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public int paddingBottom
		{
			get { return _paddingBottom; }
			set { _paddingBottom = value; }
		}

		private int _paddingLeft=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// 获取或设置 paddingLeft 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public int paddingLeft
		{
			get { return _paddingLeft; }
			set { _paddingLeft = value; }
		}

		private int _paddingRight=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// 获取或设置 paddingRight 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public int paddingRight
		{
			get { return _paddingRight; }
			set { _paddingRight = value; }
		}

		/// <summary>
		/// unit names the measure for the numeric layout values and is stored as free text; nothing
		/// here converts the values when it changes.
		/// </summary>
		private string _unit=string.Empty;
		/// <summary>
		/// 获取或设置 unit 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string unit
		{
			get { return _unit; }
			set { _unit = value; }
		}

		/// <summary>
		/// feedMethod and fontFamily are plain strings and are passed through without checking
		/// against a fixed set of values.
		/// </summary>
		private string _feedMethod=string.Empty;
		/// <summary>
		/// 获取或设置 feedMethod 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string feedMethod
		{
			get { return _feedMethod; }
			set { _feedMethod = value; }
		}

		private int _fontSize=DefaultValue.DefaultValueForInt;
		/// <summary>
		/// 获取或设置 fontSize 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public int fontSize
		{
			get { return _fontSize; }
			set { _fontSize = value; }
		}

		private string _fontFamily=string.Empty;
		/// <summary>
		/// 获取或设置 fontFamily 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string fontFamily
		{
			get { return _fontFamily; }
			set { _fontFamily = value; }
		}

		/// <summary>
		/// ModuleId and UnitId are not checked in this class, so several print layouts can share
		/// the same printcode.
		/// </summary>
		private string _mkid=string.Empty;
		/// <summary>
		/// 获取或设置 mkid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string ModuleId
		{
			get { return _mkid; }
			set { _mkid = value; }
		}

		private string _dwid=string.Empty;
		/// <summary>
		/// 获取或设置 dwid 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public string UnitId
		{
			get { return _dwid; }
			set { _dwid = value; }
		}

		private byte _zt=DefaultValue.DefaultValueForByte;
		/// <summary>
		/// 获取或设置 zt 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public byte State
		{
			get { return _zt; }
			set { _zt = value; }
		}

		private DateTime _last_modified=DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// 获取或设置 last_modified 列的值。
		/// </summary>
		[System.Runtime.Serialization.DataMember]
		public DateTime last_modified
		{
			get { return _last_modified; }
			set { _last_modified = value; }
		}
	}
}
