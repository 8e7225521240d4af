/*
 * Minimal label/value pair contract. Inside the value property's setter, the word value names the
 * incoming argument, not the property itself.
 */
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class objJson
    {
        string _label = string.Empty;
        [DataMember]
        public string label{ set { _label = value; } get { return _label; } }
        string _value = string.Empty;
        [DataMember]
        public string value { set { _value = value; } get { return _value; } }
    }
}
