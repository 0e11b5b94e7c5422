''' <summary>
''' Wraps the database reads and writes the inventory screens need against one SQLite file reached
''' through Get_Connection_String. Shipments, stock counts and customer orders are stored as master
''' rows, with detail rows tied to the master ID read from LastInsertRowId. Their writes share one
''' connection and transaction and pass both to the helper overloads that take con and transaction.
''' Before an inventory-changing write alters a part, AddItemHistory copies that part's t_items row
''' into t_items_history. Each write then commits, or on an exception logs it, rolls back and shows
''' a message box. Getters without a connection parameter open their own connection and return
''' either a scalar with a fallback value (-1, 0 or an empty string) when nothing matches, or a
''' DataTable with fraction-formatted size columns added.
''' </summary>
Public Class dbActions

    ''' <summary>
    ''' Shared by all methods of the class; the catch blocks that log write only the exception
    ''' message here, not its stack trace.
    ''' </summary>
    Public Shared logger As log4net.ILog = log4net.LogManager.GetLogger("Log4Net")

    ''' <summary>
    ''' Records a received shipment: one t_ShipMaster row, one t_ShipDetail row per row of dt
    ''' (columns Color, Width, Height, Exact, QTY, UnitPrice), and the received quantity added to
    ''' each part. A part missing for that colour, size and exact flag is created first with zero
    ''' stock. blnContainer picks pricing ID 2, otherwise 1, and that ID is written to every part
    ''' received. blnSuccess is True only after the commit.
    ''' </summary>
    Public Shared Sub Add_Shipment(dt As DataTable, Vendor As String, OrderNum As String, blnContainer As Boolean, ByRef blnSuccess As Boolean)
        Dim ShipMastID As Integer = -1
        Dim ShipMastInsert As String = "insert into t_ShipMaster(Vendor,OrderNum) values (?,?)"
        Dim ShipDetInsert As String = "insert into t_ShipDetail(MasterID,ItemID,QTY,UnitPrice) values (?,?,?,?)"
        Dim GetDetShip As String = "select * from t_ShipDetail where MasterID = ?"
        Dim UpdatePartHist As String = "insert into t_items_history (ID,Width,Height,MinOnHand,ColorID,Description,QtyOnHand,Deleted,PricingID,UnitPrice,ChangeID) select ID,Width,Height,MinOnHand,ColorID,Description,QtyOnHand,PricingID,UnitPrice,Deleted,? from t_items where ID = ?"
        Dim UpdatePartQty As String = "update t_Items set Deleted = 0, QtyOnHand = QtyOnHand + ?, PricingID=?, UnitPrice=? where ID = ?"
        Dim intPricing As Integer = IIf(blnContainer, 2, 1)
        Dim intColorID As Integer
        Dim intItemID As Integer

        ' The statements below run on this one connection and transaction, so the master row,
        ' detail rows, new parts, history rows and quantity changes commit or roll back together.
        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            ' The transaction is opened before the Try so that the catch block can roll it back.
            Dim sqltrans As SQLite.SQLiteTransaction = sqlcon.BeginTransaction

            Try
                Using sqlcmd As New SQLite.SQLiteCommand(ShipMastInsert, sqlcon, sqltrans)
                    ' The names given to AddWithValue appear nowhere in the SQL. The ?
                    ' placeholders take the parameters in the order they are added, so the add
                    ' order must follow the column order of the statement.
                    With sqlcmd.Parameters
                        .AddWithValue("@p1", Vendor)
                        .AddWithValue("@p2", OrderNum)
                    End With
                    sqlcmd.ExecuteNonQuery()
                End Using

                ' The rowid of the master insert just made on this connection. Every detail row
                ' below points to it, and it forms the history tag "SM" plus this ID.
                ShipMastID = sqlcon.LastInsertRowId

                ' Parts are matched on colour, decimal width, decimal height and the exact flag.
                ' GetItemID gives -1 when none matches, and CreatePart then inserts one inside
                ' this transaction with zero stock and zero minimum.
                For Each dr As DataRow In dt.Rows
                    intColorID = GetColorID(dr("Color"), sqlcon, sqltrans)
                    intItemID = GetItemID(dr("Color"), Tools.GetDecimal(dr("Width")), Tools.GetDecimal(dr("Height")), dr("Exact"), sqlcon, sqltrans)
                    If intItemID = -1 Then
                        intItemID = CreatePart(dr("Color"), Tools.GetDecimal(dr("Width")), Tools.GetDecimal(dr("Height")), dr("Exact"), sqlcon, sqltrans)
                    End If
                    ' Detail rows store quantity and unit price as given in dt. The stock change
                    ' is applied later from these stored rows, not from dt directly.
                    Using sqlcmd As New SQLite.SQLiteCommand(ShipDetInsert, sqlcon, sqltrans)
                        With sqlcmd.Parameters
                            .AddWithValue("@p1", ShipMastID)
                            .AddWithValue("@p2", intItemID)
                            .AddWithValue("@p3", dr("QTY"))
                            .AddWithValue("@p4", dr("UnitPrice"))
                        End With
                        sqlcmd.ExecuteNonQuery()
                    End Using
                Next dr

                ' Reads back the details just written, inside the same transaction. For each
                ' detail, AddItemHistory runs before the update, so the history row keeps the
                ' part's quantity, pricing and deleted flag as they were before this shipment.
                Using sqlcmd As New SQLite.SQLiteCommand(GetDetShip, sqlcon, sqltrans)
                    With sqlcmd.Parameters
                        .AddWithValue("@p1", ShipMastID)
                    End With
                    Dim sqlreader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
                    While sqlreader.Read
                        AddItemHistory("SM" & ShipMastID, sqlreader("ItemID"), sqlcon, sqltrans)

                        ' Adds the received quantity rather than overwriting it, clears Deleted so
                        ' a soft-deleted part comes back, and sets the part's pricing ID and unit
                        ' price to this shipment's. E.g. 5 on hand and a detail of QTY 3 gives 8.
                        ' A part on two rows of dt gets both detail rows applied in turn.
                        Using cmdUpdtPart As New SQLite.SQLiteCommand(UpdatePartQty, sqlcon, sqltrans)
                            With cmdUpdtPart
                                With cmdUpdtPart.Parameters
                                    .AddWithValue("@p1", CInt(sqlreader("Qty")))
                                    .AddWithValue("@p2", intPricing)
                                    .AddWithValue("@p3", CDbl(sqlreader("UnitPrice")))
                                    .AddWithValue("@p4", CInt(sqlreader("ItemID")))
                                End With
                                .ExecuteNonQuery()
                            End With
                        End Using
                    End While
                End Using

                ' blnSuccess is set only after Commit returns; a failure in Commit itself lands in
                ' the catch and reports False.
                sqltrans.Commit()
                blnSuccess = True

            Catch ex As Exception
                logger.Error(ex.Message)
                blnSuccess = False
                ' Rollback discards every insert and update of this call, including parts
                ' CreatePart added for this shipment on the shared transaction.
                sqltrans.Rollback()
                MessageBox.Show(ex.Message & vbNewLine & vbNewLine & "Please try again", "Error")
            End Try
            sqlcon.Close()
        End Using

    End Sub

    ''' <summary>
    ''' Saves the colour grid, whose rows come in the shape GetColorDT returns (ID, color,
    ''' inv_color, color_short, Delete). A row with an ID updates that colour, a row without one is
    ''' inserted, and a row whose Delete is 1 is then removed by ID. Text values are trimmed before
    ''' writing. All rows share one transaction, so a failure on any row, such as a duplicate name,
    ''' keeps none of the changes.
    ''' </summary>
    Public Shared Sub Update_Colors(dt As DataTable)
        Dim UpdtSQL As String = "update t_colors set color = ?, inv_color = ?, color_short = ? where ID = ?"
        Dim InsertSQL As String = "insert into t_colors(color,inv_color,color_short) values(?,?,?)"
        Dim DeleteSQL As String = "delete from t_colors where id = ?"

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Dim sqltrans As SQLite.SQLiteTransaction = sqlcon.BeginTransaction
            Try

                For Each dr As DataRow In dt.Rows
                    ' ID is DBNull for a row that did not come from t_colors; such rows take the
                    ' insert branch.
                    If IsDBNull(dr("ID")) = False Then
                        Using sqlcmd As New SQLite.SQLiteCommand(UpdtSQL, sqlcon, sqltrans)
                            With sqlcmd.Parameters
                                .AddWithValue("@p1", dr("color").ToString.Trim)
                                .AddWithValue("@p2", dr("inv_color").ToString.Trim)
                                .AddWithValue("@p3", dr("color_short").ToString.Trim)
                                .AddWithValue("@p4", CInt(dr("ID")))
                            End With
                            sqlcmd.ExecuteNonQuery()
                        End Using
                    Else
                        'Insert
                        Using sqlcmd As New SQLite.SQLiteCommand(InsertSQL, sqlcon, sqltrans)
                            With sqlcmd.Parameters
                                .AddWithValue("@p1", dr("color").ToString.Trim)
                                .AddWithValue("@p2", dr("inv_color").ToString.Trim)
                                .AddWithValue("@p3", dr("color_short").ToString.Trim)
                            End With
                            sqlcmd.ExecuteNonQuery()
                        End Using
                    End If

                    ' The delete runs after the update of the same row, so a row marked for
                    ' deletion is first updated and then removed within the transaction.
                    If IsDBNull(dr("delete")) = False Then
                        If dr("delete") = 1 Then
                            Using sqlcmd As New SQLite.SQLiteCommand(DeleteSQL, sqlcon, sqltrans)
                                With sqlcmd.Parameters
                                    .AddWithValue("@p1", CInt(dr("ID")))
                                End With
                                sqlcmd.ExecuteNonQuery()
                            End Using
                        End If
                    End If

                Next dr
                sqltrans.Commit()

            Catch ex As Exception
                Dim ErrTxt As String
                ' The user gets a readable message when SQLite's error text names a UNIQUE
                ' constraint, while the log still receives the raw text.
                If ex.Message.Contains("UNIQUE") Then
                    ErrTxt = "You have attempted to save a value that is a duplicate of another. There may only be one of each color, label color or short color."
                Else
                    ErrTxt = ex.Message
                End If
                logger.Error(ex.Message)
                sqltrans.Rollback()
                MessageBox.Show(ErrTxt & vbNewLine & vbNewLine & "Please try again", "Error")
            End Try
            sqlcon.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Saves a stock count taken by Employee. Parts in dt (items_id, qtyonhand) whose counted
    ''' quantity differs from the stored one get a t_CountDetail row with the new and old quantity.
    ''' Each of those parts is then logged to history and set to the counted amount. Parts whose
    ''' count matches leave no trace. E.g. counted 12 against 10 stored writes NewQTY 12 and OldQty
    ''' 10, then sets QtyOnHand to 12.
    ''' </summary>
    Public Shared Sub Update_Actuals(dt As DataTable, Employee As String)
        Dim CountMastID As Integer = -1
        Dim CountMastInsert As String = "insert into t_CountMaster(Employee) values (?)"
        Dim CountDetInsert As String = "insert into t_CountDetail(MasterId,ItemID,NewQTY,OldQty) values (?,?,?,?)"
        Dim GetDetCount As String = "select * from t_CountDetail where MasterId = ?"
        Dim UpdatePartQty As String = "update t_items set QtyOnHand = ? where ID = ?"

        ' A snapshot of undeleted parts, read on a separate connection before the transaction
        ' begins. Each counted row is compared against it.
        Dim dtPartQty As DataTable = Get_FullInventory_DT(False)

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Dim sqltrans As SQLite.SQLiteTransaction = sqlcon.BeginTransaction

            Try

                Using sqlcmd As New SQLite.SQLiteCommand(CountMastInsert, sqlcon, sqltrans)
                    With sqlcmd.Parameters
                        .AddWithValue("@p1", Employee)
                    End With
                    sqlcmd.ExecuteNonQuery()
                End Using

                CountMastID = sqlcon.LastInsertRowId

                For Each dr As DataRow In dt.Rows
                    Dim dv As DataView = dtPartQty.DefaultView
                    ' Narrows the snapshot to this row's part. If items_id is not in the snapshot,
                    ' for example a deleted part, the view is empty, dv(0) throws and the whole
                    ' count rolls back.
                    dv.RowFilter = "items_id = " & dr("items_id")
                    ' The test uses the snapshot, but the OldQty written below is re-read from
                    ' t_items inside the transaction by Get_Part_Qty.
                    If dr("qtyonhand") <> dv(0)("qtyonhand") Then

                        'update current inventory:
                        Using sqlcmd As New SQLite.SQLiteCommand(CountDetInsert, sqlcon, sqltrans)
                            With sqlcmd.Parameters
                                .AddWithValue("@p1", CountMastID)
                                .AddWithValue("@p2", dr("items_id"))
                                .AddWithValue("@p3", dr("qtyonhand"))
                                .AddWithValue("@p4", Get_Part_Qty(CInt(dr("items_id")), sqlcon, sqltrans))
                            End With
                            sqlcmd.ExecuteNonQuery()
                        End Using
                    End If
                    ' Clears the filter so the snapshot's DefaultView is not left narrowed to one
                    ' part.
                    dv.RowFilter = String.Empty
                Next dr

                ' Applies counted quantities from the detail rows just inserted. History is
                ' written before each overwrite, tagged "CM" plus the count master ID, so it holds
                ' the quantity from before the count.
                Using sqlcmd As New SQLite.SQLiteCommand(GetDetCount, sqlcon, sqltrans)
                    With sqlcmd.Parameters
                        .AddWithValue("@p1", CountMastID)
                    End With
                    Dim sqlreader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
                    While sqlreader.Read

                        'Update Part History
                        AddItemHistory("CM" & CountMastID, sqlreader("ItemID"), sqlcon, sqltrans)

                        'Update Part Qty
                        Using cmdUpdtPart As New SQLite.SQLiteCommand(UpdatePartQty, sqlcon, sqltrans)
                            With cmdUpdtPart
                                With cmdUpdtPart.Parameters
                                    ' This is an absolute set, unlike the shipment and order
                                    ' paths, which add or subtract.
                                    .AddWithValue("@p1", CInt(sqlreader("NewQty")))
                                    .AddWithValue("@p2", CInt(sqlreader("ItemID")))
                                End With
                                .ExecuteNonQuery()
                            End With
                        End Using
                    End While
                End Using
                sqltrans.Commit()

            Catch ex As Exception
                logger.Error(ex.Message)
                sqltrans.Rollback()
                MessageBox.Show(ex.Message & vbNewLine & vbNewLine & "Please try again", "Error")
            End Try
            sqlcon.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Saves minimum-on-hand and cost edits from the inventory grid. A part is written only if
    ''' MinOnHand, SourceDesc or Cost differs from the stored values, and the write sets MinOnHand
    ''' and UnitPrice from the row. Each changed part is first copied to history under one tag built
    ''' from the call's start time, so parts changed together share that tag.
    ''' </summary>
    Public Shared Sub Update_Attributes(dt As DataTable)
        Dim UpdateMin As String = "update t_items set MinOnHand = ?, UnitPrice = ? where ID = ?"
        ' A 14-digit local timestamp to the second; two calls within the same second produce the
        ' same tag.
        Dim HistID As String = Now.ToString("yyyyMMddHHmmss")
        Dim ChngID As Integer = -1
        Dim dtPartAtts As DataTable = Get_FullInventory_DT(False)

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Dim sqltrans As SQLite.SQLiteTransaction = sqlcon.BeginTransaction

            Try
                For Each dr As DataRow In dt.Rows
                    Dim dv As DataView = dtPartAtts.DefaultView
                    dv.RowFilter = "items_id = " & dr("items_id")
                    ' Or evaluates all three comparisons. SourceDesc takes part only in this test;
                    ' the update below does not write it.
                    If dr("MinOnHand") <> dv(0)("MinOnHand") Or dr("SourceDesc") <> dv(0)("SourceDesc") Or dr("Cost") <> dv(0)("Cost") Then
                        'update current inventory:

                        AddItemHistory("Min" & HistID, dr("items_id"), sqlcon, sqltrans)

                        Using sqlcmd As New SQLite.SQLiteCommand(UpdateMin, sqlcon, sqltrans)
                            With sqlcmd.Parameters
                                .AddWithValue("@p1", dr("MinOnHand"))
                                ' The cost may arrive formatted as currency. Leading and trailing
                                ' dollar signs are stripped, so "$12.50" is stored as "12.50".
                                .AddWithValue("@p2", dr("Cost").ToString.Trim("$"c))
                                .AddWithValue("@p3", dr("items_id"))
                            End With
                            sqlcmd.ExecuteNonQuery()
                        End Using

                    End If

                Next dr

                sqltrans.Commit()
            Catch ex As Exception
                logger.Error(ex.Message)
                sqltrans.Rollback()
                MessageBox.Show(ex.Message & vbNewLine & vbNewLine & "Please try again", "Error")

            End Try
            sqlcon.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Rebuilds the Description of every undeleted part from its colour's short name and
    ''' fraction-formatted size, skipping parts whose description contains "HP". Each rewritten part
    ''' is copied to history first under a "Desc" plus timestamp tag. All rewrites share one
    ''' transaction. The closing message box is shown whether or not the transaction committed.
    ''' </summary>
    Public Shared Sub Update_Description()
        Dim UpdateDesc As String = "update t_items set description = ? where ID = ?"
        Dim HistID As String = Now.ToString("yyyyMMddHHmmss")
        Dim strColor As String
        Dim strSizeDesc As String

        Dim dtPartAtts As DataTable = Get_FullInventory_DT(False)

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Dim sqltrans As SQLite.SQLiteTransaction = sqlcon.BeginTransaction

            Try
                For Each dr As DataRow In dtPartAtts.Rows
                    ' HP parts keep their description. The test matches "HP" anywhere in the text,
                    ' not only at its end.
                    If dr("description").ToString.Contains("HP") = False Then

                        AddItemHistory("Desc" & HistID, dr("items_id"), sqlcon, sqltrans)

                        ' GetColorAbv runs on its own connection, outside this transaction, once
                        ' per part. t_Colors is not changed here, so it reads the committed short
                        ' names.
                        strColor = dr("color")
                        ' Width and height are the fraction columns, e.g. 23.5 and 64 give
                        ' "(<short colour>) 23 1/2x64", with "*" on exact sizes, as CreatePart writes it.
                        strSizeDesc = "(" & GetColorAbv(strColor) & ") " & dr("width") & "x" & dr("Height") & IIf(dr("ExactSize") = 1, "*", "")

                        Using sqlcmd As New SQLite.SQLiteCommand(UpdateDesc, sqlcon, sqltrans)
                            With sqlcmd.Parameters
                                .AddWithValue("@p1", strSizeDesc)
                                .AddWithValue("@p2", dr("items_id"))
                            End With
                            sqlcmd.ExecuteNonQuery()
                        End Using

                    End If

                Next dr

                sqltrans.Commit()
            Catch ex As Exception
                logger.Error(ex.Message)
                sqltrans.Rollback()
                MessageBox.Show(ex.Message & vbNewLine & vbNewLine & "Please try again", "Error")

            End Try
            sqlcon.Close()
        End Using

        MessageBox.Show("Descriptions updated")

    End Sub

    ''' <summary>
    ''' Creates a customer order from the entry grid in dt. If an order with the upper-cased number
    ''' already exists, the user is told and nothing is written. Otherwise Create_Cust_MastDet
    ''' writes the master and detail rows inside one transaction. blnCreated becomes True after
    ''' those rows are written and before Commit.
    ''' </summary>
    Public Shared Sub Create_Cust_Order(dt As DataTable, orderNum As String, OrderNotes As String, blnReturns As Boolean, installDate As DateTime, blnCustoms As Boolean, ByRef blnCreated As Boolean, installAddress As String)
        blnCreated = False

        Dim MasterID As String = Nothing

        ' Order_Exists compares with = and no case folding, so the upper-cased form is checked,
        ' the same form the master row is stored in.
        Dim blnOrderExists As Boolean = Order_Exists(orderNum.ToUpper)

        If blnOrderExists = True Then
            ' The box offers only OK, and that is the result checked, so closing it ends the call.
            Dim result As DialogResult = MessageBox.Show("This order number already exists. " & vbNewLine & "Please enter another", "Order Exists", MessageBoxButtons.OK)
            If result = DialogResult.OK Then
                Exit Sub
            End If
        End If

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Dim sqltrans As SQLite.SQLiteTransaction = sqlcon.BeginTransaction
            Try

                Create_Cust_MastDet(dt, orderNum, OrderNotes, blnReturns, installDate, blnCustoms, installAddress, sqlcon, sqltrans)
                blnCreated = True

                sqltrans.Commit()
            Catch ex As Exception
                logger.Error(ex.Message)
                sqltrans.Rollback()
                MessageBox.Show(ex.Message & vbNewLine & vbNewLine & "Please try again", "Error")
            End Try
            sqlcon.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Writes one t_OrderMaster row and one t_OrderDetail row per grid row on the caller's
    ''' connection and transaction, without committing; the caller owns commit and rollback. Each
    ''' detail has quantity 1. AssignedSize "Custom" and "HP" become item IDs -2 and -3, which the
    ''' summed pick sheet leaves out. Any other value is taken as a part description and looked up
    ''' with its colour, giving -1 if not found.
    ''' </summary>
    Private Shared Sub Create_Cust_MastDet(dt As DataTable, orderNum As String, OrderNotes As String, blnReturns As Boolean, installDate As DateTime, blnCustoms As Boolean, installAddress As String, ByRef con As SQLite.SQLiteConnection, ByRef transaction As SQLite.SQLiteTransaction)
        Dim sqlMast As String = "insert into t_OrderMaster(OrderNumber,Returns,InstallDate,IncludesCustoms,OrderNotes,Address) values (?,?,?,?,?,?)"
        Dim sqlDet As String = "insert into t_OrderDetail(MasterID,OrderNumber,ItemID,Qty,Location,MesWidth,MesHeight) values (?,?,?,?,?,?,?)"
        Dim sqlPart As String = "update t_items set deleted = 0 where id = ?"

        Dim intPartID As Integer = -1
        Dim intMasterID As Integer = -1

        Using sqlcmd As New SQLite.SQLiteCommand(sqlMast, con, transaction)
            With sqlcmd.Parameters
                .AddWithValue("@p1", orderNum.ToUpper)
                .AddWithValue("@p2", blnReturns)
                .AddWithValue("@p3", installDate)
                .AddWithValue("@p4", blnCustoms)
                .AddWithValue("@p5", OrderNotes)
                .AddWithValue("@p6", installAddress)
            End With
            sqlcmd.ExecuteNonQuery()
        End Using

        ' The rowid of the master insert; every detail row of this order refers to it.
        intMasterID = con.LastInsertRowId

        For Each dr As DataRow In dt.Rows
            If dr("AssignedSize") = "Custom" Then
                intPartID = -2
            ElseIf dr("AssignedSize") = "HP" Then
                intPartID = -3
            Else
                ' AssignedSize holds a part description here, so the part is found by colour and
                ' description text rather than by size.
                intPartID = GetItemID(CStr(dr("Color")), CStr(dr("AssignedSize")), con, transaction)
            End If

            Using sqlcmd As New SQLite.SQLiteCommand(sqlDet, con, transaction)
                With sqlcmd.Parameters
                    .AddWithValue("@p1", intMasterID)
                    .AddWithValue("@p2", orderNum.ToUpper)
                    .AddWithValue("@p3", intPartID)
                    .AddWithValue("@p4", 1)
                    .AddWithValue("@p5", dr("location").ToString.ToUpper)
                    .AddWithValue("@p6", Tools.GetDecimal(dr("Width")))
                    .AddWithValue("@p7", Tools.GetDecimal(dr("Height")))
                End With
                sqlcmd.ExecuteNonQuery()
            End Using

            ' Clears the soft-delete flag on the part used, so an ordered part shows again among
            ' undeleted inventory. For -2 and -3 this touches only a row with that ID, if one
            ' exists.
            Using sqlcmd As New SQLite.SQLiteCommand(sqlPart, con, transaction)
                With sqlcmd.Parameters
                    .AddWithValue("@p1", intPartID)
                End With
                sqlcmd.ExecuteNonQuery()
            End Using
        Next dr

    End Sub

    ''' <summary>
    ''' Copies the current t_items row for ItemID into t_items_history, tagged with HistID, on the
    ''' caller's transaction. It must run before the caller changes the part so the history row
    ''' holds the old values. Callers tag with "SM" for shipments, "CM" for counts, "Min" or "Desc"
    ''' plus a timestamp, and "PO" plus the order number. An ItemID with no t_items row inserts
    ''' nothing.
    ''' </summary>
    Public Shared Sub AddItemHistory(HistID As String, ItemID As Integer, ByRef con As SQLite.SQLiteConnection, ByRef transaction As SQLite.SQLiteTransaction)
        Dim sqlHist As String = "insert into t_items_history (ID,Width,Height,MinOnHand,ColorID,Description,QtyOnHand,Deleted,PricingID,ChangeID ) select ID,Width,Height,MinOnHand,ColorID,Description,QtyOnHand,Deleted,PricingID,? from t_items where ID = ?"
        Using sqlcmd As New SQLite.SQLiteCommand(sqlHist, con, transaction)
            With sqlcmd.Parameters
                .AddWithValue("@p1", HistID)
                .AddWithValue("@p2", ItemID)
            End With
            sqlcmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Marks an order processed and takes its parts out of stock. Checks run in order: the order
    ''' must exist, Employee must be non-empty, and the order must not already be processed. Each
    ''' failure shows a box, sets blnSuccess False and returns before any write. Employee must not
    ''' be Nothing, since its Length is read.
    ''' </summary>
    Public Shared Sub Process_Order(OrderNum As String, Employee As String, ByRef blnSuccess As Boolean)
        If Order_Exists(OrderNum) = False Then
            MessageBox.Show("Invalid Order Number", "Error")
            blnSuccess = False
            Exit Sub
        End If

        If Employee.Length = 0 Then
            MessageBox.Show("Invalid Employee", "Error")
            blnSuccess = False
            Exit Sub
        End If

        '2. make sure it isn't already processed.
        If Order_Processed(OrderNum) = True Then
            MessageBox.Show("Order already processed", "Error")
            blnSuccess = False
            Exit Sub
        End If

        ' SQLite evaluates DATETIME('now') in UTC, not local time.
        Dim strUpdtMaster As String = "Update t_OrderMaster set dateprocessed = DATETIME('now'), processed = 1, processedby = ? where OrderNumber = ?"

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Dim sqltrans As SQLite.SQLiteTransaction = sqlcon.BeginTransaction

            Try

                '3. set master record:
                Using sqlcmd As New SQLite.SQLiteCommand(strUpdtMaster, sqlcon, sqltrans)
                    With sqlcmd.Parameters
                        .AddWithValue("@p1", Employee)
                        .AddWithValue("@p2", OrderNum)
                    End With
                    sqlcmd.ExecuteNonQuery()
                End Using

                ' Details are matched by order number text, not by master ID, so they need the
                ' same spelling the master update used.
                Dim GetDetail As String = "Select ItemID,qty from t_OrderDetail where ordernumber = ?"
                ' Subtracts each detail's quantity. E.g. 4 on hand and a detail of qty 1 leaves 3,
                ' and two details for the same part subtract twice.
                Dim UpdatePartQty As String = "update t_items set QtyOnHand = QtyOnHand - ? where ID = ?"

                '4. get the details of the record and update each one
                Using sqlcmd As New SQLite.SQLiteCommand(GetDetail, sqlcon, sqltrans)
                    With sqlcmd
                        With sqlcmd.Parameters
                            .AddWithValue("@p1", OrderNum)
                        End With

                        Dim sqlreader As SQLite.SQLiteDataReader = .ExecuteReader
                        ' History under "PO" plus the order number is written before each
                        ' subtraction. Custom and HP details carry IDs -2 or -3, so their history
                        ' insert and stock update match no part unless a row with that ID exists.
                        While sqlreader.Read
                            'update item history
                            AddItemHistory("PO" & OrderNum, sqlreader("ItemID"), sqlcon, sqltrans)

                            Using cmdUpdtPart As New SQLite.SQLiteCommand(UpdatePartQty, sqlcon, sqltrans)
                                With cmdUpdtPart
                                    With cmdUpdtPart.Parameters
                                        .AddWithValue("@p1", CInt(sqlreader("Qty")))
                                        .AddWithValue("@p2", CInt(sqlreader("ItemID")))
                                    End With
                                    .ExecuteNonQuery()
                                End With
                            End Using
                        End While
                    End With
                End Using

                ' Commit comes before the success box, so the box reports a change already saved.
                sqltrans.Commit()
                MessageBox.Show("Order Processed Successfully")
                blnSuccess = True

            Catch ex As Exception
                logger.Error(ex.Message)
                sqltrans.Rollback()
                MessageBox.Show(ex.Message & vbNewLine & vbNewLine & "Please try again", "Error")
                blnSuccess = False

            End Try
            sqlcon.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Reverses Process_Order: it clears the processed fields and adds each detail's quantity back
    ''' to its part. It refuses orders that do not exist or are not processed. History rows use the
    ''' same "PO" plus order number tag as processing, so the tag alone does not show which
    ''' direction a row came from.
    ''' </summary>
    Public Shared Sub UnProcess_Order(OrderNum As String, ByRef blnSuccess As Boolean)
        If Order_Exists(OrderNum) = False Then
            MessageBox.Show("Invalid Order Number", "Error")
            blnSuccess = False
            Exit Sub
        End If

        '2. make sure it is processed.
        If Order_Processed(OrderNum) = False Then
            MessageBox.Show("Order not processed. Cannot Revert", "Error")
            blnSuccess = False
            Exit Sub
        End If

        ' Processed date and employee are reset to empty strings, not NULL.
        Dim strUpdtMaster As String = "Update t_OrderMaster set dateprocessed = '', processed = 0, processedby = '' where OrderNumber = ?"

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Dim sqltrans As SQLite.SQLiteTransaction = sqlcon.BeginTransaction

            Try

                '3. set master record:
                Using sqlcmd As New SQLite.SQLiteCommand(strUpdtMaster, sqlcon, sqltrans)
                    With sqlcmd.Parameters
                        .AddWithValue("@p1", OrderNum)
                    End With
                    sqlcmd.ExecuteNonQuery()
                End Using

                Dim GetDetail As String = "Select ItemID,qty from t_OrderDetail where ordernumber = ?"
                ' The mirror of the subtraction in Process_Order: 3 on hand and a detail of qty 1
                ' gives 4 again.
                Dim UpdatePartQty As String = "update t_items set QtyOnHand = QtyOnHand + ? where ID = ?"

                '4. get the details of the record and update each one
                Using sqlcmd As New SQLite.SQLiteCommand(GetDetail, sqlcon, sqltrans)
                    With sqlcmd
                        With sqlcmd.Parameters
                            .AddWithValue("@p1", OrderNum)
                        End With

                        Dim sqlreader As SQLite.SQLiteDataReader = .ExecuteReader
                        While sqlreader.Read
                            'update item history
                            AddItemHistory("PO" & OrderNum, sqlreader("ItemID"), sqlcon, sqltrans)

                            Using cmdUpdtPart As New SQLite.SQLiteCommand(UpdatePartQty, sqlcon, sqltrans)
                                With cmdUpdtPart
                                    With cmdUpdtPart.Parameters
                                        .AddWithValue("@p1", CInt(sqlreader("Qty")))
                                        .AddWithValue("@p2", CInt(sqlreader("ItemID")))
                                    End With
                                    .ExecuteNonQuery()
                                End With
                            End Using
                        End While
                    End With
                End Using

                sqltrans.Commit()
                MessageBox.Show("Order UnProcessed Successfully")
                blnSuccess = True

            Catch ex As Exception
                logger.Error(ex.Message)
                sqltrans.Rollback()
                MessageBox.Show(ex.Message & vbNewLine & vbNewLine & "Please try again", "Error")
                blnSuccess = False

            End Try
            sqlcon.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Removes an order's detail rows and then its master row, matched by exact order number. With
    ''' no transaction, each delete commits on its own. Part quantities are not changed, so deleting
    ''' a processed order leaves its stock deductions in place.
    ''' </summary>
    Public Shared Sub Delete_Order(OrderNum As String)
        If Order_Exists(OrderNum) = False Then
            MessageBox.Show("Invalid Order Number", "Error")
            Exit Sub
        End If

        Dim sqlDet As String = "delete from  t_OrderDetail where OrderNumber = ?"
        Dim sqlMast As String = "delete from  t_OrderMaster where OrderNumber = ?"

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()

            Using sqlcmd As New SQLite.SQLiteCommand(sqlDet, sqlcon)
                With sqlcmd.Parameters
                    .AddWithValue("@p1", OrderNum)
                End With
                sqlcmd.ExecuteNonQuery()
            End Using

            Using sqlcmd As New SQLite.SQLiteCommand(sqlMast, sqlcon)
                With sqlcmd.Parameters
                    .AddWithValue("@p1", OrderNum)
                End With
                sqlcmd.ExecuteNonQuery()
            End Using
            sqlcon.Close()
        End Using

    End Sub

    ''' <summary>
    ''' Rewrites an existing ticket. Its detail rows are deleted and rebuilt from dtNew
    ''' (AssignedSize, Color, location, MesWidth, MesHeight), and then the master fields are
    ''' overwritten. The delete, inserts and master update share one transaction, so a failure
    ''' leaves the old details in place. Part quantities and the processed flag are not touched.
    ''' </summary>
    Public Shared Sub Update_Ticket(OrderNum As String, dtNew As DataTable, blnReturns As Boolean, installDate As DateTime, blnCustoms As Boolean, OrderNotes As String, installAddress As String)

        Dim sqlDelDet As String = "delete from t_OrderDetail where OrderNumber = ?"
        Dim sqlInsDet As String = "insert into t_OrderDetail(MasterID,OrderNumber,ItemID,Qty,Location,MesWidth,MesHeight) values (?,?,?,?,?,?,?)"
        Dim sqlUpdtMast As String = "Update t_OrderMaster set Returns = ?, installdate = ?, includescustoms = ?, ordernotes = ?, address = ? where OrderNumber = ?"

        Dim ItemID As Integer = -1
        Dim MstrID As Integer = -1

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Dim sqltrans As SQLite.SQLiteTransaction = sqlcon.BeginTransaction

            Try

                'delete the existing details:
                Using sqlcmd As New SQLite.SQLiteCommand(sqlDelDet, sqlcon, sqltrans)
                    With sqlcmd.Parameters
                        .AddWithValue("@p1", OrderNum)
                    End With
                    sqlcmd.ExecuteNonQuery()
                End Using

                'add details back:
                For Each dr As DataRow In dtNew.Rows
                    ' Same mapping as Create_Cust_MastDet: "Custom" becomes -2 and "HP" -3.
                    ' Anything else is looked up as a part description for the row's colour,
                    ' giving -1 if not found.
                    If dr("AssignedSize") = "Custom" Then
                        ItemID = -2
                    ElseIf dr("AssignedSize") = "HP" Then
                        ItemID = -3
                    Else
                        ItemID = GetItemID(CStr(dr("Color")), CStr(dr("AssignedSize")), sqlcon, sqltrans)
                    End If
                    ' Read on its own connection from t_OrderMaster, which this transaction does
                    ' not change. The lower() match there finds the master even if OrderNum
                    ' differs in case, and gives -1 if none exists.
                    MstrID = Get_OrderMasterID(OrderNum)


                    Using sqlcmd As New SQLite.SQLiteCommand(sqlInsDet, sqlcon, sqltrans)
                        With sqlcmd.Parameters
                            .AddWithValue("@p1", MstrID)
                            .AddWithValue("@p2", OrderNum)
                            .AddWithValue("@p3", ItemID)
                            .AddWithValue("@p4", 1)
                            .AddWithValue("@p5", dr("location").ToString.ToUpper)
                            .AddWithValue("@p6", Tools.GetDecimal(dr("MesWidth")))
                            .AddWithValue("@p7", Tools.GetDecimal(dr("MesHeight")))
                        End With
                        sqlcmd.ExecuteNonQuery()
                    End Using

                Next dr

                Using sqlcmd As New SQLite.SQLiteCommand(sqlUpdtMast, sqlcon, sqltrans)
                    With sqlcmd.Parameters
                        .AddWithValue("@p1", blnReturns)
                        .AddWithValue("@p2", installDate)
                        .AddWithValue("@p3", blnCustoms)
                        .AddWithValue("@p4", OrderNotes)
                        .AddWithValue("@p5", installAddress)
                        .AddWithValue("@p6", OrderNum)
                    End With
                    sqlcmd.ExecuteNonQuery()
                End Using

                sqltrans.Commit()

            Catch ex As Exception
                logger.Error(ex.Message)
                sqltrans.Rollback()
                MessageBox.Show(ex.Message & vbNewLine & vbNewLine & "Please try again", "Error")
            End Try
            sqlcon.Close()
        End Using

    End Sub

    ''' <summary>
    ''' Writes the per-square-foot price of the pricing rows whose desc is 'Container' and
    ''' 'Stateside'. Without a transaction, each update commits on its own. If a row is missing, its
    ''' update changes nothing and no row is added.
    ''' </summary>
    Public Shared Sub Set_Pricing_DB(decCont As Decimal, decState As Decimal)
        Dim UpdctCont As String = "update t_pricing set sqft_price = ? where desc = 'Container'"
        Dim UpdctState As String = "update t_pricing set sqft_price = ? where desc = 'Stateside'"

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()

            Using sqlcmd As New SQLite.SQLiteCommand(UpdctCont, sqlcon)
                With sqlcmd.Parameters
                    .AddWithValue("@p1", decCont)
                End With
                sqlcmd.ExecuteNonQuery()
            End Using

            Using sqlcmd As New SQLite.SQLiteCommand(UpdctState, sqlcon)
                With sqlcmd.Parameters
                    .AddWithValue("@p1", decState)
                End With
                sqlcmd.ExecuteNonQuery()
            End Using

            sqlcon.Close()

        End Using
    End Sub

    ''' <summary>
    ''' Deletes the part found by colour, size and exact flag, but refuses while it has stock on
    ''' hand or a pending quantity. It tries a hard delete first. If that throws, the part is
    ''' flagged deleted = 1, which Get_FullInventory_DT(False) hides. blnDeleted is set True on
    ''' either path and left unchanged when refused, so callers should start it at False.
    ''' </summary>
    Public Shared Sub Delete_Item(Color As String, Width As Double, Height As Double, blnExact As Boolean, ByRef blnDeleted As Boolean)
        ' -1 when no part matches. The checks below then read 0, and the delete matches no row.
        Dim PartID As Integer = GetItemID(Color, Width, Height, blnExact)

        Dim sqlDelSQL As String = "Delete from t_items where id = ?"
        Dim sqlUpdateDeleteSQL As String = "Update t_items set deleted = 1 where id = ?"

        'Look for part in orders (qty on hand)
        If Get_Part_Qty(PartID) > 0 Then
            'part is being used. deleting not allowed
            MessageBox.Show("Unable to delete part!" & vbNewLine & vbNewLine & "On hand inventory exists")
            Exit Sub

        End If

        If Get_Pend_Qty(PartID) > 0 Then
            'part pending. disallow
            MessageBox.Show("Unable to delete part!" & vbNewLine & vbNewLine & "Pending orders include this part")
            Exit Sub

        End If

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String())
            sqlcon.Open()

            Dim sqlTrans As SQLite.SQLiteTransaction = sqlcon.BeginTransaction
            ' When a statement fails on a constraint, SQLite undoes only that statement, so the
            ' transaction stays open for the soft delete in the catch.
            Try
                'metadata not used anywhere. hard delete
                Using sqlcmdDel As New SQLite.SQLiteCommand(sqlDelSQL, sqlcon, sqlTrans)
                    With sqlcmdDel
                        .Parameters.AddWithValue("@p1", PartID)
                        .ExecuteNonQuery()
                    End With
                End Using
            Catch ex As Exception
                'fk exists. soft-delete
                Using sqlcmdDel As New SQLite.SQLiteCommand(sqlUpdateDeleteSQL, sqlcon, sqlTrans)
                    With sqlcmdDel
                        .Parameters.AddWithValue("@p1", PartID)
                        .ExecuteNonQuery()
                    End With
                End Using
            End Try
            blnDeleted = True

            ' Commits whichever of the two statements succeeded.
            sqlTrans.Commit()

            sqlcon.Close()
        End Using

    End Sub

#Region "Getters"

    ''' <summary>
    ''' Looks up a part ID on a fresh connection by colour name, decimal width, decimal height and
    ''' the exact flag. Sizes must equal the stored values exactly. Returns -1 when nothing matches;
    ''' if several rows match, the ID read last is returned.
    ''' </summary>
    Public Shared Function GetItemID(Color As String, Width As Double, Height As Double, blnExact As Boolean) As Integer
        Dim intItemID As Integer = -1
        Dim sqlItmID As String = "Select ID from t_items where ColorID=? and Width=? and Height=? and ExactSize=?"

        Dim sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
        sqlcon.Open()
        Dim sqlcmd As New SQLite.SQLiteCommand(sqlItmID, sqlcon)
        With sqlcmd.Parameters
            ' GetColorID opens yet another connection, and an unknown colour is passed on as -1.
            .AddWithValue("@p1", GetColorID(Color))
            .AddWithValue("@p2", Width)
            .AddWithValue("@p3", Height)
            .AddWithValue("@p4", blnExact)
        End With
        'Connect to database and query
        Dim sqlReader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
        Do While sqlReader.Read
            intItemID = CInt(sqlReader("ID"))
        Loop
        sqlcon.Close()
        Return intItemID
    End Function

    ''' <summary>
    ''' Finds a part by colour name and exact description text, the form that CreatePart and
    ''' Update_Description write. Returns -1 when none matches.
    ''' </summary>
    Public Shared Function GetItemID(Color As String, strDesc As String) As Integer
        Dim intItemID As Integer = -1
        Dim sqlItmID As String = "Select ID from t_items where ColorID = ? and Description=? "

        Dim sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
        sqlcon.Open()
        Dim sqlcmd As New SQLite.SQLiteCommand(sqlItmID, sqlcon)
        With sqlcmd.Parameters
            .AddWithValue("@p1", GetColorID(Color))
            .AddWithValue("@p2", strDesc)
        End With
        'Connect to database and query
        Dim sqlReader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
        Do While sqlReader.Read
            intItemID = CInt(sqlReader("ID"))
        Loop
        sqlcon.Close()
        Return intItemID
    End Function

    ''' <summary>
    ''' Same lookup as the overload above, for callers that already hold the colour ID.
    ''' </summary>
    Public Shared Function GetItemID(ColorID As Integer, strDesc As String) As Integer
        Dim intItemID As Integer = -1
        Dim sqlItmID As String = "Select ID from t_items where ColorID = ? and Description=? "

        Dim sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
        sqlcon.Open()
        Dim sqlcmd As New SQLite.SQLiteCommand(sqlItmID, sqlcon)
        With sqlcmd.Parameters
            .AddWithValue("@p1", ColorID)
            .AddWithValue("@p2", strDesc)
        End With
        'Connect to database and query
        Dim sqlReader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
        Do While sqlReader.Read
            intItemID = CInt(sqlReader("ID"))
        Loop
        sqlcon.Close()
        Return intItemID
    End Function

    ''' <summary>
    ''' Size lookup that reads through the caller's connection and transaction, so it also sees
    ''' parts inserted earlier in that transaction. The colour ID is still resolved by GetColorID on
    ''' its own connection.
    ''' </summary>
    Public Shared Function GetItemID(Color As String, Width As Double, Height As Double, blnExact As Boolean, ByRef con As SQLite.SQLiteConnection, ByRef transaction As SQLite.SQLiteTransaction) As Integer
        Dim intItemID As Integer = -1
        Dim sqlItmID As String = "Select ID from t_items where ColorID = ? and Width=? and Height=? and ExactSize=?"

        Dim sqlcmd As New SQLite.SQLiteCommand(sqlItmID, con, transaction)
        With sqlcmd.Parameters
            .AddWithValue("@p1", GetColorID(Color))
            .AddWithValue("@p2", Width)
            .AddWithValue("@p3", Height)
            .AddWithValue("@p4", blnExact)
        End With
        'Connect to database and query
        Dim sqlReader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
        Do While sqlReader.Read
            intItemID = CInt(sqlReader("ID"))
        Loop
        Return intItemID
    End Function

    ''' <summary>
    ''' Description lookup on the caller's transaction, used while creating and rewriting orders.
    ''' Returns -1 when no part has that colour and description.
    ''' </summary>
    Public Shared Function GetItemID(Color As String, strDesc As String, ByRef con As SQLite.SQLiteConnection, ByRef transaction As SQLite.SQLiteTransaction) As Integer
        Dim intItemID As Integer = -1
        Dim sqlItmID As String = "Select ID from t_items where ColorID = ? and Description =?"

        Dim sqlcmd As New SQLite.SQLiteCommand(sqlItmID, con, transaction)
        With sqlcmd.Parameters
            .AddWithValue("@p1", GetColorID(Color))
            .AddWithValue("@p2", strDesc)
        End With
        'Connect to database and query
        Dim sqlReader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
        Do While sqlReader.Read
            intItemID = CInt(sqlReader("ID"))
        Loop
        Return intItemID
    End Function

    ''' <summary>
    ''' Returns the ID of the part with this colour, size and exact flag, inserting it first if
    ''' needed. The insert runs on its own connection and commits at once. A new part starts with
    ''' zero stock and zero minimum.
    ''' </summary>
    Public Shared Function CreatePart(Color As String, Width As Double, Height As Double, blnExact As Boolean) As Integer
        CreatePart = GetItemID(Color, Width, Height, blnExact)

        ' The description is the first character of Color in brackets, the fraction width and
        ' height joined by x, and * for exact sizes. Substring throws for an empty colour name.
        ' The transaction overload below uses the colour's short name instead.
        Dim strDesc As String = "(" & Color.Substring(0, 1) & ") " & Tools.GetFraction(Width) & "x" & Tools.GetFraction(Height) & IIf(blnExact, "*", "")
        If CreatePart = -1 Then

            Dim strPartSQL As String = "insert into t_items(ColorID,Width,Height,MinOnHand,Description,QtyOnHand,ExactSize) values(?,?,?,?,?,?,?)"
            Using sqlConn As New SQLite.SQLiteConnection(Get_Connection_String())
                sqlConn.Open()
                Using sqlCmd As New SQLite.SQLiteCommand(strPartSQL, sqlConn)
                    With sqlCmd
                        With sqlCmd.Parameters
                            .AddWithValue("@p1", GetColorID(Color))
                            .AddWithValue("@p2", Width)
                            .AddWithValue("@p3", Height)
                            .AddWithValue("@p4", 0)
                            .AddWithValue("@p5", strDesc)
                            .AddWithValue("@p6", 0)
                            .AddWithValue("@p7", blnExact)
                        End With

                        .ExecuteNonQuery()

                        CreatePart = sqlConn.LastInsertRowId
                    End With

                End Using

                sqlConn.Close()
            End Using
        End If

    End Function

    ''' <summary>
    ''' Same as the overload above, except that the insert joins the caller's transaction and the
    ''' description starts with the short name from GetColorAbv, the same form Update_Description
    ''' writes. The existence check runs on a separate connection, outside the transaction.
    ''' </summary>
    Public Shared Function CreatePart(Color As String, Width As Double, Height As Double, blnExact As Boolean, ByRef con As SQLite.SQLiteConnection, ByRef transaction As SQLite.SQLiteTransaction) As Integer
        CreatePart = GetItemID(Color, Width, Height, blnExact)
        Dim ColorAbv As String = GetColorAbv(Color)
        Dim strDesc As String = "(" & ColorAbv & ") " & Tools.GetFraction(Width) & "x" & Tools.GetFraction(Height) & IIf(blnExact, "*", "")
        If CreatePart = -1 Then

            Dim strPartSQL As String = "insert into t_items(ColorID,Width,Height,MinOnHand,Description,QtyOnHand,ExactSize) values(?,?,?,?,?,?,?)"
            Using sqlCmd As New SQLite.SQLiteCommand(strPartSQL, con, transaction)
                With sqlCmd.Parameters
                    .AddWithValue("@p1", GetColorID(Color))
                    .AddWithValue("@p2", Width)
                    .AddWithValue("@p3", Height)
                    .AddWithValue("@p4", 0)
                    .AddWithValue("@p5", strDesc)
                    .AddWithValue("@p6", 0)
                    .AddWithValue("@p7", blnExact)
                End With

                sqlCmd.ExecuteNonQuery()
                ' Read on the same connection right after the insert, so it is the new part's ID.
                CreatePart = con.LastInsertRowId

            End Using
        End If

    End Function

    ''' <summary>
    ''' Colour ID by exact colour name; -1 when the name is not in t_Colors.
    ''' </summary>
    Public Shared Function GetColorID(Color As String) As Integer
        Dim sqlSelct As String = "Select ID from t_Colors where Color = ?"
        Dim intColorID As Integer = -1
        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlcmd As New SQLite.SQLiteCommand(sqlSelct, sqlcon)
                sqlcmd.Parameters.AddWithValue("@p1", Color)
                'Connect to database and query
                Using sqlReader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
                    Do While sqlReader.Read
                        intColorID = CInt(sqlReader("ID"))
                    Loop
                End Using
            End Using
        End Using
        Return intColorID
    End Function

    ''' <summary>
    ''' Same lookup as the overload above, inside the caller's transaction.
    ''' </summary>
    Public Shared Function GetColorID(Color As String, ByRef con As SQLite.SQLiteConnection, ByRef transaction As SQLite.SQLiteTransaction) As Integer
        Dim sqlSelect As String = "Select ID from t_Colors where Color = ?"
        Dim intColorID As Integer = -1
        Dim sqlcmd As New SQLite.SQLiteCommand(sqlSelect, con, transaction)
        sqlcmd.Parameters.AddWithValue("@p1", Color)
        'Connect to database and query
        Dim sqlReader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
        Do While sqlReader.Read
            intColorID = CInt(sqlReader("ID"))
        Loop
        Return intColorID
    End Function

    ''' <summary>
    ''' Short colour name used in part descriptions. An unknown colour gives an empty string, so
    ''' descriptions built from it start with "() ".
    ''' </summary>
    Public Shared Function GetColorAbv(Color As String) As String
        Dim sqlSelct As String = "Select Color_Short from t_Colors where Color = ?"
        Dim strColorAbv As String = ""
        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlcmd As New SQLite.SQLiteCommand(sqlSelct, sqlcon)
                sqlcmd.Parameters.AddWithValue("@p1", Color)
                'Connect to database and query
                Using sqlReader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
                    Do While sqlReader.Read
                        strColorAbv = CStr(sqlReader("Color_Short"))
                    Loop
                End Using
            End Using
        End Using
        Return strColorAbv
    End Function

    Public Shared Function GetColorAbv(Color As String, ByRef con As SQLite.SQLiteConnection, ByRef transaction As SQLite.SQLiteTransaction) As String
        Dim sqlSelect As String = "Select Color_short from t_Colors where Color = ?"
        Dim strColorAbv As String = ""
        Dim sqlcmd As New SQLite.SQLiteCommand(sqlSelect, con, transaction)
        sqlcmd.Parameters.AddWithValue("@p1", Color)
        'Connect to database and query
        Dim sqlReader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
        Do While sqlReader.Read
            strColorAbv = CStr(sqlReader("Color_Short"))
        Loop
        Return strColorAbv
    End Function

    ''' <summary>
    ''' Colour table for the colour editor. The constant Delete column of 0 comes back to
    ''' Update_Colors as each row's delete flag.
    ''' </summary>
    Public Shared Function GetColorDT() As DataTable
        Dim sqlSelct As String = "select ID,Color,inv_color,color_short, 0 as 'Delete' from t_colors order by color"
        Dim dtColor As New DataTable
        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlda As New SQLite.SQLiteDataAdapter(sqlSelct, sqlcon)
                sqlda.Fill(dtColor)
            End Using
            sqlcon.Close()
        End Using
        Return dtColor

    End Function
    ''' <summary>
    ''' Pricing rows with desc renamed to SourceDesc, the name the DataTable overload of
    ''' Get_Pricing_ID filters on.
    ''' </summary>
    Public Shared Function Get_Pricing_DT() As DataTable
        Dim sqlStr As String = "select ID,desc as SourceDesc,sqft_price from t_pricing"

        Dim dtPricing As DataTable = New DataTable

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlda As New SQLite.SQLiteDataAdapter(sqlStr, sqlcon)
                sqlda.Fill(dtPricing)
            End Using
            sqlcon.Close()
        End Using

        Return dtPricing
    End Function

    ''' <summary>
    ''' Parts from the [Items Query] view. The decimal sizes are kept as WidthDec and HeightDec, and
    ''' text columns Width and Height are added in fraction form.
    ''' </summary>
    Public Shared Function Get_Item_DT() As DataTable

        Dim sqlStr As String = "Select ID as ItemID,Width as WidthDec,Height as HeightDec,Color,QtyOnHand as Qty from [Items Query]"

        Dim dtItem As DataTable = New DataTable

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlda As New SQLite.SQLiteDataAdapter(sqlStr, sqlcon)
                sqlda.Fill(dtItem)
            End Using
            sqlcon.Close()
        End Using

        dtItem.Columns.Add("Width", GetType(String))
        dtItem.Columns.Add("Height", GetType(String))

        For Each dr As DataRow In dtItem.Rows
            dr("Width") = Tools.GetFraction(dr("widthdec"))
            dr("Height") = Tools.GetFraction(dr("heightdec"))
        Next dr

        Return dtItem

    End Function

    ''' <summary>
    ''' Inventory grid data from one of three views chosen by ReportLength: 7 and 10 pick the 7-day
    ''' and 10-day views, and any other value picks the full view. Decimal sizes stay in widthdec
    ''' and heightdec. Added columns hold fraction sizes, a check mark for exact sizes and a Boolean
    ''' copy of ExactSize. Unless IncludeDeleted is True, rows whose deleted is not 0 are dropped.
    ''' </summary>
    Public Shared Function Get_FullInventory_DT(Optional IncludeDeleted As Boolean = False, Optional ReportLength As Integer = 0) As DataTable

        Dim ViewName As String = Nothing

        Select Case ReportLength
            Case 7
                ViewName = "v_FullInventory7Days"
            Case 10
                ViewName = "v_FullInventory10Days"
            Case Else
                ViewName = "v_FullInventory"
        End Select

        ' The view name is concatenated rather than passed as a parameter; the Select Case above
        ' limits it to three fixed names.
        Dim sqlStr As String = "Select width as widthdec,height as heightdec,minonhand,description,color,inv_color,colors_id,qtyonhand,items_id,pendqty,available,recomended,deleted,Cost,SourceDesc,ExactSize from  " & ViewName & " order by color, width, height "

        Dim dtInv As DataTable = New DataTable

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlda As New SQLite.SQLiteDataAdapter(sqlStr, sqlcon)
                sqlda.Fill(dtInv)
            End Using
            sqlcon.Close()
        End Using

        dtInv.Columns.Add("Width", GetType(String))
        dtInv.Columns.Add("Height", GetType(String))
        dtInv.Columns.Add("ExactStr", GetType(String))
        ' The grids' Exact Size check boxes read this: Mono checks a box only for a Boolean True.
        dtInv.Columns.Add("ExactBool", GetType(Boolean))

        For Each dr As DataRow In dtInv.Rows
            dr("Width") = Tools.GetFraction(dr("widthdec"))
            dr("Height") = Tools.GetFraction(dr("heightdec"))
            ' Exact parts have ExactSize 1 and show the check mark; any other value shows an empty
            ' string.
            dr("ExactStr") = IIf(dr("ExactSize") = 1, "✔", "")
            dr("ExactBool") = (dr("ExactSize") = 1)
        Next dr

        If IncludeDeleted = True Then
            Return dtInv
        Else
            ' CopyToDataTable throws when no rows pass the filter, so an inventory with no parts,
            ' or only deleted ones, gives an empty clone that keeps the columns.
            Dim drUnDel As DataRow() = dtInv.Select("deleted = 0")
            If drUnDel.Length = 0 Then Return dtInv.Clone
            Dim dtUnDel As DataTable = drUnDel.CopyToDataTable
            Return dtUnDel
        End If

    End Function

    ''' <summary>
    ''' Usage totals per colour, size and description, from rows with non-zero width. When dtStart
    ''' is given, rows are kept only if their year and month, concatenated and cast to a number,
    ''' fall between dtStart and dtEnd formatted as yyyyMM. Only the month is compared; days are
    ''' ignored.
    ''' </summary>
    Public Shared Function Get_Usage_View_Sum_DT(Optional dtStart As Date = Nothing, Optional dtEnd As Date = Nothing) As DataTable
        Dim sqlRun As String = "select color, width,height, description,sum(iqty) as iqty  from v_usageview where width != 0 "
        Dim sqlGroup As String = " group by color,width,height,description "

        ' Nothing for a Date means its default value, so leaving dtStart out disables the range.
        ' dtEnd is read only when dtStart is set.
        If dtStart <> Nothing Then
            sqlRun = sqlRun & " and cast(iyear||imonth as integer) >= " & Format(dtStart, "yyyyMM") & " and cast(iyear||imonth as integer) <= " & Format(dtEnd, "yyyyMM")
        End If

        Dim sqlStr As String = sqlRun & sqlGroup
        Dim dtUsg As DataTable = New DataTable

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()

            Using sqlda As New SQLite.SQLiteDataAdapter(sqlStr, sqlcon)
                sqlda.Fill(dtUsg)
            End Using
            sqlcon.Close()
        End Using

        Return dtUsg

    End Function

    ''' <summary>
    ''' Unsummed usage rows with the same width and month filter, plus a numeric fulldt column made
    ''' from year and month.
    ''' </summary>
    Public Shared Function Get_Usage_View_DT(Optional dtStart As Date = Nothing, Optional dtEnd As Date = Nothing) As DataTable
        Dim sqlRun As String = "select * from v_usageview where width !=0"
        If dtStart <> Nothing Then
            sqlRun = sqlRun & " and cast(iyear||imonth as integer) >= " & Format(dtStart, "yyyyMM") & " and cast(iyear||imonth as integer) <= " & Format(dtEnd, "yyyyMM")
        End If

        Dim dtUsg As DataTable = New DataTable

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()

            Using sqlda As New SQLite.SQLiteDataAdapter(sqlRun, sqlcon)
                sqlda.Fill(dtUsg)
            End Using
            sqlcon.Close()
        End Using

        dtUsg.Columns.Add("fulldt", GetType(Double))

        For Each dr As DataRow In dtUsg.Rows
            ' The & joins the two values as text, and the joined text is converted to Double on
            ' assignment.
            dr("fulldt") = dr("iyear") & dr("imonth")
        Next dr

        Return dtUsg

    End Function

    ''' <summary>
    ''' Pick sheet for one order, summed by part: rows with the same colour, size and exact flag
    ''' have their quantities added, and Custom and HP lines (item IDs -2 and -3) are left out.
    ''' LongBlinds on every row becomes the total quantity of rows wider than the LongWidth option.
    ''' E.g. with LongWidth 72, rows of width 80 with Qty 2 and width 60 with Qty 3 give LongBlinds
    ''' 2 on both rows.
    ''' </summary>
    Public Shared Function Get_PickSheet_DT_SUM(Optional OrderNumber As String = "1") As DataTable

        ' The option comes back as text and is converted on assignment to Integer, so LongWidth
        ' must be set to a number.
        Dim LengthSize As Integer = Get_Option_Value("LongWidth")

        Dim LongBlinds As Integer = 0

        Dim sqlStr As String = "Select OrderNumber,DateEntered,Width as WidthDec, Height as HeightDec,Color, Inv_Color,sum(Qty) as Qty, Returns, LongBlinds, " &
                                    "Strftime('%Y-%m-%d',InstallDate) as InstallDate, IncludesCustoms, OrderNotes, Address, ExactSize " &
                                    "from v_PickView where OrderNumber = ? and ItemID not in ( -2,-3) " &
                                    "group by OrderNumber,DateEntered,Width, Height,Color, Inv_Color, Returns, LongBlinds, Strftime('%Y-%m-%d',InstallDate), IncludesCustoms, OrderNotes, Address, ExactSize " &
                                    "Order by Color, Width, Height"

        Dim dtPickSheet As New DataTable

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Dim sqlcmd As New SQLite.SQLiteCommand(sqlStr, sqlcon)
            sqlcmd.Parameters.AddWithValue("@p1", OrderNumber)
            Dim sqlda As New SQLite.SQLiteDataAdapter(sqlcmd)
            sqlda.Fill(dtPickSheet)
            sqlcon.Close()
        End Using

        dtPickSheet.Columns.Add("Width", GetType(String))
        dtPickSheet.Columns.Add("Height", GetType(String))
        dtPickSheet.Columns.Add("ExactStr", GetType(String))

        For Each dr As DataRow In dtPickSheet.Rows
            ' Counting finishes before any row is changed, so the next loop can write the same
            ' total to each row. The test is strict: a width equal to LongWidth is not counted.
            If dr("WidthDec") > LengthSize Then
                LongBlinds = LongBlinds + dr("qty")
            End If
        Next dr

        For Each dr As DataRow In dtPickSheet.Rows
            dr("Width") = Tools.GetFraction(dr("widthdec"))
            dr("Height") = Tools.GetFraction(dr("heightdec"))
            dr("LongBlinds") = LongBlinds
            dr("ExactStr") = IIf(dr("ExactSize") = 1, "✔", "")
        Next dr


        Return dtPickSheet

    End Function

    ''' <summary>
    ''' Unsummed pick sheet for one order, one row per detail, including Custom and HP lines and the
    ''' measured sizes. Assigned and measured sizes get fraction columns, and a null assigned size
    ''' becomes an empty string. LongBlinds is computed as in the summed version, from the Qty of
    ''' rows wider than LongWidth.
    ''' </summary>
    Public Shared Function Get_PickSheet_DT(Optional OrderNumber As String = "1") As DataTable

        Dim LengthSize As Integer = Get_Option_Value("LongWidth")

        Dim LongBlinds As Integer = 0

        Dim sqlStr As String = "Select masterid,OrderNumber,DateEntered,Width as WidthDec, Height as HeightDec,Location,MesWidth as MesWidthDec,MesHeight as MesHeightDec," &
                                    "Color, Inv_Color,Qty, Returns, LongBlinds, " &
                                    "Strftime('%Y-%m-%d',InstallDate) as InstallDate, IncludesCustoms, OrderNotes, Address, Description,ExactSize " &
                                    "from v_PickView where OrderNumber = ?  Order by Color, Width, Height"

        Dim dtPickSheet As New DataTable

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Dim sqlcmd As New SQLite.SQLiteCommand(sqlStr, sqlcon)
            sqlcmd.Parameters.AddWithValue("@p1", OrderNumber)
            Dim sqlda As New SQLite.SQLiteDataAdapter(sqlcmd)
            sqlda.Fill(dtPickSheet)
            sqlcon.Close()
        End Using

        dtPickSheet.Columns.Add("Width", GetType(String))
        dtPickSheet.Columns.Add("Height", GetType(String))
        dtPickSheet.Columns.Add("MesWidth", GetType(String))
        dtPickSheet.Columns.Add("MesHeight", GetType(String))
        dtPickSheet.Columns.Add("ExactStr", GetType(String))

        For Each dr As DataRow In dtPickSheet.Rows
            If dr("WidthDec") > LengthSize Then
                LongBlinds = LongBlinds + dr("qty")
            End If
        Next dr

        For Each dr As DataRow In dtPickSheet.Rows
            dr("MesWidth") = Tools.GetFraction(IIf(IsDBNull(dr("meswidthdec")), Nothing, dr("meswidthdec")))
            dr("MesHeight") = Tools.GetFraction(IIf(IsDBNull(dr("mesheightdec")), Nothing, dr("mesheightdec")))
            dr("Width") = IIf(IsDBNull(dr("widthdec")), "", Tools.GetFraction(dr("widthdec")))
            dr("Height") = IIf(IsDBNull(dr("heightdec")), "", Tools.GetFraction(dr("heightdec")))
            dr("LongBlinds") = LongBlinds
            dr("ExactStr") = IIf(dr("ExactSize") = 1, "✔", "")
        Next dr

        Return dtPickSheet

    End Function

    ''' <summary>
    ''' Ticket rows for the edit screen, ordered by colour and measured size. LongBlinds here counts
    ''' rows rather than summing Qty. That equals the summed count while every detail has quantity
    ''' 1, as Create_Cust_MastDet and Update_Ticket write. The exact marker is "*" here rather than
    ''' a check mark.
    ''' </summary>
    Public Shared Function Get_EditTicket_DT(Optional OrderNumber As String = "1") As DataTable

        Dim LengthSize As Integer = Get_Option_Value("LongWidth")

        Dim LongBlinds As Integer = 0

        Dim sqlStr As String = "Select masterid,OrderNumber,DateEntered,Location,MesWidth,MesHeight,width as AssignWidth,height as AssignHeight," &
                                    "Color, Inv_Color, Returns, LongBlinds, " &
                                    "Strftime('%Y-%m-%d',InstallDate) as InstallDate, IncludesCustoms, OrderNotes, Address, Description,ExactSize " &
                                    "from v_PickView where OrderNumber = ? Order by Color, MesWidth, MesHeight"

        Dim dtPickSheet As New DataTable

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Dim sqlcmd As New SQLite.SQLiteCommand(sqlStr, sqlcon)
            sqlcmd.Parameters.AddWithValue("@p1", OrderNumber)
            Dim sqlda As New SQLite.SQLiteDataAdapter(sqlcmd)
            sqlda.Fill(dtPickSheet)
            sqlcon.Close()
        End Using

        dtPickSheet.Columns.Add("MesWidthFrac", GetType(String))
        dtPickSheet.Columns.Add("MesHeightFrac", GetType(String))
        dtPickSheet.Columns.Add("AssignWidthFrac", GetType(String))
        dtPickSheet.Columns.Add("AssignHeightFrac", GetType(String))
        dtPickSheet.Columns.Add("ExactStr", GetType(String))

        For Each dr As DataRow In dtPickSheet.Rows
            If dr("AssignWidth") > LengthSize Then
                LongBlinds = LongBlinds + 1
            End If
        Next dr

        For Each dr As DataRow In dtPickSheet.Rows
            dr("AssignWidthFrac") = IIf(IsDBNull(dr("AssignWidth")), "", Tools.GetFraction(dr("AssignWidth")))
            dr("AssignHeightFrac") = IIf(IsDBNull(dr("AssignHeight")), "", Tools.GetFraction(dr("AssignHeight")))
            dr("MesWidthFrac") = Tools.GetFraction(IIf(IsDBNull(dr("MesWidth")), Nothing, dr("MesWidth")))
            dr("MesHeightFrac") = Tools.GetFraction(IIf(IsDBNull(dr("MesHeight")), Nothing, dr("MesHeight")))
            dr("LongBlinds") = LongBlinds
            dr("ExactStr") = IIf(dr("ExactSize") = 1, "*", "")
        Next dr

        Return dtPickSheet

    End Function

    ''' <summary>
    ''' Stored on-hand quantity of a part; 0 when the ID is not found. The value is an Integer
    ''' returned as Object.
    ''' </summary>
    Public Shared Function Get_Part_Qty(ItemID As Integer) As Object
        Dim intQty As Integer = 0

        Dim sqlPartQty As String = "Select QtyOnHand as Qty from t_items where ID = ?"
        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlcmd As New SQLite.SQLiteCommand(sqlPartQty, sqlcon)
                sqlcmd.Parameters.AddWithValue("@p1", ItemID)
                Dim sqlreader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
                Do While sqlreader.Read
                    intQty = CInt(sqlreader("Qty"))
                Loop
            End Using
        End Using
        Return intQty
    End Function

    ''' <summary>
    ''' Master row ID for an order number, with both sides compared in lower case so case
    ''' differences are ignored; -1 when not found.
    ''' </summary>
    Public Shared Function Get_OrderMasterID(OrderNumber As String) As Object
        Dim intMasterID As Integer = -1

        Dim sqlDetID As String = "Select id from t_ordermaster where lower(ordernumber) = ?"
        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlcmd As New SQLite.SQLiteCommand(sqlDetID, sqlcon)
                sqlcmd.Parameters.AddWithValue("@p1", OrderNumber.ToLower)
                Dim sqlreader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
                Do While sqlreader.Read
                    intMasterID = CInt(sqlreader("id"))
                Loop
            End Using
        End Using
        Return intMasterID
    End Function

    ''' <summary>
    ''' Pending quantity of one part from v_FullInventory; 0 when the part is not in that view.
    ''' </summary>
    Public Shared Function Get_Pend_Qty(ItemID As Integer) As Object
        Dim intQty As Integer = 0

        Dim sqlPartPend As String = "Select pendqty as Qty from v_FullInventory where items_ID = ?"
        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlcmd As New SQLite.SQLiteCommand(sqlPartPend, sqlcon)
                sqlcmd.Parameters.AddWithValue("@p1", ItemID)
                Dim sqlreader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
                Do While sqlreader.Read
                    intQty = CInt(sqlreader("Qty"))
                Loop
            End Using
        End Using
        Return intQty
    End Function

    ''' <summary>
    ''' ID of the part of this colour whose description ends in "HP"; -1 when none. If several
    ''' match, the last row read wins.
    ''' </summary>
    Public Shared Function Get_HP_ID(intcolorID As Integer) As Object
        Dim intHPID As Integer = -1
        Dim SQLstr As String = "Select items_id from v_FullInventory where colors_id = ? and description like '%HP'"

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlcmd As New SQLite.SQLiteCommand(SQLstr, sqlcon)
                With sqlcmd
                    .Parameters.AddWithValue("@p1", intcolorID)
                    Dim sqlReader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
                    Do While sqlReader.Read
                        intHPID = CInt(sqlReader("items_id"))
                    Loop
                End With
            End Using
        End Using
        Return intHPID
    End Function

    ''' <summary>
    ''' Description of a part, or an empty string when the part is not in v_FullInventory.
    ''' </summary>
    Public Shared Function Get_Part_Desc(intItemID As Integer) As Object
        Dim strDesc As String = ""
        Dim SQLstr As String = "Select description from v_FullInventory where items_id = ?"

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlcmd As New SQLite.SQLiteCommand(SQLstr, sqlcon)
                With sqlcmd
                    .Parameters.AddWithValue("@p1", intItemID)
                    Dim sqlReader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
                    Do While sqlReader.Read
                        strDesc = CStr(sqlReader("description"))
                    Loop
                End With
            End Using
        End Using
        Return strDesc
    End Function

    ''' <summary>
    ''' Pricing row ID by its desc text; -1 when none matches.
    ''' </summary>
    Public Shared Function Get_Pricing_ID(strSourceDesc As String) As Object
        Dim intPricingID As Integer = -1
        Dim SQLstr As String = "Select id from t_pricing where desc = ?"

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlcmd As New SQLite.SQLiteCommand(SQLstr, sqlcon)
                With sqlcmd
                    .Parameters.AddWithValue("@p1", strSourceDesc)
                    Dim sqlReader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
                    Do While sqlReader.Read
                        intPricingID = CInt(sqlReader("id"))
                    Loop
                End With
            End Using
        End Using
        Return intPricingID
    End Function

    ''' <summary>
    ''' True when any part refers to the colour, deleted or not, since t_items is counted without a
    ''' deleted filter.
    ''' </summary>
    Public Shared Function Color_Used(intColorID As Integer) As Boolean
        Color_Used = False

        Dim sqlStr As String = "select count(*) as cnt from t_items where colorid = ?"

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlcmd As New SQLite.SQLiteCommand(sqlStr, sqlcon)
                With sqlcmd
                    With .Parameters
                        .AddWithValue("@p1", intColorID)
                    End With
                    Dim sqlReader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
                    Do While sqlReader.Read
                        If Not sqlReader("cnt") = 0 Then Color_Used = True
                    Loop
                End With
            End Using
            sqlcon.Close()

        End Using
    End Function

    ''' <summary>
    ''' Same lookup against a table already loaded by Get_Pricing_DT. The RowFilter stays set on
    ''' dt's DefaultView after the call, so anything bound to that view shows only the matching row
    ''' until the filter is cleared.
    ''' </summary>
    Public Shared Function Get_Pricing_ID(strSourceDesc As String, ByRef dt As DataTable) As Object
        Dim intPricingID As Integer = -1
        Dim dv As DataView = dt.DefaultView

        dv.RowFilter = "sourcedesc = '" & strSourceDesc & "'"

        If dv.Count > 0 Then
            intPricingID = CInt(dv(0)("id"))
        End If

        Return intPricingID
    End Function

    ''' <summary>
    ''' Quantity read through the caller's transaction, so it includes changes already made there; 0
    ''' when not found.
    ''' </summary>
    Public Shared Function Get_Part_Qty(ItemID As Integer, ByRef con As SQLite.SQLiteConnection, ByRef transaction As SQLite.SQLiteTransaction) As Object
        Dim intQty As Integer = 0

        Dim sqlPartQty As String = "Select QtyOnHand as Qty from t_items where ID = ?"
        Using sqlcmd As New SQLite.SQLiteCommand(sqlPartQty, con, transaction)
            sqlcmd.Parameters.AddWithValue("@p1", ItemID)
            Dim sqlreader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
            Do While sqlreader.Read
                intQty = CInt(sqlreader("Qty"))
            Loop
        End Using
        Return intQty
    End Function

    ''' <summary>
    ''' True when at least one master row has this order number. The match uses = without lower(),
    ''' unlike Get_OrderMasterID.
    ''' </summary>
    Public Shared Function Order_Exists(OrderNumber As String) As Boolean
        Order_Exists = False
        Dim sqlOrdExists As String = "Select count(*) as cnt from t_OrderMaster where OrderNumber = ?"
        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlcmd As New SQLite.SQLiteCommand(sqlOrdExists, sqlcon)
                With sqlcmd
                    With .Parameters
                        .AddWithValue("@p1", OrderNumber)
                    End With
                    Dim sqlReader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
                    Do While sqlReader.Read
                        If Not sqlReader("cnt") = 0 Then Order_Exists = True
                    Loop
                End With
            End Using
            sqlcon.Close()

        End Using

    End Function

    ''' <summary>
    ''' Returns False without a second query when the order does not exist; otherwise True if its
    ''' Processed column is 1.
    ''' </summary>
    Public Shared Function Order_Processed(OrderNumber As String) As Boolean
        Order_Processed = False

        Dim sqlStr As String = "Select count(*) as cnt from t_OrderMaster where OrderNumber = ? And Processed = 1"

        If Order_Exists(OrderNumber) = True Then
            Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
                sqlcon.Open()
                Using sqlcmd As New SQLite.SQLiteCommand(sqlStr, sqlcon)
                    With sqlcmd
                        With .Parameters
                            .AddWithValue("@p1", OrderNumber)
                        End With
                        Dim sqlReader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
                        Do While sqlReader.Read
                            If Not sqlReader("cnt") = 0 Then Order_Processed = True
                        Loop
                    End With
                End Using
                sqlcon.Close()
            End Using
        End If


    End Function

    ''' <summary>
    ''' All orders from v_AllOrders, oldest entry first, with dates as yyyy-MM-dd text and the
    ''' address in upper case. When lOrders is given, only orders whose number is in the list are
    ''' kept, in the same order, and the clone keeps the columns even if none match. An empty list
    ''' gives an empty table, while Nothing gives all orders.
    ''' </summary>
    Public Shared Function GetCustTickets(Optional lOrders As List(Of String) = Nothing) As DataTable
        Dim sqlStr As String = "select OrderNumber, Strftime('%Y-%m-%d',DateEntered) as DateEntered, Strftime('%Y-%m-%d',DateProcessed) as DateProcessed, " &
        "Processed, Processedby, Strftime('%Y-%m-%d',InstallDate) as InstallDate, IncludesCustoms, Upper(Address) as Address " &
        "from v_AllOrders order by DateEntered asc"

        Dim dtPostedTickets As DataTable = New DataTable

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlda As New SQLite.SQLiteDataAdapter(sqlStr, sqlcon)
                sqlda.Fill(dtPostedTickets)
            End Using
            sqlcon.Close()
        End Using

        If lOrders IsNot Nothing Then
            Dim dtFiltered As DataTable = dtPostedTickets.Clone
            For Each row As Object In dtPostedTickets.Rows
                ' List.Contains uses exact string equality on the order number.
                If lOrders.Contains(row("ordernumber")) Then
                    dtFiltered.ImportRow(row)
                End If
            Next row
            Return dtFiltered
        Else
            Return dtPostedTickets
        End If


    End Function

    ''' <summary>
    ''' Same columns as GetCustTickets, limited to orders with Processed = 0.
    ''' </summary>
    Public Shared Function GetUnProcessedCustTickets() As DataTable
        Dim sqlStr As String = "select OrderNumber, Strftime('%Y-%m-%d',DateEntered) as DateEntered, Strftime('%Y-%m-%d',DateProcessed) as DateProcessed, " &
                                "Processed, Processedby, Strftime('%Y-%m-%d',InstallDate) as InstallDate, IncludesCustoms, Upper(Address) as Address " &
                                "from v_AllOrders where Processed = 0 order by DateEntered asc"

        Dim dtPostedTickets As DataTable = New DataTable

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlda As New SQLite.SQLiteDataAdapter(sqlStr, sqlcon)
                sqlda.Fill(dtPostedTickets)
            End Using
            sqlcon.Close()
        End Using

        Return dtPostedTickets

    End Function

    ''' <summary>
    ''' Order numbers whose detail rows use a part of this colour ID and decimal size. An order
    ''' appears once per matching detail row, so numbers can repeat. The exact flag is not part of
    ''' the match.
    ''' </summary>
    Public Shared Function SearchTickets(intColor As Integer, Width As Double, Height As Double) As List(Of String)
        Dim sqlStr As String = "select ordernumber from t_OrderDetail od, t_items i where i.id = od.itemid and colorid=? and width=? and height=?"

        Dim lstTickets As New List(Of String)

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlcmd As New SQLite.SQLiteCommand(sqlStr, sqlcon)
                sqlcmd.Parameters.AddWithValue("@p1", intColor)
                sqlcmd.Parameters.AddWithValue("@p2", Width)
                sqlcmd.Parameters.AddWithValue("@p3", Height)
                Dim sqlreader As SQLite.SQLiteDataReader = sqlcmd.ExecuteReader
                Do While sqlreader.Read
                    lstTickets.Add(CStr(sqlreader("ordernumber")))
                Loop
            End Using
            sqlcon.Close()
        End Using

        Return lstTickets

    End Function

    ''' <summary>
    ''' Copies a grid into a DataTable whose columns are named after the grid columns and typed as
    ''' String. Check-box cells become "True" or "False". A row is skipped when any other cell's
    ''' value is Nothing.
    ''' </summary>
    Public Shared Function Build_DT_DGV(ByRef dgvSrc As DataGridView) As DataTable
        Dim dtNew As DataTable = New DataTable
        Dim colCount As Integer = 0
        Dim blnSave As Boolean = True
        For Each col As DataGridViewColumn In dgvSrc.Columns
            dtNew.Columns.Add(col.Name)
            colCount += 1
        Next

        ' One buffer is reused for every row. Rows.Add copies its values, so overwriting it for
        ' the next row leaves rows already added unchanged. Each row must have no more cells than
        ' there are columns.
        Dim strRow(colCount - 1) As String

        For Each row As DataGridViewRow In dgvSrc.Rows

            blnSave = True
            For j As Integer = 0 To row.Cells.Count - 1
                'Add the data to the row
                If row.Cells(j).GetType.ToString = "System.Windows.Forms.DataGridViewCheckBoxCell" Then
                    ' A check-box value equal to True stores "True"; any other value stores
                    ' "False".
                    strRow(j) = IIf(row.Cells(j).Value = True, True, False)
                Else
                    strRow(j) = CStr(row.Cells(j).Value)
                End If


                If row.Cells(j).Value Is Nothing And Not row.Cells(j).GetType.ToString = "System.Windows.Forms.DataGridViewCheckBoxCell" Then
                    blnSave = False
                End If
            Next


            If blnSave = True Then
                dtNew.Rows.Add(strRow)
            End If


        Next

        Return dtNew


    End Function
#End Region

    Public Shared Function Generate_Order_Number() As String
        ' substr from position 4 drops the three-letter prefix, and multiplying by 1 sorts the
        ' suffixes as numbers. LWF10 therefore comes before LWF9, the reverse of a text sort.
        Dim sqlOrder As String = "select substr(ordernumber,4) as ordernumber from t_ordermaster where ordernumber like 'LWF%' order by substr(ordernumber,4)*1 desc"

        Dim dtNums As DataTable = New DataTable
        Dim nextnum As Integer

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlda As New SQLite.SQLiteDataAdapter(sqlOrder, sqlcon)
                sqlda.Fill(dtNums)
            End Using
            sqlcon.Close()
        End Using

        ' With no LWF order yet the highest suffix counts as 0, so the first number is "LWF1". E.g. a
        ' highest suffix of 41 gives "LWF42".
        nextnum = If(dtNums.Rows.Count = 0, 0, dtNums.Rows(0)(0)) + 1

        Return "LWF" & nextnum
    End Function

#Region "Options"

    ''' <summary>
    ''' Option value as text, or an empty string when the option is missing. If several rows match,
    ''' the last one read wins.
    ''' </summary>
    Public Shared Function Get_Option_Value(strOptionName As String) As Object
        Dim strValue As String = ""
        Dim sqlStr As String = "Select OptionValue from t_Options where OptionName = ?"
        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlcmd As New SQLite.SQLiteCommand(sqlStr, sqlcon)
                With sqlcmd
                    .Parameters.AddWithValue("@p1", strOptionName)

                    Dim sqlReader As SQLite.SQLiteDataReader = .ExecuteReader
                    If sqlReader.HasRows Then
                        Do While sqlReader.Read
                            strValue = CStr(sqlReader("OptionValue"))
                        Loop
                    End If
                End With
            End Using
            sqlcon.Close()
        End Using
        Return strValue
    End Function

    ''' <summary>
    ''' True when the option name has at least one row. The Boolean is returned as Object and used
    ''' as a condition by Set_Option_Value.
    ''' </summary>
    Public Shared Function Option_Exists(strOptionName As String) As Object
        Dim sqlStr As String = "select count(*) as cnt from t_options where OptionName = ?"
        Dim cnt As Integer
        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlcmd As New SQLite.SQLiteCommand(sqlStr, sqlcon)
                With sqlcmd
                    .Parameters.AddWithValue("@p1", strOptionName)
                    Dim sqlReader As SQLite.SQLiteDataReader = .ExecuteReader
                    If sqlReader.HasRows Then
                        Do While sqlReader.Read
                            cnt = CInt(sqlReader("cnt"))
                        Loop
                    End If
                End With
            End Using
            sqlcon.Close()
        End Using

        If cnt > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Updates the option if it exists, otherwise inserts it. Both statements list the value before
    ''' the name, matching the order the two parameters are added. The existence check and the write
    ''' use separate connections.
    ''' </summary>
    Public Shared Sub Set_Option_Value(strOptionName As String, strOptionValue As String)
        Dim sqlstr As String = ""

        If Option_Exists(strOptionName) Then
            'make update sql
            sqlstr = "update t_options set OptionValue = ? where OptionName = ?"
        Else
            'make insert sql
            sqlstr = "insert into t_options(OptionValue, OptionName) values(?,?)"
        End If

        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlcmd As New SQLite.SQLiteCommand(sqlstr, sqlcon)
                With sqlcmd
                    .Parameters.AddWithValue("@p1", strOptionValue)
                    .Parameters.AddWithValue("@p2", strOptionName)
                    .ExecuteNonQuery()
                End With
            End Using
            sqlcon.Close()
        End Using

    End Sub
#End Region

    ''' <summary>
    ''' Runs a statement exactly as given, with no parameters and no transaction.
    ''' </summary>
    Public Shared Sub ExecuteSQL(strSQL As String)
        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlcmd As New SQLite.SQLiteCommand(strSQL, sqlcon)
                sqlcmd.ExecuteNonQuery()
            End Using
            sqlcon.Close()
        End Using

    End Sub

    ''' <summary>
    ''' Version text from t_AppVersion. The last row read wins, and an empty string is returned when
    ''' the table is empty.
    ''' </summary>
    Public Shared Function Get_DB_Version() As Object
        Dim sqlStr As String = "Select VersionNumber from t_AppVersion"
        Dim dbVer As String = ""
        Using sqlcon As New SQLite.SQLiteConnection(Get_Connection_String)
            sqlcon.Open()
            Using sqlcmd As New SQLite.SQLiteCommand(sqlStr, sqlcon)
                With sqlcmd
                    .Parameters.AddWithValue("@p1", sqlStr)
                    Dim sqlReader As SQLite.SQLiteDataReader = .ExecuteReader
                    If sqlReader.HasRows Then
                        Do While sqlReader.Read
                            dbVer = CStr(sqlReader("VersionNumber"))
                        Loop
                    End If
                End With
            End Using
            sqlcon.Close()
        End Using
        Return dbVer
    End Function

    ''' <summary>
    ''' Builds the SQLite connection string from the path in the application settings; every
    ''' connection opened in this class uses it.
    ''' </summary>
    Public Shared Function Get_Connection_String() As String
        Dim strConnect As String = "DataSource="
        Dim strDataSource As String = My.Settings.BribeRaConnectionStringSQLite
        Dim strAddl As String = ";Version=3;New=False;Compress=True;"

        Return strConnect & strDataSource & strAddl

    End Function

End Class
