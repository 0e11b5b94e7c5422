''' <summary>
''' Loads the unprocessed customer tickets into a DataTable and shows them in a report embedded in
''' the program and rendered locally.
''' </summary>
Public Class ActiveTicketReport

    ''' <summary>
    ''' Shows the tickets that are not processed yet, oldest entry first.
    ''' </summary>
    Private Sub ActiveTicketReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim dt As DataTable = dbActions.GetUnProcessedCustTickets()

        ' Reset clears any earlier report and data sources before the viewer is set up again.
        Me.ReportViewer1.Reset()
        Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "SelriRel.ActiveTicketReport.rdlc"

        Dim rdsTickets As New Microsoft.Reporting.WinForms.ReportDataSource()
        ' This name must match a data set declared in the .rdlc file, or the report cannot bind
        ' these rows.
        rdsTickets.Name = "DSActiveTickets"
        rdsTickets.Value = dt
        Me.ReportViewer1.LocalReport.DataSources.Add(rdsTickets)
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
