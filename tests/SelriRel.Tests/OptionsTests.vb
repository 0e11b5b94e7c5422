''' <summary>
''' Covers the Options form and the option and colour helpers of dbActions: showing stored values,
''' typing into the colour grid, saving colour changes, checking colour use and writing single
''' options. The save tests show what Update_Colors keeps: renamed rows are updated, new rows are
''' inserted with their names trimmed, and rows marked Delete are removed. A duplicate value shows a
''' message and saves none of the changes.
''' </summary>
Public Class OptionsTests

    <Fact>
    Public Sub Start_WithGoodOptions_OpensMainWithoutAPrompt()
        CreateWithOptions()
        Using boxes As New MessageBoxes, frm As New Main
            frm.Show()
            ' DoEvents lets Main finish loading. With every option stored, no prompt and no
            ' Options form may appear.
            Application.DoEvents()
            Assert.Empty(boxes.Texts)
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is Options)
        End Using
    End Sub

    <Fact>
    Public Sub Options_Load_ShowsStoredOptionsAndLocksUsedColours()
        CreateWithOptions()
        AddPart("White", 30, 60, 1)
        Using frm As New Options
            frm.Show()
            Assert.Equal("36", frm.tbLongWidth.Text)
            Assert.Equal("7", frm.tbJPOF.Text)
            Assert.Equal("3", frm.tbCutCost.Text)
            Assert.Equal("https://orders.example/<ORDERNUM>", frm.tbURL.Text)
            ' Rows are keyed by colour name, skipping the new-row placeholder. White is used by a
            ' part, so its delete cell is read-only, while the unused Black stays editable.
            Dim rows = frm.dgvColors.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToDictionary(Function(r) CStr(r.Cells("optionsColorName").Value))
            Assert.Equal({"Black", "White"}, rows.Keys.OrderBy(Function(k) k).ToArray())
            Assert.True(rows("White").Cells("optionsColorsDelete").ReadOnly)
            Assert.False(rows("Black").Cells("optionsColorsDelete").ReadOnly)
        End Using
    End Sub

    <Fact>
    Public Sub Options_ColourTypedIntoTheNewRow_StaysOneRowWithItsValues()
        CreateWithOptions()
        Using frm As New Options
            frm.Show()
            ' Tab moves from cell to cell, so the three values must fill one new row's name, label
            ' and short code, not spread over new rows.
            TypeCells(frm.dgvColors, frm.optionsColorName.Index, frm.dgvColors.NewRowIndex, Keys.Tab, "Gray", "GRY", "G")
            Dim typed = frm.dgvColors.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(1).Value & "|" & r.Cells(2).Value & "|" & r.Cells(3).Value)
            Assert.Equal({"Black|BLACK LABEL|B", "White|WHITE LABEL|W", "Gray|GRY|G"}, typed)
        End Using
    End Sub

    <Fact>
    Public Sub Update_Colors_RenamesInsertsAndDeletesUnused()
        CreateWithOptions()
        Dim table As DataTable = dbActions.GetColorDT()
        table.Select("Color = 'Black'")(0)("Color") = "Charcoal"
        table.Select("Color = 'White'")(0)("Delete") = 1
        ' The new row has a null ID and spaces around its name, and it is stored as Red.
        table.Rows.Add(DBNull.Value, " Red ", "RED LABEL", "R", 0)
        dbActions.Update_Colors(table)
        Assert.Equal("Charcoal,Red", Scalar("select group_concat(Color) from (select Color from t_colors order by Color)"))
    End Sub

    <Fact>
    Public Sub Update_Colors_DuplicateShowsItsMessageAndSavesNothing()
        CreateWithOptions()
        Dim table As DataTable = dbActions.GetColorDT()
        table.Select("Color = 'Black'")(0)("Color") = "Charcoal"
        table.Rows.Add(DBNull.Value, "Red", "RED LABEL", "W", 0)
        Using boxes As New MessageBoxes
            dbActions.Update_Colors(table)
            ' The short code W already belongs to White. The duplicate message appears and even
            ' the Black rename is not kept.
            Assert.StartsWith("You have attempted to save a value that is a duplicate of another.", boxes.Texts.Single())
        End Using
        Assert.Equal("Black,White", Scalar("select group_concat(Color) from (select Color from t_colors order by Color)"))
    End Sub

    <Fact>
    Public Sub Color_Used_CountsDeletedPartsToo()
        CreateWithOptions()
        Dim part As Integer = AddPart("White", 30, 60, 0)
        ' The only White part is soft-deleted, yet Color_Used still reports the colour as in use.
        Execute("update t_items set Deleted = 1 where ID = ?", part)
        Assert.True(dbActions.Color_Used(CInt(Scalar("select ID from t_colors where Color = 'White'"))))
        Assert.False(dbActions.Color_Used(CInt(Scalar("select ID from t_colors where Color = 'Black'"))))
    End Sub

    <Fact>
    Public Sub ColourLookups_CloseTheirConnections()
        CreateWithOptions()
        ' Handles that earlier tests left to the finalizer are closed first.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        ' The count of entries in /proc/self/fd is the process's open file handles. Three rounds
        ' of lookups, including a miss such as Red returning -1, must leave that count unchanged.
        Dim openFiles As Integer = IO.Directory.GetFileSystemEntries("/proc/self/fd").Length
        For i As Integer = 1 To 3
            Assert.Equal("W", dbActions.GetColorAbv("White"))
            Assert.Equal(-1, dbActions.GetColorID("Red"))
        Next
        Assert.Equal(openFiles, IO.Directory.GetFileSystemEntries("/proc/self/fd").Length)
    End Sub

    <Fact>
    Public Sub Set_Option_Value_InsertsThenUpdates()
        ' Without options, an unset option reads as an empty string. Setting it twice updates the
        ' one row instead of adding a second.
        Create()
        Assert.Equal("", dbActions.Get_Option_Value("LongWidth"))
        dbActions.Set_Option_Value("LongWidth", "36")
        dbActions.Set_Option_Value("LongWidth", "40")
        Assert.Equal("40", dbActions.Get_Option_Value("LongWidth"))
        Assert.Equal(1L, Scalar("select count(*) from t_Options where OptionName = 'LongWidth'"))
    End Sub

    <Fact>
    Public Sub UpdateDescriptions_RewritesEveryPartButHP()
        CreateWithOptions()
        Dim plain As Integer = AddPart("Black", 23.5, 64, 2, description:="old")
        Dim exact As Integer = AddPart("Black", 23.5, 64, 1, exact:=True, description:="old")
        Dim hp As Integer = AddPart("White", 30, 60, 1, description:="(W) HP")
        Using boxes As New MessageBoxes
            ' Every description is rebuilt from colour, width and height: 23.5 is written as 23
            ' 1/2 and an exact part gets *, while the HP description stays as it is.
            dbActions.Update_Description()
            Assert.Equal({"Descriptions updated"}, boxes.Texts)
        End Using
        Assert.Equal("(B) 23 1/2x64", Scalar("select Description from t_items where ID = ?", plain))
        Assert.Equal("(B) 23 1/2x64*", Scalar("select Description from t_items where ID = ?", exact))
        Assert.Equal("(W) HP", Scalar("select Description from t_items where ID = ?", hp))
    End Sub

End Class
