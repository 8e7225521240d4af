Imports DB.Base.Data.Svc
Imports DB.HIS.CLN.ENT.Svc
Imports Xunit

''' <summary>
''' 挂号: 不分配人员的号别可以校验通过; 未预约的就诊(BookID 为空)按非预约处理
''' </summary>
Public Class RegistrationTest
    <Fact>
    Public Sub RegisterTypeWithoutEmployeeValidates()
        ' Removes rows with this ID or this input code that earlier runs left, so Validate only
        ' sees the row being built here.
        Exec("DELETE FROM Dt_Register WHERE RegistID='T3RG1' OR InputCode='T3RG'")
        Dim reg As New EnDtRegister
        reg.DataObj = NewData()
        reg.RegistID = "T3RG1"
        reg.RegistTypeID = "0001"
        reg.RegistName = "T3普通号"
        reg.InputStr = "T3PTH"
        reg.InputCode = "T3RG"
        ' No employee is set on the register type; the test expects Validate to pass anyway, and
        ' shows ErrDes if it does not.
        Assert.True(reg.Validate(), reg.ErrDes)
    End Sub

    <Fact>
    Public Sub VisitWithoutBookingIsNotBooked()
        ' The visit is inserted with only SerialNo and PatiID, so BookID is left empty, which is
        ' the non-booked case asserted below.
        Exec("DELETE FROM Pao_Visit WHERE SerialNo='T3RV1'", "INSERT INTO Pao_Visit (SerialNo, PatiID) VALUES ('T3RV1', 'T3RP1')")
        Dim visit As New EnPaoVisit
        visit.DataObj = NewData()
        visit.SerialNo = "T3RV1"
        Assert.True(visit.QueryData(), visit.ErrDes)
        Assert.False(visit.BlnIsBookVisit)
        Exec("DELETE FROM Pao_Visit WHERE SerialNo='T3RV1'")
    End Sub
End Class
