/*
 * Carries one authorization record as a mutable bag of values: each public property reads and
 * writes its own private field with no validation, conversion or cross-checking, so whatever a
 * caller assigns, null strings included, is what a later reader gets back. Strings start empty,
 * flags start false, and dates and the status byte start at eroStandComm.DefaultValue sentinels.
 * The Serializable attribute lets formatters that honour it write the private fields directly, so
 * field names, not property names, shape that serialized form.
 */
using System;

namespace Database
{
    /// <summary>
    /// 数据库表名称:sj_ky
    /// 表说明:科研权限
    /// </summary>
    [Serializable]
    public class AppAuthorization
    {
        #region 相关变量
                /// <summary>
                /// Renaming or removing any of these fields changes what a field-based formatter
                /// writes and reads, so instances serialized before the change would no longer
                /// restore those values.
                /// </summary>
                private string _sjid = string.Empty;
        private string _userid = string.Empty;
        private string _dfid = string.Empty;
        private string _ymc = string.Empty;
        /// <summary>
        /// Unset dates hold the shared null-date sentinel rather than default(DateTime), so a test
        /// for whether ApplyDate, VerifiedDate or DeletedDate was ever set should compare against
        /// that same sentinel.
        /// </summary>
        private DateTime _sqrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _app_ip = string.Empty;
        private string _add_mc = string.Empty;
        private string _yzxx = string.Empty;
        /// <summary>
        /// Every boolean, the permission pairs included, reads false on a freshly constructed
        /// record until a caller sets it.
        /// </summary>
        private bool _fqr_wo = false;
        private bool _yz = false;
        private bool _tg = false;
        private DateTime _yzrq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _lbmc = string.Empty;
        private string _ms = string.Empty;
        private byte _zt = eroStandComm.DefaultValue.DefaultValueForByte;
        private string _sc_userid = string.Empty;
        private DateTime _sc_rq = eroStandComm.DefaultValue.DefaultValueForNullDate;
        private string _sc_tc = string.Empty;
        /// <summary>
        /// HasPermission is stored on its own; nothing in the class sets it from the ten read/write
        /// flags that follow, or checks it against them.
        /// </summary>
        private bool _qx = false;
        /// <summary>
        /// The flags come in pairs by suffix: each _brtk field backs a ...Read property and each
        /// _bkt field backs a ...Write property, for Page, Template, Query, Log and Export. Setting
        /// a Write flag does not set its Read partner, so a record can hold write without read.
        /// </summary>
        private bool _qx_yeq_brtk = false;
        private bool _qx_yeq_bkt = false;
        private bool _qx_ymb_brtk = false;
        private bool _qx_ymb_bkt = false;
        private bool _qx_kyq_brtk = false;
        private bool _qx_kyq_bkt = false;
        private bool _qx_rz_brtk = false;
        private bool _qx_rz_bkt = false;
        private bool _qx_xc_brtk = false;
        private bool _qx_xc_bkt = false;

        public string EventId
        {
            set { _sjid = value; }
            get { return _sjid; }
        }
        public string userid
        {
            set { _userid = value; }
            get { return _userid; }
        }
        public string DepartmentId
        {
            set { _dfid = value; }
            get { return _dfid; }
        }
        public string AppName
        {
            set { _ymc = value; }
            get { return _ymc; }
        }
        public DateTime ApplyDate
        {
            set { _sqrq = value; }
            get { return _sqrq; }
        }
        public string app_ip
        {
            set { _app_ip = value; }
            get { return _app_ip; }
        }
        public string add_mc
        {
            set { _add_mc = value; }
            get { return _add_mc; }
        }
        public string VerificationInfo
        {
            set { _yzxx = value; }
            get { return _yzxx; }
        }
        public bool IsSelfRequested
        {
            set { _fqr_wo = value; }
            get { return _fqr_wo; }
        }
        public bool IsVerified
        {
            set { _yz = value; }
            get { return _yz; }
        }
        public bool IsApproved
        {
            set { _tg = value; }
            get { return _tg; }
        }
        public DateTime VerifiedDate
        {
            set { _yzrq = value; }
            get { return _yzrq; }
        }
        public string CategoryName
        {
            set { _lbmc = value; }
            get { return _lbmc; }
        }
        public string Description
        {
            set { _ms = value; }
            get { return _ms; }
        }
        /// <summary>
        /// 状态：0正常，1删除
        /// </summary>		
        public byte Status
        {
            // Any byte from 0 to 255 is stored unchecked; nothing here limits it to the two
            // documented codes.
            set { _zt = value; }
            get { return _zt; }
        }
        public string sc_userid
        {
            set { _sc_userid = value; }
            get { return _sc_userid; }
        }
        /// <summary>
        /// DeletedDate, sc_userid and DeletionReason are stored apart from Status, so assigning
        /// Status = 1 leaves them at their empty or sentinel values unless they are also set.
        /// </summary>
        public DateTime DeletedDate
        {
            set { _sc_rq = value; }
            get { return _sc_rq; }
        }
        public string DeletionReason
        {
            set { _sc_tc = value; }
            get { return _sc_tc; }
        }
        public bool HasPermission
        {
            set { _qx = value; }
            get { return _qx; }
        }
        public bool PagePermissionRead
        {
            set { _qx_yeq_brtk = value; }
            get { return _qx_yeq_brtk; }
        }
        public bool PagePermissionWrite
        {
            set { _qx_yeq_bkt = value; }
            get { return _qx_yeq_bkt; }
        }
        public bool TemplatePermissionRead
        {
            set { _qx_ymb_brtk = value; }
            get { return _qx_ymb_brtk; }
        }
        public bool TemplatePermissionWrite
        {
            set { _qx_ymb_bkt = value; }
            get { return _qx_ymb_bkt; }
        }
        public bool QueryPermissionRead
        {
            set { _qx_kyq_brtk = value; }
            get { return _qx_kyq_brtk; }
        }
        public bool QueryPermissionWrite
        {
            set { _qx_kyq_bkt = value; }
            get { return _qx_kyq_bkt; }
        }
        public bool LogPermissionRead
        {
            set { _qx_rz_brtk = value; }
            get { return _qx_rz_brtk; }
        }
        public bool LogPermissionWrite
        {
            set { _qx_rz_bkt = value; }
            get { return _qx_rz_bkt; }
        }
        public bool ExportPermissionRead
        {
            set { _qx_xc_brtk = value; }
            get { return _qx_xc_brtk; }
        }
        public bool ExportPermissionWrite
        {
            set { _qx_xc_bkt = value; }
            get { return _qx_xc_bkt; }
        }
        #endregion
    }
}
