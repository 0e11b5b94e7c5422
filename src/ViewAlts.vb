' A dialog that lists alternative inventory items for one order row and sends the chosen item's
' description back to the form that opened it. The caller must call SetSize before the form loads,
' because Load_Alts reads the color, dimensions and inventory copy that SetSize stores. Load_Alts
' fills the grid from Tools.Get_Item_Alternates and runs again whenever the low-stock checkbox
' changes. Pressing Update or double-clicking a cell passes the selected row's description to the
' caller's Update_Cust_Order, along with the stored row index, and then closes the dialog.
Imports System.Windows.Forms

Public Class ViewAlts

    Dim Color As String
    Dim pWidth As Double
    Dim pHeight As Double
    Dim intRowIdx As Integer
    Dim refForm As Form
    Dim dtCurInventory As DataTable

    ''' <summary>
    ''' Keeps a copy of the inventory table, so edits made to it here never reach the caller's
    ''' table.
    ''' </summary>
    Friend Sub SetSize(ByVal intRow As Integer, ByVal strColor As String, ByVal dblWidth As Double, ByVal dblHeight As Double, ByVal frm As Form, ByRef dtCurInv As DataTable)

        intRowIdx = intRow
        Color = strColor
        pWidth = dblWidth
        pHeight = dblHeight
        refForm = frm
        dtCurInventory = dtCurInv.Copy

    End Sub

    Private Sub ViewAlts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Load_Alts()
    End Sub

    Private Sub Load_Alts(Optional IncludeLowStock As Boolean = False)
        'Get potential alternatives and load them into the data grid
        lblColor.Text = Color
        lblWidth.Text = Tools.GetFraction(pWidth)
        lblHeight.Text = Tools.GetFraction(pHeight)

        Dim alts As DataTable = Tools.Get_Item_Alternates(Color, pWidth, pHeight, dtCurInventory, 15, IncludeLowStock, True, False, 0D, 0D)

        dgvAlts.AutoGenerateColumns = False
        dgvAlts.DataSource = alts
        dgvAlts.ClearSelection()
        btnUpdate.Enabled = False

        Dim column As DataColumn = New DataColumn("CostStr")
        alts.Columns.Add(column)

        If alts.Rows.Count = 0 Then
            dgvAlts.Visible = False
            btnUpdate.Enabled = False
            lblError.Text = "No alternatives exist"
            lblError.AutoSize = False
            lblError.TextAlign = ContentAlignment.MiddleCenter
            lblError.Dock = DockStyle.Fill
            lblError.Visible = True
        Else
            dgvAlts.Visible = True
            lblError.Visible = False
            btnUpdate.Enabled = True
            ' Sizes the grid to fit its rows plus the header row; for example, 3 rows of 22 px
            ' give 22 × 3 + 22 + 1 = 89 px.
            Dim rowheight As Integer = dgvAlts.Rows(0).Height
            Dim height As Integer = (rowheight * dgvAlts.Rows.Count)
            height += rowheight 'Account for height of the column names
            dgvAlts.Height = height + 1
        End If
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        If dgvAlts.SelectedRows.Count = 0 Then
            Exit Sub
        Else
            Update_Order()
        End If
    End Sub

    ''' <summary>
    ''' This handler only enables the button, never disables it, so btnUpdate_Click checks the
    ''' selection count again itself.
    ''' </summary>
    Private Sub dgvAlts_SelectedRowChanged(sender As Object, e As EventArgs) Handles dgvAlts.SelectionChanged
        If dgvAlts.SelectedRows.Count > 0 Then
            btnUpdate.Enabled = True
        End If
    End Sub

    Private Sub dgvAlts_CellDoubleClick(sender As Object, e As EventArgs) Handles dgvAlts.CellDoubleClick
        If dgvAlts.SelectedCells.Count = 0 Then
            Exit Sub
        End If
        Update_Order()
    End Sub

    Private Sub Update_Order()
        ' Takes the row from the first selected cell, so a double-clicked cell works even when no
        ' whole row is selected.
        Dim rowidx As Integer = dgvAlts.SelectedCells(0).RowIndex
        ' Column 0 is Description; reordering the grid columns changes what is sent back as the
        ' new description.
        Dim NewDesc As String = dgvAlts.Item(0, rowidx).Value

        ' The caller is matched by form Name; for any other name nothing is sent back, but the
        ' dialog still closes.
        If refForm.Name = "Main" Then
            CType(refForm, Main).Update_Cust_Order(intRowIdx, NewDesc)
        ElseIf refForm.Name = "EditTicket" Then
            CType(refForm, EditTicket).Update_Cust_Order(intRowIdx, NewDesc)
        End If


        Me.Close()
    End Sub

    Private Sub cbLowStock_CheckedChanged(sender As Object, e As EventArgs) Handles cbLowStock.CheckedChanged
        If cbLowStock.Checked Then
            Load_Alts(True)
        Else
            Load_Alts()
        End If

    End Sub

End Class
