/*
 * Holds one sj_print_mx entry as a data-contract object of seven strings. Each is exposed by a
 * [DataMember] property that returns or stores the field unchanged. Every field starts as
 * string.Empty, and the empty constructor adds nothing.
 */
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class sj_print_mx
    {
        //属性
        private string _sjid = string.Empty;
        private string _dybid = string.Empty;
        private string _row = string.Empty;
        private string _xm = string.Empty;
        private string _mc = string.Empty;
        private string _zb = string.Empty;
        private string _sm = string.Empty;

        public sj_print_mx() { }


        /// <summary>
        /// JobId has the same property name as sj_print.JobId, but nothing here requires a matching
        /// sj_print to exist.
        /// </summary>
        [DataMember]
        public string JobId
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

        [DataMember]
        public string dybid
        {
            get
            {
                return _dybid;
            }
            set
            {
                _dybid = value;
            }
        }

        /// <summary>
        /// Row and Position are strings, so ordering by them is textual; under ordinal comparison
        /// "10" sorts before "2".
        /// </summary>
        [DataMember]
        public string Row
        {
            get
            {
                return _row;
            }
            set
            {
                _row = value;
            }
        }

        [DataMember]
        public string Subject
        {
            get
            {
                return _xm;
            }
            set
            {
                _xm = value;
            }
        }

        [DataMember]
        public string Caption
        {
            get
            {
                return _mc;
            }
            set
            {
                _mc = value;
            }
        }

        [DataMember]
        public string Position
        {
            get
            {
                return _zb;
            }
            set
            {
                _zb = value;
            }
        }

        /// <summary>
        /// Note is free text with no length limit here.
        /// </summary>
        [DataMember]
        public string Note
        {
            get
            {
                return _sm;
            }
            set
            {
                _sm = value;
            }
        }

    }
}
