/*
 * Holds one stock adjustment log record as a data-contract object. It carries the common log
 * header, the stock row and module it touches, the quantity before (sl_before) and after
 * (sl_after), the adjustment amount, and the date, unit, note and adjuster. Each value sits in a
 * private field behind a plain get/set property marked [DataMember]. The class only stores values
 * and computes none of them.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database {
    [DataContract()]
    public class StockAdjustLog {
        /// <summary>
        /// Nothing runs here, so only the field initializers set defaults, and
        /// DataContractSerializer skips them when it rebuilds an instance from data.
        /// </summary>
        public StockAdjustLog(){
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

        string _adjustId = string.Empty;
        [DataMember()]
        public string AdjustId{
            get { return _adjustId; }
            set {  _adjustId=value; }
        }

        string _moduleId = string.Empty;
        [DataMember()]
        public string ModuleId{
            get { return _moduleId; }
            set {  _moduleId=value; }
        }

        string _stockId = string.Empty;
        [DataMember()]
        public string StockId{
            get { return _stockId; }
            set {  _stockId=value; }
        }

        /// <summary>
        /// sl_before, sl_after and AdjustQuantity are three independent ints, and no code here
        /// derives one from the others. A caller that sets sl_before = 10 and sl_after = 7 must
        /// also set AdjustQuantity itself, and this class does not fix whether that value is 3 or
        /// -3.
        /// </summary>
        int _sl_before = DefaultValue.DefaultValueForInt;
        [DataMember()]
        public int sl_before{
            get { return _sl_before; }
            set {  _sl_before=value; }
        }

        int _sl_after = DefaultValue.DefaultValueForInt;
        [DataMember()]
        public int sl_after{
            get { return _sl_after; }
            set {  _sl_after=value; }
        }

        int _adjustQuantity = DefaultValue.DefaultValueForInt;
        [DataMember()]
        public int AdjustQuantity{
            get { return _adjustQuantity; }
            set {  _adjustQuantity=value; }
        }

        /// <summary>
        /// AdjustDate and LogDate are separate values that both start at
        /// DefaultValue.DefaultValueForNullDate, and nothing copies one into the other.
        /// </summary>
        DateTime _adjustDate = DefaultValue.DefaultValueForNullDate;
        [DataMember()]
        public DateTime AdjustDate{
            get { return _adjustDate; }
            set {  _adjustDate=value; }
        }

        string _adjustUnitName = string.Empty;
        [DataMember()]
        public string AdjustUnitName{
            get { return _adjustUnitName; }
            set {  _adjustUnitName=value; }
        }

        /// <summary>
        /// AdjustUnitId and AdjustUnitName are stored side by side with no link, so changing one
        /// leaves the other as it was.
        /// </summary>
        string _adjustUnitId = string.Empty;
        [DataMember()]
        public string AdjustUnitId{
            get { return _adjustUnitId; }
            set {  _adjustUnitId=value; }
        }

        string _adjustNote = string.Empty;
        [DataMember()]
        public string AdjustNote{
            get { return _adjustNote; }
            set {  _adjustNote=value; }
        }

        string _adjusterName = string.Empty;
        [DataMember()]
        public string AdjusterName{
            get { return _adjusterName; }
            set {  _adjusterName=value; }
        }

        /// <summary>
        /// tzrid keeps its lowercase spelling as the serialized member name, since [DataMember]
        /// sets no Name.
        /// </summary>
        string _tzrid = string.Empty;
        [DataMember()]
        public string tzrid{
            get { return _tzrid; }
            set {  _tzrid=value; }
        }

        string _unitId = string.Empty;
        [DataMember()]
        public string UnitId{
            get { return _unitId; }
            set {  _unitId=value; }
        }

        /// <summary>
        /// State is a byte that starts at DefaultValue.DefaultValueForByte. It is unrelated to the
        /// string status in the header, and the two are set separately.
        /// </summary>
        byte _state = DefaultValue.DefaultValueForByte;
        [DataMember()]
        public byte State{
            get { return _state; }
            set {  _state=value; }
        }

        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMember()]
        public DateTime last_modified{
            get { return _last_modified; }
            set {  _last_modified=value; }
        }

    }
}
