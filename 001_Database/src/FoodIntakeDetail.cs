/*
 * Holds one food-intake record as a flat, mutable set of values: identifiers and category text,
 * meal type, measured weight and volume, a status byte, audit stamps, a long run of nutrient and
 * amino-acid amounts, and four flags. Every field starts from an empty string, false, or a
 * DefaultValue constant from eroStandComm. Each public property is a plain get/set pair over one
 * field, with no checks and no derived values. Every property carries [DataMember], so the whole
 * record crosses serialization boundaries as one data contract.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
    /// <summary>
    /// [DataContract] makes serialization opt-in: only the [DataMember] properties are written,
    /// under their own names. With no Order set, they come out in alphabetical order rather than
    /// declaration order, so Alanine, AminoAcidTotal and AnalysisId are written ahead of UserId.
    /// Renaming a property changes its element name and breaks readers of existing data unless a
    /// Name is given on the attribute.
    /// </summary>
    [DataContract]
    public class FoodIntakeDetail
    {
        /// <summary>
        /// String fields start as string.Empty, so a freshly constructed record returns no null
        /// from its getters. The setters do not keep that rule. A record deserialized by the
        /// data-contract serializers without one of these members holds null, because those
        /// serializers skip field initializers.
        /// </summary>
        string _userId = string.Empty;
        string _detailId = string.Empty;
        string _analysisId = string.Empty;
        string _foodId = string.Empty;
        string _majorCategory = string.Empty;
        string _minorCategory = string.Empty;
        string _foodName = string.Empty;
        string _mealType = string.Empty;
        /// <summary>
        /// Weight and Volume are independent numbers, and nothing in this class scales the nutrient
        /// fields by either of them. Changing Weight leaves Energy and every other nutrient value
        /// exactly as it was.
        /// </summary>
        double _weight = DefaultValue.DefaultValueForDouble;
        double _volume = DefaultValue.DefaultValueForDouble;
        /// <summary>
        /// Status is a single byte, so any value from 0 to 255 is accepted. The class gives no
        /// meaning to particular values and does not range-check them.
        /// </summary>
        byte _status = DefaultValue.DefaultValueForByte;
        string _unitId = string.Empty;
        /// <summary>
        /// The DateTime fields use the DefaultValueForNullDate constant instead of a nullable type.
        /// An unset date is therefore that constant rather than null, and code testing for an unset
        /// date has to compare against it.
        /// </summary>
        DateTime _versionNo = DefaultValue.DefaultValueForNullDate;
        DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        string _creatorId = string.Empty;
        string _creatorName = string.Empty;
        DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Nutrient amounts from _energy down to _selenium are stored exactly as set. No totals are
        /// computed and no unit is attached, so the meaning of each number depends on whatever code
        /// fills the record.
        /// </summary>
        double _energy = DefaultValue.DefaultValueForDouble;
        double _moisture = DefaultValue.DefaultValueForDouble;
        double _carbohydrate = DefaultValue.DefaultValueForDouble;
        double _fat = DefaultValue.DefaultValueForDouble;
        double _dietaryFiber = DefaultValue.DefaultValueForDouble;
        double _ash = DefaultValue.DefaultValueForDouble;
        double _purine = DefaultValue.DefaultValueForDouble;
        double _cholesterol = DefaultValue.DefaultValueForDouble;
        double _vitaminA = DefaultValue.DefaultValueForDouble;
        double _vitaminB1 = DefaultValue.DefaultValueForDouble;
        double _vitaminB2 = DefaultValue.DefaultValueForDouble;
        double _niacin = DefaultValue.DefaultValueForDouble;
        double _vitaminB6 = DefaultValue.DefaultValueForDouble;
        double _vitaminB12 = DefaultValue.DefaultValueForDouble;
        double _retinolEquivalent = DefaultValue.DefaultValueForDouble;
        double _vitaminC = DefaultValue.DefaultValueForDouble;
        double _vitaminD = DefaultValue.DefaultValueForDouble;
        double _vitaminE = DefaultValue.DefaultValueForDouble;
        double _calcium = DefaultValue.DefaultValueForDouble;
        double _sodium = DefaultValue.DefaultValueForDouble;
        double _potassium = DefaultValue.DefaultValueForDouble;
        double _magnesium = DefaultValue.DefaultValueForDouble;
        double _iron = DefaultValue.DefaultValueForDouble;
        double _manganese = DefaultValue.DefaultValueForDouble;
        double _zinc = DefaultValue.DefaultValueForDouble;
        double _copper = DefaultValue.DefaultValueForDouble;
        double _phosphorus = DefaultValue.DefaultValueForDouble;
        double _selenium = DefaultValue.DefaultValueForDouble;
        /// <summary>
        /// The four flags start false, which is also bool's default, so they read the same whether
        /// the record was constructed or deserialized without them.
        /// </summary>
        bool _isUnit = false;
        bool _isMain = false;
        bool _isProcessed = false;
        bool _isCookedFood = false;
        /// <summary>
        /// TotalMass and EdibleMass are separate values, with no check that the edible part is no
        /// larger than the total.
        /// </summary>
        double _totalMass = DefaultValue.DefaultValueForDouble;
        double _edibleMass = DefaultValue.DefaultValueForDouble;
        /// <summary>
        /// Amino-acid amounts from _aminoAcidTotal down to _cystine are not tied together.
        /// AminoAcidTotal and EssentialAminoAcid are stored values, not sums of the individual
        /// acids, so setting Leucine to 2.0 leaves AminoAcidTotal unchanged.
        /// </summary>
        double _aminoAcidTotal = DefaultValue.DefaultValueForDouble;
        double _essentialAminoAcid = DefaultValue.DefaultValueForDouble;
        double _leucine = DefaultValue.DefaultValueForDouble;
        double _lysine = DefaultValue.DefaultValueForDouble;
        double _methionine = DefaultValue.DefaultValueForDouble;
        double _cysteine = DefaultValue.DefaultValueForDouble;
        double _phenylalanine = DefaultValue.DefaultValueForDouble;
        double _valine = DefaultValue.DefaultValueForDouble;
        double _threonine = DefaultValue.DefaultValueForDouble;
        double _serine = DefaultValue.DefaultValueForDouble;
        double _isoleucine = DefaultValue.DefaultValueForDouble;
        double _arginine = DefaultValue.DefaultValueForDouble;
        double _histidine = DefaultValue.DefaultValueForDouble;
        double _proline = DefaultValue.DefaultValueForDouble;
        double _aspartate = DefaultValue.DefaultValueForDouble;
        double _glutamate = DefaultValue.DefaultValueForDouble;
        double _glycine = DefaultValue.DefaultValueForDouble;
        double _alanine = DefaultValue.DefaultValueForDouble;
        double _cystine = DefaultValue.DefaultValueForDouble;


        /// <summary>
        /// The parameterless constructor leaves every field at its initializer. Data-contract
        /// deserialization runs neither the constructor nor the initializers, so only objects built
        /// with new get these starting values.
        /// </summary>
        public FoodIntakeDetail() { }


        /// <summary>
        /// Like every property here, UserId reads and writes its backing field directly, with no
        /// locking or checks. Null, empty or duplicate identifiers are all accepted, and an
        /// instance shared across threads needs outside synchronization.
        /// </summary>
        [DataMember]
        public string UserId
        {
            get { return this._userId; }
            set { this._userId = value; }
        }

        [DataMember]
        public string DetailId
        {
            get { return this._detailId; }
            set { this._detailId = value; }
        }

        [DataMember]
        public string AnalysisId
        {
            get { return this._analysisId; }
            set { this._analysisId = value; }
        }

        [DataMember]
        public string FoodId
        {
            get { return this._foodId; }
            set { this._foodId = value; }
        }

        [DataMember]
        public string MajorCategory
        {
            get { return this._majorCategory; }
            set { this._majorCategory = value; }
        }

        [DataMember]
        public string MinorCategory
        {
            get { return this._minorCategory; }
            set { this._minorCategory = value; }
        }

        [DataMember]
        public string FoodName
        {
            get { return this._foodName; }
            set { this._foodName = value; }
        }

        [DataMember]
        public string MealType
        {
            get { return this._mealType; }
            set { this._mealType = value; }
        }

        [DataMember]
        public double Weight
        {
            get { return this._weight; }
            set { this._weight = value; }
        }

        [DataMember]
        public double Volume
        {
            get { return this._volume; }
            set { this._volume = value; }
        }

        /// <summary>
        /// When deserialized without a Status element, this property returns 0, the default for
        /// byte, because the initializer on _status is skipped. That 0 may or may not equal
        /// DefaultValue.DefaultValueForByte.
        /// </summary>
        [DataMember]
        public byte Status
        {
            get { return this._status; }
            set { this._status = value; }
        }

        [DataMember]
        public string UnitId
        {
            get { return this._unitId; }
            set { this._unitId = value; }
        }

        /// <summary>
        /// VersionNo is a DateTime and, like CreatedDate and UpdatedDate, a passive value. No
        /// setter here stamps the current time, so these stay at DefaultValueForNullDate until a
        /// caller assigns them.
        /// </summary>
        [DataMember]
        public DateTime VersionNo
        {
            get { return this._versionNo; }
            set { this._versionNo = value; }
        }

        [DataMember]
        public DateTime CreatedDate
        {
            get { return this._createdDate; }
            set { this._createdDate = value; }
        }

        /// <summary>
        /// CreatorId and CreatorName are stored separately, so nothing keeps the name in step with
        /// the id when either one changes.
        /// </summary>
        [DataMember]
        public string CreatorId
        {
            get { return this._creatorId; }
            set { this._creatorId = value; }
        }

        [DataMember]
        public string CreatorName
        {
            get { return this._creatorName; }
            set { this._creatorName = value; }
        }

        [DataMember]
        public DateTime UpdatedDate
        {
            get { return this._updatedDate; }
            set { this._updatedDate = value; }
        }

        /// <summary>
        /// Energy is the first of the nutrient properties. Each is a double with no validation, so
        /// negative numbers, NaN and infinities all pass through the setter and into serialized
        /// output.
        /// </summary>
        [DataMember]
        public double Energy
        {
            get { return this._energy; }
            set { this._energy = value; }
        }

        [DataMember]
        public double Moisture
        {
            get { return this._moisture; }
            set { this._moisture = value; }
        }

        [DataMember]
        public double Carbohydrate
        {
            get { return this._carbohydrate; }
            set { this._carbohydrate = value; }
        }

        [DataMember]
        public double Fat
        {
            get { return this._fat; }
            set { this._fat = value; }
        }

        [DataMember]
        public double DietaryFiber
        {
            get { return this._dietaryFiber; }
            set { this._dietaryFiber = value; }
        }

        [DataMember]
        public double Ash
        {
            get { return this._ash; }
            set { this._ash = value; }
        }

        [DataMember]
        public double Purine
        {
            get { return this._purine; }
            set { this._purine = value; }
        }

        [DataMember]
        public double Cholesterol
        {
            get { return this._cholesterol; }
            set { this._cholesterol = value; }
        }

        [DataMember]
        public double VitaminA
        {
            get { return this._vitaminA; }
            set { this._vitaminA = value; }
        }

        [DataMember]
        public double VitaminB1
        {
            get { return this._vitaminB1; }
            set { this._vitaminB1 = value; }
        }

        [DataMember]
        public double VitaminB2
        {
            get { return this._vitaminB2; }
            set { this._vitaminB2 = value; }
        }

        [DataMember]
        public double Niacin
        {
            get { return this._niacin; }
            set { this._niacin = value; }
        }

        [DataMember]
        public double VitaminB6
        {
            get { return this._vitaminB6; }
            set { this._vitaminB6 = value; }
        }

        [DataMember]
        public double VitaminB12
        {
            get { return this._vitaminB12; }
            set { this._vitaminB12 = value; }
        }

        [DataMember]
        public double RetinolEquivalent
        {
            get { return this._retinolEquivalent; }
            set { this._retinolEquivalent = value; }
        }

        [DataMember]
        public double VitaminC
        {
            get { return this._vitaminC; }
            set { this._vitaminC = value; }
        }

        [DataMember]
        public double VitaminD
        {
            get { return this._vitaminD; }
            set { this._vitaminD = value; }
        }

        [DataMember]
        public double VitaminE
        {
            get { return this._vitaminE; }
            set { this._vitaminE = value; }
        }

        [DataMember]
        public double Calcium
        {
            get { return this._calcium; }
            set { this._calcium = value; }
        }

        [DataMember]
        public double Sodium
        {
            get { return this._sodium; }
            set { this._sodium = value; }
        }

        [DataMember]
        public double Potassium
        {
            get { return this._potassium; }
            set { this._potassium = value; }
        }

        [DataMember]
        public double Magnesium
        {
            get { return this._magnesium; }
            set { this._magnesium = value; }
        }

        [DataMember]
        public double Iron
        {
            get { return this._iron; }
            set { this._iron = value; }
        }

        [DataMember]
        public double Manganese
        {
            get { return this._manganese; }
            set { this._manganese = value; }
        }

        [DataMember]
        public double Zinc
        {
            get { return this._zinc; }
            set { this._zinc = value; }
        }

        [DataMember]
        public double Copper
        {
            get { return this._copper; }
            set { this._copper = value; }
        }

        [DataMember]
        public double Phosphorus
        {
            get { return this._phosphorus; }
            set { this._phosphorus = value; }
        }

        [DataMember]
        public double Selenium
        {
            get { return this._selenium; }
            set { this._selenium = value; }
        }

        /// <summary>
        /// IsUnit has no effect on Weight, Volume or UnitId inside this class. The flag and those
        /// values can disagree unless the caller keeps them consistent.
        /// </summary>
        [DataMember]
        public bool IsUnit
        {
            get { return this._isUnit; }
            set { this._isUnit = value; }
        }

        [DataMember]
        public bool IsMain
        {
            get { return this._isMain; }
            set { this._isMain = value; }
        }

        [DataMember]
        public bool IsProcessed
        {
            get { return this._isProcessed; }
            set { this._isProcessed = value; }
        }

        [DataMember]
        public bool IsCookedFood
        {
            get { return this._isCookedFood; }
            set { this._isCookedFood = value; }
        }

        [DataMember]
        public double TotalMass
        {
            get { return this._totalMass; }
            set { this._totalMass = value; }
        }

        [DataMember]
        public double EdibleMass
        {
            get { return this._edibleMass; }
            set { this._edibleMass = value; }
        }

        [DataMember]
        public double AminoAcidTotal
        {
            get { return this._aminoAcidTotal; }
            set { this._aminoAcidTotal = value; }
        }

        [DataMember]
        public double EssentialAminoAcid
        {
            get { return this._essentialAminoAcid; }
            set { this._essentialAminoAcid = value; }
        }

        [DataMember]
        public double Leucine
        {
            get { return this._leucine; }
            set { this._leucine = value; }
        }

        [DataMember]
        public double Lysine
        {
            get { return this._lysine; }
            set { this._lysine = value; }
        }

        [DataMember]
        public double Methionine
        {
            get { return this._methionine; }
            set { this._methionine = value; }
        }

        [DataMember]
        public double Cysteine
        {
            get { return this._cysteine; }
            set { this._cysteine = value; }
        }

        [DataMember]
        public double Phenylalanine
        {
            get { return this._phenylalanine; }
            set { this._phenylalanine = value; }
        }

        [DataMember]
        public double Valine
        {
            get { return this._valine; }
            set { this._valine = value; }
        }

        [DataMember]
        public double Threonine
        {
            get { return this._threonine; }
            set { this._threonine = value; }
        }

        [DataMember]
        public double Serine
        {
            get { return this._serine; }
            set { this._serine = value; }
        }

        [DataMember]
        public double Isoleucine
        {
            get { return this._isoleucine; }
            set { this._isoleucine = value; }
        }

        [DataMember]
        public double Arginine
        {
            get { return this._arginine; }
            set { this._arginine = value; }
        }

        [DataMember]
        public double Histidine
        {
            get { return this._histidine; }
            set { this._histidine = value; }
        }

        [DataMember]
        public double Proline
        {
            get { return this._proline; }
            set { this._proline = value; }
        }

        [DataMember]
        public double Aspartate
        {
            get { return this._aspartate; }
            set { this._aspartate = value; }
        }

        [DataMember]
        public double Glutamate
        {
            get { return this._glutamate; }
            set { this._glutamate = value; }
        }

        [DataMember]
        public double Glycine
        {
            get { return this._glycine; }
            set { this._glycine = value; }
        }

        [DataMember]
        public double Alanine
        {
            get { return this._alanine; }
            set { this._alanine = value; }
        }

        /// <summary>
        /// Cystine and Cysteine are separate members with separate element names, so data written
        /// under one never fills the other.
        /// </summary>
        [DataMember]
        public double Cystine
        {
            get { return this._cystine; }
            set { this._cystine = value; }
        }


    }
}
