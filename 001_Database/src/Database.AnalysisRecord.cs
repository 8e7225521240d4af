/*
 * Holds one analysis entry as a plain serializable data object. It carries identifying strings for
 * user, role, analysis and unit, audit fields for creation and status, and a long set of
 * double-valued measurements for nutrients, food groups and body figures. Every property is a
 * direct get/set over a private field, with no validation, computation or change notification, so
 * whatever a caller assigns is exactly what is read back and serialized. Defaults come from the
 * DefaultValue constants in eroStandComm, or string.Empty for text.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;
namespace Database
{
    /// <summary>
    /// Marked as a data contract, so only members carrying DataMember are serialized. Each member
    /// is named on the wire by its property name because no Name is given, so renaming any property
    /// changes the serialized form that peers expect. DataContractSerializer builds instances
    /// without running constructors or field initializers. A member missing from incoming data is
    /// therefore left at the CLR default (null, 0, DateTime.MinValue) rather than at the
    /// DefaultValue constant used below.
    /// </summary>
    [DataContract]
    public class AnalysisRecord
    {
        /// <summary>
        /// Does no work of its own. The defaults come from the field initializers, which run only
        /// when an instance is created through new, not when one is deserialized.
        /// </summary>
        public AnalysisRecord()
        {
        }

        /// <summary>
        /// Text fields start as string.Empty, but the setters accept null unchanged, so readers
        /// cannot assume a non-null value once a caller or the deserializer has assigned one.
        /// </summary>
        private string _userId = string.Empty;
        [DataMember]
        public string UserId
        {
            get { return _userId; }
            set { _userId = value; }
        }
        private string _appRoleId = string.Empty;
        [DataMember]
        public string AppRoleId
        {
            get { return _appRoleId; }
            set { _appRoleId = value; }
        }
        /// <summary>
        /// A string id, while EvaluationRecord uses an int EvaluationId, so code handling both
        /// record types needs a conversion between them.
        /// </summary>
        private string _analysisId = string.Empty;
        [DataMember]
        public string AnalysisId
        {
            get { return _analysisId; }
            set { _analysisId = value; }
        }
        private string _userName = string.Empty;
        [DataMember]
        public string UserName
        {
            get { return _userName; }
            set { _userName = value; }
        }
        /// <summary>
        /// Stored as an int with no range check, so zero or negative counts are kept as given. The
        /// starting value is whatever DefaultValue.DefaultValueForInt holds.
        /// </summary>
        private int _personCount = DefaultValue.DefaultValueForInt;
        [DataMember]
        public int PersonCount
        {
            get { return _personCount; }
            set { _personCount = value; }
        }
        private string _unitId = string.Empty;
        [DataMember]
        public string UnitId
        {
            get { return _unitId; }
            set { _unitId = value; }
        }
        /// <summary>
        /// Despite its name this is a DateTime, not a counter. Nothing in this class advances it,
        /// so it changes only when a caller assigns it.
        /// </summary>
        private DateTime _versionNo = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime VersionNo
        {
            get { return _versionNo; }
            set { _versionNo = value; }
        }
        /// <summary>
        /// A byte, so only values 0 to 255 fit. A caller converting from a wider integer needs an
        /// explicit cast and its own range check, since C# rejects an implicit narrowing
        /// assignment.
        /// </summary>
        private byte _status = DefaultValue.DefaultValueForByte;
        [DataMember]
        public byte Status
        {
            get { return _status; }
            set { _status = value; }
        }
        /// <summary>
        /// Set by callers, not by this class. An instance built with new keeps
        /// DefaultValueForNullDate until assigned.
        /// </summary>
        private DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        [DataMember]
        public DateTime CreatedDate
        {
            get { return _createdDate; }
            set { _createdDate = value; }
        }
        /// <summary>
        /// The creator's id and display name are separate fields with no link between them, so
        /// updating one does not update the other.
        /// </summary>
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
        /// From here on every measurement is a double initialized to
        /// DefaultValue.DefaultValueForDouble. A field never assigned therefore cannot be told
        /// apart from one explicitly set to that same value. No units are recorded and none are
        /// converted.
        /// </summary>
        private double _age = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Age
	    {
		    get{return _age;}
		    set{_age=value;}
	    }
        private double _starch = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Starch
	    {
		    get{return _starch;}
		    set{_starch=value;}
	    }
        private double _protein = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Protein
	    {
		    get{return _protein;}
		    set{_protein=value;}
	    }
        private double _fat = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Fat
	    {
		    get{return _fat;}
		    set{_fat=value;}
	    }
        private double _dietaryFiber = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double DietaryFiber
	    {
		    get{return _dietaryFiber;}
		    set{_dietaryFiber=value;}
	    }
        private double _ash = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Ash
	    {
		    get{return _ash;}
		    set{_ash=value;}
	    }
        /// <summary>
        /// Energy and Calories are two independent fields. Neither is computed from the other or
        /// from Starch, Protein and Fat, so a caller that changes one must keep the others
        /// consistent itself.
        /// </summary>
        private double _energy = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Energy
	    {
		    get{return _energy;}
		    set{_energy=value;}
	    }
        private double _calories = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Calories
	    {
		    get{return _calories;}
		    set{_calories=value;}
	    }
        private double _vitaminA = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double VitaminA
	    {
		    get{return _vitaminA;}
		    set{_vitaminA=value;}
	    }
        private double _vitaminB1 = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double VitaminB1
	    {
		    get{return _vitaminB1;}
		    set{_vitaminB1=value;}
	    }
        private double _vitaminB2 = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double VitaminB2
	    {
		    get{return _vitaminB2;}
		    set{_vitaminB2=value;}
	    }
        private double _niacin = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Niacin
	    {
		    get{return _niacin;}
		    set{_niacin=value;}
	    }
        private double _vitaminB6 = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double VitaminB6
	    {
		    get{return _vitaminB6;}
		    set{_vitaminB6=value;}
	    }
        private double _vitaminB12 = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double VitaminB12
	    {
		    get{return _vitaminB12;}
		    set{_vitaminB12=value;}
    	}
        private double _iodine = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Iodine
	    {
		    get{return _iodine;}
		    set{_iodine=value;}
	    }
        private double _vitaminC = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double VitaminC
	    {
		    get{return _vitaminC;}
		    set{_vitaminC=value;}
	    }
        private double _vitaminD = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double VitaminD
	    {
		    get{return _vitaminD;}
		    set{_vitaminD=value;}
	    }
        private double _vitaminE = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double VitaminE
	    {
		    get{return _vitaminE;}
		    set{_vitaminE=value;}
		    }
        private double _potassium = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Potassium
	    {
		    get{return _potassium;}
		    set{_potassium=value;}
	    }
        private double _sodium = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Sodium
	    {
		    get{return _sodium;}
		    set{_sodium=value;}
    	}
        private double _calcium = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Calcium
	    {
		    get{return _calcium;}
		    set{_calcium=value;}
	    }
        private double _magnesium = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Magnesium
	    {
		    get{return _magnesium;}
		    set{_magnesium=value;}
	    }
        private double _iron = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Iron
	    {
		    get{return _iron;}
		    set{_iron=value;}
	    }
        private double _manganese = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Manganese
	    {
		    get{return _manganese;}
		    set{_manganese=value;}
	    }
        private double _zinc = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Zinc
	    {
		    get{return _zinc;}
		    set{_zinc=value;}
	    }
        private double _copper = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Copper
	    {
		    get{return _copper;}
		    set{_copper=value;}
	    }
        private double _phosphorus = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Phosphorus
	    {
		    get{return _phosphorus;}
		    set{_phosphorus=value;}
    	}
        private double _selenium = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Selenium
	    {
		    get{return _selenium;}
		    set{_selenium=value;}
	    }
        private double _waterIntake = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double WaterIntake
	    {
		    get{return _waterIntake;}
		    set{_waterIntake=value;}
	    }
        private double _cholesterol = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Cholesterol
	    {
		    get{return _cholesterol;}
		    set{_cholesterol=value;}
	    }
        /// <summary>
        /// The food-group amounts that follow are likewise independent doubles. No property sums
        /// them or checks them against the nutrient totals above.
        /// </summary>
        private double _grains = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Grains
	    {
		    get{return _grains;}
		    set{_grains=value;}
	    }
        private double _vegetables = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Vegetables
	    {
		    get{return _vegetables;}
		    set{_vegetables=value;}
	    }
        /// <summary>
        /// Lower-case names such as ajs_liang, ajs_guang and ajs_jing are serialized exactly as
        /// spelled, so they must match the member names used by whatever reads or writes this
        /// contract.
        /// </summary>
        private double _ajs_liang = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double ajs_liang
	    {
		    get{return _ajs_liang;}
		    set{_ajs_liang=value;}
	    }
        private double _tubers = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Tubers
	    {
		    get{return _tubers;}
		    set{_tubers=value;}
	    }
        private double _eggs = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Eggs
	    {
		    get{return _eggs;}
		    set{_eggs=value;}
	    }
        private double _ajs_guang = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double ajs_guang
	    {
		    get{return _ajs_guang;}
		    set{_ajs_guang=value;}
	    }
        private double _meat = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Meat
	    {
		    get{return _meat;}
		    set{_meat=value;}
	    }
        private double _fish = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Fish
	    {
		    get{return _fish;}
		    set{_fish=value;}
	    }
        private double _soy = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Soy
	    {
		    get{return _soy;}
		    set{_soy=value;}
	    }
        private double _nuts = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Nuts
	    {
		    get{return _nuts;}
		    set{_nuts=value;}
	    }
        private double _seafood = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Seafood
	    {
		    get{return _seafood;}
		    set{_seafood=value;}
	    }
        private double _ajs_jing = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double ajs_jing
	    {
		    get{return _ajs_jing;}
		    set{_ajs_jing=value;}
    	}
        private double _offal = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Offal
	    {
		    get{return _offal;}
		    set{_offal=value;}
	    }
        private double _sugar = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Sugar
	    {
		    get{return _sugar;}
		    set{_sugar=value;}
	    }
        private double _legumes = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Legumes
	    {
		    get{return _legumes;}
		    set{_legumes=value;}
	    }
        private double _oils = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Oils
	    {
		    get{return _oils;}
		    set{_oils=value;}
	    }
        private double _beans = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Beans
	    {
		    get{return _beans;}
		    set{_beans=value;}
    	}
        private double _condiments = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Condiments
	    {
		    get{return _condiments;}
		    set{_condiments=value;}
	    }
        private double _seasonings = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Seasonings
	    {
		    get{return _seasonings;}
		    set{_seasonings=value;}
	    }
        /// <summary>
        /// Body figures sit in the same record as intake figures, and no derived values such as
        /// ratios are computed here.
        /// </summary>
        private double _weight = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Weight
	    {
		    get{return _weight;}
		    set{_weight=value;}
	    }
        private double _waist = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Waist
	    {
		    get{return _waist;}
		    set{_waist=value;}
	    }
        /// <summary>
        /// Stored as supplied, with no range or unit check, so any double, including negative
        /// values or NaN, passes through unchanged.
        /// </summary>
        private double _scale = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double Scale
	    {
		    get{return _scale;}
		    set{_scale=value;}
	    }
        /// <summary>
        /// Kept as an assigned value only; this class does not compute it from any other field.
        /// </summary>
        private double _expectedScore = DefaultValue.DefaultValueForDouble;
	    [DataMember]
        public double ExpectedScore
	    {
		    get{return _expectedScore;}
		    set{_expectedScore=value;}
	    }
    }
}
