/*
 * Carries a named scope attached to an operator, with a note and a status. It is a data contract
 * whose properties only pass values through private fields.
 */
using System;
using System.ComponentModel;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class OperatorTemplate
    {
        public OperatorTemplate()
        {
        }
        private string _userId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        /// <summary>
        /// ScopeId and ScopeName are stored separately, and nothing keeps the name in step with the
        /// id.
        /// </summary>
        private string _scopeId = string.Empty;
        [DataMember]
        public string ScopeId
        {
            get { return _scopeId; }
            set { _scopeId = value; }
        }
        private string _operatorId = string.Empty;
        [DataMember]
        public string OperatorId
        {
            get { return _operatorId; }
            set { _operatorId = value; }
        }
        private string _scopeName = string.Empty;
        [DataMember]
        public string ScopeName
        {
            get { return _scopeName; }
            set { _scopeName = value; }
        }
        private string _note = string.Empty;
        [DataMember]
        public string Note
        {
            get { return _note; }
            set { _note = value; }
        }
        /// <summary>
        /// Starts at the shared DefaultValue byte constant and, as a byte, holds 0 to 255.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        /// <summary>
        /// As with the other members, a value absent from incoming data is left at the CLR default,
        /// here DateTime.MinValue.
        /// </summary>
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
