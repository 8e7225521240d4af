''' <summary>
''' Two calls take a total plus item and type IDs, write two amounts back through ByRef parameters
''' and return a Boolean, alongside a Boolean property.
''' </summary>
Public Interface IInnerApport

    Function ExecInnerBurdenItem(ByVal TotalAmount As Decimal, ByRef PatiAmount As Decimal, ByRef PayTypeAmount As Decimal, ByVal ItemID As String, ByVal TypeID As String) As Boolean
    Function ExecInnerBurdenCate(ByVal TotalAmount As Decimal, ByRef PatiAmount As Decimal, ByRef PayTypeAmount As Decimal, ByVal ItemID As String, ByVal TypeID As String) As Boolean

    Property BlnIsItemBurdened() As Boolean


End Interface
