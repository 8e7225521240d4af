/*
 * Holds one SurveyLogSummary as private fields behind plain get/set properties marked [DataMember]
 * for DataContractSerializer. It has the same LogId through UserId, DocumentId, TargetId,
 * ExceptionId, UnitId, State and last_modified members as SurveyLogDetail, plus an EntityId that
 * neither of the other two log classes has. Its own values are mostly decimals, and none is
 * computed from another here.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class SurveyLogSummary
    {
        /// <summary>
        /// Initializers run only on new; an instance rebuilt by DataContractSerializer gets null
        /// strings and default values for any member absent from the data.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private DateTime _rq = DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _etid = string.Empty;
        private string _djid = string.Empty;
        private string _ckid = string.Empty;

        private string _ycfid = string.Empty;
        /// <summary>
        /// A decimal absent from deserialized data becomes 0m, which matches this initializer only
        /// if DefaultValue.DefaultValueForDecimal is 0m.
        /// </summary>
        private decimal _nt_jbtmd = DefaultValue.DefaultValueForDecimal;
        private decimal _nt_sdj = DefaultValue.DefaultValueForDecimal;
        private decimal _cc_tz_1 = DefaultValue.DefaultValueForDecimal;
        private decimal _cc_tz_2 = DefaultValue.DefaultValueForDecimal;
        private string _yq_szch_zd = string.Empty;
        private string _yq_szch_zl = string.Empty;
        private string _yxys = string.Empty;

        private byte _zt = DefaultValue.DefaultValueForByte;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


    /// <summary>
    /// Empty; the field initializers supply every starting value, and the serializer bypasses this
    /// constructor.
    /// </summary>
    public SurveyLogSummary()
      {	}
     
    /// <summary>
    /// Each property name is the serialized member name because no Name is given, and without Order
    /// members are written alphabetically; renaming a property breaks existing payloads.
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
    /// status and last_modified keep lowercase wire names; changing their case changes the
    /// contract.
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
     public string EntityId
     {
         get { return _etid; }
         set { _etid = value; }
     }

     [DataMember]
     public string DocumentId
     {
         get { return _djid; }
         set { _djid = value; }
     }

     [DataMember]
     public string TargetId
     {
         get { return _ckid; }
         set { _ckid = value; }
     }


        [DataMember]
        public string ExceptionId
        {
            get { return _ycfid; }
            set { _ycfid = value; }
        }
     

     [DataMember]
     public decimal NegotiationBaseMarkdown
     {
         get { return _nt_jbtmd; }
         set { _nt_jbtmd = value; }
     }


     [DataMember]
     public decimal NegotiationUnitPrice
     {
         get { return _nt_sdj; }
         set { _nt_sdj = value; }
     }


     /// <summary>
     /// CheckAdjustmentFirst and CheckAdjustmentSecond are independent decimals; no total or
     /// difference is derived from them here.
     /// </summary>
     [DataMember]
     public decimal CheckAdjustmentFirst
     {
         get { return _cc_tz_1; }
         set { _cc_tz_1 = value; }
     }

     [DataMember]
     public decimal CheckAdjustmentSecond
     {
         get { return _cc_tz_2; }
         set { _cc_tz_2 = value; }
     }

     [DataMember]
     public string RequirementMainSpec
     {
         get { return _yq_szch_zd; }
         set { _yq_szch_zd = value; }
     }

     [DataMember]
     public string RequirementSubSpec
     {
         get { return _yq_szch_zl; }
         set { _yq_szch_zl = value; }
     }

     [DataMember]
     public string ValidityStatement
     {
         get { return _yxys; }
         set { _yxys = value; }
     }

    [DataMember]
    public byte State
    {
        get { return _zt; }
        set { _zt = value; }
    }

    /// <summary>
    /// Callers set this themselves; no setter in the class updates it.
    /// </summary>
    [DataMember]
    public DateTime last_modified
    {
        get { return _last_modified; }
        set { _last_modified = value; }
    }






    }
}
