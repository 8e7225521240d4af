/*
 * Holds one HPV test record as eight string members: identifiers, patient and doctor names, a date
 * and two result values. Every member starts as an empty string and accepts any value, including
 * null, without checks or conversion.
 */
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// HPV干扰数据实体
    /// </summary>
    public class ObjHPV
    {
        #region 属性
        [DataMember]
        /// <summary>
        /// 标本号
        /// </summary>
        private string _sjid = string.Empty;
        /// <summary>
        /// sjid, Id and Barcode are three separate identifiers. Nothing here links or validates
        /// them, so any one of them may be empty while the others are set.
        /// </summary>
        public string sjid
        {
            get { return _sjid; }
            set { _sjid = value; }
        }
        [DataMember]
        /// <summary>
        /// 门诊号
        /// </summary>
        private string _Id = string.Empty;
        public string Id
        {
            get { return _Id; }
            set { _Id = value; }
        }

        [DataMember]
        /// <summary>
        /// 条码号
        /// </summary>
        private string _Barcode = string.Empty;
        public string Barcode
        {
            get { return _Barcode; }
            set { _Barcode = value; }
        }
        [DataMember]
        /// <summary>
        /// 受检人姓名
        /// </summary>
        private string _PatientName = string.Empty;
        public string PatientName
        {
            get { return _PatientName; }
            set { _PatientName = value; }
        }

        [DataMember]
        /// <summary>
        /// 医生
        /// </summary>
        private string _Doctor = string.Empty;
        public string Doctor
        {
            get { return _Doctor; }
            set { _Doctor = value; }
        }
        /// <summary>
        /// Date is kept as text, not as a DateTime. This class neither parses nor formats it, so
        /// its layout is whatever the writer supplies, and comparing two Date values compares
        /// characters, not moments in time.
        /// </summary>
        [DataMember]
        /// <summary>
        /// 报时期
        /// </summary>
        private string _Date = string.Empty;
        public string Date
        {
            get { return _Date; }
            set { _Date = value; }
        }
        /// <summary>
        /// HPV_RESULT and HPV are independent strings; setting one does not change or check the
        /// other.
        /// </summary>
        [DataMember]
        /// <summary>
        /// HPV_RESULT
        /// </summary>
        private string _HPV_RESULT = string.Empty;
        public string HPV_RESULT
        {
            get { return _HPV_RESULT; }
            set { _HPV_RESULT = value; }
        }
        [DataMember]
        /// <summary>
        /// HPV
        /// </summary>
        private string _HPV = string.Empty;
        public string HPV
        {
            get { return _HPV; }
            set { _HPV = value; }
        }
        #endregion
    }
}
