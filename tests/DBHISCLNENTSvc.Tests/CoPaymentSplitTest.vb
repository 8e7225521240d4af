Imports DB.Base.Data.Svc
Imports DB.HIS.CLN.ENT.Svc
Imports Xunit

''' <summary>
''' 内部分摊(IInnerApport): 按支付类别/价表, 先项目规则再分类规则, 含金额界限
''' </summary>
Public Class CoPaymentSplitTest
    ''' <summary>
    ''' Every test here calls this first: it sets PatiPayTypeStructCode to the same code as category
    ''' Q301's Struct, clears leftover rules for item T3AP1 and every category starting with Q3,
    ''' then puts T3AP1 in Q301, so each test starts with no pay-type or price-type rules.
    ''' </summary>
    Private Shared Sub Setup()
        SetSysConfig("PatiPayTypeStructCode", "0204")
        Exec("DELETE FROM DT_ITEM WHERE ItemID='T3AP1'", "DELETE FROM DT_ITEM_CATE WHERE ItemCateID LIKE 'Q3%'",
             "DELETE FROM DT_REL_CATE_PAYTYPE WHERE ItemCateID LIKE 'Q3%'", "DELETE FROM DT_REL_ITEM_PAYTYPE WHERE ItemID='T3AP1'",
             "DELETE FROM DT_REL_CATE_PRICETYPE WHERE ItemCateID LIKE 'Q3%'", "DELETE FROM DT_REL_ITEM_PRICETYPE WHERE ItemID='T3AP1'",
             "INSERT INTO DT_ITEM (ItemID, ItemCateID) VALUES ('T3AP1', 'Q301')",
             "INSERT INTO DT_ITEM_CATE (ItemCateID, Struct) VALUES ('Q301', '0204')")
    End Sub

    ''' <summary>
    ''' Both outputs start at -1, so a call that applies no rule shows up as {-1, -1}. The method
    ''' must still return True in that case, because the Assert fails the test otherwise. The result
    ''' is {patient share, covered share}.
    ''' </summary>
    Private Shared Function Split(ByVal apport As IInnerApport, ByVal cate As Boolean, ByVal total As Decimal, ByVal typeID As String) As Decimal()
        Dim pati As Decimal = -1D, payType As Decimal = -1D
        ' Each call gets a fresh data object. The cast means every IInnerApport used here must
        ' also be a DBOperBase.
        CType(apport, DBOperBase).DataObj = NewData()
        If cate Then
            Assert.True(apport.ExecInnerBurdenCate(total, pati, payType, "T3AP1", typeID))
        Else
            Assert.True(apport.ExecInnerBurdenItem(total, pati, payType, "T3AP1", typeID))
        End If
        Return New Decimal() {pati, payType}
    End Function

    <Fact>
    Public Sub PayTypeSplitsByCategoryAndItem()
        Setup()
        Dim apport As IInnerApport = New PaInnerPayTypeApport
        ' With no category rule at all, the whole total falls to the patient: {200, 0}.
        Assert.Equal(New Decimal() {200D, 0D}, Split(apport, True, 200D, "S305"))
        ' The rule is stored on category Q3, not Q301, so a rule on a parent category code reaches
        ' the item's category.
        Exec("INSERT INTO DT_REL_CATE_PAYTYPE (PatiPayTypeID, ItemCateID, Value_Own, Value_PayType, PayContiNote) VALUES ('S305', 'Q3', 0.2, 0.8, '')")
        ' 200 × 0.2 = 40 own and 200 × 0.8 = 160 covered.
        Assert.Equal(New Decimal() {40D, 160D}, Split(apport, True, 200D, "S305"))
        Exec("UPDATE DT_REL_CATE_PAYTYPE SET PayContiNote='<100' WHERE ItemCateID='Q3'")
        ' A '<100' condition fails for a total of 200. The outputs stay at -1 rather than falling
        ' back to the {200, 0} no-rule split.
        Assert.Equal(New Decimal() {-1D, -1D}, Split(apport, True, 200D, "S305"))
        Exec("UPDATE DT_REL_CATE_PAYTYPE SET PayContiNote='>100' WHERE ItemCateID='Q3'")
        Assert.Equal(New Decimal() {40D, 160D}, Split(apport, True, 200D, "S305"))

        ' No item rule exists yet, so the item path leaves the outputs untouched and clears
        ' BlnIsItemBurdened.
        Assert.Equal(New Decimal() {-1D, -1D}, Split(apport, False, 200D, "S305"))
        Assert.False(apport.BlnIsItemBurdened)
        ' The item rule is stored under pay type S3, yet it is queried with S305, so a parent
        ' pay-type code also matches.
        Exec("INSERT INTO DT_REL_ITEM_PAYTYPE (ItemID, PatiPayTypeID, Value_Own, Value_PayType, PolicyExpr) VALUES ('T3AP1', 'S3', 0.1, 0.9, '300')")
        ' 200 × 0.1 = 20 and 200 × 0.9 = 180. The flag turns True only when an item rule was
        ' applied.
        Assert.Equal(New Decimal() {20D, 180D}, Split(apport, False, 200D, "S305"))
        Assert.True(apport.BlnIsItemBurdened)
        ' With a total of 400 the '300' policy no longer lets the rule apply, and the flag drops
        ' back to False. The flag therefore reflects only the latest call.
        Assert.Equal(New Decimal() {-1D, -1D}, Split(apport, False, 400D, "S305"))
        Assert.False(apport.BlnIsItemBurdened)
        ' The setting is shared by all tests, so it is cleared again before returning.
        SetSysConfig("PatiPayTypeStructCode", Nothing)
    End Sub

    <Fact>
    Public Sub PriceTypeSplitsByCategoryAndItem()
        Setup()
        Dim apport As IInnerApport = New PaInnerPriceTypeApport
        Assert.Equal(New Decimal() {100D, 0D}, Split(apport, True, 100D, "P305"))
        ' A condition of '0' still lets the rule apply to a total of 100.
        Exec("INSERT INTO DT_REL_CATE_PRICETYPE (PriceTypeID, ItemCateID, Value_Own, Value_PriceType, PriceContiNote) VALUES ('P305', 'Q301', 0.5, 0.5, '0')")
        Assert.Equal(New Decimal() {50D, 50D}, Split(apport, True, 100D, "P305"))
        Exec("INSERT INTO DT_REL_ITEM_PRICETYPE (ItemID, PriceTypeID, Value_Own, Value_PriceType, PolicyExpr) VALUES ('T3AP1', 'P305', 0.3, 0.7, '>50')")
        ' '>50' holds for 100, giving 100 × 0.3 = 30 and 100 × 0.7 = 70.
        Assert.Equal(New Decimal() {30D, 70D}, Split(apport, False, 100D, "P305"))
        Assert.True(apport.BlnIsItemBurdened)
        ' With the structure code cleared, Q301's category rule stops matching, and the call falls
        ' back to the {100, 0} default.
        SetSysConfig("PatiPayTypeStructCode", Nothing)
        Assert.Equal(New Decimal() {100D, 0D}, Split(apport, True, 100D, "P305"))
    End Sub

    <Fact>
    Public Sub CategoryRuleOfTheOwnTypeWinsOverItsParent()
        Setup()
        ' Q301 gets rules under both the parent type (S3, P3) and the exact type (S305, P305),
        ' with different ratios, so the result shows which one wins.
        Exec("INSERT INTO DT_REL_CATE_PAYTYPE (PatiPayTypeID, ItemCateID, Value_Own, Value_PayType, PayContiNote) VALUES ('S3', 'Q301', 0.9, 0.1, ''), ('S305', 'Q301', 0.2, 0.8, '')",
             "INSERT INTO DT_REL_CATE_PRICETYPE (PriceTypeID, ItemCateID, Value_Own, Value_PriceType, PriceContiNote) VALUES ('P3', 'Q301', 0.9, 0.1, ''), ('P305', 'Q301', 0.5, 0.5, '')")
        ' 40/160 comes from the S305 ratios 0.2/0.8. The S3 ratios would have given 180/20.
        Assert.Equal(New Decimal() {40D, 160D}, Split(New PaInnerPayTypeApport, True, 200D, "S305"))
        ' The P305 rule gives 200 × 0.5 on each side, not the 180/20 of P3.
        Assert.Equal(New Decimal() {100D, 100D}, Split(New PaInnerPriceTypeApport, True, 200D, "P305"))
        SetSysConfig("PatiPayTypeStructCode", Nothing)
    End Sub
End Class
