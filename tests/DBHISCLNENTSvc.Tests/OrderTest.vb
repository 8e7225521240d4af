Imports DB.Base.Data.Svc
Imports DB.HIS.AppGlobal.Svc
Imports DB.HIS.CLN.ENT.Svc
Imports Xunit

''' <summary>
''' 医嘱: 医嘱号、处方组名、持续频次
''' </summary>
Public Class OrderTest
    <Fact>
    Public Sub OrderIDAndPrescriptionGroupName()
        ' The order ID starts with the client's operator and the two-digit year.
        SetClient("T3OR", "T3DOC")
        Exec("DELETE FROM Cmo_Ord WHERE SerialNo='T3ORS1'")
        Dim ord As New EnCmoOrd
        ord.DataObj = NewData()
        ord.ClientID = "T3OR"
        Assert.StartsWith("T3DOC" & Now.ToString("yy"), ord.GetNewOrderID())

        ' With no orders under the serial the first group name is "处方1". Once 处方1 and 处方2 exist
        ' the next is "处方3", one past the existing groups.
        Assert.Equal("处方1", ord.GetDrugOrderGrpName("T3ORS1"))
        Exec("INSERT INTO Cmo_Ord (OrdID, SerialNo, OrdGrpName) VALUES ('T3ORD1', 'T3ORS1', '处方1')",
             "INSERT INTO Cmo_Ord (OrdID, SerialNo, OrdGrpName) VALUES ('T3ORD2', 'T3ORS1', '处方2')")
        Assert.Equal("处方3", ord.GetDrugOrderGrpName("T3ORS1"))
        Exec("DELETE FROM Cmo_Ord WHERE SerialNo='T3ORS1'")
    End Sub

    <Fact>
    Public Sub ConsistFrequenciesOnly()
        ' Only the frequency with ConsistFlag 1 should come back. The ConsistFlag 0 one must be
        ' left out.
        Exec("DELETE FROM DT_KN_ORDFREQ WHERE FreqID LIKE 'T3%'",
             "INSERT INTO DT_KN_ORDFREQ (FreqID, FreqName, ConsistFlag) VALUES ('T3QD', '每日一次', 1)",
             "INSERT INTO DT_KN_ORDFREQ (FreqID, FreqName, ConsistFlag) VALUES ('T3ST', '立即', 0)")
        Dim ids As List(Of String) = OrderModule.GetConsistOrdFreq().Select(Function(f) f.FreqID).ToList()
        Assert.Contains("T3QD", ids)
        Assert.DoesNotContain("T3ST", ids)
        Exec("DELETE FROM DT_KN_ORDFREQ WHERE FreqID LIKE 'T3%'")
    End Sub

    <Fact>
    Public Sub NewOrderGetsDepartmentOfClient()
        ' The extra pair sets the client's Org_Loc. SyncDataBeforeSave copies it into OrgID_Input,
        ' looks up its name in DT_ORG, and assigns an order ID starting with the operator.
        SetClient("T3OR", "T3DOC", "Org_Loc", "T3D1")
        Exec("DELETE FROM DT_ORG WHERE OrgID='T3D1'", "INSERT INTO DT_ORG (OrgID, OrgName) VALUES ('T3D1', '急诊科')")
        Dim ord As New EnCmoOrd
        ord.DataObj = NewData()
        ord.ClientID = "T3OR"
        ord.SyncDataBeforeSave()
        Assert.Equal("T3D1", ord.OrgID_Input)
        Assert.Equal("急诊科", ord.OrgName_Input)
        Assert.StartsWith("T3DOC", ord.OrdID)
    End Sub
End Class
