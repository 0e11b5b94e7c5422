''' <summary>
''' Drives the inventory jobs of Main and dbActions against a fresh SQLite file from
''' CreateWithOptions: receiving shipments, creating and finding parts, viewing, deleting, counting
''' actuals and updating minimums and prices. Most tests click menu items and buttons on a shown
''' Main while MessageBoxes answers and records every dialog. They then query the tables through
''' Scalar, often after the form is disposed. History rows are checked by ChangeID, such as SM1
''' after the first shipment and CM1 after the first count.
''' </summary>
Public Class InventoryJobTests

    Private Shared Sub AddShipmentRow(main As Main, color As String, width As String, height As String, qty As String, price As String, exact As Boolean)
        ' Cells go in grid order: colour, width, height, quantity, unit price, exact flag. A width
        ' may be a fraction string such as 23 1/2, which the save stores as 23.5.
        main.dgvRecShip.Rows.Add(color, width, height, qty, price, exact)
    End Sub

    <Fact>
    Public Sub ReceiveShipment_RecordsItCreatesMissingPartsAndAddsStock()
        CreateWithOptions()
        Dim existing As Integer = AddPart("White", 30, 60, 2)
        Using main As Main = ShowMain(), boxes As New MessageBoxes
            main.ReceiveShipmentToolStripMenuItem.PerformClick()
            AddShipmentRow(main, "White", "30", "60", "3", "11", False)
            AddShipmentRow(main, "Black", "23 1/2", "64", "4", "9.5", True)
            main.tbVendor.Text = "ACME"
            main.tbShipmentOrderNum.Text = "PO-7"
            main.btnSaveShipment.PerformClick()
            Assert.Equal({"Shipment Saved Successfully"}, boxes.Texts)
            ' After a successful save the grid is emptied, leaving only the new-row placeholder,
            ' so that row is left out of the count.
            Assert.Equal(0, main.dgvRecShip.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        End Using
        Assert.Equal("ACME|PO-7", Scalar("select Vendor || '|' || OrderNum from t_ShipMaster"))
        ' The White 30x60 part already had 2 on hand. Receiving 3 makes 5, so a matching colour,
        ' size and exact flag adds stock instead of creating a part.
        Assert.Equal(5L, Scalar("select QtyOnHand from t_items where ID = ?", existing))
        ' No Black part existed, so the save created one: (B) from the colour's short code, the
        ' width in fraction form, * for exact size, quantity 4, PricingID 1 and the row's price
        ' 9.5.
        Assert.Equal("(B) 23 1/2x64*|4|1|9.5", Scalar("select Description || '|' || QtyOnHand || '|' || PricingID || '|' || UnitPrice from t_items where Width = 23.5"))
        ' There is one history row for each shipment line, and both carry the first shipment's
        ' ChangeID.
        Assert.Equal(2L, Scalar("select count(*) from t_items_history where ChangeID = 'SM1'"))
    End Sub

    <Fact>
    Public Sub ReceiveShipment_WithoutVendor_SaysSoAndSavesNothing()
        CreateWithOptions()
        Using main As Main = ShowMain(), boxes As New MessageBoxes
            main.ReceiveShipmentToolStripMenuItem.PerformClick()
            AddShipmentRow(main, "White", "30", "60", "3", "11", False)
            main.btnSaveShipment.PerformClick()
            Assert.Equal({"Vendor is required"}, boxes.Texts)
        End Using
        ' The vendor check comes before any write, so no master row exists.
        Assert.Equal(0L, Scalar("select count(*) from t_ShipMaster"))
    End Sub

    <Fact>
    Public Sub Add_Shipment_FailingRow_RollsBackTheWholeShipment()
        CreateWithOptions()
        ' The table's columns mirror the grid. In the second row the width "wide" cannot be read
        ' as a number.
        Dim rows As New DataTable
        For Each name In {"Color", "Width", "Height", "QTY", "UnitPrice", "Exact"}
            rows.Columns.Add(name)
        Next
        rows.Rows.Add("White", "30", "60", "3", "11", "False")
        rows.Rows.Add("Black", "wide", "60", "3", "11", "False")
        Dim saved As Boolean = True
        Using boxes As New MessageBoxes
            ' The first row is valid, yet nothing is kept: the failing row raises one message and
            ' sets saved to False. Neither the master row nor the part that the first row would
            ' have created remains.
            dbActions.Add_Shipment(rows, "ACME", "", True, saved)
            Assert.Single(boxes.Texts)
        End Using
        Assert.False(saved)
        Assert.Equal(0L, Scalar("select count(*) from t_ShipMaster"))
        Assert.Equal(0L, Scalar("select count(*) from t_items"))
    End Sub

    <Fact>
    Public Sub CreatePart_KeepsExactSizePartsApartAndFindsThemAgain()
        CreateWithOptions()
        ' The exact flag is part of a part's identity, so the same colour and size give two IDs. A
        ' repeat CreatePart call returns the existing ID instead of adding a row, and GetItemID
        ' gives -1 when nothing matches.
        Dim plain As Integer = dbActions.CreatePart("White", 30, 60, False)
        Dim exact As Integer = dbActions.CreatePart("White", 30, 60, True)
        Assert.NotEqual(plain, exact)
        Assert.Equal(exact, dbActions.CreatePart("White", 30, 60, True))
        Assert.Equal(plain, dbActions.GetItemID("White", 30, 60, False))
        Assert.Equal(-1, dbActions.GetItemID("Black", 30, 60, False))
        Assert.Equal("(W) 30x60*", Scalar("select Description from t_items where ID = ?", exact))
    End Sub

    <Fact>
    Public Sub ViewInventory_HidesHPAndFiltersByColour()
        CreateWithOptions()
        AddPart("White", 30, 60, 1)
        AddPart("Black", 31, 60, 1)
        AddPart("Black", 32, 60, 1, description:="(B) HP")
        Using main As Main = ShowMain()
            main.ViewInventoryToolStripMenuItem.PerformClick()
            ' The HP description hides the third part. The rows come ordered by colour name, Black
            ' before White.
            Assert.Equal({"Black", "White"}, main.dgvViewInv.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
            ' Setting SelectedValue applies the filter, and All brings back both visible parts.
            main.cbViewColors.SelectedValue = "White"
            Assert.Equal({"White"}, main.dgvViewInv.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
            main.cbViewColors.SelectedValue = "All"
            Assert.Equal(2, main.dgvViewInv.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub InventoryGrids_CheckTheExactSizeBoxOfExactPartsOnly()
        CreateWithOptions()
        AddPart("White", 30, 60, 1, exact:=True)
        AddPart("White", 31, 60, 1)
        Using main As Main = ShowMain()
            ' Mono's check box cell draws only a Boolean True as checked.
            Dim boxes As Func(Of DataGridView, String, Object()) = Function(grid, column) grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(column).Value).ToArray()
            main.ViewInventoryToolStripMenuItem.PerformClick()
            ' Each of the three grids must hold Boolean True for the exact part and False for the
            ' other, in the same row order.
            Assert.Equal(New Object() {True, False}, boxes(main.dgvViewInv, "invExact"))
            main.EnterActualsToolStripMenuItem.PerformClick()
            Assert.Equal(New Object() {True, False}, boxes(main.dgvActuals, "cntExact"))
            main.UpdateMinimumsToolStripMenuItem.PerformClick()
            Assert.Equal(New Object() {True, False}, boxes(main.dgvMinimums, "minExact"))
        End Using
    End Sub

    <Fact>
    Public Sub Get_Pricing_ID_FindsThePricingRowByItsDescription()
        CreateWithOptions()
        ' The lookup works either through its own query or against a pricing table loaded once by
        ' Get_Pricing_DT. An unknown description gives -1.
        Assert.Equal(2, dbActions.Get_Pricing_ID("Container"))
        Dim pricing As DataTable = dbActions.Get_Pricing_DT()
        Assert.Equal(1, dbActions.Get_Pricing_ID("Stateside", pricing))
        Assert.Equal(-1, dbActions.Get_Pricing_ID("Air", pricing))
    End Sub

    <Fact>
    Public Sub ViewInventory_DeleteRemovesAnUnusedPart()
        CreateWithOptions()
        AddPart("White", 30, 60, 0)
        ' Answering Yes lets the delete confirmation go ahead.
        Using main As Main = ShowMain(), boxes As New MessageBoxes(DialogResult.Yes)
            main.ViewInventoryToolStripMenuItem.PerformClick()
            ' The right click on the first cell sets up the row that the context menu's Delete
            ' acts on. A part with no stock, orders or shipments is removed outright.
            RightClick(main.dgvViewInv, 0, 0)
            main.DeleteToolStripMenuItem.PerformClick()
            Assert.Equal({"Are you sure you want to delete this item?"}, boxes.Texts)
            Assert.Equal(0, main.dgvViewInv.Rows.Count)
        End Using
        Assert.Equal(0L, Scalar("select count(*) from t_items"))
    End Sub

    <Fact>
    Public Sub Delete_Item_RefusesStockAndPendingAndSoftDeletesAUsedPart()
        CreateWithOptions()
        Dim stocked As Integer = AddPart("White", 30, 60, 2)
        Dim pending As Integer = AddPart("White", 31, 60, 0)
        AddOrder("A1", Date.Today, pending)
        Dim shipped As Integer = AddPart("White", 32, 60, 0)
        ' The three parts cover three outcomes: stock on hand, a pending order line, and a part
        ' whose only reference is a shipment detail.
        Execute("insert into t_ShipDetail(MasterID, ItemID, QTY, UnitPrice) values (1, ?, 1, 1)", shipped)
        Dim deleted As Boolean
        Using boxes As New MessageBoxes
            dbActions.Delete_Item("White", 30, 60, False, deleted)
            dbActions.Delete_Item("White", 31, 60, False, deleted)
            ' Each refusal shows its own reason and leaves deleted False.
            Assert.False(deleted)
            Assert.Equal({"Unable to delete part!" & vbNewLine & vbNewLine & "On hand inventory exists",
                          "Unable to delete part!" & vbNewLine & vbNewLine & "Pending orders include this part"}, boxes.Texts)
        End Using
        dbActions.Delete_Item("White", 32, 60, False, deleted)
        Assert.True(deleted)
        ' A part that a shipment refers to is kept with Deleted = 1 rather than removed.
        Assert.Equal(1L, Scalar("select Deleted from t_items where ID = ?", shipped))
    End Sub

    <Fact>
    Public Sub EnterActuals_WritesACountOfTheChangedPartsOnly()
        CreateWithOptions()
        Dim counted As Integer = AddPart("White", 30, 60, 5)
        AddPart("White", 31, 60, 2)
        Using main As Main = ShowMain(), boxes As New MessageBoxes
            main.EnterActualsToolStripMenuItem.PerformClick()
            Dim view As DataView = CType(main.dgvActuals.DataSource, DataView)
            ' Only the first part's quantity is edited through the grid's DataView. The untouched
            ' second part must not appear in the count.
            view(0)("qtyonhand") = 9
            main.tbEmployee.Text = "SAM"
            main.btnUpdateActuals.PerformClick()
            Assert.Equal({"Actuals updated"}, boxes.Texts)
        End Using
        Assert.Equal("SAM", Scalar("select Employee from t_CountMaster"))
        ' The detail row keeps both quantities, the entered 9 over the previous 5, and the part's
        ' stock becomes 9.
        Assert.Equal(String.Format("{0}|9|5", counted), Scalar("select ItemID || '|' || NewQty || '|' || OldQty from t_CountDetail"))
        Assert.Equal(9L, Scalar("select QtyOnHand from t_items where ID = ?", counted))
        Assert.Equal(1L, Scalar("select count(*) from t_items_history where ChangeID = 'CM1'"))
    End Sub

    <Fact>
    Public Sub EnterActuals_NeedsAnEmployeeAndCancelReloads()
        CreateWithOptions()
        AddPart("White", 30, 60, 5)
        Using main As Main = ShowMain(), boxes As New MessageBoxes
            main.EnterActualsToolStripMenuItem.PerformClick()
            CType(main.dgvActuals.DataSource, DataView)(0)("qtyonhand") = 9
            ' The update is refused without an employee, and nothing is written.
            main.btnUpdateActuals.PerformClick()
            Assert.Equal({"Employee is a mandatory field"}, boxes.Texts)
            main.btnActualsCancel.PerformClick()
            ' Cancel reloads the grid from the database, so the unsaved 9 goes back to 5.
            Assert.Equal(5L, CType(main.dgvActuals.DataSource, DataView)(0)("qtyonhand"))
        End Using
        Assert.Equal(0L, Scalar("select count(*) from t_CountMaster"))
    End Sub

    <Fact>
    Public Sub UpdateAttributes_SavesChangedMinimumsAndPricesWithHistory()
        CreateWithOptions()
        Dim changed As Integer = AddPart("White", 30, 60, 5)
        AddPart("White", 31, 60, 2)
        Using main As Main = ShowMain(), boxes As New MessageBoxes
            main.UpdateMinimumsToolStripMenuItem.PerformClick()
            Dim view As DataView = CType(main.dgvMinimums.DataSource, DataView)
            view(0)("MinOnHand") = 6
            ' Only the first part changes. Its Cost column is stored as UnitPrice.
            view(0)("Cost") = 15.25
            main.btnUpdateMins.PerformClick()
            Assert.Equal({"Attributes updated"}, boxes.Texts)
        End Using
        Assert.Equal("6|15.25", Scalar("select MinOnHand || '|' || UnitPrice from t_items where ID = ?", changed))
        ' Scalar returns a Long, so the ID is widened for the comparison. The one history row
        ' whose ChangeID starts with Min belongs to the changed part.
        Assert.Equal(CLng(changed), Scalar("select ID from t_items_history where ChangeID like 'Min%'"))
    End Sub

End Class
