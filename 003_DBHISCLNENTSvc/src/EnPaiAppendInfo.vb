' Points the inherited EnPaAppendInfoBase entity at the Pai_Append_Info table by setting only its
' table name.
Imports DB.Base.Data.Svc
Imports System.Runtime.Serialization

<DataContract([Namespace]:="http://schemas.example/DB.HIS.CLN.ENT", Name:="EnPaiAppendInfo")> _
Public Class EnPaiAppendInfo
    Inherits EnPaAppendInfoBase

    Public Sub New()
        Me.TableName = "Pai_Append_Info"
    End Sub

End Class
