/*
 * Holds one mapping row that pairs an item as this system records it (code, name, unit) with the
 * same item as an external interface records it (code, name, unit, ratio and ratio type), together
 * with a unit ID, interface type, status, type and last modification time. It only carries data:
 * each property reads and writes its own private field with no validation, and every one is a
 * DataMember, so DataContractSerializer writes it under the property name. Strings start as
 * string.Empty and the other values start from the eroStandComm DefaultValue constants. Those
 * initializers run only when code calls new, not when DataContractSerializer rebuilds an instance.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 化验检查项目对照
    /// </summary>
    [DataContract]
    public class ItemCodeMapping
    {
        /// <summary>
        /// Empty constructor, so all initial state comes from the field initializers: a newly built
        /// object has empty strings, not nulls.
        /// </summary>
        public ItemCodeMapping()
		{
		}
        
		

        private string _unitId = string.Empty;
        /// <summary>
        /// 单位ID
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

	
		
        private string _ioType = string.Empty;
        /// <summary>
        /// 接口类型
        /// </summary>
        [DataMember]
        public string IoType
        {
            get { return _ioType; }
            set { _ioType = value; }
        }

	
		
        private string _systemItemCode = string.Empty;
        /// <summary>
        /// 本系统项目代码
        /// </summary>
        [DataMember]
        public string SystemItemCode
        {
            get { return _systemItemCode; }
            set { _systemItemCode = value; }
        }

	
		
        private string _systemItemName = string.Empty;
        /// <summary>
        /// 本系统项目名称
        /// </summary>
        [DataMember]
        public string SystemItemName
        {
            get { return _systemItemName; }
            set { _systemItemName = value; }
        }

	
		
        private string _systemUnit = string.Empty;
        /// <summary>
        /// 本系统单位
        /// </summary>
        [DataMember]
        public string SystemUnit
        {
            get { return _systemUnit; }
            set { _systemUnit = value; }
        }

	
		
        private string _ioItemCode = string.Empty;
        /// <summary>
        /// 外系统项目代码
        /// </summary>
        [DataMember]
        public string IoItemCode
        {
            get { return _ioItemCode; }
            set { _ioItemCode = value; }
        }

	
		
        private string _ioItemName = string.Empty;
        /// <summary>
        /// 外系统项目名称
        /// </summary>
        [DataMember]
        public string IoItemName
        {
            get { return _ioItemName; }
            set { _ioItemName = value; }
        }

	
		
        private string _ioUnit = string.Empty;
        /// <summary>
        /// 外系统单位
        /// </summary>
        [DataMember]
        public string IoUnit
        {
            get { return _ioUnit; }
            set { _ioUnit = value; }
        }

	
		
        /// <summary>
        /// Defaults to DefaultValue.DefaultValueForDecimal. Nothing here applies the ratio to a
        /// value or checks it against IoRatioType, so any conversion between IoUnit and SystemUnit
        /// happens in calling code.
        /// </summary>
        private decimal _ioRatio = DefaultValue.DefaultValueForDecimal;
        /// <summary>
        /// 外系统倍数
        /// </summary>
        [DataMember]
        public decimal IoRatio
        {
            get { return _ioRatio; }
            set { _ioRatio = value; }
        }

	
		
        private string _ioRatioType = string.Empty;
        /// <summary>
        /// 外系统倍数类型
        /// </summary>
        [DataMember]
        public string IoRatioType
        {
            get { return _ioRatioType; }
            set { _ioRatioType = value; }
        }

	
		
        /// <summary>
        /// A byte, so any status code must fit in 0 to 255.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }

	
		
        /// <summary>
        /// DateTime is a value type and cannot be null, so an unset time is held as
        /// DefaultValue.DefaultValueForNullDate. Callers checking for a missing date must compare
        /// with that constant, not with null.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// 最后修改时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

	
		
        private string _type = string.Empty;
        /// <summary>
        /// 类型
        /// </summary>
        [DataMember]
        public string Type
        {
            get { return _type; }
            set { _type = value; }
        }

	
		
    }
}
