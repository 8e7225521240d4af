/*
 * Serializable holder for one drug line, carrying the same PrescriptionId, MedicalRecordId and
 * OrderId as PrescriptionOrderRecord. Every property is a plain pass-through, and all descriptive
 * data, quantity included, is text. Fields start non-null only for objects created with new.
 * DataContractSerializer builds objects without running initializers, so strings missing from
 * incoming data stay null.
 */
using System;
using System.Runtime.Serialization;

using eroStandComm;

namespace Database
{
    [DataContract]
    public class PrescriptionOrderItem
    {
        string _yhid = string.Empty;
        string _sjid = string.Empty;
        string _cfid = string.Empty;
        string _jzid = string.Empty;
        string _yzid = string.Empty;
        string _ypmc = string.Empty;
        string _yplx = string.Empty;
        string _ypgg = string.Empty;
        string _ypjx = string.Empty;
        /// <summary>
        /// Quantity and QuantityUnit are separate strings, so a value such as 2 with unit box is
        /// stored as "2" and "box". Nothing parses, totals or validates them.
        /// </summary>
        string _ypsl = string.Empty;
        string _ypsldw = string.Empty;
        /// <summary>
        /// Usage is free text; nothing here splits it into dose, frequency or route.
        /// </summary>
        string _yfyl = string.Empty;
        string _bzsm = string.Empty;
        string _dwid = string.Empty;
        byte _zt = DefaultValue.DefaultValueForByte;
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        public PrescriptionOrderItem()
        {
        }
        [DataMember]
        public string UserId
        {
            get { return _yhid; }
            set { _yhid = value; }
        }
        [DataMember]
        public string EventId
        {
            get { return _sjid; }
            set { _sjid = value; }
        }
        [DataMember]
        public string PrescriptionId
        {
            get { return _cfid; }
            set { _cfid = value; }
        }
        [DataMember]
        public string MedicalRecordId
        {
            get { return _jzid; }
            set { _jzid = value; }
        }
        [DataMember]
        public string OrderId
        {
            get { return _yzid; }
            set { _yzid = value; }
        }
        [DataMember]
        public string DrugName
        {
            get { return _ypmc; }
            set { _ypmc = value; }
        }
        [DataMember]
        public string DrugType
        {
            get { return _yplx; }
            set { _yplx = value; }
        }
        [DataMember]
        public string DrugSpec
        {
            get { return _ypgg; }
            set { _ypgg = value; }
        }
        [DataMember]
        public string DosageForm
        {
            get { return _ypjx; }
            set { _ypjx = value; }
        }
        [DataMember]
        public string Quantity
        {
            get { return _ypsl; }
            set { _ypsl = value; }
        }
        [DataMember]
        public string QuantityUnit
        {
            get { return _ypsldw; }
            set { _ypsldw = value; }
        }
        [DataMember]
        public string Usage
        {
            get { return _yfyl; }
            set { _yfyl = value; }
        }
        [DataMember]
        public string Remarks
        {
            get { return _bzsm; }
            set { _bzsm = value; }
        }
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        /// <summary>
        /// Status is a raw byte. No code here maps its values or limits them to a set.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return _zt; }
            set { _zt = value; }
        }
        /// <summary>
        /// No other setter touches last_modified, so changing a field leaves it stale unless the
        /// caller updates it.
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }
    }
}
