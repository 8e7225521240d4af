/*
 * Holds one SurveyLogDetail as private fields behind plain get/set properties, each marked
 * [DataMember] so a DataContractSerializer can move the object between processes as one flat
 * payload. No property checks, computes or clears anything, so values go out exactly as callers
 * assigned them, null included. Field initializers give strings string.Empty and give dates and
 * bytes DefaultValue constants from eroStandComm, but they run only when code calls new. LogId
 * through UserId, plus TargetId, UnitId, State and last_modified, appear with the same names and
 * types in SurveyLogRecord and SurveyLogSummary, yet no base class is shared, so a change to one
 * of them has to be repeated in each class.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// With no Name or Namespace given, the contract name is the class name and its namespace is
    /// derived from the CLR namespace Database, so renaming the class or moving it changes what
    /// serialized peers expect.
    /// </summary>
    [DataContract]
    public class SurveyLogDetail
    {
        /// <summary>
        /// Every backing field has an initializer, so a freshly constructed instance holds no null
        /// strings; a setter can still store null because none of them checks its value.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        /// <summary>
        /// An unset date here equals DefaultValue.DefaultValueForNullDate, so code that tests for
        /// "no date" has to compare against that constant rather than assume default(DateTime).
        /// </summary>
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _djid = string.Empty;
        private string _ycfid = string.Empty;
        private string _ckid = string.Empty;
        private string _yq_gg_bzfw = string.Empty;
        private DateTime _nt_sj = DefaultValue.DefaultValueForNullDate;
        private string _nt_cj_yz = string.Empty;
        /// <summary>
        /// Each byte field sits beside a string of similar name (_nt_cj_yz with _nt_cj_yz2, _nt_yz
        /// with _nt_yz2, and the same in both _cc_ groups); nothing keeps a pair in step, so
        /// callers set each half themselves.
        /// </summary>
        private byte _nt_cj_yz2 = DefaultValue.DefaultValueForByte;
        private string _nt_yz = string.Empty;
        private byte _nt_yz2 = DefaultValue.DefaultValueForByte;
        private string _nt_jg = string.Empty;
        /// <summary>
        /// The _1 and _2 fields form two parallel groups of one date, two strings and two bytes,
        /// exposed as the ...First and ...Second properties; filling the first group never touches
        /// the second.
        /// </summary>
        private DateTime _cc_rq_1 = DefaultValue.DefaultValueForNullDate;
        private string _cc_cj_yz_1 = string.Empty;
        private byte _cc_cj_yz2_1 = DefaultValue.DefaultValueForByte;
        private string _cc_yz_1 = string.Empty;
        private byte _cc_yz2_1 = DefaultValue.DefaultValueForByte;
        private DateTime _cc_rq_2 = DefaultValue.DefaultValueForNullDate;
        private string _cc_cj_yz_2 = string.Empty;
        private byte _cc_cj_yz2_2 = DefaultValue.DefaultValueForByte;
        private string _cc_yz_2 = string.Empty;
        private byte _cc_yz2_2 = DefaultValue.DefaultValueForByte;
        private string _tbdwid = string.Empty;
        private string _tbdwmc = string.Empty;
        private string _tbr = string.Empty;
        private string _tbrid = string.Empty;
        private DateTime _tbrq = DefaultValue.DefaultValueForNullDate;
        private string _dwid = string.Empty;


        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


    /// <summary>
    /// Does nothing beyond the field initializers. DataContractSerializer builds instances without
    /// calling it or running those initializers, so a member absent from incoming data ends up null
    /// or default(T), not string.Empty or a DefaultValue constant.
    /// </summary>
    public SurveyLogDetail()
      {	}
     
     /// <summary>
     /// No Name is set on any [DataMember], so each property name is the serialized member name and
     /// renaming one breaks existing payloads; without Order, members are written in alphabetical
     /// order, not declaration order.
     /// </summary>
     [DataMember]
     public string LogId
     {
         get { return _rzid; }
         set { _rzid = value; }
     }

     [DataMember]
     public string OperatorId
     {
         get { return _czyid; }
         set { _czyid = value; }
     }

     [DataMember]
     public string OperatorName
     {
         get { return _czyxm; }
         set { _czyxm = value; }
     }

     [DataMember]
     public DateTime RecordDate
     {
         get { return _rq; }
         set { _rq = value; }
     }

     /// <summary>
     /// The lowercase names status, tbrid and last_modified are wire names as they stand; changing
     /// their case renames the contract member.
     /// </summary>
     [DataMember]
     public string status
     {
         get { return _status; }
         set { _status = value; }
     }

     [DataMember]
     public string LogRemark
     {
         get { return _rzbz; }
         set { _rzbz = value; }
     }

     [DataMember]
     public string UserId
     {
         get { return _yhid; }
         set { _yhid = value; }
     }

     [DataMember]
     public string DocumentId
     {
         get { return _djid; }
         set { _djid = value; }
     }


     [DataMember]
     public string ExceptionId
     {
         get { return _ycfid; }
         set { _ycfid = value; }
     }

     [DataMember]
     public string TargetId
     {
         get { return _ckid; }
         set { _ckid = value; }
     }

     [DataMember]
     public string RequirementScope
     {
         get { return _yq_gg_bzfw; }
         set { _yq_gg_bzfw = value; }
     }

     [DataMember]
     public DateTime NegotiationTime
     {
         get { return _nt_sj; }
         set { _nt_sj = value; }
     }


     [DataMember]
     public string NegotiationDealValue
     {
         get { return _nt_cj_yz; }
         set { _nt_cj_yz = value; }
     }


        /// <summary>
        /// A byte code holds only 0 to 255, and no code ties it to NegotiationDealValue above it.
        /// </summary>
        [DataMember]
        public byte NegotiationDealValueCode
        {
            get { return _nt_cj_yz2; }
            set { _nt_cj_yz2 = value; }
        }

     [DataMember]
     public string NegotiationValue
     {
         get { return _nt_yz; }
         set { _nt_yz = value; }
     }

        [DataMember]
        public byte NegotiationValueCode
        {
            get { return _nt_yz2; }
            set { _nt_yz2 = value; }
        }


        [DataMember]
     public string NegotiationResult
     {
         get { return _nt_jg; }
         set { _nt_jg = value; }
     }

     [DataMember]
     public DateTime CheckDateFirst
     {
         get { return _cc_rq_1; }
         set { _cc_rq_1 = value; }
     }


     [DataMember]
     public string CheckDealValueFirst
     {
         get { return _cc_cj_yz_1; }
         set { _cc_cj_yz_1 = value; }
     }


        [DataMember]
        public byte CheckDealValueCodeFirst
        {
            get { return _cc_cj_yz2_1; }
            set { _cc_cj_yz2_1 = value; }
        }

     [DataMember]
     public string CheckValueFirst
     {
         get { return _cc_yz_1; }
         set { _cc_yz_1 = value; }
     }

        [DataMember]
        public byte CheckValueCodeFirst
        {
            get { return _cc_yz2_1; }
            set { _cc_yz2_1 = value; }
        }

     [DataMember]
     public DateTime CheckDateSecond
     {
         get { return _cc_rq_2; }
         set { _cc_rq_2 = value; }
     }


     [DataMember]
     public string CheckDealValueSecond
     {
         get { return _cc_cj_yz_2; }
         set { _cc_cj_yz_2 = value; }
     }

        [DataMember]
        public byte CheckDealValueCodeSecond
        {
            get { return _cc_cj_yz2_2; }
            set { _cc_cj_yz2_2 = value; }
        }

     [DataMember]
     public string CheckValueSecond
     {
         get { return _cc_yz_2; }
         set { _cc_yz_2 = value; }
     }

        [DataMember]
        public byte CheckValueCodeSecond
        {
            get { return _cc_yz2_2; }
            set { _cc_yz2_2 = value; }
        }


        [DataMember]
     public string ReporterUnitId
     {
         get { return _tbdwid; }
         set { _tbdwid = value; }
     }

     [DataMember]
     public string ReporterUnitName
     {
         get { return _tbdwmc; }
         set { _tbdwmc = value; }
     }

     [DataMember]
     public string Reporter
     {
         get { return _tbr; }
         set { _tbr = value; }
     }

     [DataMember]
     public string tbrid
     {
         get { return _tbrid; }
         set { _tbrid = value; }
     }

     [DataMember]
     public DateTime ReportDate
     {
         get { return _tbrq; }
         set { _tbrq = value; }
     }

     [DataMember]
     public string UnitId
     {
         get { return _dwid; }
         set { _dwid = value; }
     }

    [DataMember]
    public byte State
    {
        get { return _zt; }
        set { _zt = value; }
    }

    /// <summary>
    /// Only callers assign this; setting any other property does not refresh it.
    /// </summary>
    [DataMember]
    public DateTime last_modified
    {
        get { return _last_modified; }
        set { _last_modified = value; }
    }

    }
}
