' Represents one row of Fi_Bill_Cont, keyed by the four columns FinBillID, FootTypeID,
' FinBillRptRowNo and ContID, using the DBOperBase pattern of a working record, a Backup snapshot
' and IsDirty recomputed by comparing the two. Every property setter recomputes IsDirty, and
' InitSave passes all seven columns with their current and snapshot values to the base class's
' field collection along with the key list and table name.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc

<DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT")> _
Public Class EnFiBillCont
    Inherits DB.Base.Data.Svc.DBOperBase

#Region " data method and property "
    <DataContract(Namespace:="http://vendor.example/DB.HIS.CLN.ENT")> _
    Structure typFiBillCont

        ''' <summary>
        ''' Key columns come first; ContKey, ContValue and ContDes are the non-key payload.
        ''' </summary>
        <DataMember()> _
        Dim FinBillID As String

        <DataMember()> _
        Dim FootTypeID As String

        <DataMember()> _
        Dim FinBillRptRowNo As Integer

        <DataMember()> _
        Dim ContID As String

        <DataMember()> _
        Dim ContKey As String

        <DataMember()> _
        Dim ContValue As String

        <DataMember()> _
        Dim ContDes As String

    End Structure

    ''' <summary>
    ''' Declared without New, yet as a Structure it still starts with every string Nothing and
    ''' FinBillRptRowNo at 0.
    ''' </summary>
    <DataMember()> _
    Private mRecord As typFiBillCont
    <DataMember()> _
    Private mOldRecord As typFiBillCont

    Public Sub New()
        TableName = "Fi_Bill_Cont"
        ' ReDim PKAry(3) makes four slots, one per key column, in the order the key is listed.
        ReDim PKAry(3)
        PKAry(0) = "FinBillID"
        PKAry(1) = "FootTypeID"
        PKAry(2) = "FinBillRptRowNo"
        PKAry(3) = "ContID"
    End Sub

    Public Overrides Sub Backup()
        ' Copies the structure, so the snapshot stays fixed while setters change mRecord.
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
        ' Both records become equal, which is why IsDirty can be set to False directly.
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    Public Overrides Sub Clear()
        ' Resets both records to Nothing strings and a zero row number before ResetStatus.
        mRecord = New typFiBillCont
        mOldRecord = New typFiBillCont
        ResetStatus()
    End Sub


    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            ' String columns turn Nothing into an empty string and pass an empty string as the
            ' third argument.
            .AddField("FinBillID", IIf(IsNothing(mRecord.FinBillID), "", mRecord.FinBillID), "", mOldRecord.FinBillID)
            .AddField("FootTypeID", IIf(IsNothing(mRecord.FootTypeID), "", mRecord.FootTypeID), "", mOldRecord.FootTypeID)
            ' The only numeric column is passed unconverted, with Integer.MinValue as the third
            ' argument where the string columns get an empty string; a never-set row number goes
            ' in as 0.
            .AddField("FinBillRptRowNo", mRecord.FinBillRptRowNo, Integer.MinValue, mOldRecord.FinBillRptRowNo)
            .AddField("ContID", IIf(IsNothing(mRecord.ContID), "", mRecord.ContID), "", mOldRecord.ContID)
            .AddField("ContKey", IIf(IsNothing(mRecord.ContKey), "", mRecord.ContKey), "", mOldRecord.ContKey)
            .AddField("ContValue", IIf(IsNothing(mRecord.ContValue), "", mRecord.ContValue), "", mOldRecord.ContValue)
            .AddField("ContDes", IIf(IsNothing(mRecord.ContDes), "", mRecord.ContDes), "", mOldRecord.ContDes)
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    Public Property FinBillID() As String
        Get
            Return mRecord.FinBillID
        End Get
        Set(ByVal Value As String)
            mRecord.FinBillID = Value
            ' Keys are tracked like the payload, so changing a key after Backup marks the object
            ' dirty.
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    Public Property FootTypeID() As String
        Get
            Return mRecord.FootTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.FootTypeID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    Public Property FinBillRptRowNo() As Integer
        Get
            Return mRecord.FinBillRptRowNo
        End Get
        Set(ByVal Value As Integer)
            mRecord.FinBillRptRowNo = Value
            ' Setting the row number to its snapshot value, e.g. back to 2 after a Backup taken at
            ' 2, leaves IsDirty False if nothing else differs.
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    Public Property ContID() As String
        Get
            Return mRecord.ContID
        End Get
        Set(ByVal Value As String)
            mRecord.ContID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    Public Property ContKey() As String
        Get
            Return mRecord.ContKey
        End Get
        Set(ByVal Value As String)
            mRecord.ContKey = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    Public Property ContValue() As String
        Get
            Return mRecord.ContValue
        End Get
        Set(ByVal Value As String)
            mRecord.ContValue = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    Public Property ContDes() As String
        Get
            Return mRecord.ContDes
        End Get
        Set(ByVal Value As String)
            mRecord.ContDes = Value
            ' The comparison covers all seven fields, so IsDirty stays True while any other field
            ' still differs from the snapshot.
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
#End Region

End Class
