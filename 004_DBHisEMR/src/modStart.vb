''' <summary>
''' The program's start. The hosting hospital client hands over the operator on the command line:
''' DBHisEMR.exe EmpId EmpName DeptId DeptName. The employee is the operator (gApp.gOperID) and the
''' department is the location organisation (gHisApp.LocOrgID) that templates and terms are scoped by.
''' </summary>
Public Module modStart
    <STAThread()>
    Public Sub Main(ByVal args() As String)
        Application.Run(Login(args))
    End Sub

    Public Function Login(ByVal args() As String) As FromEmr
        modEMR.LogInfo.EmpId = args(0)
        modEMR.LogInfo.EmpName = args(1)
        modEMR.LogInfo.DeptId = args(2)
        modEMR.LogInfo.DeptName = args(3)
        DB.Base.AppGlobal.Client.gApp.gOperID = args(0)
        DB.HIS.AppGlobal.Client.gHisApp.LocOrgID = args(2)
        Return New FromEmr
    End Function
End Module
