' Holds the SQL for comments attached to utility tasks, keyed by commentID, with positional ?
' markers bound in the order they appear.
Namespace DB
Public Class UtilityTaskCommentSQL

    Public Shared SQL_GET_COMMENT = "select * from tb_UtilityTaskComment where commentID = ? "
    ''' <summary>
    ''' Matches on task, step, sender and recipient together: four markers in that order.
    ''' </summary>
    Public Shared SQL_GET_TASK_COMMENT = "select * from tb_UtilityTaskComment where TaskID = ? and StepID= ? and senderID= ? and recepientID= ?"
    Public Shared SQL_GET_TASK_ALL_COMMENT = "select * from tb_UtilityTaskComment where TaskID = ? "
    Public Shared SQL_ADD_COMMENT = "insert into tb_UtilityTaskComment (taskID, stepID, senderID, recepientID, createTime, comment, actionTaken) values ( ? , ? , ? , ? , ? , ? , ? )"
    ''' <summary>
    ''' Takes seven values in the same order as the insert, then commentID.
    ''' </summary>
    Public Shared SQL_UPD_COMMENT = "update tb_UtilityTaskComment set taskID = ? , stepID = ? , senderID = ? , recepientID = ? , createTime = ? , comment = ? , actionTaken = ? where commentID = ? "
    Public Shared SQL_DEL_COMMENT = "delete from tb_UtilityTaskComment where commentID = ? "
    Public Shared SQL_MAX_COMMENT = "select max(commentID) from tb_UtilityTaskComment"

End Class
End Namespace
