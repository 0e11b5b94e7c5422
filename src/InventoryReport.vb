' Shows a local RDLC inventory report whose data query and layout both follow two flags, at most
' one of them true. Callers set a flag through Set7Day or Set10Day before the form loads. The Load
' handler then fetches the table, filters the rows and binds them to the chosen report.
Imports Microsoft.Reporting.WinForms

Public Class InventoryReport
    Dim bln7Day As Boolean = False
    Dim bln10Day As Boolean = False

    ''' <summary>
    ''' Clears the other flag first, so both are never true; with no argument, both end up false.
    ''' </summary>
    Friend Sub Set7Day(Optional bln As Boolean = False)
        bln10Day = False
        bln7Day = bln
    End Sub

    Friend Sub Set10Day(Optional bln As Boolean = False)
        bln7Day = False
        bln10Day = bln
    End Sub

    Private Sub InventoryReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dt As DataTable

        If bln7Day Then
            dt = dbActions.Get_FullInventory_DT(False, 7)
        ElseIf bln10Day Then
            dt = dbActions.Get_FullInventory_DT(False, 10)
        Else
            dt = dbActions.Get_FullInventory_DT(False, 0)
        End If

        Dim dtView As DataView = dt.DefaultView
        ' Keeps a row if it has positive minonhand, qtyonhand or pendqty, or a nonzero available,
        ' unless its description contains HP; a row with all quantities zero is dropped.
        Dim drResults As DataRow() = dt.Select("(minonhand > 0 or qtyonhand > 0 or pendqty > 0 or (available > 0 or available < 0)) and description not like '%HP%'")
        Dim dtResults As DataTable
        ' CopyToDataTable throws on an empty row array, so an empty copy of the schema is bound
        ' instead.
        If drResults.Length > 0 Then
            dtResults = drResults.CopyToDataTable()
        Else
            dtResults = dt.Clone()
        End If

        ' Reset clears any earlier definition and data sources before new ones are set.
        Me.ReportViewer1.Reset()
        Me.ReportViewer1.ProcessingMode = ProcessingMode.Local

        If bln7Day Then
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "SelriRel.InvReport7Days.rdlc"
        ElseIf bln10Day Then
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "SelriRel.InvReport10Days.rdlc"
        Else
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "SelriRel.InvReport.rdlc"
        End If

        Dim rdsLDS As ReportDataSource = New ReportDataSource()
        ' This name must match the dataset name inside the RDLC.
        rdsLDS.Name = "DSFullInventory"
        rdsLDS.Value = dtResults
        Me.ReportViewer1.LocalReport.DataSources.Add(rdsLDS)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
