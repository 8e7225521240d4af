Imports DB.Base.Data.Svc
Imports DB.HIS.CLN.ENT.Svc
Imports Xunit

''' <summary>
''' 保存规则: 插入后同一对象再改再存; 空值转换(ToDBNull/Blank2DefaultValue); 无 PK 时不生成语句
''' </summary>
Public Class SaveRulesTest
    <Fact>
    Public Sub UpdateRightAfterInsertWithUnsetFields()
        Exec("DELETE FROM Pa_Info WHERE PatiID='T3SR01'")
        Dim pati As New EnPaInfo
        pati.DataObj = NewData()
        pati.PatiID = "T3SR01"
        pati.PatiName = "王五"
        Assert.True(pati.Save(), pati.ErrDes)
        ' The same object is saved a second time right after its insert; the name must change in
        ' the stored row even though most fields were never set.
        pati.PatiName = "王六"
        Assert.True(pati.Save(), pati.ErrDes)
        Assert.Equal("王六", CStr(Scalar("SELECT PatiName FROM Pa_Info WHERE PatiID='T3SR01'")))
        Exec("DELETE FROM Pa_Info WHERE PatiID='T3SR01'")
    End Sub

    <Fact>
    Public Sub BlankConversions()
        Dim flds As New TBFieldCollection
        flds.TableName = "T"
        flds.PKAry = New String() {"K"}
        flds.AddField("K", "k1", "", "k1")
        ' Expected results: A, with value "" and ToDBNull, is written as null; B, with value 0 and
        ' Blank2DefaultValue, as the SQL keyword default; C, with no conversion, keeps its empty
        ' string.
        flds.AddField("A", "", "-", "x", FieldDefaultConversion.ToDBNull)
        flds.AddField("B", 0, Integer.MinValue, 5, FieldDefaultConversion.Blank2DefaultValue)
        flds.AddField("C", "", "-", "y", FieldDefaultConversion.全不处理)
        ' K is the only key column, so it is in the INSERT column list, while the UPDATE sets only
        ' A, B and C and uses K in its WHERE.
        Assert.Equal("INSERT INTO T (K,A,B,C ) VALUES ('k1',null,default,'')", flds.GetInsertSql())
        Assert.Equal("UPDATE T SET A=null,B=default,C='' WHERE K='k1' ", flds.GetUpdateSql())
        ' With no key columns, GetDeleteSql gives an empty string instead of a DELETE without a
        ' WHERE.
        flds.PKAry = Nothing
        Assert.Equal("", flds.GetDeleteSql())
    End Sub
End Class
