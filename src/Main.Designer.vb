Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateInventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewInventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewInventoryReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.View7DayInventoryReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.View10DayInvReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateInventoryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnterActualsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateMinimumsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiveShipmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomerOrdersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewOrdersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnterOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProcessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsageReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActiveTicketsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenLogFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pnlViewInv = New System.Windows.Forms.Panel()
        Me.cbViewColors = New System.Windows.Forms.ComboBox()
        Me.btnInvReport = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dgvViewInv = New System.Windows.Forms.DataGridView()
        Me.invColor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invWidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invHeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invExact = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.invUnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invMinOnHand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invQtyOnHand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invPendQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.invAvailable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlRecShip = New System.Windows.Forms.Panel()
        Me.cbContainer = New System.Windows.Forms.CheckBox()
        Me.tbShipmentOrderNum = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnSaveShipment = New System.Windows.Forms.Button()
        Me.btnRecShipReset = New System.Windows.Forms.Button()
        Me.dgvRecShip = New System.Windows.Forms.DataGridView()
        Me.Width = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Height = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QTY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Exact = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.tbVendor = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnlEnterActuals = New System.Windows.Forms.Panel()
        Me.tbEmployee = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnPrintCountSheet = New System.Windows.Forms.Button()
        Me.btnUpdateActuals = New System.Windows.Forms.Button()
        Me.btnActualsCancel = New System.Windows.Forms.Button()
        Me.dgvActuals = New System.Windows.Forms.DataGridView()
        Me.PartID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Color = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActualsWidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActualsHeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cntExact = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PartQTY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlEnterCustOrder = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tbAddress = New System.Windows.Forms.TextBox()
        Me.tbOrderNotes = New System.Windows.Forms.TextBox()
        Me.cbCustoms = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpInstallDate = New System.Windows.Forms.DateTimePicker()
        Me.cbReturns = New System.Windows.Forms.CheckBox()
        Me.btnGenerateNumber = New System.Windows.Forms.Button()
        Me.cbColors = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnOrderCancel = New System.Windows.Forms.Button()
        Me.btnOrderSave = New System.Windows.Forms.Button()
        Me.dgvCustOrder = New System.Windows.Forms.DataGridView()
        Me.OrderWidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderHeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderAssignedWidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderAssignedHeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AssignedDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tbOrderNum = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pnlUpdateMins = New System.Windows.Forms.Panel()
        Me.btnUpdateMins = New System.Windows.Forms.Button()
        Me.btnMinCancel = New System.Windows.Forms.Button()
        Me.dgvMinimums = New System.Windows.Forms.DataGridView()
        Me.MinPartID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MinColor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.minWidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.minHeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.minExact = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.minMinOnHand = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SourceDesc = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.attrUnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlViewTickets = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbSearchProcessed = New System.Windows.Forms.RadioButton()
        Me.rbSearchActive = New System.Windows.Forms.RadioButton()
        Me.rbSearchAll = New System.Windows.Forms.RadioButton()
        Me.llClear = New System.Windows.Forms.LinkLabel()
        Me.cbTicketSearchColor = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tbTicketSearchHeight = New System.Windows.Forms.TextBox()
        Me.tbTicketSearchWidth = New System.Windows.Forms.TextBox()
        Me.tbTicketSearch = New System.Windows.Forms.TextBox()
        Me.btnTicketSearch = New System.Windows.Forms.Button()
        Me.dgvCustTickets = New System.Windows.Forms.DataGridView()
        Me.CustView = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.CustOrderNumber = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.InstallAddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InstallDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Processed = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DateProcessed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProcessedBy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlProcess = New System.Windows.Forms.Panel()
        Me.tbProcEmployee = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnProcess = New System.Windows.Forms.Button()
        Me.lblProcOrdNum = New System.Windows.Forms.Label()
        Me.tbProcOrderNum = New System.Windows.Forms.TextBox()
        Me.cmsCustTickets = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.custTicketView = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditTicketToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.custTicketDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProcessToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnProcessTicketToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.cmsItem = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsAltItem = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ViewAlternativesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteRowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UseHPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetCustomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlUsageReport = New System.Windows.Forms.Panel()
        Me.cbTotalsOnly = New System.Windows.Forms.CheckBox()
        Me.cbColorsRpt = New System.Windows.Forms.ComboBox()
        Me.cbColor = New System.Windows.Forms.CheckBox()
        Me.btnURRun = New System.Windows.Forms.Button()
        Me.dtpUREnd = New System.Windows.Forms.DateTimePicker()
        Me.dtpURStart = New System.Windows.Forms.DateTimePicker()
        Me.cbURDateRange = New System.Windows.Forms.CheckBox()
        Me.btnActiveReport = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.pnlViewInv.SuspendLayout()
        CType(Me.dgvViewInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRecShip.SuspendLayout()
        CType(Me.dgvRecShip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlEnterActuals.SuspendLayout()
        CType(Me.dgvActuals, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlEnterCustOrder.SuspendLayout()
        CType(Me.dgvCustOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlUpdateMins.SuspendLayout()
        CType(Me.dgvMinimums, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlViewTickets.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvCustTickets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlProcess.SuspendLayout()
        Me.cmsCustTickets.SuspendLayout()
        Me.cmsItem.SuspendLayout()
        Me.cmsAltItem.SuspendLayout()
        Me.pnlUsageReport.SuspendLayout()
        Me.SuspendLayout()
        'MenuStrip1
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.UpdateInventoryToolStripMenuItem, Me.CustomerOrdersToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1574, 33)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        'FileToolStripMenuItem
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HomeToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(54, 29)
        Me.FileToolStripMenuItem.Text = "File"
        'HomeToolStripMenuItem
        Me.HomeToolStripMenuItem.Name = "HomeToolStripMenuItem"
        Me.HomeToolStripMenuItem.Size = New System.Drawing.Size(178, 34)
        Me.HomeToolStripMenuItem.Text = "Home"
        'OptionsToolStripMenuItem
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(178, 34)
        Me.OptionsToolStripMenuItem.Text = "Options"
        'ExitToolStripMenuItem
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(178, 34)
        Me.ExitToolStripMenuItem.Text = "Exit"
        'UpdateInventoryToolStripMenuItem
        Me.UpdateInventoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewInventoryToolStripMenuItem, Me.ViewInventoryReportToolStripMenuItem, Me.View7DayInventoryReportToolStripMenuItem, Me.View10DayInvReportToolStripMenuItem, Me.UpdateInventoryToolStripMenuItem1})
        Me.UpdateInventoryToolStripMenuItem.Name = "UpdateInventoryToolStripMenuItem"
        Me.UpdateInventoryToolStripMenuItem.Size = New System.Drawing.Size(103, 29)
        Me.UpdateInventoryToolStripMenuItem.Text = "Inventory"
        'ViewInventoryToolStripMenuItem
        Me.ViewInventoryToolStripMenuItem.Name = "ViewInventoryToolStripMenuItem"
        Me.ViewInventoryToolStripMenuItem.Size = New System.Drawing.Size(340, 34)
        Me.ViewInventoryToolStripMenuItem.Text = "View"
        'ViewInventoryReportToolStripMenuItem
        Me.ViewInventoryReportToolStripMenuItem.Name = "ViewInventoryReportToolStripMenuItem"
        Me.ViewInventoryReportToolStripMenuItem.Size = New System.Drawing.Size(340, 34)
        Me.ViewInventoryReportToolStripMenuItem.Text = "View Inventory Report"
        'View7DayInventoryReportToolStripMenuItem
        Me.View7DayInventoryReportToolStripMenuItem.Name = "View7DayInventoryReportToolStripMenuItem"
        Me.View7DayInventoryReportToolStripMenuItem.Size = New System.Drawing.Size(340, 34)
        Me.View7DayInventoryReportToolStripMenuItem.Text = "View 7 Day Inventory Report"
        Me.View7DayInventoryReportToolStripMenuItem.Visible = False
        'View10DayInvReportToolStripMenuItem
        Me.View10DayInvReportToolStripMenuItem.Name = "View10DayInvReportToolStripMenuItem"
        Me.View10DayInvReportToolStripMenuItem.Size = New System.Drawing.Size(340, 34)
        Me.View10DayInvReportToolStripMenuItem.Text = "View 10 Day Inv Report"
        Me.View10DayInvReportToolStripMenuItem.Visible = False
        'UpdateInventoryToolStripMenuItem1
        Me.UpdateInventoryToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnterActualsToolStripMenuItem, Me.UpdateMinimumsToolStripMenuItem, Me.ReceiveShipmentToolStripMenuItem})
        Me.UpdateInventoryToolStripMenuItem1.Name = "UpdateInventoryToolStripMenuItem1"
        Me.UpdateInventoryToolStripMenuItem1.Size = New System.Drawing.Size(340, 34)
        Me.UpdateInventoryToolStripMenuItem1.Text = "Update"
        'EnterActualsToolStripMenuItem
        Me.EnterActualsToolStripMenuItem.Name = "EnterActualsToolStripMenuItem"
        Me.EnterActualsToolStripMenuItem.Size = New System.Drawing.Size(255, 34)
        Me.EnterActualsToolStripMenuItem.Text = "Enter Actuals"
        'UpdateMinimumsToolStripMenuItem
        Me.UpdateMinimumsToolStripMenuItem.Name = "UpdateMinimumsToolStripMenuItem"
        Me.UpdateMinimumsToolStripMenuItem.Size = New System.Drawing.Size(255, 34)
        Me.UpdateMinimumsToolStripMenuItem.Text = "Update Attributes"
        'ReceiveShipmentToolStripMenuItem
        Me.ReceiveShipmentToolStripMenuItem.Name = "ReceiveShipmentToolStripMenuItem"
        Me.ReceiveShipmentToolStripMenuItem.Size = New System.Drawing.Size(255, 34)
        Me.ReceiveShipmentToolStripMenuItem.Text = "Receive Shipment"
        'CustomerOrdersToolStripMenuItem
        Me.CustomerOrdersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewOrdersToolStripMenuItem, Me.EnterOrderToolStripMenuItem, Me.ProcessToolStripMenuItem})
        Me.CustomerOrdersToolStripMenuItem.Name = "CustomerOrdersToolStripMenuItem"
        Me.CustomerOrdersToolStripMenuItem.Size = New System.Drawing.Size(163, 29)
        Me.CustomerOrdersToolStripMenuItem.Text = "Customer Tickets"
        'ViewOrdersToolStripMenuItem
        Me.ViewOrdersToolStripMenuItem.Name = "ViewOrdersToolStripMenuItem"
        Me.ViewOrdersToolStripMenuItem.Size = New System.Drawing.Size(209, 34)
        Me.ViewOrdersToolStripMenuItem.Text = "View Tickets"
        'EnterOrderToolStripMenuItem
        Me.EnterOrderToolStripMenuItem.Name = "EnterOrderToolStripMenuItem"
        Me.EnterOrderToolStripMenuItem.Size = New System.Drawing.Size(209, 34)
        Me.EnterOrderToolStripMenuItem.Text = "Enter New"
        'ProcessToolStripMenuItem
        Me.ProcessToolStripMenuItem.Name = "ProcessToolStripMenuItem"
        Me.ProcessToolStripMenuItem.Size = New System.Drawing.Size(209, 34)
        Me.ProcessToolStripMenuItem.Text = "Process"
        Me.ProcessToolStripMenuItem.Visible = False
        'ReportsToolStripMenuItem
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UsageReportToolStripMenuItem, Me.ActiveTicketsToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(89, 29)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        'UsageReportToolStripMenuItem
        Me.UsageReportToolStripMenuItem.Name = "UsageReportToolStripMenuItem"
        Me.UsageReportToolStripMenuItem.Size = New System.Drawing.Size(221, 34)
        Me.UsageReportToolStripMenuItem.Text = "Usage Report"
        'ActiveTicketsToolStripMenuItem
        Me.ActiveTicketsToolStripMenuItem.Name = "ActiveTicketsToolStripMenuItem"
        Me.ActiveTicketsToolStripMenuItem.Size = New System.Drawing.Size(221, 34)
        Me.ActiveTicketsToolStripMenuItem.Text = "Active Tickets"
        'HelpToolStripMenuItem
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.OpenLogFolderToolStripMenuItem, Me.CheckForUpdatesToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(65, 29)
        Me.HelpToolStripMenuItem.Text = "Help"
        'AboutToolStripMenuItem
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(260, 34)
        Me.AboutToolStripMenuItem.Text = "About"
        'OpenLogFolderToolStripMenuItem
        Me.OpenLogFolderToolStripMenuItem.Name = "OpenLogFolderToolStripMenuItem"
        Me.OpenLogFolderToolStripMenuItem.Size = New System.Drawing.Size(260, 34)
        Me.OpenLogFolderToolStripMenuItem.Text = "Open Log Folder"
        'CheckForUpdatesToolStripMenuItem
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(260, 34)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check for Updates"
        'StatusStrip1
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 1683)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(2, 0, 21, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1574, 32)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        'ToolStripStatusLabel1
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(210, 25)
        Me.ToolStripStatusLabel1.Text = "Brightpane Shades"
        'pnlViewInv
        Me.pnlViewInv.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.pnlViewInv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlViewInv.Controls.Add(Me.cbViewColors)
        Me.pnlViewInv.Controls.Add(Me.btnInvReport)
        Me.pnlViewInv.Controls.Add(Me.Label3)
        Me.pnlViewInv.Controls.Add(Me.dgvViewInv)
        Me.pnlViewInv.Location = New System.Drawing.Point(20, 43)
        Me.pnlViewInv.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pnlViewInv.Name = "pnlViewInv"
        Me.pnlViewInv.Size = New System.Drawing.Size(1245, 107)
        Me.pnlViewInv.TabIndex = 2
        'cbViewColors
        Me.cbViewColors.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbViewColors.FormattingEnabled = True
        Me.cbViewColors.Location = New System.Drawing.Point(74, 33)
        Me.cbViewColors.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbViewColors.Name = "cbViewColors"
        Me.cbViewColors.Size = New System.Drawing.Size(180, 28)
        Me.cbViewColors.TabIndex = 7
        'btnInvReport
        Me.btnInvReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnInvReport.Location = New System.Drawing.Point(3, 71)
        Me.btnInvReport.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnInvReport.Name = "btnInvReport"
        Me.btnInvReport.Size = New System.Drawing.Size(177, 35)
        Me.btnInvReport.TabIndex = 6
        Me.btnInvReport.Text = "Generate Inv Report"
        Me.btnInvReport.UseVisualStyleBackColor = True
        'Label3
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 38)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Filter"
        'dgvViewInv
        Me.dgvViewInv.AllowUserToAddRows = False
        Me.dgvViewInv.AllowUserToDeleteRows = False
        Me.dgvViewInv.AllowUserToResizeColumns = False
        Me.dgvViewInv.AllowUserToResizeRows = False
        Me.dgvViewInv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvViewInv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvViewInv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.invColor, Me.invWidth, Me.invHeight, Me.invExact, Me.invUnitPrice, Me.invMinOnHand, Me.invQtyOnHand, Me.invPendQty, Me.invAvailable})
        Me.dgvViewInv.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgvViewInv.Location = New System.Drawing.Point(7, 15)
        Me.dgvViewInv.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dgvViewInv.Name = "dgvViewInv"
        Me.dgvViewInv.ReadOnly = True
        Me.dgvViewInv.RowHeadersVisible = False
        Me.dgvViewInv.RowHeadersWidth = 62
        Me.dgvViewInv.Size = New System.Drawing.Size(1238, 8)
        Me.dgvViewInv.TabIndex = 1
        'invColor
        Me.invColor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.invColor.DataPropertyName = "Color"
        Me.invColor.FillWeight = 175.0!
        Me.invColor.HeaderText = "Color"
        Me.invColor.MinimumWidth = 8
        Me.invColor.Name = "invColor"
        Me.invColor.ReadOnly = True
        Me.invColor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'invWidth
        Me.invWidth.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.invWidth.DataPropertyName = "Width"
        Me.invWidth.HeaderText = "Width"
        Me.invWidth.MinimumWidth = 8
        Me.invWidth.Name = "invWidth"
        Me.invWidth.ReadOnly = True
        Me.invWidth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'invHeight
        Me.invHeight.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.invHeight.DataPropertyName = "Height"
        Me.invHeight.HeaderText = "Height"
        Me.invHeight.MinimumWidth = 8
        Me.invHeight.Name = "invHeight"
        Me.invHeight.ReadOnly = True
        Me.invHeight.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'invExact
        Me.invExact.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.invExact.DataPropertyName = "ExactBool"
        Me.invExact.FalseValue = "0"
        Me.invExact.HeaderText = "Exact Size"
        Me.invExact.IndeterminateValue = "0"
        Me.invExact.MinimumWidth = 8
        Me.invExact.Name = "invExact"
        Me.invExact.ReadOnly = True
        Me.invExact.TrueValue = "1"
        'invUnitPrice
        Me.invUnitPrice.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.invUnitPrice.DataPropertyName = "Cost"
        DataGridViewCellStyle1.Format = "C4"
        Me.invUnitPrice.DefaultCellStyle = DataGridViewCellStyle1
        Me.invUnitPrice.HeaderText = "Unit Price"
        Me.invUnitPrice.MinimumWidth = 8
        Me.invUnitPrice.Name = "invUnitPrice"
        Me.invUnitPrice.ReadOnly = True
        Me.invUnitPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'invMinOnHand
        Me.invMinOnHand.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.invMinOnHand.DataPropertyName = "MinOnHand"
        Me.invMinOnHand.HeaderText = "Desired Qty"
        Me.invMinOnHand.MinimumWidth = 8
        Me.invMinOnHand.Name = "invMinOnHand"
        Me.invMinOnHand.ReadOnly = True
        Me.invMinOnHand.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'invQtyOnHand
        Me.invQtyOnHand.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.invQtyOnHand.DataPropertyName = "QtyOnHand"
        Me.invQtyOnHand.HeaderText = "Actual QTY"
        Me.invQtyOnHand.MinimumWidth = 8
        Me.invQtyOnHand.Name = "invQtyOnHand"
        Me.invQtyOnHand.ReadOnly = True
        Me.invQtyOnHand.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'invPendQty
        Me.invPendQty.DataPropertyName = "pendQty"
        Me.invPendQty.FillWeight = 50.0!
        Me.invPendQty.HeaderText = "Pending Qty"
        Me.invPendQty.MinimumWidth = 8
        Me.invPendQty.Name = "invPendQty"
        Me.invPendQty.ReadOnly = True
        Me.invPendQty.Width = 150
        'invAvailable
        Me.invAvailable.DataPropertyName = "available"
        Me.invAvailable.FillWeight = 50.0!
        Me.invAvailable.HeaderText = "Available"
        Me.invAvailable.MinimumWidth = 8
        Me.invAvailable.Name = "invAvailable"
        Me.invAvailable.ReadOnly = True
        Me.invAvailable.Width = 150
        'pnlRecShip
        Me.pnlRecShip.Controls.Add(Me.cbContainer)
        Me.pnlRecShip.Controls.Add(Me.tbShipmentOrderNum)
        Me.pnlRecShip.Controls.Add(Me.Label9)
        Me.pnlRecShip.Controls.Add(Me.btnSaveShipment)
        Me.pnlRecShip.Controls.Add(Me.btnRecShipReset)
        Me.pnlRecShip.Controls.Add(Me.dgvRecShip)
        Me.pnlRecShip.Controls.Add(Me.tbVendor)
        Me.pnlRecShip.Controls.Add(Me.Label5)
        Me.pnlRecShip.Location = New System.Drawing.Point(16, 160)
        Me.pnlRecShip.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pnlRecShip.Name = "pnlRecShip"
        Me.pnlRecShip.Size = New System.Drawing.Size(1249, 126)
        Me.pnlRecShip.TabIndex = 3
        'cbContainer
        Me.cbContainer.AutoSize = True
        Me.cbContainer.Location = New System.Drawing.Point(758, 6)
        Me.cbContainer.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbContainer.Name = "cbContainer"
        Me.cbContainer.Size = New System.Drawing.Size(104, 24)
        Me.cbContainer.TabIndex = 25
        Me.cbContainer.Text = "Container"
        Me.cbContainer.UseVisualStyleBackColor = True
        Me.cbContainer.Visible = False
        'tbShipmentOrderNum
        Me.tbShipmentOrderNum.Location = New System.Drawing.Point(489, 3)
        Me.tbShipmentOrderNum.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tbShipmentOrderNum.Name = "tbShipmentOrderNum"
        Me.tbShipmentOrderNum.Size = New System.Drawing.Size(246, 26)
        Me.tbShipmentOrderNum.TabIndex = 22
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(370, 9)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(109, 20)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Order Number"
        'btnSaveShipment
        Me.btnSaveShipment.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveShipment.Location = New System.Drawing.Point(1053, 86)
        Me.btnSaveShipment.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSaveShipment.Name = "btnSaveShipment"
        Me.btnSaveShipment.Size = New System.Drawing.Size(192, 35)
        Me.btnSaveShipment.TabIndex = 24
        Me.btnSaveShipment.Text = "Save Shipment"
        Me.btnSaveShipment.UseVisualStyleBackColor = True
        'btnRecShipReset
        Me.btnRecShipReset.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRecShipReset.Location = New System.Drawing.Point(6, 86)
        Me.btnRecShipReset.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnRecShipReset.Name = "btnRecShipReset"
        Me.btnRecShipReset.Size = New System.Drawing.Size(177, 35)
        Me.btnRecShipReset.TabIndex = 4
        Me.btnRecShipReset.Text = "Cancel && Reset"
        Me.btnRecShipReset.UseVisualStyleBackColor = True
        'dgvRecShip
        Me.dgvRecShip.AllowUserToResizeColumns = False
        Me.dgvRecShip.AllowUserToResizeRows = False
        Me.dgvRecShip.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvRecShip.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRecShip.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Width, Me.Height, Me.QTY, Me.UnitPrice, Me.Exact})
        Me.dgvRecShip.Location = New System.Drawing.Point(3, 45)
        Me.dgvRecShip.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dgvRecShip.Name = "dgvRecShip"
        Me.dgvRecShip.RowHeadersVisible = False
        Me.dgvRecShip.RowHeadersWidth = 62
        Me.dgvRecShip.Size = New System.Drawing.Size(1242, 32)
        Me.dgvRecShip.TabIndex = 23
        'Width
        Me.Width.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Width.HeaderText = "Width"
        Me.Width.MinimumWidth = 8
        Me.Width.Name = "Width"
        Me.Width.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'Height
        Me.Height.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Height.HeaderText = "Height"
        Me.Height.MinimumWidth = 8
        Me.Height.Name = "Height"
        Me.Height.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'QTY
        Me.QTY.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.QTY.HeaderText = "QTY"
        Me.QTY.MinimumWidth = 8
        Me.QTY.Name = "QTY"
        Me.QTY.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'UnitPrice
        Me.UnitPrice.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.UnitPrice.HeaderText = "Unit Price"
        Me.UnitPrice.MinimumWidth = 8
        Me.UnitPrice.Name = "UnitPrice"
        Me.UnitPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'Exact
        Me.Exact.FalseValue = "False"
        Me.Exact.HeaderText = "Exact Size"
        Me.Exact.MinimumWidth = 8
        Me.Exact.Name = "Exact"
        Me.Exact.TrueValue = "True"
        Me.Exact.Width = 150
        'tbVendor
        Me.tbVendor.Location = New System.Drawing.Point(76, 5)
        Me.tbVendor.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tbVendor.Name = "tbVendor"
        Me.tbVendor.Size = New System.Drawing.Size(264, 26)
        Me.tbVendor.TabIndex = 21
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 9)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 20)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Vendor"
        'pnlEnterActuals
        Me.pnlEnterActuals.Controls.Add(Me.tbEmployee)
        Me.pnlEnterActuals.Controls.Add(Me.Label6)
        Me.pnlEnterActuals.Controls.Add(Me.btnPrintCountSheet)
        Me.pnlEnterActuals.Controls.Add(Me.btnUpdateActuals)
        Me.pnlEnterActuals.Controls.Add(Me.btnActualsCancel)
        Me.pnlEnterActuals.Controls.Add(Me.dgvActuals)
        Me.pnlEnterActuals.Location = New System.Drawing.Point(16, 295)
        Me.pnlEnterActuals.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pnlEnterActuals.Name = "pnlEnterActuals"
        Me.pnlEnterActuals.Size = New System.Drawing.Size(1249, 154)
        Me.pnlEnterActuals.TabIndex = 4
        'tbEmployee
        Me.tbEmployee.Location = New System.Drawing.Point(96, 26)
        Me.tbEmployee.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tbEmployee.Name = "tbEmployee"
        Me.tbEmployee.Size = New System.Drawing.Size(421, 26)
        Me.tbEmployee.TabIndex = 6
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 31)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 20)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Employee"
        'btnPrintCountSheet
        Me.btnPrintCountSheet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintCountSheet.Location = New System.Drawing.Point(195, 114)
        Me.btnPrintCountSheet.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnPrintCountSheet.Name = "btnPrintCountSheet"
        Me.btnPrintCountSheet.Size = New System.Drawing.Size(180, 35)
        Me.btnPrintCountSheet.TabIndex = 4
        Me.btnPrintCountSheet.Text = "Print Count Sheet"
        Me.btnPrintCountSheet.UseVisualStyleBackColor = True
        'btnUpdateActuals
        Me.btnUpdateActuals.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdateActuals.Location = New System.Drawing.Point(1055, 114)
        Me.btnUpdateActuals.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUpdateActuals.Name = "btnUpdateActuals"
        Me.btnUpdateActuals.Size = New System.Drawing.Size(190, 35)
        Me.btnUpdateActuals.TabIndex = 3
        Me.btnUpdateActuals.Text = "Update Inventory"
        Me.btnUpdateActuals.UseVisualStyleBackColor = True
        'btnActualsCancel
        Me.btnActualsCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnActualsCancel.Location = New System.Drawing.Point(6, 114)
        Me.btnActualsCancel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnActualsCancel.Name = "btnActualsCancel"
        Me.btnActualsCancel.Size = New System.Drawing.Size(177, 35)
        Me.btnActualsCancel.TabIndex = 2
        Me.btnActualsCancel.Text = "Cancel && Reset"
        Me.btnActualsCancel.UseVisualStyleBackColor = True
        'dgvActuals
        Me.dgvActuals.AllowUserToAddRows = False
        Me.dgvActuals.AllowUserToDeleteRows = False
        Me.dgvActuals.AllowUserToResizeColumns = False
        Me.dgvActuals.AllowUserToResizeRows = False
        Me.dgvActuals.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvActuals.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvActuals.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PartID, Me.Color, Me.ActualsWidth, Me.ActualsHeight, Me.cntExact, Me.PartQTY})
        Me.dgvActuals.Location = New System.Drawing.Point(3, 66)
        Me.dgvActuals.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dgvActuals.Name = "dgvActuals"
        Me.dgvActuals.RowHeadersVisible = False
        Me.dgvActuals.RowHeadersWidth = 62
        Me.dgvActuals.Size = New System.Drawing.Size(1242, 38)
        Me.dgvActuals.TabIndex = 1
        'PartID
        Me.PartID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PartID.DataPropertyName = "Items_ID"
        Me.PartID.HeaderText = "PartID"
        Me.PartID.MinimumWidth = 8
        Me.PartID.Name = "PartID"
        Me.PartID.Visible = False
        'Color
        Me.Color.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Color.DataPropertyName = "Color"
        Me.Color.FillWeight = 36.42876!
        Me.Color.HeaderText = "Color"
        Me.Color.MinimumWidth = 8
        Me.Color.Name = "Color"
        Me.Color.ReadOnly = True
        Me.Color.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'ActualsWidth
        Me.ActualsWidth.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ActualsWidth.DataPropertyName = "Width"
        Me.ActualsWidth.FillWeight = 26.77513!
        Me.ActualsWidth.HeaderText = "Width"
        Me.ActualsWidth.MinimumWidth = 8
        Me.ActualsWidth.Name = "ActualsWidth"
        Me.ActualsWidth.ReadOnly = True
        Me.ActualsWidth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'ActualsHeight
        Me.ActualsHeight.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ActualsHeight.DataPropertyName = "Height"
        Me.ActualsHeight.FillWeight = 26.77513!
        Me.ActualsHeight.HeaderText = "Height"
        Me.ActualsHeight.MinimumWidth = 8
        Me.ActualsHeight.Name = "ActualsHeight"
        Me.ActualsHeight.ReadOnly = True
        Me.ActualsHeight.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'cntExact
        Me.cntExact.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cntExact.DataPropertyName = "ExactBool"
        Me.cntExact.FalseValue = "0"
        Me.cntExact.FillWeight = 26.77513!
        Me.cntExact.HeaderText = "Exact Size"
        Me.cntExact.IndeterminateValue = "0"
        Me.cntExact.MinimumWidth = 8
        Me.cntExact.Name = "cntExact"
        Me.cntExact.ReadOnly = True
        Me.cntExact.TrueValue = "1"
        'PartQTY
        Me.PartQTY.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PartQTY.DataPropertyName = "QtyOnHand"
        Me.PartQTY.FillWeight = 26.77513!
        Me.PartQTY.HeaderText = "QTY"
        Me.PartQTY.MinimumWidth = 8
        Me.PartQTY.Name = "PartQTY"
        Me.PartQTY.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'pnlEnterCustOrder
        Me.pnlEnterCustOrder.Controls.Add(Me.Label7)
        Me.pnlEnterCustOrder.Controls.Add(Me.tbAddress)
        Me.pnlEnterCustOrder.Controls.Add(Me.tbOrderNotes)
        Me.pnlEnterCustOrder.Controls.Add(Me.cbCustoms)
        Me.pnlEnterCustOrder.Controls.Add(Me.Label4)
        Me.pnlEnterCustOrder.Controls.Add(Me.dtpInstallDate)
        Me.pnlEnterCustOrder.Controls.Add(Me.cbReturns)
        Me.pnlEnterCustOrder.Controls.Add(Me.btnGenerateNumber)
        Me.pnlEnterCustOrder.Controls.Add(Me.cbColors)
        Me.pnlEnterCustOrder.Controls.Add(Me.Label2)
        Me.pnlEnterCustOrder.Controls.Add(Me.btnOrderCancel)
        Me.pnlEnterCustOrder.Controls.Add(Me.btnOrderSave)
        Me.pnlEnterCustOrder.Controls.Add(Me.dgvCustOrder)
        Me.pnlEnterCustOrder.Controls.Add(Me.tbOrderNum)
        Me.pnlEnterCustOrder.Controls.Add(Me.Label8)
        Me.pnlEnterCustOrder.Location = New System.Drawing.Point(16, 614)
        Me.pnlEnterCustOrder.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pnlEnterCustOrder.Name = "pnlEnterCustOrder"
        Me.pnlEnterCustOrder.Size = New System.Drawing.Size(1249, 334)
        Me.pnlEnterCustOrder.TabIndex = 5
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 89)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 20)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Address"
        'tbAddress
        Me.tbAddress.Location = New System.Drawing.Point(120, 85)
        Me.tbAddress.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tbAddress.Name = "tbAddress"
        Me.tbAddress.Size = New System.Drawing.Size(800, 26)
        Me.tbAddress.TabIndex = 55
        'tbOrderNotes
        Me.tbOrderNotes.Location = New System.Drawing.Point(6, 125)
        Me.tbOrderNotes.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tbOrderNotes.MaxLength = 500
        Me.tbOrderNotes.Multiline = True
        Me.tbOrderNotes.Name = "tbOrderNotes"
        Me.tbOrderNotes.Size = New System.Drawing.Size(914, 75)
        Me.tbOrderNotes.TabIndex = 56
        'cbCustoms
        Me.cbCustoms.AutoSize = True
        Me.cbCustoms.Location = New System.Drawing.Point(716, 46)
        Me.cbCustoms.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbCustoms.Name = "cbCustoms"
        Me.cbCustoms.Size = New System.Drawing.Size(162, 24)
        Me.cbCustoms.TabIndex = 53
        Me.cbCustoms.Text = "Includes Customs"
        Me.cbCustoms.UseVisualStyleBackColor = True
        Me.cbCustoms.Visible = False
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(4, 51)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 20)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Install Date"
        'dtpInstallDate
        Me.dtpInstallDate.Location = New System.Drawing.Point(120, 45)
        Me.dtpInstallDate.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtpInstallDate.Name = "dtpInstallDate"
        Me.dtpInstallDate.Size = New System.Drawing.Size(298, 26)
        Me.dtpInstallDate.TabIndex = 54
        'cbReturns
        Me.cbReturns.AutoSize = True
        Me.cbReturns.Location = New System.Drawing.Point(716, 11)
        Me.cbReturns.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbReturns.Name = "cbReturns"
        Me.cbReturns.Size = New System.Drawing.Size(92, 24)
        Me.cbReturns.TabIndex = 52
        Me.cbReturns.Text = "Returns"
        Me.cbReturns.UseVisualStyleBackColor = True
        'btnGenerateNumber
        Me.btnGenerateNumber.Location = New System.Drawing.Point(327, 5)
        Me.btnGenerateNumber.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnGenerateNumber.Name = "btnGenerateNumber"
        Me.btnGenerateNumber.Size = New System.Drawing.Size(112, 35)
        Me.btnGenerateNumber.TabIndex = 7
        Me.btnGenerateNumber.Text = "Generate Number"
        Me.btnGenerateNumber.UseVisualStyleBackColor = True
        'cbColors
        Me.cbColors.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbColors.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbColors.FormattingEnabled = True
        Me.cbColors.Location = New System.Drawing.Point(500, 8)
        Me.cbColors.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbColors.Name = "cbColors"
        Me.cbColors.Size = New System.Drawing.Size(180, 28)
        Me.cbColors.TabIndex = 51
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(444, 12)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 20)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Color"
        'btnOrderCancel
        Me.btnOrderCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOrderCancel.Location = New System.Drawing.Point(6, 294)
        Me.btnOrderCancel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnOrderCancel.Name = "btnOrderCancel"
        Me.btnOrderCancel.Size = New System.Drawing.Size(180, 35)
        Me.btnOrderCancel.TabIndex = 5
        Me.btnOrderCancel.Text = "Cancel && Reset"
        Me.btnOrderCancel.UseVisualStyleBackColor = True
        'btnOrderSave
        Me.btnOrderSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOrderSave.Location = New System.Drawing.Point(1053, 294)
        Me.btnOrderSave.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnOrderSave.Name = "btnOrderSave"
        Me.btnOrderSave.Size = New System.Drawing.Size(192, 35)
        Me.btnOrderSave.TabIndex = 58
        Me.btnOrderSave.Text = "Save Order"
        Me.btnOrderSave.UseVisualStyleBackColor = True
        'dgvCustOrder
        Me.dgvCustOrder.AllowUserToResizeColumns = False
        Me.dgvCustOrder.AllowUserToResizeRows = False
        Me.dgvCustOrder.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvCustOrder.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCustOrder.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrderWidth, Me.OrderHeight, Me.OrderLocation, Me.OrderAssignedWidth, Me.OrderAssignedHeight, Me.AssignedDesc})
        Me.dgvCustOrder.Location = New System.Drawing.Point(3, 211)
        Me.dgvCustOrder.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dgvCustOrder.Name = "dgvCustOrder"
        Me.dgvCustOrder.RowHeadersVisible = False
        Me.dgvCustOrder.RowHeadersWidth = 62
        Me.dgvCustOrder.Size = New System.Drawing.Size(1242, 74)
        Me.dgvCustOrder.TabIndex = 57
        'OrderWidth
        Me.OrderWidth.FillWeight = 10.15228!
        Me.OrderWidth.HeaderText = "Width"
        Me.OrderWidth.MinimumWidth = 8
        Me.OrderWidth.Name = "OrderWidth"
        Me.OrderWidth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.OrderWidth.Width = 75
        'OrderHeight
        Me.OrderHeight.FillWeight = 10.15228!
        Me.OrderHeight.HeaderText = "Height"
        Me.OrderHeight.MinimumWidth = 8
        Me.OrderHeight.Name = "OrderHeight"
        Me.OrderHeight.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.OrderHeight.Width = 75
        'OrderLocation
        Me.OrderLocation.FillWeight = 369.5432!
        Me.OrderLocation.HeaderText = "Location"
        Me.OrderLocation.MinimumWidth = 8
        Me.OrderLocation.Name = "OrderLocation"
        Me.OrderLocation.Width = 200
        'OrderAssignedWidth
        Me.OrderAssignedWidth.FillWeight = 10.15228!
        Me.OrderAssignedWidth.HeaderText = "Assigned Width"
        Me.OrderAssignedWidth.MinimumWidth = 8
        Me.OrderAssignedWidth.Name = "OrderAssignedWidth"
        Me.OrderAssignedWidth.ReadOnly = True
        Me.OrderAssignedWidth.Visible = False
        Me.OrderAssignedWidth.Width = 75
        'OrderAssignedHeight
        Me.OrderAssignedHeight.HeaderText = "Assigned Height"
        Me.OrderAssignedHeight.MinimumWidth = 8
        Me.OrderAssignedHeight.Name = "OrderAssignedHeight"
        Me.OrderAssignedHeight.Visible = False
        Me.OrderAssignedHeight.Width = 75
        'AssignedDesc
        Me.AssignedDesc.HeaderText = "Assigned Size"
        Me.AssignedDesc.MinimumWidth = 8
        Me.AssignedDesc.Name = "AssignedDesc"
        Me.AssignedDesc.ReadOnly = True
        Me.AssignedDesc.Width = 150
        'tbOrderNum
        Me.tbOrderNum.Location = New System.Drawing.Point(120, 5)
        Me.tbOrderNum.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tbOrderNum.Name = "tbOrderNum"
        Me.tbOrderNum.Size = New System.Drawing.Size(196, 26)
        Me.tbOrderNum.TabIndex = 50
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(4, 9)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(109, 20)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Order Number"
        'pnlUpdateMins
        Me.pnlUpdateMins.Controls.Add(Me.btnUpdateMins)
        Me.pnlUpdateMins.Controls.Add(Me.btnMinCancel)
        Me.pnlUpdateMins.Controls.Add(Me.dgvMinimums)
        Me.pnlUpdateMins.Location = New System.Drawing.Point(16, 454)
        Me.pnlUpdateMins.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pnlUpdateMins.Name = "pnlUpdateMins"
        Me.pnlUpdateMins.Size = New System.Drawing.Size(1249, 151)
        Me.pnlUpdateMins.TabIndex = 6
        'btnUpdateMins
        Me.btnUpdateMins.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdateMins.Location = New System.Drawing.Point(1056, 111)
        Me.btnUpdateMins.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnUpdateMins.Name = "btnUpdateMins"
        Me.btnUpdateMins.Size = New System.Drawing.Size(189, 35)
        Me.btnUpdateMins.TabIndex = 3
        Me.btnUpdateMins.Text = "Update Attrs"
        Me.btnUpdateMins.UseVisualStyleBackColor = True
        'btnMinCancel
        Me.btnMinCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnMinCancel.Location = New System.Drawing.Point(6, 111)
        Me.btnMinCancel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnMinCancel.Name = "btnMinCancel"
        Me.btnMinCancel.Size = New System.Drawing.Size(180, 35)
        Me.btnMinCancel.TabIndex = 2
        Me.btnMinCancel.Text = "Cancel && Reset"
        Me.btnMinCancel.UseVisualStyleBackColor = True
        'dgvMinimums
        Me.dgvMinimums.AllowUserToAddRows = False
        Me.dgvMinimums.AllowUserToDeleteRows = False
        Me.dgvMinimums.AllowUserToResizeColumns = False
        Me.dgvMinimums.AllowUserToResizeRows = False
        Me.dgvMinimums.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvMinimums.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMinimums.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MinPartID, Me.MinColor, Me.minWidth, Me.minHeight, Me.minExact, Me.minMinOnHand, Me.SourceDesc, Me.attrUnitPrice})
        Me.dgvMinimums.Location = New System.Drawing.Point(3, 5)
        Me.dgvMinimums.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dgvMinimums.Name = "dgvMinimums"
        Me.dgvMinimums.RowHeadersVisible = False
        Me.dgvMinimums.RowHeadersWidth = 62
        Me.dgvMinimums.Size = New System.Drawing.Size(1242, 97)
        Me.dgvMinimums.TabIndex = 1
        'MinPartID
        Me.MinPartID.DataPropertyName = "items_id"
        Me.MinPartID.HeaderText = "PartID"
        Me.MinPartID.MinimumWidth = 8
        Me.MinPartID.Name = "MinPartID"
        Me.MinPartID.Visible = False
        Me.MinPartID.Width = 150
        'MinColor
        Me.MinColor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MinColor.DataPropertyName = "Color"
        Me.MinColor.HeaderText = "Color"
        Me.MinColor.MinimumWidth = 8
        Me.MinColor.Name = "MinColor"
        Me.MinColor.ReadOnly = True
        Me.MinColor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'minWidth
        Me.minWidth.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.minWidth.DataPropertyName = "Width"
        Me.minWidth.HeaderText = "Width"
        Me.minWidth.MinimumWidth = 8
        Me.minWidth.Name = "minWidth"
        Me.minWidth.ReadOnly = True
        Me.minWidth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'minHeight
        Me.minHeight.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.minHeight.DataPropertyName = "Height"
        Me.minHeight.HeaderText = "Height"
        Me.minHeight.MinimumWidth = 8
        Me.minHeight.Name = "minHeight"
        Me.minHeight.ReadOnly = True
        Me.minHeight.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'minExact
        Me.minExact.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.minExact.DataPropertyName = "ExactBool"
        Me.minExact.FalseValue = "0"
        Me.minExact.HeaderText = "Exact Size"
        Me.minExact.IndeterminateValue = "0"
        Me.minExact.MinimumWidth = 8
        Me.minExact.Name = "minExact"
        Me.minExact.ReadOnly = True
        Me.minExact.TrueValue = "1"
        'minMinOnHand
        Me.minMinOnHand.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.minMinOnHand.DataPropertyName = "MinOnHand"
        Me.minMinOnHand.HeaderText = "Desired Qty"
        Me.minMinOnHand.MinimumWidth = 8
        Me.minMinOnHand.Name = "minMinOnHand"
        Me.minMinOnHand.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'SourceDesc
        Me.SourceDesc.DataPropertyName = "SourceDesc"
        Me.SourceDesc.FalseValue = "Stateside"
        Me.SourceDesc.HeaderText = "Container"
        Me.SourceDesc.MinimumWidth = 8
        Me.SourceDesc.Name = "SourceDesc"
        Me.SourceDesc.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SourceDesc.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.SourceDesc.TrueValue = "Container"
        Me.SourceDesc.Visible = False
        Me.SourceDesc.Width = 150
        'attrUnitPrice
        Me.attrUnitPrice.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.attrUnitPrice.DataPropertyName = "Cost"
        DataGridViewCellStyle2.Format = "C4"
        Me.attrUnitPrice.DefaultCellStyle = DataGridViewCellStyle2
        Me.attrUnitPrice.HeaderText = "Unit Price"
        Me.attrUnitPrice.MinimumWidth = 8
        Me.attrUnitPrice.Name = "attrUnitPrice"
        'pnlViewTickets
        Me.pnlViewTickets.Controls.Add(Me.btnActiveReport)
        Me.pnlViewTickets.Controls.Add(Me.GroupBox1)
        Me.pnlViewTickets.Controls.Add(Me.llClear)
        Me.pnlViewTickets.Controls.Add(Me.cbTicketSearchColor)
        Me.pnlViewTickets.Controls.Add(Me.Label10)
        Me.pnlViewTickets.Controls.Add(Me.tbTicketSearchHeight)
        Me.pnlViewTickets.Controls.Add(Me.tbTicketSearchWidth)
        Me.pnlViewTickets.Controls.Add(Me.tbTicketSearch)
        Me.pnlViewTickets.Controls.Add(Me.btnTicketSearch)
        Me.pnlViewTickets.Controls.Add(Me.dgvCustTickets)
        Me.pnlViewTickets.Location = New System.Drawing.Point(16, 957)
        Me.pnlViewTickets.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pnlViewTickets.Name = "pnlViewTickets"
        Me.pnlViewTickets.Size = New System.Drawing.Size(1249, 122)
        Me.pnlViewTickets.TabIndex = 7
        'GroupBox1
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.rbSearchProcessed)
        Me.GroupBox1.Controls.Add(Me.rbSearchActive)
        Me.GroupBox1.Controls.Add(Me.rbSearchAll)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 52)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(342, 65)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        'rbSearchProcessed
        Me.rbSearchProcessed.AutoSize = True
        Me.rbSearchProcessed.Location = New System.Drawing.Point(160, 25)
        Me.rbSearchProcessed.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rbSearchProcessed.Name = "rbSearchProcessed"
        Me.rbSearchProcessed.Size = New System.Drawing.Size(144, 24)
        Me.rbSearchProcessed.TabIndex = 2
        Me.rbSearchProcessed.Text = "Processed Only"
        Me.rbSearchProcessed.UseVisualStyleBackColor = True
        'rbSearchActive
        Me.rbSearchActive.AutoSize = True
        Me.rbSearchActive.Location = New System.Drawing.Point(69, 25)
        Me.rbSearchActive.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rbSearchActive.Name = "rbSearchActive"
        Me.rbSearchActive.Size = New System.Drawing.Size(77, 24)
        Me.rbSearchActive.TabIndex = 1
        Me.rbSearchActive.Text = "Active"
        Me.rbSearchActive.UseVisualStyleBackColor = True
        'rbSearchAll
        Me.rbSearchAll.AutoSize = True
        Me.rbSearchAll.Checked = True
        Me.rbSearchAll.Location = New System.Drawing.Point(6, 25)
        Me.rbSearchAll.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rbSearchAll.Name = "rbSearchAll"
        Me.rbSearchAll.Size = New System.Drawing.Size(51, 24)
        Me.rbSearchAll.TabIndex = 0
        Me.rbSearchAll.TabStop = True
        Me.rbSearchAll.Text = "All"
        Me.rbSearchAll.UseVisualStyleBackColor = True
        'llClear
        Me.llClear.ActiveLinkColor = System.Drawing.Color.Red
        Me.llClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.llClear.AutoSize = True
        Me.llClear.Location = New System.Drawing.Point(1199, 46)
        Me.llClear.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.llClear.Name = "llClear"
        Me.llClear.Size = New System.Drawing.Size(46, 20)
        Me.llClear.TabIndex = 8
        Me.llClear.TabStop = True
        Me.llClear.Text = "Clear"
        'cbTicketSearchColor
        Me.cbTicketSearchColor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbTicketSearchColor.DisplayMember = "color"
        Me.cbTicketSearchColor.FormattingEnabled = True
        Me.cbTicketSearchColor.Location = New System.Drawing.Point(609, 43)
        Me.cbTicketSearchColor.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbTicketSearchColor.Name = "cbTicketSearchColor"
        Me.cbTicketSearchColor.Size = New System.Drawing.Size(190, 28)
        Me.cbTicketSearchColor.TabIndex = 7
        Me.cbTicketSearchColor.ValueMember = "id"
        'Label10
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(357, 52)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 20)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Size:"
        'tbTicketSearchHeight
        Me.tbTicketSearchHeight.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tbTicketSearchHeight.Location = New System.Drawing.Point(510, 45)
        Me.tbTicketSearchHeight.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tbTicketSearchHeight.Name = "tbTicketSearchHeight"
        Me.tbTicketSearchHeight.Size = New System.Drawing.Size(88, 26)
        Me.tbTicketSearchHeight.TabIndex = 5
        'tbTicketSearchWidth
        Me.tbTicketSearchWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tbTicketSearchWidth.Location = New System.Drawing.Point(411, 45)
        Me.tbTicketSearchWidth.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tbTicketSearchWidth.Name = "tbTicketSearchWidth"
        Me.tbTicketSearchWidth.Size = New System.Drawing.Size(88, 26)
        Me.tbTicketSearchWidth.TabIndex = 4
        'tbTicketSearch
        Me.tbTicketSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tbTicketSearch.Location = New System.Drawing.Point(411, 80)
        Me.tbTicketSearch.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tbTicketSearch.Name = "tbTicketSearch"
        Me.tbTicketSearch.Size = New System.Drawing.Size(388, 26)
        Me.tbTicketSearch.TabIndex = 3
        'btnTicketSearch
        Me.btnTicketSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTicketSearch.Location = New System.Drawing.Point(989, 80)
        Me.btnTicketSearch.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnTicketSearch.Name = "btnTicketSearch"
        Me.btnTicketSearch.Size = New System.Drawing.Size(112, 35)
        Me.btnTicketSearch.TabIndex = 2
        Me.btnTicketSearch.Text = "Search"
        Me.btnTicketSearch.UseVisualStyleBackColor = True
        'dgvCustTickets
        Me.dgvCustTickets.AllowUserToAddRows = False
        Me.dgvCustTickets.AllowUserToDeleteRows = False
        Me.dgvCustTickets.AllowUserToResizeColumns = False
        Me.dgvCustTickets.AllowUserToResizeRows = False
        Me.dgvCustTickets.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCustTickets.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvCustTickets.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCustTickets.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustView, Me.CustOrderNumber, Me.InstallAddress, Me.InstallDate, Me.CustDate, Me.Processed, Me.DateProcessed, Me.ProcessedBy})
        Me.dgvCustTickets.Location = New System.Drawing.Point(6, 6)
        Me.dgvCustTickets.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dgvCustTickets.Name = "dgvCustTickets"
        Me.dgvCustTickets.ReadOnly = True
        Me.dgvCustTickets.RowHeadersVisible = False
        Me.dgvCustTickets.RowHeadersWidth = 62
        Me.dgvCustTickets.Size = New System.Drawing.Size(1239, 29)
        Me.dgvCustTickets.TabIndex = 0
        'CustView
        Me.CustView.HeaderText = "View"
        Me.CustView.MinimumWidth = 8
        Me.CustView.Name = "CustView"
        Me.CustView.ReadOnly = True
        Me.CustView.Text = "View"
        Me.CustView.UseColumnTextForButtonValue = True
        Me.CustView.Width = 150
        'CustOrderNumber
        Me.CustOrderNumber.DataPropertyName = "OrderNumber"
        Me.CustOrderNumber.HeaderText = "Order Number"
        Me.CustOrderNumber.MinimumWidth = 100
        Me.CustOrderNumber.Name = "CustOrderNumber"
        Me.CustOrderNumber.ReadOnly = True
        Me.CustOrderNumber.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CustOrderNumber.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.CustOrderNumber.Width = 150
        'InstallAddress
        Me.InstallAddress.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.InstallAddress.DataPropertyName = "Address"
        Me.InstallAddress.HeaderText = "Address"
        Me.InstallAddress.MinimumWidth = 200
        Me.InstallAddress.Name = "InstallAddress"
        Me.InstallAddress.ReadOnly = True
        'InstallDate
        Me.InstallDate.DataPropertyName = "InstallDate"
        Me.InstallDate.HeaderText = "InstallDate"
        Me.InstallDate.MinimumWidth = 100
        Me.InstallDate.Name = "InstallDate"
        Me.InstallDate.ReadOnly = True
        Me.InstallDate.Width = 150
        'CustDate
        Me.CustDate.DataPropertyName = "DateEntered"
        Me.CustDate.HeaderText = "Date Entered"
        Me.CustDate.MinimumWidth = 100
        Me.CustDate.Name = "CustDate"
        Me.CustDate.ReadOnly = True
        Me.CustDate.Width = 150
        'Processed
        Me.Processed.DataPropertyName = "Processed"
        Me.Processed.FalseValue = "No"
        Me.Processed.HeaderText = "Processed"
        Me.Processed.MinimumWidth = 80
        Me.Processed.Name = "Processed"
        Me.Processed.ReadOnly = True
        Me.Processed.TrueValue = "Yes"
        Me.Processed.Width = 80
        'DateProcessed
        Me.DateProcessed.DataPropertyName = "DateProcessed"
        Me.DateProcessed.HeaderText = "Date Processed"
        Me.DateProcessed.MinimumWidth = 100
        Me.DateProcessed.Name = "DateProcessed"
        Me.DateProcessed.ReadOnly = True
        Me.DateProcessed.Width = 150
        'ProcessedBy
        Me.ProcessedBy.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ProcessedBy.DataPropertyName = "Processedby"
        Me.ProcessedBy.HeaderText = "Processed By"
        Me.ProcessedBy.MinimumWidth = 8
        Me.ProcessedBy.Name = "ProcessedBy"
        Me.ProcessedBy.ReadOnly = True
        'pnlProcess
        Me.pnlProcess.Controls.Add(Me.tbProcEmployee)
        Me.pnlProcess.Controls.Add(Me.Label1)
        Me.pnlProcess.Controls.Add(Me.btnProcess)
        Me.pnlProcess.Controls.Add(Me.lblProcOrdNum)
        Me.pnlProcess.Controls.Add(Me.tbProcOrderNum)
        Me.pnlProcess.Location = New System.Drawing.Point(16, 1145)
        Me.pnlProcess.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pnlProcess.Name = "pnlProcess"
        Me.pnlProcess.Size = New System.Drawing.Size(1249, 94)
        Me.pnlProcess.TabIndex = 8
        'tbProcEmployee
        Me.tbProcEmployee.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbProcEmployee.Location = New System.Drawing.Point(252, 118)
        Me.tbProcEmployee.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tbProcEmployee.Name = "tbProcEmployee"
        Me.tbProcEmployee.Size = New System.Drawing.Size(427, 39)
        Me.tbProcEmployee.TabIndex = 2
        Me.tbProcEmployee.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(428, 94)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Employee"
        'btnProcess
        Me.btnProcess.Location = New System.Drawing.Point(411, 172)
        Me.btnProcess.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnProcess.Name = "btnProcess"
        Me.btnProcess.Size = New System.Drawing.Size(112, 35)
        Me.btnProcess.TabIndex = 2
        Me.btnProcess.Text = "Process"
        Me.btnProcess.UseVisualStyleBackColor = True
        'lblProcOrdNum
        Me.lblProcOrdNum.AutoSize = True
        Me.lblProcOrdNum.Location = New System.Drawing.Point(412, 14)
        Me.lblProcOrdNum.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblProcOrdNum.Name = "lblProcOrdNum"
        Me.lblProcOrdNum.Size = New System.Drawing.Size(109, 20)
        Me.lblProcOrdNum.TabIndex = 1
        Me.lblProcOrdNum.Text = "Order Number"
        'tbProcOrderNum
        Me.tbProcOrderNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbProcOrderNum.Location = New System.Drawing.Point(252, 38)
        Me.tbProcOrderNum.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tbProcOrderNum.Name = "tbProcOrderNum"
        Me.tbProcOrderNum.Size = New System.Drawing.Size(427, 39)
        Me.tbProcOrderNum.TabIndex = 1
        Me.tbProcOrderNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'cmsCustTickets
        Me.cmsCustTickets.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.cmsCustTickets.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.custTicketView, Me.EditTicketToolStripMenuItem, Me.custTicketDelete, Me.ProcessToolStripMenuItem1, Me.UnProcessTicketToolStripMenuItem})
        Me.cmsCustTickets.Name = "cmsCustTickets"
        Me.cmsCustTickets.Size = New System.Drawing.Size(217, 164)
        'custTicketView
        Me.custTicketView.Name = "custTicketView"
        Me.custTicketView.Size = New System.Drawing.Size(216, 32)
        Me.custTicketView.Text = "View Pick Sheet"
        'EditTicketToolStripMenuItem
        Me.EditTicketToolStripMenuItem.Name = "EditTicketToolStripMenuItem"
        Me.EditTicketToolStripMenuItem.Size = New System.Drawing.Size(216, 32)
        Me.EditTicketToolStripMenuItem.Text = "Edit Ticket"
        'custTicketDelete
        Me.custTicketDelete.Name = "custTicketDelete"
        Me.custTicketDelete.Size = New System.Drawing.Size(216, 32)
        Me.custTicketDelete.Text = "Delete Ticket"
        'ProcessToolStripMenuItem1
        Me.ProcessToolStripMenuItem1.Name = "ProcessToolStripMenuItem1"
        Me.ProcessToolStripMenuItem1.Size = New System.Drawing.Size(216, 32)
        Me.ProcessToolStripMenuItem1.Text = "Process Ticket"
        'UnProcessTicketToolStripMenuItem
        Me.UnProcessTicketToolStripMenuItem.Name = "UnProcessTicketToolStripMenuItem"
        Me.UnProcessTicketToolStripMenuItem.Size = New System.Drawing.Size(216, 32)
        Me.UnProcessTicketToolStripMenuItem.Text = "UnProcess Ticket"
        'ImageList1
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        'cmsItem
        Me.cmsItem.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.cmsItem.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem})
        Me.cmsItem.Name = "cmsItem"
        Me.cmsItem.Size = New System.Drawing.Size(135, 36)
        'DeleteToolStripMenuItem
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(134, 32)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        'cmsAltItem
        Me.cmsAltItem.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.cmsAltItem.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewAlternativesToolStripMenuItem, Me.DeleteRowToolStripMenuItem, Me.UseHPToolStripMenuItem, Me.SetCustomToolStripMenuItem})
        Me.cmsAltItem.Name = "cmsAltItem"
        Me.cmsAltItem.Size = New System.Drawing.Size(219, 132)
        'ViewAlternativesToolStripMenuItem
        Me.ViewAlternativesToolStripMenuItem.Name = "ViewAlternativesToolStripMenuItem"
        Me.ViewAlternativesToolStripMenuItem.Size = New System.Drawing.Size(218, 32)
        Me.ViewAlternativesToolStripMenuItem.Text = "View Alternatives"
        'DeleteRowToolStripMenuItem
        Me.DeleteRowToolStripMenuItem.Name = "DeleteRowToolStripMenuItem"
        Me.DeleteRowToolStripMenuItem.Size = New System.Drawing.Size(218, 32)
        Me.DeleteRowToolStripMenuItem.Text = "Delete Row"
        'UseHPToolStripMenuItem
        Me.UseHPToolStripMenuItem.Name = "UseHPToolStripMenuItem"
        Me.UseHPToolStripMenuItem.Size = New System.Drawing.Size(218, 32)
        Me.UseHPToolStripMenuItem.Text = "Use HP"
        'SetCustomToolStripMenuItem
        Me.SetCustomToolStripMenuItem.Name = "SetCustomToolStripMenuItem"
        Me.SetCustomToolStripMenuItem.Size = New System.Drawing.Size(218, 32)
        Me.SetCustomToolStripMenuItem.Text = "Custom"
        'pnlUsageReport
        Me.pnlUsageReport.Controls.Add(Me.cbTotalsOnly)
        Me.pnlUsageReport.Controls.Add(Me.cbColorsRpt)
        Me.pnlUsageReport.Controls.Add(Me.cbColor)
        Me.pnlUsageReport.Controls.Add(Me.btnURRun)
        Me.pnlUsageReport.Controls.Add(Me.dtpUREnd)
        Me.pnlUsageReport.Controls.Add(Me.dtpURStart)
        Me.pnlUsageReport.Controls.Add(Me.cbURDateRange)
        Me.pnlUsageReport.Location = New System.Drawing.Point(16, 1248)
        Me.pnlUsageReport.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pnlUsageReport.Name = "pnlUsageReport"
        Me.pnlUsageReport.Size = New System.Drawing.Size(1249, 251)
        Me.pnlUsageReport.TabIndex = 9
        'cbTotalsOnly
        Me.cbTotalsOnly.AutoSize = True
        Me.cbTotalsOnly.Location = New System.Drawing.Point(12, 126)
        Me.cbTotalsOnly.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbTotalsOnly.Name = "cbTotalsOnly"
        Me.cbTotalsOnly.Size = New System.Drawing.Size(109, 24)
        Me.cbTotalsOnly.TabIndex = 53
        Me.cbTotalsOnly.Text = "Sizes Only"
        Me.cbTotalsOnly.UseVisualStyleBackColor = True
        'cbColorsRpt
        Me.cbColorsRpt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbColorsRpt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbColorsRpt.FormattingEnabled = True
        Me.cbColorsRpt.Location = New System.Drawing.Point(180, 85)
        Me.cbColorsRpt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbColorsRpt.Name = "cbColorsRpt"
        Me.cbColorsRpt.Size = New System.Drawing.Size(298, 28)
        Me.cbColorsRpt.TabIndex = 52
        'cbColor
        Me.cbColor.AutoSize = True
        Me.cbColor.Location = New System.Drawing.Point(12, 91)
        Me.cbColor.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbColor.Name = "cbColor"
        Me.cbColor.Size = New System.Drawing.Size(72, 24)
        Me.cbColor.TabIndex = 4
        Me.cbColor.Text = "Color"
        Me.cbColor.UseVisualStyleBackColor = True
        'btnURRun
        Me.btnURRun.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnURRun.Location = New System.Drawing.Point(1133, 211)
        Me.btnURRun.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnURRun.Name = "btnURRun"
        Me.btnURRun.Size = New System.Drawing.Size(112, 35)
        Me.btnURRun.TabIndex = 3
        Me.btnURRun.Text = "Run Report"
        Me.btnURRun.UseVisualStyleBackColor = True
        'dtpUREnd
        Me.dtpUREnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpUREnd.Location = New System.Drawing.Point(495, 48)
        Me.dtpUREnd.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtpUREnd.Name = "dtpUREnd"
        Me.dtpUREnd.Size = New System.Drawing.Size(298, 26)
        Me.dtpUREnd.TabIndex = 2
        'dtpURStart
        Me.dtpURStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpURStart.Location = New System.Drawing.Point(180, 48)
        Me.dtpURStart.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.dtpURStart.Name = "dtpURStart"
        Me.dtpURStart.ShowUpDown = True
        Me.dtpURStart.Size = New System.Drawing.Size(298, 26)
        Me.dtpURStart.TabIndex = 1
        'cbURDateRange
        Me.cbURDateRange.AutoSize = True
        Me.cbURDateRange.Location = New System.Drawing.Point(12, 55)
        Me.cbURDateRange.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cbURDateRange.Name = "cbURDateRange"
        Me.cbURDateRange.Size = New System.Drawing.Size(155, 24)
        Me.cbURDateRange.TabIndex = 0
        Me.cbURDateRange.Text = "Use Date Range"
        Me.cbURDateRange.UseVisualStyleBackColor = True
        'btnActiveReport
        Me.btnActiveReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnActiveReport.Location = New System.Drawing.Point(1133, 80)
        Me.btnActiveReport.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnActiveReport.Name = "btnActiveReport"
        Me.btnActiveReport.Size = New System.Drawing.Size(112, 35)
        Me.btnActiveReport.TabIndex = 10
        Me.btnActiveReport.Text = "Report"
        Me.btnActiveReport.UseVisualStyleBackColor = True
        'Main
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1574, 1715)
        Me.Controls.Add(Me.pnlViewInv)
        Me.Controls.Add(Me.pnlRecShip)
        Me.Controls.Add(Me.pnlEnterActuals)
        Me.Controls.Add(Me.pnlUpdateMins)
        Me.Controls.Add(Me.pnlEnterCustOrder)
        Me.Controls.Add(Me.pnlViewTickets)
        Me.Controls.Add(Me.pnlProcess)
        Me.Controls.Add(Me.pnlUsageReport)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "Main"
        Me.Text = "Brightpane Shades"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.pnlViewInv.ResumeLayout(False)
        Me.pnlViewInv.PerformLayout()
        CType(Me.dgvViewInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRecShip.ResumeLayout(False)
        Me.pnlRecShip.PerformLayout()
        CType(Me.dgvRecShip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlEnterActuals.ResumeLayout(False)
        Me.pnlEnterActuals.PerformLayout()
        CType(Me.dgvActuals, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlEnterCustOrder.ResumeLayout(False)
        Me.pnlEnterCustOrder.PerformLayout()
        CType(Me.dgvCustOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlUpdateMins.ResumeLayout(False)
        CType(Me.dgvMinimums, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlViewTickets.ResumeLayout(False)
        Me.pnlViewTickets.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvCustTickets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlProcess.ResumeLayout(False)
        Me.pnlProcess.PerformLayout()
        Me.cmsCustTickets.ResumeLayout(False)
        Me.cmsItem.ResumeLayout(False)
        Me.cmsAltItem.ResumeLayout(False)
        Me.pnlUsageReport.ResumeLayout(False)
        Me.pnlUsageReport.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
