/*
 * Plain in-memory record for one prescription detail line. PatientID and RegisterId tie it to a
 * patient and a registration, and KeyValue identifies the line itself. It carries no serialization
 * attributes, so any mapping to storage or JSON happens in the code that fills it. Every field is
 * a string initialized to empty, so reading an unset property yields "" rather than null.
 */
namespace Database
{
    public class ObjPreMx
    {
        private string _PatientID = string.Empty;
        /// <summary>
        /// 患者唯一标识号.
        /// </summary>
        public string PatientID
        {
            get { return _PatientID; }
            set { _PatientID = value; }
        }
        private string _RegisterId = string.Empty;
        /// <summary>
        /// 挂号ID.
        /// </summary>
        public string RegisterId
        {
            get { return _RegisterId; }
            set { _RegisterId = value; }
        }
        /// <summary>
        /// ID is a separate field from RegisterId even though both carry the same summary; setting
        /// one leaves the other unchanged.
        /// </summary>
        private string _ID = string.Empty;
        /// <summary>
        /// 挂号ID.
        /// </summary>
        public string ID
        {
            get { return _ID; }
            set { _ID = value; }
        }
        private string _KeyValue = string.Empty;
        /// <summary>
        /// 明细ID.
        /// </summary>
        public string KeyValue
        {
            get { return _KeyValue; }
            set { _KeyValue = value; }
        }
        private string _PreNo = string.Empty;
        /// <summary>
        /// 处方号.
        /// </summary>
        public string PreNo
        {
            get { return _PreNo; }
            set { _PreNo = value; }
        }
        /// <summary>
        /// Name and type are independent strings; nothing here checks that a type was supplied for
        /// a given name.
        /// </summary>
        private string _MedicineName = string.Empty;
        /// <summary>
        /// 药物名称.
        /// </summary>
        public string MedicineName
        {
            get { return _MedicineName; }
            set { _MedicineName = value; }
        }
        private string _MedicineType = string.Empty;
        /// <summary>
        /// 药物类型.
        /// </summary>
        public string MedicineType
        {
            get { return _MedicineType; }
            set { _MedicineType = value; }
        }
        private string _Specifications = string.Empty;
        /// <summary>
        /// 规格.
        /// </summary>
        public string Specifications
        {
            get { return _Specifications; }
            set { _Specifications = value; }
        }
        /// <summary>
        /// Dosage, No and Unit are kept as free text with no parsing, so a quantity such as "2" is
        /// never checked as a number, and any arithmetic on it must convert it first.
        /// </summary>
        private string _Dosage = string.Empty;
        /// <summary>
        /// 剂量.
        /// </summary>
        public string Dosage
        {
            get { return _Dosage; }
            set { _Dosage = value; }
        }
        private string _No = string.Empty;
        /// <summary>
        /// 数量.
        /// </summary>
        public string No
        {
            get { return _No; }
            set { _No = value; }
        }
        private string _Method = string.Empty;
        /// <summary>
        /// 用药频次.
        /// </summary>
        public string Method
        {
            get { return _Method; }
            set { _Method = value; }
        }
        /// <summary>
        /// Unit is independent of Specifications; nothing here ties one to the other or validates
        /// either.
        /// </summary>
        private string _Unit = string.Empty;
        /// <summary>
        /// 单位.
        /// </summary>
        public string Unit
        {
            get { return _Unit; }
            set { _Unit = value; }
        }
    }
}
