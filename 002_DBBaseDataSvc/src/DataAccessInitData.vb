''' <summary>
''' Serializable summary of a DataAccess connection, sent to service clients by InitConnection, with
''' the database type and access type enums carried as integers.
''' </summary>
<System.Runtime.Serialization.DataContract(Namespace:="http://datasvc.example/DB.Base.Data", Name:="DataAccessInitData")> _
Public Class DataAccessInitData
    <System.Runtime.Serialization.DataMember()> _
    Public DBType As Integer
    <System.Runtime.Serialization.DataMember()> _
    Public DataAccessType As Integer
    <System.Runtime.Serialization.DataMember()> _
    Public DataSource As String
    <System.Runtime.Serialization.DataMember()> _
    Public SchemaName As String
End Class
