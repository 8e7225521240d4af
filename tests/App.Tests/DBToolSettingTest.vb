Imports System.Reflection
Imports Xunit
Imports DB

''' <summary>
''' The three tools take their connection strings from the program's configuration (here
''' 001_Database/src/App.config). No connection is opened: OLE DB is not implemented by Mono, and
''' SqlDBTool needs a SQL Server.
''' </summary>
Public Class DBToolSettingTest
    Private Shared Function ConnectionOf(objTool As Object) As String
        Return objTool.GetType().GetField("sConnection", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(objTool)
    End Function

    <Fact>
    Public Sub ToolsReadTheirConnectionStringsFromTheConfiguration()
        Assert.Equal("Provider=SQLOLEDB;Data Source=localhost;Initial Catalog=site;User ID=site;Password=site", ConnectionOf(New DBTool()))
        Assert.Equal("Data Source=localhost;Initial Catalog=site;User ID=site;Password=site", ConnectionOf(New SqlDBTool()))
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=", ConnectionOf(New AccessTool()))
    End Sub
End Class
