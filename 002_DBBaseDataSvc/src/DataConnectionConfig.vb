' Module Name : DataConfig.vb
' Module Description : 数据库连接管理
' Create Date : 2019-03-03
' Modify History : 2019-03-03 
'                  创建新文件

Partial Public Class DataConnectionConfig
End Class
