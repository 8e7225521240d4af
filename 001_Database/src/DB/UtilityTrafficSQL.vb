' Holds the SQL for traffic notices in tb_UtilityTraffic, their types in tb_UtilityTrafficType and
' districts in tb_District, for admin search and editing as well as public listing. Public queries
' show a notice only while a supplied moment lies between its effectiveDate and expiryDate, with
' both ends included. Markers are positional ?. The SQL adds no wildcards to LIKE tests, so
' callers supply any % themselves.
Namespace DB
Public Class UtilityTrafficSQL

    Public Shared SQL_GET_TRAFFIC As String = "select * from tb_UtilityTraffic where USubID = ? "
    Public Shared SQL_GET_ALL_TRAFFIC As String = "select * from tb_UtilityTraffic where CharsetID = ?"
    ''' <summary>
    ''' Joins each notice to its type by ArticleType, so the result carries the type's columns,
    ''' including the typeName that the LIKE filters on.
    ''' </summary>
    Public Shared SQL_GET_ALL_TRAFFIC_TYPE As String = "select * from tb_UtilityTraffic, tb_UtilityTrafficType  where CharsetID = ? and typeName like ? and tb_UtilityTrafficType.typeID = tb_UtilityTraffic.ArticleType"
    Public Shared SQL_GET_ALL_TRAFFIC_SUBJECT As String = "select * from tb_UtilityTraffic where   CharsetID = ? and (ArticleSubject like ?   )"
    ''' <summary>
    ''' Both ends of the release-date range are inclusive.
    ''' </summary>
    Public Shared SQL_GET_ALL_TRAFFIC_RELEASEDATE As String = "select * from tb_UtilityTraffic where  CharsetID = ? and  ReleaseDate >=? and ReleaseDate<=? "
    Public Shared SQL_GET_ALL_TRAFFIC_TYPE_RELEASEDATE As String = "select * from tb_UtilityTraffic, tb_UtilityTrafficType  where  CharsetID = ? and typeName like ? and ( tb_UtilityTraffic.ReleaseDate >=? and tb_UtilityTraffic.ReleaseDate<=? ) and tb_UtilityTrafficType.typeID = tb_UtilityTraffic.ArticleType"

    Public Shared SQL_GET_ALL_TRAFFIC_SUBJECT_RELEASEDATE As String = "select * from tb_UtilityTraffic where  CharsetID = ? and  (ArticleSubject like ?   ) and ( ReleaseDate >=? and ReleaseDate<=? )"
    Public Shared SQL_GET_ALL_TRAFFICTYPE As String = "select * from tb_UtilityTrafficType"
    ''' <summary>
    ''' Thirteen markers in the listed column order; the insert returns no key.
    ''' </summary>
    Public Shared SQL_ADD_TRAFFIC As String = "insert into tb_UtilityTraffic (UID, charsetID, createTime, lastModified, Content, PopupLink, ContentType, ArticleType, ArticleSubject, DistrictID, ReleaseDate , EffectiveDate, ExpiryDate ) values (?,?,?,?,?,?,?,?,?,?,?,?,? )"
    ''' <summary>
    ''' createTime is not updated; USubID is the thirteenth marker.
    ''' </summary>
    Public Shared SQL_UPD_TRAFFIC As String = "update tb_UtilityTraffic  set UID = ? , charsetID = ? , lastModified = ?,  Content = ? , PopupLink = ? , ContentType = ? , ArticleType = ? , ArticleSubject = ? , DistrictID = ? , ReleaseDate = ? , EffectiveDate = ? , ExpiryDate = ? where USubID = ? "
    Public Shared SQL_DEL_TRAFFIC As String = "delete from tb_UtilityTraffic where USubID = ? "
    Public Shared SQL_GET_TRAFFIC_BY_UID_N_CHARSETID As String = "select * from tb_UtilityTraffic where UID = ? and charsetID = ? "
    Public Shared SQL_MAX_TRAFFIC As String = "select max(USubID) from tb_UtilityTraffic"
    Public Shared SQL_MAX_TRAFFIC_UID As String = "select max(UID) from tb_UtilityTraffic"
    Public Shared SQL_GET_TRAFFIC_NAME As String = "select * from tb_UtilityTrafficType where TypeID =?"
    ''' <summary>
    ''' Returns unnamed year and month columns, one row per distinct pair, so callers read them by
    ''' position. For example, two live notices released in the same month give a single row.
    ''' </summary>
    Public Shared SQL_GET_TRAFFIC_YEAR_MONTH_LIST As String = "SELECT DISTINCT YEAR(ReleaseDate) , MONTH(ReleaseDate) from tb_UtilityTraffic where ArticleType=? and charsetID=? and effectiveDate <= ?  and  expiryDate >= ?  "
    ''' <summary>
    ''' Year and month come first, then type, charset, and the moment tested against effectiveDate
    ''' and expiryDate.
    ''' </summary>
    Public Shared SQL_GET_TRAFFIC_BY_YEAR_MONTH As String = "SELECT * from tb_UtilityTraffic where year(ReleaseDate)=? and month(ReleaseDate)=? and ArticleType=? and charsetID=? and effectiveDate <= ? and expiryDate >= ?  ORDER BY  ReleaseDate DESC "
    Public Shared SQL_GET_TRAFFIC_BY_TYPE As String = "SELECT * from tb_UtilityTraffic where  ArticleType=? and charsetID=?  and effectiveDate <= ? and expiryDate >= ?  ORDER BY  ReleaseDate DESC"
    ''' <summary>
    ''' Leaves out the charset filter, so every language version of a live notice is returned.
    ''' </summary>
    Public Shared SQL_GET_ALL_LANG_TRAFFIC_BY_TYPE As String = "select * from tb_UtilityTraffic  where  ArticleType=?  and effectiveDate <= ?  and expiryDate >= ?  ORDER BY  ReleaseDate DESC"

    ''' <summary>
    ''' Returns the earliest full ReleaseDate over all rows, not just a year; the MAX query below
    ''' mirrors it.
    ''' </summary>
    Public Shared SQL_GET_MIN_YEAR As String = "select Min(ReleaseDate) from tb_UtilityTraffic"
    Public Shared SQL_GET_MAX_YEAR As String = "select MAX(ReleaseDate) from tb_UtilityTraffic"
    Public Shared SQL_GET_ALL_DISTRICT As String = "select * from tb_District order by groupId,parentId,id"
    ''' <summary>
    ''' Filters by parentID or id, not by name. Binding one id to both markers returns that district
    ''' and its direct children.
    ''' </summary>
    Public Shared SQL_GET_DISTRICT_BY_NAME As String = "select id,districtName,districtNameTC from tb_district  where  parentID = ? or id =? "
    Public Shared SQL_GET_TRAFFIC_BY_TYPE_DISTRICT As String = "SELECT UID,ArticleSubject,ReleaseDate,lastModified from tb_UtilityTraffic where  ArticleType=? and DistrictID=? and charsetID=?  and effectiveDate <= ? and expiryDate >= ?  ORDER BY  ReleaseDate DESC"
    ''' <summary>
    ''' Same as the query above plus lastModified &gt;= ?, which limits the rows to notices changed
    ''' since the given time.
    ''' </summary>
    Public Shared SQL_GET_UPDATED_TRAFFIC_BY_TYPE_DISTRICT As String = "SELECT UID,ArticleSubject,ReleaseDate,lastModified from tb_UtilityTraffic where  ArticleType=? and DistrictID=? and charsetID=?  and effectiveDate <= ? and expiryDate >= ? and lastModified >= ? ORDER BY  ReleaseDate DESC"
    Public Shared SQL_GET_TRAFFIC_DETAIL As String = "select content from tb_UtilityTraffic where UID = ? and CharsetID = ?"
    Public Shared SQL_GET_LATEST_TRAFFIC As String = "SELECT UID,ArticleSubject,ReleaseDate from tb_UtilityTraffic where  charsetID=?  and effectiveDate <= ? and expiryDate >= ?  ORDER BY  ReleaseDate DESC"

    Public Shared SQL_GET_TRAFFIC_NAME2 As String = "select typeName,typeChineseName from tb_UtilityTrafficType where TypeID =?"
    Public Shared SQL_GET_TRAFFIC_DISTRICT_NAME As String = "select districtName,districtNameTC from tb_district where id =?"

    ''' <summary>
    ''' Returns the distinct districts that have at least one live notice of the given type and
    ''' charset.
    ''' </summary>
    Public Shared SQL_GET_DISTRICTID_BY_NOTICE As String = "select distinct DistrictID from tb_UtilityTraffic where ArticleType=? and charsetID=?  and effectiveDate <= ? and expiryDate >= ? "
    Public Shared SQL_GET_UPDATED_DISTRICTID_BY_NOTICE As String = "select distinct DistrictID from tb_UtilityTraffic where ArticleType=? and charsetID=?  and effectiveDate <= ? and expiryDate >= ? and lastModified >= ?"

End Class
End Namespace
