' Maps one staff row of Pai_Visit_Emp, keyed by SerialNo and RowNo, to an editable object, and
' brings in the employee's name and organisation name when loading. QueryData joins DT_Emp and
' Dt_Org to fill EmpName and OrgName. InitSave lists only the five table columns, so those two
' names are read for display and never saved. As in the other entities, mRecord holds live values
' and Backup snapshots them into mOldRecord. The setters of saved columns refresh IsDirty by
' comparing the two.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc

Imports DB.His.AppGlobal.Svc
<DataContract(Namespace:="http://ndb.net/DB.HIS.CLN.ENT")> Public Class EnPaiVisitEmp
    Inherits DBOperBase
    <DataContract(Namespace:="http://ndb.net/DB.HIS.CLN.ENT")> Structure typPaiVisitEmp
        <DataMember()> Public SerialNo As String  '综合记录号
        <DataMember()> Public EmpID As String
        <DataMember()> Public RoleValue As String
        <DataMember()> Public Stopflag As Integer
        <DataMember()> Public RowNo As Integer
        <DataMember()> Public EmpName As String
        <DataMember()> Public OrgName As String

    End Structure
    <DataMember()> Private mRecord As typPaiVisitEmp
    <DataMember()> Private mOldRecord As typPaiVisitEmp
    Public Sub New()
        MyBase.New()
        TableName = "Pai_Visit_Emp"
        PKAry = New String(1) {"SerialNo", "RowNo"}
        'SelFieldAry    Eg: CodeID,CodeDes
        SelFieldAry = New String(1) {"SerialNo", "RowNo"}
    End Sub

    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    Public Overrides Sub Clear()
        Dim aNullRecord As New typPaiVisitEmp
        mRecord = aNullRecord
        mOldRecord = aNullRecord
        ResetStatus()
    End Sub

    Public Overrides Function QueryData() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If
        Dim ds As New DataResultSet
        Dim aSql As String
        ' The inner join to DT_Emp drops a row whose EmpID has no DT_Emp match, so QueryData
        ' returns False for it. The left join keeps the row when Dt_Org has no matching OrgID.
        ' RowNo is wrapped in quotes; for example, RowNo 3 gives RowNo='3'.
        aSql = "Select VisitEmp.*,Emp.EmpName,Org.OrgName From " & TableName & " VisitEmp Join DT_Emp Emp On VisitEmp.EmpID=Emp.EmpID Left Join Dt_Org Org On Emp.OrgID = Org.OrgID Where " & PKAry(0) & _
            "='" & Replace(SerialNo, "'", "''") & "' and " & PKAry(1) & _
            "='" & RowNo & "'"
        ' Returns True only for exactly one row that FillObject copies in. Otherwise it returns
        ' False, with ErrDes set only when filling fails.
        If DataObj.GetRs(aSql, ds) = True Then
            If ds.RowCount = 1 Then
                If ds.FillObject(Me) Then
                    Return True
                Else
                    ErrDes = ds.ErrDes
                    Return False
                End If
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function


    Public Overrides Function Save() As Boolean
        If IsSvcEntry = True Then
            SyncDataBeforeSave()
            If Validate() = False Then
                Return False
            End If
        End If
        Return MyBase.Save()
    End Function
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            .AddField("SerialNo", IIf(IsNothing(mRecord.SerialNo), "", mRecord.SerialNo), "", mOldRecord.SerialNo)
            .AddField("EmpID", IIf(IsNothing(mRecord.EmpID), "", mRecord.EmpID), "", mOldRecord.EmpID)
            .AddField("RoleValue", IIf(IsNothing(mRecord.RoleValue), "", mRecord.RoleValue), "", mOldRecord.RoleValue)
            ' Integer columns pass Integer.MinValue where string columns pass an empty string.
            ' EmpName and OrgName are absent, so edits to them never reach the table.
            .AddField("Stopflag", mRecord.Stopflag, Integer.MinValue, mOldRecord.Stopflag)
            .AddField("RowNo", mRecord.RowNo, Integer.MinValue, mOldRecord.RowNo)


            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    ''' <summary>
    ''' Does nothing, so a service-entry Save goes straight on to Validate, which returns True, and
    ''' then to the base save.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()
    End Sub
    '综合记录号
    Public Property SerialNo() As String
        Get
            Return mRecord.SerialNo
        End Get
        Set(ByVal Value As String)
            mRecord.SerialNo = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property RowNo() As Integer
        Get
            Return mRecord.RowNo
        End Get
        Set(ByVal Value As Integer)
            mRecord.RowNo = Value
            ' Equals compares the whole structure, so setting RowNo back to its snapshot value
            ' clears IsDirty again.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpID() As String
        Get
            Return mRecord.EmpID
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)

        End Set
    End Property

    Public Property RoleValue() As String
        Get
            Return mRecord.RoleValue
        End Get
        Set(ByVal Value As String)
            mRecord.RoleValue = Value
            IsDirty = Not mOldRecord.Equals(mRecord)

        End Set
    End Property

    Public Property Stopflag() As Integer
        Get
            Return mRecord.Stopflag
        End Get
        Set(ByVal Value As Integer)
            mRecord.Stopflag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)

        End Set
    End Property

    Public Property EmpName() As String
        Get
            Return mRecord.EmpName
        End Get
        Set(ByVal Value As String)
            ' This setter leaves IsDirty alone, but EmpName is still part of the compared
            ' structure. After changing it, setting RoleValue to its unchanged value makes IsDirty
            ' True because EmpName differs from the snapshot.
            mRecord.EmpName = Value
        End Set
    End Property

    Public Property OrgName() As String
        Get
            Return mRecord.OrgName
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName = Value
        End Set
    End Property
End Class
