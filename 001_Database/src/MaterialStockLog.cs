/*
 * Holds one stock log record for a single material batch as a data-contract object. It pairs the
 * log header shared with the other log types (LogId through UserId) with a snapshot of a stock
 * row: material, batch, quantity, expiry, holding unit, issue details and shelf. Every value is a
 * private field behind a plain get/set property marked [DataMember], and nothing is computed,
 * checked or cross-linked, so keeping the fields consistent is up to whoever fills the object.
 * StockCountLog declares every member of this class with the same name and type, so a change here
 * makes the two shapes differ unless it is mirrored there.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database {
    [DataContract()]
    public class MaterialStockLog {
        /// <summary>
        /// The constructor does nothing, so defaults come only from the field initializers.
        /// DataContractSerializer skips both when deserializing, which leaves absent members null,
        /// zero, false or DateTime.MinValue.
        /// </summary>
        public MaterialStockLog(){
        }
        string _logId = string.Empty;
        [DataMember()]
        public string LogId{
            get { return _logId; }
            set {  _logId=value; }
        }

        string _operatorId = string.Empty;
        [DataMember()]
        public string OperatorId{
            get { return _operatorId; }
            set {  _operatorId=value; }
        }

        string _operatorName = string.Empty;
        [DataMember()]
        public string OperatorName{
            get { return _operatorName; }
            set {  _operatorName=value; }
        }

        DateTime _logDate = DefaultValue.DefaultValueForNullDate;
        [DataMember()]
        public DateTime LogDate{
            get { return _logDate; }
            set {  _logDate=value; }
        }

        string _status = string.Empty;
        [DataMember()]
        public string status{
            get { return _status; }
            set {  _status=value; }
        }

        string _logRemark = string.Empty;
        [DataMember()]
        public string LogRemark{
            get { return _logRemark; }
            set {  _logRemark=value; }
        }

        string _userId = string.Empty;
        [DataMember()]
        public string UserId{
            get { return _userId; }
            set {  _userId=value; }
        }

        string _stockId = string.Empty;
        [DataMember()]
        public string StockId{
            get { return _stockId; }
            set {  _stockId=value; }
        }

        string _moduleId = string.Empty;
        [DataMember()]
        public string ModuleId{
            get { return _moduleId; }
            set {  _moduleId=value; }
        }

        string _materialId = string.Empty;
        [DataMember()]
        public string MaterialId{
            get { return _materialId; }
            set {  _materialId=value; }
        }

        string _materialName = string.Empty;
        [DataMember()]
        public string MaterialName{
            get { return _materialName; }
            set {  _materialName=value; }
        }

        string _supplier = string.Empty;
        [DataMember()]
        public string Supplier{
            get { return _supplier; }
            set {  _supplier=value; }
        }

        string _manufacturer = string.Empty;
        [DataMember()]
        public string Manufacturer{
            get { return _manufacturer; }
            set {  _manufacturer=value; }
        }

        string _batchNo = string.Empty;
        [DataMember()]
        public string BatchNo{
            get { return _batchNo; }
            set {  _batchNo=value; }
        }

        /// <summary>
        /// StockQuantity is a plain int that accepts any value, including negatives. Its unit is
        /// carried separately as free text in Unit.
        /// </summary>
        int _stockQuantity = DefaultValue.DefaultValueForInt;
        [DataMember()]
        public int StockQuantity{
            get { return _stockQuantity; }
            set {  _stockQuantity=value; }
        }

        string _unit = string.Empty;
        [DataMember()]
        public string Unit{
            get { return _unit; }
            set {  _unit=value; }
        }

        /// <summary>
        /// ExpiryDate, StockInDate and IssueDate all start at DefaultValue.DefaultValueForNullDate,
        /// so code that tests whether a date was filled must compare with that constant.
        /// </summary>
        DateTime _expiryDate = DefaultValue.DefaultValueForNullDate;
        [DataMember()]
        public DateTime ExpiryDate{
            get { return _expiryDate; }
            set {  _expiryDate=value; }
        }

        string _stockUnitId = string.Empty;
        [DataMember()]
        public string StockUnitId{
            get { return _stockUnitId; }
            set {  _stockUnitId=value; }
        }

        string _stockUnitName = string.Empty;
        [DataMember()]
        public string StockUnitName{
            get { return _stockUnitName; }
            set {  _stockUnitName=value; }
        }

        string _stockState = string.Empty;
        [DataMember()]
        public string StockState{
            get { return _stockState; }
            set {  _stockState=value; }
        }

        DateTime _stockInDate = DefaultValue.DefaultValueForNullDate;
        [DataMember()]
        public DateTime StockInDate{
            get { return _stockInDate; }
            set {  _stockInDate=value; }
        }

        /// <summary>
        /// IsIssued starts as a literal false, not a DefaultValue constant. No setter ties it to
        /// IssueDate or IssueMethod, so a record can say issued with no date, or carry a date while
        /// saying not issued.
        /// </summary>
        bool _isIssued = false;
        [DataMember()]
        public bool IsIssued{
            get { return _isIssued; }
            set {  _isIssued=value; }
        }

        DateTime _issueDate = DefaultValue.DefaultValueForNullDate;
        [DataMember()]
        public DateTime IssueDate{
            get { return _issueDate; }
            set {  _issueDate=value; }
        }

        string _issueMethod = string.Empty;
        [DataMember()]
        public string IssueMethod{
            get { return _issueMethod; }
            set {  _issueMethod=value; }
        }

        string _departmentId = string.Empty;
        [DataMember()]
        public string DepartmentId{
            get { return _departmentId; }
            set {  _departmentId=value; }
        }

        string _shelfCode = string.Empty;
        [DataMember()]
        public string ShelfCode{
            get { return _shelfCode; }
            set {  _shelfCode=value; }
        }

        /// <summary>
        /// State is a byte kept apart from the string StockState. The two are set independently,
        /// and nothing here maps one to the other.
        /// </summary>
        byte _state = DefaultValue.DefaultValueForByte;
        [DataMember()]
        public byte State{
            get { return _state; }
            set {  _state=value; }
        }

        string _unitId = string.Empty;
        [DataMember()]
        public string UnitId{
            get { return _unitId; }
            set {  _unitId=value; }
        }

        /// <summary>
        /// Like every member here, last_modified is serialized under its exact property name
        /// because [DataMember] sets no Name. With no Order value, DataContractSerializer writes
        /// members in alphabetical order, so moving declarations does not change the output but
        /// renaming a property does.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember()]
        public DateTime last_modified{
            get { return _last_modified; }
            set {  _last_modified=value; }
        }

    }
}
