' Holds the SQL text for workflow tasks on content and for the comments attached to those tasks.
' Tasks are looked up by id, status, text version, or content and charset pair. Comments are
' looked up by task alone or by task, step, sender and recipient. All values bind to positional ?
' markers in the order they appear.
Namespace DB
Public Class ContentTaskSQL
	Public Shared SQL_GET_CONTENTTASK  = "select * from tb_ContentTask where taskID = ? "
	Public Shared SQL_GET_CONTENTTASK_ALL = "select * from tb_ContentTask"
	Public Shared SQL_GET_CONTENTTASK_BY_STATUS = "select * from tb_ContentTask where status = ?"
	Public Shared SQL_GET_CONTENTTASK_ALL_ORDERBY_LASTMODIFIEDTIME = "select * from tb_ContentTask order by lastModifiedTime desc"
	Public Shared SQL_GET_CONTENTTASK_BY_CONTENTTEXTID = "select * from tb_ContentTask where contentTextID = ? and contentTextType = ? "
	Public Shared SQL_GET_CONTENTTASK_BY_CONTENTID_N_CHARSETID = "select * from tb_ContentTask where contentID = ? and charsetID = ? "
	''' <summary>
	''' Twelve values bind in column order, and taskID comes from the database side. The update
	''' below binds the same twelve and then taskID last.
	''' </summary>
	Public Shared SQL_ADD_CONTENTTASK  = "insert into tb_ContentTask ( ownerID, senderID, recepientID, stepID, workflowID, contentID, charsetID, contentTextID, contentTextType, createTime, lastModifiedTime, status ) values ( ?, ?, ?, ?, ?, ?, ?, ? ,?, ?, ?, ? )"
	Public Shared SQL_UPD_CONTENTTASK  = "update tb_ContentTask set ownerID = ? , senderID = ? , recepientID = ? , stepID = ? , workflowID = ? , contentID = ? , charsetID = ? , contentTextID = ? , contentTextType = ? , createTime = ? , lastModifiedTime = ? , status = ? where taskID = ? "
	Public Shared SQL_DEL_CONTENTTASK  = "delete from tb_ContentTask where taskID = ? "
	Public Shared SQL_MAX_CONTENTTASK  = "select max(taskID) from tb_ContentTask"
	Public Shared SQL_GET_CONTENTTASK_INDIVIDUAL = "select * from tb_ContentTask where approverID = ?"
	Public Shared SQL_GET_CONTENTTASK_OTHER = "select * from tb_ContentTask where stepID = ?"
	''' <summary>
	''' For each contentID and charsetID pair among tasks with a nonzero contentTextID, finds the
	''' latest lastModifiedTime and keeps it only if it is before the bound cutoff. It then returns
	''' the highest-taskID task at that time. Example: tasks 10 at 09:00 and 11 at 11:00 for one
	''' pair give task 11 with a 12:00 cutoff. With a 10:00 cutoff they give nothing, since the
	''' older task is not used as a fallback.
	''' </summary>
	Public Shared SQL_GET_CONTENTID_BY_LASTMODIFIEDTIME  = "SELECT * FROM tb_ContentTask WHERE taskID IN ( SELECT MAX(tb_ContentTask.taskID) FROM tb_ContentTask, (SELECT contentID, charsetID, MAX(lastModifiedTime) AS maxLastModifiedTime FROM tb_ContentTask WHERE contentTextID <> 0 GROUP BY contentID, charsetID) AS tb_Temp WHERE tb_ContentTask.contentID = tb_Temp.contentID AND tb_ContentTask.charsetID = tb_Temp.charsetID AND tb_ContentTask.lastModifiedTime = tb_Temp.maxLastModifiedTime AND (tb_ContentTask.lastModifiedTime < ?) GROUP BY tb_ContentTask.contentID, tb_ContentTask.charsetID, tb_Temp.maxLastModifiedTime )"

	' SQL to update all the tasks of a content to a particular status
	Public Shared SQL_UPD_CONTENTTASK_GHOST = "update tb_ContentTask set status = ?, lastModifiedTime = ? where contentID = ? and charsetID = ? and status <> ?"
End Class
Public Class ContentTaskCommentSQL
	Public Shared SQL_GET_COMMENT  = "select * from tb_ContentTaskComment where commentID = ? "
	Public Shared SQL_GET_TASK_COMMENT  = "select * from tb_ContentTaskComment where TaskID = ? and StepID= ? and senderID= ? and recepientID= ?"
	Public Shared SQL_GET_TASK_ALL_COMMENT  = "select * from tb_ContentTaskComment where TaskID = ? "
	''' <summary>
	''' Seven values bind in column order, and commentID comes from the database side.
	''' </summary>
	Public Shared SQL_ADD_COMMENT  = "insert into tb_ContentTaskComment (taskID, stepID, senderID, recepientID, createTime, comment, actionTaken) values ( ? , ? , ? , ? , ? , ? , ? )"
	Public Shared SQL_UPD_COMMENT  = "update tb_ContentTaskComment set taskID = ? , stepID = ? , senderID = ? , recepientID = ? , createTime = ? , comment = ? , actionTaken = ? where commentID = ? "
	Public Shared SQL_DEL_COMMENT  = "delete from tb_ContentTaskComment where commentID = ? "
	Public Shared SQL_MAX_COMMENT  = "select max(commentID) from tb_ContentTaskComment"
End Class
End Namespace
