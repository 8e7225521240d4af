' Declares an attribute that tags fields with a DBObjOperType, and TBField, a property bag
' describing one field. TBField holds the field's name, value, mapping flag, insert and update
' ignore values, default conversion, select style and an extra bound value. Neither type has logic
' beyond storing what it is given.
Imports System.Runtime.Remoting

''' <summary>
''' Restricted to fields, so placing it on a class or property fails to compile.
''' </summary>
<AttributeUsageAttribute(AttributeTargets.Field)> _
Public Class ObjOperTypeAttribute
    Inherits Attribute
    ''' <summary>
    ''' The constructor and DBOperBaseOperType both read and write this one field, so the tag can be
    ''' changed after construction.
    ''' </summary>
    Protected OperType As DBObjOperType

    Public Sub New(ByVal mOperType As DBObjOperType)
        OperType = mOperType
    End Sub

    Public Property DBOperBaseOperType() As DBObjOperType
        Get
            Return OperType
        End Get

        Set(ByVal Value As DBObjOperType)
            OperType = Value
        End Set
    End Property
End Class

''' <summary>
''' No validation or defaults: every property holds its type's default (Nothing, False or the enum's
''' zero value) until set.
''' </summary>
Public Class TBField

    Private mFieldName As String
    Private mFieldValue As Object
    Private mIsMaped As Boolean
    ''' <summary>
    ''' Stored as Object, so any value or Nothing can be held; this class never compares these to
    ''' FieldValue.
    ''' </summary>
    Private mIgnoreValueForInsert As Object
    Private mIgnoreValueForUpdate As Object
    Private mFieldDfConversion As FieldDefaultConversion
    Private mSelectOp As SelectStyle
    ''' <summary>
    ''' Nothing in this class relates it to FieldValue or SelectOp; it is only stored and returned.
    ''' </summary>
    Private mMaxValueForMaxbetween As Object
    Property FieldName() As String
        Get
            Return mFieldName
        End Get
        Set(ByVal Value As String)
            mFieldName = Value
        End Set
    End Property
    Property FieldValue() As Object
        Get
            Return mFieldValue
        End Get
        Set(ByVal Value As Object)
            mFieldValue = Value
        End Set
    End Property
    Property IsMaped() As Boolean
        Get
            Return mIsMaped
        End Get
        Set(ByVal Value As Boolean)
            mIsMaped = Value
        End Set
    End Property

    Property IgnoreValueForInsert() As Object
        Get
            Return mIgnoreValueForInsert
        End Get
        Set(ByVal Value As Object)
            mIgnoreValueForInsert = Value
        End Set
    End Property

    Property IgnoreValueForUpdate() As Object
        Get
            Return mIgnoreValueForUpdate
        End Get
        Set(ByVal Value As Object)
            mIgnoreValueForUpdate = Value
        End Set
    End Property

    Property FieldDfConversion() As FieldDefaultConversion
        Get
            Return mFieldDfConversion
        End Get
        Set(ByVal Value As FieldDefaultConversion)
            mFieldDfConversion = Value
        End Set
    End Property

    Property SelectOp() As SelectStyle
        Get
            Return mSelectOp
        End Get
        Set(ByVal Value As SelectStyle)
            mSelectOp = Value
        End Set
    End Property

    Property MaxValueForMaxbetween() As Object
        Get
            Return mMaxValueForMaxbetween
        End Get
        Set(ByVal Value As Object)
            mMaxValueForMaxbetween = Value
        End Set
    End Property

End Class
