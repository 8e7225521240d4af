Imports System

''' <summary>
''' Common base of the list and dictionary containers of DBOperBase objects.
''' </summary>
Public Interface IDataOperCollection
    ReadOnly Property Count() As Integer
End Interface
