''' <summary>
''' A section of a medical-record template. DefModel.NewTemp loads this assembly by file, makes one
''' section for every type here that implements IModel, and reads these members late bound.
''' </summary>
Public Interface IModel
    ''' <summary>The section's name, shown on its button in DefModel.</summary>
    ReadOnly Property ModelName() As String
    ''' <summary>Where the section sits in the record's XML.</summary>
    ReadOnly Property XPath() As String
    ''' <summary>0 = text, 1 = table (modEMR.enumShowType).</summary>
    ReadOnly Property Show_Type() As Integer
End Interface
