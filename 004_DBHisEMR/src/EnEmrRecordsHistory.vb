Imports DB.Base.Data.Svc

Namespace Global.DB.His.EMR.ENT.Client
''' <summary>
''' One entry of a record's edit history, written on every save.
''' </summary>
Public Class EnEmrRecordsHistory
    Inherits DBOperBase
    ''' <summary>
    ''' The current values and the snapshot taken by Backup.
    ''' </summary>
    Private mRecord As New typEmrRecordsHistory
    Private mOldRecord As New typEmrRecordsHistory
    ''' <summary>
    ''' This structure has no Byte() field, and unlike the other entities, IsLob is not set in New.
    ''' </summary>
    Structure typEmrRecordsHistory
        Public SERIALNUMBER As String
        Public ROWNO As Integer
        Public MODIFY_TYPE As String
        Public NOTE As String
        Public MODIFY_EMPID As String
        Public MODIFY_EMPNAME As String
        Public MODIFY_DATETIME As String
    End Structure

    Sub New()
        TableName = "Emr_Records_History"
        DataObj = gDataOper
        ' The key is composite, SERIALNUMBER plus ROWNO, so one serial number can hold many
        ' numbered rows.
        ReDim PKAry(1)
        PKAry(0) = "SERIALNUMBER"
        PKAry(1) = "ROWNO"
    End Sub
    ''' <summary>
    ''' No QueryData or Save override is declared here, so rows are written with whatever
    ''' SERIALNUMBER and ROWNO the caller assigns.
    ''' </summary>
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    Public Overrides Sub Clear()
        mRecord = New typEmrRecordsHistory
        mOldRecord = New typEmrRecordsHistory
        ResetStatus()
    End Sub
    ''' <summary>
    ''' Builds seven fields, one per structure member. The text fields map Nothing to "", and ROWNO
    ''' uses Integer.MinValue as its blank marker.
    ''' </summary>
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            .AddField("SERIALNUMBER", IIf(IsNothing(mRecord.SERIALNUMBER), "", mRecord.SERIALNUMBER), "", IIf(IsNothing(mOldRecord.SERIALNUMBER), "", mOldRecord.SERIALNUMBER), FieldDefaultConversion.Blank2DefaultValue)
            ' ROWNO starts at 0 in a fresh structure, so a row saved without setting it passes 0,
            ' not the blank marker.
            .AddField("ROWNO", mRecord.ROWNO, Integer.MinValue, mOldRecord.ROWNO, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("MODIFY_TYPE", IIf(IsNothing(mRecord.MODIFY_TYPE), "", mRecord.MODIFY_TYPE), "", IIf(IsNothing(mOldRecord.MODIFY_TYPE), "", mOldRecord.MODIFY_TYPE), FieldDefaultConversion.Blank2DefaultValue)
            .AddField("NOTE", IIf(IsNothing(mRecord.NOTE), "", mRecord.NOTE), "", IIf(IsNothing(mOldRecord.NOTE), "", mOldRecord.NOTE), FieldDefaultConversion.Blank2DefaultValue)
            .AddField("MODIFY_EMPID", IIf(IsNothing(mRecord.MODIFY_EMPID), "", mRecord.MODIFY_EMPID), "", IIf(IsNothing(mOldRecord.MODIFY_EMPID), "", mOldRecord.MODIFY_EMPID), FieldDefaultConversion.Blank2DefaultValue)
            .AddField("MODIFY_EMPNAME", IIf(IsNothing(mRecord.MODIFY_EMPNAME), "", mRecord.MODIFY_EMPNAME), "", IIf(IsNothing(mOldRecord.MODIFY_EMPNAME), "", mOldRecord.MODIFY_EMPNAME), FieldDefaultConversion.Blank2DefaultValue)
            ' MODIFY_DATETIME is plain text in whatever format the caller writes.
            .AddField("MODIFY_DATETIME", IIf(IsNothing(mRecord.MODIFY_DATETIME), "", mRecord.MODIFY_DATETIME), "", IIf(IsNothing(mOldRecord.MODIFY_DATETIME), "", mOldRecord.MODIFY_DATETIME), FieldDefaultConversion.Blank2DefaultValue)
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    Public Property SERIALNUMBER() As String
        Get
            SERIALNUMBER = mRecord.SERIALNUMBER
        End Get
        Set(ByVal Value As String)
            mRecord.SERIALNUMBER = Value
            ' Equality is by value: setting SERIALNUMBER to the snapshot's value again leaves
            ' IsDirty False.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ROWNO() As Integer
        Get
            ROWNO = mRecord.ROWNO
        End Get
        Set(ByVal Value As Integer)
            mRecord.ROWNO = Value
            ' If the snapshot holds ROWNO 3, setting 3 keeps IsDirty False, and any other number
            ' sets it True.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property MODIFY_TYPE() As String
        Get
            MODIFY_TYPE = mRecord.MODIFY_TYPE
        End Get
        Set(ByVal Value As String)
            mRecord.MODIFY_TYPE = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property NOTE() As String
        Get
            NOTE = mRecord.NOTE
        End Get
        Set(ByVal Value As String)
            mRecord.NOTE = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property MODIFY_EMPID() As String
        Get
            MODIFY_EMPID = mRecord.MODIFY_EMPID
        End Get
        Set(ByVal Value As String)
            mRecord.MODIFY_EMPID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property MODIFY_EMPNAME() As String
        Get
            MODIFY_EMPNAME = mRecord.MODIFY_EMPNAME
        End Get
        Set(ByVal Value As String)
            mRecord.MODIFY_EMPNAME = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property MODIFY_DATETIME() As String
        Get
            MODIFY_DATETIME = mRecord.MODIFY_DATETIME
        End Get
        Set(ByVal Value As String)
            mRecord.MODIFY_DATETIME = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
End Class
End Namespace
