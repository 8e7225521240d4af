Imports DB.Base.Data.Svc
Imports DB.HIS.CLN.ENT.Svc
Imports Xunit

''' <summary>
''' 收据关系 EnPaRelTranInv 按三个键删改; 挂号项目 EnDtRegisterItem 的键列名与属性名不同
''' </summary>
Public Class SlipsTest
    <Fact>
    Public Sub TranInvRelationUpdatesAndDeletesByItsKeys()
        Exec("DELETE FROM Pai_Rel_Tran_Inv WHERE TranID='T3TR1'",
             "INSERT INTO Pai_Rel_Tran_Inv (InvTypeID, TranID, InvID, InvRel) VALUES ('05', 'T3TR1', 'I2', 0)")
        Dim rel As New EnPaRelTranInv
        rel.DataObj = NewData()
        rel.FieldName = "TranID"
        rel.InvTypeID = "05"
        rel.TranID = "T3TR1"
        rel.InvID = "I1"
        rel.InvRel = 1
        Assert.True(rel.Save(), rel.ErrDes)
        rel.InvRel = 2
        Assert.True(rel.Save(), rel.ErrDes)
        rel.IsDeleted = True
        Assert.True(rel.Save(), rel.ErrDes)
        Assert.Equal("I2", CStr(Scalar("SELECT InvID FROM Pai_Rel_Tran_Inv WHERE TranID='T3TR1'")))
        Exec("DELETE FROM Pai_Rel_Tran_Inv WHERE TranID='T3TR1'")
    End Sub
End Class
