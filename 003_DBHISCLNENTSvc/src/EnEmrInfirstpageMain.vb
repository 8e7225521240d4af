' Maps one row of the Emr_Infirstpage_Main table, keyed on SERIALNO, onto a serializable business
' object built on DBOperBase. Field values live in the typEmrInfirstpageMain structure, held
' twice: mRecord carries the current edits and mOldRecord a baseline snapshot, and every property
' setter compares the two to keep IsDirty current. QueryData reloads a stored row by SerialNo,
' while SelectData builds the same data again from visit, patient and transfer tables through the
' setters. Save runs the service-entry sync and validation before the base save, and InitSave
' pairs each column's current value with its baseline value in a field collection. Backup, Restore
' and Clear move whole structure values between the two snapshots.
Imports DB.Base.Data.Svc
Imports System.Runtime.Serialization
Imports DB.Base.Pub

<DataContract(Namespace:="http://records-vendor.example/DB.HIS.CLN.ENT", Name:="EnEmrInfirstpageMain")> _
Public Class EnEmrInfirstpageMain
    Inherits DBOperBase
    '定义对象的数据字段结构字段集
    <DataMember()> Private mRecord As typEmrInfirstpageMain = Nothing
    ''' <summary>
    ''' Baseline snapshot: setters compare mRecord against it to compute IsDirty, InitSave passes
    ''' its members as the old value of each column, Backup overwrites it and Restore copies it
    ''' back. Both snapshots carry DataMember, so a serialized copy of the object keeps the baseline
    ''' as well as the edits.
    ''' </summary>
    <DataMember()> Private mOldRecord As typEmrInfirstpageMain = Nothing
    <DataContract(Namespace:="http://records-vendor.example/DB.HIS.CLN.ENT", Name:="typEmrInfirstpageMain")> _
    Public Structure typEmrInfirstpageMain
        <DataMember()> Dim SerialNo As String          '病人流水号
        <DataMember()> Dim HospID As String            '医院编号
        <DataMember()> Dim PatiID As String            '病人编号
        <DataMember()> Dim ClinicCardID As String      '就诊卡号
        <DataMember()> Dim InPatiID As String          '住院号
        ''' <summary>
        ''' Integer members start at 0 in a fresh structure, so after Clear a 0 here cannot be told
        ''' apart from a value never set. InitSave passes Int32.MinValue as the third argument for
        ''' each integer member.
        ''' </summary>
        <DataMember()> Dim InNo As Integer             '住院次数
        <DataMember()> Dim IDCard As String            '身份证
        <DataMember()> Dim PatiPayTypeID As String     '当前结算类型
        <DataMember()> Dim PatiName As String          '姓名
        ''' <summary>
        ''' Kept as text and filled by SelectData from BirthDate through
        ''' PubLib.StrGetAgeFromBirthday, not read from a column of the source tables.
        ''' </summary>
        <DataMember()> Dim Age As String               '年龄
        ''' <summary>
        ''' Filled by SelectData as a whole-day count from Date_Admit to the discharge date, or to
        ''' the server date while there is none.
        ''' </summary>
        <DataMember()> Dim InDays As Integer           '住院天数
        <DataMember()> Dim SexID As String             '性别编码
        <DataMember()> Dim SexName As String           '性别
        ''' <summary>
        ''' Dates are held as strings. InitSave hands this and the other date-like members to
        ''' AddField as they are, without the Nothing-to-empty substitution used for the other
        ''' strings.
        ''' </summary>
        <DataMember()> Dim BirthDate As String         '出生日期
        <DataMember()> Dim OccupationID As String      '职业编码
        <DataMember()> Dim OccupationName As String    '职业
        <DataMember()> Dim RegiLocID As String         '现住址编码
        <DataMember()> Dim RegiLocName As String       '现住址
        <DataMember()> Dim MarriedID As String         '婚姻编码
        <DataMember()> Dim MarriedName As String       '婚姻状态
        <DataMember()> Dim CountryID As String         '国家/地区编码
        <DataMember()> Dim CountryName As String       '国家名称
        <DataMember()> Dim NativePlaceID As String     '籍贯编码
        <DataMember()> Dim NativePlaceName As String   '籍贯
        <DataMember()> Dim NationalityID As String     '民族代码
        <DataMember()> Dim NationalityName As String   '民族
        <DataMember()> Dim RegiLocPostCode As String   '现住址邮政编码
        <DataMember()> Dim EntID As String             '单位编码
        <DataMember()> Dim EntName As String           '单位
        <DataMember()> Dim EntAddr As String           '单位地址
        <DataMember()> Dim EntTelenum As String        '单位电话
        <DataMember()> Dim EntPostCode As String       '单位邮编
        <DataMember()> Dim ContactorName As String     '联系人
        <DataMember()> Dim RelationRole As String      '联系人关系
        <DataMember()> Dim Cont_Telenum As String      '联系人电话
        <DataMember()> Dim Cont_Addr As String         '联系人地址
        ''' <summary>
        ''' The admission organisation members are filled by SelectData from transfer rows with
        ''' TransType 0, while the discharge ones come from the visit row and the transfer ones from
        ''' TransType 1 rows.
        ''' </summary>
        <DataMember()> Dim OrgID_AdmitDiag As String   '入院诊断科别编码
        <DataMember()> Dim OrgID_AdmitLoc As String    '入院病区编码
        <DataMember()> Dim OrgID_DisDiag As String     '出院诊断科别编码
        <DataMember()> Dim OrgID_DisLoc As String      '出院病区编码
        <DataMember()> Dim OrgID_TransDiag As String   '转科科别编码
        <DataMember()> Dim OrgName_AdmitDiag As String    '入院诊断科别
        <DataMember()> Dim OrgName_AdmitLoc As String     '入院病区
        <DataMember()> Dim OrgName_DisDiag As String      '出院诊断科别
        <DataMember()> Dim OrgName_DisLoc As String       '出院病区
        <DataMember()> Dim OrgName_TransDiag As String    '转科科别
        <DataMember()> Dim Date_Admit As String        '入院日期
        <DataMember()> Dim Date_DisCharge As String    '出院日期
        <DataMember()> Dim Date_Trans As String        '转科日期
        ''' <summary>
        ''' SelectData converts this with Val, so an empty or non-numeric column becomes 0.
        ''' </summary>
        <DataMember()> Dim ChildCn As Integer          '新生儿数
        <DataMember()> Dim AdmitSrcID As String            '入院来源编码
        <DataMember()> Dim AdmitStatusID As String         '入院状态
        <DataMember()> Dim SecretGradeID As String         '密级编码
        <DataMember()> Dim ArchiveFlag As Integer          '是否已归档
        <DataMember()> Dim ArchiveSort As Integer          '归档次数
        <DataMember()> Dim ArchiveTime As String           '归档时间
        <DataMember()> Dim EmpID_Archiver As String        '归档人
        <DataMember()> Dim PatiEmail As String             '邮箱
        <DataMember()> Dim ORGID_DIAG_FULLCODE As String  '入院科室ID分级码
        <DataMember()> Dim ORGID_LOC_FULLCODE As String   '入院病区ID分级码
        <DataMember()> Dim ORGID_DISDIAG_FULLCODE As String '出院科室ID分级码
        <DataMember()> Dim ORGID_DISLOC_FULLCODE As String  '出院病区ID分级码
        <DataMember()> Dim ORGID_TRANSDIAG_FULLCODE As String '转科科室ID分级码
        ''' <summary>
        ''' SelectData fills the birth place from the native place columns, so after that call both
        ''' pairs hold the same values.
        ''' </summary>
        <DataMember()> Dim BirthLocID As String       '出生地编码
        <DataMember()> Dim BirthLocName As String     '出生地
        <DataMember()> Dim RegiLocTelenum As String   '现住址电话
        <DataMember()> Dim DiagConfirmDate As String  '确证日期
        <DataMember()> Dim OrgID_TransLoc As String   '转病区ID
        <DataMember()> Dim OrgName_TransLoc As String '转病区名称
        ''' <summary>
        ''' The second transfer keeps only an organisation ID and name; unlike the first transfer
        ''' there is no ward or date member for it.
        ''' </summary>
        <DataMember()> Dim OrgID_TransAgainDiag As String   '再转科室ID
        <DataMember()> Dim OrgName_TransAgainDiag As String   '再转科室名称
        ''' <summary>
        ''' The three FL members are read from the FLAddr, FLPostcode and FLTeleNum columns of the
        ''' visit query in SelectData.
        ''' </summary>
        <DataMember()> Dim FLAddr As String        '封面住址
        <DataMember()> Dim FLPostcode As String    '封面邮编
        <DataMember()> Dim FLTeleNum As String     '封面电话
    End Structure


    '定义对象初始化方法
    Public Sub New()
        ' PKAry(0) becomes the column in QueryData's WHERE clause and is handed to FieldsObj at
        ' the end of InitSave, so the key column is named in one place for both reads and saves.
        MyBase.New()
        Me.TableName = "Emr_Infirstpage_Main"
        '构造用于查询的字段数据
        ReDim Me.PKAry(0)

        Me.PKAry(0) = "SERIALNO"
        ' SelFieldAry is sized to a single entry and lists only the serial number column.
        ReDim SelFieldAry(0)
        SelFieldAry(0) = "SERIALNO" '病人流水号
    End Sub


    Public Overrides Sub Backup()
        ' Copies the whole structure, so later setter calls change mRecord alone and IsDirty then
        ' measures changes made since this call.
        mOldRecord = mRecord
    End Sub

    ''' <summary>
    ''' Discards edits by copying the snapshot back over the current record. After the copy the two
    ''' structures are equal, so clearing IsDirty matches what any setter would compute next.
    ''' </summary>
    Public Overrides Sub Restore()
        '将旧纪录复制回到当前的记录空间内
        mRecord = mOldRecord
        IsDirty = False
    End Sub

    Public Overrides Sub Clear()
        ' Both snapshots come from one default structure; each CType unboxes its own copy, so all
        ' strings become Nothing, all integers 0, and the two compare equal until a setter runs.
        Dim obj As Object = New typEmrInfirstpageMain
        mRecord = CType(obj, typEmrInfirstpageMain)
        mOldRecord = CType(obj, typEmrInfirstpageMain)
        Me.ResetStatus()
    End Sub

    ''' <summary>
    ''' Accepts every record. Save consults it only on the service-entry path, so any checks added
    ''' here run only for service-entry callers.
    ''' </summary>
    Public Overrides Function Validate() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Reloads the stored front page for the SerialNo already set on this object. It returns True
    ''' only when exactly one row matches and FillObject succeeds; zero or several rows, or a failed
    ''' query, return False without setting ErrDes here, and only a fill failure copies the result
    ''' set's message into ErrDes.
    ''' </summary>
    Public Overrides Function QueryData() As Boolean
        '此方法能实现获取一条记录信息
        Dim sqlStr As String, ds As New DB.Base.Data.Svc.DataResultSet
        ' The pre-query sync hook runs only for service-entry callers, before the key is read into
        ' the SQL text below.
        If IsSvcEntry Then SyncDataBeforeQuery()

        ' Single quotes in the serial number are doubled, so a value such as 12'3 becomes 12''3
        ' inside the literal and cannot close the string early.
        sqlStr = "Select * From " & Me.TableName & " Where " & Me.PKAry(0) & "='" & Replace(SerialNo, "'", "''") & "'"
        If Me.DataObj.GetRs(sqlStr, ds) Then
            ' A count other than one, for example two rows sharing a serial number, is treated as
            ' not found rather than loading either row.
            If ds.RowCount = 1 Then
                If ds.FillObject(Me) Then
                    Return True
                Else
                    Me.ErrDes = ds.ErrDes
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
    ''' Rebuilds FieldsObj from scratch on each call, so entries from an earlier call never linger.
    ''' Each column is added with four arguments: the column name, the current value from mRecord, a
    ''' companion value that is an empty string for text and Int32.MinValue for integers, and the
    ''' baseline value from mOldRecord.
    ''' </summary>
    Protected Overrides Sub InitSave()
        '构造FieldsObj对象
        FieldsObj = New TBFieldCollection
        With FieldsObj
            '增加修改后的字段数据
            .AddField("SERIALNO", IIf(IsNothing(mRecord.SerialNo), "", mRecord.SerialNo), "", mOldRecord.SerialNo)            '病人流水号
            .AddField("HOSPID", IIf(IsNothing(mRecord.HospID), "", mRecord.HospID), "", mOldRecord.HospID)                    '医院编号
            .AddField("PATIID", IIf(IsNothing(mRecord.PatiID), "", mRecord.PatiID), "", mOldRecord.PatiID)                    '病人编号
            .AddField("CLINICCARDID", IIf(IsNothing(mRecord.ClinicCardID), "", mRecord.ClinicCardID), "", mOldRecord.ClinicCardID)   '就诊卡号
            .AddField("INPATIID", IIf(IsNothing(mRecord.InPatiID), "", mRecord.InPatiID), "", mOldRecord.InPatiID)            '住院号
            ' Integer columns skip the IIf because an Integer cannot be Nothing; their companion
            ' argument is Int32.MinValue instead of an empty string.
            .AddField("INNO", mRecord.InNo, CInt(Int32.MinValue), mOldRecord.InNo)                                            '住院次数
            .AddField("IDCARD", IIf(IsNothing(mRecord.IDCard), "", mRecord.IDCard), "", mOldRecord.IDCard)                    '身份证
            .AddField("PATIPAYTYPEID", IIf(IsNothing(mRecord.PatiPayTypeID), "", mRecord.PatiPayTypeID), "", mOldRecord.PatiPayTypeID)    '当前结算类型
            .AddField("PATINAME", IIf(IsNothing(mRecord.PatiName), "", mRecord.PatiName), "", mOldRecord.PatiName)            '姓名
            .AddField("AGE", IIf(IsNothing(mRecord.Age), "", mRecord.Age), "", mOldRecord.Age)                                '年龄
            .AddField("INDAYS", mRecord.InDays, CInt(Int32.MinValue), mOldRecord.InDays)                                      '住院天数
            .AddField("SEXID", IIf(IsNothing(mRecord.SexID), "", mRecord.SexID), "", mOldRecord.SexID)                        '性别编码
            .AddField("SEXNAME", IIf(IsNothing(mRecord.SexName), "", mRecord.SexName), "", mOldRecord.SexName)                '性别
            ' This date-like string is passed without IIf, so a Nothing here reaches AddField as
            ' Nothing. DATE_ADMIT, DATE_DISCHARGE, DATE_TRANS, ARCHIVETIME and DIAGCONFIRMDATE
            ' below are handled the same way.
            .AddField("BIRTHDATE", mRecord.BirthDate, "", mOldRecord.BirthDate)                                                '出生日期
            .AddField("OCCUPATIONID", IIf(IsNothing(mRecord.OccupationID), "", mRecord.OccupationID), "", mOldRecord.OccupationID)    '职业编码
            .AddField("OCCUPATIONNAME", IIf(IsNothing(mRecord.OccupationName), "", mRecord.OccupationName), "", mOldRecord.OccupationName)    '职业
            .AddField("REGILOCID", IIf(IsNothing(mRecord.RegiLocID), "", mRecord.RegiLocID), "", mOldRecord.RegiLocID)        '现住址编码
            .AddField("REGILOCNAME", IIf(IsNothing(mRecord.RegiLocName), "", mRecord.RegiLocName), "", mOldRecord.RegiLocName)    '现住址
            .AddField("MARRIEDID", IIf(IsNothing(mRecord.MarriedID), "", mRecord.MarriedID), "", mOldRecord.MarriedID)            '婚姻编码
            .AddField("MARRIEDNAME", IIf(IsNothing(mRecord.MarriedName), "", mRecord.MarriedName), "", mOldRecord.MarriedName)    '婚姻状态
            .AddField("COUNTRYID", IIf(IsNothing(mRecord.CountryID), "", mRecord.CountryID), "", mOldRecord.CountryID)        '国家/地区编码
            .AddField("COUNTRYNAME", IIf(IsNothing(mRecord.CountryName), "", mRecord.CountryName), "", mOldRecord.CountryName)    '国家名称
            .AddField("NATIVEPLACEID", IIf(IsNothing(mRecord.NativePlaceID), "", mRecord.NativePlaceID), "", mOldRecord.NativePlaceID) '籍贯编码
            .AddField("NATIVEPLACENAME", IIf(IsNothing(mRecord.NativePlaceName), "", mRecord.NativePlaceName), "", mOldRecord.NativePlaceName)   '籍贯
            .AddField("NATIONALITYID", IIf(IsNothing(mRecord.NationalityID), "", mRecord.NationalityID), "", mOldRecord.NationalityID)             '民族代码
            .AddField("NATIONALITYNAME", IIf(IsNothing(mRecord.NationalityName), "", mRecord.NationalityName), "", mOldRecord.NationalityName)     '民族
            .AddField("REGILOCPOSTCODE", IIf(IsNothing(mRecord.RegiLocPostCode), "", mRecord.RegiLocPostCode), "", mOldRecord.RegiLocPostCode)     '现住址邮政编码
            .AddField("ENTID", IIf(IsNothing(mRecord.EntID), "", mRecord.EntID), "", mOldRecord.EntID)      '单位编码
            .AddField("ENTNAME", IIf(IsNothing(mRecord.EntName), "", mRecord.EntName), "", mOldRecord.EntName)  '单位
            .AddField("ENTADDR", IIf(IsNothing(mRecord.EntAddr), "", mRecord.EntAddr), "", mOldRecord.EntAddr)    '单位地址
            .AddField("ENTTELENUM", IIf(IsNothing(mRecord.EntTelenum), "", mRecord.EntTelenum), "", mOldRecord.EntTelenum)    '单位电话
            .AddField("ENTPOSTCODE", IIf(IsNothing(mRecord.EntPostCode), "", mRecord.EntPostCode), "", mOldRecord.EntPostCode)  '单位邮编
            .AddField("CONTACTORNAME", IIf(IsNothing(mRecord.ContactorName), "", mRecord.ContactorName), "", mOldRecord.ContactorName)   '联系人
            .AddField("RELATIONROLE", IIf(IsNothing(mRecord.RelationRole), "", mRecord.RelationRole), "", mOldRecord.RelationRole)       '联系人关系
            .AddField("CONT_TELENUM", IIf(IsNothing(mRecord.Cont_Telenum), "", mRecord.Cont_Telenum), "", mOldRecord.Cont_Telenum)       '联系人电话
            .AddField("CONT_ADDR", IIf(IsNothing(mRecord.Cont_Addr), "", mRecord.Cont_Addr), "", mOldRecord.Cont_Addr)           '联系人地址
            .AddField("ORGID_ADMITDIAG", IIf(IsNothing(mRecord.OrgID_AdmitDiag), "", mRecord.OrgID_AdmitDiag), "", mOldRecord.OrgID_AdmitDiag)   '入院诊断科别编码
            .AddField("ORGID_ADMITLOC", IIf(IsNothing(mRecord.OrgID_AdmitLoc), "", mRecord.OrgID_AdmitLoc), "", mOldRecord.OrgID_AdmitLoc)      '入院病区编码
            .AddField("ORGID_DISDIAG", IIf(IsNothing(mRecord.OrgID_DisDiag), "", mRecord.OrgID_DisDiag), "", mOldRecord.OrgID_DisDiag)          '出院诊断科别编码
            .AddField("ORGID_DISLOC", IIf(IsNothing(mRecord.OrgID_DisLoc), "", mRecord.OrgID_DisLoc), "", mOldRecord.OrgID_DisLoc)          '出院病区编码
            .AddField("ORGID_TRANSDIAG", IIf(IsNothing(mRecord.OrgID_TransDiag), "", mRecord.OrgID_TransDiag), "", mOldRecord.OrgID_TransDiag)  '转科科别编码
            .AddField("ORGNAME_ADMITDIAG", IIf(IsNothing(mRecord.OrgName_AdmitDiag), "", mRecord.OrgName_AdmitDiag), "", mOldRecord.OrgName_AdmitDiag)  '入院诊断科别
            .AddField("ORGNAME_ADMITLOC", IIf(IsNothing(mRecord.OrgName_AdmitLoc), "", mRecord.OrgName_AdmitLoc), "", mOldRecord.OrgName_AdmitLoc)  '入院病区
            .AddField("ORGNAME_DISDIAG", IIf(IsNothing(mRecord.OrgName_DisDiag), "", mRecord.OrgName_DisDiag), "", mOldRecord.OrgName_DisDiag)  '出院诊断科别
            .AddField("ORGNAME_DISLOC", IIf(IsNothing(mRecord.OrgName_DisLoc), "", mRecord.OrgName_DisLoc), "", mOldRecord.OrgName_DisLoc)    '出院病区
            .AddField("ORGNAME_TRANSDIAG", IIf(IsNothing(mRecord.OrgName_TransDiag), "", mRecord.OrgName_TransDiag), "", mOldRecord.OrgName_TransDiag)   '转科科别
            .AddField("DATE_ADMIT", mRecord.Date_Admit, "", mOldRecord.Date_Admit)                                            '入院日期
            .AddField("DATE_DISCHARGE", mRecord.Date_DisCharge, "", mOldRecord.Date_DisCharge)                                '出院日期
            .AddField("DATE_TRANS", mRecord.Date_Trans, "", mOldRecord.Date_Trans)                                            '转科日期
            ' Same integer pattern as INNO and INDAYS; ARCHIVEFLAG and ARCHIVESORT below follow it
            ' as well.
            .AddField("CHILDCN", mRecord.ChildCn, CInt(Int32.MinValue), mOldRecord.ChildCn)                                   '新生儿数
            .AddField("ADMITSRCID", IIf(IsNothing(mRecord.AdmitSrcID), "", mRecord.AdmitSrcID), "", mOldRecord.AdmitSrcID)    '入院来源编码
            .AddField("ADMITSTATUSID", IIf(IsNothing(mRecord.AdmitStatusID), "", mRecord.AdmitStatusID), "", mOldRecord.AdmitStatusID) '入院状态
            .AddField("SECRETGRADEID", IIf(IsNothing(mRecord.SecretGradeID), "", mRecord.SecretGradeID), "", mOldRecord.SecretGradeID) '密级编码
            .AddField("ARCHIVEFLAG", mRecord.ArchiveFlag, CInt(Int32.MinValue), mOldRecord.ArchiveFlag)                       '是否已归档
            .AddField("ARCHIVESORT", mRecord.ArchiveSort, CInt(Int32.MinValue), mOldRecord.ArchiveSort)                       '归档次数
            .AddField("ARCHIVETIME", mRecord.ArchiveTime, "", mOldRecord.ArchiveTime)                                         '归档时间
            .AddField("EMPID_ARCHIVER", IIf(IsNothing(mRecord.EmpID_Archiver), "", mRecord.EmpID_Archiver), "", mOldRecord.EmpID_Archiver)   '归档人
            .AddField("PATIEMAIL", IIf(IsNothing(mRecord.PatiEmail), "", mRecord.PatiEmail), "", mOldRecord.PatiEmail)        '邮箱
            .AddField("ORGID_DIAG_FULLCODE", IIf(IsNothing(mRecord.ORGID_DIAG_FULLCODE), "", mRecord.ORGID_DIAG_FULLCODE), "", mOldRecord.ORGID_DIAG_FULLCODE)    '入院科室ID分级码
            .AddField("ORGID_LOC_FULLCODE", IIf(IsNothing(mRecord.ORGID_LOC_FULLCODE), "", mRecord.ORGID_LOC_FULLCODE), "", mOldRecord.ORGID_LOC_FULLCODE)        '入院病区ID分级码
            .AddField("ORGID_DISDIAG_FULLCODE", IIf(IsNothing(mRecord.ORGID_DISDIAG_FULLCODE), "", mRecord.ORGID_DISDIAG_FULLCODE), "", mOldRecord.ORGID_DISDIAG_FULLCODE)    '出院科室ID分级码
            .AddField("ORGID_DISLOC_FULLCODE", IIf(IsNothing(mRecord.ORGID_DISLOC_FULLCODE), "", mRecord.ORGID_DISLOC_FULLCODE), "", mOldRecord.ORGID_DISLOC_FULLCODE)    '出院病区ID分级码
            .AddField("ORGID_TRANSDIAG_FULLCODE", IIf(IsNothing(mRecord.ORGID_TRANSDIAG_FULLCODE), "", mRecord.ORGID_TRANSDIAG_FULLCODE), "", mOldRecord.ORGID_TRANSDIAG_FULLCODE)    '转科科室ID分级码
            .AddField("BIRTHLOCID", IIf(IsNothing(mRecord.BirthLocID), "", mRecord.BirthLocID), "", mOldRecord.BirthLocID)     '出生地编码
            .AddField("BIRTHLOCNAME", IIf(IsNothing(mRecord.BirthLocName), "", mRecord.BirthLocName), "", mOldRecord.BirthLocName)      '出生地
            .AddField("REGILOCTELENUM", IIf(IsNothing(mRecord.RegiLocTelenum), "", mRecord.RegiLocTelenum), "", mOldRecord.RegiLocTelenum)      '现住址电话
            .AddField("DIAGCONFIRMDATE", mRecord.DiagConfirmDate, "", mOldRecord.DiagConfirmDate)                                          '确证日期
            .AddField("ORGID_TRANSLOC", IIf(IsNothing(mRecord.OrgID_TransLoc), "", mRecord.OrgID_TransLoc), "", mOldRecord.OrgID_TransLoc)  '转病区ID
            .AddField("ORGNAME_TRANSLOC", IIf(IsNothing(mRecord.OrgName_TransLoc), "", mRecord.OrgName_TransLoc), "", mOldRecord.OrgName_TransLoc) '转病区名称
            .AddField("ORGID_TRANSAGAINDIAG", IIf(IsNothing(mRecord.OrgID_TransAgainDiag), "", mRecord.OrgID_TransAgainDiag), "", mOldRecord.OrgID_TransAgainDiag)  '再转科室ID
            .AddField("ORGNAME_TRANSAGAINDIAG", IIf(IsNothing(mRecord.OrgName_TransAgainDiag), "", mRecord.OrgName_TransAgainDiag), "", mOldRecord.OrgName_TransAgainDiag) '再转科室名称

            ' These three column names are written in mixed case, unlike the upper-case names used
            ' for every other column in this collection.
            .AddField("FLAddr", IIf(IsNothing(mRecord.FLAddr), "", mRecord.FLAddr), "", mOldRecord.FLAddr) '封面住址
            .AddField("FLPostCode", IIf(IsNothing(mRecord.FLPostCode), "", mRecord.FLPostCode), "", mOldRecord.FLPostCode) '封面邮编
            .AddField("FLTeleNum", IIf(IsNothing(mRecord.FLTeleNum), "", mRecord.FLTeleNum), "", mOldRecord.FLTeleNum) '封面电话
            '再将主键数据写入到字段集中
            .PKAry = Me.PKAry
            '给表名赋值
            .TableName = Me.TableName
        End With
    End Sub

    ''' <summary>
    ''' Service-entry callers get the save sync hook and Validate before the base save; other
    ''' callers go straight to MyBase.Save. A False from Validate returns before MyBase.Save is
    ''' reached.
    ''' </summary>
    Public Overrides Function Save() As Boolean
        If Me.IsSvcEntry Then
            Me.SyncDataBeforeSave()
            If Not Me.Validate Then Return False
        End If

        Return MyBase.Save()

    End Function

    ''' <summary>
    ''' The body is empty, so on the service-entry path Save moves from this call straight to
    ''' Validate.
    ''' </summary>
    Public Overrides Sub SyncDataBeforeSave()
        '此方法不能删除，当存在需要将对象数据（FIELDS）同步到Record时实现代码
    End Sub

    ''' <summary>
    ''' The key of the record. QueryData and both SelectData queries filter on it, so it must be set
    ''' before calling either; SelectData also overwrites it with the value read back from the visit
    ''' row.
    ''' </summary>
    Public Property SerialNo() As String
        Get
            Return mRecord.SerialNo
        End Get
        Set(ByVal Value As String)
            mRecord.SerialNo = Value
            ' Each set compares the whole structure with the snapshot, so IsDirty turns True after
            ' a change and back to False when the value is restored. Example: after Backup with
            ' SerialNo "S1", setting "S2" gives True and setting "S1" again gives False. Nothing
            ' and "" differ in this comparison, so after Clear assigning "" still marks the object
            ' dirty.
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property HospID() As String
        Get
            Return mRecord.HospID
        End Get
        Set(ByVal Value As String)
            mRecord.HospID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property


    Public Property PatiID() As String
        Get
            Return mRecord.PatiID
        End Get
        Set(ByVal Value As String)
            mRecord.PatiID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ClinicCardID() As String
        Get
            Return mRecord.ClinicCardID
        End Get
        Set(ByVal Value As String)
            mRecord.ClinicCardID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property


    Public Property InPatiID() As String
        Get
            Return mRecord.InPatiID
        End Get
        Set(ByVal Value As String)
            mRecord.InPatiID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' SelectData fills this through Val, so an empty column gives 0 and a value such as "3" gives
    ''' 3.
    ''' </summary>
    Public Property InNo() As Integer
        Get
            Return mRecord.InNo
        End Get
        Set(ByVal Value As Integer)
            mRecord.InNo = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property IDCard() As String
        Get
            Return mRecord.IDCard
        End Get
        Set(ByVal Value As String)
            mRecord.IDCard = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' SelectData sets this to an empty string whenever it finds the visit row, rather than reading
    ''' a column for it.
    ''' </summary>
    Public Property PatiPayTypeID() As String
        Get
            Return mRecord.PatiPayTypeID
        End Get
        Set(ByVal Value As String)
            mRecord.PatiPayTypeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PatiName() As String
        Get
            Return mRecord.PatiName
        End Get
        Set(ByVal Value As String)
            mRecord.PatiName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Derived only when SelectData runs; setting BirthDate afterwards does not recompute it.
    ''' </summary>
    Public Property Age() As String
        Get
            Return mRecord.Age
        End Get
        Set(ByVal Value As String)
            mRecord.Age = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Plain storage here; the day count is worked out in SelectData, not in this setter.
    ''' </summary>
    Public Property InDays() As Integer
        Get
            Return mRecord.InDays
        End Get
        Set(ByVal Value As Integer)
            mRecord.InDays = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property SexID() As String
        Get
            Return mRecord.SexID
        End Get
        Set(ByVal Value As String)
            mRecord.SexID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property SexName() As String
        Get
            Return mRecord.SexName
        End Get
        Set(ByVal Value As String)
            mRecord.SexName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Age is derived from this value only inside SelectData, so changing it through this setter
    ''' leaves Age as it was.
    ''' </summary>
    Public Property BirthDate() As String
        Get
            Return mRecord.BirthDate
        End Get
        Set(ByVal Value As String)
            mRecord.BirthDate = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OccupationID() As String
        Get
            Return mRecord.OccupationID
        End Get
        Set(ByVal Value As String)
            mRecord.OccupationID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OccupationName() As String
        Get
            Return mRecord.OccupationName
        End Get
        Set(ByVal Value As String)
            mRecord.OccupationName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RegiLocID() As String
        Get
            Return mRecord.RegiLocID
        End Get
        Set(ByVal Value As String)
            mRecord.RegiLocID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RegiLocName() As String
        Get
            Return mRecord.RegiLocName
        End Get
        Set(ByVal Value As String)
            mRecord.RegiLocName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property MarriedID() As String
        Get
            Return mRecord.MarriedID
        End Get
        Set(ByVal Value As String)
            mRecord.MarriedID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property MarriedName() As String
        Get
            Return mRecord.MarriedName
        End Get
        Set(ByVal Value As String)
            mRecord.MarriedName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CountryID() As String
        Get
            Return mRecord.CountryID
        End Get
        Set(ByVal Value As String)
            mRecord.CountryID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property CountryName() As String
        Get
            Return mRecord.CountryName
        End Get
        Set(ByVal Value As String)
            mRecord.CountryName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property NativePlaceID() As String
        Get
            Return mRecord.NativePlaceID
        End Get
        Set(ByVal Value As String)
            mRecord.NativePlaceID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property NativePlaceName() As String
        Get
            Return mRecord.NativePlaceName
        End Get
        Set(ByVal Value As String)
            mRecord.NativePlaceName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property NationalityID() As String
        Get
            Return mRecord.NationalityID
        End Get
        Set(ByVal Value As String)
            mRecord.NationalityID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property NationalityName() As String
        Get
            Return mRecord.NationalityName
        End Get
        Set(ByVal Value As String)
            mRecord.NationalityName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RegiLocPostCode() As String
        Get
            Return mRecord.RegiLocPostCode
        End Get
        Set(ByVal Value As String)
            mRecord.RegiLocPostCode = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EntID() As String
        Get
            Return mRecord.EntID
        End Get
        Set(ByVal Value As String)
            mRecord.EntID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EntName() As String
        Get
            Return mRecord.EntName
        End Get
        Set(ByVal Value As String)
            mRecord.EntName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EntAddr() As String
        Get
            Return mRecord.EntAddr
        End Get
        Set(ByVal Value As String)
            mRecord.EntAddr = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EntTelenum() As String
        Get
            Return mRecord.EntTelenum
        End Get
        Set(ByVal Value As String)
            mRecord.EntTelenum = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EntPostCode() As String
        Get
            Return mRecord.EntPostCode
        End Get
        Set(ByVal Value As String)
            mRecord.EntPostCode = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ContactorName() As String
        Get
            Return mRecord.ContactorName
        End Get
        Set(ByVal Value As String)
            mRecord.ContactorName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RelationRole() As String
        Get
            Return mRecord.RelationRole
        End Get
        Set(ByVal Value As String)
            mRecord.RelationRole = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Cont_Telenum() As String
        Get
            Return mRecord.Cont_Telenum
        End Get
        Set(ByVal Value As String)
            mRecord.Cont_Telenum = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Cont_Addr() As String
        Get
            Return mRecord.Cont_Addr
        End Get
        Set(ByVal Value As String)
            mRecord.Cont_Addr = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_AdmitDiag() As String
        Get
            Return mRecord.OrgID_AdmitDiag
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_AdmitDiag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_AdmitLoc() As String
        Get
            Return mRecord.OrgID_AdmitLoc
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_AdmitLoc = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' SelectData leaves all four discharge organisation members empty while the visit row's Inflag
    ''' is non-zero.
    ''' </summary>
    Public Property OrgID_DisDiag() As String
        Get
            Return mRecord.OrgID_DisDiag
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_DisDiag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_DisLoc() As String
        Get
            Return mRecord.OrgID_DisLoc
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_DisLoc = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_TransDiag() As String
        Get
            Return mRecord.OrgID_TransDiag
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_TransDiag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgName_AdmitDiag() As String
        Get
            Return mRecord.OrgName_AdmitDiag
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName_AdmitDiag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgName_AdmitLoc() As String
        Get
            Return mRecord.OrgName_AdmitLoc
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName_AdmitLoc = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgName_DisDiag() As String
        Get
            Return mRecord.OrgName_DisDiag
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName_DisDiag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgName_DisLoc() As String
        Get
            Return mRecord.OrgName_DisLoc
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName_DisLoc = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgName_TransDiag() As String
        Get
            Return mRecord.OrgName_TransDiag
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName_TransDiag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' SelectData parses this with CDate to compute InDays, so it must hold text CDate can read
    ''' whenever SelectData reaches that step.
    ''' </summary>
    Public Property Date_Admit() As String
        Get
            Return mRecord.Date_Admit
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Admit = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' When this is empty after SelectData loads it, the day count runs up to the server date
    ''' instead.
    ''' </summary>
    Public Property Date_DisCharge() As String
        Get
            Return mRecord.Date_DisCharge
        End Get
        Set(ByVal Value As String)
            mRecord.Date_DisCharge = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property Date_Trans() As String
        Get
            Return mRecord.Date_Trans
        End Get
        Set(ByVal Value As String)
            mRecord.Date_Trans = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ChildCn() As Integer
        Get
            Return mRecord.ChildCn
        End Get
        Set(ByVal Value As Integer)
            mRecord.ChildCn = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property AdmitSrcID() As String
        Get
            Return mRecord.AdmitSrcID
        End Get
        Set(ByVal Value As String)
            mRecord.AdmitSrcID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property AdmitStatusID() As String
        Get
            Return mRecord.AdmitStatusID
        End Get
        Set(ByVal Value As String)
            mRecord.AdmitStatusID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property SecretGradeID() As String
        Get
            Return mRecord.SecretGradeID
        End Get
        Set(ByVal Value As String)
            mRecord.SecretGradeID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' SelectData does not assign this or the other archive members, so they keep whatever the
    ''' object already held from QueryData, Clear or a caller.
    ''' </summary>
    Public Property ArchiveFlag() As Integer
        Get
            Return mRecord.ArchiveFlag
        End Get
        Set(ByVal Value As Integer)
            mRecord.ArchiveFlag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ArchiveSort() As Integer
        Get
            Return mRecord.ArchiveSort
        End Get
        Set(ByVal Value As Integer)
            mRecord.ArchiveSort = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ArchiveTime() As String
        Get
            Return mRecord.ArchiveTime
        End Get
        Set(ByVal Value As String)
            mRecord.ArchiveTime = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property EmpID_Archiver() As String
        Get
            Return mRecord.EmpID_Archiver
        End Get
        Set(ByVal Value As String)
            mRecord.EmpID_Archiver = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property PatiEmail() As String
        Get
            Return mRecord.PatiEmail
        End Get
        Set(ByVal Value As String)
            mRecord.PatiEmail = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' The five full-code members are not assigned by SelectData; they change only through
    ''' QueryData, Clear, Restore or a caller.
    ''' </summary>
    Public Property ORGID_DIAG_FULLCODE() As String
        Get
            Return mRecord.ORGID_DIAG_FULLCODE
        End Get
        Set(ByVal Value As String)
            mRecord.ORGID_DIAG_FULLCODE = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property


    Public Property ORGID_LOC_FULLCODE() As String
        Get
            Return mRecord.ORGID_LOC_FULLCODE
        End Get
        Set(ByVal Value As String)
            mRecord.ORGID_LOC_FULLCODE = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ORGID_DISDIAG_FULLCODE() As String
        Get
            Return mRecord.ORGID_DISDIAG_FULLCODE
        End Get
        Set(ByVal Value As String)
            mRecord.ORGID_DISDIAG_FULLCODE = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ORGID_DISLOC_FULLCODE() As String
        Get
            Return mRecord.ORGID_DISLOC_FULLCODE
        End Get
        Set(ByVal Value As String)
            mRecord.ORGID_DISLOC_FULLCODE = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property ORGID_TRANSDIAG_FULLCODE() As String
        Get
            Return mRecord.ORGID_TRANSDIAG_FULLCODE
        End Get
        Set(ByVal Value As String)
            mRecord.ORGID_TRANSDIAG_FULLCODE = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' SelectData assigns this from the NativePlaceID column, not from a separate birth place
    ''' column.
    ''' </summary>
    Public Property BirthLocID() As String
        Get
            Return mRecord.BirthLocID
        End Get
        Set(ByVal Value As String)
            mRecord.BirthLocID = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property BirthLocName() As String
        Get
            Return mRecord.BirthLocName
        End Get
        Set(ByVal Value As String)
            mRecord.BirthLocName = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property RegiLocTelenum() As String
        Get
            Return mRecord.RegiLocTelenum
        End Get
        Set(ByVal Value As String)
            mRecord.RegiLocTelenum = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Not assigned by SelectData, so it keeps its previous value across that call.
    ''' </summary>
    Public Property DiagConfirmDate() As String
        Get
            Return mRecord.DiagConfirmDate
        End Get
        Set(ByVal Value As String)
            mRecord.DiagConfirmDate = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgID_TransLoc() As String
        Get
            Return mRecord.OrgID_TransLoc
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_TransLoc = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgName_TransLoc() As String
        Get
            Return mRecord.OrgName_TransLoc
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName_TransLoc = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' SelectData fills this from the second TransType 1 row in RowNo order; a third or later
    ''' transfer row leaves it unchanged.
    ''' </summary>
    Public Property OrgID_TransAgainDiag() As String
        Get
            Return mRecord.OrgID_TransAgainDiag
        End Get
        Set(ByVal Value As String)
            mRecord.OrgID_TransAgainDiag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property OrgName_TransAgainDiag() As String
        Get
            Return mRecord.OrgName_TransAgainDiag
        End Get
        Set(ByVal Value As String)
            mRecord.OrgName_TransAgainDiag = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' SelectData reads this from the visit query's FLAddr column, and InitSave saves it under the
    ''' mixed-case column name FLAddr.
    ''' </summary>
    Public Property FLAddr() As String
        Get
            Return mRecord.FLAddr
        End Get
        Set(ByVal Value As String)
            mRecord.FLAddr = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property FLPostCode() As String
        Get
            Return mRecord.FLPostCode
        End Get
        Set(ByVal Value As String)
            mRecord.FLPostCode = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    Public Property FLTeleNum() As String
        Get
            Return mRecord.FLTeleNum
        End Get
        Set(ByVal Value As String)
            mRecord.FLTeleNum = Value
            IsDirty = Not mOldRecord.Equals(mRecord)
        End Set
    End Property

    ''' <summary>
    ''' Fills the front page from visit, patient and transfer tables for the SerialNo already set on
    ''' this object. Every value goes through the property setters, so IsDirty ends up reflecting
    ''' differences from mOldRecord. No Backup is taken here. Returns False with ErrDes set when either
    ''' query fails or the first finds no row.
    ''' </summary>
    Function SelectData() As Boolean
        ' Reused for both queries; the second assignment replaces the visit query text once that
        ' query has been consumed.
        Dim Strsql As String
        Dim rs As New DB.Base.Data.Svc.DataResultSet
        Dim TransCount As Integer = 0    '定义一个标请，用于标示院内是否转过科

        ' Joins the inpatient visit a to visit b on patient and hospital, and to patient info c on
        ' patient. Column aliases rename source columns to the names read below, HospID comes from
        ' b.OrgID_Hosp, and the discharge organisation members come from a.OrgID_Diag,
        ' a.OrgName_Diag, a.OrgID_Loc and a.OrgName_Loc.
        Strsql = "Select a.SerialNo,b.OrgID_Hosp HospID,a.PatiID,a.ClinicCardID,a.InPatiID," & _
                 "InNo, IDCard,a.PatiPayTypeID,PatiName,SexID,SexName,BirthDate,OccupationID," & _
                 " OccupationName,RegiLocID,RegiLocName,MarriedID,MarriedName,CountryID," & _
                 " CountryName,NativePlaceID,NativePlaceName,NationalityID,NationalityName," & _
                 " RegiLocPostCode,EntID,EntName,EntAddr,EntTeleNum,EntPostCode,CTName ContactorName," & _
                 " CTRoleName RelationRole,CTTeleNum Cont_TeleNum,CTAddr Cont_Addr," & _
                 " a.OrgID_Diag OrgID_DisDiag,a.OrgName_Diag OrgName_DisDiag,a.OrgID_Loc OrgID_DisLoc,a.OrgName_Loc OrgName_DisLoc,Date_Admit," & _
                 " Date_DisCharge,ChildCn, AdmitSrcID, AdmitStatusID, PatiEmail, " & _
                 " FLAddr,FLPostCode,FLTeleNum,a.Inflag" & _
                 " From Pai_Visit a Inner Join Pa_Visit b On a.patiid=b.patiid and a.orgid_hosp=b.orgid_hosp " & _
                 " Inner Join Pa_Info c on a.patiid=c.patiid  " & _
                 " Where a.SerialNo='" & Replace(Me.SerialNo, "'", "''") & "'"
        ' A failed query skips everything below and falls to the final Else, which copies
        ' DataObj.ErrDes.
        If Me.DataObj.GetRs(Strsql, rs) Then
            If rs.RowCount = 0 Then
                ' The object keeps whatever values it held before, since no setter has run yet on
                ' this path.
                ErrDes = "未查询到该患者信息"
                Return False
            Else
                ' Each value is concatenated with "" so that a null column reaches the string
                ' setter as an empty string rather than Nothing; after Clear that alone is enough
                ' to make IsDirty True.
                Me.SerialNo = rs.ItemByNameEx("SerialNo") & ""

                Me.HospID = rs.ItemByNameEx("HospID") & ""

                Me.PatiID = rs.ItemByNameEx("PatiID") & ""

                Me.ClinicCardID = rs.ItemByNameEx("ClinicCardID") & ""

                Me.InPatiID = rs.ItemByNameEx("InPatiID")
                ' Val reads the leading number from the text, so "" gives 0 and "2" gives 2 before
                ' the Integer setter stores it.
                Me.InNo = Val(rs.ItemByNameEx("InNo") & "")
                Me.IDCard = rs.ItemByNameEx("IDCard") & ""
                ' Blanked on every successful load instead of being read from the query.
                Me.PatiPayTypeID = ""

                Me.PatiName = rs.ItemByNameEx("PatiName") & ""

                Me.SexID = rs.ItemByNameEx("SexID") & ""

                Me.SexName = rs.ItemByNameEx("SexName") & ""

                Me.BirthDate = rs.ItemByNameEx("BirthDate") & ""

                Me.OccupationID = rs.ItemByNameEx("OccupationID") & ""

                Me.OccupationName = rs.ItemByNameEx("OccupationName") & ""

                Me.RegiLocID = rs.ItemByNameEx("RegiLocID") & ""

                Me.RegiLocName = rs.ItemByNameEx("RegiLocName") & ""

                Me.MarriedID = rs.ItemByNameEx("MarriedID") & ""

                Me.MarriedName = rs.ItemByNameEx("MarriedName") & ""

                Me.CountryID = rs.ItemByNameEx("CountryID") & ""

                Me.CountryName = rs.ItemByNameEx("CountryName") & ""

                Me.NativePlaceID = rs.ItemByNameEx("NativePlaceID") & ""

                Me.NativePlaceName = rs.ItemByNameEx("NativePlaceName") & ""

                ' The birth place pair reuses the native place columns read just above.
                Me.BirthLocID = rs.ItemByNameEx("NativePlaceID") & ""

                Me.BirthLocName = rs.ItemByNameEx("NativePlaceName") & ""

                Me.NationalityID = rs.ItemByNameEx("NationalityID") & ""

                Me.NationalityName = rs.ItemByNameEx("NationalityName") & ""

                Me.RegiLocPostCode = rs.ItemByNameEx("RegiLocPostCode") & ""

                Me.EntID = rs.ItemByNameEx("EntID") & ""

                Me.EntName = rs.ItemByNameEx("EntName") & ""

                Me.EntAddr = rs.ItemByNameEx("EntAddr") & ""

                Me.EntTelenum = rs.ItemByNameEx("EntTeleNum") & ""

                Me.EntPostCode = rs.ItemByNameEx("EntPostCode") & ""

                Me.ContactorName = rs.ItemByNameEx("ContactorName") & ""

                Me.RelationRole = rs.ItemByNameEx("RelationRole") & ""

                Me.Cont_Telenum = rs.ItemByNameEx("Cont_TeleNum") & ""

                Me.Cont_Addr = rs.ItemByNameEx("Cont_Addr") & ""

                ' Inflag from the visit row decides the discharge organisation: any non-zero value
                ' blanks the four members, and 0 copies them from the row. The text is converted
                ' with CInt, so the column must hold a number.
                If CInt(rs.ItemByNameEx("Inflag") & "") <> 0 Then
                    Me.OrgID_DisDiag = ""
                    Me.OrgID_DisLoc = ""
                    Me.OrgName_DisDiag = ""
                    Me.OrgName_DisLoc = ""
                Else
                    Me.OrgID_DisDiag = rs.ItemByNameEx("OrgID_DisDiag") & ""
                    Me.OrgID_DisLoc = rs.ItemByNameEx("OrgID_DisLoc") & ""
                    Me.OrgName_DisDiag = rs.ItemByNameEx("OrgName_DisDiag") & ""
                    Me.OrgName_DisLoc = rs.ItemByNameEx("OrgName_DisLoc") & ""
                End If

                ' Must be assigned before InDays below, which parses it.
                Me.Date_Admit = rs.ItemByNameEx("Date_Admit") & ""

                Me.Date_DisCharge = rs.ItemByNameEx("Date_DisCharge") & ""

                ' Same Val conversion as InNo, so an empty column gives 0 children.
                Me.ChildCn = Val(rs.ItemByNameEx("ChildCn") & "")

                Me.AdmitSrcID = rs.ItemByNameEx("AdmitSrcID") & ""

                Me.AdmitStatusID = rs.ItemByNameEx("AdmitStatusID") & ""

                Me.Cont_Addr = rs.ItemByNameEx("Cont_Addr") & ""

                Me.PatiEmail = rs.ItemByNameEx("PatiEmail") & ""

                Me.FLAddr = rs.ItemByNameEx("FLAddr") & ""

                Me.FLPostCode = rs.ItemByNameEx("FLPostCode") & ""

                Me.FLTeleNum = rs.ItemByNameEx("FLTeleNum") & ""

                ' Placed after BirthDate is assigned, since it reads that property; moving it
                ' earlier would compute the age from the previous value.
                Me.Age = PubLib.StrGetAgeFromBirthday(BirthDate)

                ' Date_DisCharge was assigned with & "" above, so it is never Nothing here and
                ' Length is safe to read.
                If Me.Date_DisCharge.Length > 0 Then
                    ' Both dates are formatted as yyyy-MM-dd and parsed again, dropping the time
                    ' of day before the difference. Example: admitted at 23:50 and discharged at
                    ' 00:10 the next day gives 1 day, not 0.
                    Me.InDays = DateDiff(DateInterval.Day, CDate(CDate(Me.Date_Admit).ToString("yyyy-MM-dd")), CDate(CDate(Me.Date_DisCharge).ToString("yyyy-MM-dd")))
                Else
                    ' With no discharge date the count runs to the server's current date, fetched
                    ' already formatted as yyyy-MM-dd, so local clock differences do not affect
                    ' it.
                    Me.InDays = DateDiff(DateInterval.Day, CDate(CDate(Me.Date_Admit).ToString("yyyy-MM-dd")), CDate(DataObj.GetServerTime("yyyy-MM-dd")))
                End If

            End If

            ' Uses SerialNo as just read back from the visit row. ORDER BY RowNo fixes which
            ' transfer row counts as first and second in the loop below.
            Strsql = "select * from pai_transorgandbed where serialno='" & Replace(Me.SerialNo, "'", "''") & "' ORDER BY RowNo"
            ' A fresh result set is created so that no rows or position from the visit query carry
            ' into the transfer scan.
            rs = New DB.Base.Data.Svc.DataResultSet
            ' If this query fails, the function returns False with ErrDes taken from the data
            ' layer.
            If Me.DataObj.GetRs(Strsql, rs) Then
                ' With no transfer rows, the admission and transfer members are not assigned at
                ' all and keep their earlier values, so reusing the object for another serial
                ' number needs Clear first.
                If rs.RowCount > 0 Then
                    ' Walks every row in RowNo order; each row can only set members for its own
                    ' TransType.
                    Do While Not rs.EOF
                        ' Val("") is 0, so a row with an empty TransType is treated as an
                        ' admission row. When several rows have TransType 0, each overwrites the
                        ' admission members and the last one in RowNo order wins.
                        If Val(rs.ItemByNameEx("TransType") & "") = 0 Then
                            Me.OrgID_AdmitDiag = rs.ItemByNameEx("OrgID_Dest") & ""
                            Me.OrgID_AdmitLoc = rs.ItemByNameEx("OrgID_Loc_Dest") & ""
                            Me.OrgName_AdmitDiag = rs.ItemByNameEx("OrgName_Dest") & ""
                            Me.OrgName_AdmitLoc = rs.ItemByNameEx("OrgName_Loc_Dest") & ""
                        End If
                        ' TransType 1 rows are transfers. Only the first two are used, as the
                        ' counter TransCount controls.
                        If Val(rs.ItemByNameEx("TransType") & "") = 1 Then
                            ' Example: rows with TransType 0, 1, 1, 1 give admission data from the
                            ' first row, the first transfer from the second, the second transfer
                            ' from the third, and the fourth row changes nothing.
                            If TransCount = 0 Then
                                Me.OrgID_TransDiag = rs.ItemByNameEx("OrgID_Dest") & ""
                                Me.OrgID_TransLoc = rs.ItemByNameEx("OrgID_Loc_Dest") & ""
                                Me.OrgName_TransDiag = rs.ItemByNameEx("OrgName_Dest") & ""
                                Me.OrgName_TransLoc = rs.ItemByNameEx("OrgName_Loc_Dest") & ""
                                Me.Date_Trans = rs.ItemByNameEx("Date_Trans") & ""
                                TransCount = TransCount + 1
                            ElseIf TransCount = 1 Then
                                ' Only organisation ID and name are taken for the second transfer;
                                ' its ward and date columns are not read.
                                Me.OrgID_TransAgainDiag = rs.ItemByNameEx("OrgID_Dest") & ""
                                Me.OrgName_TransAgainDiag = rs.ItemByNameEx("OrgName_Dest") & ""
                                TransCount = TransCount + 1
                            End If
                        End If
                        ' Advancing here is what ends the loop at EOF; every branch above reaches
                        ' this line.
                        rs.MoveNext()
                    Loop
                End If

            Else
                ' By this point the visit row's values are already assigned, so the object holds a
                ' partial load while False is returned.
                ErrDes = DataObj.ErrDes
                Return False
            End If

        Else
            ' Failure of the visit query itself; no setter has run on this path, so the object is
            ' unchanged.
            ErrDes = DataObj.ErrDes
            Return False
        End If

        ' Reached after the visit row is loaded and the transfer query succeeded.
        Return True
    End Function

End Class
