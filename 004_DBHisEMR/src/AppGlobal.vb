Namespace Global.DB.Base.AppGlobal.Client
    ''' <summary>The client's global application data: the operator signed in.</summary>
    Public Class gApp
        Public Shared gOperID As String = ""
    End Class
End Namespace

Namespace Global.DB.HIS.AppGlobal.Client
    ''' <summary>The hospital client's global data: the location organisation (department) worked in.</summary>
    Public Class gHisApp
        Public Shared LocOrgID As String = ""
    End Class
End Namespace
