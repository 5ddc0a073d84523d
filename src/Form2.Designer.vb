Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.sideBar1 = New DevComponents.DotNetBar.SideBar()
        Me.SideBarPanelItem3 = New DevComponents.DotNetBar.SideBarPanelItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.sideBarPanelItem2 = New DevComponents.DotNetBar.SideBarPanelItem()
        Me.bDrafts = New DevComponents.DotNetBar.ButtonItem()
        Me.bOutbox = New DevComponents.DotNetBar.ButtonItem()
        Me.bSentItems = New DevComponents.DotNetBar.ButtonItem()
        Me.bJournal = New DevComponents.DotNetBar.ButtonItem()
        Me.bUpdate = New DevComponents.DotNetBar.ButtonItem()
        Me.sideBarPanelItem1 = New DevComponents.DotNetBar.SideBarPanelItem()
        Me.bInbox = New DevComponents.DotNetBar.ButtonItem()
        Me.SideBarPanelItem4 = New DevComponents.DotNetBar.SideBarPanelItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem24 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem()
        Me.SideBarPanelItem5 = New DevComponents.DotNetBar.SideBarPanelItem()
        Me.ButtonItem25 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem23 = New DevComponents.DotNetBar.ButtonItem()
        Me.SideBarPanelItem6 = New DevComponents.DotNetBar.SideBarPanelItem()
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem16 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem17 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem18 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem19 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem20 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem22 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem21 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem26 = New DevComponents.DotNetBar.ButtonItem()
        Me.SideBarPanelItem7 = New DevComponents.DotNetBar.SideBarPanelItem()
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem14 = New DevComponents.DotNetBar.ButtonItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.PictureBox202 = New System.Windows.Forms.PictureBox()
        Me.PictureBox196 = New System.Windows.Forms.PictureBox()
        Me.PictureBox198 = New System.Windows.Forms.PictureBox()
        Me.PictureBox200 = New System.Windows.Forms.PictureBox()
        Me.PictureBox201 = New System.Windows.Forms.PictureBox()
        Me.PictureBox203 = New System.Windows.Forms.PictureBox()
        Me.PictureBox205 = New System.Windows.Forms.PictureBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.PictureBox131 = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox73 = New System.Windows.Forms.PictureBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.PictureBox215 = New System.Windows.Forms.PictureBox()
        Me.PictureBox216 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.PictureBox122 = New System.Windows.Forms.PictureBox()
        Me.PictureBox208 = New System.Windows.Forms.PictureBox()
        Me.PictureBox209 = New System.Windows.Forms.PictureBox()
        Me.PictureBox210 = New System.Windows.Forms.PictureBox()
        Me.PictureBox211 = New System.Windows.Forms.PictureBox()
        Me.PictureBox212 = New System.Windows.Forms.PictureBox()
        Me.PictureBox213 = New System.Windows.Forms.PictureBox()
        Me.PictureBox214 = New System.Windows.Forms.PictureBox()
        Me.PictureBox115 = New System.Windows.Forms.PictureBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.PictureBox96 = New System.Windows.Forms.PictureBox()
        Me.PictureBox82 = New System.Windows.Forms.PictureBox()
        Me.PictureBox74 = New System.Windows.Forms.PictureBox()
        Me.PictureBox152 = New System.Windows.Forms.PictureBox()
        Me.PictureBox189 = New System.Windows.Forms.PictureBox()
        Me.PictureBox70 = New System.Windows.Forms.PictureBox()
        Me.PictureBox145 = New System.Windows.Forms.PictureBox()
        Me.PictureBox207 = New System.Windows.Forms.PictureBox()
        Me.PictureBox72 = New System.Windows.Forms.PictureBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.PictureBox106 = New System.Windows.Forms.PictureBox()
        Me.PictureBox102 = New System.Windows.Forms.PictureBox()
        Me.PictureBox100 = New System.Windows.Forms.PictureBox()
        Me.PictureBox77 = New System.Windows.Forms.PictureBox()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox205, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.PictureBox131, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox115, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.PictureBox106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox77, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Burn.ico")
        Me.ImageList1.Images.SetKeyName(1, "dd.ico")
        Me.ImageList1.Images.SetKeyName(2, "ee.ico")
        Me.ImageList1.Images.SetKeyName(3, "Eject.ico")
        Me.ImageList1.Images.SetKeyName(4, "Empty.ico")
        Me.ImageList1.Images.SetKeyName(5, "Finder.ico")
        Me.ImageList1.Images.SetKeyName(6, "Full.ico")
        Me.ImageList1.Images.SetKeyName(7, "iMovie.ico")
        Me.ImageList1.Images.SetKeyName(8, "Internet Explorer.ico")
        Me.ImageList1.Images.SetKeyName(9, "iPhoto.ico")
        Me.ImageList1.Images.SetKeyName(10, "iTunes.ico")
        Me.ImageList1.Images.SetKeyName(11, "OmniWeb.ico")
        Me.ImageList1.Images.SetKeyName(12, "Sherlock.ico")
        '
        'ImageList2
        '
        Me.ImageList2.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList2.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1023, 838)
        Me.SplitContainer1.SplitterDistance = 150
        Me.SplitContainer1.TabIndex = 9
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel1.Controls.Add(Me.sideBar1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(150, 838)
        Me.Panel1.TabIndex = 9
        '
        'sideBar1
        '
        Me.sideBar1.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        Me.sideBar1.AllowDrop = True
        Me.sideBar1.AllowExternalDrop = True
        Me.sideBar1.BorderStyle = DevComponents.DotNetBar.eBorderType.None
        Me.sideBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sideBar1.ExpandedPanel = Me.SideBarPanelItem3
        Me.sideBar1.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.sideBar1.Location = New System.Drawing.Point(0, 0)
        Me.sideBar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.sideBar1.Name = "sideBar1"
        Me.sideBar1.Panels.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.sideBarPanelItem2, Me.sideBarPanelItem1, Me.SideBarPanelItem3, Me.SideBarPanelItem4, Me.SideBarPanelItem5, Me.SideBarPanelItem6, Me.SideBarPanelItem7})
        Me.sideBar1.Size = New System.Drawing.Size(150, 838)
        Me.sideBar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.sideBar1.TabIndex = 26
        Me.sideBar1.TabStop = False
        Me.sideBar1.UseNativeDragDrop = True
        '
        'SideBarPanelItem3
        '
        Me.SideBarPanelItem3.FontBold = True
        Me.SideBarPanelItem3.Name = "SideBarPanelItem3"
        Me.SideBarPanelItem3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem2, Me.ButtonItem3})
        Me.SideBarPanelItem3.Text = "Booking And Contract"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem2.Enabled = False
        Me.ButtonItem2.Image = My.Resources.Resources.PowerBook
        Me.ButtonItem2.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem2.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "Booking"
        Me.ButtonItem2.Tooltip = "Booking"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem3.Enabled = False
        Me.ButtonItem3.Image = My.Resources.Resources.favicon__2_
        Me.ButtonItem3.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem3.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "Booking/Contract"
        '
        'sideBarPanelItem2
        '
        Me.sideBarPanelItem2.FontBold = True
        Me.sideBarPanelItem2.Name = "sideBarPanelItem2"
        Me.sideBarPanelItem2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.bDrafts, Me.bOutbox, Me.bSentItems, Me.bJournal, Me.bUpdate})
        Me.sideBarPanelItem2.Text = "Equipment"
        '
        'bDrafts
        '
        Me.bDrafts.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.bDrafts.Enabled = False
        Me.bDrafts.Image = My.Resources.Resources.OIP_C
        Me.bDrafts.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.bDrafts.ImageIndex = 6
        Me.bDrafts.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.bDrafts.Name = "bDrafts"
        Me.bDrafts.PopupSide = DevComponents.DotNetBar.ePopupSide.Left
        Me.bDrafts.Text = "Equipment"
        Me.bDrafts.Tooltip = "Equipment"
        '
        'bOutbox
        '
        Me.bOutbox.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.bOutbox.Enabled = False
        Me.bOutbox.Image = CType(resources.GetObject("bOutbox.Image"), System.Drawing.Image)
        Me.bOutbox.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.bOutbox.ImageIndex = 7
        Me.bOutbox.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.bOutbox.Name = "bOutbox"
        Me.bOutbox.PopupSide = DevComponents.DotNetBar.ePopupSide.Left
        Me.bOutbox.Text = "Schedule"
        Me.bOutbox.Tooltip = "Schedule"
        '
        'bSentItems
        '
        Me.bSentItems.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.bSentItems.Enabled = False
        Me.bSentItems.Image = CType(resources.GetObject("bSentItems.Image"), System.Drawing.Image)
        Me.bSentItems.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.bSentItems.ImageIndex = 8
        Me.bSentItems.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.bSentItems.Name = "bSentItems"
        Me.bSentItems.PopupSide = DevComponents.DotNetBar.ePopupSide.Left
        Me.bSentItems.Text = "Insurance"
        Me.bSentItems.Tooltip = "Insurance"
        Me.bSentItems.Visible = False
        '
        'bJournal
        '
        Me.bJournal.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.bJournal.Enabled = False
        Me.bJournal.Image = My.Resources.Resources.icons8_expenses_64
        Me.bJournal.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.bJournal.ImageIndex = 9
        Me.bJournal.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.bJournal.Name = "bJournal"
        Me.bJournal.PopupSide = DevComponents.DotNetBar.ePopupSide.Left
        Me.bJournal.Text = "Equipment maintenance records"
        Me.bJournal.Tooltip = "Equipment maintenance records"
        '
        'bUpdate
        '
        Me.bUpdate.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.bUpdate.Enabled = False
        Me.bUpdate.Image = My.Resources.Resources.favicon__1_
        Me.bUpdate.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.bUpdate.ImageIndex = 10
        Me.bUpdate.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.bUpdate.Name = "bUpdate"
        Me.bUpdate.PopupSide = DevComponents.DotNetBar.ePopupSide.Left
        Me.bUpdate.Text = "Status Settings"
        Me.bUpdate.Tooltip = "Status Settings"
        '
        'sideBarPanelItem1
        '
        Me.sideBarPanelItem1.FontBold = True
        Me.sideBarPanelItem1.ItemImageSize = DevComponents.DotNetBar.eBarImageSize.Medium
        Me.sideBarPanelItem1.Name = "sideBarPanelItem1"
        Me.sideBarPanelItem1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.bInbox})
        Me.sideBarPanelItem1.Text = "Customers"
        '
        'bInbox
        '
        Me.bInbox.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.bInbox.Enabled = False
        Me.bInbox.Image = My.Resources.Resources.eConference
        Me.bInbox.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.bInbox.ImageIndex = 0
        Me.bInbox.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.bInbox.Name = "bInbox"
        Me.bInbox.PopupSide = DevComponents.DotNetBar.ePopupSide.Left
        Me.bInbox.Text = "Customers"
        Me.bInbox.Tooltip = "Customers"
        '
        'SideBarPanelItem4
        '
        Me.SideBarPanelItem4.FontBold = True
        Me.SideBarPanelItem4.Name = "SideBarPanelItem4"
        Me.SideBarPanelItem4.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem4, Me.ButtonItem5, Me.ButtonItem6, Me.ButtonItem24, Me.ButtonItem7, Me.ButtonItem8, Me.ButtonItem9, Me.ButtonItem10, Me.ButtonItem11})
        Me.SideBarPanelItem4.Text = "Basic information"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem4.Enabled = False
        Me.ButtonItem4.Image = My.Resources.Resources.Newsstand
        Me.ButtonItem4.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem4.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "Company Details"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem5.Enabled = False
        Me.ButtonItem5.Image = My.Resources.Resources.eConference
        Me.ButtonItem5.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem5.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Text = "Employee"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem6.Enabled = False
        Me.ButtonItem6.Image = My.Resources.Resources.VehicleClass
        Me.ButtonItem6.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem6.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.Text = "Equipment type settings"
        '
        'ButtonItem24
        '
        Me.ButtonItem24.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem24.Enabled = False
        Me.ButtonItem24.Image = My.Resources.Resources.Insurancecompany
        Me.ButtonItem24.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem24.Name = "ButtonItem24"
        Me.ButtonItem24.Text = "Insurance company"
        Me.ButtonItem24.Visible = False
        '
        'ButtonItem7
        '
        Me.ButtonItem7.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem7.Enabled = False
        Me.ButtonItem7.Image = My.Resources.Resources.icons8_setting_64
        Me.ButtonItem7.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem7.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.Text = "Brand and Model setting"
        '
        'ButtonItem8
        '
        Me.ButtonItem8.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem8.Enabled = False
        Me.ButtonItem8.Image = My.Resources.Resources.icons8_option_64
        Me.ButtonItem8.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem8.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.Text = "General Options"
        '
        'ButtonItem9
        '
        Me.ButtonItem9.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem9.Enabled = False
        Me.ButtonItem9.Image = My.Resources.Resources.tax
        Me.ButtonItem9.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem9.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.Text = "Tax and Charges"
        '
        'ButtonItem10
        '
        Me.ButtonItem10.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem10.Enabled = False
        Me.ButtonItem10.Image = My.Resources.Resources.icons8_payment_64
        Me.ButtonItem10.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem10.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.Text = "Payment Options"
        '
        'ButtonItem11
        '
        Me.ButtonItem11.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem11.Enabled = False
        Me.ButtonItem11.Image = My.Resources.Resources.eConference
        Me.ButtonItem11.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem11.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.Text = "Forklift Truck Attachments"
        Me.ButtonItem11.Visible = False
        '
        'SideBarPanelItem5
        '
        Me.SideBarPanelItem5.FontBold = True
        Me.SideBarPanelItem5.Name = "SideBarPanelItem5"
        Me.SideBarPanelItem5.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem25, Me.ButtonItem23})
        Me.SideBarPanelItem5.Text = "Payments"
        '
        'ButtonItem25
        '
        Me.ButtonItem25.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem25.Enabled = False
        Me.ButtonItem25.Image = My.Resources.Resources.icons8_invoice_64
        Me.ButtonItem25.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem25.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem25.Name = "ButtonItem25"
        Me.ButtonItem25.Text = "Invoices"
        '
        'ButtonItem23
        '
        Me.ButtonItem23.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem23.Enabled = False
        Me.ButtonItem23.Image = My.Resources.Resources.blue_netpay
        Me.ButtonItem23.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem23.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem23.Name = "ButtonItem23"
        Me.ButtonItem23.Text = "Payments List"
        '
        'SideBarPanelItem6
        '
        Me.SideBarPanelItem6.FontBold = True
        Me.SideBarPanelItem6.Name = "SideBarPanelItem6"
        Me.SideBarPanelItem6.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem15, Me.ButtonItem16, Me.ButtonItem17, Me.ButtonItem18, Me.ButtonItem19, Me.ButtonItem20, Me.ButtonItem22, Me.ButtonItem21, Me.ButtonItem26})
        Me.SideBarPanelItem6.Text = "Reports"
        '
        'ButtonItem15
        '
        Me.ButtonItem15.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem15.Enabled = False
        Me.ButtonItem15.Image = My.Resources.Resources.reveh
        Me.ButtonItem15.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem15.Name = "ButtonItem15"
        Me.ButtonItem15.Text = "Equipment List"
        '
        'ButtonItem16
        '
        Me.ButtonItem16.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem16.Enabled = False
        Me.ButtonItem16.Image = My.Resources.Resources.recus
        Me.ButtonItem16.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem16.Name = "ButtonItem16"
        Me.ButtonItem16.Text = "Customer List"
        '
        'ButtonItem17
        '
        Me.ButtonItem17.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem17.Enabled = False
        Me.ButtonItem17.Image = My.Resources.Resources.vehexpen
        Me.ButtonItem17.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem17.Name = "ButtonItem17"
        Me.ButtonItem17.Text = "Equipment maintenance records Expenses"
        '
        'ButtonItem18
        '
        Me.ButtonItem18.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem18.Enabled = False
        Me.ButtonItem18.Image = My.Resources.Resources.rentbydate
        Me.ButtonItem18.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem18.Name = "ButtonItem18"
        Me.ButtonItem18.Text = "Rentals By Date"
        '
        'ButtonItem19
        '
        Me.ButtonItem19.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem19.Enabled = False
        Me.ButtonItem19.Image = My.Resources.Resources.rentbycar
        Me.ButtonItem19.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem19.Name = "ButtonItem19"
        Me.ButtonItem19.Text = "Rentals By Equipment"
        '
        'ButtonItem20
        '
        Me.ButtonItem20.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem20.Enabled = False
        Me.ButtonItem20.Image = My.Resources.Resources.rentbycus
        Me.ButtonItem20.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem20.Name = "ButtonItem20"
        Me.ButtonItem20.Text = "Rentals By Customer"
        '
        'ButtonItem22
        '
        Me.ButtonItem22.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem22.Enabled = False
        Me.ButtonItem22.Image = My.Resources.Resources.paymentbytypes
        Me.ButtonItem22.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem22.Name = "ButtonItem22"
        Me.ButtonItem22.Text = "Invoice By Date"
        '
        'ButtonItem21
        '
        Me.ButtonItem21.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem21.Enabled = False
        Me.ButtonItem21.Image = My.Resources.Resources.paymentbydate
        Me.ButtonItem21.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem21.Name = "ButtonItem21"
        Me.ButtonItem21.Text = "Payments By Type"
        '
        'ButtonItem26
        '
        Me.ButtonItem26.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem26.Enabled = False
        Me.ButtonItem26.Image = My.Resources.Resources.SmarryReport
        Me.ButtonItem26.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem26.Name = "ButtonItem26"
        Me.ButtonItem26.Text = "Summary Report"
        '
        'SideBarPanelItem7
        '
        Me.SideBarPanelItem7.FontBold = True
        Me.SideBarPanelItem7.Name = "SideBarPanelItem7"
        Me.SideBarPanelItem7.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem12, Me.ButtonItem13, Me.ButtonItem14})
        Me.SideBarPanelItem7.Text = "System Settings"
        '
        'ButtonItem12
        '
        Me.ButtonItem12.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem12.Enabled = False
        Me.ButtonItem12.Image = My.Resources.Resources.backup
        Me.ButtonItem12.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem12.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.Text = "Database backup and restore"
        '
        'ButtonItem13
        '
        Me.ButtonItem13.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem13.Enabled = False
        Me.ButtonItem13.Image = My.Resources.Resources.AuthorizationSettings
        Me.ButtonItem13.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem13.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.Text = "Authorization Settings"
        '
        'ButtonItem14
        '
        Me.ButtonItem14.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem14.Image = My.Resources.Resources.Password
        Me.ButtonItem14.ImageFixedSize = New System.Drawing.Size(48, 48)
        Me.ButtonItem14.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem14.Name = "ButtonItem14"
        Me.ButtonItem14.Text = "Password modification"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(869, 838)
        Me.TabControl1.TabIndex = 8
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Label2)
        Me.TabPage11.Controls.Add(Me.PictureBox3)
        Me.TabPage11.Controls.Add(Me.Label128)
        Me.TabPage11.Controls.Add(Me.Label93)
        Me.TabPage11.Controls.Add(Me.Label117)
        Me.TabPage11.Controls.Add(Me.Label123)
        Me.TabPage11.Controls.Add(Me.PictureBox202)
        Me.TabPage11.Controls.Add(Me.PictureBox196)
        Me.TabPage11.Controls.Add(Me.PictureBox198)
        Me.TabPage11.Controls.Add(Me.PictureBox200)
        Me.TabPage11.Controls.Add(Me.PictureBox201)
        Me.TabPage11.Controls.Add(Me.PictureBox203)
        Me.TabPage11.Controls.Add(Me.PictureBox205)
        Me.TabPage11.Location = New System.Drawing.Point(4, 24)
        Me.TabPage11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(861, 810)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "Equipment"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label2.Location = New System.Drawing.Point(32, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 15)
        Me.Label2.TabIndex = 142
        Me.Label2.Text = "Equipments Card"
        Me.Label2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Simple_Text
        Me.PictureBox3.Location = New System.Drawing.Point(61, 95)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 141
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label128.Location = New System.Drawing.Point(296, 181)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(90, 15)
        Me.Label128.TabIndex = 140
        Me.Label128.Text = "Status Settings"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label93.Location = New System.Drawing.Point(37, 255)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(187, 15)
        Me.Label93.TabIndex = 136
        Me.Label93.Text = "Equipment maintenance records"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label117.Location = New System.Drawing.Point(366, 351)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(62, 15)
        Me.Label117.TabIndex = 133
        Me.Label117.Text = "Insurance"
        Me.Label117.Visible = False
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label123.Location = New System.Drawing.Point(182, 181)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(67, 15)
        Me.Label123.TabIndex = 122
        Me.Label123.Text = "Equipment"
        '
        'PictureBox202
        '
        Me.PictureBox202.Enabled = False
        Me.PictureBox202.Image = My.Resources.Resources.favicon__1_
        Me.PictureBox202.Location = New System.Drawing.Point(327, 140)
        Me.PictureBox202.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox202.Name = "PictureBox202"
        Me.PictureBox202.Size = New System.Drawing.Size(35, 35)
        Me.PictureBox202.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox202.TabIndex = 139
        Me.PictureBox202.TabStop = False
        '
        'PictureBox196
        '
        Me.PictureBox196.Enabled = False
        Me.PictureBox196.Image = My.Resources.Resources.Insurancecompany
        Me.PictureBox196.Location = New System.Drawing.Point(374, 312)
        Me.PictureBox196.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox196.Name = "PictureBox196"
        Me.PictureBox196.Size = New System.Drawing.Size(35, 35)
        Me.PictureBox196.TabIndex = 132
        Me.PictureBox196.TabStop = False
        Me.PictureBox196.Visible = False
        '
        'PictureBox198
        '
        Me.PictureBox198.Image = My.Resources.Resources.ARW07RT
        Me.PictureBox198.Location = New System.Drawing.Point(261, 144)
        Me.PictureBox198.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox198.Name = "PictureBox198"
        Me.PictureBox198.Size = New System.Drawing.Size(19, 22)
        Me.PictureBox198.TabIndex = 129
        Me.PictureBox198.TabStop = False
        '
        'PictureBox200
        '
        Me.PictureBox200.Image = My.Resources.Resources.ARW09LT
        Me.PictureBox200.Location = New System.Drawing.Point(167, 215)
        Me.PictureBox200.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox200.Name = "PictureBox200"
        Me.PictureBox200.Size = New System.Drawing.Size(19, 22)
        Me.PictureBox200.TabIndex = 127
        Me.PictureBox200.TabStop = False
        '
        'PictureBox201
        '
        Me.PictureBox201.Enabled = False
        Me.PictureBox201.Image = My.Resources.Resources.icons8_expenses_64
        Me.PictureBox201.Location = New System.Drawing.Point(110, 215)
        Me.PictureBox201.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox201.Name = "PictureBox201"
        Me.PictureBox201.Size = New System.Drawing.Size(35, 35)
        Me.PictureBox201.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox201.TabIndex = 126
        Me.PictureBox201.TabStop = False
        '
        'PictureBox203
        '
        Me.PictureBox203.Image = My.Resources.Resources.ARW07DN
        Me.PictureBox203.Location = New System.Drawing.Point(390, 286)
        Me.PictureBox203.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox203.Name = "PictureBox203"
        Me.PictureBox203.Size = New System.Drawing.Size(19, 22)
        Me.PictureBox203.TabIndex = 125
        Me.PictureBox203.TabStop = False
        Me.PictureBox203.Visible = False
        '
        'PictureBox205
        '
        Me.PictureBox205.Enabled = False
        Me.PictureBox205.Image = My.Resources.Resources.OIP_C
        Me.PictureBox205.Location = New System.Drawing.Point(199, 140)
        Me.PictureBox205.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox205.Name = "PictureBox205"
        Me.PictureBox205.Size = New System.Drawing.Size(35, 35)
        Me.PictureBox205.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox205.TabIndex = 121
        Me.PictureBox205.TabStop = False
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label79)
        Me.TabPage8.Controls.Add(Me.PictureBox131)
        Me.TabPage8.Location = New System.Drawing.Point(4, 24)
        Me.TabPage8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(861, 810)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Customers"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label79.Location = New System.Drawing.Point(64, 85)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(69, 15)
        Me.Label79.TabIndex = 45
        Me.Label79.Text = "Customers"
        '
        'PictureBox131
        '
        Me.PictureBox131.Enabled = False
        Me.PictureBox131.Image = My.Resources.Resources.eWorlders
        Me.PictureBox131.Location = New System.Drawing.Point(80, 46)
        Me.PictureBox131.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox131.Name = "PictureBox131"
        Me.PictureBox131.Size = New System.Drawing.Size(35, 35)
        Me.PictureBox131.TabIndex = 44
        Me.PictureBox131.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.Label1)
        Me.TabPage4.Controls.Add(Me.PictureBox1)
        Me.TabPage4.Controls.Add(Me.PictureBox2)
        Me.TabPage4.Controls.Add(Me.PictureBox73)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(861, 810)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Booking&Contract"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label4.Location = New System.Drawing.Point(178, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 15)
        Me.Label4.TabIndex = 122
        Me.Label4.Text = "Booking/Contract"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label1.Location = New System.Drawing.Point(49, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 15)
        Me.Label1.TabIndex = 120
        Me.Label1.Text = "Booking"
        '
        'PictureBox1
        '
        Me.PictureBox1.Enabled = False
        Me.PictureBox1.Image = My.Resources.Resources.favicon__2_
        Me.PictureBox1.Location = New System.Drawing.Point(205, 38)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 121
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Enabled = False
        Me.PictureBox2.Image = My.Resources.Resources.PowerBook1
        Me.PictureBox2.Location = New System.Drawing.Point(53, 38)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 119
        Me.PictureBox2.TabStop = False
        '
        'PictureBox73
        '
        Me.PictureBox73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox73.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox73.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Size = New System.Drawing.Size(861, 810)
        Me.PictureBox73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox73.TabIndex = 38
        Me.PictureBox73.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.LightGray
        Me.TabPage3.Controls.Add(Me.Label133)
        Me.TabPage3.Controls.Add(Me.Label134)
        Me.TabPage3.Controls.Add(Me.PictureBox215)
        Me.TabPage3.Controls.Add(Me.PictureBox216)
        Me.TabPage3.Controls.Add(Me.PictureBox36)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(861, 810)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Payments"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.Color.Transparent
        Me.Label133.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label133.Location = New System.Drawing.Point(66, 85)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(52, 15)
        Me.Label133.TabIndex = 130
        Me.Label133.Text = "Invoices"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label134.Location = New System.Drawing.Point(205, 85)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(85, 15)
        Me.Label134.TabIndex = 128
        Me.Label134.Text = "Payments List"
        '
        'PictureBox215
        '
        Me.PictureBox215.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox215.Enabled = False
        Me.PictureBox215.Image = My.Resources.Resources.icons8_invoice_64
        Me.PictureBox215.Location = New System.Drawing.Point(69, 30)
        Me.PictureBox215.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox215.Name = "PictureBox215"
        Me.PictureBox215.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox215.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox215.TabIndex = 129
        Me.PictureBox215.TabStop = False
        '
        'PictureBox216
        '
        Me.PictureBox216.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox216.Enabled = False
        Me.PictureBox216.Image = My.Resources.Resources.blue_netpay
        Me.PictureBox216.Location = New System.Drawing.Point(225, 30)
        Me.PictureBox216.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox216.Name = "PictureBox216"
        Me.PictureBox216.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox216.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox216.TabIndex = 127
        Me.PictureBox216.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox36.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox36.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(861, 810)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox36.TabIndex = 62
        Me.PictureBox36.TabStop = False
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label31)
        Me.TabPage7.Controls.Add(Me.Label86)
        Me.TabPage7.Controls.Add(Me.Label125)
        Me.TabPage7.Controls.Add(Me.Label126)
        Me.TabPage7.Controls.Add(Me.Label127)
        Me.TabPage7.Controls.Add(Me.Label129)
        Me.TabPage7.Controls.Add(Me.Label130)
        Me.TabPage7.Controls.Add(Me.Label131)
        Me.TabPage7.Controls.Add(Me.Label132)
        Me.TabPage7.Controls.Add(Me.PictureBox44)
        Me.TabPage7.Controls.Add(Me.PictureBox122)
        Me.TabPage7.Controls.Add(Me.PictureBox208)
        Me.TabPage7.Controls.Add(Me.PictureBox209)
        Me.TabPage7.Controls.Add(Me.PictureBox210)
        Me.TabPage7.Controls.Add(Me.PictureBox211)
        Me.TabPage7.Controls.Add(Me.PictureBox212)
        Me.TabPage7.Controls.Add(Me.PictureBox213)
        Me.TabPage7.Controls.Add(Me.PictureBox214)
        Me.TabPage7.Controls.Add(Me.PictureBox115)
        Me.TabPage7.Location = New System.Drawing.Point(4, 24)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage7.Size = New System.Drawing.Size(861, 810)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Reports"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label31.Location = New System.Drawing.Point(301, 298)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(100, 15)
        Me.Label31.TabIndex = 149
        Me.Label31.Text = "Summary Report"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label86.Location = New System.Drawing.Point(330, 85)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(200, 15)
        Me.Label86.TabIndex = 148
        Me.Label86.Text = "Equipment maintenance Expenses"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label125.Location = New System.Drawing.Point(671, 317)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(113, 15)
        Me.Label125.TabIndex = 146
        Me.Label125.Text = "Payments By Types"
        Me.Label125.Visible = False
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label126.Location = New System.Drawing.Point(127, 298)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(90, 15)
        Me.Label126.TabIndex = 144
        Me.Label126.Text = "Invoice By Date"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label127.Location = New System.Drawing.Point(358, 190)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(124, 15)
        Me.Label127.TabIndex = 142
        Me.Label127.Text = "Rentals By Customer"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label129.Location = New System.Drawing.Point(199, 190)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(129, 15)
        Me.Label129.TabIndex = 140
        Me.Label129.Text = "Rentals By Equipment"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label130.Location = New System.Drawing.Point(61, 190)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(95, 15)
        Me.Label130.TabIndex = 138
        Me.Label130.Text = "Rentals By Date"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label131.Location = New System.Drawing.Point(60, 85)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(85, 15)
        Me.Label131.TabIndex = 136
        Me.Label131.Text = "Customer List"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label132.Location = New System.Drawing.Point(216, 85)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(90, 15)
        Me.Label132.TabIndex = 134
        Me.Label132.Text = "Equipment List"
        '
        'PictureBox44
        '
        Me.PictureBox44.Enabled = False
        Me.PictureBox44.Image = My.Resources.Resources.vehexpen
        Me.PictureBox44.Location = New System.Drawing.Point(401, 30)
        Me.PictureBox44.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox44.TabIndex = 147
        Me.PictureBox44.TabStop = False
        '
        'PictureBox122
        '
        Me.PictureBox122.Enabled = False
        Me.PictureBox122.Image = My.Resources.Resources.paymentbytypes
        Me.PictureBox122.Location = New System.Drawing.Point(157, 250)
        Me.PictureBox122.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox122.Name = "PictureBox122"
        Me.PictureBox122.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox122.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox122.TabIndex = 145
        Me.PictureBox122.TabStop = False
        '
        'PictureBox208
        '
        Me.PictureBox208.Enabled = False
        Me.PictureBox208.Image = My.Resources.Resources.paymentbydate
        Me.PictureBox208.Location = New System.Drawing.Point(704, 269)
        Me.PictureBox208.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox208.Name = "PictureBox208"
        Me.PictureBox208.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox208.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox208.TabIndex = 143
        Me.PictureBox208.TabStop = False
        Me.PictureBox208.Visible = False
        '
        'PictureBox209
        '
        Me.PictureBox209.Enabled = False
        Me.PictureBox209.Image = My.Resources.Resources.rentbycus
        Me.PictureBox209.Location = New System.Drawing.Point(401, 134)
        Me.PictureBox209.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox209.Name = "PictureBox209"
        Me.PictureBox209.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox209.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox209.TabIndex = 141
        Me.PictureBox209.TabStop = False
        '
        'PictureBox210
        '
        Me.PictureBox210.Enabled = False
        Me.PictureBox210.Image = My.Resources.Resources.rentbycar
        Me.PictureBox210.Location = New System.Drawing.Point(236, 134)
        Me.PictureBox210.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox210.Name = "PictureBox210"
        Me.PictureBox210.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox210.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox210.TabIndex = 139
        Me.PictureBox210.TabStop = False
        '
        'PictureBox211
        '
        Me.PictureBox211.Enabled = False
        Me.PictureBox211.Image = My.Resources.Resources.rentbydate
        Me.PictureBox211.Location = New System.Drawing.Point(90, 134)
        Me.PictureBox211.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox211.Name = "PictureBox211"
        Me.PictureBox211.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox211.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox211.TabIndex = 137
        Me.PictureBox211.TabStop = False
        '
        'PictureBox212
        '
        Me.PictureBox212.Enabled = False
        Me.PictureBox212.Image = My.Resources.Resources.recus
        Me.PictureBox212.Location = New System.Drawing.Point(90, 30)
        Me.PictureBox212.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox212.Name = "PictureBox212"
        Me.PictureBox212.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox212.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox212.TabIndex = 135
        Me.PictureBox212.TabStop = False
        '
        'PictureBox213
        '
        Me.PictureBox213.Enabled = False
        Me.PictureBox213.Image = My.Resources.Resources.reveh
        Me.PictureBox213.Location = New System.Drawing.Point(236, 30)
        Me.PictureBox213.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox213.Name = "PictureBox213"
        Me.PictureBox213.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox213.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox213.TabIndex = 133
        Me.PictureBox213.TabStop = False
        '
        'PictureBox214
        '
        Me.PictureBox214.Enabled = False
        Me.PictureBox214.Image = CType(resources.GetObject("PictureBox214.Image"), System.Drawing.Image)
        Me.PictureBox214.Location = New System.Drawing.Point(333, 250)
        Me.PictureBox214.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox214.Name = "PictureBox214"
        Me.PictureBox214.Size = New System.Drawing.Size(41, 44)
        Me.PictureBox214.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox214.TabIndex = 132
        Me.PictureBox214.TabStop = False
        '
        'PictureBox115
        '
        Me.PictureBox115.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox115.Location = New System.Drawing.Point(3, 2)
        Me.PictureBox115.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox115.Name = "PictureBox115"
        Me.PictureBox115.Size = New System.Drawing.Size(855, 806)
        Me.PictureBox115.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox115.TabIndex = 114
        Me.PictureBox115.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label47)
        Me.TabPage5.Controls.Add(Me.Label40)
        Me.TabPage5.Controls.Add(Me.Label36)
        Me.TabPage5.Controls.Add(Me.Label98)
        Me.TabPage5.Controls.Add(Me.Label114)
        Me.TabPage5.Controls.Add(Me.Label51)
        Me.TabPage5.Controls.Add(Me.Label91)
        Me.TabPage5.Controls.Add(Me.Label124)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.PictureBox96)
        Me.TabPage5.Controls.Add(Me.PictureBox82)
        Me.TabPage5.Controls.Add(Me.PictureBox74)
        Me.TabPage5.Controls.Add(Me.PictureBox152)
        Me.TabPage5.Controls.Add(Me.PictureBox189)
        Me.TabPage5.Controls.Add(Me.PictureBox70)
        Me.TabPage5.Controls.Add(Me.PictureBox145)
        Me.TabPage5.Controls.Add(Me.PictureBox207)
        Me.TabPage5.Controls.Add(Me.PictureBox72)
        Me.TabPage5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(861, 810)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Basic information"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label47.Location = New System.Drawing.Point(375, 242)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(108, 15)
        Me.Label47.TabIndex = 164
        Me.Label47.Text = "Payments Options"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label40.Location = New System.Drawing.Point(223, 242)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(100, 15)
        Me.Label40.TabIndex = 162
        Me.Label40.Text = "Tax and Charges"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label36.Location = New System.Drawing.Point(46, 242)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(97, 15)
        Me.Label36.TabIndex = 160
        Me.Label36.Text = "General Options"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label98.Location = New System.Drawing.Point(594, 88)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(115, 15)
        Me.Label98.TabIndex = 158
        Me.Label98.Text = "Insurance company"
        Me.Label98.Visible = False
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label114.Location = New System.Drawing.Point(37, 166)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(140, 15)
        Me.Label114.TabIndex = 155
        Me.Label114.Text = "Brand and Model setting"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label51.Location = New System.Drawing.Point(215, 166)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(142, 15)
        Me.Label51.TabIndex = 154
        Me.Label51.Text = "Equipment Type settings"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label91.Location = New System.Drawing.Point(590, 157)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(146, 15)
        Me.Label91.TabIndex = 152
        Me.Label91.Text = "Forklift Truck Attachments"
        Me.Label91.Visible = False
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label124.Location = New System.Drawing.Point(224, 89)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(102, 15)
        Me.Label124.TabIndex = 100
        Me.Label124.Text = "Company Details"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label35.Location = New System.Drawing.Point(72, 86)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(62, 15)
        Me.Label35.TabIndex = 72
        Me.Label35.Text = "Employee"
        '
        'PictureBox96
        '
        Me.PictureBox96.Enabled = False
        Me.PictureBox96.Image = My.Resources.Resources.icons8_payment_64
        Me.PictureBox96.Location = New System.Drawing.Point(405, 199)
        Me.PictureBox96.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox96.Name = "PictureBox96"
        Me.PictureBox96.Size = New System.Drawing.Size(41, 41)
        Me.PictureBox96.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox96.TabIndex = 163
        Me.PictureBox96.TabStop = False
        '
        'PictureBox82
        '
        Me.PictureBox82.Enabled = False
        Me.PictureBox82.Image = My.Resources.Resources.tax
        Me.PictureBox82.Location = New System.Drawing.Point(256, 199)
        Me.PictureBox82.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox82.Name = "PictureBox82"
        Me.PictureBox82.Size = New System.Drawing.Size(41, 41)
        Me.PictureBox82.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox82.TabIndex = 161
        Me.PictureBox82.TabStop = False
        '
        'PictureBox74
        '
        Me.PictureBox74.Enabled = False
        Me.PictureBox74.Image = My.Resources.Resources.icons8_option_64
        Me.PictureBox74.Location = New System.Drawing.Point(76, 199)
        Me.PictureBox74.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Size = New System.Drawing.Size(41, 41)
        Me.PictureBox74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox74.TabIndex = 159
        Me.PictureBox74.TabStop = False
        '
        'PictureBox152
        '
        Me.PictureBox152.Enabled = False
        Me.PictureBox152.Image = My.Resources.Resources.Insurancecompany
        Me.PictureBox152.Location = New System.Drawing.Point(630, 42)
        Me.PictureBox152.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox152.Name = "PictureBox152"
        Me.PictureBox152.Size = New System.Drawing.Size(41, 41)
        Me.PictureBox152.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox152.TabIndex = 157
        Me.PictureBox152.TabStop = False
        Me.PictureBox152.Visible = False
        '
        'PictureBox189
        '
        Me.PictureBox189.Enabled = False
        Me.PictureBox189.Image = My.Resources.Resources.icons8_setting_64
        Me.PictureBox189.Location = New System.Drawing.Point(82, 116)
        Me.PictureBox189.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox189.Name = "PictureBox189"
        Me.PictureBox189.Size = New System.Drawing.Size(41, 41)
        Me.PictureBox189.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox189.TabIndex = 156
        Me.PictureBox189.TabStop = False
        '
        'PictureBox70
        '
        Me.PictureBox70.Image = My.Resources.Resources.VehicleClass
        Me.PictureBox70.Location = New System.Drawing.Point(256, 116)
        Me.PictureBox70.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(41, 41)
        Me.PictureBox70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox70.TabIndex = 153
        Me.PictureBox70.TabStop = False
        '
        'PictureBox145
        '
        Me.PictureBox145.Image = My.Resources.Resources.Forklift_Attachment
        Me.PictureBox145.Location = New System.Drawing.Point(630, 116)
        Me.PictureBox145.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox145.Name = "PictureBox145"
        Me.PictureBox145.Size = New System.Drawing.Size(41, 41)
        Me.PictureBox145.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox145.TabIndex = 151
        Me.PictureBox145.TabStop = False
        Me.PictureBox145.Visible = False
        '
        'PictureBox207
        '
        Me.PictureBox207.Enabled = False
        Me.PictureBox207.Image = My.Resources.Resources.Newsstand
        Me.PictureBox207.Location = New System.Drawing.Point(256, 42)
        Me.PictureBox207.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox207.Name = "PictureBox207"
        Me.PictureBox207.Size = New System.Drawing.Size(41, 41)
        Me.PictureBox207.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox207.TabIndex = 99
        Me.PictureBox207.TabStop = False
        '
        'PictureBox72
        '
        Me.PictureBox72.Enabled = False
        Me.PictureBox72.Image = My.Resources.Resources.eConversation
        Me.PictureBox72.Location = New System.Drawing.Point(82, 42)
        Me.PictureBox72.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(41, 41)
        Me.PictureBox72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox72.TabIndex = 71
        Me.PictureBox72.TabStop = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label52)
        Me.TabPage6.Controls.Add(Me.Label50)
        Me.TabPage6.Controls.Add(Me.Label49)
        Me.TabPage6.Controls.Add(Me.PictureBox106)
        Me.TabPage6.Controls.Add(Me.PictureBox102)
        Me.TabPage6.Controls.Add(Me.PictureBox100)
        Me.TabPage6.Controls.Add(Me.PictureBox77)
        Me.TabPage6.Location = New System.Drawing.Point(4, 24)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(861, 810)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "System Settings"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label52.Location = New System.Drawing.Point(457, 101)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(133, 15)
        Me.Label52.TabIndex = 88
        Me.Label52.Text = "Password modification"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label50.Location = New System.Drawing.Point(270, 101)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(125, 15)
        Me.Label50.TabIndex = 85
        Me.Label50.Text = "Authorization Settings"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label49.Location = New System.Drawing.Point(24, 101)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(170, 15)
        Me.Label49.TabIndex = 82
        Me.Label49.Text = "Database backup and restore"
        '
        'PictureBox106
        '
        Me.PictureBox106.Image = My.Resources.Resources.Password
        Me.PictureBox106.Location = New System.Drawing.Point(508, 62)
        Me.PictureBox106.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox106.Name = "PictureBox106"
        Me.PictureBox106.Size = New System.Drawing.Size(35, 35)
        Me.PictureBox106.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox106.TabIndex = 87
        Me.PictureBox106.TabStop = False
        '
        'PictureBox102
        '
        Me.PictureBox102.Enabled = False
        Me.PictureBox102.Image = My.Resources.Resources.AuthorizationSettings
        Me.PictureBox102.Location = New System.Drawing.Point(326, 62)
        Me.PictureBox102.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox102.Name = "PictureBox102"
        Me.PictureBox102.Size = New System.Drawing.Size(35, 35)
        Me.PictureBox102.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox102.TabIndex = 84
        Me.PictureBox102.TabStop = False
        '
        'PictureBox100
        '
        Me.PictureBox100.Enabled = False
        Me.PictureBox100.Image = My.Resources.Resources.backup
        Me.PictureBox100.Location = New System.Drawing.Point(96, 62)
        Me.PictureBox100.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox100.Name = "PictureBox100"
        Me.PictureBox100.Size = New System.Drawing.Size(35, 35)
        Me.PictureBox100.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox100.TabIndex = 81
        Me.PictureBox100.TabStop = False
        '
        'PictureBox77
        '
        Me.PictureBox77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox77.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox77.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox77.Name = "PictureBox77"
        Me.PictureBox77.Size = New System.Drawing.Size(861, 810)
        Me.PictureBox77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox77.TabIndex = 89
        Me.PictureBox77.TabStop = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1023, 838)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Form2"
        Me.ShowIcon = False
        Me.Text = "Main interface"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox205, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.PictureBox131, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox115, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PictureBox96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.PictureBox106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox77, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
