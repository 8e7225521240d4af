' Holds the SQL text for content records, their per-charset workflow and template links, and
' searches over content text versions. Values bind to positional ? markers, so callers must supply
' them in the order each string shows them. The three functions splice a table name and a version
' column into one query shape. This lets the same search run against any of the text tables named
' by the TB_ constants.
Namespace DB
Public Class ContentSQL
	Public Shared SQL_GET_CONTENT  = "select * from tb_Content where contentID = ? "
	Public Shared SP_GET_CONTENT  = "sp_get_content"
	Public Shared SQL_GET_CONTENT_BY_NODE = "select * from tb_Content where nodeID = ? "
	''' <summary>
	''' Ten values bind in column order. contentID is not listed, so its value comes from the
	''' database side, and createTime is written only here because the update leaves it alone.
	''' </summary>
	Public Shared SQL_ADD_CONTENT  = "insert into tb_Content (contentDesc, contentURL, isUseGlobalTitle, createTime, nodeID, contentType, sectionDefault, showInSitemap, memberTypeID, isEncrypt) values ( ? , ? , ? , ? , ? , ? , ? , ? , ?, ?)"
	''' <summary>
	''' Binds the nine fields first and contentID last.
	''' </summary>
	Public Shared SQL_UPD_CONTENT  = "update tb_Content set contentDesc = ? , contentURL = ? , isUseGlobalTitle = ? , nodeID = ? , contentType = ? , sectionDefault = ? , showInSitemap = ? , memberTypeID = ? , isEncrypt = ? where contentID = ? "
	''' <summary>
	''' Returns NULL when tb_Content has no rows.
	''' </summary>
	Public Shared SQL_MAX_CONTENT  = "select max(contentID) from tb_Content"
	Public Shared SQL_DEL_CONTENT  = "delete from tb_Content where contentID = ? "
	Public Shared SQL_SET_NODEID  = "update tb_Content set nodeID = ? where contentID = ? "
	''' <summary>
	''' Links are keyed by contentID and charsetID, so one content can have a different workflow or
	''' template per charset. The update forms bind the new value first, then contentID and
	''' charsetID.
	''' </summary>
	Public Shared SQL_GET_WORKFLOWID  = "select workflowID from tb_WorkflowContent where contentID = ? and charsetID = ? "
	Public Shared SQL_ADD_WORKFLOWID  = "insert into tb_WorkflowContent (workflowID, contentID, charsetID) values ( ?, ?, ? )"
	Public Shared SQL_UPD_WORKFLOWID  = "update tb_WorkflowContent set workflowID = ? where contentID = ? and charsetID = ? "
	Public Shared SQL_DEL_WORKFLOWID  = "delete from tb_WorkflowContent where contentID = ? and charsetID = ? "
	Public Shared SQL_GET_TEMPLATEID  = "select templateID from tb_TemplateContent where contentID = ? and charsetID = ? "
	Public Shared SQL_ADD_TEMPLATEID  = "insert into tb_TemplateContent (templateID, contentID, charsetID) values ( ?, ?, ? )"
	Public Shared SQL_UPD_TEMPLATEID  = "update tb_TemplateContent set templateID = ? where contentID = ? and charsetID = ? "
	Public Shared SQL_DEL_TEMPLATEID  = "delete from tb_TemplateContent where contentID = ? and charsetID = ? "
	Public Shared SQL_GET_CONTENT_BY_TEMPLATEID_N_CHARSETID  = "SELECT c.* FROM tb_Content AS c, tb_TemplateContent AS tc WHERE c.contentID = tc.contentID AND tc.templateID = ? AND tc.charsetID = ?"

	''' <summary>
	''' These are the table names meant for the sInTable argument of the builder functions.
	''' </summary>
	Public Shared TB_CONTENTTEXTCURRENT = "tb_ContentTextCurrent"
	Public Shared TB_CONTENTTEXTBUILD = "tb_ContentTextBuild"
	Public Shared TB_CONTENTTEXTHISTORY = "tb_ContentTextHistory"

	''' <summary>
	''' A row counts as current only when verNoBuild and verNoStep are both 0, and distinct returns
	''' each contentID and charsetID pair once however many versions match.
	''' </summary>
	Public Shared SQL_SEARCH_CONTENTTEXT_BY_NODEID = "select distinct ct.contentid, ct.charsetid from tb_ContentTextCurrent ct, tb_Content c where ct.contentID = c.contentID and ct.VerNoBuild = 0 and ct.VerNoStep = 0 and c.nodeid = ?"

	''' <summary>
	''' The caller supplies the LIKE pattern, and content at node 0 is left out.
	''' </summary>
	Public Shared SQL_SEARCH_CONTENTTEXT = "select distinct ct.contentid, ct.charsetid from tb_ContentTextCurrent ct, tb_Content c where ct.contentID = c.contentID and ct.pagename LIKE ? and ct.VerNoBuild = 0 and ct.VerNoStep = 0  and c.nodeid <> 0"

	' Query to return all the current content texts which revision time has passed and
	' review time has passed.
	Public Shared SQL_GET_OUTDATED_CONTENT = "select nodeid,t1.contentid,t1.charsetid,title,revisiontime,reviewtime,tb_workflowcontent.workflowid,workflowname " & _
		 "from tb_contenttextcurrent t1 " & _
		 "inner join tb_content on t1.contentid=tb_content.contentid " & _
		 "inner join tb_workflowcontent on tb_workflowcontent.contentid=t1.contentid and tb_workflowcontent.charsetid=t1.charsetid " & _
		 "inner join tb_workflow on tb_workflowcontent.workflowid=tb_workflow.workflowid " & _
		 "where (revisiontime<? and reviewtime<?) and (verNo in (Select Max(verNo) from tb_contenttextcurrent t2 where t2.contentid = t1.contentid and t2.charsetID = t1.charsetid)) AND (VerNoBuild=0 and verNoStep=0)"
	Public Shared SQL_GET_CONTENT_COUNT_BY_MEMBERTYPEID = "SELECT COUNT(*) FROM tb_Content WHERE memberTypeID = ?"

	''' <summary>
	''' For each contentID and charsetID, returns the row with the highest sVerField among rows
	''' whose content sits on a sitemap node matching the LIKE pattern. Only rows live at the bound
	''' time count, meaning startTime &lt;= time &lt; expireTime. Bind the time four times, then the
	''' node pattern.
	''' </summary>
	Public Shared Function SQL_GET_CONTENTTEXT_BY_MAX_VERNO_N_TIME_N_NODEID_GROUPBY_CONTENTID(sInTable as String, sVerField as String) As String
		Dim sSQL As String
		sSQL = "select * from " &  sInTable & " as t1 where " &  _
				"( t1.startTime <= ? ) and ( t1.expireTime > ? ) and (" & _
				sVerField & " in (select max(" & sVerField & ") from " & sInTable & _
						" as t2, tb_content as tc, tb_SiteMapNode as tsmn where " & _
						"( t1.contentID = t2.contentID ) and ( t1.charsetID = t2.charsetID ) and " & _
						"( t2.startTime <= ? ) and ( t2.expireTime > ? ) and " & _
						"( t2.contentid = tc.contentID ) and ( tc.nodeID = tsmn.nodeID ) and " & _
						"( tsmn.nodeID like ? ) ))"
		Return sSQL
	End Function
	Public Shared Function SQL_GET_CONTENTTEXT_BY_MAX_VERNO_N_TIME_N_PAGENAME_GROUPBY_CONTENTID(sInTable as String, sVerField as String) As String
		' InTable must be CurrentText/BuildText/HistoryText
		Dim sSQL As String
		' pageName is tested outside the subquery, so the newest live version is picked first. If
		' its name does not match, the pair is dropped even when an older version matched. Bind
		' the time four times, then the page pattern.
		sSQL = "select * from " &  sInTable & " as t1 where " & _
				"( t1.startTime <= ? ) and ( t1.expireTime > ? ) and (" & _
				sVerField & " in (select max(" & sVerField & ") from " & sInTable & _
						" as t2, tb_content as tc, tb_SiteMapNode as tsmn where " & _
						"( t1.contentID = t2.contentID ) and ( t1.charsetID = t2.charsetID ) and " & _
						"( t2.startTime <= ? ) and ( t2.expireTime > ? ) and " & _
						"( t2.contentid = tc.contentID ) and ( tc.nodeID = tsmn.nodeID ) )) and " & _
						"( t1.pageName like ? )"
		Return sSQL
	End Function

	Public Shared Function SQL_GET_CONTENTTEXT_BY_MAX_VERNO_N_TIME_N_NODEID_N_PAGENAME_GROUPBY_CONTENTID(sInTable as String, sVerField as String) As String
		' InTable must be CurrentText/BuildText/HistoryText
		Dim sSQL As String
		' Bind the time four times, then the node pattern, then the page pattern, six values in
		' all.
		sSQL = "select * from " &  sInTable & " as t1 where " &  _
				"( t1.startTime <= ? ) and ( t1.expireTime > ? ) and (" & _
				sVerField & " in (select max(" & sVerField & ") from " & sInTable & _
						" as t2, tb_content as tc, tb_SiteMapNode as tsmn where " & _
						"( t1.contentID = t2.contentID ) and ( t1.charsetID = t2.charsetID ) and " & _
						"( t2.startTime <= ? ) and ( t2.expireTime > ? ) and " & _
						"( t2.contentid = tc.contentID ) and ( tc.nodeID = tsmn.nodeID ) and " & _
						"( tsmn.nodeID like ? ) )) and " & _
						"( t1.pageName like ? )"

		Return sSQL
	End Function

End Class
End Namespace
