' Maps one row of Pa_Inv_Cont, a keyed content entry for an in/out document, with the same
' snapshot pattern as the other entities. The setters write into mRecord and set IsDirty whenever
' it differs from the mOldRecord snapshot. Backup, Restore and Clear move or reset the two copies.
' InitSave rebuilds the field list from both copies, with the three key columns from the
' constructor.
Imports DB.Base.Data.Svc

Imports System.Runtime.Serialization

<DataContractAttribute([Namespace]:="http://contracts.example/DB.HIS.CLN.ENT", Name:="EnPaInvCont")> _
Public Class EnPaInvCont
    Inherits DBOperBase


    ''' <summary>
    ''' Only InvID, InvTypeID and ContID form the key; ContKey, ContValue and ContDes are payload,
    ''' so rows for one document and type differ by ContID.
    ''' </summary>
    <DataContractAttribute([Namespace]:="http://contracts.example/DB.HIS.CLN.ENT", Name:="typPaInvCont")> _
    Public Structure typPaInvCont
        '''入出库单ID
        <DataMember()> Dim InvID As String
        '''入/出库单类型ID
        <DataMember()> Dim InvTypeID As String
        '''内容类型ID
        <DataMember()> Dim ContID As String
        '''内容编码
        <DataMember()> Dim ContKey As String
        '''内容值 
        <DataMember()> Dim ContValue As String
        '''备注
        <DataMember()> Dim ContDes As String
    End Structure

    <DataMember()> Private mRecord As typPaInvCont
    <DataMember()> Private mOldRecord As typPaInvCont

    Public Sub New()
        TableName = "Pa_Inv_Cont"
        ' Three slots, indexes 0 to 2; this order is what InitSave hands to the field collection.
        ReDim PKAry(2)
        PKAry(0) = "InvID"
        PKAry(1) = "InvTypeID"
        PKAry(2) = "ContID"

    End Sub

    ''' <summary>
    ''' 备份
    ''' </summary>
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub
    ''' <summary>
    ''' 还原
    ''' </summary>
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        ' Restore leaves the snapshot untouched, so calling it twice yields the same values.
        IsDirty = False
    End Sub
    ''' <summary>
    ''' 清除数据
    ''' </summary>
    Public Overrides Sub Clear()
        mRecord = New typPaInvCont
        mOldRecord = New typPaInvCont
        ResetStatus()
    End Sub


    ''' <summary>
    ''' 配置字段对象
    ''' </summary>
    Protected Overrides Sub InitSave()
        ' A fresh collection on each call, so repeated InitSave calls do not accumulate fields.
        FieldsObj = New TBFieldCollection

        With FieldsObj
            .AddField("InvID", IIf(IsNothing(mRecord.InvID), "", mRecord.InvID), "", mOldRecord.InvID, FieldDefaultConversion.ConvNone, SelectStyle.AppAndDB)
            .AddField("InvTypeID", IIf(IsNothing(mRecord.InvTypeID), "", mRecord.InvTypeID), "", mOldRecord.InvTypeID, FieldDefaultConversion.ConvNone, SelectStyle.AppAndDB)
            .AddField("ContID", IIf(IsNothing(mRecord.ContID), "", mRecord.ContID), "", mOldRecord.ContID, FieldDefaultConversion.ConvNone, SelectStyle.AppAndDB)
            .AddField("ContKey", IIf(IsNothing(mRecord.ContKey), "", mRecord.ContKey), "", mOldRecord.ContKey, FieldDefaultConversion.ConvNone, SelectStyle.AppAndDB)
            ' Non-key fields get the same Nothing-to-"" treatment and old-value pairing as the key
            ' fields.
            .AddField("ContValue", IIf(IsNothing(mRecord.ContValue), "", mRecord.ContValue), "", mOldRecord.ContValue, FieldDefaultConversion.ConvNone, SelectStyle.AppAndDB)
            .AddField("ContDes", IIf(IsNothing(mRecord.ContDes), "", mRecord.ContDes), "", mOldRecord.ContDes, FieldDefaultConversion.ConvNone, SelectStyle.AppAndDB)
            .PKAry = PKAry
            .TableName = TableName
        End With

    End Sub


    Public Property InvID() As String
        Get
            Return mRecord.InvID
        End Get
        Set(ByVal value As String)
            mRecord.InvID = value
            ' Example: after Backup with InvID "A", setting "B" makes IsDirty True, and setting
            ' "A" again makes it False.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property InvTypeID() As String
        Get
            Return mRecord.InvTypeID
        End Get
        Set(ByVal value As String)
            mRecord.InvTypeID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ContID() As String
        Get
            Return mRecord.ContID
        End Get
        Set(ByVal value As String)
            mRecord.ContID = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ContKey() As String
        Get
            Return mRecord.ContKey
        End Get
        Set(ByVal value As String)
            mRecord.ContKey = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ContValue() As String
        Get
            Return mRecord.ContValue
        End Get
        Set(ByVal value As String)
            mRecord.ContValue = value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ContDes() As String
        Get
            Return mRecord.ContDes
        End Get
        Set(ByVal value As String)
            mRecord.ContDes = value
            ' Like every setter here, this compares the whole structure, so a change elsewhere
            ' keeps IsDirty True even if this field matches its snapshot.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
End Class
