' Shared data-contract structures, enumerations and constants used by the service's entities;
' nothing here holds state or runs logic. Each structure carries only its DataMember fields and
' shares one contract namespace, so both ends match it by that namespace plus the Name in its
' attribute. The enumerations are plain integers naming modes and types. The constants pair
' dictionary IDs with display texts and give a default batch number and expiry.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc


<DataContractAttribute([Namespace]:="http://contracts.example/DB.HIS.CLN.ENT", Name:="DGlobal")> _
Public Module DGlobal

    ''' <summary>
    ''' Only the four DataMember fields are serialized, under the contract name StructPaids;
    ''' IsPaidCheck is an Integer, so its flag travels as a number rather than a Boolean.
    ''' </summary>
    <DataContractAttribute([Namespace]:="http://contracts.example/DB.HIS.CLN.ENT", Name:="StructPaids")> _
      Public Structure StructPaids
        <DataMember()> Public PaidID As String
        <DataMember()> Public EntID As String
        <DataMember()> Public AccountNo As String
        <DataMember()> Public IsPaidCheck As Integer
    End Structure



    ''' <summary>
    ''' 库存类型
    ''' </summary>
    Public Enum enumInvStockType
        enumPao
        enumPai
        enumOther
    End Enum

    ''' <summary>
    ''' 如果分摊则返回分摊所选中的
    ''' </summary>
    <DataContractAttribute([Namespace]:="http://contracts.example/DB.HIS.CLN.ENT", Name:="StructBatchQuantsValidDate")> _
      Public Structure StructBatchQuantsValidDate
        <DataMember()> Public Batch As String
        <DataMember()> Public Quants As Decimal
        ''' <summary>
        ''' Expiry is carried as text, not as a date, so readers must parse it; DefaultInValidate
        ''' below uses the yyyy-MM-dd HH:mm:ss layout.
        ''' </summary>
        <DataMember()> Public InValidDate As String
    End Structure

    ''' <summary>
    ''' Same batch and quantity pair without the expiry; because it has its own contract name, it is
    ''' not interchangeable on the wire with StructBatchQuantsValidDate.
    ''' </summary>
    <DataContractAttribute([Namespace]:="http://contracts.example/DB.HIS.CLN.ENT", Name:="StructBatchQuants")> _
    Public Structure StructBatchQuants
        <DataMember()> Public Batch As String
        <DataMember()> Public Quants As Decimal
    End Structure

    ''' <summary>
    ''' 单位结构
    ''' </summary>
    <DataContractAttribute([Namespace]:="http://contracts.example/DB.HIS.CLN.ENT", Name:="mUnitNameAry")> _
    Public Structure StructUnit
        ''' <summary>
        ''' 单位名称
        ''' </summary>
        <DataMember()> Public UnitName As String

        ''' <summary>
        ''' 单位类型
        ''' </summary>
        <DataMember()> Public UnitTypeID As String

        ''' <summary>
        ''' 因子
        ''' </summary>
        <DataMember()> Public Factor As Decimal
    End Structure


    ''' <summary>
    ''' 用于任务分配
    ''' </summary>
    Public Enum enumOperRoleMode
        ''' <summary>
        ''' Explicit values keep each member's integer stable if members are reordered;
        ''' RoleMode_System sits at 99, leaving 4 to 98 unassigned.
        ''' </summary>
        RoleMode_Default = 0
        RoleMode_Apply = 1
        RoleMode_Input = 2
        RoleMode_Bill = 3
        RoleMode_System = 99
    End Enum

    Public Enum enumInvTransType

        ''' <summary>
        ''' Type_All is -1, outside the 0 to 9 range of the concrete types, so it never equals any
        ''' single type.
        ''' </summary>
        Type_All = -1
        'InOut
        Type_InOut = 0
        'Transfer
        Type_Transfer = 1
        'AdjustPrice
        Type_AdjustPrice = 2
        'Taking
        Type_Taking = 3
        Type_Pati = 4
        'Type_Pur
        Type_Pur = 5
        'Type_Dep
        Type_Dep = 6
        Type_Acc = 7
        'Type_Init
        Type_Init = 8
        'Type_ForPati
        Type_ForPati = 9

    End Enum


    Public Enum enumBillMode
        BillMode_Input
        BillMode_Bill
    End Enum

    ''' <summary>
    ''' No explicit values, so enumPlanPur is 0 and enumPlanForPati is 3; inserting a member shifts
    ''' every later value.
    ''' </summary>
    Public Enum EnumPlanType

        '采购计划类型
        enumPlanPur
        '全院计划
        enumPlanOrg
        '药房计划
        enumPlanDep
        '病区计划
        enumPlanForPati

    End Enum

    ''' <summary>
    ''' 按钮点击类型
    ''' </summary>
    Public Enum enumButClickFlag

        enumClickQry
        enumClickChoose

    End Enum
    ''' <summary>
    ''' 机构类型
    ''' </summary>
    Public Enum EnumOrgTyppe

        '机构
        enumOrgEnt = 1
        '库
        enumOrgInv
        '科室
        enumOrgDep

    End Enum

    ''' <summary>
    ''' 调整类型
    ''' </summary>
    Public Enum enumAdjustType

        Adjust_Self
        Adjust_Union

    End Enum


    ''' <summary>
    ''' 选择类型
    ''' </summary>
    Public Enum enumChooseFrom

        enumPur
        enumPlan

    End Enum

    ''' <summary>
    ''' 盘点模式
    ''' </summary>
    Public Enum enumTakingMode
        Mode_Commit
        Mode_Check
    End Enum

    Public Enum enumAdjustMode
        Mode_Make
        ''' <summary>
        ''' enumTakingMode also has a Mode_Check; as separate types they do not compare equal
        ''' without a cast, so qualify the member with the enum name.
        ''' </summary>
        Mode_Check
        Mode_Time

    End Enum

    Public Enum enumInvDepType

        enumFromDep
        emumFromAll

    End Enum


    Public Enum enumInvDepFrom
        enumInv
        enumDep
    End Enum


    ''' <summary>
    ''' The members are +1, -1 and 0, so each one's integer value doubles as a direction sign.
    ''' </summary>
    Public Enum EnumStockDirect
        InA = 1
        Out = -1
        Init = 0
    End Enum


    Public Enum enumOrgID_PlType
        Type_Stock
        Type_Pharmacy
    End Enum

    ''' <summary>
    ''' enumNull is 3, not 0, so an uninitialized variable of this enum holds enumInvInOut rather
    ''' than enumNull.
    ''' </summary>
    Public Enum enumOrgInOutType
        enumInvInOut
        enumEntInOut
        enumOrgInOut
        enumNull
    End Enum

    Public Enum enumTransStep
        TransStep_1
        TransStep_2
    End Enum

    Public Enum enumCostMethod

        ''' <summary>
        ''' Method_None is 0, so a default-initialized enumCostMethod reads as Method_None.
        ''' </summary>
        Method_None
        Method_Plan
        Method_Average

    End Enum

    Public Enum enumPatiOutIn
        PatiOut
        PatiIn
        PatiAll
    End Enum

    Public Enum enumQryType
        enumQry
        enumChoose
    End Enum

    Public Enum enumQryFrom
        enumInOut
        enumTking
        enumPrice
        enumPuFl
        enumPu
        enumPl
    End Enum


    ''' <summary>
    ''' 用于单据内的输出制定
    ''' </summary>
    Public Enum EnumItemControlMode

        Mode_ItemType
        Mode_ItemCate
        Mode_Table
        Mode_CtrString


    End Enum

    ''' <summary>
    ''' Numbering starts at 1, so a default-initialized value of 0 matches no member.
    ''' </summary>
    Public Enum EnumTransAuditType
        InOut = 1
        Plan = 2
        PurSheet = 3
        Price = 4
        Tking = 5
    End Enum

    Public Enum EnumTransMode

        enumTransCommon
        enumTransForPati
        enumTransInOut

    End Enum


    ''' <summary>
    ''' Because it is a String, it matches only this exact six-character text; a batch such as "0"
    ''' is not equal to it.
    ''' </summary>
    Public Const DefaultBatchNo As String = "000000"
    ''' <summary>
    ''' The layout is zero-padded and fixed, so ordinal string order matches date order and this
    ''' value sorts after any real date written the same way.
    ''' </summary>
    Public Const DefaultInValidate As String = "3000-12-31 23:59:59"

    '使用门急诊患者,应对方式的字典表
    Public Const InvProp_PaoID As String = "010203"
    ''' <summary>
    ''' Each InvProp ID constant has a matching Value text with the same prefix; change them as a
    ''' pair.
    ''' </summary>
    Public Const InvProp_PaoValue As String = "门诊患者使用"

    '使用住院患者,应对方式的字典表
    Public Const InvProp_PaiID As String = "010206"
    Public Const InvProp_PaiValue As String = "住院患者使用"

    '医院盘点,盈亏入库,应对方式的字典表
    Public Const InvProp_TkID As String = "010301"
    Public Const InvProp_TkValue As String = "库存盘点"

    '库存初始化,应对方式的字典表
    Public Const InvProp_InitID As String = "010303"
    Public Const InvProp_InitValue As String = "库存初始化"

    Public Const InvProp_PrID As String = "010300"
    Public Const InvProp_PrValue As String = "药品调价"

    '库存类型为科室基数药
    Public Const InvProp_DepID As String = "01020201"
    Public Const InvProp_DepValue As String = "部门基数药"

End Module
