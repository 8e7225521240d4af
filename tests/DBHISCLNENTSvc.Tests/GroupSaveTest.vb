Imports DB.Base.Data.Svc
Imports DB.HIS.CLN.ENT.Svc
Imports Xunit

''' <summary>
''' 组对象(DBOperListBase)在一个事务内保存各子对象, 一个失败则全部回滚
''' </summary>
Public Class GroupSaveTest
    ''' <summary>
    ''' ItemType tells the base list which child type it holds.
    ''' </summary>
    Private Class OrdList
        Inherits DBOperListBase
        Public Overrides ReadOnly Property ItemType() As Type
            Get
                Return GetType(EnCmoOrd)
            End Get
        End Property
    End Class

    Private Shared Function NewOrd(ByVal ordID As String) As EnCmoOrd
        Dim ord As New EnCmoOrd
        ord.OrdID = ordID
        ord.OrdName = ordID
        Return ord
    End Function

    <Fact>
    Public Sub GroupSaveRollsBackWhenOneChildFails()
        ' The row already stored as T3GS02 makes saving the second child fail.
        Exec("DELETE FROM Cmo_Ord WHERE OrdID IN ('T3GS01','T3GS02')", "INSERT INTO Cmo_Ord (OrdID) VALUES ('T3GS02')")
        Dim lst As New OrdList
        lst.DataObj = NewData()
        lst.Items.Add(NewOrd("T3GS01"))
        lst.Items.Add(NewOrd("T3GS02"))
        lst.SetDataObj()
        ' The list is marked dirty so Save actually writes.
        lst.IsDirty = True

        ' One child failing makes the whole save fail. T3GS01's insert is rolled back, and it
        ' stays IsNew, so the same list can be saved again.
        Assert.False(lst.Save())
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM Cmo_Ord WHERE OrdID='T3GS01'")))
        Assert.True(lst.Items(0).IsNew)

        Exec("DELETE FROM Cmo_Ord WHERE OrdID='T3GS02'")
        ' Once the conflicting row is gone, a retry of the same list stores both rows and clears
        ' IsNew.
        Assert.True(lst.Save(), lst.ErrDes)
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM Cmo_Ord WHERE OrdID IN ('T3GS01','T3GS02')")))
        Assert.False(lst.Items(0).IsNew)
        Exec("DELETE FROM Cmo_Ord WHERE OrdID IN ('T3GS01','T3GS02')")
    End Sub
End Class
