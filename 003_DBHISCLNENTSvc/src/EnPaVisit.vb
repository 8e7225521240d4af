' Holds one Pa_Visit row per patient and hospital as a current record and a snapshot. Setters on
' the counters, amounts and flags update the current record and recompute IsDirty from the
' comparison. QueryData does not use the object's own OrgID_Hosp. It takes the hospital from the
' client's local configuration and fails early if that entry is absent. It then matches on the
' outpatient id when one is set, and on the patient id otherwise. InitSave sends all eleven
' columns with current and old values to the base save.
Imports DB.Base.AppGlobal.Svc
Imports DB.Base.Data.Svc
Imports System.Runtime.Serialization

<DataContract(Name:="EnPaVisit", Namespace:="http://contracts.example/DB.HIS.CLN.ENT")>
Public Class EnPaVisit
    Inherits DBOperBase
    ''' <summary>
    ''' Current values; every property reads and writes this structure.
    ''' </summary>
    <DataMember()> private mRecord As New typPaVisit
    ''' <summary>
    ''' Snapshot used for the IsDirty comparison and as the old value of every field in InitSave.
    ''' </summary>
    <DataMember()> private mOldRecord As New typPaVisit
    <DataContract(Name:="typPaVisit", Namespace:="http://contracts.example/DB.HIS.CLN.ENT")>
    Structure typPaVisit
        <DataMember()> Public  PatiID As String
        <DataMember()> Public  OrgID_Hosp As String
        <DataMember()> Public  OutPatiID As String
        <DataMember()> Public  InPatiID As String
        <DataMember()> Public  Amount_In As Decimal
        <DataMember()> Public  Amount_Out As Decimal
        <DataMember()> Public  InTimes As Integer
        <DataMember()> Public  OutTimes As Integer
        <DataMember()> Public  EmtTimes As Integer
        <DataMember()> Public InFlag As Integer
        <DataMember()> Public  StopFlag As Integer
    End Structure
    
    Sub New()
        TableName = "Pa_Visit"
        
        ' PKAry(1) names the hospital column in both query branches, while PKAry(0) is used only
        ' in the patient-id branch.
        ReDim PKAry(1)
        PKAry(0) = "PatiID"
        PKAry(1) = "OrgID_Hosp"
        ReDim SelFieldAry(1)
        SelFieldAry(0) = "PatiID"
        SelFieldAry(1) = "OrgID_Hosp"
        
    End Sub
    Public Overrides Sub Backup()
        ' Assigning a structure copies all its fields, including the decimals and counters, so
        ' later edits leave the snapshot unchanged.
        mOldRecord = mRecord
    End Sub
    Public Overrides Sub Restore()
        ' The copies are equal afterwards, so IsDirty is cleared directly.
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    Public Overrides Function Validate() As Boolean
        
        Return True
    End Function
    Public Overrides Sub Clear()
        ' Both copies return to empty values (Nothing strings, zero amounts and counts) before
        ' ResetStatus.
        mRecord = New typPaVisit
        mOldRecord = New typPaVisit
        ResetStatus()
    End Sub
    Public Overrides Function QueryData() As Boolean
      Dim aRS As New DataResultSet
      Dim a_SQL As String

        If IsSvcEntry Then SyncDataBeforeQuery()

        ' The configured OrgID_Hosp for this ClientID is required before any SQL is built. Without
        ' it, ErrDes is set to a message naming the missing local setting and the method returns
        ' False.
        If gApp.GetClientAppData(ClientID).LocalConfigs.ContainsKey("OrgID_Hosp") = False Then
            ErrDes = "本地配置OrgID_Hosp不存在"
            Return False
        End If
        ' Len of Nothing is 0, so an unset OutPatiID also falls through to the patient-id lookup.
        If Len(OutPatiID)>0 Then
            ' OutPatiID has its quotes doubled and is paired with the configured hospital value.
            ' For example, OutPatiID M'7 and configured hospital H1 give "... Where OutPatiID
            ' ='M''7' and OrgID_Hosp='H1'".
            a_SQL = "Select * From " & TableName & " Where OutPatiID ='" & Replace(OutPatiID, "'", "''") & _
                        "' and " & PKAry(1) & "='" & gApp.GetClientAppData(ClientID).LocalConfigs("OrgID_Hosp").CfgValue & "'"
        Else
            ' This branch looks the row up by patient id and the configured hospital, even if the
            ' OrgID_Hosp property holds a different value.
            a_SQL = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(PatiID, "'", "''") & "' and " & _
                PKAry(1) & "='" & gApp.GetClientAppData(ClientID).LocalConfigs("OrgID_Hosp").CfgValue & "'"
        End If
        ' When GetRs fails, the method returns False without setting ErrDes.
        If Not DataObj.GetRs(a_SQL, aRS) Then
            
            Return False
        End If
        ' Both no match and several matches (possible when OutPatiID is not unique per hospital)
        ' return False.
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
            ' Nothing strings are turned into "" before being passed along with the snapshot
            ' value.
            .AddField("PatiID", IIF(IsNothing(mRecord.PatiID), "", mRecord.PatiID), "", mOldRecord.PatiID, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("OrgID_Hosp", IIF(IsNothing(mRecord.OrgID_Hosp), "", mRecord.OrgID_Hosp), "", mOldRecord.OrgID_Hosp, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("OutPatiID", IIF(IsNothing(mRecord.OutPatiID), "", mRecord.OutPatiID), "", mOldRecord.OutPatiID, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("InPatiID", IIF(IsNothing(mRecord.InPatiID), "", mRecord.InPatiID), "", mOldRecord.InPatiID, FieldDefaultConversion.Blank2DefaultValue)
            ' Decimal columns use Decimal.MinValue as their default, and integer columns use
            ' Integer.MinValue.
            .AddField("Amount_In", mRecord.Amount_In, Decimal.MinValue, mOldRecord.Amount_In, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("Amount_Out", mRecord.Amount_Out, Decimal.MinValue, mOldRecord.Amount_Out, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("InTimes", mRecord.InTimes, Integer.MinValue, mOldRecord.InTimes, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("OutTimes", mRecord.OutTimes, Integer.MinValue, mOldRecord.OutTimes, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("EmtTimes", mRecord.EmtTimes, Integer.MinValue, mOldRecord.EmtTimes, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("InFlag", mRecord.InFlag, Integer.MinValue, mOldRecord.InFlag, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("StopFlag", mRecord.StopFlag, Integer.MinValue, mOldRecord.StopFlag, FieldDefaultConversion.Blank2DefaultValue)
            
            
            ' The key columns and table name travel with the field list, so the base save can
            ' target the patient and hospital row.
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
    ''' Each property writes to mRecord and then sets IsDirty by comparing the whole structure with
    ''' the snapshot.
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
    
    Public  Property OrgID_Hosp() As String 
            Get
                OrgID_Hosp = mRecord.OrgID_Hosp
            End Get
            Set(ByVal Value As String)
                mRecord.OrgID_Hosp = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property OutPatiID() As String 
            Get
                OutPatiID = mRecord.OutPatiID
            End Get
            Set(ByVal Value As String)
                mRecord.OutPatiID = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property InPatiID() As String 
            Get
                InPatiID = mRecord.InPatiID
            End Get
            Set(ByVal Value As String)
                mRecord.InPatiID = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property Amount_In() As Decimal 
            Get
                Amount_In = mRecord.Amount_In
            End Get
            Set(ByVal Value As Decimal)
                mRecord.Amount_In = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property Amount_Out() As Decimal 
            Get
                Amount_Out = mRecord.Amount_Out
            End Get
            Set(ByVal Value As Decimal)
                mRecord.Amount_Out = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property InTimes() As Integer 
            Get
                InTimes = mRecord.InTimes
            End Get
            Set(ByVal Value As Integer)
                mRecord.InTimes = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property OutTimes() As Integer 
            Get
                OutTimes = mRecord.OutTimes
            End Get
            Set(ByVal Value As Integer)
                mRecord.OutTimes = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    Public  Property EmtTimes() As Integer 
            Get
                EmtTimes = mRecord.EmtTimes
            End Get
            Set(ByVal Value As Integer)
                mRecord.EmtTimes = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
    End Property
    
    Public  Property InFlag() As Integer 
            Get
                InFlag = mRecord.InFlag
            End Get
            Set(ByVal Value As Integer)
                mRecord.InFlag = Value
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
    
End Class
