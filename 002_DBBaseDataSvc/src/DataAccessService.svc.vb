Imports DB.Base.Log
Imports System.ServiceModel

''' <summary>
''' Each service object creates one DataAccess lazily through DataObj and reuses it, while GetRs
''' builds a fresh instance per call.
''' </summary>
Public Class DataAccessService
    Implements IDataAccessService

    Private m_instance As DataAccess
    Public ReadOnly Property DataObj() As DataAccess
        Get
            ' If NewInstance returns Nothing, m_instance stays Nothing and the next access tries
            ' again.
            If m_instance Is Nothing Then
                m_instance = DataAccess.NewInstance("")
            End If
            Return m_instance
        End Get
    End Property

    Public Function InitConnection() As DataAccessInitData Implements IDataAccessService.InitConnection
        Try
            Dim d As New DataAccessInitData
            If DataObj Is Nothing Then
                ' Nothing means NewInstance failed, so the text comes from gErr, and the Catch
                ' rewraps it as a new FaultException with the same message.
                Throw New FaultException(gErr.ErrDes)
            Else
                d.DBType = CInt(DataObj.DBType)
                d.DataAccessType = CInt(DataObj.DataAccessType)
                d.DataSource = DataObj.DataSource
                d.SchemaName = DataObj.SchemaName
            End If
            Return d
        Catch ex As Exception
            Throw New FaultException(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' DataRs is filled in place on a dedicated instance and returned to the client by reference.
    ''' </summary>
    Public Sub GetRs(ByVal strSql As String, ByRef DataRs As DataResultSet) Implements IDataAccessService.GetRs
        Try
            Dim DataObj As DataAccess = DataAccess.NewInstance("")
            If Not DataObj.GetRs(strSql, DataRs) Then
                Throw New FaultException(DataObj.ErrDes)
            End If
        Catch ex As Exception
            Throw New FaultException(ex.Message)
        End Try
    End Sub

    Public Function GetScalar(ByVal strSql As String) As Object Implements IDataAccessService.GetScalar
        Return DataObj.GetScalar(strSql)
    End Function

    Public Function GetServerTime(Optional ByVal dateFormat As String = "") As String Implements IDataAccessService.GetServerTime
        Try
            Return DataObj.GetServerTime(dateFormat)
        Catch ex As Exception
            Throw New FaultException(ex.Message)
        End Try
    End Function

    Public Sub ExecSql(ByVal strSql As String) Implements DB.Base.Data.Svc.IDataAccessService.ExecSql
        Try
            ' A False result becomes a fault carrying DataAccess's error text.
            If Not DataObj.ExecSql(strSql) Then
                Throw New FaultException(DataObj.ErrDes)
            End If
        Catch ex As Exception
            Throw New FaultException(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' All statements share one DbTransaction on the cached instance under a fixed id. The first
    ''' failure rolls back and faults, skipping the rest, and the commit happens only after every
    ''' statement succeeds.
    ''' </summary>
    Public Sub ExecSqlList(ByVal SqlList As System.Collections.Generic.List(Of String)) Implements DB.Base.Data.Svc.IDataAccessService.ExecSqlList
        Dim TransID As String = "DataAccessService_ExecSqlList"
        DataObj.BeginTransaction(TransID)
        For Each strsql As String In SqlList
            Try
                If Not DataObj.ExecSql(strsql) Then
                    Throw New FaultException(DataObj.ErrDes)
                End If
            Catch ex As Exception
                DataObj.RollBackTransaction(TransID)
                Throw New FaultException(ex.Message)
            End Try
        Next
        DataObj.CommitTransaction(TransID)
    End Sub

End Class
