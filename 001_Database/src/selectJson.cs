/*
 * Option contract with a key and a label. OptionKey is serialized as key, so JSON consumers see
 * the same key name used by the key properties elsewhere.
 */
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class selectJson
    {
        string _OptionKey = string.Empty;
        [DataMember(Name = "key")]
        public string OptionKey
        {
            set{  _OptionKey=value ;}
            get{ return _OptionKey; }
        }
        string _label = string.Empty;
        [DataMember]
        public string label
        {
            set{  _label=value ;}
            get{ return _label; }
        }
    }
}
