' Holds the SQL for workflows and their ordered steps, the owners assigned to each step, and the
' checks on active tasks that reference a workflow or step. Statements use positional ? markers
' for ODBC, so parameters bind in the order the markers appear. The workflow and step inserts
' return the new identity from the same batch, as WID and sID.
Imports System.Data.odbc
Imports Setting


Namespace DB

    Public Class WorkflowStepSQL


        Public Shared SQL_GET_ALL_WFStep As String = "SELECT * FROM tb_workflowStep "
        Public Shared SQL_GET_WFStep As String = "SELECT * FROM tb_workflowStep where StepID= ?"
        ''' <summary>
        ''' Returns the steps of one workflow in ordernumber order.
        ''' </summary>
        Public Shared SQL_GET_ALL_WORKFLOW_STEP As String = "SELECT * FROM tb_workflowStep where WorkflowID= ? order by ordernumber"

        Public Shared SQL_UPDATE_ORDER_WFStep As String = "UPDATE tb_workflowStep SET ordernumber=? where stepID=?"
        Public Shared SQL_UPDATE_NAME_WFStep As String = "UPDATE tb_workflowStep SET stepName=? where stepID=?"
        Public Shared SQL_UPDATE_WFStep As String = "UPDATE tb_workflowStep SET workflowid=?, orderNumber=?, stepName=?, acceptStep=?, rejectStep=? where stepID=?"

        Public Shared SQL_ADD_WFStep As String = "insert into tb_workflowStep(workflowID,  orderNumber, stepName, acceptStep,rejectStep)values(?,?,?,?,?)SELECT @@IDENTITY AS 'sID' "
        ''' <summary>
        ''' Owner rows link a step to a user and a user group.
        ''' </summary>
        Public Shared SQL_ADD_WFSOwner As String = "insert into tb_workflowStepOwner( stepID, userID, userGroupID)values(?,?,?)"

        Public Shared SQL_GET_WFSOwner As String = "select * from tb_workflowStepOwner where stepID=?"
        Public Shared SQL_DELETE_WFSOwner As String = "delete from tb_workflowStepOwner where stepID=?"

        Public Shared SQL_DELETE_WFStep As String = "delete from tb_workflowStep where stepID= ?"
        Public Shared SQL_DELETE_ALL_Step As String = "delete from tb_workflowStep where workflowID= ?"

        ''' <summary>
        ''' Returns full rows, not a COUNT, so the step count is the number of rows read.
        ''' </summary>
        Public Shared SQL_WFSTep_Count As String = "select * from tb_workflowstep where workflowID=? "

        ''' <summary>
        ''' Five markers: workflowID, stepID, then the same user ID three times to match sender,
        ''' recipient or owner. Only tasks with status 'A' count.
        ''' </summary>
        Public Shared SQL_GET_WFSContentTaskUser As String = "select * from tb_contentTask where status='A' and workflowid = ? and stepid=? and (senderid=? or recepientid=? or ownerid=?)"
        Public Shared SQL_GET_WFSUtilityTaskUser As String = "select * from tb_UtilityTask where status='A' and workflowid = ? and stepid=? and (senderid=? or recepientid=? or ownerid=?)"

        ' get all task assigned to users that belong to the usergroup
        Public Shared SQL_GET_AllContentTaskUser As String = "select ownerid, senderid, recepientid from tb_contentTask  where (status='A' and workflowid = ? and stepid=?) "
        Public Shared SQL_GET_AllUtilityTaskUser As String = "select ownerid, senderid,recepientid from tb_UtilityTask  where  (status='A' and workflowid = ? and stepid=?) "

    End Class

    Public Class WorkflowSQL

        Public Shared SQL_GET_ALL_WORKFLOW As String = "SELECT * FROM tb_workflow order by workflowID"
        Public Shared SQL_GET_WORKFLOW As String = "SELECT * FROM tb_workflow where workflowid= ?"
        Public Shared SQL_UPDATE_WORKFLOW As String = "UPDATE tb_workflow SET workflowname=?   where workflowid=?"
        ''' <summary>
        ''' The new workflowID comes back as column WID.
        ''' </summary>
        Public Shared SQL_ADD_WORKFLOW As String = "insert into tb_workflow (workflowname) values (?)SELECT @@IDENTITY AS 'WID' "
        Public Shared SQL_DELETE_WORKFLOW As String = "delete from tb_workflow where workflowid= ?"
        ' checking is the workflow has been used by articles
        Public Shared SQL_CHECK_STATUS As String = "select WorkflowID, status from tb_ContentTask  where (tb_ContentTask.WorkflowID = ? and tb_ContentTask.status = ?)  union all select WorkflowID, status from tb_UtilityTask where (tb_UtilityTask.WorkflowID = ? and tb_UtilityTask.status = ? ) "
        ''' <summary>
        ''' Returns one count under the alias contentworkflow; the utility version below uses
        ''' utilityworkflow.
        ''' </summary>
        Public Shared SQL_CHECK_STATUS_CONTENT As String = "SELECT COUNT(workflowID) AS contentworkflow FROM tb_ContentTask where (workflowID = ?) AND (status = ?)"
        Public Shared SQL_CHECK_STATUS_UTILITY As String = "SELECT COUNT(workflowID) AS utilityworkflow FROM tb_UtilityTask where (workflowID = ?) AND (status = ?)"

    End Class

End Namespace
