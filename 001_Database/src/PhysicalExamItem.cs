/*
 * Holds one exam item rule as strings and flags: item ids, an operation, gender and age bounds, a
 * checked field, and two pairs of min and max limits, each with a boolean beside it. It also
 * stores score, formula and evaluation text. All values stay as raw strings, so the code that
 * reads these objects must parse ages, limits and the formula and decide what each boolean means
 * for its bound. Every property is a data member with a plain get and set.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    [DataContract]
    public class PhysicalExamItem
    {
        /// <summary>
        /// ParentItemId and ItemId are plain strings, and no link between items is checked. An item
        /// may name itself, or an id that does not exist, as its parent.
        /// </summary>
        private string _parentItemId = string.Empty;
        private string _itemId = string.Empty;
        private string _operation = string.Empty;
        private string _gender = string.Empty;
        /// <summary>
        /// MinAge and MaxAge are strings, not numbers, and they start as an empty string. Nothing
        /// stops MinAge from being greater than MaxAge or from being non-numeric.
        /// </summary>
        private string _minAge = string.Empty;
        private string _maxAge = string.Empty;
        private string _checkField = string.Empty;
        /// <summary>
        /// Each limit string, such as ck_min, has its own boolean directly after it, here ck_min_d.
        /// The four pairs are stored independently, and the class never reads one member when
        /// setting another.
        /// </summary>
        private string _ck_min = string.Empty;
        private Boolean _ck_min_d = false;
        private string _ck_max = string.Empty;
        private Boolean _ck_max_d = false;
        private string _qz_min = string.Empty;
        private Boolean _qz_min_d = false;
        private string _qz_max = string.Empty;
        private Boolean _qz_max_d = false;
        private string _weightRange = string.Empty;
        private string _score = string.Empty;
        /// <summary>
        /// ScoreFormula is only text here: this class evaluates nothing and does not relate the
        /// formula to Score.
        /// </summary>
        private string _scoreFormula = string.Empty;
        private string _evaluation = string.Empty;
        /// <summary>
        /// Enabled starts false, so a new item reads as disabled until it is set.
        /// </summary>
        private Boolean _enabled = false;
        private string _remark = string.Empty;
        #region 构造函数
        public PhysicalExamItem()
        { }
        #endregion
        #region Public Properties
        [DataMember]
        public string ParentItemId
        {
            get { return _parentItemId; }
            set { _parentItemId = value; }
        }
        [DataMember]
        public string ItemId
        {
            get { return _itemId; }
            set { _itemId = value; }
        }
        [DataMember]
        public string Operation
        {
            get { return _operation; }
            set { _operation = value; }
        }
        [DataMember]
        public string Gender
        {
            get { return _gender; }
            set { _gender = value; }
        }
        [DataMember]
        public string MinAge
        {
            get { return _minAge; }
            set { _minAge = value; }
        }
        [DataMember]
        public string MaxAge
        {
            get { return _maxAge; }
            set { _maxAge = value; }
        }
        [DataMember]
        public string CheckField
        {
            get { return _checkField; }
            set { _checkField = value; }
        }
        [DataMember]
        public string ck_min
        {
            get { return _ck_min; }
            set { _ck_min = value; }
        }
        [DataMember]
        public bool ck_min_d
        {
            get { return _ck_min_d; }
            set { _ck_min_d = value; }
        }
        [DataMember]
        public string ck_max
        {
            get { return _ck_max; }
            set { _ck_max = value; }
        }
        [DataMember]
        public bool ck_max_d
        {
            get { return _ck_max_d; }
            set { _ck_max_d = value; }
        }
        [DataMember]
        public string qz_min
        {
            get { return _qz_min; }
            set { _qz_min = value; }
        }
        [DataMember]
        public bool qz_min_d
        {
            get { return _qz_min_d; }
            set { _qz_min_d = value; }
        }
        [DataMember]
        public string qz_max
        {
            get { return _qz_max; }
            set { _qz_max = value; }
        }
        [DataMember]
        public bool qz_max_d
        {
            get { return _qz_max_d; }
            set { _qz_max_d = value; }
        }
        [DataMember]
        public string WeightRange
        {
            get { return _weightRange; }
            set { _weightRange = value; }
        }
        [DataMember]
        public string Score
        {
            get { return _score; }
            set { _score = value; }
        }
        [DataMember]
        public string ScoreFormula
        {
            get { return _scoreFormula; }
            set { _scoreFormula = value; }
        }
        [DataMember]
        public string Evaluation
        {
            get { return _evaluation; }
            set { _evaluation = value; }
        }
        [DataMember]
        public bool Enabled
        {
            get { return _enabled; }
            set { _enabled = value; }
        }
        [DataMember]
        public string Remark
        {
            get { return _remark; }
            set { _remark = value; }
        }
        #endregion
    }
}
