Imports System.Data.SQLite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A new database made from src/Database/schema.sql, with the program's setting pointed at it.
''' The settings are never saved.
''' </summary>
Friend Module TestDatabase

    Private previous As String

    Function Create() As String
        ' Forms a previous test opened are let go first.
        For Each leftover As Form In Application.OpenForms.Cast(Of Form).ToList()
            leftover.Dispose()
        Next
        Data.SQLite.SQLiteConnection.ClearAllPools()
        If previous IsNot Nothing Then IO.File.Delete(previous)
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "selrirel-" & Guid.NewGuid().ToString("N") & ".db")
        previous = path
        Using con As New SQLiteConnection("Data Source=" & path)
            con.Open()
            Using cmd As New SQLiteCommand(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql")), con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        SelriRel.My.MySettings.Default.BribeRaConnectionStringSQLite = path
        SelriRel.My.MySettings.Default.UpgradeRequired = False
        Return path
    End Function

    ''' <summary>A database with options, the colours White (W) and Black (B), and no parts.</summary>
    Function CreateWithOptions() As String
        Dim path As String = Create()
        Execute("insert into t_Options(OptionName, OptionValue) values ('LongWidth', '36'), ('JPOF', '7'), ('CutCost', '3'), ('OrderURL', 'https://orders.example/<ORDERNUM>')")
        Execute("insert into t_colors(Color, Inv_Color, Color_Short) values ('White', 'WHITE LABEL', 'W'), ('Black', 'BLACK LABEL', 'B')")
        Return path
    End Function

    Function AddPart(color As String, width As Double, height As Double, qty As Integer, Optional minOnHand As Integer = 0, Optional exact As Boolean = False, Optional description As String = Nothing) As Integer
        Execute("insert into t_items(ColorID, Width, Height, MinOnHand, Description, QtyOnHand, ExactSize, PricingID, UnitPrice) values ((select ID from t_colors where Color = ?), ?, ?, ?, ?, ?, ?, 1, 10)",
                color, width, height, minOnHand, If(description, "(" & color.Substring(0, 1) & ") " & width & "x" & height), qty, exact)
        Return CInt(Scalar("select max(ID) from t_items"))
    End Function

    Function AddOrder(orderNumber As String, installDate As Date, ParamArray itemIds() As Integer) As Integer
        Execute("insert into t_OrderMaster(OrderNumber, InstallDate, Address) values (?, ?, '1 Main St')", orderNumber, installDate)
        Dim masterId As Integer = CInt(Scalar("select ID from t_OrderMaster where OrderNumber = ?", orderNumber))
        For Each itemId In itemIds
            Execute("insert into t_OrderDetail(MasterID, OrderNumber, ItemID, Qty, Location, MesWidth, MesHeight) values (?, ?, ?, 1, 'KITCHEN', 30, 60)", masterId, orderNumber, itemId)
        Next
        Return masterId
    End Function

    ''' <summary>Shows Main as the program starts it, as the active form (SetPanel reads it).</summary>
    Function ShowMain() As Main
        Dim frm As New Main
        frm.Show()
        frm.Activate()
        ' The window manager activates it a moment later.
        Dim waited As Integer = 0
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
            waited += 1
        Loop Until Form.ActiveForm Is frm OrElse waited = 200
        Return frm
    End Function

    ''' <summary>The last form of this type that the job opened.</summary>
    Function Opened(Of T As Form)() As T
        For i As Integer = 1 To 5
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>Calls a non-public method of a form or control, as its event would.</summary>
    Sub CallHidden(target As Object, declaringType As Type, name As String, ParamArray args() As Object)
        declaringType.GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, args)
    End Sub

    ''' <summary>A right mouse button press on a grid cell, as the grid's MouseDown handlers see it.</summary>
    Sub RightClick(grid As DataGridView, column As Integer, row As Integer)
        Dim cell As Drawing.Rectangle = grid.GetCellDisplayRectangle(column, row, False)
        CallHidden(grid, GetType(DataGridView), "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, cell.X + 2, cell.Y + 2, 0))
    End Sub

    ''' <summary>
    ''' Types into a grid as a user does, from the given cell on: each cell is entered, edited and
    ''' left with the key (Tab or Enter).
    ''' </summary>
    Sub TypeCells(grid As DataGridView, column As Integer, row As Integer, leaveWith As Keys, ParamArray values() As String)
        grid.Focus()
        grid.CurrentCell = grid(column, row)
        For Each value In values
            grid.BeginEdit(True)
            grid.EditingControl.Text = value
            CallHidden(grid, GetType(DataGridView), If(leaveWith = Keys.Enter, "ProcessEnterKey", "ProcessTabKey"), leaveWith)
        Next
    End Sub

    ''' <summary>The rows a report window handed to its viewer under this data set name.</summary>
    Function ReportRows(viewer As Microsoft.Reporting.WinForms.ReportViewer, name As String) As DataTable
        Return DirectCast(viewer.LocalReport.DataSources.Single(Function(s) s.Name = name).Value, DataTable)
    End Function

    Sub Execute(sql As String, ParamArray values() As Object)
        Scalar(sql, values)
    End Sub

    Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using con As New SQLiteConnection(dbActions.Get_Connection_String())
            con.Open()
            Using cmd As New SQLiteCommand(sql, con)
                For Each value In values
                    cmd.Parameters.AddWithValue(Nothing, value)
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

End Module

''' <summary>
''' Answers every message box a job shows while it is alive, and keeps their texts.
''' </summary>
Friend Class MessageBoxes
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Public Answer As DialogResult
    Private ReadOnly answered As New HashSet(Of Form)
    Private WithEvents timer As New Timer With {.Interval = 50}

    Sub New(Optional answer As DialogResult = DialogResult.OK)
        Me.Answer = answer
        timer.Start()
    End Sub

    Private Sub timer_Tick(sender As Object, e As EventArgs) Handles timer.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
            If box.GetType().Name = "MessageBoxForm" AndAlso answered.Add(box) Then
                Texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                box.DialogResult = Answer
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub

End Class
