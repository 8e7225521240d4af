/*
 * Holds one record as a flat data contract: each private field starts at string.Empty or a
 * DefaultValue constant, and a public [DataMember] property reads and writes it with no check or
 * conversion, so whatever a caller or serializer assigns, null included, is stored as is. UserId,
 * RecordId, UnitId, Status and last_modified recur with the same names and types in
 * sj_lasc_gja_bbjl, sj_lasc_gja_blzd and sj_lasc_gja_fkjc. Because the attributes sit on the
 * properties, the property names, not the field names, form the serialized contract.
 */
using System;
using eroStandComm;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// sj_lasc_bsxw实体类
    /// </summary>
    [DataContract]
    public class sj_lasc_bsxw
    {
        #region Model

        /// <summary>
        /// These initializers run only when the object is built with new; DataContractSerializer
        /// creates instances without running them, so a member absent from an incoming message is
        /// left at null, DateTime.MinValue or 0 instead of string.Empty or a DefaultValue constant.
        /// </summary>
        private string _yhid = string.Empty;
        private string _djid = string.Empty;
        private string _grid = string.Empty;
        /// <summary>
        /// DateTime cannot hold null, so an unset date carries
        /// DefaultValue.DefaultValueForNullDate; a test for a missing date has to compare with that
        /// same constant.
        /// </summary>
        private DateTime _yjs_mcyj = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// A Byte holds only 0 to 255; a caller converting from int must cast, and in an unchecked
        /// context 300 becomes 44 because only the low eight bits are kept.
        /// </summary>
        private Byte _bs_rxa_brs_y = DefaultValue.DefaultValueForByte;
        private string _bs_gja_xjcx = string.Empty;
        private string _bs_gja_bdyc = string.Empty;
        private string _bs_gja_byff = string.Empty;
        private Byte _bs_gja_byff_byy = DefaultValue.DefaultValueForByte;
        private Byte _bs_gja_byff_jyq = DefaultValue.DefaultValueForByte; 
        private string _bs_gja_byff_qt = string.Empty;
        private string _jws_rxa_sc = string.Empty;  
        private string _jws_rxa_scnf = string.Empty;   
        private string _jws_rxa_sclr = string.Empty;   
        private string _jws_rxa_rxa = string.Empty;   
        private string _jws_rxa_rxa_bz = string.Empty;   
        private string _jws_rxa_rxbk = string.Empty;   
        private string _jws_rxa_rxbk_bz = string.Empty;   
        private string _jws_rxa_sss = string.Empty;   
        private Byte _jws_rxa_sss_cs = DefaultValue.DefaultValueForByte;  
        private string _jws_rxa_sss_bljg = string.Empty;   
        private string _jws_rxa_sss_bz = string.Empty;   
        private string _jws_rxa_rxhj = string.Empty;   
        private Byte _jws_rxa_rxhj_cs = DefaultValue.DefaultValueForByte; 
        private string _jws_rxa_rxhj_bljg = string.Empty;   
        private string _jws_rxa_rxhj_bz = string.Empty;   
        private string _jws_rxa_jszl = string.Empty;   
        private string _jws_rxa_jszl_bz = string.Empty;   
        private string _jws_rxa_qt = string.Empty;   
        private string _jws_rxa_jzzls = string.Empty;   
        private string _jws_rxa_jzzls_bz = string.Empty; 
        private string _jws_rxa_jzzls_gx = string.Empty;   
        private string _jws_gja_sc = string.Empty;    
        /// <summary>
        /// This is the class's one int member, and its unset value comes from
        /// DefaultValue.DefaultValueForInt, a different constant from the one the Byte members use.
        /// </summary>
        private int _jws_gja_gjxbxyx_yf = DefaultValue.DefaultValueForInt;   
        private string _jws_gja_gjxbxyx_jg = string.Empty;   
        private string _jws_gja_hpvyx = string.Empty;   
        private string _jws_gja_hpvyx_bz = string.Empty;   
        private string _jws_gja_cinyx = string.Empty;   
        private string _jws_gja_cinyx_bz = string.Empty;   
        private string _jws_gja_gja = string.Empty;   
        private string _jws_gja_gja_bz = string.Empty;   
        private string _jws_gja_szdgr = string.Empty;   
        private string _jws_gja_szdgr_bz = string.Empty;   
        private string _jws_gja_qtzl = string.Empty;   
        private string _jws_gja_qtzl_bz = string.Empty;   
        private string _jws_gja_jzzls = string.Empty;   
        private string _jws_gja_jzzls_bz = string.Empty;   
        private string _jws_gja_jzzls_gx = string.Empty;   
        private DateTime _xwrq = DefaultValue.DefaultValueForNullDate;
        private string _xwr = string.Empty;   
        private string _xwrid = string.Empty;   
        private string _xwdwid = string.Empty;   
        private string _xwdwmc = string.Empty;   
        private Byte _zt = DefaultValue.DefaultValueForByte;
        private string _dwid = string.Empty;
        private DateTime _last_modified = DefaultValue.DefaultValueForNullDate; 

        /// <summary>
        /// 用户标识
        /// </summary>
        [DataMember]
        public string UserId
        {
            // Like every accessor here, the getter returns the stored field and the setter
            // overwrites it; assigning null replaces the string.Empty default, and later reads
            // return null.
            get { return _yhid; }
            set { _yhid = value; }
        }
        /// <summary>
        /// 多次检查记录标识
        /// </summary>
        [DataMember]
        public string RecordId
        {
            get { return _djid; }
            set { _djid = value; }
        }
        /// <summary>
        /// No Name is given on any [DataMember], so each member travels under its property name;
        /// renaming GroupId or any other property changes the contract that peers must match.
        /// </summary>
        [DataMember]
        public string GroupId
        {
            get { return _grid; }
            set { _grid = value; }
        }
        /// <summary>
        /// With no Order set, DataContractSerializer writes members in alphabetical order of name,
        /// so the declaration order in this class does not fix their order in the XML.
        /// </summary>
        [DataMember]
        public DateTime LastMenstrualDate
        {
            get { return _yjs_mcyj; }
            set { _yjs_mcyj = value; }
        }
        /// <summary>
        /// ParityCount is backed by a Byte field, so no value above 255 can be stored in it.
        /// </summary>
        [DataMember]
        public Byte ParityCount
        {
            get { return _bs_rxa_brs_y; }
            set { _bs_rxa_brs_y = value; }
        }
        [DataMember]
        public string ExaminationSummary
        {
            get { return _bs_gja_xjcx; }
            set { _bs_gja_xjcx = value; }
        }
        [DataMember]
        public string AbnormalFindings
        {
            get { return _bs_gja_bdyc; }
            set { _bs_gja_bdyc = value; }
        }
        /// <summary>
        /// bs_gja_byff and the three members after it expose their field names as public names, and
        /// those raw names are what the serializer writes.
        /// </summary>
        [DataMember]
        public string bs_gja_byff
        {
            get { return _bs_gja_byff; }
            set { _bs_gja_byff = value; }
        }
        [DataMember]
        public Byte bs_gja_byff_byy
        {
            get { return _bs_gja_byff_byy; }
            set { _bs_gja_byff_byy = value; }
        }
        [DataMember]
        public Byte bs_gja_byff_jyq
        {
            get { return _bs_gja_byff_jyq; }
            set { _bs_gja_byff_jyq = value; }
        }
        [DataMember]
        public string bs_gja_byff_qt
        {
            get { return _bs_gja_byff_qt; }
            set { _bs_gja_byff_qt = value; }
        }
        /// <summary>
        /// SurgeryHistory, SurgeryYear and SurgeryRecordedBy are all strings, so the year is kept
        /// as text and nothing here checks that it is a number.
        /// </summary>
        [DataMember]
        public string SurgeryHistory
        {
            get { return _jws_rxa_sc; }
            set { _jws_rxa_sc = value; }
        }
        [DataMember]
        public string SurgeryYear
        {
            get { return _jws_rxa_scnf; }
            set { _jws_rxa_scnf = value; }
        }
        [DataMember]
        public string SurgeryRecordedBy
        {
            get { return _jws_rxa_sclr; }
            set { _jws_rxa_sclr = value; }
        }
        [DataMember]
        public string DrugAllergy
        {
            get { return _jws_rxa_rxa; }
            set { _jws_rxa_rxa = value; }
        }
        /// <summary>
        /// Each ...Note member is a field of its own; setting DrugAllergy never fills or clears
        /// DrugAllergyNote, and the same holds for every other finding and note pair.
        /// </summary>
        [DataMember]
        public string DrugAllergyNote
        {
            get { return _jws_rxa_rxa_bz; }
            set { _jws_rxa_rxa_bz = value; }
        }
        [DataMember]
        public string InjuryHistory
        {
            get { return _jws_rxa_rxbk; }
            set { _jws_rxa_rxbk = value; }
        }
        [DataMember]
        public string InjuryNote
        {
            get { return _jws_rxa_rxbk_bz; }
            set { _jws_rxa_rxbk_bz = value; }
        }
        [DataMember]
        public string Operation
        {
            get { return _jws_rxa_sss; }
            set { _jws_rxa_sss = value; }
        }
        /// <summary>
        /// OperationCount is a Byte while OperationOutcome and OperationNote are strings; nothing
        /// ties the count to the text, so a count of 0 may sit beside a filled outcome.
        /// </summary>
        [DataMember]
        public Byte OperationCount
        {
            get { return _jws_rxa_sss_cs; }
            set { _jws_rxa_sss_cs = value; }
        }
        [DataMember]
        public string OperationOutcome
        {
            get { return _jws_rxa_sss_bljg; }
            set { _jws_rxa_sss_bljg = value; }
        }
        /// <summary>
        /// 备注
        /// </summary>
        [DataMember]
        public string OperationNote
        {
            get { return _jws_rxa_sss_bz; }
            set { _jws_rxa_sss_bz = value; }
        }
        [DataMember]
        public string HospitalizationHistory
        {
            get { return _jws_rxa_rxhj; }
            set { _jws_rxa_rxhj = value; }
        }
        /// <summary>
        /// HospitalizationCount has the same Byte limit of 255 and is likewise independent of the
        /// outcome and note strings around it.
        /// </summary>
        [DataMember]
        public Byte HospitalizationCount
        {
            get { return _jws_rxa_rxhj_cs; }
            set { _jws_rxa_rxhj_cs = value; }
        }
        [DataMember]
        public string HospitalizationOutcome
        {
            get { return _jws_rxa_rxhj_bljg; }
            set { _jws_rxa_rxhj_bljg = value; }
        }
        [DataMember]
        public string HospitalizationNote
        {
            get { return _jws_rxa_rxhj_bz; }
            set { _jws_rxa_rxhj_bz = value; }
        }
        [DataMember]
        public string DiseaseType
        {
            get { return _jws_rxa_jszl; }
            set { _jws_rxa_jszl = value; }
        }
        [DataMember]
        public string DiseaseTypeNote
        {
            get { return _jws_rxa_jszl_bz; }
            set { _jws_rxa_jszl_bz = value; }
        }
        [DataMember]
        public string OtherPastHistory
        {
            get { return _jws_rxa_qt; }
            set { _jws_rxa_qt = value; }
        }
        /// <summary>
        /// FamilyDiseaseHistory, FamilyDiseaseNote and FamilyDiseaseRelation have counterparts
        /// PersonalFamilyHistory, PersonalFamilyNote and PersonalFamilyRelation with separate
        /// fields; writing one set leaves the other unchanged.
        /// </summary>
        [DataMember]
        public string FamilyDiseaseHistory
        {
            get { return _jws_rxa_jzzls; }
            set { _jws_rxa_jzzls = value; }
        }
        [DataMember]
        public string FamilyDiseaseNote
        {
            get { return _jws_rxa_jzzls_bz; }
            set { _jws_rxa_jzzls_bz = value; }
        }
        [DataMember]
        public string FamilyDiseaseRelation
        {
            get { return _jws_rxa_jzzls_gx; }
            set { _jws_rxa_jzzls_gx = value; }
        }
        [DataMember]
        public string Smoking
        {
            get { return _jws_gja_sc; }
            set { _jws_gja_sc = value; }
        }
        /// <summary>
        /// OccupationalExposureYears is numeric while OccupationalExposureDetail is free text, and
        /// no code keeps the two consistent.
        /// </summary>
        [DataMember]
        public int OccupationalExposureYears
        {
            get { return _jws_gja_gjxbxyx_yf; }
            set { _jws_gja_gjxbxyx_yf = value; }
        }
        [DataMember]
        public string OccupationalExposureDetail
        {
            get { return _jws_gja_gjxbxyx_jg; }
            set { _jws_gja_gjxbxyx_jg = value; }
        }
        /// <summary>
        /// HPV筛查阳性
        /// </summary>
        [DataMember]
        public string HpvInfection
        {
            get { return _jws_gja_hpvyx; }
            set { _jws_gja_hpvyx = value; }
        }
        /// <summary>
        /// HPV筛查阳性备注
        /// </summary>
        [DataMember]
        public string HpvInfectionNote
        {
            get { return _jws_gja_hpvyx_bz; }
            set { _jws_gja_hpvyx_bz = value; }
        }
        /// <summary>
        /// jws_gja_cinyx and jws_gja_cinyx_bz keep their field names as public names, so those raw
        /// names also become the serialized member names.
        /// </summary>
        [DataMember]
        public string jws_gja_cinyx
        {
            get { return _jws_gja_cinyx; }
            set { _jws_gja_cinyx = value; }
        }
        [DataMember]
        public string jws_gja_cinyx_bz
        {
            get { return _jws_gja_cinyx_bz; }
            set { _jws_gja_cinyx_bz = value; }
        }
        [DataMember]
        public string AdditionalPersonalHistory
        {
            get { return _jws_gja_gja; }
            set { _jws_gja_gja = value; }
        }
        [DataMember]
        public string AdditionalPersonalNote
        {
            get { return _jws_gja_gja_bz; }
            set { _jws_gja_gja_bz = value; }
        }
        /// <summary>
        /// 生殖道感染
        /// </summary>
        [DataMember]
        public string ReproductiveHistory
        {
            get { return _jws_gja_szdgr; }
            set { _jws_gja_szdgr = value; }
        }
        [DataMember]
        public string ReproductiveNote
        {
            get { return _jws_gja_szdgr_bz; }
            set { _jws_gja_szdgr_bz = value; }
        }
        /// <summary>
        /// 其他
        /// </summary>
        [DataMember]
        public string OtherData
        {
            get { return _jws_gja_qtzl; }
            set { _jws_gja_qtzl = value; }
        }
        [DataMember]
        public string OtherDataNote
        {
            get { return _jws_gja_qtzl_bz; }
            set { _jws_gja_qtzl_bz = value; }
        }
        [DataMember]
        public string PersonalFamilyHistory
        {
            get { return _jws_gja_jzzls; }
            set { _jws_gja_jzzls = value; }
        }
        [DataMember]
        public string PersonalFamilyNote
        {
            get { return _jws_gja_jzzls_bz; }
            set { _jws_gja_jzzls_bz = value; }
        }
        [DataMember]
        public string PersonalFamilyRelation
        {
            get { return _jws_gja_jzzls_gx; }
            set { _jws_gja_jzzls_gx = value; }
        }
        /// <summary>
        /// RecordDate uses the same null-date sentinel as LastMenstrualDate until a value is
        /// assigned.
        /// </summary>
        [DataMember]
        public DateTime RecordDate
        {
            get { return _xwrq; }
            set { _xwrq = value; }
        }
        /// <summary>
        /// 录入人（文本）
        /// </summary>
        [DataMember]
        public string RecordedBy
        {
            get { return _xwr; }
            set { _xwr = value; }
        }
        /// <summary>
        /// xwrid keeps its field name as its public name; RecordedBy beside it is a separate
        /// string, and nothing keeps the two in step.
        /// </summary>
        [DataMember]
        public string xwrid
        {
            get { return _xwrid; }
            set { _xwrid = value; }
        }
        [DataMember]
        public string RecordingUnitId
        {
            get { return _xwdwid; }
            set { _xwdwid = value; }
        }
        /// <summary>
        /// 录入单位名称
        /// </summary>
        [DataMember]
        public string RecordingUnitName
        {
            // RecordingUnitName is stored apart from RecordingUnitId; changing one does not update
            // the other.
            get { return _xwdwmc; }
            set { _xwdwmc = value; }
        }
        /// <summary>
        /// 状态
        /// </summary>
        [DataMember]
        public Byte Status
        {
            // Status accepts any Byte from 0 to 255; this class gives no value a meaning and
            // rejects none.
            get { return _zt; }
            set { _zt = value; }
        }
        /// <summary>
        /// 机构标识
        /// </summary>
        [DataMember]
        public string UnitId
        {
            get { return _dwid; }
            set { _dwid = value; }
        }
        /// <summary>
        /// 最后修改时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            // No setter in the class touches last_modified, so it changes only when a caller or
            // serializer assigns it directly.
            get { return _last_modified; }
            set { _last_modified = value; }
        }
        #endregion Model

    }
}
