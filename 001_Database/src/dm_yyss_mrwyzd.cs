/*
 * Holds four values (a string yhid, bytes yl1 and yl2, and a string zd) as a data contract. Each
 * property is a plain get/set over its private field with no checks, so the record only carries
 * values between callers and the serializer.
 */
using System;
using System.Data.Common;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
   [DataContractAttribute()]
   public class dm_yyss_mrwyzd
   {
      public dm_yyss_mrwyzd()
        {
        }
    #region dataSource fields
      /// <summary>
      /// 域
      /// 域
      /// </summary>
      string _yhid = String.Empty;
      /// <summary>
      /// 报销用药标志
      /// 报销用药标志
      /// </summary>
      byte _yl1 = DefaultValue.DefaultValueForByte;
      /// <summary>
      /// 刷卡报警标志
      /// 刷卡报警标志
      /// </summary>
      byte _yl2 = DefaultValue.DefaultValueForByte;
      /// <summary>
      /// 字典
      /// 字典
      /// </summary>
      string _zd = String.Empty;
    #endregion
     #region dataSource properites
      /// <summary>
      /// The properties, not the fields, carry [DataMember], so DataContractSerializer reads and
      /// writes through these accessors, and each wire element takes the property's name.
      /// </summary>
      [DataMember]
      public string yhid
      {
         get { return _yhid; }
         set {_yhid = value;}
      }
      [DataMember]
      public byte yl1
      {
         get { return _yl1; }
         set {_yl1 = value;}
      }
      [DataMember]
      public byte yl2
      {
         get { return _yl2; }
         set {_yl2 = value;}
      }
      [DataMember]
      public string zd
      {
         get { return _zd; }
         set {_zd = value;}
      }
    #endregion
   } 
}
