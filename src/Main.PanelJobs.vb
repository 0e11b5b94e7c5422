' Runs the main window of an inventory and order tool. Menu items hide every work panel, build or
' load a grid, and show one panel through SetPanel. Button handlers turn grid contents into
' DataTables and pass them to dbActions to be saved. Form-level state is shared across handlers:
' rowIndex is set by the right-click handlers and read by the context-menu actions, and
' dtCurInventory is reloaded when order entry opens and after each saved order. Main_Load restores
' window placement, redirects the log file, starts a five-minute update poll and migrates the
' database only when Good_Options passes.
Option Explicit On
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Data.SQLite
Imports System.ComponentModel
Imports System.IO
Imports Microsoft.VisualBasic.FileIO
Imports log4net

Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' Shared so other code can reach it as Main.logger, as the shipment handler does; it is
    ''' fetched by the logger name "Log4Net".
    ''' </summary>
    Public Shared logger As ILog = LogManager.GetLogger("Log4Net")
    ''' <summary>
    ''' Folder under the roaming application-data directory; Main_Load creates it if needed and
    ''' points the file appender at ims.log inside it.
    ''' </summary>
    Public UserDataLogPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\DravaNex\IMS\logs"
    Dim blnFailedUpdate As Boolean = False 'Set when the main timer hits, used to see if we need to execute an update

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Menu Control"

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub ViewInventoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewInventoryToolStripMenuItem.Click
        Dim dtToView As DataTable
        Dim dvToView As DataView
        ' Binding DefaultView means Filter_InvDGV works on a view over the loaded table, and
        ' turning off AutoGenerateColumns keeps the grid's own columns instead of one column per
        ' table field.
        dtToView = dbActions.Get_FullInventory_DT(False, 0)
        dvToView = dtToView.DefaultView
        Load_Colors_cb()
        Filter_InvDGV(dvToView, "")
        dgvViewInv.AutoGenerateColumns = False
        dgvViewInv.DataSource = dvToView
        SetPanel(pnlViewInv, "View Inventory")
    End Sub

    Private Sub ReceiveShipmentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiveShipmentToolStripMenuItem.Click
        ' Columns are cleared and rebuilt on every opening, so repeated menu clicks do not stack
        ' duplicate columns.
        dgvRecShip.Columns.Clear()
        ' The colour column is added first, so it sits left of the five columns created below.
        Bind_DGV_Colors(dgvRecShip, "OrderColor")
        Dim widthCol As New DataGridViewTextBoxColumn
        With widthCol
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .HeaderText = "Width"
            .Name = "Width"
        End With
        Dim heightCol As New DataGridViewTextBoxColumn
        With heightCol
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .HeaderText = "Height"
            .Name = "Height"
        End With
        Dim QTY As New DataGridViewTextBoxColumn
        With QTY
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .HeaderText = "QTY"
            .Name = "QTY"
        End With
        Dim unit_price As New DataGridViewTextBoxColumn
        With unit_price
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .HeaderText = "Unit Price"
            .Name = "UnitPrice"
        End With
        ' Unchecked and indeterminate cells both map to False, so every row yields a Boolean for
        ' the Exact column.
        Dim Exact As New DataGridViewCheckBoxColumn
        With Exact
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .HeaderText = "Exact Size"
            .Name = "Exact"
            .FalseValue = False
            .TrueValue = True
            .IndeterminateValue = False
        End With
        dgvRecShip.Columns.Add(widthCol)
        dgvRecShip.Columns.Add(heightCol)
        dgvRecShip.Columns.Add(QTY)
        dgvRecShip.Columns.Add(unit_price)
        dgvRecShip.Columns.Add(Exact)
        SetPanel(pnlRecShip, "Receive Shipment")
    End Sub

    ''' <summary>
    ''' Does the same reload and empty-text filter as the View Inventory menu item, but without
    ''' refilling the colour list or switching panels.
    ''' </summary>
    Private Sub cblColors_SelectedIndexChanged(sender As Object, e As EventArgs)
        Dim dtToView As DataTable
        Dim dvToView As DataView
        dtToView = dbActions.Get_FullInventory_DT(False, 0)
        dvToView = dtToView.DefaultView
        Filter_InvDGV(dvToView, "")
        dgvViewInv.AutoGenerateColumns = False
        dgvViewInv.DataSource = dvToView
    End Sub

    Private Sub HomeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HomeToolStripMenuItem.Click
        Hide_Panels()
    End Sub

    Private Sub BtnInvReport_Click(sender As Object, e As EventArgs) Handles btnInvReport.Click
        Dim frminvrpt As New InventoryReport
        frminvrpt.Show()
    End Sub

    Private Sub EnterActualsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnterActualsToolStripMenuItem.Click
        Dim dtToView As DataTable = dbActions.Get_FullInventory_DT(False, 0)
        Build_DGV(dtToView, dgvActuals)
        Dim cs As New DataGridViewCellStyle
        With cs
            .BackColor = System.Drawing.Color.LightGray
        End With
        ' One grey style is shared by columns 0 to 4. Build_DGV must have produced at least five
        ' columns, otherwise Columns(4) throws.
        dgvActuals.Columns(0).DefaultCellStyle = cs
        dgvActuals.Columns(1).DefaultCellStyle = cs
        dgvActuals.Columns(2).DefaultCellStyle = cs
        dgvActuals.Columns(3).DefaultCellStyle = cs
        dgvActuals.Columns(4).DefaultCellStyle = cs
        SetPanel(pnlEnterActuals, "Enter Actuals")
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
        Dim Options As Options = New Options
        Open_Form_Center(Options)
    End Sub
#End Region

#Region "Order Entry"

    Private Sub EnterOrderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnterOrderToolStripMenuItem.Click
        ' Keeps an inventory snapshot for order entry; it is reloaded again after each successful
        ' save so it reflects the new order.
        dtCurInventory = dbActions.Get_FullInventory_DT(False, 0)
        ' MinDate set to Now stops an install date earlier than the moment the panel was opened.
        dtpInstallDate.MinDate = Now
        dtpInstallDate.Value = Now
        tbOrderNum.Text = ""
        dgvCustOrder.Columns.Clear()
        Dim cs As New DataGridViewCellStyle
        With cs
            .BackColor = System.Drawing.Color.LightGray
        End With
        Dim locationCol As New DataGridViewTextBoxColumn
        With locationCol
            .HeaderText = "Location"
            .Name = "Location"
            .Width = 200
        End With
        Dim widthCol As New DataGridViewTextBoxColumn
        With widthCol
            .HeaderText = "Width"
            .Name = "Width"
            .Width = 75
        End With
        Dim heightCol As New DataGridViewTextBoxColumn
        With heightCol
            .HeaderText = "Height"
            .Name = "Height"
            .Width = 75
        End With
        ' Assigned Size and Avail are read-only and grey, so the user cannot type into them.
        Dim assignedSize As New DataGridViewTextBoxColumn
        With assignedSize
            .HeaderText = "Assigned Size"
            .Name = "AssignedSize"
            .ReadOnly = True
            .DefaultCellStyle = cs
            .Width = 125
        End With
        Dim avail As New DataGridViewTextBoxColumn
        With avail
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .HeaderText = "Avail"
            .Name = "Avail"
            .ReadOnly = True
            .DefaultCellStyle = cs
        End With
        dgvCustOrder.Columns.Add(locationCol)
        dgvCustOrder.Columns.Add(widthCol)
        dgvCustOrder.Columns.Add(heightCol)
        dgvCustOrder.Columns.Add(assignedSize)
        dgvCustOrder.Columns.Add(avail)
        Dim dtColors As DataTable
        dtColors = dbActions.GetColorDT
        cbColors.DataSource = dtColors
        cbColors.DisplayMember = "Color"
        cbColors.ValueMember = "Color"
        ' Preselects a default colour; every row of the saved order takes whatever colour is
        ' selected here at save time.
        cbColors.SelectedValue = "Cordless White"
        SetPanel(pnlEnterCustOrder, "Enter Customer Order")
        tbOrderNum.Focus()
    End Sub

    ''' <summary>
    ''' Clears only the rows and order number and re-enables the number box; notes, address and
    ''' install date are kept.
    ''' </summary>
    Private Sub btnOrderCancel_Click(sender As Object, e As EventArgs) Handles btnOrderCancel.Click
        dgvCustOrder.Rows.Clear()
        tbOrderNum.Text = ""
        tbOrderNum.Enabled = True
    End Sub

    Private Sub btnOrderSave_Click(sender As Object, e As EventArgs) Handles btnOrderSave.Click
        ' The button is disabled and relabelled while saving, and each early exit below restores
        ' it before leaving so the user can retry.
        btnOrderSave.Text = "Running"
        btnOrderSave.Enabled = False
        ' Blocks order numbers containing ZALRALIA, in any letter case, only while the order number
        ' box is enabled. When the box is disabled, the number was not typed by hand and the check
        ' is skipped.
        If tbOrderNum.Text.ToUpper.Contains("ZALRALIA") And tbOrderNum.Enabled = True Then
            MessageBox.Show("Manually entered tickets may not contain ZALRALIA")
            btnOrderSave.Enabled = True
            btnOrderSave.Text = "Save Order"
            Exit Sub
        End If
        ' Validation runs in this order: ZALRALIA check, empty number, no rows, blank
        ' width/height/assigned size, then address.
        If tbOrderNum.Text.Length = 0 Then
            MessageBox.Show("Order Number Required")
            btnOrderSave.Enabled = True
            btnOrderSave.Text = "Save Order"
            Exit Sub
        End If
        Dim retb As Boolean
        Dim returns As Boolean = False
        ' A table with zero rows stops the save before anything is written.
        Dim cust_order_dt As DataTable = dbActions.Build_DT_DGV(dgvCustOrder)
        Dim customcut As Boolean = False
        If cust_order_dt.Rows.Count = 0 Then
            MessageBox.Show("No good items entered. Please check")
            btnOrderSave.Enabled = True
            btnOrderSave.Text = "Save Order"
            Exit Sub
        Else
            For Each rw In cust_order_dt.Rows
                ' A single row missing width, height or assigned size aborts the whole order, not
                ' just that row.
                If rw("width") = "" Or rw("height") = "" Or rw("assignedsize") = "" Then
                    MessageBox.Show("Invalid entries. Please check")
                    btnOrderSave.Enabled = True
                    btnOrderSave.Text = "Save Order"
                    Exit Sub
                End If
                ' One row with AssignedSize "Custom" is enough to flag the whole order as
                ' customcut.
                If rw("AssignedSize") = "Custom" Then
                    customcut = True
                End If
            Next
            ' The Color column is added only after row validation. Every row gets the single
            ' colour chosen in cbColors, so one order carries one colour.
            Dim dccol As New DataColumn("Color")
            cust_order_dt.Columns.Add(dccol)
            For Each rw As DataRow In cust_order_dt.Rows
                rw("Color") = cbColors.SelectedValue
            Next
            cust_order_dt.AcceptChanges()
        End If
        If cbReturns.Checked = True Then
            returns = True
        End If
        Dim installdate As Date = dtpInstallDate.Value
        Dim address As String = tbAddress.Text
        ' The address is checked after the grid work, so a missing address still discards the
        ' table built above, and the next save builds it again.
        If tbAddress.Text.Length = 0 Then
            MessageBox.Show("Address is required")
            btnOrderSave.Enabled = True
            btnOrderSave.Text = "Save Order"
            Exit Sub
        End If
        ' The order number is stored uppercased. retb is read afterwards as the success flag; if
        ' it is False, every entry stays on screen for correction.
        dbActions.Create_Cust_Order(cust_order_dt, tbOrderNum.Text.ToUpper, tbOrderNotes.Text, returns, installdate, customcut, retb, address)
        If retb = True Then
            Dim dlg As DialogResult = MessageBox.Show("Order Successfully Entered. Press Yes to print Pick Sheet. No to return to order entry screen", "Order Entered", MessageBoxButtons.YesNo)
            If dlg = DialogResult.Yes Then
                'Print the pick sheet
                Dim PickFrm As New PickSheet
                ' Uses the same uppercased number that was stored, so the pick sheet finds the
                ' order.
                PickFrm.SetOrderNumber(tbOrderNum.Text.ToUpper)
                PickFrm.Show()
            End If
            'Setup for new order
            dgvCustOrder.Rows.Clear()
            tbOrderNum.Text = ""
            tbOrderNum.Enabled = True
            tbOrderNotes.Text = ""
            tbAddress.Text = ""
            dtpInstallDate.Value = DateTime.Now
            dtCurInventory = dbActions.Get_FullInventory_DT(False, 0)
        End If
        btnOrderSave.Enabled = True
        btnOrderSave.Text = "Save Order"
    End Sub

#End Region

#Region "View Customer Tickets"

    ''' <summary>
    ''' The search colour list is filled and the Active radio button is selected, so the panel opens
    ''' set to unprocessed orders.
    ''' </summary>
    Private Sub ViewOrdersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewOrdersToolStripMenuItem.Click
        RefreshCustTickets()
        Dim dtColors As DataTable
        dtColors = dbActions.GetColorDT
        cbTicketSearchColor.DataSource = dtColors
        rbSearchActive.Checked = True
        rbSearchAll.Checked = False
        SetPanel(pnlViewTickets, "View Customer Orders")
    End Sub

    Private Sub dgvCustTickets_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvCustTickets.CellContentClick
        Dim grid As DataGridView = DirectCast(sender, DataGridView)

        ' RowIndex >= 0 leaves out header clicks; column 1 of the clicked row holds the order
        ' number in both branches.
        If TypeOf grid.Columns(e.ColumnIndex) Is DataGridViewButtonColumn AndAlso e.RowIndex >= 0 Then
            Dim ordernum As String = dgvCustTickets.Item(1, e.RowIndex).Value
            Dim PickFrm As New PickSheet
            PickFrm.SetOrderNumber(ordernum)
            PickFrm.Show()
        ElseIf TypeOf grid.Columns(e.ColumnIndex) Is DataGridViewLinkColumn AndAlso e.RowIndex >= 0 Then
            Dim sorderNum As String = dgvCustTickets.Item(1, e.RowIndex).Value
            ' Only numeric numbers open the portal. For order 12345, the <ORDERNUM> token in the
            ' OrderURL option is replaced with 12345 before the shell opens it.
            If IsNumeric(sorderNum) Then
                Dim orderUrl As String = dbActions.Get_Option_Value("OrderURL").replace("<ORDERNUM>", sorderNum)
                logger.Debug("Opening online order system at the following url: " & orderUrl)
                OpenWithShell(orderUrl)
            Else
                MessageBox.Show("Order number is not a valid portal order number")
            End If
        End If


    End Sub

#End Region



#Region "Process Order"

    Private Sub ProcessToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProcessToolStripMenuItem.Click
        SetPanel(pnlProcess, "Process Order")
    End Sub

    Private Sub btnProcess_Click(sender As Object, e As EventArgs) Handles btnProcess.Click
        Dim blRet As Boolean = True
        ' blRet starts True and is read after the call; the two boxes are cleared only when it is
        ' still True, so failed entries stay for correction.
        dbActions.Process_Order(tbProcOrderNum.Text.ToUpper, tbProcEmployee.Text.ToUpper, blRet)
        If blRet Then
            tbProcEmployee.Text = ""
            tbProcOrderNum.Text = ""
        End If
    End Sub


#End Region

#Region "Customer Tickets Search, Context Menu, View, and Delete"

    Private Sub dgvCustTickets_MouseDown(sender As Object, e As MouseEventArgs) Handles dgvCustTickets.MouseDown
        If e.Button = MouseButtons.Right Then ' show context menu      
            Dim hti As DataGridView.HitTestInfo = dgvCustTickets.HitTest(e.X, e.Y)
            If hti.Type = DataGridViewHitTestType.Cell Then
                ' The menu is attached only after a right-click on a cell. Right-clicks on headers
                ' or blank space take it off, so no earlier row is acted on.
                dgvCustTickets.ContextMenuStrip = Me.cmsCustTickets
                ' rowIndex is form-level and also set by the inventory grid's right-click, so it
                ' always holds the row of the last qualifying right-click on either grid.
                rowIndex = hti.RowIndex
            Else
                dgvCustTickets.ContextMenuStrip = Nothing
            End If
        End If
    End Sub

    Private Sub dgvViewInv_MouseDown(sender As Object, e As MouseEventArgs) Handles dgvViewInv.MouseDown
        If e.Button = MouseButtons.Right Then ' show context menu      
            Dim hti As DataGridView.HitTestInfo = dgvViewInv.HitTest(e.X, e.Y)
            If hti.Type = DataGridViewHitTestType.Cell Then
                ' The item menu is attached only for a right-click on a cell; headers or empty
                ' space remove it.
                dgvViewInv.ContextMenuStrip = cmsItem
                rowIndex = hti.RowIndex
            Else
                dgvViewInv.ContextMenuStrip = Nothing
            End If
        End If
    End Sub

    Private Sub custTicketDelete_Click(sender As Object, e As EventArgs) Handles custTicketDelete.Click
        ' Column 1 of the remembered row gives the order number to delete.
        Dim deleteOrder As String = dgvCustTickets.Item(1, rowIndex).Value
        Dim dlgres As DialogResult = MessageBox.Show("Do you wish to delete customer order " & deleteOrder & "?", "Delete?", MessageBoxButtons.YesNo)
        If dlgres = DialogResult.Yes Then
            dbActions.Delete_Order(deleteOrder)
            ' After a delete, the grid is reloaded with unprocessed orders only, ignoring the
            ' current search text and radio buttons.
            Dim dv As DataView = dbActions.GetCustTickets(Nothing).DefaultView
            dv.RowFilter = "Processed = false"
            dgvCustTickets.AutoGenerateColumns = False
            dgvCustTickets.DataSource = dv
        End If
    End Sub


    Private Sub custTicketView_Click(sender As Object, e As EventArgs) Handles custTicketView.Click
        Dim orderNumber As String = dgvCustTickets.Item(1, rowIndex).Value
        Dim PickFrm As New PickSheet
        PickFrm.SetOrderNumber(orderNumber)
        PickFrm.Show()
    End Sub


#End Region


#Region "Update Actuals"

    Private Sub btnPrintCountSheet_Click(sender As Object, e As EventArgs) Handles btnPrintCountSheet.Click
        Dim countsheetrpt As New InventoryReportActuals
        countsheetrpt.Show()
    End Sub

    Private Sub btnUpdateActuals_Click(sender As Object, e As EventArgs) Handles btnUpdateActuals.Click
        ' An employee name is required; it is passed as typed, not uppercased as in Process Order.
        If tbEmployee.Text.Length > 0 Then
            btnUpdateActuals.Text = "Running"
            btnUpdateActuals.Enabled = False
            Dim dtToUpdate As DataTable   'FullInventory DataTable
            ' The grid's DataSource must be a DataView, or CType throws. ToTable copies the view's
            ' visible rows, including grid edits, into a new table for Update_Actuals.
            dtToUpdate = CType(dgvActuals.DataSource, DataView).ToTable
            dbActions.Update_Actuals(dtToUpdate, tbEmployee.Text)
            MessageBox.Show("Actuals updated")
            ' The grid is rebuilt from the database, so it shows the stored values rather than the
            ' edited copy.
            Dim dtdgv As DataTable = dbActions.Get_FullInventory_DT(False, 0)
            Build_DGV(dtdgv, dgvActuals)
            btnUpdateActuals.Enabled = True
            btnUpdateActuals.Text = "Update Inventory"
        Else
            MessageBox.Show("Employee is a mandatory field")
        End If
    End Sub

#End Region

#Region "Update Minimums"
    Private Sub UpdateMinimumsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateMinimumsToolStripMenuItem.Click
        Dim dtToView As DataTable = dbActions.Get_FullInventory_DT(False, 0)
        Build_DGV(dtToView, dgvMinimums)
        Dim cs As New DataGridViewCellStyle
        With cs
            .BackColor = System.Drawing.Color.LightGray
        End With
        dgvMinimums.Columns(0).DefaultCellStyle = cs
        dgvMinimums.Columns(1).DefaultCellStyle = cs
        dgvMinimums.Columns(2).DefaultCellStyle = cs
        dgvMinimums.Columns(3).DefaultCellStyle = cs
        dgvMinimums.Columns(4).DefaultCellStyle = cs
        SetPanel(pnlUpdateMins, "Update Minimums")
    End Sub

    ''' <summary>
    ''' Same flow as Update Actuals, but without an employee check, and the table goes to
    ''' Update_Attributes.
    ''' </summary>
    Private Sub btnUpdateMins_Click(sender As Object, e As EventArgs) Handles btnUpdateMins.Click
        btnUpdateMins.Text = "Running"
        btnUpdateMins.Enabled = False
        Dim dtToUpdate As DataTable   'FullInventory DataTable
        ' The DataSource must be a DataView; ToTable hands a copy of the edited rows to the update
        ' call.
        dtToUpdate = CType(dgvMinimums.DataSource, DataView).ToTable
        dbActions.Update_Attributes(dtToUpdate)
        MessageBox.Show("Attributes updated")
        Dim dtdgv As DataTable = dbActions.Get_FullInventory_DT(False, 0)
        Build_DGV(dtdgv, dgvMinimums)
        btnUpdateMins.Enabled = True
        btnUpdateMins.Text = "Update Attrs"
    End Sub

    ''' <summary>
    ''' Cancel throws away unsaved grid edits by rebinding from the database; the actuals cancel
    ''' below does the same for its grid.
    ''' </summary>
    Private Sub btnMinCancel_Click(sender As Object, e As EventArgs) Handles btnMinCancel.Click
        Dim dtdgv As DataTable = dbActions.Get_FullInventory_DT(False, 0)
        Build_DGV(dtdgv, dgvMinimums)
    End Sub

    Private Sub btnActualsCancel_Click(sender As Object, e As EventArgs) Handles btnActualsCancel.Click
        Dim dtdgv As DataTable = dbActions.Get_FullInventory_DT(False, 0)
        Build_DGV(dtdgv, dgvActuals)
    End Sub
#End Region


#Region "Receive Shipments"

    Private Sub btnSaveShipment_Click(sender As Object, e As EventArgs) Handles btnSaveShipment.Click
        Dim retb As Boolean = False
        ' The vendor check sits outside the Try, so the button is never disabled when it fails.
        If tbVendor.Text.Length < 1 Then
            MessageBox.Show("Vendor is required")
            Exit Sub
        End If
        Try
            btnSaveShipment.Text = "Running"
            btnSaveShipment.Enabled = False

            Dim dtin As DataTable = dbActions.Build_DT_DGV(dgvRecShip)
            dbActions.Add_Shipment(dtin, tbVendor.Text, tbShipmentOrderNum.Text, cbContainer.Checked, retb)
            ' Rows and text boxes are cleared only on success; the container checkbox keeps its
            ' state for the next shipment.
            If retb = True Then
                dgvRecShip.Rows.Clear()
                tbVendor.Text = ""
                tbShipmentOrderNum.Text = ""
                MessageBox.Show("Shipment Saved Successfully")
            End If
        Catch ex As Exception
            ' Any exception is logged with its message only, and the Finally block restores the
            ' button whether or not the save worked.
            Main.logger.Error(ex.Message)
            MessageBox.Show("Error Saving Shipment")
        Finally
            btnSaveShipment.Enabled = True
            btnSaveShipment.Text = "Save Shipment"
        End Try
    End Sub

#End Region

#Region "About Form"
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        Dim AboutForm As New AboutZALRALIA
        AboutForm.Show()
    End Sub

    Private Sub ViewInventoryReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewInventoryReportToolStripMenuItem.Click
        Dim frminvrpt As New InventoryReport
        frminvrpt.Show()
    End Sub
#End Region

#Region "Search Functions"
    Private Sub btnTicketSearch_Click(sender As Object, e As EventArgs) Handles btnTicketSearch.Click
        ApplySearch()
    End Sub


    ''' <summary>
    ''' The size search applies only when both width and height are filled in; with only a width,
    ''' say 36, every ticket is loaded and the size is ignored.
    ''' </summary>
    Private Sub ApplySearch()
        Dim dvNew As DataView

        If tbTicketSearchWidth.Text.Length > 0 And tbTicketSearchHeight.Text.Length > 0 Then
            dvNew = dbActions.GetCustTickets(dbActions.SearchTickets(cbTicketSearchColor.SelectedValue, Tools.GetDecimal(tbTicketSearchWidth.Text), Tools.GetDecimal(tbTicketSearchHeight.Text))).DefaultView
        Else
            dvNew = dbActions.GetCustTickets(Nothing).DefaultView
        End If

        If tbTicketSearch.Text.Length > 0 Then
            ' Text is uppercased and single quotes are doubled, so O'NEIL becomes O''NEIL and
            ' stays inside the quoted LIKE literal of the RowFilter.
            Dim searchText As String = tbTicketSearch.Text.ToUpper.Replace("'", "''")
            dvNew.RowFilter = "(OrderNumber like '%" & searchText & "%' or processedby like '%" & searchText & "%' or address like '%" & searchText & "%')"
            ' With search text, the filter becomes "(...) and Processed = false" for Active or
            ' "... = true" for Processed; All adds no Processed condition.
            If rbSearchActive.Checked Then
                dvNew.RowFilter += " and Processed = false"
            ElseIf rbSearchProcessed.Checked Then
                dvNew.RowFilter += " and Processed = true"
            End If
            ' Both branches sort newest first and keep the grid's own columns.
            dvNew.Sort = "DateEntered desc"
            dgvCustTickets.AutoGenerateColumns = False
            dgvCustTickets.DataSource = dvNew
        Else
            ' Without search text, only the Processed condition is set; with All selected, no
            ' filter is applied.
            If rbSearchActive.Checked Then
                dvNew.RowFilter = " Processed = false"
            ElseIf rbSearchProcessed.Checked Then
                dvNew.RowFilter = " Processed = true"
            End If
            dvNew.Sort = "DateEntered desc"
            dgvCustTickets.AutoGenerateColumns = False
            dgvCustTickets.DataSource = dvNew
        End If


    End Sub

    Private Sub EditTicketToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditTicketToolStripMenuItem.Click
        Dim ordernum As String = dgvCustTickets.Item(1, rowIndex).Value
        ' Processed orders cannot be edited; only unprocessed ones open in the edit form.
        If dbActions.Order_Processed(ordernum) Then
            MessageBox.Show("This order has been processed and cannot be changed.")
        Else
            Dim FrmOrdEdit As New EditTicket
            FrmOrdEdit.SetOrderNumber(ordernum)
            FrmOrdEdit.Show()
        End If
    End Sub

#End Region

#Region "Form Load and Menu Helper functions"

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Saved placement is restored unless the saved size is the default 1000x800. For example, a
        ' saved 1000x900 is restored.
        If My.Settings.Size.Width <> 1000 Or My.Settings.Size.Height <> 800 Then
            Me.Location = My.Settings.Location
            Me.WindowState = My.Settings.WindowState
            Me.Size = My.Settings.Size
        Else
            Me.Size = New Size(1000, 800)
        End If

        ' The minimum size matches the default, so the window can't be shrunk below 1000x800.
        Me.MinimumSize = New Size(1000, 800)

        ' Only the appender named FileAppender is moved. ActivateOptions makes log4net take up the
        ' new file path after the directory exists.
        For Each app As log4net.Appender.IAppender In LogManager.GetRepository.GetAppenders
            If app.Name = "FileAppender" Then
                Dim fileapp As log4net.Appender.FileAppender = CType(app, log4net.Appender.FileAppender)
                If Not System.IO.Directory.Exists(UserDataLogPath) Then
                    System.IO.Directory.CreateDirectory(UserDataLogPath)
                End If
                fileapp.File = UserDataLogPath & "\ims.log"
                fileapp.ActivateOptions()
            End If
        Next

        Hide_Panels()
        ' Updates are checked once at startup; then the timer calls PollUpdates every 300000 ms
        ' (five minutes). System.Timers.Timer raises Elapsed on a thread-pool thread, not the UI
        ' thread.
        Call InstallUpdateSyncWithInfo(False)
        theTimer = New System.Timers.Timer(300000)
        AddHandler theTimer.Elapsed, AddressOf PollUpdates
        theTimer.AutoReset = True
        theTimer.Enabled = True
        theTimer.Start()

        logger.Info("Application started")
        ' When UpgradeRequired is True, Upgrade pulls in earlier stored settings; the flag is then
        ' cleared and saved so this runs only once.
        If My.Settings.UpgradeRequired Then
            My.Settings.Upgrade()
            My.Settings.UpgradeRequired = False
            My.Settings.Save()
        End If

        ' Migration and option reads happen only when Good_Options passes. Otherwise a modal
        ' Options dialog with no control box is shown, and loading ends without migrating or
        ' reading JPOF and CutCost.
        If Good_Options() Then
            DBMigrate.DBUp()

            Call Fill_DTs()

            Me.jpof = dbActions.Get_Option_Value("JPOF")
            Me.cutcost = dbActions.Get_Option_Value("CutCost")
        Else
            If MessageBox.Show("Invalid Options, please update", "Options", MessageBoxButtons.OK) = DialogResult.OK Then
                Dim frmOptions As New Options
                frmOptions.ControlBox = False
                frmOptions.ShowDialog()
            End If
        End If


    End Sub

    Private Sub Fill_DTs()
    End Sub

    ''' <summary>
    ''' Checks in order: the setting is non-empty, File.Exists finds it (so it holds a file path),
    ''' and the OrderURL option is non-empty; the first failure returns False.
    ''' </summary>
    Private Function Good_Options() As Boolean
        Good_Options = False
        If My.Settings.BribeRaConnectionStringSQLite = String.Empty Then
            Exit Function
        ElseIf Not File.Exists(My.Settings.BribeRaConnectionStringSQLite) Then
            Exit Function
        ElseIf dbActions.Get_Option_Value("OrderURL") = String.Empty Then
            Exit Function
        End If
        Good_Options = True
    End Function

    'Hides all of the main panels on the form
    Private Sub Hide_Panels()
        ' SetPanel relies on this list to show only one panel at a time, so any new work panel
        ' must be hidden here too.
        pnlRecShip.Visible = False
        pnlViewInv.Visible = False
        pnlEnterActuals.Visible = False
        pnlUpdateMins.Visible = False
        pnlEnterCustOrder.Visible = False
        pnlViewTickets.Visible = False
        pnlProcess.Visible = False
        pnlUsageReport.Visible = False
    End Sub
    'brings main panels to the front
    Private Sub SetPanel(ByRef pnlVis As Panel, Optional TBText As String = Nothing)
        ' Hides every panel, then docks the chosen one to fill the form and shows TBText in the
        ' status bar; the wait cursor covers only this call.
        Hide_Panels()
        Cursor.Current = Cursors.WaitCursor

        With pnlVis
            .Dock = DockStyle.Fill
            .BorderStyle = BorderStyle.Fixed3D
            .Width = Form.ActiveForm.Width
            .Visible = True
        End With

        ToolStripStatusLabel1.Text = TBText

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Puts an "All" row with ID -1 at the top of the colour table. AcceptChanges marks it as
    ''' unchanged, and DataSource is set last, after the display and value members.
    ''' </summary>
    Private Sub Load_Colors_cb()
        Dim dtTemp As DataTable = dbActions.GetColorDT
        Dim drTemp As DataRow = dtTemp.NewRow
        With drTemp
            .Item("Color") = "All"
            .Item("ID") = -1
        End With
        dtTemp.Rows.InsertAt(drTemp, 0)
        dtTemp.AcceptChanges()
        cbViewColors.DisplayMember = "Color"
        cbViewColors.ValueMember = "Color"
        cbViewColors.DataSource = dtTemp
    End Sub


#End Region

End Class
