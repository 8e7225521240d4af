' Entity for the Pao_Append_Info table; all behaviour comes from EnPaAppendInfoBase.
Imports System.Runtime.Serialization

<DataContract(Namespace:="http://contracts.example/DB.HIS.CLN.ENT", Name:="EnPaoAppendInfo")> _
Public Class EnPaoAppendInfo
    Inherits EnPaAppendInfoBase

    Public Sub New()

        TableName = "Pao_Append_Info"
    End Sub


End Class
