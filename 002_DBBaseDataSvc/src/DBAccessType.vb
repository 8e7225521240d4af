''' <summary>
''' 数据库访问方式
''' </summary>
''' <remarks></remarks>
Public Enum DBAccessType
    ''' <summary>
    ''' ADO.NET
    ''' </summary>
    ''' <remarks></remarks>
    OLEDB
    ''' <summary>
    ''' Client
    ''' </summary>
    ''' <remarks></remarks>
    Client
End Enum
