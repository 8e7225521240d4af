/*
 * Holds two strings, serialized as gwycfid and sjid, that each property stores and returns
 * unchanged; nothing here relates one to the other.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class gwzzJson
    {
        private string _gwycfid = String.Empty;
        private string _sjid = String.Empty;

        #region Public 属性


        [DataMember(Name = "gwycfid")]
        public string PunishmentId
        {
            get
            {
                return _gwycfid;
            }
            set
            {
                _gwycfid = value;
            }
        }




        /// <summary>
        /// Serialized as "sjid", the same wire key WorkflowFieldObj uses for its own EventId.
        /// </summary>
        [DataMember(Name = "sjid")]
        public string EventId
        {
            get
            {
                return _sjid;
            }
            set
            {
                _sjid = value;
            }
        }




        #endregion
    }
}
