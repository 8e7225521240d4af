' Maps one department's share of an apportionment to a row of Pao_Apportion_Item or
' Pai_Apportion_Item, keyed by ApportID plus SectID. It follows the same pattern as EnPaApportion:
' mRecord holds the values, Backup snapshots them into mOldRecord, the setters derive IsDirty by
' comparing the two, and InitSave passes both to the base save.
Imports DB.Base.Data.Svc
Imports DB.Base.AppGlobal.Svc
Imports DB.HIS.AppGlobal.Svc
Imports DB.Base.Pub.Svc
Imports System.Runtime.Serialization

<DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT")> _
Public Class EnPaApportionItem
    Inherits DBOperBase
    <DataContract(Namespace:="http://jalvaria.net/DB.HIS.CLN.ENT")> _
    Public Structure typPaoApportionItem
        <DataMember()> Public ApportID As String       '分摊ID
        <DataMember()> Public SectID As String          ' 科室ID
        <DataMember()> Public SectName As String        '科室名称
        <DataMember()> Public ApportAmount As System.Decimal       '金额
    End Structure
    <DataMember()> Dim mRecord As New typPaoApportionItem
    <DataMember()> Dim mOldRecord As New typPaoApportionItem

    ''' <summary>
    ''' Two-column key, so the lookup and the save both need ApportID and SectID, and one
    ''' apportionment can hold at most one row per department.
    ''' </summary>
    Sub New()
        MyBase.New()
        ReDim PKAry(1)
        PKAry(0) = "ApportID"
        PKAry(1) = "SectID"
        ReDim SelFieldAry(1)
        SelFieldAry(0) = "ApportID"
        SelFieldAry(1) = "SectID"
    End Sub
    ''' <summary>
    ''' Only the Pao clinic type maps to Pao_Apportion_Item; any other value gives the Pai table.
    ''' </summary>
    Sub New(ByVal EnumClinicType As PaPubType.EnumClinicType)
        MyClass.New()
        If EnumClinicType = PaPubType.EnumClinicType.Pao Then
            TableName = "Pao_Apportion_Item"
        Else : TableName = "Pai_Apportion_Item"
        End If
    End Sub

    ''' <summary>
    ''' Copies the structure by value, giving a snapshot that later setter calls do not change.
    ''' </summary>
    Public Overrides Sub Backup()
        mOldRecord = mRecord
    End Sub

    Public Overrides Sub Restore()
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Resets both records to the structure default, with strings set to Nothing and ApportAmount
    ''' set to zero.
    ''' </summary>
    Public Overrides Sub Clear()
        Dim NullRecord As typPaoApportionItem
        Me.mRecord = NullRecord
        Me.mOldRecord = NullRecord
        ResetStatus()
    End Sub

    ''' <summary>
    ''' Both key properties must be set before calling. True needs exactly one matching row and a
    ''' successful FillObject; any other row count returns False.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        Dim RsObj As DataResultSet = New DataResultSet
        Dim SQLStr As String

        If Me.IsSvcEntry Then
            Me.SyncDataBeforeQuery()
        End If

        ' For ApportID A1 and SectID S2 this yields Where ApportID='A1' and SectID='S2', with any
        ' single quote in either value doubled.
        SQLStr = "Select * From " & Me.TableName & " Where " & Me.PKAry(0) & "='" & Replace(Me.ApportID, "'", "''") & "' and " & Me.PKAry(1) & "='" & Replace(Me.SectID, "'", "''") & "'"
        If DataObj.GetRs(SQLStr, RsObj) = False Then
            Return False
        Else
            If RsObj.RowCount = 1 Then
                If RsObj.FillObject(Me) = True Then
                    Return True
                Else
                    ErrDes = RsObj.ErrDes
                    Return False
                End If
            Else
                Return False
            End If
        End If
    End Function

    ''' <summary>
    ''' SectName and the key columns are sent as empty strings when they are Nothing. The amount's
    ''' third argument is Decimal.MinValue rather than an empty string.
    ''' </summary>
    Protected Overrides Sub InitSave()
        FieldsObj = New TBFieldCollection
        With FieldsObj
            .AddField("ApportID", IIf(IsNothing(Me.mRecord.ApportID), "", Me.mRecord.ApportID), "", _
                Me.mOldRecord.ApportID, FieldDefaultConversion.DoNothing, SelectStyle.OnlySave)  '分摊ID

            .AddField("SectID", IIf(IsNothing(Me.mRecord.SectID), "", Me.mRecord.SectID), "", _
                Me.mOldRecord.SectID, FieldDefaultConversion.DoNothing, SelectStyle.OnlySave)  '科室ID

            .AddField("SectName", IIf(IsNothing(Me.mRecord.SectName), "", Me.mRecord.SectName), "", _
                Me.mOldRecord.SectName, FieldDefaultConversion.DoNothing, SelectStyle.OnlySave)  '科室名称

            .AddField("ApportAmount", Me.mRecord.ApportAmount, Decimal.MinValue, _
                Me.mOldRecord.ApportAmount, FieldDefaultConversion.DoNothing, SelectStyle.OnlySave)  '金额
            .PKAry = Me.PKAry
            .TableName = Me.TableName
        End With
    End Sub

    Public Overrides Sub SyncDataBeforeSave()
    End Sub

    ''' <summary>
    ''' Validate returns True and SyncDataBeforeSave is empty, so the result comes from the base
    ''' Save.
    ''' </summary>
    Public Overrides Function Save() As Boolean

        If Me.IsSvcEntry Then
            Me.SyncDataBeforeSave()
            If Me.Validate = False Then Return False
        End If

        Return MyBase.Save()
    End Function

    ''' <summary>
    ''' Changing a key column through its setter marks the record dirty against the snapshot, just
    ''' as any other field does.
    ''' </summary>
    Public Property ApportID() As String
        '分摊ID
        Get
            ApportID = Me.mRecord.ApportID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.ApportID = Value
            Me.IsDirty = Not (Me.mOldRecord.Equals(Me.mRecord))
        End Set
    End Property


    Public Property SectID() As String
        '科室ID
        Get
            SectID = Me.mRecord.SectID
        End Get
        Set(ByVal Value As String)
            Me.mRecord.SectID = Value
            Me.IsDirty = Not (Me.mOldRecord.Equals(Me.mRecord))
        End Set
    End Property

    Public Property SectName() As String
        '科室名称
        Get
            SectName = Me.mRecord.SectName
        End Get
        Set(ByVal Value As String)
            Me.mRecord.SectName = Value
            Me.IsDirty = Not (Me.mOldRecord.Equals(Me.mRecord))
        End Set
    End Property

    Public Property ApportAmount() As System.Decimal
        '金额
        Get
            ApportAmount = Me.mRecord.ApportAmount
        End Get
        Set(ByVal Value As System.Decimal)
            Me.mRecord.ApportAmount = Value
            Me.IsDirty = Not (Me.mOldRecord.Equals(Me.mRecord))
        End Set
    End Property
End Class
