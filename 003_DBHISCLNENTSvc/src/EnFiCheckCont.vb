' Holds one row of the Fi_Check_Cont table, identified by four key columns, for the DBOperBase
' save machinery. Column values live in a structure kept twice: the current record that the
' properties read and write, and a snapshot taken by Backup. Every property setter recomputes
' IsDirty by comparing the two copies. Restore copies the snapshot back, and Clear empties both.
' InitSave hands the base class a field collection that pairs each column's current value with its
' snapshot value, plus the key list and table name.
Imports DB.Base.Data.Svc
Imports DB.Base.Pub.Svc

<System.Runtime.Serialization.DataContract(Name:="EnFiCheckCont", [Namespace]:="http://ns.example/DB.HIS.CLN.ENT")> _
    Public Class EnFiCheckCont
        Inherits DBOperBase

<System.Runtime.Serialization.DataContract(Name:="typFiCheckCont", [Namespace]:="http://ns.example/DB.HIS.CLN.ENT")> _
        Public Structure typFiCheckCont
            <System.Runtime.Serialization.DataMember()> _
            Public FinCheckID As String                 '结帐凭证编码
            <System.Runtime.Serialization.DataMember()> _
            Public FootTypeID As String                 '结帐类型编码
            <System.Runtime.Serialization.DataMember()> _
            Public FinCheckRptRowNo As Integer          '行序号
            <System.Runtime.Serialization.DataMember()> _
            Public ContID As String                     '科目编码
            <System.Runtime.Serialization.DataMember()> _
            Public ContKey As String                    '科目KEY
            <System.Runtime.Serialization.DataMember()> _
            Public ContValue As String                  '科目值(一般用中文名称)
            <System.Runtime.Serialization.DataMember()> _
            Public ContDes As String                    '科目值说明
        End Structure

        <System.Runtime.Serialization.DataMember()> _
        Private mRecord As typFiCheckCont
        <System.Runtime.Serialization.DataMember()> _
        Private mOldRecord As typFiCheckCont
        Public Sub New()
            TableName = "Fi_Check_Cont" 'Set Table's Name
            ' ReDim PKAry(3) creates four slots, indices 0 to 3. The order filled here is the key
            ' order InitSave passes to the field collection.
            ReDim PKAry(3)
            PKAry(0) = "FinCheckID"
            PKAry(1) = "FootTypeID"
            PKAry(2) = "FinCheckRptRowNo"
            PKAry(3) = "ContID"                                '主关健字

        End Sub

        Public Overrides Sub Backup()
            ' Call this after a row is loaded. Until then the snapshot holds empty defaults, and
            ' any value set through a property counts as a change.
            mOldRecord = mRecord
        End Sub

        Public Overrides Sub Restore()
            mRecord = mOldRecord
            ' The record now equals the snapshot again, so clearing IsDirty gives the same result
            ' a setter would compute.
            IsDirty = False
        End Sub

        Public Overrides Sub Clear()
            ' Nothing for a structure gives its default values: every string is Nothing and
            ' FinCheckRptRowNo is 0. Both copies receive it, so they compare equal.
            Dim temEmp As typFiCheckCont = Nothing
            mRecord = temEmp
            mOldRecord = temEmp
            ResetStatus() 'Call this Func After Clear() to Reset Status Flag
        End Sub

        Protected Overrides Sub InitSave()
            FieldsObj = New TBFieldCollection
            With FieldsObj
                ' A Nothing string is sent as an empty string, while the snapshot value goes in
                ' unchanged. IIf evaluates both branches, which costs nothing here because both
                ' are plain field reads.
                .AddField("FinCheckID", IIf(IsNothing(mRecord.FinCheckID), (""), mRecord.FinCheckID), "", mOldRecord.FinCheckID)
                .AddField("FootTypeID", IIf(IsNothing(mRecord.FootTypeID), (""), mRecord.FootTypeID), "", mOldRecord.FootTypeID)
                ' The integer column has no Nothing case and is passed straight through.
                ' Integer.MinValue takes the place the string columns give to an empty string.
                .AddField("FinCheckRptRowNo", mRecord.FinCheckRptRowNo, Integer.MinValue, mOldRecord.FinCheckRptRowNo)
                .AddField("ContID", IIf(IsNothing(mRecord.ContID), (""), mRecord.ContID), "", mOldRecord.ContID)
                .AddField("ContKey", IIf(IsNothing(mRecord.ContKey), (""), mRecord.ContKey), "", mOldRecord.ContKey)
                .AddField("ContValue", IIf(IsNothing(mRecord.ContValue), (""), mRecord.ContValue), "", mOldRecord.ContValue)
                .AddField("ContDes", IIf(IsNothing(mRecord.ContDes), (""), mRecord.ContDes), "", mOldRecord.ContDes)
                .PKAry = PKAry
                .TableName = TableName
            End With
        End Sub

#Region "Public Properties"
        Public Property FinCheckID() As String
            Get
                Return mRecord.FinCheckID
            End Get
            Set(ByVal Value As String)
                mRecord.FinCheckID = Value
                ' ValueType.Equals compares field by field, so setting a value back to its
                ' snapshot value clears IsDirty again. Nothing and an empty string count as
                ' different values.
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'FinCheckID As String

        Public Property FootTypeID() As String
            Get
                Return mRecord.FootTypeID
            End Get
            Set(ByVal Value As String)
                mRecord.FootTypeID = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'FootTypeID As String

        Public Property FinCheckRptRowNo() As Integer
            Get
                Return mRecord.FinCheckRptRowNo
            End Get
            Set(ByVal Value As Integer)
                mRecord.FinCheckRptRowNo = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'FinCheckRptRowNo As Integer

        Public Property ContID() As String
            Get
                Return mRecord.ContID
            End Get
            Set(ByVal Value As String)
                mRecord.ContID = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'ContID As String

        Public Property ContKey() As String
            Get
                Return mRecord.ContKey
            End Get
            Set(ByVal Value As String)
                mRecord.ContKey = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'ContKey As String

        Public Property ContValue() As String
            Get
                Return mRecord.ContValue
            End Get
            Set(ByVal Value As String)
                mRecord.ContValue = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'ContValue As String

        Public Property ContDes() As String
            Get
                Return mRecord.ContDes
            End Get
            Set(ByVal Value As String)
                mRecord.ContDes = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'ContDes As String

#End Region
    End Class
