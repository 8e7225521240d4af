' Builds SQL for content text versions kept in three tables that share the same columns. The table
' and, where needed, the version column are arguments, so one query shape serves the current,
' build and history tables. Most reads pick, per contentID and charsetID, the row with the largest
' value of a chosen version column, often limited to rows live at a given time. The lite variants
' select only the scheduling and version columns and leave out the text bodies. Several queries
' need the same positional values bound more than once.
Namespace DB
Public Class ContentTextSQL
	Public Shared SQL_QUERY_CONTENTTEXTCURRENT_REMAIN_VER As String = "select val from tb_common where name='tb_contenttextcurrent_remain_ver'"
	Public Shared Function SQL_GET_CONTENTTEXT(sInTable as String) As String
		Return "select * from " & sInTable & " where contentTextID = ? "
	End Function
	Public Shared Function SQL_GET_CONTENTTEXT_BY_CONTENTID(sInTable as String) As String
		Return "select * from " & sInTable & " where contentID = ? "
	End Function
	Public Shared Function SQL_GET_CONTENTTEXTID_BY_CONTENTID_N_CHARSETID(sInTable as String) As String
		Return "select contentTextID from " & sInTable & " where contentID = ? and charsetID = ? "
	End Function

	''' <summary>
	''' The subquery is not tied to the outer row by alias, so contentID and charsetID must be bound
	''' twice, four values in all. With versions 1, 2 and 3 for a pair it returns the version 3 row,
	''' and every row if several share that maximum.
	''' </summary>
	Public Shared Function SQL_GET_CONTENTTEXT_BY_CHARSETID_N_MAX_VERNO(sInTable as String, sVerField as String) As String
		Dim sSQL As String
		sSQL = "select * from " &  sInTable & " where (contentID = ? ) and (charsetID = ? ) and (" & _
				sVerField & " in (select max(" & sVerField & ") from " & _
								sInTable & " where (contentID = ? ) and (charsetID = ?)))"
		Return sSQL
	End Function
	''' <summary>
	''' Maps a text table and a version column to one of twelve stored procedure names, three tables
	''' by four columns. Each name ends in the table kind and the column in lower case.
	''' </summary>
	Public Shared Function SP_GET_CONTENTTEXT_BY_CHARSETID_N_MAX_VERNO_N_TIME(sInTable as String, sVerField as String) As String
		Dim sSPName As String
		Select Case sInTable
			Case "tb_ContentTextCurrent"
				Select Case sVerField
					Case "verNo"
						sSPName = "sp_get_contenttext_by_charsetid_n_max_verno_n_time_current_verno"
					Case "verNoBase"
						sSPName = "sp_get_contenttext_by_charsetid_n_max_verno_n_time_current_vernobase"
					Case "verNoBuild"
						sSPName = "sp_get_contenttext_by_charsetid_n_max_verno_n_time_current_vernobuild"
					Case "verNoStep"
						sSPName = "sp_get_contenttext_by_charsetid_n_max_verno_n_time_current_vernostep"
				End Select
			Case "tb_ContentTextBuild"
				Select Case sVerField
					Case "verNo"
						sSPName = "sp_get_contenttext_by_charsetid_n_max_verno_n_time_build_verno"
					Case "verNoBase"
						sSPName = "sp_get_contenttext_by_charsetid_n_max_verno_n_time_build_vernobase"
					Case "verNoBuild"
						sSPName = "sp_get_contenttext_by_charsetid_n_max_verno_n_time_build_vernobuild"
					Case "verNoStep"
						sSPName = "sp_get_contenttext_by_charsetid_n_max_verno_n_time_build_vernostep"
				End Select
			Case "tb_ContentTextHistory"
				Select Case sVerField
					Case "verNo"
						sSPName = "sp_get_contenttext_by_charsetid_n_max_verno_n_time_history_verno"
					Case "verNoBase"
						sSPName = "sp_get_contenttext_by_charsetid_n_max_verno_n_time_history_vernobase"
					Case "verNoBuild"
						sSPName = "sp_get_contenttext_by_charsetid_n_max_verno_n_time_history_vernobuild"
					Case "verNoStep"
						sSPName = "sp_get_contenttext_by_charsetid_n_max_verno_n_time_history_vernostep"
				End Select
		End Select
		return sSPName
	End Function
	''' <summary>
	''' Binds eight values: contentID, charsetID and the time twice, then the same four again for
	''' the subquery. Here a row whose expireTime equals the given time still counts as live because
	''' the test is &gt;=, while the GROUPBY queries below use &gt; and drop it.
	''' </summary>
	Public Shared Function SQL_GET_CONTENTTEXTLITE_BY_CHARSETID_N_MAX_VERNO_N_TIME(sInTable as String, sVerField as String) As String
		Dim sSQL As String
		sSQL = "select contentTextID, contentID, charsetID, createTime, startTime, expireTime, verNo, verNoBase, verNoBuild, verNoStep, isTextOnly, revisionTime, reviewTime from " &  sInTable & " where (contentID = ? ) and (charsetID = ? )and " & _
				"( startTime <= ? ) and ( expireTime >= ? ) and (" & _
				sVerField & " in (select max(" & sVerField & ") from " & _
								sInTable & " where (contentID = ? ) and (charsetID = ?) and ( startTime <= ? ) and ( expireTime >= ? )))"
		Return sSQL
	End Function
	''' <summary>
	''' Same filter and binding as the lite form above, but returns every column, bodies included.
	''' </summary>
	Public Shared Function SQL_GET_CONTENTTEXT_BY_CHARSETID_N_MAX_VERNO_N_TIME(sInTable as String, sVerField as String) As String
		Dim sSQL As String
		sSQL = "select * from " &  sInTable & " where (contentID = ? ) and (charsetID = ? )and " & _
				"( startTime <= ? ) and ( expireTime >= ? ) and (" & _
				sVerField & " in (select max(" & sVerField & ") from " & _
								sInTable & " where (contentID = ? ) and (charsetID = ?) and ( startTime <= ? ) and ( expireTime >= ? )))"
		Return sSQL
	End Function
	''' <summary>
	''' Finds the next scheduled version after a given time, ignoring rows whose sZeroVerField is
	''' not 0. The innermost query takes the earliest startTime after the time, and the middle one
	''' takes the largest sMaxVerField at that startTime. Bind contentID and charsetID three times,
	''' then the time, seven values in all. Example: with verNo 4 and 5 starting at 10:00 and verNo
	''' 6 at 12:00, a time of 9:00 yields the verNo 5 row.
	''' </summary>
	Public Shared Function SQL_GET_CONTENTTEXT_BY_CHARSETID_N_MAX_VERNO_N_COMING(sInTable as String, sMaxVerField as String, sZeroVerField as String) As String
		Dim sSQL As String
		sSQL = "select * from " &  sInTable & " where (contentID = ? ) and (charsetID = ? ) and (" & _
										sZeroVerField & " = 0) and (" & _
										sMaxVerField & " in (select max(" & sMaxVerField & ") from " & _
										sInTable & " where (contentID = ? ) and (charsetID = ?) and (" & _
										sZeroVerField & " = 0) and ( startTime in ( select min(startTime) from " & _
										sInTable & " where (contentID = ? ) and (charsetID = ? ) and ( startTime > ? ) and (" & _
										sZeroVerField & " = 0)))))"
		Return sSQL
	End Function
	''' <summary>
	''' Returns contentID, pageName and verNoBuild of the newest live version per content for one
	''' charset, limited to content on sitemap nodes no deeper than the bound level. Bind charsetID,
	''' the time four times, then the level.
	''' </summary>
	Public Shared Function SQL_GET_PAGENAME_BY_CHARSETID_N_MAX_VERNO_N_TIME_N_MAX_NODELEVEL_GROUPBY_CONTENTID(sInTable as String, sVerField as String) As String
		Dim sSQL As String
		sSQL = "select t1.contentID, t1.pageName, t1.verNoBuild from " & sInTable & " as t1 where " & _
				"( t1.charsetID = ? ) and ( t1.startTime <= ? ) and ( t1.expireTime > ? ) and (" & _
				sVerField & " in (select max(" & sVerField & ") from " & sInTable & _
						" as t2, tb_content as tc, tb_SiteMapNode as tsmn where " & _
						"( t1.contentID = t2.contentID ) and ( t1.charsetID = t2.charsetID ) and " & _
						"( t2.startTime <= ? ) and ( t2.expireTime > ? ) and " & _
						"( t2.contentid = tc.contentID ) and ( tc.nodeID = tsmn.nodeID ) and " & _
						"( tsmn.nodeLevel <= ? ) ))"
		Return sSQL
	End Function

	''' <summary>
	''' The level limits bind maximum first and minimum second, following the two nodeLevel tests.
	''' For example, binding 1 then 3 asks for nodeLevel &lt;= 1 and &gt;= 3, which matches nothing.
	''' </summary>
	Public Shared Function SQL_GET_PAGENAME_BY_CHARSETID_N_MAX_VERNO_N_TIME_N_MIN_NODELEVEL_N_MAX_NODELEVEL_GROUPBY_CONTENTID(sInTable as String, sVerField as String) As String
		Dim sSQL As String
		sSQL = "select t1.contentID, t1.pageName, t1.verNoBuild from " & sInTable & " as t1 where " & _
				"( t1.charsetID = ? ) and ( t1.startTime <= ? ) and ( t1.expireTime > ? ) and (" & _
				sVerField & " in (select max(" & sVerField & ") from " & sInTable & _
						" as t2, tb_content as tc, tb_SiteMapNode as tsmn where " & _
						"( t1.contentID = t2.contentID ) and ( t1.charsetID = t2.charsetID ) and " & _
						"( t2.startTime <= ? ) and ( t2.expireTime > ? ) and " & _
						"( t2.contentid = tc.contentID ) and ( tc.nodeID = tsmn.nodeID ) and " & _
						"( tsmn.nodeLevel <= ? ) and ( tsmn.nodeLevel >= ? ) ))"
		Return sSQL
	End Function
	''' <summary>
	''' With no level test, the joins still leave out content not attached to a sitemap node. Bind
	''' charsetID, then the time four times.
	''' </summary>
	Public Shared Function SQL_GET_PAGENAME_BY_CHARSETID_N_MAX_VERNO_N_TIME_GROUPBY_CONTENTID(sInTable as String, sVerField as String) As String
		Dim sSQL As String
		sSQL = "select t1.contentID, t1.pageName, t1.verNoBuild from " & sInTable & " as t1 where " & _
				"( t1.charsetID = ? ) and ( t1.startTime <= ? ) and ( t1.expireTime > ? ) and (" & _
				sVerField & " in (select max(" & sVerField & ") from " & sInTable & _
						" as t2, tb_content as tc, tb_SiteMapNode as tsmn where " & _
						"( t1.contentID = t2.contentID ) and ( t1.charsetID = t2.charsetID ) and " & _
						"( t2.startTime <= ? ) and ( t2.expireTime > ? ) and " & _
						"( t2.contentid = tc.contentID ) and ( tc.nodeID = tsmn.nodeID ) ))"

		Return sSQL
	End Function
	''' <summary>
	''' Unlike the page-name queries, this one does not join the sitemap tables, so content without
	''' a node is included.
	''' </summary>
	Public Shared Function SQL_GET_CONTENTTEXTLITE_BY_CHARSETID_N_MAX_VERNO_N_TIME_GROUPBY_CONTENTID(sInTable as String, sVerField as String) As String
		Dim sSQL As String
		sSQL = "select contentTextID, contentID, charsetID, createTime, startTime, expireTime, verNo, verNoBase, verNoBuild, verNoStep, isTextOnly, revisionTime, reviewTime from " &  sInTable & " as t1 where "  & _
				"( t1.charsetID = ? ) and ( t1.startTime <= ? ) and ( t1.expireTime > ? ) and (" & _
				sVerField & " in (select max(" & sVerField & ") from " & sInTable & _
					" as t2 where ( t1.contentID = t2.contentID ) and ( t1.charsetID = t2.charsetID ) and "  & _
					"( t2.startTime <= ? ) and ( t2.expireTime > ? )))"
		Return sSQL
	End Function
	''' <summary>
	''' The window is half-open, start &lt;= startTime &lt; end, and the maximum version is taken
	''' only among rows starting inside it. Bind start, end, start, end; results come newest
	''' startTime first.
	''' </summary>
	Public Shared Function SQL_GET_CONTENTTEXT_BY_STARTTIME_WITHIN_PERIOD_GROUPBY_CONTENTID(sInTable as String, sVerField as String) As String
		Dim sSQL As String
		sSQL = "select t1.* from " &  sInTable & " as t1 where "  & _
				"( t1.startTime >= ? ) and ( t1.startTime < ? ) and (" & _
				sVerField & " in (select max(" & sVerField & ") from " & sInTable & _
					" as t2 where ( t1.contentID = t2.contentID ) and ( t1.charsetID = t2.charsetID ) and "  & _
					"( t2.startTime >= ? ) and ( t2.startTime < ? ) ) )  order by t1.startTime desc "
		Return sSQL
	End Function
	''' <summary>
	''' Same as the start-time query, but the window and the ordering apply to expireTime.
	''' </summary>
	Public Shared Function SQL_GET_CONTENTTEXT_BY_EXPIRETIME_WITHIN_PERIOD_GROUPBY_CONTENTID(sInTable as String, sVerField as String) As String
		Dim sSQL As String
		sSQL = "select t1.* from " &  sInTable & " as t1 where "  & _
				"( t1.expireTime >= ? ) and ( t1.expireTime < ? ) and (" & _
				sVerField & " in (select max(" & sVerField & ") from " & sInTable & _
					" as t2 where ( t1.contentID = t2.contentID ) and ( t1.charsetID = t2.charsetID ) and "  & _
					"( t2.expireTime >= ? ) and ( t2.expireTime < ? ) ) )  order by t1.expireTime desc "
		Return sSQL
	End Function
	''' <summary>
	''' Matches across all charsets of the content. Binds contentID, then the time.
	''' </summary>
	Public Shared Function SQL_GET_CONTENTTEXT_BY_CONTENTID_N_EXPIRETIME(sInTable as String)
		Return "select * from " & sInTable & " where (contentID = ? ) and ( expireTime < ? )"
	End Function

	''' <summary>
	''' Returns every version except those whose sVerField equals the bound value. Binds contentID,
	''' charsetID, then that value.
	''' </summary>
	Public Shared Function SQL_GET_CONTENTTEXT_BY_CHARSETID_N_VERNO(sInTable as String, sVerField as String) As String
		Dim sSQL As String
		sSQL = "select * from " &  sInTable & " where (contentID = ?) and (charsetID = ?) and" & _
				" (" & sVerField & " != ?)"
		Return sSQL
	End Function

	Public Shared Function SQL_GET_CONTENTTEXTLITE_BY_CHARSETID_N_VERNO(sInTable as String, sVerField as String) As String
		Dim sSQL As String
		sSQL = "select contentTextID, contentID, charsetID, createTime, startTime, expireTime, verNo, verNoBase, verNoBuild, verNoStep, isTextOnly, revisionTime, reviewTime from " &  sInTable & " where (contentID = ?) and (charsetID = ?) and" & _
				" (" & sVerField & " != ?)"
		Return sSQL
	End Function
	''' <summary>
	''' Uses the same filter as SQL_GET_CONTENTTEXT_BY_CHARSETID_N_VERNO, so with equal arguments it
	''' removes exactly the rows that query returns.
	''' </summary>
	Public Shared Function SQL_DEL_CONTENTTEXT_BY_CHARSETID_N_VERNO(sInTable as String, sVerField as String) As String
		Dim sSQL As String
		sSQL = "delete from " &  sInTable & " where (contentID = ?) and (charsetID = ?) and" & _
				" (" & sVerField & " != ?)"
		Return sSQL
	End Function
	''' <summary>
	''' Twenty-one values bind in the listed column order. contentTextID is not listed, so its value
	''' comes from the database side.
	''' </summary>
	Public Shared Function SQL_ADD_CONTENTTEXT(sInTable as String) As String
		Return "insert into " & sInTable & _
			" (contentID, charsetID, createTime, startTime, expireTime, metaDataSectionKeywords, metaDataSectionDesc, metaDataKeywords, metaDataDesc, pageName, title, body, tBody, verNo, verNoBase, verNoBuild, verNoStep, isTextOnly, revisionTime, reviewTime, isEncrypt) values " & _
			" ( ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ? , ?, ?)"
	End Function
	''' <summary>
	''' Keeps only the newest tMaxVer version numbers of one content and charset in the current
	''' table. The integers are written into the text, so nothing is bound. Example: contentID 7,
	''' charsetID 1, tMaxVer 3 and a top verNo of 10 delete rows with verNo &lt;= 7, leaving 8, 9
	''' and 10. A tMaxVer of 0 deletes every row of the pair.
	''' </summary>
	Public Shared Function SQL_DEL_EXCESS_VER_CONTENTTEXTCURRENT(tContentID as Integer, tCharsetID as Integer, tMaxVer as Integer) As String
	    dim sSQL as String
	    sSQL = "delete from tb_ContentTextCurrent where charsetID=" & tCharsetID & " and contentID=" & tContentID & _
			" and contentTextID in (select contentTextID from tb_ContentTextCurrent where charsetID=" & tCharsetID & _
			" and contentID=" & tContentID & " and verNo<=(select max(verNo)-" & tMaxVer & _
			" from tb_ContentTextCurrent where charsetID=" & tCharsetID & " and contentID=" & tContentID & "))"
	    Return sSQL
	End Function
	Public Shared Function SQL_DEL_CONTENTTEXT(sInTable as String) As String
		Return "delete from " & sInTable & " where contentTextID = ? "
	End Function
	''' <summary>
	''' Twenty fields bind in listed order with contentTextID last, and createTime is never changed.
	''' </summary>
	Public Shared Function SQL_UPD_CONTENTTEXT(sInTable as String) As String
		Return "update " & sInTable & " set contentID = ? , charsetID = ? , startTime = ? , expireTime = ? , metaDataSectionKeywords = ? , metaDataSectionDesc = ? , metaDataKeywords = ? , metaDataDesc = ? , pageName = ? , title = ? , body = ? , tBody = ? , verNo = ? , verNoBase = ? , verNoBuild = ? , verNoStep = ? , isTextOnly = ? , revisionTime = ? , reviewTime = ? , isEncrypt = ? where contentTextID = ? "
	End Function
	Public Shared Function SQL_MAX_CONTENTTEXT(sInTable as String) As String
		Return "select max(contentTextID) from " & sInTable
	End Function
	''' <summary>
	''' Only the four version column names are spliced into the query.
	''' </summary>
	Public Shared Function SQL_MAX_VERSION_NO(sInTable as String, sVerField as String) As String
		If sVerField = "verNo" or sVerField = "verNoBase" or sVerField = "verNoBuild" or sVerField = "verNoStep" Then
		    Return "select max(" & sVerField & ") from " & sInTable & " where contentID = ? and charsetID = ? "
		End If
	End Function
	''' <summary>
	''' This lite column list stops at isTextOnly and has no revisionTime or reviewTime, unlike the
	''' other lite queries.
	''' </summary>
	Public Shared Function SQL_GET_CONTENTTEXTLITE(sInTable as String) As String
		Return "select contentTextID, contentID, charsetID, createTime, startTime, expireTime, verNo, verNoBase, verNoBuild, verNoStep, isTextOnly from " & sInTable & " where contentTextID = ? "
	End Function
End Class

End Namespace
