' Maps one row of the Pai_Book table, keyed by BookID, onto a serializable object. The current
' values live in the mRecord structure and a snapshot lives in mOldRecord. Every property setter
' recomputes IsDirty by comparing the two, so dirtiness is measured against whatever Backup last
' copied. QueryData fills the object from the row whose BookID matches. InitSave turns both
' structures into a field collection of new and old values. Save, when entered through the
' service, syncs and validates before handing off to the base class.
Imports DB.Base.Data.Svc
Imports System.Runtime.Serialization

<DataContract([Namespace]:="http://schemas.example/DB.HIS.CLN.ENT", Name:="EnPaiBook")> _
Public Class EnPaiBook
    Inherits DBOperBase


    ''' <summary>
    ''' Holds every column value in one value type. Assigning it therefore copies all fields at
    ''' once, and Equals compares them field by field; Backup, Restore and the dirty check all rely
    ''' on this.
    ''' </summary>
    <DataContract([Namespace]:="http://schemas.example/DB.HIS.CLN.ENT", Name:="typPaiBook")> _
    Public Structure typPaiBook
        <DataMember()> _
        Public BookID As String
        <DataMember()> _
        Public PatiID As String
        <DataMember()> _
        Public BookDate As String
        <DataMember()> _
        Public BookStatusID As String
        <DataMember()> _
        Public BookGradeID As Integer
        <DataMember()> _
        Public Date1_Admit As String
        <DataMember()> _
        Public Date2_Admit As String
        <DataMember()> _
        Public OrgID_Diag As String
        <DataMember()> _
        Public OrgID_Loc As String
        <DataMember()> _
        Public BedIDStr As String
        <DataMember()> _
        Public EmpID As String
        <DataMember()> _
        Public PreAmount As Decimal
        <DataMember()> _
        Public EmpID_Recomm As String
        <DataMember()> _
        Public SerialNo_Out As String
        <DataMember()> _
        Public SerialNo_In As String
        <DataMember()> _
        Public ClinicCardID As String
        <DataMember()> _
        Public FinishFlag As Integer

    End Structure

    ''' <summary>
    ''' Both the current record and the snapshot are data members, so both cross the serialization
    ''' boundary and the receiving side can still compare old against new.
    ''' </summary>
    <DataMember()> _
    Private mRecord As typPaiBook
    ''' <summary>
    ''' Snapshot that the setters compare against; it changes only through Backup and Clear.
    ''' </summary>
    <DataMember()> _
    Private mOldRecord As typPaiBook

    ''' <summary>
    ''' BookID is the only key column. QueryData reads PKAry(0) to build its WHERE clause, so
    ''' changing the key name here changes the query too.
    ''' </summary>
    Public Sub New()
        TableName = "Pai_Book"

        ReDim PKAry(0)
        PKAry(0) = "BookID"

        ReDim SelFieldAry(0)
        SelFieldAry(0) = "BookID"
    End Sub

    Public Overrides Sub Backup()
        ' Structure assignment copies every field, so later setter calls change mRecord without
        ' touching this snapshot.
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
        ' Rolls back all edits made since the last Backup. IsDirty is cleared outright because the
        ' two records are now equal.
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    ''' <summary>
    ''' Accepts every record. Save consults it only when IsSvcEntry is set.
    ''' </summary>
    Public Overrides Function Validate() As Boolean

        Return True
    End Function

    Public Overrides Sub Clear()
        ' Both records are reset to Nothing strings and zero numbers, so a following setter marks
        ' the object dirty for any non-default value.
        mRecord = New typPaiBook
        mOldRecord = New typPaiBook
        ResetStatus()
    End Sub

    Public Overrides Function QueryData() As Boolean
        Dim aryData As New DataResultSet
        Dim mySQL As String

        ' On the service side, the base class gets a chance to sync state before the lookup.
        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If

        ' Single quotes in BookID are doubled so the literal stays closed: a BookID of A'1 becomes
        ' 'A''1' in the WHERE clause. A Nothing BookID concatenates as '' in the text.
        mySQL = "Select * From " & TableName & " Where " & PKAry(0) & "='" & Replace(BookID, "'", "''") & "'"
        If DataObj.GetRs(mySQL, aryData) = True Then
            ' Only an exact single-row match counts as found. Zero or several rows return False
            ' without setting ErrDes.
            If aryData.RowCount = 1 Then
                If aryData.FillObject(Me) = True Then
                    Return True
                Else
                    ' A mapping failure carries the result set's error text back through ErrDes.
                    ErrDes = aryData.ErrDes
                    Return False
                End If
            Else
                Return False
            End If
        Else
            ' A failed GetRs also returns False, and ErrDes is not set here.
            Return False
        End If
    End Function

    Protected Overrides Sub InitSave()
        ' A new collection is built on each call, so fields from an earlier save do not carry
        ' over.
        FieldsObj = New TBFieldCollection

        With FieldsObj

            ' Each field is added with its current value, a per-type third argument (an empty
            ' string, Int32.MinValue or Decimal.MinValue) and the snapshot value, which lets the
            ' base class compare old against new. Nothing strings become empty strings first,
            ' while BookDate, Date1_Admit and Date2_Admit are passed as they stand.
            .AddField("BookID", IIf(IsNothing(mRecord.BookID), "", mRecord.BookID), "", mOldRecord.BookID)
            .AddField("PatiID", IIf(IsNothing(mRecord.PatiID), "", mRecord.PatiID), "", mOldRecord.PatiID)
            .AddField("BookDate", mRecord.BookDate, "", mOldRecord.BookDate)
            .AddField("BookStatusID", IIf(IsNothing(mRecord.BookStatusID), "", mRecord.BookStatusID), "", mOldRecord.BookStatusID)
            .AddField("BookGradeID", mRecord.BookGradeID, Int32.MinValue, mOldRecord.BookGradeID)
            .AddField("Date1_Admit", mRecord.Date1_Admit, "", mOldRecord.Date1_Admit)
            .AddField("Date2_Admit", mRecord.Date2_Admit, "", mOldRecord.Date2_Admit)
            .AddField("OrgID_Diag", IIf(IsNothing(mRecord.OrgID_Diag), "", mRecord.OrgID_Diag), "", mOldRecord.OrgID_Diag)
            .AddField("OrgID_Loc", IIf(IsNothing(mRecord.OrgID_Loc), "", mRecord.OrgID_Loc), "", mOldRecord.OrgID_Loc)
            .AddField("BedIDStr", IIf(IsNothing(mRecord.BedIDStr), "", mRecord.BedIDStr), "", mOldRecord.BedIDStr)
            .AddField("EmpID", IIf(IsNothing(mRecord.EmpID), "", mRecord.EmpID), "", mOldRecord.EmpID)
            .AddField("PreAmount", mRecord.PreAmount, Decimal.MinValue, mOldRecord.PreAmount)
            .AddField("EmpID_Recomm", IIf(IsNothing(mRecord.EmpID_Recomm), "", mRecord.EmpID_Recomm), "", mOldRecord.EmpID_Recomm)
            .AddField("SerialNo_Out", IIf(IsNothing(mRecord.SerialNo_Out), "", mRecord.SerialNo_Out), "", mOldRecord.SerialNo_Out)
            .AddField("SerialNo_In", IIf(IsNothing(mRecord.SerialNo_In), "", mRecord.SerialNo_In), "", mOldRecord.SerialNo_In)
            .AddField("ClinicCardID", IIf(IsNothing(mRecord.ClinicCardID), "", mRecord.ClinicCardID), "", mOldRecord.ClinicCardID)
            .AddField("FinishFlag", mRecord.FinishFlag, Int32.MinValue, mOldRecord.FinishFlag)


            ' Key columns and the table name are copied onto the collection, so it carries what is
            ' needed to address the row.
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    Public Overrides Function Save() As Boolean
        ' Sync and validation run only on service entry; other callers go straight to the base
        ' Save. A False from Validate stops the save before the base is reached.
        If IsSvcEntry Then
            SyncDataBeforeSave()
            If Validate() = False Then
                Return False
            End If
        End If

        Return MyBase.Save
    End Function

    ''' <summary>
    ''' Every setter follows this pattern: store the value into mRecord, then set IsDirty from a
    ''' whole-record comparison. Setting a field back to its snapshot value therefore clears
    ''' dirtiness again if nothing else differs.
    ''' </summary>
    Public Property BookID() As String
        Get
            Return mRecord.BookID
        End Get
        Set(ByVal Value As String)
            mRecord.BookID = Value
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
    Public Property BookDate() As String
        Get
            Return mRecord.BookDate
        End Get
        Set(ByVal Value As String)
            mRecord.BookDate = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property BookStatusID() As String
        Get
            Return mRecord.BookStatusID
        End Get
        Set(ByVal Value As String)
            mRecord.BookStatusID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property BookGradeID() As Integer
        Get
            Return mRecord.BookGradeID
        End Get
        Set(ByVal Value As Integer)
            mRecord.BookGradeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Date1_Admit() As String
        Get
            Return mRecord.Date1_Admit
        End Get
        Set(ByVal Value As String)
            mRecord.Date1_Admit = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property Date2_Admit() As String
        Get
            Return mRecord.Date2_Admit
        End Get
        Set(ByVal Value As String)
            mRecord.Date2_Admit = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property OrgID_Diag() As String
        Get
            Return mRecord.OrgID_Diag
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_Diag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property OrgID_Loc() As String
        Get
            Return mRecord.OrgID_Loc
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_Loc = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property BedIDStr() As String
        Get
            Return mRecord.BedIDStr
        End Get
        Set(ByVal Value As String)
            mRecord.BedIDStr = Value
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
    Public Property PreAmount() As Decimal
        Get
            Return mRecord.PreAmount
        End Get
        Set(ByVal Value As Decimal)
            mRecord.PreAmount = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property EmpID_Recomm() As String
        Get
            Return mRecord.EmpID_Recomm
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Recomm = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property SerialNo_Out() As String
        Get
            Return mRecord.SerialNo_Out
        End Get
        Set(ByVal Value As String)
            mRecord.SerialNo_Out = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    Public Property SerialNo_In() As String
        Get
            Return mRecord.SerialNo_In
        End Get
        Set(ByVal Value As String)
            mRecord.SerialNo_In = Value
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
    Public Property FinishFlag() As Integer
        Get
            Return mRecord.FinishFlag
        End Get
        Set(ByVal Value As Integer)
            mRecord.FinishFlag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

End Class
