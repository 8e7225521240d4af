/*
 * Carries nine strings and four dates between callers and a data-contract serializer. Each
 * property reads or writes only its own field under the wire name in its attribute. Values such as
 * IdNumber and PhoneNumber are stored as free text, with no format check.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    [DataContract]
    public class PersonRecordJson
    {
        /// <summary>
        /// Strings start empty on constructed objects. DataContractJsonSerializer and
        /// DataContractSerializer skip field initializers when reading, so absent members
        /// deserialize as null, and callers should guard before calling string methods on them.
        /// </summary>
        private string _grid = string.Empty;
        private string _dyb = String.Empty;
        private string _dybid = String.Empty;
        private string _lxdh = String.Empty;
        /// <summary>
        /// On constructed objects, the four dates share the eroStandComm value
        /// DefaultValue.DefaultValueForNullDate as their unset marker. After deserialization a
        /// missing date is default(DateTime) instead, so a check for an unset date may need to
        /// accept both.
        /// </summary>
        private DateTime _mcyj = DefaultValue.DefaultValueForNullDate;
        private DateTime _jdrq = DefaultValue.DefaultValueForNullDate;
        private DateTime _fmrq = DefaultValue.DefaultValueForNullDate;
        private string _hyzk = String.Empty;
        private string _ar_xm = String.Empty;
        private string _ar_sfzhm = String.Empty;
        private string _ar_lxdh = String.Empty;
        private DateTime _ar_csrq = DefaultValue.DefaultValueForNullDate;
        private string _chxydz_arrdqid = String.Empty;

        #region Public 属性

        [DataMember(Name = "grid")]
        public string GridCode
        {
            get
            {
                return _grid;
            }
            set
            {
                _grid = value;
            }
        }

        #region Public 属性

        [DataMember(Name = "dyb")]
        public string Ledger
        {
            get
            {
                return _dyb;
            }
            set
            {
                _dyb = value;
            }
        }
        /// <summary>
        /// dybid carries no Name, so it is written as "dybid", matching the lowercase style of the
        /// renamed members around it.
        /// </summary>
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
        [DataMember(Name = "lxdh")]
        public string PhoneNumber
        {
            get
            {
                return _lxdh;
            }
            set
            {
                _lxdh = value;
            }
        }
        [DataMember(Name = "mcyj")]
        public DateTime ReportDate
        {
            get
            {
                return _mcyj;
            }
            set
            {
                _mcyj = value;
            }
        }
        [DataMember(Name = "jdrq")]
        public DateTime IdentificationDate
        {
            get
            {
                return _jdrq;
            }
            set
            {
                _jdrq = value;
            }
        }
        [DataMember(Name = "fmrq")]
        public DateTime IssueDate
        {
            get
            {
                return _fmrq;
            }
            set
            {
                _fmrq = value;
            }
        }
        [DataMember(Name = "hyzk")]
        public string MaritalStatus
        {
            get
            {
                return _hyzk;
            }
            set
            {
                _hyzk = value;
            }
        }
        [DataMember(Name = "ar_xm")]
        public string PersonName
        {
            get
            {
                return _ar_xm;
            }
            set
            {
                _ar_xm = value;
            }
        }
        /// <summary>
        /// IdNumber is a string, so leading zeros and non-digit characters are kept exactly as
        /// received.
        /// </summary>
        [DataMember(Name = "ar_sfzhm")]
        public string IdNumber
        {
            get
            {
                return _ar_sfzhm;
            }
            set
            {
                _ar_sfzhm = value;
            }
        }
        [DataMember(Name = "ar_lxdh")]
        public string PersonPhone
        {
            get
            {
                return _ar_lxdh;
            }
            set
            {
                _ar_lxdh = value;
            }
        }
        [DataMember(Name = "ar_csrq")]
        public DateTime BirthDate
        {
            get
            {
                return _ar_csrq;
            }
            set
            {
                _ar_csrq = value;
            }
        }
        /// <summary>
        /// The long wire key "chxydz_arrdqid" must be matched exactly, underscores included, for
        /// this value to deserialize. A mismatch leaves the value at its default and raises no
        /// error.
        /// </summary>
        [DataMember(Name = "chxydz_arrdqid")]
        public string CurrentAddressId
        {
            get
            {
                return _chxydz_arrdqid;
            }
            set
            {
                _chxydz_arrdqid = value;
            }
        }
        #endregion

        #endregion
    }
}
