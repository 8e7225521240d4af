Imports System.ServiceModel
Imports System.Threading
Imports DB.Base.Config

''' <summary>
''' 数据服务宿主：在 appSettings 的 ServiceAddress 上以 BasicHttpBinding 提供 DataAccessService
''' </summary>
Public Module Program
    ''' <summary>
    ''' The empty relative address puts the endpoint at the ServiceAddress base URI; if that setting
    ''' is missing, New Uri gets an empty string and throws.
    ''' </summary>
    Public Function OpenHost() As ServiceHost
        Dim host As New ServiceHost(GetType(DataAccessService), New Uri(KFAppConfig.AppSetting("ServiceAddress")))
        host.AddServiceEndpoint(GetType(IDataAccessService), New BasicHttpBinding, "")
        'Mono 只在此开关打开时把 FaultException 的文字传给客户端
        host.Description.Behaviors.Find(Of Description.ServiceDebugBehavior)().IncludeExceptionDetailInFaults = True
        ' The endpoint and debug behaviour are set up before Open, while the host description can
        ' still change.
        host.Open()
        Return host
    End Function

    Sub Main()
        Dim stopped As New ManualResetEvent(False)
        AddHandler Console.CancelKeyPress, Sub(sender, e)
                                               ' Cancelling keeps Ctrl+C from ending the process,
                                               ' so Main wakes up and closes the host.
                                               e.Cancel = True
                                               stopped.Set()
                                           End Sub
        Dim host As ServiceHost = OpenHost()
        Console.WriteLine("DataAccessService 监听 " & host.BaseAddresses(0).ToString & " (Ctrl+C 停止)")
        stopped.WaitOne()
        host.Close()
    End Sub
End Module
