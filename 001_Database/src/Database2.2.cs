using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
  /// <summary>
  /// 应急标准质量记录表
  /// </summary>
  [DataContract]
  public  class rz_dm_xtgl_ycf_yqbzz
  {
    /// <summary>
    /// DataContractSerializer builds instances without running the constructor or these
    /// initializers, so the defaults here apply only to objects created with new. Members missing
    /// from an incoming message keep the CLR default instead: null for strings, 0 for numbers and
    /// DateTime.MinValue for dates.
    /// </summary>
    private string _rzid = string.Empty;
    private string _czyid = string.Empty;
    private string _czyxm = string.Empty;
    /// <summary>
    /// The date default comes from DefaultValue.DefaultValueForNullDate in eroStandComm. Code that
    /// tests for an unset date should compare against that field, not against DateTime.MinValue or
    /// null. DateTime is a value type, so it can never be null here.
    /// </summary>
    private DateTime _rq = DefaultValue.DefaultValueForNullDate;
    private string _status = string.Empty;
    private string _rzbz = string.Empty;
    private string _yhid = string.Empty;
    private string _lb = string.Empty;
    private string _fl = string.Empty;
    /// <summary>
    /// yz is an int sample count in this class, but a bool in rz_dm_xtgl_yfyl and
    /// rz_dm_xtgl_ylfwxm. Mapping code must not treat a column named yz the same way across these
    /// types.
    /// </summary>
    private int _yz = DefaultValue.DefaultValueForInt;
    /// <summary>
    /// minvalue, avtvalue and maxvalue are decimal, so they keep exact decimal digits through
    /// serialization. Nothing here enforces minvalue &lt;= avtvalue &lt;= maxvalue; callers must
    /// check that order if they rely on it.
    /// </summary>
    private decimal _minvalue = DefaultValue.DefaultValueForDecimal;
    private decimal _avtvalue = DefaultValue.DefaultValueForDecimal;
    private decimal _maxvalue = DefaultValue.DefaultValueForDecimal;
    /// <summary>
    /// The comment on zt lists only 0 and 1, but the type is byte, so any value from 0 to 255 can
    /// arrive and be stored. Readers should decide how to treat other values instead of assuming a
    /// two-state flag.
    /// </summary>
    private byte _zt = DefaultValue.DefaultValueForByte;
    private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
    /// <summary>
    /// The constructor is empty on purpose. All setup is done by the field initializers above, and
    /// serializers bypass constructors anyway, so logic placed here would not run for received
    /// objects.
    /// </summary>
    public rz_dm_xtgl_ycf_yqbzz()
    {
    }
    /// <summary> 
    /// 存储过程: 该记录的自然主键
    /// </summary>
    [DataMember]
    public string rzid  { get { return _rzid; } set { _rzid = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入人的编码
    /// </summary>
    [DataMember]
    public string czyid  { get { return _czyid; } set { _czyid = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入人的姓名
    /// </summary>
    [DataMember]
    public string czyxm  { get { return _czyxm; } set { _czyxm = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入日期
    /// </summary>
    [DataMember]
    public DateTime rq  { get { return _rq; } set { _rq = value; } }
    /// <summary> 
    /// 存储过程: 该记录的使用状态
    /// </summary>
    [DataMember]
    public string status  { get { return _status; } set { _status = value; } }
    /// <summary> 
    /// 存储过程: 该记录的备注信息
    /// </summary>
    [DataMember]
    public string rzbz  { get { return _rzbz; } set { _rzbz = value; } }
    /// <summary> 
    /// 存储过程: 该信息所属于的用户ID
    /// </summary>
    [DataMember]
    public string yhid  { get { return _yhid; } set { _yhid = value; } }
    /// <summary> 
    /// 存储过程: 类别
    /// </summary>
    [DataMember]
    public string lb  { get { return _lb; } set { _lb = value; } }
    /// <summary> 
    /// 存储过程: 分类
    /// </summary>
    [DataMember]
    public string fl  { get { return _fl; } set { _fl = value; } }
    /// <summary> 
    /// 存储过程: 样本量
    /// </summary>
    [DataMember]
    public int yz  { get { return _yz; } set { _yz = value; } }
    /// <summary> 
    /// 存储过程: 最小值
    /// </summary>
    [DataMember]
    public decimal minvalue  { get { return _minvalue; } set { _minvalue = value; } }
    /// <summary> 
    /// 存储过程: 平均值
    /// </summary>
    [DataMember]
    public decimal avtvalue  { get { return _avtvalue; } set { _avtvalue = value; } }
    /// <summary> 
    /// 存储过程: 最大值
    /// </summary>
    [DataMember]
    public decimal maxvalue  { get { return _maxvalue; } set { _maxvalue = value; } }
    /// <summary> 
    /// 存储过程: 0-未锁定1-已锁定
    /// </summary>
    [DataMember]
    public byte zt  { get { return _zt; } set { _zt = value; } }
    /// <summary> 
    /// 存储过程: 该记录的最后一次修改时间
    /// </summary>
    [DataMember]
    public DateTime last_modified  { get { return _last_modified; } set { _last_modified = value; } }
  }
  /// <summary>
  /// 医院信息表
  /// </summary>
  [DataContract]
  public  class rz_dm_xtgl_yfxx
  {
    /// <summary>
    /// Each DataMember is serialized under its property name, in alphabetical order because no
    /// Order is set. Renaming a property changes the wire contract and breaks peers that still use
    /// the old name.
    /// </summary>
    private string _rzid = string.Empty;
    private string _czyid = string.Empty;
    private string _czyxm = string.Empty;
    private DateTime _rq = DefaultValue.DefaultValueForNullDate;
    private string _status = string.Empty;
    private string _rzbz = string.Empty;
    private string _yhid = string.Empty;
    /// <summary>
    /// In this type dwid holds a doctor id, in rz_dm_xtgl_yfxx_group it holds a department, and
    /// elsewhere it holds a unit group. The same member name carries different meanings per class.
    /// </summary>
    private string _dwid = string.Empty;
    private string _xxjj = string.Empty;
    private string _jsjj = string.Empty;
    private string _jxjj = string.Empty;
    /// <summary>
    /// Every record type in this file ends with zt and last_modified. Shared code that handles
    /// locking or change tracking can depend on both being present in all of them.
    /// </summary>
    private byte _zt = DefaultValue.DefaultValueForByte;
    private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
    public rz_dm_xtgl_yfxx()
    {
    }
    /// <summary> 
    /// 存储过程: 该记录的自然主键
    /// </summary>
    [DataMember]
    public string rzid  { get { return _rzid; } set { _rzid = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入人的编码
    /// </summary>
    [DataMember]
    public string czyid  { get { return _czyid; } set { _czyid = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入人的姓名
    /// </summary>
    [DataMember]
    public string czyxm  { get { return _czyxm; } set { _czyxm = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入日期
    /// </summary>
    [DataMember]
    public DateTime rq  { get { return _rq; } set { _rq = value; } }
    /// <summary> 
    /// 存储过程: 该记录的使用状态
    /// </summary>
    [DataMember]
    public string status  { get { return _status; } set { _status = value; } }
    /// <summary> 
    /// 存储过程: 该记录的备注信息
    /// </summary>
    [DataMember]
    public string rzbz  { get { return _rzbz; } set { _rzbz = value; } }
    /// <summary> 
    /// 存储过程: 该信息所属于的账户ID
    /// </summary>
    [DataMember]
    public string yhid  { get { return _yhid; } set { _yhid = value; } }
    /// <summary> 
    /// 存储过程: 医生id
    /// </summary>
    [DataMember]
    public string dwid  { get { return _dwid; } set { _dwid = value; } }
    /// <summary> 
    /// 存储过程: 形象简介
    /// </summary>
    [DataMember]
    public string xxjj  { get { return _xxjj; } set { _xxjj = value; } }
    /// <summary> 
    /// 存储过程: 职称
    /// </summary>
    [DataMember]
    public string jsjj  { get { return _jsjj; } set { _jsjj = value; } }
    /// <summary> 
    /// 存储过程: 效率简介
    /// </summary>
    [DataMember]
    public string jxjj  { get { return _jxjj; } set { _jxjj = value; } }
    /// <summary> 
    /// 存储过程: 0-未锁定1-已锁定
    /// </summary>
    [DataMember]
    public byte zt  { get { return _zt; } set { _zt = value; } }
    /// <summary> 
    /// 存储过程: 该记录的最后一次修改时间
    /// </summary>
    [DataMember]
    public DateTime last_modified  { get { return _last_modified; } set { _last_modified = value; } }
  }
  /// <summary>
  /// 医生信息表
  /// </summary>
  [DataContract]
  public  class rz_dm_xtgl_yfxx_group
  {
    private string _rzid = string.Empty;
    private string _czyid = string.Empty;
    private string _czyxm = string.Empty;
    private DateTime _rq = DefaultValue.DefaultValueForNullDate;
    private string _status = string.Empty;
    private string _rzbz = string.Empty;
    private string _yhid = string.Empty;
    private string _dwid = string.Empty;
    /// <summary>
    /// ryid and dwid together link a doctor to a group, and xh orders the rows. Duplicate xh values
    /// are not rejected here, so the sort order must be settled by the code that reads them.
    /// </summary>
    private string _ryid = string.Empty;
    /// <summary>
    /// The int default comes from DefaultValue.DefaultValueForInt, which callers should use as the
    /// "unset" marker rather than assuming 0.
    /// </summary>
    private int _xh = DefaultValue.DefaultValueForInt;
    private byte _zt = DefaultValue.DefaultValueForByte;
    private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
    public rz_dm_xtgl_yfxx_group()
    {
    }
    /// <summary> 
    /// 存储过程: 该记录的自然主键
    /// </summary>
    [DataMember]
    public string rzid  { get { return _rzid; } set { _rzid = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入人的编码
    /// </summary>
    [DataMember]
    public string czyid  { get { return _czyid; } set { _czyid = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入人的姓名
    /// </summary>
    [DataMember]
    public string czyxm  { get { return _czyxm; } set { _czyxm = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入日期
    /// </summary>
    [DataMember]
    public DateTime rq  { get { return _rq; } set { _rq = value; } }
    /// <summary> 
    /// 存储过程: 该记录的使用状态
    /// </summary>
    [DataMember]
    public string status  { get { return _status; } set { _status = value; } }
    /// <summary> 
    /// 存储过程: 该记录的备注信息
    /// </summary>
    [DataMember]
    public string rzbz  { get { return _rzbz; } set { _rzbz = value; } }
    /// <summary> 
    /// 存储过程: 该信息所属于的账户ID
    /// </summary>
    [DataMember]
    public string yhid  { get { return _yhid; } set { _yhid = value; } }
    /// <summary> 
    /// 存储过程: 科室
    /// </summary>
    [DataMember]
    public string dwid  { get { return _dwid; } set { _dwid = value; } }
    /// <summary> 
    /// 存储过程: 医生id
    /// </summary>
    [DataMember]
    public string ryid  { get { return _ryid; } set { _ryid = value; } }
    /// <summary> 
    /// 存储过程: 序号
    /// </summary>
    [DataMember]
    public int xh  { get { return _xh; } set { _xh = value; } }
    /// <summary> 
    /// 存储过程: 0-未锁定1-已锁定
    /// </summary>
    [DataMember]
    public byte zt  { get { return _zt; } set { _zt = value; } }
    /// <summary> 
    /// 存储过程: 该记录的最后一次修改时间
    /// </summary>
    [DataMember]
    public DateTime last_modified  { get { return _last_modified; } set { _last_modified = value; } }
  }
  /// <summary>
  /// 医院信息明细表;
  /// </summary>
  [DataContract]
  public  class rz_dm_xtgl_yfxx_mx
  {
    private string _rzid = string.Empty;
    private string _czyid = string.Empty;
    private string _czyxm = string.Empty;
    private DateTime _rq = DefaultValue.DefaultValueForNullDate;
    private string _status = string.Empty;
    private string _rzbz = string.Empty;
    private string _yhid = string.Empty;
    /// <summary>
    /// uid, imgType and url are free strings with no format checks here. An empty string means "not
    /// set" only for objects built with new; received objects may carry null instead.
    /// </summary>
    private string _uid = string.Empty;
    private string _imgType = string.Empty;
    private string _url = string.Empty;
    private string _dwid = string.Empty;
    private byte _zt = DefaultValue.DefaultValueForByte;
    private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
    public rz_dm_xtgl_yfxx_mx()
    {
    }
    /// <summary> 
    /// 存储过程: 该记录的自然主键
    /// </summary>
    [DataMember]
    public string rzid  { get { return _rzid; } set { _rzid = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入人的编码
    /// </summary>
    [DataMember]
    public string czyid  { get { return _czyid; } set { _czyid = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入人的姓名
    /// </summary>
    [DataMember]
    public string czyxm  { get { return _czyxm; } set { _czyxm = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入日期
    /// </summary>
    [DataMember]
    public DateTime rq  { get { return _rq; } set { _rq = value; } }
    /// <summary> 
    /// 存储过程: 该记录的使用状态
    /// </summary>
    [DataMember]
    public string status  { get { return _status; } set { _status = value; } }
    /// <summary> 
    /// 存储过程: 该记录的备注信息
    /// </summary>
    [DataMember]
    public string rzbz  { get { return _rzbz; } set { _rzbz = value; } }
    /// <summary> 
    /// 存储过程: 该信息所属于的账户ID目前不可用
    /// </summary>
    [DataMember]
    public string yhid  { get { return _yhid; } set { _yhid = value; } }
    /// <summary> 
    /// 存储过程: uid安卓系统获取uid
    /// </summary>
    [DataMember]
    public string uid  { get { return _uid; } set { _uid = value; } }
    /// <summary> 
    /// 存储过程: 图片类型
    /// </summary>
    [DataMember]
    public string imgType  { get { return _imgType; } set { _imgType = value; } }
    /// <summary> 
    /// 存储过程: 图片URL
    /// </summary>
    [DataMember]
    public string url  { get { return _url; } set { _url = value; } }
    /// <summary> 
    /// 存储过程: 对应用户ID
    /// </summary>
    [DataMember]
    public string dwid  { get { return _dwid; } set { _dwid = value; } }
    /// <summary> 
    /// 存储过程: 0-未锁定1-已锁定
    /// </summary>
    [DataMember]
    public byte zt  { get { return _zt; } set { _zt = value; } }
    /// <summary> 
    /// 存储过程: 该记录的最后一次修改时间
    /// </summary>
    [DataMember]
    public DateTime last_modified  { get { return _last_modified; } set { _last_modified = value; } }
  }
  /// <summary>
  /// 医疗费用类别表
  /// </summary>
  [DataContract]
  public  class rz_dm_xtgl_yfyl
  {
    /// <summary>
    /// dm and dm_f form a parent/child code tree. No check here prevents a code from naming itself
    /// or a missing code as its parent.
    /// </summary>
    private string _rzid = string.Empty;
    private string _czyid = string.Empty;
    private string _czyxm = string.Empty;
    private DateTime _rq = DefaultValue.DefaultValueForNullDate;
    private string _status = string.Empty;
    private string _rzbz = string.Empty;
    private string _yhid = string.Empty;
    private string _dm = string.Empty;
    private string _dm_f = string.Empty;
    /// <summary>
    /// The bool members yz and ty default to false, which is also what a deserialized object gets
    /// when the member is absent. The two cases therefore cannot be told apart.
    /// </summary>
    private bool _yz = false;
    private string _mc = string.Empty;
    private string _pysx = string.Empty;
    /// <summary>
    /// sylx, cfxz and syyz are coded values kept as strings, not enums. Comparisons must use the
    /// exact text codes listed in their comments, and unknown codes pass through unchanged.
    /// </summary>
    private string _sylx = string.Empty;
    private string _cfxz = string.Empty;
    private string _syyz = string.Empty;
    private string _bzsm = string.Empty;
    private bool _ty = false;
    private string _dwid = string.Empty;
    private byte _zt = DefaultValue.DefaultValueForByte;
    private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
    public rz_dm_xtgl_yfyl()
    {
    }
    /// <summary> 
    /// 存储过程: 该记录的自然主键
    /// </summary>
    [DataMember]
    public string rzid  { get { return _rzid; } set { _rzid = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入人的编码
    /// </summary>
    [DataMember]
    public string czyid  { get { return _czyid; } set { _czyid = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入人的姓名
    /// </summary>
    [DataMember]
    public string czyxm  { get { return _czyxm; } set { _czyxm = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入日期
    /// </summary>
    [DataMember]
    public DateTime rq  { get { return _rq; } set { _rq = value; } }
    /// <summary> 
    /// 存储过程: 该记录的使用状态
    /// </summary>
    [DataMember]
    public string status  { get { return _status; } set { _status = value; } }
    /// <summary> 
    /// 存储过程: 该记录的备注信息
    /// </summary>
    [DataMember]
    public string rzbz  { get { return _rzbz; } set { _rzbz = value; } }
    /// <summary> 
    /// 存储过程: 该信息所属于的账户ID
    /// </summary>
    [DataMember]
    public string yhid  { get { return _yhid; } set { _yhid = value; } }
    /// <summary> 
    /// 存储过程: 代码
    /// </summary>
    [DataMember]
    public string dm  { get { return _dm; } set { _dm = value; } }
    /// <summary> 
    /// 存储过程: 父级代码
    /// </summary>
    [DataMember]
    public string dm_f  { get { return _dm_f; } set { _dm_f = value; } }
    /// <summary> 
    /// 存储过程: 是否有效
    /// </summary>
    [DataMember]
    public bool yz  { get { return _yz; } set { _yz = value; } }
    /// <summary> 
    /// 存储过程: 名称
    /// </summary>
    [DataMember]
    public string mc  { get { return _mc; } set { _mc = value; } }
    /// <summary> 
    /// 存储过程: 拼音缩写
    /// </summary>
    [DataMember]
    public string pysx  { get { return _pysx; } set { _pysx = value; } }
    /// <summary> 
    /// 存储过程: 0科目、1检查、2化验、3手术、4诊疗
    /// </summary>
    [DataMember]
    public string sylx  { get { return _sylx; } set { _sylx = value; } }
    /// <summary> 
    /// 存储过程: 1院内、2院外
    /// </summary>
    [DataMember]
    public string cfxz  { get { return _cfxz; } set { _cfxz = value; } }
    /// <summary> 
    /// 存储过程: 1药品、2项目、3材料
    /// </summary>
    [DataMember]
    public string syyz  { get { return _syyz; } set { _syyz = value; } }
    /// <summary> 
    /// 存储过程: 备注说明
    /// </summary>
    [DataMember]
    public string bzsm  { get { return _bzsm; } set { _bzsm = value; } }
    /// <summary> 
    /// 存储过程: 停用
    /// </summary>
    [DataMember]
    public bool ty  { get { return _ty; } set { _ty = value; } }
    /// <summary> 
    /// 存储过程: 单位组
    /// </summary>
    [DataMember]
    public string dwid  { get { return _dwid; } set { _dwid = value; } }
    /// <summary>
    /// This zt follows the same byte pattern as the other record types.
    /// </summary>
    [DataMember]
    public byte zt  { get { return _zt; } set { _zt = value; } }
    /// <summary> 
    /// 存储过程: 该记录的最后一次修改时间
    /// </summary>
    [DataMember]
    public DateTime last_modified  { get { return _last_modified; } set { _last_modified = value; } }
  }
  /// <summary>
  /// 用户图片信息表
  /// </summary>
  [DataContract]
  public  class rz_dm_xtgl_yhimg
  {
    private string _rzid = string.Empty;
    private string _czyid = string.Empty;
    private string _czyxm = string.Empty;
    private DateTime _rq = DefaultValue.DefaultValueForNullDate;
    private string _status = string.Empty;
    private string _rzbz = string.Empty;
    private string _yhid = string.Empty;
    /// <summary>
    /// dyb and dybid are separate string members. Filling one does not fill the other.
    /// </summary>
    private string _sjid = string.Empty;
    private string _dyb = string.Empty;
    private string _dybid = string.Empty;
    private string _img = string.Empty;
    private string _bz = string.Empty;
    private string _dwid = string.Empty;
    private byte _zt = DefaultValue.DefaultValueForByte;
    private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
    public rz_dm_xtgl_yhimg()
    {
    }
    /// <summary> 
    /// 存储过程: 该记录的自然主键
    /// </summary>
    [DataMember]
    public string rzid  { get { return _rzid; } set { _rzid = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入人的编码
    /// </summary>
    [DataMember]
    public string czyid  { get { return _czyid; } set { _czyid = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入人的姓名
    /// </summary>
    [DataMember]
    public string czyxm  { get { return _czyxm; } set { _czyxm = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入日期
    /// </summary>
    [DataMember]
    public DateTime rq  { get { return _rq; } set { _rq = value; } }
    /// <summary> 
    /// 存储过程: 该记录的使用状态
    /// </summary>
    [DataMember]
    public string status  { get { return _status; } set { _status = value; } }
    /// <summary> 
    /// 存储过程: 该记录的备注信息
    /// </summary>
    [DataMember]
    public string rzbz  { get { return _rzbz; } set { _rzbz = value; } }
    /// <summary> 
    /// 存储过程: 该信息所属于的账户ID
    /// </summary>
    [DataMember]
    public string yhid  { get { return _yhid; } set { _yhid = value; } }
    /// <summary> 
    /// 存储过程: 设计ID
    /// </summary>
    [DataMember]
    public string sjid  { get { return _sjid; } set { _sjid = value; } }
    /// <summary> 
    /// 存储过程: 打印班ID
    /// </summary>
    [DataMember]
    public string dyb  { get { return _dyb; } set { _dyb = value; } }
    /// <summary> 
    /// 存储过程: 待打印班ID
    /// </summary>
    [DataMember]
    public string dybid  { get { return _dybid; } set { _dybid = value; } }
    /// <summary> 
    /// 存储过程: 待路径
    /// </summary>
    [DataMember]
    public string img  { get { return _img; } set { _img = value; } }
    /// <summary>
    /// bz is sent as a plain string like the other remark fields.
    /// </summary>
    [DataMember]
    public string bz  { get { return _bz; } set { _bz = value; } }
    /// <summary> 
    /// 存储过程: 单位组
    /// </summary>
    [DataMember]
    public string dwid  { get { return _dwid; } set { _dwid = value; } }
    /// <summary> 
    /// 存储过程: 0-未锁定1-已锁定
    /// </summary>
    [DataMember]
    public byte zt  { get { return _zt; } set { _zt = value; } }
    /// <summary> 
    /// 存储过程: 该记录的最后一次修改时间
    /// </summary>
    [DataMember]
    public DateTime last_modified  { get { return _last_modified; } set { _last_modified = value; } }
  }
  /// <summary>
  /// 用户登入信息表
  /// </summary>
  [DataContract]
  public  class rz_dm_xtgl_yh_login
  {
    /// <summary>
    /// Unlike the other types, the login record has no rq, czyxm, status, rzbz or yhid, and no date
    /// apart from last_modified. Generic code that expects the shared audit fields must not assume
    /// they exist on this type.
    /// </summary>
    private string _rzid = string.Empty;
    private string _dm = string.Empty;
    private string _czyid = string.Empty;
    /// <summary>
    /// suc is a bool whose default is false. A deserialized record that lacks the member also reads
    /// as false, just like one built with new.
    /// </summary>
    private bool _suc = false;
    private string _qqly = string.Empty;
    /// <summary>
    /// stoken, uuid and cid are carried as opaque strings. This type neither parses nor checks
    /// them.
    /// </summary>
    private string _stoken = string.Empty;
    private string _model = string.Empty;
    private string _uuid = string.Empty;
    private string _cid = string.Empty;
    private string _bz = string.Empty;
    private byte _zt = DefaultValue.DefaultValueForByte;
    private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
    public rz_dm_xtgl_yh_login()
    {
    }
    /// <summary> 
    /// 存储过程: 该记录的自然主键
    /// </summary>
    [DataMember]
    public string rzid  { get { return _rzid; } set { _rzid = value; } }
    /// <summary> 
    /// 存储过程: 登入名
    /// </summary>
    [DataMember]
    public string dm  { get { return _dm; } set { _dm = value; } }
    /// <summary> 
    /// 存储过程: 操作员ID
    /// </summary>
    [DataMember]
    public string czyid  { get { return _czyid; } set { _czyid = value; } }
    [DataMember]
    public bool suc  { get { return _suc; } set { _suc = value; } }
    /// <summary> 
    /// 存储过程: 请求来源
    /// </summary>
    [DataMember]
    public string qqly  { get { return _qqly; } set { _qqly = value; } }
    /// <summary> 
    /// 存储过程: stoken
    /// </summary>
    [DataMember]
    public string stoken  { get { return _stoken; } set { _stoken = value; } }
    /// <summary> 
    /// 存储过程: 设备
    /// </summary>
    [DataMember]
    public string model  { get { return _model; } set { _model = value; } }
    /// <summary> 
    /// 存储过程: uuid
    /// </summary>
    [DataMember]
    public string uuid  { get { return _uuid; } set { _uuid = value; } }
    /// <summary> 
    /// 存储过程: cid
    /// </summary>
    [DataMember]
    public string cid  { get { return _cid; } set { _cid = value; } }
    /// <summary> 
    /// 存储过程: 备注信息
    /// </summary>
    [DataMember]
    public string bz  { get { return _bz; } set { _bz = value; } }
    /// <summary> 
    /// 存储过程: 0-未锁定1-已锁定
    /// </summary>
    [DataMember]
    public byte zt  { get { return _zt; } set { _zt = value; } }
    /// <summary> 
    /// 存储过程: 该记录的最后一次修改时间
    /// </summary>
    [DataMember]
    public DateTime last_modified  { get { return _last_modified; } set { _last_modified = value; } }
  }
  /// <summary>
  /// 序列号信息
  /// </summary>
  [DataContract]
  public  class rz_dm_xtgl_yh_xlh
  {
    private string _rzid = string.Empty;
    private string _czyid = string.Empty;
    private string _czyxm = string.Empty;
    private DateTime _rq = DefaultValue.DefaultValueForNullDate;
    private string _status = string.Empty;
    private string _rzbz = string.Empty;
    private string _yhid = string.Empty;
    private string _xlhid = string.Empty;
    private string _dwid = string.Empty;
    private string _yhlx = string.Empty;
    /// <summary>
    /// xlh and xlhid are independent strings. Nothing here ties one to the other or enforces
    /// uniqueness of either.
    /// </summary>
    private string _xlh = string.Empty;
    /// <summary>
    /// bbh is a DateTime and uses the same null-date default as rq. An unbound serial shows that
    /// default value rather than null.
    /// </summary>
    private DateTime _bbh = DefaultValue.DefaultValueForNullDate;
    private byte _zt = DefaultValue.DefaultValueForByte;
    private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
    public rz_dm_xtgl_yh_xlh()
    {
    }
    /// <summary> 
    /// 存储过程: 该记录的自然主键
    /// </summary>
    [DataMember]
    public string rzid  { get { return _rzid; } set { _rzid = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入人的编码
    /// </summary>
    [DataMember]
    public string czyid  { get { return _czyid; } set { _czyid = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入人的姓名
    /// </summary>
    [DataMember]
    public string czyxm  { get { return _czyxm; } set { _czyxm = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入日期
    /// </summary>
    [DataMember]
    public DateTime rq  { get { return _rq; } set { _rq = value; } }
    /// <summary> 
    /// 存储过程: 该记录的使用状态
    /// </summary>
    [DataMember]
    public string status  { get { return _status; } set { _status = value; } }
    /// <summary> 
    /// 存储过程: 该记录的备注信息
    /// </summary>
    [DataMember]
    public string rzbz  { get { return _rzbz; } set { _rzbz = value; } }
    /// <summary> 
    /// 存储过程: 该信息所属于的账户ID
    /// </summary>
    [DataMember]
    public string yhid  { get { return _yhid; } set { _yhid = value; } }
    /// <summary> 
    /// 存储过程: 序列号ID
    /// </summary>
    [DataMember]
    public string xlhid  { get { return _xlhid; } set { _xlhid = value; } }
    /// <summary> 
    /// 存储过程: 单位组
    /// </summary>
    [DataMember]
    public string dwid  { get { return _dwid; } set { _dwid = value; } }
    /// <summary> 
    /// 存储过程: 用户类型
    /// </summary>
    [DataMember]
    public string yhlx  { get { return _yhlx; } set { _yhlx = value; } }
    /// <summary> 
    /// 存储过程: 序列号
    /// </summary>
    [DataMember]
    public string xlh  { get { return _xlh; } set { _xlh = value; } }
    /// <summary> 
    /// 存储过程: 绑定时间
    /// </summary>
    [DataMember]
    public DateTime bbh  { get { return _bbh; } set { _bbh = value; } }
    /// <summary> 
    /// 存储过程: 0-未锁定1-已锁定
    /// </summary>
    [DataMember]
    public byte zt  { get { return _zt; } set { _zt = value; } }
    /// <summary> 
    /// 存储过程: 该记录的最后一次修改时间
    /// </summary>
    [DataMember]
    public DateTime last_modified  { get { return _last_modified; } set { _last_modified = value; } }
  }
  /// <summary>
  /// 医疗服务项目标准库表
  /// </summary>
  [DataContract]
  public  class rz_dm_xtgl_ylfwxm
  {
    /// <summary>
    /// The price list keeps four prices as separate decimals: children outpatient, children
    /// inpatient, adult outpatient and adult inpatient. No price is derived from another, so each
    /// must be set on its own.
    /// </summary>
    private string _rzid = string.Empty;
    private string _czyid = string.Empty;
    private string _czyxm = string.Empty;
    private DateTime _rq = DefaultValue.DefaultValueForNullDate;
    private string _status = string.Empty;
    private string _rzbz = string.Empty;
    private string _yhid = string.Empty;
    private string _dm = string.Empty;
    private string _dm_f = string.Empty;
    private bool _yz = false;
    private string _mc = string.Empty;
    /// <summary>
    /// In this type xh is an int ordering number, with the same DefaultValue marker as the other
    /// ints.
    /// </summary>
    private int _xh = DefaultValue.DefaultValueForInt;
    private string _dw = string.Empty;
    private decimal _ej = DefaultValue.DefaultValueForDecimal;
    private decimal _ey = DefaultValue.DefaultValueForDecimal;
    private decimal _yj = DefaultValue.DefaultValueForDecimal;
    private decimal _yy = DefaultValue.DefaultValueForDecimal;
    /// <summary>
    /// bhlr and cwlr are strings even though the names relate to profit. Any arithmetic on them
    /// needs explicit parsing by the caller.
    /// </summary>
    private string _bhlr = string.Empty;
    private string _cwlr = string.Empty;
    private string _bzsm = string.Empty;
    private bool _ty = false;
    /// <summary>
    /// In this type zt is declared before dwid, unlike the other types. Declaration order has no
    /// effect on the contract, because unordered members serialize alphabetically.
    /// </summary>
    private byte _zt = DefaultValue.DefaultValueForByte;
    private string _dwid = string.Empty;
    private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
    public rz_dm_xtgl_ylfwxm()
    {
    }
    /// <summary> 
    /// 存储过程: 该记录的自然主键
    /// </summary>
    [DataMember]
    public string rzid  { get { return _rzid; } set { _rzid = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入人的编码
    /// </summary>
    [DataMember]
    public string czyid  { get { return _czyid; } set { _czyid = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入人的姓名
    /// </summary>
    [DataMember]
    public string czyxm  { get { return _czyxm; } set { _czyxm = value; } }
    /// <summary> 
    /// 存储过程: 该记录录入日期
    /// </summary>
    [DataMember]
    public DateTime rq  { get { return _rq; } set { _rq = value; } }
    /// <summary> 
    /// 存储过程: 该记录的使用状态
    /// </summary>
    [DataMember]
    public string status  { get { return _status; } set { _status = value; } }
    /// <summary> 
    /// 存储过程: 该记录的备注信息
    /// </summary>
    [DataMember]
    public string rzbz  { get { return _rzbz; } set { _rzbz = value; } }
    /// <summary> 
    /// 存储过程: 该信息所属于的账户ID
    /// </summary>
    [DataMember]
    public string yhid  { get { return _yhid; } set { _yhid = value; } }
    /// <summary> 
    /// 存储过程: 代码
    /// </summary>
    [DataMember]
    public string dm  { get { return _dm; } set { _dm = value; } }
    /// <summary> 
    /// 存储过程: 父级代码
    /// </summary>
    [DataMember]
    public string dm_f  { get { return _dm_f; } set { _dm_f = value; } }
    /// <summary> 
    /// 存储过程: 是否有效
    /// </summary>
    [DataMember]
    public bool yz  { get { return _yz; } set { _yz = value; } }
    /// <summary> 
    /// 存储过程: 名称
    /// </summary>
    [DataMember]
    public string mc  { get { return _mc; } set { _mc = value; } }
    /// <summary> 
    /// 存储过程: 序号
    /// </summary>
    [DataMember]
    public int xh  { get { return _xh; } set { _xh = value; } }
    /// <summary> 
    /// 存储过程: 单位
    /// </summary>
    [DataMember]
    public string dw  { get { return _dw; } set { _dw = value; } }
    /// <summary> 
    /// 存储过程: 儿童门诊价格
    /// </summary>
    [DataMember]
    public decimal ej  { get { return _ej; } set { _ej = value; } }
    /// <summary> 
    /// 存储过程: 儿童住院价格
    /// </summary>
    [DataMember]
    public decimal ey  { get { return _ey; } set { _ey = value; } }
    /// <summary> 
    /// 存储过程: 成人门诊价格
    /// </summary>
    [DataMember]
    public decimal yj  { get { return _yj; } set { _yj = value; } }
    /// <summary> 
    /// 存储过程: 成人住院价格
    /// </summary>
    [DataMember]
    public decimal yy  { get { return _yy; } set { _yy = value; } }
    /// <summary> 
    /// 存储过程: 不含利润
    /// </summary>
    [DataMember]
    public string bhlr  { get { return _bhlr; } set { _bhlr = value; } }
    /// <summary> 
    /// 存储过程: 差危利润
    /// </summary>
    [DataMember]
    public string cwlr  { get { return _cwlr; } set { _cwlr = value; } }
    /// <summary> 
    /// 存储过程: 备注信息
    /// </summary>
    [DataMember]
    public string bzsm  { get { return _bzsm; } set { _bzsm = value; } }
    /// <summary> 
    /// 存储过程: 停用
    /// </summary>
    [DataMember]
    public bool ty  { get { return _ty; } set { _ty = value; } }
    /// <summary> 
    /// 存储过程: 0-未锁定1-已锁定
    /// </summary>
    [DataMember]
    public byte zt  { get { return _zt; } set { _zt = value; } }
    /// <summary> 
    /// 存储过程: 单位组
    /// </summary>
    [DataMember]
    public string dwid  { get { return _dwid; } set { _dwid = value; } }
    /// <summary> 
    /// 存储过程: 该记录的最后一次修改时间
    /// </summary>
    [DataMember]
    public DateTime last_modified  { get { return _last_modified; } set { _last_modified = value; } }
  }
}
