<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.业务设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.员工信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.部门信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.供应商信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.物品信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.仓库信息ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.采购类型ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForkliftTypeSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BrandModelSettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.财务管理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.充值记录ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.预存付款ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.报表汇总ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VehicleListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomerListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VehicleExpensesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RentalsByDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RentalsByVehicleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RentalsByCustomerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvoiceByDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentsByTypesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SummaryReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.数据库备份还原ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.权限设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.修改密码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.帮助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.关于ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintPreviewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.业务设置ToolStripMenuItem, Me.财务管理ToolStripMenuItem, Me.报表汇总ToolStripMenuItem, Me.ToolStripMenuItem1, Me.WindowsMenu, Me.ViewMenu, Me.帮助ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1201, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '业务设置ToolStripMenuItem
        '
        Me.业务设置ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.员工信息ToolStripMenuItem, Me.部门信息ToolStripMenuItem, Me.供应商信息ToolStripMenuItem, Me.ToolStripSeparator7, Me.物品信息ToolStripMenuItem, Me.仓库信息ToolStripMenuItem, Me.采购类型ToolStripMenuItem, Me.ForkliftTypeSettingsToolStripMenuItem, Me.BrandModelSettingToolStripMenuItem})
        Me.业务设置ToolStripMenuItem.Name = "业务设置ToolStripMenuItem"
        Me.业务设置ToolStripMenuItem.Size = New System.Drawing.Size(133, 21)
        Me.业务设置ToolStripMenuItem.Text = "Basic information(&I)"
        '
        '员工信息ToolStripMenuItem
        '
        Me.员工信息ToolStripMenuItem.Enabled = False
        Me.员工信息ToolStripMenuItem.Image = My.Resources.Resources.eConversation
        Me.员工信息ToolStripMenuItem.Name = "员工信息ToolStripMenuItem"
        Me.员工信息ToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.员工信息ToolStripMenuItem.Text = "Employees"
        '
        '部门信息ToolStripMenuItem
        '
        Me.部门信息ToolStripMenuItem.Enabled = False
        Me.部门信息ToolStripMenuItem.Image = My.Resources.Resources.Newsstand
        Me.部门信息ToolStripMenuItem.Name = "部门信息ToolStripMenuItem"
        Me.部门信息ToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.部门信息ToolStripMenuItem.Text = "Company Details"
        '
        '供应商信息ToolStripMenuItem
        '
        Me.供应商信息ToolStripMenuItem.Enabled = False
        Me.供应商信息ToolStripMenuItem.Image = My.Resources.Resources.Insurancecompany
        Me.供应商信息ToolStripMenuItem.Name = "供应商信息ToolStripMenuItem"
        Me.供应商信息ToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.供应商信息ToolStripMenuItem.Text = "Insurance company"
        Me.供应商信息ToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(219, 6)
        '
        '物品信息ToolStripMenuItem
        '
        Me.物品信息ToolStripMenuItem.Enabled = False
        Me.物品信息ToolStripMenuItem.Image = My.Resources.Resources.icons8_option_64
        Me.物品信息ToolStripMenuItem.Name = "物品信息ToolStripMenuItem"
        Me.物品信息ToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.物品信息ToolStripMenuItem.Text = "General Options"
        '
        '仓库信息ToolStripMenuItem
        '
        Me.仓库信息ToolStripMenuItem.Enabled = False
        Me.仓库信息ToolStripMenuItem.Image = My.Resources.Resources.tax
        Me.仓库信息ToolStripMenuItem.Name = "仓库信息ToolStripMenuItem"
        Me.仓库信息ToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.仓库信息ToolStripMenuItem.Text = "Tax and Charges"
        '
        '采购类型ToolStripMenuItem
        '
        Me.采购类型ToolStripMenuItem.Enabled = False
        Me.采购类型ToolStripMenuItem.Image = My.Resources.Resources.icons8_payment_64
        Me.采购类型ToolStripMenuItem.Name = "采购类型ToolStripMenuItem"
        Me.采购类型ToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.采购类型ToolStripMenuItem.Text = "Payments Options"
        '
        'ForkliftTypeSettingsToolStripMenuItem
        '
        Me.ForkliftTypeSettingsToolStripMenuItem.Enabled = False
        Me.ForkliftTypeSettingsToolStripMenuItem.Image = My.Resources.Resources.VehicleClass
        Me.ForkliftTypeSettingsToolStripMenuItem.Name = "ForkliftTypeSettingsToolStripMenuItem"
        Me.ForkliftTypeSettingsToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ForkliftTypeSettingsToolStripMenuItem.Text = "Equipment type settings"
        '
        'BrandModelSettingToolStripMenuItem
        '
        Me.BrandModelSettingToolStripMenuItem.Enabled = False
        Me.BrandModelSettingToolStripMenuItem.Image = My.Resources.Resources.icons8_setting_64
        Me.BrandModelSettingToolStripMenuItem.Name = "BrandModelSettingToolStripMenuItem"
        Me.BrandModelSettingToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.BrandModelSettingToolStripMenuItem.Text = "Brand and Model setting"
        '
        '财务管理ToolStripMenuItem
        '
        Me.财务管理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.充值记录ToolStripMenuItem, Me.预存付款ToolStripMenuItem})
        Me.财务管理ToolStripMenuItem.Name = "财务管理ToolStripMenuItem"
        Me.财务管理ToolStripMenuItem.Size = New System.Drawing.Size(75, 21)
        Me.财务管理ToolStripMenuItem.Text = "Payments"
        '
        '充值记录ToolStripMenuItem
        '
        Me.充值记录ToolStripMenuItem.Enabled = False
        Me.充值记录ToolStripMenuItem.Image = My.Resources.Resources.icons8_invoice_64
        Me.充值记录ToolStripMenuItem.Name = "充值记录ToolStripMenuItem"
        Me.充值记录ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.充值记录ToolStripMenuItem.Text = "Invoices"
        '
        '预存付款ToolStripMenuItem
        '
        Me.预存付款ToolStripMenuItem.Enabled = False
        Me.预存付款ToolStripMenuItem.Image = My.Resources.Resources.blue_netpay
        Me.预存付款ToolStripMenuItem.Name = "预存付款ToolStripMenuItem"
        Me.预存付款ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.预存付款ToolStripMenuItem.Text = "Payments List"
        '
        '报表汇总ToolStripMenuItem
        '
        Me.报表汇总ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VehicleListToolStripMenuItem, Me.CustomerListToolStripMenuItem, Me.VehicleExpensesToolStripMenuItem, Me.RentalsByDateToolStripMenuItem, Me.RentalsByVehicleToolStripMenuItem, Me.RentalsByCustomerToolStripMenuItem, Me.InvoiceByDateToolStripMenuItem, Me.PaymentsByTypesToolStripMenuItem, Me.SummaryReportToolStripMenuItem})
        Me.报表汇总ToolStripMenuItem.Name = "报表汇总ToolStripMenuItem"
        Me.报表汇总ToolStripMenuItem.Size = New System.Drawing.Size(82, 21)
        Me.报表汇总ToolStripMenuItem.Text = "Reports(&R)"
        '
        'VehicleListToolStripMenuItem
        '
        Me.VehicleListToolStripMenuItem.Enabled = False
        Me.VehicleListToolStripMenuItem.Image = My.Resources.Resources.reveh
        Me.VehicleListToolStripMenuItem.Name = "VehicleListToolStripMenuItem"
        Me.VehicleListToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.VehicleListToolStripMenuItem.Text = "Equipment List"
        '
        'CustomerListToolStripMenuItem
        '
        Me.CustomerListToolStripMenuItem.Enabled = False
        Me.CustomerListToolStripMenuItem.Image = My.Resources.Resources.recus
        Me.CustomerListToolStripMenuItem.Name = "CustomerListToolStripMenuItem"
        Me.CustomerListToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.CustomerListToolStripMenuItem.Text = "Customer List"
        '
        'VehicleExpensesToolStripMenuItem
        '
        Me.VehicleExpensesToolStripMenuItem.Enabled = False
        Me.VehicleExpensesToolStripMenuItem.Image = My.Resources.Resources.vehexpen
        Me.VehicleExpensesToolStripMenuItem.Name = "VehicleExpensesToolStripMenuItem"
        Me.VehicleExpensesToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.VehicleExpensesToolStripMenuItem.Text = "Equipment maintenance records"
        '
        'RentalsByDateToolStripMenuItem
        '
        Me.RentalsByDateToolStripMenuItem.Enabled = False
        Me.RentalsByDateToolStripMenuItem.Image = My.Resources.Resources.rentbydate
        Me.RentalsByDateToolStripMenuItem.Name = "RentalsByDateToolStripMenuItem"
        Me.RentalsByDateToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.RentalsByDateToolStripMenuItem.Text = "Rentals By Date"
        '
        'RentalsByVehicleToolStripMenuItem
        '
        Me.RentalsByVehicleToolStripMenuItem.Enabled = False
        Me.RentalsByVehicleToolStripMenuItem.Image = My.Resources.Resources.rentbycar
        Me.RentalsByVehicleToolStripMenuItem.Name = "RentalsByVehicleToolStripMenuItem"
        Me.RentalsByVehicleToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.RentalsByVehicleToolStripMenuItem.Text = "Rentals By Equipment"
        '
        'RentalsByCustomerToolStripMenuItem
        '
        Me.RentalsByCustomerToolStripMenuItem.Enabled = False
        Me.RentalsByCustomerToolStripMenuItem.Image = My.Resources.Resources.rentbycus
        Me.RentalsByCustomerToolStripMenuItem.Name = "RentalsByCustomerToolStripMenuItem"
        Me.RentalsByCustomerToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.RentalsByCustomerToolStripMenuItem.Text = "Rentals By Customer"
        '
        'InvoiceByDateToolStripMenuItem
        '
        Me.InvoiceByDateToolStripMenuItem.Enabled = False
        Me.InvoiceByDateToolStripMenuItem.Image = My.Resources.Resources.icons8_online_payment_with_a_credit_card_16
        Me.InvoiceByDateToolStripMenuItem.Name = "InvoiceByDateToolStripMenuItem"
        Me.InvoiceByDateToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.InvoiceByDateToolStripMenuItem.Text = "Invoice By Date"
        '
        'PaymentsByTypesToolStripMenuItem
        '
        Me.PaymentsByTypesToolStripMenuItem.Enabled = False
        Me.PaymentsByTypesToolStripMenuItem.Image = My.Resources.Resources.paymentbydate
        Me.PaymentsByTypesToolStripMenuItem.Name = "PaymentsByTypesToolStripMenuItem"
        Me.PaymentsByTypesToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.PaymentsByTypesToolStripMenuItem.Text = "Payments By Types"
        Me.PaymentsByTypesToolStripMenuItem.Visible = False
        '
        'SummaryReportToolStripMenuItem
        '
        Me.SummaryReportToolStripMenuItem.Enabled = False
        Me.SummaryReportToolStripMenuItem.Image = My.Resources.Resources.SmarryReport
        Me.SummaryReportToolStripMenuItem.Name = "SummaryReportToolStripMenuItem"
        Me.SummaryReportToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.SummaryReportToolStripMenuItem.Text = "Summary Report"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.数据库备份还原ToolStripMenuItem, Me.权限设置ToolStripMenuItem, Me.修改密码ToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(126, 21)
        Me.ToolStripMenuItem1.Text = "System Settings(&S)"
        '
        '数据库备份还原ToolStripMenuItem
        '
        Me.数据库备份还原ToolStripMenuItem.Enabled = False
        Me.数据库备份还原ToolStripMenuItem.Image = My.Resources.Resources.backup
        Me.数据库备份还原ToolStripMenuItem.Name = "数据库备份还原ToolStripMenuItem"
        Me.数据库备份还原ToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.数据库备份还原ToolStripMenuItem.Text = "Database backup and restore"
        '
        '权限设置ToolStripMenuItem
        '
        Me.权限设置ToolStripMenuItem.Enabled = False
        Me.权限设置ToolStripMenuItem.Image = My.Resources.Resources.AuthorizationSettings
        Me.权限设置ToolStripMenuItem.Name = "权限设置ToolStripMenuItem"
        Me.权限设置ToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.权限设置ToolStripMenuItem.Text = "Authorization Settings"
        '
        '修改密码ToolStripMenuItem
        '
        Me.修改密码ToolStripMenuItem.Image = My.Resources.Resources.Password
        Me.修改密码ToolStripMenuItem.Name = "修改密码ToolStripMenuItem"
        Me.修改密码ToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.修改密码ToolStripMenuItem.Text = "Password Modification"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CascadeToolStripMenuItem, Me.TileVerticalToolStripMenuItem, Me.TileHorizontalToolStripMenuItem, Me.CloseAllToolStripMenuItem})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(87, 21)
        Me.WindowsMenu.Text = "Window(&W)"
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CascadeToolStripMenuItem.Text = "Cascade(&C)"
        '
        'TileVerticalToolStripMenuItem
        '
        Me.TileVerticalToolStripMenuItem.Name = "TileVerticalToolStripMenuItem"
        Me.TileVerticalToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.TileVerticalToolStripMenuItem.Text = "Verticality(&V)"
        '
        'TileHorizontalToolStripMenuItem
        '
        Me.TileHorizontalToolStripMenuItem.Name = "TileHorizontalToolStripMenuItem"
        Me.TileHorizontalToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.TileHorizontalToolStripMenuItem.Text = "Horizontally(&H)"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.CloseAllToolStripMenuItem.Text = "Close all(&L)"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolBarToolStripMenuItem, Me.StatusBarToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(63, 21)
        Me.ViewMenu.Text = "View(&V)"
        '
        'ToolBarToolStripMenuItem
        '
        Me.ToolBarToolStripMenuItem.Checked = True
        Me.ToolBarToolStripMenuItem.CheckOnClick = True
        Me.ToolBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolBarToolStripMenuItem.Name = "ToolBarToolStripMenuItem"
        Me.ToolBarToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ToolBarToolStripMenuItem.Text = "Toolbar(&T)"
        '
        'StatusBarToolStripMenuItem
        '
        Me.StatusBarToolStripMenuItem.Checked = True
        Me.StatusBarToolStripMenuItem.CheckOnClick = True
        Me.StatusBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusBarToolStripMenuItem.Name = "StatusBarToolStripMenuItem"
        Me.StatusBarToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.StatusBarToolStripMenuItem.Text = "Status bar(&S)"
        '
        '帮助ToolStripMenuItem
        '
        Me.帮助ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.关于ToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.帮助ToolStripMenuItem.Name = "帮助ToolStripMenuItem"
        Me.帮助ToolStripMenuItem.Size = New System.Drawing.Size(64, 21)
        Me.帮助ToolStripMenuItem.Text = "Help(&H)"
        '
        '关于ToolStripMenuItem
        '
        Me.关于ToolStripMenuItem.Name = "关于ToolStripMenuItem"
        Me.关于ToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.关于ToolStripMenuItem.Text = "About"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ToolStrip
        '
        Me.ToolStrip.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripButton, Me.ToolStripButton4, Me.ToolStripSeparator3, Me.ToolStripButton8, Me.ToolStripButton1, Me.ToolStripSeparator6, Me.ToolStripButton3, Me.ToolStripButton2, Me.ToolStripButton7, Me.ToolStripSeparator5, Me.ToolStripButton9, Me.NewToolStripButton, Me.ToolStripSeparator4, Me.PrintPreviewToolStripButton, Me.PrintToolStripButton, Me.ToolStripSeparator2, Me.HelpToolStripButton, Me.ToolStripButton6})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(1201, 56)
        Me.ToolStrip.TabIndex = 7
        Me.ToolStrip.Text = "ToolStrip"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.Enabled = False
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(77, 53)
        Me.OpenToolStripButton.Text = "Dashboard"
        Me.OpenToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Enabled = False
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(64, 53)
        Me.ToolStripButton4.Text = "Schedule"
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 56)
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Enabled = False
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(91, 53)
        Me.ToolStripButton8.Text = "New Booking"
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Enabled = False
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(79, 53)
        Me.ToolStripButton1.Text = "Rental Now"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 56)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Enabled = False
        Me.ToolStripButton3.Image = My.Resources.Resources.PowerBook1
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(61, 53)
        Me.ToolStripButton3.Text = "Booking"
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton3.Visible = False
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Enabled = False
        Me.ToolStripButton2.Image = My.Resources.Resources.favicon__2_
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Black
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(90, 53)
        Me.ToolStripButton2.Text = "Contracts List"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Enabled = False
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(62, 53)
        Me.ToolStripButton7.Text = "Check In"
        Me.ToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton7.Visible = False
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 56)
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Enabled = False
        Me.ToolStripButton9.Image = My.Resources.Resources.OIP_C
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(74, 53)
        Me.ToolStripButton9.Text = "Equipment"
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.Enabled = False
        Me.NewToolStripButton.Image = My.Resources.Resources.eConference
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(74, 53)
        Me.NewToolStripButton.Text = "Customers"
        Me.NewToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 56)
        '
        'PrintPreviewToolStripButton
        '
        Me.PrintPreviewToolStripButton.Enabled = False
        Me.PrintPreviewToolStripButton.Image = My.Resources.Resources.icons8_invoice_64
        Me.PrintPreviewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripButton.Name = "PrintPreviewToolStripButton"
        Me.PrintPreviewToolStripButton.Size = New System.Drawing.Size(59, 53)
        Me.PrintPreviewToolStripButton.Text = "Invoices"
        Me.PrintPreviewToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.Enabled = False
        Me.PrintToolStripButton.Image = My.Resources.Resources.blue_netpay
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(90, 53)
        Me.PrintToolStripButton.Text = "Payments List"
        Me.PrintToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 56)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.Enabled = False
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(110, 53)
        Me.HelpToolStripButton.Text = "Tax and Charges"
        Me.HelpToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(36, 53)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        Me.ToolStripButton6.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel8, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 602)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1201, 25)
        Me.StatusStrip1.TabIndex = 10
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Image = My.Resources.Resources.icons8_alarm_clock_100
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(171, 20)
        Me.ToolStripStatusLabel1.Text = "Logon system start time:"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(0, 20)
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(16, 20)
        Me.ToolStripStatusLabel7.Text = "   "
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Image = My.Resources.Resources.icons8_username_48
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(126, 20)
        Me.ToolStripStatusLabel3.Text = "The current user:"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(0, 20)
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(16, 20)
        Me.ToolStripStatusLabel8.Text = "   "
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Image = My.Resources.Resources.icons8_user_64
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(150, 20)
        Me.ToolStripStatusLabel5.Text = "The current Location:"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(0, 20)
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1201, 627)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.Text = "Equipment rental Software"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 业务设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 财务管理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 报表汇总ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 帮助ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintPreviewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 员工信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 数据库备份还原ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 权限设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 修改密码ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 充值记录ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 预存付款ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CascadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileVerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileHorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ForkliftTypeSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BrandModelSettingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 供应商信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 部门信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 物品信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 仓库信息ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 采购类型ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VehicleListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VehicleExpensesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RentalsByDateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RentalsByVehicleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RentalsByCustomerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InvoiceByDateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaymentsByTypesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SummaryReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton

End Class
