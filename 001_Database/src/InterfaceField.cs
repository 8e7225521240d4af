/*
 * Describes one interface field as a data contract: several identifiers, a code, category, parent
 * item, item name, analysis source and input text, a sort number, status and three flags. The
 * properties are plain pass-throughs over private fields, so the class enforces no rules of its
 * own. Only the members marked DataMember serialize, under their property names.
 */
using System;
using System.Runtime.Serialization;

namespace Database
{
    // 类名： InterfaceField 实体类(属性说明自动提取数据库字段的描述信息）
    //，虽然与eroERP类结构相同，但是为了解除DLL之间相互引用，重新定义了该类。
    [DataContract]
    public class InterfaceField
    {

        #region Model
        private string _yhid = string.Empty;
        private string _zdid = string.Empty;
        private string _zdlbid = string.Empty;
        private string _zdxmid = string.Empty;
        private string _fxid = string.Empty;
        private string _dm = string.Empty;
        private string _xb = string.Empty;
        private string _ssxm = string.Empty;
        private string _xmmc = string.Empty;
        private string _fxys = string.Empty;
        private string _zdlr = string.Empty;
        /// <summary>
        /// _xh backs SortNo as a byte, so sort numbers run 0 to 255. Assigning from an int needs an
        /// explicit cast, and in an unchecked context casting 256 yields 0, which would sort first.
        /// </summary>
        private byte _xh = eroStandComm.DefaultValue.DefaultValueForByte;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        /// <summary>
        /// _sd, _yz and _ty back IsIndexed, IsRequired and IsStopped. All three start false and are
        /// independent of each other, so a field can be both stopped and required.
        /// </summary>
        private bool _sd = false;
        private bool _yz = false;
        private bool _ty = false;
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public string UserId
        {
            set { _yhid = value; }
            get { return _yhid; }
        }
        /// <summary>
        /// FieldId, FieldCategoryId, FieldItemId and AnalysisId are plain strings; nothing here
        /// checks that they are non-empty or refer to existing records.
        /// </summary>
        [DataMember]
        public string FieldId
        {
            set { _zdid = value; }
            get { return _zdid; }
        }
        [DataMember]
        public string FieldCategoryId
        {
            set { _zdlbid = value; }
            get { return _zdlbid; }
        }
        [DataMember]
        public string FieldItemId
        {
            set { _zdxmid = value; }
            get { return _zdxmid; }
        }
        [DataMember]
        public string AnalysisId
        {
            set { _fxid = value; }
            get { return _fxid; }
        }
        [DataMember]
        public string Code
        {
            set { _dm = value; }
            get { return _dm; }
        }
        [DataMember]
        public string Category
        {
            set { _xb = value; }
            get { return _xb; }
        }
        [DataMember]
        public string ParentItem
        {
            set { _ssxm = value; }
            get { return _ssxm; }
        }
        [DataMember]
        public string ItemName
        {
            set { _xmmc = value; }
            get { return _xmmc; }
        }
        [DataMember]
        public string AnalysisSource
        {
            set { _fxys = value; }
            get { return _fxys; }
        }
        /// <summary>
        /// FieldInput is free text that the class never interprets.
        /// </summary>
        [DataMember]
        public string FieldInput
        {
            set { _zdlr = value; }
            get { return _zdlr; }
        }
        [DataMember]
        public byte SortNo
        {
            set { _xh = value; }
            get { return _xh; }
        }
        /// <summary>
        /// 状态，0表示正常，其他为删除
        /// </summary>
        [DataMember]
        public byte Status
        {
            set { _zt = value; }
            get { return _zt; }
        }
        [DataMember]
        public bool IsIndexed
        {
            set { _sd = value; }
            get { return _sd; }
        }
        [DataMember]
        public bool IsRequired
        {
            set { _yz = value; }
            get { return _yz; }
        }
        [DataMember]
        public bool IsStopped
        {
            set { _ty = value; }
            get { return _ty; }
        }
        /// <summary>
        /// 服务器更新时间
        /// </summary>
        [DataMember]
        public DateTime last_modified
        {
            set { _last_modified = value; }
            get { return _last_modified; }
        }
        #endregion Model

    }
}
