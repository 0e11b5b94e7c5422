''' <summary>
''' Shows a usage report in an embedded ReportViewer when the form loads, driven by public
''' properties the caller must set before loading. blnSizesOnly selects both the summed or detailed
''' query and the matching report layout, blnUseDate decides whether dtStart and dtEnd bound the
''' query, and a non-empty strColor narrows the rows to one color.
''' </summary>
Public Class UsageReport

    Public Property dtStart As DateTime
    Public Property dtEnd As DateTime
    Public Property blnUseDate As Boolean
    Public Property strColor As String = ""
    Public Property blnSizesOnly As Boolean = False


    Private Sub UsageReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim dt As New DataTable

        Dim dtUsage As DataTable
        If blnSizesOnly Then
            If blnUseDate Then
                dtUsage = dbActions.Get_Usage_View_Sum_DT(dtStart, dtEnd)
            Else
                dtUsage = dbActions.Get_Usage_View_Sum_DT(Nothing, Nothing)
            End If
        Else
            If blnUseDate Then
                dtUsage = dbActions.Get_Usage_View_DT(dtStart, dtEnd)
            Else
                dtUsage = dbActions.Get_Usage_View_DT(Nothing, Nothing)
            End If
        End If

        If (Not String.IsNullOrEmpty(strColor)) Then
            Try
                Dim strColorFilter As String = ""
                ' Single quotes are doubled so the color is a valid DataTable filter literal; for
                ' "Red" the string becomes "color = 'Red' and ".
                strColorFilter = strColorFilter & "color = '" & strColor.Replace("'", "''") & "' and "
                ' Drops the trailing five-character " and ", leaving "color = 'Red'".
                strColorFilter = strColorFilter.Remove(strColorFilter.Length - 5)

                dt = dtUsage.Select(strColorFilter).CopyToDataTable

            Catch
                ' CopyToDataTable throws when no rows match, so an empty clone keeps the schema
                ' and leads to the "No Rows Returned" message below.
                dt = dtUsage.Clone
            End Try
        Else
            dt = dtUsage.Copy()
        End If

        dt.Columns.Add("SearchStart")
        dt.Columns.Add("SearchEnd")
        ' Without a date range, both search columns stay empty on every row.
        If blnUseDate Then
            For Each dr As DataRow In dt.Rows
                dr("SearchStart") = Format(dtStart, "yyyyMM")
                dr("SearchEnd") = Format(dtEnd, "yyyyMM")
            Next
        End If

        If (dt.Rows.Count = 0) Then
            MessageBox.Show("No Rows Returned", "Error")
            Return
        End If

        Me.ReportViewer1.Reset()
        Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

        If blnSizesOnly Then
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "SelriRel.UsageReportSum.rdlc"
        Else
            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "SelriRel.UsageReport.rdlc"
        End If

        Dim rdsUsage As New Microsoft.Reporting.WinForms.ReportDataSource
        ' This name must match the dataset name used in the embedded report definition.
        rdsUsage.Name = "DSUsage"
        rdsUsage.Value = dt
        ReportViewer1.LocalReport.DataSources.Add(rdsUsage)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
