' Maps one row of table Me_Pu_Hd, keyed by PUID, onto a serializable object whose column values
' live in the typMePuHd structure mRecord, while mOldRecord holds the snapshot taken by Backup.
' Each property setter writes into mRecord and then recomputes isDirty by comparing the whole
' structure with that snapshot. QueryData loads the row for the current PuID through DataObj and
' RS.FillObject. Save runs SyncDataBeforeSave and Validate when IsSvcEntry is set, then calls the
' base class save, and InitSave gives that save every column's new and old value. GetNextPuID
' builds a new order number from the operator id and the server date.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc
Imports DB.Base.Pub.PubLib
<DataContract([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnMePuHd")> _
Public Class EnMePuHd : Inherits DBOperBase
    ''' <summary>
    ''' Current column values; being a structure, assigning it to or from mOldRecord copies every
    ''' field instead of sharing one instance.
    ''' </summary>
    <DataMember()> Private mRecord As typMePuHd
    ''' <summary>
    ''' Snapshot that every setter compares against mRecord; Backup fills it, Restore copies it
    ''' back, and InitSave passes its fields as the old values.
    ''' </summary>
    <DataMember()> Private mOldRecord As typMePuHd
    Public Sub New()
        MyBase.New()
        TableName = "Me_Pu_Hd"
        ' PUID is the single key column; QueryData reads PKAry(0) to build its Where clause, and
        ' InitSave hands this same array to the field collection.
        ReDim PKAry(0)
        PKAry(0) = "PUID"

        ReDim SelFieldAry(0)
        SelFieldAry(0) = "PUID"
    End Sub
#Region "通用接口"
    Public Overrides Sub Backup()

        ' Structure assignment copies field by field, so later setter calls change only mRecord
        ' and isDirty then reflects changes made after this point.
        mOldRecord = mRecord
    End Sub


    Public Overrides Sub Restore()
        ' Reverting discards every change since the last Backup; isDirty is cleared directly
        ' because the two records are now equal.
        mRecord = mOldRecord
        isDirty = False
    End Sub

    Public Overrides Sub Clear()
        ' New structures leave string fields Nothing and numbers 0; Validate still rejects a
        ' Nothing string, because VB's = operator treats Nothing as equal to "".
        mRecord = New typMePuHd
        mOldRecord = New typMePuHd
        ResetStatus()

    End Sub

    ''' <summary>
    ''' Checks only the order number, the supplier unit and the department, in that order, stopping
    ''' at the first empty one and leaving its message in ErrDes; amounts and dates are not checked.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        If PuID = "" Then
            ErrDes = "采购单号为空！"
            Return False
        End If
        If EntID_Sup = "" Then
            ErrDes = "采购单位为空！"
            Return False
        End If
        If OrgID_InOut = "" Then
            ErrDes = "采购部门为空！"
            Return False
        End If
        Return True
    End Function

    Public Overrides Function QueryData() As Boolean
        If IsSvcEntry Then SyncDataBeforeQuery()
        Dim RS As DataResultSet = New DataResultSet()
        Dim sql As String
        ' Single quotes in PuID are doubled before being embedded, e.g. A'B becomes Where
        ' PUID='A''B'.
        sql = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(PuID, "'", "''") & "'"
        If DataObj.GetRs(sql, RS) Then
            ' Zero rows, more than one row and a failed GetRs all return False without setting
            ' ErrDes here; only a FillObject failure copies a message into ErrDes.
            If RS.RowCount = 1 Then
                If RS.FillObject(Me) Then    ' Fill this object by the resultset
                    Return True
                Else
                    ErrDes = RS.ErrDes  'Some error happened
                    Return False

                End If
            Else
                Return False
            End If

        Else
            Return False
        End If

    End Function

    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection

        ' Set the fields, TableName and PKAry for current object
        With FieldsObj
            ' For string columns a Nothing new value is passed as "", while the old value from
            ' mOldRecord is passed as it stands; the third argument is "" for text columns and
            ' MinValue for numeric ones.
            .AddField("PUID", IIf(IsNothing(mRecord.PuID), "", mRecord.PuID), "", mOldRecord.PuID)
            .AddField("PUName", IIf(IsNothing(mRecord.PuName), "", mRecord.PuName), "", mOldRecord.PuName)
            .AddField("EntID_Sup", IIf(IsNothing(mRecord.EntID_Sup), "", mRecord.EntID_Sup), "", mOldRecord.EntID_Sup)
            ' PUDate is a string but is passed without the Nothing-to-"" mapping, and Date_Send
            ' below is passed the same way.
            .AddField("PUDate", mRecord.PUDate, "", mOldRecord.PUDate)
            .AddField("EmpID_PU", IIf(IsNothing(mRecord.EmpID_PU), "", mRecord.EmpID_PU), "", mOldRecord.EmpID_PU)
            .AddField("Ent_Cont", IIf(IsNothing(mRecord.Ent_Cont), "", mRecord.Ent_Cont), "", mOldRecord.Ent_Cont)
            .AddField("Ent_TeleNo", IIf(IsNothing(mRecord.Ent_TeleNo), "", mRecord.Ent_TeleNo), "", mOldRecord.Ent_TeleNo)
            ' Decimal and Integer columns take Decimal.MinValue or Integer.MinValue as the third
            ' argument instead of "".
            .AddField("Amoun_Tot", mRecord.Amoun_Tot, Decimal.MinValue, mOldRecord.Amoun_Tot)
            .AddField("Amount_Paid", mRecord.Amount_Paid, Decimal.MinValue, mOldRecord.Amount_Paid)
            .AddField("PLID", IIf(IsNothing(mRecord.PLID), "", mRecord.PLID), "", mOldRecord.PLID)
            .AddField("StatusID", IIf(IsNothing(mRecord.StatusID), "", mRecord.StatusID), "", mOldRecord.StatusID)
            .AddField("EmpID_Check", IIf(IsNothing(mRecord.EmpID_Check), "", mRecord.EmpID_Check), "", mOldRecord.EmpID_Check)
            .AddField("Inver", IIf(IsNothing(mRecord.Inver), "", mRecord.Inver), "", mOldRecord.Inver)
            .AddField("PaidFinFalg", mRecord.PaidFinFalg, Integer.MinValue, mOldRecord.PaidFinFalg)
            .AddField("Direct", mRecord.Direct, Integer.MinValue, mOldRecord.Direct)
            .AddField("OrgID_InOut", IIf(IsNothing(mRecord.OrgID_InOut), "", mRecord.OrgID_InOut), "", mOldRecord.OrgID_InOut)
            .AddField("Date_Send", mRecord.Date_Send, "", mOldRecord.Date_Send)
            .AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note)
            ' The collection receives the same key list and table name the constructor set, so the
            ' save addresses the row by PUID.
            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With


    End Sub

    ''' <summary>
    ''' Validate and SyncDataBeforeSave run only when IsSvcEntry is set; otherwise the base Save
    ''' runs with no check from this class. A False from Validate returns before the base save, and
    ''' the reason stays in ErrDes.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If validate() = False Then
                Return False
            End If
        End If
        Save = MyBase.Save()

    End Function

    ''' <summary>
    ''' Empty override, so the sync step in Save does nothing for this table.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()
    End Sub
#End Region
    ''' <summary>
    ''' One field per saved column, in the order InitSave adds them; the DataMember attributes let
    ''' both the current record and the snapshot travel with the object when it is serialized.
    ''' </summary>
    <DataContract([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typMePuHd")> Public Structure typMePuHd
        <DataMember()> Public PuID As String
        <DataMember()> Public PuName As String
        <DataMember()> Public EntID_Sup As String
        <DataMember()> Public PUDate As String
        <DataMember()> Public EmpID_PU As String
        <DataMember()> Public Ent_Cont As String
        <DataMember()> Public Ent_TeleNo As String
        <DataMember()> Public Amoun_Tot As Decimal
        <DataMember()> Public Amount_Paid As Decimal
        <DataMember()> Public PLID As String
        <DataMember()> Public StatusID As String
        <DataMember()> Public EmpID_Check As String
        <DataMember()> Public Inver As String
        <DataMember()> Public PaidFinFalg As Integer
        <DataMember()> Public Direct As Integer
        <DataMember()> Public OrgID_InOut As String
        <DataMember()> Public Date_Send As String
        <DataMember()> Public Note As String


    End Structure
    Public Property PuID() As String
        Get
            Return mRecord.PuID
        End Get
        Set(ByVal Value As String)
            mRecord.PuID = Value
            ' Because the whole structure is compared, setting a field back to its snapshot value
            ' clears isDirty again; e.g. changing PuID from X to Y and back to X leaves isDirty
            ' False.
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property PuName() As String
        Get
            Return mRecord.PuName
        End Get
        Set(ByVal Value As String)
            mRecord.PuName = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property EntID_Sup() As String
        Get
            Return mRecord.EntID_Sup
        End Get
        Set(ByVal Value As String)
            mRecord.EntID_Sup = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property PUDate() As String
        Get
            Return mRecord.PUDate
        End Get
        Set(ByVal Value As String)
            mRecord.PUDate = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property EmpID_PU() As String
        Get
            Return mRecord.EmpID_PU
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_PU = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Ent_Cont() As String
        Get
            Return mRecord.Ent_Cont
        End Get
        Set(ByVal Value As String)
            mRecord.Ent_Cont = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Ent_TeleNo() As String
        Get
            Return mRecord.Ent_TeleNo
        End Get
        Set(ByVal Value As String)
            mRecord.Ent_TeleNo = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Amoun_Tot() As Decimal
        Get
            Return mRecord.Amoun_Tot
        End Get
        Set(ByVal Value As Decimal)
            ' Decimal equality ignores scale, so replacing 1.0 with 1.00 still compares equal to
            ' the snapshot and does not make the object dirty.
            mRecord.Amoun_Tot = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Amount_Paid() As Decimal
        Get
            Return mRecord.Amount_Paid
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Amount_Paid = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property PLID() As String
        Get
            Return mRecord.PLID
        End Get
        Set(ByVal Value As String)
            mRecord.PLID = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property StatusID() As String
        Get
            Return mRecord.StatusID
        End Get
        Set(ByVal Value As String)
            mRecord.StatusID = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property EmpID_Check() As String
        Get
            Return mRecord.EmpID_Check
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Check = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Inver() As String
        Get
            Return mRecord.Inver
        End Get
        Set(ByVal Value As String)
            mRecord.Inver = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property PaidFinFalg() As Integer
        Get
            Return mRecord.PaidFinFalg
        End Get
        Set(ByVal Value As Integer)
            mRecord.PaidFinFalg = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Direct() As Integer
        Get
            Return mRecord.Direct
        End Get
        Set(ByVal Value As Integer)
            mRecord.Direct = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property OrgID_InOut() As String
        Get
            Return mRecord.OrgID_InOut
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_InOut = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Date_Send() As String
        Get
            Return mRecord.Date_Send
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Send = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Note() As String
        Get
            Return mRecord.Note
        End Get
        Set(ByVal Value As String)
            mRecord.Note = Value
            isDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Function GetNextPuID() As String
        Dim pre As String
        ' The prefix is the client's operator id taken from gApp followed by the eight-digit
        ' yyyyMMdd server date, so the number follows the server clock and not the caller's.
        pre = gApp.GetClientAppData(Me.ClientID).gOperID & DataObj.GetServerTime("yyyyMMdd")
        ' StrGetSerialNo receives table ME_PU_HD, column PuID, that prefix and 4, and the serial
        ' it returns is used as the new order number.
        Return StrGetSerialNo("ME_PU_HD", "PuID", pre, 4)

    End Function


End Class
