/*
 * Holds one data-contract row with user, group and label text, double upper, lower and total
 * values, and a note. Each is exposed through a [DataMember] property with a plain getter and
 * setter. TotalValue is stored exactly as given; nothing here sums it from other values.
 */
using System.Data.SqlClient;
using System.Runtime.Serialization;
using System.ComponentModel;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class MeasurementSummary
    {
        private string _userId = string.Empty;
        private string _group = string.Empty;
        private string _label = string.Empty;
        private double _upper = DefaultValue.DefaultValueForDouble;
        private double _lower = DefaultValue.DefaultValueForDouble;
        /// <summary>
        /// Starts at the shared DefaultValue double constant when the object is constructed. After
        /// deserialization the value is 0 if the member is missing from the payload, because the
        /// serializer skips initializers.
        /// </summary>
        private double _totalValue = DefaultValue.DefaultValueForDouble;
        private string _note = string.Empty;
        
        public MeasurementSummary()
        {
        }

        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        [DataMember]
        public string Group
        {
            get { return _group; }
            set { _group = value; }
        }

        [DataMember]
        public string Label
        {
            get { return _label; }
            set { _label = value; }
        }

        [DataMember]
        public double Upper
        {
            get { return _upper; }
            set { _upper = value; }
        }

        [DataMember]
        public double Lower
        {
            get { return _lower; }
            set { _lower = value; }
        }

        [DataMember]
        public double TotalValue
        {
            get { return _totalValue; }
            set { _totalValue = value; }
        }

        [DataMember]
        public string Note
        {
            get { return _note; }
            set { _note = value; }
        }

    }

}
