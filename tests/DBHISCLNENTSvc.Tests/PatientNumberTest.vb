Imports DB.Base.Data.Svc
Imports DB.HIS.CLN.ENT.Svc
Imports Xunit

''' <summary>
''' 患者号、住院号的发号规则; 锁定标志; 收据号段规则; 身份证与邮编校验
''' </summary>
Public Class PatientNumberTest

    <Fact>
    Public Sub NewPatiIDFollowsIssueRule()
        SetClient("T3PN", "T3OP")
        ' Seeds the highest ZZT3 ID so the next number under rule 2 can be predicted.
        Exec("DELETE FROM Pa_Info WHERE PatiID LIKE 'ZZT3%'", "INSERT INTO Pa_Info (PatiID) VALUES ('ZZT3000041')")
        Dim pati As New EnPaInfo
        pati.DataObj = NewData()
        pati.ClientID = "T3PN"

        SetSysConfig("PatiIDIssueRule", Nothing)
        ' With no issue rule, the ID starts with the operator and the server's two-digit year.
        Assert.StartsWith("T3OP" & pati.DataObj.GetServerTime("yy"), pati.GetNewPatiID())
        SetSysConfig("PatiIDIssueRule", "0")
        ' Rule "0" issues no ID at all.
        Assert.Equal("", pati.GetNewPatiID())
        SetSysConfig("PatiIDIssueRule", "2")
        SetSysConfig("PatiIDLen", "10")
        ' Rule 2 takes the highest ten-character ID and adds one to its trailing number, keeping
        ' the width: …041 → …042.
        Assert.Equal("ZZT3000042", pati.GetNewPatiID())
        Exec("INSERT INTO Pa_Info (PatiID) VALUES ('ZZT3X999999')")
        ' An eleven-character ID is ignored, because only IDs of PatiIDLen are considered.
        Assert.Equal("ZZT3000042", pati.GetNewPatiID())
        Exec("INSERT INTO Pa_Info (PatiID) VALUES ('ZZT3X99999')")
        ' The highest ten-character ID is now ZZT3X99999, whose trailing digits can't grow within
        ' ten characters. The call returns "" and ErrDes reports the ten-digit range as used up.
        Assert.Equal("", pati.GetNewPatiID())
        Assert.Contains("10位患者编码资源用尽", pati.ErrDes)
        SetSysConfig("PatiIDIssueRule", Nothing)
        SetSysConfig("PatiIDLen", Nothing)
        Exec("DELETE FROM Pa_Info WHERE PatiID LIKE 'ZZT3%'")
    End Sub

    <Fact>
    Public Sub NewInPatiIDFollowsIssueRuleAndLength()
        ' The client's Org_Loc is X01. HospID, both lengths and the starting value are set so that
        ' each branch below can be reached.
        SetClient("T3IP", "T3OP", "Org_Loc", "X01")
        SetSysConfig("HospID", "T3H")
        SetSysConfig("InPatiIDLen", "17")
        SetSysConfig("InPatiIDLen2", "18")
        SetSysConfig("InPatiIDBegin", "B3")
        Exec("DELETE FROM Pai_Visit WHERE SerialNo LIKE 'T3IP%'",
             "INSERT INTO Pai_Visit (SerialNo, InPatiID) VALUES ('T3IP1', '90000000000000041')")

        SetSysConfig("InPatiIDIssueRule", "2")
        ' Rule 2 with the 17-digit length: the highest 17-digit ID plus one.
        Assert.Equal("90000000000000042", PaPubType.GetNewInPatiID("T3IP"))
        SetClient("T3IP", "T3OP", "Org_Loc", "T3H01")
        ' With Org_Loc T3H01 instead of X01 (HospID is T3H), the expected result is the configured
        ' InPatiIDBegin value, B3.
        Assert.Equal("B3", PaPubType.GetNewInPatiID("T3IP"))

        SetSysConfig("InPatiIDIssueRule", "1")
        ' Rule 1 is server date plus a four-digit serial. The 0001 case is only checked when no
        ' row exists yet for today.
        Dim today As String = NewData().GetServerTime("yyyyMMdd")
        If Scalar("SELECT Max(InPatiID) FROM Pai_Visit WHERE InPatiID LIKE '" & today & "%'") Is Nothing Then
            Assert.Equal(today & "0001", PaPubType.GetNewInPatiID("T3IP"))
        End If
        Exec("INSERT INTO Pai_Visit (SerialNo, InPatiID) VALUES ('T3IP2', '" & today & "9998')")
        ' …9998 → …9999 under rule 1.
        Assert.Equal(today & "9999", PaPubType.GetNewInPatiID("T3IP"))

        SetSysConfig("InPatiIDIssueRule", "0")
        ' Rule "0" issues nothing.
        Assert.Equal("", PaPubType.GetNewInPatiID("T3IP"))
        Exec("DELETE FROM Pai_Visit WHERE SerialNo LIKE 'T3IP%'")
        ' These settings are shared across tests, so each one is cleared.
        For Each cfg As String In {"HospID", "InPatiIDLen", "InPatiIDLen2", "InPatiIDBegin", "InPatiIDIssueRule"}
            SetSysConfig(cfg, Nothing)
        Next
    End Sub

    <Fact>
    Public Sub InPatiIDRule3TakesTheFirstFreeNumber()
        SetClient("T3IP", "T3OP")
        SetSysConfig("InPatiIDLen", "9")
        SetSysConfig("InPatiIDIssueRule", "3")
        Exec("DELETE FROM Pai_Visit WHERE SerialNo LIKE 'T3IP%'",
             "INSERT INTO Pai_Visit (SerialNo, InPatiID) VALUES ('T3IP1', '930000001'), ('T3IP3', '930000002'), ('T3IP4', '930000003'), ('T3IP5', '930000005')")
        ' Rule 3 fills the first gap: 4.
        Assert.Equal("930000004", PaPubType.GetNewInPatiID("T3IP"))
        Exec("INSERT INTO Pai_Visit (SerialNo, InPatiID) VALUES ('T3IP2', '930000001'), ('T3IP6', '930000004')")
        ' With 4 now taken, and 1 stored twice, the next free number is 6, so duplicate rows don't
        ' affect the result.
        Assert.Equal("930000006", PaPubType.GetNewInPatiID("T3IP"))
        SetSysConfig("InPatiIDLen", "10")
        Exec("INSERT INTO Pai_Visit (SerialNo, InPatiID) VALUES ('T3IP7', '9300000001'), ('T3IP8', '9300000003')")
        ' At length 10 the nine-digit rows are ignored. Among 1 and 3 the first gap is 2.
        Assert.Equal("9300000002", PaPubType.GetNewInPatiID("T3IP"))
        Exec("DELETE FROM Pai_Visit WHERE SerialNo LIKE 'T3IP%'")
        SetSysConfig("InPatiIDLen", Nothing)
        SetSysConfig("InPatiIDIssueRule", Nothing)
    End Sub

    <Fact>
    Public Sub InPatiIDFromTranCounters()
        SetClient("T3SN", "T3OP", "OrgID_Hosp", "T3H1")
        SetSysConfig("HospID", "T3H2")
        Exec("DELETE FROM PAI_INPATIID_AVL WHERE OrgID_Hosp LIKE 'T3H%'", "DELETE FROM DT_TRAN_NUM WHERE OrgID_Hosp LIKE 'T3H%'",
             "INSERT INTO DT_TRAN_NUM (OrgID_Hosp, TranType, NewTranID) VALUES ('T3H1', 1, 'A0009')",
             "INSERT INTO DT_TRAN_NUM (OrgID_Hosp, TranType, NewTranID) VALUES ('T3H2', 1, 'B0100')")
        ' The counter row for the client's OrgID_Hosp (T3H1) is returned, and the stored value
        ' moves up one with its width kept: A0009 → A0010.
        Assert.Equal("A0009", PaPubType.GetInPatiIDFromSendNum("T3SN"))
        Assert.Equal("A0010", CStr(Scalar("SELECT NewTranID FROM DT_TRAN_NUM WHERE OrgID_Hosp='T3H1'")))
        Exec("DELETE FROM DT_TRAN_NUM WHERE OrgID_Hosp='T3H1'")
        ' With no row for T3H1, the counter for the configured HospID (T3H2) is used instead:
        ' B0100 → B0101.
        Assert.Equal("B0100", PaPubType.GetInPatiIDFromSendNum("T3SN"))
        Assert.Equal("B0101", CStr(Scalar("SELECT NewTranID FROM DT_TRAN_NUM WHERE OrgID_Hosp='T3H2'")))
        SetSysConfig("HospID", Nothing)
        Exec("DELETE FROM DT_TRAN_NUM WHERE OrgID_Hosp LIKE 'T3H%'")
        ' With no counter row for either hospital the call throws. It also throws once the client
        ' has no OrgID_Hosp.
        Assert.Throws(Of Exception)(Function() PaPubType.GetInPatiIDFromSendNum("T3SN"))
        SetClient("T3SN", "T3OP")
        Assert.Throws(Of Exception)(Function() PaPubType.GetInPatiIDFromSendNum("T3SN"))
    End Sub

    <Fact>
    Public Sub LockFlagFollowsDepositBalance()
        ' Deposit minus self-paid is 1000 − 700 = 300 for T3LK1, which is not above CtrAmount 300.
        ' For T3LK2 it is 1000 − 600 = 400, which is above.
        Exec("DELETE FROM Pai_Visit WHERE SerialNo LIKE 'T3LK%'",
             "INSERT INTO Pai_Visit (SerialNo, Sum_Deposit, CtrAmount, Sum_Self, LockFlag) VALUES ('T3LK1', 1000, 300, 700, 0)",
             "INSERT INTO Pai_Visit (SerialNo, Sum_Deposit, CtrAmount, Sum_Self, LockFlag) VALUES ('T3LK2', 1000, 300, 600, 1)")
        SetSysConfig("BlnContrlLockFlag", "1")
        Assert.True(PaPubType.UpdateLockFlag("T3LK1", NewData()))
        Assert.True(PaPubType.UpdateLockFlag("T3LK2", NewData()))
        ' At or below the control amount the visit is locked (1); above it the lock is cleared
        ' (0).
        Assert.Equal(1, CInt(Scalar("SELECT LockFlag FROM Pai_Visit WHERE SerialNo='T3LK1'")))
        Assert.Equal(0, CInt(Scalar("SELECT LockFlag FROM Pai_Visit WHERE SerialNo='T3LK2'")))
        SetSysConfig("BlnContrlLockFlag", "0")
        Exec("UPDATE Pai_Visit SET LockFlag=5 WHERE SerialNo='T3LK1'")
        ' With control switched off the call still returns True but leaves LockFlag as it was (5).
        Assert.True(PaPubType.UpdateLockFlag("T3LK1", NewData()))
        Assert.Equal(5, CInt(Scalar("SELECT LockFlag FROM Pai_Visit WHERE SerialNo='T3LK1'")))
        SetSysConfig("BlnContrlLockFlag", Nothing)
        Exec("DELETE FROM Pai_Visit WHERE SerialNo LIKE 'T3LK%'")
    End Sub

    <Fact>
    Public Sub InvoiceNumberRules()
        SetSysConfig("OutSettleInvIDCreateMode", "2")
        ' Mode "2" for outpatient settlement maps to user entry with config. With the setting
        ' cleared, plain outpatient receipts are numbered by the system.
        Assert.Equal(PaPubType.EnumInvIDCreateMode.InvIDCreateByUserWithCfg, PaPubType.GetInvIDCreateMode(PaPubType.EnumInvType.PaoRekPayType))
        SetSysConfig("OutSettleInvIDCreateMode", Nothing)
        Assert.Equal(PaPubType.EnumInvIDCreateMode.InvIDCreateBySystem, PaPubType.GetInvIDCreateMode(PaPubType.EnumInvType.PaoRek))

        Dim invStr As String = "0001-0100", invNow As String = ""
        ' Taking 0010–0020 out of 0001–0100 splits it into two ranges, and the next current number
        ' is the first left, 0001.
        Assert.True(PaPubType.GetBackInvStrAndInvNow(invStr, "0010", "0020", invNow))
        Assert.Equal("0001-0009,0021-0100", invStr)
        Assert.Equal("0001", invNow)
        ' 9 numbers in 0001–0009 plus 80 in 0021–0100 = 89.
        Assert.Equal(89L, PaPubType.GetInvoiceCount(invStr))
        ' Single numbers count 1 each: 1 + 10 + 1 = 12.
        Assert.Equal(12L, PaPubType.GetInvoiceCount("0050,0001-0010,0060"))
        Assert.Equal(1L, PaPubType.GetInvoiceCount("0007-0007"))
        ' The start is the first number of the first range, even when a later range runs
        ' backwards.
        Assert.Equal("0021", PaPubType.GetStartInvStrNo("0021-0100,0100-0050"))
        ' A new range may only be accepted when it lies wholly outside the existing ones.
        ' Overlapping either end, covering a range, or covering a single stored number all fail.
        Assert.True(PaPubType.ValiInInvStrRule("0100-0200", "0300", "0400"))
        Assert.False(PaPubType.ValiInInvStrRule("0100-0200", "0150", "0250"))
        Assert.False(PaPubType.ValiInInvStrRule("0100-0200", "0050", "0150"))
        Assert.False(PaPubType.ValiInInvStrRule("0100-0200", "0050", "0250"))
        Assert.False(PaPubType.ValiInInvStrRule("0150", "0100", "0200"))
        ' A returned range must lie inside the held range: 0120–0130 passes, 0150–0250 runs past
        ' 0200 and fails.
        Assert.True(PaPubType.ValiBackInvStrRule("0100-0200", "0120", "0130"))
        Assert.False(PaPubType.ValiBackInvStrRule("0100-0200", "0150", "0250"))
    End Sub

    <Fact>
    Public Sub PayModeCodeReadsBack()
        Assert.Equal(PaPubType.enumPayMode.eiPOCheck, PaPubType.GetPayMode(PaPubType.GetPayModeID(PaPubType.enumPayMode.eiPOCheck)))
    End Sub

    <Fact>
    Public Sub IDCardAndPostcodeChecks()
        Dim birth As Date
        ' The 18-character form yields the birth date from its date part. A month of 13 or a
        ' ten-character string is rejected.
        Assert.True(PaPubType.ValidateIDCard("110101199003071234", birth))
        Assert.Equal(New Date(1990, 3, 7), birth)
        Assert.False(PaPubType.ValidateIDCard("110101199013071234", birth))
        Assert.False(PaPubType.ValidateIDCard("1101011990", birth))
        ' The 15-digit form carries a two-digit year, which is read as 19xx: 85 → 1985 and 25 →
        ' 1925.
        Assert.True(PaPubType.ValidateIDCard("110101851123123", birth))
        Assert.Equal(New Date(1985, 11, 23), birth)
        Assert.True(PaPubType.ValidateIDCard("110101250315123", birth))
        Assert.Equal(New Date(1925, 3, 15), birth)
        ' A postcode must be exactly six digits: a letter or a seventh digit fails.
        Assert.True(PaPubType.ValidatePostalCode("100080"))
        Assert.False(PaPubType.ValidatePostalCode("10008A"))
        Assert.False(PaPubType.ValidatePostalCode("1000801"))
    End Sub
End Class
