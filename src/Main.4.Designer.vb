Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents MinColor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents minWidth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents minHeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents minExact As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents minMinOnHand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SourceDesc As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents attrUnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PartID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Color As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActualsWidth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActualsHeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cntExact As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PartQTY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invColor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invWidth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invHeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invExact As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents invUnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invMinOnHand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invQtyOnHand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invPendQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invAvailable As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetCustomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbSearchProcessed As System.Windows.Forms.RadioButton
    Friend WithEvents rbSearchActive As System.Windows.Forms.RadioButton
    Friend WithEvents rbSearchAll As System.Windows.Forms.RadioButton
    Friend WithEvents CustView As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents CustOrderNumber As System.Windows.Forms.DataGridViewLinkColumn

    Friend WithEvents InstallAddress As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InstallDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Processed As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DateProcessed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProcessedBy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActiveTicketsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnActiveReport As System.Windows.Forms.Button
End Class
