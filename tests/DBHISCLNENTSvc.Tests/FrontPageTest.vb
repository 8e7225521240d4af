Imports DB.Base.Data.Svc
Imports DB.HIS.CLN.ENT.Svc
Imports Xunit

''' <summary>
''' 病案首页 EnEmrInfirstpageMain.SelectData: 由就诊、患者与转科记录填写
''' </summary>
Public Class FrontPageTest
    <Fact>
    Public Sub SelectDataFillsFromVisitPatientAndTransfers()
        ' Seeds one patient, one inpatient visit and four transfer rows. Row 1 (TransType 0) is
        ' the admitting department; rows 2–4 (TransType 1) are transfers, and only row 2 has a
        ' transfer time.
        Exec("DELETE FROM Pa_Info WHERE PatiID='T3FP01'", "DELETE FROM Pa_Visit WHERE PatiID='T3FP01'", "DELETE FROM Emr_Infirstpage_Main WHERE SerialNo='T3FPS1'",
             "DELETE FROM Pai_Visit WHERE SerialNo='T3FPS1'", "DELETE FROM Pai_TransOrgAndBed WHERE SerialNo='T3FPS1'",
             "INSERT INTO Pa_Info (PatiID, PatiName, BirthDate, IDCard) VALUES ('T3FP01', '李四', '1990-03-07', '110101199003071234')",
             "INSERT INTO Pa_Visit (PatiID, OrgID_Hosp) VALUES ('T3FP01', 'T3H')",
             "INSERT INTO Pai_Visit (SerialNo, PatiID, OrgID_Hosp, InPatiID, OrgID_Diag, OrgName_Diag, Date_Admit, Date_Discharge) VALUES ('T3FPS1', 'T3FP01', 'T3H', 'T3IN9', 'D9', '儿科', '2026-01-01 23:50:00', '2026-01-05 00:10:00')",
             "INSERT INTO Pai_TransOrgAndBed (SerialNo, RowNo, TransType, OrgID_Dest, OrgName_Dest) VALUES ('T3FPS1', 1, 0, 'D1', '内科')",
             "INSERT INTO Pai_TransOrgAndBed (SerialNo, RowNo, TransType, OrgID_Dest, OrgName_Dest, Date_Trans) VALUES ('T3FPS1', 2, 1, 'D2', '外科', '2026-01-02 09:00:00')",
             "INSERT INTO Pai_TransOrgAndBed (SerialNo, RowNo, TransType, OrgID_Dest, OrgName_Dest) VALUES ('T3FPS1', 3, 1, 'D3', '骨科')",
             "INSERT INTO Pai_TransOrgAndBed (SerialNo, RowNo, TransType, OrgID_Dest, OrgName_Dest) VALUES ('T3FPS1', 4, 1, 'D4', '眼科')")
        Dim fp As New EnEmrInfirstpageMain
        fp.DataObj = NewData()
        fp.SerialNo = "T3FPS1"
        Assert.True(fp.SelectData(), fp.ErrDes)
        ' HospID comes from the visit's OrgID_Hosp.
        Assert.Equal("T3H", fp.HospID)
        Assert.Equal("李四", fp.PatiName)
        ' The discharge department name is taken from the visit's OrgName_Diag.
        Assert.Equal("儿科", fp.OrgName_DisDiag)
        ' Admission ten minutes before midnight and discharge ten minutes after midnight four
        ' calendar days later gives 4. That is just over three days of elapsed time, so days are
        ' counted by calendar date.
        Assert.Equal(4, fp.InDays)
        ' The expected age is worked out at test time with the same birth date, so the test keeps
        ' passing as years go by.
        Assert.Equal(PubAge(New Date(1990, 3, 7)), fp.Age)
        ' The TransType 0 row gives the admitting department. The first TransType 1 row gives the
        ' transfer department and its time, and the second gives the next transfer.
        Assert.Equal("D1", fp.OrgID_AdmitDiag)
        Assert.Equal("D2", fp.OrgID_TransDiag)
        Assert.NotEqual("", fp.Date_Trans)
        Assert.Equal("D3", fp.OrgID_TransAgainDiag)
        Assert.True(fp.Save(), fp.ErrDes)
        ' Save writes the birth date taken from the patient record into the front page row.
        Assert.Equal(New Date(1990, 3, 7), CDate(Scalar("SELECT BirthDate FROM Emr_Infirstpage_Main WHERE SerialNo='T3FPS1'")))

        ' An unknown serial number makes SelectData return False with a fixed message.
        fp.SerialNo = "T3NONE"
        Assert.False(fp.SelectData())
        Assert.Equal("未查询到该患者信息", fp.ErrDes)
    End Sub

    ''' <summary>
    ''' Whole years between birth and today, minus one if this year's birthday hasn't come yet. For
    ''' example, someone born in March and checked in February gets the year difference minus 1.
    ''' </summary>
    Private Shared Function PubAge(ByVal birth As Date) As String
        Dim age As Integer = Now.Year - birth.Year
        If birth.AddYears(age) > Now.Date Then age -= 1
        Return age.ToString
    End Function
End Class
