' Holds one row of the Fi_Fo_Cont table, identified by FootID, FootTypeID, FootRptRowNo and
' ContID, for the DBOperBase save machinery. Two copies of a value structure back it: the live
' record behind the properties and a baseline copied by Backup. Each setter sets IsDirty to
' whether the live copy differs from the baseline. InitSave turns both copies into a field
' collection with the key list and table name. Restore and Clear reset the pair and the status
' flags.
Imports DB.Base.Data.Svc
Imports DB.Base.Pub.Svc

<System.Runtime.Serialization.DataContract(Name:="EnFiFoCont", [Namespace]:="http://ns.example/DB.HIS.CLN.ENT")> _
    Public Class EnFiFoCont
        Inherits DBOperBase

<System.Runtime.Serialization.DataContract(Name:="typFiFoCont", [Namespace]:="http://ns.example/DB.HIS.CLN.ENT")> _
        Public Structure typFiFoCont
            <System.Runtime.Serialization.DataMember()> _
            Public FootID As String                     '结帐编码
            <System.Runtime.Serialization.DataMember()> _
            Public FootTypeID As String                 '结帐类型编码
            <System.Runtime.Serialization.DataMember()> _
            Public FootRptRowNo As Integer              '行序号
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
        Private mRecord As typFiFoCont
        <System.Runtime.Serialization.DataMember()> _
        Private mOldRecord As typFiFoCont
        Public Sub New()
            TableName = "Fi_Fo_Cont" 'Set Table's Name
            ' Four key columns in slots 0 to 3. InitSave copies this array into the field
            ' collection, so the order defined here is the key order it receives.
            ReDim PKAry(3)
            PKAry(0) = "FootID"
            PKAry(1) = "FootTypeID"
            PKAry(2) = "FootRptRowNo"
            PKAry(3) = "ContID"                                '主关健字
        End Sub

        Public Overrides Sub Backup()
            ' Take this snapshot right after loading. Before it, the baseline is all defaults, and
            ' every assigned property marks the object dirty.
            mOldRecord = mRecord
        End Sub

        Public Overrides Sub Restore()
            mRecord = mOldRecord
            ' Live values match the baseline after the copy, so IsDirty is set false directly
            ' instead of being recomputed.
            IsDirty = False
        End Sub

        Public Overrides Sub Clear()
            ' The default structure has every string Nothing and FootRptRowNo 0. Assigning it to
            ' both copies leaves them equal before ResetStatus runs.
            Dim temEmp As typFiFoCont = Nothing
            mRecord = temEmp
            mOldRecord = temEmp
            ResetStatus() 'Call this Func After Clear() to Reset Status Flag
        End Sub

        Protected Overrides Sub InitSave()
            FieldsObj = New TBFieldCollection
            With FieldsObj
                ' Nothing becomes an empty string in the current value only. The old value is
                ' passed as stored, so a Nothing baseline stays Nothing.
                .AddField("FootID", IIf(IsNothing(mRecord.FootID), (""), mRecord.FootID), "", mOldRecord.FootID)
                .AddField("FootTypeID", IIf(IsNothing(mRecord.FootTypeID), (""), mRecord.FootTypeID), "", mOldRecord.FootTypeID)
                ' No Nothing check for the integer. It passes Integer.MinValue where string
                ' columns pass an empty string.
                .AddField("FootRptRowNo", mRecord.FootRptRowNo, Integer.MinValue, mOldRecord.FootRptRowNo)
                .AddField("ContID", IIf(IsNothing(mRecord.ContID), (""), mRecord.ContID), "", mOldRecord.ContID)
                .AddField("ContKey", IIf(IsNothing(mRecord.ContKey), (""), mRecord.ContKey), "", mOldRecord.ContKey)
                .AddField("ContValue", IIf(IsNothing(mRecord.ContValue), (""), mRecord.ContValue), "", mOldRecord.ContValue)
                .AddField("ContDes", IIf(IsNothing(mRecord.ContDes), (""), mRecord.ContDes), "", mOldRecord.ContDes)
                .PKAry = PKAry
                .TableName = TableName
            End With
        End Sub

#Region "Public Properties"
        Public Property FootID() As String
            Get
                Return mRecord.FootID
            End Get
            Set(ByVal Value As String)
                mRecord.FootID = Value
                ' Field-by-field structure equality makes the flag track real difference: writing
                ' back the original value clears it. Nothing versus an empty string still counts
                ' as a change.
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'FootID As String

        Public Property FootTypeID() As String
            Get
                Return mRecord.FootTypeID
            End Get
            Set(ByVal Value As String)
                mRecord.FootTypeID = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'FootTypeID As String

        Public Property FootRptRowNo() As Integer
            Get
                Return mRecord.FootRptRowNo
            End Get
            Set(ByVal Value As Integer)
                mRecord.FootRptRowNo = Value
                IsDirty = Not mOldRecord.Equals(mRecord)
            End Set
        End Property 'FootRptRowNo As Integer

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
