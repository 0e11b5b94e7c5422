<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ofdDBFile = New System.Windows.Forms.OpenFileDialog()
        Me.tbDBConnString = New System.Windows.Forms.TextBox()
        Me.btnChooseDB = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnOptionsCancel = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbLongWidth = New System.Windows.Forms.TextBox()
        Me.btnUpdateDesc = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbCutCost = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbJPOF = New System.Windows.Forms.TextBox()
        Me.BribeRaDataSet = New SelriRel.BribeRaDataSet()
        Me.ColorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ColorsTableAdapter = New SelriRel.BribeRaDataSetTableAdapters.ColorsTableAdapter()
        Me.dgvColors = New System.Windows.Forms.DataGridView()
        Me.optionsColorID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.optionsColorName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.optionsColorInv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.optionsColorShort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.optionsColorsDelete = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.lblInvColors = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbURL = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.BribeRaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvColors, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Database"
        '
        'ofdDBFile
        '
        Me.ofdDBFile.FileName = "OpenFileDialog1"
        Me.ofdDBFile.Filter = "All Files|*.*"
        '
        'tbDBConnString
        '
        Me.tbDBConnString.Location = New System.Drawing.Point(13, 30)
        Me.tbDBConnString.Name = "tbDBConnString"
        Me.tbDBConnString.Size = New System.Drawing.Size(219, 20)
        Me.tbDBConnString.TabIndex = 1
        '
        'btnChooseDB
        '
        Me.btnChooseDB.Location = New System.Drawing.Point(239, 30)
        Me.btnChooseDB.Name = "btnChooseDB"
        Me.btnChooseDB.Size = New System.Drawing.Size(220, 20)
        Me.btnChooseDB.TabIndex = 2
        Me.btnChooseDB.Text = "Choose Database File"
        Me.btnChooseDB.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(301, 423)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(158, 23)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Save Options and Restart"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnOptionsCancel
        '
        Me.btnOptionsCancel.Location = New System.Drawing.Point(13, 423)
        Me.btnOptionsCancel.Name = "btnOptionsCancel"
        Me.btnOptionsCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnOptionsCancel.TabIndex = 4
        Me.btnOptionsCancel.Text = "Cancel"
        Me.btnOptionsCancel.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Long Width"
        '
        'tbLongWidth
        '
        Me.tbLongWidth.Location = New System.Drawing.Point(12, 70)
        Me.tbLongWidth.Name = "tbLongWidth"
        Me.tbLongWidth.Size = New System.Drawing.Size(219, 20)
        Me.tbLongWidth.TabIndex = 6
        '
        'btnUpdateDesc
        '
        Me.btnUpdateDesc.Location = New System.Drawing.Point(94, 423)
        Me.btnUpdateDesc.Name = "btnUpdateDesc"
        Me.btnUpdateDesc.Size = New System.Drawing.Size(138, 23)
        Me.btnUpdateDesc.TabIndex = 7
        Me.btnUpdateDesc.Text = "Update Descriptions"
        Me.btnUpdateDesc.UseVisualStyleBackColor = True
        Me.btnUpdateDesc.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(128, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Cut Cost"
        '
        'tbCutCost
        '
        Me.tbCutCost.Location = New System.Drawing.Point(131, 109)
        Me.tbCutCost.Name = "tbCutCost"
        Me.tbCutCost.Size = New System.Drawing.Size(100, 20)
        Me.tbCutCost.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Nuisance Cost"
        '
        'tbJPOF
        '
        Me.tbJPOF.Location = New System.Drawing.Point(12, 109)
        Me.tbJPOF.Name = "tbJPOF"
        Me.tbJPOF.Size = New System.Drawing.Size(100, 20)
        Me.tbJPOF.TabIndex = 12
        '
        'BribeRaDataSet
        '
        Me.BribeRaDataSet.DataSetName = "BribeRaDataSet"
        Me.BribeRaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ColorsBindingSource
        '
        Me.ColorsBindingSource.DataMember = "Colors"
        Me.ColorsBindingSource.DataSource = Me.BribeRaDataSet
        '
        'ColorsTableAdapter
        '
        Me.ColorsTableAdapter.ClearBeforeFill = True
        '
        'dgvColors
        '
        Me.dgvColors.AllowUserToDeleteRows = False
        Me.dgvColors.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvColors.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.optionsColorID, Me.optionsColorName, Me.optionsColorInv, Me.optionsColorShort, Me.optionsColorsDelete})
        Me.dgvColors.Location = New System.Drawing.Point(12, 225)
        Me.dgvColors.Name = "dgvColors"
        Me.dgvColors.Size = New System.Drawing.Size(447, 150)
        Me.dgvColors.TabIndex = 16
        '
        'optionsColorID
        '
        Me.optionsColorID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.optionsColorID.DataPropertyName = "ID"
        Me.optionsColorID.HeaderText = "ID"
        Me.optionsColorID.Name = "optionsColorID"
        Me.optionsColorID.Visible = False
        '
        'optionsColorName
        '
        Me.optionsColorName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.optionsColorName.DataPropertyName = "Color"
        Me.optionsColorName.HeaderText = "Color"
        Me.optionsColorName.Name = "optionsColorName"
        '
        'optionsColorInv
        '
        Me.optionsColorInv.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.optionsColorInv.DataPropertyName = "Inv_color"
        Me.optionsColorInv.HeaderText = "Label Color"
        Me.optionsColorInv.Name = "optionsColorInv"
        '
        'optionsColorShort
        '
        Me.optionsColorShort.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.optionsColorShort.DataPropertyName = "color_short"
        Me.optionsColorShort.HeaderText = "Short Color"
        Me.optionsColorShort.Name = "optionsColorShort"
        '
        'optionsColorsDelete
        '
        Me.optionsColorsDelete.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.optionsColorsDelete.DataPropertyName = "Delete"
        Me.optionsColorsDelete.FalseValue = "0"
        Me.optionsColorsDelete.HeaderText = "Delete?"
        Me.optionsColorsDelete.Name = "optionsColorsDelete"
        Me.optionsColorsDelete.TrueValue = "1"
        '
        'lblInvColors
        '
        Me.lblInvColors.AutoSize = True
        Me.lblInvColors.Location = New System.Drawing.Point(12, 209)
        Me.lblInvColors.Name = "lblInvColors"
        Me.lblInvColors.Size = New System.Drawing.Size(83, 13)
        Me.lblInvColors.TabIndex = 17
        Me.lblInvColors.Text = "Inventory Colors"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Online Order System URL"
        '
        'tbURL
        '
        Me.tbURL.Location = New System.Drawing.Point(12, 153)
        Me.tbURL.Name = "tbURL"
        Me.tbURL.Size = New System.Drawing.Size(219, 20)
        Me.tbURL.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!)
        Me.Label6.Location = New System.Drawing.Point(11, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 12)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "* i.e. https://orders.example "
        '
        'Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(471, 458)
        Me.Controls.Add(Me.lblInvColors)
        Me.Controls.Add(Me.dgvColors)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.tbURL)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tbCutCost)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tbJPOF)
        Me.Controls.Add(Me.btnUpdateDesc)
        Me.Controls.Add(Me.tbLongWidth)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnOptionsCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnChooseDB)
        Me.Controls.Add(Me.tbDBConnString)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Options"
        Me.Text = "Options"
        CType(Me.BribeRaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvColors, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents ofdDBFile As OpenFileDialog
    Friend WithEvents tbDBConnString As TextBox
    Friend WithEvents btnChooseDB As Button
    Friend WithEvents btnSave As Button
    Friend WithEvents btnOptionsCancel As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents tbLongWidth As TextBox
    Friend WithEvents btnUpdateDesc As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents tbCutCost As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents tbJPOF As TextBox
    Friend WithEvents BribeRaDataSet As BribeRaDataSet
    Friend WithEvents ColorsBindingSource As BindingSource
    Friend WithEvents ColorsTableAdapter As BribeRaDataSetTableAdapters.ColorsTableAdapter
    Friend WithEvents dgvColors As DataGridView
    Friend WithEvents lblInvColors As Label
    Friend WithEvents optionsColorID As DataGridViewTextBoxColumn
    Friend WithEvents optionsColorName As DataGridViewTextBoxColumn
    Friend WithEvents optionsColorInv As DataGridViewTextBoxColumn
    Friend WithEvents optionsColorShort As DataGridViewTextBoxColumn
    Friend WithEvents optionsColorsDelete As DataGridViewCheckBoxColumn
    Friend WithEvents Label5 As Label
    Friend WithEvents tbURL As TextBox
    Friend WithEvents Label6 As Label
End Class
