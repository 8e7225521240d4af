Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc
Imports DB.Base.Pub

Namespace Global.DB.HIS.AppGlobal.Svc
    ''' <summary>
    ''' HIS 服务端全局数据: 机构名称(DT_ORG)、医嘱频次(DT_KN_ORDFREQ)。每次访问都从数据库读取
    ''' </summary>
    <HideModuleName()> _
    Public Module ModHisAppGlobal
        ''' <summary>
        ''' The module keeps one shared instance of HisAppGlobalData, which holds no fields of its
        ''' own, so every use reads from the database again.
        ''' </summary>
        Public ReadOnly gHisApp As New HisAppGlobalData
    End Module

    Public Class HisAppGlobalData
        Public Function GetOrgName(ByVal OrgID As String) As String
            Dim da As DataAccess = DataAccess.NewInstance("")
            ' Appending "" turns a Nothing OrgID into an empty string before it is bound as the
            ' single parameter.
            Dim dt As DataTable = GetParamTable(da, "Select OrgName From DT_ORG Where OrgID=" & da.ParamName(0), OrgID & "")
            If dt.Rows.Count = 0 Then Return ""
            ' Appending "" turns a DBNull OrgName into "" as well, so a null name and a missing
            ' organisation give the same result.
            Return dt.Rows(0)(0) & ""
        End Function

        ''' <summary>
        ''' 医嘱频次, 键为 FreqID
        ''' </summary>
        Public ReadOnly Property OrdFreq() As EqOrdFreq
            Get
                ' A new dictionary is built on every read, so callers that need it more than once
                ' should keep the returned object.
                Dim objFreq As New EqOrdFreq
                Dim itm As structDtKnOrdfreq
                For Each dr As DataRow In GetParamTable(DataAccess.NewInstance(""), "Select FreqID, ConsistFlag From DT_KN_ORDFREQ Order By FreqID").Rows
                    itm.FreqID = dr("FreqID") & ""
                    ' Val gives 0 for empty or non-numeric text, so a null ConsistFlag counts as a
                    ' non-continuous frequency.
                    itm.ConsistFlag = CInt(Val(dr("ConsistFlag") & ""))
                    ' The structure is copied into the dictionary, so reusing itm for the next row
                    ' is fine; a repeated FreqID would make Add throw.
                    objFreq.Add(itm.FreqID, itm)
                Next
                Return objFreq
            End Get
        End Property
    End Class

    <DataContract(Namespace:="http://schemas.example/DB.HIS.CLN.ENT", Name:="structDtKnOrdfreq")> _
    Public Structure structDtKnOrdfreq
        <DataMember()> Public FreqID As String
        ''' <summary>
        ''' 非0为持续频次
        ''' </summary>
        <DataMember()> Public ConsistFlag As Integer
    End Structure

    Public Class EqOrdFreq
        Inherits Dictionary(Of String, structDtKnOrdfreq)

        ''' <summary>
        ''' 同 Item, 没有该频次时为空项
        ''' </summary>
        Public ReadOnly Property Items(ByVal FreqID As String) As structDtKnOrdfreq
            Get
                Dim itm As structDtKnOrdfreq
                ' When the key is absent, TryGetValue leaves itm at its default (FreqID Nothing,
                ' ConsistFlag 0) instead of throwing as the indexer does.
                TryGetValue(FreqID, itm)
                Return itm
            End Get
        End Property
    End Class
End Namespace
