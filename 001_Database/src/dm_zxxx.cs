/*
 * Holds one record of string identifiers (yhid, zxxxid and zxxxid_f), descriptive strings, a byte
 * zt, a dwid string and two DateTime stamps, exposed for data-contract serialization. Each
 * property passes straight through to its field with no checks, so null, empty or out-of-range
 * values are stored as given. Nothing here resolves zxxxid_f or verifies that it matches any
 * zxxxid.
 */
using System;
using System.Data.Common;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
   /// <summary>
   /// DataContractSerializer creates instances without running constructors or field initializers.
   /// Members missing from the incoming data therefore stay null, 0 or DateTime.MinValue rather
   /// than taking the String.Empty and DefaultValue values set on the fields.
   /// </summary>
   [DataContractAttribute()]
   public class dm_zxxx
   {
      public dm_zxxx()
        {
        }
    #region dataSource fields
      /// <summary>
      /// 域
      /// </summary>
      string _yhid = String.Empty;
      /// <summary>
      /// 字典id
      /// </summary>
      string _zxxxid = String.Empty;
      /// <summary>
      /// 字典id_f上级ID
      /// </summary>
      string _zxxxid_f = String.Empty;
      /// <summary>
      /// 代码详细代码
      /// </summary>
      string _dm = String.Empty;
      /// <summary>
      /// 名称详细名称
      /// </summary>
      string _mc = String.Empty;
      /// <summary>
      /// 拼音
      /// </summary>
      string _pybm = String.Empty;
      /// <summary>
      /// 地区
      /// </summary>
      string _dqid = String.Empty;
      /// <summary>
      /// 联系电话
      /// </summary>
      string _lxdh = String.Empty;
      /// <summary>
      /// 联系人
      /// </summary>
      string _lxr = String.Empty;
      /// <summary>
      /// 状态0:正常9:已删除
      /// </summary>
      byte _zt = DefaultValue.DefaultValueForByte;
      /// <summary>
      /// 机构
      /// </summary>
      string _dwid = String.Empty;
      /// <summary>
      /// 版本号
      /// </summary>
      DateTime _bbh = DefaultValue.DefaultValueForNullDate;
      /// <summary>
      /// 最后修改日期
      /// </summary>
      DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
    #endregion
     #region dataSource properites
      /// <summary>
      /// No Order is given, so DataContractSerializer writes these members in ordinal name order
      /// (bbh, dm, dqid, ...), not in the order declared here, and renaming a property renames its
      /// element.
      /// </summary>
      [DataMember]
      public string yhid
      {
         get { return _yhid; }
         set {_yhid = value;}
      }
      [DataMember]
      public string zxxxid
      {
         get { return _zxxxid; }
         set {_zxxxid = value;}
      }
      [DataMember]
      public string zxxxid_f
      {
         get { return _zxxxid_f; }
         set {_zxxxid_f = value;}
      }
      [DataMember]
      public string dm
      {
         get { return _dm; }
         set {_dm = value;}
      }
      [DataMember]
      public string mc
      {
         get { return _mc; }
         set {_mc = value;}
      }
      [DataMember]
      public string pybm
      {
         get { return _pybm; }
         set {_pybm = value;}
      }
      [DataMember]
      public string dqid
      {
         get { return _dqid; }
         set {_dqid = value;}
      }
      [DataMember]
      public string lxdh
      {
         get { return _lxdh; }
         set {_lxdh = value;}
      }
      [DataMember]
      public string lxr
      {
         get { return _lxr; }
         set {_lxr = value;}
      }
      /// <summary>
      /// zt is a byte, so it holds 0 to 255, and the setter accepts any of them; nothing here
      /// limits it to the codes listed on its field.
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
      /// bbh and last_modified are value-type DateTime and cannot be null. An unset one holds
      /// whatever DefaultValue.DefaultValueForNullDate is, so readers should test against that
      /// constant.
      /// </summary>
      [DataMember]
      public DateTime bbh
      {
         get { return _bbh; }
         set {_bbh = value;}
      }
      [DataMember]
      public DateTime last_modified
      {
         get { return _last_modified; }
         set {_last_modified = value;}
      }
    #endregion
   } 
}
