''' <summary>
''' Holds one error's description, time and stack trace, all as strings.
''' </summary>
Public Structure structErr
    Dim ErrDes As String
    Dim ErrTime As String
    Dim ErrStackTrace As String
End Structure
