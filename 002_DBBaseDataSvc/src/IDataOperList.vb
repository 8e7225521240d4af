Imports System

Public Interface IDataOperList
    Inherits IDataOperCollection
    ''' <summary>
    ''' Operations held in order, reached by position rather than by key.
    ''' </summary>
    ReadOnly Property Items() As List(Of DBOperBase)
End Interface
