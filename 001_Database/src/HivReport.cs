/*
 * Holds one HIV report row as a data-contract object. It carries a year and month, category, type,
 * name and id strings, four Count/Value pairs of ints, a submitted flag, a unit id, a status and
 * creation audit fields. Each private field starts at a DefaultValue constant, string.Empty or
 * false, and is exposed through a [DataMember] property that stores and returns it unchanged. No
 * property computes a total or checks that the period or counts are valid.
 */
using System;
using System.Runtime.Serialization; 
using eroStandComm;


namespace Database
{ 
/// <summary>
/// No Name is given here, so the contract name is the class name HivReport; renaming the class
/// changes the serialized name.
/// </summary>
[DataContract]
public class HivReport
{
        /// <summary>
        /// Year is an int while Month is a byte. Nothing checks that Month lies in 1 to 12 or that
        /// the two form a real period, so Month 13 is accepted.
        /// </summary>
        int _year = DefaultValue.DefaultValueForInt;
        byte _month = DefaultValue.DefaultValueForByte;
        string _reportCategory = string.Empty;
        string _reportType = string.Empty;
        string _name = string.Empty;
        string _id = string.Empty;
        /// <summary>
        /// Each measure comes as a Count and a Value. The class stores both and never derives one
        /// from the other: HivTestCount 40 with HivTestValue 12 is kept exactly as given.
        /// </summary>
        int _acquiredAlarmCount = DefaultValue.DefaultValueForInt;
        int _acquiredAlarmValue = DefaultValue.DefaultValueForInt;
        int _hivConsultCount = DefaultValue.DefaultValueForInt;
        int _hivConsultValue = DefaultValue.DefaultValueForInt;
        int _hivTestCount = DefaultValue.DefaultValueForInt;
        int _hivTestValue = DefaultValue.DefaultValueForInt;
        int _hivPositiveCount = DefaultValue.DefaultValueForInt;
        int _hivPositiveValue = DefaultValue.DefaultValueForInt;
        /// <summary>
        /// Submitted starts false and is independent of Status; setting one does not change the
        /// other.
        /// </summary>
        bool _submitted = false;
        string _unitId = string.Empty;
        byte _status = DefaultValue.DefaultValueForByte;
        DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        string _createdByUserId = string.Empty;
        string _createdByUserName = string.Empty;
        /// <summary>
        /// The audit group in this class covers creation and last_modified only, and last_modified
        /// is not updated by any setter here.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;


        [DataMember]
		public int Year 
		{
			get 
			{
				return this._year;
			}
			set 
			{
				this._year = value;
			}
        }

        [DataMember]
		public byte Month 
		{
			get 
			{
				return this._month;
			}
			set 
			{
				this._month = value;
			}
        }

        [DataMember]
		public string ReportCategory 
		{
			get 
			{
				return this._reportCategory;
			}
			set 
			{
				this._reportCategory = value;
			}
        }

        [DataMember]
		public string ReportType 
		{
			get 
			{
				return this._reportType;
			}
			set 
			{
				this._reportType = value;
			}
        }

        [DataMember]
		public string Name 
		{
			get 
			{
				return this._name;
			}
			set 
			{
				this._name = value;
			}
        }

        [DataMember]
		public string Id 
		{
			get 
			{
				return this._id;
			}
			set 
			{
				this._id = value;
			}
        }

        [DataMember]
		public int AcquiredAlarmCount 
		{
			get 
			{
				return this._acquiredAlarmCount;
			}
			set 
			{
				this._acquiredAlarmCount = value;
			}
        }

        [DataMember]
		public int AcquiredAlarmValue 
		{
			get 
			{
				return this._acquiredAlarmValue;
			}
			set 
			{
				this._acquiredAlarmValue = value;
			}
        }

        [DataMember]
		public int HivConsultCount 
		{
			get 
			{
				return this._hivConsultCount;
			}
			set 
			{
				this._hivConsultCount = value;
			}
        }

        [DataMember]
		public int HivConsultValue 
		{
			get 
			{
				return this._hivConsultValue;
			}
			set 
			{
				this._hivConsultValue = value;
			}
        }

        [DataMember]
		public int HivTestCount 
		{
			get 
			{
				return this._hivTestCount;
			}
			set 
			{
				this._hivTestCount = value;
			}
        }

        [DataMember]
		public int HivTestValue 
		{
			get 
			{
				return this._hivTestValue;
			}
			set 
			{
				this._hivTestValue = value;
			}
        }

        [DataMember]
		public int HivPositiveCount 
		{
			get 
			{
				return this._hivPositiveCount;
			}
			set 
			{
				this._hivPositiveCount = value;
			}
        }

        [DataMember]
		public int HivPositiveValue 
		{
			get 
			{
				return this._hivPositiveValue;
			}
			set 
			{
				this._hivPositiveValue = value;
			}
        }

        [DataMember]
		public bool Submitted 
		{
			get 
			{
				return this._submitted;
			}
			set 
			{
				this._submitted = value;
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
		public DateTime last_modified 
		{
			get 
			{
				return this._last_modified;
			}
			set 
			{
				this._last_modified = value;
			}
        }


}
}
