Imports Xunit
Imports DB

''' <summary>
''' The SQL builders, checked on the text they return.
''' </summary>
Public Class SqlBuilderTest
    ''' <summary>
    ''' The three content builders share this prefix and differ only in where each filter lands;
    ''' callers bind four values for the prefix's markers and then one more per added filter.
    ''' </summary>
    <Fact>
    Public Sub ContentSqlPicksTheNewestLiveVersionByNodeAndPage()
        ' The prefix leaves the max(verNoBuild) subquery open, so each variant decides whether its
        ' filter joins the subquery or the outer query.
        Dim sMax As String = "select * from tb_ContentTextBuild as t1 where ( t1.startTime <= ? ) and ( t1.expireTime > ? ) and (verNoBuild in (select max(verNoBuild) from tb_ContentTextBuild as t2, tb_content as tc, tb_SiteMapNode as tsmn where ( t1.contentID = t2.contentID ) and ( t1.charsetID = t2.charsetID ) and ( t2.startTime <= ? ) and ( t2.expireTime > ? ) and ( t2.contentid = tc.contentID ) and ( tc.nodeID = tsmn.nodeID )"
        ' A node filter goes inside the subquery before both parentheses close, so the newest
        ' version is picked only among rows whose content belongs to the matching node.
        Assert.Equal(sMax & " and ( tsmn.nodeID like ? ) ))", ContentSQL.SQL_GET_CONTENTTEXT_BY_MAX_VERNO_N_TIME_N_NODEID_GROUPBY_CONTENTID(ContentSQL.TB_CONTENTTEXTBUILD, "verNoBuild"))
        ' A page filter comes after the subquery closes and applies to the outer t1 row, so the
        ' newest version is picked across all pages of the content first and only then filtered by
        ' page name.
        Assert.Equal(sMax & " )) and ( t1.pageName like ? )", ContentSQL.SQL_GET_CONTENTTEXT_BY_MAX_VERNO_N_TIME_N_PAGENAME_GROUPBY_CONTENTID(ContentSQL.TB_CONTENTTEXTBUILD, "verNoBuild"))
        ' With both filters, the node marker precedes the page marker, so the node value must be
        ' bound before the page value.
        Assert.Equal(sMax & " and ( tsmn.nodeID like ? ) )) and ( t1.pageName like ? )", ContentSQL.SQL_GET_CONTENTTEXT_BY_MAX_VERNO_N_TIME_N_NODEID_N_PAGENAME_GROUPBY_CONTENTID(ContentSQL.TB_CONTENTTEXTBUILD, "verNoBuild"))
    End Sub

    ''' <summary>
    ''' The table and version column are passed in and written into both the outer query and its
    ''' max() subquery.
    ''' </summary>
    <Fact>
    Public Sub ContentTextSqlPicksVersionsInTheTableAndColumnGiven()
        ' The subquery repeats the outer query's four conditions, so eight values are bound:
        ' contentID, charsetID and the two times, then the same four again.
        Assert.Equal("select * from tb_ContentTextHistory where (contentID = ? ) and (charsetID = ? )and ( startTime <= ? ) and ( expireTime >= ? ) and (verNo in (select max(verNo) from tb_ContentTextHistory where (contentID = ? ) and (charsetID = ?) and ( startTime <= ? ) and ( expireTime >= ? )))",
                     ContentTextSQL.SQL_GET_CONTENTTEXT_BY_CHARSETID_N_MAX_VERNO_N_TIME(ContentSQL.TB_CONTENTTEXTHISTORY, "verNo"))
        ' The innermost subquery finds the earliest startTime after the given time among unbuilt
        ' rows (verNoBuild = 0), and the newest verNo at that start is chosen; seven markers in
        ' all, with the time bound last.
        Assert.Equal("select * from tb_ContentTextCurrent where (contentID = ? ) and (charsetID = ? ) and (verNoBuild = 0) and (verNo in (select max(verNo) from tb_ContentTextCurrent where (contentID = ? ) and (charsetID = ?) and (verNoBuild = 0) and ( startTime in ( select min(startTime) from tb_ContentTextCurrent where (contentID = ? ) and (charsetID = ? ) and ( startTime > ? ) and (verNoBuild = 0)))))",
                     ContentTextSQL.SQL_GET_CONTENTTEXT_BY_CHARSETID_N_MAX_VERNO_N_COMING(ContentSQL.TB_CONTENTTEXTCURRENT, "verNo", "verNoBuild"))
        ' Only three columns are returned, and the node-level bounds sit inside the subquery: the
        ' first level marker is the upper bound (<=) and the second is the lower bound (>=), so
        ' seven values are bound in that order.
        Assert.Equal("select t1.contentID, t1.pageName, t1.verNoBuild from tb_ContentTextCurrent as t1 where ( t1.charsetID = ? ) and ( t1.startTime <= ? ) and ( t1.expireTime > ? ) and (verNo in (select max(verNo) from tb_ContentTextCurrent as t2, tb_content as tc, tb_SiteMapNode as tsmn where ( t1.contentID = t2.contentID ) and ( t1.charsetID = t2.charsetID ) and ( t2.startTime <= ? ) and ( t2.expireTime > ? ) and ( t2.contentid = tc.contentID ) and ( tc.nodeID = tsmn.nodeID ) and ( tsmn.nodeLevel <= ? ) and ( tsmn.nodeLevel >= ? ) ))",
                     ContentTextSQL.SQL_GET_PAGENAME_BY_CHARSETID_N_MAX_VERNO_N_TIME_N_MIN_NODELEVEL_N_MAX_NODELEVEL_GROUPBY_CONTENTID(ContentSQL.TB_CONTENTTEXTCURRENT, "verNo"))
        ' the newest version within the period: the subquery is bounded on both ends too
        Assert.Equal("select t1.* from tb_ContentTextCurrent as t1 where ( t1.startTime >= ? ) and ( t1.startTime < ? ) and (verNo in (select max(verNo) from tb_ContentTextCurrent as t2 where ( t1.contentID = t2.contentID ) and ( t1.charsetID = t2.charsetID ) and ( t2.startTime >= ? ) and ( t2.startTime < ? ) ) )  order by t1.startTime desc ",
                     ContentTextSQL.SQL_GET_CONTENTTEXT_BY_STARTTIME_WITHIN_PERIOD_GROUPBY_CONTENTID(ContentSQL.TB_CONTENTTEXTCURRENT, "verNo"))
        ' The expireTime counterpart of the period query, with the same shape, marker order and
        ' descending sort, but on expireTime.
        Assert.Equal("select t1.* from tb_ContentTextCurrent as t1 where ( t1.expireTime >= ? ) and ( t1.expireTime < ? ) and (verNo in (select max(verNo) from tb_ContentTextCurrent as t2 where ( t1.contentID = t2.contentID ) and ( t1.charsetID = t2.charsetID ) and ( t2.expireTime >= ? ) and ( t2.expireTime < ? ) ) )  order by t1.expireTime desc ",
                     ContentTextSQL.SQL_GET_CONTENTTEXT_BY_EXPIRETIME_WITHIN_PERIOD_GROUPBY_CONTENTID(ContentSQL.TB_CONTENTTEXTCURRENT, "verNo"))
        ' The delete removes every row of the content and charset whose step column differs from
        ' the bound value, so only rows at that one step remain.
        Assert.Equal("delete from tb_ContentTextBuild where (contentID = ?) and (charsetID = ?) and (verNoStep != ?)",
                     ContentTextSQL.SQL_DEL_CONTENTTEXT_BY_CHARSETID_N_VERNO(ContentSQL.TB_CONTENTTEXTBUILD, "verNoStep"))
    End Sub

    ''' <summary>
    ''' Names outside the known tables and version columns yield Nothing instead of text, so callers
    ''' must check for Nothing before running anything.
    ''' </summary>
    <Fact>
    Public Sub ContentTextSqlTakesOnlyKnownTableAndVersionNames()
        ' For a known table and column, the procedure name ends with the table's kind and the
        ' column name, both in lower case.
        Assert.Equal("sp_get_contenttext_by_charsetid_n_max_verno_n_time_build_vernostep", ContentTextSQL.SP_GET_CONTENTTEXT_BY_CHARSETID_N_MAX_VERNO_N_TIME(ContentSQL.TB_CONTENTTEXTBUILD, "verNoStep"))
        ' tb_Content is not one of the text tables, so no procedure name comes back.
        Assert.Null(ContentTextSQL.SP_GET_CONTENTTEXT_BY_CHARSETID_N_MAX_VERNO_N_TIME("tb_Content", "verNo"))
        ' The version column is written into max(), and the two markers take contentID and then
        ' charsetID.
        Assert.Equal("select max(verNoBase) from tb_ContentTextHistory where contentID = ? and charsetID = ? ", ContentTextSQL.SQL_MAX_VERSION_NO(ContentSQL.TB_CONTENTTEXTHISTORY, "verNoBase"))
        ' contentID is not a version column, so the builder refuses it rather than writing
        ' max(contentID).
        Assert.Null(ContentTextSQL.SQL_MAX_VERSION_NO(ContentSQL.TB_CONTENTTEXTHISTORY, "contentID"))
    End Sub

    ''' <summary>
    ''' Here the values are written into the text rather than passed as markers.
    ''' </summary>
    <Fact>
    Public Sub ContentTextSqlKeepsTheNewestVersionsWhenDeletingExcess()
        ' With contentID 15, charsetID 2 and a keep count of 3, the innermost query gives
        ' max(verNo)-3; for example, if the newest version is 10, every version up to 7 is deleted
        ' and 8, 9 and 10 stay.
        Assert.Equal("delete from tb_ContentTextCurrent where charsetID=2 and contentID=15 and contentTextID in (select contentTextID from tb_ContentTextCurrent where charsetID=2 and contentID=15 and verNo<=(select max(verNo)-3 from tb_ContentTextCurrent where charsetID=2 and contentID=15))",
                     ContentTextSQL.SQL_DEL_EXCESS_VER_CONTENTTEXTCURRENT(15, 2, 3))
    End Sub

    ''' <summary>
    ''' Arguments are type, category, subcategory and subject, and a zero means no filter.
    ''' </summary>
    <Fact>
    Public Sub ArticleYearMonthBuildersWriteNonZeroFiltersIntoTheText()
        ' The base list has three markers: charsetID, then the date compared with
        ' ArticleEffectiveDate, then the date compared with ArticleExpiryDate.
        Dim sList As String = "SELECT DISTINCT YEAR(ArticleReleaseDate) , MONTH(ArticleReleaseDate) from tb_UCArticle where charsetID=? and ArticleEffectiveDate <= ?  and  ArticleExpiryDate >= ?  "
        ' When all four filters are zero, nothing is appended to the base text.
        Assert.Equal(sList, UtilityArticleSQL.SQL_GET_ARTICLE_YEAR_MONTH_LIST(0, 0, 0, 0))
        ' Each non-zero value is written literally; subcategory and subject each match any of
        ' their four columns, so 7 and 9 each appear four times.
        Assert.Equal(sList & " and ArticleType= 3 and ArticleCategory= 5 and (ArticleSubCategory= 7 or ArticleSubCategory2= 7 or ArticleSubCategory3= 7 or ArticleSubCategory4= 7) and (ArticleSubject= 9 or ArticleSubject2= 9 or ArticleSubject3= 9 or ArticleSubject4= 9)",
                     UtilityArticleSQL.SQL_GET_ARTICLE_YEAR_MONTH_LIST(3, 5, 7, 9))
        ' Category and subcategory are zero here and are dropped, leaving only type 3 and the four
        ' subject columns after the five markers for year, month, charsetID and the two dates.
        Assert.Equal("SELECT * from tb_UCArticle where year(ArticleReleaseDate)=? and month(ArticleReleaseDate)=? and charsetID=? and ArticleEffectiveDate <= ? and ArticleExpiryDate >= ?  and ArticleType=3 and (ArticleSubject= 9 or ArticleSubject2= 9 or ArticleSubject3= 9 or ArticleSubject4= 9) ORDER BY  ArticleReleaseDate DESC",
                     UtilityArticleSQL.SQL_GET_ARTICLE_BY_YEAR_MONTH(3, 0, 0, 9))
    End Sub

    ''' <summary>
    ''' Unlike the year/month builders, these add markers, so callers bind each filter value after
    ''' the leading markers, once per marker.
    ''' </summary>
    <Fact>
    Public Sub ArticleByTypeBuildersAddAMarkerPerNonZeroFilter()
        ' With type 3 and subcategory 7, this builder adds one marker each, matching the
        ' subcategory against a single column.
        Dim sLang As String = UtilityArticleSQL.SQL_GET_ALL_LANG_ARTICLE_BY_TYPE(3, 0, 7, 0)
        Assert.StartsWith("select * from tb_UCArticle t1  where  UID=? AND charsetID=? ", sLang)
        Assert.EndsWith("and verno=t1.verno and verNo<>verNoBase))  and ArticleType=? and ArticleSubCategory=? ORDER BY  ArticleReleaseDate DESC", sLang)
        ' With category 5 and subcategory 7, this builder adds one category marker and four
        ' subcategory markers, so the subcategory value is bound four times.
        Dim sAll As String = UtilityArticleSQL.SQL_GET_ALL_ARTICLE_BY_TYPE(0, 5, 7, 0)
        Assert.StartsWith("select t1.* from tb_UCArticle t1 where t1.charsetID=? ", sAll)
        Assert.EndsWith("order by ArticleReleaseDate desc, usubid desc) and t1.ArticleCategory=? and (t1.ArticleSubCategory=? or t1.ArticleSubCategory2=? or t1.ArticleSubCategory3=? or t1.ArticleSubCategory4=?) ORDER BY t1.ArticleReleaseDate DESC, t1.product_cd", sAll)
    End Sub

    ''' <summary>
    ''' The category overload taking a string writes the list into an in (...) clause instead of
    ''' using a marker.
    ''' </summary>
    <Fact>
    Public Sub ArticleByTypeTakesOnlyWholeNumbersFromACategoryList()
        ' The list is split on commas; spaces and single quotes are dropped and only whole numbers
        ' survive, so "3, '7',x" becomes (3,7). Type 1 and subject 9 still become markers, with
        ' subject taking four.
        Assert.EndsWith("usubid desc) and t1.ArticleType=? and t1.ArticleCategory in (3,7) and (t1.ArticleSubject=? or t1.ArticleSubject2=? or t1.ArticleSubject3=? or t1.ArticleSubject4=?) ORDER BY t1.ArticleReleaseDate DESC, t1.product_cd",
                        UtilityArticleSQL.SQL_GET_ALL_ARTICLE_BY_TYPE(1, "3, '7',x", 0, 9))
        ' A list with no whole number becomes in (NULL), which matches no row, instead of dropping
        ' the filter.
        Assert.EndsWith("usubid desc) and t1.ArticleCategory in (NULL) ORDER BY t1.ArticleReleaseDate DESC, t1.product_cd", UtilityArticleSQL.SQL_GET_ALL_ARTICLE_BY_TYPE(0, "x", 0, 0))
        ' An empty list adds no category condition at all.
        Assert.EndsWith("usubid desc) ORDER BY t1.ArticleReleaseDate DESC, t1.product_cd", UtilityArticleSQL.SQL_GET_ALL_ARTICLE_BY_TYPE(0, "", 0, 0))
    End Sub

    <Fact>
    Public Sub ArticleByTypeWithACategoryListKeepsTheLatestBuildOnly()
        ' without filters, the category-list overload gives the integer overload's statement, latest-build condition included
        Assert.Equal(UtilityArticleSQL.SQL_GET_ALL_ARTICLE_BY_TYPE(0, 0, 0, 0), UtilityArticleSQL.SQL_GET_ALL_ARTICLE_BY_TYPE(0, "", 0, 0))
    End Sub

    ''' <summary>
    ''' The column name given is used both in the outer query and in its max() subquery; UID takes
    ''' the place that contentID holds in the content queries.
    ''' </summary>
    <Fact>
    Public Sub PressReleaseSqlPicksVersionsInTheColumnGiven()
        ' Eight markers, with UID, charsetID and the two times bound twice in that order.
        Assert.Equal("select * from tb_UtilityPressRelease where (UID = ? ) and (charsetID = ? ) and ( startTime <= ? ) and ( expireTime >= ? ) and (verNoBase in (select max(verNoBase) from tb_UtilityPressRelease where (UID = ? ) and (charsetID = ?) and ( startTime <= ? ) and ( expireTime >= ? )))",
                     UtilityPressReleaseSQL.SQL_GET_PRESSRELEASE_BY_CHARSETID_N_MAX_VERNO_N_TIME("verNoBase"))
        ' With no time conditions, four markers remain: UID and charsetID, then both again.
        Assert.Equal("select * from tb_UtilityPressRelease where (UID = ? ) and (charsetID = ? ) and (verNo in (select max(verNo) from tb_UtilityPressRelease where (UID = ? ) and (charsetID = ?)))",
                     UtilityPressReleaseSQL.SQL_GET_PRESSRELEASE_BY_CHARSETID_N_MAX_VERNO("verNo"))
        ' Every row of the UID and charset whose step differs from the bound value is deleted.
        Assert.Equal("delete from tb_UtilityPressRelease where (UID = ?) and (charsetID = ?) and (verNoStep != ?)",
                     UtilityPressReleaseSQL.SQL_DEL_PRESSRELEASE__BY_UID_N_CHARSETID_NX_VERNO("verNoStep"))
        ' Two markers: UID, then charsetID.
        Assert.Equal("select max(verNoBuild) from tb_UtilityPressRelease where UID = ? and charsetID = ? ", UtilityPressReleaseSQL.SQL_MAX_VERSION_NO("verNoBuild"))
        ' USubID is not a version column, so no statement is built.
        Assert.Null(UtilityPressReleaseSQL.SQL_MAX_VERSION_NO("USubID"))
    End Sub
End Class
