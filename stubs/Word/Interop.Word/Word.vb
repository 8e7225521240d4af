' Stand-in for Microsoft Word's object model (Microsoft.Office.Interop.Word), which drives the host
' program Word. Only what WordContainer calls is here. A document is the file's bytes: Documents.Open
' reads the file and Document.SaveAs writes those bytes to the file named, so a record goes from the
' database to a file and back unchanged. There is no window and no editing.
Imports Microsoft.Office.Core

Public Enum WdWindowState
    wdWindowStateNormal = 0
End Enum

Public Class ApplicationClass
    Private ReadOnly mDocuments As New Documents(Me)
    Private ReadOnly mCommandBars As New CommandBars

    Public Property PrintPreview As Boolean
    Public Property WindowState As WdWindowState
    Public Property Height As Integer
    Public Property Width As Integer

    Public ReadOnly Property Documents As Documents
        Get
            Return mDocuments
        End Get
    End Property

    Public ReadOnly Property ActiveWindow As Window
        Get
            Return New Window(Me)
        End Get
    End Property

    Public ReadOnly Property CommandBars As CommandBars
        Get
            Return mCommandBars
        End Get
    End Property

    ''' <summary>Closes every open document; the arguments are those of the host program and unused.</summary>
    Public Sub Quit(Optional ByRef SaveChanges As Object = Nothing, Optional ByRef OriginalFormat As Object = Nothing, Optional ByRef RouteDocument As Object = Nothing)
        mDocuments.Items.Clear()
        PrintPreview = False
    End Sub
End Class

Public Class Window
    Private ReadOnly mApplication As ApplicationClass

    Friend Sub New(ByVal app As ApplicationClass)
        mApplication = app
    End Sub

    Public ReadOnly Property Application As ApplicationClass
        Get
            Return mApplication
        End Get
    End Property
End Class

Public Class Documents
    Private ReadOnly mApplication As ApplicationClass
    Friend ReadOnly Items As New List(Of Document)

    Friend Sub New(ByVal app As ApplicationClass)
        mApplication = app
    End Sub

    ''' <summary>Reads the whole file; a missing file throws as the host program would fail to open it.</summary>
    Public Function Open(ByRef FileName As Object) As Document
        Dim doc As New Document(mApplication, CStr(FileName), System.IO.File.ReadAllBytes(CStr(FileName)))
        Items.Add(doc)
        Return doc
    End Function
End Class

Public Class Document
    Private ReadOnly mApplication As ApplicationClass
    Private mFullName As String
    Private ReadOnly mContent As Byte()

    Friend Sub New(ByVal app As ApplicationClass, ByVal fileName As String, ByVal content As Byte())
        mApplication = app
        mFullName = fileName
        mContent = content
    End Sub

    ''' <summary>The host program's Application property, reached late bound through its accessor.</summary>
    Public Function get_Application() As ApplicationClass
        Return mApplication
    End Function

    Public Sub SaveAs(Optional ByRef FileName As Object = Nothing)
        If FileName IsNot Nothing Then mFullName = CStr(FileName)
        System.IO.File.WriteAllBytes(mFullName, mContent)
    End Sub

    Public Sub Close(Optional ByRef SaveChanges As Object = Nothing, Optional ByRef OriginalFormat As Object = Nothing, Optional ByRef RouteDocument As Object = Nothing)
        mApplication.Documents.Items.Remove(Me)
    End Sub
End Class
