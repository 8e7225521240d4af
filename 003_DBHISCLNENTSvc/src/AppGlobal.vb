Imports DB.Base.Data.Svc
Imports DB.Base.Pub

Namespace Global.DB.Base.AppGlobal.Svc
    ''' <summary>
    ''' 服务端全局数据: 系统配置(SYS_CONFIG)、前端客户数据(SYS_CLIENT, SYS_CLIENT_CONFIG)、代码表(DT_CODE)。每次访问都从数据库读取
    ''' </summary>
    <HideModuleName()> _
    Public Module ModAppGlobal
        ''' <summary>
        ''' The instance's members hold no cached data, so every read below queries the database
        ''' again.
        ''' </summary>
        Public ReadOnly gApp As New AppGlobalData
    End Module

    Public Class AppGlobalData
        ''' <summary>
        ''' 系统配置, 键为 CfgID
        ''' </summary>
        Public ReadOnly Property SysConfigs() As Dictionary(Of String, ConfigItem)
            Get
                ' Each read runs the query anew, so reading SysConfigs twice costs two round trips
                ' and may see different rows.
                Return ConfigItem.Load("Select CfgID, CfgValue From SYS_CONFIG")
            End Get
        End Property

        ''' <summary>
        ''' 前端(ClientID)的操作员和本地配置
        ''' </summary>
        Public Function GetClientAppData(ByVal ClientID As String) As ClientAppData
            Dim da As DataAccess = DataAccess.NewInstance("")
            Dim objData As New ClientAppData
            ' ClientID goes in as a parameter named by ParamName(0) rather than being concatenated
            ' into the SQL, and appending "" passes Nothing as an empty string.
            Dim dt As DataTable = GetParamTable(da, "Select OperID From SYS_CLIENT Where ClientID=" & da.ParamName(0), ClientID & "")
            ' With no SYS_CLIENT row gOperID stays "", and with several rows only the first is
            ' used.
            If dt.Rows.Count > 0 Then objData.gOperID = dt.Rows(0)(0) & ""
            ' Local configs are loaded even when no client row exists, giving an empty dictionary
            ' if the client has none.
            objData.LocalConfigs = ConfigItem.Load("Select CfgID, CfgValue From SYS_CLIENT_CONFIG Where ClientID=" & da.ParamName(0), ClientID & "")
            Return objData
        End Function

        Public ReadOnly DTCodes As New DTCodeTypes
    End Class

    Public Class ClientAppData
        ''' <summary>
        ''' 操作员标识
        ''' </summary>
        Public gOperID As String = ""
        Public LocalConfigs As Dictionary(Of String, ConfigItem)
    End Class

    Public Class ConfigItem
        Public CfgID As String
        Public CfgValue As String

        ''' <summary>
        ''' 1/-1/true/是 为真
        ''' </summary>
        Public ReadOnly Property CfgBoolValue() As Boolean
            Get
                Dim s As String = (CfgValue & "").Trim
                ' Val reads a leading number, so "1", "-1", "2" and "1abc" are true, while "", "0"
                ' and "abc" are false; "true" matches in any case.
                Return Val(s) <> 0 OrElse s.ToLower = "true" OrElse s = "是"
            End Get
        End Property

        Friend Shared Function Load(ByVal sql As String, ByVal ParamArray values() As Object) As Dictionary(Of String, ConfigItem)
            ' Keys ignore case, and indexer assignment lets a later row with the same CfgID
            ' replace an earlier one instead of throwing.
            Dim dic As New Dictionary(Of String, ConfigItem)(StringComparer.OrdinalIgnoreCase)
            For Each dr As DataRow In GetParamTable(DataAccess.NewInstance(""), sql, values).Rows
                dic(dr(0) & "") = New ConfigItem With {.CfgID = dr(0) & "", .CfgValue = dr(1) & ""}
            Next
            Return dic
        End Function
    End Class

    ''' <summary>
    ''' 代码项
    ''' </summary>
    Public Interface IDTCode
        ReadOnly Property CtrValue0() As String
    End Interface

    Public Class DTCode
        Implements IDTCode
        Public CodeID As String
        Public CodeName As String
        Private mCtrValue0 As String

        Public ReadOnly Property CtrValue0() As String Implements IDTCode.CtrValue0
            Get
                Return mCtrValue0
            End Get
        End Property

        ''' <summary>
        ''' The row must carry CodeID, CodeName and CtrValue0 columns, and a DBNull value becomes ""
        ''' through concatenation.
        ''' </summary>
        Public Sub New(ByVal dr As DataRow)
            CodeID = dr("CodeID") & ""
            CodeName = dr("CodeName") & ""
            mCtrValue0 = dr("CtrValue0") & ""
        End Sub
    End Class

    ''' <summary>
    ''' 代码表: Items(CodeTypeID) 为该类代码, 键为 CodeID
    ''' </summary>
    Public Class DTCodeTypes
        ''' <summary>
        ''' Unlike the config dictionaries, this one uses the default comparer, so CodeID lookups
        ''' are case-sensitive, and each read queries DT_CODE again.
        ''' </summary>
        Public ReadOnly Property Items(ByVal CodeTypeID As String) As Dictionary(Of String, IDTCode)
            Get
                Dim da As DataAccess = DataAccess.NewInstance("")
                Dim dic As New Dictionary(Of String, IDTCode)
                For Each dr As DataRow In GetParamTable(da, "Select CodeID, CodeName, CtrValue0 From DT_CODE Where CodeTypeID=" & da.ParamName(0), CodeTypeID).Rows
                    dic(dr("CodeID") & "") = New DTCode(dr)
                Next
                Return dic
            End Get
        End Property
    End Class
End Namespace
