<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UsageReport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.BribeRaDataSet = New SelriRel.BribeRaDataSet()
        Me.FullInventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FullInventoryTableAdapter = New SelriRel.BribeRaDataSetTableAdapters.FullInventoryTableAdapter()
        Me.UsageViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsageViewTableAdapter = New SelriRel.BribeRaDataSetTableAdapters.UsageViewTableAdapter()
        CType(Me.BribeRaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullInventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsageViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DSFullInventory"
        ReportDataSource1.Value = Me.FullInventoryBindingSource
        ReportDataSource2.Name = "DSUsage"
        ReportDataSource2.Value = Me.UsageViewBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "SelriRel.UsageReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(668, 561)
        Me.ReportViewer1.TabIndex = 0
        '
        'BribeRaDataSet
        '
        Me.BribeRaDataSet.DataSetName = "BribeRaDataSet"
        Me.BribeRaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FullInventoryBindingSource
        '
        Me.FullInventoryBindingSource.DataMember = "FullInventory"
        Me.FullInventoryBindingSource.DataSource = Me.BribeRaDataSet
        '
        'FullInventoryTableAdapter
        '
        Me.FullInventoryTableAdapter.ClearBeforeFill = True
        '
        'UsageViewBindingSource
        '
        Me.UsageViewBindingSource.DataMember = "UsageView"
        Me.UsageViewBindingSource.DataSource = Me.BribeRaDataSet
        '
        'UsageViewTableAdapter
        '
        Me.UsageViewTableAdapter.ClearBeforeFill = True
        '
        'UsageReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(668, 561)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UsageReport"
        Me.Text = "UsageReport"
        CType(Me.BribeRaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullInventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsageViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents FullInventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BribeRaDataSet As BribeRaDataSet
    Friend WithEvents UsageViewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FullInventoryTableAdapter As BribeRaDataSetTableAdapters.FullInventoryTableAdapter
    Friend WithEvents UsageViewTableAdapter As BribeRaDataSetTableAdapters.UsageViewTableAdapter

End Class
