''' <summary>
''' 数据库类型
''' </summary>
''' <remarks></remarks>
Public Enum DataBaseType
    SQLServer = 1
    Oracle = 2
    DB2 = 3
    DBASE = 4
    Access = 5
    SysBase = 6
    MySql = 7
End Enum
