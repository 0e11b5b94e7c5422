''' <summary>
''' Binds the grid to the full inventory, filtered by the color combo box, whose list gains a
''' leading "All" entry.
''' </summary>
Public Class cfInventory
    Private Sub cfInventory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim invDT As DataTable = dbActions.Get_FullInventory_DT(False, 0)
        Dim invDTView As DataView = invDT.DefaultView
        Load_Colors_cb()

        ' Load_Colors_cb runs first so a selected value, the "All" row, already exists here.
        Tools.Filter_InvDGV(invDTView, CStr(cbViewColors.SelectedValue), Nothing)


        dgvViewInv.AutoGenerateColumns = False
        dgvViewInv.DataSource = invDTView


    End Sub

    Private Sub Load_Colors_cb()
        Dim colDT As DataTable = dbActions.GetColorDT()
        Dim allRow As DataRow = colDT.NewRow()

        With allRow
            .Item("Color") = "All"
            .Item("ID") = -1
        End With

        ' ValueMember is Color, so the filter gets "All", not the -1 ID.
        colDT.Rows.InsertAt(allRow, 0)
        colDT.AcceptChanges()

        cbViewColors.DisplayMember = "Color"
        cbViewColors.ValueMember = "Color"
        cbViewColors.DataSource = colDT
    End Sub
End Class
