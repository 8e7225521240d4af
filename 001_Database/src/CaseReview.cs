/*
 * Holds one review record as private fields, each exposed through a public get and set property
 * marked as a data member for DataContractSerializer. Many members share names and backing fields
 * with CaseLog, but there is no shared base type, so each class keeps its own copy. The types
 * differ in places: Weight is a byte here but Int16 in CaseLog, so mapping between the two needs a
 * cast. No setter checks or converts its input.
 */
namespace Database
{

    /// <summary>
    /// Only DataMember properties are serialized, each under its exact property name and in
    /// alphabetical order because no Order is set. Adding a property without DataMember leaves it
    /// out of the payload without any error.
    /// </summary>
    [System.Runtime.Serialization.DataContractAttribute()]
    public class CaseReview
    {
        /// <summary>
        /// The fields carry no attributes and are reached by the serializer only through the
        /// properties. Deserialization skips these initializers, so an element missing from the
        /// input leaves null, zero, false or default(DateTime) rather than the values written here.
        /// </summary>
        private string _rzid = string.Empty;
        private string _czyid = string.Empty;
        private string _czyxm = string.Empty;
        private System.DateTime _rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _status = string.Empty;
        private string _rzbz = string.Empty;
        private string _yhid = string.Empty;
        private string _sjid = string.Empty;
        private string _zaid = string.Empty;
        private System.DateTime _fzrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// _yl is declared before _nl, the reverse of CaseLog, but the wire order is alphabetical
        /// by property name, so declaration order has no effect.
        /// </summary>
        private System.Byte _yl = eroStandComm.DefaultValue.DefaultValueForByte;
        private System.Byte _nl = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _sznl = string.Empty;
        private decimal _tz = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _tz_lcpj1 = string.Empty;
        private string _tz_lcpj2 = string.Empty;
        /// <summary>
        /// Here each of the _tz_, _sc_ and _sgtz_ groups has lcpj and bfpj strings with the
        /// suffixes 1 and 2 only. CaseLog uses lcpj with 1, 2 and 6 instead, so not every member
        /// has a counterpart there.
        /// </summary>
        private string _tz_bfpj1 = string.Empty;
        private string _tz_bfpj2 = string.Empty;
        private decimal _sc = eroStandComm.DefaultValue.DefaultValueForDecimal;
        private string _sc_lcpj1 = string.Empty;
        private string _sc_lcpj2 = string.Empty;
        private string _sc_bfpj1 = string.Empty;
        private string _sc_bfpj2 = string.Empty;
        private string _sgtz_lcpj1 = string.Empty;
        private string _sgtz_lcpj2 = string.Empty;
        private string _sgtz_bfpj1 = string.Empty;
        private string _sgtz_bfpj2 = string.Empty;
        private string _clys = string.Empty;
        private string _wys = string.Empty;
        private string _szfyqk = string.Empty;
        private string _fysc = string.Empty;
        private string _ycqk = string.Empty;
        private string _zd = string.Empty;
        private string _clyj = string.Empty;
        private string _bjzt = string.Empty;
        private string _sfdwid = string.Empty;
        private string _sfdwmc = string.Empty;
        private string _sfys = string.Empty;
        private System.DateTime _yyrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _yy_xinqi = string.Empty;
        private string _yy_ys = string.Empty;
        private System.Byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private System.DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;

        /// <summary>
        /// Every property needs its setter, because the serializer assigns through it when reading.
        /// Removing it makes the type an invalid data contract.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string LogId
        {
            get { return _rzid; }
            set { _rzid = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string OperatorId
        {
            get { return _czyid; }
            set { _czyid = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string OperatorName
        {
            get { return _czyxm; }
            set { _czyxm = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public System.DateTime LogDate
        {
            get { return _rq; }
            set { _rq = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string status
        {
            get { return _status; }
            set { _status = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string LogRemark
        {
            get { return _rzbz; }
            set { _rzbz = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string ReviewId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string CaseId
        {
            get { return _zaid; }
            set { _zaid = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public System.DateTime ReviewDate
        {
            // ReviewDate is backed by _fzrq, the same field name CaseLog puts behind
            // ResponsibleDate.
            get { return _fzrq; }
            set { _fzrq = value; }
        }

        /// <summary>
        /// Weight is a byte (0 to 255). A value copied from CaseLog's Int16 Weight must be cast,
        /// and an unchecked (byte)300 gives 44.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public System.Byte Weight
        {
            get { return _yl; }
            set { _yl = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public System.Byte Age
        {
            get { return _nl; }
            set { _nl = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string AgeUnit
        {
            get { return _sznl; }
            set { _sznl = value; }
        }

        /// <summary>
        /// Investment and Cost are decimal with no rounding or range rule here. They are declared
        /// in the reverse order from CaseLog, which does not affect the wire order.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public decimal Investment
        {
            get { return _tz; }
            set { _tz = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string InvestmentAssessment1
        {
            get { return _tz_lcpj1; }
            set { _tz_lcpj1 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string InvestmentAssessment2
        {
            get { return _tz_lcpj2; }
            set { _tz_lcpj2 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string InvestmentPartialAssessment1
        {
            get { return _tz_bfpj1; }
            set { _tz_bfpj1 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string InvestmentPartialAssessment2
        {
            get { return _tz_bfpj2; }
            set { _tz_bfpj2 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public decimal Cost
        {
            get { return _sc; }
            set { _sc = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string CostAssessment1
        {
            get { return _sc_lcpj1; }
            set { _sc_lcpj1 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string CostAssessment2
        {
            get { return _sc_lcpj2; }
            set { _sc_lcpj2 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string CostPartialAssessment1
        {
            get { return _sc_bfpj1; }
            set { _sc_bfpj1 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string CostPartialAssessment2
        {
            get { return _sc_bfpj2; }
            set { _sc_bfpj2 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string PostInvestmentAssessment1
        {
            get { return _sgtz_lcpj1; }
            set { _sgtz_lcpj1 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string PostInvestmentAssessment2
        {
            get { return _sgtz_lcpj2; }
            set { _sgtz_lcpj2 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string PostInvestmentPartialAssessment1
        {
            get { return _sgtz_bfpj1; }
            set { _sgtz_bfpj1 = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string PostInvestmentPartialAssessment2
        {
            get { return _sgtz_bfpj2; }
            set { _sgtz_bfpj2 = value; }
        }

        /// <summary>
        /// TreatingDoctor, Nurse and the review-unit fields are plain strings. Setting an id does
        /// not fill a matching name.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string TreatingDoctor
        {
            get { return _clys; }
            set { _clys = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string Nurse
        {
            get { return _wys; }
            set { _wys = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string DrugUsageStatus
        {
            get { return _szfyqk; }
            set { _szfyqk = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string ExpenseRecord
        {
            get { return _fysc; }
            set { _fysc = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string AbnormalSituation
        {
            get { return _ycqk; }
            set { _ycqk = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string Diagnosis
        {
            get { return _zd; }
            set { _zd = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string TreatmentOpinion
        {
            get { return _clyj; }
            set { _clyj = value; }
        }

        /// <summary>
        /// ReviewStatus is a string, while State further down is a byte. The two are stored
        /// separately and neither is derived from the other.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public string ReviewStatus
        {
            get { return _bjzt; }
            set { _bjzt = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string ReviewUnitId
        {
            get { return _sfdwid; }
            set { _sfdwid = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string ReviewUnitName
        {
            get { return _sfdwmc; }
            set { _sfdwmc = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string ReviewDoctor
        {
            get { return _sfys; }
            set { _sfys = value; }
        }

        /// <summary>
        /// AppointmentDate and AppointmentTime, backed by _yy_xinqi, are independent. Changing the
        /// date leaves the string untouched.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public System.DateTime AppointmentDate
        {
            get { return _yyrq; }
            set { _yyrq = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string AppointmentTime
        {
            get { return _yy_xinqi; }
            set { _yy_xinqi = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string AppointmentDoctor
        {
            get { return _yy_ys; }
            set { _yy_ys = value; }
        }

        /// <summary>
        /// State holds only 0 to 255, and its values are not given any meaning in this class.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public System.Byte State
        {
            get { return _zt; }
            set { _zt = value; }
        }

        [System.Runtime.Serialization.DataMember()]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }

        /// <summary>
        /// last_modified changes only when assigned directly; no other setter updates it.
        /// </summary>
        [System.Runtime.Serialization.DataMember()]
        public System.DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
