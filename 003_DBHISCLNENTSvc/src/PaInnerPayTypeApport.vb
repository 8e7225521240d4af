' Splits an amount into a patient share and a pay-type share by looking up ratio rules for the
' patient's pay type. The lookup is either by the item's category in DT_REL_CATE_PAYTYPE or by the
' item itself in DT_REL_ITEM_PAYTYPE. Both methods turn the pay type ID (and, for categories, the
' category ID) into semicolon-separated ID lists using structure codes, build WHERE conditions
' from them and take the first row of the ordered result. They apply that row's Value_Own and
' Value_PayType ratios when its amount condition holds. ExecInnerBurdenItem also records in
' mBlnIsItemBurdened whether it applied a rule; read the flag through BlnIsItemBurdened after that
' call and before the next call resets it.
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc
Imports DB.Base.Pub.Svc
Imports DB.HIS.AppGlobal.Svc



Public Class PaInnerPayTypeApport
    Inherits DBOperBase
    Implements IInnerApport

    Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Category-level split. It returns False only when the query fails, leaving the ByRef outputs
    ''' untouched; every other path returns True.
    ''' </summary>
    Public Function ExecInnerBurdenCate(ByVal TotalAmount As Decimal, ByRef PatiAmount As Decimal, ByRef PayTypeAmount As Decimal, ByVal ItemID As String, ByVal TypeID As String) As Boolean Implements IInnerApport.ExecInnerBurdenCate
        Dim ItemPayTypeSQL As String = ""        '按项目结构查询收费项目按所属的分类结构及分类账号中批方案过程
        Dim PatiPayTypeIDs As String = ""        '只包含患者支付类别ID的串。如"SI050;SI051;"
        Dim PatiPayTypeSturctCode As String = ""    '用于获取支付类别结构码串。如"22,2,4,4"
        Dim ItemCateIDs As String = ""           '只包含收费项目分类ID的串。如"C0;C0101"
        Dim ItemCateStuctCode As String = ""    '用于获取收费项目分类结构码串。如"22,2,4,4"
        Dim ItemCateWhereStr As String = ""      '用于获取收费项目分类ID的Where字符串
        Dim PayTypeWhereStr As String = ""      '用于获取患者支付类别ID的Where字符串
        Dim ItemCateID As String = ""            '获取项目分类ID

        Dim BurdenItemPayTypeRSObj As DataResultSet = New DataResultSet '支付方式分摊特殊处理记录集

        '获取项目分类ID
        ItemCateID = PaPubType.GetItemCateID(ItemID)

        '用结构码和域ID获取结构码串
        If gApp.SysConfigs.ContainsKey("PatiPayTypeStructCode") = True Then
            ' When the PatiPayTypeStructCode setting is absent, the structure code stays an empty
            ' string and is still passed to StructStrToIDStr.
            PatiPayTypeSturctCode = gApp.SysConfigs("PatiPayTypeStructCode").CfgValue
        End If
        PatiPayTypeIDs = PaPubType.StructStrToIDStr(TypeID, PatiPayTypeSturctCode)
        '将ID串转成SQL中可用的Where字符串
        If PatiPayTypeIDs <> "" Then
            PayTypeWhereStr = PaPubType.IDStringToWhereString("DT_REL_CATE_PAYTYPE.PatiPayTypeID", PatiPayTypeIDs, ";"c, PaPubType.EnumIDSToWhereStrMode.IsEqual)
        End If

        '同上
        ItemCateStuctCode = PaPubType.GetItemCateStruct(ItemCateID)
        ItemCateIDs = PaPubType.StructStrToIDStr(ItemCateID, ItemCateStuctCode)
        If ItemCateIDs <> "" Then
            ItemCateWhereStr = PaPubType.IDStringToWhereString("DT_REL_CATE_PAYTYPE.ItemCateID", ItemCateIDs, ";"c, PaPubType.EnumIDSToWhereStrMode.IsEqual)
        End If

        '得到支付方式的分摊的SQL语句
        If PayTypeWhereStr = "" Then
            PatiAmount = TotalAmount
            PayTypeAmount = 0
            Return True
        End If
        If ItemCateWhereStr = "" Then
            PatiAmount = TotalAmount
            PayTypeAmount = 0
            Return True
        End If

        ' Only row 0 is read, so this ordering decides which matching rule wins.
        ItemPayTypeSQL = "SELECT Value_Own,Value_PayType,PayContiNote FROM DT_REL_CATE_PAYTYPE  WHERE " _
                            & ItemCateWhereStr & " And " & PayTypeWhereStr & " Order by PatiPayTypeID Desc,ItemCateID Desc"

        If DataObj.GetRs(ItemPayTypeSQL, BurdenItemPayTypeRSObj) Then
            If BurdenItemPayTypeRSObj.RowCount > 0 Then
                ' PayContiNote holds the amount condition. Empty (a database null also reads as
                ' empty through ToString) or "0" means the ratios always apply. For example,
                ' TotalAmount 100 with Value_Own 0.2 and Value_PayType 0.8 gives PatiAmount 20 and
                ' PayTypeAmount 80.
                If BurdenItemPayTypeRSObj(0, "PayContiNote").ToString = "" Or Convert.ToString(BurdenItemPayTypeRSObj(0, "PayContiNote")) = "0" Then
                    PatiAmount = TotalAmount * Convert.ToDecimal(BurdenItemPayTypeRSObj(0, "Value_Own"))
                    PayTypeAmount = TotalAmount * Convert.ToDecimal(BurdenItemPayTypeRSObj(0, "Value_PayType"))
                    Return True
                End If
                ' A plain number is an inclusive upper limit: the ratios apply only when
                ' TotalAmount is at most that number.
                If IsNumeric(BurdenItemPayTypeRSObj(0, "PayContiNote")) Then
                    If TotalAmount <= Convert.ToDecimal(BurdenItemPayTypeRSObj(0, "PayContiNote")) Then
                        PatiAmount = TotalAmount * Convert.ToDecimal(BurdenItemPayTypeRSObj(0, "Value_Own"))
                        PayTypeAmount = TotalAmount * Convert.ToDecimal(BurdenItemPayTypeRSObj(0, "Value_PayType"))
                    End If
                Else
                    ' A leading < is also an inclusive upper limit. Right keeps the last Len-1
                    ' characters, so "<150" gives 150, and a TotalAmount of 100 applies the ratios
                    ' because 100 <= 150.
                    If Left(BurdenItemPayTypeRSObj(0, "PayContiNote").ToString, 1) = "<" Then
                        If (TotalAmount <= Convert.ToDecimal(Right(BurdenItemPayTypeRSObj(0, "PayContiNote").ToString, Len(BurdenItemPayTypeRSObj(0, "PayContiNote")) - 1))) Then
                            PatiAmount = TotalAmount * Convert.ToDecimal(BurdenItemPayTypeRSObj(0, "Value_Own"))
                            PayTypeAmount = TotalAmount * Convert.ToDecimal(BurdenItemPayTypeRSObj(0, "Value_PayType"))
                        End If
                    End If
                    ' A leading > is an inclusive lower limit, so ">150" with a TotalAmount of 100
                    ' does not apply.
                    If Left(BurdenItemPayTypeRSObj(0, "PayContiNote").ToString, 1) = ">" Then
                        If TotalAmount >= Convert.ToDecimal(Right(BurdenItemPayTypeRSObj(0, "PayContiNote").ToString, Len(BurdenItemPayTypeRSObj(0, "PayContiNote")) - 1)) Then
                            PatiAmount = TotalAmount * Convert.ToDecimal(BurdenItemPayTypeRSObj(0, "Value_Own"))
                            PayTypeAmount = TotalAmount * Convert.ToDecimal(BurdenItemPayTypeRSObj(0, "Value_PayType"))
                        End If
                    End If
                End If
            Else
                ' No matching rule row, so the patient pays the whole amount.
                PatiAmount = TotalAmount
                PayTypeAmount = 0
            End If
        Else
            Return False
        End If
        ' When a condition is present but not met, or starts with another character, the outputs
        ' keep whatever the caller passed in and the result is still True.
        Return True

    End Function

    ''' <summary>
    ''' Only ExecInnerBurdenItem and the property setter change this flag; ExecInnerBurdenCate
    ''' leaves it as it was.
    ''' </summary>
    Private mBlnIsItemBurdened As Boolean = False

    ''' <summary>
    ''' Item-level split for a single ItemID. Unlike the category method, when there is no pay-type
    ''' condition or no rule row it leaves PatiAmount and PayTypeAmount as passed in and returns
    ''' True with the flag False. False is returned only when the query fails.
    ''' </summary>
    Public Function ExecInnerBurdenItem(ByVal TotalAmount As Decimal, ByRef PatiAmount As Decimal, ByRef PayTypeAmount As Decimal, ByVal ItemID As String, ByVal TypeID As String) As Boolean Implements IInnerApport.ExecInnerBurdenItem
        Dim PatiPayTypeIDs As String = ""       '只包含患者支付类别ID的串。如"SI050;SI051;"
        Dim PatiPayTypeSturctCode As String = ""    '用于获取支付类别结构码串。如"22,2,4,4"
        Dim PayTypeWhereStr As String = ""      '用于获取患者支付类别ID的Where字符串
        Dim ItemPayTypeSQL As String = ""
        Dim BurdenItemPayTypeRSObj As DataResultSet = New DataResultSet '支付方式分摊特殊处理记录集
        ' Cleared at the start of each call so the flag reflects only this call's outcome.
        mBlnIsItemBurdened = False

        If gApp.SysConfigs.ContainsKey("PatiPayTypeStructCode") = True Then
            PatiPayTypeSturctCode = gApp.SysConfigs("PatiPayTypeStructCode").CfgValue
        End If

        PatiPayTypeIDs = PaPubType.StructStrToIDStr(TypeID, PatiPayTypeSturctCode)

        If PatiPayTypeIDs <> "" Then
            PayTypeWhereStr = PaPubType.IDStringToWhereString("DT_REL_ITEM_PAYTYPE.PatiPayTypeID", PatiPayTypeIDs, ";"c, PaPubType.EnumIDSToWhereStrMode.IsEqual)
        End If

        If PayTypeWhereStr = "" Then
            Return True
        End If


        ' The ItemID has its quotes doubled. Among the matching pay-type rows, the one with the
        ' highest PatiPayTypeID sorts first and is the only one read.
        ItemPayTypeSQL = "SELECT Value_Own,Value_PayType,PolicyExpr FROM DT_REL_ITEM_PAYTYPE  WHERE  ITEMID='" & Replace(ItemID, "'", "''") & "'" _
                    & " And " & PayTypeWhereStr & " Order by PatiPayTypeID Desc"

        If DataObj.GetRs(ItemPayTypeSQL, BurdenItemPayTypeRSObj) Then
            If BurdenItemPayTypeRSObj.RowCount > 0 Then
                ' PolicyExpr works like PayContiNote in the category method: empty or "0" applies
                ' unconditionally, a number or "<N" is an inclusive upper limit, and ">N" is an
                ' inclusive lower limit. The flag becomes True exactly when the ratios are
                ' applied.
                If BurdenItemPayTypeRSObj(0, "PolicyExpr").ToString = "" Or Convert.ToString(BurdenItemPayTypeRSObj(0, "PolicyExpr")) = "0" Then
                    mBlnIsItemBurdened = True

                    PatiAmount = TotalAmount * Convert.ToDecimal(BurdenItemPayTypeRSObj(0, "Value_Own"))
                    PayTypeAmount = TotalAmount * Convert.ToDecimal(BurdenItemPayTypeRSObj(0, "Value_PayType"))
                    Return True
                End If
                If IsNumeric(BurdenItemPayTypeRSObj(0, "PolicyExpr")) Then
                    If TotalAmount <= Convert.ToDecimal(BurdenItemPayTypeRSObj(0, "PolicyExpr")) Then
                        mBlnIsItemBurdened = True
                        PatiAmount = TotalAmount * Convert.ToDecimal(BurdenItemPayTypeRSObj(0, "Value_Own"))
                        PayTypeAmount = TotalAmount * Convert.ToDecimal(BurdenItemPayTypeRSObj(0, "Value_PayType"))
                    End If
                Else
                    If Left(BurdenItemPayTypeRSObj(0, "PolicyExpr").ToString, 1) = "<" Then
                        If TotalAmount <= Convert.ToDecimal(Right(BurdenItemPayTypeRSObj(0, "PolicyExpr").ToString, Len(BurdenItemPayTypeRSObj(0, "PolicyExpr")) - 1)) Then
                            mBlnIsItemBurdened = True
                            PatiAmount = TotalAmount * Convert.ToDecimal(BurdenItemPayTypeRSObj(0, "Value_Own"))
                            PayTypeAmount = TotalAmount * Convert.ToDecimal(BurdenItemPayTypeRSObj(0, "Value_PayType"))
                        End If
                    End If
                    If Left(BurdenItemPayTypeRSObj(0, "PolicyExpr").ToString, 1) = ">" Then
                        If TotalAmount >= Convert.ToDecimal(Right(BurdenItemPayTypeRSObj(0, "PolicyExpr").ToString, Len(BurdenItemPayTypeRSObj(0, "PolicyExpr")) - 1)) Then
                            mBlnIsItemBurdened = True
                            PatiAmount = TotalAmount * Convert.ToDecimal(BurdenItemPayTypeRSObj(0, "Value_Own"))
                            PayTypeAmount = TotalAmount * Convert.ToDecimal(BurdenItemPayTypeRSObj(0, "Value_PayType"))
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
    ''' Reports whether the latest ExecInnerBurdenItem call applied an item rule; the setter
    ''' overwrites the flag directly.
    ''' </summary>
    Public Property BlnIsItemBurdened() As Boolean Implements IInnerApport.BlnIsItemBurdened
        Get
            Return mBlnIsItemBurdened
        End Get
        Set(ByVal value As Boolean)
            mBlnIsItemBurdened = value
        End Set
    End Property
End Class
