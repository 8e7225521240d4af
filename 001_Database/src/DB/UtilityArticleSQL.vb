' Holds SQL text for utility articles: fixed strings for tb_UtilityArticle reads and writes,
' lookup lists, workflow links and lock counts, queries over the versioned tb_UCArticle table, and
' functions that build filtered queries from their arguments. Published-view queries skip rows
' whose verNo equals verNoBase, take the highest verNo and then the highest vernobuild, and keep
' rows effective at the publish_date held in tb_common. Placeholders are positional, so bound
' values must match the markers in the finished string, including any a function appends.
Imports System

Namespace DB
Public Class UtilityArticleSQL

  ''' <summary>
  ''' Fetches one row by USubID, the key also used by the update and delete statements.
  ''' </summary>
  Public Shared SQL_GET_ARTICLE As String = "select * from tb_UtilityArticle where USubID = ? "
  Public Shared SQL_GET_ALL_ARTICLE As String = "select * from tb_UtilityArticle where CharsetID = ? ORDER BY ReleaseDate DESC"
  ''' <summary>
  ''' typeName is matched with LIKE, so the caller supplies any wildcards; the join links
  ''' ArticleType to tb_UtilityArticleType.typeID, and SELECT * returns columns of both tables.
  ''' </summary>
  Public Shared SQL_GET_ALL_ARTICLE_TYPE As String = "select * from tb_UtilityArticle, tb_UtilityArticleType  where CharsetID = ? and typeName like ? and tb_UtilityArticleType.typeID = tb_UtilityArticle.ArticleType"
  Public Shared SQL_GET_ALL_ARTICLE_TYPEID As String = "SELECT * from tb_UtilityArticle where charsetID=? and ArticleType=? ORDER BY ReleaseDate DESC"

  ''' <summary>
  ''' The subject value goes to LIKE, so a value without wildcards only matches whole subjects.
  ''' </summary>
  Public Shared SQL_GET_ALL_ARTICLE_SUBJECT As String = "select * from tb_UtilityArticle where   CharsetID = ? and (ArticleSubject like ?   )"

  ''' <summary>
  ''' Both date bounds are inclusive and results run oldest first, unlike the descending type query.
  ''' </summary>
  Public Shared SQL_GET_ALL_ARTICLE_RELEASEDATE As String = "select * from tb_UtilityArticle where  CharsetID = ? and  ReleaseDate >=? and ReleaseDate<=? ORDER BY ReleaseDate"
  Public Shared SQL_GET_ALL_ARTICLE_TYPE_RELEASEDATE As String = "select * from tb_UtilityArticle, tb_UtilityArticleType  where  CharsetID = ? and typeName like ? and ( tb_UtilityArticle.ReleaseDate >=? and tb_UtilityArticle.ReleaseDate<=? ) and tb_UtilityArticleType.typeID = tb_UtilityArticle.ArticleType"

  Public Shared SQL_GET_ALL_ARTICLE_SUBJECT_RELEASEDATE As String = "select * from tb_UtilityArticle where  CharsetID = ? and  (ArticleSubject like ?   ) and ( ReleaseDate >=? and ReleaseDate<=? )"

  Public Shared SQL_GET_ALL_ARTICLETYPE As String = "select * from tb_UtilityArticleType"
  Public Shared SQL_GET_ALL_SUBJECT As String = "select * from tb_UPressReleaseSubject where charsetid = ? order by orderno"
  ''' <summary>
  ''' Same table as the previous query, narrowed to type 'P'.
  ''' </summary>
  Public Shared SQL_GET_ALL_ARTICLESUBJECT As String = "select * from tb_UPressReleaseSubject where charsetid = ? and type = 'P' order by orderno"
  ''' <summary>
  ''' Top-level categories are lvl 1 rows; subcategories share the table as lvl 2.
  ''' </summary>
  Public Shared SQL_GET_ALL_CATEGORY As String = "select * from tb_UArticleCategory where charsetid = ? and lvl = 1 order by orderno"
  Public Shared SQL_GET_ALL_SUBCATEGORY As String = "select * from tb_UArticleCategory where charsetid = ? and lvl = 2 order by orderno"
  Public Shared SQL_GET_ALL_FREQUENCY As String = "select * from tb_UArticleFrequency where charsetid = ? order by orderno"
  Public Shared SQL_GET_ALL_LANGUAGE As String = "select * from tb_UArticleLanguage where charsetid = ? order by orderno"

  ''' <summary>
  ''' Lists each article type with its workflow rows as typeName-workflowIDName and
  ''' typeChineseName-workflowIDName; the left join keeps types without a workflow row, with ID and
  ''' workflowID NULL.
  ''' </summary>
  Public Shared SQL_GET_ALL_ARTICLE_WORKFLOW As String = "select ID, typeName + '-' + workflowIDName as typeName, typeChineseName + '-' + workflowIDName as typeChineseName, workflowID from tb_UtilityArticleType left join tb_UtilityArticleWorkflow on tb_UtilityArticleWorkflow.typeID = tb_UtilityArticleType.typeid order by tb_UtilityArticleType.typeID, ID"
  ''' <summary>
  ''' Finds an article's workflow by matching tb_UCArticle.ArticleSection to the workflow row ID;
  ''' the WHERE on USubID means only workflow rows joined to that article come back.
  ''' </summary>
  Public Shared SQL_GET_ARTICLE_WORKFLOW As String = "select workflowID  from tb_UtilityArticleWorkflow left join tb_UCArticle on ID=ArticleSection where USubID = ?"
  Public Shared SQL_ADD_ARTICLE_WORKFLOW As String = "insert into tb_UtilityArticleWorkflow (typeID, workflowID) values (?, ?)"
  Public Shared SQL_UPDATE_ARTICLE_WORKFLOW As String = "update tb_UtilityArticleWorkflow set workflowID = ? where ID = ?"

  ''' <summary>
  ''' The inner select is matched with in, so the tasks of every workflow row of the typeID count.
  ''' When there is no row, the count is 0.
  ''' </summary>
  Public Shared SQL_GET_NUM_ARTICLE_WORKFLOW_LOCKED As String = "select count(*) from tb_UtilityTask where utilityCode = ? and status = ? and workflowID in (select workflowID from tb_UtilityArticleWorkflow where typeID = ?)"

  ''' <summary>
  ''' Returns a single count of tb_UtilityTask rows for one UID, utility code and status; 0 when
  ''' none match.
  ''' </summary>
  Public Shared SQL_GET_NUM_ARTICLE_LOCKED As String = "select count(*) from tb_UtilityTask where UID = ? and utilityCode = ? and status = ?"

  ''' <summary>
  ''' Nineteen values in column order; USubID is not in the list, and createTime is set only here,
  ''' since the update statement leaves it out.
  ''' </summary>
  Public Shared SQL_ADD_ARTICLE As String = "insert into tb_UtilityArticle (UID, charsetID, createTime, lastModified, Content, PopupLink, ContentType, ArticleType, ArticleSubject, ArticleTitle, ArticleCategory, ArticleSubCategory, ReleaseDate , EffectiveDate, ExpiryDate, latest_issue, frequency_id, language_id, showBuy ) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?, ? )"

  ''' <summary>
  ''' Eighteen SET values, then USubID as the nineteenth.
  ''' </summary>
  Public Shared SQL_UPD_ARTICLE As String = "update tb_UtilityArticle  set UID = ? , charsetID = ? , lastModified = ? , Content = ? , PopupLink = ? , ContentType = ? , ArticleType = ? , ArticleSubject = ? , ArticleTitle = ? , ArticleCategory = ? , ArticleSubCategory = ? , ReleaseDate = ? , EffectiveDate = ? , ExpiryDate = ? , latest_issue = ? , frequency_id = ? , language_id = ? , showBuy = ? where USubID = ? "

  Public Shared SQL_DEL_ARTICLE As String = "delete from tb_UtilityArticle where USubID = ? "

  ''' <summary>
  ''' UID and charsetID are each bound twice, four values. Rows whose verNo equals their own
  ''' verNoBase are ignored; of the rest the highest verNo wins, then its highest vernobuild.
  ''' Example: rows (verNo 2, base 1, build 1), (verNo 2, base 1, build 2) and (verNo 3, base 3):
  ''' the verNo 3 row is excluded, 2 is the max, and build 2 is returned if publish_date lies
  ''' between its effective and expiry dates.
  ''' </summary>
  Public Shared SQL_GET_ARTICLE_BY_UID_N_CHARSETID As String = "select * from tb_UCArticle t1 where UID = ? and charsetID = ? and (verNo in (Select Max(verNo) from tb_UCArticle where UID = ? and charsetID = ? and verNo<>verNoBase)) AND (verNo <> verNoBase) and (vernobuild in (Select Max(vernobuild) from tb_UCArticle where UID = t1.UID and charsetID = t1.charsetID and verno=t1.verno and verNo<>verNoBase)) and ArticleEffectiveDate <= (select update_time from tb_common where name='publish_date')  and ArticleExpiryDate >= (select update_time from tb_common where name='publish_date')"

  ''' <summary>
  ''' MAX over an empty table yields NULL, so the caller gets one NULL value rather than no row.
  ''' </summary>
  Public Shared SQL_MAX_ARTICLE As String = "select max(USubID) from tb_UtilityArticle"
  Public Shared SQL_MAX_ARTICLE_UID As String = "select max(UID) from tb_UtilityArticle"

  ' for Quick ID search
  Public Shared SQL_GET_ARTICLE_NAME As String = "select * from tb_UtilityArticleType where TypeID =?"
  ''' <summary>
  ''' Lookups are per charset; lvl keeps a category ID from matching a subcategory row with the same
  ''' CatID.
  ''' </summary>
  Public Shared SQL_GET_CATEGORY_NAME As String = "select * from tb_UArticleCategory where CatID =? and charsetID = ? and lvl = 1"
  Public Shared SQL_GET_SUBCATEGORY_NAME As String = "select * from tb_UArticleCategory where CatID =? and charsetID = ? and lvl = 2"
  Public Shared SQL_GET_SUBJECT_NAME As String = "select * from tb_UPressReleaseSubject where SubjectID =? and charsetID = ?"

  Public Shared SQL_GET_SECTION_NAME As String = ""

  Public Shared SQL_GET_FREQUENCY_NAME As String = "select * from tb_UArticleFrequency where frequencyID =? and charsetID = ?"
  Public Shared SQL_GET_LANGUAGE_NAME As String = "select * from tb_UArticleLanguage where languageID =? and charsetID = ?"
  Public Shared SQL_GET_WORKFLOWID_NAME As String = "select * from tb_UtilityArticleWorkflow where ID =?"

  ''' <summary>
  ''' Maps a subject value to its folder name; the category and subcategory paths read the same
  ''' table under another type.
  ''' </summary>
  Public Shared SQL_GET_SUBJECT_PATH As String = "select folderName from tb_UtilityArticleFolderName where type = 'product' and value = ?"
  Public Shared SQL_GET_CATEGORY_PATH As String = "select folderName from tb_UtilityArticleFolderName where type = 'category' and value = ?"
  Public Shared SQL_GET_SUBCATEGORY_PATH As String = "select folderName from tb_UtilityArticleFolderName where type = 'subcategory' and value = ?"

  ''' <summary>
  ''' Files attached to an article, keyed by its USubID.
  ''' </summary>
  Public Shared SQL_GET_ARTICLE_FILE_BY_USUBID As String = "select * from TB_UArticle_File where ArticleUSubID = ?"

  ' for Article display, modified on 20040818, added tb_common condition; and modified on 20041004 added charsetID  and verno of basever condition
  Public Shared SQL_GET_ARTICLE_LATEST_BY_PRODUCTCD As String = "select top 1 * from (select top 1 * from tb_UCArticle t1 where UID in (select distinct UID from tb_ucarticle where product_cd = ?) and charsetID = ? and (verNo in (Select Max(verNo) from tb_UCArticle where UID = t1.UID and charsetID = t1.charsetID and verNo<>verNoBase)) AND (verNo <> verNoBase) and (vernobuild in (Select Max(vernobuild) from tb_UCArticle where UID = t1.UID and charsetID = t1.charsetID and verno=t1.verno and verNo<>verNoBase)) and ArticleEffectiveDate <= (select update_time from tb_common where name='publish_date') and ArticleExpiryDate >= (select update_time from tb_common where name='publish_date') order by ArticleReleaseDate desc, usubid desc ) as tb_tmp where ArticleEffectiveDate <= (select update_time from tb_common where name='publish_date') and ArticleExpiryDate >= (select update_time from tb_common where name='publish_date')"

  ' for Quick Find
  Public Shared SQL_GET_ARTICLE_LATEST_BY_UID As String = "select top 1 * from tb_UCArticle t1 where UID = ? and charsetID = ? and (verNo in (Select Max(verNo) from tb_UCArticle where UID = t1.UID and charsetID = t1.charsetID and verNo<>verNoBase)) AND (verNo <> verNoBase) order by ArticleReleaseDate desc, usubid desc"
  ''' <summary>
  ''' Working copy: takes the highest verno with no verNoBase or date filter, so it can return a
  ''' version equal to its base.
  ''' </summary>
  Public Shared SQL_GET_ARTICLE_WORKING_BY_UID As String = "select top 1 * from tb_UCArticle t1 where UID = ? and charsetID = ? order by verno desc, usubid desc"

  ' For previous issue Article.aspx
  Public Shared SQL_GET_ARTICLE_BACKISSUES_YEAR As String = "select left(issue_id,4) as year,count(left(issue_id,4)) as count from tb_UCArticle t1 where UID in (select distinct UID from tb_ucarticle where product_cd = ?) and charsetID = ? and (verNo in (Select Max(verNo) from tb_UCArticle where UID = t1.UID and charsetID = t1.charsetID and verNo<>verNoBase)) AND (verNo <> verNoBase) AND (vernobuild in (Select Max(vernobuild) from tb_UCArticle where UID = t1.UID and charsetID = t1.charsetID and verno=t1.verno and verNo<>verNoBase)) and ArticleEffectiveDate <= (select update_time from tb_common where name='publish_date') and ArticleExpiryDate >= (select update_time from tb_common where name='publish_date') group by left(issue_id,4) having left(issue_id,4) <> 'XXXX' order by year desc"
  ''' <summary>
  ''' The third value is a four-character year string like those the back-issue year query returns.
  ''' </summary>
  Public Shared SQL_GET_ARTICLE_IN_YEAR As String = "select * from tb_UCArticle t1 where UID in (select distinct UID from tb_ucarticle where product_cd = ?) and charsetID = ? and (verNo in (Select Max(verNo) from tb_UCArticle where UID = t1.UID and charsetID = t1.charsetID and verNo<>verNoBase)) AND (verNo <> verNoBase) and (vernobuild in (Select Max(vernobuild) from tb_UCArticle where UID = t1.UID and charsetID = t1.charsetID and verno=t1.verno and verNo<>verNoBase)) and left(issue_id,4) = ? and left(issue_id,4) <> 'XXXX' and ArticleEffectiveDate <= (select update_time from tb_common where name='publish_date') and ArticleExpiryDate >= (select update_time from tb_common where name='publish_date') order by ArticleReleaseDate desc"

  ''' <summary>
  ''' Here the effective window comes from two bound dates, not tb_common; bind type, charset, then
  ''' the two dates.
  ''' </summary>
  Public Shared SQL_GET_ARTICLE_YEAR_LIST As String = "SELECT DISTINCT YEAR(ReleaseDate) AS Year from tb_UtilityArticle where ArticleType=? and charsetID=? and effectiveDate <= ? and expiryDate >= ? order by Year DESC"
  ''' <summary>
  ''' Seven values: year, month, type, charset, two window dates, then a lastModified cut-off
  ''' keeping rows changed at or after it.
  ''' </summary>
  Public Shared SQL_GET_UPDATED_ARTICLE_BY_YEAR_MONTH As String = "SELECT * from tb_UtilityArticle where year(ReleaseDate)=? and month(ReleaseDate)=? and ArticleType=? and charsetID=? and effectiveDate <= ? and expiryDate >= ? and lastModified >= ? ORDER BY  ReleaseDate DESC "
  Public Shared SQL_GET_ARTICLE_BY_TYPE As String = "SELECT * from tb_UtilityArticle where  ArticleType=? and charsetID=?  and effectiveDate <= ? and expiryDate >= ?  ORDER BY  ReleaseDate DESC"
  ''' <summary>
  ''' Release date bounds here are exclusive on both ends, unlike the inclusive range search.
  ''' </summary>
  Public Shared SQL_GET_ARTICLE_BY_YEAR As String = "SELECT * from tb_UtilityArticle where ArticleType=? AND CharsetID=? and ReleaseDate > ? and ReleaseDate < ? order by ReleaseDate desc"
  Public Shared SQL_GET_UPDATED_ARTICLE_BY_TYPE As String = "SELECT * from tb_UtilityArticle where  ArticleType=? and charsetID=?  and effectiveDate <= ? and expiryDate >= ? and lastModified >= ? ORDER BY  ReleaseDate DESC"


  Public Shared SQL_GET_CSDSection As String = "SELECT * from tb_UtilityArticleWorkflow where typeID=? ORDER BY workflowIDName"

  ''' <summary>
  ''' Scans every tb_UCArticle row with no charset or version filter; NULL when the table is empty.
  ''' </summary>
  Public Shared SQL_GET_MIN_YEAR As String = "select Min(ArticleReleaseDate) from tb_UCArticle"
  Public Shared SQL_GET_MAX_YEAR As String = "select MAX(ArticleReleaseDate) from tb_UCArticle"

  Public Shared SQL_GET_ARTICLE_LIST As String = "select * from tb_UArticle"

  ''' <summary>
  ''' Returns the tb_common row whose update_time the published-view queries use as the publish
  ''' date.
  ''' </summary>
  Public Shared SQL_GET_PUBLISH_DATE As String = "select * from tb_common where name = 'publish_date'"

  ''' <summary>
  ''' Each nonzero argument is appended as a literal, so only the three base markers are bound:
  ''' charsetID and the two window dates; zero skips a filter, and subcategory and subject each
  ''' match any of four columns. Example: type 5 and subcategory 7 add " and ArticleType= 5 and
  ''' (ArticleSubCategory= 7 or ArticleSubCategory2= 7 or ArticleSubCategory3= 7 or
  ''' ArticleSubCategory4= 7)". Pairs come back unordered.
  ''' </summary>
  Public Shared Function SQL_GET_ARTICLE_YEAR_MONTH_LIST(ByVal iInArticleType As Integer, ByVal iInArticleCategory As Integer, ByVal iInArticleSubCategory As Integer, ByVal iInArticleSubject As Integer) As String
    Dim strSQL As String = "SELECT DISTINCT YEAR(ArticleReleaseDate) , MONTH(ArticleReleaseDate) from tb_UCArticle where charsetID=? and ArticleEffectiveDate <= ?  and  ArticleExpiryDate >= ?  "

    If iInArticleType <> 0 Then
      strSQL = strSQL & " and ArticleType= " & iInArticleType
    End If
    If iInArticleCategory <> 0 Then
      strSQL = strSQL & " and ArticleCategory= " & iInArticleCategory
    End If
    If iInArticleSubCategory <> 0 Then
      strSQL = strSQL & " and (ArticleSubCategory= " & iInArticleSubCategory
      strSQL = strSQL & " or ArticleSubCategory2= " & iInArticleSubCategory
      strSQL = strSQL & " or ArticleSubCategory3= " & iInArticleSubCategory
      strSQL = strSQL & " or ArticleSubCategory4= " & iInArticleSubCategory & ")"
    End If
    If iInArticleSubject <> 0 Then
      strSQL = strSQL & " and (ArticleSubject= " & iInArticleSubject
      strSQL = strSQL & " or ArticleSubject2= " & iInArticleSubject
      strSQL = strSQL & " or ArticleSubject3= " & iInArticleSubject
      strSQL = strSQL & " or ArticleSubject4= " & iInArticleSubject & ")"
    End If
    Return strSQL

  End Function

  ''' <summary>
  ''' Filters as the year-month list does, with literals, over five bound markers: year, month,
  ''' charsetID and the two window dates; rows end newest release first.
  ''' </summary>
  Public Shared Function SQL_GET_ARTICLE_BY_YEAR_MONTH(ByVal iInArticleType As Integer, ByVal iInArticleCategory As Integer, ByVal iInArticleSubCategory As Integer, ByVal iInArticleSubject As Integer) As String
    Dim strSQL As String = "SELECT * from tb_UCArticle where year(ArticleReleaseDate)=? and month(ArticleReleaseDate)=? and charsetID=? and ArticleEffectiveDate <= ? and ArticleExpiryDate >= ? "

    If iInArticleType <> 0 Then
      strSQL = strSQL & " and ArticleType=" & iInArticleType
    End If
    If iInArticleCategory <> 0 Then
      strSQL = strSQL & " and ArticleCategory= " & iInArticleCategory
    End If
    If iInArticleSubCategory <> 0 Then
      strSQL = strSQL & " and (ArticleSubCategory= " & iInArticleSubCategory
      strSQL = strSQL & " or ArticleSubCategory2= " & iInArticleSubCategory
      strSQL = strSQL & " or ArticleSubCategory3= " & iInArticleSubCategory
      strSQL = strSQL & " or ArticleSubCategory4= " & iInArticleSubCategory & ")"
    End If
    If iInArticleSubject <> 0 Then
      strSQL = strSQL & " and (ArticleSubject= " & iInArticleSubject
      strSQL = strSQL & " or ArticleSubject2= " & iInArticleSubject
      strSQL = strSQL & " or ArticleSubject3= " & iInArticleSubject
      strSQL = strSQL & " or ArticleSubject4= " & iInArticleSubject & ")"
    End If
    strSQL = strSQL & " ORDER BY  ArticleReleaseDate DESC"
    Return strSQL
  End Function

  ''' <summary>
  ''' Here each nonzero filter appends a ? instead of a literal and checks only the first
  ''' subcategory or subject column. Bind UID, charsetID, UID, charsetID, then one value per nonzero
  ''' argument in type, category, subcategory, subject order; type 5 and subject 9 nonzero means six
  ''' values.
  ''' </summary>
  Public Shared Function SQL_GET_ALL_LANG_ARTICLE_BY_TYPE(ByVal iInArticleType As Integer, ByVal iInArticleCategory As Integer, ByVal iInArticleSubCategory As Integer, ByVal iInArticleSubject As Integer) As String
    Dim strSQL As String = "select * from tb_UCArticle t1  where  UID=? AND charsetID=? and ArticleEffectiveDate <= (select update_time from tb_common where name='publish_date')  and ArticleExpiryDate >= (select update_time from tb_common where name='publish_date') and (verNo in (Select Max(verNo) from tb_UCArticle where UID=? AND charsetID=? and verNo<>verNoBase)) AND (verNo <> verNoBase) AND (vernobuild in (Select Max(vernobuild) from tb_UCArticle where UID = t1.UID and charsetID = t1.charsetID and verno=t1.verno and verNo<>verNoBase)) "

    If iInArticleType <> 0 Then
      strSQL = strSQL & " and ArticleType=?"
    End If
    If iInArticleCategory <> 0 Then
      strSQL = strSQL & " and ArticleCategory=?"
    End If
    If iInArticleSubCategory <> 0 Then
      strSQL = strSQL & " and ArticleSubCategory=?"
    End If
    If iInArticleSubject <> 0 Then
      strSQL = strSQL & " and ArticleSubject=?"
    End If
    strSQL = strSQL & " ORDER BY  ArticleReleaseDate DESC"
    Return strSQL
  End Function

  ' Added condition : ( Verno-VernoBase.. )
  ' For Quick Find Search result
  Public Shared Function SQL_GET_ALL_ARTICLE_BY_TYPE(ByVal iInArticleType As Integer, ByVal iInArticleCategory As Integer, ByVal iInArticleSubCategory As Integer, ByVal iInArticleSubject As Integer) As String
    ' The correlated subquery keeps one row per product_cd and charset: among rows at their UID's
    ' highest verno and vernobuild inside the publish_date window, the newest ArticleReleaseDate,
    ' then largest usubid. A nonzero subcategory or subject adds four markers, so that value is
    ' bound four times; type 5 with subcategory 7 binds charsetID, 5, 7, 7, 7, 7.
    Dim strSQL As String = "select t1.* from tb_UCArticle t1 where t1.charsetID=? and verNo<>verNoBase and t1.ArticleEffectiveDate <= (select update_time from tb_common where name='publish_date') and t1.ArticleExpiryDate >= (select update_time from tb_common where name='publish_date') and usubid = (select top 1 usubid from tb_UCArticle t2 where t1.product_cd=t2.product_cd and t1.charsetid=t2.charsetid and verNo<>verNoBase and verno = (select max(verno) from tb_ucarticle t3 where t3.uid=t2.uid and t3.charsetid=t2.charsetid and t3.product_cd=t2.product_cd and verNo<>verNoBase group by uid) and vernobuild = (select max(vernobuild) from tb_UCArticle t4 where t4.UID=t2.UID and t4.charsetID=t2.charsetID and t4.product_cd=t2.product_cd and t4.verno=t2.verno and verNo<>verNoBase group by uid) and t2.ArticleEffectiveDate <= (select update_time from tb_common where name='publish_date') and t2.ArticleExpiryDate >= (select update_time from tb_common where name='publish_date') order by ArticleReleaseDate desc, usubid desc)"

    If iInArticleType <> 0 Then
      strSQL = strSQL & " and t1.ArticleType=?"
    End If
    If iInArticleCategory <> 0 Then
      strSQL = strSQL & " and t1.ArticleCategory=?"
    End If
    If iInArticleSubCategory <> 0 Then
      strSQL = strSQL & " and (t1.ArticleSubCategory=? or t1.ArticleSubCategory2=? or t1.ArticleSubCategory3=? or t1.ArticleSubCategory4=?)"
    End If
    If iInArticleSubject <> 0 Then
      strSQL = strSQL & " and (t1.ArticleSubject=? or t1.ArticleSubject2=? or t1.ArticleSubject3=? or t1.ArticleSubject4=?)"
    End If
    ' Newest release first, then product_cd among equal dates.
    strSQL = strSQL & " ORDER BY t1.ArticleReleaseDate DESC, t1.product_cd"
    Return strSQL
  End Function


  ' Added condition : ( Verno-VernoBase.. )
  ' Second function is created because the second input parameter is string in multiple selection
  ' For Quick Find Search result
  Public Shared Function SQL_GET_ALL_ARTICLE_BY_TYPE(ByVal iInArticleType As Integer, ByVal sInArticleCategory As String, ByVal iInArticleSubCategory As Integer, ByVal iInArticleSubject As Integer) As String
    ' Same base query as the integer overload; the category filter adds no marker, so bound values
    ' are charsetID, then type, subcategory four times and subject four times as their arguments
    ' are nonzero. An empty category string skips the filter; Nothing fails when Length is read.
    Dim strSQL As String = "select t1.* from tb_UCArticle t1 where t1.charsetID=? and verNo<>verNoBase and t1.ArticleEffectiveDate <= (select update_time from tb_common where name='publish_date') and t1.ArticleExpiryDate >= (select update_time from tb_common where name='publish_date') and usubid = (select top 1 usubid from tb_UCArticle t2 where t1.product_cd=t2.product_cd and t1.charsetid=t2.charsetid and verNo<>verNoBase and verno = (select max(verno) from tb_ucarticle t3 where t3.uid=t2.uid and t3.charsetid=t2.charsetid and t3.product_cd=t2.product_cd and verNo<>verNoBase group by uid) and vernobuild = (select max(vernobuild) from tb_UCArticle t4 where t4.UID=t2.UID and t4.charsetID=t2.charsetID and t4.product_cd=t2.product_cd and t4.verno=t2.verno and verNo<>verNoBase group by uid) and t2.ArticleEffectiveDate <= (select update_time from tb_common where name='publish_date') and t2.ArticleExpiryDate >= (select update_time from tb_common where name='publish_date') order by ArticleReleaseDate desc, usubid desc)"

    If iInArticleType <> 0 Then
      strSQL = strSQL & " and t1.ArticleType=?"
    End If
    If sInArticleCategory.Length > 0 Then
      ' only whole numbers are taken from the category list
      Dim sCategoryList As String = ""
      Dim sCategory As String
      For Each sCategory In sInArticleCategory.Split(","c)
        Dim iCategory As Integer
        ' Spaces are trimmed before quotes, so " '12' " becomes 12; text that isn't a whole
        ' number, or overflows Integer, is dropped. Example: "'3', 5,abc" gives the list 3,5.
        If Integer.TryParse(sCategory.Trim().Trim("'"c), iCategory) Then
          If sCategoryList.Length > 0 Then sCategoryList = sCategoryList & ","
          sCategoryList = sCategoryList & iCategory
        End If
      Next
      ' If nothing parsed, IN (NULL) is used; a comparison with NULL is not true, so no rows match
      ' instead of the filter being dropped.
      If sCategoryList.Length = 0 Then sCategoryList = "NULL"
      strSQL = strSQL & " and t1.ArticleCategory in (" & sCategoryList & ")"
    End If
    If iInArticleSubCategory <> 0 Then
      strSQL = strSQL & " and (t1.ArticleSubCategory=? or t1.ArticleSubCategory2=? or t1.ArticleSubCategory3=? or t1.ArticleSubCategory4=?)"
    End If
    If iInArticleSubject <> 0 Then
      strSQL = strSQL & " and (t1.ArticleSubject=? or t1.ArticleSubject2=? or t1.ArticleSubject3=? or t1.ArticleSubject4=?)"
    End If
    strSQL = strSQL & " ORDER BY t1.ArticleReleaseDate DESC, t1.product_cd"

    Return strSQL
  End Function


End Class
End Namespace
