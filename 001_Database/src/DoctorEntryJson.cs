/*
 * Data contract with three strings written as key, xh and zdlr. SequenceNo is text here, so
 * ordering by it compares characters and puts "10" before "2".
 */
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class DoctorEntryJson
    {
        string _key = string.Empty;
        [DataMember]
        public string key{ set{  _key=value ;}get{ return _key; }}
        string _SequenceNo = string.Empty;
        [DataMember(Name = "xh")]
        public string SequenceNo{ set{  _SequenceNo=value ;}get{ return _SequenceNo; }}
        string _AutoEntry = string.Empty;
        [DataMember(Name = "zdlr")]
        public string AutoEntry { set { _AutoEntry = value; } get { return _AutoEntry; } }
    }
}
