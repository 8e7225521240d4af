' Points the inherited EnPaDiagBase entity at the Pai_Diag table by setting only its table name.
Imports DB.Base.Data.Svc
Imports System.Runtime.Serialization

<DataContract([Namespace]:="http://schemas.example/DB.HIS.CLN.ENT", Name:="EnPaiDiag")> _
Public Class EnPaiDiag
    Inherits EnPaDiagBase

    Public Sub New()
        Me.TableName = "Pai_Diag"
    End Sub

End Class
