/*
 * Holds one nutrition analysis record as a serializable data contract. Identity and bookkeeping
 * data (user, detail, category, person, age range, unit, status, dates, creator) sit alongside a
 * long run of nutrient measurements. Most nutrients are stored as a triple of doubles: a base
 * figure plus Count and Value companions. Four trailing nutrients carry only a single figure.
 * Every member is a private field paired with a public get/set property marked DataMember. There
 * is no logic, validation or cross-field calculation, so callers decide what each figure means and
 * must keep related figures consistent themselves. Field defaults come from constants in the
 * eroStandComm DefaultValue type.
 */
using eroStandComm;
using System;
using System.Runtime.Serialization;

namespace Database
{
	/// <summary>
	/// DataContract makes serialization opt-in, so only members tagged DataMember are written. The
	/// private backing fields carry no attribute and travel only through their public properties.
	/// The class does not override Equals, so two instances holding identical figures still compare
	/// unequal by reference.
	/// </summary>
	[DataContract]
	public class NutritionAnalysisDetail
	{
		/// <summary>
		/// The constructor body is empty; every default comes from the field initializers below,
		/// which run before this body whenever the object is built with new. DataContractSerializer
		/// creates objects without running constructors or field initializers. After such
		/// deserialization, a member missing from the payload ends up as null, 0 or
		/// DateTime.MinValue, not as the DefaultValue constants.
		/// </summary>
		public NutritionAnalysisDetail()
		{
		}
		#region Model
		/// <summary>
		/// String fields start as string.Empty, so a freshly constructed record reads as empty text
		/// rather than null. The setters still accept null, and the getters then return null.
		/// </summary>
		private string _UserId= string.Empty;
		private string _DetailId= string.Empty;
		private string _Category= string.Empty;
		private string _Person= string.Empty;
		/// <summary>
		/// Both age bounds start at DefaultValue.DefaultValueForDouble. Nothing ties StartAge to
		/// EndAge, so a pair such as 65 and 18 is stored exactly as given.
		/// </summary>
		private double _StartAge= DefaultValue.DefaultValueForDouble;
		private double _EndAge= DefaultValue.DefaultValueForDouble;
		private string _UnitId= string.Empty;
		/// <summary>
		/// DateTime is a value type and cannot be null, so an unset date is represented by
		/// DefaultValue.DefaultValueForNullDate. Code testing whether a date was filled in should
		/// compare against that constant.
		/// </summary>
		private DateTime _VersionDate= DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// Status is a byte, so it can only hold 0 through 255. An int computed elsewhere needs an
		/// explicit cast before it can be assigned.
		/// </summary>
		private byte _Status= DefaultValue.DefaultValueForByte;
		private DateTime _CreatedDate= DefaultValue.DefaultValueForNullDate;
		private string _CreatorId= string.Empty;
		private string _CreatorName= string.Empty;
		private DateTime _UpdatedDate= DefaultValue.DefaultValueForNullDate;
		/// <summary>
		/// From here on, each nutrient has three independent doubles: a base figure, a Count and a
		/// Value. No code links them, so changing one never recalculates the other two.
		/// </summary>
		private double _Energy= DefaultValue.DefaultValueForDouble;
		private double _EnergyCount= DefaultValue.DefaultValueForDouble;
		private double _EnergyValue= DefaultValue.DefaultValueForDouble;
		private double _Water= DefaultValue.DefaultValueForDouble;
		private double _WaterCount= DefaultValue.DefaultValueForDouble;
		private double _WaterValue= DefaultValue.DefaultValueForDouble;
		private double _Protein= DefaultValue.DefaultValueForDouble;
		private double _ProteinCount= DefaultValue.DefaultValueForDouble;
		private double _ProteinValue= DefaultValue.DefaultValueForDouble;
		private double _Fat= DefaultValue.DefaultValueForDouble;
		private double _FatCount= DefaultValue.DefaultValueForDouble;
		private double _FatValue= DefaultValue.DefaultValueForDouble;
		private double _DietaryFiber= DefaultValue.DefaultValueForDouble;
		private double _DietaryFiberCount= DefaultValue.DefaultValueForDouble;
		private double _DietaryFiberValue= DefaultValue.DefaultValueForDouble;
		private double _Carbohydrate= DefaultValue.DefaultValueForDouble;
		private double _CarbohydrateCount= DefaultValue.DefaultValueForDouble;
		private double _CarbohydrateValue= DefaultValue.DefaultValueForDouble;
		/// <summary>
		/// Ash and Carotene follow the same three-field pattern. Every double in the class starts
		/// at DefaultValue.DefaultValueForDouble rather than a literal, so an untouched figure is
		/// identified by comparing against that constant.
		/// </summary>
		private double _Ash= DefaultValue.DefaultValueForDouble;
		private double _AshCount= DefaultValue.DefaultValueForDouble;
		private double _AshValue= DefaultValue.DefaultValueForDouble;
		private double _Carotene= DefaultValue.DefaultValueForDouble;
		private double _CaroteneCount= DefaultValue.DefaultValueForDouble;
		private double _CaroteneValue= DefaultValue.DefaultValueForDouble;
		private double _VitaminA= DefaultValue.DefaultValueForDouble;
		private double _VitaminACount= DefaultValue.DefaultValueForDouble;
		private double _VitaminAValue= DefaultValue.DefaultValueForDouble;
		private double _VitaminB1= DefaultValue.DefaultValueForDouble;
		private double _VitaminB1Count= DefaultValue.DefaultValueForDouble;
		private double _VitaminB1Value= DefaultValue.DefaultValueForDouble;
		private double _VitaminB2= DefaultValue.DefaultValueForDouble;
		private double _VitaminB2Count= DefaultValue.DefaultValueForDouble;
		private double _VitaminB2Value= DefaultValue.DefaultValueForDouble;
		private double _Niacin= DefaultValue.DefaultValueForDouble;
		private double _NiacinCount= DefaultValue.DefaultValueForDouble;
		private double _NiacinValue= DefaultValue.DefaultValueForDouble;
		private double _VitaminB6= DefaultValue.DefaultValueForDouble;
		private double _VitaminB6Count= DefaultValue.DefaultValueForDouble;
		private double _VitaminB6Value= DefaultValue.DefaultValueForDouble;
		private double _VitaminB12= DefaultValue.DefaultValueForDouble;
		private double _VitaminB12Count= DefaultValue.DefaultValueForDouble;
		private double _VitaminB12Value= DefaultValue.DefaultValueForDouble;
		private double _Folate= DefaultValue.DefaultValueForDouble;
		private double _FolateCount= DefaultValue.DefaultValueForDouble;
		private double _FolateValue= DefaultValue.DefaultValueForDouble;
		private double _VitaminC= DefaultValue.DefaultValueForDouble;
		private double _VitaminCCount= DefaultValue.DefaultValueForDouble;
		private double _VitaminCValue= DefaultValue.DefaultValueForDouble;
		private double _VitaminD= DefaultValue.DefaultValueForDouble;
		private double _VitaminDCount= DefaultValue.DefaultValueForDouble;
		private double _VitaminDValue= DefaultValue.DefaultValueForDouble;
		private double _VitaminE= DefaultValue.DefaultValueForDouble;
		private double _VitaminECount= DefaultValue.DefaultValueForDouble;
		private double _VitaminEValue= DefaultValue.DefaultValueForDouble;
		/// <summary>
		/// The mineral block (potassium through selenium) repeats the base/Count/Value pattern,
		/// with one independent default per field.
		/// </summary>
		private double _Potassium= DefaultValue.DefaultValueForDouble;
		private double _PotassiumCount= DefaultValue.DefaultValueForDouble;
		private double _PotassiumValue= DefaultValue.DefaultValueForDouble;
		private double _Sodium= DefaultValue.DefaultValueForDouble;
		private double _SodiumCount= DefaultValue.DefaultValueForDouble;
		private double _SodiumValue= DefaultValue.DefaultValueForDouble;
		private double _Calcium= DefaultValue.DefaultValueForDouble;
		private double _CalciumCount= DefaultValue.DefaultValueForDouble;
		private double _CalciumValue= DefaultValue.DefaultValueForDouble;
		private double _Magnesium= DefaultValue.DefaultValueForDouble;
		private double _MagnesiumCount= DefaultValue.DefaultValueForDouble;
		private double _MagnesiumValue= DefaultValue.DefaultValueForDouble;
		private double _Iron= DefaultValue.DefaultValueForDouble;
		private double _IronCount= DefaultValue.DefaultValueForDouble;
		private double _IronValue= DefaultValue.DefaultValueForDouble;
		private double _Manganese= DefaultValue.DefaultValueForDouble;
		private double _ManganeseCount= DefaultValue.DefaultValueForDouble;
		private double _ManganeseValue= DefaultValue.DefaultValueForDouble;
		private double _Zinc= DefaultValue.DefaultValueForDouble;
		private double _ZincCount= DefaultValue.DefaultValueForDouble;
		private double _ZincValue= DefaultValue.DefaultValueForDouble;
		private double _Copper= DefaultValue.DefaultValueForDouble;
		private double _CopperCount= DefaultValue.DefaultValueForDouble;
		private double _CopperValue= DefaultValue.DefaultValueForDouble;
		private double _Phosphorus= DefaultValue.DefaultValueForDouble;
		private double _PhosphorusCount= DefaultValue.DefaultValueForDouble;
		private double _PhosphorusValue= DefaultValue.DefaultValueForDouble;
		private double _Selenium= DefaultValue.DefaultValueForDouble;
		private double _SeleniumCount= DefaultValue.DefaultValueForDouble;
		private double _SeleniumValue= DefaultValue.DefaultValueForDouble;
		/// <summary>
		/// Saturated fat and cholesterol keep the triple pattern even though they are not grouped
		/// with the macronutrients near the top.
		/// </summary>
		private double _SaturatedFat= DefaultValue.DefaultValueForDouble;
		private double _SaturatedFatCount= DefaultValue.DefaultValueForDouble;
		private double _SaturatedFatValue= DefaultValue.DefaultValueForDouble;
		private double _Cholesterol= DefaultValue.DefaultValueForDouble;
		private double _CholesterolCount= DefaultValue.DefaultValueForDouble;
		private double _CholesterolValue= DefaultValue.DefaultValueForDouble;
		/// <summary>
		/// This block of amino acids, threonine through asparagine, uses the same triple pattern,
		/// each field initialised separately.
		/// </summary>
		private double _Threonine= DefaultValue.DefaultValueForDouble;
		private double _ThreonineCount= DefaultValue.DefaultValueForDouble;
		private double _ThreonineValue= DefaultValue.DefaultValueForDouble;
		private double _Valine= DefaultValue.DefaultValueForDouble;
		private double _ValineCount= DefaultValue.DefaultValueForDouble;
		private double _ValineValue= DefaultValue.DefaultValueForDouble;
		private double _Isoleucine= DefaultValue.DefaultValueForDouble;
		private double _IsoleucineCount= DefaultValue.DefaultValueForDouble;
		private double _IsoleucineValue= DefaultValue.DefaultValueForDouble;
		private double _Leucine= DefaultValue.DefaultValueForDouble;
		private double _LeucineCount= DefaultValue.DefaultValueForDouble;
		private double _LeucineValue= DefaultValue.DefaultValueForDouble;
		private double _Lysine= DefaultValue.DefaultValueForDouble;
		private double _LysineCount= DefaultValue.DefaultValueForDouble;
		private double _LysineValue= DefaultValue.DefaultValueForDouble;
		private double _Methionine= DefaultValue.DefaultValueForDouble;
		private double _MethionineCount= DefaultValue.DefaultValueForDouble;
		private double _MethionineValue= DefaultValue.DefaultValueForDouble;
		private double _Phenylalanine= DefaultValue.DefaultValueForDouble;
		private double _PhenylalanineCount= DefaultValue.DefaultValueForDouble;
		private double _PhenylalanineValue= DefaultValue.DefaultValueForDouble;
		private double _Histidine= DefaultValue.DefaultValueForDouble;
		private double _HistidineCount= DefaultValue.DefaultValueForDouble;
		private double _HistidineValue= DefaultValue.DefaultValueForDouble;
		private double _Arginine= DefaultValue.DefaultValueForDouble;
		private double _ArginineCount= DefaultValue.DefaultValueForDouble;
		private double _ArginineValue= DefaultValue.DefaultValueForDouble;
		private double _Tyrosine= DefaultValue.DefaultValueForDouble;
		private double _TyrosineCount= DefaultValue.DefaultValueForDouble;
		private double _TyrosineValue= DefaultValue.DefaultValueForDouble;
		private double _Cystine= DefaultValue.DefaultValueForDouble;
		private double _CystineCount= DefaultValue.DefaultValueForDouble;
		private double _CystineValue= DefaultValue.DefaultValueForDouble;
		private double _Tryptophan= DefaultValue.DefaultValueForDouble;
		private double _TryptophanCount= DefaultValue.DefaultValueForDouble;
		private double _TryptophanValue= DefaultValue.DefaultValueForDouble;
		private double _Aspartate= DefaultValue.DefaultValueForDouble;
		private double _AspartateCount= DefaultValue.DefaultValueForDouble;
		private double _AspartateValue= DefaultValue.DefaultValueForDouble;
		private double _Glutamate= DefaultValue.DefaultValueForDouble;
		private double _GlutamateCount= DefaultValue.DefaultValueForDouble;
		private double _GlutamateValue= DefaultValue.DefaultValueForDouble;
		private double _Serine= DefaultValue.DefaultValueForDouble;
		private double _SerineCount= DefaultValue.DefaultValueForDouble;
		private double _SerineValue= DefaultValue.DefaultValueForDouble;
		private double _Glycine= DefaultValue.DefaultValueForDouble;
		private double _GlycineCount= DefaultValue.DefaultValueForDouble;
		private double _GlycineValue= DefaultValue.DefaultValueForDouble;
		private double _Alanine= DefaultValue.DefaultValueForDouble;
		private double _AlanineCount= DefaultValue.DefaultValueForDouble;
		private double _AlanineValue= DefaultValue.DefaultValueForDouble;
		private double _Proline= DefaultValue.DefaultValueForDouble;
		private double _ProlineCount= DefaultValue.DefaultValueForDouble;
		private double _ProlineValue= DefaultValue.DefaultValueForDouble;
		private double _Asparagine= DefaultValue.DefaultValueForDouble;
		private double _AsparagineCount= DefaultValue.DefaultValueForDouble;
		private double _AsparagineValue= DefaultValue.DefaultValueForDouble;
		/// <summary>
		/// The sugar and starch entries also carry Count and Value companions.
		/// </summary>
		private double _Glucose= DefaultValue.DefaultValueForDouble;
		private double _GlucoseCount= DefaultValue.DefaultValueForDouble;
		private double _GlucoseValue= DefaultValue.DefaultValueForDouble;
		private double _Fructose= DefaultValue.DefaultValueForDouble;
		private double _FructoseCount= DefaultValue.DefaultValueForDouble;
		private double _FructoseValue= DefaultValue.DefaultValueForDouble;
		private double _Starch= DefaultValue.DefaultValueForDouble;
		private double _StarchCount= DefaultValue.DefaultValueForDouble;
		private double _StarchValue= DefaultValue.DefaultValueForDouble;
		private double _Lactose= DefaultValue.DefaultValueForDouble;
		private double _LactoseCount= DefaultValue.DefaultValueForDouble;
		private double _LactoseValue= DefaultValue.DefaultValueForDouble;
		/// <summary>
		/// Purine, caffeine, oxalate and tannin break the pattern: each has only a single field,
		/// with no Count or Value companion.
		/// </summary>
		private double _Purine= DefaultValue.DefaultValueForDouble;
		private double _Caffeine= DefaultValue.DefaultValueForDouble;
		private double _Oxalate= DefaultValue.DefaultValueForDouble;
		private double _Tannin= DefaultValue.DefaultValueForDouble;
		/// <summary>
		/// AffiliationId starts as string.Empty like the other identifiers. It is the last field
		/// declared, but serialized member order does not follow declaration order.
		/// </summary>
		private string _AffiliationId= string.Empty;
		/// <summary>
		/// 用户ID
		/// </summary>
		[DataMember]
		public string UserId
		{
			// The setter stores the given reference unchanged. Null or whitespace is accepted,
			// because no identifier format is checked anywhere in this type.
			set{ _UserId=value;}
			get{return _UserId;}
		}
		/// <summary>
		/// 需求id
		/// </summary>
		[DataMember]
		public string DetailId
		{
			// DetailId is independent of UserId. Nothing here enforces a pairing or uniqueness
			// between them.
			set{ _DetailId=value;}
			get{return _DetailId;}
		}
		/// <summary>
		/// 类别
		/// </summary>
		[DataMember]
		public string Category
		{
			// Category is free text. Any value, including an empty string, is kept as-is.
			set{ _Category=value;}
			get{return _Category;}
		}
		/// <summary>
		/// 人员
		/// </summary>
		[DataMember]
		public string Person
		{
			// Person is free text that is stored and returned without trimming or normalisation.
			set{ _Person=value;}
			get{return _Person;}
		}
		/// <summary>
		/// With no Name on DataMember, the wire name is the property name, so renaming StartAge
		/// changes the contract. Without an Order setting, DataContractSerializer writes members
		/// alphabetically; for example, AffiliationId is written before Alanine and Ash, whatever
		/// order they are declared in.
		/// </summary>
		[DataMember]
		public double StartAge
		{
			set{ _StartAge=value;}
			get{return _StartAge;}
		}
		/// <summary>
		/// EndAge is stored separately from StartAge. A record with both left at the default
		/// constant is indistinguishable from one deliberately set to that value.
		/// </summary>
		[DataMember]
		public double EndAge
		{
			set{ _EndAge=value;}
			get{return _EndAge;}
		}
		/// <summary>
		/// 单位id
		/// </summary>
		[DataMember]
		public string UnitId
		{
			// UnitId is a plain string. Nothing checks that it refers to an existing unit.
			set{ _UnitId=value;}
			get{return _UnitId;}
		}
		[DataMember]
		public DateTime VersionDate
		{
			// VersionDate is kept exactly as assigned, including its DateTime.Kind. No conversion
			// to local or universal time happens here.
			set{ _VersionDate=value;}
			get{return _VersionDate;}
		}
		/// <summary>
		/// 状态
		/// </summary>
		[DataMember]
		public byte Status
		{
			// Status is stored raw, so any byte from 0 to 255 is accepted. Only the callers give
			// the numbers a meaning.
			set{ _Status=value;}
			get{return _Status;}
		}
		/// <summary>
		/// 创建日期
		/// </summary>
		[DataMember]
		public DateTime CreatedDate
		{
			// The setter does not stamp the current time. The caller must supply CreatedDate,
			// otherwise it stays at the null-date default.
			set{ _CreatedDate=value;}
			get{return _CreatedDate;}
		}
		/// <summary>
		/// 创建人ID
		/// </summary>
		[DataMember]
		public string CreatorId
		{
			// CreatorId and CreatorName are separate fields. Changing one leaves the other
			// untouched, so callers must keep them in step.
			set{ _CreatorId=value;}
			get{return _CreatorId;}
		}
		/// <summary>
		/// 创建者姓名
		/// </summary>
		[DataMember]
		public string CreatorName
		{
			// CreatorName is stored as given. Nothing derives it from CreatorId.
			set{ _CreatorName=value;}
			get{return _CreatorName;}
		}
		/// <summary>
		/// 更新日期
		/// </summary>
		[DataMember]
		public DateTime UpdatedDate
		{
			// UpdatedDate is not refreshed when other properties change. Setting Energy, for
			// example, leaves UpdatedDate at its previous value.
			set{ _UpdatedDate=value;}
			get{return _UpdatedDate;}
		}
		/// <summary>
		/// 能量
		/// </summary>
		[DataMember]
		public double Energy
		{
			// The setter writes only _Energy. Assigning Energy = 250 leaves EnergyCount and
			// EnergyValue at whatever they held before, which for a new object is the double
			// default constant.
			set{ _Energy=value;}
			get{return _Energy;}
		}
		/// <summary>
		/// EnergyCount has no fixed relation to Energy. Any ratio, sum or comparison between them
		/// must be computed by the caller.
		/// </summary>
		[DataMember]
		public double EnergyCount
		{
			set{ _EnergyCount=value;}
			get{return _EnergyCount;}
		}
		/// <summary>
		/// EnergyValue is plain storage, with no rounding or range check. Negative numbers, NaN and
		/// infinity are all stored as given.
		/// </summary>
		[DataMember]
		public double EnergyValue
		{
			set{ _EnergyValue=value;}
			get{return _EnergyValue;}
		}
		/// <summary>
		/// Water has the same getter/setter shape as Energy, so it is exposed to serialization
		/// under the name Water.
		/// </summary>
		[DataMember]
		public double Water
		{
			set{ _Water=value;}
			get{return _Water;}
		}
		[DataMember]
		public double WaterCount
		{
			set{ _WaterCount=value;}
			get{return _WaterCount;}
		}
		[DataMember]
		public double WaterValue
		{
			set{ _WaterValue=value;}
			get{return _WaterValue;}
		}
		/// <summary>
		/// Protein, ProteinCount and ProteinValue are three separate data members. Sending only
		/// Protein in a payload leaves the other two at their deserialization state.
		/// </summary>
		[DataMember]
		public double Protein
		{
			set{ _Protein=value;}
			get{return _Protein;}
		}
		[DataMember]
		public double ProteinCount
		{
			set{ _ProteinCount=value;}
			get{return _ProteinCount;}
		}
		[DataMember]
		public double ProteinValue
		{
			set{ _ProteinValue=value;}
			get{return _ProteinValue;}
		}
		/// <summary>
		/// 脂肪
		/// </summary>
		[DataMember]
		public double Fat
		{
			// Setting Fat does not affect SaturatedFat further down. The two are unrelated fields,
			// even though one is a subset of the other in nutrition terms.
			set{ _Fat=value;}
			get{return _Fat;}
		}
		[DataMember]
		public double FatCount
		{
			set{ _FatCount=value;}
			get{return _FatCount;}
		}
		[DataMember]
		public double FatValue
		{
			set{ _FatValue=value;}
			get{return _FatValue;}
		}
		/// <summary>
		/// 食物纤维
		/// </summary>
		[DataMember]
		public double DietaryFiber
		{
			set{ _DietaryFiber=value;}
			get{return _DietaryFiber;}
		}
		[DataMember]
		public double DietaryFiberCount
		{
			set{ _DietaryFiberCount=value;}
			get{return _DietaryFiberCount;}
		}
		[DataMember]
		public double DietaryFiberValue
		{
			set{ _DietaryFiberValue=value;}
			get{return _DietaryFiberValue;}
		}
		/// <summary>
		/// 碳水化合物
		/// </summary>
		[DataMember]
		public double Carbohydrate
		{
			// Carbohydrate is not summed from Glucose, Fructose, Starch or Lactose. Each of those
			// is stored independently.
			set{ _Carbohydrate=value;}
			get{return _Carbohydrate;}
		}
		[DataMember]
		public double CarbohydrateCount
		{
			set{ _CarbohydrateCount=value;}
			get{return _CarbohydrateCount;}
		}
		[DataMember]
		public double CarbohydrateValue
		{
			set{ _CarbohydrateValue=value;}
			get{return _CarbohydrateValue;}
		}
		/// <summary>
		/// 灰分
		/// </summary>
		[DataMember]
		public double Ash
		{
			set{ _Ash=value;}
			get{return _Ash;}
		}
		[DataMember]
		public double AshCount
		{
			set{ _AshCount=value;}
			get{return _AshCount;}
		}
		[DataMember]
		public double AshValue
		{
			set{ _AshValue=value;}
			get{return _AshValue;}
		}
		/// <summary>
		/// Carotene and VitaminA are separate members. No conversion between them is done here.
		/// </summary>
		[DataMember]
		public double Carotene
		{
			set{ _Carotene=value;}
			get{return _Carotene;}
		}
		[DataMember]
		public double CaroteneCount
		{
			set{ _CaroteneCount=value;}
			get{return _CaroteneCount;}
		}
		[DataMember]
		public double CaroteneValue
		{
			set{ _CaroteneValue=value;}
			get{return _CaroteneValue;}
		}
		/// <summary>
		/// 维生素A
		/// </summary>
		[DataMember]
		public double VitaminA
		{
			// VitaminA has a summary comment; its companions below do not, but they follow the
			// same pattern.
			set{ _VitaminA=value;}
			get{return _VitaminA;}
		}
		[DataMember]
		public double VitaminACount
		{
			set{ _VitaminACount=value;}
			get{return _VitaminACount;}
		}
		[DataMember]
		public double VitaminAValue
		{
			set{ _VitaminAValue=value;}
			get{return _VitaminAValue;}
		}
		/// <summary>
		/// 维生素B1
		/// </summary>
		[DataMember]
		public double VitaminB1
		{
			set{ _VitaminB1=value;}
			get{return _VitaminB1;}
		}
		[DataMember]
		public double VitaminB1Count
		{
			set{ _VitaminB1Count=value;}
			get{return _VitaminB1Count;}
		}
		[DataMember]
		public double VitaminB1Value
		{
			set{ _VitaminB1Value=value;}
			get{return _VitaminB1Value;}
		}
		/// <summary>
		/// 维生素B2
		/// </summary>
		[DataMember]
		public double VitaminB2
		{
			set{ _VitaminB2=value;}
			get{return _VitaminB2;}
		}
		[DataMember]
		public double VitaminB2Count
		{
			set{ _VitaminB2Count=value;}
			get{return _VitaminB2Count;}
		}
		[DataMember]
		public double VitaminB2Value
		{
			set{ _VitaminB2Value=value;}
			get{return _VitaminB2Value;}
		}
		/// <summary>
		/// 烟酸
		/// </summary>
		[DataMember]
		public double Niacin
		{
			set{ _Niacin=value;}
			get{return _Niacin;}
		}
		[DataMember]
		public double NiacinCount
		{
			set{ _NiacinCount=value;}
			get{return _NiacinCount;}
		}
		[DataMember]
		public double NiacinValue
		{
			set{ _NiacinValue=value;}
			get{return _NiacinValue;}
		}
		/// <summary>
		/// VitaminB6 follows the triple layout; each of its three properties reads and writes only
		/// its own field.
		/// </summary>
		[DataMember]
		public double VitaminB6
		{
			set{ _VitaminB6=value;}
			get{return _VitaminB6;}
		}
		[DataMember]
		public double VitaminB6Count
		{
			set{ _VitaminB6Count=value;}
			get{return _VitaminB6Count;}
		}
		[DataMember]
		public double VitaminB6Value
		{
			set{ _VitaminB6Value=value;}
			get{return _VitaminB6Value;}
		}
		[DataMember]
		public double VitaminB12
		{
			set{ _VitaminB12=value;}
			get{return _VitaminB12;}
		}
		[DataMember]
		public double VitaminB12Count
		{
			set{ _VitaminB12Count=value;}
			get{return _VitaminB12Count;}
		}
		[DataMember]
		public double VitaminB12Value
		{
			set{ _VitaminB12Value=value;}
			get{return _VitaminB12Value;}
		}
		[DataMember]
		public double Folate
		{
			set{ _Folate=value;}
			get{return _Folate;}
		}
		[DataMember]
		public double FolateCount
		{
			set{ _FolateCount=value;}
			get{return _FolateCount;}
		}
		[DataMember]
		public double FolateValue
		{
			set{ _FolateValue=value;}
			get{return _FolateValue;}
		}
		[DataMember]
		public double VitaminC
		{
			set{ _VitaminC=value;}
			get{return _VitaminC;}
		}
		[DataMember]
		public double VitaminCCount
		{
			set{ _VitaminCCount=value;}
			get{return _VitaminCCount;}
		}
		[DataMember]
		public double VitaminCValue
		{
			set{ _VitaminCValue=value;}
			get{return _VitaminCValue;}
		}
		/// <summary>
		/// VitaminD behaves like the other vitamins. Assigning it has no side effects beyond its
		/// own field.
		/// </summary>
		[DataMember]
		public double VitaminD
		{
			set{ _VitaminD=value;}
			get{return _VitaminD;}
		}
		[DataMember]
		public double VitaminDCount
		{
			set{ _VitaminDCount=value;}
			get{return _VitaminDCount;}
		}
		[DataMember]
		public double VitaminDValue
		{
			set{ _VitaminDValue=value;}
			get{return _VitaminDValue;}
		}
		[DataMember]
		public double VitaminE
		{
			set{ _VitaminE=value;}
			get{return _VitaminE;}
		}
		[DataMember]
		public double VitaminECount
		{
			set{ _VitaminECount=value;}
			get{return _VitaminECount;}
		}
		[DataMember]
		public double VitaminEValue
		{
			set{ _VitaminEValue=value;}
			get{return _VitaminEValue;}
		}
		/// <summary>
		/// 钾
		/// </summary>
		[DataMember]
		public double Potassium
		{
			// Potassium opens the mineral properties. Potassium and Sodium are independent, so any
			// ratio between them is left to the caller.
			set{ _Potassium=value;}
			get{return _Potassium;}
		}
		[DataMember]
		public double PotassiumCount
		{
			set{ _PotassiumCount=value;}
			get{return _PotassiumCount;}
		}
		[DataMember]
		public double PotassiumValue
		{
			set{ _PotassiumValue=value;}
			get{return _PotassiumValue;}
		}
		/// <summary>
		/// 钠
		/// </summary>
		[DataMember]
		public double Sodium
		{
			set{ _Sodium=value;}
			get{return _Sodium;}
		}
		[DataMember]
		public double SodiumCount
		{
			set{ _SodiumCount=value;}
			get{return _SodiumCount;}
		}
		[DataMember]
		public double SodiumValue
		{
			set{ _SodiumValue=value;}
			get{return _SodiumValue;}
		}
		/// <summary>
		/// 钙
		/// </summary>
		[DataMember]
		public double Calcium
		{
			// Calcium and Phosphorus are stored separately. Nothing computes a combined figure
			// here.
			set{ _Calcium=value;}
			get{return _Calcium;}
		}
		[DataMember]
		public double CalciumCount
		{
			set{ _CalciumCount=value;}
			get{return _CalciumCount;}
		}
		[DataMember]
		public double CalciumValue
		{
			set{ _CalciumValue=value;}
			get{return _CalciumValue;}
		}
		/// <summary>
		/// 镁
		/// </summary>
		[DataMember]
		public double Magnesium
		{
			set{ _Magnesium=value;}
			get{return _Magnesium;}
		}
		[DataMember]
		public double MagnesiumCount
		{
			set{ _MagnesiumCount=value;}
			get{return _MagnesiumCount;}
		}
		[DataMember]
		public double MagnesiumValue
		{
			set{ _MagnesiumValue=value;}
			get{return _MagnesiumValue;}
		}
		/// <summary>
		/// 铁
		/// </summary>
		[DataMember]
		public double Iron
		{
			// Iron stores whatever double it is given. A value of 0 is a real value, distinct from
			// the DefaultValue constant unless that constant happens to be 0.
			set{ _Iron=value;}
			get{return _Iron;}
		}
		[DataMember]
		public double IronCount
		{
			set{ _IronCount=value;}
			get{return _IronCount;}
		}
		[DataMember]
		public double IronValue
		{
			set{ _IronValue=value;}
			get{return _IronValue;}
		}
		/// <summary>
		/// 锰
		/// </summary>
		[DataMember]
		public double Manganese
		{
			set{ _Manganese=value;}
			get{return _Manganese;}
		}
		[DataMember]
		public double ManganeseCount
		{
			set{ _ManganeseCount=value;}
			get{return _ManganeseCount;}
		}
		[DataMember]
		public double ManganeseValue
		{
			set{ _ManganeseValue=value;}
			get{return _ManganeseValue;}
		}
		/// <summary>
		/// 锌
		/// </summary>
		[DataMember]
		public double Zinc
		{
			set{ _Zinc=value;}
			get{return _Zinc;}
		}
		[DataMember]
		public double ZincCount
		{
			set{ _ZincCount=value;}
			get{return _ZincCount;}
		}
		[DataMember]
		public double ZincValue
		{
			set{ _ZincValue=value;}
			get{return _ZincValue;}
		}
		/// <summary>
		/// 铜
		/// </summary>
		[DataMember]
		public double Copper
		{
			// Copper follows the same layout as the other trace minerals around it.
			set{ _Copper=value;}
			get{return _Copper;}
		}
		[DataMember]
		public double CopperCount
		{
			set{ _CopperCount=value;}
			get{return _CopperCount;}
		}
		[DataMember]
		public double CopperValue
		{
			set{ _CopperValue=value;}
			get{return _CopperValue;}
		}
		/// <summary>
		/// 磷
		/// </summary>
		[DataMember]
		public double Phosphorus
		{
			set{ _Phosphorus=value;}
			get{return _Phosphorus;}
		}
		[DataMember]
		public double PhosphorusCount
		{
			set{ _PhosphorusCount=value;}
			get{return _PhosphorusCount;}
		}
		[DataMember]
		public double PhosphorusValue
		{
			set{ _PhosphorusValue=value;}
			get{return _PhosphorusValue;}
		}
		/// <summary>
		/// 硒
		/// </summary>
		[DataMember]
		public double Selenium
		{
			// Selenium is the last mineral with a base/Count/Value triple.
			set{ _Selenium=value;}
			get{return _Selenium;}
		}
		[DataMember]
		public double SeleniumCount
		{
			set{ _SeleniumCount=value;}
			get{return _SeleniumCount;}
		}
		[DataMember]
		public double SeleniumValue
		{
			set{ _SeleniumValue=value;}
			get{return _SeleniumValue;}
		}
		/// <summary>
		/// SaturatedFat is a distinct data member from Fat. Renaming either one alters the
		/// serialized contract for that figure alone.
		/// </summary>
		[DataMember]
		public double SaturatedFat
		{
			set{ _SaturatedFat=value;}
			get{return _SaturatedFat;}
		}
		[DataMember]
		public double SaturatedFatCount
		{
			set{ _SaturatedFatCount=value;}
			get{return _SaturatedFatCount;}
		}
		[DataMember]
		public double SaturatedFatValue
		{
			set{ _SaturatedFatValue=value;}
			get{return _SaturatedFatValue;}
		}
		/// <summary>
		/// Cholesterol and its companions behave like every other triple: plain storage with no
		/// checks.
		/// </summary>
		[DataMember]
		public double Cholesterol
		{
			set{ _Cholesterol=value;}
			get{return _Cholesterol;}
		}
		[DataMember]
		public double CholesterolCount
		{
			set{ _CholesterolCount=value;}
			get{return _CholesterolCount;}
		}
		[DataMember]
		public double CholesterolValue
		{
			set{ _CholesterolValue=value;}
			get{return _CholesterolValue;}
		}
		/// <summary>
		/// Threonine starts the amino-acid properties. Each of them is exposed under its own name
		/// with three independent members.
		/// </summary>
		[DataMember]
		public double Threonine
		{
			set{ _Threonine=value;}
			get{return _Threonine;}
		}
		[DataMember]
		public double ThreonineCount
		{
			set{ _ThreonineCount=value;}
			get{return _ThreonineCount;}
		}
		[DataMember]
		public double ThreonineValue
		{
			set{ _ThreonineValue=value;}
			get{return _ThreonineValue;}
		}
		[DataMember]
		public double Valine
		{
			set{ _Valine=value;}
			get{return _Valine;}
		}
		[DataMember]
		public double ValineCount
		{
			set{ _ValineCount=value;}
			get{return _ValineCount;}
		}
		[DataMember]
		public double ValineValue
		{
			set{ _ValineValue=value;}
			get{return _ValineValue;}
		}
		[DataMember]
		public double Isoleucine
		{
			set{ _Isoleucine=value;}
			get{return _Isoleucine;}
		}
		[DataMember]
		public double IsoleucineCount
		{
			set{ _IsoleucineCount=value;}
			get{return _IsoleucineCount;}
		}
		[DataMember]
		public double IsoleucineValue
		{
			set{ _IsoleucineValue=value;}
			get{return _IsoleucineValue;}
		}
		[DataMember]
		public double Leucine
		{
			set{ _Leucine=value;}
			get{return _Leucine;}
		}
		[DataMember]
		public double LeucineCount
		{
			set{ _LeucineCount=value;}
			get{return _LeucineCount;}
		}
		[DataMember]
		public double LeucineValue
		{
			set{ _LeucineValue=value;}
			get{return _LeucineValue;}
		}
		/// <summary>
		/// Lysine and Methionine are separate triples. No combined or limiting-amino-acid figure is
		/// produced here.
		/// </summary>
		[DataMember]
		public double Lysine
		{
			set{ _Lysine=value;}
			get{return _Lysine;}
		}
		[DataMember]
		public double LysineCount
		{
			set{ _LysineCount=value;}
			get{return _LysineCount;}
		}
		[DataMember]
		public double LysineValue
		{
			set{ _LysineValue=value;}
			get{return _LysineValue;}
		}
		[DataMember]
		public double Methionine
		{
			set{ _Methionine=value;}
			get{return _Methionine;}
		}
		[DataMember]
		public double MethionineCount
		{
			set{ _MethionineCount=value;}
			get{return _MethionineCount;}
		}
		[DataMember]
		public double MethionineValue
		{
			set{ _MethionineValue=value;}
			get{return _MethionineValue;}
		}
		[DataMember]
		public double Phenylalanine
		{
			set{ _Phenylalanine=value;}
			get{return _Phenylalanine;}
		}
		[DataMember]
		public double PhenylalanineCount
		{
			set{ _PhenylalanineCount=value;}
			get{return _PhenylalanineCount;}
		}
		[DataMember]
		public double PhenylalanineValue
		{
			set{ _PhenylalanineValue=value;}
			get{return _PhenylalanineValue;}
		}
		[DataMember]
		public double Histidine
		{
			set{ _Histidine=value;}
			get{return _Histidine;}
		}
		[DataMember]
		public double HistidineCount
		{
			set{ _HistidineCount=value;}
			get{return _HistidineCount;}
		}
		[DataMember]
		public double HistidineValue
		{
			set{ _HistidineValue=value;}
			get{return _HistidineValue;}
		}
		[DataMember]
		public double Arginine
		{
			set{ _Arginine=value;}
			get{return _Arginine;}
		}
		[DataMember]
		public double ArginineCount
		{
			set{ _ArginineCount=value;}
			get{return _ArginineCount;}
		}
		[DataMember]
		public double ArginineValue
		{
			set{ _ArginineValue=value;}
			get{return _ArginineValue;}
		}
		[DataMember]
		public double Tyrosine
		{
			set{ _Tyrosine=value;}
			get{return _Tyrosine;}
		}
		[DataMember]
		public double TyrosineCount
		{
			set{ _TyrosineCount=value;}
			get{return _TyrosineCount;}
		}
		[DataMember]
		public double TyrosineValue
		{
			set{ _TyrosineValue=value;}
			get{return _TyrosineValue;}
		}
		/// <summary>
		/// Cystine and Tyrosine are stored independently of Methionine and Phenylalanine. Nothing
		/// sums them.
		/// </summary>
		[DataMember]
		public double Cystine
		{
			set{ _Cystine=value;}
			get{return _Cystine;}
		}
		[DataMember]
		public double CystineCount
		{
			set{ _CystineCount=value;}
			get{return _CystineCount;}
		}
		[DataMember]
		public double CystineValue
		{
			set{ _CystineValue=value;}
			get{return _CystineValue;}
		}
		[DataMember]
		public double Tryptophan
		{
			set{ _Tryptophan=value;}
			get{return _Tryptophan;}
		}
		[DataMember]
		public double TryptophanCount
		{
			set{ _TryptophanCount=value;}
			get{return _TryptophanCount;}
		}
		[DataMember]
		public double TryptophanValue
		{
			set{ _TryptophanValue=value;}
			get{return _TryptophanValue;}
		}
		/// <summary>
		/// Aspartate through Asparagine are stored exactly as assigned, like the amino acids above.
		/// </summary>
		[DataMember]
		public double Aspartate
		{
			set{ _Aspartate=value;}
			get{return _Aspartate;}
		}
		[DataMember]
		public double AspartateCount
		{
			set{ _AspartateCount=value;}
			get{return _AspartateCount;}
		}
		[DataMember]
		public double AspartateValue
		{
			set{ _AspartateValue=value;}
			get{return _AspartateValue;}
		}
		[DataMember]
		public double Glutamate
		{
			set{ _Glutamate=value;}
			get{return _Glutamate;}
		}
		[DataMember]
		public double GlutamateCount
		{
			set{ _GlutamateCount=value;}
			get{return _GlutamateCount;}
		}
		[DataMember]
		public double GlutamateValue
		{
			set{ _GlutamateValue=value;}
			get{return _GlutamateValue;}
		}
		[DataMember]
		public double Serine
		{
			set{ _Serine=value;}
			get{return _Serine;}
		}
		[DataMember]
		public double SerineCount
		{
			set{ _SerineCount=value;}
			get{return _SerineCount;}
		}
		[DataMember]
		public double SerineValue
		{
			set{ _SerineValue=value;}
			get{return _SerineValue;}
		}
		[DataMember]
		public double Glycine
		{
			set{ _Glycine=value;}
			get{return _Glycine;}
		}
		[DataMember]
		public double GlycineCount
		{
			set{ _GlycineCount=value;}
			get{return _GlycineCount;}
		}
		[DataMember]
		public double GlycineValue
		{
			set{ _GlycineValue=value;}
			get{return _GlycineValue;}
		}
		[DataMember]
		public double Alanine
		{
			set{ _Alanine=value;}
			get{return _Alanine;}
		}
		[DataMember]
		public double AlanineCount
		{
			set{ _AlanineCount=value;}
			get{return _AlanineCount;}
		}
		[DataMember]
		public double AlanineValue
		{
			set{ _AlanineValue=value;}
			get{return _AlanineValue;}
		}
		[DataMember]
		public double Proline
		{
			set{ _Proline=value;}
			get{return _Proline;}
		}
		[DataMember]
		public double ProlineCount
		{
			set{ _ProlineCount=value;}
			get{return _ProlineCount;}
		}
		[DataMember]
		public double ProlineValue
		{
			set{ _ProlineValue=value;}
			get{return _ProlineValue;}
		}
		[DataMember]
		public double Asparagine
		{
			set{ _Asparagine=value;}
			get{return _Asparagine;}
		}
		[DataMember]
		public double AsparagineCount
		{
			set{ _AsparagineCount=value;}
			get{return _AsparagineCount;}
		}
		[DataMember]
		public double AsparagineValue
		{
			set{ _AsparagineValue=value;}
			get{return _AsparagineValue;}
		}
		/// <summary>
		/// Glucose, Fructose, Starch and Lactose each carry Count and Value companions, unlike the
		/// four single-field items that follow.
		/// </summary>
		[DataMember]
		public double Glucose
		{
			set{ _Glucose=value;}
			get{return _Glucose;}
		}
		[DataMember]
		public double GlucoseCount
		{
			set{ _GlucoseCount=value;}
			get{return _GlucoseCount;}
		}
		[DataMember]
		public double GlucoseValue
		{
			set{ _GlucoseValue=value;}
			get{return _GlucoseValue;}
		}
		[DataMember]
		public double Fructose
		{
			set{ _Fructose=value;}
			get{return _Fructose;}
		}
		[DataMember]
		public double FructoseCount
		{
			set{ _FructoseCount=value;}
			get{return _FructoseCount;}
		}
		[DataMember]
		public double FructoseValue
		{
			set{ _FructoseValue=value;}
			get{return _FructoseValue;}
		}
		[DataMember]
		public double Starch
		{
			set{ _Starch=value;}
			get{return _Starch;}
		}
		[DataMember]
		public double StarchCount
		{
			set{ _StarchCount=value;}
			get{return _StarchCount;}
		}
		[DataMember]
		public double StarchValue
		{
			set{ _StarchValue=value;}
			get{return _StarchValue;}
		}
		/// <summary>
		/// Lactose is the last nutrient with the three-field pattern.
		/// </summary>
		[DataMember]
		public double Lactose
		{
			set{ _Lactose=value;}
			get{return _Lactose;}
		}
		[DataMember]
		public double LactoseCount
		{
			set{ _LactoseCount=value;}
			get{return _LactoseCount;}
		}
		[DataMember]
		public double LactoseValue
		{
			set{ _LactoseValue=value;}
			get{return _LactoseValue;}
		}
		/// <summary>
		/// Purine has no Count or Value member. A caller expecting the triple pattern will find
		/// only this one property.
		/// </summary>
		[DataMember]
		public double Purine
		{
			set{ _Purine=value;}
			get{return _Purine;}
		}
		/// <summary>
		/// Caffeine is a single figure and has no Count or Value companion.
		/// </summary>
		[DataMember]
		public double Caffeine
		{
			set{ _Caffeine=value;}
			get{return _Caffeine;}
		}
		[DataMember]
		public double Oxalate
		{
			set{ _Oxalate=value;}
			get{return _Oxalate;}
		}
		/// <summary>
		/// Tannin, like Oxalate above it, is a single stored double with no companions.
		/// </summary>
		[DataMember]
		public double Tannin
		{
			set{ _Tannin=value;}
			get{return _Tannin;}
		}
		/// <summary>
		/// AffiliationId sorts first among the members alphabetically, so DataContractSerializer
		/// writes it first even though it is declared last.
		/// </summary>
		[DataMember]
		public string AffiliationId
		{
			// The setter keeps the reference as given, with no trimming or null check, consistent
			// with the other identifier properties.
			set{ _AffiliationId=value;}
			get{return _AffiliationId;}
		}
		#endregion Model

	}
}
