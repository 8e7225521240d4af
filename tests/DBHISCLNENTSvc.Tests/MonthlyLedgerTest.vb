Imports DB.Base.Data.Svc
Imports DB.HIS.CLN.ENT.Svc
Imports Xunit

''' <summary>
''' 月结账 Me_St_Month: 按月记入出库(MAccSave)与年结转(MYBTransfer)
''' </summary>
Public Class MonthlyLedgerTest
    Private Shared Function NewMonth() As EnMeStMonth
        Exec("DELETE FROM Me_St_Month WHERE ItemID LIKE 'T3MO%'")
        Dim mo As New EnMeStMonth
        mo.DataObj = NewData()
        Return mo
    End Function

    ''' <summary>
    ''' Reads one column of the T3O1/T3MO01 row for the given year.
    ''' </summary>
    Private Shared Function Col(ByVal year As Integer, ByVal column As String) As Decimal
        Return CDec(Scalar("SELECT " & column & " FROM Me_St_Month WHERE Year=" & year & " AND OrgID_Pl='T3O1' AND ItemID='T3MO01'"))
    End Function

    <Fact>
    Public Sub PostsMonthsAndCarriesClosingBalanceIntoNextYear()
        Dim mo As EnMeStMonth = NewMonth()
        ' Arguments are site, item, direction, quantity, three amounts, year and month. Direction
        ' 0 with month 0 writes the M00E opening columns.
        Assert.True(mo.MAccSave("T3O1", "T3MO01", 0, 5D, 10D, 11D, 12D, 1901, 0))
        Assert.True(mo.MAccSave("T3O1", "T3MO01", 1, 10D, 20D, 22D, 24D, 1901, 3))
        ' Two inbound posts to the same month add up: 10 + 1 = 11 in M03I_Q.
        Assert.True(mo.MAccSave("T3O1", "T3MO01", 1, 1D, 2D, 2D, 2D, 1901, 3))
        Assert.True(mo.MAccSave("T3O1", "T3MO01", -1, 4D, 8D, 9D, 10D, 1901, 11))
        Assert.Equal(11D, Col(1901, "M03I_Q"))
        Assert.Equal(4D, Col(1901, "M11O_Q"))
        Assert.Equal(5D, Col(1901, "M00E_Q"))

        ' The next year's opening is this year's closing. Quantity: 5 + 11 − 4 = 12. First amount
        ' (the _C column): 10 + 20 + 2 − 8 = 24.
        Assert.True(mo.MYBTransfer(1902, "T3O1", "T3MO01"), mo.ErrDes)
        Assert.Equal(12D, Col(1902, "M00E_Q"))
        Assert.Equal(24D, Col(1902, "M00E_C"))
        Assert.True(mo.MAccSave("T3O1", "T3MO01", 1, 3D, 0D, 0D, 0D, 1902, 1))
        ' A blank site and the item code "T3MO" still reach this row. Re-running the transfer
        ' keeps the opening at 12 and leaves the posted month-1 inbound of 3 in place.
        Assert.True(mo.MYBTransfer(1902, "", "T3MO"), mo.ErrDes)
        Assert.Equal(12D, Col(1902, "M00E_Q"))
        Assert.Equal(3D, Col(1902, "M01I_Q"))

        ' Direction 2 is rejected. So is a transfer to 1904, which has no 1903 rows for this item,
        ' and one to year 1.
        Assert.False(mo.MAccSave("T3O1", "T3MO01", 2, 1D, 0D, 0D, 0D, 1901, 1))
        Assert.False(mo.MYBTransfer(1904, "T3O1", "T3MO01"))
        Assert.False(mo.MYBTransfer(1, "T3O1", "T3MO01"))
    End Sub
End Class
