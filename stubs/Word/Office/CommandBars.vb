' Stand-in for Microsoft Office's shared object library (office.dll, Microsoft.Office.Core): the host
' program's command bars, as far as WordContainer.RestoreWord reaches them. No bar exists here, so
' the collection is empty and a bar asked for by number is not found.

Public Class CommandBar
    Public Property Enabled As Boolean = True
End Class

Public Class CommandBars
    Private ReadOnly mBars As New List(Of CommandBar)

    Public ReadOnly Property Count As Integer
        Get
            Return mBars.Count
        End Get
    End Property

    ''' <summary>Bars are numbered from 1, as in the host program.</summary>
    Default Public ReadOnly Property Item(ByVal Index As Object) As CommandBar
        Get
            Return mBars(CInt(Index) - 1)
        End Get
    End Property
End Class
