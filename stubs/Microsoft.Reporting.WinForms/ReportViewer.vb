' Stand-in for Microsoft.Reporting.WinForms (ReportViewer), which cannot run here. It renders no
' report layout: RefreshReport loads the named .rdlc from the loaded assemblies' embedded resources
' and, for each DataSet of the report, shows the data source of that name in a read-only grid with
' the report's fields as columns. A missing report or data source shows its error in the control.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports System.Windows.Forms
Imports System.Xml.Linq

Public Enum ProcessingMode
    Local = 0
    Remote = 1
End Enum

''' <summary>
''' This stub offers only settable properties, unlike the real class, which also has a constructor
''' taking the name and the value.
''' </summary>
Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object
End Class

Public Class ReportDataSourceCollection
    Inherits Collection(Of ReportDataSource)
End Class

Public Class LocalReport
    Public Property ReportEmbeddedResource As String
    Public ReadOnly Property DataSources As New ReportDataSourceCollection
End Class

Public Class ReportViewer
    Inherits UserControl

    Private ReadOnly surface As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}

    Public Sub New()
        Controls.Add(surface)
    End Sub

    ''' <summary>
    ''' Remote mode is stored but has no effect here: RefreshReport always reads LocalReport, unlike
    ''' the real viewer, which renders a server report in Remote mode.
    ''' </summary>
    Public Property ProcessingMode As ProcessingMode = ProcessingMode.Local

    Public Property LocalReport As New LocalReport

    Public Sub Reset()
        LocalReport = New LocalReport
        surface.Controls.Clear()
    End Sub

    Public Sub RefreshReport()
        surface.Controls.Clear()
        Dim definition As XDocument = LoadDefinition(LocalReport.ReportEmbeddedResource)
        If definition Is Nothing Then
            ShowError("The report definition for the report '" & LocalReport.ReportEmbeddedResource & "' has not been specified")
            Return
        End If
        For Each dataSet In definition.Descendants().Where(Function(x) x.Name.LocalName = "DataSet")
            Dim dataSetName As String = dataSet.Attribute("Name").Value
            Dim source As ReportDataSource = LocalReport.DataSources.FirstOrDefault(Function(s) s.Name = dataSetName)
            If source Is Nothing Then
                ShowError("A data source instance has not been supplied for the data source '" & dataSetName & "'.")
                Continue For
            End If
            Dim grid As New DataGridView With {.Name = dataSetName, .ReadOnly = True, .AllowUserToAddRows = False,
                .AllowUserToDeleteRows = False, .AutoGenerateColumns = False, .Width = Math.Max(Width - 30, 300), .Height = 250}
            For Each field In dataSet.Descendants().Where(Function(x) x.Name.LocalName = "Field")
                Dim dataField = field.Elements().FirstOrDefault(Function(x) x.Name.LocalName = "DataField")
                grid.Columns.Add(New DataGridViewTextBoxColumn With {.Name = field.Attribute("Name").Value,
                    .HeaderText = field.Attribute("Name").Value,
                    .DataPropertyName = If(dataField Is Nothing, field.Attribute("Name").Value, dataField.Value)})
            Next
            grid.DataSource = source.Value
            surface.Controls.Add(New Label With {.Text = dataSetName, .AutoSize = True})
            surface.Controls.Add(grid)
        Next
    End Sub

    Private Shared Function LoadDefinition(resourceName As String) As XDocument
        If String.IsNullOrEmpty(resourceName) Then Return Nothing
        For Each asm As Assembly In AppDomain.CurrentDomain.GetAssemblies().Where(Function(a) Not a.IsDynamic)
            Using stream As Stream = asm.GetManifestResourceStream(resourceName)
                If stream IsNot Nothing Then Return XDocument.Load(stream)
            End Using
        Next
        Return Nothing
    End Function

    Private Sub ShowError(message As String)
        surface.Controls.Add(New Label With {.Text = message, .AutoSize = True, .ForeColor = Color.Red})
    End Sub

End Class
