Imports DB.Base.Data.Svc
Imports DB.HIS.CLN.ENT.Svc
Imports Xunit

''' <summary>
''' 患者查询: 住院(EqPaiPaInfo)与门诊(EqPaoPaInfo)按各种号查出患者及就诊信息
''' </summary>
Public Class PatientLookupTest
    ''' <summary>
    ''' The client carries OrgID_Hosp T3H, and the inpatient visit is current (InFlag 1, CurrentFlag
    ''' 1) with admission number 2. The outpatient visit and receipt hang off the same patient.
    ''' </summary>
    Private Shared Sub Setup()
        SetClient("T3PL", "T3OP", "OrgID_Hosp", "T3H")
        Exec("DELETE FROM Pa_Info WHERE PatiID='T3PL01'", "DELETE FROM Pa_Visit WHERE PatiID='T3PL01'",
             "DELETE FROM Pai_Visit WHERE SerialNo='T3PLS1'", "DELETE FROM Pao_Visit WHERE SerialNo='T3PLO1'",
             "DELETE FROM Pai_Diag WHERE SerialNo='T3PLS1'", "DELETE FROM Pao_Rek WHERE RekID='T3PLR1'",
             "DELETE FROM PA_PAYTYPE WHERE PatiPayTypeID='T3PT'",
             "INSERT INTO PA_PAYTYPE (PatiPayTypeID, PatiPayTypeName, PayFaceTypeID) VALUES ('T3PT', '自费', 'F1')",
             "INSERT INTO Pa_Info (PatiID, PatiName, ClinicCardID, PatiPayTypeID) VALUES ('T3PL01', '张三', 'T3CARD1', 'T3PT')",
             "INSERT INTO Pa_Visit (PatiID, OrgID_Hosp, OutPatiID, InPatiID) VALUES ('T3PL01', 'T3H', 'T3OUT1', 'T3IN1')",
             "INSERT INTO Pai_Visit (SerialNo, PatiID, InPatiID, BedID, InFlag, CurrentFlag, InNo_Hosp, PatiPayTypeID) VALUES ('T3PLS1', 'T3PL01', 'T3IN1', 'T3BED1', 1, 1, 2, 'T3PT')",
             "INSERT INTO Pai_Diag (SerialNo, DiagTypeID, RowNo, DiagRoleID, DiagID, DiagName) VALUES ('T3PLS1', '0200', 1, '00', 'D1', '肺炎')",
             "INSERT INTO Pao_Visit (SerialNo, PatiID, PatiPayTypeID) VALUES ('T3PLO1', 'T3PL01', 'T3PT')",
             "INSERT INTO Pao_Rek (RekID, SerialNo, PatiID) VALUES ('T3PLR1', 'T3PLO1', 'T3PL01')")
    End Sub

    ''' <summary>
    ''' Each lookup gets a fresh query object, so no values from an earlier lookup carry over.
    ''' </summary>
    Private Shared Function Pai() As EqPaiPaInfo
        Dim q As New EqPaiPaInfo
        q.DataObj = NewData()
        q.ClientID = "T3PL"
        Return q
    End Function

    Private Shared Function Pao() As EqPaoPaInfo
        Dim q As New EqPaoPaInfo
        q.DataObj = NewData()
        q.ClientID = "T3PL"
        Return q
    End Function

    <Fact>
    Public Sub InpatientLookups()
        Setup()
        Dim q As EqPaiPaInfo = Pai()
        Assert.True(q.QueryDataByPatiID("T3PL01"), q.ErrDes)
        Assert.Equal("张三", q.PatiName)
        ' The default pay type name comes from PA_PAYTYPE through the patient's PatiPayTypeID.
        Assert.Equal("自费", q.PatiPayTypeName_Default)
        q = Pai()
        Assert.True(q.QueryDataByClinicCardID("T3CARD1"), q.ErrDes)
        Assert.Equal("T3PL01", q.PatiID)
        q = Pai()
        ' The inpatient number leads to the visit's SerialNo, and the diagnosis name is filled
        ' from Pai_Diag.
        Assert.True(q.QueryDataByInPatiID("T3IN1"), q.ErrDes)
        Assert.Equal("T3PLS1", q.SerialNo)
        Assert.Equal("肺炎", q.DiagName_Visit)
        q = Pai()
        Assert.True(q.QueryDataBySerialNo("T3PLS1"), q.ErrDes)
        Assert.Equal("张三", q.PatiName)
        q = Pai()
        Assert.True(q.QueryDataByBedID("T3BED1"), q.ErrDes)
        Assert.Equal("T3PLS1", q.SerialNo)
        ' Only the matching admission number (2) is found; 3 is not.
        Assert.True(Pai().QueryDataByInPatiIDAndInNo("T3IN1", "2"))
        Assert.False(Pai().QueryDataByInPatiIDAndInNo("T3IN1", "3"))
        Assert.False(Pai().QueryDataByPatiID("T3NONE"))
        ' A bed lookup only finds visits still in hospital: with InFlag 0 it fails.
        Exec("UPDATE Pai_Visit SET InFlag=0 WHERE SerialNo='T3PLS1'")
        Assert.False(Pai().QueryDataByBedID("T3BED1"))

        ' Registering the client again without OrgID_Hosp makes lookups fail, with ErrDes naming
        ' that setting.
        SetClient("T3PL", "T3OP")
        q = Pai()
        Assert.False(q.QueryDataByPatiID("T3PL01"))
        Assert.Contains("OrgID_Hosp", q.ErrDes)
    End Sub

    <Fact>
    Public Sub OutpatientLookups()
        Setup()
        Dim q As EqPaoPaInfo = Pao()
        Assert.True(q.QueryDataByOutPatiID("T3OUT1"), q.ErrDes)
        Assert.Equal("张三", q.PatiName)
        q = Pao()
        Assert.True(q.QueryDataBySerialNo("T3PLO1"), q.ErrDes)
        Assert.Equal("T3PL01", q.PatiID)
        q = Pao()
        ' A receipt ID leads back to its outpatient visit's SerialNo.
        Assert.True(q.QueryDataByOutRekID("T3PLR1"), q.ErrDes)
        Assert.Equal("T3PLO1", q.SerialNo)
        q = Pao()
        Assert.True(q.QueryDataByPatiID("T3PL01"), q.ErrDes)
        Assert.Equal("T3OUT1", q.OutPatiID)
        Assert.False(Pao().QueryDataByOutPatiID("T3NONE"))
    End Sub

    <Fact>
    Public Sub UnlistedSexNameStaysAsGiven()
        ' PatiNote holds "name,sex". A sex name not in the known list is kept as text, and SexID
        ' stays empty. No DataObj is needed for this.
        Dim q As New EqPaoPaInfo
        q.PatiNote = "张三,未知"
        Assert.Equal("未知", q.SexName)
        Assert.Equal("", q.SexID)
    End Sub
End Class
