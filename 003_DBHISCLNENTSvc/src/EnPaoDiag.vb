' Entity for the Pao_Diag table; all behaviour comes from EnPaDiagBase.
Imports System.Runtime.Serialization

<DataContract(Namespace:="http://contracts.example/DB.HIS.CLN.ENT", Name:="EnPaoDiag")> _
Public Class EnPaoDiag
    Inherits EnPaDiagBase

    Public Sub New()

        TableName = "Pao_Diag"
    End Sub


End Class
