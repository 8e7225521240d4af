''' <summary>
''' 查询运算符
''' </summary>
''' <remarks></remarks>
Public Enum SelectStyle
    lmLike
    lmEquel
    lmGreat
    lmGreatAndEquel
    lmLess
    lmLessAndEquel
    lmNotEquel
    lmBetweenAnd
    '其他写法: TBField.SelectOp 只保存不读取, 均按 AddField 的默认值 lmEquel
    Normal = lmEquel
    Equal = lmEquel
    Use = lmEquel
    isPRI = lmEquel
    None = lmEquel
    AllowSelect = lmEquel
    OnlySave = lmEquel
    Keyword = lmEquel
    Add = lmEquel
    Where = lmEquel
    AppAndDB = lmEquel
    SelectAllways = lmEquel
    Input = lmEquel
    IsPrimaryKey = lmEquel
End Enum
