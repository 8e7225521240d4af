' Holds one Pa_Info_Card row, keyed by patient id and row number, as two copies of the same
' structure: mRecord has the current values and mOldRecord a snapshot. Each property setter writes
' to mRecord and recomputes IsDirty by comparing the two copies, so putting a value back by hand
' clears the flag again. QueryData fills the object from exactly one row matched on both key
' columns. Save then has InitSave hand the current and snapshot values to the base class. Within
' this class the snapshot changes only through Backup and Clear.
Imports DB.Base.Data.Svc
Imports System.Runtime.Serialization

<DataContract(Name:="EnPaInfoCard", Namespace:="http://contracts.example/DB.HIS.CLN.ENT")>
Public Class EnPaInfoCard
    Inherits DBOperBase
    ''' <summary>
    ''' Current values; every property reads and writes this structure.
    ''' </summary>
    <DataMember()> private mRecord As New typPaInfoCard
    ''' <summary>
    ''' Snapshot that each setter compares mRecord against, and the source of the old value of every
    ''' field in InitSave.
    ''' </summary>
    <DataMember()> private mOldRecord As New typPaInfoCard
    <DataContract(Name:="typPaInfoCard", Namespace:="http://contracts.example/DB.HIS.CLN.ENT")>
    Structure typPaInfoCard
        <DataMember()> Public  PATIID As String
        <DataMember()> Public  ROWNO As Integer
        <DataMember()> Public  CLINICCARDID As String
        <DataMember()> Public  DATE_CREATE As String
        <DataMember()> Public  EMPID As String
        <DataMember()> Public  STOPFLAG As Boolean
        <DataMember()> Public  CURRENTFLAG As Boolean
        <DataMember()> Public  NOTE As String
    End Structure
    
    ''' <summary>
    ''' Key order matters: QueryData quotes PKAry(0) as a string and appends PKAry(1) as a bare
    ''' number, so swapping the two entries would break the query.
    ''' </summary>
    Sub New()
        TableName = "Pa_Info_Card"
        
        ReDim PKAry(1)
        PKAry(0) = "PATIID"
        PKAry(1) = "ROWNO"
        ReDim SelFieldAry(1)
        SelFieldAry(0) = "PATIID"
        SelFieldAry(1) = "ROWNO"
        
    End Sub
    Public Overrides Sub Backup()
        ' Assigning a structure copies all its fields, so later edits to mRecord leave the
        ' snapshot unchanged.
        mOldRecord = mRecord
    End Sub
    Public Overrides Sub Restore()
        ' After the copy the two records are equal, which is why IsDirty can be cleared directly
        ' here.
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    Public Overrides Sub Clear()
        ' Both copies go back to empty values (Nothing strings, zero, False), and ResetStatus then
        ' resets the base-class state.
        mRecord = New typPaInfoCard
        mOldRecord = New typPaInfoCard
        ResetStatus()
    End Sub
    Public Overrides Function Validate() As Boolean
        
        Return True
    End Function
    Public Overrides Function QueryData() As Boolean
        Dim a_SQL As String

        If IsSvcEntry Then SyncDataBeforeQuery()
        Dim aRS As New DataResultSet
        
        ' Only the string key has single quotes doubled. For example, PATIID O'N and ROWNO 3 give
        ' "... Where PATIID='O''N' and ROWNO=3".
        a_SQL = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(PATIID, "'", "''") & "' and " & PKAry(1) & "=" & ROWNO
        ' When GetRs fails, the method returns False without setting ErrDes.
        If Not DataObj.GetRs(a_SQL, aRS) Then
            
            Return False
        End If
        ' Zero rows and duplicate rows both return False, so the result alone does not tell the
        ' two cases apart.
        If aRS.RowCount<> 1 Then
            
            Return False
        End If
        
        ' On a fill failure the result set's error text is copied to ErrDes for the caller.
        If Not aRS.FillObject(Me) Then
            ErrDes = aRS.ErrDes
            
            Return False
        End If
        
        Return True
    End Function
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            ' Each field gets the column name, the current value, a default, the snapshot value
            ' and a conversion mode. Nothing strings are turned into "" before they are passed.
            .AddField("PATIID", IIF(IsNothing(mRecord.PATIID), "", mRecord.PATIID), "", mOldRecord.PATIID, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("ROWNO", mRecord.ROWNO, Integer.MinValue, mOldRecord.ROWNO, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("CLINICCARDID", IIF(IsNothing(mRecord.CLINICCARDID), "", mRecord.CLINICCARDID), "", mOldRecord.CLINICCARDID, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("DATE_CREATE", mRecord.DATE_CREATE, "", mOldRecord.DATE_CREATE, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("EMPID", IIF(IsNothing(mRecord.EMPID), "", mRecord.EMPID), "", mOldRecord.EMPID, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("STOPFLAG", mRecord.STOPFLAG, Integer.MinValue, mOldRecord.STOPFLAG, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("CURRENTFLAG", mRecord.CURRENTFLAG, Integer.MinValue, mOldRecord.CURRENTFLAG, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("NOTE", IIF(IsNothing(mRecord.NOTE), "", mRecord.NOTE), "", mOldRecord.NOTE, FieldDefaultConversion.Blank2DefaultValue)
            ' The key columns and table name travel with the field list, so the base save can
            ' locate the row.
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub
    Public Overrides Function Save() As Boolean
        ' Sync and Validate run only when IsSvcEntry is set; otherwise the call goes straight to
        ' the base save. Validate here returns True for any record.
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Validate() Then Return False
        End If
        Return MyBase.Save()
    End Function
    Public Overrides Sub SyncDataBeforeSave()
        
    End Sub
    
    ''' <summary>
    ''' Every property follows this pattern: read from mRecord, write to mRecord, then set IsDirty
    ''' to whether the whole structure now differs from the snapshot.
    ''' </summary>
    Public  Property PATIID() As String 
            Get
                PATIID = mRecord.PATIID
            End Get
            Set(ByVal Value As String)
                mRecord.PATIID = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property ROWNO() As Integer 
            Get
                ROWNO = mRecord.ROWNO
            End Get
            Set(ByVal Value As Integer)
                mRecord.ROWNO = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property CLINICCARDID() As String 
            Get
                CLINICCARDID = mRecord.CLINICCARDID
            End Get
            Set(ByVal Value As String)
                mRecord.CLINICCARDID = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property DATE_CREATE() As String 
            Get
                DATE_CREATE = mRecord.DATE_CREATE
            End Get
            Set(ByVal Value As String)
                mRecord.DATE_CREATE = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property EMPID() As String 
            Get
                EMPID = mRecord.EMPID
            End Get
            Set(ByVal Value As String)
                mRecord.EMPID = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property STOPFLAG() As Boolean 
            Get
                STOPFLAG = mRecord.STOPFLAG
            End Get
            Set(ByVal Value As Boolean)
                mRecord.STOPFLAG = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property CURRENTFLAG() As Boolean 
            Get
                CURRENTFLAG = mRecord.CURRENTFLAG
            End Get
            Set(ByVal Value As Boolean)
                mRecord.CURRENTFLAG = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property NOTE() As String 
            Get
                NOTE = mRecord.NOTE
            End Get
            Set(ByVal Value As String)
                mRecord.NOTE = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
End Class
