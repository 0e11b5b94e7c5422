' Runs the main form's inventory grid, customer-order grid, ticket list, report menus and
' ClickOnce update checks. Inventory rows come from Get_FullInventory_DT into a DataView that
' Filter_InvDGV or Build_DGV filters and sorts, always hiding HP descriptions. Order rows are
' sized through GetAssignedSize and counted against the shared dtCurInventory table by the
' Get_Inv_Cnt overloads. The form-level rowIndex is shared by the context-menu handlers of three
' grids, so the row they act on is the one recorded by whichever mouse-down handler ran last.
' Update checks go through InstallUpdateSyncWithInfo, which stops checking for the session once a
' check has failed.
Imports System.ComponentModel
Imports System.Data.SQLite
Imports Microsoft.Reporting.WinForms
Imports log4net


Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base dispose sits in Finally so it runs even if disposing the component list
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one RowFilter from the color combo and the optional search text, joined with "or",
    ''' then ANDs it with the HP exclusion. Example: color White, search "36" gives "(Color =
    ''' 'White' or Color like '36' or Width = '36' or Height = '36') and description not like
    ''' '%HP%'".
    ''' </summary>
    Private Sub Filter_InvDGV(ByRef dv As DataView, Optional strSearchBox As String = "")
        Dim strFilter As String = ""
        Dim strColor As String = ""
        Dim strSearch As String = ""
        If cbViewColors.SelectedValue IsNot Nothing Then
            ' "All" and an empty value mean no color restriction.
            If Not (cbViewColors.SelectedValue = "All" Or cbViewColors.SelectedValue = "") Then
                strColor = CStr(cbViewColors.SelectedValue)
                strFilter = strFilter & " or Color = '" & strColor & "'"
            End If
        End If
        If strSearchBox.Length > 0 Then
            ' Doubling single quotes keeps a quote typed in the search box from ending the string
            ' literal inside the filter expression.
            strSearch = "Color like '" & strSearchBox.Replace("'", "''") & "'"
            ' Width and height terms are added only for numeric text, so a color name is never
            ' compared against the size columns.
            If IsNumeric(strSearchBox) Then
                strSearch = strSearch & " or Width = '" & strSearchBox & "' or Height = '" & strSearchBox & "'"
            End If
            strFilter = strFilter & " or " & strSearch
        End If

        ' Each term was added with a leading " or", so only the first one needs it removed. The
        ' space left in front is harmless.
        If strFilter.StartsWith(" or") Then
            strFilter = strFilter.Remove(0, 3)
        End If
        dv.RowFilter = strFilter
        ' An empty filter means no color or search was given. Only the HP exclusion then applies,
        ' without parentheses.
        If dv.RowFilter.Length > 0 Then
            dv.RowFilter = "(" + dv.RowFilter + ") and description not like '%HP%'"
        Else
            dv.RowFilter = "description not like '%HP%'"
        End If

        dv.Sort = "Color asc, Widthdec asc, Heightdec asc"
    End Sub
    ''' <summary>
    ''' Places the new form so its center matches the active form's center. Example: active X=100
    ''' and width 800 with a new width of 400 gives X = 100 + 400 - 200 = 300. It is then shown
    ''' owned by the active form.
    ''' </summary>
    Private Sub Open_Form_Center(ByRef frmNew As Form)
        frmNew.StartPosition = FormStartPosition.Manual
        frmNew.Location = New Point(ActiveForm.Location.X + ActiveForm.Width / 2 - frmNew.Width / 2, ActiveForm.Location.Y + ActiveForm.Height / 2 - frmNew.Height / 2)
        frmNew.Show(ActiveForm)
    End Sub
    ''' <summary>
    ''' Puts a Color combo column first in the grid, fed from GetColorDT. DisplayStyle Nothing draws
    ''' the value as plain text until the cell is edited.
    ''' </summary>
    Private Sub Bind_DGV_Colors(ByRef dgv As DataGridView, colName As String)
        Dim dgvCbColor As New DataGridViewComboBoxColumn
        Dim dtColors As DataTable = GetColorDT()
        dgvCbColor.DataSource = dtColors
        dgvCbColor.Name = "Color"
        dgvCbColor.HeaderText = "Color"
        dgvCbColor.DisplayMember = "Color"
        dgvCbColor.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
        dgv.Columns.Insert(0, dgvCbColor)
    End Sub
    ''' <summary>
    ''' Same pattern as the color column, but for pricing sources, and the column is appended at the
    ''' end instead of inserted first.
    ''' </summary>
    Private Sub Bind_DGV_Pricing(ByRef dgv As DataGridView, colName As String)
        Dim dgvCbSource As New DataGridViewComboBoxColumn
        Dim dtPricing As DataTable = Get_Pricing_DT()
        dgvCbSource.DataSource = dtPricing
        dgvCbSource.Name = "SourceDesc"
        dgvCbSource.HeaderText = "Source"
        dgvCbSource.DisplayMember = "SourceDesc"
        dgvCbSource.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
        dgv.Columns.Add(dgvCbSource)
    End Sub
    ''' <summary>
    ''' Applies the same HP exclusion and color/width/height sort as Filter_InvDGV. With
    ''' AutoGenerateColumns off, only the grid's predefined columns are shown.
    ''' </summary>
    Private Sub Build_DGV(dt As DataTable, ByRef dgv As DataGridView)
        Dim dv As DataView = dt.DefaultView
        dv.RowFilter = "description not like '%HP%'"
        dv.Sort = "Color asc, WidthDec asc, HeightDec asc"
        dgv.AutoGenerateColumns = False
        dgv.DataSource = dv
    End Sub

    ''' <summary>
    ''' The generated number is locked so it cannot be edited afterwards.
    ''' </summary>
    Private Sub btnGenerateNumber_Click(sender As Object, e As EventArgs) Handles btnGenerateNumber.Click
        tbOrderNum.Text = Generate_Order_Number()
        tbOrderNum.Enabled = False
    End Sub


    ''' <summary>
    ''' Reloads the full inventory on every color change and filters it with no search text.
    ''' </summary>
    Private Sub cbViewColors_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbViewColors.SelectedIndexChanged
        Dim dt As DataTable = Get_FullInventory_DT(False, 0)
        Dim dv As DataView = dt.DefaultView
        Filter_InvDGV(dv)
        dgvViewInv.AutoGenerateColumns = False
        dgvViewInv.DataSource = dv
    End Sub

    ''' <summary>
    ''' Returns the "available" value of the first inventory row matching color and decimal size, or
    ''' 0 when nothing matches.
    ''' </summary>
    Private Function Get_Inv_Cnt(strColor As String, dblWidth As Double, dblHeight As Double) As Integer

        Dim intAvail As Integer = 0
        Dim strFilter As String
        strFilter = "Color = '" & strColor & "' and WidthDec = " & dblWidth & " and HeightDec = " & dblHeight

        Dim results As DataRow() = dtCurInventory.Select(strFilter)
        If results.Length > 0 Then
            intAvail = results(0)("available")
        End If
        Return intAvail

    End Function
    ''' <summary>
    ''' Looks up availability by description instead of size. Any description containing "HP"
    ''' reports 0 even when a row matched.
    ''' </summary>
    Private Function Get_Inv_Cnt(strColor As String, strDesc As String) As Integer

        Dim intAvail As Integer = 0
        Dim strFilter As String
        strFilter = "Color = '" & strColor & "' and Description = '" & strDesc & "'"

        Dim results As DataRow() = dtCurInventory.Select(strFilter)
        If results.Length > 0 Then
            intAvail = results(0)("available")
        End If

        If strDesc IsNot Nothing AndAlso strDesc.Contains("HP") Then
            intAvail = 0
        End If

        Return intAvail

    End Function
    ''' <summary>
    ''' Picks the inventory item to assign for a size by calling Get_Item_Alternates with more and
    ''' more permissive flag sets until one returns rows. Example: an install date 2.5 days away
    ''' gives Days = 2, so only the two short-lead-time attempts are made. Dates further out try
    ''' three flag sets. If every attempt is empty, Rows(0) throws, and callers catch that and blank
    ''' the cells.
    ''' </summary>
    Private Function GetAssignedSize(strColor As String, dblWidth As Double, dblHeight As Double, dInstallDate As Date) As DataRow
        Dim dt As DataTable
        Dim intDayDiff As Integer

        'calculate day difference for determining lead time
        intDayDiff = (dInstallDate - Now).Days

        ' Past install dates give a negative difference and also take this short path.
        If intDayDiff < 6 Then
            dt = Get_Item_Alternates(strColor, dblWidth, dblHeight, dtCurInventory, 1, False, False, False, jpof, cutcost)
            If dt.Rows.Count = 0 Then
                dt = Get_Item_Alternates(strColor, dblWidth, dblHeight, dtCurInventory, 1, False, True, False, jpof, cutcost)
            End If
        Else
            dt = Get_Item_Alternates(strColor, dblWidth, dblHeight, dtCurInventory, 1, False, False, False, jpof, cutcost)
            If dt.Rows.Count = 0 Then
                dt.Clear()
                dt = Get_Item_Alternates(strColor, dblWidth, dblHeight, dtCurInventory, 1, True, False, True, jpof, cutcost)
                If dt.Rows.Count = 0 Then
                    dt.Clear()
                    dt = Get_Item_Alternates(strColor, dblWidth, dblHeight, dtCurInventory, 1, True, True, True, jpof, cutcost)
                End If
            End If
        End If

        Return dt.Rows(0)
    End Function

    ''' <summary>
    ''' Columns 1 and 2 hold width and height, 3 the description and 4 the count. Writing cells 3
    ''' and 4 here raises this event again, but the column check stops it from recursing.
    ''' </summary>
    Private Sub dgvCustOrder_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgvCustOrder.CellValueChanged
        'When Width or height is changed, update description and counts based on current inventory

        If e.RowIndex >= 0 And (e.ColumnIndex = 1 Or e.ColumnIndex = 2) Then
            ' RowIndex below 0 is the header row, which has no values.
            Dim dgvRow As DataGridViewRow = dgvCustOrder.Rows(e.RowIndex)
            Dim Color = cbColors.SelectedValue
            Dim dblWidth = dgvRow.Cells(1).Value
            Dim dblHeight = dgvRow.Cells(2).Value
            If dblWidth IsNot Nothing And dblHeight IsNot Nothing Then
                Try
                    Dim drAlternates As DataRow = GetAssignedSize(Color, GetDecimal(dblWidth), GetDecimal(dblHeight), dtpInstallDate.Value)
                    dgvRow.Cells(3).Value = drAlternates("Description")
                    ' The count uses the assigned item's width and height, not the typed size, so
                    ' it reflects the item actually chosen.
                    Dim intCnt As Integer = Get_Inv_Cnt(Color, GetDecimal(drAlternates("width")), GetDecimal(drAlternates("height")))
                    dgvRow.Cells(4).Value = intCnt
                Catch
                    dgvRow.Cells(3).Value = ""
                    dgvRow.Cells(4).Value = ""
                End Try
            End If
        End If

    End Sub

    Private Sub cbColors_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbColors.SelectedIndexChanged
        'When Color is changed, update description and counts for each width and height based on current inventory

        For Each row As DataGridViewRow In dgvCustOrder.Rows
            ' The new-row placeholder has no size and is skipped.
            If Not row.IsNewRow Then
                Dim Color = cbColors.SelectedValue
                Dim dblWidth = row.Cells(1).Value
                Dim dblHeight = row.Cells(2).Value
                Try
                    ' Same assignment and counting as the cell-changed handler, repeated for every
                    ' row because each lookup depends on the color.
                    Dim drAlternate As DataRow = GetAssignedSize(Color, GetDecimal(dblWidth), GetDecimal(dblHeight), dtpInstallDate.Value)
                    row.Cells(3).Value = drAlternate("description")
                    Dim intCnt As Integer = Get_Inv_Cnt(Color, GetDecimal(drAlternate("width")), GetDecimal(drAlternate("height")))
                    row.Cells(4).Value = intCnt
                Catch
                    row.Cells(3).Value = ""
                    row.Cells(4).Value = ""
                End Try
            End If
        Next
    End Sub


    ''' <summary>
    ''' Shows only unprocessed tickets, soonest install first.
    ''' </summary>
    Public Sub RefreshCustTickets()
        Dim dt As DataTable = GetCustTickets(Nothing)
        Dim dv As DataView = dt.DefaultView
        dv.RowFilter = "Processed = false"
        dv.Sort = "InstallDate asc"
        dgvCustTickets.AutoGenerateColumns = False
        dgvCustTickets.DataSource = dv
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteToolStripMenuItem.Click
        Dim blnDeleted As Boolean = False
        ' Columns 0 to 3 of the inventory grid are name, width, height and the exact flag, read
        ' from the row recorded in rowIndex.
        Dim strName As String = dgvViewInv(0, rowIndex).Value
        Dim dblWidth As Double = GetDecimal(dgvViewInv(1, rowIndex).Value)
        Dim dblHeight As Double = GetDecimal(dgvViewInv(2, rowIndex).Value)
        Dim blnExact As Boolean = dgvViewInv(3, rowIndex).Value

        Dim dlgResult As DialogResult = MessageBox.Show("Are you sure you want to delete this item?", "Delete item", MessageBoxButtons.YesNo)
        If dlgResult = System.Windows.Forms.DialogResult.Yes Then
            ' Success is reported through the ByRef flag. The grid is rebuilt only when something
            ' was deleted.
            Delete_Item(strName, dblWidth, dblHeight, blnExact, blnDeleted)
            If blnDeleted Then
                Dim dt As DataTable = Get_FullInventory_DT(False, 0)
                Dim dv As DataView = dt.DefaultView
                ' The color list is reloaded as well, since a deletion can change which colors
                ' remain.
                Load_Colors_cb()
                Filter_InvDGV(dv)
                dgvViewInv.AutoGenerateColumns = False
                dgvViewInv.DataSource = dv
            End If
        Else
            Exit Sub
        End If
    End Sub

    Private Sub dgvCustOrder_MouseDown(sender As Object, e As MouseEventArgs) Handles dgvCustOrder.MouseDown
        ' The menu is attached and the row recorded only for a right-click on a cell. A click on a
        ' header or empty space takes the menu off.
        If e.Button = MouseButtons.Right Then
            Dim HTI As DataGridView.HitTestInfo = Me.dgvCustOrder.HitTest(e.X, e.Y)
            If HTI.Type = DataGridViewHitTestType.Cell Then
                dgvCustOrder.ContextMenuStrip = cmsAltItem
                rowIndex = HTI.RowIndex
            Else
                dgvCustOrder.ContextMenuStrip = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hands the row index, color, size, this form and the current inventory to ViewAlts. The
    ''' public Update_Cust_Order overloads take that same row index.
    ''' </summary>
    Private Sub ViewAlternativesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewAlternativesToolStripMenuItem.Click
        Dim strColor As String = cbColors.SelectedValue
        Dim dblWidth As Double = GetDecimal(dgvCustOrder(1, rowIndex).Value)
        Dim dblHeight As Double = GetDecimal(dgvCustOrder(2, rowIndex).Value)
        Dim frmViewAlts = New ViewAlts
        frmViewAlts.SetSize(rowIndex, strColor, dblWidth, dblHeight, Me, dtCurInventory)
        frmViewAlts.Show()
    End Sub
    ''' <summary>
    ''' Writing cells 1 and 2 raises CellValueChanged, which re-assigns the description. After the
    ''' first write, that handler sees the new width with the old height. The loop then overwrites
    ''' every row's count using the row's own typed size.
    ''' </summary>
    Public Sub Update_Cust_Order(intRowIdx As Integer, Width As Double, Height As Double)
        dgvCustOrder.Rows(intRowIdx).Cells(1).Value = Width
        dgvCustOrder.Rows(intRowIdx).Cells(2).Value = Height
        For Each row As DataGridViewRow In dgvCustOrder.Rows
            If Not row.IsNewRow Then
                Dim Color = cbColors.SelectedValue
                Dim dblWidth = row.Cells(1).Value
                Dim dblHeight = row.Cells(2).Value
                Dim intCnt As Integer = Get_Inv_Cnt(Color, GetDecimal(dblWidth), GetDecimal(dblHeight))
                row.Cells(4).Value = intCnt
            End If
        Next
    End Sub
    ''' <summary>
    ''' Setting only the description does not trigger re-assignment, because the change handler
    ''' watches columns 1 and 2. Counts are then recomputed by description, so HP rows get 0.
    ''' </summary>
    Public Sub Update_Cust_Order(intRowIdx As Integer, strDesc As String)
        dgvCustOrder.Rows(intRowIdx).Cells(3).Value = strDesc
        For Each row As DataGridViewRow In dgvCustOrder.Rows
            If Not row.IsNewRow Then
                Dim Color = cbColors.SelectedValue
                Dim Desc = row.Cells(3).Value
                Dim intCnt As Integer = Get_Inv_Cnt(Color, Desc)
                row.Cells(4).Value = intCnt
            End If
        Next
    End Sub
    Private Sub DeleteRowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteRowToolStripMenuItem.Click
        ' The grid does not allow removing its uncommitted new row, so that row is left alone.
        If Not dgvCustOrder.Rows(rowIndex).IsNewRow Then dgvCustOrder.Rows.RemoveAt(rowIndex)
    End Sub

    ''' <summary>
    ''' Column 1 of the ticket grid holds the order number. The processing form opens modally.
    ''' </summary>
    Private Sub ProcessToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ProcessToolStripMenuItem1.Click
        Dim strOrderNumber As String = dgvCustTickets(1, rowIndex).Value
        Dim frmProcess = New Process
        frmProcess.SetOrderNumber(strOrderNumber)
        frmProcess.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the inventory report in its 7-day mode. The 10-day item further down does the same
    ''' with Set10Day.
    ''' </summary>
    Private Sub View7DayInventoryReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles View7DayInventoryReportToolStripMenuItem.Click
        Dim frm As InventoryReport = New InventoryReport
        frm.Set7Day(True)
        frm.Show()
    End Sub

    Private Sub btnRecShipReset_Click(sender As Object, e As EventArgs) Handles btnRecShipReset.Click
        dgvRecShip.Rows.Clear()
        tbVendor.Text = ""
    End Sub

    ''' <summary>
    ''' Resets every ticket search field and selects the "all" scope.
    ''' </summary>
    Private Sub llClear_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llClear.LinkClicked
        tbTicketSearch.Text = ""
        tbTicketSearchHeight.Text = ""
        tbTicketSearchWidth.Text = ""
        rbSearchAll.Checked = True
        rbSearchActive.Checked = False
        rbSearchProcessed.Checked = False
    End Sub

    Private Sub View10DayInvReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles View10DayInvReportToolStripMenuItem.Click
        Dim frm As InventoryReport = New InventoryReport
        frm.Set10Day(True)
        frm.Show()
    End Sub

    ''' <summary>
    ''' Marks the row as HP with a count of 0, which matches what Get_Inv_Cnt reports for any HP
    ''' description.
    ''' </summary>
    Private Sub UseHPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UseHPToolStripMenuItem.Click
        dgvCustOrder.Rows(rowIndex).Cells(3).Value = "HP"
        dgvCustOrder.Rows(rowIndex).Cells(4).Value = 0
    End Sub

    ''' <summary>
    ''' Custom rows also get a count of 0.
    ''' </summary>
    Private Sub SetCustomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetCustomToolStripMenuItem.Click
        dgvCustOrder.Rows(rowIndex).Cells(3).Value = "Custom"
        dgvCustOrder.Rows(rowIndex).Cells(4).Value = 0
    End Sub

    ''' <summary>
    ''' Switches to the usage-report panel with White preselected and both dates showing month and
    ''' year.
    ''' </summary>
    Private Sub UsageReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UsageReportToolStripMenuItem.Click
        Dim dt As DataTable
        SetPanel(pnlUsageReport, "View Usage Report")
        dt = GetColorDT()
        cbColorsRpt.DataSource = dt
        cbColorsRpt.DisplayMember = "Color"
        cbColorsRpt.ValueMember = "Color"
        cbColorsRpt.SelectedValue = "White"
        dtpUREnd.CustomFormat = "MM/yyyy"
        dtpURStart.CustomFormat = "MM/yyyy"
        dtpURStart.ShowUpDown = True
        dtpUREnd.ShowUpDown = True
        ' AddDays(-Day + 1) moves to the first of the current month. On the 17th it adds -16 days.
        dtpURStart.Value = Now.Date.AddDays(-Now.Day + 1)
        dtpUREnd.Value = Now.Date.AddDays(-Now.Day + 1)
    End Sub

    ''' <summary>
    ''' Passes the options to the report form through its fields. An unchecked color box sends an
    ''' empty string as the color.
    ''' </summary>
    Private Sub btnURRun_Click(sender As Object, e As EventArgs) Handles btnURRun.Click
        Dim frm As New UsageReport
        frm.dtStart = dtpURStart.Value
        frm.dtEnd = dtpUREnd.Value
        If cbURDateRange.Checked Then
            frm.blnUseDate = True
        Else
            frm.blnUseDate = False
        End If
        If cbColor.Checked Then
            frm.strColor = cbColorsRpt.SelectedValue
        Else
            frm.strColor = String.Empty
        End If
        If cbTotalsOnly.Checked Then
            frm.blnSizesOnly = True
        Else
            frm.blnSizesOnly = False
        End If
        frm.Show()
    End Sub

    Private Sub OpenLogFolderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenLogFolderToolStripMenuItem.Click
        OpenWithShell(UserDataLogPath)
    End Sub

#Region "Update Functions"
    ''' <summary>
    ''' Checks ClickOnce for an update and installs it, restarting the application. A mandatory
    ''' update proceeds without asking, and an optional one waits for OK. Non-interactive calls stay
    ''' silent when nothing is available, but errors still show message boxes.
    ''' </summary>
    Private Sub InstallUpdateSyncWithInfo(Optional blnInteractive As Boolean = False)
        Dim info As System.Deployment.Application.UpdateCheckInfo = Nothing

        ' blnFailedUpdate is set on a failed check and nothing here clears it, so further checks
        ' return at once.
        If blnFailedUpdate Then
            Return
        End If

        ' Only ClickOnce-deployed installs can check. Other runs are just logged.
        If System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed Then
            Dim ad As System.Deployment.Application.ApplicationDeployment = System.Deployment.Application.ApplicationDeployment.CurrentDeployment
            Try
                info = ad.CheckForDetailedUpdate()

            Catch dde As System.Deployment.Application.DeploymentDownloadException
                MessageBox.Show("The new version of the application cannot be downloaded at this time. " & vbLf & vbLf & "Please check your network connection, or try again later. Error: " & dde.Message)
                blnFailedUpdate = True
                logger.Error(dde.Message)
                Return

            Catch ioe As System.InvalidOperationException
                MessageBox.Show("This application cannot be updated. It is likely not a ClickOnce application. Error: " & ioe.Message)

                blnFailedUpdate = True
                logger.Error(ioe.Message)
                Return
            End Try

            ' info is assigned here because every failing path of the Try above returns first.
            If info.UpdateAvailable Then
                Dim OkToProcess As Boolean = True

                If Not info.IsUpdateRequired Then
                    logger.Info("Optional upgrade detected")
                    Dim dr As DialogResult = MessageBox.Show("An update is available. Would you like to update the application now?", "Update Available", MessageBoxButtons.OKCancel)
                    If Not (System.Windows.Forms.DialogResult.OK = dr) Then
                        OkToProcess = False
                    End If
                Else
                    logger.Info("Mandatory upgrade detected")
                    MessageBox.Show("This application has detected a mandatory update from your current version to version " &
                        info.MinimumRequiredVersion.ToString() &
                        ". The application will now install the update and restart.",
                        "Update Available", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

                If OkToProcess Then
                    Try
                        ' Update downloads and applies the new version. Restart is needed because
                        ' the running process keeps the old one.
                        ad.Update()
                        MessageBox.Show("The application has been upgraded, and will now restart.")
                        Application.Restart()

                    Catch dde As System.Deployment.Application.DeploymentDownloadException
                        logger.Error(dde.Message)
                        MessageBox.Show("Cannot install the latest version of the application. " & vbLf & vbLf & "Please check your network connection, or try again later.")
                        Return
                    End Try
                End If
            Else
                If blnInteractive Then
                    MessageBox.Show("No update available")
                Else
                    'If we get to this point it is because interactive is off and no update is available
                    'Thus we do nothing
                End If
            End If
        Else
            logger.Info("Application is not network deployed but check for updates button was pressed.")
        End If
    End Sub

    ''' <summary>
    ''' The manual menu item runs in interactive mode so the user is told when no update exists.
    ''' </summary>
    Private Sub CheckForUpdatesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        InstallUpdateSyncWithInfo(True)
    End Sub

    ''' <summary>
    ''' Runs the non-interactive check, which shows nothing when no update is found.
    ''' </summary>
    Private Sub PollUpdates(sender As Object, e As EventArgs)
        InstallUpdateSyncWithInfo(False)
    End Sub
#End Region

    Private Sub cmsCustTickets_Opening(sender As Object, e As CancelEventArgs) Handles cmsCustTickets.Opening
        ' Exactly one of the process and unprocess commands is shown, depending on the ticket's
        ' stored state.
        Dim strOrderNumber As String = dgvCustTickets(1, rowIndex).Value
        If Order_Processed(strOrderNumber) Then
            ProcessToolStripMenuItem1.Visible = False
            UnProcessTicketToolStripMenuItem.Visible = True
        Else
            ProcessToolStripMenuItem1.Visible = True
            UnProcessTicketToolStripMenuItem.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Unprocess_Order reports success through the ByRef flag. Only then is the ticket search
    ''' reapplied to show the changed state.
    ''' </summary>
    Private Sub UnProcessTicketToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UnProcessTicketToolStripMenuItem.Click
        Dim strOrderNumber As String = dgvCustTickets(1, rowIndex).Value
        Dim blnUnprocessed As Boolean = False
        Dim dlgResult As DialogResult = MessageBox.Show("Are you sure you want to unprocess this ticket?", "Unprocess Ticket", MessageBoxButtons.YesNo)
        If dlgResult = System.Windows.Forms.DialogResult.Yes Then
            UnProcess_Order(strOrderNumber, blnUnprocessed)
            If blnUnprocessed = True Then
                ApplySearch()
            End If
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Saves the window state, location and size for the next start.
    ''' </summary>
    Private Sub Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.WindowState = Me.WindowState
        If Me.WindowState = FormWindowState.Normal Then
            My.Settings.Location = Me.Location
            My.Settings.Size = Me.Size
        Else
            ' When the window is minimized or maximized, RestoreBounds holds its normal-size
            ' bounds, so those are saved instead of the current ones.
            My.Settings.Location = Me.RestoreBounds.Location
            My.Settings.Size = Me.RestoreBounds.Size
        End If
        My.Settings.Save()
    End Sub

    Private Sub ActiveTicketsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ActiveTicketsToolStripMenuItem.Click
        Dim frmActive As ActiveTicketReport = New ActiveTicketReport
        frmActive.Show()
    End Sub

    Private Sub btnActiveReport_Click(sender As Object, e As EventArgs)
        Dim frmActive As ActiveTicketReport = New ActiveTicketReport
        frmActive.Show()
    End Sub

    ''' <summary>
    ''' This is the handler wired to the button. It opens the same report as the menu item above.
    ''' </summary>
    Private Sub btnActiveReport_Click_1(sender As Object, e As EventArgs) Handles btnActiveReport.Click
        Dim frmActive As ActiveTicketReport = New ActiveTicketReport
        frmActive.Show()
    End Sub
End Class
