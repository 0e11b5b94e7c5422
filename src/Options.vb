''' <summary>
''' Edits the application's options, held in a SQLite file whose path is kept in the application
''' settings, and shows a colours grid alongside the option values. On load the form is filled only
''' when the stored path points to an existing file. Picking a file through the dialog saves the
''' path at once and refills the form. Save stores the path first, then checks the three numeric
''' fields in order and stops at the first one that fails. Otherwise it rewrites the colours and the
''' order URL and restarts the application.
''' </summary>
Public Class Options

    Private Sub btnChooseDB_Click(sender As Object, e As EventArgs) Handles btnChooseDB.Click
        If ofdDBFile.ShowDialog() = DialogResult.OK Then
            ' The FileOk handler has already saved this path and refilled the form before
            ' ShowDialog returns OK.
            tbDBConnString.Text = ofdDBFile.FileName
        End If
    End Sub

    Private Sub Options_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Fill_Options()
        Me.CenterToParent()
    End Sub

    Private Sub Fill_Colors()
        Dim resultColors As DataTable

        resultColors = dbActions.GetColorDT

        ' Mono's DataGridView does not add a row typed into the new row to a bound table, so the
        ' colours are copied into the grid's own rows and Save reads them back from there.
        dgvColors.Rows.Clear()
        For Each dr As DataRow In resultColors.Rows
            dgvColors.Rows.Add(dr.ItemArray)
        Next

        'Check to see if color is in use before allowing delete
        Dim row As DataGridViewRow

        For Each row In dgvColors.Rows
            If Not row.IsNewRow Then
                Dim colorID As Integer
                ' The ID is read as text and implicitly converted to Integer for the usage check.
                colorID = row.Cells("optionsColorID").Value.ToString
                If dbActions.Color_Used(colorID) Then
                    ' A colour that is still referenced has its delete cell locked, so it cannot
                    ' be ticked for removal.
                    row.Cells("optionsColorsDelete").ReadOnly = True
                End If
            End If
        Next row
    End Sub

    Private Sub Fill_Options()
        ' If the stored file is missing, the form stays empty and no colours are loaded.
        If System.IO.File.Exists(My.Settings.BribeRaConnectionStringSQLite) Then
            tbDBConnString.Text = My.Settings.BribeRaConnectionStringSQLite
            ofdDBFile.InitialDirectory = System.IO.Path.GetDirectoryName(My.Settings.BribeRaConnectionStringSQLite)
            ofdDBFile.FileName = My.Settings.BribeRaConnectionStringSQLite
            Fill_Colors()

            ' If any lookup throws, the remaining lookups are skipped and no message is shown.
            Try
                tbLongWidth.Text = dbActions.Get_Option_Value("LongWidth")
                tbJPOF.Text = dbActions.Get_Option_Value("JPOF")
                tbCutCost.Text = dbActions.Get_Option_Value("CutCost")
                tbURL.Text = dbActions.Get_Option_Value("OrderURL")
            Catch
            End Try

        End If
    End Sub

    Private Sub Update_DB(strDB As String)
        My.Settings.BribeRaConnectionStringSQLite = strDB
        My.Settings.Save()
        ' Save persists the path across runs, and Reload re-reads the stored values.
        My.Settings.Reload()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' The path is written before validation, so it is kept even if a numeric check below
        ' fails.
        Update_DB(tbDBConnString.Text)

        If IsNumeric(tbLongWidth.Text) Then
            dbActions.Set_Option_Value("LongWidth", tbLongWidth.Text)
        Else
            MessageBox.Show("Long Width field must be numeric", "Long Width")
            ' Any values written before this point stay saved.
            Exit Sub
        End If

        If IsNumeric(tbJPOF.Text) Then
            dbActions.Set_Option_Value("JPOF", tbJPOF.Text)
        Else
            MessageBox.Show("JPOF must be numeric")
            Exit Sub
        End If

        If IsNumeric(tbCutCost.Text) Then
            dbActions.Set_Option_Value("CutCost", tbCutCost.Text)
        Else
            MessageBox.Show("Cut Cost must be numeric")
            Exit Sub
        End If

        Dim table As DataTable
        ' Clone copies the colour table's columns but no rows. Each grid row's cell values fill
        ' one table row in column order, so the grid columns must line up with the table columns.
        table = dbActions.GetColorDT.Clone
        For Each row As DataGridViewRow In dgvColors.Rows
            If Not row.IsNewRow Then table.Rows.Add(row.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value).ToArray)
        Next
        dbActions.Update_Colors(table)

        dbActions.Set_Option_Value("OrderURL", tbURL.Text)

        ' Restarting lets the rest of the application start again on the saved database and
        ' options.
        Application.Restart()

    End Sub

    Private Sub btnOptionsCancel_Click(sender As Object, e As EventArgs) Handles btnOptionsCancel.Click
        Me.Close()
    End Sub

    Private Sub btnUpdateDesc_Click(sender As Object, e As EventArgs) Handles btnUpdateDesc.Click
        dbActions.Update_Description()
    End Sub

    Private Sub ofdDBFile_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ofdDBFile.FileOk
        ' This runs while the dialog is still open, so the form shows the new file's data before
        ' the dialog closes.
        Update_DB(ofdDBFile.FileName)
        Fill_Colors()
        Fill_Options()
    End Sub
End Class
