' Maps one row of the Me_St_Foot_HD table onto a serializable object whose fourteen string columns
' live in the typMeStFootHd structure mRecord, while mOldRecord holds a snapshot taken by Backup.
' Every property setter writes into mRecord and recomputes IsDirty by comparing the whole
' structure with the snapshot, so Backup should run after loading or filling the object for
' IsDirty to track real edits. QueryData loads a row by the three-part key FootID, FootTypeID,
' OrgID, Validate checks required fields, and InitSave fills FieldsObj with each column's current
' and snapshot values plus the key list and table name.
Imports System.Runtime.Serialization
Imports DB.Base.Data.Svc

<DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="EnMeStFootHd")> _
Public Class EnMeStFootHd
    Inherits DBOperBase
    ''' <summary>
    ''' Both records are values of this structure, so assigning one to the other copies every field
    ''' and Equals compares them field by field.
    ''' </summary>
    <DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="typMeStFootHd")> _
    Structure typMeStFootHd
        <DataMember()> Public FootID As String
        <DataMember()> Public FootTypeID As String
        <DataMember()> Public OrgID As String
        <DataMember()> Public EmpID_Foot As String
        <DataMember()> Public Date_Foot As String
        <DataMember()> Public Date_Begin As String
        <DataMember()> Public Date_End As String
        <DataMember()> Public FootContent As String
        <DataMember()> Public FinanceFootID As String
        <DataMember()> Public CheckDate As String
        <DataMember()> Public CheckEmpID As String
        <DataMember()> Public CancEmpID As String
        <DataMember()> Public CancDate As String
        <DataMember()> Public CancReason As String
    End Structure
    ''' <summary>
    ''' mRecord is the working copy that the properties read and write; mOldRecord is the snapshot
    ''' it is compared against, and both are serialized with the object, so the snapshot travels
    ''' with it.
    ''' </summary>
    <DataMember()> Private mRecord As typMeStFootHd
    <DataMember()> Private mOldRecord As typMeStFootHd
    Public Sub New()
        MyBase.New()
        Me.TableName = "Me_St_Foot_HD"
        ' Three slots, indexes 0 to 2; QueryData builds its WHERE clause from these names in this
        ' order, so the order must match the FootID, FootTypeID, OrgID values it pairs them with.
        ReDim PKAry(2)
        PKAry(0) = "FootID"
        PKAry(1) = "FootTypeID"
        PKAry(2) = "OrgID"
        ' Set to the same three key columns.
        ReDim SelFieldAry(2)
        SelFieldAry(0) = "FootID"
        SelFieldAry(1) = "FootTypeID"
        SelFieldAry(2) = "OrgID"
    End Sub
    Public Overrides Sub Backup()
        ' Copies the whole structure; later setters compare against this copy to decide IsDirty.
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
        ' Drops every edit made since the last Backup; IsDirty is then set False directly, which
        ' matches what a setter would compute now that both records are equal.
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    Public Overrides Sub Clear()
        ' Both records return to the default structure with every string Nothing, so they compare
        ' equal afterwards.
        mRecord = Nothing
        mOldRecord = Nothing
        ResetStatus()
    End Sub
    ''' <summary>
    ''' Checks FootID, FootTypeID, Date_Begin and Date_End in that order, and the first one that is
    ''' Nothing or zero-length sets ErrDes to a message for that field and returns False; only
    ''' Length is tested, so a value of a single space passes.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        If Me.FootID Is Nothing OrElse Me.FootID.Length = 0 Then
            ErrDes = "结帐编码不能为空！"
            Return False
        End If
        If Me.FootTypeID Is Nothing OrElse Me.FootTypeID.Length = 0 Then
            ErrDes = "结帐类型不能为空！"
            Return False
        End If
        If Me.Date_Begin Is Nothing OrElse Me.Date_Begin.Length = 0 Then
            ErrDes = "结帐开始时间不能为空"
            Return False
        End If
        If Me.Date_End Is Nothing OrElse Me.Date_End.Length = 0 Then
            ErrDes = "结帐截止时间不能为空"
            Return False
        End If
        Return True
    End Function
    Public Overrides Function QueryData() As Boolean
        Dim rsTmp As New DataResultSet
        Dim strSQL As String
        ' Single quotes in each key value are doubled before it goes into its quoted literal, so a
        ' FootID of A'1 is written as 'A''1'.
        strSQL = "Select * From " + TableName + " Where " + PKAry(0) + "='" + Replace(FootID, "'", "''") + "' and " + PKAry(1) + "='" + Replace(FootTypeID, "'", "''") + "' and " + PKAry(2) + "='" + Replace(OrgID, "'", "''") + "'"
        If DataObj.GetRs(strSQL, rsTmp) Then
            ' Exactly one row must match; zero or several rows return False and leave ErrDes
            ' unchanged, as does a failed GetRs.
            If rsTmp.RowCount = 1 Then
                If rsTmp.FillObject(Me) Then
                    Return True
                Else
                    ' Only a failed FillObject copies an error text into ErrDes.
                    ErrDes = rsTmp.ErrDes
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
            ' Text columns send Nothing as an empty string, so a field never set still goes out as
            ' ""; the snapshot value is passed as it stands.
            .AddField("FootID", IIf(IsNothing(mRecord.FootID), "", mRecord.FootID), "", mOldRecord.FootID, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("FootTypeID", IIf(IsNothing(mRecord.FootTypeID), "", mRecord.FootTypeID), "", mOldRecord.FootTypeID, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("EmpID_Foot", IIf(IsNothing(mRecord.EmpID_Foot), "", mRecord.EmpID_Foot), "", mOldRecord.EmpID_Foot, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            ' Date_Foot, Date_Begin, Date_End, CheckDate and CancDate are passed without the
            ' empty-string substitution, so Nothing reaches the collection unchanged.
            .AddField("Date_Foot", mRecord.Date_Foot, "", mOldRecord.Date_Foot, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("Date_Begin", mRecord.Date_Begin, "", mOldRecord.Date_Begin, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("Date_End", mRecord.Date_End, "", mOldRecord.Date_End, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("FootContent", IIf(IsNothing(mRecord.FootContent), "", mRecord.FootContent), "", mOldRecord.FootContent, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("FinanceFootID", IIf(IsNothing(mRecord.FinanceFootID), "", mRecord.FinanceFootID), "", mOldRecord.FinanceFootID, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("CheckDate", mRecord.CheckDate, "", mOldRecord.CheckDate, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("CheckEmpID", IIf(IsNothing(mRecord.CheckEmpID), "", mRecord.CheckEmpID), "", mOldRecord.CheckEmpID, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("CancEmpID", IIf(IsNothing(mRecord.CancEmpID), "", mRecord.CancEmpID), "", mOldRecord.CancEmpID, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("CancDate", mRecord.CancDate, "", mOldRecord.CancDate, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("CancReason", IIf(IsNothing(mRecord.CancReason), "", mRecord.CancReason), "", mOldRecord.CancReason, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            .AddField("OrgID", IIf(IsNothing(mRecord.OrgID), "", mRecord.OrgID), "", mOldRecord.OrgID, FieldDefaultConversion.None, SelectStyle.Equal, Nothing)
            ' Arrays are reference types, so the collection shares this same key array rather than
            ' a copy.
            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With
    End Sub
    Public Property FootID() As String
        Get
            FootID = mRecord.FootID
        End Get
        Set(ByVal Value As String)
            mRecord.FootID = Value
            ' Comparing the whole structure means the flag can clear again: after Backup with
            ' FootID "A", setting "B" makes IsDirty True and setting "A" back makes it False,
            ' provided no other field differs.
            IsDirty = Not (mOldRecord.Equals(mRecord))
        End Set
    End Property
    Public Property FootTypeID() As String
        Get
            FootTypeID = mRecord.FootTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.FootTypeID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property
    Public Property OrgID() As String
        Get
            OrgID = mRecord.OrgID
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property


    Public Property EmpID_Foot() As String
        Get
            EmpID_Foot = mRecord.EmpID_Foot
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Foot = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property
    Public Property Date_Foot() As String
        Get
            Date_Foot = mRecord.Date_Foot
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Foot = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property
    Public Property Date_Begin() As String
        Get
            Date_Begin = mRecord.Date_Begin
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Begin = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property
    Public Property Date_End() As String
        Get
            Date_End = mRecord.Date_End
        End Get
        Set(ByVal Value As String)
            mRecord.Date_End = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property
    Public Property FootContent() As String
        Get
            FootContent = mRecord.FootContent
        End Get
        Set(ByVal Value As String)
            mRecord.FootContent = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property
    Public Property FinanceFootID() As String
        Get
            FinanceFootID = mRecord.FinanceFootID
        End Get
        Set(ByVal Value As String)
            mRecord.FinanceFootID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property
    Public Property CheckDate() As String
        Get
            CheckDate = mRecord.CheckDate
        End Get
        Set(ByVal Value As String)
            mRecord.CheckDate = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property
    Public Property CheckEmpID() As String
        Get
            CheckEmpID = mRecord.CheckEmpID
        End Get
        Set(ByVal Value As String)
            mRecord.CheckEmpID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property
    Public Property CancEmpID() As String
        Get
            CancEmpID = mRecord.CancEmpID
        End Get
        Set(ByVal Value As String)
            mRecord.CancEmpID = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property
    Public Property CancDate() As String
        Get
            CancDate = mRecord.CancDate
        End Get
        Set(ByVal Value As String)
            mRecord.CancDate = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property
    Public Property CancReason() As String
        Get
            CancReason = mRecord.CancReason
        End Get
        Set(ByVal Value As String)
            mRecord.CancReason = Value
            IsDirty = Not (mOldRecord.Equals(mRecord))

        End Set
    End Property


End Class
