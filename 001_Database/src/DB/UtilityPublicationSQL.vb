' Holds the SQL for publications and their categories: tb_UtilityPublication rows keyed by USubID
' and ordered within a category by orderNo, and tb_UtilityPublicationCategory rows keyed by
' categoryID. Statements use positional ? markers. The two search queries join each publication to
' its category, so one result row carries both.
Namespace DB
Public Class UtilityPublicationSQL

    Public Shared SQL_GET_PUBLICATION As String = "select * from tb_UtilityPublication where USubID = ? "
    ''' <summary>
    ''' Sorted by category first, then orderNo, so each category's items come out together in
    ''' display order.
    ''' </summary>
    Public Shared SQL_GET_ALL_PUBLICATION As String = "select * from tb_UtilityPublication  where CharsetID = ? order by pubCategory, orderNo"
    ''' <summary>
    ''' Sixteen markers, bound in the listed column order.
    ''' </summary>
    Public Shared SQL_ADD_PUBLICATION As String = "insert into tb_UtilityPublication (UID, charsetID, createTime, lastModified, publicationDate, name_tc, name_en, file_en, file_tc, file_sc, " & _
                                                  " link_en,link_tc, link_sc, PubCategory, isEnable, orderNo) values  ( ? , ? , ?, ? , ? , ? ,? , ? , ? ,?, ? , ? ,? , ? , ?, ? )"
    ''' <summary>
    ''' createTime is absent, so updates keep the original creation time; USubID is the sixteenth
    ''' and last marker.
    ''' </summary>
    Public Shared SQL_UPD_PUBLICATION As String = "update tb_UtilityPublication  set UID = ? , charsetID = ? , lastModified = ? , publicationDate = ? , name_tc = ? , name_en = ? , file_en = ? , file_tc = ? , file_sc = ? , link_en = ? , link_tc = ? , link_sc = ? , PubCategory = ? , isEnable = ? , orderNo = ?  where USubID = ? "
    Public Shared SQL_DEL_PUBLICATION As String = "delete from tb_UtilityPublication where USubID = ? "
    Public Shared SQL_GET_PUBLICATION_BY_UID_N_CHARSETID As String = "select * from tb_UtilityPublication where UID = ? and charsetID = ? "
    Public Shared SQL_GET_ALL_PUBLICATIONCATEGORY As String = "select * from tb_UtilityPublicationCategory "
    Public Shared SQL_GET_ADD_PUBLICATIONCATEGORY As String = "insert into tb_UtilityPublicationCategory ( CategoryName, CategoryNameTC, createTime) values  ( ? , ? , ? )"

    Public Shared SQL_GET_UPD_PUBLICATIONCATEGORY As String = "update tb_UtilityPublicationCategory  set CategoryName = ? , CategoryNameTC = ?  where CategoryID = ? "
    Public Shared SQL_DEL_PUBLICATIONCATEGORY As String = "delete from tb_UtilityPublicationCategory where categoryID = ?"
    ''' <summary>
    ''' Reads tb_UCPublication, not the category table, filtering on pubCategory.
    ''' </summary>
    Public Shared SQL_GET_CATEGORY_BY_PUBLICATION As String = "select * from tb_UCPublication where pubCategory=?"

    Public Shared SQL_MAX_PUBLICATION_UID As String = "select max(UID) from tb_UtilityPublication"

    Public Shared SQL_GET_PUBLICATIONCATEGORY As String = "select * from tb_UtilityPublicationCategory where categoryID = ?"
    ''' <summary>
    ''' Returns only rows with isEnable 'A' in one category, in orderNo order.
    ''' </summary>
    Public Shared SQL_GET_ACTIVE_PUBLICATION As String = "select * from tb_UtilityPublication where pubCategory = ? and isEnable='A' order by orderNo"

    ''' <summary>
    ''' The SQL text adds no wildcards, so any % must already be in the two values, one for the
    ''' English category name and one for the TC name.
    ''' </summary>
    Public Shared SQL_GET_PUBLICATION_BY_CATEGORY As String = "select * from tb_UtilityPublication, tb_UtilityPublicationCategory where tb_UtilityPublication.pubCategory In (select categoryID from tb_UtilityPublicationCategory where CategoryName like ? or CategoryNameTC like ?) and tb_UtilityPublication.pubCategory = tb_UtilityPublicationCategory.categoryID order by tb_UtilityPublication.name_en"
    ''' <summary>
    ''' Same pattern rules as the category search, applied to name_en and name_tc of the publication
    ''' itself.
    ''' </summary>
    Public Shared SQL_GET_PUBLICATION_BY_SUBJECT As String = "select * from tb_UtilityPublication, tb_UtilityPublicationCategory where (tb_UtilityPublication.name_en like ? or tb_UtilityPublication.name_tc like ?) and tb_UtilityPublication.pubCategory = tb_UtilityPublicationCategory.categoryID  order by tb_UtilityPublication.name_en"

    ''' <summary>
    ''' MAX over an empty category yields NULL rather than 0.
    ''' </summary>
    Public Shared SQL_MAX_ORDER_NO As String = "select MAX(orderNo) from tb_UtilityPublication where pubCategory = ?"
End Class
End Namespace
