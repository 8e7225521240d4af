' Maps one row of table Pai_Rel_Tran_Inv, which links an invoice type, a transaction and an
' invoice. It keeps the same Backup, Restore and per-setter dirty tracking as the other entities.
' The transaction column has no fixed name: FieldName supplies it, and IsColumnName checks it
' before QueryData or InitSave put it into SQL. QueryData selects that column under the alias
' TranID so the TranID property gets filled. InitSave leaves InvRel out for four invoice types.
' FieldName must be set before a query or save.
Imports System.Runtime.Serialization
Imports System.Text.RegularExpressions
Imports DB.Base.Data.Svc

<DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="EnPaRelTranInv")>
Public Class EnPaRelTranInv
    Inherits DBOperBase

    <DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT", Name:="typPaiRelTranInv")>
    Structure typPaiRelTranInv
        <DataMember()> Public InvTypeID As String '票据类型。类型 ID。描述收据所属类型。由代码 10007 表示
        <DataMember()> Public TranID As String '交易 ID。
        <DataMember()> Public InvID As String '票据 ID。
        <DataMember()> Public InvRel As Integer '票据交易关系。
    End Structure

    <DataMember()> Private mRecord As typPaiRelTranInv
    <DataMember()> Private mOldRecord As typPaiRelTranInv
    ''' <summary>
    ''' This field is kept outside the record structure, so setting it never affects IsDirty.
    ''' </summary>
    <DataMember()> Private mFieldName As String
    Public Sub New()
        TableName = "Pai_Rel_Tran_Inv"
        ' Three key columns are declared, but QueryData filters only on PKAry(0) and InvID.
        ReDim PKAry(2)
        PKAry(0) = "InvTypeID"
        PKAry(1) = "TranID"
        PKAry(2) = "InvID"
        ReDim SelFieldAry(2)
        SelFieldAry(0) = "InvTypeID"
        SelFieldAry(1) = "TranID"
        SelFieldAry(2) = "InvID"
    End Sub
    '备份数据
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub
    '恢复数据
    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub
    '检查输入有效性
    Public Overrides Function Validate() As Boolean
        Return True
    End Function
    '清空数据
    Public Overrides Sub Clear()
        mRecord = New typPaiRelTranInv
        mOldRecord = New typPaiRelTranInv()
        ResetStatus()
    End Sub
    '根据主键，查询一条数据
    Public Overrides Function QueryData() As Boolean
        Dim strSql As String
        Dim RsTemp As New DB.Base.Data.Svc.DataResultSet

        ' A bad name makes the query return False with a message, whereas InitSave throws for the
        ' same case.
        If Not IsColumnName(Me.FieldName) Then
            ErrDes = "字段名无效"
            Return False
        End If

        ' Example: with FieldName X_ID, the query selects Pai_Rel_Tran_Inv.*,Pai_Rel_Tran_Inv.X_ID
        ' TranID. Because TranID is not filtered, several matching transactions give a row count
        ' above 1, and the query returns False.
        strSql = "Select " + TableName + ".*," + TableName + "." + Me.FieldName + " TranID From " + TableName + " Where " _
                + PKAry(0) + "='" + Replace(InvTypeID, "'", "''") + "' and InvID='" + Replace(InvID, "'", "''") + "'"

        If IsSvcEntry Then
            SyncDataBeforeQuery()
        End If

        If DataObj.GetRs(strSql, RsTemp) = True Then
            If RsTemp.RowCount = 1 Then
                If RsTemp.FillObject(Me) Then
                    Return True
                Else
                    ErrDes = RsTemp.ErrDes
                    Return False
                End If
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function
    '计算字段默认值
    Protected Overrides Sub InitSave()
        ' InitSave returns nothing, so an exception is the only way to stop a save with an
        ' unusable column name.
        If Not IsColumnName(Me.FieldName) Then
            Throw New InvalidOperationException("字段名无效")
        End If

        FieldsObj = New TBFieldCollection

        With FieldsObj

            .AddField("InvTypeID", IIf(IsNothing(mRecord.InvTypeID), "", mRecord.InvTypeID), "", mOldRecord.InvTypeID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            ' The current TranID value is written under whichever column FieldName names.
            .AddField(Me.FieldName, IIf(IsNothing(mRecord.TranID), "", mRecord.TranID), "", mOldRecord.TranID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            .AddField("InvID", IIf(IsNothing(mRecord.InvID), "", mRecord.InvID), "", mOldRecord.InvID, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            ' And, unlike AndAlso, evaluates all four comparisons. InvRel is saved only when
            ' InvTypeID differs from every one of them; otherwise that column is left out of the
            ' field list.
            If InvTypeID <> PaPubType.GetInvTypeID(PaPubType.EnumInvType.PaoVisit) _
                And InvTypeID <> PaPubType.GetInvTypeID(PaPubType.EnumInvType.PaoRek) _
                And InvTypeID <> PaPubType.GetInvTypeID(PaPubType.EnumInvType.PaoPay) _
                And InvTypeID <> PaPubType.GetInvTypeID(PaPubType.EnumInvType.PaoRekPayType) _
                Then
                .AddField("InvRel", mRecord.InvRel, Integer.MinValue, mOldRecord.InvRel, FieldDefaultConversion.None, SelectStyle.Normal, Nothing)
            End If
            .PKAry = PKAry
            .TableName = Me.TableName

        End With

    End Sub

    '保存前数据同步处理
    Public Overrides Sub SyncDataBeforeSave()
    End Sub
    '数据保存。建议不重载本方法，需要时在SyncDataBeforeSave中重载实现
    Public Overrides Function Save() As Boolean
        If IsSvcEntry Then
            SyncDataBeforeSave()

            If Not Validate() Then
                Return False
            End If
        End If


        Return MyBase.Save()
    End Function
    '票据类型。类型 ID。描述收据所属类型。由代码 10007 表示
    Public Property InvTypeID() As String
        Get
            Return mRecord.InvTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.InvTypeID = Value
            '为了提高效率，先做简单判断  建议不要远程调用，必要时客户端判断后调用服务端数据同步函数
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '交易 ID。
    Public Property TranID() As String
        Get
            Return mRecord.TranID
        End Get
        Set(ByVal Value As String)
            mRecord.TranID = Value
            '为了提高效率，先做简单判断  建议不要远程调用，必要时客户端判断后调用服务端数据同步函数
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '票据 ID。
    Public Property InvID() As String
        Get
            Return mRecord.InvID
        End Get
        Set(ByVal Value As String)
            mRecord.InvID = Value
            '为了提高效率，先做简单判断  建议不要远程调用，必要时客户端判断后调用服务端数据同步函数
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    '票据交易关系。
    Public Property InvRel() As Integer
        Get
            Return mRecord.InvRel
        End Get
        Set(ByVal Value As Integer)
            mRecord.InvRel = Value
            '为了提高效率，先做简单判断  建议不要远程调用，必要时客户端判断后调用服务端数据同步函数
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property
    ''' <summary>
    ''' The setter does no checking; the name is validated each time it is used.
    ''' </summary>
    Public Property FieldName() As String
        Get
            Return mFieldName
        End Get
        Set(ByVal Value As String)
            mFieldName = Value
        End Set
    End Property
    '字段名只允许由字母、数字和下划线组成
    Private Shared Function IsColumnName(ByVal Name As String) As Boolean
        ' \z anchors at the true end, so a trailing newline fails, unlike with $. For example,
        ' Tran_ID passes, while a.b or x y fail.
        Return Not String.IsNullOrEmpty(Name) AndAlso Regex.IsMatch(Name, "^\w+\z")
    End Function
End Class
