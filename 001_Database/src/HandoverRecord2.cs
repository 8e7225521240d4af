/*
 * Holds one handover row as a serializable data contract, with one private field and one public
 * property per column; the summary above each property gives the column name it maps to. Nothing
 * here reads or writes the database. Callers fill the properties, and a DataContract serializer
 * copies every DataMember property under its property name. When the object is built with new, the
 * field initializers give strings String.Empty, the flag false, and dates and Status the
 * eroDefaultValue defaults. Setters store values unchanged, so any rule that links two fields has
 * to be kept by the caller.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using eroSQLHelper = eroStandComm.SqlHelper;
using eroDefaultValue = eroStandComm.DefaultValue;

namespace Database
{
    /// <summary>
    /// Only members marked DataMember are serialized. Each goes out under its property name
    /// (UserId, HandoverId and so on), not the column name in its summary, so renaming a property
    /// changes the contract at both ends.
    /// </summary>
    [DataContract()]
    public class HandoverRecord2
    {
        #region - 定义数据项 -

        #region 数据库字段

        /// <summary>
        /// DataContractSerializer creates instances without running field initializers. A string
        /// missing from an incoming payload therefore stays null rather than String.Empty, and the
        /// same holds for every field below.
        /// </summary>
        private string _yhid = String.Empty;
        /// <summary>
        /// yhid
        /// </summary>
        [DataMember()]
        public string UserId
        {
            get { return _yhid; }
            // The setter also accepts null, so readers of any string property here cannot assume a
            // non-null value.
            set { _yhid = value; }
        }

        private string _jjid = String.Empty;
        /// <summary>
        /// jjid
        /// </summary>
        [DataMember()]
        public string HandoverId
        {
            get { return _jjid; }
            set { _jjid = value; }
        }

        private string _ckid = String.Empty;
        /// <summary>
        /// ckid
        /// </summary>
        [DataMember()]
        public string StockId
        {
            get { return _ckid; }
            set { _ckid = value; }
        }

        private string _grid = String.Empty;
        /// <summary>
        /// grid
        /// </summary>
        [DataMember()]
        public string PatientId
        {
            get { return _grid; }
            set { _grid = value; }
        }

        private string _dyb = String.Empty;
        /// <summary>
        /// dyb
        /// </summary>
        [DataMember()]
        public string Copy
        {
            get { return _dyb; }
            set { _dyb = value; }
        }

        /// <summary>
        /// dybid keeps its column name as its property name, so that exact spelling is also its
        /// serialized member name.
        /// </summary>
        private string _dybid = String.Empty;
        /// <summary>
        /// dybid
        /// </summary>
        [DataMember()]
        public string dybid
        {
            get { return _dybid; }
            set { _dybid = value; }
        }

        private string _dybsm = String.Empty;
        /// <summary>
        /// dybsm
        /// </summary>
        [DataMember()]
        public string CopyNote
        {
            get { return _dybsm; }
            set { _dybsm = value; }
        }

        /// <summary>
        /// On an instance built with new, an unset shift time holds
        /// eroDefaultValue.DefaultValueForNullDate, so checks for a missing time should compare
        /// against that value.
        /// </summary>
        private DateTime _tbsj = eroDefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// tbsj
        /// </summary>
        [DataMember()]
        public DateTime ShiftTime
        {
            get { return _tbsj; }
            set { _tbsj = value; }
        }

        private string _tbhs = String.Empty;
        /// <summary>
        /// tbhs
        /// </summary>
        [DataMember()]
        public string ShiftNurse
        {
            get { return _tbhs; }
            set { _tbhs = value; }
        }

        private string _tbhsid = String.Empty;
        /// <summary>
        /// tbhsid
        /// </summary>
        [DataMember()]
        public string ShiftNurseId
        {
            get { return _tbhsid; }
            set { _tbhsid = value; }
        }

        private string _tbksid = String.Empty;
        /// <summary>
        /// tbksid
        /// </summary>
        [DataMember()]
        public string tbksid
        {
            get { return _tbksid; }
            set { _tbksid = value; }
        }

        private string _tbksmc = String.Empty;
        /// <summary>
        /// tbksmc
        /// </summary>
        [DataMember()]
        public string ShiftDeptName
        {
            get { return _tbksmc; }
            set { _tbksmc = value; }
        }

        private string _xdbl = String.Empty;
        /// <summary>
        /// xdbl
        /// </summary>
        [DataMember()]
        public string OrderGrade
        {
            get { return _xdbl; }
            set { _xdbl = value; }
        }

        private string _xdyp = String.Empty;
        /// <summary>
        /// xdyp
        /// </summary>
        [DataMember()]
        public string OrderTarget
        {
            get { return _xdyp; }
            set { _xdyp = value; }
        }

        /// <summary>
        /// Accepted and AcceptTime are separate fields. Setting Accepted to true leaves AcceptTime
        /// at its default, and clearing it leaves any earlier time in place.
        /// </summary>
        private Boolean _jsqz = false;
        /// <summary>
        /// jsqz
        /// </summary>
        [DataMember()]
        public Boolean Accepted
        {
            get { return _jsqz; }
            set { _jsqz = value; }
        }

        private DateTime _jsjs = eroDefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// jsjs
        /// </summary>
        [DataMember()]
        public DateTime AcceptTime
        {
            get { return _jsjs; }
            set { _jsjs = value; }
        }

        private string _jsr = String.Empty;
        /// <summary>
        /// jsr
        /// </summary>
        [DataMember()]
        public string Receiver
        {
            get { return _jsr; }
            set { _jsr = value; }
        }

        private string _jsrid = String.Empty;
        /// <summary>
        /// jsrid
        /// </summary>
        [DataMember()]
        public string jsrid
        {
            get { return _jsrid; }
            set { _jsrid = value; }
        }

        private string _jsksid = String.Empty;
        /// <summary>
        /// jsksid
        /// </summary>
        [DataMember()]
        public string jsksid
        {
            get { return _jsksid; }
            set { _jsksid = value; }
        }

        private string _jsksmc = String.Empty;
        /// <summary>
        /// jsksmc
        /// </summary>
        [DataMember()]
        public string ReceiverDeptName
        {
            get { return _jsksmc; }
            set { _jsksmc = value; }
        }

        private string _dwid = String.Empty;
        /// <summary>
        /// dwid
        /// </summary>
        [DataMember()]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        /// <summary>
        /// Status is a Byte, so it holds 0 to 255. An int such as 256 needs an explicit cast and,
        /// in an unchecked context, wraps to 0.
        /// </summary>
        private Byte _zt = eroDefaultValue.DefaultValueForByte;
        /// <summary>
        /// zt
        /// </summary>
        [DataMember()]
        public Byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }

        /// <summary>
        /// last_modified is only stored here; no setter in this class updates it when another
        /// property changes.
        /// </summary>
        private DateTime _last_modified = eroDefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// last_modified
        /// </summary>
        [DataMember()]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion

        #endregion
    }
}
