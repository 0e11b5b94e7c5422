Public Class Process

    Dim OrderNumber As String

    ''' <summary>
    ''' Call this before the form is shown, because Load puts OrderNumber in the label.
    ''' </summary>
    Friend Sub SetOrderNumber(OrderNum As String)
        OrderNumber = OrderNum
    End Sub

    Private Sub Process_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblOrderNum.Text = "Order Number: " & OrderNumber
        lblOrderNum.TextAlign = ContentAlignment.MiddleCenter
    End Sub

    Private Sub btnProcess_Click(sender As Object, e As EventArgs) Handles btnProcess.Click
        Dim blnProcessed As Boolean = False
        If tbEmployee.Text.Length > 0 Then
            dbActions.Process_Order(OrderNumber, tbEmployee.Text.ToUpper, blnProcessed)
        Else
            MessageBox.Show("Employee is required")
        End If

        ' The form stays open unless blnProcessed comes back True from Process_Order. The ticket
        ' list refreshes only in that case.
        If blnProcessed Then
            My.Forms.Main.RefreshCustTickets()
            Me.Close()
        End If

    End Sub
End Class
