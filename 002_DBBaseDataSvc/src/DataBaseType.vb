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
    '其他写法
    MSSQL = SQLServer
    MSSqlServer = SQLServer
    SqlClient = SQLServer
    'EnMeStSub 的通用 SQL 分支(Case When)
    OLEDB = MySql
End Enum
