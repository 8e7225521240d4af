/*
 * Holds one record of counted data as a data contract. It has string keys and labels (yhid, sjid,
 * the dqid/dqmc/dqfhmc/dqdm group, category strings, nf and yf), a byte nlfw and a block of int
 * counts nl00 to nl14. A second int block runs from nl00_n to nl14_bm in threes by suffix,
 * followed by four hj totals, a lock and unlock block, and creation, change and upload stamps.
 * Every property is a plain get/set over its private field, so the class computes, checks and
 * links nothing. Totals, counts and lock state are only as consistent as the code that sets them.
 */
using System;
using System.Data.Common;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
   /// <summary>
   /// DataContractSerializer builds instances without running the constructor or field
   /// initializers. A member missing from the payload therefore arrives as a null string, a 0
   /// count, a false sd or DateTime.MinValue, not as the DefaultValue constants. After
   /// deserialization, a zero nl count cannot be told apart from an absent one.
   /// </summary>
   [DataContractAttribute()]
   public class sj_etbj_bb_ets
   {
      /// <summary>
      /// Field initializers run before this empty body, so a new instance starts with empty
      /// strings, false sd and the shared DefaultValue constants for bytes, ints and dates. Callers
      /// then fill the properties one by one.
      /// </summary>
      public sj_etbj_bb_ets()
        {
        }
    #region dataSource fields
      /// <summary>
      /// 域
      /// 域
      /// </summary>
      string _yhid = String.Empty;
      /// <summary>
      /// 数据ID
      /// 数据ID
      /// </summary>
      string _sjid = String.Empty;
      /// <summary>
      /// 动态
      /// 动态
      /// </summary>
      string _dl = String.Empty;
      /// <summary>
      /// 地区
      /// 地区
      /// </summary>
      string _dqid = String.Empty;
      /// <summary>
      /// 地区名称
      /// 地区名称
      /// </summary>
      string _dqmc = String.Empty;
      /// <summary>
      /// 父省市自治区
      /// 父省市自治区
      /// </summary>
      string _dqfhmc = String.Empty;
      /// <summary>
      /// 地区代码
      /// 地区代码
      /// </summary>
      string _dqdm = String.Empty;
      /// <summary>
      /// 户口类别
      /// 户口类别
      /// </summary>
      string _hklb = String.Empty;
      /// <summary>
      /// 管理状态
      /// 管理状态
      /// </summary>
      string _glzt = String.Empty;
      /// <summary>
      /// 缴纳
      /// 缴纳
      /// </summary>
      string _ja = String.Empty;
      /// <summary>
      /// 年龄描述
      /// 年龄描述
      /// </summary>
      string _nlms = String.Empty;
      /// <summary>
      /// 数据源0:原始Excel文件省上传1:盟、市上传
      /// </summary>
      string _sjly = String.Empty;
      /// <summary>
      /// 报表类型
      /// </summary>
      string _bblx = String.Empty;
      /// <summary>
      /// 年份
      /// </summary>
      string _nf = String.Empty;
      /// <summary>
      /// 月份
      /// </summary>
      string _yf = String.Empty;
      /// <summary>
      /// 年龄范围0:男15-60岁1:女15-55岁，男女混合15-60岁
      /// </summary>
      byte _nlfw = DefaultValue.DefaultValueForByte;
      /// <summary>
      /// 高四到县段
      /// 高四到县段
      /// </summary>
      string _gsdxd = String.Empty;
      /// <summary>
      /// 数量总计
      /// 数量总计
      /// </summary>
      int _nl00 = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 15-19
      /// 15-19
      /// </summary>
      int _nl01 = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 20-24
      /// 20-24
      /// </summary>
      int _nl02 = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 25-29
      /// 25-29
      /// </summary>
      int _nl03 = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 30-34
      /// 30-34
      /// </summary>
      int _nl04 = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 35-39
      /// 35-39
      /// </summary>
      int _nl05 = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 40-44
      /// 40-44
      /// </summary>
      int _nl06 = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 45-49
      /// 45-49
      /// </summary>
      int _nl07 = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 50-54
      /// 50-54
      /// </summary>
      int _nl08 = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 55-59
      /// 55-59
      /// </summary>
      int _nl09 = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 60岁
      /// 60岁
      /// </summary>
      int _nl10 = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 未标岁
      /// 未标岁
      /// </summary>
      int _nl11 = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 高四高校
      /// 高四高校
      /// </summary>
      int _nl12 = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 高四技校
      /// 高四技校
      /// </summary>
      int _nl13 = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 校未标
      /// 校未标
      /// </summary>
      int _nl14 = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 15-19_缴纳_男
      /// 15-19_缴纳_男
      /// </summary>
      int _nl00_n = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 15-19_缴纳_女
      /// 15-19_缴纳_女
      /// </summary>
      int _nl00_v = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 15-19_缴纳_无分
      /// 15-19_缴纳_无分
      /// </summary>
      int _nl00_bm = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 15-19_已支吉_男
      /// 15-19_已支吉_男
      /// </summary>
      int _nl01_n = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 15-19_已支吉_女
      /// 15-19_已支吉_女
      /// </summary>
      int _nl01_v = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 15-19_已支吉_未标
      /// 15-19_已支吉_未标
      /// </summary>
      int _nl01_bm = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 20-24_缴纳_男
      /// 20-24_缴纳_男
      /// </summary>
      int _nl02_n = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 20-24_缴纳_女
      /// 20-24_缴纳_女
      /// </summary>
      int _nl02_v = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 20-24_缴纳_无分
      /// 20-24_缴纳_无分
      /// </summary>
      int _nl02_bm = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 20-24_已支吉_男
      /// 20-24_已支吉_男
      /// </summary>
      int _nl03_n = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 20-24_已支吉_女
      /// 20-24_已支吉_女
      /// </summary>
      int _nl03_v = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 20-24_已支吉_无分
      /// 20-24_已支吉_无分
      /// </summary>
      int _nl03_bm = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 25-29_缴纳_男
      /// 25-29_缴纳_男
      /// </summary>
      int _nl04_n = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 25-29_缴纳_女
      /// 25-29_缴纳_女
      /// </summary>
      int _nl04_v = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 25-29_缴纳_无分
      /// 25-29_缴纳_无分
      /// </summary>
      int _nl04_bm = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 25-29_已支吉_男
      /// 25-29_已支吉_男
      /// </summary>
      int _nl05_n = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 25-29_已支吉_女
      /// 25-29_已支吉_女
      /// </summary>
      int _nl05_v = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 25-29_已支吉_无分
      /// 25-29_已支吉_无分
      /// </summary>
      int _nl05_bm = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 30-34_缴纳_男
      /// 30-34_缴纳_男
      /// </summary>
      int _nl06_n = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 30-34_缴纳_女
      /// 30-34_缴纳_女
      /// </summary>
      int _nl06_v = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 30-34_缴纳_无分
      /// 30-34_缴纳_无分
      /// </summary>
      int _nl06_bm = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 30-34_已支吉_男
      /// 30-34_已支吉_男
      /// </summary>
      int _nl07_n = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 30-34_已支吉_女
      /// 30-34_已支吉_女
      /// </summary>
      int _nl07_v = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 30-34_已支吉_无分
      /// 30-34_已支吉_无分
      /// </summary>
      int _nl07_bm = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 35-39_缴纳_男
      /// 35-39_缴纳_男
      /// </summary>
      int _nl08_n = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 35-39_缴纳_女
      /// 35-39_缴纳_女
      /// </summary>
      int _nl08_v = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 35-39_缴纳_无分
      /// 35-39_缴纳_无分
      /// </summary>
      int _nl08_bm = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 35-39_已支吉_男
      /// 35-39_已支吉_男
      /// </summary>
      int _nl09_n = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 35-39_已支吉_女
      /// 35-39_已支吉_女
      /// </summary>
      int _nl09_v = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 35-39_已支吉_无分
      /// 35-39_已支吉_无分
      /// </summary>
      int _nl09_bm = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 40-44_缴纳_男
      /// 40-44_缴纳_男
      /// </summary>
      int _nl10_n = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 40-44_缴纳_女
      /// 40-44_缴纳_女
      /// </summary>
      int _nl10_v = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 40-44_缴纳_无分
      /// 40-44_缴纳_无分
      /// </summary>
      int _nl10_bm = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 40-44_已支吉_男
      /// 40-44_已支吉_男
      /// </summary>
      int _nl11_n = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 40-44_已支吉_女
      /// 40-44_已支吉_女
      /// </summary>
      int _nl11_v = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 40-44_已支吉_无分
      /// 40-44_已支吉_无分
      /// </summary>
      int _nl11_bm = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 45-49_缴纳_男
      /// 45-49_缴纳_男
      /// </summary>
      int _nl12_n = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 45-49_缴纳_女
      /// 45-49_缴纳_女
      /// </summary>
      int _nl12_v = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 45-49_缴纳_无分
      /// 45-49_缴纳_无分
      /// </summary>
      int _nl12_bm = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 45-49_已支吉_男
      /// 45-49_已支吉_男
      /// </summary>
      int _nl13_n = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 45-49_已支吉_女
      /// 45-49_已支吉_女
      /// </summary>
      int _nl13_v = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 45-49_已支吉_无分
      /// 45-49_已支吉_无分
      /// </summary>
      int _nl13_bm = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 50-54_缴纳_男
      /// 50-54_缴纳_男
      /// </summary>
      int _nl14_n = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 50-54_缴纳_女
      /// 50-54_缴纳_女
      /// </summary>
      int _nl14_v = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 50-54_缴纳_无分
      /// 50-54_缴纳_无分
      /// </summary>
      int _nl14_bm = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 合计
      /// 合计
      /// </summary>
      int _hj = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 合计_男
      /// 合计_男
      /// </summary>
      int _hj_n = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 合计_女
      /// 合计_女
      /// </summary>
      int _hj_v = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 合计_未标
      /// 合计_未标
      /// </summary>
      int _hj_bm = DefaultValue.DefaultValueForInt;
      /// <summary>
      /// 锁定
      /// 锁定
      /// </summary>
      bool _sd = false;
      /// <summary>
      /// 锁定时间
      /// 锁定时间
      /// </summary>
      DateTime _sdsj = DefaultValue.DefaultValueForNullDate;
      /// <summary>
      /// 锁定操作员
      /// 锁定操作员
      /// </summary>
      string _sdczyid = String.Empty;
      /// <summary>
      /// 锁定操作员级别
      /// 锁定操作员级别
      /// </summary>
      byte _sdczyjb = DefaultValue.DefaultValueForByte;
      /// <summary>
      /// 解锁时间
      /// 解锁时间
      /// </summary>
      DateTime _jssj = DefaultValue.DefaultValueForNullDate;
      /// <summary>
      /// 解锁操作员
      /// 解锁操作员
      /// </summary>
      string _jsczyid = String.Empty;
      /// <summary>
      /// 同级时间
      /// 同级时间
      /// </summary>
      DateTime _tjsj = DefaultValue.DefaultValueForNullDate;
      /// <summary>
      /// 状态
      /// </summary>
      byte _zt = DefaultValue.DefaultValueForByte;
      /// <summary>
      /// 机构
      /// </summary>
      string _dwid = String.Empty;
      /// <summary>
      /// 创建时间
      /// </summary>
      DateTime _cjsj = DefaultValue.DefaultValueForNullDate;
      /// <summary>
      /// 创建操作员
      /// </summary>
      string _cjczyxm = String.Empty;
      /// <summary>
      /// 修改日期
      /// </summary>
      DateTime _xgrq = DefaultValue.DefaultValueForNullDate;
      /// <summary>
      /// 修改人
      /// </summary>
      string _xgczyxm = String.Empty;
      /// <summary>
      /// 上传日期
      /// </summary>
      DateTime _scrq = DefaultValue.DefaultValueForNullDate;
      /// <summary>
      /// 上传操作员
      /// </summary>
      string _scczyxm = String.Empty;
    #endregion
     #region dataSource properites
      /// <summary>
      /// Member names double as wire names. With no Order setting, DataContractSerializer emits
      /// them in ordinal name order, so bblx, cjczyxm, cjsj and dl come first and hj precedes nl00.
      /// Renaming any property breaks compatibility with data already written.
      /// </summary>
      [DataMember]
      public string yhid
      {
         get { return _yhid; }
         set {_yhid = value;}
      }
      /// <summary>
      /// sjid is a plain string; nothing here generates it or checks it for uniqueness.
      /// </summary>
      [DataMember]
      public string sjid
      {
         get { return _sjid; }
         set {_sjid = value;}
      }
      [DataMember]
      public string dl
      {
         get { return _dl; }
         set {_dl = value;}
      }
      /// <summary>
      /// dqid, dqmc, dqfhmc and dqdm are stored independently. Setting dqid does not refresh the
      /// name or code strings, so a caller changing one must set the others to keep them matching.
      /// </summary>
      [DataMember]
      public string dqid
      {
         get { return _dqid; }
         set {_dqid = value;}
      }
      [DataMember]
      public string dqmc
      {
         get { return _dqmc; }
         set {_dqmc = value;}
      }
      [DataMember]
      public string dqfhmc
      {
         get { return _dqfhmc; }
         set {_dqfhmc = value;}
      }
      [DataMember]
      public string dqdm
      {
         get { return _dqdm; }
         set {_dqdm = value;}
      }
      /// <summary>
      /// hklb, glzt, ja, nlms and gsdxd are free-form strings here. The class defines no allowed
      /// values, so a different spelling or stray whitespace is stored and serialized unchanged.
      /// </summary>
      [DataMember]
      public string hklb
      {
         get { return _hklb; }
         set {_hklb = value;}
      }
      [DataMember]
      public string glzt
      {
         get { return _glzt; }
         set {_glzt = value;}
      }
      [DataMember]
      public string ja
      {
         get { return _ja; }
         set {_ja = value;}
      }
      [DataMember]
      public string nlms
      {
         get { return _nlms; }
         set {_nlms = value;}
      }
      /// <summary>
      /// sjly is typed string, so its codes are matched as text, not as numbers, and the setter
      /// accepts any text at all.
      /// </summary>
      [DataMember]
      public string sjly
      {
         get { return _sjly; }
         set {_sjly = value;}
      }
      [DataMember]
      public string bblx
      {
         get { return _bblx; }
         set {_bblx = value;}
      }
      /// <summary>
      /// nf and yf are strings, so their values compare as text: "3" and "03" are different values,
      /// and ordinal order puts "10" before "9".
      /// </summary>
      [DataMember]
      public string nf
      {
         get { return _nf; }
         set {_nf = value;}
      }
      [DataMember]
      public string yf
      {
         get { return _yf; }
         set {_yf = value;}
      }
      /// <summary>
      /// nlfw is a byte (0 to 255) accepted without range checks; the codes listed on its field are
      /// not enforced here.
      /// </summary>
      [DataMember]
      public byte nlfw
      {
         get { return _nlfw; }
         set {_nlfw = value;}
      }
      [DataMember]
      public string gsdxd
      {
         get { return _gsdxd; }
         set {_gsdxd = value;}
      }
      /// <summary>
      /// nl00 through nl14 are independent ints, and nl00 is not recomputed from nl01 to nl14 or
      /// from any other member. For example, setting nl01 = 5 and nl02 = 7 leaves nl00 at whatever
      /// it held before, not 12. The setters accept negative values, and an int tops out at
      /// 2,147,483,647, so sums over many records may need a wider type.
      /// </summary>
      [DataMember]
      public int nl00
      {
         get { return _nl00; }
         set {_nl00 = value;}
      }
      [DataMember]
      public int nl01
      {
         get { return _nl01; }
         set {_nl01 = value;}
      }
      [DataMember]
      public int nl02
      {
         get { return _nl02; }
         set {_nl02 = value;}
      }
      [DataMember]
      public int nl03
      {
         get { return _nl03; }
         set {_nl03 = value;}
      }
      [DataMember]
      public int nl04
      {
         get { return _nl04; }
         set {_nl04 = value;}
      }
      [DataMember]
      public int nl05
      {
         get { return _nl05; }
         set {_nl05 = value;}
      }
      [DataMember]
      public int nl06
      {
         get { return _nl06; }
         set {_nl06 = value;}
      }
      [DataMember]
      public int nl07
      {
         get { return _nl07; }
         set {_nl07 = value;}
      }
      [DataMember]
      public int nl08
      {
         get { return _nl08; }
         set {_nl08 = value;}
      }
      [DataMember]
      public int nl09
      {
         get { return _nl09; }
         set {_nl09 = value;}
      }
      /// <summary>
      /// nl10 and nl11 sit in the same flat list as the other nl counts. Nothing in the type groups
      /// them, so code that walks these counts has to name each property itself.
      /// </summary>
      [DataMember]
      public int nl10
      {
         get { return _nl10; }
         set {_nl10 = value;}
      }
      [DataMember]
      public int nl11
      {
         get { return _nl11; }
         set {_nl11 = value;}
      }
      [DataMember]
      public int nl12
      {
         get { return _nl12; }
         set {_nl12 = value;}
      }
      [DataMember]
      public int nl13
      {
         get { return _nl13; }
         set {_nl13 = value;}
      }
      [DataMember]
      public int nl14
      {
         get { return _nl14; }
         set {_nl14 = value;}
      }
      /// <summary>
      /// From here the int members come in triples sharing an index and suffixed _n, _v and _bm,
      /// running from nl00_* to nl14_*. nl00 is a separate member from nl00_n, nl00_v and nl00_bm,
      /// and nothing here ties them together. Setting nl00_n = 3, nl00_v = 4 and nl00_bm = 1 leaves
      /// nl00 unchanged rather than making it 8.
      /// </summary>
      [DataMember]
      public int nl00_n
      {
         get { return _nl00_n; }
         set {_nl00_n = value;}
      }
      [DataMember]
      public int nl00_v
      {
         get { return _nl00_v; }
         set {_nl00_v = value;}
      }
      [DataMember]
      public int nl00_bm
      {
         get { return _nl00_bm; }
         set {_nl00_bm = value;}
      }
      [DataMember]
      public int nl01_n
      {
         get { return _nl01_n; }
         set {_nl01_n = value;}
      }
      [DataMember]
      public int nl01_v
      {
         get { return _nl01_v; }
         set {_nl01_v = value;}
      }
      [DataMember]
      public int nl01_bm
      {
         get { return _nl01_bm; }
         set {_nl01_bm = value;}
      }
      [DataMember]
      public int nl02_n
      {
         get { return _nl02_n; }
         set {_nl02_n = value;}
      }
      [DataMember]
      public int nl02_v
      {
         get { return _nl02_v; }
         set {_nl02_v = value;}
      }
      [DataMember]
      public int nl02_bm
      {
         get { return _nl02_bm; }
         set {_nl02_bm = value;}
      }
      [DataMember]
      public int nl03_n
      {
         get { return _nl03_n; }
         set {_nl03_n = value;}
      }
      [DataMember]
      public int nl03_v
      {
         get { return _nl03_v; }
         set {_nl03_v = value;}
      }
      [DataMember]
      public int nl03_bm
      {
         get { return _nl03_bm; }
         set {_nl03_bm = value;}
      }
      [DataMember]
      public int nl04_n
      {
         get { return _nl04_n; }
         set {_nl04_n = value;}
      }
      [DataMember]
      public int nl04_v
      {
         get { return _nl04_v; }
         set {_nl04_v = value;}
      }
      [DataMember]
      public int nl04_bm
      {
         get { return _nl04_bm; }
         set {_nl04_bm = value;}
      }
      [DataMember]
      public int nl05_n
      {
         get { return _nl05_n; }
         set {_nl05_n = value;}
      }
      [DataMember]
      public int nl05_v
      {
         get { return _nl05_v; }
         set {_nl05_v = value;}
      }
      [DataMember]
      public int nl05_bm
      {
         get { return _nl05_bm; }
         set {_nl05_bm = value;}
      }
      [DataMember]
      public int nl06_n
      {
         get { return _nl06_n; }
         set {_nl06_n = value;}
      }
      [DataMember]
      public int nl06_v
      {
         get { return _nl06_v; }
         set {_nl06_v = value;}
      }
      [DataMember]
      public int nl06_bm
      {
         get { return _nl06_bm; }
         set {_nl06_bm = value;}
      }
      [DataMember]
      public int nl07_n
      {
         get { return _nl07_n; }
         set {_nl07_n = value;}
      }
      [DataMember]
      public int nl07_v
      {
         get { return _nl07_v; }
         set {_nl07_v = value;}
      }
      [DataMember]
      public int nl07_bm
      {
         get { return _nl07_bm; }
         set {_nl07_bm = value;}
      }
      [DataMember]
      public int nl08_n
      {
         get { return _nl08_n; }
         set {_nl08_n = value;}
      }
      [DataMember]
      public int nl08_v
      {
         get { return _nl08_v; }
         set {_nl08_v = value;}
      }
      [DataMember]
      public int nl08_bm
      {
         get { return _nl08_bm; }
         set {_nl08_bm = value;}
      }
      [DataMember]
      public int nl09_n
      {
         get { return _nl09_n; }
         set {_nl09_n = value;}
      }
      [DataMember]
      public int nl09_v
      {
         get { return _nl09_v; }
         set {_nl09_v = value;}
      }
      [DataMember]
      public int nl09_bm
      {
         get { return _nl09_bm; }
         set {_nl09_bm = value;}
      }
      [DataMember]
      public int nl10_n
      {
         get { return _nl10_n; }
         set {_nl10_n = value;}
      }
      [DataMember]
      public int nl10_v
      {
         get { return _nl10_v; }
         set {_nl10_v = value;}
      }
      [DataMember]
      public int nl10_bm
      {
         get { return _nl10_bm; }
         set {_nl10_bm = value;}
      }
      [DataMember]
      public int nl11_n
      {
         get { return _nl11_n; }
         set {_nl11_n = value;}
      }
      [DataMember]
      public int nl11_v
      {
         get { return _nl11_v; }
         set {_nl11_v = value;}
      }
      [DataMember]
      public int nl11_bm
      {
         get { return _nl11_bm; }
         set {_nl11_bm = value;}
      }
      [DataMember]
      public int nl12_n
      {
         get { return _nl12_n; }
         set {_nl12_n = value;}
      }
      [DataMember]
      public int nl12_v
      {
         get { return _nl12_v; }
         set {_nl12_v = value;}
      }
      [DataMember]
      public int nl12_bm
      {
         get { return _nl12_bm; }
         set {_nl12_bm = value;}
      }
      [DataMember]
      public int nl13_n
      {
         get { return _nl13_n; }
         set {_nl13_n = value;}
      }
      [DataMember]
      public int nl13_v
      {
         get { return _nl13_v; }
         set {_nl13_v = value;}
      }
      [DataMember]
      public int nl13_bm
      {
         get { return _nl13_bm; }
         set {_nl13_bm = value;}
      }
      /// <summary>
      /// Adding another triple needs a private field, a property and a [DataMember] mark together.
      /// Under a data contract, only marked members are serialized, so a field alone would never
      /// reach the wire.
      /// </summary>
      [DataMember]
      public int nl14_n
      {
         get { return _nl14_n; }
         set {_nl14_n = value;}
      }
      [DataMember]
      public int nl14_v
      {
         get { return _nl14_v; }
         set {_nl14_v = value;}
      }
      [DataMember]
      public int nl14_bm
      {
         get { return _nl14_bm; }
         set {_nl14_bm = value;}
      }
      /// <summary>
      /// hj, hj_n, hj_v and hj_bm are stored, not derived: reading hj_n does not add up the _n
      /// counts. After changing nl03_n from 2 to 5, a caller must also raise hj_n by 3 for the two
      /// to agree. Likewise, hj is independent of hj_n + hj_v + hj_bm and of nl00.
      /// </summary>
      [DataMember]
      public int hj
      {
         get { return _hj; }
         set {_hj = value;}
      }
      [DataMember]
      public int hj_n
      {
         get { return _hj_n; }
         set {_hj_n = value;}
      }
      [DataMember]
      public int hj_v
      {
         get { return _hj_v; }
         set {_hj_v = value;}
      }
      [DataMember]
      public int hj_bm
      {
         get { return _hj_bm; }
         set {_hj_bm = value;}
      }
      /// <summary>
      /// sd with sdsj, sdczyid and sdczyjb form the lock stamp, and jssj with jsczyid form the
      /// unlock stamp. Setting sd neither fills nor clears any of them. Nothing here blocks writes
      /// to other members while sd is true, so locking takes effect only where other code checks
      /// sd.
      /// </summary>
      [DataMember]
      public bool sd
      {
         get { return _sd; }
         set {_sd = value;}
      }
      /// <summary>
      /// DateTime is a value type, so an unset time cannot be null. After construction it equals
      /// DefaultValue.DefaultValueForNullDate, but after deserializing a payload that omits it, it
      /// is DateTime.MinValue, so a check for no time may need to accept both.
      /// </summary>
      [DataMember]
      public DateTime sdsj
      {
         get { return _sdsj; }
         set {_sdsj = value;}
      }
      /// <summary>
      /// sdczyid is a plain id string. Nothing checks that it names a real operator, and it is not
      /// cleared when sd is set back to false.
      /// </summary>
      [DataMember]
      public string sdczyid
      {
         get { return _sdczyid; }
         set {_sdczyid = value;}
      }
      /// <summary>
      /// sdczyjb is a byte (0 to 255) kept only as a number; the class compares or ranks nothing
      /// with it.
      /// </summary>
      [DataMember]
      public byte sdczyjb
      {
         get { return _sdczyjb; }
         set {_sdczyjb = value;}
      }
      /// <summary>
      /// Setting jssj or jsczyid leaves sd, sdsj and sdczyid unchanged, so a record can carry both
      /// a lock stamp and an unlock stamp at once.
      /// </summary>
      [DataMember]
      public DateTime jssj
      {
         get { return _jssj; }
         set {_jssj = value;}
      }
      [DataMember]
      public string jsczyid
      {
         get { return _jsczyid; }
         set {_jsczyid = value;}
      }
      /// <summary>
      /// tjsj is independent of the lock and unlock times; nothing here orders it against sdsj or
      /// jssj.
      /// </summary>
      [DataMember]
      public DateTime tjsj
      {
         get { return _tjsj; }
         set {_tjsj = value;}
      }
      /// <summary>
      /// zt is a byte status (0 to 255) accepted as given, with no mapping to names in this class.
      /// </summary>
      [DataMember]
      public byte zt
      {
         get { return _zt; }
         set {_zt = value;}
      }
      [DataMember]
      public string dwid
      {
         get { return _dwid; }
         set {_dwid = value;}
      }
      /// <summary>
      /// cjsj/cjczyxm, xgrq/xgczyxm and scrq/scczyxm are three time-and-operator pairs, and each
      /// half is set separately. Setting a time does not fill its operator string, nothing here
      /// stamps the current time, and nothing checks that cjsj precedes xgrq or scrq.
      /// </summary>
      [DataMember]
      public DateTime cjsj
      {
         get { return _cjsj; }
         set {_cjsj = value;}
      }
      [DataMember]
      public string cjczyxm
      {
         get { return _cjczyxm; }
         set {_cjczyxm = value;}
      }
      /// <summary>
      /// Nothing updates xgrq automatically when other setters run. A caller that changes counts
      /// and wants the change recorded must set xgrq and xgczyxm itself.
      /// </summary>
      [DataMember]
      public DateTime xgrq
      {
         get { return _xgrq; }
         set {_xgrq = value;}
      }
      [DataMember]
      public string xgczyxm
      {
         get { return _xgczyxm; }
         set {_xgczyxm = value;}
      }
      /// <summary>
      /// scrq and scczyxm are stored like the other stamps. An upload time left at its default can
      /// be told apart from a real one only by comparing it with that default.
      /// </summary>
      [DataMember]
      public DateTime scrq
      {
         get { return _scrq; }
         set {_scrq = value;}
      }
      [DataMember]
      public string scczyxm
      {
         get { return _scczyxm; }
         // As with every setter in this class, null is accepted and replaces the String.Empty
         // default, so readers of string members should allow for null.
         set {_scczyxm = value;}
      }
    #endregion
   } 
}
