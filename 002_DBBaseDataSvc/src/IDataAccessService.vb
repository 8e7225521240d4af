Imports System.ServiceModel

''' <summary>
''' Service contract whose operations run SQL text sent by the caller, returning a scalar, a result
''' set, the server time or nothing.
''' </summary>
<ServiceContract()> _
Public Interface IDataAccessService

    <OperationContract()> _
    Function InitConnection() As DataAccessInitData

    <OperationContract()> _
    Function GetScalar(ByVal strSql As String) As Object

    <OperationContract()> _
    Sub GetRs(ByVal strSql As String, ByRef DataRs As DataResultSet)

    <OperationContract()> _
    Function GetServerTime(Optional ByVal dateFormat As String = "") As String

    <OperationContract()> _
    Sub ExecSql(ByVal strSql As String)

    <OperationContract()> _
    Sub ExecSqlList(ByVal SqlList As List(Of String))

End Interface
