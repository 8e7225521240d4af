/*
 * Holds one stock count log record as a data-contract object. It carries the common log header,
 * the count itself (CountId, module, year, month, counting unit, date and counter) and a full
 * snapshot of one stock row. Every member of MaterialStockLog appears here with the same name and
 * type, so the snapshot part lines up one-to-one with that class. Each value is a private field
 * behind a plain get/set property marked [DataMember], and nothing is validated, computed or kept
 * in step between fields.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database {
    [DataContract()]
    public class StockCountLog {
        /// <summary>
        /// The empty constructor leaves defaults to the field initializers, and
        /// DataContractSerializer skips both when reading. A member absent from the input therefore
        /// yields null, 0, false or DateTime.MinValue instead of the DefaultValue constants.
        /// </summary>
        public StockCountLog(){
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

        string _countId = string.Empty;
        [DataMember()]
        public string CountId{
            get { return _countId; }
            set {  _countId=value; }
        }

        string _moduleId = string.Empty;
        [DataMember()]
        public string ModuleId{
            get { return _moduleId; }
            set {  _moduleId=value; }
        }

        /// <summary>
        /// CountYear is an int but CountMonth is a string, so month values are neither parsed nor
        /// range-checked here. Equality on CountMonth is text equality, so "2" and "02" are
        /// different months to it.
        /// </summary>
        int _countYear = DefaultValue.DefaultValueForInt;
        [DataMember()]
        public int CountYear{
            get { return _countYear; }
            set {  _countYear=value; }
        }

        string _countMonth = string.Empty;
        [DataMember()]
        public string CountMonth{
            get { return _countMonth; }
            set {  _countMonth=value; }
        }

        /// <summary>
        /// pddwid sits beside CountUnitName, and pdrid sits beside CounterName. Each pair is set
        /// independently, so assigning one never updates the other.
        /// </summary>
        string _pddwid = string.Empty;
        [DataMember()]
        public string pddwid{
            get { return _pddwid; }
            set {  _pddwid=value; }
        }

        string _countUnitName = string.Empty;
        [DataMember()]
        public string CountUnitName{
            get { return _countUnitName; }
            set {  _countUnitName=value; }
        }

        /// <summary>
        /// CountDate is separate from the header LogDate and from StockInDate, ExpiryDate and
        /// IssueDate further down. All five start at DefaultValue.DefaultValueForNullDate, so an
        /// unset date is found only by comparing it with that constant.
        /// </summary>
        DateTime _countDate = DefaultValue.DefaultValueForNullDate;
        [DataMember()]
        public DateTime CountDate{
            get { return _countDate; }
            set {  _countDate=value; }
        }

        string _counterName = string.Empty;
        [DataMember()]
        public string CounterName{
            get { return _counterName; }
            set {  _counterName=value; }
        }

        string _pdrid = string.Empty;
        [DataMember()]
        public string pdrid{
            get { return _pdrid; }
            set {  _pdrid=value; }
        }

        string _stockId = string.Empty;
        [DataMember()]
        public string StockId{
            get { return _stockId; }
            set {  _stockId=value; }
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
        /// StockQuantity is the only quantity member, so the class has no second field for a
        /// counted amount or a difference. The int accepts any value, including negatives.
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

        DateTime _expiryDate = DefaultValue.DefaultValueForNullDate;
        [DataMember()]
        public DateTime ExpiryDate{
            get { return _expiryDate; }
            set {  _expiryDate=value; }
        }

        /// <summary>
        /// StockUnitId and StockUnitName are held as separate strings alongside the record's own
        /// UnitId, and nothing relates the stock's unit to UnitId.
        /// </summary>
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
        /// IsIssued starts at a literal false, not a DefaultValue constant, and stays independent
        /// of IssueDate and IssueMethod.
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
        /// State is a byte with values from 0 to 255, and it is distinct from both the string
        /// status and the string StockState.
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
        /// Every property here, last_modified included, is serialized under its own name because
        /// [DataMember] sets none. DataContractSerializer orders members alphabetically when no
        /// Order is given, so declaration order has no effect on the output.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember()]
        public DateTime last_modified{
            get { return _last_modified; }
            set {  _last_modified=value; }
        }

    }
}
