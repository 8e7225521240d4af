/*
 * Holds the descriptive record of a course as serializable properties over private fields: its
 * name, summary, category, creator and creation date. A new instance starts with empty strings and
 * DefaultValue constants, and no property checks or transforms its value.
 */
using System;
using System.Runtime.Serialization;
using eroStandComm;

namespace Database
{
    /// <summary>
    /// Each DataMember is on a public property, so serialization goes through the getters and
    /// setters. Any logic added to a setter would also run during deserialization.
    /// </summary>
    [DataContractAttribute]
    public class CourseInfo
    {

        public CourseInfo()
        {
        }

        string _userId = string.Empty;
        [DataMemberAttribute]
        public string UserId 
        {  
            get{return _userId;}  
            set{_userId = value;}
         }


        /// <summary>
        /// It has the same name and type as CourseDetail.CourseId, but nothing in this class
        /// enforces that the two agree.
        /// </summary>
        string _courseId = string.Empty;
        [DataMemberAttribute]
        public string CourseId 
        {  
            get{return _courseId;}  
            set{_courseId = value;}
         }


        string _courseName = string.Empty;
        [DataMemberAttribute]
        public string CourseName 
        {  
            get{return _courseName;}  
            set{_courseName = value;}
         }


        string _summary = string.Empty;
        [DataMemberAttribute]
        public string Summary 
        {  
            get{return _summary;}  
            set{_summary = value;}
         }


        string _category = string.Empty;
        [DataMemberAttribute]
        public string Category 
        {  
            get{return _category;}  
            set{_category = value;}
         }


        string _remark = string.Empty;
        [DataMemberAttribute]
        public string Remark 
        {  
            get{return _remark;}  
            set{_remark = value;}
         }


        /// <summary>
        /// It is not filled in at construction; it holds the DefaultValue date until a caller
        /// assigns it.
        /// </summary>
        DateTime _createdDate = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime CreatedDate 
        {  
            get{return _createdDate;}  
            set{_createdDate = value;}
         }


        string _creator = string.Empty;
        [DataMemberAttribute]
        public string Creator 
        {  
            get{return _creator;}  
            set{_creator = value;}
         }


        /// <summary>
        /// Kept separately from Creator; setting one leaves the other unchanged.
        /// </summary>
        string _cjrid = string.Empty;
        [DataMemberAttribute]
        public string cjrid 
        {  
            get{return _cjrid;}  
            set{_cjrid = value;}
         }


        string _unitId = string.Empty;
        [DataMemberAttribute]
        public string UnitId 
        {  
            get{return _unitId;}  
            set{_unitId = value;}
         }


        byte _status = DefaultValue.DefaultValueForByte;
        [DataMemberAttribute]
        public byte Status 
        {  
            get{return _status;}  
            set{_status = value;}
         }


        /// <summary>
        /// It follows the same shared-default pattern as CreatedDate, and the class itself never
        /// updates it.
        /// </summary>
        DateTime _last_modified = DefaultValue.DefaultValueForNullDate;
        [DataMemberAttribute]
        public DateTime last_modified 
        {  
            get{return _last_modified;}  
            set{_last_modified = value;}
         }


    }
}
