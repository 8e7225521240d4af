/*
 * Holds one line of a unit template as a data-contract object: the record id, template id, item id
 * and name, a medical limit, a sub-type, reference range text and standard, decimal lower and
 * upper bounds, a unit, a standard, an enabled flag and a status. Each private field starts at
 * string.Empty, a DefaultValue constant or false, and is exposed through a [DataMember] property
 * that stores and returns it unchanged. There are no dates here.
 */
using System.Runtime.Serialization; 
using eroStandComm;


namespace Database
{ 
[DataContract]
public class UnitTemplateItem
{
        string _recordId = string.Empty;
        /// <summary>
        /// TemplateId is a plain string, and this class holds no reference to a template object.
        /// </summary>
        string _templateId = string.Empty;
        string _itemId = string.Empty;
        string _itemName = string.Empty;
        string _medicalLimit = string.Empty;
        string _subType = string.Empty;
        /// <summary>
        /// ReferenceRange and ReferenceStandard are free text, while ReferenceLower and
        /// ReferenceUpper are decimals. Nothing keeps the text and the bounds consistent or checks
        /// that the lower bound is not above the upper one: Lower 5.5 with Upper 3.0 is accepted.
        /// </summary>
        string _referenceRange = string.Empty;
        string _referenceStandard = string.Empty;
        decimal _referenceLower = DefaultValue.DefaultValueForDecimal;
        decimal _referenceUpper = DefaultValue.DefaultValueForDecimal;
        string _unit = string.Empty;
        string _standard = string.Empty;
        /// <summary>
        /// Enabled starts false, so a new item is off until a caller sets it. Status is a separate
        /// byte that does not follow it.
        /// </summary>
        bool _enabled = false;
        byte _status = DefaultValue.DefaultValueForByte;


        [DataMember]
		public string RecordId 
		{
			get 
			{
				return this._recordId;
			}
			set 
			{
				this._recordId = value;
			}
        }

        [DataMember]
		public string TemplateId 
		{
			get 
			{
				return this._templateId;
			}
			set 
			{
				this._templateId = value;
			}
        }

        [DataMember]
		public string ItemId 
		{
			get 
			{
				return this._itemId;
			}
			set 
			{
				this._itemId = value;
			}
        }

        [DataMember]
		public string ItemName 
		{
			get 
			{
				return this._itemName;
			}
			set 
			{
				this._itemName = value;
			}
        }

        [DataMember]
		public string MedicalLimit 
		{
			get 
			{
				return this._medicalLimit;
			}
			set 
			{
				this._medicalLimit = value;
			}
        }

        [DataMember]
		public string SubType 
		{
			get 
			{
				return this._subType;
			}
			set 
			{
				this._subType = value;
			}
        }

        [DataMember]
		public string ReferenceRange 
		{
			get 
			{
				return this._referenceRange;
			}
			set 
			{
				this._referenceRange = value;
			}
        }

        [DataMember]
		public string ReferenceStandard 
		{
			get 
			{
				return this._referenceStandard;
			}
			set 
			{
				this._referenceStandard = value;
			}
        }

        [DataMember]
		public decimal ReferenceLower 
		{
			get 
			{
				return this._referenceLower;
			}
			set 
			{
				this._referenceLower = value;
			}
        }

        [DataMember]
		public decimal ReferenceUpper 
		{
			get 
			{
				return this._referenceUpper;
			}
			set 
			{
				this._referenceUpper = value;
			}
        }

        [DataMember]
		public string Unit 
		{
			get 
			{
				return this._unit;
			}
			set 
			{
				this._unit = value;
			}
        }

        [DataMember]
		public string Standard 
		{
			get 
			{
				return this._standard;
			}
			set 
			{
				this._standard = value;
			}
        }

        [DataMember]
		public bool Enabled 
		{
			get 
			{
				return this._enabled;
			}
			set 
			{
				this._enabled = value;
			}
        }

        [DataMember]
		public byte Status 
		{
			get 
			{
				return this._status;
			}
			set 
			{
				this._status = value;
			}
        }


}
}
