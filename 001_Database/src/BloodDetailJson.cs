/*
 * Data-contract shape for one result row, written as key, jg, pj and xh. Every string starts empty
 * and SequenceNo starts at 0, so a newly constructed instance serializes without nulls.
 */
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class BloodDetailJson
    {
        string _key = string.Empty;
        [DataMember]
        public string key{ set{  _key=value ;}get{ return _key; }}
        string _Result = string.Empty;
        /// <summary>
        /// Members given a Name argument keep that JSON key if the C# property is renamed; key
        /// above has none, so its JSON key follows the property name.
        /// </summary>
        [DataMember(Name = "jg")]
        public string Result { set { _Result = value; } get { return _Result; } }
        string _Evaluation = string.Empty;
        [DataMember(Name = "pj")]
        public string Evaluation { set { _Evaluation = value; } get { return _Evaluation; } }
        int _SequenceNo = 0;
        [DataMember(Name = "xh")]
        public int SequenceNo { set { _SequenceNo = value; } get { return _SequenceNo; } }
    }
}
