''' <summary>
''' Checks how Get_FullInventory_DT weighs open orders against stock for one part: pending quantity,
''' available stock (on hand minus pending) and the recommended amount to reach the minimum.
''' Processed orders are not counted as pending in any window shown.
''' </summary>
Public Class InventoryViewTests

    ''' <summary>
    ''' Stock 5, minimum 8; open orders installing in 3 and 9 days, one processed order.
    ''' </summary>
    Private Shared Function PartWithOrders() As Integer
        CreateWithOptions()
        Dim part As Integer = AddPart("White", 30, 60, 5, minOnHand:=8)
        AddOrder("SOON", Date.Today.AddDays(3), part)
        AddOrder("LATER", Date.Today.AddDays(9), part)
        AddOrder("DONE", Date.Today.AddDays(1), part)
        Execute("update t_OrderMaster set Processed = 1 where OrderNumber = 'DONE'")
        Return part
    End Function

    <Theory>
    <InlineData(0, 2)>
    <InlineData(7, 1)>
    <InlineData(10, 2)>
    Public Sub FullInventory_CountsOpenOrdersInItsWindow(days As Integer, pending As Integer)
        PartWithOrders()
        ' Installs fall 3 and 9 days out. A window of 7 counts only the first, while 10 and 0 both
        ' count the two open orders. Recommended is 8 minus available, for example 8 - (5 - 2) =
        ' 5.
        Dim row As DataRow = dbActions.Get_FullInventory_DT(False, days).Rows.Cast(Of DataRow).Single()
        Assert.Equal(pending, CInt(row("pendqty")))
        Assert.Equal(5 - pending, CInt(row("available")))
        Assert.Equal(8 - (5 - pending), CInt(row("recomended")))
        Assert.Equal("30", row("Width"))
    End Sub

    <Fact>
    Public Sub FullInventory_RecommendsNothingAboveTheMinimum()
        CreateWithOptions()
        AddPart("White", 30, 60, 9, minOnHand:=8)
        ' With 9 on hand over a minimum of 8, the shortfall does not go negative, so recommended
        ' is 0.
        Assert.Equal(0, CInt(dbActions.Get_FullInventory_DT(False, 0).Rows(0)("recomended")))
    End Sub

End Class
