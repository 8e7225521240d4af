/*
 * A plain serializable record: each public property reads and writes its own private field, with
 * no validation, derivation or checks across properties. Callers fill an instance through the
 * setters, and a data contract serializer carries it between layers by reading and writing only
 * the properties marked as data members. The counts and ratios are stored as given, so setting
 * CheckCount6 to 8 leaves CheckRatio6 at its initial value until a caller assigns a ratio too.
 * Instances share no state and need no call order. Setting IsSubmitted or IsSettled does not fill
 * SubmitDate or any other member.
 */
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// DataContract makes serialization opt-in, so only members marked DataMember cross the wire. A
    /// property added later without that attribute is skipped without any error. No Name or
    /// Namespace is given, so the contract name comes from the class name. Renaming the class, or
    /// any marked property, changes the element names that both sides of an exchange must agree on.
    /// Payloads written under the old names would then no longer bind to these members.
    /// </summary>
    [DataContract]
    public class ReportAcceptance
    {
        /// <summary>
        /// Each field starts at an initializer. Strings start empty and bools start false. Dates,
        /// ints, decimals and the byte Status start at the matching eroStandComm.DefaultValue
        /// member. These initializers run only through the parameterless constructor.
        /// DataContractSerializer builds instances without calling constructors, so a member
        /// missing from an incoming payload keeps the runtime default instead: null for a string, 0
        /// for a number, DateTime.MinValue for a date. DataMember sits on the properties, not the
        /// fields, so serialization goes through the getters and setters. Members without an Order
        /// are written in alphabetical order, not in the order declared.
        /// </summary>
        private string _userId =string.Empty;public ReportAcceptance(){}[DataMember] public string UserId
        {get{return _userId;}set{_userId=value;}}private string _dataId =string.Empty;[DataMember] public string DataId
        {get{return _dataId;}set{_dataId=value;}}private string _categoryCode =string.Empty;[DataMember] public string CategoryCode
        {get{return _categoryCode;}set{_categoryCode=value;}}private string _reportType =string.Empty;[DataMember] public string ReportType
        {get{return _reportType;}set{_reportType=value;}}private string _registrationCategory =string.Empty;[DataMember] public string RegistrationCategory
        {get{return _registrationCategory;}set{_registrationCategory=value;}}private string _regionId =string.Empty;[DataMember] public string RegionId
        {get{return _regionId;}set{_regionId=value;}}private string _year =string.Empty;[DataMember] public string Year
        {get{return _year;}set{_year=value;}}private string _month =string.Empty;[DataMember] public string Month
        {get{return _month;}set{_month=value;}}private System.DateTime _statStartDate = eroStandComm.DefaultValue.DefaultValueForNullDate;[DataMember] public System.DateTime StatStartDate
        {get{return _statStartDate;}set{_statStartDate=value;}}private System.DateTime _statEndDate = eroStandComm.DefaultValue.DefaultValueForNullDate;[DataMember] public System.DateTime StatEndDate
        {get{return _statEndDate;}set{_statEndDate=value;}}private string _workUnitAddress =string.Empty;[DataMember] public string WorkUnitAddress
        {get{return _workUnitAddress;}set{_workUnitAddress=value;}}private string _unitId =string.Empty;[DataMember] public string UnitId
        {get{return _unitId;}set{_unitId=value;}}private string _unitName =string.Empty;[DataMember] public string UnitName
        {get{return _unitName;}set{_unitName=value;}}private string _managementStatus =string.Empty;[DataMember] public string ManagementStatus
        {get{return _managementStatus;}set{_managementStatus=value;}}private string _familyCode =string.Empty;[DataMember] public string FamilyCode
        {get{return _familyCode;}set{_familyCode=value;}}private string _residenceCode =string.Empty;[DataMember] public string ResidenceCode
        {get{return _residenceCode;}set{_residenceCode=value;}}private string _ageGroup =string.Empty;[DataMember] public string AgeGroup
        {get{return _ageGroup;}set{_ageGroup=value;}}private string _dataSource =string.Empty;[DataMember] public string DataSource
        {get{return _dataSource;}set{_dataSource=value;}}private string _serviceSource =string.Empty;[DataMember] public string ServiceSource
        {get{return _serviceSource;}set{_serviceSource=value;}}private int _infantCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int InfantCount
        {get{return _infantCount;}set{_infantCount=value;}}private int _childCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int ChildCount
        {get{return _childCount;}set{_childCount=value;}}private int _checkCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int CheckCount
        {get{return _checkCount;}set{_checkCount=value;}}private decimal _checkRatio =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal CheckRatio
        {get{return _checkRatio;}set{_checkRatio=value;}}private int _checkCount6 =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int CheckCount6
        {get{return _checkCount6;}set{_checkCount6=value;}}private decimal _checkRatio6 =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal CheckRatio6
        {get{return _checkRatio6;}set{_checkRatio6=value;}}private int _referralCount6 =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int ReferralCount6
        {get{return _referralCount6;}set{_referralCount6=value;}}private decimal _referralRatio6 =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal ReferralRatio6
        {get{return _referralRatio6;}set{_referralRatio6=value;}}private bool _isSubmitted = false;[DataMember] public bool IsSubmitted
        {get{return _isSubmitted;}set{_isSubmitted=value;}}private System.DateTime _submitDate = eroStandComm.DefaultValue.DefaultValueForNullDate;[DataMember] public System.DateTime SubmitDate
        {get{return _submitDate;}set{_submitDate=value;}}private string _submitOperatorName =string.Empty;[DataMember] public string SubmitOperatorName
        {get{return _submitOperatorName;}set{_submitOperatorName=value;}}private bool _isSettled = false;[DataMember] public bool IsSettled
        {get{return _isSettled;}set{_isSettled=value;}}private byte _status =eroStandComm.DefaultValue.DefaultValueForByte;[DataMember] public byte Status
        {get{return _status;}set{_status=value;}}private string _organizationId =string.Empty;[DataMember] public string OrganizationId
        {get{return _organizationId;}set{_organizationId=value;}}private System.DateTime _createDate = eroStandComm.DefaultValue.DefaultValueForNullDate;[DataMember] public System.DateTime CreateDate
        {get{return _createDate;}set{_createDate=value;}}private string _createOperatorName =string.Empty;[DataMember] public string CreateOperatorName
        {get{return _createOperatorName;}set{_createOperatorName=value;}}private int _extraCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int ExtraCount
        {get{return _extraCount;}set{_extraCount=value;}}private int _residualCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int ResidualCount
        {get{return _residualCount;}set{_residualCount=value;}}private decimal _extraRatio =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal ExtraRatio
        {get{return _extraRatio;}set{_extraRatio=value;}}private decimal _residualRatio =eroStandComm.DefaultValue.DefaultValueForDecimal;[DataMember] public decimal ResidualRatio
        {get{return _residualRatio;}set{_residualRatio=value;}}private int _electronicSupervisionCount =eroStandComm.DefaultValue.DefaultValueForInt;[DataMember] public int ElectronicSupervisionCount
        {get{return _electronicSupervisionCount;}set{_electronicSupervisionCount=value;}}

    }
}
