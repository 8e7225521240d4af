''' <summary>The sections of a medical record, one class each, as DefModel.NewTemp finds them; all are text (Show_Type 0).</summary>
Public Class ChiefComplaint
    Implements IModel
    ''' <summary>
    ''' Each value comes from an auto-property initializer and there is no setter, so every instance
    ''' of a section class returns the same constants, and these literals are the only place to
    ''' change them.
    ''' </summary>
    Public ReadOnly Property ModelName As String = "主诉" Implements IModel.ModelName
    Public ReadOnly Property XPath As String = "/emr/chiefcomplaint" Implements IModel.XPath
    Public ReadOnly Property Show_Type As Integer = 0 Implements IModel.Show_Type
End Class

Public Class PresentIllness
    Implements IModel
    Public ReadOnly Property ModelName As String = "现病史" Implements IModel.ModelName
    ''' <summary>
    ''' Every XPath in these classes is a different direct child of /emr, one element per class.
    ''' </summary>
    Public ReadOnly Property XPath As String = "/emr/presentillness" Implements IModel.XPath
    Public ReadOnly Property Show_Type As Integer = 0 Implements IModel.Show_Type
End Class

Public Class PastHistory
    Implements IModel
    Public ReadOnly Property ModelName As String = "既往史" Implements IModel.ModelName
    Public ReadOnly Property XPath As String = "/emr/pasthistory" Implements IModel.XPath
    Public ReadOnly Property Show_Type As Integer = 0 Implements IModel.Show_Type
End Class

Public Class PhysicalExam
    Implements IModel
    Public ReadOnly Property ModelName As String = "体格检查" Implements IModel.ModelName
    Public ReadOnly Property XPath As String = "/emr/physicalexam" Implements IModel.XPath
    Public ReadOnly Property Show_Type As Integer = 0 Implements IModel.Show_Type
End Class

Public Class Diagnosis
    Implements IModel
    Public ReadOnly Property ModelName As String = "诊断" Implements IModel.ModelName
    ''' <summary>
    ''' Show_Type is 0 in each of the five classes here; a table section would return 1 in its
    ''' place.
    ''' </summary>
    Public ReadOnly Property XPath As String = "/emr/diagnosis" Implements IModel.XPath
    Public ReadOnly Property Show_Type As Integer = 0 Implements IModel.Show_Type
End Class
