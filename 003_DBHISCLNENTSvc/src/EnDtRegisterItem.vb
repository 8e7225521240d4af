' Represents one row of Dt_Register_Item, identified by three key columns: ResTypeID and
' ResGistID, which back the RegistTypeID and RegistID properties, plus RowNo. Properties write
' into mRecord and recompute IsDirty against the mOldRecord snapshot that Backup takes. QueryData
' loads one row by the three keys, and Save passes the column list from InitSave to the base
' class. Validate accepts every record, so Save adds no checks of its own.
Imports DB.Base.Data.Svc
Imports System.Runtime.Serialization

<DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="EnDtRegisterItem")> _
Public Class EnDtRegisterItem
    Inherits DBOperBase

#Region "Variable Defination"

    <DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="typDtRegisterItem")> _
Public Structure typDtRegisterItem
        <DataMember()> Dim RegistTypeID As String
        <DataMember()> Dim RegistID As String
        <DataMember()> Dim RowNo As Integer
        <DataMember()> Dim ItemID As String
        <DataMember()> Dim ChooseableFlag As Integer

    End Structure
    <DataMember()> Private mRecord As typDtRegisterItem
    <DataMember()> Private mOldRecord As typDtRegisterItem

#End Region


    ''' <summary>
    ''' Column names differ from property names here: RegistTypeID is stored in ResTypeID and
    ''' RegistID in ResGistID, and InitSave uses the same column names so that the key matches.
    ''' </summary>
    Public Sub New()

        TableName = "Dt_Register_Item"

        'Initialize PKAry
        ReDim PKAry(2)
        PKAry(0) = "ResTypeID"
        PKAry(1) = "ResGistID"
        PKAry(2) = "RowNo"

        'Initialize SelFieldAry
        ReDim SelFieldAry(2)
        SelFieldAry(0) = "ResTypeID"
        SelFieldAry(1) = "ResGistID"
        SelFieldAry(2) = "RowNo"

    End Sub

    ''' <summary>
    ''' The same quote doubling as in the register entity; RowNo needs none because it is an
    ''' integer.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub

    ''' <summary>
    ''' Reverts to the snapshot and clears IsDirty directly, because no setter runs here.
    ''' </summary>
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    ''' <summary>
    ''' Always returns True, so a service-entry Save reaches the base save without any checks.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    Public Overrides Sub Clear()
        mRecord = New typDtRegisterItem
        mOldRecord = New typDtRegisterItem
        ResetStatus()
    End Sub

    Public Overrides Function QueryData() As Boolean
        Dim rsTemp As New DataResultSet
        Dim strSql As String

        If IsSvcEntry Then SyncDataBeforeQuery()

        ' Builds the WHERE clause from the PKAry names, e.g. ResTypeID='01' and ResGistID='000003'
        ' and RowNo=2; RowNo is left unquoted because it is numeric. Exactly one matching row is
        ' required, and zero or several rows return False without setting ErrDes.
        strSql = "Select * From " & TableName & " Where " & _
                 PKAry(0) & "='" & SqlText(RegistTypeID) & "' and " & _
                 PKAry(1) & "='" & SqlText(RegistID) & "' and " & _
                 PKAry(2) & "=" & RowNo

        If DataObj.GetRs(strSql, rsTemp) Then
            If rsTemp.RowCount = 1 Then
                If rsTemp.FillObject(Me) Then Return True
                ErrDes = rsTemp.ErrDes
                Return False
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection

		' The key columns use the stored names from PKAry; integer fields pass Integer.MinValue as
		' the third argument where string fields pass ''.
		With FieldsObj
			.AddField("ResTypeID", IIf(IsNothing(mRecord.RegistTypeID), "", mRecord.RegistTypeID), "", mOldRecord.RegistTypeID, FieldDefaultConversion.None, SelectStyle.Keyword, Nothing)
			.AddField("ResGistID", IIf(IsNothing(mRecord.RegistID), "", mRecord.RegistID), "", mOldRecord.RegistID, FieldDefaultConversion.None, SelectStyle.Keyword, Nothing)
			.AddField("RowNo", mRecord.RowNo, Integer.MinValue, mOldRecord.RowNo, FieldDefaultConversion.None, SelectStyle.Keyword, Nothing)
            .AddField("ItemID", IIf(IsNothing(mRecord.ItemID), "", mRecord.ItemID), "", mOldRecord.ItemID, FieldDefaultConversion.None, SelectStyle.Keyword, Nothing)
            .AddField("ChooseableFlag", mRecord.ChooseableFlag, Integer.MinValue, mOldRecord.ChooseableFlag, FieldDefaultConversion.None, SelectStyle.Keyword, Nothing)
			.PKAry = Me.PKAry
			.TableName = Me.TableName
		End With
    End Sub

    Public Overrides Sub SyncDataBeforeSave()

    End Sub

    ''' <summary>
    ''' SyncDataBeforeSave is empty and Validate always returns True, so this comes down to the base
    ''' save.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Not Validate() Then Return False
        End If

        Return MyBase.Save()
    End Function

#Region "属性设置"

	''' <summary>
	''' Every setter recomputes IsDirty by comparing the whole record with the snapshot, so putting
	''' back the original value clears the flag.
	''' </summary>
	Public Property RegistTypeID() As String
		Get
			RegistTypeID = mRecord.RegistTypeID
		End Get
		Set(ByVal Value As String)
			mRecord.RegistTypeID = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property RegistID() As String
		Get
			RegistID = mRecord.RegistID
		End Get
		Set(ByVal Value As String)
			mRecord.RegistID = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property RowNo() As Integer
		Get
			RowNo = mRecord.RowNo
		End Get
		Set(ByVal Value As Integer)
			mRecord.RowNo = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
	End Property

	Public Property ItemID() As String
		Get
			ItemID = mRecord.ItemID
		End Get
		Set(ByVal Value As String)
			mRecord.ItemID = Value
			IsDirty = Not mOldRecord.Equals(mRecord)
		End Set
    End Property

    Public Property ChooseableFlag() As Integer
        Get
            ChooseableFlag = mRecord.ChooseableFlag
        End Get
        Set(ByVal Value As Integer)
            mRecord.ChooseableFlag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property


#End Region


End Class
