Imports DB.Base.Data.Svc

Namespace Global.DB.His.EMR.ENT.Client
''' <summary>
''' A patient's medical record (INPATIID): the document made from template EMR_T_ID, and who made it when.
''' EMR_ID is given on the first save.
''' </summary>
Public Class EnEmrPreviousRecords
    Inherits DBOperBase
    ''' <summary>
    ''' The same snapshot pair as the other entities. mOldRecord is what Restore returns to.
    ''' </summary>
    Private mRecord As New typEmrPreviousRecords
    Private mOldRecord As New typEmrPreviousRecords
    Structure typEmrPreviousRecords
        Public EMR_ID As String
        Public EMR_T_ID As String
        Public INPATIID As String
        Public DOC As Byte()
        Public EMR_T_CREATERID As String
        Public EMR_T_CREATERNAME As String
        Public EMR_T_CREATEDATETIME As String
    End Structure

    Sub New()
        TableName = "Emr_Previous_Records"
        ' IsLob is set for the DOC byte column.
        IsLob = True
        DataObj = gDataOper
        ' The key is a single column, EMR_ID alone.
        ReDim PKAry(0)
        PKAry(0) = "EMR_ID"
    End Sub
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    Public Overrides Sub Clear()
        mRecord = New typEmrPreviousRecords
        mOldRecord = New typEmrPreviousRecords
        ' Empties both the current values and the snapshot, so no old value is left to compare
        ' against.
        ResetStatus()
    End Sub
    Public Overrides Function Save() As Boolean
        ' A new record gets a 32-digit hex Guid only when no id was given. An id set by the caller
        ' is kept, and a record that is not new never gets one here. Assigning through the EMR_ID
        ' property also marks the record dirty before the base save runs.
        If IsNew AndAlso String.IsNullOrEmpty(EMR_ID) Then EMR_ID = Guid.NewGuid.ToString("N")
        Return MyBase.Save()
    End Function
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            ' EMR_ID is mapped from Nothing to "" like the other text columns.
            .AddField("EMR_ID", IIf(IsNothing(mRecord.EMR_ID), "", mRecord.EMR_ID), "", IIf(IsNothing(mOldRecord.EMR_ID), "", mOldRecord.EMR_ID), FieldDefaultConversion.Blank2DefaultValue)
            .AddField("EMR_T_ID", IIf(IsNothing(mRecord.EMR_T_ID), "", mRecord.EMR_T_ID), "", IIf(IsNothing(mOldRecord.EMR_T_ID), "", mOldRecord.EMR_T_ID), FieldDefaultConversion.Blank2DefaultValue)
            .AddField("INPATIID", IIf(IsNothing(mRecord.INPATIID), "", mRecord.INPATIID), "", IIf(IsNothing(mOldRecord.INPATIID), "", mOldRecord.INPATIID), FieldDefaultConversion.Blank2DefaultValue)
            ' DOC holds the document bytes. It is passed unmapped, with Nothing as its blank
            ' value.
            .AddField("DOC", mRecord.DOC, Nothing, mOldRecord.DOC, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("EMR_T_CREATERID", IIf(IsNothing(mRecord.EMR_T_CREATERID), "", mRecord.EMR_T_CREATERID), "", IIf(IsNothing(mOldRecord.EMR_T_CREATERID), "", mOldRecord.EMR_T_CREATERID), FieldDefaultConversion.Blank2DefaultValue)
            .AddField("EMR_T_CREATERNAME", IIf(IsNothing(mRecord.EMR_T_CREATERNAME), "", mRecord.EMR_T_CREATERNAME), "", IIf(IsNothing(mOldRecord.EMR_T_CREATERNAME), "", mOldRecord.EMR_T_CREATERNAME), FieldDefaultConversion.Blank2DefaultValue)
            ' The creation time is held and saved as text. EmrPreviousRecordsCollection sorts on
            ' this column.
            .AddField("EMR_T_CREATEDATETIME", IIf(IsNothing(mRecord.EMR_T_CREATEDATETIME), "", mRecord.EMR_T_CREATEDATETIME), "", IIf(IsNothing(mOldRecord.EMR_T_CREATEDATETIME), "", mOldRecord.EMR_T_CREATEDATETIME), FieldDefaultConversion.Blank2DefaultValue)
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    Public Property EMR_ID() As String
        Get
            EMR_ID = mRecord.EMR_ID
        End Get
        Set(ByVal Value As String)
            mRecord.EMR_ID = Value
            ' The setter marks the record dirty like the others, so the new id that Save assigns
            ' counts as a change.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EMR_T_ID() As String
        Get
            EMR_T_ID = mRecord.EMR_T_ID
        End Get
        Set(ByVal Value As String)
            mRecord.EMR_T_ID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property INPATIID() As String
        Get
            INPATIID = mRecord.INPATIID
        End Get
        Set(ByVal Value As String)
            mRecord.INPATIID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property DOC() As Byte()
        Get
            DOC = mRecord.DOC
        End Get
        Set(ByVal Value As Byte())
            mRecord.DOC = Value
            ' The dirty check on DOC compares array references, so replacing it with a copy of the
            ' same bytes still sets IsDirty.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EMR_T_CREATERID() As String
        Get
            EMR_T_CREATERID = mRecord.EMR_T_CREATERID
        End Get
        Set(ByVal Value As String)
            mRecord.EMR_T_CREATERID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EMR_T_CREATERNAME() As String
        Get
            EMR_T_CREATERNAME = mRecord.EMR_T_CREATERNAME
        End Get
        Set(ByVal Value As String)
            mRecord.EMR_T_CREATERNAME = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EMR_T_CREATEDATETIME() As String
        Get
            EMR_T_CREATEDATETIME = mRecord.EMR_T_CREATEDATETIME
        End Get
        Set(ByVal Value As String)
            mRecord.EMR_T_CREATEDATETIME = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
End Class
End Namespace
