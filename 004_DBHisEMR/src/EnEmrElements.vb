Imports DB.Base.Data.Svc

Namespace Global.DB.His.EMR.ENT.Client
''' <summary>
''' A common term and its items (XML), scoped like templates by TYPE and TYPE_INFOID.
''' </summary>
Public Class EnEmrElements
    Inherits DBOperBase
    ''' <summary>
    ''' mRecord holds the current values and mOldRecord the snapshot taken by Backup. Together they
    ''' drive IsDirty and supply the old values that InitSave passes on.
    ''' </summary>
    Private mRecord As New typEmrElements
    Private mOldRecord As New typEmrElements
    Structure typEmrElements
        Public NAME As String
        Public TYPE As String
        Public TYPE_INFOID As String
        Public XML As Byte()
    End Structure

    Sub New()
        TableName = "Emr_Elements"
        IsLob = True
        DataObj = gDataOper
        ' ReDim PKAry(2) makes three slots, 0 to 2, for the composite key NAME + TYPE +
        ' TYPE_INFOID.
        ReDim PKAry(2)
        PKAry(0) = "NAME"
        PKAry(1) = "TYPE"
        PKAry(2) = "TYPE_INFOID"
    End Sub
    Public Overrides Sub Backup()
        ' Structure assignment copies the fields, but the XML array reference is shared. Editing
        ' that array in place afterwards changes both copies.
        mOldRecord = mRecord
    End Sub
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    Public Overrides Sub Clear()
        mRecord = New typEmrElements
        mOldRecord = New typEmrElements
        ResetStatus()
    End Sub
    Public Overrides Function QueryData() As Boolean
        ' Looks up a row by all three key parts. The properties must be set first, because they
        ' supply @p0 to @p2 in that order.
        Return QueryInto(Me, "Select * From " & TableName & " Where NAME=@p0 And TYPE=@p1 And TYPE_INFOID=@p2", NAME, TYPE, TYPE_INFOID)
    End Function
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            ' IIf maps Nothing to "", so the text columns never pass Nothing. Current and old
            ' values are mapped the same way.
            .AddField("NAME", IIf(IsNothing(mRecord.NAME), "", mRecord.NAME), "", IIf(IsNothing(mOldRecord.NAME), "", mOldRecord.NAME), FieldDefaultConversion.Blank2DefaultValue)
            .AddField("TYPE", IIf(IsNothing(mRecord.TYPE), "", mRecord.TYPE), "", IIf(IsNothing(mOldRecord.TYPE), "", mOldRecord.TYPE), FieldDefaultConversion.Blank2DefaultValue)
            .AddField("TYPE_INFOID", IIf(IsNothing(mRecord.TYPE_INFOID), "", mRecord.TYPE_INFOID), "", IIf(IsNothing(mOldRecord.TYPE_INFOID), "", mOldRecord.TYPE_INFOID), FieldDefaultConversion.Blank2DefaultValue)
            ' XML is passed as it is, with Nothing as its blank value, since a Byte() column has
            ' no "" form.
            .AddField("XML", mRecord.XML, Nothing, mOldRecord.XML, FieldDefaultConversion.Blank2DefaultValue)
            .PKAry = PKAry
            .TableName = TableName
        End With
    End Sub

    Public Property NAME() As String
        Get
            NAME = mRecord.NAME
        End Get
        Set(ByVal Value As String)
            mRecord.NAME = Value
            ' ValueType.Equals compares the structures field by field, so setting a field back to
            ' its snapshot value clears IsDirty. XML arrays compare by reference, so a new array
            ' holding equal bytes still counts as a change.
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
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
End Class
End Namespace
