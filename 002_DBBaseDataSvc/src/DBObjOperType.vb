''' <summary>
''' 数据操作类
''' </summary>
''' <remarks></remarks>
Public Enum DBObjOperType
    OperDefault = 0      '未知操作
    OperQuery = 1          '查询
    OperNo = 2              '不操作
End Enum
