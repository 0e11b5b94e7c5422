''' <summary>
''' Opens each report window from Main's menus and buttons and checks what was handed to its
''' ReportViewer: the embedded report name and, through ReportRows, the rows of a named data set.
''' Opened waits briefly for the window and returns the newest one of its type. The parts and orders
''' in each test are chosen so that rows which should appear stand apart from rows which should not.
''' </summary>
Public Class ReportTests

    <Fact>
    Public Sub InventoryReport_FromTheViewPanel_ShowsPartsWithStockMinimumOrPending()
        CreateWithOptions()
        ' White 30 has stock, Black 30 a minimum of 2 and Black 40 an order 20 days out, so these
        ' three appear. White 31 has none of these, and the HP part is left out despite its stock.
        AddPart("White", 30, 60, 5)
        AddPart("White", 31, 60, 0)
        AddPart("White", 32, 60, 3, description:="(W) HP")
        AddPart("Black", 30, 60, 0, minOnHand:=2)
        AddOrder("A1", Date.Today.AddDays(20), AddPart("Black", 40, 60, 0))
        Using main As Main = ShowMain()
            main.ViewInventoryToolStripMenuItem.PerformClick()
            main.btnInvReport.PerformClick()
            Dim report As InventoryReport = Opened(Of InventoryReport)()
            Assert.Equal("SelriRel.InvReport.rdlc", report.ReportViewer1.LocalReport.ReportEmbeddedResource)
            Dim rows = ReportRows(report.ReportViewer1, "DSFullInventory").AsEnumerable().Select(Function(r) r("color") & " " & r("Width")).OrderBy(Function(s) s)
            Assert.Equal({"Black 30", "Black 40", "White 30"}, rows)
        End Using
    End Sub

    <Fact>
    Public Sub InventoryReport7Days_CountsOnlyOrdersInstallingThisWeek()
        CreateWithOptions()
        Dim part As Integer = AddPart("White", 30, 60, 5)
        ' The installs are 2 and 8 days out, and the 7-day report counts only the first, so
        ' pendqty is 1.
        AddOrder("A1", Date.Today.AddDays(2), part)
        AddOrder("A2", Date.Today.AddDays(8), part)
        Using main As Main = ShowMain()
            main.View7DayInventoryReportToolStripMenuItem.PerformClick()
            Dim report As InventoryReport = Opened(Of InventoryReport)()
            Assert.Equal("SelriRel.InvReport7Days.rdlc", report.ReportViewer1.LocalReport.ReportEmbeddedResource)
            Assert.Equal(1, CInt(ReportRows(report.ReportViewer1, "DSFullInventory").Rows(0)("pendqty")))
        End Using
    End Sub

    <Fact>
    Public Sub CountSheet_ListsEveryPartThatIsNotDeleted()
        CreateWithOptions()
        AddPart("White", 30, 60, 0)
        AddPart("White", 31, 60, 4)
        ' The deleted part is left off the count sheet despite its 4 on hand, while the part with
        ' no stock stays.
        Execute("update t_items set Deleted = 1 where Width = 31")
        Using main As Main = ShowMain()
            main.EnterActualsToolStripMenuItem.PerformClick()
            main.btnPrintCountSheet.PerformClick()
            Dim report As InventoryReportActuals = Opened(Of InventoryReportActuals)()
            Assert.Equal("30", ReportRows(report.ReportViewer1, "DSFullInventory").Rows.Cast(Of DataRow).Single()("Width"))
        End Using
    End Sub

    <Fact>
    Public Sub PickSheet_SumsPartsCountsLongBlindsAndLeavesCustomOutOfTheSum()
        CreateWithOptions()
        Dim narrow As Integer = AddPart("White", 30, 60, 5)
        Dim wide As Integer = AddPart("White", 40.5, 60, 5)
        ' Order A1 holds the narrow part twice, the wide part once and an item ID of -2, which
        ' appears in the measures as the Custom line.
        AddOrder("A1", Date.Today.AddDays(3), narrow, narrow, wide, -2)
        Using main As Main = ShowMain()
            main.ViewOrdersToolStripMenuItem.PerformClick()
            Dim grid As DataGridView = main.dgvCustTickets
            ' The view button column is found by its type. Its click handler is not public, so it
            ' is invoked by reflection as a click on the first row would be.
            Dim viewColumn As Integer = grid.Columns.Cast(Of DataGridViewColumn).First(Function(c) TypeOf c Is DataGridViewButtonColumn).Index
            CallHidden(main, GetType(Main), "dgvCustTickets_CellContentClick", grid, New DataGridViewCellEventArgs(viewColumn, 0))
            Dim sheet As PickSheet = Opened(Of PickSheet)()
            Dim summed = ReportRows(sheet.ReportViewer1, "DSPickSheet")
            ' The sums group lines by part: width 30 twice and 40 1/2 once, with widths in
            ' fraction form. The Custom line adds no row here.
            Assert.Equal({"30:2:1", "40 1/2:1:1"}, summed.AsEnumerable().Select(Function(r) r("Width") & ":" & r("Qty") & ":" & r("LongBlinds")))
            Dim measured = ReportRows(sheet.ReportViewer1, "DSMeasures")
            ' The measures keep one row for each order line, four including Custom.
            Assert.Equal(4, measured.Rows.Count)
            Assert.Contains("Custom", measured.AsEnumerable().Select(Function(r) CStr(r("Description"))))
            ' The Custom line sorts first; the part widths after it keep their fractions.
            Assert.Contains("40 1/2", measured.AsEnumerable().Select(Function(r) CStr(r("Width"))))
        End Using
        ' The edit-ticket table also carries widths in fraction form.
        Assert.Contains("40 1/2", dbActions.Get_EditTicket_DT("A1").AsEnumerable().Select(Function(r) CStr(r("AssignWidthFrac"))))
    End Sub

    <Fact>
    Public Sub UsageReport_TotalsOnlyForOneColourWithinTheMonths()
        CreateWithOptions()
        Dim white As Integer = AddPart("White", 30, 60, 5)
        Dim black As Integer = AddPart("Black", 30, 60, 5)
        ' A1 holds two White lines and one Black line, A2 one White and A3 one White.
        AddOrder("A1", Date.Today, white, white, black)
        AddOrder("A2", Date.Today, white)
        AddOrder("A3", Date.Today, white)
        Execute("update t_OrderMaster set Processed = 1, DateProcessed = '2026-03-10 10:00:00' where OrderNumber = 'A1'")
        Execute("update t_OrderMaster set Processed = 1, DateProcessed = '2026-04-02 10:00:00' where OrderNumber = 'A2'")
        Execute("update t_OrderMaster set Processed = 1, DateProcessed = '2026-06-02 10:00:00' where OrderNumber = 'A3'")
        Using main As Main = ShowMain()
            main.UsageReportToolStripMenuItem.PerformClick()
            main.cbColor.Checked = True
            main.cbColorsRpt.SelectedValue = "White"
            ' With White only, totals only and a March to April range, the sum is 3: two from A1
            ' (March) and one from A2 (April 2). Black lines and A3 in June are left out.
            main.cbTotalsOnly.Checked = True
            main.cbURDateRange.Checked = True
            main.dtpURStart.Value = New Date(2026, 3, 1)
            main.dtpUREnd.Value = New Date(2026, 4, 1)
            main.btnURRun.PerformClick()
            Dim report As UsageReport = Opened(Of UsageReport)()
            Assert.Equal("SelriRel.UsageReportSum.rdlc", report.ReportViewer1.LocalReport.ReportEmbeddedResource)
            Dim row As DataRow = ReportRows(report.ReportViewer1, "DSUsage").Rows.Cast(Of DataRow).Single()
            Assert.Equal(3, CInt(row("iqty")))
            ' The range is carried as year-month strings, which is why A2 on April 2 counts
            ' although the end date is April 1.
            Assert.Equal("202603", row("SearchStart"))
            Assert.Equal("202604", row("SearchEnd"))
        End Using
    End Sub

    <Fact>
    Public Sub UsageReport_ColourWithoutRows_SaysNoRowsReturned()
        CreateWithOptions()
        Dim white As Integer = AddPart("White", 30, 60, 5)
        AddOrder("A1", Date.Today, white)
        Execute("update t_OrderMaster set Processed = 1, DateProcessed = '2026-03-10 10:00:00'")
        Using main As Main = ShowMain(), boxes As New MessageBoxes
            main.UsageReportToolStripMenuItem.PerformClick()
            main.cbColor.Checked = True
            main.cbColorsRpt.SelectedValue = "Black"
            ' Only White parts were ever ordered, so Black returns no rows. The report window
            ' still opens, and one message says so.
            main.btnURRun.PerformClick()
            Opened(Of UsageReport)()
            Assert.Equal({"No Rows Returned"}, boxes.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub ActiveTickets_ListsOnlyUnprocessedOrders()
        CreateWithOptions()
        Dim part As Integer = AddPart("White", 30, 60, 5)
        AddOrder("OPEN1", Date.Today.AddDays(3), part)
        AddOrder("DONE1", Date.Today.AddDays(3), part)
        ' The processed order is left off the active tickets.
        Execute("update t_OrderMaster set Processed = 1 where OrderNumber = 'DONE1'")
        Using main As Main = ShowMain()
            main.ActiveTicketsToolStripMenuItem.PerformClick()
            Dim report As ActiveTicketReport = Opened(Of ActiveTicketReport)()
            Assert.Equal({"OPEN1"}, ReportRows(report.ReportViewer1, "DSActiveTickets").AsEnumerable().Select(Function(r) CStr(r("OrderNumber"))))
        End Using
    End Sub

End Class
