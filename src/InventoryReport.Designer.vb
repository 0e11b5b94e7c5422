<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InventoryReport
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InventoryReport))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.FullInventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BribeRaDataSet = New SelriRel.BribeRaDataSet()
        Me.FullInventoryTableAdapter = New SelriRel.BribeRaDataSetTableAdapters.FullInventoryTableAdapter()
        CType(Me.FullInventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BribeRaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource2.Name = "DSFullInventory"
        ReportDataSource2.Value = Me.FullInventoryBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "SelriRel.InvReport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(796, 636)
        Me.ReportViewer1.TabIndex = 0
        '
        'FullInventoryBindingSource
        '
        Me.FullInventoryBindingSource.DataMember = "FullInventory"
        Me.FullInventoryBindingSource.DataSource = Me.BribeRaDataSet
        '
        'BribeRaDataSet
        '
        Me.BribeRaDataSet.DataSetName = "BribeRaDataSet"
        Me.BribeRaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FullInventoryTableAdapter
        '
        Me.FullInventoryTableAdapter.ClearBeforeFill = True
        '
        'InventoryReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(796, 636)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "InventoryReport"
        Me.Text = "InventoryReport"
        CType(Me.FullInventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BribeRaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FullInventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BribeRaDataSet As SelriRel.BribeRaDataSet
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents FullInventoryTableAdapter As SelriRel.BribeRaDataSetTableAdapters.FullInventoryTableAdapter
End Class
