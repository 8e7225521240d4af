Imports DB.Base.Data.Svc
Imports DB.HIS.CLN.ENT.Svc
Imports Xunit

''' <summary>
''' README 的示例: 经配置的连接(appSettings ConnectionName=HIS)保存并读回一条医嘱
''' </summary>
Public Class ReadmeExampleTest
    <Fact>
    Public Sub SaveAndReadAnOrder()
        ' Deleting first means an earlier run that stopped midway cannot leave a row with this ID
        ' behind.
        Exec("DELETE FROM Cmo_Ord WHERE OrdID='R0001'")

        Dim ord As New EnCmoOrd
        ord.DataObj = DataAccess.NewInstance("")
        ord.OrdID = "R0001"
        ord.OrdName = "阿莫西林胶囊"
        If Not ord.Save() Then Throw New Exception(ord.ErrDes)

        ' A second entity with only the key set, so the name checked below must be loaded from the
        ' database and not from the saved object.
        Dim found As New EnCmoOrd
        found.DataObj = DataAccess.NewInstance("")
        found.OrdID = "R0001"
        Assert.True(found.QueryData())
        Assert.Equal("阿莫西林胶囊", found.OrdName)

        Exec("DELETE FROM Cmo_Ord WHERE OrdID='R0001'")
    End Sub
End Class
