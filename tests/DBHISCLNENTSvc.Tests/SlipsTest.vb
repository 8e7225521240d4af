Imports DB.Base.Data.Svc
Imports DB.HIS.CLN.ENT.Svc
Imports Xunit

''' <summary>
''' 收据关系 EnPaRelTranInv 按三个键删改; 挂号项目 EnDtRegisterItem 的键列名与属性名不同; 发票库存按类型与员工查出
''' </summary>
Public Class SlipsTest
    <Fact>
    Public Sub TranInvRelationUpdatesAndDeletesByItsKeys()
        ' The pre-inserted row has the same type and TranID as the one saved below but InvID I2,
        ' so it still exists at the end only if the updates and the delete matched the I1 row
        ' alone.
        Exec("DELETE FROM Pai_Rel_Tran_Inv WHERE TranID='T3TR1'",
             "INSERT INTO Pai_Rel_Tran_Inv (InvTypeID, TranID, InvID, InvRel) VALUES ('05', 'T3TR1', 'I2', 0)")
        Dim rel As New EnPaRelTranInv
        rel.DataObj = NewData()
        ' FieldName is set before the key values; the test expects each save to find its row by
        ' InvTypeID, TranID and InvID together.
        rel.FieldName = "TranID"
        rel.InvTypeID = "05"
        rel.TranID = "T3TR1"
        rel.InvID = "I1"
        rel.InvRel = 1
        Assert.True(rel.Save(), rel.ErrDes)
        rel.InvRel = 2
        Assert.True(rel.Save(), rel.ErrDes)
        ' With IsDeleted set, the next Save is expected to delete the I1 row and not write it
        ' again.
        rel.IsDeleted = True
        Assert.True(rel.Save(), rel.ErrDes)
        Assert.Equal("I2", CStr(Scalar("SELECT InvID FROM Pai_Rel_Tran_Inv WHERE TranID='T3TR1'")))
        Exec("DELETE FROM Pai_Rel_Tran_Inv WHERE TranID='T3TR1'")
    End Sub

    <Fact>
    Public Sub InvoiceStockIsFoundByTypeAndEmployee()
        ' The stored row has LeftCount 25; QueryData, given only the type and the employee, must
        ' find it and load that count.
        Exec("DELETE FROM Fi_Inv_Store WHERE EmpID_Inv='T3IE1'",
             "INSERT INTO Fi_Inv_Store (InvTypeID, EmpID_Inv, LeftCount, InvNow) VALUES ('05', 'T3IE1', 25, '000076')")
        Dim store As New EnFiInvStore
        store.DataObj = NewData()
        store.InvTypeID = "05"
        store.EmpID_Inv = "T3IE1"
        Assert.True(store.QueryData(), store.ErrDes)
        Assert.Equal(25, store.LeftCount)
        Exec("DELETE FROM Fi_Inv_Store WHERE EmpID_Inv='T3IE1'")
    End Sub
End Class
