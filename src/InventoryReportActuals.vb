' Shows the actuals RDLC report bound to the full inventory table without filtering, fetched with
' the same arguments the other report uses when no flag is set.
Imports Microsoft.Reporting.WinForms

Public Class InventoryReportActuals

    Private Sub InventoryReportActuals_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim dt As DataTable = dbActions.Get_FullInventory_DT(False, 0)

        Me.ReportViewer1.Reset()
        Me.ReportViewer1.ProcessingMode = ProcessingMode.Local
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "SelriRel.InvReportActuals.rdlc"

        Dim rdsLDS As ReportDataSource = New ReportDataSource()
        ' Name must match the RDLC's dataset name.
        rdsLDS.Name = "DSFullInventory"
        rdsLDS.Value = dt
        Me.ReportViewer1.LocalReport.DataSources.Add(rdsLDS)
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
