' Splits a total charge between the patient and a payment type using ratio rules kept per price
' type, looked up either by price category (DT_REL_CATE_PRICETYPE) or by single item
' (DT_REL_ITEM_PRICETYPE). Both methods build WHERE clauses from ID lists derived from TypeID and
' the PatiPayTypeStructCode config, query through the inherited DataObj and use only the first
' row. They apply its Value_Own and Value_PriceType ratios when its condition column allows. The
' item method also records in BlnIsItemBurdened whether an item rule was applied, so callers read
' that flag after calling it. Each method returns False only when the query itself fails.
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc

Public Class PaInnerPriceTypeApport
    Inherits DBOperBase
    Implements IInnerApport
    ''' <summary>
    ''' Backing field for BlnIsItemBurdened; within this class only ExecInnerBurdenItem writes it,
    ''' through the property.
    ''' </summary>
    Private mBlnIsItemBurdened As Boolean = False

    ''' <summary>
    ''' When a rule exists but its amount condition is not met, PatiAmount and PayTypeAmount keep
    ''' whatever values the caller passed in.
    ''' </summary>
    Public Function ExecInnerBurdenCate(ByVal TotalAmount As Decimal, ByRef PatiAmount As Decimal, ByRef PayTypeAmount As Decimal, ByVal ItemID As String, ByVal TypeID As String) As Boolean Implements IInnerApport.ExecInnerBurdenCate
        Dim PriceStruct As String = "" '价表结构
        Dim strIDs As String = ""
        Dim StrSQL As String = ""
        Dim ItemCateID As String = "" '物价分类ID
        Dim PriceTypeWhere As String = "" '价表ID查询条件
        Dim ItemCateIDWhere As String = "" '物价分类ID查询条件
        Dim DRs As New DataResultSet
        ItemCateID = PaPubType.GetItemCateID(ItemID)
        If gApp.SysConfigs.ContainsKey("PatiPayTypeStructCode") Then '价表结构码
            PriceStruct = gApp.SysConfigs.Item("PatiPayTypeStructCode").CfgValue
        End If

        strIDs = PaPubType.StructStrToIDStr(TypeID, PriceStruct)
        ' Parses as (strIDs = String.Empty) = False, so the clause is built only for a non-empty
        ' ID list, treated as ';'-separated.
        If strIDs = String.Empty = False Then
            PriceTypeWhere = PaPubType.IDStringToWhereString("DT_REL_CATE_PRICETYPE.PriceTypeID", strIDs, ";"c, PaPubType.EnumIDSToWhereStrMode.IsEqual)
        End If

        ' PriceStruct is reused here for the category structure, so the price-type clause above
        ' must be built first.
        PriceStruct = PaPubType.GetItemCateStruct(ItemCateID)
        strIDs = PaPubType.StructStrToIDStr(ItemCateID, PriceStruct)
        If strIDs = String.Empty = False Then
            ItemCateIDWhere = PaPubType.IDStringToWhereString("DT_REL_CATE_PRICETYPE.ItemCateID", strIDs, ";"c, PaPubType.EnumIDSToWhereStrMode.IsEqual)
        End If
        ' With no price-type clause the whole amount goes to the patient, unlike the item method,
        ' which leaves the outputs untouched in this case.
        If PriceTypeWhere = String.Empty Then
            '没有定制任何分担比例规则
            '没有对病人的分担作任何限制
            PatiAmount = TotalAmount '将所有的金额计入病人的自付金额中
            PayTypeAmount = 0
            Return True
        End If
        If ItemCateIDWhere = String.Empty Then
            '所有的物价都没有定制分担比例规则
            '没有使用此绝对分担的功能
            PatiAmount = TotalAmount
            PayTypeAmount = 0
            Return True
        End If
        ' Only row 0 is read, so the rule with the highest PriceTypeID wins, and ties go to the
        ' highest ItemCateID.
        StrSQL = "SELECT Value_Own,Value_PriceType,PriceContiNote FROM DT_REL_CATE_PRICETYPE  WHERE " & ItemCateIDWhere & " And " & PriceTypeWhere & " Order by PriceTypeID Desc,ItemCateID Desc"
        If DataObj.GetRs(StrSQL, DRs) Then
            If DRs.RowCount > 0 Then '存在这样的规则
                If DRs(0, "PriceContiNote").ToString = "" OrElse CStr(DRs(0, "PriceContiNote")) = "0" Then
                    '没有规定分担的条件
                    PatiAmount = TotalAmount * CDec(DRs(0, "Value_Own"))
                    PayTypeAmount = TotalAmount * CDec(DRs(0, "Value_PriceType"))
                ElseIf IsNumeric(DRs(0, "PriceContiNote")) Then
                    '满足此条件时，需要按比例分担
                    If TotalAmount <= CDec(DRs(0, "PriceContiNote")) Then
                        PatiAmount = TotalAmount * CDec(DRs(0, "Value_Own"))
                        PayTypeAmount = TotalAmount * CDec(DRs(0, "Value_PriceType"))
                    End If
                Else
                    '首先检查是否小于绝对值
                    If Left(DRs(0, "PriceContiNote").ToString, 1) = "<" Then
                        ' Right(s, Len - 1) drops the leading operator. With "<500", TotalAmount
                        ' 200, Value_Own 0.2 and Value_PriceType 0.8, the comparison 200 <= 500
                        ' holds, giving PatiAmount 40 and PayTypeAmount 160.
                        If TotalAmount <= CDec(Microsoft.VisualBasic.Right(DRs(0, "PriceContiNote").ToString, Len(DRs(0, "PriceContiNote")) - 1)) Then
                            PatiAmount = TotalAmount * CDec(DRs(0, "Value_Own"))
                            PayTypeAmount = TotalAmount * CDec(DRs(0, "Value_PriceType"))
                        End If
                    End If
                    '首先检查是否大于绝对值
                    If Left(DRs(0, "PriceContiNote").ToString, 1) = ">" Then
                        ' The ">" form is inclusive as well, so a total equal to the limit still
                        ' takes the ratios.
                        If TotalAmount >= CDec(Microsoft.VisualBasic.Right(DRs(0, "PriceContiNote").ToString, Len(DRs(0, "PriceContiNote")) - 1)) Then
                            PatiAmount = TotalAmount * CDec(DRs(0, "Value_Own"))
                            PayTypeAmount = TotalAmount * CDec(DRs(0, "Value_PriceType"))
                        End If
                    End If
                End If
            Else
                '此计算方式不包括在内
                PatiAmount = TotalAmount
                PayTypeAmount = 0
            End If
        Else
            Return False
        End If
        Return True
    End Function

    Public Function ExecInnerBurdenItem(ByVal TotalAmount As Decimal, ByRef PatiAmount As Decimal, ByRef PayTypeAmount As Decimal, ByVal ItemID As String, ByVal TypeID As String) As Boolean Implements IInnerApport.ExecInnerBurdenItem
        Dim strIDs As String = ""
        Dim StrSQL As String
        Dim PriceStruct As String = "" '价表结构
        Dim PriceTypeWhere As String = "" '价表ID查询条件
        Dim DRs As New DataResultSet
        ' The flag is reset on every call, so it reflects only this call's outcome.
        Me.BlnIsItemBurdened = False
        If gApp.SysConfigs.ContainsKey("PatiPayTypeStructCode") Then '价表结构码
            PriceStruct = gApp.SysConfigs.Item("PatiPayTypeStructCode").CfgValue
        End If
        strIDs = PaPubType.StructStrToIDStr(TypeID, PriceStruct)
        If strIDs = String.Empty = False Then
            PriceTypeWhere = PaPubType.IDStringToWhereString("DT_REL_ITEM_PRICETYPE.PriceTypeID", strIDs, ";"c, PaPubType.EnumIDSToWhereStrMode.IsEqual)
        End If
        ' Returns True without changing PatiAmount or PayTypeAmount, and the flag stays False.
        If PriceTypeWhere = String.Empty Then
            '没有定制任何分担比例规则
            '没有对病人的分担作任何限制
            Return True
        End If
        ' Doubling single quotes keeps an apostrophe in ItemID from ending the SQL literal.
        StrSQL = "SELECT Value_Own,Value_PriceType,PolicyExpr FROM DT_REL_ITEM_PRICETYPE  WHERE  ITEMID='" & Replace(ItemID, "'", "''") & "' And " & PriceTypeWhere & " Order by PriceTypeID Desc"
        If DataObj.GetRs(StrSQL, DRs) Then
            ' With no rows the outputs are left unchanged and the flag stays False, so callers can
            ' fall back to another rule.
            If DRs.RowCount > 0 Then '存在这样的规则
                ' Uses Or, not OrElse, so both sides are evaluated; the same condition forms as in
                ' the category method apply to PolicyExpr.
                If DRs(0, "PolicyExpr").ToString = "" Or CStr(DRs(0, "PolicyExpr")) = "0" Then
                    '没有规定分担的条件
                    Me.BlnIsItemBurdened = True
                    PatiAmount = TotalAmount * CDec(DRs(0, "Value_Own"))
                    PayTypeAmount = TotalAmount * CDec(DRs(0, "Value_PriceType"))
                ElseIf IsNumeric(DRs(0, "PolicyExpr")) Then
                    '满足此条件时，需要按比例分担
                    If TotalAmount <= CDec(DRs(0, "PolicyExpr")) Then
                        Me.BlnIsItemBurdened = True
                        PatiAmount = TotalAmount * CDec(DRs(0, "Value_Own"))
                        PayTypeAmount = TotalAmount * CDec(DRs(0, "Value_PriceType"))
                    End If
                Else
                    '首先检查是否小于绝对值
                    If Left(DRs(0, "PolicyExpr").ToString, 1) = "<" Then
                        If TotalAmount <= CDec(Microsoft.VisualBasic.Right(DRs(0, "PolicyExpr").ToString, Len(DRs(0, "PolicyExpr")) - 1)) Then
                            Me.BlnIsItemBurdened = True
                            PatiAmount = TotalAmount * CDec(DRs(0, "Value_Own"))
                            PayTypeAmount = TotalAmount * CDec(DRs(0, "Value_PriceType"))
                        End If
                    End If
                    '首先检查是否大于绝对值
                    If Left(DRs(0, "PolicyExpr").ToString, 1) = ">" Then
                        If TotalAmount >= CDec(Microsoft.VisualBasic.Right(DRs(0, "PolicyExpr").ToString, Len(DRs(0, "PolicyExpr")) - 1)) Then
                            Me.BlnIsItemBurdened = True
                            PatiAmount = TotalAmount * CDec(DRs(0, "Value_Own"))
                            PayTypeAmount = TotalAmount * CDec(DRs(0, "Value_PriceType"))
                        End If
                    End If
                End If
            End If
        Else
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Read by callers after ExecInnerBurdenItem to learn whether an item-level rule set the
    ''' amounts.
    ''' </summary>
    Public Property BlnIsItemBurdened() As Boolean Implements IInnerApport.BlnIsItemBurdened
        Get
            '表示当前折扣是否为物价折扣
            Return mBlnIsItemBurdened
        End Get
        Set(ByVal Value As Boolean)
            mBlnIsItemBurdened = Value
        End Set
    End Property
End Class
