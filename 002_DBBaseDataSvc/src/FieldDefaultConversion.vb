Public Enum FieldDefaultConversion
    fdCurValue = 0
    fdNull = 1
    fdDBDefault = 2
End Enum
