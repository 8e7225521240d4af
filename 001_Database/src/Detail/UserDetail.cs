/*
 * Three plain classes with public auto-properties carry user and message data; none has attributes
 * or logic, so each value is exactly what a caller assigned, with strings starting as null and
 * DateTime values as DateTime.MinValue until set.
 */
namespace Detail
{
    /// <summary>
    /// Holds one user row; connectionid is the one member it has that ToDetail lacks, so copying
    /// between the two drops or needs that value.
    /// </summary>
    public class UserDetail
    {
        //SJID,MKID,DWID, 逗号分隔的多条记录; CONNECTIONID,ID,USERNAME,STATE,DEPTCOMPANY,DEPTNAME,SIGN,AVATAR,Login time
        public string sjid { get; set; }
        public string mkid { get; set; }
        public string dwid { get; set; }
        public string connectionid { get; set; }
        public string id { get; set; }
        public string username { get; set; }
        public string status { get; set; }
        public string deptcompany { get; set; }
        public string deptname { get; set; }
        public string sign { get; set; }
        public string avatar { get; set; }
        public System.DateTime logintime { get; set; }
    }
    /// <summary>
    /// Carries one message; mine is a bool, so an instance where it was never set reads as false.
    /// </summary>
    public class sendDetail
    {
        //SJID,MKID,DWID, ID,USERNAME,Avatar Mine,content
        public string sjid { get; set; }
        public string mkid { get; set; }
        public string dwid { get; set; }
        public string id { get; set; }
        public string username { get; set; }
        public string avatar { get; set; }
        public bool mine { get; set; }
        public string content { get; set; }
    }
    /// <summary>
    /// Repeats UserDetail's columns except connectionid and adds name, type and historyTime;
    /// historyTime is a string while logintime is a DateTime, so the two times need different
    /// handling when compared or formatted.
    /// </summary>
    public class ToDetail
    {
        //SJID,MKID,DWID,ID,USERNAME,STATE,DEPTCOMPANY,DEPTNAME,SIGN,AVATAR,Login time，name，type，historyTime            
        public string sjid { get; set; }
        public string mkid { get; set; }
        public string dwid { get; set; }
        public string id { get; set; }
        public string username { get; set; }
        public string status { get; set; }
        public string deptcompany { get; set; }
        public string deptname { get; set; }
        public string sign { get; set; }
        public string avatar { get; set; }
        public System.DateTime logintime { get; set; }
        public string name { get; set; }
        public string type { get; set; }
        public string historyTime { get; set; }
    }
}
