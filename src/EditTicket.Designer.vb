<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditTicket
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditTicket))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbOrderNumber = New System.Windows.Forms.TextBox()
        Me.dgvEditTicket = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbColors = New System.Windows.Forms.ComboBox()
        Me.btnETSave = New System.Windows.Forms.Button()
        Me.cbReturns = New System.Windows.Forms.CheckBox()
        Me.dtpInstallDate = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbCustoms = New System.Windows.Forms.CheckBox()
        Me.cmsAltItem2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ViewAlternativesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteRowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UseHPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetCustomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tbOrderNotes = New System.Windows.Forms.TextBox()
        Me.tbAddress = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Location = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mesWidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesHeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AssignedSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Avail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgvEditTicket, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsAltItem2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(74, 22)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Order Number"
        '
        'tbOrderNumber
        '
        Me.tbOrderNumber.Location = New System.Drawing.Point(192, 15)
        Me.tbOrderNumber.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tbOrderNumber.Name = "tbOrderNumber"
        Me.tbOrderNumber.ReadOnly = True
        Me.tbOrderNumber.Size = New System.Drawing.Size(230, 26)
        Me.tbOrderNumber.TabIndex = 1
        '
        'dgvEditTicket
        '
        Me.dgvEditTicket.AllowUserToResizeColumns = False
        Me.dgvEditTicket.AllowUserToResizeRows = False
        Me.dgvEditTicket.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvEditTicket.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Location, Me.mesWidth, Me.MesHeight, Me.AssignedSize, Me.Avail})
        Me.dgvEditTicket.Location = New System.Drawing.Point(74, 288)
        Me.dgvEditTicket.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dgvEditTicket.Name = "dgvEditTicket"
        Me.dgvEditTicket.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dgvEditTicket.RowHeadersVisible = False
        Me.dgvEditTicket.RowHeadersWidth = 62
        Me.dgvEditTicket.Size = New System.Drawing.Size(694, 372)
        Me.dgvEditTicket.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(74, 62)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 20)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Color"
        '
        'cbColors
        '
        Me.cbColors.FormattingEnabled = True
        Me.cbColors.Location = New System.Drawing.Point(192, 55)
        Me.cbColors.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbColors.Name = "cbColors"
        Me.cbColors.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbColors.Size = New System.Drawing.Size(230, 28)
        Me.cbColors.TabIndex = 4
        '
        'btnETSave
        '
        Me.btnETSave.Location = New System.Drawing.Point(364, 723)
        Me.btnETSave.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnETSave.Name = "btnETSave"
        Me.btnETSave.Size = New System.Drawing.Size(112, 35)
        Me.btnETSave.TabIndex = 5
        Me.btnETSave.Text = "Save Ticket"
        Me.btnETSave.UseVisualStyleBackColor = True
        '
        'cbReturns
        '
        Me.cbReturns.AutoSize = True
        Me.cbReturns.Location = New System.Drawing.Point(500, 58)
        Me.cbReturns.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbReturns.Name = "cbReturns"
        Me.cbReturns.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbReturns.Size = New System.Drawing.Size(92, 24)
        Me.cbReturns.TabIndex = 6
        Me.cbReturns.Text = "Returns"
        Me.cbReturns.UseVisualStyleBackColor = True
        '
        'dtpInstallDate
        '
        Me.dtpInstallDate.Location = New System.Drawing.Point(192, 97)
        Me.dtpInstallDate.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtpInstallDate.Name = "dtpInstallDate"
        Me.dtpInstallDate.Size = New System.Drawing.Size(283, 26)
        Me.dtpInstallDate.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(74, 103)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Install Date"
        '
        'cbCustoms
        '
        Me.cbCustoms.AutoSize = True
        Me.cbCustoms.Location = New System.Drawing.Point(500, 18)
        Me.cbCustoms.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbCustoms.Name = "cbCustoms"
        Me.cbCustoms.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbCustoms.Size = New System.Drawing.Size(205, 24)
        Me.cbCustoms.TabIndex = 9
        Me.cbCustoms.Text = "Includes Custom Pieces"
        Me.cbCustoms.UseVisualStyleBackColor = True
        Me.cbCustoms.Visible = False
        '
        'cmsAltItem2
        '
        Me.cmsAltItem2.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.cmsAltItem2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewAlternativesToolStripMenuItem, Me.DeleteRowToolStripMenuItem, Me.UseHPToolStripMenuItem, Me.SetCustomToolStripMenuItem})
        Me.cmsAltItem2.Name = "cmsAltItem2"
        Me.cmsAltItem2.Size = New System.Drawing.Size(219, 132)
        '
        'ViewAlternativesToolStripMenuItem
        '
        Me.ViewAlternativesToolStripMenuItem.Name = "ViewAlternativesToolStripMenuItem"
        Me.ViewAlternativesToolStripMenuItem.Size = New System.Drawing.Size(218, 32)
        Me.ViewAlternativesToolStripMenuItem.Text = "View Alternatives"
        '
        'DeleteRowToolStripMenuItem
        '
        Me.DeleteRowToolStripMenuItem.Name = "DeleteRowToolStripMenuItem"
        Me.DeleteRowToolStripMenuItem.Size = New System.Drawing.Size(218, 32)
        Me.DeleteRowToolStripMenuItem.Text = "Delete Row"
        '
        'UseHPToolStripMenuItem
        '
        Me.UseHPToolStripMenuItem.Name = "UseHPToolStripMenuItem"
        Me.UseHPToolStripMenuItem.Size = New System.Drawing.Size(218, 32)
        Me.UseHPToolStripMenuItem.Text = "Use HP"
        '
        'SetCustomToolStripMenuItem
        '
        Me.SetCustomToolStripMenuItem.Name = "SetCustomToolStripMenuItem"
        Me.SetCustomToolStripMenuItem.Size = New System.Drawing.Size(218, 32)
        Me.SetCustomToolStripMenuItem.Text = "Custom"
        '
        'tbOrderNotes
        '
        Me.tbOrderNotes.Location = New System.Drawing.Point(74, 178)
        Me.tbOrderNotes.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tbOrderNotes.MaxLength = 500
        Me.tbOrderNotes.Multiline = True
        Me.tbOrderNotes.Name = "tbOrderNotes"
        Me.tbOrderNotes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tbOrderNotes.Size = New System.Drawing.Size(692, 98)
        Me.tbOrderNotes.TabIndex = 10
        '
        'tbAddress
        '
        Me.tbAddress.Location = New System.Drawing.Point(192, 138)
        Me.tbAddress.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tbAddress.Name = "tbAddress"
        Me.tbAddress.Size = New System.Drawing.Size(514, 26)
        Me.tbAddress.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(74, 143)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 20)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Address:"
        '
        'Location
        '
        Me.Location.DataPropertyName = "Location"
        Me.Location.HeaderText = "Location"
        Me.Location.MinimumWidth = 8
        Me.Location.Name = "Location"
        Me.Location.Width = 150
        '
        'mesWidth
        '
        Me.mesWidth.DataPropertyName = "MesWidthFrac"
        Me.mesWidth.HeaderText = "Width"
        Me.mesWidth.MinimumWidth = 8
        Me.mesWidth.Name = "mesWidth"
        Me.mesWidth.Width = 75
        '
        'MesHeight
        '
        Me.MesHeight.DataPropertyName = "MesHeightFrac"
        Me.MesHeight.HeaderText = "Height"
        Me.MesHeight.MinimumWidth = 8
        Me.MesHeight.Name = "MesHeight"
        Me.MesHeight.Width = 75
        '
        'AssignedSize
        '
        Me.AssignedSize.DataPropertyName = "Description"
        Me.AssignedSize.HeaderText = "Assigned Size"
        Me.AssignedSize.MinimumWidth = 8
        Me.AssignedSize.Name = "AssignedSize"
        Me.AssignedSize.ReadOnly = True
        Me.AssignedSize.Width = 150
        '
        'Avail
        '
        Me.Avail.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Avail.HeaderText = "Avail"
        Me.Avail.MinimumWidth = 8
        Me.Avail.Name = "Avail"
        Me.Avail.ReadOnly = True
        '
        'EditTicket
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(832, 751)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tbAddress)
        Me.Controls.Add(Me.tbOrderNotes)
        Me.Controls.Add(Me.cbCustoms)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dtpInstallDate)
        Me.Controls.Add(Me.cbReturns)
        Me.Controls.Add(Me.btnETSave)
        Me.Controls.Add(Me.cbColors)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dgvEditTicket)
        Me.Controls.Add(Me.tbOrderNumber)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(854, 807)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(854, 807)
        Me.Name = "EditTicket"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "EditTicket"
        CType(Me.dgvEditTicket, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsAltItem2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents tbOrderNumber As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents cbColors As ComboBox
    Friend WithEvents btnETSave As Button
    Friend WithEvents cbReturns As CheckBox
    Friend WithEvents dtpInstallDate As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents cbCustoms As CheckBox
    Friend WithEvents cmsAltItem2 As ContextMenuStrip
    Friend WithEvents ViewAlternativesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents dgvEditTicket As DataGridView
    Friend WithEvents tbOrderNotes As TextBox
    Friend WithEvents DeleteRowToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents tbAddress As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents UseHPToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SetCustomToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Location As DataGridViewTextBoxColumn
    Friend WithEvents mesWidth As DataGridViewTextBoxColumn
    Friend WithEvents MesHeight As DataGridViewTextBoxColumn
    Friend WithEvents AssignedSize As DataGridViewTextBoxColumn
    Friend WithEvents Avail As DataGridViewTextBoxColumn
End Class
