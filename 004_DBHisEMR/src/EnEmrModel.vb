Imports DB.Base.Data.Svc

Namespace Global.DB.His.EMR.ENT.Client
''' <summary>
''' A section of a template (EMR_T_ID), its text kept as XML in the shape DefModel writes.
''' </summary>
Public Class EnEmrModel
    Inherits DBOperBase
    ''' <summary>
    ''' The current values and the Backup snapshot. Both start as an empty structure, with every
    ''' string Nothing and SHOW_TYPE 0.
    ''' </summary>
    Private mRecord As New typEmrModel
    Private mOldRecord As New typEmrModel
    Structure typEmrModel
        Public EMR_T_ID As String
        Public NAME As String
        Public XPATH As String
        Public TYPE As String
        Public TYPE_INFOID As String
        Public XML As Byte()
        Public SHOW_TYPE As Integer
    End Structure

    Sub New()
        TableName = "Emr_Model"
        ' IsLob is set here, as in every entity in these files that has a Byte() column.
        IsLob = True
        DataObj = gDataOper
        ' There are two key slots, 0 and 1. A section is identified by its template id plus its
        ' NAME, so renaming a section changes its key.
        ReDim PKAry(1)
        PKAry(0) = "EMR_T_ID"
        PKAry(1) = "NAME"
    End Sub
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub
    Public Overrides Sub Restore()
        ' Reverting copies the snapshot back and sets IsDirty to False directly, without
        ' recomputing it.
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    Public Overrides Sub Clear()
        mRecord = New typEmrModel
        mOldRecord = New typEmrModel
        ResetStatus()
    End Sub
    ''' <summary>
    ''' Rebuilds the field list from the current and snapshot values on each call. No QueryData is
    ''' declared here; sections are read through EmrModelCollection.
    ''' </summary>
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            ' CEmrTemp.Save stamps EMR_T_ID on every section in its collection before it calls the
            ' base save.
            .AddField("EMR_T_ID", IIf(IsNothing(mRecord.EMR_T_ID), "", mRecord.EMR_T_ID), "", IIf(IsNothing(mOldRecord.EMR_T_ID), "", mOldRecord.EMR_T_ID), FieldDefaultConversion.Blank2DefaultValue)
            .AddField("NAME", IIf(IsNothing(mRecord.NAME), "", mRecord.NAME), "", IIf(IsNothing(mOldRecord.NAME), "", mOldRecord.NAME), FieldDefaultConversion.Blank2DefaultValue)
            .AddField("XPATH", IIf(IsNothing(mRecord.XPATH), "", mRecord.XPATH), "", IIf(IsNothing(mOldRecord.XPATH), "", mOldRecord.XPATH), FieldDefaultConversion.Blank2DefaultValue)
            .AddField("TYPE", IIf(IsNothing(mRecord.TYPE), "", mRecord.TYPE), "", IIf(IsNothing(mOldRecord.TYPE), "", mOldRecord.TYPE), FieldDefaultConversion.Blank2DefaultValue)
            .AddField("TYPE_INFOID", IIf(IsNothing(mRecord.TYPE_INFOID), "", mRecord.TYPE_INFOID), "", IIf(IsNothing(mOldRecord.TYPE_INFOID), "", mOldRecord.TYPE_INFOID), FieldDefaultConversion.Blank2DefaultValue)
            .AddField("XML", mRecord.XML, Nothing, mOldRecord.XML, FieldDefaultConversion.Blank2DefaultValue)
            ' SHOW_TYPE is an Integer, so its blank marker is Integer.MinValue, not "". A value of
            ' 0, meaning text, is different from that marker.
            .AddField("SHOW_TYPE", mRecord.SHOW_TYPE, Integer.MinValue, mOldRecord.SHOW_TYPE, FieldDefaultConversion.Blank2DefaultValue)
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
            ' Equality is checked per field. For example, set NAME to "A" and then back to the
            ' snapshot's value, and IsDirty returns to False.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property NAME() As String
        Get
            NAME = mRecord.NAME
        End Get
        Set(ByVal Value As String)
            mRecord.NAME = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property XPATH() As String
        Get
            XPATH = mRecord.XPATH
        End Get
        Set(ByVal Value As String)
            mRecord.XPATH = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property TYPE() As String
        Get
            TYPE = mRecord.TYPE
        End Get
        Set(ByVal Value As String)
            mRecord.TYPE = Value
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

    Public Property XML() As Byte()
        Get
            XML = mRecord.XML
        End Get
        Set(ByVal Value As Byte())
            mRecord.XML = Value
            ' Assigning a new Byte() marks the section dirty even when its bytes match, because
            ' ValueType.Equals compares array fields by reference.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property SHOW_TYPE() As Integer
        Get
            SHOW_TYPE = mRecord.SHOW_TYPE
        End Get
        Set(ByVal Value As Integer)
            mRecord.SHOW_TYPE = Value
            ' Changing SHOW_TYPE from 0 to 1 and back to 0 leaves IsDirty False, since the
            ' snapshot holds 0.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
End Class
End Namespace
