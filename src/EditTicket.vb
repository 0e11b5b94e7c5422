''' <summary>
''' A form that edits an existing order ticket identified by the order number passed to
''' SetOrderNumber, which must be set before the form loads or the default "-1" is queried. Load
''' reads the ticket's line rows into the grid, along with the color list, an inventory snapshot and
''' two pricing options. Each row's assigned description (column 3) and available count (column 4)
''' are derived through GetAssignedSize and the Get_Inv_Cnt overloads, all reading the same
''' snapshot. Right-click stores a row index that the context menu actions use. Save rebuilds a
''' table from the grid, writes it back, optionally opens the pick sheet and closes the form.
''' </summary>
Public Class EditTicket
    Private OrderNumber As String = "-1"
    ''' <summary>
    ''' Filled once in Load and then only read, so counts shown during editing do not reflect
    ''' inventory changes made elsewhere after the form opened.
    ''' </summary>
    Private dtCurInventory As DataTable
    ''' <summary>
    ''' Set only by a right-click on a cell, so the menu handlers act on the last right-clicked row;
    ''' removing rows can leave it pointing at a different row or past the end.
    ''' </summary>
    Private rowIndex As Integer
    ''' <summary>
    ''' Read from options in Load and passed unchanged into every Get_Item_Alternates call in
    ''' GetAssignedSize.
    ''' </summary>
    Private jpof As Decimal
    Private cutcost As Decimal

    Public Event TicketSaved As EventHandler
    Friend Sub SetOrderNumber(OrderNum As String)
        OrderNumber = OrderNum
    End Sub

    Private Sub EditTicket_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' load current inventory as Datatable
        dtCurInventory = dbActions.Get_FullInventory_DT(False, 0)

        ' use this to grey out rows
        Dim style As New DataGridViewCellStyle()
        With style
            .BackColor = Color.LightGray
        End With


        ' Columns 3 and 4 hold values the form derives itself, so they are shaded to set them
        ' apart from the entered location and measurements.
        dgvEditTicket.Columns(3).DefaultCellStyle = style
        dgvEditTicket.Columns(4).DefaultCellStyle = style


        Dim dtColors As DataTable
        Dim dtTicket As DataTable

        dtColors = dbActions.GetColorDT
        ' Binding and then setting SelectedValue can raise SelectedIndexChanged and so
        ' Load_Avail(True), but the grid has no rows yet, so nothing is recalculated.
        cbColors.DataSource = dtColors
        cbColors.DisplayMember = "Color"
        cbColors.ValueMember = "Color"

        ' One row per line item; the header fields come from row 0, so an order with no rows
        ' throws on the lines below.
        dtTicket = dbActions.Get_EditTicket_DT(OrderNumber)

        cbColors.SelectedValue = dtTicket.Rows(0).Item("Color")

        tbOrderNumber.Text = dtTicket.Rows(0).Item("OrderNumber").ToString
        dtpInstallDate.Value = dtTicket.Rows(0).Item("InstallDate")
        tbOrderNotes.Text = dtTicket.Rows(0).Item("OrderNotes").ToString
        tbAddress.Text = dtTicket.Rows(0).Item("Address").ToString

        ' Fill the grid only after the saved color is selected. Otherwise the color-change handler
        ' would re-derive sizes and overwrite the stored descriptions; the Load_Avail call below
        ' keeps them and only fills counts. Mono's DataGridView does not add a row typed into the
        ' new row to a bound table, so the lines go into the grid's own rows, which Save reads.
        For Each dr As DataRow In dtTicket.Rows
            ' Grid columns 0 to 3 are filled in order: location, width fraction, height fraction,
            ' stored description; column 4 is filled by Load_Avail.
            dgvEditTicket.Rows.Add(dr("Location"), dr("MesWidthFrac"), dr("MesHeightFrac"), dr("Description"))
        Next


        ' get cut cost option for later use
        jpof = CDec(dbActions.Get_Option_Value("JPOF"))
        cutcost = CDec(dbActions.Get_Option_Value("CutCost"))

        ' Only the true case is applied, so the boxes keep their designer default when the stored
        ' flag is false.
        If dtTicket.Rows(0).Item("Returns") Then cbReturns.Checked = True
        If dtTicket.Rows(0).Item("IncludesCustoms") Then cbCustoms.Checked = True

        ' load avail column with count
        Load_Avail()

    End Sub

    Private Sub btnETSave_Click(sender As Object, e As EventArgs) Handles btnETSave.Click
        ' Disabling the button before the database work keeps a second click from saving the
        ' ticket twice.
        btnETSave.Text = "Running"
        btnETSave.Enabled = False

        Dim dt As DataTable

        Dim dc As DataColumn
        ' Every line gets the selected header color, because color is chosen once per ticket
        ' rather than per row.
        dt = dbActions.Build_DT_DGV(dgvEditTicket)
        dc = New DataColumn("Color")
        Dim blnHasReturns As Boolean = False
        Dim blnHasCustom As Boolean = False
        If cbReturns.Checked Then blnHasReturns = True
        dt.Columns.Add(dc)

        For Each dr As DataRow In dt.Rows
            If dr.RowState <> DataRowState.Deleted Then
                dr.Item("Color") = cbColors.SelectedValue
                ' The custom flag comes from rows marked "Custom" by the context menu, not from
                ' the cbCustoms checkbox.
                If dr.Item("AssignedSize") = "Custom" Then blnHasCustom = True
            End If

        Next
        ' Accepting changes marks the built rows unchanged before they are handed to
        ' Update_Ticket.
        dt.AcceptChanges()
        dbActions.Update_Ticket(OrderNumber, dt, blnHasReturns, dtpInstallDate.Value, blnHasCustom, tbOrderNotes.Text, tbAddress.Text)


        Dim value As DialogResult = MessageBox.Show("Order Successfully Updated." & vbCrLf & vbCrLf _
                                                    & "Press Yes to print updated Pick Sheet. No to return to ticket list", "Order Updated", MessageBoxButtons.YesNo)
        ' The pick sheet is opened for the order number shown in the text box, and the form closes
        ' either way.
        If value = Windows.Forms.DialogResult.Yes Then
            Dim fm As New PickSheet
            fm.SetOrderNumber(tbOrderNumber.Text)
            fm.Show()
        End If

        Main.RefreshCustTickets()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Counts an exact color and dimension match in the snapshot and returns the first match's
    ''' available value, or 0 if none. For example, "White", 24.5, 36 gives the filter Color =
    ''' 'White' and WidthDec = 24.5 and HeightDec = 36.
    ''' </summary>
    Private Function Get_Inv_Cnt(strColor As String, dblWidth As Double, dblHeight As Double) As Integer
        Dim CurCount As Integer = 0 ' set default count to 0
        ' Query available for that Color & Dimentions
        Dim strQuery As String = "Color = '" & strColor & "' and WidthDec = " & dblWidth & " and HeightDec = " & dblHeight

        Dim drCurCount As DataRow() = dtCurInventory.Select(strQuery)

        ' If Found set CurCount
        If drCurCount.Length > 0 Then

            CurCount = drCurCount(0).Item("available")
        End If

        ' return count
        Return CurCount
    End Function

    ''' <summary>
    ''' Matches on color and description instead of dimensions; Load_Avail uses this form, so stored
    ''' descriptions keep their counts without re-deriving sizes.
    ''' </summary>
    Private Function Get_Inv_Cnt(strColor As String, strDesc As String) As Integer

        Dim CurCount As Integer = 0 ' set default count to 0
        ' Query available for that Color & Description
        Dim strQuery As String = "Color = '" & strColor & "' and Description = '" & strDesc & "'"
        Dim drCurCount As DataRow() = dtCurInventory.Select(strQuery)

        ' If Found set CurCount
        If drCurCount.Length > 0 Then

            CurCount = drCurCount(0).Item("available")
        End If
        ' Any description containing "HP", such as the marker set by UseHP, always reports zero
        ' even if a matching inventory row exists.
        If strDesc.Contains("HP") Then CurCount = 0

        ' return count
        Return CurCount
    End Function

    ''' <summary>
    ''' Only edits to width (column 1) or height (column 2) re-derive that row; editing column 3
    ''' directly does not trigger a recount.
    ''' </summary>
    Private Sub dgvEditTicket_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgvEditTicket.CellValueChanged
        ' we validate cell entry here for updated row from Ticket screen
        If e.RowIndex >= 0 And (e.ColumnIndex = 1 Or e.ColumnIndex = 2) Then


            ' check columns 
            Dim dgvr As DataGridViewRow = dgvEditTicket.Rows(e.RowIndex)
            Dim objColor As Object = cbColors.SelectedValue
            Dim objWidth As Object = dgvr.Cells(1).Value
            Dim objHeight As Object = dgvr.Cells(2).Value

            Dim drAssignedSize As DataRow


            Try
                ' GetAssignedSize throws when no alternate is found or the measurements cannot be
                ' converted, and both derived cells are then blanked.
                drAssignedSize = GetAssignedSize(objColor, GetDecimal(objWidth), GetDecimal(objHeight), dtpInstallDate.Value)

                dgvr.Cells(3).Value = drAssignedSize.Item("Description")

                ' This counts by the assigned item's own width and height, not by description as
                ' Load_Avail does.
                Dim intAvail As Integer = Get_Inv_Cnt(objColor, GetDecimal(drAssignedSize.Item("width")), GetDecimal(drAssignedSize.Item("height")))

                dgvr.Cells(4).Value = intAvail

            Catch ex As Exception

                dgvr.Cells(3).Value = ""
                dgvr.Cells(4).Value = ""
            End Try



        End If

    End Sub

    ''' <summary>
    ''' A new color invalidates every assignment, so all rows are re-derived from their
    ''' measurements, replacing HP or Custom markers.
    ''' </summary>
    Private Sub cbColors_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbColors.SelectedIndexChanged
        ' this is Necassary to load for NEW Row Default
        Load_Avail(True)
    End Sub
    ''' <summary>
    ''' With blnReset false, each row keeps its current description and only its count is refreshed.
    ''' With true, the description is first re-derived from the row's dimensions and the install
    ''' date. The uncommitted new row is skipped.
    ''' </summary>
    Private Sub Load_Avail(Optional blnReset As Boolean = False)
        For Each dgvr As DataGridViewRow In dgvEditTicket.Rows()
            If dgvr.IsNewRow = False Then
                Try
                    Dim objColor As Object = cbColors.SelectedValue



                    Dim inAvail As Integer

                    If blnReset = True Then

                        Dim drAssignedSize As DataRow = GetAssignedSize(objColor, GetDecimal(dgvr.Cells(1).Value), GetDecimal(dgvr.Cells(2).Value), dtpInstallDate.Value)

                        dgvr.Cells(3).Value = drAssignedSize.Item("description")

                    End If

                    inAvail = Get_Inv_Cnt(objColor, dgvr.Cells(3).Value)
                    dgvr.Cells(4).Value = inAvail

                Catch ex As Exception
                    ' this should fail for new or incomplete fields.
                    dgvr.Cells(3).Value = ""
                    dgvr.Cells(4).Value = ""
                End Try
            End If


        Next

    End Sub


    ''' <summary>
    ''' Right-clicks on headers or empty space leave both the menu and rowIndex unchanged.
    ''' </summary>
    Private Sub dgvEditTicket_MouseDown(sender As Object, e As MouseEventArgs) Handles dgvEditTicket.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim hti As DataGridView.HitTestInfo = dgvEditTicket.HitTest(e.X, e.Y)
            If hti.Type = DataGridViewHitTestType.Cell Then
                dgvEditTicket.ContextMenuStrip = cmsAltItem2
                rowIndex = hti.RowIndex
            End If
        End If
    End Sub
    ''' <summary>
    ''' Writing columns 1 and 2 raises CellValueChanged, which re-derives that row's description.
    ''' Load_Avail then refreshes counts for all rows without resetting descriptions.
    ''' </summary>
    Public Sub Update_Cust_Order(intRowIdx As Integer, Width As Double, Height As Double)
        dgvEditTicket.Rows(intRowIdx).Cells(1).Value = GetFraction(Width)

        dgvEditTicket.Rows(intRowIdx).Cells(2).Value = GetFraction(Height)

        Load_Avail()

    End Sub
    ''' <summary>
    ''' Sets the description directly, bypassing size derivation, so Load_Avail recounts by that
    ''' exact description.
    ''' </summary>
    Public Sub Update_Cust_Order(intRowIdx As Integer, strDesc As String)
        dgvEditTicket.Rows(intRowIdx).Cells(3).Value = strDesc
        Load_Avail()

    End Sub

    Private Sub ViewAlternativesToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles ViewAlternativesToolStripMenuItem.Click
        Dim strColor As String = cbColors.SelectedValue
        Dim dblWidth As Double = GetDecimal(dgvEditTicket.Item(1, rowIndex).Value)
        Dim dblHeight As Double = GetDecimal(dgvEditTicket.Item(2, rowIndex).Value)

        Dim fmAlts As New ViewAlts
        ' The alternatives form receives this form, the target row and the same inventory snapshot
        ' used for the counts here.
        fmAlts.SetSize(rowIndex, strColor, dblWidth, dblHeight, Me, dtCurInventory)

        fmAlts.Show()
    End Sub

    Private Sub DeleteRowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteRowToolStripMenuItem.Click
        'on confirmation delete active Row
        Dim value As DialogResult = MessageBox.Show("Delete Row?", "Delete Row", MessageBoxButtons.YesNo)
        ' The grid's uncommitted new row cannot be removed, so it is skipped even after Yes.
        If value = Windows.Forms.DialogResult.Yes AndAlso Not dgvEditTicket.Rows(rowIndex).IsNewRow Then
            dgvEditTicket.Rows.RemoveAt(rowIndex)
        End If


    End Sub

    ''' <summary>
    ''' Searches alternates in tiers and returns the first row of the first tier that finds any. An
    ''' install 3 days out gives Days below 6, so only no-extra-charge and then extra-charge matches
    ''' are tried. A date 10 days out tries direct hits, then price matches, then price matches with
    ''' extra charges. Past dates give negative Days and take the short path.
    ''' </summary>
    Private Function GetAssignedSize(strColor As String, dblWidth As Double, dblHeight As Double, dinstallDate As Date) As DataRow

        Dim dtAlts As DataTable

        ' first get any matchs for same widths and close height for immediate install date
        If (dinstallDate - Now).Days < 6 Then
            dtAlts = Get_Item_Alternates(strColor, dblWidth, dblHeight, dtCurInventory, 1, False, False, False, jpof, cutcost)
            ' if none we must try extra charges.
            If dtAlts.Rows.Count = 0 Then
                dtAlts = Get_Item_Alternates(strColor, dblWidth, dblHeight, dtCurInventory, 1, False, True, False, jpof, cutcost)
            End If
        Else
            ' first get any Direct hits at no extra charges
            dtAlts = Get_Item_Alternates(strColor, dblWidth, dblHeight, dtCurInventory, 1, False, False, False, jpof, cutcost)
            If dtAlts.Rows.Count = 0 Then
                'now look for Price match
                dtAlts.Clear()
                dtAlts = Get_Item_Alternates(strColor, dblWidth, dblHeight, dtCurInventory, 1, True, False, True, jpof, cutcost)
                'if still Nothing try including extra charges
                If dtAlts.Rows.Count = 0 Then
                    dtAlts.Clear()
                    dtAlts = Get_Item_Alternates(strColor, dblWidth, dblHeight, dtCurInventory, 1, True, True, True, jpof, cutcost)
                End If
            End If

        End If

        ' If every tier comes back empty, this index throws; each caller catches that and blanks
        ' the row.
        Return dtAlts.Rows(0)
    End Function

    Private Sub UseHPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UseHPToolStripMenuItem.Click
        ' "HP" forces a zero count here and in Get_Inv_Cnt, and survives Load_Avail until a color
        ' change or measurement edit re-derives the row.
        dgvEditTicket.Rows(rowIndex).Cells(3).Value = "HP"
        dgvEditTicket.Rows(rowIndex).Cells(4).Value = 0
    End Sub

    Private Sub SetCustomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetCustomToolStripMenuItem.Click
        ' Save scans for this exact "Custom" text to set the ticket's custom flag.
        dgvEditTicket.Rows(rowIndex).Cells(3).Value = "Custom"
        dgvEditTicket.Rows(rowIndex).Cells(4).Value = 0
    End Sub
End Class
