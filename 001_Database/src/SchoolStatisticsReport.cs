/*
 * Holds a flat, serializable record of identifiers, headcounts, ratios and grouped counters with
 * Special, Class, Arrival, Merge and Start prefixes, followed by audit, period and archive fields.
 * Each value lives in a private field behind a plain get/set property that does no validation,
 * conversion or cross-field calculation, so the object returns exactly what its producer assigned.
 * New instances start from string.Empty, false or the DefaultValue constants of eroStandComm.
 * Every property is a DataMember of a DataContract class, so the whole set travels together when
 * serialized. Properties can be set and read in any order.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// DataContractSerializer serializes only members marked DataMember. Here every public property
    /// carries the attribute and no backing field does, so the wire form uses the property names
    /// exactly as spelled, including xian_sx and last_modified. No Name or Order is given, so
    /// renaming a property changes its wire name, and the serializer writes members in alphabetical
    /// order, not in declaration order.
    /// </summary>
    [DataContract]
    public class SchoolStatisticsReport
    {
        /// <summary>
        /// The constructor does no work; the field initializers below supply starting values when
        /// the object is built with new. DataContractSerializer runs neither constructors nor field
        /// initializers when it deserializes. A member missing from incoming data therefore arrives
        /// as the type's default: null for strings, 0 for numbers, false for bool and
        /// default(DateTime) for dates, not string.Empty or the DefaultValue constants.
        /// </summary>
        public SchoolStatisticsReport() { }

        /// <summary>
        /// String fields start as string.Empty, so a freshly built object returns an empty string
        /// rather than null. The setter stores any value as given, including null, so after
        /// assignment or deserialization readers cannot count on a non-null value.
        /// </summary>
        private string _userId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }

        private string _recordId = string.Empty;
        [DataMember]
        public string RecordId
        {
            get { return _recordId; }
            set { _recordId = value; }
        }

        /// <summary>
        /// Year is kept as text, so comparing or sorting it is a string operation, not a numeric
        /// one. With ordinal comparison "10" sorts before "9", so ordering by Year matches numeric
        /// order only while all values have the same length.
        /// </summary>
        private string _year = string.Empty;
        [DataMember]
        public string Year
        {
            get { return _year; }
            set { _year = value; }
        }

        /// <summary>
        /// Stored as free text; nothing here limits HukouType to a fixed set of values.
        /// </summary>
        private string _hukouType = string.Empty;
        [DataMember]
        public string HukouType
        {
            get { return _hukouType; }
            set { _hukouType = value; }
        }

        /// <summary>
        /// Integer fields start at DefaultValue.DefaultValueForInt from eroStandComm, not at a
        /// literal. Code that tests whether a count was filled in should compare with that constant
        /// rather than with 0, and after deserialization should also expect 0 for a missing member.
        /// </summary>
        private int _xian_sx = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int xian_sx
        {
            get { return _xian_sx; }
            set { _xian_sx = value; }
        }

        private string _nurseryId = string.Empty;
        [DataMember]
        public string NurseryId
        {
            get { return _nurseryId; }
            set { _nurseryId = value; }
        }

        /// <summary>
        /// ManagingDistrictId and ManagingDistrictName are separate fields, and nothing here looks
        /// one up from the other. The same holds for NurseryId and NurseryName, so an id and its
        /// name agree only if the producer sets both.
        /// </summary>
        private string _managingDistrictId = string.Empty;
        [DataMember]
        public string ManagingDistrictId
        {
            get { return _managingDistrictId; }
            set { _managingDistrictId = value; }
        }

        private string _managingDistrictName = string.Empty;
        [DataMember]
        public string ManagingDistrictName
        {
            get { return _managingDistrictName; }
            set { _managingDistrictName = value; }
        }

        private string _nurseryName = string.Empty;
        [DataMember]
        public string NurseryName
        {
            get { return _nurseryName; }
            set { _nurseryName = value; }
        }

        /// <summary>
        /// Sequence is stored as given; this class neither assigns nor checks it, so any uniqueness
        /// or ordering among records comes from whoever fills it in.
        /// </summary>
        private int _sequence = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int Sequence
        {
            get { return _sequence; }
            set { _sequence = value; }
        }

        private string _affiliation = string.Empty;
        [DataMember]
        public string Affiliation
        {
            get { return _affiliation; }
            set { _affiliation = value; }
        }

        /// <summary>
        /// ExpectedHeadcount and ActualHeadcount are independent, and ActualRatio below is not
        /// computed from them. Changing a headcount leaves the ratio as it was until the producer
        /// sets the ratio too.
        /// </summary>
        private int _expectedHeadcount = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ExpectedHeadcount
        {
            get { return _expectedHeadcount; }
            set { _expectedHeadcount = value; }
        }

        private int _actualHeadcount = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ActualHeadcount
        {
            get { return _actualHeadcount; }
            set { _actualHeadcount = value; }
        }

        /// <summary>
        /// Decimal fields start at DefaultValue.DefaultValueForDecimal. A decimal holds a value
        /// such as 0.35 exactly, unlike double, and it keeps the scale it was given: 0.35m and
        /// 0.350m compare equal, but ToString prints "0.35" and "0.350".
        /// </summary>
        private decimal _actualRatio = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal ActualRatio
        {
            get { return _actualRatio; }
            set { _actualRatio = value; }
        }

        /// <summary>
        /// The Special group sets the pattern that the Class and Arrival groups repeat: a family
        /// count, a ratio and seven banded integers (3Plus, 2Plus, 1Plus, Base, 1Sd, 2Sd, 3Sd). Its
        /// matching SpecialAvgTotal is declared near the end of the class.
        /// </summary>
        private int _specialFamilyCount = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SpecialFamilyCount
        {
            get { return _specialFamilyCount; }
            set { _specialFamilyCount = value; }
        }

        private decimal _specialFamilyRatio = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal SpecialFamilyRatio
        {
            get { return _specialFamilyRatio; }
            set { _specialFamilyRatio = value; }
        }

        /// <summary>
        /// The banded counters are plain ints with no check that they add up to SpecialAvgTotal or
        /// SpecialFamilyCount. For example, setting SpecialAvg3Plus to 4 and SpecialAvgBase to 10
        /// leaves SpecialAvgTotal at whatever it already held.
        /// </summary>
        private int _specialAvg3Plus = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SpecialAvg3Plus
        {
            get { return _specialAvg3Plus; }
            set { _specialAvg3Plus = value; }
        }

        private int _specialAvg2Plus = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SpecialAvg2Plus
        {
            get { return _specialAvg2Plus; }
            set { _specialAvg2Plus = value; }
        }

        private int _specialAvg1Plus = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SpecialAvg1Plus
        {
            get { return _specialAvg1Plus; }
            set { _specialAvg1Plus = value; }
        }

        private int _specialAvgBase = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SpecialAvgBase
        {
            get { return _specialAvgBase; }
            set { _specialAvgBase = value; }
        }

        private int _specialAvg1Sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SpecialAvg1Sd
        {
            get { return _specialAvg1Sd; }
            set { _specialAvg1Sd = value; }
        }

        private int _specialAvg2Sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SpecialAvg2Sd
        {
            get { return _specialAvg2Sd; }
            set { _specialAvg2Sd = value; }
        }

        private int _specialAvg3Sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SpecialAvg3Sd
        {
            get { return _specialAvg3Sd; }
            set { _specialAvg3Sd = value; }
        }

        /// <summary>
        /// Same layout as the Special group. ClassFamilyRatio is decimal like SpecialFamilyRatio,
        /// and ClassAvgTotal near the end is likewise stored rather than summed from the seven
        /// bands.
        /// </summary>
        private int _classFamilyCount = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ClassFamilyCount
        {
            get { return _classFamilyCount; }
            set { _classFamilyCount = value; }
        }

        private decimal _classFamilyRatio = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal ClassFamilyRatio
        {
            get { return _classFamilyRatio; }
            set { _classFamilyRatio = value; }
        }

        private int _classAvg3Plus = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ClassAvg3Plus
        {
            get { return _classAvg3Plus; }
            set { _classAvg3Plus = value; }
        }

        private int _classAvg2Plus = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ClassAvg2Plus
        {
            get { return _classAvg2Plus; }
            set { _classAvg2Plus = value; }
        }

        private int _classAvg1Plus = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ClassAvg1Plus
        {
            get { return _classAvg1Plus; }
            set { _classAvg1Plus = value; }
        }

        private int _classAvgBase = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ClassAvgBase
        {
            get { return _classAvgBase; }
            set { _classAvgBase = value; }
        }

        private int _classAvg1Sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ClassAvg1Sd
        {
            get { return _classAvg1Sd; }
            set { _classAvg1Sd = value; }
        }

        private int _classAvg2Sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ClassAvg2Sd
        {
            get { return _classAvg2Sd; }
            set { _classAvg2Sd = value; }
        }

        private int _classAvg3Sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ClassAvg3Sd
        {
            get { return _classAvg3Sd; }
            set { _classAvg3Sd = value; }
        }

        /// <summary>
        /// The Arrival group repeats the same seven bands. ArrivalAvgTotal is again a separate
        /// stored value declared near the end of the class.
        /// </summary>
        private int _arrivalFamilyCount = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ArrivalFamilyCount
        {
            get { return _arrivalFamilyCount; }
            set { _arrivalFamilyCount = value; }
        }

        /// <summary>
        /// Unlike the Special and Class ratios, this one is an int and holds whole numbers only. A
        /// decimal ratio must be cast before assignment, and an explicit cast truncates toward
        /// zero: (int)12.7m stores 12 and (int)0.45m stores 0.
        /// </summary>
        private int _arrivalFamilyRatio = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ArrivalFamilyRatio
        {
            get { return _arrivalFamilyRatio; }
            set { _arrivalFamilyRatio = value; }
        }

        private int _arrivalAvg3Plus = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ArrivalAvg3Plus
        {
            get { return _arrivalAvg3Plus; }
            set { _arrivalAvg3Plus = value; }
        }

        private int _arrivalAvg2Plus = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ArrivalAvg2Plus
        {
            get { return _arrivalAvg2Plus; }
            set { _arrivalAvg2Plus = value; }
        }

        private int _arrivalAvg1Plus = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ArrivalAvg1Plus
        {
            get { return _arrivalAvg1Plus; }
            set { _arrivalAvg1Plus = value; }
        }

        private int _arrivalAvgBase = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ArrivalAvgBase
        {
            get { return _arrivalAvgBase; }
            set { _arrivalAvgBase = value; }
        }

        private int _arrivalAvg1Sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ArrivalAvg1Sd
        {
            get { return _arrivalAvg1Sd; }
            set { _arrivalAvg1Sd = value; }
        }

        private int _arrivalAvg2Sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ArrivalAvg2Sd
        {
            get { return _arrivalAvg2Sd; }
            set { _arrivalAvg2Sd = value; }
        }

        private int _arrivalAvg3Sd = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ArrivalAvg3Sd
        {
            get { return _arrivalAvg3Sd; }
            set { _arrivalAvg3Sd = value; }
        }

        /// <summary>
        /// ApprovedTotal, MergedTotal and MergedClassCount are not linked to the banded counters or
        /// to each other; each setter just replaces the stored int.
        /// </summary>
        private int _approvedTotal = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ApprovedTotal
        {
            get { return _approvedTotal; }
            set { _approvedTotal = value; }
        }

        private int _mergedTotal = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergedTotal
        {
            get { return _mergedTotal; }
            set { _mergedTotal = value; }
        }

        private int _mergedClassCount = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergedClassCount
        {
            get { return _mergedClassCount; }
            set { _mergedClassCount = value; }
        }

        /// <summary>
        /// Both setters accept any int, including negative values, and nothing here keeps
        /// MergeLowerQuota at or below MergeUpperQuota.
        /// </summary>
        private int _mergeUpperQuota = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeUpperQuota
        {
            get { return _mergeUpperQuota; }
            set { _mergeUpperQuota = value; }
        }

        private int _mergeLowerQuota = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeLowerQuota
        {
            get { return _mergeLowerQuota; }
            set { _mergeLowerQuota = value; }
        }

        private int _mergeRankHigh = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeRankHigh
        {
            get { return _mergeRankHigh; }
            set { _mergeRankHigh = value; }
        }

        private int _mergeRankMid = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeRankMid
        {
            get { return _mergeRankMid; }
            set { _mergeRankMid = value; }
        }

        private int _mergeRankCombined = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeRankCombined
        {
            get { return _mergeRankCombined; }
            set { _mergeRankCombined = value; }
        }

        /// <summary>
        /// The Merge counters from here through MergeBoardingLiving are ints, each holding values
        /// from int.MinValue to int.MaxValue. Summing several of them in unchecked int arithmetic
        /// wraps silently past the top (int.MaxValue + 1 becomes int.MinValue); in a checked
        /// context it throws OverflowException.
        /// </summary>
        private int _mergeCoreFee = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeCoreFee
        {
            get { return _mergeCoreFee; }
            set { _mergeCoreFee = value; }
        }

        private int _mergeCoreMain = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeCoreMain
        {
            get { return _mergeCoreMain; }
            set { _mergeCoreMain = value; }
        }

        private int _mergeCoreSg = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeCoreSg
        {
            get { return _mergeCoreSg; }
            set { _mergeCoreSg = value; }
        }

        private int _mergeSecondaryFee = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeSecondaryFee
        {
            get { return _mergeSecondaryFee; }
            set { _mergeSecondaryFee = value; }
        }

        private int _mergeSecondaryOther = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeSecondaryOther
        {
            get { return _mergeSecondaryOther; }
            set { _mergeSecondaryOther = value; }
        }

        private int _mergeScoreBase = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeScoreBase
        {
            get { return _mergeScoreBase; }
            set { _mergeScoreBase = value; }
        }

        private int _mergeUnpaid = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeUnpaid
        {
            get { return _mergeUnpaid; }
            set { _mergeUnpaid = value; }
        }

        private int _mergeInsuranceSelf = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeInsuranceSelf
        {
            get { return _mergeInsuranceSelf; }
            set { _mergeInsuranceSelf = value; }
        }

        private int _mergeInsuranceOther = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeInsuranceOther
        {
            get { return _mergeInsuranceOther; }
            set { _mergeInsuranceOther = value; }
        }

        /// <summary>
        /// MergeAllocHigh, MergeAllocMid and MergeAllocCombined are stored independently, so
        /// Combined is not computed from High and Mid here. The same holds for MergeRankHigh,
        /// MergeRankMid and MergeRankCombined above.
        /// </summary>
        private int _mergeAllocHigh = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeAllocHigh
        {
            get { return _mergeAllocHigh; }
            set { _mergeAllocHigh = value; }
        }

        private int _mergeAllocMid = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeAllocMid
        {
            get { return _mergeAllocMid; }
            set { _mergeAllocMid = value; }
        }

        private int _mergeAllocCombined = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeAllocCombined
        {
            get { return _mergeAllocCombined; }
            set { _mergeAllocCombined = value; }
        }

        private int _mergeSubsidy = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeSubsidy
        {
            get { return _mergeSubsidy; }
            set { _mergeSubsidy = value; }
        }

        private int _mergeMakeup = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeMakeup
        {
            get { return _mergeMakeup; }
            set { _mergeMakeup = value; }
        }

        private int _mergeMerit = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeMerit
        {
            get { return _mergeMerit; }
            set { _mergeMerit = value; }
        }

        private int _mergeStudent = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeStudent
        {
            get { return _mergeStudent; }
            set { _mergeStudent = value; }
        }

        private int _mergeHeadcount = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeHeadcount
        {
            get { return _mergeHeadcount; }
            set { _mergeHeadcount = value; }
        }

        private int _mergeMedicalPlan = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeMedicalPlan
        {
            get { return _mergeMedicalPlan; }
            set { _mergeMedicalPlan = value; }
        }

        private int _mergeOther = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeOther
        {
            get { return _mergeOther; }
            set { _mergeOther = value; }
        }

        /// <summary>
        /// The MergeBoarding fields form a sub-set of the Merge counters. None of them is derived
        /// from another or from the Start counters below.
        /// </summary>
        private int _mergeBoarding = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeBoarding
        {
            get { return _mergeBoarding; }
            set { _mergeBoarding = value; }
        }

        private int _mergeBoardingSubsidy = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeBoardingSubsidy
        {
            get { return _mergeBoardingSubsidy; }
            set { _mergeBoardingSubsidy = value; }
        }

        private int _mergeBoardingPrimary = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeBoardingPrimary
        {
            get { return _mergeBoardingPrimary; }
            set { _mergeBoardingPrimary = value; }
        }

        private int _mergeBoardingStudent = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeBoardingStudent
        {
            get { return _mergeBoardingStudent; }
            set { _mergeBoardingStudent = value; }
        }

        /// <summary>
        /// This is also an int, unlike BoardingRatio further down, which is decimal. The two are
        /// separate fields and neither is set from the other, so a fractional value assigned here
        /// loses its fraction through the cast, as with ArrivalFamilyRatio.
        /// </summary>
        private int _mergeBoardingRatio = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeBoardingRatio
        {
            get { return _mergeBoardingRatio; }
            set { _mergeBoardingRatio = value; }
        }

        private int _mergeBoardingLiving = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int MergeBoardingLiving
        {
            get { return _mergeBoardingLiving; }
            set { _mergeBoardingLiving = value; }
        }

        /// <summary>
        /// The Merge group's own free-text note, kept apart from the general Remark field below.
        /// Both start as string.Empty.
        /// </summary>
        private string _mergeRemark = string.Empty;
        [DataMember]
        public string MergeRemark
        {
            get { return _mergeRemark; }
            set { _mergeRemark = value; }
        }

        /// <summary>
        /// The Start-prefixed counters are another independent set of ints; StartHeadcount is not
        /// computed from StartRetained, StartOpening, StartTransfer or the rest. OpeningHeadcount
        /// and TransferHeadcount just below are also separate from StartOpening and StartTransfer,
        /// so matching pairs hold equal values only if the producer writes both.
        /// </summary>
        private int _startHeadcount = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int StartHeadcount
        {
            get { return _startHeadcount; }
            set { _startHeadcount = value; }
        }

        private int _startRetained = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int StartRetained
        {
            get { return _startRetained; }
            set { _startRetained = value; }
        }

        private int _startQuotaCount = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int StartQuotaCount
        {
            get { return _startQuotaCount; }
            set { _startQuotaCount = value; }
        }

        private int _startOpening = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int StartOpening
        {
            get { return _startOpening; }
            set { _startOpening = value; }
        }

        private int _startSupplement = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int StartSupplement
        {
            get { return _startSupplement; }
            set { _startSupplement = value; }
        }

        private int _startSameYear = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int StartSameYear
        {
            get { return _startSameYear; }
            set { _startSameYear = value; }
        }

        private int _startTransfer = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int StartTransfer
        {
            get { return _startTransfer; }
            set { _startTransfer = value; }
        }

        private int _startTeacherCount = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int StartTeacherCount
        {
            get { return _startTeacherCount; }
            set { _startTeacherCount = value; }
        }

        private int _startJoined = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int StartJoined
        {
            get { return _startJoined; }
            set { _startJoined = value; }
        }

        private int _startDeposit = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int StartDeposit
        {
            get { return _startDeposit; }
            set { _startDeposit = value; }
        }

        private int _startDependent = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int StartDependent
        {
            get { return _startDependent; }
            set { _startDependent = value; }
        }

        private int _startReturned = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int StartReturned
        {
            get { return _startReturned; }
            set { _startReturned = value; }
        }

        private int _startGuided = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int StartGuided
        {
            get { return _startGuided; }
            set { _startGuided = value; }
        }

        private int _startSuspended = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int StartSuspended
        {
            get { return _startSuspended; }
            set { _startSuspended = value; }
        }

        private int _startOther = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int StartOther
        {
            get { return _startOther; }
            set { _startOther = value; }
        }

        private int _openingHeadcount = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int OpeningHeadcount
        {
            get { return _openingHeadcount; }
            set { _openingHeadcount = value; }
        }

        private int _transferHeadcount = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int TransferHeadcount
        {
            get { return _transferHeadcount; }
            set { _transferHeadcount = value; }
        }

        /// <summary>
        /// The six decimal ratios from here to BoardingRatio are stored as given and none is
        /// derived from the counts above. If, say, OpeningHeadcount changes, OpeningRatio keeps its
        /// old value until it is set too.
        /// </summary>
        private decimal _mergeRatio = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal MergeRatio
        {
            get { return _mergeRatio; }
            set { _mergeRatio = value; }
        }

        private decimal _rankRatio = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal RankRatio
        {
            get { return _rankRatio; }
            set { _rankRatio = value; }
        }

        private decimal _openingRatio = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal OpeningRatio
        {
            get { return _openingRatio; }
            set { _openingRatio = value; }
        }

        private decimal _allocRatio = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal AllocRatio
        {
            get { return _allocRatio; }
            set { _allocRatio = value; }
        }

        private decimal _managementRatio = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal ManagementRatio
        {
            get { return _managementRatio; }
            set { _managementRatio = value; }
        }

        private decimal _boardingRatio = eroStandComm.DefaultValue.DefaultValueForDecimal;
        [DataMember]
        public decimal BoardingRatio
        {
            get { return _boardingRatio; }
            set { _boardingRatio = value; }
        }

        /// <summary>
        /// General free-text note for the record, separate from MergeRemark; any length and any
        /// content, including null, is accepted.
        /// </summary>
        private string _remark = string.Empty;
        [DataMember]
        public string Remark
        {
            get { return _remark; }
            set { _remark = value; }
        }

        /// <summary>
        /// Byte fields hold 0 to 255 and start at DefaultValue.DefaultValueForByte. Assigning an
        /// int needs a cast: in the default unchecked context 300 becomes 44 (300 minus 256), while
        /// a checked cast throws OverflowException.
        /// </summary>
        private byte _dataLevel = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte DataLevel
        {
            get { return _dataLevel; }
            set { _dataLevel = value; }
        }

        /// <summary>
        /// DataLevelName is stored separately, and nothing here maps DataLevel to a name. The code
        /// and its name agree only when both are set together; the same holds for ArchiveCode and
        /// ArchiveName at the end.
        /// </summary>
        private string _dataLevelName = string.Empty;
        [DataMember]
        public string DataLevelName
        {
            get { return _dataLevelName; }
            set { _dataLevelName = value; }
        }

        /// <summary>
        /// Starts explicitly as false. Changing it neither clears nor requires VerifiedByName, so
        /// the flag and the name can disagree if only one is set.
        /// </summary>
        private bool _verified = false;
        [DataMember]
        public bool Verified
        {
            get { return _verified; }
            set { _verified = value; }
        }

        private string _verifiedByName = string.Empty;
        [DataMember]
        public string VerifiedByName
        {
            get { return _verifiedByName; }
            set { _verifiedByName = value; }
        }

        /// <summary>
        /// A byte code with the same 0 to 255 range and cast rules as DataLevel; this class
        /// attaches no meaning to its values.
        /// </summary>
        private byte _status = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }

        private string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }

        /// <summary>
        /// DateTime is a value type and cannot be null, so an unset date is represented by
        /// DefaultValue.DefaultValueForNullDate; test for it by comparing with that constant. After
        /// DataContractSerializer deserialization, a date missing from the data is
        /// default(DateTime) instead, which need not equal the constant.
        /// </summary>
        private DateTime _versionDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime VersionDate
        {
            get { return _versionDate; }
            set { _versionDate = value; }
        }

        private string _createdById = string.Empty;
        [DataMember]
        public string CreatedById
        {
            get { return _createdById; }
            set { _createdById = value; }
        }

        private string _createdByName = string.Empty;
        [DataMember]
        public string CreatedByName
        {
            get { return _createdByName; }
            set { _createdByName = value; }
        }

        /// <summary>
        /// The field keeps whatever DateTimeKind the producer assigned (Local, Utc or Unspecified),
        /// and DataContractSerializer writes that kind into its output. A Local value read on a
        /// machine with a different offset is converted to that machine's local time, so times can
        /// shift on a round trip.
        /// </summary>
        private DateTime _generatedDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime GeneratedDate
        {
            get { return _generatedDate; }
            set { _generatedDate = value; }
        }

        private string _generatedById = string.Empty;
        [DataMember]
        public string GeneratedById
        {
            get { return _generatedById; }
            set { _generatedById = value; }
        }

        private string _generatedByName = string.Empty;
        [DataMember]
        public string GeneratedByName
        {
            get { return _generatedByName; }
            set { _generatedByName = value; }
        }

        private string _periodId = string.Empty;
        [DataMember]
        public string PeriodId
        {
            get { return _periodId; }
            set { _periodId = value; }
        }

        /// <summary>
        /// Serialized under the lowercase name last_modified, exactly as spelled. Nothing in the
        /// class updates it when other properties change, so it only reflects what the producer
        /// assigns.
        /// </summary>
        private DateTime _last_modified = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime last_modified
        {
            get { return _last_modified; }
            set { _last_modified = value; }
        }

        /// <summary>
        /// The totals for the Special, Class and Arrival bands are declared here, apart from their
        /// groups. Placement has no effect on DataContractSerializer output, since members without
        /// an Order are written alphabetically.
        /// </summary>
        private int _specialAvgTotal = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int SpecialAvgTotal
        {
            get { return _specialAvgTotal; }
            set { _specialAvgTotal = value; }
        }

        private int _classAvgTotal = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ClassAvgTotal
        {
            get { return _classAvgTotal; }
            set { _classAvgTotal = value; }
        }

        private int _arrivalAvgTotal = eroStandComm.DefaultValue.DefaultValueForInt;
        [DataMember]
        public int ArrivalAvgTotal
        {
            get { return _arrivalAvgTotal; }
            set { _arrivalAvgTotal = value; }
        }

        /// <summary>
        /// Stored as text with no check against a fixed list; any string, including empty, is
        /// accepted.
        /// </summary>
        private string _statisticsType = string.Empty;
        [DataMember]
        public string StatisticsType
        {
            get { return _statisticsType; }
            set { _statisticsType = value; }
        }

        /// <summary>
        /// SchoolPermit and AgeGroup are bytes with the same range and cast behaviour as DataLevel.
        /// Values over 255 cannot be stored and wrap or throw depending on the checked context of
        /// the cast.
        /// </summary>
        private byte _schoolPermit = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte SchoolPermit
        {
            get { return _schoolPermit; }
            set { _schoolPermit = value; }
        }

        private byte _ageGroup = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte AgeGroup
        {
            get { return _ageGroup; }
            set { _ageGroup = value; }
        }

        /// <summary>
        /// StartDate and EndDate both start at the null-date constant, and no check keeps EndDate
        /// at or after StartDate. An object with only StartDate set still reports EndDate as that
        /// constant, so range logic should test both ends for it.
        /// </summary>
        private DateTime _startDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime StartDate
        {
            get { return _startDate; }
            set { _startDate = value; }
        }

        private DateTime _endDate = eroStandComm.DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime EndDate
        {
            get { return _endDate; }
            set { _endDate = value; }
        }

        /// <summary>
        /// ArchiveCode and ArchiveName are paired the same way as DataLevel and DataLevelName:
        /// nothing here derives the name from the code, and both are serialized as independent
        /// members.
        /// </summary>
        private byte _archiveCode = eroStandComm.DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte ArchiveCode
        {
            get { return _archiveCode; }
            set { _archiveCode = value; }
        }

        private string _archiveName = string.Empty;
        [DataMember]
        public string ArchiveName
        {
            get { return _archiveName; }
            set { _archiveName = value; }
        }
    }
}
