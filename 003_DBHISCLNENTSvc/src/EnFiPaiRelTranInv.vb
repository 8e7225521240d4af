' Maps one row of Fi_Pai_Rel_Tran_Inv, whose three string columns together form the primary key.
' Current values live in mRecord and a snapshot in mOldRecord. Backup copies current to snapshot,
' Restore copies back and clears IsDirty, and every setter recomputes IsDirty by comparing the
' two. InitSave turns both copies into a TBFieldCollection carrying the key list and table name.
Imports DB.Base.Data.Svc


Imports System.Runtime.Serialization

''' 使用申请付款关系
<DataContractAttribute([Namespace]:="http://contracts.example/DB.HIS.CLN.ENT", Name:="EnFiPaiRelTranInv")> _
Public Class EnFiPaiRelTranInv
    Inherits DBOperBase

    <DataContract([Namespace]:="http://contracts.example/DB.HIS.CLN.ENT", Name:="typFiPaiRelTranInv")> _
    Public Structure typFiPaiRelTranInv
        '''出入类型
        <DataMember()> Dim InvTypeID As String
        '''申请ID
        <DataMember()> Dim RekID As String
        '''出/入库单ID
        <DataMember()> Dim InvID As String
    End Structure

    <DataMember()> Private mRecord As typFiPaiRelTranInv
    <DataMember()> Private mOldRecord As typFiPaiRelTranInv

    Public Sub New()
        TableName = "Fi_Pai_Rel_Tran_Inv"
        ' ReDim PKAry(2) gives three slots, indexes 0 to 2, one per key column named below.
        ReDim PKAry(2)
        PKAry(0) = "InvTypeID"
        PKAry(1) = "RekID"
        PKAry(2) = "InvID"
    End Sub

    ''' <summary>
    ''' 备份
    ''' </summary>
    Public Overrides Sub Backup()
        ' Structure assignment copies all three fields, so later setters change mRecord without
        ' touching the snapshot.
        mOldRecord = mRecord

    End Sub
    ''' <summary>
    ''' 还原
    ''' </summary>
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False

    End Sub
    ''' <summary>
    ''' 清除数据
    ''' </summary>
    Public Overrides Sub Clear()
        mRecord = New typFiPaiRelTranInv
        mOldRecord = New typFiPaiRelTranInv
        ResetStatus()
    End Sub


    ''' <summary>
    ''' 配置字段对象
    ''' </summary>
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection

        With FieldsObj
            ' IIf evaluates both arguments and returns Object; the IsNothing check turns an unset
            ' current field into "", while the old value is passed unchanged.
            .AddField("InvTypeID", IIf(IsNothing(mRecord.InvTypeID), "", mRecord.InvTypeID), "", mOldRecord.InvTypeID, FieldDefaultConversion.ConvNone, SelectStyle.AppAndDB)
            .AddField("RekID", IIf(IsNothing(mRecord.RekID), "", mRecord.RekID), "", mOldRecord.RekID, FieldDefaultConversion.ConvNone, SelectStyle.AppAndDB)
            .AddField("InvID", IIf(IsNothing(mRecord.InvID), "", mRecord.InvID), "", mOldRecord.InvID, FieldDefaultConversion.ConvNone, SelectStyle.AppAndDB)
            .PKAry = PKAry
            .TableName = TableName
        End With

    End Sub


    Public Property InvTypeID() As String
        Get
            Return mRecord.InvTypeID
        End Get
        Set(ByVal value As String)
            mRecord.InvTypeID = value
            ' ValueType.Equals compares field by field, so setting a value back to its snapshot
            ' value clears IsDirty again; Nothing and "" count as different here.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RekID() As String
        Get
            Return mRecord.RekID
        End Get
        Set(ByVal value As String)
            mRecord.RekID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property InvID() As String
        Get
            Return mRecord.InvID
        End Get
        Set(ByVal value As String)
            mRecord.InvID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
End Class
