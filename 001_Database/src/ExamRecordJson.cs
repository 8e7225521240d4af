/*
 * Data contract for one exam row that nests a selectJson option under bsmc, next to a category
 * name, a bool flag, a sequence number and a description.
 */
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class ExamRecordJson
    {
        string _key = string.Empty;
        [DataMember]
        public string key{ set{  _key=value ;}get{ return _key; }}
        string _CategoryName = string.Empty;
        [DataMember(Name = "lbmc")]
        public string CategoryName{set{ _CategoryName = value; }get{ return _CategoryName; }}
        /// <summary>
        /// Starts null, so unless a caller assigns a selectJson, the bsmc member is written as null
        /// rather than as an object with key and label.
        /// </summary>
        selectJson _ExamOption = null;
        [DataMember(Name = "bsmc")]
        public selectJson ExamOption{set{ _ExamOption = value; }get{ return _ExamOption; }}
        bool _IsInpatient = false;
        [DataMember(Name = "zy")]
        public bool IsInpatient{set{ _IsInpatient = value; }get{ return _IsInpatient; }}
        /// <summary>
        /// Defaults to 1, not 0, so a record created without setting SequenceNo is numbered as the
        /// first row.
        /// </summary>
        int _SequenceNo = 1;
        [DataMember(Name = "xh")]
        public int SequenceNo { set { _SequenceNo = value; } get { return _SequenceNo; } }
        string _Description = string.Empty;
        [DataMember(Name = "sm")]
        public string Description { set { _Description = value; } get { return _Description; } }
    }
}
