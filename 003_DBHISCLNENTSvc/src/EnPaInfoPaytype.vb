' Holds one Pa_Info_Paytype row, keyed by patient id and pay-type id, as a current record and a
' snapshot of the same structure. Setters update the current record and recompute IsDirty by
' comparing it with the snapshot. QueryData loads one row by both string keys. Save runs InitSave,
' which sends every stored column with its current and old value to the base class.
' PatiPayTypeName also rides along in the structure but is left out of the saved field list.
Imports DB.Base.Data.Svc
Imports System.Runtime.Serialization

<DataContract(Name:="EnPaInfoPaytype", Namespace:="http://contracts.example/DB.HIS.CLN.ENT")>
Public Class EnPaInfoPaytype
    Inherits DBOperBase
    ''' <summary>
    ''' Current values; every property reads and writes this structure.
    ''' </summary>
    <DataMember()> private mRecord As New typPaInfoPaytype
    ''' <summary>
    ''' Snapshot used for the IsDirty comparison and as the old value of each field in InitSave.
    ''' </summary>
    <DataMember()> private mOldRecord As New typPaInfoPaytype
    <DataContract(Name:="typPaInfoPaytype", Namespace:="http://contracts.example/DB.HIS.CLN.ENT")>
    Structure typPaInfoPaytype
        <DataMember()> Public  PatiID As String
        <DataMember()> Public  PatiPayTypeID As String
        <DataMember()> Public  CardCode As String
        <DataMember()> Public  Date_Begin As String
        <DataMember()> Public  Date_End As String
        <DataMember()> Public  StopFlag As Integer
        <DataMember()> Public  Note As String
        <DataMember()> Public  PayerID As String
        ''' <summary>
        ''' Not added in InitSave, so this value is serialized with the record but is not part of
        ''' the field list handed to the save.
        ''' </summary>
        <DataMember()> Public PatiPayTypeName As String
    End Structure
    
    Sub New()
        TableName = "Pa_Info_Paytype"
        
        ' Both keys are strings, so QueryData quotes both of them.
        ReDim PKAry(1)
        PKAry(0) = "PatiID"
        PKAry(1) = "PatiPayTypeID"
        ReDim SelFieldAry(1)
        SelFieldAry(0) = "PatiID"
        SelFieldAry(1) = "PatiPayTypeID"
        
    End Sub
    Public Overrides Sub Backup()
        ' Assigning a structure copies all its fields, so the snapshot stays fixed while mRecord
        ' is edited.
        mOldRecord = mRecord
    End Sub
    Public Overrides Sub Restore()
        ' The copies are equal afterwards, so IsDirty is cleared without a comparison.
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    Public Overrides Function Validate() As Boolean
        
        Return True
    End Function
    Public Overrides Sub Clear()
        ' Both copies return to empty values before ResetStatus resets the base-class state.
        mRecord = New typPaInfoPaytype
        mOldRecord = New typPaInfoPaytype
        ResetStatus()
    End Sub
    Public Overrides Function QueryData() As Boolean
        Dim aRS As New DataResultSet
        Dim a_SQL As String
        
        If IsSvcEntry Then SyncDataBeforeQuery()
        
        ' Single quotes in either key are doubled. For example, PatiID A'1 and PatiPayTypeID 02
        ' give "... Where PatiID='A''1' and PatiPayTypeID='02'".
        a_SQL = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(PatiID, "'", "''") & "' and " & _
                    PKAry(1) & "='" & Replace(PatiPayTypeID, "'", "''") & "'"
        ' When GetRs fails, the method returns False without setting ErrDes.
        If Not DataObj.GetRs(a_SQL, aRS) Then
            
            Return False
        End If
        ' Both a missing row and more than one match return False.
        If aRS.RowCount<> 1 Then
            
            Return False
        End If
        
        ' On a fill failure the result set's error text becomes ErrDes.
        If Not aRS.FillObject(Me) Then
            ErrDes = aRS.ErrDes
            
            Return False
        End If
        
        Return True
    End Function
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            ' Nothing strings are turned into "" before being passed along with the snapshot value
            ' and the Blank2DefaultValue mode.
            .AddField("PatiID", IIF(IsNothing(mRecord.PatiID), "", mRecord.PatiID), "", mOldRecord.PatiID, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("PatiPayTypeID", IIF(IsNothing(mRecord.PatiPayTypeID), "", mRecord.PatiPayTypeID), "", mOldRecord.PatiPayTypeID, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("CardCode", IIF(IsNothing(mRecord.CardCode), "", mRecord.CardCode), "", mOldRecord.CardCode, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("Date_Begin", IIF(IsNothing(mRecord.Date_Begin), "", mRecord.Date_Begin), "", mOldRecord.Date_Begin, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("Date_End", IIF(IsNothing(mRecord.Date_End), "", mRecord.Date_End), "", mOldRecord.Date_End, FieldDefaultConversion.Blank2DefaultValue)
            ' StopFlag is an Integer, so it uses Integer.MinValue as its default.
            .AddField("StopFlag", mRecord.StopFlag, Integer.MinValue, mOldRecord.StopFlag, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("Note", IIF(IsNothing(mRecord.Note), "", mRecord.Note), "", mOldRecord.Note, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("PayerID", IIF(IsNothing(mRecord.PayerID), "", mRecord.PayerID), "", mOldRecord.PayerID, FieldDefaultConversion.Blank2DefaultValue)
            ' The key columns and table name travel with the field list, so the base save can
            ' target the row.
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub
    Public Overrides Sub SyncDataBeforeSave()
        
    End Sub
    Public Overrides Function Save() As Boolean
        ' Sync and Validate run only when IsSvcEntry is set. Validate returns True for any record,
        ' and SyncDataBeforeSave does nothing here.
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Validate() Then Return False
        End If
        Return MyBase.Save()
    End Function
    
    ''' <summary>
    ''' Each persisted property writes to mRecord and then sets IsDirty by comparing the whole
    ''' structure with the snapshot.
    ''' </summary>
    Public  Property PatiID() As String 
            Get
                PatiID = mRecord.PatiID
            End Get
            Set(ByVal Value As String)
                mRecord.PatiID = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property PatiPayTypeID() As String 
            Get
                PatiPayTypeID = mRecord.PatiPayTypeID
            End Get
            Set(ByVal Value As String)
                mRecord.PatiPayTypeID = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property CardCode() As String 
            Get
                CardCode = mRecord.CardCode
            End Get
            Set(ByVal Value As String)
                mRecord.CardCode = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property Date_Begin() As String 
            Get
                Date_Begin = mRecord.Date_Begin
            End Get
            Set(ByVal Value As String)
                mRecord.Date_Begin = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property Date_End() As String 
            Get
                Date_End = mRecord.Date_End
            End Get
            Set(ByVal Value As String)
                mRecord.Date_End = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property StopFlag() As Integer 
            Get
                StopFlag = mRecord.StopFlag
            End Get
            Set(ByVal Value As Integer)
                mRecord.StopFlag = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property Note() As String 
            Get
                Note = mRecord.Note
            End Get
            Set(ByVal Value As String)
                mRecord.Note = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property PayerID() As String 
            Get
                PayerID = mRecord.PayerID
            End Get
            Set(ByVal Value As String)
                mRecord.PayerID = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property

    ''' <summary>
    ''' This setter leaves IsDirty unchanged. Because the field is part of the structure, though,
    ''' the next setter's comparison will count a changed name as a difference.
    ''' </summary>
    Public Property PatiPayTypeName As String
        Get
            Return mRecord.PatiPayTypeName
        End Get
        Set(value As String)
            mRecord.PatiPayTypeName = value
        End Set
    End Property

End Class
