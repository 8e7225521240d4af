Imports Word = Microsoft.Office.Interop.Word
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop


''' <summary>
''' Word编辑器对象Exception
''' </summary>
''' <remarks></remarks>
Public Class WordInstanceException
    Inherits Exception
End Class

''' <summary>
''' Word文档对象Exception
''' </summary>
''' <remarks></remarks>
Public Class ValidDocumentException
    Inherits Exception
End Class

Public Class DocumentInstanceException
    Inherits Exception
End Class

''' <summary>
'''WordControl 文档编辑器控件, 包含一个wdApplication对象， 该对象包含一个文档。
'''此控件的类型应该有保证："它生成一个文档，文档的类型应该在使用该控件前决定"
''' 
''' </summary>
''' <remarks></remarks>
Public Class WordContainer
    Inherits System.Windows.Forms.UserControl

    Public Declare Function FindWindow Lib "user32.dll" (ByVal strclassName As String, ByVal strWindowName As String) As Int32
    Private Declare Function SetParent Lib "user32.dll" (ByVal hWndChild As Int32, ByVal hWndNewParent As Int32) As Int32
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As Integer, ByVal hWndInsertAfter As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    Private Declare Function MoveWindow Lib "user32.dll" (ByVal Wnd As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal Width As Integer, ByVal Height As Integer, ByVal Repaint As Boolean) As Boolean

    Private Const SWP_NOZORDER = 4
    Private Const SWP_NOMOVE = 2
    Private Const SWP_NOSIZE = 1
    Private Const SWP_DRAWFRAME = 32

    ''' <summary>
    ''' Shared by all instances. While True, OnClose lets a close go through and OnNewDoc leaves
    ''' documents open. It is raised only around the control's own Close calls.
    ''' </summary>
    Private Shared deactivateevents As Boolean
    Private document As Word.Document
    Private Shared filename As String
    Private Shared wd As Word.ApplicationClass
    Public Shared wordWnd As Integer


    Public Sub SaveAs(ByVal filePath As String)
        document.SaveAs(filePath)
    End Sub

    ''' <summary>
    ''' Opens the file as the control's document, in the Word application started on first use.
    ''' </summary>
    Public Sub LoadDocument(ByVal filePath As String)
        filename = filePath
        If wd Is Nothing Then wd = New Word.ApplicationClass
        document = wd.Documents.Open(filename)
    End Sub

    Public Sub CloseControl()
        Try
            deactivateevents = True
            Dim noValue As Object = Nothing

            ' The flag is raised first so that OnClose does not cancel this close. The document is
            ' closed before its application quits, and LoadDocument starts Word again next time.
            Me.document.Close(noValue, noValue, noValue)
            wd.Quit(noValue, noValue, noValue)
            wd = Nothing
            deactivateevents = False
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Cancels every close that the control did not start itself.
    ''' </summary>
    Private Sub OnClose(ByVal doc As Word.Document, ByRef cancel As Boolean)
        If Not deactivateevents Then
            cancel = True
        End If
    End Sub


    'When the user opens a document

    Private Sub OnOpenDoc(ByVal doc As Word.Document)
        Me.OnNewDoc(doc)
    End Sub

    'When a new document is created or after we close one
    Private Sub OnNewDoc(ByVal doc As Word.Document)
        ' Any document opened or created in Word is closed again. The flag is set around the Close
        ' so the events it raises pass through.
        If Not deactivateevents Then
            deactivateevents = True
            Dim noValue As Object = Nothing
            doc.Close(noValue, noValue, noValue)
            deactivateevents = False
        End If
    End Sub

    ' when the word application is closing

    Private Sub OnQuit()
    End Sub

    Public Sub PrintPreview()
        If wd IsNot Nothing Then
            wd.PrintPreview = True
        End If
    End Sub

    Public Sub RestoreWord()
        Try
            ' Enables bars 2 to Count - 2, so bar 1 and the last two keep their state. A bar that
            ' fails is skipped and the rest are still enabled.
            For Id As Integer = 2 To wd.ActiveWindow.Application.CommandBars.Count - 2
                Try
                    wd.ActiveWindow.Application.CommandBars(Id).Enabled = True
                Catch
                End Try
            Next
            wd.ActiveWindow.Application.CommandBars(41).Enabled = False
        Catch

        End Try
    End Sub

    Private Sub OnResize(ByVal sender As Object, ByVal e As System.EventArgs)
        If wd IsNot Nothing Then
            wd.WindowState = Word.WdWindowState.wdWindowStateNormal
            wd.Height = Me.Height
            wd.Width = Me.Width
            ' These offsets place Word's window past the control's edges. For an 800 x 600 control
            ' it sits at (-5, -33) with size 810 x 657.
            MoveWindow(wordWnd, -5, -33, Me.Width + 10, Me.Height + 57, True)
        End If
    End Sub

End Class
