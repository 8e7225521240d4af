Imports DB.Base.Data.Svc

Namespace Global.DB.His.EMR.ENT.Client
''' <summary>
''' A medical-record template: its scope (TYPE 0 hospital, 1 department, 2 person, with TYPE_INFOID the
''' department or employee), and the document a new record starts from (DOC).
''' </summary>
Public Class EnEmrTemp
    Inherits DBOperBase
    ''' <summary>
    ''' The current values and the Backup snapshot. Both start empty, so each string is Nothing and
    ''' DOC has no array.
    ''' </summary>
    Private mRecord As New typEmrTemp
    Private mOldRecord As New typEmrTemp
    Structure typEmrTemp
        Public EMR_T_ID As String
        Public EMR_T_NAME As String
        Public TYPE As String
        Public TYPE_INFOID As String
        Public DOC As Byte()
        Public DOC_PATH As String
        Public CREATERNAME As String
        Public CREATEDATETIME As String
    End Structure

    Sub New()
        TableName = "Emr_Temp"
        ' IsLob is set for the DOC byte column.
        IsLob = True
        DataObj = gDataOper
        ' The key is one column. CEmrTemp.Save fills EMR_T_ID when it is empty.
        ReDim PKAry(0)
        PKAry(0) = "EMR_T_ID"
    End Sub
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub
    Public Overrides Sub Restore()
        ' Restore copies the snapshot back and clears IsDirty without comparing the two copies.
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    Public Overrides Sub Clear()
        mRecord = New typEmrTemp
        mOldRecord = New typEmrTemp
        ' Both copies are emptied, so a following Backup snapshots a blank template.
        ResetStatus()
    End Sub
    Public Overrides Function QueryData() As Boolean
        ' Loads one template by its id. Set EMR_T_ID before calling, because it is the only
        ' parameter, @p0.
        Return QueryInto(Me, "Select * From " & TableName & " Where EMR_T_ID=@p0", EMR_T_ID)
    End Function
    Protected Overrides Sub InitSave()
        ' FieldsObj is rebuilt on every call, so each save picks up edits made in mRecord since
        ' the last one.
        FieldsObj = New TBFieldCollection
        With FieldsObj
            .AddField("EMR_T_ID", IIf(IsNothing(mRecord.EMR_T_ID), "", mRecord.EMR_T_ID), "", IIf(IsNothing(mOldRecord.EMR_T_ID), "", mOldRecord.EMR_T_ID), FieldDefaultConversion.Blank2DefaultValue)
            .AddField("EMR_T_NAME", IIf(IsNothing(mRecord.EMR_T_NAME), "", mRecord.EMR_T_NAME), "", IIf(IsNothing(mOldRecord.EMR_T_NAME), "", mOldRecord.EMR_T_NAME), FieldDefaultConversion.Blank2DefaultValue)
            .AddField("TYPE", IIf(IsNothing(mRecord.TYPE), "", mRecord.TYPE), "", IIf(IsNothing(mOldRecord.TYPE), "", mOldRecord.TYPE), FieldDefaultConversion.Blank2DefaultValue)
            .AddField("TYPE_INFOID", IIf(IsNothing(mRecord.TYPE_INFOID), "", mRecord.TYPE_INFOID), "", IIf(IsNothing(mOldRecord.TYPE_INFOID), "", mOldRecord.TYPE_INFOID), FieldDefaultConversion.Blank2DefaultValue)
            ' DOC and DOC_PATH are separate columns, the bytes and a path string, and each is
            ' passed on its own.
            .AddField("DOC", mRecord.DOC, Nothing, mOldRecord.DOC, FieldDefaultConversion.Blank2DefaultValue)
            .AddField("DOC_PATH", IIf(IsNothing(mRecord.DOC_PATH), "", mRecord.DOC_PATH), "", IIf(IsNothing(mOldRecord.DOC_PATH), "", mOldRecord.DOC_PATH), FieldDefaultConversion.Blank2DefaultValue)
            .AddField("CREATERNAME", IIf(IsNothing(mRecord.CREATERNAME), "", mRecord.CREATERNAME), "", IIf(IsNothing(mOldRecord.CREATERNAME), "", mOldRecord.CREATERNAME), FieldDefaultConversion.Blank2DefaultValue)
            .AddField("CREATEDATETIME", IIf(IsNothing(mRecord.CREATEDATETIME), "", mRecord.CREATEDATETIME), "", IIf(IsNothing(mOldRecord.CREATEDATETIME), "", mOldRecord.CREATEDATETIME), FieldDefaultConversion.Blank2DefaultValue)
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    Public Property EMR_T_ID() As String
        Get
            EMR_T_ID = mRecord.EMR_T_ID
        End Get
        Set(ByVal Value As String)
            mRecord.EMR_T_ID = Value
            ' Changing EMR_T_ID changes the key. CEmrTemp.Save then copies the id onto every
            ' section, so they stay tied to the template.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EMR_T_NAME() As String
        Get
            EMR_T_NAME = mRecord.EMR_T_NAME
        End Get
        Set(ByVal Value As String)
            mRecord.EMR_T_NAME = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property TYPE() As String
        Get
            TYPE = mRecord.TYPE
        End Get
        Set(ByVal Value As String)
            mRecord.TYPE = Value
            ' TYPE is text, not a number, so comparisons such as TYPE='0' in EmrTempCollection
            ' match the string "0".
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property TYPE_INFOID() As String
        Get
            TYPE_INFOID = mRecord.TYPE_INFOID
        End Get
        Set(ByVal Value As String)
            mRecord.TYPE_INFOID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property DOC() As Byte()
        Get
            DOC = mRecord.DOC
        End Get
        Set(ByVal Value As Byte())
            mRecord.DOC = Value
            ' DOC is compared by array reference, so assigning a fresh array marks the template
            ' dirty even when its bytes are the same.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property DOC_PATH() As String
        Get
            DOC_PATH = mRecord.DOC_PATH
        End Get
        Set(ByVal Value As String)
            mRecord.DOC_PATH = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CREATERNAME() As String
        Get
            CREATERNAME = mRecord.CREATERNAME
        End Get
        Set(ByVal Value As String)
            mRecord.CREATERNAME = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CREATEDATETIME() As String
        Get
            CREATEDATETIME = mRecord.CREATEDATETIME
        End Get
        Set(ByVal Value As String)
            mRecord.CREATEDATETIME = Value
            ' Like every setter here, this one recomputes IsDirty against the whole snapshot, so
            ' one changed field anywhere keeps the template dirty.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
End Class
End Namespace
