<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cfInventory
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
        Me.cbViewColors = New System.Windows.Forms.ComboBox()
        Me.btnInvReport = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dgvViewInv = New System.Windows.Forms.DataGridView()
        Me.invColor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invWidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invHeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invMinOnHand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invQtyOnHand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invPendQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invAvailable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgvViewInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbViewColors
        '
        Me.cbViewColors.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbViewColors.FormattingEnabled = True
        Me.cbViewColors.Location = New System.Drawing.Point(44, 251)
        Me.cbViewColors.Name = "cbViewColors"
        Me.cbViewColors.Size = New System.Drawing.Size(121, 21)
        Me.cbViewColors.TabIndex = 11
        '
        'btnInvReport
        '
        Me.btnInvReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnInvReport.Location = New System.Drawing.Point(12, 278)
        Me.btnInvReport.Name = "btnInvReport"
        Me.btnInvReport.Size = New System.Drawing.Size(118, 23)
        Me.btnInvReport.TabIndex = 10
        Me.btnInvReport.Text = "Generate Inv Report"
        Me.btnInvReport.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 254)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Filter"
        '
        'dgvViewInv
        '
        Me.dgvViewInv.AllowUserToAddRows = False
        Me.dgvViewInv.AllowUserToDeleteRows = False
        Me.dgvViewInv.AllowUserToResizeColumns = False
        Me.dgvViewInv.AllowUserToResizeRows = False
        Me.dgvViewInv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvViewInv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvViewInv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.invColor, Me.invWidth, Me.invHeight, Me.invMinOnHand, Me.invQtyOnHand, Me.invPendQty, Me.invAvailable})
        Me.dgvViewInv.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgvViewInv.Location = New System.Drawing.Point(12, 12)
        Me.dgvViewInv.Name = "dgvViewInv"
        Me.dgvViewInv.ReadOnly = True
        Me.dgvViewInv.RowHeadersVisible = False
        Me.dgvViewInv.Size = New System.Drawing.Size(724, 228)
        Me.dgvViewInv.TabIndex = 8
        '
        'invColor
        '
        Me.invColor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.invColor.DataPropertyName = "Color"
        Me.invColor.HeaderText = "Color"
        Me.invColor.Name = "invColor"
        Me.invColor.ReadOnly = True
        Me.invColor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'invWidth
        '
        Me.invWidth.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.invWidth.DataPropertyName = "Width"
        Me.invWidth.HeaderText = "Width"
        Me.invWidth.Name = "invWidth"
        Me.invWidth.ReadOnly = True
        Me.invWidth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'invHeight
        '
        Me.invHeight.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.invHeight.DataPropertyName = "Height"
        Me.invHeight.HeaderText = "Height"
        Me.invHeight.Name = "invHeight"
        Me.invHeight.ReadOnly = True
        Me.invHeight.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'invMinOnHand
        '
        Me.invMinOnHand.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.invMinOnHand.DataPropertyName = "MinOnHand"
        Me.invMinOnHand.HeaderText = "Desired Qty"
        Me.invMinOnHand.Name = "invMinOnHand"
        Me.invMinOnHand.ReadOnly = True
        Me.invMinOnHand.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'invQtyOnHand
        '
        Me.invQtyOnHand.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.invQtyOnHand.DataPropertyName = "QtyOnHand"
        Me.invQtyOnHand.HeaderText = "Actual QTY"
        Me.invQtyOnHand.Name = "invQtyOnHand"
        Me.invQtyOnHand.ReadOnly = True
        Me.invQtyOnHand.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'invPendQty
        '
        Me.invPendQty.DataPropertyName = "pendQty"
        Me.invPendQty.HeaderText = "Pending Qty"
        Me.invPendQty.Name = "invPendQty"
        Me.invPendQty.ReadOnly = True
        '
        'invAvailable
        '
        Me.invAvailable.DataPropertyName = "available"
        Me.invAvailable.HeaderText = "Available"
        Me.invAvailable.Name = "invAvailable"
        Me.invAvailable.ReadOnly = True
        '
        'cfInventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(748, 387)
        Me.Controls.Add(Me.cbViewColors)
        Me.Controls.Add(Me.btnInvReport)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dgvViewInv)
        Me.Name = "cfInventory"
        Me.Text = "cfInventory"
        CType(Me.dgvViewInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cbViewColors As ComboBox
    Friend WithEvents btnInvReport As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents dgvViewInv As DataGridView
    Friend WithEvents invColor As DataGridViewTextBoxColumn
    Friend WithEvents invWidth As DataGridViewTextBoxColumn
    Friend WithEvents invHeight As DataGridViewTextBoxColumn
    Friend WithEvents invMinOnHand As DataGridViewTextBoxColumn
    Friend WithEvents invQtyOnHand As DataGridViewTextBoxColumn
    Friend WithEvents invPendQty As DataGridViewTextBoxColumn
    Friend WithEvents invAvailable As DataGridViewTextBoxColumn
End Class
