/*
 * Data contract for one order entry: key, quantity as sl, a free flag, an execution time and an
 * order id.
 */
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class yzJson
    {
        private string _key = string.Empty;
        /// <summary>
        /// Quantity defaults to 1 and IsFree to false, so an entry created without setting them
        /// counts as one unit with the free flag off.
        /// </summary>
        private int _Quantity = 1;
        private bool _IsFree = false;
        /// <summary>
        /// The execution time is text, so no format is enforced before it is written as yz_zxsj.
        /// </summary>
        private string _ExecutionTime = string.Empty;
        private string _OrderId = string.Empty;
        [DataMember]
        public string key{ set{  _key=value ;}get{ return _key; }}
        [DataMember(Name = "sl")]
        public int Quantity{ set{  _Quantity=value ;}get{ return _Quantity; }}
        [DataMember(Name = "free")]
        public bool IsFree{ set{  _IsFree=value ;}get{ return _IsFree; }}
        [DataMember(Name = "yz_zxsj")]
        public string ExecutionTime{set{ _ExecutionTime = value; }get{ return _ExecutionTime; }}
        [DataMember(Name = "yzid")]
        public string OrderId { set { _OrderId = value; } get { return _OrderId; } }
    }
}
