Imports DB.Base.Data.Svc
Imports DB.HIS.CLN.ENT.Svc
Imports Xunit

''' <summary>
''' 门诊号源 DT_PAO_CLINIC: 挂号占用/释放、预约、网络与本地预约各占一半、停诊
''' </summary>
Public Class ClinicQuotaTest
    ''' <summary>
    ''' The same date as the CurDate in the row that Setup inserts.
    ''' </summary>
    Private Shared ReadOnly Day As New DateTime(2030, 3, 5)

    Private Shared Function Setup() As DataAccess
        ' Resets the test clinic row to a limit of 2 visits and 9 reservations with nothing used
        ' and not stopped, and removes its bookings.
        Exec("DELETE FROM DT_PAO_CLINIC WHERE RegistID='T3R1'", "DELETE FROM PAO_BOOK WHERE RegistID='T3R1'",
             "INSERT INTO DT_PAO_CLINIC (CurDate, RegistID, DateTypeID, LimitAmount, UsedAmount, LimitResAmount, UsedResAmount, StopFlag) VALUES ('2030-3-5 0:00:00', 'T3R1', '1', 2, 0, 9, 0, 0)")
        ' Both settings are cleared, so each test starts with the default behaviour.
        SetSysConfig("NeedCheckOutRsrc", Nothing)
        SetSysConfig("BlnWebPaoBookUsed", Nothing)
        Return NewData()
    End Function

    Private Shared Function Used(ByVal column As String) As Integer
        Return CInt(Scalar("SELECT " & column & " FROM DT_PAO_CLINIC WHERE RegistID='T3R1'"))
    End Function

    ''' <summary>
    ''' Inserts a booking for the test clinic's date; the use mode is 2 for web and 1 for local in
    ''' the tests below.
    ''' </summary>
    Private Shared Sub Book(ByVal bookID As String, ByVal useMode As Integer)
        Exec("INSERT INTO PAO_BOOK (BookID, BookUseMode, Date_Book, DateTypeID, RegistID) VALUES ('" & bookID & "', " & useMode & ", '2030-03-05', '1', 'T3R1')")
    End Sub

    <Fact>
    Public Sub UseReleaseAndReserve()
        Dim da As DataAccess = Setup()
        ' Two uses fill the limit of 2, so one more fails.
        Assert.True(EnDtPaoClinic.Use(Day, "T3R1", "1", 2, da))
        Assert.False(EnDtPaoClinic.Use(Day, "T3R1", "1", 1, da))
        ' After releasing 1, UsedAmount is 1.
        Assert.True(EnDtPaoClinic.Release(Day, "T3R1", "1", 1, da))
        Assert.Equal(1, Used("UsedAmount"))
        ' A reservation raises both counters: UsedAmount goes from 1 to 10, past its limit of 2,
        ' and UsedResAmount goes to 9.
        Assert.True(EnDtPaoClinic.UseRes(Day, "T3R1", "1", 9, da))
        Assert.Equal(10, Used("UsedAmount"))
        Assert.Equal(9, Used("UsedResAmount"))
        ' A tenth reservation exceeds LimitResAmount 9, but passing False as the last argument
        ' lets it through.
        Assert.False(EnDtPaoClinic.UseRes(Day, "T3R1", "1", 1, da))
        Assert.True(EnDtPaoClinic.UseRes(Day, "T3R1", "1", 1, da, False))
        SetSysConfig("NeedCheckOutRsrc", "0")
        ' With NeedCheckOutRsrc set to "0", Use succeeds even though UsedAmount is far over its
        ' limit.
        Assert.True(EnDtPaoClinic.Use(Day, "T3R1", "1", 1, da))
        SetSysConfig("NeedCheckOutRsrc", Nothing)
    End Sub

    <Fact>
    Public Sub WebAndLocalBookingsShareTheReservations()
        Dim da As DataAccess = Setup()
        Book("T3B1", 2) : Book("T3B2", 2) : Book("T3B3", 2)
        ' Three web bookings plus 1 is allowed, 3 plus 2 is not, and 4 plus 1 is not, so the web
        ' share of the 9 reservations is 4.
        Assert.True(EnDtPaoClinic.IsValidWebRes(Day, "T3R1", "1", 1, da))
        Assert.False(EnDtPaoClinic.IsValidWebRes(Day, "T3R1", "1", 2, da))
        Book("T3B4", 2)
        Assert.False(EnDtPaoClinic.IsValidWebRes(Day, "T3R1", "1", 1, da))

        SetSysConfig("BlnWebPaoBookUsed", "1")
        Book("T3B5", 1) : Book("T3B6", 1) : Book("T3B7", 1) : Book("T3B8", 1)
        ' With BlnWebPaoBookUsed set to "1", four local bookings plus 1 is allowed and plus 2 is
        ' not, so the local share is 5, the rest of the 9.
        Assert.True(EnDtPaoClinic.IsValidLocalRes(Day, "T3R1", "1", 1, da))
        Assert.False(EnDtPaoClinic.IsValidLocalRes(Day, "T3R1", "1", 2, da))
        Book("T3B9", 1)
        Assert.False(EnDtPaoClinic.IsValidLocalRes(Day, "T3R1", "1", 1, da))
        SetSysConfig("BlnWebPaoBookUsed", Nothing)
        ' With the setting cleared, 9 more are accepted despite the five local bookings on file,
        ' so the local split is enforced only while the setting is "1".
        Assert.True(EnDtPaoClinic.IsValidLocalRes(Day, "T3R1", "1", 9, da))
        Exec("DELETE FROM PAO_BOOK WHERE RegistID='T3R1'")
    End Sub

    <Fact>
    Public Sub StoppedClinic()
        Dim da As DataAccess = Setup()
        ' IsStop takes the date as text and reads StopFlag.
        Assert.False(EnDtPaoClinic.IsStop("2030-03-05", "T3R1", "1", da))
        Exec("UPDATE DT_PAO_CLINIC SET StopFlag=1 WHERE RegistID='T3R1'")
        Assert.True(EnDtPaoClinic.IsStop("2030-03-05", "T3R1", "1", da))
        ' Once the clinic is stopped, both Use and the web reservation check refuse even though
        ' quota is free.
        Assert.False(EnDtPaoClinic.Use(Day, "T3R1", "1", 1, da))
        Assert.False(EnDtPaoClinic.IsValidWebRes(Day, "T3R1", "1", 1, da))
    End Sub
End Class
