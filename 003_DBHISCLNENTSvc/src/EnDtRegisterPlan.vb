' Maps one row of Dt_Register_Plan, keyed by RegistID and DateTypeID, onto the typDtRegisterPlan
' structure in mRecord. mOldRecord is a snapshot used for two things: property setters compare
' against it to recompute IsDirty, and InitSave passes it as the old values. QueryData loads the
' object only when its select on both keys returns exactly one row. Save checks the keys on
' service entry and then hands off to the base Save, which uses the field list InitSave builds.
' Delete and the pause update send direct SQL through DataObj.
Imports DB.Base.Data.Svc
Imports System.Runtime.Serialization

<DataContract(Namespace:="http://contracts.example/DB.HIS.CLN.ENT", Name:="EnDtRegisterItem")> _
Public Class EnDtRegisterPlan
    Inherits DBOperBase

    ''' <summary>
    ''' Current values; all public properties read and write this structure.
    ''' </summary>
    <DataMember()> Private mRecord As typDtRegisterPlan
    ''' <summary>
    ''' Snapshot of mRecord taken by Backup. Restore brings it back, and every setter compares
    ''' against it.
    ''' </summary>
    <DataMember()> Private mOldRecord As typDtRegisterPlan

#Region "------- Public Procedure Component, Initialization and Update ----------"
    ''' <summary>
    ''' Key order matters: QueryData builds its WHERE from PKAry(0) and PKAry(1), and InitSave hands
    ''' the same array to the field collection.
    ''' </summary>
    Public Sub New()
        TableName = "Dt_Register_Plan"

        ReDim PKAry(1)
        PKAry(0) = "RegistID"
        PKAry(1) = "DateTypeID"

        ReDim SelFieldAry(1)
        SelFieldAry(0) = "RegistID"
        SelFieldAry(1) = "DateTypeID"
    End Sub

    ''' <summary>
    ''' typDtRegisterPlan is a structure, so this assignment copies every field, and later edits to
    ''' mRecord leave the snapshot unchanged.
    ''' </summary>
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub

    ''' <summary>
    ''' After restoring, mRecord equals the snapshot again, so the record is marked clean.
    ''' </summary>
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    ''' <summary>
    ''' The getters turn Nothing into "", so Trim cannot fail here. A key made only of spaces also
    ''' fails.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        If RegistID.Trim.Length <= 0 Then
            gErr.ErrDes = "号别编码为空，时间安排错误"
            Return False
        End If

        If DateTypeID.Trim.Length <= 0 Then
            gErr.ErrDes = "DateTypeID为空，时间安排错误"
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Both records start as default structures (Nothing strings, zero integers), so a fresh object
    ''' compares equal to its snapshot.
    ''' </summary>
    Public Overrides Sub Clear()
        mRecord = New typDtRegisterPlan
        mOldRecord = New typDtRegisterPlan
        Call ResetStatus()
    End Sub

    ''' <summary>
    ''' Returns False without setting ErrDes when zero rows or more than one row match. ErrDes is
    ''' set only when FillObject fails.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        Dim RegisterPlanRs As New DataResultSet
        Dim sSql As String


        ' Pre-query sync runs only when the object was entered as a service call.
        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If
        '--------------------------------------------------------------

        sSql = "Select * From " & TableName & " Where " & PKAry(0) & "='" & _
               Replace(RegistID, "'", "''") & "' and " & PKAry(1) & "='" & Replace(DateTypeID, "'", "''") & "'"

        ' Single quotes in the keys are doubled above. For example, a RegistID of O'B becomes
        ' 'O''B' in the SQL.
        If DataObj.GetRs(sSql, RegisterPlanRs) Then
            If RegisterPlanRs.RowCount = 1 Then
                If RegisterPlanRs.FillObject(Me) Then
                    Return True
                Else
                    ErrDes = RegisterPlanRs.ErrDes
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

        With FieldsObj
            ' String columns go through IIf so that Nothing reaches the field list as "". The
            ' fourth argument takes the snapshot value, so Backup must run before edits for the
            ' old values to mean anything.
            .AddField("RegistID", IIf(IsNothing(mRecord.RegistID), "", mRecord.RegistID), "", mOldRecord.RegistID, DB.Base.Data.Svc.FieldDefaultConversion.defNone, DB.Base.Data.Svc.SelectStyle.SelectAllways, Nothing)
            .AddField("DateTypeID", IIf(IsNothing(mRecord.DateTypeID), "", mRecord.DateTypeID), "", mOldRecord.DateTypeID, DB.Base.Data.Svc.FieldDefaultConversion.defNone, DB.Base.Data.Svc.SelectStyle.SelectAllways, Nothing)
            ' Integer columns pass Integer.MinValue where string columns pass "".
            .AddField("LimitAmout", mRecord.LimitAmout, Integer.MinValue, mOldRecord.LimitAmout, DB.Base.Data.Svc.FieldDefaultConversion.defNone, DB.Base.Data.Svc.SelectStyle.SelectAllways, Nothing)
            .AddField("LimitResAmout", mRecord.LimitResAmout, Integer.MinValue, mOldRecord.LimitResAmout, DB.Base.Data.Svc.FieldDefaultConversion.defNone, DB.Base.Data.Svc.SelectStyle.SelectAllways, Nothing)
            .AddField("PauseFlag", mRecord.PauseFlag, Integer.MinValue, mOldRecord.PauseFlag, DB.Base.Data.Svc.FieldDefaultConversion.defNone, DB.Base.Data.Svc.SelectStyle.SelectAllways, Nothing)
            .AddField("Note", IIf(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note, DB.Base.Data.Svc.FieldDefaultConversion.defNone, DB.Base.Data.Svc.SelectStyle.SelectAllways, Nothing)
            .AddField("ResStartNo", mRecord.ResStartNo, Integer.MinValue, mOldRecord.ResStartNo, DB.Base.Data.Svc.FieldDefaultConversion.defNone, DB.Base.Data.Svc.SelectStyle.SelectAllways, Nothing)

            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub
#End Region


    ''' <summary>
    ''' Deletes by both keys without calling Validate. Empty keys therefore match rows whose key
    ''' columns equal ''.
    ''' </summary>
    Public Overrides Function Delete() As Boolean
        Dim sSql As String


        sSql = "DELETE FROM " & TableName & " WHERE RegistID ='" & Replace(RegistID, "'", "''") & _
               "' AND DateTypeID = '" & Replace(DateTypeID, "'", "''") & "'"
        Return DataObj.ExecSql(sSql)


    End Function
    ''' <summary>
    ''' The RegistID parameter shadows the property. PauseFlag is set to 1 on every row for that
    ''' RegistID, across all DateTypeID values.
    ''' </summary>
    Public Function UpdatePauseFlagByRegistID(ByVal RegistID As String)
        Dim sSql As String


        sSql = "Update " & TableName & " Set PauseFlag=1 Where RegistID='" & Replace(RegistID, "'", "''") & "'"
        Return DataObj.ExecSql(sSql)


    End Function


#Region "------------ Public Procedure SP and FD Access Interface ---------------"
    ''' <summary>
    ''' Does nothing, so Save on service entry amounts to Validate followed by the base Save.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()
    End Sub

    ''' <summary>
    ''' Validation runs only when IsSvcEntry. Other callers go straight to the base Save.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Validate() = False Then
                Return False
            End If
        End If

        Return MyBase.Save()
    End Function

#End Region

    ''' <summary>
    ''' As a value type, Equals compares it field by field with the snapshot.
    ''' </summary>
    <DataContract(Namespace:="http://contracts.example/DB.HIS.CLN.ENT", Name:="typDtRegisterPlan")> _
    Public Structure typDtRegisterPlan
        <DataMember()> Public RegistID As String
        <DataMember()> Public DateTypeID As String
        <DataMember()> Public LimitAmout As Integer
        <DataMember()> Public LimitResAmout As Integer
        <DataMember()> Public PauseFlag As Integer
        <DataMember()> Public Note As String
        <DataMember()> Public ResStartNo As Integer
    End Structure

    ''' <summary>
    ''' The setter recomputes IsDirty against the whole snapshot. For example, with a snapshot
    ''' RegistID of "A", setting "B" marks the record dirty, and setting "A" again clears the flag
    ''' if no other field differs.
    ''' </summary>
    Public Property RegistID() As String
        Get
            Dim RetStr As String = ""
            If mRecord.RegistID Is Nothing = False Then
                RetStr = mRecord.RegistID
            End If
            Return (RetStr)
        End Get

        Set(ByVal Value As String)
            mRecord.RegistID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property DateTypeID() As String
        Get
            Dim RetStr As String = ""
            If mRecord.DateTypeID Is Nothing = False Then
                RetStr = mRecord.DateTypeID
            End If
            Return (RetStr)
        End Get

        Set(ByVal Value As String)
            mRecord.DateTypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Integer properties read 0 until set or filled.
    ''' </summary>
    Public Property LimitAmout() As Integer
        Get
            Return (mRecord.LimitAmout)
        End Get

        Set(ByVal Value As Integer)
            mRecord.LimitAmout = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property LimitResAmout() As Integer
        Get
            Return (mRecord.LimitResAmout)
        End Get

        Set(ByVal Value As Integer)
            mRecord.LimitResAmout = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PauseFlag() As Integer
        Get
            Return (mRecord.PauseFlag)
        End Get

        Set(ByVal Value As Integer)
            mRecord.PauseFlag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Note() As String
        Get
            Dim RetStr As String = ""
            If mRecord.Note Is Nothing = False Then
                RetStr = mRecord.Note
            End If
            Return (RetStr)
        End Get

        Set(ByVal Value As String)
            mRecord.Note = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ResStartNo() As Integer
        Get
            Return (mRecord.ResStartNo)
        End Get

        Set(ByVal Value As Integer)
            mRecord.ResStartNo = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
End Class
