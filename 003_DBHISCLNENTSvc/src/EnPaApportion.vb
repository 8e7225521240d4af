' Maps one apportionment record to a row of Pao_Apportion or Pai_Apportion, and the clinic type
' passed to the constructor picks the table; loading and saving go through the DBOperBase
' machinery. The values live in the typPaoApportion structure mRecord. Backup copies it to
' mOldRecord, and each property setter recomputes IsDirty by comparing the two. InitSave hands
' both the current and the old values to a TBFieldCollection so the base Save can write the row,
' and TranID goes to the BillID column for the Pao table and to RekID otherwise. The lookups by
' key, by serial number and by document number fill the object from a single matching row.
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc
Imports DB.HIS.AppGlobal.Svc
Imports DB.Base.Pub.Svc
Imports System.Runtime.Serialization

<DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT")> _
Public Class EnPaApportion
    Inherits DBOperBase
    ''' <summary>
    ''' Because this is a structure, assigning it copies every field, which is what gives Backup and
    ''' Restore an independent snapshot. Its default value has every string set to Nothing and
    ''' TotAmount set to zero.
    ''' </summary>
    <DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT")> _
    Public Structure typPaoApportion
        <DataMember()> Public ApportID As String           '分摊ID
        <DataMember()> Public SerialNo As String   '序列号
        <DataMember()> Public PatiPayTypeID As String '支付类别
        <DataMember()> Public Date_Apport As String '日期
        <DataMember()> Public EmpID As String '操作员
        <DataMember()> Public TranID As String  '单据号
        <DataMember()> Public RetID As String  '退票单号
        <DataMember()> Public RetNote As String '退票原因
        <DataMember()> Public ApportSettleID As String  '汇总结算ID
        <DataMember()> Public TotAmount As System.Decimal   '总金额

    End Structure
    ''' <summary>
    ''' Both the working record and its snapshot are data members, so a serialized copy of the
    ''' entity also carries the old values that InitSave passes along.
    ''' </summary>
    <DataMember()> Dim mRecord As New typPaoApportion
    <DataMember()> Dim mOldRecord As New typPaoApportion

    ''' <summary>
    ''' Sets ApportID as the single key column, which QueryData uses in its filter and InitSave
    ''' copies into the field collection. SelFieldAry gets the same single column.
    ''' </summary>
    Sub New()
        MyBase.New()
        ReDim PKAry(0)
        PKAry(0) = "ApportID"
        ReDim SelFieldAry(0)
        SelFieldAry(0) = "ApportID"
    End Sub
    ''' <summary>
    ''' MyClass.New runs this class's own parameterless constructor so the key is set before the
    ''' table is chosen. Only the Pao clinic type selects Pao_Apportion; every other value selects
    ''' Pai_Apportion.
    ''' </summary>
    Sub New(ByVal EnumClinicType As PaPubType.EnumClinicType)
        MyClass.New()
        If EnumClinicType = PaPubType.EnumClinicType.Pao Then
            TableName = "Pao_Apportion"
        Else
            TableName = "Pai_Apportion"
        End If
    End Sub

    ''' <summary>
    ''' Structure assignment copies the fields, so later setter calls change mRecord without
    ''' touching the snapshot. Calling this right after a load makes IsDirty false until a value
    ''' differs.
    ''' </summary>
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub

    ''' <summary>
    ''' Rolls the working record back to the last snapshot and marks the entity clean.
    ''' </summary>
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    ''' <summary>
    ''' Accepts every record, so the Validate check inside Save never stops a save.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Both records go back to the structure default (strings Nothing, amount zero) before the base
    ''' status is reset.
    ''' </summary>
    Public Overrides Sub Clear()
        Dim NullRecord As typPaoApportion
        Me.mRecord = NullRecord
        Me.mOldRecord = NullRecord
        ResetStatus()
    End Sub

    ''' <summary>
    ''' ApportID must be set before calling. The result is True only when exactly one row matches
    ''' and FillObject succeeds; zero rows or several rows give False without setting ErrDes here.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        Dim RsObj As DataResultSet = New DataResultSet
        Dim SQLStr As String

        If Me.IsSvcEntry Then
            Me.SyncDataBeforeQuery()
        End If

        ' Single quotes in the key are doubled, so A'1 becomes 'A''1' and the literal stays
        ' intact.
        SQLStr = "Select * From " & Me.TableName & " Where " & Me.PKAry(0) & "='" & Replace(Me.ApportID, "'", "''") & "'"
        If DataObj.GetRs(SQLStr, RsObj) = False Then
            Return False
        Else
            If RsObj.RowCount = 1 Then
                If RsObj.FillObject(Me) = True Then
                    Return True
                Else
                    ErrDes = RsObj.ErrDes
                    Return False
                End If
            Else
                Return False
            End If
        End If
    End Function


    ''' <summary>
    ''' Finds the record for a serial number that is not yet tied to a document. The IS NULL test is
    ''' on BillID for Pao_Apportion and on RekID for any other table name, which are the same
    ''' columns InitSave fills from TranID.
    ''' </summary>
    Public Function QueryDataBySerialNo(ByVal SerialNo As String) As Boolean
        Dim RsObj As New DataResultSet
        Dim SQLStr As String
        If Me.TableName = "Pao_Apportion" Then
            SQLStr = "Select * From " & Me.TableName & " Where SerialNo='" & Replace(SerialNo, "'", "''") & "' AND BillID IS NULL "
        Else : SQLStr = "Select * From " & Me.TableName & " Where SerialNo='" & Replace(SerialNo, "'", "''") & "' AND RekID IS NULL "
        End If
        If DataObj.GetRs(SQLStr, RsObj) = False Then
            Return False
        Else
            If RsObj.RowCount = 1 Then
                If RsObj.FillObject(Me) = True Then
                    Return True
                Else
                    ErrDes = RsObj.ErrDes
                    Return False
                End If
            Else
                ' Unlike QueryData, a row count other than one returns True without filling the
                ' object, so a True result alone does not show that a row was loaded.
                Return True
            End If
        End If

    End Function

    ''' <summary>
    ''' Looks up by document number, which is stored in BillID for Pao_Apportion and in RekID
    ''' otherwise. Exactly one row must match for the result to be True.
    ''' </summary>
    Public Function QueryDataByTranID(ByVal TranID As String) As Boolean
        Dim RsObj As New DataResultSet
        Dim SQLStr As String
        If Me.TableName = "Pao_Apportion" Then
            SQLStr = "Select * From " & Me.TableName & " Where BillID='" & Replace(TranID, "'", "''") & "'"
        Else : SQLStr = "Select * From " & Me.TableName & " Where RekID='" & Replace(TranID, "'", "''") & "'"
        End If
        If DataObj.GetRs(SQLStr, RsObj) = False Then
            Return False
        Else
            If RsObj.RowCount = 1 Then
                If RsObj.FillObject(Me) = True Then
                    Return True
                Else
                    ErrDes = RsObj.ErrDes
                    Return False
                End If
            Else
                Return False
            End If
        End If

    End Function

    ''' <summary>
    ''' Builds the column list that the base Save writes. Each AddField gets the column name, the
    ''' current value, a third value ('' for the strings, Decimal.MinValue for the amount), the
    ''' snapshot value and two flags. Strings that are Nothing are sent as empty strings.
    ''' </summary>
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            .AddField("ApportID", IIf(IsNothing(Me.mRecord.ApportID), "", Me.mRecord.ApportID), "", _
                Me.mOldRecord.ApportID, FieldDefaultConversion.DoNothing, SelectStyle.OnlySave)            '分摊ID

            .AddField("SerialNo", IIf(IsNothing(Me.mRecord.SerialNo), "", Me.mRecord.SerialNo), "", _
                Me.mOldRecord.SerialNo, FieldDefaultConversion.DoNothing, SelectStyle.OnlySave)    '序列号

            .AddField("PatiPayTypeID", IIf(IsNothing(Me.mRecord.PatiPayTypeID), "", Me.mRecord.PatiPayTypeID), "", _
                Me.mOldRecord.PatiPayTypeID, FieldDefaultConversion.DoNothing, SelectStyle.OnlySave)  '支付类别

            ' Date_Apport is passed as it stands, without the Nothing-to-empty substitution that
            ' the other string columns get.
            .AddField("Date_Apport", Me.mRecord.Date_Apport, "", _
                Me.mOldRecord.Date_Apport, FieldDefaultConversion.DoNothing, SelectStyle.OnlySave)  '日期

            .AddField("EmpID", IIf(IsNothing(Me.mRecord.EmpID), "", Me.mRecord.EmpID), "", _
                Me.mOldRecord.EmpID, FieldDefaultConversion.DoNothing, SelectStyle.OnlySave)  '操作员

            ' The column that receives TranID depends on the table, matching the filters in
            ' QueryDataBySerialNo and QueryDataByTranID.
            If Me.TableName = "Pao_Apportion" Then
                .AddField("BillID", IIf(IsNothing(Me.mRecord.TranID), "", Me.mRecord.TranID), "", _
                 Me.mOldRecord.TranID, FieldDefaultConversion.DoNothing, SelectStyle.OnlySave)       '单据号
            Else
                .AddField("RekID", IIf(IsNothing(Me.mRecord.TranID), "", Me.mRecord.TranID), "", _
                    Me.mOldRecord.TranID, FieldDefaultConversion.DoNothing, SelectStyle.OnlySave)      '单据号
            End If

            .AddField("RetID", IIf(IsNothing(Me.mRecord.RetID), "", Me.mRecord.RetID), "", _
                Me.mOldRecord.RetID, FieldDefaultConversion.DoNothing, SelectStyle.OnlySave)  '退票单号

            .AddField("RetNote", IIf(IsNothing(Me.mRecord.RetNote), "", Me.mRecord.RetNote), "", _
                Me.mOldRecord.RetNote, FieldDefaultConversion.DoNothing, SelectStyle.OnlySave)  '退票原因

            .AddField("ApportSettleID", IIf(IsNothing(Me.mRecord.ApportSettleID), "", Me.mRecord.ApportSettleID), "", _
                Me.mOldRecord.ApportSettleID, FieldDefaultConversion.DoNothing, SelectStyle.OnlySave)  '汇总结算ID

            .AddField("TotAmount", Me.mRecord.TotAmount, Decimal.MinValue, _
                Me.mOldRecord.TotAmount, FieldDefaultConversion.DoNothing, SelectStyle.OnlySave)  '总金额
            ' The key and the table name are copied so the collection knows which table and key
            ' columns the save targets.
            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With
    End Sub

    ''' <summary>
    ''' Left empty, so the sync step inside Save has no effect for this entity.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()
    End Sub

    ''' <summary>
    ''' When IsSvcEntry is set, this runs the sync hook and Validate before delegating to the base
    ''' Save; otherwise it goes straight to the base.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If Me.IsSvcEntry Then
            Me.SyncDataBeforeSave()
            If Me.Validate = False Then Return False
        End If

        Return MyBase.Save()
    End Function

    ''' <summary>
    ''' Each setter writes into mRecord and sets IsDirty from a field-by-field structure comparison
    ''' with the snapshot. For example, after a Backup with ApportID A1, setting A2 makes IsDirty
    ''' True, and setting A1 again makes it False.
    ''' </summary>
    Public Property ApportID() As String
        '分摊ID
        Get
            ApportID = Me.mRecord.ApportID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.ApportID = Value
            Me.IsDirty = Not (Me.mOldRecord.Equals(Me.mRecord))
        End Set
    End Property

    Public Property SerialNo() As String
        '序列号
        Get
            SerialNo = Me.mRecord.SerialNo
        End Get
        Set(ByVal Value As String)
            Me.mRecord.SerialNo = Value
            Me.IsDirty = Not (Me.mOldRecord.Equals(Me.mRecord))
        End Set
    End Property

    Public Property PatiPayTypeID() As String
        '支付类别
        Get
            PatiPayTypeID = Me.mRecord.PatiPayTypeID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.PatiPayTypeID = Value
            Me.IsDirty = Not (Me.mOldRecord.Equals(Me.mRecord))
        End Set
    End Property

    Public Property Date_Apport() As String
        '日期
        Get
            Date_Apport = Me.mRecord.Date_Apport
        End Get
        Set(ByVal Value As String)
            Me.mRecord.Date_Apport = Value
            Me.IsDirty = Not (Me.mOldRecord.Equals(Me.mRecord))
        End Set
    End Property

    Public Property EmpID() As String
        '操作员
        Get
            EmpID = Me.mRecord.EmpID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.EmpID = Value
            Me.IsDirty = Not (Me.mOldRecord.Equals(Me.mRecord))
        End Set
    End Property

    Public Property TranID() As String
        '单据号
        Get
            TranID = Me.mRecord.TranID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.TranID = Value
            Me.IsDirty = Not (Me.mOldRecord.Equals(Me.mRecord))
        End Set
    End Property

    Public Property RetID() As String
        '退票单号
        Get
            RetID = Me.mRecord.RetID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.RetID = Value
            Me.IsDirty = Not (Me.mOldRecord.Equals(Me.mRecord))
        End Set
    End Property

    Public Property RetNote() As String
        '退票原因
        Get
            RetNote = Me.mRecord.RetNote
        End Get
        Set(ByVal Value As String)
            Me.mRecord.RetNote = Value
            Me.IsDirty = Not (Me.mOldRecord.Equals(Me.mRecord))
        End Set
    End Property

    Public Property ApportSettleID() As String
        '汇总结算ID
        Get
            ApportSettleID = Me.mRecord.ApportSettleID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.ApportSettleID = Value
            Me.IsDirty = Not (Me.mOldRecord.Equals(Me.mRecord))
        End Set
    End Property

    Public Property TotAmount() As System.Decimal
        '总金额
        Get
            TotAmount = Me.mRecord.TotAmount
        End Get
        Set(ByVal Value As System.Decimal)
            Me.mRecord.TotAmount = Value
            Me.IsDirty = Not (Me.mOldRecord.Equals(Me.mRecord))
        End Set
    End Property

End Class
