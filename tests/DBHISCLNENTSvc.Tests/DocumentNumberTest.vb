Imports DB.Base.Data.Svc
Imports DB.HIS.CLN.ENT.Svc
Imports Xunit

''' <summary>
''' 单据号: 操作员(或员工) + 服务器日期 + 序号, 序号接着表中当天的最大号
''' </summary>
Public Class DocumentNumberTest
    ''' <summary>
    ''' The date part of each number comes from the database server's clock, not the test machine's.
    ''' </summary>
    Private Shared Function Today() As String
        Return NewData().GetServerTime("yyyyMMdd")
    End Function

    ''' <summary>
    ''' Registers client T3DN with operator T3OP. Numbers issued through this client therefore start
    ''' with T3OP.
    ''' </summary>
    Private Shared Function WithClient(Of T As DBOperBase)(ByVal en As T) As T
        SetClient("T3DN", "T3OP")
        en.ClientID = "T3DN"
        en.DataObj = NewData()
        Return en
    End Function

    <Theory>
    <InlineData("Me_St_Hd", "InOutID", 6)>
    <InlineData("Me_Pu_Hd", "PuID", 4)>
    <InlineData("Me_Tk_Hd", "TakingID", 4)>
    <InlineData("Me_St_Hd_Lk", "RelateID", 4)>
    Public Sub OperatorDateSerial(ByVal table As String, ByVal column As String, ByVal width As Integer)
        Dim prefix As String = "T3OP" & Today()
        ' Clears earlier T3OP rows so the first number is predictable.
        Exec("DELETE FROM " & table & " WHERE " & column & " LIKE 'T3OP%'")
        Dim nextID As Func(Of String) =
            Function()
                Select Case table
                    Case "Me_St_Hd" : Return WithClient(New EnMeStHd).GetNextInOutID()
                    Case "Me_Pu_Hd" : Return WithClient(New EnMePuHd).GetNextPuID()
                    Case "Me_Tk_Hd" : Return WithClient(New EnMeTkHd).GetNextInOutID()
                    Case Else : Return WithClient(New EnMeStHdLk).GetNextRelateID()
                End Select
            End Function
        ' An empty table starts at serial 1, padded to the table's width: six digits for Me_St_Hd,
        ' four for the others.
        Assert.Equal(prefix & "1".PadLeft(width, "0"c), nextID())
        ' Me_St_Hd_Lk rows also need RelateTypeID and InOutID, so its INSERT lists two extra
        ' columns.
        Dim keys As String = If(table = "Me_St_Hd_Lk", ", RelateTypeID, InOutID) VALUES ('", ") VALUES ('")
        Dim more As String = If(table = "Me_St_Hd_Lk", "', '1', '1')", "')")
        Exec("INSERT INTO " & table & " (" & column & keys & prefix & "9".PadLeft(width, "0"c) & more,
             "INSERT INTO " & table & " (" & column & keys & prefix & "X" & more)
        Assert.Equal(prefix & "10".PadLeft(width, "0"c), nextID())
        Exec("DELETE FROM " & table & " WHERE " & column & " LIKE 'T3OP%'")
    End Sub

    <Fact>
    Public Sub FootIDIsEmployeeDateSerial()
        ' FootID takes the employee code passed to GetMaxFootID, then the server date, then a
        ' three-digit serial, e.g. 041 → 042.
        Dim prefix As String = "T3EMP" & Today()
        Exec("DELETE FROM Fi_Fo_Emp WHERE FootID LIKE 'T3EMP%'")
        Dim foot As New EnFiFoEmp
        foot.DataObj = NewData()
        Assert.Equal(prefix & "001", foot.GetMaxFootID("T3EMP"))
        Exec("INSERT INTO Fi_Fo_Emp (FootID, FootTypeID) VALUES ('" & prefix & "041', '1')")
        Assert.Equal(prefix & "042", foot.GetMaxFootID("T3EMP"))
        Exec("DELETE FROM Fi_Fo_Emp WHERE FootID LIKE 'T3EMP%'")
    End Sub

    <Fact>
    Public Sub OrderIDTimeAndRandomPartsAreZeroPadded()
        ' Operator code plus 16 characters: the time and random parts are padded to a fixed
        ' length.
        Assert.Equal("T3OP".Length + 16, WithClient(New EnCmoOrd).GetNewOrderID().Length)
    End Sub
End Class
