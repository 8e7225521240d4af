/*
 * Holds one row of analysis figures as a plain serializable record: identifiers, a name, four
 * double measures, an evaluation text, a status byte, and creation, update, deletion and period
 * bookkeeping. Each public property reads and writes only its own private field. No member
 * validates input, computes a value or depends on another, so properties may be set in any order.
 * Because the class is a [DataContract] with [DataMember] on every property,
 * DataContractSerializer writes the property names, not the private fields, as the wire names.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 标尺弹性元素 (中间数据-业务分析)。
    /// </summary>
    [DataContract]
    public class HospitalAnalysisBenchmark
    {
        /// <summary>
        /// Leaves all state to the field initializers below. DataContractSerializer does not run
        /// constructors or field initializers when it deserializes, so members absent from the
        /// incoming data end up null, 0, false or DateTime.MinValue rather than the defaults
        /// written here.
        /// </summary>
        public HospitalAnalysisBenchmark()
        {
        }

        /// <summary>
        /// String members start as string.Empty, but the setters store whatever they are given, so
        /// a caller can still put null here.
        /// </summary>
        string _yhid = string.Empty;
        [ DataMember ]
        public string UserId
        {
            get{ return _yhid;}
            set{ _yhid = value;}
        }
        string _dbzlyid = string.Empty;
        [ DataMember ]
        public string SourceId
        {
            get{ return _dbzlyid;}
            set{ _dbzlyid = value;}
        }
        string _yyfxid = string.Empty;
        [ DataMember ]
        public string AnalysisId
        {
            get{ return _yyfxid;}
            set{ _yyfxid = value;}
        }
        string _mc = string.Empty;
        [ DataMember ]
        public string Name
        {
            get{ return _mc;}
            set{ _mc = value;}
        }
        /// <summary>
        /// The four double measures start from a shared DefaultValue member; code that tells a set
        /// value from an unset one has to compare with that same member.
        /// </summary>
        double _srl = DefaultValue.DefaultValueForDouble;
        [ DataMember ]
        public double IncomeRate
        {
            get{ return _srl;}
            set{ _srl = value;}
        }
        double _bfb = DefaultValue.DefaultValueForDouble;
        [ DataMember ]
        public double Percentage
        {
            get{ return _bfb;}
            set{ _bfb = value;}
        }
        double _tjz1 = DefaultValue.DefaultValueForDouble;
        [ DataMember ]
        public double Threshold1
        {
            get{ return _tjz1;}
            set{ _tjz1 = value;}
        }
        double _tjz2 = DefaultValue.DefaultValueForDouble;
        [ DataMember ]
        public double Threshold2
        {
            get{ return _tjz2;}
            set{ _tjz2 = value;}
        }
        string _pj = string.Empty;
        [ DataMember ]
        public string Evaluation
        {
            get{ return _pj;}
            set{ _pj = value;}
        }
        /// <summary>
        /// A byte holds 0 to 255, so an int code must be cast before assignment. Outside a checked
        /// context, a cast of a larger value keeps only its low 8 bits (300 becomes 44).
        /// </summary>
        byte _zt = DefaultValue.DefaultValueForByte;
        [ DataMember ]
        public byte Status
        {
            get{ return _zt;}
            set{ _zt = value;}
        }
        string _dwid = string.Empty;
        [ DataMember ]
        public string UnitId
        {
            get{ return _dwid;}
            set{ _dwid = value;}
        }
        /// <summary>
        /// Version is a DateTime, not a number. As a value type it cannot be null, so its only
        /// unassigned state is the DefaultValue date it starts with.
        /// </summary>
        DateTime _bbh = DefaultValue.DefaultValueForNullDate;
        [ DataMember ]
        public DateTime Version
        {
            get{ return _bbh;}
            set{ _bbh = value;}
        }
        DateTime _cjrq = DefaultValue.DefaultValueForNullDate;
        [ DataMember ]
        public DateTime CreatedDate
        {
            get{ return _cjrq;}
            set{ _cjrq = value;}
        }
        string _cjczyid = string.Empty;
        [ DataMember ]
        public string CreatedById
        {
            get{ return _cjczyid;}
            set{ _cjczyid = value;}
        }
        string _cjczyxm = string.Empty;
        [ DataMember ]
        public string CreatedByName
        {
            get{ return _cjczyxm;}
            set{ _cjczyxm = value;}
        }
        DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
        [ DataMember ]
        public DateTime UpdatedDate
        {
            get{ return _gxrq;}
            set{ _gxrq = value;}
        }
        string _gxczyxm = string.Empty;
        [ DataMember ]
        public string UpdatedByName
        {
            get{ return _gxczyxm;}
            set{ _gxczyxm = value;}
        }
        DateTime _scrq = DefaultValue.DefaultValueForNullDate;
        [ DataMember ]
        public DateTime DeletedDate
        {
            get{ return _scrq;}
            set{ _scrq = value;}
        }
        string _scczyid = string.Empty;
        [ DataMember ]
        public string DeletedById
        {
            get{ return _scczyid;}
            set{ _scczyid = value;}
        }
        string _scczyxm = string.Empty;
        [ DataMember ]
        public string DeletedByName
        {
            get{ return _scczyxm;}
            set{ _scczyxm = value;}
        }
        string _sctx = string.Empty;
        [ DataMember ]
        public string DeleteReason
        {
            get{ return _sctx;}
            set{ _sctx = value;}
        }
        bool _sy_xz = false;
        [ DataMember ]
        public bool IsEnabled
        {
            get{ return _sy_xz;}
            set{ _sy_xz = value;}
        }
        /// <summary>
        /// No [DataMember] in this class sets Name, so the wire name here is exactly last_modified,
        /// and renaming any property changes the serialized data.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [ DataMember ]
        public DateTime last_modified
        {
            get{ return _last_modified;}
            set{ _last_modified = value;}
        }
        string _cjjqid = string.Empty;
        [ DataMember ]
        public string CreatedPeriodId
        {
            get{ return _cjjqid;}
            set{ _cjjqid = value;}
        }
        string _jqid = string.Empty;
        [ DataMember ]
        public string PeriodId
        {
            get{ return _jqid;}
            set{ _jqid = value;}
        }
    }
}
