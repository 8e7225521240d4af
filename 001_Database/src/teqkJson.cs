/*
 * Data contract for one row identified by key and by a sample id written as sjid. It also holds a
 * title under tejbtmd, a sub item under xj, and five members tfw, tx, td, tj and xl that keep
 * their property names. Every member is a string defaulting to empty.
 */
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class teqkJson
    {
         string _key = string.Empty;
         [DataMember]
         public string key
         {
             set{  _key=value ;}
             get{ return _key; }
         }
         string _SampleId = string.Empty;
         [DataMember(Name = "sjid")]
         public string SampleId { set { _SampleId = value; } get { return _SampleId; } }
         string _SpecialTitle = string.Empty;
         [DataMember(Name = "tejbtmd")]
         public string SpecialTitle{set{ _SpecialTitle = value; }get{ return _SpecialTitle; }}
         /// <summary>
         /// These five have no Name argument, so their JSON keys match the property names exactly,
         /// and renaming a property also renames its key.
         /// </summary>
         string _tfw = string.Empty;
         [DataMember]
         public string tfw{set{ _tfw = value; }get{ return _tfw; }}
         string _tx = string.Empty;
         [DataMember]
         public string tx{set{ _tx = value; }get{ return _tx; }}
         string _td = string.Empty;
         [DataMember]
         public string td{set{ _td = value; }get{ return _td; }}
         string _tj = string.Empty;
         [DataMember]
         public string tj{set{ _tj = value; }get{ return _tj; }}
         string _xl = string.Empty;
         [DataMember]
         public string xl{set{ _xl = value; }get{ return _xl; }}
         string _SubItem = string.Empty;
         [DataMember(Name = "xj")]
         public string SubItem { set { _SubItem = value; } get { return _SubItem; } }
    }
}
