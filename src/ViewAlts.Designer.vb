<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewAlts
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ViewAlts))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblColor = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblWidth = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblHeight = New System.Windows.Forms.Label()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.dgvAlts = New System.Windows.Forms.DataGridView()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemWidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.itemHeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OnHand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.itemAvailable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblError = New System.Windows.Forms.Label()
        Me.cbLowStock = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.dgvAlts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(69, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Color:"
        '
        'lblColor
        '
        Me.lblColor.AutoSize = True
        Me.lblColor.Location = New System.Drawing.Point(110, 12)
        Me.lblColor.Name = "lblColor"
        Me.lblColor.Size = New System.Drawing.Size(31, 13)
        Me.lblColor.TabIndex = 1
        Me.lblColor.Text = "Color"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(197, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Width:"
        '
        'lblWidth
        '
        Me.lblWidth.AutoSize = True
        Me.lblWidth.Location = New System.Drawing.Point(242, 12)
        Me.lblWidth.Name = "lblWidth"
        Me.lblWidth.Size = New System.Drawing.Size(35, 13)
        Me.lblWidth.TabIndex = 3
        Me.lblWidth.Text = "Width"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(319, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Height:"
        '
        'lblHeight
        '
        Me.lblHeight.AutoSize = True
        Me.lblHeight.Location = New System.Drawing.Point(367, 12)
        Me.lblHeight.Name = "lblHeight"
        Me.lblHeight.Size = New System.Drawing.Size(38, 13)
        Me.lblHeight.TabIndex = 5
        Me.lblHeight.Text = "Height"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(188, 24)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 6
        Me.btnUpdate.Text = "Update Row"
        Me.btnUpdate.UseVisualStyleBackColor = True
        Me.btnUpdate.Visible = False
        '
        'dgvAlts
        '
        Me.dgvAlts.AllowUserToAddRows = False
        Me.dgvAlts.AllowUserToDeleteRows = False
        Me.dgvAlts.AllowUserToResizeColumns = False
        Me.dgvAlts.AllowUserToResizeRows = False
        Me.dgvAlts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvAlts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAlts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Description, Me.ItemWidth, Me.itemHeight, Me.OnHand, Me.itemAvailable, Me.Cost})
        Me.dgvAlts.Location = New System.Drawing.Point(12, 49)
        Me.dgvAlts.MultiSelect = False
        Me.dgvAlts.Name = "dgvAlts"
        Me.dgvAlts.ReadOnly = True
        Me.dgvAlts.RowHeadersVisible = False
        Me.dgvAlts.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAlts.Size = New System.Drawing.Size(450, 404)
        Me.dgvAlts.TabIndex = 7
        '
        'Description
        '
        Me.Description.DataPropertyName = "Description"
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
        '
        'ItemWidth
        '
        Me.ItemWidth.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ItemWidth.DataPropertyName = "Width"
        Me.ItemWidth.HeaderText = "Width"
        Me.ItemWidth.Name = "ItemWidth"
        Me.ItemWidth.ReadOnly = True
        Me.ItemWidth.Visible = False
        '
        'itemHeight
        '
        Me.itemHeight.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.itemHeight.DataPropertyName = "Height"
        Me.itemHeight.HeaderText = "Height"
        Me.itemHeight.Name = "itemHeight"
        Me.itemHeight.ReadOnly = True
        Me.itemHeight.Visible = False
        '
        'OnHand
        '
        Me.OnHand.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OnHand.DataPropertyName = "qtyonhand"
        Me.OnHand.HeaderText = "On Hand"
        Me.OnHand.Name = "OnHand"
        Me.OnHand.ReadOnly = True
        '
        'itemAvailable
        '
        Me.itemAvailable.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.itemAvailable.DataPropertyName = "Available"
        Me.itemAvailable.HeaderText = "Available"
        Me.itemAvailable.Name = "itemAvailable"
        Me.itemAvailable.ReadOnly = True
        '
        'Cost
        '
        Me.Cost.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Cost.DataPropertyName = "cost"
        DataGridViewCellStyle2.Format = "C2"
        Me.Cost.DefaultCellStyle = DataGridViewCellStyle2
        Me.Cost.HeaderText = "Cost"
        Me.Cost.Name = "Cost"
        Me.Cost.ReadOnly = True
        '
        'lblError
        '
        Me.lblError.AutoSize = True
        Me.lblError.Location = New System.Drawing.Point(211, 7)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(29, 13)
        Me.lblError.TabIndex = 8
        Me.lblError.Text = "Error"
        Me.lblError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblError.Visible = False
        '
        'cbLowStock
        '
        Me.cbLowStock.AutoSize = True
        Me.cbLowStock.Location = New System.Drawing.Point(3, 7)
        Me.cbLowStock.Name = "cbLowStock"
        Me.cbLowStock.Size = New System.Drawing.Size(153, 17)
        Me.cbLowStock.TabIndex = 9
        Me.cbLowStock.Text = "Include low/no stock items"
        Me.cbLowStock.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(291, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(156, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Cost includes Material + Labor *"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.cbLowStock)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.btnUpdate)
        Me.Panel1.Controls.Add(Me.lblError)
        Me.Panel1.Location = New System.Drawing.Point(12, 459)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(450, 50)
        Me.Panel1.TabIndex = 11
        '
        'ViewAlts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowOnly
        Me.ClientSize = New System.Drawing.Size(474, 521)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.dgvAlts)
        Me.Controls.Add(Me.lblHeight)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblWidth)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblColor)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(490, 1000)
        Me.MinimumSize = New System.Drawing.Size(490, 285)
        Me.Name = "ViewAlts"
        Me.Text = "View Alternatives"
        CType(Me.dgvAlts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents lblColor As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents lblWidth As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents lblHeight As Label
    Friend WithEvents btnUpdate As Button
    Friend WithEvents dgvAlts As DataGridView
    Friend WithEvents lblError As Label
    Friend WithEvents cbLowStock As CheckBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Description As DataGridViewTextBoxColumn
    Friend WithEvents ItemWidth As DataGridViewTextBoxColumn
    Friend WithEvents itemHeight As DataGridViewTextBoxColumn
    Friend WithEvents OnHand As DataGridViewTextBoxColumn
    Friend WithEvents itemAvailable As DataGridViewTextBoxColumn
    Friend WithEvents Cost As DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As Panel
End Class
