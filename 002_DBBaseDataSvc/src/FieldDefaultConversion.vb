''' <summary>
''' Chooses how an empty-string or zero field value is written in generated SQL: as itself, as null,
''' or as default.
''' </summary>
Public Enum FieldDefaultConversion
    fdCurValue = 0
    fdNull = 1
    fdDBDefault = 2
    '其他写法: 空值转为 null / 数据库默认值, 其余按当前值
    ToDBNull = fdNull
    Blank2DefaultValue = fdDBDefault
    None = fdCurValue
    全不处理 = fdCurValue
    providedValue = fdCurValue
    DoNothing = fdCurValue
    ConvNone = fdCurValue
    defNone = fdCurValue
    No = fdCurValue
End Enum
