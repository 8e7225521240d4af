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
End Enum
