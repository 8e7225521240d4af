/*
 * Holds one sj_print record as a data-contract object. Each private field is exposed through a
 * [DataMember] property whose getter returns the field and whose setter stores the value
 * unchanged. Besides descriptive strings, it carries three decimals (m_left, m_top and Price) and
 * a byte Status. It also has creation, update and production audit members. Fields start at
 * string.Empty, null or the eroStandComm.DefaultValue constants, and nothing validates or links
 * them.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Only the [DataMember] properties are serialized, under their property names. Renaming m_left
    /// or m_top changes the contract just as renaming JobId would.
    /// </summary>
    [DataContract]
    public class sj_print
    {
        //属性
        private string _sjid = string.Empty;
        /// <summary>
        /// String fields start as string.Empty, except _scrq.
        /// </summary>
        private string _dwid = string.Empty;
        private string _cslx = string.Empty;
        private string _csmc = string.Empty;
        private string _ksmc = string.Empty;
        private string _ksxh = string.Empty;
        private string _jqxh = string.Empty;
        /// <summary>
        /// m_left, m_top and Price start at eroStandComm.DefaultValue.DefaultValueForDecimal. Being
        /// decimal, they hold exact base-10 values; for example, 0.1 plus 0.2 is exactly 0.3.
        /// </summary>
        private decimal _m_left = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _m_top = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private decimal _jg = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private DateTime _cjrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _cjczyid = string.Empty;
        private string _cjczyxm = string.Empty;
        private DateTime _gxrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _gxczyid = string.Empty;
        private string _gxczyxm = string.Empty;
        /// <summary>
        /// _scrq is a string that starts as null, unlike the DateTime creation and update dates.
        /// ProductionDate therefore needs a null check on a fresh instance, and it is never parsed
        /// as a date.
        /// </summary>
        private string _scrq = null;
        private string _scczyid = string.Empty;
        private string _scczyxm = string.Empty;

        /// <summary>
        /// The constructor body is empty, and all defaults come from the field initializers.
        /// </summary>
        public sj_print() { }


        /// <summary>
        /// JobId is stored as given, with no check for emptiness or uniqueness here.
        /// </summary>
        [DataMember]
        public string JobId
        {
            get
            {
                return _sjid;
            }
            set
            {
                _sjid = value;
            }
        }

        [DataMember]
        public string UnitId
        {
            get
            {
                return _dwid;
            }
            set
            {
                _dwid = value;
            }
        }

        [DataMember]
        public string ItemKind
        {
            get
            {
                return _cslx;
            }
            set
            {
                _cslx = value;
            }
        }

        [DataMember]
        public string ItemName
        {
            get
            {
                return _csmc;
            }
            set
            {
                _csmc = value;
            }
        }

        [DataMember]
        public string ExamName
        {
            get
            {
                return _ksmc;
            }
            set
            {
                _ksmc = value;
            }
        }

        [DataMember]
        public string ExamSerial
        {
            get
            {
                return _ksxh;
            }
            set
            {
                _ksxh = value;
            }
        }

        /// <summary>
        /// MachineSerial and ExamSerial are text, so leading zeros are kept and comparisons are by
        /// string, not by number.
        /// </summary>
        [DataMember]
        public string MachineSerial
        {
            get
            {
                return _jqxh;
            }
            set
            {
                _jqxh = value;
            }
        }

        /// <summary>
        /// m_left and m_top accept any decimal, including negative values, with no bounds enforced
        /// here.
        /// </summary>
        [DataMember]
        public decimal m_left
        {
            get
            {
                return _m_left;
            }
            set
            {
                _m_left = value;
            }
        }

        [DataMember]
        public decimal m_top
        {
            get
            {
                return _m_top;
            }
            set
            {
                _m_top = value;
            }
        }

        /// <summary>
        /// Price is not rounded on set, so a value like 12.345 keeps all three decimal places.
        /// </summary>
        [DataMember]
        public decimal Price
        {
            get
            {
                return _jg;
            }
            set
            {
                _jg = value;
            }
        }

        [DataMember]
        public byte Status
        {
            get
            {
                return _zt;
            }
            set
            {
                _zt = value;
            }
        }

        /// <summary>
        /// CreatedDate and UpdatedDate start at DefaultValueForNullDate; compare with that constant
        /// to detect an unset date.
        /// </summary>
        [DataMember]
        public DateTime CreatedDate
        {
            get
            {
                return _cjrq;
            }
            set
            {
                _cjrq = value;
            }
        }

        [DataMember]
        public string CreatorId
        {
            get
            {
                return _cjczyid;
            }
            set
            {
                _cjczyid = value;
            }
        }

        [DataMember]
        public string CreatorName
        {
            get
            {
                return _cjczyxm;
            }
            set
            {
                _cjczyxm = value;
            }
        }

        [DataMember]
        public DateTime UpdatedDate
        {
            get
            {
                return _gxrq;
            }
            set
            {
                _gxrq = value;
            }
        }

        /// <summary>
        /// UpdaterId and UpdaterName are separate fields and are not kept consistent.
        /// </summary>
        [DataMember]
        public string UpdaterId
        {
            get
            {
                return _gxczyid;
            }
            set
            {
                _gxczyid = value;
            }
        }

        [DataMember]
        public string UpdaterName
        {
            get
            {
                return _gxczyxm;
            }
            set
            {
                _gxczyxm = value;
            }
        }

        /// <summary>
        /// ProductionDate can return null until assigned, unlike the other string properties, which
        /// return empty text.
        /// </summary>
        [DataMember]
        public string ProductionDate
        {
            get
            {
                return _scrq;
            }
            set
            {
                _scrq = value;
            }
        }

        [DataMember]
        public string ProducerId
        {
            get
            {
                return _scczyid;
            }
            set
            {
                _scczyid = value;
            }
        }

        [DataMember]
        public string ProducerName
        {
            get
            {
                return _scczyxm;
            }
            set
            {
                _scczyxm = value;
            }
        }

    }
}
