/*
 * Plain record for one TCT result: sample and serial ids, barcode, patient name, doctor, result
 * date, the result text and the opinion text. It has no serialization attributes. Each of the
 * eight string properties defaults to empty, so an unset value reads as "" instead of null.
 */
namespace Database
{
    public class ObjTCT
    {
        /// <summary>
        /// SampleId and Id are two separate fields; neither is derived from the other.
        /// </summary>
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
        /// Date is plain text, so it is never parsed and keeps whatever format the source supplies.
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
        /// <summary>
        /// TCT_RESULT and TCT_NAME are stored independently; filling one never fills the other.
        /// </summary>
        private string _TCT_RESULT = string.Empty;
        /// <summary>
        /// 诊断结果.
        /// </summary>
        public string TCT_RESULT
        {
            get { return _TCT_RESULT; }
            set { _TCT_RESULT = value; }
        }
        private string _TCT_NAME = string.Empty;
        /// <summary>
        /// 诊断意见.
        /// </summary>
        public string TCT_NAME
        {
            get { return _TCT_NAME; }
            set { _TCT_NAME = value; }
        }
    }
}
