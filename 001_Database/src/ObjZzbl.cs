/*
 * Plain record for one result, with the same sample, serial, barcode, patient, doctor and date
 * fields as ObjTCT. In place of a result and opinion pair it holds a single ZZBL_RESULT text. The
 * two classes share no base type, so a change to the common fields has to be made in both. Every
 * property is a string defaulting to empty.
 */
namespace Database
{
    public class ObjZzbl
    {
        private string _SampleId = string.Empty;
        /// <summary>
        /// 数据ID
        /// </summary>
        public string SampleId
        {
            get { return _SampleId; }
            set { _SampleId = value; }
        }
        private string _Id = string.Empty;
        /// <summary>
        /// 流水号.
        /// </summary>
        public string Id
        {
            get { return _Id; }
            set { _Id = value; }
        }
        private string _Barcode = string.Empty;
        /// <summary>
        /// 条形码.
        /// </summary>
        public string Barcode
        {
            get { return _Barcode; }
            set { _Barcode = value; }
        }
        private string _PatientName = string.Empty;
        /// <summary>
        /// 患者名.
        /// </summary>
        public string PatientName
        {
            get { return _PatientName; }
            set { _PatientName = value; }
        }
        private string _Doctor = string.Empty;
        /// <summary>
        /// 医师.
        /// </summary>
        public string Doctor
        {
            get { return _Doctor; }
            set { _Doctor = value; }
        }
        /// <summary>
        /// Kept as text like the other fields; no date parsing or validation happens here.
        /// </summary>
        private string _Date = string.Empty;
        /// <summary>
        /// 结果时间.
        /// </summary>
        public string Date
        {
            get { return _Date; }
            set { _Date = value; }
        }
        private string _ZZBL_RESULT = string.Empty;
        /// <summary>
        /// 诊断结果.
        /// </summary>
        public string ZZBL_RESULT
        {
            get { return _ZZBL_RESULT; }
            set { _ZZBL_RESULT = value; }
        }
    }
}
