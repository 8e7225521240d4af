Imports DB.Base.Data.Svc
Imports DB.HIS.CLN.ENT.Svc
Imports Xunit

''' <summary>
''' 药品库存 Me_St_Cur: 入出库、按患者项目入出库、库存量、批号及数量
''' </summary>
Public Class PharmacyStockTest
    Private Shared Function NewStock() As EnMeStCur
        ' Clears stock and item rows for every T3ST code so each test starts empty.
        Exec("DELETE FROM Me_St_Cur WHERE ItemID LIKE 'T3ST%'", "DELETE FROM DT_ITEM WHERE ItemID LIKE 'T3ST%'")
        Dim st As New EnMeStCur
        st.DataObj = NewData()
        Return st
    End Function

    <Fact>
    Public Sub StorageInOutAndQuantities()
        Dim st As EnMeStCur = NewStock()
        ' Arguments are site, item, batch, direction, quantity and three amounts. T3O1/B1 gets +10
        ' then −4 (6 left). A blank batch at T3O1 gets +2, and B1 at T3O2 gets +3.
        Assert.True(st.StorageSave("T3O1", "T3ST01", "B1", 1, 10D, 50D, 60D, 70D))
        Assert.True(st.StorageSave("T3O1", "T3ST01", "B1", -1, 4D, 20D, 24D, 28D))
        Assert.True(st.StorageSave("T3O1", "T3ST01", "", 1, 2D, 0D, 0D, 0D))
        Assert.True(st.StorageSave("T3O2", "T3ST01", "B1", 1, 3D, 0D, 0D, 0D))

        Assert.Equal(6D, st.OStorageQuant("T3O1", "T3ST01", "B1"))
        ' Passing False after the batch drops the batch filter: 6 + 2 = 8, the same as giving no
        ' batch.
        Assert.Equal(8D, st.OStorageQuant("T3O1", "T3ST01", "B1", False))
        Assert.Equal(8D, st.OStorageQuant("T3O1", "T3ST01"))
        ' AStorageQuant sums over all sites: B1 is 6 + 3 = 9, and all batches 11.
        Assert.Equal(9D, st.AStorageQuant("T3ST01", "B1"))
        Assert.Equal(11D, st.AStorageQuant("T3ST01"))
        ' The first amount nets out too: 50 − 20 = 30.
        Assert.Equal(30D, CDec(Scalar("SELECT Storage_C FROM Me_St_Cur WHERE OrgID_Pl='T3O1' AND ItemID='T3ST01' AND BatchCode='B1'")))

        Dim rs As DataResultSet = st.GetBatchQuants("T3O1", "T3ST01")
        Assert.Equal(2, rs.RowCount)
        ' A blank batch is stored as "000000" and is listed first, before B1 with 6.
        Assert.Equal("000000", rs(0, "BatchCode"))
        Assert.Equal(6D, CDec(rs(1, "Storage_Q")))
        ' With False the batches are merged: the first row carries 8.
        Assert.Equal(8D, CDec(st.GetBatchQuants("T3O1", "T3ST01", False)(0, "Storage_Q")))
    End Sub

    <Fact>
    Public Sub StorageWithoutDateKeepsBatchExpiry()
        Dim st As EnMeStCur = NewStock()
        Assert.True(st.StorageSave("T3O1", "T3ST01", "B1", 1, 10D, 0D, 0D, 0D, "2030-06-30"))
        ' Later posts that pass no expiry date keep the one recorded for the batch.
        Assert.True(st.StorageSave("T3O1", "T3ST01", "B1", 1, 5D, 0D, 0D, 0D))
        Assert.True(st.StorageSave("T3O1", "T3ST01", "B1", -1, 2D, 0D, 0D, 0D))
        Assert.Equal("2030-06-30", st.GetBatchQuantsAry("T3O1", "T3ST01")(0).InValidDate)
    End Sub

    <Fact>
    Public Sub IssueThatWritesNothingFails()
        Dim st As EnMeStCur = NewStock()
        ' An issue that writes no stock row fails, with ErrDes mentioning ItemID.
        Assert.False(st.StorageSave("T3O1", "T3ST" & New String("9"c, 100), "B1", -1, 1D, 0D, 0D, 0D))
        Assert.Contains("ItemID", st.DataObj.ErrDes)
    End Sub

    <Fact>
    Public Sub EmptySiteFails()
        Dim st As EnMeStCur = NewStock()
        ' A blank site is rejected by both save paths.
        Assert.False(st.StorageSave("", "T3ST01", "B1", 1, 10D, 50D, 60D, 70D))
        Assert.False(st.StorageSaveFromPati("", "T3ST02", "B1", 1, 10D, DGlobal.enumInvStockType.enumOther))
    End Sub

    <Fact>
    Public Sub StorageFromPatiTakesAmountsFromItemPrices()
        Dim st As EnMeStCur = NewStock()
        Exec("INSERT INTO DT_ITEM (ItemID, CostPrice, WholesalesPrice, SalesPrice, RetailFactor) VALUES ('T3ST02', 2.5, 3, 4, 5)")
        ' Amounts are quantity × DT_ITEM price ÷ RetailFactor. Cost: 10 × 2.5 ÷ 5 = 5 in, 5 × 2.5
        ' ÷ 5 = 2.5 out, leaving 2.5. Likewise 3 and 4 are left for wholesale and sales.
        Assert.True(st.StorageSaveFromPati("T3O1", "T3ST02", "B1", 1, 10D, DGlobal.enumInvStockType.enumOther))
        Assert.True(st.StorageSaveFromPati("T3O1", "T3ST02", "B1", -1, 5D, DGlobal.enumInvStockType.enumOther))
        Dim rs As New DataResultSet
        Assert.True(NewData().GetRs("SELECT * FROM Me_St_Cur WHERE ItemID='T3ST02'", rs))
        Assert.Equal(5D, CDec(rs("Storage_Q")))
        Assert.Equal(2.5D, CDec(rs("Storage_C")))
        Assert.Equal(3D, CDec(rs("Storage_W")))
        Assert.Equal(4D, CDec(rs("Storage_S")))
        ' Direction 0 fails, and so does an item with no DT_ITEM row to price it.
        Assert.False(st.StorageSaveFromPati("T3O1", "T3ST02", "B1", 0, 5D, DGlobal.enumInvStockType.enumOther))
        Assert.False(st.StorageSaveFromPati("T3O1", "T3ST03", "B1", 1, 5D, DGlobal.enumInvStockType.enumOther))
    End Sub
End Class
