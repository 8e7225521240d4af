' Maps one row of the Me_St_Foot_Sub table onto a serializable object using the same working-copy
' and snapshot pattern: seven columns sit in typMeStFootSub, each setter updates mRecord and
' recomputes IsDirty against mOldRecord, and Backup and Restore copy between the two. The key has
' four parts, FootID, FootTypeID, FootRptRowNo and ContID, and InitSave describes every column
' with its current and snapshot value in FieldsObj. The class defines neither Validate nor
' QueryData itself.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc

<DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="EnMeStFootSub")> _
Public Class EnMeStFootSub
    Inherits DBOperBase
    <DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="typMeStFootSub")> _
   Structure typMeStFootSub
        <DataMember()> Public FootID As String
        <DataMember()> Public FootTypeID As String
        ''' <summary>
        ''' The only non-string column; its default is 0 rather than Nothing, so a cleared record
        ''' holds 0 here.
        ''' </summary>
        <DataMember()> Public FootRptRowNo As Integer
        <DataMember()> Public ContID As String
        <DataMember()> Public ContKey As String
        <DataMember()> Public ContValue As String
        <DataMember()> Public ContDes As String
    End Structure
    <DataMember()> Private mRecord As typMeStFootSub
    <DataMember()> Private mOldRecord As typMeStFootSub
    Public Sub New()
        MyBase.New()
        Me.TableName = "Me_St_Foot_Sub"
        ' Four slots, indexes 0 to 3, giving the four-part key in this order.
        ReDim PKAry(3)
        PKAry(0) = "FootID"
        PKAry(1) = "FootTypeID"
        PKAry(2) = "FootRptRowNo"
        PKAry(3) = "ContID"
    End Sub
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    Public Overrides Sub Clear()
        ' Resets both records to defaults, which compare equal: strings Nothing and FootRptRowNo
        ' 0.
        mRecord = Nothing
        mOldRecord = Nothing
        ResetStatus()
    End Sub
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            ' Text columns send Nothing as an empty string; the snapshot value is passed
            ' unchanged.
            .AddField("FootID", IIf(IsNothing(mRecord.FootID), "", mRecord.FootID), "", mOldRecord.FootID, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("FootTypeID", IIf(IsNothing(mRecord.FootTypeID), "", mRecord.FootTypeID), "", mOldRecord.FootTypeID, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            ' The integer is passed directly with no substitution, and Integer.MinValue goes in
            ' the argument where text columns pass "".
            .AddField("FootRptRowNo", mRecord.FootRptRowNo, Integer.MinValue, mOldRecord.FootRptRowNo, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("ContID", IIf(IsNothing(mRecord.ContID), "", mRecord.ContID), "", mOldRecord.ContID, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("ContKey", IIf(IsNothing(mRecord.ContKey), "", mRecord.ContKey), "", mOldRecord.ContKey, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("ContValue", IIf(IsNothing(mRecord.ContValue), "", mRecord.ContValue), "", mOldRecord.ContValue, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("ContDes", IIf(IsNothing(mRecord.ContDes), "", mRecord.ContDes), "", mOldRecord.ContDes, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            ' The collection shares this key array and table name.
            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With
    End Sub
    Public Property FootID() As String
        Get
            FootID = mRecord.FootID
        End Get
        Set(ByVal Value As String)
            mRecord.FootID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    Public Property FootTypeID() As String
        Get
            FootTypeID = mRecord.FootTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.FootTypeID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property


    Public Property FootRptRowNo() As Integer
        Get
            FootRptRowNo = mRecord.FootRptRowNo
        End Get
        Set(ByVal Value As Integer)
            mRecord.FootRptRowNo = Value
            ' The integer takes part in the structure comparison too, so after Clear and Backup,
            ' setting FootRptRowNo to 0 leaves IsDirty False while setting it to 5 makes it True.
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property
    Public Property ContID() As String
        Get
            ContID = mRecord.ContID
        End Get
        Set(ByVal Value As String)
            mRecord.ContID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property
    Public Property ContKey() As String
        Get
            ContKey = mRecord.ContKey
        End Get
        Set(ByVal Value As String)
            mRecord.ContKey = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property

    Public Property ContValue() As String
        Get
            ContValue = mRecord.ContValue
        End Get
        Set(ByVal Value As String)
            mRecord.ContValue = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property
    Public Property ContDes() As String
        Get
            ContDes = mRecord.ContDes
        End Get
        Set(ByVal Value As String)
            mRecord.ContDes = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property

End Class
