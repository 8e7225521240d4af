/*
 * Holds the same row layout as HospitalAnalysisBenchmark, member for member, except that it has no
 * UpdatedByName, so an update is recorded only by its date. The two classes share no base type or
 * conversion, so any copy between them has to name each member, and a field added to one does not
 * appear in the other. Each property is a plain get/set over its own private field, marked for
 * DataContractSerializer under the property's name.
 */
using System;
using System.Data.SqlClient;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// 每个标尺元素
    /// </summary>
    [DataContract]
    public class HospitalAnalysisReportSource
    {
        /// <summary>
        /// Does nothing. Instances created with new get the field initializers, while
        /// DataContractSerializer skips both and leaves unsent members at their type defaults.
        /// </summary>
        public HospitalAnalysisReportSource()
        {
        }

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
        /// IncomeRate, Percentage, Threshold1 and Threshold2 are independent doubles. No member
        /// here keeps them in any order or range, so a Threshold1 above Threshold2 is stored as
        /// given.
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
        /// Status is a byte and Version below is a DateTime, and neither can hold null. An assigned
        /// value equal to the DefaultValue member it starts from cannot be told apart from one
        /// never assigned.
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
        /// <summary>
        /// Only the date of the last update is kept. The UpdatedByName member of
        /// HospitalAnalysisBenchmark has no counterpart here, so copying a benchmark row into this
        /// class drops it.
        /// </summary>
        DateTime _gxrq = DefaultValue.DefaultValueForNullDate;
        [ DataMember ]
        public DateTime UpdatedDate
        {
            get{ return _gxrq;}
            set{ _gxrq = value;}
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
        /// <summary>
        /// IsEnabled starts false, so a new instance is disabled until set, and one deserialized
        /// without this member is false as well.
        /// </summary>
        bool _sy_xz = false;
        [ DataMember ]
        public bool IsEnabled
        {
            get{ return _sy_xz;}
            set{ _sy_xz = value;}
        }
        /// <summary>
        /// With no Name on [DataMember], the wire name is the property name as written, so
        /// last_modified keeps its underscore form when serialized.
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
