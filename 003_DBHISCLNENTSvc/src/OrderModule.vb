' Shared definitions for medical order handling: template names and paths, status and type
' enumerations, serializable data structures, and a few helpers. GetOrdUsage turns rows of one
' code type from Dt_Code into a list of StructUsage. GetConsistOrdFreq filters the global order
' frequency collection held by gHisApp. GetOrdTypeValue and TransStrToSqlInFormat format values as
' strings for codes and SQL IN lists. The public order type arrays are module-level state and can
' be changed by any caller.
Option Strict Off
Option Explicit On

Imports DB.Base.Pub.Svc
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc
Imports DB.HIS.AppGlobal.Svc
Imports System.Runtime.Serialization

''' <summary>
''' 医嘱处理的用途信息
''' </summary>
''' <remarks></remarks>
Public Module OrderModule
    Public Const PRICE_REMAIND As Integer = 2
    Public Const ItemID_Self As String = "#ZB"

    Public Const Template_DtOrder As String = "诊间站医嘱_非药品字典项.KFT"
    Public Const TemplatePath_CMO As String = "\Tran\Cmo\"
    Public Const Template_Item_Herbal As String = "诊间站医嘱_草药项目.KFT"
    Public Const Template_Item_Drug As String = "诊间站医嘱_药品项目.KFT"
    Public Const Template_Item As String = "诊间站医嘱_非药品项目.KFT"
    Public Const Template_Item_WithPrice As String = "诊间站医嘱_非药品项目(金额).KFT"
    Public Const TemplatePath_CMO_Apply As String = "\Tran\ApplyTemplate\Apply\Out\"
    Public Const TemplatePath_CMO_ApplyOper As String = "\Tran\ApplyTemplate\ApplyOper\Out\"
    Public Const TemplatePath_CMI_ApplyExam As String = "\Tran\ApplyTemplate\Apply\In\Exam\"
    Public Const TemplatePath_CMI_ApplyLAB As String = "\Tran\ApplyTemplate\Apply\In\LAB\"
    Public Const TemplatePath_CMI_ApplyOper As String = "\Tran\ApplyTemplate\ApplyOper\In\"

    ''' <summary>
    ''' Members take the default values 0 to 3, which is how the CtrValue0 column is read in
    ''' GetOrdUsage.
    ''' </summary>
    Public Enum EnumOrdUsageType
        Po
        Inject
        Exterior
        Other
    End Enum
    <DataContract(Namespace:="http://schemas.example/DB.HIS.CLN.ENT", name:="StructUsage")> _
    Public Structure StructUsage
        <DataMember()> Public UsageID As String
        <DataMember()> Public UsageName As String
        <DataMember()> Public UsageDes As String
        <DataMember()> Public UsageType As EnumOrdUsageType
        <DataMember()> Public IsHerbal As Boolean
    End Structure
    ''' <summary>
    ''' 获取用法信息
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetOrdUsage() As List(Of StructUsage)
        Dim Rs As New DataResultSet
        Dim SqlStr As String
        Dim lst As New List(Of StructUsage)
        Dim Usage As StructUsage
        Dim i As Integer

        ' Reads every code row of a single code type; the five selected columns fill the five
        ' StructUsage fields.
        SqlStr = "Select CodeID,CodeName,CodeValue,CtrValue0,CtrValue1 From Dt_Code Where CodeTypeID='000301'"
        gDataOper.GetRs(SqlStr, Rs)
        ' The loop runs RowCount times, so an empty result returns an empty list rather than
        ' Nothing.
        For i = 0 To Rs.RowCount - 1
            Usage = New StructUsage
            Usage.UsageID = Rs.Item(i, "CodeID")
            Usage.UsageName = Rs.Item(i, "CodeName")
            Usage.UsageDes = Rs.Item(i, "CodeValue")
            ' The column values are converted implicitly under Option Strict Off; for example, a
            ' CtrValue0 of 1 becomes Inject, and CtrValue1 must convert to a Boolean.
            Usage.UsageType = Rs.Item(i, "CtrValue0")
            Usage.IsHerbal = Rs.Item(i, "CtrValue1")
            lst.Add(Usage)
        Next

        Return lst
    End Function

    Public Const cTemplate_APPLY As String = "\TRAN\CMI\OrdApply\请领单_请领.KFT"
    Public Const cTemplate_APPLY_Sum As String = "\TRAN\CMI\OrdApply\请领单_汇总.KFT"
    Public Const cTemplate_APPLY_Pres As String = "\TRAN\CMI\OrdApply\请领单_处方.KFT"

    Public Enum EnumApplyTypeID
        OrderApply
        BackApply
        CustApply
    End Enum

    ''' <summary>
    ''' All is set to 10, apart from the status values 0 to 4, so it cannot be confused with a real
    ''' status.
    ''' </summary>
    Public Enum EnumApplySheetStatus
        NewApply
        Printed
        Receive
        FeedBack
        Finish
        All = 10
    End Enum

    Public Enum EnumApplyPlace
        DoctPlace
        OperPlace
        ExamPlace
    End Enum

    ''' <summary>
    ''' Two-digit order type codes, in the same format that GetOrdTypeValue produces, for example
    ''' "01" for Drug.
    ''' </summary>
    Public TempOrdType() As String = {"01", "02", "03", "05", "06", "07", "08", "09", "11"}
    Public LongOrdType() As String = {"01", "02", "03", "04", "09", "10", "11"}
    Public RecipeOrdType() As String = {"01", "02"}
    Public OutOrdType() As String = {"01", "02"}

    Public Const DRUG_ITEM_ID As String = "01"

    Public Enum EnumInOrderStatus
        Input
        WaitCheck
        Check
        Bill
        Exec
        FeedBack
        Finish
        '停止再使用
        StandBy
    End Enum

    ''' <summary>
    ''' Numbering starts at 1, so the default value 0 matches no member.
    ''' </summary>
    Public Enum EnumOrdExecType
        TempOrd = 1
        LongOrd = 2
        RecipeOrd = 3
        OutOrd = 4
    End Enum
    '条码处理标志
    Public Enum EnumOrdListType
        OrdCheck
        OrdCard
        OrdLabel
    End Enum

    ''' <summary>
    ''' The numeric values become order type codes through GetOrdTypeValue, so changing a number
    ''' changes the code it produces.
    ''' </summary>
    Public Enum EnumOrderType
        Drug = 1 '西药
        HerbDrug = 2 '草药
        Cure = 3 '治疗
        Care = 4 '护理
        LAB = 5 '化验
        Exam = 6 '检查
        Oper = 7 '手术
        Consult = 8 '会诊
        Notify = 9 '通知
        Nurish = 10 '膳食
        Mar = 11 '体温单项目(人单出入量，体温单)，不是一个医嘱的概念，将列入医嘱
        FixFair = 50 '成药制剂，用在产生处方处
        Fun = 51
    End Enum

    <DataContract(Namespace:="http://schemas.example/DB.HIS.CLN.ENT", name:="StructUnitName")> _
    Public Structure StructUnitName
        <DataMember()> Public UnitName As String
        <DataMember()> Public UnitTypeID As String
        <DataMember()> Public Factor As Decimal
    End Structure

    <DataContract(Namespace:="http://schemas.example/DB.HIS.CLN.ENT", name:="StructOrgExec")> _
    Public Structure StructOrgExec
        <DataMember()> Public OrgID As String
        <DataMember()> Public OrgName As String
        <DataMember()> Public SortNo As Integer
    End Structure

    Public Function GetConsistOrdFreq() As List(Of structDtKnOrdfreq)
        Dim lst As New List(Of structDtKnOrdfreq)
        Dim KeyName As String
        Dim EqOrdFreq As EqOrdFreq = gHisApp.OrdFreq
        Dim itm As structDtKnOrdfreq

        If EqOrdFreq.Count = 0 Then
            itm = EqOrdFreq.Items("qh")
            KeyName = itm.FreqID
        End If

        ' Keeps only the entries whose ConsistFlag is nonzero, in the order the collection's Keys
        ' returns them.
        For Each KeyName In EqOrdFreq.Keys
            itm = EqOrdFreq.Item(KeyName)
            If itm.ConsistFlag <> 0 Then
                lst.Add(EqOrdFreq.Item(KeyName))
            End If
        Next
        EqOrdFreq = Nothing

        Return lst
    End Function

    ''' <summary>
    ''' CStr of an enum gives its number, and single digits get a leading zero: Drug (1) gives "01",
    ''' Nurish (10) gives "10", and FixFair (50) gives "50".
    ''' </summary>
    Public Function GetOrdTypeValue(ByVal OrdTypeValue As EnumOrderType) As String
        Dim RetunOrdTypeValue As String
        RetunOrdTypeValue = CStr(OrdTypeValue)

        If RetunOrdTypeValue.Length = 1 Then
            RetunOrdTypeValue = "0" & RetunOrdTypeValue
        End If

        Return RetunOrdTypeValue

    End Function

    ''' <summary>
    ''' Quotes each part and joins the parts with commas for use inside an SQL IN clause. For
    ''' example, a,b'c gives 'a','b''c'. An empty input gives '' because Split returns one empty
    ''' element.
    ''' </summary>
    Public Function TransStrToSqlInFormat(ByVal inStr As String, Optional ByVal SplitChar As Char = ",") As String
        Dim SplitStr() As String
        Dim i As Integer
        Dim ReturnStr As String

        SplitStr = inStr.Split(SplitChar)
        For i = 0 To UBound(SplitStr)
            SplitStr(i) = "'" & Replace(SplitStr(i), "'", "''") & "'"
        Next

        ReturnStr = SplitStr(0)

        For i = 1 To UBound(SplitStr)
            ReturnStr = ReturnStr + "," + SplitStr(i)
        Next

        Return ReturnStr
    End Function

    Public Enum EnumOutOrderCancType
        NormalCancel = 1
        BackFeeCancel = 2
    End Enum

    Public Enum EnumOutOrderStatusBill
        Input = 0
        Bill = 1
        Settle = 2
    End Enum

    Public Enum EnumOutOrderStatusCreate
        Input = 0
        Print = 1
        AddPrint = 2
        Cancel = 3
    End Enum

    ''' <summary>
    ''' The values are explicit and have gaps (0, 2, 6, 7, 9 to 14), so an integer converted to this
    ''' type matches a named member only for those numbers.
    ''' </summary>
    Public Enum EnumOutStatusID
        NormalClinic = 0
        Emergency = 2
        Distributary = 6
        Incept = 7
        Leave = 9
        Further = 10
        Pending = 11
        BeIn = 12
        Transfer = 13
        Exam = 14
    End Enum

    Public Enum EnumUsePrivilege
        All = 0
        Org = 1
        Emp = 2
    End Enum


    '特殊医嘱信息ID defineAS："00"--> 临时特殊医嘱；"01"--> 长期特殊医嘱；"02"--> 出院特殊医嘱；"03"--> 营养医嘱；" 024201"-->外伤缝合处理, Optional
    Public Const SpecialOrdInfoID_Tend As String = "00"
    Public Const SpecialOrdInfoID_Illness As String = "01"
    Public Const SpecialOrdInfoID_Out As String = "0200"
    ''' <summary>
    ''' Nutrition is the two-character prefix shared by the four-character nutrition sub-codes below
    ''' it.
    ''' </summary>
    Public Const SpecialOrdInfoID_Nutrition As String = "03"
    Public Const SpecialOrdInfoID_Nutrition_Normal As String = "0300"
    Public Const SpecialOrdInfoID_Nutrition_Cur As String = "0301"
    Public Const SpecialOrdInfoID_Nutrition_Baby As String = "0303"
    Public Const SpecialOrdInfoID_Nutrition_Postpartum As String = "0302"
End Module
