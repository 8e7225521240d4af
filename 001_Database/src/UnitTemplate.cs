/*
 * Holds one unit template's header as a data-contract object: its id, the owning unit id, a name,
 * a category code and category name, a remark, a status and created/updated/deleted audit fields.
 * Each private field starts at string.Empty or a DefaultValue constant and is read and written
 * through a [DataMember] property that passes the value through unchanged. Nothing here loads,
 * validates or links the template to its items.
 */
using System;
using System.Runtime.Serialization; 
using eroStandComm;


namespace Database
{ 
/// <summary>
/// The contract name is the class name UnitTemplate, and the members are serialized under their
/// property names in alphabetical order.
/// </summary>
[DataContract]
public class UnitTemplate
{
        string _templateId = string.Empty;
        string _unitId = string.Empty;
        string _templateName = string.Empty;
        /// <summary>
        /// TemplateCategory and TemplateCategoryName are stored separately. The name is not looked
        /// up from the category code, so the two agree only if the caller sets both.
        /// </summary>
        string _templateCategory = string.Empty;
        string _templateCategoryName = string.Empty;
        string _remark = string.Empty;
        /// <summary>
        /// Status is a bare byte whose values have no meaning defined in this class.
        /// </summary>
        byte _status = DefaultValue.DefaultValueForByte;
        DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        /// <summary>
        /// Here the user name field comes before the user id, the reverse of the other records.
        /// Declaration order has no effect on the serialized order.
        /// </summary>
        string _createdByUserName = string.Empty;
        string _createdByUserId = string.Empty;
        DateTime _updatedDate = DefaultValue.DefaultValueForNullDate;
        string _updatedByUserName = string.Empty;
        string _updatedByUserId = string.Empty;
        /// <summary>
        /// Setting the deleted date and user only records them; it does not change Status or remove
        /// the template.
        /// </summary>
        DateTime _deletedDate = DefaultValue.DefaultValueForNullDate;
        string _deletedByUserName = string.Empty;
        string _deletedByUserId = string.Empty;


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
		public string UnitId 
		{
			get 
			{
				return this._unitId;
			}
			set 
			{
				this._unitId = value;
			}
        }

        [DataMember]
		public string TemplateName 
		{
			get 
			{
				return this._templateName;
			}
			set 
			{
				this._templateName = value;
			}
        }

        [DataMember]
		public string TemplateCategory 
		{
			get 
			{
				return this._templateCategory;
			}
			set 
			{
				this._templateCategory = value;
			}
        }

        [DataMember]
		public string TemplateCategoryName 
		{
			get 
			{
				return this._templateCategoryName;
			}
			set 
			{
				this._templateCategoryName = value;
			}
        }

        [DataMember]
		public string Remark 
		{
			get 
			{
				return this._remark;
			}
			set 
			{
				this._remark = value;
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

        [DataMember]
		public DateTime CreatedDate 
		{
			get 
			{
				return this._createdDate;
			}
			set 
			{
				this._createdDate = value;
			}
        }

        [DataMember]
		public string CreatedByUserName 
		{
			get 
			{
				return this._createdByUserName;
			}
			set 
			{
				this._createdByUserName = value;
			}
        }

        [DataMember]
		public string CreatedByUserId 
		{
			get 
			{
				return this._createdByUserId;
			}
			set 
			{
				this._createdByUserId = value;
			}
        }

        [DataMember]
		public DateTime UpdatedDate 
		{
			get 
			{
				return this._updatedDate;
			}
			set 
			{
				this._updatedDate = value;
			}
        }

        [DataMember]
		public string UpdatedByUserName 
		{
			get 
			{
				return this._updatedByUserName;
			}
			set 
			{
				this._updatedByUserName = value;
			}
        }

        [DataMember]
		public string UpdatedByUserId 
		{
			get 
			{
				return this._updatedByUserId;
			}
			set 
			{
				this._updatedByUserId = value;
			}
        }

        [DataMember]
		public DateTime DeletedDate 
		{
			get 
			{
				return this._deletedDate;
			}
			set 
			{
				this._deletedDate = value;
			}
        }

        [DataMember]
		public string DeletedByUserName 
		{
			get 
			{
				return this._deletedByUserName;
			}
			set 
			{
				this._deletedByUserName = value;
			}
        }

        [DataMember]
		public string DeletedByUserId 
		{
			get 
			{
				return this._deletedByUserId;
			}
			set 
			{
				this._deletedByUserId = value;
			}
        }


}
}
