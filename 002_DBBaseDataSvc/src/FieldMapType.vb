''' <summary>
''' Tells FilterMapField whether listed fields or all unlisted fields become mapped.
''' </summary>
Public Enum FieldMapType
    IsMap = 0
    NoMap = 1
End Enum
