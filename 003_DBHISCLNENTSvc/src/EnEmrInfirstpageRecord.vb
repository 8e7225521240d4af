''' <summary>
''' Maps one row of Emr_Infirstpage_Record, keyed by SERIALNO plus FIRSTPAGEID, onto a record of
''' five strings, using the same live-record and snapshot scheme: setters update mRecord and compare
''' it with mOldRecord to set IsDirty, Backup and Restore copy whole structures, and Clear resets
''' both. QueryData loads a row only when exactly one row matches both keys, and InitSave feeds the
''' current and snapshot values to the field collection used by the base save.
''' </summary>
<System.Runtime.Serialization.DataContractAttribute(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EnEmrInfirstpageRecord")> _
Public Class EnEmrInfirstpageRecord
    Inherits Base.Data.Svc.DBOperBase

    <System.Runtime.Serialization.DataContractAttribute(Namespace:="http://vendor.example/DB.HIS.CLN.ENT", Name:="typEmrInfirstpageRecord")> _
    Public Structure typEmrInfirstpageRecord
        <System.Runtime.Serialization.DataMember()> Public SerialNo As String
        <System.Runtime.Serialization.DataMember()> Public FirstPageID As String
        <System.Runtime.Serialization.DataMember()> Public FirstPageName As String
        <System.Runtime.Serialization.DataMember()> Public Value As String
        <System.Runtime.Serialization.DataMember()> Public DataType As String
    End Structure

    <System.Runtime.Serialization.DataMember()> Private mRecord As New typEmrInfirstpageRecord
    <System.Runtime.Serialization.DataMember()> Private mOldRecord As New typEmrInfirstpageRecord
    Public Sub New()
        TableName = "Emr_Infirstpage_Record"

        ' Both keys are strings here, so QueryData quotes each of them.
        ReDim PKAry(1)
        PKAry(0) = "SERIALNO"
        PKAry(1) = "FIRSTPAGEID"

        ReDim SelFieldAry(1)
        SelFieldAry(0) = "SERIALNO"
        SelFieldAry(1) = "FIRSTPAGEID"
    End Sub

    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    Public Overrides Sub Clear()
        mRecord = CType(Nothing, typEmrInfirstpageRecord)
        mOldRecord = CType(Nothing, typEmrInfirstpageRecord)
        ' Both records return to all-Nothing strings before ResetStatus, so the next setter
        ' compares against an empty snapshot.
        ResetStatus()
    End Sub
    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    Public Overrides Function QueryData() As Boolean
        Dim dsTmp As Base.Data.Svc.DataResultSet
        Dim strSql, strWhere As String

        If IsSvcEntry Then SyncDataBeforeQuery()

        dsTmp = New Base.Data.Svc.DataResultSet

        ' Both key values have single quotes doubled: SerialNo A1 with FirstPageID X'1 gives
        ' SERIALNO='A1' and FIRSTPAGEID='X''1'.
        strWhere = PKAry(0) + "='" & Replace(SerialNo, "'", "''") & "' and " + PKAry(1) + "='" & Replace(FirstPageID, "'", "''") & "'"
        strSql = "Select * From " + TableName + " Where " + strWhere

        If DataObj.GetRs(strSql, dsTmp) Then
            ' Exactly one row is required; no match or a duplicate returns False with ErrDes left
            ' unchanged.
            If dsTmp.RowCount = 1 Then
                If dsTmp.FillObject(Me) Then
                    Return True
                Else
                    ErrDes = dsTmp.ErrDes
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
        FieldsObj = New Base.Data.Svc.TBFieldCollection

        With FieldsObj
            ' SERIALNO,FIRSTPAGEID 主键
            .AddField("SERIALNO", IIf(IsNothing(mRecord.SerialNo), "", mRecord.SerialNo), "", mOldRecord.SerialNo, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            ' Every field here, both keys included, maps a Nothing current value to an empty
            ' string, while the snapshot values pass through unchanged.
            .AddField("FIRSTPAGEID", IIf(IsNothing(mRecord.FirstPageID), "", mRecord.FirstPageID), "", mOldRecord.FirstPageID, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("FIRSTPAGENAME", IIf(IsNothing(mRecord.FirstPageName), "", mRecord.FirstPageName), "", mOldRecord.FirstPageName, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            ' VALUE and DATATYPE are stored as plain strings; this class does no conversion based
            ' on DataType.
            .AddField("VALUE", IIf(IsNothing(mRecord.Value), "", mRecord.Value), "", mOldRecord.Value, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)
            .AddField("DATATYPE", IIf(IsNothing(mRecord.DataType), "", mRecord.DataType), "", mOldRecord.DataType, Base.Data.Svc.FieldDefaultConversion.None, Base.Data.Svc.SelectStyle.Equal, Nothing)

            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub
    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()
            ' Validate always returns True, so only the hook runs before the base save.
            If Not Validate() Then Return False
        End If
        Return MyBase.Save()
    End Function
    Public Overrides Sub SyncDataBeforeSave()
    End Sub
#Region " Public Properties "
    Public Property SerialNo() As String
        Get
            Return mRecord.SerialNo
        End Get
        Set(ByVal Value As String)
            mRecord.SerialNo = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property FirstPageID() As String
        Get
            Return mRecord.FirstPageID
        End Get
        Set(ByVal Value As String)
            mRecord.FirstPageID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property FirstPageName() As String
        Get
            Return mRecord.FirstPageName
        End Get
        Set(ByVal Value As String)
            mRecord.FirstPageName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Value() As String
        Get
            Return mRecord.Value
        End Get
        Set(ByVal Value As String)
            ' Inside the setter, Value names the parameter rather than this property, so the
            ' assignment stores the incoming string.
            mRecord.Value = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property DataType() As String
        Get
            Return mRecord.DataType
        End Get
        Set(ByVal Value As String)
            mRecord.DataType = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
#End Region
End Class
