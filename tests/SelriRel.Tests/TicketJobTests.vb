''' <summary>
''' Drives the order-entry panel of Main, the ticket list, and the EditTicket, ViewAlts and Process
''' windows through their menu items, buttons and grid cells. It then checks grid contents, message
''' texts and the rows left in t_OrderMaster, t_OrderDetail, t_items and t_items_history. Each test
''' first calls CreateWithOptions, then seeds parts with AddPart and orders with AddOrder, and
''' compares the part ids that AddPart returns with stored ItemID values. Message boxes are answered
''' inside a MessageBoxes scope, which records their texts in the order they appeared. Database
''' checks come after the Using block has disposed the form.
''' </summary>
Public Class TicketJobTests

    ''' <summary>
    ''' Only Location, Width and Height are typed (columns 0 to 2); the form itself fills column 3
    ''' (Assigned Size) and column 4 (count), which is what the tests read back.
    ''' </summary>
    Private Shared Function EnterRow(main As Main, location As String, width As String, height As String) As DataGridViewRow
        ' Rows.Add() with no arguments returns the new row's index, and the row is fetched through
        ' that index.
        Dim row As DataGridViewRow = main.dgvCustOrder.Rows(main.dgvCustOrder.Rows.Add())
        row.Cells(0).Value = location
        row.Cells(1).Value = width
        row.Cells(2).Value = height
        Return row
    End Function

    ''' <summary>
    ''' The colour is chosen after the order-entry panel is open. It is set by SelectedValue, so on
    ''' this panel the value is the colour name, such as "White".
    ''' </summary>
    Private Shared Function OpenOrderEntry(colour As String) As Main
        Dim main As Main = ShowMain()
        main.EnterOrderToolStripMenuItem.PerformClick()
        main.cbColors.SelectedValue = colour
        Return main
    End Function

    <Fact>
    Public Sub EnterOrder_SavesTheOrderWithItsAssignedPartsAndCustomLines()
        CreateWithOptions()
        Dim part As Integer = AddPart("White", 30, 60, 5)
        ' MessageBoxes is given No as its answer, and the single recorded text is the success
        ' message.
        Using main As Main = OpenOrderEntry("White"), boxes As New MessageBoxes(DialogResult.No)
            main.tbOrderNum.Text = "1001"
            Dim kitchen = EnterRow(main, "kitchen", "30", "60")
            ' Row 0 is 30x60 and exactly matches the one White part, so it is assigned at once,
            ' and its count of 5 is that part's stock.
            Assert.Equal("(W) 30x60", kitchen.Cells(3).Value)
            Assert.Equal(5, kitchen.Cells(4).Value)
            EnterRow(main, "den", "50", "90")
            ' RightClick selects column 0 of row 1, the 50x90 den row, for which no part exists;
            ' SetCustom then marks that row as a custom line.
            RightClick(main.dgvCustOrder, 0, 1)
            main.SetCustomToolStripMenuItem.PerformClick()
            main.tbAddress.Text = "1 Main St"
            main.btnOrderSave.PerformClick()
            Assert.StartsWith("Order Successfully Entered.", boxes.Texts.Single())
        End Using
        ' IncludesCustoms is 1 because one line was set custom.
        Assert.Equal("1|1 Main St", Scalar("select IncludesCustoms || '|' || Address from t_OrderMaster where OrderNumber = '1001'"))
        ' Locations are stored upper-cased, and the custom den line is stored with ItemID -2
        ' instead of a part id.
        Assert.Equal(String.Format("KITCHEN:{0},DEN:-2", part), Scalar("select group_concat(Location || ':' || ItemID) from (select * from t_OrderDetail order by ID)"))
    End Sub

    <Fact>
    Public Sub EnterOrder_RefusesWhatItsRulesRefuse()
        CreateWithOptions()
        AddPart("White", 30, 60, 5)
        AddOrder("TAKEN", Date.Today)
        Using main As Main = OpenOrderEntry("White"), boxes As New MessageBoxes
            EnterRow(main, "kitchen", "30", "60")
            ' The first save has no order number; each later save fixes only the fault named by
            ' the previous message.
            main.btnOrderSave.PerformClick()
            ' The ZALRALIA check ignores case: the number is typed in lower case, yet it is
            ' refused with the upper-case message.
            main.tbOrderNum.Text = "zalralia-1"
            main.btnOrderSave.PerformClick()
            main.tbOrderNum.Text = "NEW1"
            ' NEW1 passes every number check and is refused only because the address is empty.
            main.btnOrderSave.PerformClick()
            main.tbOrderNum.Text = "TAKEN"
            main.tbAddress.Text = "1 Main St"
            ' TAKEN already exists from AddOrder, so the duplicate check runs last and the save is
            ' refused again.
            main.btnOrderSave.PerformClick()
            Assert.Equal({"Order Number Required", "Manually entered tickets may not contain ZALRALIA", "Address is required",
                          "This order number already exists. " & vbNewLine & "Please enter another"}, boxes.Texts)
        End Using
        ' After four refusals, the order seeded by AddOrder is still the only one.
        Assert.Equal(1L, Scalar("select count(*) from t_OrderMaster"))
    End Sub

    <Fact>
    Public Sub GenerateNumber_FollowsTheHighestLWFNumber()
        CreateWithOptions()
        AddOrder("1234", Date.Today)
        Using main As Main = OpenOrderEntry("White")
            main.btnGenerateNumber.PerformClick()
            Assert.Equal("LWF1", main.tbOrderNum.Text)
            AddOrder("LWF9", Date.Today)
            AddOrder("LWF41", Date.Today)
            main.btnGenerateNumber.PerformClick()
            Assert.Equal("LWF42", main.tbOrderNum.Text)
            Assert.False(main.tbOrderNum.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AssignedSize_OnlyALaterInstallTakesPartsOutOfStock()
        CreateWithOptions()
        AddPart("White", 30, 60, 0)
        Using main As Main = OpenOrderEntry("White")
            main.dtpInstallDate.Value = Date.Now.AddDays(10)
            Assert.Equal("(W) 30x60", EnterRow(main, "kitchen", "30", "60").Cells(3).Value)
            main.dtpInstallDate.Value = Date.Now.AddHours(1)
            Assert.Equal("", EnterRow(main, "den", "30", "60").Cells(3).Value)
        End Using
    End Sub

    <Fact>
    Public Sub ChangingTheColour_RederivesTheAssignedSizes()
        CreateWithOptions()
        AddPart("White", 30, 60, 2)
        AddPart("Black", 30.5, 60, 2)
        Using main As Main = OpenOrderEntry("White")
            Dim row = EnterRow(main, "kitchen", "30", "60")
            main.cbColors.SelectedValue = "Black"
            Assert.Equal("(B) 30.5x60", row.Cells(3).Value)
        End Using
    End Sub

    <Fact>
    Public Sub ViewAlternatives_SendsTheChosenPartBack()
        CreateWithOptions()
        AddPart("White", 30, 60, 2)
        AddPart("White", 31, 66, 2)
        Using main As Main = OpenOrderEntry("White")
            Dim row = EnterRow(main, "kitchen", "30", "60")
            ' A row with no height yet has no Assigned Size; its count is 0.
            Dim den = EnterRow(main, "den", "31", Nothing)
            ' Column 0, row 0 is the 30x60 kitchen row, whose current assignment is one of the two
            ' White parts listed.
            RightClick(main.dgvCustOrder, 0, 0)
            main.ViewAlternativesToolStripMenuItem.PerformClick()
            Dim alts As ViewAlts = Opened(Of ViewAlts)()
            Assert.Equal(2, alts.dgvAlts.Rows.Count)
            alts.dgvAlts.CurrentCell = alts.dgvAlts(0, 1)
            ' The Update button is hidden; a double-click on the row sends it back.
            CallHidden(alts.dgvAlts, GetType(DataGridView), "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 1))
            Assert.Equal("(W) 31x66", row.Cells(3).Value)
            ' Sending a part back changes only the row it was opened for; the den row keeps its
            ' count of 0.
            Assert.Equal(0, den.Cells(4).Value)
            ' Choosing a part closes the alternatives window.
            Assert.True(alts.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub ViewAlternatives_WithoutAlternatives_SaysSoAndLowStockListsTheFittingPart()
        CreateWithOptions()
        ' The only part is 23.5x64, half an inch over in both sizes, and has 0 in stock, so it
        ' appears only when low stock is included.
        AddPart("White", 23.5, 64, 0)
        Using main As Main = OpenOrderEntry("White")
            EnterRow(main, "k1", "23", "63")
            RightClick(main.dgvCustOrder, 0, 0)
            main.ViewAlternativesToolStripMenuItem.PerformClick()
            Dim alts As ViewAlts = Opened(Of ViewAlts)()
            Assert.Equal("No alternatives exist", alts.lblError.Text)
            ' The window keeps its size: the box stays below the labels.
            Assert.True(alts.Panel1.Top > alts.lblColor.Bottom)
            ' Checking Low Stock reloads the list straight away, without another menu click.
            alts.cbLowStock.Checked = True
            Opened(Of ViewAlts)()
            Assert.Equal({"(W) 23.5x64"}, alts.dgvAlts.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
            Assert.True(alts.Panel1.Top > alts.dgvAlts.Bottom)
        End Using
    End Sub

    <Fact>
    Public Sub OrderGrids_SizeUpdatesFillTheSizeColumnsAndDeleteRowKeepsTheNewRow()
        CreateWithOptions()
        AddPart("White", 23.5, 64, 4)
        ' The order is dated two days ahead and holds one 30x60 line, which the ticket list shows
        ' as its only row.
        AddOrder("A1", Date.Today.AddDays(2), AddPart("White", 30, 60, 2))
        Using main As Main = OpenOrderEntry("White"), boxes As New MessageBoxes(DialogResult.Yes)
            Dim row = EnterRow(main, "kitchen", "30", "60")
            ' Update_Cust_Order(row, width, height) writes both sizes into row 0, then derives the
            ' Assigned Size and count from the new sizes: 23.5x64 matches the 4-in-stock part.
            main.Update_Cust_Order(0, 23.5, 64)
            Assert.Equal("23.5|64|(W) 23.5x64|4", String.Join("|", row.Cells.Cast(Of DataGridViewCell).Skip(1).Select(Function(c) c.Value)))
            ' Deleting while the new row is selected leaves the grid as it was: one line plus the
            ' new row.
            RightClick(main.dgvCustOrder, 0, main.dgvCustOrder.NewRowIndex)
            main.DeleteRowToolStripMenuItem.PerformClick()
            Assert.Equal(2, main.dgvCustOrder.Rows.Count)

            main.ViewOrdersToolStripMenuItem.PerformClick()
            RightClick(main.dgvCustTickets, 1, 0)
            main.EditTicketToolStripMenuItem.PerformClick()
            Dim edit As EditTicket = Opened(Of EditTicket)()
            edit.Update_Cust_Order(0, 23.5, 64)
            RightClick(edit.dgvEditTicket, 0, edit.dgvEditTicket.NewRowIndex)
            edit.DeleteRowToolStripMenuItem.PerformClick()
            ' EditTicket shows the location upper-cased and the width as a fraction, so 23.5
            ' appears as "23 1/2".
            Assert.Equal("KITCHEN|23 1/2|64|(W) 23.5x64|4", String.Join("|", edit.dgvEditTicket.Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value)))
            Assert.Equal(2, edit.dgvEditTicket.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Create_Cust_Order_StoresAndChecksTheUpperCasedNumber()
        CreateWithOptions()
        Dim part As Integer = AddPart("White", 30, 60, 2)
        Dim lines As New DataTable
        ' Create_Cust_Order reads these columns by name from each line.
        For Each name In {"Color", "AssignedSize", "Location", "Width", "Height"}
            lines.Columns.Add(name)
        Next
        lines.Rows.Add("White", "(W) 30x60", "hall", "30", "60")
        Dim created As Boolean
        dbActions.Create_Cust_Order(lines, "lwf7", "", False, Date.Today, False, created, "2 Oak St")
        Assert.Equal(CLng(part), Scalar("select ItemID from t_OrderDetail where OrderNumber = 'LWF7'"))
        Using boxes As New MessageBoxes
            dbActions.Create_Cust_Order(lines, "lwf7", "", False, Date.Today, False, created, "2 Oak St")
            Assert.False(created)
        End Using
        Assert.Equal(1L, Scalar("select count(*) from t_OrderMaster"))
    End Sub

    <Fact>
    Public Sub Build_DT_DGV_SkipsRowsWithAnEmptyCell()
        Using grid As New DataGridView With {.AllowUserToAddRows = False}
            grid.Columns.Add("Location", "Location")
            grid.Columns.Add("Width", "Width")
            grid.Columns.Add(New DataGridViewCheckBoxColumn With {.Name = "Exact"})
            grid.Rows.Add("kitchen", "30", True)
            grid.Rows.Add("den", Nothing, False)
            Dim table As DataTable = dbActions.Build_DT_DGV(grid)
            Assert.Equal("kitchen|30|True", String.Join("|", table.Rows.Cast(Of DataRow).Single().ItemArray))
        End Using
    End Sub

    <Fact>
    Public Sub ViewTickets_SearchesTextSizeAndState()
        CreateWithOptions()
        Dim part As Integer = AddPart("White", 30, 60, 2)
        AddOrder("A1", Date.Today.AddDays(2), part)
        AddOrder("B2", Date.Today.AddDays(1), AddPart("White", 40, 60, 2))
        AddOrder("C3", Date.Today.AddDays(3), part)
        Execute("update t_OrderMaster set Processed = 1, ProcessedBy = 'SAM' where OrderNumber = 'C3'")
        Using main As Main = ShowMain()
            main.ViewOrdersToolStripMenuItem.PerformClick()
            Dim orders As Func(Of String) = Function() String.Join(",", main.dgvCustTickets.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)))
            Assert.Equal("B2,A1", orders())
            ' Searching all states for "sam" finds C3 through its ProcessedBy value, which the
            ' search matches regardless of case.
            main.tbTicketSearch.Text = "sam"
            main.rbSearchAll.Checked = True
            main.btnTicketSearch.PerformClick()
            Assert.Equal("C3", orders())
            CallHidden(main.llClear, GetType(LinkLabel), "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
            ' The ticket-search colour box is keyed by the t_colors ID as a Long, unlike the
            ' colour box on the order-entry panel.
            main.cbTicketSearchColor.SelectedValue = CLng(Scalar("select ID from t_colors where Color = 'White'"))
            main.tbTicketSearchWidth.Text = "30"
            main.tbTicketSearchHeight.Text = "60"
            ' Active excludes processed C3, and the 30x60 size excludes B2, whose line is 40 wide.
            main.rbSearchActive.Checked = True
            main.btnTicketSearch.PerformClick()
            Assert.Equal("A1", orders())
        End Using
    End Sub

    <Fact>
    Public Sub ViewTickets_TextOrderLinkIsRefusedAndDeleteAsksFirst()
        CreateWithOptions()
        AddOrder("A1", Date.Today, AddPart("White", 30, 60, 2))
        Using main As Main = ShowMain(), boxes As New MessageBoxes(DialogResult.Yes)
            main.ViewOrdersToolStripMenuItem.PerformClick()
            ' Clicking the order-number link of a plain text order such as A1 only shows a
            ' refusal.
            CallHidden(main, GetType(Main), "dgvCustTickets_CellContentClick", main.dgvCustTickets, New DataGridViewCellEventArgs(1, 0))
            RightClick(main.dgvCustTickets, 1, 0)
            main.custTicketDelete.PerformClick()
            Assert.Equal({"Order number is not a valid portal order number", "Do you wish to delete customer order A1?"}, boxes.Texts)
            Assert.Equal(0, main.dgvCustTickets.Rows.Count)
        End Using
        ' Deleting the order also deletes its detail lines.
        Assert.Equal(0L, Scalar("select count(*) from t_OrderDetail"))
    End Sub

    <Fact>
    Public Sub EditTicket_ReplacesTheLinesAndRefusesProcessedOrders()
        CreateWithOptions()
        Dim narrow As Integer = AddPart("White", 30, 60, 2)
        Dim wide As Integer = AddPart("White", 40, 60, 2)
        AddOrder("A1", Date.Today.AddDays(2), narrow, narrow)
        AddOrder("DONE", Date.Today.AddDays(2), narrow)
        Execute("update t_OrderMaster set Processed = 1 where OrderNumber = 'DONE'")
        Using main As Main = ShowMain(), boxes As New MessageBoxes(DialogResult.No)
            main.ViewOrdersToolStripMenuItem.PerformClick()
            main.rbSearchAll.Checked = True
            main.btnTicketSearch.PerformClick()
            Dim rowOf As Func(Of String, Integer) = Function(order) main.dgvCustTickets.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = order).Index
            RightClick(main.dgvCustTickets, 1, rowOf("DONE"))
            main.EditTicketToolStripMenuItem.PerformClick()
            RightClick(main.dgvCustTickets, 1, rowOf("A1"))
            main.EditTicketToolStripMenuItem.PerformClick()
            Dim edit As EditTicket = Opened(Of EditTicket)()
            Assert.Equal("White", edit.cbColors.SelectedValue)
            ' "1 Main St" here is the address that AddOrder stored.
            Assert.Equal("1 Main St", edit.tbAddress.Text)
            ' Editing the width makes the row match again at once, moving it to the 40x60 part.
            edit.dgvEditTicket.Rows(0).Cells(1).Value = "40"
            Assert.Equal("(W) 40x60", edit.dgvEditTicket.Rows(0).Cells(3).Value)
            RightClick(edit.dgvEditTicket, 0, 1)
            ' The HP line is saved with ItemID -3, as the final query shows.
            edit.UseHPToolStripMenuItem.PerformClick()
            edit.btnETSave.PerformClick()
            ' The update message offers to print the pick sheet; MessageBoxes answers No.
            Assert.Equal({"This order has been processed and cannot be changed.", "Order Successfully Updated." & vbCrLf & vbCrLf & "Press Yes to print updated Pick Sheet. No to return to ticket list"}, boxes.Texts)
        End Using
        ' Saving replaces the order's lines, in grid order, with the wide part and the HP marker.
        Assert.Equal(String.Format("{0},-3", wide), Scalar("select group_concat(ItemID) from (select ItemID from t_OrderDetail where OrderNumber = 'A1' order by ID)"))
    End Sub

    <Fact>
    Public Sub EditTicket_SavesAnEditedWidthAndALineTypedIntoTheNewRow()
        CreateWithOptions()
        Dim narrow As Integer = AddPart("White", 30, 60, 2)
        Dim wide As Integer = AddPart("White", 35, 72, 3)
        AddOrder("A1", Date.Today.AddDays(9), AddPart("White", 29, 60, 2))
        Using main As Main = ShowMain(), boxes As New MessageBoxes(DialogResult.No)
            main.ViewOrdersToolStripMenuItem.PerformClick()
            RightClick(main.dgvCustTickets, 1, 0)
            main.EditTicketToolStripMenuItem.PerformClick()
            Dim grid As DataGridView = Opened(Of EditTicket)().dgvEditTicket
            TypeCells(grid, 1, 0, Keys.Enter, "30")
            TypeCells(grid, 0, grid.NewRowIndex, Keys.Tab, "Loft", "34", "71")
            Assert.Equal({"(W) 30x60|2", "(W) 35x72|3"}, grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(3).Value & "|" & r.Cells(4).Value))
            Opened(Of EditTicket)().btnETSave.PerformClick()
        End Using
        ' MesWidth keeps the typed width (30.0 and 34.0), not the width of the assigned part.
        Assert.Equal(String.Format("KITCHEN:30.0:{0},LOFT:34.0:{1}", narrow, wide), Scalar("select group_concat(Location || ':' || MesWidth || ':' || ItemID) from (select * from t_OrderDetail order by ID)"))
    End Sub

    <Fact>
    Public Sub ProcessPanel_TakesStockOutAndUnProcessPutsItBack()
        CreateWithOptions()
        Dim part As Integer = AddPart("White", 30, 60, 5)
        AddOrder("A1", Date.Today, part, part)
        Using main As Main = ShowMain(), boxes As New MessageBoxes(DialogResult.Yes)
            main.ProcessToolStripMenuItem.PerformClick()
            ' "nope" matches no order and is refused; "a1" is then accepted, so the number lookup
            ' ignores case.
            main.tbProcOrderNum.Text = "nope"
            main.tbProcEmployee.Text = "sam"
            main.btnProcess.PerformClick()
            main.tbProcOrderNum.Text = "a1"
            main.btnProcess.PerformClick()
            Assert.Equal(3L, Scalar("select QtyOnHand from t_items where ID = ?", part))
            ' The employee name is stored upper-cased.
            Assert.Equal("SAM", Scalar("select ProcessedBy from t_OrderMaster"))
            ' One history row is written for each order line, under a ChangeID built from the
            ' order number.
            Assert.Equal(2L, Scalar("select count(*) from t_items_history where ChangeID = 'POA1'"))
            ' Processing A1 a second time is refused and changes nothing.
            main.tbProcOrderNum.Text = "A1"
            main.tbProcEmployee.Text = "sam"
            main.btnProcess.PerformClick()
            main.ViewOrdersToolStripMenuItem.PerformClick()
            main.rbSearchProcessed.Checked = True
            main.btnTicketSearch.PerformClick()
            RightClick(main.dgvCustTickets, 1, 0)
            main.UnProcessTicketToolStripMenuItem.PerformClick()
            Assert.Equal({"Invalid Order Number", "Order Processed Successfully", "Order already processed", "Are you sure you want to unprocess this ticket?", "Order UnProcessed Successfully"}, boxes.Texts)
        End Using
        Assert.Equal(5L, Scalar("select QtyOnHand from t_items where ID = ?", part))
        Assert.Equal(False, Scalar("select Processed from t_OrderMaster"))
    End Sub

    <Fact>
    Public Sub ProcessDialog_NeedsAnEmployee()
        CreateWithOptions()
        AddOrder("A1", Date.Today, AddPart("White", 30, 60, 5))
        Using dialog As New Process, boxes As New MessageBoxes
            dialog.SetOrderNumber("A1")
            dialog.Show()
            Application.DoEvents()
            dialog.btnProcess.PerformClick()
            dialog.tbEmployee.Text = "sam"
            dialog.btnProcess.PerformClick()
            Assert.Equal({"Employee is required", "Order Processed Successfully"}, boxes.Texts)
            ' A successful process closes the dialog itself.
            Assert.True(dialog.IsDisposed)
        End Using
        Assert.Equal(True, Scalar("select Processed from t_OrderMaster"))
    End Sub

End Class
