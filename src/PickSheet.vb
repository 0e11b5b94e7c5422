''' <summary>
''' Shows a local report for one order: on load it fetches a summary table and a detail table for
''' the current order number and binds them to the report's two named data sources.
''' </summary>
Public Class PickSheet
    ''' <summary>
    ''' The initial value is what Load queries unless SetOrderNumber is called before the form is
    ''' shown.
    ''' </summary>
    Dim OrderNumber As String = "LWF5"

    Friend Sub SetOrderNumber(OrderNum As String)
        OrderNumber = OrderNum
    End Sub

    Private Sub PickSheet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sumdt As DataTable = dbActions.Get_PickSheet_DT_SUM(OrderNumber)
        Dim dt As DataTable = dbActions.Get_PickSheet_DT(OrderNumber)

        Me.ReportViewer1.Reset()
        Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "SelriRel.PickSheetFull.rdlc"

        Dim rpds As New Microsoft.Reporting.WinForms.ReportDataSource
        ' Each data source name has to match a dataset name defined in the embedded report for its
        ' table to be used.
        rpds.Name = "DSPickSheet"
        rpds.Value = sumdt

        Dim rpds2 As New Microsoft.Reporting.WinForms.ReportDataSource
        rpds2.Name = "DSMeasures"
        rpds2.Value = dt

        Me.ReportViewer1.LocalReport.DataSources.Add(rpds)
        Me.ReportViewer1.LocalReport.DataSources.Add(rpds2)

        ReportViewer1.RefreshReport()
    End Sub
End Class
