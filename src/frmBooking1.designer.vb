Partial Class frmBooking1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label5 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label
        Dim CustomerNumberLabel As System.Windows.Forms.Label
        Dim Phone1Label As System.Windows.Forms.Label
        Dim LicenceLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim DPhoneLabel As System.Windows.Forms.Label
        Dim CustomerNameLabel As System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label54 As System.Windows.Forms.Label
        Dim Label53 As System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBooking1))
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CustomerNumberTextBox = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Phone1TextBox = New System.Windows.Forms.TextBox()
        Me.LicenceTextBox = New System.Windows.Forms.TextBox()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.DPhoneTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerNameTextBox = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.AxBarCodeWiz3 = New AxBARCODEWIZLib.AxBarCodeWiz()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Label5 = New System.Windows.Forms.Label()
        Label33 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label44 = New System.Windows.Forms.Label()
        CustomerNumberLabel = New System.Windows.Forms.Label()
        Phone1Label = New System.Windows.Forms.Label()
        LicenceLabel = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
        DPhoneLabel = New System.Windows.Forms.Label()
        CustomerNameLabel = New System.Windows.Forms.Label()
        Label43 = New System.Windows.Forms.Label()
        Label41 = New System.Windows.Forms.Label()
        Label54 = New System.Windows.Forms.Label()
        Label53 = New System.Windows.Forms.Label()
        Label47 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.AxBarCodeWiz3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(355, 134)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(50, 15)
        Label5.TabIndex = 465
        Label5.Text = "Deposit"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(1532, 151)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(48, 15)
        Label33.TabIndex = 462
        Label33.Text = "Monthly"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(1282, 151)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(46, 15)
        Label32.TabIndex = 460
        Label32.Text = "Weekly"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(1538, 121)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(42, 15)
        Label31.TabIndex = 458
        Label31.Text = "Hourly"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(1291, 121)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(37, 15)
        Label30.TabIndex = 456
        Label30.Text = "Daily "
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(1367, 211)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(53, 15)
        Label26.TabIndex = 269
        Label26.Text = "Deposit "
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.ForeColor = System.Drawing.Color.Red
        Label17.Location = New System.Drawing.Point(787, 175)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(73, 15)
        Label17.TabIndex = 449
        Label17.Text = "Amount rent"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.ForeColor = System.Drawing.SystemColors.Highlight
        Label12.Location = New System.Drawing.Point(565, 143)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(71, 15)
        Label12.TabIndex = 442
        Label12.Text = "Hourly Rate"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.ForeColor = System.Drawing.SystemColors.Highlight
        Label13.Location = New System.Drawing.Point(573, 110)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(63, 15)
        Label13.TabIndex = 440
        Label13.Text = "Daily Rate"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.ForeColor = System.Drawing.SystemColors.Highlight
        Label14.Location = New System.Drawing.Point(561, 76)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(75, 15)
        Label14.TabIndex = 438
        Label14.Text = "Weekly Rate"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.ForeColor = System.Drawing.SystemColors.Highlight
        Label15.Location = New System.Drawing.Point(572, 13)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(64, 15)
        Label15.TabIndex = 437
        Label15.Text = "Total Days"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.ForeColor = System.Drawing.SystemColors.Highlight
        Label16.Location = New System.Drawing.Point(559, 43)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(77, 15)
        Label16.TabIndex = 436
        Label16.Text = "Monthly Rate"
        Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(363, 13)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(44, 15)
        Label9.TabIndex = 432
        Label9.Text = "Return"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(117, 14)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(48, 15)
        Label10.TabIndex = 431
        Label10.Text = "Pick-up"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.ForeColor = System.Drawing.Color.Red
        Label4.Location = New System.Drawing.Point(48, 133)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(57, 15)
        Label4.TabIndex = 451
        Label4.Text = "Total rent"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(332, 65)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(97, 15)
        Label6.TabIndex = 278
        Label6.Text = "Deposit  Amount"
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.ForeColor = System.Drawing.Color.Red
        Label44.Location = New System.Drawing.Point(20, 169)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(85, 15)
        Label44.TabIndex = 249
        Label44.Text = "Discount Total"
        '
        'CustomerNumberLabel
        '
        CustomerNumberLabel.AutoSize = True
        CustomerNumberLabel.Location = New System.Drawing.Point(11, 31)
        CustomerNumberLabel.Name = "CustomerNumberLabel"
        CustomerNumberLabel.Size = New System.Drawing.Size(110, 15)
        CustomerNumberLabel.TabIndex = 240
        CustomerNumberLabel.Text = "Customer Number"
        '
        'Phone1Label
        '
        Phone1Label.AutoSize = True
        Phone1Label.Location = New System.Drawing.Point(31, 100)
        Phone1Label.Name = "Phone1Label"
        Phone1Label.Size = New System.Drawing.Size(91, 15)
        Phone1Label.TabIndex = 219
        Phone1Label.Text = "Phone Number"
        '
        'LicenceLabel
        '
        LicenceLabel.AutoSize = True
        LicenceLabel.Location = New System.Drawing.Point(25, 63)
        LicenceLabel.Name = "LicenceLabel"
        LicenceLabel.Size = New System.Drawing.Size(97, 15)
        LicenceLabel.TabIndex = 217
        LicenceLabel.Text = "Company Name"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(69, 133)
        AddressLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(53, 15)
        AddressLabel.TabIndex = 215
        AddressLabel.Text = "Address"
        '
        'DPhoneLabel
        '
        DPhoneLabel.AutoSize = True
        DPhoneLabel.Location = New System.Drawing.Point(403, 99)
        DPhoneLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        DPhoneLabel.Name = "DPhoneLabel"
        DPhoneLabel.Size = New System.Drawing.Size(39, 15)
        DPhoneLabel.TabIndex = 214
        DPhoneLabel.Text = "Email"
        '
        'CustomerNameLabel
        '
        CustomerNameLabel.AutoSize = True
        CustomerNameLabel.Location = New System.Drawing.Point(344, 63)
        CustomerNameLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        CustomerNameLabel.Name = "CustomerNameLabel"
        CustomerNameLabel.Size = New System.Drawing.Size(99, 15)
        CustomerNameLabel.TabIndex = 212
        CustomerNameLabel.Text = "Customer Name"
        CustomerNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.ForeColor = System.Drawing.Color.Red
        Label43.Location = New System.Drawing.Point(278, 168)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(54, 15)
        Label43.TabIndex = 246
        Label43.Text = "Tax Total"
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.ForeColor = System.Drawing.Color.Red
        Label41.Location = New System.Drawing.Point(443, 133)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(84, 15)
        Label41.TabIndex = 243
        Label41.Text = "Charges Total"
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.ForeColor = System.Drawing.Color.Red
        Label54.Location = New System.Drawing.Point(456, 200)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(78, 15)
        Label54.TabIndex = 233
        Label54.Text = "Balance Due"
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.ForeColor = System.Drawing.Color.Red
        Label53.Location = New System.Drawing.Point(255, 203)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(77, 15)
        Label53.TabIndex = 231
        Label53.Text = "Amount Paid"
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.ForeColor = System.Drawing.Color.Red
        Label47.Location = New System.Drawing.Point(457, 167)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(74, 15)
        Label47.TabIndex = 228
        Label47.Text = "Invoice Total"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(10, 238)
        Label34.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(40, 15)
        Label34.TabIndex = 457
        Label34.Text = "Notes"
        '
        'TextBox12
        '
        Me.TextBox12.Enabled = False
        Me.TextBox12.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox12.Location = New System.Drawing.Point(879, 9)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(89, 21)
        Me.TextBox12.TabIndex = 444
        Me.TextBox12.Text = "0.00"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(1086, 68)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(60, 21)
        Me.TextBox27.TabIndex = 453
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.ForeColor = System.Drawing.Color.Red
        Me.TextBox5.Location = New System.Drawing.Point(124, 129)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(89, 21)
        Me.TextBox5.TabIndex = 452
        Me.TextBox5.Text = "0.00"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(449, 62)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(174, 21)
        Me.TextBox3.TabIndex = 277
        Me.TextBox3.Text = "0"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(434, 261)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(98, 31)
        Me.Button10.TabIndex = 276
        Me.Button10.Text = "Print"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(328, 261)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(98, 31)
        Me.Button9.TabIndex = 275
        Me.Button9.Text = "Pay"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(540, 261)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(98, 31)
        Me.Button4.TabIndex = 274
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(50, 6)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Microsoft YaHei UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(50, 6)
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(221, 261)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(98, 31)
        Me.Button6.TabIndex = 273
        Me.Button6.Text = "Save"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(50, 6)
        '
        'TextBox22
        '
        Me.TextBox22.Enabled = False
        Me.TextBox22.Location = New System.Drawing.Point(1609, 148)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(91, 21)
        Me.TextBox22.TabIndex = 461
        '
        'TextBox21
        '
        Me.TextBox21.Enabled = False
        Me.TextBox21.Location = New System.Drawing.Point(1350, 148)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(100, 21)
        Me.TextBox21.TabIndex = 459
        '
        'TextBox20
        '
        Me.TextBox20.Enabled = False
        Me.TextBox20.Location = New System.Drawing.Point(1609, 118)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(91, 21)
        Me.TextBox20.TabIndex = 457
        '
        'TextBox16
        '
        Me.TextBox16.Enabled = False
        Me.TextBox16.Location = New System.Drawing.Point(1484, 208)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(174, 21)
        Me.TextBox16.TabIndex = 267
        '
        'TextBox19
        '
        Me.TextBox19.Enabled = False
        Me.TextBox19.Location = New System.Drawing.Point(1350, 117)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(100, 21)
        Me.TextBox19.TabIndex = 455
        '
        'TextBox26
        '
        Me.TextBox26.Enabled = False
        Me.TextBox26.ForeColor = System.Drawing.Color.Red
        Me.TextBox26.Location = New System.Drawing.Point(878, 172)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(89, 21)
        Me.TextBox26.TabIndex = 450
        Me.TextBox26.Text = "0.00"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox9
        '
        Me.TextBox9.Enabled = False
        Me.TextBox9.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox9.Location = New System.Drawing.Point(879, 71)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(89, 21)
        Me.TextBox9.TabIndex = 448
        Me.TextBox9.Text = "0.00"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox10
        '
        Me.TextBox10.Enabled = False
        Me.TextBox10.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox10.Location = New System.Drawing.Point(879, 139)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(89, 21)
        Me.TextBox10.TabIndex = 447
        Me.TextBox10.Text = "0.00"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox11
        '
        Me.TextBox11.Enabled = False
        Me.TextBox11.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox11.Location = New System.Drawing.Point(879, 106)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(89, 21)
        Me.TextBox11.TabIndex = 446
        Me.TextBox11.Text = "0.00"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox13
        '
        Me.TextBox13.Enabled = False
        Me.TextBox13.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox13.Location = New System.Drawing.Point(879, 40)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(89, 21)
        Me.TextBox13.TabIndex = 445
        Me.TextBox13.Text = "0.00"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(12, 261)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(98, 31)
        Me.Button8.TabIndex = 272
        Me.Button8.Text = "Calculation"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TabControl1)
        Me.GroupBox3.Controls.Add(Me.ToolStrip1)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 237)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1234, 306)
        Me.GroupBox3.TabIndex = 103
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Equipments List"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(3, 65)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1228, 238)
        Me.TabControl1.TabIndex = 13
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.TextBox33)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Controls.Add(Me.TextBox27)
        Me.TabPage1.Controls.Add(Me.TextBox6)
        Me.TabPage1.Controls.Add(Label5)
        Me.TabPage1.Controls.Add(Me.BindingNavigator1)
        Me.TabPage1.Controls.Add(Label33)
        Me.TabPage1.Controls.Add(Me.TextBox22)
        Me.TabPage1.Controls.Add(Label32)
        Me.TabPage1.Controls.Add(Me.TextBox21)
        Me.TabPage1.Controls.Add(Label31)
        Me.TabPage1.Controls.Add(Me.TextBox20)
        Me.TabPage1.Controls.Add(Me.TextBox16)
        Me.TabPage1.Controls.Add(Label30)
        Me.TabPage1.Controls.Add(Me.TextBox19)
        Me.TabPage1.Controls.Add(Label26)
        Me.TabPage1.Controls.Add(Me.TextBox26)
        Me.TabPage1.Controls.Add(Label17)
        Me.TabPage1.Controls.Add(Me.TextBox9)
        Me.TabPage1.Controls.Add(Me.TextBox10)
        Me.TabPage1.Controls.Add(Me.TextBox11)
        Me.TabPage1.Controls.Add(Me.TextBox12)
        Me.TabPage1.Controls.Add(Me.TextBox13)
        Me.TabPage1.Controls.Add(Me.TextBox8)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Label12)
        Me.TabPage1.Controls.Add(Me.TextBox14)
        Me.TabPage1.Controls.Add(Label13)
        Me.TabPage1.Controls.Add(Me.TextBox15)
        Me.TabPage1.Controls.Add(Label14)
        Me.TabPage1.Controls.Add(Label15)
        Me.TabPage1.Controls.Add(Me.TextBox23)
        Me.TabPage1.Controls.Add(Label16)
        Me.TabPage1.Controls.Add(Me.TextBox24)
        Me.TabPage1.Controls.Add(Me.DateTimePicker1)
        Me.TabPage1.Controls.Add(Me.DateTimePicker2)
        Me.TabPage1.Controls.Add(Label9)
        Me.TabPage1.Controls.Add(Me.DateTimePicker3)
        Me.TabPage1.Controls.Add(Label10)
        Me.TabPage1.Controls.Add(Me.DateTimePicker4)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.TextBox54)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.TextBox55)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.TextBox56)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.TextBox59)
        Me.TabPage1.Controls.Add(Me.TextBox50)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1220, 210)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Details"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(997, 10)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(218, 147)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 414
        Me.PictureBox2.TabStop = False
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(1006, 120)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(140, 21)
        Me.TextBox33.TabIndex = 467
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(1033, 73)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(32, 21)
        Me.TextBox4.TabIndex = 466
        '
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(414, 131)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(120, 21)
        Me.TextBox6.TabIndex = 464
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Left
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator1.Location = New System.Drawing.Point(3, 3)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(53, 204)
        Me.BindingNavigator1.TabIndex = 463
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(50, 17)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'TextBox8
        '
        Me.TextBox8.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox8.Location = New System.Drawing.Point(646, 73)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(217, 21)
        Me.TextBox8.TabIndex = 443
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(672, 76)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 15)
        Me.Label11.TabIndex = 433
        Me.Label11.Text = "0.00"
        '
        'TextBox14
        '
        Me.TextBox14.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox14.Location = New System.Drawing.Point(646, 139)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(217, 21)
        Me.TextBox14.TabIndex = 441
        '
        'TextBox15
        '
        Me.TextBox15.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox15.Location = New System.Drawing.Point(646, 106)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(217, 21)
        Me.TextBox15.TabIndex = 439
        '
        'TextBox23
        '
        Me.TextBox23.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox23.Location = New System.Drawing.Point(646, 9)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(217, 21)
        Me.TextBox23.TabIndex = 434
        '
        'TextBox24
        '
        Me.TextBox24.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox24.Location = New System.Drawing.Point(646, 40)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(217, 21)
        Me.TextBox24.TabIndex = 435
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker1.Location = New System.Drawing.Point(414, 41)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(118, 21)
        Me.DateTimePicker1.TabIndex = 430
        Me.DateTimePicker1.Value = New Date(2022, 7, 11, 22, 7, 0, 0)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Enabled = False
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker2.Location = New System.Drawing.Point(186, 41)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(130, 21)
        Me.DateTimePicker2.TabIndex = 428
        Me.DateTimePicker2.Value = New Date(2022, 7, 11, 22, 7, 0, 0)
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Enabled = False
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker3.Location = New System.Drawing.Point(413, 10)
        Me.DateTimePicker3.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(119, 21)
        Me.DateTimePicker3.TabIndex = 429
        Me.DateTimePicker3.Value = New Date(2022, 7, 11, 0, 0, 0, 0)
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Enabled = False
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker4.Location = New System.Drawing.Point(186, 10)
        Me.DateTimePicker4.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(130, 21)
        Me.DateTimePicker4.TabIndex = 427
        Me.DateTimePicker4.Value = New Date(2022, 7, 11, 0, 0, 0, 0)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(321, 105)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(84, 15)
        Me.Label19.TabIndex = 423
        Me.Label19.Text = "SerialNumber"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(365, 74)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 15)
        Me.Label20.TabIndex = 421
        Me.Label20.Text = "Model"
        '
        'TextBox54
        '
        Me.TextBox54.Enabled = False
        Me.TextBox54.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox54.Location = New System.Drawing.Point(186, 70)
        Me.TextBox54.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(130, 21)
        Me.TextBox54.TabIndex = 420
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(140, 73)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 15)
        Me.Label23.TabIndex = 419
        Me.Label23.Text = "Brand"
        '
        'TextBox55
        '
        Me.TextBox55.Enabled = False
        Me.TextBox55.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox55.Location = New System.Drawing.Point(187, 131)
        Me.TextBox55.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(130, 21)
        Me.TextBox55.TabIndex = 418
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(63, 134)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(118, 15)
        Me.Label24.TabIndex = 417
        Me.Label24.Text = "Date of manufacture"
        '
        'TextBox56
        '
        Me.TextBox56.Enabled = False
        Me.TextBox56.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox56.Location = New System.Drawing.Point(187, 101)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(130, 21)
        Me.TextBox56.TabIndex = 416
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(86, 104)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(95, 15)
        Me.Label29.TabIndex = 415
        Me.Label29.Text = "Equipment Type"
        '
        'TextBox59
        '
        Me.TextBox59.Enabled = False
        Me.TextBox59.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox59.Location = New System.Drawing.Point(412, 101)
        Me.TextBox59.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(122, 21)
        Me.TextBox59.TabIndex = 424
        '
        'TextBox50
        '
        Me.TextBox50.Enabled = False
        Me.TextBox50.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox50.Location = New System.Drawing.Point(412, 70)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(122, 21)
        Me.TextBox50.TabIndex = 422
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridView2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1220, 210)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "List"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowTemplate.Height = 23
        Me.DataGridView2.Size = New System.Drawing.Size(1214, 204)
        Me.DataGridView2.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton8, Me.ToolStripSeparator1})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 17)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1228, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 12
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.icons8_add_100
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(38, 45)
        Me.ToolStripButton1.Text = "New"
        Me.ToolStripButton1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(49, 45)
        Me.ToolStripButton8.Text = "Delete"
        Me.ToolStripButton8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 48)
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(175, 112)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(78, 21)
        Me.TextBox18.TabIndex = 466
        Me.TextBox18.Text = "0"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(449, 94)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(174, 21)
        Me.TextBox17.TabIndex = 266
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(349, 95)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 15)
        Me.Label28.TabIndex = 271
        Me.Label28.Text = "Credit Card #"
        '
        'ComboBox4
        '
        Me.ComboBox4.DisplayMember = "RepairShopName"
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Visa", "MasterCard", "American Express", "Discover Card"})
        Me.ComboBox4.Location = New System.Drawing.Point(124, 94)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(189, 23)
        Me.ComboBox4.TabIndex = 265
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(7, 98)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(98, 15)
        Me.Label27.TabIndex = 270
        Me.Label27.Text = "Credit Card Type"
        '
        'ComboBox3
        '
        Me.ComboBox3.DisplayMember = "RepairShopName"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(124, 60)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(189, 23)
        Me.ComboBox3.TabIndex = 264
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(9, 65)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 15)
        Me.Label25.TabIndex = 268
        Me.Label25.Text = "Deposit  Method"
        '
        'TextBox39
        '
        Me.TextBox39.ForeColor = System.Drawing.Color.Red
        Me.TextBox39.Location = New System.Drawing.Point(175, 751)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(103, 21)
        Me.TextBox39.TabIndex = 234
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox38
        '
        Me.TextBox38.ForeColor = System.Drawing.Color.Red
        Me.TextBox38.Location = New System.Drawing.Point(441, 695)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(103, 21)
        Me.TextBox38.TabIndex = 232
        '
        'TextBox57
        '
        Me.TextBox57.ForeColor = System.Drawing.Color.Red
        Me.TextBox57.Location = New System.Drawing.Point(457, 744)
        Me.TextBox57.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(103, 21)
        Me.TextBox57.TabIndex = 263
        '
        'TextBox58
        '
        Me.TextBox58.ForeColor = System.Drawing.Color.Red
        Me.TextBox58.Location = New System.Drawing.Point(341, 130)
        Me.TextBox58.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(88, 21)
        Me.TextBox58.TabIndex = 262
        Me.TextBox58.Text = "0.00"
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.SystemColors.Control
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.ForeColor = System.Drawing.Color.Red
        Me.Label56.Location = New System.Drawing.Point(236, 134)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(95, 15)
        Me.Label56.TabIndex = 261
        Me.Label56.Text = "Others Charges"
        '
        'TextBox48
        '
        Me.TextBox48.Enabled = False
        Me.TextBox48.ForeColor = System.Drawing.Color.Red
        Me.TextBox48.Location = New System.Drawing.Point(124, 164)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(89, 21)
        Me.TextBox48.TabIndex = 251
        Me.TextBox48.Text = "0.00"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox49
        '
        Me.TextBox49.ForeColor = System.Drawing.Color.Red
        Me.TextBox49.Location = New System.Drawing.Point(513, 606)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(103, 21)
        Me.TextBox49.TabIndex = 250
        '
        'TextBox30
        '
        Me.TextBox30.Enabled = False
        Me.TextBox30.ForeColor = System.Drawing.Color.Red
        Me.TextBox30.Location = New System.Drawing.Point(340, 163)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(89, 21)
        Me.TextBox30.TabIndex = 248
        Me.TextBox30.Text = "0.00"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.ForeColor = System.Drawing.Color.Red
        Me.TextBox2.Location = New System.Drawing.Point(142, 22)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(159, 21)
        Me.TextBox2.TabIndex = 100
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(217, 30)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(52, 15)
        Me.Label64.TabIndex = 101
        Me.Label64.Text = "Label64"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(CustomerNumberLabel)
        Me.GroupBox2.Controls.Add(Me.CustomerNumberTextBox)
        Me.GroupBox2.Controls.Add(Me.Button11)
        Me.GroupBox2.Controls.Add(Phone1Label)
        Me.GroupBox2.Controls.Add(Me.Phone1TextBox)
        Me.GroupBox2.Controls.Add(LicenceLabel)
        Me.GroupBox2.Controls.Add(Me.LicenceTextBox)
        Me.GroupBox2.Controls.Add(AddressLabel)
        Me.GroupBox2.Controls.Add(Me.AddressTextBox)
        Me.GroupBox2.Controls.Add(DPhoneLabel)
        Me.GroupBox2.Controls.Add(Me.DPhoneTextBox)
        Me.GroupBox2.Controls.Add(CustomerNameLabel)
        Me.GroupBox2.Controls.Add(Me.CustomerNameTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 74)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(1234, 158)
        Me.GroupBox2.TabIndex = 92
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Customer Details"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.avatar
        Me.PictureBox1.Location = New System.Drawing.Point(683, 20)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(116, 124)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 244
        Me.PictureBox1.TabStop = False
        '
        'CustomerNumberTextBox
        '
        Me.CustomerNumberTextBox.Enabled = False
        Me.CustomerNumberTextBox.Location = New System.Drawing.Point(130, 27)
        Me.CustomerNumberTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CustomerNumberTextBox.Name = "CustomerNumberTextBox"
        Me.CustomerNumberTextBox.Size = New System.Drawing.Size(203, 21)
        Me.CustomerNumberTextBox.TabIndex = 239
        '
        'Button11
        '
        Me.Button11.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Button11.Location = New System.Drawing.Point(347, 21)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(202, 29)
        Me.Button11.TabIndex = 238
        Me.Button11.Text = "Search Or Add New Customers"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Phone1TextBox
        '
        Me.Phone1TextBox.Location = New System.Drawing.Point(130, 97)
        Me.Phone1TextBox.Name = "Phone1TextBox"
        Me.Phone1TextBox.Size = New System.Drawing.Size(203, 21)
        Me.Phone1TextBox.TabIndex = 220
        '
        'LicenceTextBox
        '
        Me.LicenceTextBox.Location = New System.Drawing.Point(130, 61)
        Me.LicenceTextBox.Name = "LicenceTextBox"
        Me.LicenceTextBox.Size = New System.Drawing.Size(203, 21)
        Me.LicenceTextBox.TabIndex = 218
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Enabled = False
        Me.AddressTextBox.Location = New System.Drawing.Point(130, 130)
        Me.AddressTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(511, 21)
        Me.AddressTextBox.TabIndex = 208
        '
        'DPhoneTextBox
        '
        Me.DPhoneTextBox.Enabled = False
        Me.DPhoneTextBox.Location = New System.Drawing.Point(447, 96)
        Me.DPhoneTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.DPhoneTextBox.Name = "DPhoneTextBox"
        Me.DPhoneTextBox.Size = New System.Drawing.Size(194, 21)
        Me.DPhoneTextBox.TabIndex = 211
        '
        'CustomerNameTextBox
        '
        Me.CustomerNameTextBox.Enabled = False
        Me.CustomerNameTextBox.Location = New System.Drawing.Point(448, 61)
        Me.CustomerNameTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.CustomerNameTextBox.Name = "CustomerNameTextBox"
        Me.CustomerNameTextBox.Size = New System.Drawing.Size(194, 21)
        Me.CustomerNameTextBox.TabIndex = 206
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(35, 51)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(21, 15)
        Me.Label21.TabIndex = 249
        Me.Label21.Text = "no"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(95, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(14, 15)
        Me.Label18.TabIndex = 248
        Me.Label18.Text = "0"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(129, 85)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(59, 21)
        Me.TextBox7.TabIndex = 247
        Me.TextBox7.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(95, 51)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 15)
        Me.Label8.TabIndex = 246
        Me.Label8.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(35, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 15)
        Me.Label7.TabIndex = 245
        Me.Label7.Text = "no"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(268, 311)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(170, 44)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Change Vehicle"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox32)
        Me.GroupBox6.Controls.Add(Label34)
        Me.GroupBox6.Controls.Add(Me.ComboBox1)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.ComboBox2)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.TextBox5)
        Me.GroupBox6.Controls.Add(Label4)
        Me.GroupBox6.Controls.Add(Me.TextBox3)
        Me.GroupBox6.Controls.Add(Label6)
        Me.GroupBox6.Controls.Add(Me.Button10)
        Me.GroupBox6.Controls.Add(Me.Button9)
        Me.GroupBox6.Controls.Add(Me.Button4)
        Me.GroupBox6.Controls.Add(Me.Button6)
        Me.GroupBox6.Controls.Add(Me.Button8)
        Me.GroupBox6.Controls.Add(Me.TextBox17)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.ComboBox4)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.ComboBox3)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.TextBox39)
        Me.GroupBox6.Controls.Add(Me.TextBox38)
        Me.GroupBox6.Controls.Add(Me.TextBox57)
        Me.GroupBox6.Controls.Add(Me.TextBox58)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.TextBox48)
        Me.GroupBox6.Controls.Add(Me.TextBox49)
        Me.GroupBox6.Controls.Add(Label44)
        Me.GroupBox6.Controls.Add(Me.TextBox30)
        Me.GroupBox6.Controls.Add(Me.TextBox31)
        Me.GroupBox6.Controls.Add(Label43)
        Me.GroupBox6.Controls.Add(Me.TextBox28)
        Me.GroupBox6.Controls.Add(Me.TextBox29)
        Me.GroupBox6.Controls.Add(Label41)
        Me.GroupBox6.Controls.Add(Me.TextBox40)
        Me.GroupBox6.Controls.Add(Me.TextBox41)
        Me.GroupBox6.Controls.Add(Me.TextBox42)
        Me.GroupBox6.Controls.Add(Label54)
        Me.GroupBox6.Controls.Add(Label53)
        Me.GroupBox6.Controls.Add(Me.TextBox37)
        Me.GroupBox6.Controls.Add(Label47)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 552)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.GroupBox6.Size = New System.Drawing.Size(645, 299)
        Me.GroupBox6.TabIndex = 90
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Rate Calculations"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(68, 234)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(558, 21)
        Me.TextBox32.TabIndex = 458
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(449, 30)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(174, 23)
        Me.ComboBox1.TabIndex = 456
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(335, 33)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(94, 15)
        Me.Label22.TabIndex = 455
        Me.Label22.Text = "Return Location"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(124, 28)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(189, 23)
        Me.ComboBox2.TabIndex = 454
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 15)
        Me.Label1.TabIndex = 453
        Me.Label1.Text = "Pick-up Location"
        '
        'TextBox31
        '
        Me.TextBox31.ForeColor = System.Drawing.Color.Red
        Me.TextBox31.Location = New System.Drawing.Point(497, 681)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(103, 21)
        Me.TextBox31.TabIndex = 247
        '
        'TextBox28
        '
        Me.TextBox28.Enabled = False
        Me.TextBox28.ForeColor = System.Drawing.Color.Red
        Me.TextBox28.Location = New System.Drawing.Point(536, 130)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(89, 21)
        Me.TextBox28.TabIndex = 245
        Me.TextBox28.Text = "0.00"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox29
        '
        Me.TextBox29.ForeColor = System.Drawing.Color.Red
        Me.TextBox29.Location = New System.Drawing.Point(594, 735)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(103, 21)
        Me.TextBox29.TabIndex = 244
        '
        'TextBox40
        '
        Me.TextBox40.Enabled = False
        Me.TextBox40.ForeColor = System.Drawing.Color.Red
        Me.TextBox40.Location = New System.Drawing.Point(537, 197)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(89, 21)
        Me.TextBox40.TabIndex = 242
        Me.TextBox40.Text = "0.00"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox41
        '
        Me.TextBox41.Enabled = False
        Me.TextBox41.ForeColor = System.Drawing.Color.Green
        Me.TextBox41.Location = New System.Drawing.Point(341, 199)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(89, 21)
        Me.TextBox41.TabIndex = 241
        Me.TextBox41.Text = "0.00"
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox42
        '
        Me.TextBox42.Enabled = False
        Me.TextBox42.ForeColor = System.Drawing.Color.Red
        Me.TextBox42.Location = New System.Drawing.Point(537, 164)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(89, 21)
        Me.TextBox42.TabIndex = 240
        Me.TextBox42.Text = "0.00"
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox37
        '
        Me.TextBox37.ForeColor = System.Drawing.Color.Red
        Me.TextBox37.Location = New System.Drawing.Point(556, 658)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(103, 21)
        Me.TextBox37.TabIndex = 230
        '
        'AxBarCodeWiz3
        '
        Me.AxBarCodeWiz3.Location = New System.Drawing.Point(350, 14)
        Me.AxBarCodeWiz3.Name = "AxBarCodeWiz3"
        Me.AxBarCodeWiz3.OcxState = CType(resources.GetObject("AxBarCodeWiz3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBarCodeWiz3.Size = New System.Drawing.Size(146, 55)
        Me.AxBarCodeWiz3.TabIndex = 102
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(245, 23)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(24, 21)
        Me.TextBox1.TabIndex = 99
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(55, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 15)
        Me.Label3.TabIndex = 98
        Me.Label3.Text = "Contract #"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(367, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 15)
        Me.Label2.TabIndex = 97
        Me.Label2.Text = "Reservation #"
        Me.Label2.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.DataGridView1)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.TextBox25)
        Me.GroupBox5.Controls.Add(Me.TextBox18)
        Me.GroupBox5.Controls.Add(Me.TextBox7)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Location = New System.Drawing.Point(663, 552)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.GroupBox5.Size = New System.Drawing.Size(583, 299)
        Me.GroupBox5.TabIndex = 91
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Charges and Tax"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(6, 23)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(570, 267)
        Me.DataGridView1.TabIndex = 470
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(98, 112)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(65, 21)
        Me.TextBox25.TabIndex = 467
        Me.TextBox25.Text = "0"
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(1013, 446)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(149, 38)
        Me.PictureBox3.TabIndex = 104
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'frmBooking1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1246, 856)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.AxBarCodeWiz3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox5)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBooking1"
        Me.ShowIcon = False
        Me.Text = "Booking"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.AxBarCodeWiz3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
End Class
