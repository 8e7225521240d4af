' Keeps one row of the Pao_Bill table as a serializable entity built on DBOperBase. It holds the
' working values in one structure and a snapshot of them in a second. Property setters write into
' the working copy and recompute IsDirty by comparing it with the snapshot. Backup and Restore
' copy between the two records, and Clear empties both. QueryData loads the row whose BillID
' matches the current property value, while Save runs the service-entry hooks and then hands over
' to the base class, with InitSave supplying the field list, key and table name.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc


<DataContractAttribute([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnPaoBill")> _
Public Class EnPaoBill
    Inherits DBOperBase

    ''' <summary>
    ''' The bill ID column alone is the primary key, and it is also the only entry in SelFieldAry;
    ''' ReDim with an upper bound of 0 gives each array exactly one slot.
    ''' </summary>
    Public Sub New()
        Me.TableName = "Pao_Bill"
        ReDim Me.PKAry(0)
        Me.PKAry(0) = "BillID"

        ReDim Me.SelFieldAry(0)
        Me.SelFieldAry(0) = "BillID"
    End Sub


    ''' <summary>
    ''' A plain value type carrying every column; because it is a structure, assigning it copies all
    ''' fields, which is what lets mRecord and mOldRecord be compared and swapped as whole
    ''' snapshots.
    ''' </summary>
    <DataContractAttribute([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typPaoBill")> _
    Public Structure typPaoBill
        <DataMember()> Dim BillID As String
        <DataMember()> Dim BillTypeID As String
        <DataMember()> Dim ReturnFlag As Integer
        <DataMember()> Dim SerialNo As String
        <DataMember()> Dim ExpSrcType As String
        <DataMember()> Dim PatiID As String
        <DataMember()> Dim PatiPayTypeID As String
        <DataMember()> Dim PriceTypeID As String
        <DataMember()> Dim ClinicCardID As String
        <DataMember()> Dim PatiNote As String
        <DataMember()> Dim Date_Bill As String
        <DataMember()> Dim OrgID_Bill As String
        <DataMember()> Dim OrgName_Bill As String
        <DataMember()> Dim OrgFullPathID_Bill As String
        <DataMember()> Dim EmpID_Bill As String
        <DataMember()> Dim EmpName_Bill As String
        <DataMember()> Dim Amount_Total As Decimal
        <DataMember()> Dim Amount_Pati As Decimal
        <DataMember()> Dim Amount_PayType As Decimal
        <DataMember()> Dim BillID_Neg As String
        <DataMember()> Dim RekID As String
        <DataMember()> Dim Date_Canc As String
        <DataMember()> Dim EmpID_Canc As String
        <DataMember()> Dim PayTypeCateID As String
    End Structure
    ''' <summary>
    ''' Both the working record and the snapshot are data members, so the snapshot is serialized
    ''' with the entity and the dirty comparison still works after the object crosses a service
    ''' boundary.
    ''' </summary>
    <DataMember()> Private mRecord As New typPaoBill
    <DataMember()> Private mOldRecord As New typPaoBill


    ''' <summary>
    ''' Takes the snapshot that later setters compare against; call it after loading or saving so
    ''' that IsDirty measures changes from that point.
    ''' </summary>
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub
    ''' <summary>
    ''' Throws away every edit since the last Backup and clears the dirty flag directly, without a
    ''' comparison, since both records are now equal.
    ''' </summary>
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    ''' <summary>
    ''' Accepts every record; Save checks this only on the service-entry path, so any rule added
    ''' here affects only that path.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Assigning Nothing to a structure resets it to its defaults, so every string becomes Nothing
    ''' and every amount and flag becomes 0 in both the record and the snapshot.
    ''' </summary>
    Public Overrides Sub Clear()
        mRecord = Nothing
        mOldRecord = Nothing
        ResetStatus()
    End Sub
    ''' <summary>
    ''' Returns True only when the query runs, exactly one row comes back and FillObject copies it
    ''' into this object; no row or several rows give False without setting ErrDes.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        Dim strSQL As String
        Dim rs As New DataResultSet

        ' The pre-query hook runs only when the object is the service entry point.
        If Me.IsSvcEntry Then SyncDataBeforeQuery()
        ' Single quotes in the key are doubled so the value stays inside the SQL literal; for
        ' example, a BillID of AB'1 becomes 'AB''1'.
        strSQL = "Select * From " & Me.TableName & " Where " & _
                             Me.PKAry(0) & "='" & Replace(Me.BillID, "'", "''") & "'"

        If Me.DataObj.GetRs(strSQL, rs) Then
            If rs.RowCount = 1 Then
                If rs.FillObject(Me) Then
                    Return True
                Else
                    ' Only the fill failure carries a message out; a failed GetRs or a wrong row
                    ' count leaves ErrDes as it was.
                    ErrDes = rs.ErrDes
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
    ''' Rebuilds the field collection from scratch on each call, pairing every column's current
    ''' value with its snapshot value, so it must run after the properties hold their final values.
    ''' </summary>
    Protected Overrides Sub InitSave()
        Me.FieldsObj = New TBFieldCollection
        With Me.FieldsObj
            ' A Nothing string in the current record is turned into an empty string before being
            ' added, while the snapshot value is passed as stored; text columns pass an empty
            ' string as the third argument.
            .AddField("BillID", IIf(IsNothing(mRecord.BillID), "", mRecord.BillID), "", mOldRecord.BillID)
            .AddField("BillTypeID", IIf(IsNothing(mRecord.BillTypeID), "", mRecord.BillTypeID), "", mOldRecord.BillTypeID)
            ' Integer and decimal columns pass their type's MinValue as the third argument instead
            ' of the empty string used for text columns.
            .AddField("ReturnFlag", mRecord.ReturnFlag, Integer.MinValue, mOldRecord.ReturnFlag)
            .AddField("SerialNo", IIf(IsNothing(mRecord.SerialNo), "", mRecord.SerialNo), "", mOldRecord.SerialNo)
            .AddField("ExpSrcType", IIf(IsNothing(mRecord.ExpSrcType), "", mRecord.ExpSrcType), "", mOldRecord.ExpSrcType)
            .AddField("PatiID", IIf(IsNothing(mRecord.PatiID), "", mRecord.PatiID), "", mOldRecord.PatiID)
            .AddField("PatiPayTypeID", IIf(IsNothing(mRecord.PatiPayTypeID), "", mRecord.PatiPayTypeID), "", mOldRecord.PatiPayTypeID)
            .AddField("PriceTypeID", IIf(IsNothing(mRecord.PriceTypeID), "", mRecord.PriceTypeID), "", mOldRecord.PriceTypeID)
            .AddField("ClinicCardID", IIf(IsNothing(mRecord.ClinicCardID), "", mRecord.ClinicCardID), "", mOldRecord.ClinicCardID)
            .AddField("PatiNote", IIf(IsNothing(mRecord.PatiNote), "", mRecord.PatiNote), "", mOldRecord.PatiNote)
            .AddField("Date_Bill", mRecord.Date_Bill, "", mOldRecord.Date_Bill)
            .AddField("OrgID_Bill", IIf(IsNothing(mRecord.OrgID_Bill), "", mRecord.OrgID_Bill), "", mOldRecord.OrgID_Bill)
            .AddField("OrgName_Bill", IIf(IsNothing(mRecord.OrgName_Bill), "", mRecord.OrgName_Bill), "", mOldRecord.OrgName_Bill)
            .AddField("OrgFullPathID_Bill", IIf(IsNothing(mRecord.OrgFullPathID_Bill), "", mRecord.OrgFullPathID_Bill), "", mOldRecord.OrgFullPathID_Bill)
            .AddField("EmpID_Bill", IIf(IsNothing(mRecord.EmpID_Bill), "", mRecord.EmpID_Bill), "", mOldRecord.EmpID_Bill)
            .AddField("EmpName_Bill", IIf(IsNothing(mRecord.EmpName_Bill), "", mRecord.EmpName_Bill), "", mOldRecord.EmpName_Bill)
            .AddField("Amount_Total", mRecord.Amount_Total, Decimal.MinValue, mOldRecord.Amount_Total)
            .AddField("Amount_Pati", mRecord.Amount_Pati, Decimal.MinValue, mOldRecord.Amount_Pati)
            .AddField("Amount_PayType", mRecord.Amount_PayType, Decimal.MinValue, mOldRecord.Amount_PayType)
            .AddField("BillID_Neg", IIf(IsNothing(mRecord.BillID_Neg), "", mRecord.BillID_Neg), "", mOldRecord.BillID_Neg)
            .AddField("RekID", IIf(IsNothing(mRecord.RekID), "", mRecord.RekID), "", mOldRecord.RekID)
            .AddField("Date_Canc", IIf(IsNothing(mRecord.Date_Canc), "", mRecord.Date_Canc), "", mOldRecord.Date_Canc)
            .AddField("EmpID_Canc", IIf(IsNothing(mRecord.EmpID_Canc), "", mRecord.EmpID_Canc), "", mOldRecord.EmpID_Canc)
            .AddField("PayTypeCateID", IIf(IsNothing(mRecord.PayTypeCateID), "", mRecord.PayTypeCateID), "", mOldRecord.PayTypeCateID)
            ' The collection gets the same key array and table name as the entity, so a change to
            ' the constructor's key carries through to saving.
            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With
    End Sub

    Public Overrides Sub SyncDataBeforeSave()
    End Sub
    ''' <summary>
    ''' On the service-entry path, the save stops when Validate returns False; otherwise the call
    ''' goes straight to the base Save.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If Me.IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Validate() Then Return False
        End If
        Return MyBase.Save
    End Function

    ''' <summary>
    ''' Every property follows the same pattern: the getter reads mRecord, and the setter writes it
    ''' and then recomputes IsDirty.
    ''' </summary>
    Public Property BillID() As String
        Get
            Return mRecord.BillID
        End Get
        Set(ByVal Value As String)
            mRecord.BillID = Value
            ' Equals compares all fields of the two structures, so setting a value back to its
            ' snapshot value clears the flag again; for example, after Backup with BillID B1,
            ' setting B2 makes IsDirty True and setting B1 again makes it False.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property BillTypeID() As String
        Get
            Return mRecord.BillTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.BillTypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property ReturnFlag() As Integer
        Get
            Return mRecord.ReturnFlag
        End Get
        Set(ByVal Value As Integer)
            mRecord.ReturnFlag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property SerialNo() As String
        Get
            Return mRecord.SerialNo
        End Get
        Set(ByVal Value As String)
            mRecord.SerialNo = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property ExpSrcType() As String
        Get
            Return mRecord.ExpSrcType
        End Get
        Set(ByVal Value As String)
            mRecord.ExpSrcType = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property PatiID() As String
        Get
            Return mRecord.PatiID
        End Get
        Set(ByVal Value As String)
            mRecord.PatiID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property ClinicCardID() As String
        Get
            Return mRecord.ClinicCardID
        End Get
        Set(ByVal Value As String)
            mRecord.ClinicCardID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property PatiNote() As String
        Get
            Return mRecord.PatiNote
        End Get
        Set(ByVal Value As String)
            mRecord.PatiNote = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Date_Bill() As String
        Get
            Return mRecord.Date_Bill
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Bill = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property OrgID_Bill() As String
        Get
            Return mRecord.OrgID_Bill
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_Bill = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property OrgName_Bill() As String
        Get
            Return mRecord.OrgName_Bill
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName_Bill = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property OrgFullPathID_Bill() As String
        Get
            Return mRecord.OrgFullPathID_Bill
        End Get
        Set(ByVal Value As String)
            mRecord.OrgFullPathID_Bill = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property EmpID_Bill() As String
        Get
            Return mRecord.EmpID_Bill
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Bill = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property EmpName_Bill() As String
        Get
            Return mRecord.EmpName_Bill
        End Get
        Set(ByVal Value As String)
            mRecord.EmpName_Bill = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    ''' <summary>
    ''' With a snapshot amount of 10, setting 12 marks the record dirty and setting 10 again makes
    ''' it clean, provided no other field differs.
    ''' </summary>
    Public Property Amount_Total() As Decimal
        Get
            Return mRecord.Amount_Total
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Amount_Total = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Amount_Pati() As Decimal
        Get
            Return mRecord.Amount_Pati
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Amount_Pati = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Amount_PayType() As Decimal
        Get
            Return mRecord.Amount_PayType
        End Get
        Set(ByVal Value As Decimal)
            mRecord.Amount_PayType = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property BillID_Neg() As String
        Get
            Return mRecord.BillID_Neg
        End Get
        Set(ByVal Value As String)
            mRecord.BillID_Neg = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property RekID() As String
        Get
            Return mRecord.RekID
        End Get
        Set(ByVal Value As String)
            mRecord.RekID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Date_Canc() As String
        Get
            Return mRecord.Date_Canc
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Canc = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property EmpID_Canc() As String
        Get
            Return mRecord.EmpID_Canc
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Canc = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PatiPayTypeID() As String
        Get
            Return mRecord.PatiPayTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.PatiPayTypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property PriceTypeID() As String
        Get
            Return mRecord.PriceTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.PriceTypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property PayTypeCateID() As String
        Get
            Return mRecord.PayTypeCateID
        End Get
        Set(ByVal Value As String)
            mRecord.PayTypeCateID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
End Class
