Imports System.Configuration

Namespace Setting
''' <summary>
''' The site's connection strings, read from the appSettings of the program's configuration file.
''' </summary>
Public Class Site
	''' <summary>
	''' OLE DB connection string, read by DBTool.
	''' </summary>
	Public Shared ReadOnly DB_CONNECTION_STRING As String = ConfigurationManager.AppSettings("DB_CONNECTION_STRING")
	''' <summary>
	''' SqlClient connection string, read by SqlDBTool.
	''' </summary>
	Public Shared ReadOnly DB_CONNECTION_STRING_SQL As String = ConfigurationManager.AppSettings("DB_CONNECTION_STRING_SQL")
	''' <summary>
	''' OLE DB connection string up to "Data Source=", read by AccessTool, which appends the file path.
	''' </summary>
	Public Shared ReadOnly DB_CONNECTION_STRING_ACCESS As String = ConfigurationManager.AppSettings("DB_CONNECTION_STRING_ACCESS")
End Class
End Namespace
