Imports System

Public Interface IDataOperDictionary
    Inherits IDataOperCollection
    ''' <summary>
    ''' Operations keyed by string name; Count comes from the base interface.
    ''' </summary>
    ReadOnly Property Items() As Dictionary(Of [String], DBOperBase)
End Interface
