/*
 * Plain record of one registration: patient and registration ids, the registration time, the
 * department, the consultation room, the doctor and the room's sequence number. No serialization
 * attributes are present, and all seven properties are strings defaulting to empty.
 */
namespace Database
{
    public class ObjRegister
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
        /// The time is stored as text, so no format is enforced. Sorting by it only orders
        /// correctly when every value uses the same zero-padded layout.
        /// </summary>
        private string _RegisterTime = string.Empty;
        /// <summary>
        /// 挂号时间.
        /// </summary>
        public string RegisterTime
        {
            get { return _RegisterTime; }
            set { _RegisterTime = value; }
        }
        private string _DepartmentsName = string.Empty;
        /// <summary>
        /// 科室名称.
        /// </summary>
        public string DepartmentsName
        {
            get { return _DepartmentsName; }
            set { _DepartmentsName = value; }
        }
        private string _ConsultationRoom = string.Empty;
        /// <summary>
        /// 诊室名称.
        /// </summary>
        public string ConsultationRoom
        {
            get { return _ConsultationRoom; }
            set { _ConsultationRoom = value; }
        }
        private string _DoctorName = string.Empty;
        /// <summary>
        /// 医生姓名.
        /// </summary>
        public string DoctorName
        {
            get { return _DoctorName; }
            set { _DoctorName = value; }
        }
        /// <summary>
        /// No is text as well, so comparing two values as strings puts "10" ahead of "9".
        /// </summary>
        private string _No = string.Empty;
        /// <summary>
        /// 诊室序号.
        /// </summary>
        public string No
        {
            get { return _No; }
            set { _No = value; }
        }
    }
}
