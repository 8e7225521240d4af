/*
 * A serializable record that keeps, for each kind of service, a count, a unit price and an amount,
 * plus a TotalAmount. It also holds fields for the stat, submit, settle, create, modify and delete
 * steps. Every property only stores and returns its own private field, and nothing is derived.
 * Setting IntakeCount to 4 and IntakeUnitPrice to 25 leaves IntakeAmount at its initial value
 * until a caller assigns 100 to it. TotalAmount is never summed from the amounts, so callers must
 * keep them consistent themselves. Instances share no state and need no call order.
 */
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// Only the properties marked DataMember below are serialized, and a new property without that
    /// attribute is dropped from every payload without any error. The contract takes its name from
    /// the class name because no Name is set. Renaming the class or a marked property therefore
    /// changes the element names that serialized data must carry. Data written under the old names
    /// would then no longer bind to these members.
    /// </summary>
    [DataContract]
    public class ReportSummary2
    {
        /// <summary>
        /// Strings start empty and bools start false. Dates, ints, decimals and the bytes
        /// SubmitOperatorLevel and Status start at the matching eroStandComm.DefaultValue member.
        /// Those values exist only after the parameterless constructor runs. DataContractSerializer
        /// creates objects without running constructors, so a member absent from a payload comes
        /// back as null, 0 or DateTime.MinValue. The workflow fields are independent of each other:
        /// setting DeleteDate or IsSettled changes nothing else in the object. SettleDate and
        /// DeleteOperatorName stay as they were until each is assigned. Members without an Order
        /// are serialized alphabetically rather than in declaration order.
        /// </summary>
        private string _userId =string.Empty;public ReportSummary2(){}[DataMember] public string UserId
        {get{return _userId;}set{_userId=value;}}private string _dataId =string.Empty;[DataMember] public string DataId
        {get{return _dataId;}set{_dataId=value;}}private string _unitId =string.Empty;[DataMember] public string UnitId
        {get{return _unitId;}set{_unitId=value;}}private string _unitName =string.Empty;[DataMember] public string UnitName
        {get{return _unitName;}set{_unitName=value;}}private string _categoryCode =string.Empty;[DataMember] public string CategoryCode
        {get{return _categoryCode;}set{_categoryCode=value;}}private string _source =string.Empty;[DataMember] public string Source
        {get{return _source;}set{_source=value;}}private string _statType =string.Empty;[DataMember] public string StatType
        {get{return _statType;}set{_statType=value;}}private string _reportType =string.Empty;[DataMember] public string ReportType
        {get{return _reportType;}set{_reportType=value;}}private string _registrationCategory =string.Empty;[DataMember] public string RegistrationCategory
        {get{return _registrationCategory;}set{_registrationCategory=value;}}private string _childCategory =string.Empty;[DataMember] public string ChildCategory
        {get{return _childCategory;}set{_childCategory=value;}}private string _year =string.Empty;[DataMember] public string Year
        {get{return _year;}set{_year=value;}}private string _month =string.Empty;[DataMember] public string Month
        {get{return _month;}set{_month=value;}}private System.DateTime _serviceStartDate = eroStandComm.DefaultValue.DefaultValueForNullDate;[DataMember] public System.DateTime ServiceStartDate
        {get{return _serviceStartDate;}set{_serviceStartDate=value;}}private System.DateTime _serviceEndDate = eroStandComm.DefaultValue.DefaultValueForNullDate;[DataMember] public System.DateTime ServiceEndDate
        {get{return _serviceEndDate;}set{_serviceEndDate=value;}}private int _intakeCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int IntakeCount
        {get{return _intakeCount;}set{_intakeCount=value;}}private decimal _intakeUnitPrice =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal IntakeUnitPrice
        {get{return _intakeUnitPrice;}set{_intakeUnitPrice=value;}}private decimal _intakeAmount =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal IntakeAmount
        {get{return _intakeAmount;}set{_intakeAmount=value;}}private int _dispatchCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int DispatchCount
        {get{return _dispatchCount;}set{_dispatchCount=value;}}private decimal _dispatchUnitPrice =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal DispatchUnitPrice
        {get{return _dispatchUnitPrice;}set{_dispatchUnitPrice=value;}}private decimal _dispatchAmount =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal DispatchAmount
        {get{return _dispatchAmount;}set{_dispatchAmount=value;}}private int _intakeCheckCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int IntakeCheckCount
        {get{return _intakeCheckCount;}set{_intakeCheckCount=value;}}private decimal _intakeCheckUnitPrice =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal IntakeCheckUnitPrice
        {get{return _intakeCheckUnitPrice;}set{_intakeCheckUnitPrice=value;}}private decimal _intakeCheckAmount =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal IntakeCheckAmount
        {get{return _intakeCheckAmount;}set{_intakeCheckAmount=value;}}private int _admissionCheckCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int AdmissionCheckCount
        {get{return _admissionCheckCount;}set{_admissionCheckCount=value;}}private decimal _admissionCheckUnitPrice =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal AdmissionCheckUnitPrice
        {get{return _admissionCheckUnitPrice;}set{_admissionCheckUnitPrice=value;}}private decimal _admissionCheckAmount =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal AdmissionCheckAmount
        {get{return _admissionCheckAmount;}set{_admissionCheckAmount=value;}}private int _dischargeCheckCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int DischargeCheckCount
        {get{return _dischargeCheckCount;}set{_dischargeCheckCount=value;}}private decimal _dischargeCheckUnitPrice =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal DischargeCheckUnitPrice
        {get{return _dischargeCheckUnitPrice;}set{_dischargeCheckUnitPrice=value;}}private decimal _dischargeCheckAmount =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal DischargeCheckAmount
        {get{return _dischargeCheckAmount;}set{_dischargeCheckAmount=value;}}private int _newbornVisitCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int NewbornVisitCount
        {get{return _newbornVisitCount;}set{_newbornVisitCount=value;}}private decimal _newbornVisitUnitPrice =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal NewbornVisitUnitPrice
        {get{return _newbornVisitUnitPrice;}set{_newbornVisitUnitPrice=value;}}private decimal _newbornVisitAmount =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal NewbornVisitAmount
        {get{return _newbornVisitAmount;}set{_newbornVisitAmount=value;}}private int _checkupCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int CheckupCount
        {get{return _checkupCount;}set{_checkupCount=value;}}private decimal _checkupUnitPrice =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal CheckupUnitPrice
        {get{return _checkupUnitPrice;}set{_checkupUnitPrice=value;}}private decimal _checkupAmount =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal CheckupAmount
        {get{return _checkupAmount;}set{_checkupAmount=value;}}private int _screeningCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int ScreeningCount
        {get{return _screeningCount;}set{_screeningCount=value;}}private decimal _screeningUnitPrice =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal ScreeningUnitPrice
        {get{return _screeningUnitPrice;}set{_screeningUnitPrice=value;}}private decimal _screeningAmount =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal ScreeningAmount
        {get{return _screeningAmount;}set{_screeningAmount=value;}}private int _screeningThirdCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int ScreeningThirdCount
        {get{return _screeningThirdCount;}set{_screeningThirdCount=value;}}private decimal _screeningThirdUnitPrice =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal ScreeningThirdUnitPrice
        {get{return _screeningThirdUnitPrice;}set{_screeningThirdUnitPrice=value;}}private decimal _screeningThirdAmount =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal ScreeningThirdAmount
        {get{return _screeningThirdAmount;}set{_screeningThirdAmount=value;}}private int _developmentAssessmentCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int DevelopmentAssessmentCount
        {get{return _developmentAssessmentCount;}set{_developmentAssessmentCount=value;}}private decimal _developmentAssessmentUnitPrice =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal DevelopmentAssessmentUnitPrice
        {get{return _developmentAssessmentUnitPrice;}set{_developmentAssessmentUnitPrice=value;}}private decimal _developmentAssessmentAmount =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal DevelopmentAssessmentAmount
        {get{return _developmentAssessmentAmount;}set{_developmentAssessmentAmount=value;}}private int _insuranceFundCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int InsuranceFundCount
        {get{return _insuranceFundCount;}set{_insuranceFundCount=value;}}private decimal _insuranceFundUnitPrice =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal InsuranceFundUnitPrice
        {get{return _insuranceFundUnitPrice;}set{_insuranceFundUnitPrice=value;}}private decimal _insuranceFundAmount =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal InsuranceFundAmount
        {get{return _insuranceFundAmount;}set{_insuranceFundAmount=value;}}private int _submittedCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int SubmittedCount
        {get{return _submittedCount;}set{_submittedCount=value;}}private decimal _submittedUnitPrice =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal SubmittedUnitPrice
        {get{return _submittedUnitPrice;}set{_submittedUnitPrice=value;}}private decimal _submittedAmount =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal SubmittedAmount
        {get{return _submittedAmount;}set{_submittedAmount=value;}}private int _returnedCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int ReturnedCount
        {get{return _returnedCount;}set{_returnedCount=value;}}private decimal _returnedUnitPrice =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal ReturnedUnitPrice
        {get{return _returnedUnitPrice;}set{_returnedUnitPrice=value;}}private decimal _returnedAmount =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal ReturnedAmount
        {get{return _returnedAmount;}set{_returnedAmount=value;}}private int _notificationCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int NotificationCount
        {get{return _notificationCount;}set{_notificationCount=value;}}private decimal _notificationUnitPrice =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal NotificationUnitPrice
        {get{return _notificationUnitPrice;}set{_notificationUnitPrice=value;}}private decimal _notificationAmount =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal NotificationAmount
        {get{return _notificationAmount;}set{_notificationAmount=value;}}private int _examinationCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int ExaminationCount
        {get{return _examinationCount;}set{_examinationCount=value;}}private decimal _examinationUnitPrice =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal ExaminationUnitPrice
        {get{return _examinationUnitPrice;}set{_examinationUnitPrice=value;}}private decimal _examinationAmount =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal ExaminationAmount
        {get{return _examinationAmount;}set{_examinationAmount=value;}}private int _referralDispatchCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int ReferralDispatchCount
        {get{return _referralDispatchCount;}set{_referralDispatchCount=value;}}private decimal _referralDispatchUnitPrice =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal ReferralDispatchUnitPrice
        {get{return _referralDispatchUnitPrice;}set{_referralDispatchUnitPrice=value;}}private decimal _referralDispatchAmount =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal ReferralDispatchAmount
        {get{return _referralDispatchAmount;}set{_referralDispatchAmount=value;}}private int _referralFollowUpCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int ReferralFollowUpCount
        {get{return _referralFollowUpCount;}set{_referralFollowUpCount=value;}}private decimal _referralFollowUpUnitPrice =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal ReferralFollowUpUnitPrice
        {get{return _referralFollowUpUnitPrice;}set{_referralFollowUpUnitPrice=value;}}private decimal _referralFollowUpAmount =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal ReferralFollowUpAmount
        {get{return _referralFollowUpAmount;}set{_referralFollowUpAmount=value;}}private decimal _totalAmount =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal TotalAmount
        {get{return _totalAmount;}set{_totalAmount=value;}}private string _statOperatorId =string.Empty;[DataMember] public string StatOperatorId
        {get{return _statOperatorId;}set{_statOperatorId=value;}}private string _statOperatorName =string.Empty;[DataMember] public string StatOperatorName
        {get{return _statOperatorName;}set{_statOperatorName=value;}}private System.DateTime _statDate = eroStandComm.DefaultValue.DefaultValueForNullDate;[DataMember] public System.DateTime StatDate
        {get{return _statDate;}set{_statDate=value;}}private bool _isSubmitted = false;[DataMember] public bool IsSubmitted
        {get{return _isSubmitted;}set{_isSubmitted=value;}}private System.DateTime _submitDate = eroStandComm.DefaultValue.DefaultValueForNullDate;[DataMember] public System.DateTime SubmitDate
        {get{return _submitDate;}set{_submitDate=value;}}private string _submitOperatorId =string.Empty;[DataMember] public string SubmitOperatorId
        {get{return _submitOperatorId;}set{_submitOperatorId=value;}}private byte _submitOperatorLevel =eroStandComm.DefaultValue.DefaultValueForByte;[DataMember] public byte SubmitOperatorLevel
        {get{return _submitOperatorLevel;}set{_submitOperatorLevel=value;}}private bool _isSettled = false;[DataMember] public bool IsSettled
        {get{return _isSettled;}set{_isSettled=value;}}private System.DateTime _settleDate = eroStandComm.DefaultValue.DefaultValueForNullDate;[DataMember] public System.DateTime SettleDate
        {get{return _settleDate;}set{_settleDate=value;}}private string _settleOperatorName =string.Empty;[DataMember] public string SettleOperatorName
        {get{return _settleOperatorName;}set{_settleOperatorName=value;}}private byte _status =eroStandComm.DefaultValue.DefaultValueForByte;[DataMember] public byte Status
        {get{return _status;}set{_status=value;}}private string _organizationId =string.Empty;[DataMember] public string OrganizationId
        {get{return _organizationId;}set{_organizationId=value;}}private System.DateTime _createDate = eroStandComm.DefaultValue.DefaultValueForNullDate;[DataMember] public System.DateTime CreateDate
        {get{return _createDate;}set{_createDate=value;}}private string _createOperatorName =string.Empty;[DataMember] public string CreateOperatorName
        {get{return _createOperatorName;}set{_createOperatorName=value;}}private System.DateTime _modifyDate = eroStandComm.DefaultValue.DefaultValueForNullDate;[DataMember] public System.DateTime ModifyDate
        {get{return _modifyDate;}set{_modifyDate=value;}}private string _modifyOperatorName =string.Empty;[DataMember] public string ModifyOperatorName
        {get{return _modifyOperatorName;}set{_modifyOperatorName=value;}}private System.DateTime _deleteDate = eroStandComm.DefaultValue.DefaultValueForNullDate;[DataMember] public System.DateTime DeleteDate
        {get{return _deleteDate;}set{_deleteDate=value;}}private string _deleteOperatorId =string.Empty;[DataMember] public string DeleteOperatorId
        {get{return _deleteOperatorId;}set{_deleteOperatorId=value;}}private string _deleteOperatorName =string.Empty;[DataMember] public string DeleteOperatorName
        {get{return _deleteOperatorName;}set{_deleteOperatorName=value;}}

    }
}
