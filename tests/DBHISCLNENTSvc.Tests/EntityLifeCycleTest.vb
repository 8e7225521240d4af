Imports DB.Base.Data.Svc
Imports DB.HIS.CLN.ENT.Svc
Imports Xunit

''' <summary>
''' 实体经 DBOperBase 的生命周期: 插入、查询(FillObject)、修改、备份/恢复、删除; 每一族一个实体
''' </summary>
Public Class EntityLifeCycleTest

    ''' <summary>
    ''' Builds the entity from its type name in the assembly that holds EnCmoOrd; the second True
    ''' allows a non-public constructor. It then sets each "Property=Value" pair from a
    ''' ';'-separated list through late binding. A value can't contain ';', and anything after a
    ''' second '=' is dropped.
    ''' </summary>
    Private Shared Function NewEntity(ByVal typeName As String, ByVal keys As String) As DBOperBase
        Dim en As DBOperBase = CType(Activator.CreateInstance(GetType(EnCmoOrd).Assembly.GetType(typeName, True), True), DBOperBase)
        en.DataObj = NewData()
        For Each kv As String In keys.Split(";"c)
            Dim p() As String = kv.Split("="c)
            CallByName(en, p(0), CallType.Let, p(1))
        Next
        Return en
    End Function

    <Theory>
    <InlineData("DB.HIS.CLN.ENT.Svc.EnPaInfo", "PatiID=T3LC01", "PatiName")>
    <InlineData("DB.HIS.CLN.ENT.Svc.EnPaiBill", "BillID=T3LC01", "ItemName")>
    <InlineData("DB.HIS.CLN.ENT.Svc.EnPaoRek", "RekID=T3LC01", "EmpID_Rek")>
    <InlineData("DB.HIS.CLN.ENT.Svc.EnMeStHd", "InOutID=T3LC01", "Note")>
    <InlineData("DB.HIS.CLN.ENT.Svc.EnDtRegisterItem", "RegistTypeID=T3;RegistID=T3LC01;RowNo=1", "ItemID")>
    <InlineData("DB.HIS.CLN.ENT.Svc.EnFiFoEmp", "FootID=T3LC01;FootTypeID=1", "FootContent")>
    <InlineData("DB.HIS.CLN.ENT.Svc.EnEmrInfirstpageDiag", "SerialNo=T3LC01;RowNo=1", "DiagName")>
    Public Sub SaveQueryUpdateRestoreDelete(ByVal typeName As String, ByVal keys As String, ByVal prop As String)
        Dim en As DBOperBase = NewEntity(typeName, keys)
        ' Removes any row a failed earlier run left behind. Nothing is asserted here, since the
        ' row may not exist.
        en.Delete()
        ' A fresh instance is built, so the insert doesn't depend on the state of the one used for
        ' the delete.
        en = NewEntity(typeName, keys)
        CallByName(en, prop, CallType.Let, "甲")
        Assert.True(en.Save(), en.ErrDes)

        Dim q As DBOperBase = NewEntity(typeName, keys)
        Assert.True(q.QueryData(), q.ErrDes)
        ' Reads the row back through a separate instance to prove the value was stored.
        Assert.Equal("甲", CallByName(q, prop, CallType.Get))

        CallByName(q, prop, CallType.Let, "乙")
        Assert.True(q.IsDirty)
        Assert.True(q.Save(), q.ErrDes)
        CallByName(q, prop, CallType.Let, "丙")
        ' Restore returns to the value as of the last Save ("乙"), not the unsaved "丙".
        q.Restore()
        Assert.Equal("乙", CallByName(q, prop, CallType.Get))

        ' A third instance confirms the update reached the database, not just the in-memory
        ' object.
        Dim q2 As DBOperBase = NewEntity(typeName, keys)
        Assert.True(q2.QueryData(), q2.ErrDes)
        Assert.Equal("乙", CallByName(q2, prop, CallType.Get))

        ' Deleting goes through IsDeleted plus Save. Afterwards QueryData finds nothing.
        q2.IsDeleted = True
        Assert.True(q2.Save(), q2.ErrDes)
        Assert.False(NewEntity(typeName, keys).QueryData())
    End Sub
End Class
