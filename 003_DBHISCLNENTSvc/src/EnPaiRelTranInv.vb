' Maps one row of Pai_Rel_Tran_Inv, keyed by InvTypeID, TranID and InvRel together, onto a
' typPaiRelTranInv structure, using the same snapshot scheme as EnPaiRek: Backup copies mRecord
' into mOldRecord, Restore copies it back, and each setter compares the two to set IsDirty.
' QueryData loads the row matching all three key values, InitSave lists the four columns for the
' base save, and Save runs SyncDataBeforeSave and Validate on service entries before the base
' Save.
Imports DB.Base.Data.Svc
Imports DB.HIS.AppGlobal.Svc
Imports System.Runtime.Serialization

<DataContractAttribute([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnPaiRelTranInv")> _
Public Class EnPaiRelTranInv
    Inherits DBOperBase
#Region "Member Variables"

    <DataMemberAttribute()> Private mRecord As typPaiRelTranInv
    <DataMemberAttribute()> Private mOldRecord As typPaiRelTranInv
#End Region

#Region "Properties"
    Public Sub New()
        MyBase.New()

        MyBase.TableName = "Pai_Rel_Tran_Inv"
        ' Key order matters: QueryData reads PKAry(0), (1) and (2) as InvTypeID, TranID and
        ' InvRel.
        ReDim MyBase.PKAry(2)
        MyBase.PKAry(0) = "InvTypeID"
        MyBase.PKAry(1) = "TranID"
        MyBase.PKAry(2) = "InvRel"

        ' Set the SELECT statement used by Query functions
        ReDim MyBase.SelFieldAry(2)
        MyBase.SelFieldAry(0) = "InvTypeID"
        MyBase.SelFieldAry(1) = "TranID"
        MyBase.SelFieldAry(2) = "InvRel"
    End Sub
#End Region

#Region "Methods"

    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
        mRecord = mOldRecord
        MyBase.IsDirty = False
    End Sub

    ''' <summary>
    ''' Always accepts, so the Validate check in Save never blocks a save.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    Public Overrides Sub Clear()
        mRecord = CType(Nothing, typPaiRelTranInv)
        mOldRecord = CType(Nothing, typPaiRelTranInv)

        MyBase.ResetStatus()
    End Sub

    Public Overrides Function QueryData() As Boolean
        Dim rs As New DataResultSet
        Dim SqlStr As String

        If MyBase.IsSvcEntry Then
            Me.SyncDataBeforeQuery()
        End If

        ' The two string keys are quoted with single quotes doubled, while the Int32 InvRel is
        ' appended unquoted. For example, 01, T9 and 2 give Where InvTypeID='01' and TranID='T9'
        ' and InvRel=2. InvID is not part of the key, so a row cannot be found by it here.
        SqlStr = "Select * From " & MyBase.TableName & " Where " + MyBase.PKAry(0) & "='" & Replace(Me.InvTypeID, "'", "''") & "' and " + MyBase.PKAry(1) & "='" & Replace(Me.TranID, "'", "''") & "' and " + MyBase.PKAry(2) & "=" & Me.InvRel

        If MyBase.DataObj.GetRs(SqlStr, rs) Then
            ' Exactly one match is required; any other count returns False without setting ErrDes.
            If rs.RowCount = 1 Then
                If rs.FillObject(Me) Then
                    Return True
                Else
                    MyBase.ErrDes = rs.ErrDes
                    Return False
                End If
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' InvID is the only non-key column; the strings get the Nothing-to-empty conversion, and
    ''' InvRel is passed as a number with Int32.MinValue as its per-type value.
    ''' </summary>
    Protected Overrides Sub InitSave()
        MyBase.FieldsObj = New TBFieldCollection

        With MyBase.FieldsObj
            .AddField("InvTypeID", IIf(IsNothing(mRecord.InvTypeID), "", mRecord.InvTypeID), "", mOldRecord.InvTypeID, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("TranID", IIf(IsNothing(mRecord.TranID), "", mRecord.TranID), "", mOldRecord.TranID, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("InvID", IIf(IsNothing(mRecord.InvID), "", mRecord.InvID), "", mOldRecord.InvID, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .AddField("InvRel", (mRecord.InvRel), Int32.MinValue, mOldRecord.InvRel, FieldDefaultConversion.providedValue, SelectStyle.AllowSelect, Nothing)
            .PKAry = MyBase.PKAry
            .TableName = MyBase.TableName
        End With

    End Sub

    Public Overrides Function Save() As Boolean
        If MyBase.IsSvcEntry Then
            ' This class does not override SyncDataBeforeSave, so the base version runs and no key
            ' is generated, unlike EnPaiRek.
            Me.SyncDataBeforeSave()

            If Not Me.Validate() Then
                Return False
            End If

        End If

        Return MyBase.Save
    End Function

#End Region

#Region "Pai_Rel_Tran_Inv Fields"
    Public Property InvTypeID() As System.String
        Get
            Return mRecord.InvTypeID
        End Get
        Set(ByVal Value As System.String)
            mRecord.InvTypeID = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property TranID() As System.String
        Get
            Return mRecord.TranID
        End Get
        Set(ByVal Value As System.String)
            mRecord.TranID = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property InvID() As System.String
        Get
            Return mRecord.InvID
        End Get
        Set(ByVal Value As System.String)
            mRecord.InvID = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Third key column, so changing it changes which row QueryData targets.
    ''' </summary>
    Public Property InvRel() As System.Int32
        Get
            Return mRecord.InvRel
        End Get
        Set(ByVal Value As System.Int32)
            mRecord.InvRel = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Field names match the columns added in InitSave; a new column needs a field here, a property
    ''' and an AddField entry.
    ''' </summary>
    <DataContractAttribute([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typPaiRelTranInv")> _
    Public Structure typPaiRelTranInv
        <DataMemberAttribute()> Public InvTypeID As System.String
        <DataMemberAttribute()> Public TranID As System.String
        <DataMemberAttribute()> Public InvID As System.String
        <DataMemberAttribute()> Public InvRel As System.Int32
    End Structure

#End Region

End Class
