' Maps one row of the Pai_Inv table, keyed by InvTypeID plus InvID, onto an object that keeps the
' current values and a snapshot side by side. Each property setter writes into the current record
' and recomputes IsDirty by comparing it with the snapshot. Backup should run before edits so the
' snapshot holds the loaded values. QueryData fills the object from the row whose key matches the
' current key properties. Save hands the work to the base class, which uses the field collection
' built in InitSave from the current and old values.
Option Strict Off
Option Explicit On

Imports DB.Base.Data.Svc
Imports DB.Base.Pub.Svc
Imports System.Runtime.Serialization

<DataContract(Namespace:="http://schemas.example/DB.HIS.CLN.ENT", name:="EnPaInv")> _
Public Class EnPaInv
    Inherits DBOperBase

#Region " Database fields "
    ''' <summary>
    ''' One row's column values, kept as a structure so a plain assignment copies every field and
    ''' Equals compares the two records field by field.
    ''' </summary>
    <DataContract(Namespace:="http://schemas.example/DB.HIS.CLN.ENT", name:="typPaiInv")> _
    Structure typPaiInv
        <DataMember()> Public InvTypeID As String
        <DataMember()> Public InvID As String
        <DataMember()> Public Date_Inv As String
        <DataMember()> Public EmpID_Inv As String
        <DataMember()> Public FootID As String
        <DataMember()> Public CancFlag As Integer
        <DataMember()> Public CancType As Integer
        <DataMember()> Public EmpID_Canc As String
        <DataMember()> Public Date_Canc As String
        <DataMember()> Public Reason_Canc As String
        <DataMember()> Public PayTypeID As String
        <DataMember()> Public TranID As String
    End Structure

    ''' <summary>
    ''' mRecord holds the values being edited; mOldRecord is the snapshot taken by Backup, used as
    ''' the old value in InitSave and as the baseline for IsDirty.
    ''' </summary>
    <DataMember()> Private mRecord As typPaiInv
    <DataMember()> Private mOldRecord As typPaiInv
#End Region

    ''' <summary>
    ''' Both PKAry and SelFieldAry are set to the same two key columns; QueryData and InitSave read
    ''' the key column names from PKAry by index 0 and 1.
    ''' </summary>
    Public Sub New()
        MyBase.TableName = "Pai_Inv"
        MyBase.PKAry = New String(1) {"InvTypeID", "InvID"}
        MyBase.SelFieldAry = New String(1) {"InvTypeID", "InvID"}
    End Sub

    ''' <summary>
    ''' 为中间层操作设置本对象的措施
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub Backup()
        ' Assigning the structure copies all its fields, so later property writes to mRecord leave
        ' the snapshot unchanged.
        mOldRecord = mRecord
    End Sub

    ''' <summary>
    ''' 为中间层操作恢复被本对象修改过的措施
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub Restore()
        ' The current record becomes identical to the snapshot, so IsDirty is cleared to match.
        mRecord = mOldRecord
        MyBase.IsDirty = False
    End Sub

    ''' <summary>
    ''' 验证当前对象的字段值是否合法
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function Validate() As Boolean
        ' Always returns True, so the Validate check in Save never stops a save.
        Return True
    End Function

    ''' <summary>
    ''' 清除当前对象中的数据
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub Clear()
        ' CType(Nothing, typPaiInv) yields the default structure, with every string Nothing and
        ' both integers 0.
        mRecord = CType(Nothing, typPaiInv)
        mOldRecord = CType(Nothing, typPaiInv)
        ResetStatus()
    End Sub

    ''' <summary>
    ''' 查询出与当前主键相等的记录数据
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function QueryData() As Boolean
        Dim Rs As New DataResultSet, SqlStr As String

        ' SyncDataBeforeQuery runs only when IsSvcEntry is set.
        If MyBase.IsSvcEntry Then
            SyncDataBeforeQuery()
        End If

        ' Single quotes in the key values are doubled so each value fits inside its quoted
        ' literal; for example an InvID of A'1 becomes 'A''1'.
        SqlStr = "Select * From " & MyBase.TableName & " Where " & MyBase.PKAry(0) & "='" & Replace(Me.InvTypeID, "'", "''") & "' and " & _
                 MyBase.PKAry(1) & "='" & Replace(Me.InvID, "'", "''") & "'"
        If DataObj.GetRs(SqlStr, Rs) Then
            ' Exactly one matching row is required. Zero or several rows, or a failed query,
            ' return False without setting ErrDes; only a FillObject failure copies the result
            ' set's error text.
            If Rs.RowCount = 1 Then
                If Rs.FillObject(Me) Then
                    Return True
                Else
                    MyBase.ErrDes = Rs.ErrDes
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
    ''' 初始化保存时的一些字段信息
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub InitSave()
        ' Builds a new collection on every call. String fields that are Nothing are passed as "",
        ' but Date_Inv and Date_Canc are passed unchanged. The third argument is "" for strings
        ' and Integer.MinValue for integers.
        MyBase.FieldsObj = New TBFieldCollection
        With MyBase.FieldsObj
            .AddField("InvTypeID", IIf(IsNothing(mRecord.InvTypeID), "", mRecord.InvTypeID), "", mOldRecord.InvTypeID)
            .AddField("InvID", IIf(IsNothing(mRecord.InvID), "", mRecord.InvID), "", mOldRecord.InvID)
            .AddField("Date_Inv", mRecord.Date_Inv, "", mOldRecord.Date_Inv)
            ' The invoice employee goes to column EmpID_Inv for the four listed invoice types and
            ' to column EmpID for any other type. The value always comes from EmpID_Inv. Because
            ' Or does not short-circuit, all four GetInvTypeID calls run every time.
            If InvTypeID = PaPubType.GetInvTypeID(PaPubType.EnumInvType.PaoVisit) Or _
                 InvTypeID = PaPubType.GetInvTypeID(PaPubType.EnumInvType.PaoRek) Or _
                 InvTypeID = PaPubType.GetInvTypeID(PaPubType.EnumInvType.PaoPay) Or _
                 InvTypeID = PaPubType.GetInvTypeID(PaPubType.EnumInvType.PaoRekPayType) Then
                .AddField("EmpID_Inv", IIf(IsNothing(mRecord.EmpID_Inv), "", mRecord.EmpID_Inv), "", mOldRecord.EmpID_Inv)
            Else
                .AddField("EmpID", IIf(IsNothing(mRecord.EmpID_Inv), "", mRecord.EmpID_Inv), "", mOldRecord.EmpID_Inv)
            End If
            .AddField("FootID", IIf(IsNothing(mRecord.FootID), "", mRecord.FootID), "", mOldRecord.FootID)
            .AddField("CancFlag", mRecord.CancFlag, Integer.MinValue, mOldRecord.CancFlag)
            .AddField("CancType", mRecord.CancType, Integer.MinValue, mOldRecord.CancType)
            .AddField("EmpID_Canc", IIf(IsNothing(mRecord.EmpID_Canc), "", mRecord.EmpID_Canc), "", mOldRecord.EmpID_Canc)
            .AddField("Date_Canc", mRecord.Date_Canc, "", mOldRecord.Date_Canc)
            .AddField("Reason_Canc", IIf(IsNothing(mRecord.Reason_Canc), "", mRecord.Reason_Canc), "", mOldRecord.Reason_Canc)
            .AddField("PayTypeID", IIf(IsNothing(mRecord.PayTypeID), "", mRecord.PayTypeID), "", mOldRecord.PayTypeID)
            .AddField("TranID", IIf(IsNothing(mRecord.TranID), "", mRecord.TranID), "", mOldRecord.TranID)
            ' Copies the key columns and table name so the collection carries everything the base
            ' save needs.
            .PKAry = MyBase.PKAry
            .TableName = MyBase.TableName
        End With
    End Sub

    ''' <summary>
    ''' Empty override; Save still calls it for service-entry saves, before Validate.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()

    End Sub

    ''' <summary>
    ''' 保存记录
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function Save() As Boolean

        ' Only service-entry calls sync and validate first; other calls go straight to the base
        ' Save.
        If MyBase.IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Validate() Then Return False
        End If

        Return MyBase.Save()
    End Function

#Region " Public properies "
    ''' <summary>
    ''' Every setter follows the same pattern, so IsDirty tracks equality rather than whether a
    ''' write happened. For example, after Backup with InvID "A", setting "B" makes IsDirty True,
    ''' and setting "A" again makes it False.
    ''' </summary>
    Public Property InvTypeID() As String
        Get
            Return mRecord.InvTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.InvTypeID = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property InvID() As String
        Get
            Return mRecord.InvID
        End Get
        Set(ByVal Value As String)
            mRecord.InvID = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Date_Inv() As String
        Get
            Return mRecord.Date_Inv
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Inv = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpID_Inv() As String
        Get
            Return mRecord.EmpID_Inv
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Inv = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property FootID() As String
        Get
            Return mRecord.FootID
        End Get
        Set(ByVal Value As String)
            mRecord.FootID = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CancFlag() As Integer
        Get
            Return mRecord.CancFlag
        End Get
        Set(ByVal Value As Integer)
            mRecord.CancFlag = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CancType() As Integer
        Get
            Return mRecord.CancType
        End Get
        Set(ByVal Value As Integer)
            mRecord.CancType = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpID_Canc() As String
        Get
            Return mRecord.EmpID_Canc
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Canc = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Date_Canc() As String
        Get
            Return mRecord.Date_Canc
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Canc = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Reason_Canc() As String
        Get
            Return mRecord.Reason_Canc
        End Get
        Set(ByVal Value As String)
            mRecord.Reason_Canc = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PayTypeID() As String
        Get
            Return mRecord.PayTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.PayTypeID = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property TranID() As String
        Get
            Return mRecord.TranID
        End Get
        Set(ByVal Value As String)
            mRecord.TranID = Value
            MyBase.IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

#End Region

End Class
