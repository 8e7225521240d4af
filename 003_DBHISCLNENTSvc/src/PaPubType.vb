' Maps the enums used by outpatient and inpatient billing to the code strings stored in the
' database, and maps those codes back. It also holds shared helpers for receipt-number lists,
' inpatient ID issuing, date-group lookup, input checks and SQL filter text. Each GetXxxID method
' indexes a private array by the enum's integer value, so enum order and array order must match,
' and the GetXxx methods that take a string walk the reverse mapping. The receipt helpers all read
' one text format: comma-separated entries that are either a single number or a "start-end" range.
' Database helpers open their own DataAccess.NewInstance("") unless one is passed in, and settings
' come from gApp.SysConfigs or the per-client LocalConfigs.
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc
Imports DB.Base.Pub.PubLib

Public Class PaPubType

    ''' <summary>
    ''' Stored codes for enumPaoPayType, read by position, so PaoCommonPayType gives "0" and
    ''' PaoRekBackPayType gives "2". Every array here is indexed directly by an enum value, so a
    ''' value outside an array's bounds raises IndexOutOfRangeException rather than returning a
    ''' default.
    ''' </summary>
    Private Shared AryPaoPayType() As String = {"0", "1", "2"}
    ''' <summary>
    ''' ReturnRekCommon (0) is stored as "1" and ReturnRekBack (1) as "-1"; the position is the enum
    ''' value, not the stored text.
    ''' </summary>
    Private Shared AryReturnFlag() As String = {"1", "-1"}
    ''' <summary>
    ''' The order differs from the enum: PaoVisit (0) maps to "1", PaoRek (1) to "0" and PaoBill (2)
    ''' to "2".
    ''' </summary>
    Private Shared AryReturnType() As String = {"1", "0", "2"}
    Private Shared AryExpSrcType() As String = {"0", "1", "2"}
    ''' <summary>
    ''' Six codes for the six enumOutStatus members in declaration order, so eiOutStatusLeftHosp (5)
    ''' gives "09".
    ''' </summary>
    Private Shared AryOutStatusID() As String = {"00", "02", "11", "06", "07", "09"}
    Private Shared AryRegistTypeCate() As String = {"0", "1"}
    Private Shared AryVisitUseMode() As String = {"0", "1", "2", "3"}
    Private Shared AryBookUseMode() As String = {"0", "1", "2"}
    ''' <summary>
    ''' Parallel to enumPayMode and read in reverse by GetPayMode. A new pay mode needs an entry
    ''' here and a matching branch there, or GetPayMode maps its code back to eiPayCash.
    ''' </summary>
    Private Shared AryPayMode() As String = {"0000", "0100", "0002", "0200", "0101"}
    ''' <summary>
    ''' This array and the next four are parallel, twelve entries each, indexed by EnumInvType.
    ''' Entry k holds the type code, relation table, receipt table, relation key field and split
    ''' table for the same type, and an empty string means the type has no such table. PaiBalance
    ''' (7) shares code "0500" with PaiRek (5), so GetInvType turns "0500" back into PaiRek.
    ''' </summary>
    Private Shared AryInvTypeID() As String = {"0000", "0100", "0200", "0300", "0400", "0500", "0600", "0500", "0700", "0800", "", "0301"}
    Private Shared AryInvRelTable() As String = {"Pao_Rel_Inv", "Pao_Rel_Inv", "Pao_Rel_Inv", "Pao_Rel_Inv", "Pai_Rel_Tran_Inv", "Pai_Rel_Tran_Inv", "Pai_Rel_Tran_Inv", "Pai_Rel_Tran_Inv", "", "", "", "Pao_Rel_Inv"}
    Private Shared AryInvTable() As String = {"Pao_Inv", "Pao_Inv", "Pao_Inv", "Pao_Inv", "Pai_Inv", "Pai_Inv", "Pai_Inv", "Pai_Inv", "", "", "", "Pao_Inv"}
    Private Shared AryInvRelFieldID() As String = {"RekID", "RekID", "RekID", "RekID", "TranID", "TranID", "TranID", "TranID", "", "", "", "RekID"}
    ''' <summary>
    ''' PaoVisitReserve (0), PaoPay (2) and PaiPayAfterRek (6) have receipt tables but an empty
    ''' split table here.
    ''' </summary>
    Private Shared AryInvSplitTable() As String = {"", "Pao_Inv_Split", "", "Pao_Inv_Split", "Pai_Inv_Split", "Pai_Inv_Split", "", "Pai_Inv_Split", "", "", "", "Pao_Inv_Split"}
    ''' <summary>
    ''' Stored codes for EnumInvInOutType, each equal to the enum value written as text.
    ''' </summary>
    Private Shared AryInvInOutPropID() As String = {"0", "1", "2", "3", "4"}

    ''' <summary>
    ''' The four inpatient arrays follow enumPaiPayType, enumPaiRekType, EnumPaiResStatus and
    ''' EnumPaiInStatus by position; for example, PaiOutRekNotResult (3) reads "12" from
    ''' AryPaiInStatus.
    ''' </summary>
    Private Shared AryPaiPayType() As String = {"0", "1", "2", "3", "4", "5"}
    Private Shared AryPaiRekType() As String = {"0", "1", "2", "3", "4"}
    Private Shared AryPaiResStatus() As String = {"00", "01", "02", "03", "04"}
    Private Shared AryPaiInStatus() As String = {"00", "10", "11", "12"}
    '门诊计价主事务---新增
    Public enumRecordBackFlag As Boolean = True
    Public Const c_PaoUserCateID As String = "701"
    '门诊计价主事务---新增
    Public Const c_SaveCancel As String = "Cancel"
    Public Const c_PaiUserCateID As String = "801"
    '选中病人状态："00":挂号未缴费,"11":挂号或代缴未计价,"02":已缴费,"06":离院不结算,"07":已结算"09":取消
    '选中病人状态:"00":新入院登记,"10":已确定需住院，在病区等待，"11":已确定需住院的都在病区,"12":已入院办完住院手续人在病区
    '选中病人状态:"00":未预约,"01":已通知未确认,"02":作废,"03":已超时作废,"04":已完成入院
    Public Enum enumPaoPayType As Integer
        PaoCommonPayType = 0    '一般计价
        PaoRekPayType = 1       '可退费收款
        PaoRekBackPayType = 2   '可退费退收
    End Enum

    Public Shared Function GetPaoPayTypeID(ByVal enumValue As enumPaoPayType) As String
        Return AryPaoPayType(enumValue)
    End Function

    Public Enum enumReturnFlag As Integer
        ReturnRekCommon = 0  '正常退费
        ReturnRekBack = 1    '冲账退款
    End Enum

    Public Shared Function GetReturnFlagID(ByVal enumValue As enumReturnFlag) As String
        Return AryReturnFlag(enumValue)
    End Function

    Public Enum enumReturnType As Integer
        PaoVisit = 0
        PaoRek = 1
        PaoBill = 2
    End Enum

    Public Shared Function GetReturnTypeID(ByVal enumValue As enumReturnType) As String
        Return AryReturnType(enumValue)
    End Function

    Public Enum EnumExpSrcType As Integer
        NowRek = 0     '即时退
        AccountRek = 1 '一般退费
        DepositRek = 2  '退押金
    End Enum

    Public Shared Function GetExpSrcTypeID(ByVal enumValue As EnumExpSrcType) As String
        Return AryExpSrcType(enumValue)
    End Function

    Public Enum enumOutStatus As Integer
        '选中病人状态：00.未挂号 01.已预约未挂号  02 -已挂号开就诊卡 03 - 已开就诊卡需订货 04.收款日结 
        '选中病人状态："00":挂号未缴费,"11":挂号或代缴未计价,"02":已缴费,"06":离院不结算,"07":已结算"09":取消
        eiOutStatusOutVisit = 0
        eiOutStatusJiZhen = 1
        eiOutStatusLiuGuan = 2
        eiOutStatuFenZhen = 3
        eiOutStatusJieZhen = 4
        eiOutStatusLeftHosp = 5
    End Enum

    Public Shared Function GetOutStatusID(ByVal enumValue As enumOutStatus) As String
        Return AryOutStatusID(enumValue)
    End Function

    Public Enum enumRecordType As Integer
        InputType = 0
        BackNegType = 1
        BackInputType = 2
    End Enum

    Public Enum EnumKeyDownEnterStatus As Integer
        ChangeAmount = 0
        BeforeSave = 1
        Save = 2
        AfterSave = 3
    End Enum

    Public Enum enumRegistTypeCate As Integer
        RegistOrg = 0
        RegistEmp = 1
    End Enum

    Public Shared Function GetRegistTypeCateID(ByVal enumValue As enumRegistTypeCate) As String
        Return AryRegistTypeCate(enumValue)
    End Function

    Public Enum enumVisitClinicType As Integer
        ClinicVisit = 0
        EmerVisit = 1
    End Enum

    Public Enum enumVisitType As Integer
        FirstVisit = 0
        ResumeVisit = 1
    End Enum

    Public Enum enumVisitUseMode As Integer
        LocaleVisit = 0
        TelVisit = 1
        NoteVisit = 2
        DoctorBooking = 3
    End Enum

    Public Shared Function GetVisitUseModeID(ByVal enumValue As enumVisitUseMode) As String
        Return AryVisitUseMode(enumValue)
    End Function

    Public Enum enumBookUseMode As Integer
        LocaleBook = 0
        TelBook = 1
        NetBook = 2
    End Enum

    Public Shared Function GetBookUseModeID(ByVal enumValue As enumBookUseMode) As String
        Return AryBookUseMode(enumValue)
    End Function

    Public Enum enumPayMode As Integer
        eiPayCash = 0
        eiPayCheck = 1
        eiPayBankCard = 2
        eiPayHospCard = 3
        eiPOCheck = 4
    End Enum

    Public Shared Function GetPayModeID(ByVal enumValue As enumPayMode) As String
        Return AryPayMode(enumValue)
    End Function

    ''' <summary>
    ''' An ID with no branch reaches End Function and returns the default 0, eiPayCash.
    ''' </summary>
    Public Shared Function GetPayMode(ByVal PayModeID As String) As enumPayMode

        ' Matches exact text against the five AryPayMode codes with no trimming, so " 0000" or
        ' "0000 " also falls through to the default.
        If PayModeID = "0000" Then Return enumPayMode.eiPayCash
        If PayModeID = "0100" Then Return enumPayMode.eiPayCheck
        If PayModeID = "0002" Then Return enumPayMode.eiPayBankCard
        If PayModeID = "0200" Then Return enumPayMode.eiPayHospCard
        If PayModeID = "0101" Then Return enumPayMode.eiPOCheck

    End Function

    Public Enum EnumNavPatiType As Integer

        PatiNavFromNone = 0
        '挂号1；收费20；急诊30；住院40；住院预约42；出生登记60
        PatiNavFromPatiID = 1
        PatiNavFromCardNum = 2

        PatiNavFromOutPatiID = 3
        PatiNavFromOutSerialNo = 4
        PatiNavFromOutReserveID = 5
        PatiNavFromOutPrePayID = 6
        PatiNavFromOutInvoiceID = 7
        PatiNavFromOutOrderID = 8
        PatiNavFromOutApplyID = 9
        PatiNavFromOutSettleID = 10
        PatiNavFromPatiName = 11

        PatiNavFromInPatiID = 12
        PatiNavFromInReserveID = 13
        PatiNavFromInSerialNum = 14

        PatiNavFromBurden = 15
        PatiAddResourseTemp = 16

    End Enum

    ''' <summary>
    ''' Reverse of GetNavPatiTypeID. "00" has no branch, and it returns the default 0,
    ''' PatiNavFromNone, as does any unknown code.
    ''' </summary>
    Public Shared Function GetNavPatiType(ByVal strPatiNavTypeID As String) As EnumNavPatiType

        If strPatiNavTypeID = "01" Then Return EnumNavPatiType.PatiNavFromPatiID
        If strPatiNavTypeID = "02" Then Return EnumNavPatiType.PatiNavFromCardNum
        If strPatiNavTypeID = "20" Then Return EnumNavPatiType.PatiNavFromOutPatiID
        If strPatiNavTypeID = "24" Then Return EnumNavPatiType.PatiNavFromOutSerialNo
        If strPatiNavTypeID = "22" Then Return EnumNavPatiType.PatiNavFromOutReserveID
        If strPatiNavTypeID = "23" Then Return EnumNavPatiType.PatiNavFromOutPrePayID
        If strPatiNavTypeID = "26" Then Return EnumNavPatiType.PatiNavFromOutInvoiceID
        If strPatiNavTypeID = "28" Then Return EnumNavPatiType.PatiNavFromOutOrderID
        If strPatiNavTypeID = "30" Then Return EnumNavPatiType.PatiNavFromOutApplyID
        If strPatiNavTypeID = "27" Then Return EnumNavPatiType.PatiNavFromOutSettleID
        If strPatiNavTypeID = "29" Then Return EnumNavPatiType.PatiNavFromPatiName
        If strPatiNavTypeID = "40" Then Return EnumNavPatiType.PatiNavFromInPatiID
        If strPatiNavTypeID = "42" Then Return EnumNavPatiType.PatiNavFromInReserveID
        If strPatiNavTypeID = "44" Then Return EnumNavPatiType.PatiNavFromInSerialNum
        If strPatiNavTypeID = "60" Then Return EnumNavPatiType.PatiNavFromBurden
        If strPatiNavTypeID = "65" Then Return EnumNavPatiType.PatiAddResourseTemp

    End Function

    Public Shared Function GetNavPatiTypeID(ByVal enumPatiNavType As EnumNavPatiType) As String
        ' Built on each call rather than held in a shared field. Its 17 codes follow the 17
        ' EnumNavPatiType members in order, so PatiNavFromOutSerialNo (4) gives "24" and
        ' PatiNavFromOutReserveID (5) gives "22".
        Dim AryNavPatiTypeID() As String = {"00", "01", "02", "20", "24", "22", "23", "26", "28", "30", "27", "29", "40", "42", "44", "60", "65"}
        Return AryNavPatiTypeID(enumPatiNavType)
    End Function

    Public Enum EnumClinicType
        Pa = 0  '身份账户
        Pao = 1
        Pai = 2
    End Enum

    Public Enum EnumInvIDCreateMode As Integer
        InvIDCreateBySystem = 0
        InvIDCreateByUserNoCfg = 1
        InvIDCreateByUserWithCfg = 2
    End Enum

    Public Enum EnumInvTranUseMode
        BackCanc = 0   '退回作废
        ReNewPrintCanc = 1 '重打印作废
        CommonCanc = 2   '一般作废
        CommonUse = 3    '正常使用
    End Enum

    Public Enum EnumInvType As Integer
        PaoVisitReserve = 0   '预约挂号
        PaoVisit = 1    '就诊挂号
        PaoPay = 2   '门诊预交
        PaoRek = 3      '结算
        PaiPay = 4 '住院预交
        PaiRek = 5   '出院结算
        PaiPayAfterRek = 6  '结算后补交
        PaiBalance = 7    '仅用于住院未结算的收据 只结算不出院结算不收钱
        PaAccount = 8      '帐户记录
        PaSendCard = 9     '寄发收据
        EmptyTran = 10     '未定义的空事务类型
        PaoRekPayType = 11 '2:4结算2:退收4:其他
    End Enum

    ''' <summary>
    ''' Reads the receipt-number creation mode for a receipt type from a per-type system setting. A
    ''' missing key returns InvIDCreateBySystem. A present value goes through Val, which reads
    ''' leading digits and gives 0 for non-numeric text. A value other than 0, 1 or 2, such as "3",
    ''' matches no If and reaches End Function, which returns the enum default 0,
    ''' InvIDCreateBySystem.
    ''' </summary>
    Public Shared Function GetInvIDCreateMode(ByVal enumInvType As EnumInvType) As EnumInvIDCreateMode
        Select Case enumInvType
            Case PaPubType.EnumInvType.PaoPay
                If Not gApp.SysConfigs.ContainsKey("OutPrePayInvIDCreateMode") Then Return EnumInvIDCreateMode.InvIDCreateBySystem
                Dim PayInvIDCreateMode As Double = Val(gApp.SysConfigs("OutPrePayInvIDCreateMode").CfgValue)
                If PayInvIDCreateMode = 0 Then Return EnumInvIDCreateMode.InvIDCreateBySystem
                If PayInvIDCreateMode = 1 Then Return EnumInvIDCreateMode.InvIDCreateByUserNoCfg
                If PayInvIDCreateMode = 2 Then Return EnumInvIDCreateMode.InvIDCreateByUserWithCfg
            Case PaPubType.EnumInvType.PaoVisitReserve
                If Not gApp.SysConfigs.ContainsKey("OutVisitReserveInvIDCreateMode") Then Return EnumInvIDCreateMode.InvIDCreateBySystem
                Dim VisitReserveInvIDCreateMode As Double = Val(gApp.SysConfigs("OutVisitReserveInvIDCreateMode").CfgValue)
                If VisitReserveInvIDCreateMode = 0 Then Return EnumInvIDCreateMode.InvIDCreateBySystem
                If VisitReserveInvIDCreateMode = 1 Then Return EnumInvIDCreateMode.InvIDCreateByUserNoCfg
                If VisitReserveInvIDCreateMode = 2 Then Return EnumInvIDCreateMode.InvIDCreateByUserWithCfg
            Case PaPubType.EnumInvType.PaoVisit
                If Not gApp.SysConfigs.ContainsKey("OutVisitInvIDCreateMode") Then Return EnumInvIDCreateMode.InvIDCreateBySystem
                Dim VisitInvIDCreateMode As Double = Val(gApp.SysConfigs("OutVisitInvIDCreateMode").CfgValue)
                If VisitInvIDCreateMode = 0 Then Return EnumInvIDCreateMode.InvIDCreateBySystem
                If VisitInvIDCreateMode = 1 Then Return EnumInvIDCreateMode.InvIDCreateByUserNoCfg
                If VisitInvIDCreateMode = 2 Then Return EnumInvIDCreateMode.InvIDCreateByUserWithCfg
            ' PaoRek and PaoRekPayType share one setting, so changing OutSettleInvIDCreateMode
            ' affects both.
            Case PaPubType.EnumInvType.PaoRek, PaPubType.EnumInvType.PaoRekPayType
                If Not gApp.SysConfigs.ContainsKey("OutSettleInvIDCreateMode") Then Return EnumInvIDCreateMode.InvIDCreateBySystem
                Dim SettleInvIDCreateMode As Double = Val(gApp.SysConfigs("OutSettleInvIDCreateMode").CfgValue)
                If SettleInvIDCreateMode = 0 Then Return EnumInvIDCreateMode.InvIDCreateBySystem
                If SettleInvIDCreateMode = 1 Then Return EnumInvIDCreateMode.InvIDCreateByUserNoCfg
                If SettleInvIDCreateMode = 2 Then Return EnumInvIDCreateMode.InvIDCreateByUserWithCfg
            Case PaPubType.EnumInvType.PaiPay
                If Not gApp.SysConfigs.ContainsKey("InPayInvIDCreateMode") Then Return EnumInvIDCreateMode.InvIDCreateBySystem
                Dim PayInvIDCreateMode As Double = Val(gApp.SysConfigs("InPayInvIDCreateMode").CfgValue)
                If PayInvIDCreateMode = 0 Then Return EnumInvIDCreateMode.InvIDCreateBySystem
                If PayInvIDCreateMode = 1 Then Return EnumInvIDCreateMode.InvIDCreateByUserNoCfg
                If PayInvIDCreateMode = 2 Then Return EnumInvIDCreateMode.InvIDCreateByUserWithCfg
            Case PaPubType.EnumInvType.PaiRek
                If Not gApp.SysConfigs.ContainsKey("InSettleInvIDCreateMode") Then Return EnumInvIDCreateMode.InvIDCreateBySystem
                Dim SettleInvIDCreateMode As Double = Val(gApp.SysConfigs("InSettleInvIDCreateMode").CfgValue)
                If SettleInvIDCreateMode = 0 Then Return EnumInvIDCreateMode.InvIDCreateBySystem
                If SettleInvIDCreateMode = 1 Then Return EnumInvIDCreateMode.InvIDCreateByUserNoCfg
                If SettleInvIDCreateMode = 2 Then Return EnumInvIDCreateMode.InvIDCreateByUserWithCfg
            Case PaPubType.EnumInvType.PaSendCard
                If Not gApp.SysConfigs.ContainsKey("SendCardNoCreateMode") Then Return EnumInvIDCreateMode.InvIDCreateBySystem
                Dim SendCardCreateMode As Double = Val(gApp.SysConfigs("SendCardNoCreateMode").CfgValue)
                If SendCardCreateMode = 0 Then Return EnumInvIDCreateMode.InvIDCreateBySystem
                If SendCardCreateMode = 1 Then Return EnumInvIDCreateMode.InvIDCreateByUserNoCfg
                If SendCardCreateMode = 2 Then Return EnumInvIDCreateMode.InvIDCreateByUserWithCfg
            Case PaPubType.EnumInvType.PaAccount
                If Not gApp.SysConfigs.ContainsKey("AccountInvCreateMode") Then Return EnumInvIDCreateMode.InvIDCreateBySystem
                Dim AccountInvCreateMode As Double = Val(gApp.SysConfigs("AccountInvCreateMode").CfgValue)
                If AccountInvCreateMode = 0 Then Return EnumInvIDCreateMode.InvIDCreateBySystem
                If AccountInvCreateMode = 1 Then Return EnumInvIDCreateMode.InvIDCreateByUserNoCfg
                If AccountInvCreateMode = 2 Then Return EnumInvIDCreateMode.InvIDCreateByUserWithCfg
            ' PaiPayAfterRek, PaiBalance and EmptyTran have no setting of their own and get system
            ' numbering.
            Case Else
                Return EnumInvIDCreateMode.InvIDCreateBySystem
        End Select
    End Function

    Public Shared Function GetInvTypeID(ByVal enumInvType As EnumInvType) As String
        Return AryInvTypeID(enumInvType)
    End Function

    Public Shared Function GetInvRelTable(ByVal enumInvType As EnumInvType) As String
        Return AryInvRelTable(enumInvType)
    End Function

    Public Shared Function GetInvTable(ByVal enumInvType As EnumInvType) As String
        Return AryInvTable(enumInvType)
    End Function

    Public Shared Function GetInvRelFieldID(ByVal enumInvType As EnumInvType) As String
        Return AryInvRelFieldID(enumInvType)
    End Function

    Public Shared Function GetInvSplitTable(ByVal enumInvType As EnumInvType) As String
        Return AryInvSplitTable(enumInvType)
    End Function

    ''' <summary>
    ''' Reverse of GetInvTypeID for the distinct codes. Any unknown code, including the empty
    ''' string, returns EmptyTran. No code yields PaiBalance, because "0500" belongs to PaiRek.
    ''' </summary>
    Public Shared Function GetInvType(ByVal InvTypeID As String) As EnumInvType
        Select Case InvTypeID
            Case "0000"
                Return EnumInvType.PaoVisitReserve
            Case "0100"
                Return EnumInvType.PaoVisit
            Case "0200"
                Return EnumInvType.PaoPay
            Case "0300"
                Return EnumInvType.PaoRek
            Case "0301"
                Return EnumInvType.PaoRekPayType
            Case "0400"
                Return EnumInvType.PaiPay
            Case "0500"
                Return EnumInvType.PaiRek
            Case "0600"
                Return EnumInvType.PaiPayAfterRek
            Case "0700"
                Return EnumInvType.PaAccount
            Case "0800"
                Return EnumInvType.PaSendCard
            Case Else
                Return EnumInvType.EmptyTran
        End Select
    End Function

    ''' <summary>
    ''' Returns the template keys for a receipt type as an ArrayList. It first looks for a leaf code
    ''' of the same code type that sits under the same parent as the receipt type's code and whose
    ''' CtrValue1 equals PayBurdenNo; if none is found, the receipt type's own code is used. The
    ''' chosen code's CtrValue0 is read from the cached gApp.DTCodes rather than the database and
    ''' split on ';'. "A;B;C" gives three items, and an empty value gives one empty item.
    ''' </summary>
    Public Shared Function GetInvTempleteStr(ByVal InvType As EnumInvType, ByVal PayBurdenNo As String) As ArrayList

        Dim invTypeID As String = GetInvTypeID(InvType)
        Dim DA As DataAccess = DataAccess.NewInstance("")
        ' PayBurdenNo has its single quotes doubled before it goes into the text. invTypeID comes
        ' from the fixed code array and is inserted as it is.
        Dim SqlStr As String = "Select CodeID From Dt_Code Where CodeTypeID='010109' AND Leaf=1 AND CtrValue1='" & Replace(PayBurdenNo, "'", "''") & "' AND UpCode=(Select UpCode From Dt_Code Where CodeTypeID='010109' AND CodeID='" & invTypeID & "')"
        Dim strCodeID, CtrStr As String
        ' Appending "" makes the result a string, so the Length test below can tell that no
        ' matching code was found.
        strCodeID = DA.GetScalar(SqlStr) & ""
        If strCodeID.Length = 0 Then strCodeID = invTypeID
        CtrStr = gApp.DTCodes.Items("010109")(strCodeID).CtrValue0

        Dim AllKey As New ArrayList

        AllKey.Clear()
        ' Split runs once for the bound and once per item. Each piece is stored in order,
        ' including empty pieces from doubled or trailing semicolons.
        For i = 0 To Split(CtrStr, ";").Length - 1
            AllKey.Add(Split(CtrStr, ";").GetValue(i))
        Next

        Return AllKey
    End Function

    Public Enum EnumSendCardNoFormatMode As Int32
        YYYYMMDD = 0
        Number = 1
        Other = 2
    End Enum

    ''' <summary>
    ''' Maps the SendCardNoFormatMode setting "0", "1" or "2" to the three modes. A missing key or
    ''' any exception returns Other. A present key with another value, such as "5", passes all three
    ''' Ifs and returns the enum default 0, YYYYMMDD.
    ''' </summary>
    Public Shared Function SendCardNoFormatMode() As EnumSendCardNoFormatMode
        Try
            If gApp.SysConfigs.ContainsKey("SendCardNoFormatMode") Then
                If gApp.SysConfigs("SendCardNoFormatMode").CfgValue = "0" Then Return EnumSendCardNoFormatMode.YYYYMMDD
                If gApp.SysConfigs("SendCardNoFormatMode").CfgValue = "1" Then Return EnumSendCardNoFormatMode.Number
                If gApp.SysConfigs("SendCardNoFormatMode").CfgValue = "2" Then Return EnumSendCardNoFormatMode.Other
            Else
                Return EnumSendCardNoFormatMode.Other
            End If
        Catch ex As Exception
            Return EnumSendCardNoFormatMode.Other
        End Try
    End Function

    Public Enum EnumInvInOutType As Integer
        InvInOutComm = 0
        InvInOutUsage = 1
        InvBuy = 2
        InvSendOut = 3
        InvCanc = 4
    End Enum

    Public Shared Function GetInvInOutTypeID(ByVal enumValue As EnumInvInOutType) As String
        Return AryInvInOutPropID(enumValue)
    End Function

    ''' <summary>
    ''' Builds an operation string from the client's operator ID, the server time and a random
    ''' number from 1 to 100000. The time parts are plain integers without zero padding, so the
    ''' length varies: hour 9, minute 5 and second 3 add "953" rather than "090503". If reading or
    ''' parsing the server time fails, the result is empty. The operator lookup runs outside the
    ''' Try, so its exceptions reach the caller.
    ''' </summary>
    Public Shared Function GetOperDateTimeString(ByVal ClientID As String) As String

        Dim DA As DataAccess = DataAccess.NewInstance("")
        Dim ServerDateTime As String, OperDate As String

        Try
            ServerDateTime = DA.GetServerTime("yyyy-MM-dd HH:mm:ss")
            ' Substring(2, 2) keeps the last two digits of the four-digit year.
            OperDate = CDate(ServerDateTime).Year.ToString.Substring(2, 2) & CDate(ServerDateTime).Month.ToString & CDate(ServerDateTime).Day.ToString & CDate(ServerDateTime).Hour & CDate(ServerDateTime).Minute & CDate(ServerDateTime).Second
        Catch ex As Exception
            Return ""
        End Try

        ' Int(100000 * Rnd()) lies between 0 and 99999, so adding 1 gives 1 to 100000.
        Return gApp.GetClientAppData(ClientID).gOperID & OperDate & CInt(Int((100000 * Rnd()) + 1)).ToString

    End Function

    ''' <summary>
    ''' Reads the CodeValue of one date-type code and takes the begin and end times from its
    ''' "H(begin,end)" part. For "W(01)H(08:00:00,12:00:00)", "H(" starts at index 5. The Substring
    ''' drops the last character, which it takes to be ')', and keeps "08:00:00,12:00:00", which the
    ''' comma splits into "08:00:00" and "12:00:00". False comes back only for an empty CodeValue. A
    ''' value with no "H(", with "H(" at index 0, or with no comma returns True and leaves both
    ''' ByRef outputs as passed.
    ''' </summary>
    Public Shared Function GetDateTypeDateInfo(ByVal strDateTypeID As String, _
                        ByRef strRetBegDate As String, _
                        ByRef strRetEndDate As String) As Boolean
        Dim SqlStr As String, iPos As Int32, strTemp As String
        SqlStr = "SELECT CodeValue FROM Dt_Code WHERE CodeTypeID='000501' AND CodeID = '" & _
            Replace(strDateTypeID, "'", "''") & "'"
        Dim DA As DataAccess = DataAccess.NewInstance("")
        strTemp = DA.GetScalar(SqlStr).ToString()
        If strTemp <> "" Then
            iPos = strTemp.IndexOf("H(")
            If iPos > 0 Then
                strTemp = strTemp.Substring(iPos + 2, strTemp.Length - iPos - 3)
                iPos = strTemp.IndexOf(",")
                If iPos > 0 Then
                    strRetBegDate = strTemp.Substring(0, iPos)
                    strRetEndDate = strTemp.Substring(iPos + 1)
                End If
            End If
        Else
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Finds the date-group codes that apply on the given day at the server's current time of day.
    ''' Only strDateTypeID "10" is handled; any other ID returns an empty string. Rows for the
    ''' weekday are scanned in CodeID order. A row with no H window puts its CodeID in strAll,
    ''' replacing the previous one rather than appending, and a row whose window holds the time sets
    ''' strOne. If row 1001 has no window and row 1003's window covers the time, the result is
    ''' "1001,1003".
    ''' </summary>
    Public Shared Function GetDateTypeLocateInfo(ByVal strTheDay As String, _
                                    ByVal strDateTypeID As String) As String
        Dim rsTemp As New DataResultSet, intTemp As Int32, strSql As String
        Dim iPos, ResCount As Integer, strCodes As String
        Dim strini As String, strAll As String, strOne As String, strDateStr As String
        Dim blnDayShifted As Boolean = False
        Dim DA As DataAccess = DataAccess.NewInstance("")
Again:
        strAll = ""
        strOne = ""
        Dim bolIgnor As Boolean = False '组中是否有H条件
        Dim Sevdate = DA.GetServerTime("yyyy-MM-dd HH:mm:ss")
        ' Keeps the date part of strTheDay and replaces its time with the server's time of day.
        ' This step runs again after each jump to Again, so a shifted day also takes the current
        ' server time.
        strIni = Format(CDate(Sevdate), "HH:mm:ss")
        strTheDay = Format(CDate(strTheDay), "yyyy-MM-dd ") & strIni
        If strDateTypeID = "10" Then
            Try
                ' Weekday with vbMonday numbers Monday 1 through Sunday 7, giving prefixes W(01)
                ' to W(07).
                intTemp = Weekday(CDate(strTheDay), vbMonday)
                strDateStr = "W(0" & intTemp & ")"
                strIni = Format(CDate(strTheDay), "HH:mm:ss")
            Catch
                Throw New Exception("日期转换星期数失败!")
            End Try
            strSql = "SELECT CodeID, CodeValue, Leaf FROM Dt_Code WHERE CodeTypeID='000501' AND CodeID LIKE '" & strDateTypeID & "%' AND CodeValue LIKE '" & strDateStr & "%' ORDER BY CodeID"
            ' A failed query throws, and so does an empty result for the weekday.
            If DA.GetRs(strSql, rsTemp) Then
                ResCount = rsTemp.RowCount
                If ResCount = 0 Then
                    Throw New Exception("数据库没有相应的日期组!")
                ElseIf ResCount > 0 Then
                    Dim strBeg, strEnd As String
                    rsTemp.MoveFirst()
                    While Not rsTemp.EOF
                        ' InStr is 1-based, so iPos is the position of H counted from 1, and 0
                        ' means the value has no H.
                        iPos = InStr(1, rsTemp("CodeValue"), "H")
                        If iPos = 0 Then
                            strAll = rsTemp("CodeID") & ","
                        End If
                        If iPos > 0 Then
                            ' With a 1-based iPos, Substring(iPos + 1, ...) starts just after "H("
                            ' and drops the final character. "W(01)H(08:00:00,12:00:00)" has its H
                            ' at 6 and yields "08:00:00,12:00:00".
                            strCodes = CType(rsTemp("CodeValue"), String).Substring(iPos + 1, CType(rsTemp("CodeValue"), String).Length - iPos - 2)
                            If strCodes <> "" Then
                                ' The comma splits the window into begin and end. Times are
                                ' compared as HH:mm:ss text, which orders the same way as the
                                ' clock for zero-padded values.
                                strBeg = strCodes.Substring(0, InStr(1, strCodes, ",") - 1)
                                strEnd = strCodes.Substring(InStr(1, strCodes, ","), strCodes.Length - InStr(1, strCodes, ","))
                                If strIni >= strBeg And strIni <= strEnd Then
                                    strOne = CType(rsTemp("CodeID"), String)
                                    ' A match returns at once only when a row without a window has
                                    ' already been seen. Otherwise the scan continues, and a later
                                    ' match can replace strOne.
                                    If strAll <> "" Then
                                        Return strAll & strOne
                                    End If
                                Else
                                    ' An end earlier than the begin marks a window that crosses
                                    ' midnight, such as 22:00:00 to 06:00:00; a time of 23:00:00
                                    ' matches through the first branch.
                                    If strEnd < strBeg Then

                                        If strIni >= strBeg And strIni <= "24:00:00" Then
                                            strOne = CType(rsTemp("CodeID"), String)
                                            If strAll <> "" Then
                                                Return strAll & strOne
                                            End If
                                        ElseIf strIni >= "00:00:00" And strIni <= strEnd Then
                                            ' A time after midnight inside a crossing window
                                            ' belongs to the previous day's group, so the day
                                            ' moves back by one and the search restarts.
                                            ' blnDayShifted allows only one restart; on that
                                            ' second pass the matching row is returned.
                                            strTheDay = Format(CDate(strTheDay).AddDays(-1), "yyyy-MM-dd HH:mm:ss")
                                            If blnDayShifted = False Then
                                                blnDayShifted = True
                                                GoTo Again
                                            Else
                                                strOne = CType(rsTemp("CodeID"), String)
                                                Return strAll & strOne
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        rsTemp.MoveNext()
                    End While
                End If
                ' Reached when the scan ends without an early return. It gives whatever strAll and
                ' strOne last held, which may be an empty string.
                Return strAll & strOne
            Else
                Throw New Exception("查询失败!")
            End If
        End If
        Return strAll & strOne
    End Function

    ''' <summary>
    ''' Removes the range strStar to strEnd from a receipt list. The remaining list comes back in
    ''' strInvStr and its first number in strInvNow. A range entry that holds both ends is cut
    ''' around them: "0001-0010" minus 0003 to 0005 leaves "0001-0002,0006-0010", with strInvNow
    ''' "0001". Other entries are kept whole, and written numbers are left-padded with zeros to the
    ''' length of strStar. On an exception, ModPub.SetErr records the error and False comes back,
    ''' with both ByRef values unchanged because they are written only after the Try.
    ''' </summary>
    Public Shared Function GetBackInvStrAndInvNow(ByRef strInvStr As String, ByVal strStar As String, ByVal strEnd As String, ByRef strInvNow As String) As Boolean
        '改了:开始，结束号:strInvStr，strInvNow
        Dim strRest As String = "", strNow As String = "", intPadLen As Integer
        Dim spl() As String, s3() As String
        Dim strPiece As String = ""
        ' An empty list, start or end returns False without touching the ByRef values.
        If strInvStr = "" Or strStar = "" Or strEnd = "" Then Return False
        intPadLen = strStar.Length
        Try
            spl = strInvStr.Split(",")
            For i = 0 To spl.Length - 1
                strPiece = ""
                s3 = spl.GetValue(i).split("-")
                ' A first entry that is a single number is dropped only by a one-number removal
                ' equal to it. Otherwise it is kept and also becomes strNow.
                If i = 0 And s3.Length = 1 Then
                    If strStar = strEnd Then
                        If strStar <> s3.GetValue(i) Then
                            strNow = s3.GetValue(i).ToString.PadLeft(intPadLen - s3.GetValue(i).ToString.Length, "0")
                            strPiece = s3.GetValue(i).ToString.PadLeft(intPadLen, "0")
                        End If
                    Else
                        strNow = s3.GetValue(i).ToString.PadLeft(intPadLen - s3.GetValue(i).ToString.Length, "0")
                        strPiece = s3.GetValue(i).ToString.PadLeft(intPadLen, "0")
                    End If
                Else
                    ' A later single number follows the same keep-or-drop rule but does not set
                    ' strNow.
                    If s3.Length = 1 Then
                        If strStar = strEnd Then
                            If strStar <> s3.GetValue(0) Then
                                If strPiece <> "" Then
                                    strPiece = strPiece.PadLeft(intPadLen, "0") & "," & s3.GetValue(0).ToString.PadLeft(intPadLen, "0")
                                Else
                                    strPiece = s3.GetValue(0).ToString.PadLeft(intPadLen, "0")
                                End If
                            Else
                                strPiece = ""
                            End If
                        Else
                            strPiece = s3.GetValue(0).ToString.PadLeft(intPadLen, "0")
                        End If
                    Else
                        ' Val returns a Double and Convert.ToInt64 parses the entry's text, so
                        ' both sides compare as numbers whatever their leading zeros.
                        If Val(strStar) >= Convert.ToInt64(s3.GetValue(0)) And Val(strStar) <= Convert.ToInt64(s3.GetValue(1)) Then
                            If Val(strEnd) >= Convert.ToInt64(s3.GetValue(0)) And Val(strEnd) <= Convert.ToInt64(s3.GetValue(1)) Then
                                ' A removal equal to the whole range drops the entry. A removal
                                ' starting at the range's first number keeps end+1 to the last
                                ' number, written as one number when only one is left, so
                                ' 0001-0005 minus 0001 to 0004 leaves "0005".
                                If Val(strStar) = Convert.ToInt64(s3.GetValue(0)) And Val(strEnd) = Convert.ToInt64(s3.GetValue(1)) Then
                                    strPiece = ""
                                ElseIf Val(strStar) = Convert.ToInt64(s3.GetValue(0)) And Val(strEnd) < Convert.ToInt64(s3.GetValue(1)) Then
                                    If Val(strEnd) + 1 = Convert.ToInt64(s3.GetValue(1)) Then
                                        strPiece = Convert.ToInt64(s3.GetValue(1)).ToString.PadLeft(intPadLen, "0")
                                    Else
                                        strPiece = (Val(strEnd) + 1).ToString.PadLeft(intPadLen, "0") + "-" + Convert.ToInt64(s3.GetValue(1)).ToString.PadLeft(intPadLen, "0")
                                    End If
                                End If
                                ' A removal ending at the range's last number keeps the first
                                ' number to start-1, so 0001-0005 minus 0003 to 0005 leaves
                                ' "0001-0002".
                                If Val(strStar) > Convert.ToInt64(s3.GetValue(0)) And Val(strEnd) = Convert.ToInt64(s3.GetValue(1)) Then
                                    If Val(strStar) - 1 = Convert.ToInt64(s3.GetValue(0)) Then
                                        strPiece = Convert.ToInt64(s3.GetValue(0)).ToString.PadLeft(intPadLen, "0")
                                    Else
                                        strPiece = Convert.ToInt64(s3.GetValue(0)).ToString.PadLeft(intPadLen, "0") + "-" + (Val(strStar) - 1).ToString.PadLeft(intPadLen, "0")
                                    End If
                                End If
                                ' A removal strictly inside splits the entry in two, each half
                                ' written as one number or a range by its size. 0001-0005 minus
                                ' 0003 leaves "0001-0002,0004-0005", and 0001-0003 minus 0002
                                ' leaves "0001,0003".
                                If Val(strStar) > Convert.ToInt64(s3.GetValue(0)) And Val(strEnd) < Convert.ToInt64(s3.GetValue(1)) Then
                                    If Val(strStar) - 1 = Convert.ToInt64(s3.GetValue(0)) And Val(strEnd) + 1 = Convert.ToInt64(s3.GetValue(1)) Then
                                        strPiece = Convert.ToInt64(s3.GetValue(0)).ToString.PadLeft(intPadLen, "0") + "," + Convert.ToInt64(s3.GetValue(1)).ToString.PadLeft(intPadLen, "0")
                                    ElseIf Val(strStar) - 1 = Convert.ToInt64(s3.GetValue(0)) And Val(strEnd) + 1 < Convert.ToInt64(s3.GetValue(1)) Then
                                        strPiece = Convert.ToInt64(s3.GetValue(0)).ToString.PadLeft(intPadLen, "0") _
                                              + "," + (Val(strEnd) + 1).ToString.PadLeft(intPadLen, "0") _
                                              + "-" + Convert.ToInt64(s3.GetValue(1)).ToString.PadLeft(intPadLen, "0")
                                    End If
                                    If Val(strStar) - 1 > Convert.ToInt64(s3.GetValue(0)) And Val(strEnd) + 1 = Convert.ToInt64(s3.GetValue(1)) Then
                                        strPiece = Convert.ToInt64(s3.GetValue(0)).ToString.PadLeft(intPadLen, "0") _
                                              + "-" + (Val(strStar) - 1).ToString.PadLeft(intPadLen, "0") _
                                              + "," + Convert.ToInt64(s3.GetValue(1)).ToString.PadLeft(intPadLen, "0")
                                    End If
                                    If Val(strStar) - 1 > Convert.ToInt64(s3.GetValue(0)) And Val(strEnd) + 1 < Convert.ToInt64(s3.GetValue(1)) Then
                                        strPiece = Convert.ToInt64(s3.GetValue(0)).ToString.PadLeft(intPadLen, "0") _
                                              + "-" + (Val(strStar) - 1).ToString.PadLeft(intPadLen, "0") _
                                              + "," + (Val(strEnd) + 1).ToString.PadLeft(intPadLen, "0") _
                                              + "-" + Convert.ToInt64(s3.GetValue(1)).ToString.PadLeft(intPadLen, "0")
                                    End If
                                End If
                            Else
                                ' Only the start lies in this range, so the entry is kept whole
                                ' and re-padded; the same happens below when the start lies
                                ' outside it.
                                strPiece = s3.GetValue(0).ToString.PadLeft(intPadLen, "0") + "-" + s3.GetValue(1).ToString.PadLeft(intPadLen, "0")
                            End If
                        Else
                            strPiece = s3.GetValue(0).ToString.PadLeft(intPadLen, "0") + "-" + s3.GetValue(1).ToString.PadLeft(intPadLen, "0")
                        End If
                    End If
                End If
                ' An empty strRest is replaced rather than joined, so no leading comma appears when
                ' the first element was removed entirely.
                If strRest = "" Then
                    strRest = strPiece
                Else
                    If strPiece <> "" Then
                        strRest = strRest + "," + strPiece
                    End If
                End If
            Next

            ' When no single first entry set strNow, the first number of the remaining list is
            ' used, so "0006-0010,0020" gives "0006".
            If strNow = "" AndAlso strRest <> "" Then
                strNow = Split(Split(strRest, ",")(0), "-")(0).ToString
            End If
        Catch ex As Exception
            ModPub.SetErr("取票据张数出错:" + ex.Message)
            Return False
        End Try

        strInvStr = strRest
        strInvNow = strNow
        Return True
    End Function

    ''' <summary>
    ''' Copies an object graph by writing it to memory with BinaryFormatter and reading it back, so
    ''' Source and every object it references must be serializable. A failure while writing shows a
    ''' message box and returns Nothing. The Deserialize call comes after the Try, so its exceptions
    ''' reach the caller.
    ''' </summary>
    Public Shared Function DeepSerClone(ByVal Source As Object) As Object

        Dim objStream = New System.IO.MemoryStream()
        Dim objBF = New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()

        Try
            ' The Clone state is passed to any serialization callbacks that inspect the
            ' StreamingContext.
            objBF.Context = New System.Runtime.Serialization.StreamingContext(Runtime.Serialization.StreamingContextStates.Clone)
            objBF.Serialize(objStream, Source)
            ' Rewinding is required; without it, Deserialize would start reading at the end of the
            ' stream.
            objStream.Position = 0
        Catch e As Exception
            MsgBox("克隆对象时出错!" & e.Message)
            Return Nothing
        End Try

        Return objBF.Deserialize(objStream)

    End Function

    ''' <summary>
    ''' Counts receipts in a list of the same form. An empty string gives 0. "0001-0010" gives 9
    ''' from its difference plus 1, so 10, and each single number counts 1.
    ''' </summary>
    Public Shared Function GetInvoiceCount(ByVal strInvStr As String) As Int64

        Dim invListStr() As String
        Dim invoiceArr() As String, i As Int32, invoiceCount As Int64 = 0 '票据张数
        If strInvStr = "" Then Return 0
        Try
            invListStr = strInvStr.Split(",")
            For i = 0 To invListStr.Length - 1
                ' An entry with more than one dash, such as "1-5-8", adds each adjacent pair:
                ' (5-1+1) + (8-5+1) = 9, so the shared 5 counts twice. A non-numeric part, or one
                ' too large for Int64, throws, and the message is rethrown with a hint about too
                ' many digits.
                invoiceArr = invListStr.GetValue(i).split("-")
                If invoiceArr.Length = 1 Then
                    invoiceCount = invoiceCount + 1
                    Continue For
                End If
                For iicount = 0 To invoiceArr.Length - 1
                    If iicount <> 0 Then
                        invoiceCount = invoiceCount + (Convert.ToInt64(invoiceArr.GetValue(iicount)) - Convert.ToInt64(invoiceArr.GetValue(iicount - 1))) + 1
                    End If
                Next
            Next
        Catch ex As Exception
            Throw New Exception("取票据张数出错:" + ex.Message + "(可能输入位数超长)!")
        End Try
        Return invoiceCount
    End Function

    ''' <summary>
    ''' Returns the smallest number in a receipt list, in the text it had there with its leading
    ''' zeros, so "0020-0030,0005" gives "0005". Both ends of each range are checked, and a numStar
    ''' of zero means no number has been chosen yet. Parse failures are rethrown with a prefixed
    ''' message, and an empty list returns an empty string.
    ''' </summary>
    Public Shared Function GetStartInvStrNo(ByVal strInvStr As String) As String
        Dim invListStr() As String, numStar As Int64 '开始号
        Dim invoiceArr() As String, i As Int32, strReturn As String = ""
        If strInvStr = "" Then Return ""
        Try
            invListStr = strInvStr.Split(",")
            For i = 0 To invListStr.Length - 1
                invoiceArr = invListStr.GetValue(i).split("-")
                If invoiceArr.Length = 1 Then
                    If numStar = 0 Then
                        numStar = Convert.ToInt64(invoiceArr.GetValue(0))
                        strReturn = invoiceArr.GetValue(0)
                    Else
                        If numStar > Convert.ToInt64(invoiceArr.GetValue(0)) Then
                            numStar = Convert.ToInt64(invoiceArr.GetValue(0))
                            strReturn = invoiceArr.GetValue(0)
                        End If
                    End If
                    Continue For
                End If
                If numStar = 0 Then
                    numStar = Convert.ToInt64(invoiceArr.GetValue(0))
                    strReturn = invoiceArr.GetValue(0)
                Else
                    If numStar > Convert.ToInt64(invoiceArr.GetValue(0)) Then
                        numStar = Convert.ToInt64(invoiceArr.GetValue(0))
                        strReturn = invoiceArr.GetValue(0)
                    End If
                End If
                If numStar > Convert.ToInt64(invoiceArr.GetValue(1)) Then
                    numStar = Convert.ToInt64(invoiceArr.GetValue(1))
                    strReturn = invoiceArr.GetValue(1)
                End If
            Next
            GetStartInvStrNo = strReturn
        Catch ex As Exception
            Throw New Exception("取收据串中起始号出错:" + ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Checks that a new range strStar to strEnd overlaps no entry of an existing receipt list,
    ''' returning True when it is clear. Each overlap throws inside the Try, and the Catch at the
    ''' end turns it into False, so the caller gets False without the message. Entries that fail to
    ''' parse as Int64 are skipped, and an empty list returns True.
    ''' </summary>
    Public Shared Function ValiInInvStrRule(ByVal strInvStr As String, _
                                            ByVal strStar As String, _
                                            ByVal strEnd As String) As Boolean
        Dim invListStr() As String, i As Int32 '开始号
        Dim invoiceArr() As String
        Dim bliReturn As Boolean = True
        Dim lngStr, lngEnd As Int64
        If strInvStr = "" Then Return True
        Try
            invListStr = strInvStr.Split(",")
            For i = 0 To invListStr.Length - 1
                invoiceArr = invListStr.GetValue(i).split("-")
                ' A single number n conflicts when it equals the start or the end or lies strictly
                ' between them: 0005 is hit by 0003 to 0008 but not by 0006 to 0008.
                If invoiceArr.Length = 1 Then
                    '检测整个字段是否有#号
                    Try
                        lngStr = Convert.ToInt64(invoiceArr.GetValue(0))
                    Catch ex As Exception
                        bliReturn = False
                    End Try
                    If bliReturn = True Then
                        If IsNumeric(invoiceArr.GetValue(0)) Then
                            If Val(strStar) = Convert.ToInt64(invoiceArr.GetValue(0)) Then
                                Throw New Exception("输入的开始号已领用过!")
                            End If
                            If Val(strEnd) = Convert.ToInt64(invoiceArr.GetValue(0)) Then
                                Throw New Exception("输入的结束号已领用过!")
                            End If
                            If Val(strStar) < Convert.ToInt64(invoiceArr.GetValue(0)) And Val(strEnd) > Convert.ToInt64(invoiceArr.GetValue(0)) Then
                                Throw New Exception("输入的号已领用过!")
                            End If
                        End If
                    Else
                        bliReturn = True
                    End If
                Else
                    Try
                        lngStr = Convert.ToInt64(invoiceArr.GetValue(0))
                        lngEnd = Convert.ToInt64(invoiceArr.GetValue(1))
                    Catch ex As Exception
                        bliReturn = False
                    End Try
                    ' For a range a-b, the checks cover a shared endpoint, the new range lying
                    ' inside a-b, its start inside with its end beyond, its end inside with its
                    ' start before, and the new range covering a-b. Against 0010-0020, 0015 to
                    ' 0025 fails on the start, 0005 to 0015 fails on the end, and 0021 to 0030
                    ' passes.
                    If bliReturn = True Then
                        If IsNumeric(invoiceArr.GetValue(0)) And IsNumeric(invoiceArr.GetValue(1)) Then
                            If Val(strStar) = Convert.ToInt64(invoiceArr.GetValue(0)) Or Val(strStar) = Convert.ToInt64(invoiceArr.GetValue(1)) Then
                                Throw New Exception("输入的开始号已领用过!")
                            End If
                            If Val(strEnd) = Convert.ToInt64(invoiceArr.GetValue(0)) Or Val(strEnd) = Convert.ToInt64(invoiceArr.GetValue(1)) Then
                                Throw New Exception("输入的结束号已领用过!")
                            End If
                            If (Val(strStar) >= Convert.ToInt64(invoiceArr.GetValue(0)) And Val(strStar) <= Convert.ToInt64(invoiceArr.GetValue(1))) AndAlso (Val(strEnd) >= Convert.ToInt64(invoiceArr.GetValue(0)) And Val(strEnd) <= Convert.ToInt64(invoiceArr.GetValue(1))) Then
                                Throw New Exception("输入的号已领用过!")
                            End If
                            If Val(strStar) > Convert.ToInt64(invoiceArr.GetValue(0)) And Val(strEnd) > Convert.ToInt64(invoiceArr.GetValue(1)) And Val(strStar) < Convert.ToInt64(invoiceArr.GetValue(1)) Then
                                Throw New Exception("输入的开始号已领用过!")
                            End If
                            If Val(strEnd) < Convert.ToInt64(invoiceArr.GetValue(1)) And Val(strStar) < Convert.ToInt64(invoiceArr.GetValue(0)) And Val(strEnd) > Convert.ToInt64(invoiceArr.GetValue(0)) Then
                                Throw New Exception("输入的结束号已领用过!")
                            End If
                            If Val(strStar) < Convert.ToInt64(invoiceArr.GetValue(0)) And Val(strEnd) > Convert.ToInt64(invoiceArr.GetValue(1)) Then
                                Throw New Exception("输入的号已领用过!")
                            End If
                        End If
                    Else
                        bliReturn = True
                    End If
                End If
            Next
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Returns True when the whole range strStar to strEnd lies in one entry of the list. A range
    ''' entry must hold both ends, and a single-number entry matches only a one-number range equal
    ''' to it. Against "0001-0010,0015", 0003 to 0007 and 0015 to 0015 give True, while 0009 to 0012
    ''' gives False. An empty list gives False, and a parse error is written to ModPub.gErr.ErrDes
    ''' before False is returned.
    ''' </summary>
    Public Shared Function ValiBackInvStrRule(ByVal strInvStr As String, _
                                           ByVal strStar As String, _
                                           ByVal strEnd As String) As Boolean
        Dim invListStr() As String, i As Int32 '开始号
        Dim invoiceArr() As String
        If strInvStr = "" Then Return False
        Try
            invListStr = strInvStr.Split(",")
            For i = 0 To invListStr.Length - 1
                invoiceArr = invListStr.GetValue(i).split("-")

                If invoiceArr.Length = 1 Then

                    '新增判断语句   
                    If strEnd = strStar Then
                        If Val(strEnd) = Convert.ToInt64(invoiceArr.GetValue(0)) Then
                            Return True
                        End If
                    End If
                Else
                    If Val(strStar) >= Convert.ToInt64(invoiceArr.GetValue(0)) And Val(strStar) <= Convert.ToInt64(invoiceArr.GetValue(1)) Then
                        If Val(strEnd) >= Convert.ToInt64(invoiceArr.GetValue(0)) And Val(strEnd) <= Convert.ToInt64(invoiceArr.GetValue(1)) Then
                            Return True
                        End If
                    End If
                End If

            Next
        Catch ex As Exception
            ModPub.gErr.ErrDes = "较验退收据时开始结束号是否付合规则出错:" + ex.Message
            Return False
        End Try
        Return False
    End Function
    '新增住院事务类型和状态值转换

    Public Enum enumPaiPayType As Integer
        CommonPay = 0     '一般交款
        RekPay = 1      '出院结算时交款
        InAmountPay = 2   '实收金额计价交款
        LeftToInPay = 3   '自动结转冲此次交款
        RekBalancePay = 4  '结算时实收金额交款
        BookPay = 5    '预约交款
    End Enum

    Public Shared Function GetPaiPayTypeID(ByVal enumValue As enumPaiPayType) As String
        Return AryPaiPayType(enumValue)
    End Function

    Public Enum enumPaiRekType As Integer
        RekMidWay = 0   '中途结算
        RekOut = 1    '出院结算
        CancRekMidWay = 2   '反结算中途出院
        CancRekOut = 3  '反结算出院
        RekBalance = 4  '结算时实收金额后交款
    End Enum

    Public Shared Function GetPaiRekTypeID(ByVal enumValue As enumPaiRekType) As String
        Return AryPaiRekType(enumValue)
    End Function

    Public Enum EnumPaiResStatus As Integer
        '选中病人状态:"00":未预约,"01":已通知未确认,"02":作废,"03":已超时作废,"04":已完成入院
        NewReserve = 0
        Informed = 1
        CancelRes = 2
        PassTime = 3
        Completed = 4
    End Enum

    Public Shared Function GetPaiResStatusID(ByVal enumValue As EnumPaiResStatus) As String
        Return AryPaiResStatus(enumValue)
    End Function

    Public Enum EnumPaiInStatus As Integer

        '选中病人状态:"00":新入院登记,"10":已确定需住院，在病区等待，"11":已确定需住院的都在病区,"12":已入院办完住院手续人在病区
        PaiAdmit = 0
        PaiInLeave = 1
        PaiLeaveNotRek = 2
        PaiOutRekNotResult = 3

    End Enum

    Public Shared Function GetPaiInStatusID(ByVal enumValue As EnumPaiInStatus) As String
        Return AryPaiInStatus(enumValue)
    End Function

    ''' <summary>
    ''' Issues the next inpatient ID under the InPatiIDIssueRule setting. Rule 0 returns an empty
    ''' string. Rule 1 passes the largest ID starting with today's server date as yyyyMMdd to
    ''' StrGetNextID, or starts the day at date + "0001". Rule 2 passes the largest ID of the
    ''' configured length not starting with 'B' to StrGetNextID. Rule 3 searches the sorted IDs for
    ''' the first gap. Rules 2 and 3 return InPatiIDBegin when no ID exists, and any other rule
    ''' returns an empty string.
    ''' </summary>
    Public Shared Function GetNewInPatiID(ByVal ClientID As String) As String

        Dim DA As DataAccess
        Dim strNewID As String, CodeLen As String = "6"


        Dim LocLike As String, strNowDate As String
        Dim LenWhere As String = ""

        CodeLen = gApp.SysConfigs("InPatiIDLen").CfgValue
        DA = DataAccess.NewInstance("")
        ' The length filter switches to InPatiIDLen2 when this client's Org_Loc setting starts
        ' with the HospID value; otherwise the InPatiIDLen value read above stays in force.
        If gApp.GetClientAppData(ClientID).LocalConfigs.ContainsKey("Org_Loc") Then
            LocLike = gApp.GetClientAppData(ClientID).LocalConfigs("Org_Loc").CfgValue
            If LocLike Like gApp.SysConfigs("HospID").CfgValue & "*" Then

                CodeLen = gApp.SysConfigs("InPatiIDLen2").CfgValue
            End If

        End If
        ' Limiting Max() to one length matters because Max on text compares characters, so
        ' "99999" sorts above "100000". For database types other than the three listed, no filter
        ' is added.
        If CodeLen = "" Then
            LenWhere = ""
        Else
            Select Case DA.DBType
                Case DataBaseType.MySql
                    LenWhere = " And Length(InPatiID)=" & CodeLen
                Case DataBaseType.Oracle
                    LenWhere = " And Length(InPatiID)=" & CodeLen
                Case DataBaseType.MSSqlServer
                    LenWhere = " And Len(InPatiID)=" & CodeLen
            End Select
        End If

        Dim IssueRule As String = gApp.SysConfigs("InPatiIDIssueRule").CfgValue

        If IssueRule = "0" Then
            Return ""
        ElseIf IssueRule = "1" Then
            strNowDate = DA.GetServerTime("yyyyMMdd")
            Dim strSelect = "Select Max(InPatiID) From Pai_Visit Where InPatiID Like '" & strNowDate & "%' "
            Dim MaxInPatiID = DA.GetScalar(strSelect)
            ' Rule 1's query uses no length filter; its series is set by the date prefix alone.
            If MaxInPatiID Is Nothing Then
                strNewID = strNowDate + "0001"
            Else
                strNewID = StrGetNextID(MaxInPatiID.ToString, False)
            End If
        ElseIf IssueRule = "2" Then
            Dim strSelect = "Select Max(InPatiID) From Pai_Visit Where InPatiID Not Like 'B%' " & LenWhere
            Dim MaxInPatiID = DA.GetScalar(strSelect)
            If MaxInPatiID Is Nothing Then
                Return gApp.SysConfigs("InPatiIDBegin").CfgValue
            Else
                If MaxInPatiID.ToString() = "" Then
                    Return gApp.SysConfigs("InPatiIDBegin").CfgValue
                Else
                    Try
                        strNewID = StrGetNextID(MaxInPatiID.ToString(), False)
                    Catch
                        ModPub.SetErr(CodeLen & "位住院号资源用尽,请升级编码位数")
                        Return ""
                    End Try
                End If
            End If
        ElseIf IssueRule = "3" Then
            Dim rs As New DataResultSet()
            Dim ResCount As Integer, ResIndex As Integer, ResWidth As Integer
            Dim ResNext As Integer = 0
            ' Rule 3 reads every ID of the configured length in ascending order, skipping empty
            ' ones and those starting with 'B'.
            Dim strSelect = "Select InPatiID From Pai_Visit Where InPatiID Not Like 'B%' And  InPatiID<>'' " & LenWhere & " Order By InPatiID"

            If DA.GetRs(strSelect, rs) Then
                If rs.RowCount = 0 Then
                    Return gApp.SysConfigs("InPatiIDBegin").CfgValue
                End If
                ResIndex = 0
                ResCount = rs.RowCount
                ' The loop works on the block of rows ResIndex to ResCount - 1. With IDs 1, 2, 3,
                ' 5, block 0..3 spans 5 values over 4 rows, so it halves to 0..1. Blocks 0..1 and
                ' 1..2 are gapless, so the block slides forward, keeping one overlapping row.
                ' Block 2..3 holds 3 and 5 and halves to a single row, so the result is
                ' StrGetNextID of "3". A gapless block that reaches the last row returns the ID
                ' after that row.
                For ResNext = ResIndex To ResCount - 1
                    ' Rows ResIndex to ResCount - 1 hold a gap when their numbers span more values than
                    ' there are rows: halve the block then, else go on with the next block of that size.
                    If ((CLng(Val(rs(ResCount - 1, "InPatiID"))) + 1 - CLng(Val(rs(ResIndex, "InPatiID")))) / (ResCount - ResIndex)) > 1 Then
                        ' Round(..., 0, 1) turns half the block size into a whole number of rows,
                        ' so a block of 4 becomes 2.
                        ResCount = ResIndex + Round(CDbl((ResCount - ResIndex) / 2), 0, 1)
                        If ResCount - ResIndex = 1 Then
                            Return StrGetNextID(rs(ResIndex, "InPatiID"), False)
                        End If
                    Else
                        If ResCount = rs.RowCount Then
                            Try
                                strNewID = StrGetNextID(rs(ResCount - 1, "InPatiID"), False)
                            Catch
                                ModPub.SetErr(CodeLen & "位住院号资源用尽,请升级编码位数")
                                Return ""
                            End Try
                            Return strNewID
                        Else
                            ResWidth = ResCount - ResIndex
                            ResIndex = ResCount - 1
                            ResCount = Math.Min(ResIndex + ResWidth, rs.RowCount)
                        End If
                    End If
                Next
            End If
            ' Reached when the query fails or the loop uses all its passes without returning; the
            ' caller then gets an empty string.
            Return ""
        Else
            Return ""
        End If

        Return strNewID

    End Function

    '取两个日期之间间标

    Public Shared Function RDDateDiff(ByVal sDate1 As String, ByVal sDate2 As String) As Integer
        ' Counts whole calendar days from sDate1 to sDate2 after dropping the time, so 23:00 on
        ' one day to 01:00 the next gives 1, and a later sDate1 gives a negative count. Any parse
        ' failure returns -1, the same value as a one-day backward difference.
        Try
            Dim d1 As String = CDate(sDate1).ToString("yyyy-MM-dd")
            Dim d2 As String = CDate(sDate2).ToString("yyyy-MM-dd")
            Return DateDiff(DateInterval.Day, CDate(d1), CDate(d2), FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        Catch ex As Exception
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Recomputes Pai_Visit.lockflag for one visit when the BlnContrlLockFlag setting is on. The
    ''' flag becomes 1 when Sum_Deposit - CtrAmount - Sum_Self is zero or below, else 0, so 1000 -
    ''' 200 - 900 = -100 sets it to 1. The update runs through the caller's DataObj and returns
    ''' False only when it fails. With an empty SerialNo, or the setting off or missing, it changes
    ''' nothing and returns True.
    ''' </summary>
    Public Shared Function UpdateLockFlag(ByVal SerialNo As String, ByVal DataObj As DataAccess) As Boolean
        Dim SqlStr As String

        If SerialNo.Length > 0 AndAlso gApp.SysConfigs.ContainsKey("BlnContrlLockFlag") AndAlso gApp.SysConfigs("BlnContrlLockFlag").CfgBoolValue Then
            SqlStr = "UPDATE Pai_Visit SET lockflag=(SELECT CASE WHEN Sum_Deposit-CtrAmount-Sum_Self <=0 then 1 else 0 end lockflag FROM pai_visit WHERE SerialNo='" & Replace(SerialNo, "'", "''") & "') WHERE Serialno='" & Replace(SerialNo, "'", "''") & "'"
            If DataObj.ExecSql(SqlStr) = False Then Return False
        End If

        Return True

    End Function
    ''' <summary>
    ''' Gets an inpatient ID for this client's OrgID_Hosp setting in three steps. It first takes the
    ''' smallest unused row in Pai_InPatiID_Avl, deletes it and returns it. Failing that, it reads
    ''' the Dt_Tran_Num counter with TranType 1 for that hospital, stores the next value from
    ''' StrGetNextID and returns the value read. Failing that, it repeats the last step with the
    ''' global HospID and returns an empty string if nothing is found. Failed deletes or updates
    ''' throw with DA.ErrDes, and a missing OrgID_Hosp or HospID setting also throws.
    ''' </summary>
    Public Shared Function GetInPatiIDFromSendNum(ByVal ClientID As String) As String
        Dim DA As DataAccess = DataAccess.NewInstance(""), strGetID As String, strSql As String
        If gApp.GetClientAppData(ClientID).LocalConfigs.ContainsKey("OrgID_Hosp") = False Then
            Throw New Exception("本地配置OrgID_Hosp不存在")
        Else
            strSql = "Select InPatiID From Pai_InPatiID_Avl Where OrgID_Hosp='" & gApp.GetClientAppData(ClientID).LocalConfigs("OrgID_Hosp").CfgValue & "' AND UseFlag=0" & _
                        " AND InPatiID=(Select MIN(InPatiID) From Pai_InPatiID_Avl Where OrgID_Hosp='" & gApp.GetClientAppData(ClientID).LocalConfigs("OrgID_Hosp").CfgValue & "' AND UseFlag=0) "
            strGetID = DA.GetScalar(strSql) & ""
            If strGetID.Length > 0 Then
                strSql = "Delete Pai_InPatiID_Avl Where OrgID_Hosp='" & gApp.GetClientAppData(ClientID).LocalConfigs("OrgID_Hosp").CfgValue & "' AND InPatiID='" & strGetID & "'"
                If Not DA.ExecSql(strSql) Then
                    Throw New Exception(DA.ErrDes)
                End If
                Return strGetID
            Else
                strSql = "Select NewTranID From Dt_Tran_Num Where OrgID_Hosp='" & gApp.GetClientAppData(ClientID).LocalConfigs("OrgID_Hosp").CfgValue & "' AND TranType=1 "
                strGetID = DA.GetScalar(strSql) & ""
                Dim NewTranID As String
                If strGetID.Length > 0 Then
                    NewTranID = StrGetNextID(strGetID, False)
                    ' The stored counter moves on while the value read is returned, so the counter
                    ' holds the ID the next call will hand out.
                    strSql = "Update Dt_Tran_Num Set NewTranID='" & NewTranID & "'Where OrgID_Hosp='" & gApp.GetClientAppData(ClientID).LocalConfigs("OrgID_Hosp").CfgValue & "' AND TranType=1 "
                    If Not DA.ExecSql(strSql) Then
                        Throw New Exception(DA.ErrDes)
                    End If
                    Return strGetID
                Else
                    If Not gApp.SysConfigs.ContainsKey("HospID") Then
                        Throw New Exception("全局配置HospID不存在")
                    End If
                    strSql = "Select NewTranID From Dt_Tran_Num Where OrgID_Hosp='" & gApp.SysConfigs("HospID").CfgValue & "' AND TranType=1 "
                    strGetID = DA.GetScalar(strSql) & ""
                    If strGetID.Length > 0 Then
                        NewTranID = StrGetNextID(strGetID, False)
                        strSql = "Update Dt_Tran_Num Set NewTranID='" & NewTranID & "'Where OrgID_Hosp='" & gApp.SysConfigs("HospID").CfgValue & "' AND TranType=1 "
                        If Not DA.ExecSql(strSql) Then
                            Throw New Exception(DA.ErrDes)
                        End If

                    End If
                End If
            End If

        End If
        Return strGetID
    End Function

    ''' <summary>
    ''' Splits an ID into the nested prefixes described by StructStr, a run of two-digit lengths: ID
    ''' "110102003" with "020406" gives "11;1101;110102". The first prefix is taken without a length
    ''' check, so an ID shorter than it throws. Later prefixes longer than the ID are skipped, so
    ''' "1101" with "020406" gives "11;1101". An empty ID or a StructStr under two characters
    ''' returns an empty string, and a trailing odd digit is ignored.
    ''' </summary>
    Public Shared Function StructStrToIDStr(ByVal ID As String, _
                                      ByVal StructStr As String) As String
        Dim i, Len As Int32, Re As String
        Dim n As Integer = 0
        Re = ""
        If ID = "" Then Return ""
        If StructStr.Length < 2 Then Return ""
        Len = StructStr.Length - 2
        For i = 0 To Len Step 2
            ' Assigning the two-character text to an Integer converts it, so "06" becomes 6; a
            ' pair that is not digits throws.
            n = StructStr.Substring(0 + i, 2)
            If i = 0 Then
                Re = ID.Substring(0, n)
            Else
                If ID.Length >= n Then
                    Re = Re & ";" & ID.Substring(0, n)
                End If
            End If
        Next
        Return Re
    End Function

    Public Enum EnumIDSToWhereStrMode As Int32
        IsLike = 0
        IsEqual = 1
        IsLastLike = 2
        IsNotLike = 3
    End Enum

    ''' <summary>
    ''' Builds a parenthesized SQL condition on FiledName from a list of IDs. Each item is cut at
    ''' its first space, its single quotes are doubled, and the items are joined by Or, or by And in
    ''' IsNotLike mode. ("ItemID", "01;02") in IsLike mode gives "(ItemID Like '01%' Or ItemID Like
    ''' '02%' )"; the space before the closing parenthesis remains because only "Or " or "And " is
    ''' cut from the final joiner. IsLastLike uses = for every item but the last, which gets Like.
    ''' An empty item still adds a condition, so "01;" also adds ItemID Like '%'.
    ''' </summary>
    Public Shared Function IDStringToWhereString(ByVal FiledName As String, _
                                                ByVal IDString As String, _
                                                Optional ByVal SplitChar As Char = ";"c, _
                                                Optional ByVal Mode As EnumIDSToWhereStrMode = EnumIDSToWhereStrMode.IsLike) As String

        Dim i, Len As Int32, Re, SubStr() As String
        Re = "("
        SubStr = IDString.Split(SplitChar)
        Len = SubStr.Length - 1
        For i = 0 To Len
            If SubStr(i) <> "" Then
                SubStr(i) = SubStr(i).Split(" ")(0)
                SubStr(i) = Replace(SubStr(i), "'", "''")
            End If
            Re = Re & FiledName
            If Mode = EnumIDSToWhereStrMode.IsLike Then
                Re = Re & " Like '" & SubStr(i) & "%' Or "
            ElseIf Mode = EnumIDSToWhereStrMode.IsEqual Then
                Re = Re & " = '" & SubStr(i) & "' Or "
            ElseIf Mode = EnumIDSToWhereStrMode.IsLastLike Then
                If i = SubStr.Length - 1 Then
                    Re = Re & " Like '" & SubStr(i) & "%' Or "
                Else
                    Re = Re & " = '" & SubStr(i) & "' Or "
                End If
            ElseIf Mode = EnumIDSToWhereStrMode.IsNotLike Then
                Re = Re & " Not Like '" & SubStr(i) & "%' And "
            Else
                Re = Re & " = '" & SubStr(i) & "' Or "
            End If
        Next
        If Mode = EnumIDSToWhereStrMode.IsNotLike Then
            Return Re.Substring(0, Re.Length - 4) & ")"
        Else
            Return Re.Substring(0, Re.Length - 3) & ")"
        End If

    End Function

    ''' <summary>
    ''' Fills PayTypeRs with the sections (SectID, SectName, IsOwnEXP) for a patient pay type.
    ''' GetPayFaceTypeID first turns the pay type into a PayFaceTypeID. Rows whose ClincCate is 0 or
    ''' equals the numeric value of ClincCate are returned, so Pao (1) gets the shared rows and its
    ''' own. An empty pay type, an empty face type, a failed query or zero rows each set an error
    ''' through ModPub.SetErr and return False.
    ''' </summary>
    Public Shared Function GetPayTypeRs(ByRef PayTypeRs As DataResultSet, ByVal PatiPayTypeID As String, ByVal ClincCate As EnumClinicType) As Boolean

        Dim DA As DataAccess = DataAccess.NewInstance("")

        If PatiPayTypeID.Length = 0 Then
            ModPub.SetErr("患者身份不确定,无法取得分摊结果段")
            Return False
        End If

        ' The same DataAccess is passed on, so the lookup opens no second instance.
        Dim PayFaceTypeID As String = GetPayFaceTypeID(DA, PatiPayTypeID)

        If PayFaceTypeID Is Nothing OrElse PayFaceTypeID.Length = 0 Then
            ModPub.SetErr("患者分摊接口号为空,无法取得分摊结果段")
            Return False
        End If

        Dim SqlStr As String

        Try
            SqlStr = "SELECT SectID,SectName,IsOwnEXP FROM PA_PAYTYPE_SECT WHERE PayFaceTypeID='" & PayFaceTypeID & "' AND (ClincCate=0 or ClincCate=" & ClincCate & ")"
            If DA.GetRs(SqlStr, PayTypeRs) = False Then
                ModPub.SetErr(DA.ErrDes)
                Return False
            End If

            If PayTypeRs.RowCount = 0 Then
                ModPub.SetErr("患者身份对应分摊段没有数据!")
                Return False
            End If

        Catch ex As Exception
            ModPub.SetErr(ex.Message)
            Return False
        End Try


        Return True

    End Function

    ''' <summary>
    ''' True only for exactly six characters whose codes lie from 48 to 57, the ASCII digits '0' to
    ''' '9'.
    ''' </summary>
    Public Shared Function ValidatePostalCode(ByVal strPostalCode As String) As Boolean

        Dim i As Integer

        If strPostalCode.Length <> 6 Then Return False

        For i = 1 To strPostalCode.Length
            If (Asc(Mid(strPostalCode, i, 1)) < 48 Or Asc(Mid(strPostalCode, i, 1)) > 57) Then Return False
        Next
        Return True

    End Function 'ValidatePostalCode

    Public Shared Function ValidateIDCard(ByVal strCardID As String, ByRef BirthDay As Date) As Boolean

        Dim strTmp As String

        ' Any length other than 15 or 18 returns False before BirthDay is touched. Only the length
        ' and the embedded date are checked; the other characters are not examined. BirthDay is
        ' written only when the date converts, and a month such as 13 makes the conversion throw,
        ' which returns False.
        If strCardID.Length <> 15 And strCardID.Length <> 18 Then Return False

        If strCardID.Length = 15 Then
            ' 15-character numbers hold six date digits from position 7, the year in two (19yy).
            ' 18-character ones hold eight. Both are read as year, month and day and reordered to
            ' month/day/year.
            strTmp = Mid(strCardID, 7, 6)
            Try
                BirthDay = CDate("#" & Mid(strTmp, 3, 2) & "/" & Mid(strTmp, 5, 2) & "/19" & Mid(strTmp, 1, 2) & "#")
            Catch ex As Exception
                Return False
            End Try
        ElseIf strCardID.Length = 18 Then
            strTmp = Mid(strCardID, 7, 8)
            Try
                BirthDay = CDate("#" & Mid(strTmp, 5, 2) & "/" & Mid(strTmp, 7, 2) & "/" & Mid(strTmp, 1, 4) & "#")
            Catch ex As Exception
                Return False
            End Try
        End If

        Return True

    End Function

    ''' <summary>
    ''' Accepts only ASCII digits (48-57), capital letters (65-90) and small letters (97-122). A
    ''' space, punctuation or any other character returns False, and an empty string returns True
    ''' because the loop does not run.
    ''' </summary>
    Public Shared Function ValidateRightCharRule(ByVal strValue As String) As Boolean

        Dim i As Integer

        For i = 1 To strValue.Length
            If (Asc(Mid(strValue, i, 1)) < 48 Or Asc(Mid(strValue, i, 1)) > 57) AndAlso _
                (Asc(Mid(strValue, i, 1)) < 65 Or Asc(Mid(strValue, i, 1)) > 90) AndAlso _
                (Asc(Mid(strValue, i, 1)) < 97 Or Asc(Mid(strValue, i, 1)) > 122) Then Return False
        Next
        Return True

    End Function

    ''' <summary>
    ''' Returns the PayFaceTypeID for a patient pay type, or an empty string when no row is found. A
    ''' Nothing DataObj is replaced by a new instance, but because the parameter is ByVal, the
    ''' caller's variable stays Nothing.
    ''' </summary>
    Public Shared Function GetPayFaceTypeID(ByVal DataObj As DataAccess, ByVal PatiPayTypeID As String) As String

        Dim SqlStr As String = "Select PayFaceTypeID From pa_paytype Where PatiPayTypeID='" & Replace(PatiPayTypeID, "'", "''") & "'"

        If IsNothing(DataObj) = False Then
            Return DataObj.GetScalar(SqlStr) & ""
        Else
            DataObj = DataAccess.NewInstance("")
            Return DataObj.GetScalar(SqlStr) & ""
        End If

    End Function

    ''' <summary>
    ''' Returns the item's ItemCateID, or an empty string when no row is found or no DataAccess
    ''' instance is created.
    ''' </summary>
    Public Shared Function GetItemCateID(ByVal ItemID As String) As String

        Dim DA As DataAccess = DataAccess.NewInstance("")

        Dim SqlStr As String = "Select ItemCateID From Dt_Item Where ItemID='" & Replace(ItemID, "'", "''") & "'"

        If IsNothing(DA) = False Then
            Return DA.GetScalar(SqlStr) & ""
        End If

        Return ""

    End Function

    ''' <summary>
    ''' Returns the Struct text of an item category, or an empty string when no row is found or no
    ''' DataAccess instance is created.
    ''' </summary>
    Public Shared Function GetItemCateStruct(ByVal CateID As String) As String

        Dim DA As DataAccess = DataAccess.NewInstance("")

        Dim SqlStr As String = "Select Struct From Dt_Item_Cate Where ItemCateID='" & Replace(CateID, "'", "''") & "'"

        If IsNothing(DA) = False Then
            Return DA.GetScalar(SqlStr) & ""
        End If

        Return ""

    End Function

    Public Enum enumInPayTranType As Int32
        PrePay = 0
        InAmountPay = 1
        LeftToInPay = 2
        RekMidWayPay = 3
        RekOutPay = 4
        CanRekMidWayPay = 5
        CancRekOutPay = 6
        RekBalancePay = 7
    End Enum

    Public Enum enumLeftProcMode As Int32
        LeftBackToPati = 0
        LeftAutoToPrePay = 1
    End Enum

    Public Enum EnumPaiPayModeType As Int32
        PaiAdmin = 0
        PrePay = 1
        InAmountPay = 2
        PayAftRek = 3
        BackAftRek = 4
        RekMidWay = 5
        RekOut = 6
        RekBalance = 7
    End Enum

    Public Enum EnumPaiRekBalanceStatus As Int32
        BackNegRek = 0
        BackInputRek = 1
    End Enum

End Class
