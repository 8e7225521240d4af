' Holds one patient's identity, demographic, address, workplace, guardian, card, visit-count,
' pay-type and payer data as a data contract, and loads that data from the patient tables. The
' private fields are what get serialized; the public properties wrap them. Most properties pass
' values straight through, but SexName is kept in step with SexID and Age is recalculated from
' BirthDate. The two working lookups share one order: check the OrgID_Hosp local config, build
' SQL, Clear, fetch, and fill the object only when exactly one row comes back. The other lookup
' methods are overridable and here only return True.
Imports DB.Base.Data.Svc
Imports DB.Base.Pub
Imports DB.Base.AppGlobal.Svc
Imports System.Runtime.Serialization
''' <summary>
''' The types listed in KnownType are registered with the serializer, so it can accept them wherever
''' this type is declared in a contract. The DataMember attributes sit on the private fields, so
''' fields are written as stored and no property logic runs during serialization. For example, mAge
''' goes over the wire as last assigned, not as recalculated from mBirthDate. The explicit Name and
''' Namespace fix the contract identity, so renaming the class does not change what clients see.
''' </summary>
<KnownType(GetType(EqPaoPaInfo))> _
<DataContract([Namespace]:="http://vendor.example/DB.HIS.CLN.ENT", Name:="EqPatiInfoBase")> _
<KnownType(GetType(EqPaiPaInfo))> _
Public Class EqPatiInfoBase
    Inherits DB.Base.Data.Svc.DBOperBase

#Region "变量"
    ''' <summary>
    ''' 病人编号
    ''' </summary>
<DataMember()> Private mPatiID As String = ""
    ''' <summary>
    ''' 证件类型 表:COM_IDTYPE
    ''' </summary>
<DataMember()> Private mIDCardTypeID As String = ""
    ''' <summary>
    ''' 证件类型 表:COM_IDTYPE
    ''' </summary>
<DataMember()> Private mIDCardTypeName As String = ""
    ''' <summary>
    ''' 身份证
    ''' </summary>
<DataMember()> Private mIDCard As String = ""
    ''' <summary>
    ''' 病人姓名
    ''' </summary>
<DataMember()> Private mPatiName As String = ""
    ''' <summary>
    ''' 病人英名
    ''' </summary>
<DataMember()> Private mPatiEName As String = ""
    ''' <summary>
    ''' 输入字符
    ''' </summary>
<DataMember()> Private mInputStr As String = ""
    ''' <summary>
    ''' 性别标识
    ''' </summary>
<DataMember()> Private mSexID As String = ""
    ''' <summary>
    ''' 性别名称
    ''' </summary>
<DataMember()> Private mSexName As String = ""
    ''' <summary>
    ''' 出生日期
    ''' </summary>
<DataMember()> Private mBirthDate As String = ""
    ''' <summary>
    ''' 年龄
    ''' </summary>
<DataMember()> Private mAge As String = ""
    ''' <summary>
    ''' 职业标识
    ''' </summary>
<DataMember()> Private mOccupationID As String = ""
    ''' <summary>
    ''' 职业名称
    ''' </summary>
<DataMember()> Private mOccupationName As String = ""
    ''' <summary>
    ''' 户口所在地标识
    ''' </summary>
<DataMember()> Private mRegiLocID As String = ""
    ''' <summary>
    ''' 户口所在地名称
    ''' </summary>
<DataMember()> Private mRegiLocName As String = ""
    ''' <summary>
    ''' 户口所在地邮编
    ''' </summary>
<DataMember()> Private mRegiLocPostCode As String = ""
    ''' <summary>
    ''' 婚姻标识
    ''' </summary>
<DataMember()> Private mMarriedID As String = ""
    ''' <summary>
    ''' 婚姻名称
    ''' </summary>
<DataMember()> Private mMarriedName As String = ""
    ''' <summary>
    ''' 国家标识
    ''' </summary>
<DataMember()> Private mCountryID As String = ""
    ''' <summary>
    ''' 国家名称
    ''' </summary>
<DataMember()> Private mCountryName As String = ""
    ''' <summary>
    ''' 民族标识
    ''' </summary>
<DataMember()> Private mNativePlaceID As String = ""
    ''' <summary>
    ''' 民族名称
    ''' </summary>
<DataMember()> Private mNativePlaceName As String = ""
    ''' <summary>
    ''' 国籍标识
    ''' </summary>
<DataMember()> Private mNationalityID As String = ""
    ''' <summary>
    ''' 国籍名称
    ''' </summary>
<DataMember()> Private mNationalityName As String = ""
    ''' <summary>
    ''' 退休标志
    ''' </summary>
<DataMember()> Private mRetireTypeID As String = ""
    ''' <summary>
    ''' 退休名称
    ''' </summary>
<DataMember()> Private mRetireTypename As String = ""
    ''' <summary>
    ''' 电子邮件
    ''' </summary>
<DataMember()> Private mPatiEmail As String = ""
    ''' <summary>
    ''' 住址地区标识
    ''' </summary>
<DataMember()> Private mFLAreaID As String = ""
    ''' <summary>
    ''' 住址地区名称
    ''' </summary>
<DataMember()> Private mFLAreaName As String = ""
    ''' <summary>
    ''' 住址地址
    ''' </summary>
<DataMember()> Private mFLAddr As String = ""
    ''' <summary>
    ''' 住址邮编
    ''' </summary>
<DataMember()> Private mFLPostcode As String = ""
    ''' <summary>
    ''' 住址电话
    ''' </summary>
<DataMember()> Private mFLTeleNum As String = ""
    ''' <summary>
    ''' 工作单位ID
    ''' </summary>
<DataMember()> Private mEntID As String = ""
    ''' <summary>
    ''' 工作单位名称
    ''' </summary>
<DataMember()> Private mEntName As String = ""
    ''' <summary>
    ''' 工作单位地址
    ''' </summary>
<DataMember()> Private mEntAddr As String = ""
    ''' <summary>
    ''' 工作单位电话
    ''' </summary>
<DataMember()> Private mEntTeleNum As String = ""
    ''' <summary>
    ''' 工作单位联系人
    ''' </summary>
<DataMember()> Private mEntContactor As String = ""
    ''' <summary>
    ''' 工作单位邮编
    ''' </summary>
<DataMember()> Private mEntPostCode As String = ""
<DataMember()> Private mCTName As String = ""
<DataMember()> Private mCTRoleID As String = ""
    ''' <summary>
    ''' 监护人电话
    ''' </summary>
<DataMember()> Private mCTTeleNum As String = ""
    ''' <summary>
    ''' 监护人地址
    ''' </summary>
<DataMember()> Private mCTAddr As String = ""
<DataMember()> Private mCTHandset As String = ""
    ''' <summary>
    ''' 就诊卡编号
    ''' </summary>
<DataMember()> Private mClinicCardID As String = ""
    ''' <summary>
    ''' 账户编码
    ''' </summary>
<DataMember()> Private mAccID As String = ""
    ''' <summary>
    ''' 自定义值1
    ''' </summary>
<DataMember()> Private mID1_Value As String = ""
    ''' <summary>
    ''' 自定义值2
    ''' </summary>
<DataMember()> Private mID2_Value As String = ""
    ''' <summary>
    ''' 费用类别
    ''' </summary>
<DataMember()> Private mPatiPayTypeID_Default As String = ""
    ''' <summary>
    ''' 费用类别名称
    ''' </summary>
<DataMember()> Private mPatiPayTypeName_Default As String = ""
    ''' <summary>
    ''' 费用类别(就诊登记时)
    ''' </summary>
<DataMember()> Private mPatiPayTypeID_Visit As String = ""
    ''' <summary>
    ''' 费用类别名称(就诊登记时)
    ''' </summary>
<DataMember()> Private mPatiPayTypeName_Visit As String = ""
    ''' <summary>
    ''' 费用类别编码
    ''' </summary>
<DataMember()> Private mPatiPayTypeCode_Default As String = ""
    ''' <summary>
    ''' 费用类别编码(就诊登记时)
    ''' </summary>
<DataMember()> Private mPatiPayTypeCode_Visit As String = ""
    ''' <summary>
    ''' 付费方式
    ''' </summary>
<DataMember()> Private mPayFaceTypeID As String = ""
    ''' <summary>
    ''' 医院编码
    ''' </summary>
<DataMember()> Private mOrgID_Hosp As String = ""
    ''' <summary>
    ''' 门诊号
    ''' </summary>
<DataMember()> Private mOutPatiID As String = ""
    ''' <summary>
    ''' 住院号
    ''' </summary>
<DataMember()> Private mInPatiID As String = ""
    ''' <summary>
    ''' 累计入院金额
    ''' </summary>
<DataMember()> Private mAmount_In As Object = 0
    ''' <summary>
    ''' 累计出院金额
    ''' </summary>
<DataMember()> Private mAmount_Out As Object = 0
    ''' <summary>
    ''' 累计住院次数
    ''' </summary>
<DataMember()> Private mInTimes As Object = 0
    ''' <summary>
    ''' 累计出院次数
    ''' </summary>
<DataMember()> Private mOutTimes As Object = 0
    ''' <summary>
    ''' 累计急诊次数
    ''' </summary>
<DataMember()> Private mEmtTimes As Object = 0
    ''' <summary>
    ''' 住院状态标记
    ''' </summary>
<DataMember()> Private mInFlag As Object = 0
    ''' <summary>
    ''' 停用标志
    ''' </summary>
<DataMember()> Private mStopFlag As Object = 0
    ''' <summary>
    ''' 付费人ID（主要用于单位）
    ''' </summary>
<DataMember()> Private mPayEntID As String = ""
    ''' <summary>
    ''' 付费人单位名称（主要用于单位）
    ''' </summary>
<DataMember()> Private mPayEntName As String = ""
    ''' <summary>
    ''' 付费人单位地址
    ''' </summary>
<DataMember()> Private mPayEntAddr As String = ""
    ''' <summary>
    ''' 付费人单位电话
    ''' </summary>
<DataMember()> Private mPayEntPhone As String = ""
    ''' <summary>
    ''' 付费人联系人
    ''' </summary>
<DataMember()> Private mPayEntContactor As String = ""
    ''' <summary>
    ''' 付费人金融单位开户帐号
    ''' </summary>
<DataMember()> Private mPayEntAccountNo As String = ""
    ''' <summary>
    ''' 付费人金融单位开户银行
    ''' </summary>
<DataMember()> Private mPayEntBank As String = ""
    ''' <summary>
    ''' 付费人税号
    ''' </summary>
<DataMember()> Private mTaxNo As String = ""
#End Region

    Public Sub New()
        ' Sets the inherited IsQueryObj flag on every instance built through this constructor.
        ' Every field already starts at "" or 0 from its initializer. The DataContract serializer
        ' creates objects without running constructors, so deserialized instances get field values
        ' only from the payload.
        IsQueryObj = True
    End Sub

#Region "属性"
    Public Property PatiID() As String
        Get
            ' Plain pass-through. QueryDataByPatiID takes its own parameter and does not read this
            ' property, so a new PatiID must be passed as the argument.
            Return mPatiID
        End Get
        Set(ByVal value As String)
            mPatiID = value
        End Set
    End Property
    ''' <summary>
    ''' 证件类型 表:COM_IDTYPE
    ''' </summary>
    Public Property IDCardTypeID() As String
        Get
            Return mIDCardTypeID
        End Get
        Set(ByVal value As String)
            mIDCardTypeID = value
        End Set
    End Property
    ''' <summary>
    ''' 证件类型 表:COM_IDTYPE
    ''' </summary>
    Public Property IDCardTypeName() As String
        Get
            Return mIDCardTypeName
        End Get
        Set(ByVal value As String)
            mIDCardTypeName = value
        End Set
    End Property
    ''' <summary>
    ''' 身份证
    ''' </summary>
    Public Property IDCard() As String
        Get
            Return mIDCard
        End Get
        Set(ByVal value As String)
            mIDCard = value
        End Set
    End Property
    ''' <summary>
    ''' 病人名称
    ''' </summary>
    Public Property PatiName() As String
        Get
            Return mPatiName
        End Get
        Set(ByVal value As String)
            mPatiName = value
        End Set
    End Property
    ''' <summary>
    ''' 病人英名
    ''' </summary>
    Public Property PatiEName() As String
        Get
            Return mPatiEName
        End Get
        Set(ByVal value As String)
            mPatiEName = value
        End Set
    End Property
    ''' <summary>
    ''' 输入字符
    ''' </summary>
    Public Property InputStr() As String
        Get
            Return mInputStr
        End Get
        Set(ByVal value As String)
            mInputStr = value
        End Set
    End Property
    ''' <summary>
    ''' 性别标识
    ''' </summary>
    Public Property SexID() As String
        Get
            Return mSexID
        End Get
        Set(ByVal value As String)
            mSexID = value
        End Set
    End Property
    ''' <summary>
    ''' 性别名称
    ''' </summary>
    Public Property SexName() As String
        Get
            ' Each read rewrites the stored name from SexID when SexID is "0" or "1". After SexID
            ' is set directly to "1", this returns "女" even if a different name was stored
            ' earlier. For any other SexID, including "", the last stored name is returned
            ' unchanged.
            Select Case SexID
                Case "0"
                    mSexName = "男"
                Case "1"
                    mSexName = "女"
            End Select
            Return mSexName
        End Get
        Set(ByVal value As String)
            ' A name other than the two listed clears SexID. The name itself is stored as given,
            ' so a later read returns it unchanged while SexID stays "".
            Select Case value
                Case "男"
                    SexID = "0"
                Case "女"
                    SexID = "1"
                Case Else
                    SexID = ""
            End Select
            ' The name is stored after SexID is updated. A later read with SexID "0" or "1"
            ' overwrites it with the canonical name, so storing "男" and "女" here is stable.
            mSexName = value
        End Set
    End Property
    ''' <summary>
    ''' 出生日期
    ''' </summary>
    Public Property BirthDate() As String
        Get
            ' The field initializer and Clear both set "", so this branch runs only when Nothing
            ' was stored, either through the setter or by deserialization. A missing birth date
            ' then reads as the server's current date in yyyy-MM-dd form.
            If mBirthDate Is Nothing Then
                Return DataObj.GetServerTime("yyyy-MM-dd")
            End If
            Return mBirthDate
        End Get
        Set(ByVal value As String)
            mBirthDate = value
        End Set
    End Property
    ''' <summary>
    ''' 年龄
    ''' </summary>
    Public Property Age() As String
        Get
            ' Only an empty string returns "" here. The BirthDate getter never returns Nothing
            ' because it falls back to the server date, so a Nothing field gives an age computed
            ' from today's date.
            If BirthDate Is Nothing OrElse BirthDate = "" Then Return ""
            ' The age is computed on every read from the current BirthDate through
            ' PubLib.StrGetAgeFromBirthday. mAge is never consulted, so the getter and the stored
            ' field can differ.
            Return PubLib.StrGetAgeFromBirthday(Me.BirthDate)
        End Get
        Set(ByVal value As String)
            ' Val reads the leading number and ignores trailing text, the result is negated, and
            ' CInt rounds half to even before the years are subtracted from the server time.
            ' Example: "30" gives a birth date 30 years before now; "30.5" becomes -30.5, which
            ' rounds to -30; "abc" gives 0, so the birth date becomes now. CStr formats the date
            ' and time by the current culture, not as yyyy-MM-dd.
            Me.BirthDate = CStr(CDate(DataObj.GetServerTime("")).AddYears(CInt(-Val(value))))
            ' Kept so the raw value is serialized and cleared with the rest. The Age getter
            ' ignores it and reads BirthDate instead.
            mAge = value
        End Set
    End Property
    ''' <summary>
    ''' 职业标识
    ''' </summary>
    Public Property OccupationID() As String
        Get
            Return mOccupationID
        End Get
        Set(ByVal value As String)
            mOccupationID = value
        End Set
    End Property
    ''' <summary>
    ''' 职业名称
    ''' </summary>
    Public Property OccupationName() As String
        Get
            Return mOccupationName
        End Get
        Set(ByVal value As String)
            mOccupationName = value
        End Set
    End Property
    ''' <summary>
    ''' 户口所在地标识
    ''' </summary>
    Public Property RegiLocID() As String
        Get
            Return mRegiLocID
        End Get
        Set(ByVal value As String)
            mRegiLocID = value
        End Set
    End Property
    ''' <summary>
    ''' 户口所在地名称
    ''' </summary>
    Public Property RegiLocName() As String
        Get
            Return mRegiLocName
        End Get
        Set(ByVal value As String)
            mRegiLocName = value
        End Set
    End Property
    ''' <summary>
    ''' 户口所在地邮编
    ''' </summary>
    Public Property RegiLocPostCode() As String
        Get
            Return mRegiLocPostCode
        End Get
        Set(ByVal value As String)
            mRegiLocPostCode = value
        End Set
    End Property
    ''' <summary>
    ''' 婚姻标识
    ''' </summary>
    Public Property MarriedID() As String
        Get
            Return mMarriedID
        End Get
        Set(ByVal value As String)
            mMarriedID = value
        End Set
    End Property
    ''' <summary>
    ''' 婚姻名称
    ''' </summary>
    Public Property MarriedName() As String
        Get
            Return mMarriedName
        End Get
        Set(ByVal value As String)
            mMarriedName = value
        End Set
    End Property
    ''' <summary>
    ''' 国家标识
    ''' </summary>
    Public Property CountryID() As String
        Get
            Return mCountryID
        End Get
        Set(ByVal value As String)
            mCountryID = value
        End Set
    End Property
    ''' <summary>
    ''' 国家名称
    ''' </summary>
    Public Property CountryName() As String
        Get
            Return mCountryName
        End Get
        Set(ByVal value As String)
            mCountryName = value
        End Set
    End Property
    ''' <summary>
    ''' 民族标识
    ''' </summary>
    Public Property NativePlaceID() As String
        Get
            Return mNativePlaceID
        End Get
        Set(ByVal value As String)
            mNativePlaceID = value
        End Set
    End Property
    ''' <summary>
    ''' 民族名称
    ''' </summary>
    Public Property NativePlaceName() As String
        Get
            Return mNativePlaceName
        End Get
        Set(ByVal value As String)
            mNativePlaceName = value
        End Set
    End Property
    ''' <summary>
    ''' 国籍标识
    ''' </summary>
    Public Property NationalityID() As String
        Get
            Return mNationalityID
        End Get
        Set(ByVal value As String)
            mNationalityID = value
        End Set
    End Property
    ''' <summary>
    ''' 国籍名称
    ''' </summary>
    Public Property NationalityName() As String
        Get
            Return mNationalityName
        End Get
        Set(ByVal value As String)
            mNationalityName = value
        End Set
    End Property
    ''' <summary>
    ''' 退休标识
    ''' </summary>
    Public Property RetireTypeID() As String
        Get
            Return mRetireTypeID
        End Get
        Set(ByVal value As String)
            mRetireTypeID = value
        End Set
    End Property
    ''' <summary>
    ''' 退休名称
    ''' </summary>
    Public Property RetireTypename() As String
        Get
            Return mRetireTypename
        End Get
        Set(ByVal value As String)
            mRetireTypename = value
        End Set
    End Property
    ''' <summary>
    ''' 电子邮件
    ''' </summary>
    Public Property PatiEmail() As String
        Get
            Return mPatiEmail
        End Get
        Set(ByVal value As String)
            mPatiEmail = value
        End Set
    End Property
    ''' <summary>
    ''' 住址地区标识
    ''' </summary>
    Public Property FLAreaID() As String
        Get
            Return mFLAreaID
        End Get
        Set(ByVal value As String)
            mFLAreaID = value
        End Set
    End Property
    ''' <summary>
    ''' 住址地区名称
    ''' </summary>
    Public Property FLAreaName() As String
        Get
            Return mFLAreaName
        End Get
        Set(ByVal value As String)
            mFLAreaName = value
        End Set
    End Property
    ''' <summary>
    ''' 住址地址
    ''' </summary>
    Public Property FLAddr() As String
        Get
            Return mFLAddr
        End Get
        Set(ByVal value As String)
            mFLAddr = value
        End Set
    End Property
    ''' <summary>
    ''' 住址邮编
    ''' </summary>
    Public Property FLPostcode() As String
        Get
            Return mFLPostcode
        End Get
        Set(ByVal value As String)
            mFLPostcode = value
        End Set
    End Property
    ''' <summary>
    ''' 住址电话
    ''' </summary>
    Public Property FLTeleNum() As String
        Get
            Return mFLTeleNum
        End Get
        Set(ByVal value As String)
            mFLTeleNum = value
        End Set
    End Property
    ''' <summary>
    ''' 工作单位ID
    ''' </summary>
    Public Property EntID() As String
        Get
            Return mEntID
        End Get
        Set(ByVal value As String)
            mEntID = value
        End Set
    End Property
    ''' <summary>
    ''' 工作单位名称
    ''' </summary>
    Public Property EntName() As String
        Get
            Return mEntName
        End Get
        Set(ByVal value As String)
            mEntName = value
        End Set
    End Property
    ''' <summary>
    ''' 工作单位地址
    ''' </summary>
    Public Property EntAddr() As String
        Get
            Return mEntAddr
        End Get
        Set(ByVal value As String)
            mEntAddr = value
        End Set
    End Property
    ''' <summary>
    ''' 工作单位电话
    ''' </summary>
    Public Property EntTeleNum() As String
        Get
            Return mEntTeleNum
        End Get
        Set(ByVal value As String)
            mEntTeleNum = value
        End Set
    End Property
    ''' <summary>
    ''' 工作单位联系人
    ''' </summary>
    Public Property EntContactor() As String
        Get
            Return mEntContactor
        End Get
        Set(ByVal value As String)
            mEntContactor = value
        End Set
    End Property
    ''' <summary>
    ''' 工作单位邮编
    ''' </summary>
    Public Property EntPostCode() As String
        Get
            Return mEntPostCode
        End Get
        Set(ByVal value As String)
            mEntPostCode = value
        End Set
    End Property
    ''' <summary>
    ''' Plain pass-through of mCTName. Like the other fields, it is serialized from the field and
    ''' reset to "" by Clear.
    ''' </summary>
    Public Property CTName() As String
        Get
            Return mCTName
        End Get
        Set(ByVal value As String)
            mCTName = value
        End Set
    End Property
    ''' <summary>
    ''' Plain pass-through of mCTRoleID. No other member in this class reads or derives it.
    ''' </summary>
    Public Property CTRoleID() As String
        Get
            Return mCTRoleID
        End Get
        Set(ByVal value As String)
            mCTRoleID = value
        End Set
    End Property
    ''' <summary>
    ''' 监护人电话
    ''' </summary>
    Public Property CTTeleNum() As String
        Get
            Return mCTTeleNum
        End Get
        Set(ByVal value As String)
            mCTTeleNum = value
        End Set
    End Property
    ''' <summary>
    ''' 监护人地址
    ''' </summary>
    Public Property CTAddr() As String
        Get
            Return mCTAddr
        End Get
        Set(ByVal value As String)
            mCTAddr = value
        End Set
    End Property
    ''' <summary>
    ''' Plain pass-through of mCTHandset. Clear resets it to "" together with the other CT fields.
    ''' </summary>
    Public Property CTHandset() As String
        Get
            Return mCTHandset
        End Get
        Set(ByVal value As String)
            mCTHandset = value
        End Set
    End Property
    ''' <summary>
    ''' 就诊卡编号
    ''' </summary>
    Public Property ClinicCardID() As String
        Get
            ' QueryDataByClinicCardID filters on the ClinicCardID column of PA_INFO. A successful
            ' fill sets this field from the same row, assuming the fill maps columns by property
            ' name.
            Return mClinicCardID
        End Get
        Set(ByVal value As String)
            mClinicCardID = value
        End Set
    End Property
    ''' <summary>
    ''' 账户编码
    ''' </summary>
    Public Property AccID() As String
        Get
            Return mAccID
        End Get
        Set(ByVal value As String)
            mAccID = value
        End Set
    End Property
    ''' <summary>
    ''' 自定义值1
    ''' </summary>
    Public Property ID1_Value() As String
        Get
            Return mID1_Value
        End Get
        Set(ByVal value As String)
            mID1_Value = value
        End Set
    End Property
    ''' <summary>
    ''' 自定义值2
    ''' </summary>
    Public Property ID2_Value() As String
        Get
            Return mID2_Value
        End Get
        Set(ByVal value As String)
            mID2_Value = value
        End Set
    End Property
    ''' <summary>
    ''' 住院号
    ''' </summary>
    Public Property InPatiID() As String
        Get
            Return mInPatiID
        End Get
        Set(ByVal value As String)
            mInPatiID = value
        End Set
    End Property
    ''' <summary>
    ''' 累计入院金额
    ''' </summary>
    Public Property Amount_In() As Decimal
        Get
            ' The field is typed Object, so whatever was stored in it (by this setter, by
            ' FillObject or by deserialization) is converted to Decimal only at read time. A value
            ' that cannot convert raises an exception on read, not when it was stored. The initial
            ' value is a boxed Integer 0, which converts to 0D.
            Return mAmount_In
        End Get
        Set(ByVal value As Decimal)
            mAmount_In = value
        End Set
    End Property
    ''' <summary>
    ''' 累计出院金额
    ''' </summary>
    Public Property Amount_Out() As Decimal
        Get
            ' Same read-time conversion as Amount_In. A stored Integer, Double or numeric string
            ' becomes a Decimal here.
            Return mAmount_Out
        End Get
        Set(ByVal value As Decimal)
            mAmount_Out = value
        End Set
    End Property
    ''' <summary>
    ''' 累计住院次数
    ''' </summary>
    Public Property InTimes() As Integer
        Get
            ' The Object field is converted to Integer when read, with half-to-even rounding. A
            ' stored 2.5 reads as 2 and 3.5 reads as 4.
            Return mInTimes
        End Get
        Set(ByVal value As Integer)
            mInTimes = value
        End Set
    End Property
    ''' <summary>
    ''' 累计出院次数
    ''' </summary>
    Public Property OutTimes() As Integer
        Get
            ' Same read-time Integer conversion as InTimes. Clear and the initializer both leave a
            ' boxed 0.
            Return mOutTimes
        End Get
        Set(ByVal value As Integer)
            mOutTimes = value
        End Set
    End Property
    ''' <summary>
    ''' 累计急诊次数
    ''' </summary>
    Public Property EmtTimes() As Integer
        Get
            ' Same read-time Integer conversion as InTimes and OutTimes.
            Return mEmtTimes
        End Get
        Set(ByVal value As Integer)
            mEmtTimes = value
        End Set
    End Property
    ''' <summary>
    ''' 住院状态标记
    ''' 0:未设置
    ''' 1:患者处于住院状态
    ''' -1:患者处于非在院状态,但未退出住院
    ''' </summary>
    Public Overridable Property InFlag() As Integer
        Get
            ' Overridable, so a derived type may replace this accessor. The serialized value still
            ' comes from mInFlag, whatever the override returns.
            Return mInFlag
        End Get
        Set(ByVal value As Integer)
            mInFlag = value
        End Set
    End Property
    ''' <summary>
    ''' 停用标志
    ''' </summary>
    Public Property StopFlag() As Integer
        Get
            ' Read as Integer from the Object field. Clear sets it back to 0, the same as the
            ' initializer.
            Return mStopFlag
        End Get
        Set(ByVal value As Integer)
            mStopFlag = value
        End Set
    End Property
    ''' <summary>
    ''' 医院编码
    ''' </summary>
    Public Property OrgID_Hosp() As String
        Get
            ' Not used by the queries as a filter. They use the OrgID_Hosp local config value
            ' instead, and this field receives whatever the fill maps from the selected row.
            Return mOrgID_Hosp
        End Get
        Set(ByVal value As String)
            mOrgID_Hosp = value
        End Set
    End Property
    ''' <summary>
    ''' 门诊号
    ''' </summary>
    Public Property OutPatiID() As String
        Get
            Return mOutPatiID
        End Get
        Set(ByVal value As String)
            mOutPatiID = value
        End Set
    End Property
    ''' <summary>
    ''' 费用类别
    ''' </summary>
    Public Property PatiPayTypeID_Default() As String
        Get
            ' In QueryDataByPatiID and QueryDataByClinicCardID, both this value and
            ' PatiPayTypeID_Visit are selected from PA_INFO.PatiPayTypeID, so right after a fill
            ' the two are equal.
            Return mPatiPayTypeID_Default
        End Get
        Set(ByVal value As String)
            mPatiPayTypeID_Default = value
        End Set
    End Property
    ''' <summary>
    ''' 费用类别名称
    ''' </summary>
    Public Property PatiPayTypeName_Default() As String
        Get
            ' Both queries alias the same PA_PAYTYPE.PatiPayTypeName column to this name and to
            ' PatiPayTypeName_Visit, so the two match after a fill.
            Return mPatiPayTypeName_Default
        End Get
        Set(ByVal value As String)
            mPatiPayTypeName_Default = value
        End Set
    End Property
    ''' <summary>
    ''' 费用类别(就诊登记时)
    ''' </summary>
    Public Property PatiPayTypeID_Visit() As String
        Get
            Return mPatiPayTypeID_Visit
        End Get
        Set(ByVal value As String)
            mPatiPayTypeID_Visit = value
        End Set
    End Property
    ''' <summary>
    ''' 费用类别名称(就诊登记时)
    ''' </summary>
    Public Property PatiPayTypeName_Visit() As String
        Get
            Return mPatiPayTypeName_Visit
        End Get
        Set(ByVal value As String)
            mPatiPayTypeName_Visit = value
        End Set
    End Property
    ''' <summary>
    ''' 费用类别编码
    ''' </summary>
    Public Property PatiPayTypeCode_Default() As String
        Get
            ' Comes from PA_INFO_PAYTYPE.CARDCODE in both queries, the same column used for
            ' PatiPayTypeCode_Visit. It stays empty when that join finds no row.
            Return mPatiPayTypeCode_Default
        End Get
        Set(ByVal value As String)
            mPatiPayTypeCode_Default = value
        End Set
    End Property
    ''' <summary>
    ''' 费用类别编码(就诊登记时)
    ''' </summary>
    Public Property PatiPayTypeCode_Visit() As String
        Get
            Return mPatiPayTypeCode_Visit
        End Get
        Set(ByVal value As String)
            mPatiPayTypeCode_Visit = value
        End Set
    End Property

    ''' <summary>
    ''' 付费方式
    ''' </summary>
    Public Property PayFaceTypeID() As String
        Get
            ' Taken from PA_PAYTYPE by both queries. It is filled only when the patient's
            ' PatiPayTypeID has a matching PA_PAYTYPE row.
            Return mPayFaceTypeID
        End Get
        Set(ByVal value As String)
            mPayFaceTypeID = value
        End Set
    End Property
    ''' <summary>
    ''' 付费人ID（主要用于单位）
    ''' </summary>
    Public Property PayEntID() As String
        Get
            ' Only QueryDataByPatiID selects this and the other PayEnt fields and TaxNo, through
            ' the payer join to DT_ORG_ENT. After QueryDataByClinicCardID they remain "" from
            ' Clear.
            Return mPayEntID
        End Get
        Set(ByVal value As String)
            mPayEntID = value
        End Set
    End Property
    ''' <summary>
    ''' 付费人单位名称（主要用于单位）
    ''' </summary>
    Public Property PayEntName() As String
        Get
            Return mPayEntName
        End Get
        Set(ByVal value As String)
            mPayEntName = value
        End Set
    End Property
    ''' <summary>
    ''' 付费人单位地址
    ''' </summary>
    Public Property PayEntAddr() As String
        Get
            Return mPayEntAddr
        End Get
        Set(ByVal value As String)
            mPayEntAddr = value
        End Set
    End Property
    ''' <summary>
    ''' 付费人单位电话
    ''' </summary>
    Public Property PayEntPhone() As String
        Get
            Return mPayEntPhone
        End Get
        Set(ByVal value As String)
            mPayEntPhone = value
        End Set
    End Property
    ''' <summary>
    ''' 付费人联系人
    ''' </summary>
    Public Property PayEntContactor() As String
        Get
            Return mPayEntContactor
        End Get
        Set(ByVal value As String)
            mPayEntContactor = value
        End Set
    End Property
    ''' <summary>
    ''' 付费人金融单位开户帐号
    ''' </summary>
    Public Property PayEntAccountNo() As String
        Get
            Return mPayEntAccountNo
        End Get
        Set(ByVal value As String)
            mPayEntAccountNo = value
        End Set
    End Property
    ''' <summary>
    ''' 付费人金融单位开户银行
    ''' </summary>
    Public Property PayEntBank() As String
        Get
            Return mPayEntBank
        End Get
        Set(ByVal value As String)
            mPayEntBank = value
        End Set
    End Property
    ''' <summary>
    ''' 付费人税号
    ''' </summary>
    Public Property TaxNo() As String
        Get
            Return mTaxNo
        End Get
        Set(ByVal value As String)
            mTaxNo = value
        End Set
    End Property
#End Region

#Region "方法"
    ''' <summary>
    ''' 清空数据
    ''' </summary>
    Public Overrides Sub Clear()
        ' Resets every field declared in this class to the same value as its initializer: strings
        ' to "" and the Object-typed counters, amounts and flags to Integer 0. Members inherited
        ' from the base class, such as ErrDes, are not touched here.
        mPatiID = ""
        mIDCardTypeID = ""
        mIDCardTypeName = ""
        mIDCard = ""
        mPatiName = ""
        mPatiEName = ""
        mInputStr = ""
        mSexID = ""
        mSexName = ""
        mBirthDate = ""
        mAge = ""
        mOccupationID = ""
        mOccupationName = ""
        mRegiLocID = ""
        mRegiLocName = ""
        mRegiLocPostCode = ""
        mMarriedID = ""
        mMarriedName = ""
        mCountryID = ""
        mCountryName = ""
        mNativePlaceID = ""
        mNativePlaceName = ""
        mNationalityID = ""
        mNationalityName = ""
        mRetireTypeID = ""
        mRetireTypename = ""
        mPatiEmail = ""
        mFLAreaID = ""
        mFLAreaName = ""
        mFLAddr = ""
        mFLPostcode = ""
        mFLTeleNum = ""
        mEntID = ""
        mEntName = ""
        mEntAddr = ""
        mEntTeleNum = ""
        mEntContactor = ""
        mEntPostCode = ""
        mCTName = ""
        mCTRoleID = ""
        mCTTeleNum = ""
        mCTAddr = ""
        mCTHandset = ""
        mClinicCardID = ""
        mAccID = ""
        mID1_Value = ""
        mID2_Value = ""
        mPatiPayTypeID_Default = ""
        mPatiPayTypeName_Default = ""
        mOrgID_Hosp = ""
        mOutPatiID = ""
        mInPatiID = ""
        ' These go back to a boxed Integer 0, matching the initializers. Their Decimal and Integer
        ' getters convert the value on read.
        mAmount_In = 0
        mAmount_Out = 0
        mInTimes = 0
        mOutTimes = 0
        mEmtTimes = 0
        mInFlag = 0
        mStopFlag = 0
        mPatiPayTypeID_Visit = ""
        mPatiPayTypeName_Visit = ""
        mPatiPayTypeCode_Default = ""
        mPatiPayTypeCode_Visit = ""
        mPayFaceTypeID = ""
        mPayEntID = ""
        mPayEntName = ""
        mPayEntAddr = ""
        mPayEntPhone = ""
        mPayEntContactor = ""
        mPayEntAccountNo = ""
        mPayEntBank = ""
        mTaxNo = ""
    End Sub
    ''' <summary>
    ''' 根据病人编号获取病人信息
    ''' </summary>
    Public Overridable Function QueryDataByPatiID(ByVal PatiID As String) As Boolean
        ' The result set is created before the config check, so it exists even when the method
        ' returns early.
        Dim rs As New DataResultSet
        ' This check comes before Clear. If the local config has no OrgID_Hosp entry, the method
        ' returns False with ErrDes set and every previously loaded field left unchanged.
        If gApp.GetClientAppData(ClientID).LocalConfigs.ContainsKey("OrgID_Hosp") = False Then
            ErrDes = "本地配置OrgID_Hosp不存在"
            Return False
        End If
        ' PA_VISIT is left-joined only for the configured hospital, so a patient with no visit
        ' there still returns one row with empty visit columns. PA_INFO_PAYTYPE joins through
        ' PA_VISIT.PATIID, so with no visit row the pay-type code and payer columns are also null.
        ' Aliases give the columns this class's property names. The patient ID has each single
        ' quote doubled so it stays inside its SQL literal.
        Dim SqlStr As String = " Select PA_INFO.*,PA_VISIT.*,PA_INFO.PatiPayTypeID PatiPayTypeID_Default,PA_INFO.PatiPayTypeID PatiPayTypeID_Visit,PA_PAYTYPE.PatiPayTypeName PatiPayTypeName_Visit,PA_INFO_PAYTYPE.CARDCODE PatiPayTypeCode_Visit, PA_PAYTYPE.PayFaceTypeID,PA_PAYTYPE.PatiPayTypeName PatiPayTypeName_Default ,PA_INFO_PAYTYPE.CARDCODE PatiPayTypeCode_Default, " & _
        " ent.entid PayEntID, ent.entname PayEntName,ent.entaddr PayEntAddr,ent.phone PayEntPhone, ent.Contactor PayEntContactor,ent.accountno PayEntAccountNo, ent.bank PayEntBank,ent.taxno TaxNo " & _
        " From PA_INFO LEFT JOIN PA_VISIT on PA_INFO.PatiID=PA_VISIT.PatiID " & _
        " AND PA_VISIT.OrgID_Hosp='" & gApp.GetClientAppData(ClientID).LocalConfigs("OrgID_Hosp").CfgValue & "' " & _
        " LEFT JOIN PA_PAYTYPE ON PA_PAYTYPE.PatiPayTypeID=PA_INFO.PatiPayTypeID " & _
        " LEFT JoIN PA_INFO_PAYTYPE ON PA_INFO_PAYTYPE.PATIID=PA_VISIT.PATIID AND PA_INFO_PAYTYPE.PATIPAYTYPEID=PA_INFO.PATIPAYTYPEID " & _
        " left join DT_ORG_ENT ent on ent.entid=pa_info_paytype.payerid " & _
        " Where PA_INFO.PatiID='" & Replace(PatiID, "'", "''") & "'"

        ' Clearing before the fetch means that any later False result leaves the object emptied
        ' rather than holding the previous patient.
        Clear()
        ' If GetRs fails, the method returns False without setting an error here.
        If DataObj.GetRs(SqlStr, rs) = False Then Return False
        ' Success requires exactly one row. No matching patient gives 0 rows. Two PA_VISIT rows
        ' for the same patient and hospital give 2 rows, and both cases fall to the False branch.
        If rs.RowCount = 1 Then
            ' FillObject copies the row into this instance. On failure its error text is passed on
            ' through SetErr and the method reports False.
            If rs.FillObject(Me) = False Then
                SetErr(rs.ErrDes)
                Return False
            End If
            Return True
        Else
            ' Reached for zero or several rows. No error text is set, so callers cannot tell "not
            ' found" from "ambiguous" by ErrDes alone.
            Return False
        End If
    End Function
    ''' <summary>
    ''' Same flow as QueryDataByPatiID: config check, SQL, Clear, fetch, single-row fill. The
    ''' difference is that it filters PA_INFO by clinic card number instead of patient ID.
    ''' </summary>
    Public Overridable Function QueryDataByClinicCardID(ByVal ClinicCardID As String) As Boolean
        Dim rs As New DataResultSet
        If gApp.GetClientAppData(ClientID).LocalConfigs.ContainsKey("OrgID_Hosp") = False Then
            ErrDes = "本地配置OrgID_Hosp不存在"
            Return False
        End If
        ' This query has no DT_ORG_ENT join, so the payer company fields and TaxNo are not
        ' selected. After a successful fill they stay "" from Clear. The clinic card number has
        ' its single quotes doubled before it is embedded.
        Dim SqlStr As String = " Select PA_INFO.*,PA_VISIT.*,PA_INFO.PatiPayTypeID PatiPayTypeID_Default,PA_INFO.PatiPayTypeID PatiPayTypeID_Visit,PA_PAYTYPE.PatiPayTypeName PatiPayTypeName_Visit,PA_INFO_PAYTYPE.CARDCODE PatiPayTypeCode_Visit, " & _
        " PA_PAYTYPE.PatiPayTypeName PatiPayTypeName_Default ,PA_INFO_PAYTYPE.CARDCODE PatiPayTypeCode_Default,PA_PAYTYPE.PayFaceTypeID " & _
        " From PA_INFO LEFT JOIN PA_VISIT on PA_INFO.PatiID=PA_VISIT.PatiID " & _
        " AND PA_VISIT.OrgID_Hosp='" & gApp.GetClientAppData(ClientID).LocalConfigs("OrgID_Hosp").CfgValue & "' " & _
        " LEFT JOIN PA_PAYTYPE ON PA_PAYTYPE.PatiPayTypeID=PA_INFO.PatiPayTypeID " & _
        " LEFT JoIN PA_INFO_PAYTYPE ON PA_INFO_PAYTYPE.PATIID=PA_VISIT.PATIID AND PA_INFO_PAYTYPE.PATIPAYTYPEID=PA_INFO.PATIPAYTYPEID " & _
        " Where PA_INFO.ClinicCardID='" & Replace(ClinicCardID, "'", "''") & "'"
        ' Done after the config check and before the fetch, as in the patient-ID lookup, so a
        ' failed fetch or a wrong row count leaves the object empty.
        Clear()
        If DataObj.GetRs(SqlStr, rs) = False Then Return False
        ' Two patients sharing a clinic card number, or one patient with two visit rows for the
        ' hospital, both give more than one row and return False without an error message.
        If rs.RowCount = 1 Then
            If rs.FillObject(Me) = False Then
                SetErr(rs.ErrDes)
                Return False
            End If
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Overridable. This version returns True without querying and without changing any field, so a
    ''' caller sees success while the object keeps its current contents.
    ''' </summary>
    Public Overridable Function QueryDataByOutPatiID(ByVal OutPatiID As String) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Overridable. This version returns True and leaves every field as it is, whatever the
    ''' inpatient number passed.
    ''' </summary>
    Public Overridable Function QueryDataByInPatiID(ByVal InPatiID As String) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Overridable. This version returns True and does nothing with the serial number.
    ''' </summary>
    Public Overridable Function QueryDataBySerialNo(ByVal SerialNo As String) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Overridable. This version returns True and ignores the bed ID.
    ''' </summary>
    Public Overridable Function QueryDataByBedID(ByVal bedID As String) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Overridable. This version returns True without using either argument or touching any field.
    ''' </summary>
    Public Overridable Function QueryDataByInPatiIDAndInNo(ByVal InPatiID As String, ByVal Hosp_InNo As String) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Overridable. This version returns True and leaves the object unchanged.
    ''' </summary>
    Public Overridable Function QueryDataByOutRekID(ByVal RekID As String) As Boolean
        Return True
    End Function

#End Region

End Class
