' Represents one outpatient visit of a patient as a serializable data object and fills it from the
' database. It extends EqPatiInfoBase with visit, registration, billing, bed and diagnosis fields,
' each kept in a private DataMember field behind a plain property. The query methods build SQL,
' call Clear, then hand a single-row result to FillObject. QueryDataBySerialNo then calls
' SetPatiDiag to append the extra diagnosis names. PatiNote is the one property that is not a
' plain wrapper: its setter spreads a comma-separated string over inherited patient properties,
' and its getter rebuilds such a string from them.
Imports DB.Base.Pub
Imports System.Runtime.Serialization

''' <summary>
''' Because the contract is placed on the private fields rather than the properties, the serializer
''' reads and writes the fields directly. None of the property setters, including the parsing in
''' PatiNote, runs when an instance is deserialized.
''' </summary>
<DataContract(Namespace:="http://clinic.example/DB.HIS.CLN.ENT", Name:="EqPaoPaInfo")> _
Public Class EqPaoPaInfo
    Inherits EqPatiInfoBase
#Region "为了解决rak不能继承父类的序列化，只能重新定义所有属性了"
    '需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mSerialNo As String = ""
    '需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mSortNum = 0
    '需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mPatiNote As String = ""
    '需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mRegistID As String = ""
    '需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mPriceTypeID As String = ""
    '需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mPriceTypeName As String = ""

    <DataMember()> Private mDate_Input As String = ""
    '需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mVisitDate1 As String = ""
    '需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mVisitDate2 As String = ""
    '需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mRegistTypeID As String = ""

    <DataMember()> Private mOrgID_Diag As String = ""

    <DataMember()> Private mOrgName_Diag As String = ""

    <DataMember()> Private mEmpID_Diag As String = ""

    <DataMember()> Private mEmpName_Diag As String = ""

    <DataMember()> Private mEmpID_Canc As String = ""

    <DataMember()> Private mEmpName_Canc As String = ""

    <DataMember()> Private mDate_Canc As String = ""

    <DataMember()> Private mEmpID_Input As String = ""

    <DataMember()> Private mEmpName_Input As String = ""
    '需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mOutStatusID As String = ""
    '需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mPrintTimes = 0
    '需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mOrgFullPathID_Diag As String = ""
    ''需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mDateTypeID As String = ""
    ''需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mDateTypeName As String = ""
    ''需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mRsrcTypeCate = 0
    ''需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mValidDate1 As String = ""
    ''需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mValidDate2 As String = ""
    ''需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mDiagID_Visit As String = ""
    ''需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mDiagName_Visit As String = ""
    ''需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mVisitUseMode = 0
    ''需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mVisitType = 0
    ''需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mEmBedID As String = ""
    ''需要串行化的属性全部用@@修饰为成员
    <DataMember()> Private mBedName As String = ""

    <DataMember()> Private mDate_Admit As String = ""

    ''' <summary>
    ''' Amounts are held as Decimal and reset to 0 by Clear, so a visit without deposit or fee data
    ''' reads as zero rather than Nothing.
    ''' </summary>
    <DataMember()> Private mSum_Deposit As Decimal = 0
    <DataMember()> Private mSum_Fee As Decimal = 0

    <DataMember()> Private mDiseaseID_Visit As String = ""
    <DataMember()> Private mDiseaseName_Visit As String = ""
    ''' <summary>
    ''' Starts as Nothing. SetPatiDiag creates the list on first use, and Clear empties it in place
    ''' without replacing it.
    ''' </summary>
    <DataMember()> Private mDiag_Other As List(Of String)

    <DataMember()> Private mPayTypeCateID As String = "" '--查询挂起单时所用的结算方式（与费用患者的PayTypeCateName 意义不同，它是自己定义的一个类型,且仅停新增，暂存两地方用）

#End Region

#Region "属性"
    '需要串行化的属性全部用@@修饰为成员
    Public Property SerialNo() As String
        Set(ByVal Value As String)
            Me.mSerialNo = Value
        End Set
        Get
            Return Me.mSerialNo
        End Get
    End Property
    '需要串行化的属性全部用@@修饰为成员
    Public Property SortNum() As Integer
        Set(ByVal Value As Integer)
            Me.mSortNum = Value
        End Set
        Get
            Return Me.mSortNum
        End Get
    End Property
    '加一个患者基本信息串 ，用逗号分隔姓名，ID号什么的，给对象实例赋值，也给属性赋值成根据里面的值
    Public Property PatiNote As String
        Set(ByVal Value As String)
            ' Full-width commas are turned into ASCII commas first, so both separators split the
            ' same way. The parts then map by position: 0 name, 1 sex, 2 birth date or age, 3
            ' EntName, 4 IDCard, 5 FLTeleNum. For example, "A,1,35" sets PatiName "A", SexID "1"
            ' and Age 35, and leaves EntName, IDCard and FLTeleNum untouched.
            Value = Value.Replace("，", ",")
            Dim ls = Split(Value, ",")
            ' Each position is read only when UBoundAry of the parts reaches its index. A shorter
            ' string therefore skips the later assignments instead of reading past the end of the
            ' array.
            If UBoundAry(ls) >= 0 Then
                If ls.GetValue(0) Is Nothing Then Me.PatiName = "" Else Me.PatiName = ls.GetValue(0)
            End If
            '分别是硬编码了，默认逗号分割的各部分是对应那些属性的，顺序写的文字
            '某一些不想要加入的属性，没有必要使用逗号分隔的strPatiNote 去解析 

            If UBoundAry(ls) >= 1 Then
                If ls.GetValue(1) Is Nothing Then
                    Me.SexID = "0"
                Else
                    Try
                        ' A part whose first character classifies as a letter is taken as a sex
                        ' name (for example "M"); anything else is taken as a sex code (for
                        ' example "1"). An exception in either branch is swallowed, so a bad sex
                        ' part does not stop the parts after it from being applied.
                        If StrFirstChrType(ls.GetValue(1)) = EnumCharType.CharLetter Then
                            Me.SexName = ls.GetValue(1).ToString
                        Else
                            Me.SexID = ls.GetValue(1).ToString
                        End If
                    Catch
                    End Try
                End If
            End If
            If UBoundAry(ls) >= 2 Then
                If ls.GetValue(2) Is Nothing Then
                    Me.Age = 0
                Else
                    ' When IsDate accepts the third part, it is stored as BirthDate and Age is not
                    ' assigned here. Otherwise the raw text is handed to Age, so "1990-01-01" goes
                    ' to BirthDate while "35" goes to Age.
                    If IsDate(ls.GetValue(2)) Then
                        Me.BirthDate = ls.GetValue(2)
                    Else
                        Me.Age = ls.GetValue(2)
                    End If
                End If
                '会根据IsDate 那个属性进行判断 可能不是月龄，那么算不出生日期，就给年龄
            End If
            ' Parts 3 to 5 are copied as plain text with no conversion. Any part after index 5 is
            ' ignored.
            If UBoundAry(ls) >= 3 Then
                If ls.GetValue(3) Is Nothing Then Me.EntName = "" Else Me.EntName = ls.GetValue(3)
            End If
            If UBoundAry(ls) >= 4 Then
                If ls.GetValue(4) Is Nothing Then Me.IDCard = "" Else Me.IDCard = ls.GetValue(4)
            End If
            If UBoundAry(ls) >= 5 Then
                If ls.GetValue(5) Is Nothing Then Me.FLTeleNum = "" Else Me.FLTeleNum = ls.GetValue(5)
            End If
        End Set
        Get
            ' The getter never reads the stored field. It overwrites mPatiNote from the current
            ' properties on every read, so the field only changes through this getter or Clear.
            ' The output uses SexName and Age even when the setter filled SexID or BirthDate, so a
            ' string set in may not come back unchanged.
            Me.mPatiNote = Me.PatiName + "," + Me.SexName + _
            "," + Me.Age + "," + Me.EntName + _
            "," + Me.IDCard + "," + Me.FLTeleNum
            Return Me.mPatiNote
        End Get
    End Property

    Public Property RegistID() As String
        Set(ByVal Value As String)
            Me.mRegistID = Value
        End Set
        Get
            Return Me.mRegistID
        End Get
    End Property

    Public Property Date_Input() As String
        Set(ByVal Value As String)
            Me.mDate_Input = Value
        End Set
        Get
            Return Me.mDate_Input
        End Get
    End Property
    '需要串行化的属性全部用@@修饰为成员
    Public Property VisitDate1() As String
        Set(ByVal Value As String)
            Me.mVisitDate1 = Value
        End Set
        Get
            Return Me.mVisitDate1
        End Get
    End Property
    '需要串行化的属性全部用@@修饰为成员
    Public Property VisitDate2() As String
        Set(ByVal Value As String)
            Me.mVisitDate2 = Value
        End Set
        Get
            Return Me.mVisitDate2
        End Get
    End Property
    '需要串行化的属性全部用@@修饰为成员
    Public Property RegistTypeID() As String
        Set(ByVal Value As String)
            Me.mRegistTypeID = Value
        End Set
        Get
            Return Me.mRegistTypeID
        End Get
    End Property

    Public Property OrgID_Diag() As String
        Set(ByVal Value As String)
            Me.mOrgID_Diag = Value
        End Set
        Get
            Return Me.mOrgID_Diag
        End Get
    End Property

    Public Property OrgName_Diag() As String
        Set(ByVal Value As String)
            Me.mOrgName_Diag = Value
        End Set
        Get
            Return Me.mOrgName_Diag
        End Get
    End Property

    Public Property EmpID_Diag() As String
        Set(ByVal Value As String)
            Me.mEmpID_Diag = Value
        End Set
        Get
            Return Me.mEmpID_Diag
        End Get
    End Property

    Public Property EmpName_Diag() As String
        Set(ByVal Value As String)
            Me.mEmpName_Diag = Value
        End Set
        Get
            Return Me.mEmpName_Diag
        End Get
    End Property

    Public Property EmpID_Canc() As String
        Set(ByVal Value As String)
            Me.mEmpID_Canc = Value
        End Set
        Get
            Return Me.mEmpID_Canc
        End Get
    End Property

    Public Property EmpName_Canc() As String
        Set(ByVal Value As String)
            Me.mEmpName_Canc = Value
        End Set
        Get
            Return Me.mEmpName_Canc
        End Get
    End Property

    Public Property Date_Canc() As String
        Set(ByVal Value As String)
            Me.mDate_Canc = Value
        End Set
        Get
            Return Me.mDate_Canc
        End Get
    End Property

    Public Property EmpID_Input() As String
        Set(ByVal Value As String)
            Me.mEmpID_Input = Value
        End Set
        Get
            Return Me.mEmpID_Input
        End Get
    End Property

    Public Property EmpName_Input() As String
        Set(ByVal Value As String)
            Me.mEmpName_Input = Value
        End Set
        Get
            Return Me.mEmpName_Input
        End Get
    End Property

    Public Property OutStatusID() As String
        Set(ByVal Value As String)
            Me.mOutStatusID = Value
        End Set
        Get
            Return Me.mOutStatusID
        End Get
    End Property

    Public Property PrintTimes() As Integer
        Set(ByVal Value As Integer)
            Me.mPrintTimes = Value
        End Set
        Get
            Return Me.mPrintTimes
        End Get
    End Property

    Public Property OrgFullPathID_Diag() As String
        Set(ByVal value As String)
            Me.mOrgFullPathID_Diag = value
        End Set
        Get
            Return Me.mOrgFullPathID_Diag
        End Get
    End Property

    Public Property DateTypeID() As String
        Set(ByVal Value As String)
            Me.mDateTypeID = Value
        End Set
        Get
            Return Me.mDateTypeID
        End Get
    End Property

    Public Property DateTypeName() As String
        Set(ByVal Value As String)
            Me.mDateTypeName = Value
        End Set
        Get
            Return Me.mDateTypeName
        End Get
    End Property

    Public Property RsrcTypeCate() As Integer
        Set(ByVal Value As Integer)
            Me.mRsrcTypeCate = Value
        End Set
        Get
            Return Me.mRsrcTypeCate
        End Get
    End Property

    Public Property ValidDate1() As String
        Set(ByVal Value As String)
            Me.mValidDate1 = Value
        End Set
        Get
            Return Me.mValidDate1
        End Get
    End Property

    Public Property ValidDate2() As String
        Set(ByVal Value As String)
            Me.mValidDate2 = Value
        End Set
        Get
            Return Me.mValidDate2
        End Get
    End Property

    Public Property DiagID_Visit() As String
        Set(ByVal Value As String)
            Me.mDiagID_Visit = Value
        End Set
        Get
            Return Me.mDiagID_Visit
        End Get
    End Property

    Public Property DiagName_Visit() As String
        Set(ByVal Value As String)
            Me.mDiagName_Visit = Value
        End Set
        Get
            Return Me.mDiagName_Visit
        End Get
    End Property

    Public Property VisitUseMode() As Integer
        Set(ByVal Value As Integer)
            Me.mVisitUseMode = Value
        End Set
        Get
            Return Me.mVisitUseMode
        End Get
    End Property

    Public Property VisitType() As Integer
        Set(ByVal Value As Integer)
            Me.mVisitType = Value
        End Set
        Get
            Return Me.mVisitType
        End Get
    End Property

    Public Property EmBedID() As String
        Set(ByVal Value As String)
            Me.mEmBedID = Value
        End Set
        Get
            Return Me.mEmBedID
        End Get
    End Property

    Public Property BedName() As String
        Set(ByVal Value As String)
            Me.mBedName = Value
        End Set
        Get
            Return Me.mBedName
        End Get
    End Property

    Public Property Date_Admit() As String
        Set(ByVal Value As String)
            Me.mDate_Admit = Value
        End Set
        Get
            Return Me.mDate_Admit
        End Get
    End Property

    Public Property Sum_Deposit() As Decimal
        Set(ByVal Value As Decimal)
            Me.mSum_Deposit = Value
        End Set
        Get
            Return Me.mSum_Deposit
        End Get
    End Property

    Public Property Sum_Fee() As Decimal
        Set(ByVal Value As Decimal)
            Me.mSum_Fee = Value
        End Set
        Get
            Return Me.mSum_Fee
        End Get
    End Property

    Public Property PriceTypeID() As String
        Set(ByVal value As String)
            Me.mPriceTypeID = value
        End Set
        Get
            Return Me.mPriceTypeID
        End Get
    End Property

    Public Property PriceTypeName() As String
        Set(ByVal value As String)
            Me.mPriceTypeName = value

        End Set
        Get
            Return Me.mPriceTypeName
        End Get
    End Property

    Public Property DiseaseID_Visit() As String
        Set(ByVal value As String)
            Me.mDiseaseID_Visit = value
        End Set
        Get
            Return Me.mDiseaseID_Visit
        End Get
    End Property

    Public Property DiseaseName_Visit() As String
        Set(ByVal value As String)
            Me.mDiseaseName_Visit = value
        End Set
        Get
            Return Me.mDiseaseName_Visit
        End Get
    End Property

    Public ReadOnly Property PayTypeCateName() As String ', --查询挂起单时所用的结算方式（与费用患者的PayTypeCateName 意义不同，它是自己定义的一个类型
        Get
            ' "00" and "01" each map to their own label. Every other code, including the empty
            ' string left by Clear, falls through to "普通".
            Select Case Me.mPayTypeCateID
                Case "00"
                    '门特
                    Return "门特"
                Case "01"
                    '门普
                    Return "门普"
                Case Else
                    Return "普通"
            End Select
        End Get

    End Property

    Public Property PayTypeCateID() As String ', --查询挂起单时所用的结算方式（与费用患者的PayTypeCateName 意义不同，它是自己定义的一个类型
        Set(ByVal value As String)
            Me.mPayTypeCateID = value
        End Set
        Get
            Return mPayTypeCateID
        End Get

    End Property
    Public Property Diag_Other As List(Of String)
        Set(ByVal value As List(Of String))
            ' The caller's list is stored by reference, not copied. A later Clear therefore
            ' empties that same list object for the caller as well.
            mDiag_Other = value
        End Set
        Get
            Return mDiag_Other
        End Get
    End Property
#End Region

    ''' <summary>
    ''' The base fields are reset first, then this class's fields. The query methods call this
    ''' before querying, so a failed lookup leaves a blank object rather than the previous patient's
    ''' data.
    ''' </summary>
    Public Overrides Sub Clear()
        MyBase.Clear()
        ''需要串行化的属性全部用@@修饰为成员
        Me.mSerialNo = ""
        ''需要串行化的属性全部用@@修饰为成员
        Me.mSortNum = 0
        ''需要串行化的属性全部用@@修饰为成员
        Me.mPatiNote = ""
        ''需要串行化的属性全部用@@修饰为成员
        Me.mRegistID = ""
        ''需要串行化的属性全部用@@修饰为成员
        Me.mPriceTypeID = ""
        ''需要串行化的属性全部用@@修饰为成员
        Me.mPriceTypeName = ""

        Me.mDate_Input = ""
        ''需要串行化的属性全部用@@修饰为成员
        Me.mVisitDate1 = ""
        ''需要串行化的属性全部用@@修饰为成员
        Me.mVisitDate2 = ""
        ''需要串行化的属性全部用@@修饰为成员
        Me.mRegistTypeID = ""

        Me.mOrgID_Diag = ""

        Me.mOrgName_Diag = ""

        Me.mEmpID_Diag = ""

        Me.mEmpName_Diag = ""

        Me.mEmpID_Canc = ""

        Me.mEmpName_Canc = ""

        Me.mDate_Canc = ""

        Me.mEmpID_Input = ""

        Me.mEmpName_Input = ""
        ''需要串行化的属性全部用@@修饰为成员
        Me.mOutStatusID = ""
        ''需要串行化的属性全部用@@修饰为成员
        Me.mPrintTimes = 0
        ''需要串行化的属性全部用@@修饰为成员
        Me.mOrgFullPathID_Diag = ""
        ''''需要串行化的属性全部用@@修饰为成员
        Me.mDateTypeID = ""
        ' ''''需要串行化的属性全部用@@修饰为成员
        Me.mDateTypeName = ""
        ' ''''需要串行化的属性全部用@@修饰为成员
        Me.mRsrcTypeCate = 0
        ' ''''需要串行化的属性全部用@@修饰为成员
        Me.mValidDate1 = ""
        ' ''''需要串行化的属性全部用@@修饰为成员
        Me.mValidDate2 = ""
        ' ''''需要串行化的属性全部用@@修饰为成员
        Me.mDiagID_Visit = ""
        ' ''''需要串行化的属性全部用@@修饰为成员
        Me.mDiagName_Visit = ""
        ' ''''需要串行化的属性全部用@@修饰为成员
        Me.mVisitUseMode = 0
        ' ''''需要串行化的属性全部用@@修饰为成员
        Me.mVisitType = 0
        ' ''''需要串行化的属性全部用@@修饰为成员
        Me.mEmBedID = ""
        Me.mBedName = ""
        Me.mDate_Admit = ""
        Me.mSum_Deposit = 0
        Me.mSum_Fee = 0

        Me.mDiseaseID_Visit = ""
        Me.mDiseaseName_Visit = ""
        Me.mPayTypeCateID = ""
        ' Guarded because the list stays Nothing until SetPatiDiag or the Diag_Other setter
        ' assigns one.
        If Me.mDiag_Other IsNot Nothing Then
            Me.mDiag_Other.Clear()
        End If


    End Sub

    ''' <summary>
    ''' Returns True only when exactly one row is found and FillObject succeeds. No row or several
    ''' rows return False without recording any error text.
    ''' </summary>
    Public Overrides Function QueryDataByOutPatiID(ByVal OutPatiID As String) As Boolean
        Dim rs As New DB.Base.Data.Svc.DataResultSet
        Dim strSQL As String

        ' The hospital org setting is embedded in the SQL, so it is checked first. If it is
        ' missing, the method fails with ErrDes set and the query is never built.
        If Not DB.Base.AppGlobal.Svc.gApp.GetClientAppData(Me.ClientID) _
                 .LocalConfigs.ContainsKey("OrgID_Hosp") Then
            Me.ErrDes = "本地配置OrgID_Hosp不存在"
            Return False
        End If
        ' PA_VISIT is joined only for the configured hospital org. The aliases
        ' PatiPayTypeID_Default and PatiPayTypeName_Default keep the patient's default pay type
        ' apart from any visit-level pay type columns. Single quotes in the ID are doubled before
        ' it is placed in the literal. Because the WHERE clause filters on a PA_VISIT column, a
        ' PA_INFO row with no visit in that org produces no row.
        strSQL = "Select PA_INFO.*,PA_VISIT.*" + _
                ",PA_INFO.PatiPayTypeID PatiPayTypeID_Default" + _
                ",PA_PAYTYPE.PatiPayTypeName PatiPayTypeName_Default" + _
                        ",PA_PAYTYPE.PayFaceTypeID From PA_INFO" + _
            " LEFT JOIN PA_VISIT on PA_INFO.PatiID=PA_VISIT.PatiID" + _
            " AND PA_VISIT.OrgID_Hosp='" + _
            DB.Base.AppGlobal.Svc.gApp.GetClientAppData(Me.ClientID) _
                .LocalConfigs("OrgID_Hosp").CfgValue + "'" + _
            " LEFT JOIN PA_PAYTYPE ON PA_PAYTYPE.PatiPayTypeID=PA_INFO.PatiPayTypeID" + _
            " Where PA_VISIT.OutPatiID='" + Replace(OutPatiID, "'", "''") + "'"
        Me.Clear()

        If DataObj.GetRs(strSQL, rs) = True Then
            If rs.RowCount = 1 Then
                If rs.FillObject(Me) = True Then
                    Return True
                Else
                    ' A fill failure reports the result set's own ErrDes through ModPub.SetErr
                    ' rather than through this object's ErrDes.
                    DB.Base.Data.Svc.ModPub.SetErr(rs.ErrDes)
                    Return False
                End If
            Else
                Return False
            End If

        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Loads one visit by its serial number, then appends the secondary diagnoses. On failure it
    ''' returns False the same way QueryDataByOutPatiID does.
    ''' </summary>
    Public Overrides Function QueryDataBySerialNo(ByVal SerialNo As String) As Boolean
        Dim str As String
        Dim rs As New DB.Base.Data.Svc.DataResultSet
        If Not DB.Base.AppGlobal.Svc.gApp.GetClientAppData(Me.ClientID) _
                 .LocalConfigs.ContainsKey("OrgID_Hosp") Then
            Me.ErrDes = "本地配置OrgID_Hosp不存在"
            Return False
        End If
        ' Starts from PAO_VISIT so the visit row drives the result. PA_PAYTYPE is joined twice:
        ' once for the patient default (the _Default aliases) and once as VisitPayType for the
        ' visit (the _Visit aliases). PA_PRICETYPE supplies PriceTypeName. One Pao_Diag row with
        ' type '0100' and role '00' supplies DiagID_Visit and DiagName_Visit.
        str = "Select PA_INFO.*,PA_VISIT.*,PAO_VISIT.*" + _
                ",PA_INFO.PatiPayTypeID PatiPayTypeID_Default" + _
                ",PA_PRICETYPE.PriceTypeName,PAO_VISIT.PatiPayTypeID PatiPayTypeID_Visit" + _
                ",PA_PAYTYPE.PatiPayTypeName PatiPayTypeName_Default" + _
                ",VisitPayType.PatiPayTypeName PatiPayTypeName_Visit" + _
                ",Diag.DiagID DiagID_Visit,Diag.DiagName DiagName_Visit,VisitPayType.PayFaceTypeID From PAO_VISIT" + _
            " LEFT JOIN PA_INFO ON PA_INFO.PatiID=PAO_VISIT.PatiID" + _
            " LEFT JOIN PA_VISIT ON PA_INFO.PatiID=PA_VISIT.PatiID" + _
            " AND PA_VISIT.OrgID_Hosp='" + _
                    DB.Base.AppGlobal.Svc.gApp.GetClientAppData(Me.ClientID) _
                    .LocalConfigs("OrgID_Hosp").CfgValue + "'" + _
            " LEFT JOIN PA_PAYTYPE ON PA_PAYTYPE.PatiPayTypeID=PA_INFO.PatiPayTypeID" + _
            " LEFT JOIN PA_PAYTYPE VisitPayType ON VisitPayType.PatiPayTypeID=PAO_VISIT.PatiPayTypeID" + _
            " LEFT JOIN PA_PRICETYPE ON PA_PRICETYPE.PriceTypeID=PAO_VISIT.PriceTypeID" + _
            " Left Join Pao_Diag Diag On PAO_VISIT.SerialNo=Diag.SerialNo And Diag.DiagTypeID = '0100' And Diag.DiagRoleID ='00'" + _
            " WHERE PAO_VISIT.SerialNo='" + Replace(SerialNo, "'", "''") + "'"
        Me.Clear()

        If DataObj.GetRs(str, rs) = True Then
            ' When more than one Pao_Diag row matches type '0100' and role '00', the join yields
            ' several rows and this check fails the whole lookup.
            If rs.RowCount = 1 Then
                If rs.FillObject(Me) = True Then
                    ' Runs only after a successful fill. Clear has already emptied Diag_Other, so
                    ' the list holds just this serial number's diagnoses.
                    SetPatiDiag(SerialNo)
                    Return True
                Else
                    DB.Base.Data.Svc.ModPub.SetErr(rs.ErrDes)
                    Return False
                End If
            Else
                Return False
            End If

        Else
            Return False
        End If
    End Function

    Public Overrides Function QueryDataByInPatiID(ByVal OutPatiID As String) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Reads the Pao_Rek row with the given RekID into this object, using the same clear,
    ''' single-row and fill rules as the other lookups. It does not look up diagnoses.
    ''' </summary>
    Public Overrides Function QueryDataByOutRekID(ByVal RekID As String) As Boolean
        Dim rs As New DB.Base.Data.Svc.DataResultSet

        Dim strSQL As String = "Select * From Pao_Rek WHERE Pao_Rek.RekID='" & Replace(RekID, "'", "''") & "'"
        Me.Clear()
        If DataObj.GetRs(strSQL, rs) = True Then
            If rs.RowCount = 1 Then
                If rs.FillObject(Me) = True Then
                    Return True
                Else
                    DB.Base.Data.Svc.ModPub.SetErr(rs.ErrDes)
                    Return False
                End If
            Else
                Return False
            End If

        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Adds no checks of its own and returns whatever the base validation decides.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        Return MyBase.Validate()
    End Function

    ''' <summary>
    ''' Collects the names of the '0100' diagnoses with role '01' for one serial number, in RowNo
    ''' order. A failed query leaves the list as it was, without raising or recording an error.
    ''' </summary>
    Private Sub SetPatiDiag(ByVal SerialNo As String)
        Dim strSQL As String
        strSQL = "Select DiagName From Pao_Diag" + _
            " Where DiagTypeID = '0100'" + _
            " And DiagRoleID ='01'" + _
            " And SerialNo = '" & Replace(SerialNo, "'", "''") & "'" + _
            " Order By RowNo "
        Dim rs As New DB.Base.Data.Svc.DataResultSet
        ' Created here so the first query after construction has a list to append to.
        If Me.mDiag_Other Is Nothing Then
            Me.mDiag_Other = New List(Of String)
        End If

        If DataObj.GetRs(strSQL, rs) Then
            For i As Integer = 0 To rs.RowCount - 1

                ' Names are appended without clearing the list first, so callers must clear it
                ' before this runs. Concatenating with "" stores each value as a String even when
                ' the column value is empty.
                Me.mDiag_Other.Add(rs(i, "DiagName") & "")
            Next

        End If
    End Sub
End Class
