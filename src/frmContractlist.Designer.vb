Partial Class frmContractlist
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContractlist))
        Dim Label5 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim CustomerNumberLabel As System.Windows.Forms.Label
        Dim Phone1Label As System.Windows.Forms.Label
        Dim LicenceLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim DPhoneLabel As System.Windows.Forms.Label
        Dim CustomerNameLabel As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label54 As System.Windows.Forms.Label
        Dim Label53 As System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.CustomerNumberTextBox = New System.Windows.Forms.TextBox()
        Me.Phone1TextBox = New System.Windows.Forms.TextBox()
        Me.LicenceTextBox = New System.Windows.Forms.TextBox()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.DPhoneTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerNameTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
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
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.ProgressSteps1 = New DevComponents.DotNetBar.ProgressSteps()
        Me.StepItem1 = New DevComponents.DotNetBar.StepItem()
        Me.StepItem2 = New DevComponents.DotNetBar.StepItem()
        Me.StepItem3 = New DevComponents.DotNetBar.StepItem()
        Me.StepItem4 = New DevComponents.DotNetBar.StepItem()
        Me.StepItem5 = New DevComponents.DotNetBar.StepItem()
        Me.AxBarCodeWiz3 = New AxBARCODEWIZLib.AxBarCodeWiz()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Label5 = New System.Windows.Forms.Label()
        Label33 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        CustomerNumberLabel = New System.Windows.Forms.Label()
        Phone1Label = New System.Windows.Forms.Label()
        LicenceLabel = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
        DPhoneLabel = New System.Windows.Forms.Label()
        CustomerNameLabel = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label44 = New System.Windows.Forms.Label()
        Label43 = New System.Windows.Forms.Label()
        Label41 = New System.Windows.Forms.Label()
        Label54 = New System.Windows.Forms.Label()
        Label53 = New System.Windows.Forms.Label()
        Label47 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        Label35 = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label38 = New System.Windows.Forms.Label()
        Label42 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxBarCodeWiz3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TSBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TSBindingNavigator.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(355, 134)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(42, 15)
        Label5.TabIndex = 465
        Label5.Text = "Status"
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
        DPhoneLabel.Location = New System.Drawing.Point(373, 99)
        DPhoneLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        DPhoneLabel.Name = "DPhoneLabel"
        DPhoneLabel.Size = New System.Drawing.Size(68, 15)
        DPhoneLabel.TabIndex = 214
        DPhoneLabel.Text = "Cell Phone"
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
        'Label6
        '
        Label6.AutoSize = True
        Label6.ForeColor = System.Drawing.Color.Red
        Label6.Location = New System.Drawing.Point(48, 131)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(57, 15)
        Label6.TabIndex = 451
        Label6.Text = "Total rent"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(332, 63)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(97, 15)
        Label22.TabIndex = 278
        Label22.Text = "Deposit  Amount"
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.ForeColor = System.Drawing.Color.Red
        Label44.Location = New System.Drawing.Point(20, 193)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(85, 15)
        Label44.TabIndex = 249
        Label44.Text = "Discount Total"
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.ForeColor = System.Drawing.Color.Red
        Label43.Location = New System.Drawing.Point(278, 192)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(54, 15)
        Label43.TabIndex = 246
        Label43.Text = "Tax Total"
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.ForeColor = System.Drawing.Color.Red
        Label41.Location = New System.Drawing.Point(448, 131)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(84, 15)
        Label41.TabIndex = 243
        Label41.Text = "Charges Total"
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.ForeColor = System.Drawing.Color.Red
        Label54.Location = New System.Drawing.Point(457, 224)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(78, 15)
        Label54.TabIndex = 233
        Label54.Text = "Balance Due"
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.ForeColor = System.Drawing.Color.Red
        Label53.Location = New System.Drawing.Point(255, 227)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(77, 15)
        Label53.TabIndex = 231
        Label53.Text = "Amount Paid"
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.ForeColor = System.Drawing.Color.Red
        Label47.Location = New System.Drawing.Point(458, 191)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(74, 15)
        Label47.TabIndex = 228
        Label47.Text = "Invoice Total"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.ForeColor = System.Drawing.Color.Red
        Label40.Location = New System.Drawing.Point(220, 161)
        Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(112, 15)
        Label40.TabIndex = 512
        Label40.Text = "Exceeded Charges"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.ForeColor = System.Drawing.Color.Red
        Label35.Location = New System.Drawing.Point(431, 163)
        Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(101, 15)
        Label35.TabIndex = 509
        Label35.Text = "Renewal amount"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.ForeColor = System.Drawing.Color.Red
        Label39.Location = New System.Drawing.Point(824, 198)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(45, 15)
        Label39.TabIndex = 491
        Label39.Text = "Invoice"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.ForeColor = System.Drawing.Color.Red
        Label17.Location = New System.Drawing.Point(406, 199)
        Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(55, 15)
        Label17.TabIndex = 487
        Label17.Text = "Charges"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.ForeColor = System.Drawing.Color.Red
        Label38.Location = New System.Drawing.Point(590, 197)
        Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(107, 15)
        Label38.TabIndex = 486
        Label38.Text = "Renewal Charges"
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.ForeColor = System.Drawing.Color.Red
        Label42.Location = New System.Drawing.Point(796, 172)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(73, 15)
        Label42.TabIndex = 492
        Label42.Text = "Amount rent"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(10, 254)
        Label34.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(40, 15)
        Label34.TabIndex = 514
        Label34.Text = "Notes"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 46)
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(6, 46)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(50, 43)
        Me.ToolStripLabel1.Text = "Filter By"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.AutoCompleteCustomSource.AddRange(New String() {"All", "Plate Number", "Expenses Type"})
        Me.ToolStripComboBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"All", "Contract #", "Equipment SerialNumber", "Company Name", "Customer Name", "Cell", "Status", "Date"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(131, 46)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(165, 0)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripButton1, Me.ToolStripButton11, Me.ToolStripButton13, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton8, Me.ToolStripSeparator1, Me.ToolStripButton7, Me.ToolStripButton17, Me.ToolStripButton15, Me.ToolStripButton18, Me.ToolStripButton19, Me.ToolStripButton20, Me.ToolStripButton16, Me.ToolStripButton14, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1424, 46)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 30
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Enabled = False
        Me.ToolStripButton2.Image = My.Resources.Resources.Mac_OS_X_Modern_Icon_59
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(45, 43)
        Me.ToolStripButton2.Text = "Modify"
        Me.ToolStripButton2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton2.Visible = False
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Enabled = False
        Me.ToolStripButton1.Image = My.Resources.Resources.icons8_checkout_48
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(68, 43)
        Me.ToolStripButton1.Text = "Check Out"
        Me.ToolStripButton1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton1.Visible = False
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.Enabled = False
        Me.ToolStripButton11.Image = My.Resources.Resources.icons8_pay_64
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(72, 43)
        Me.ToolStripButton11.Text = "Pay Invoice"
        Me.ToolStripButton11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton11.Visible = False
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.Enabled = False
        Me.ToolStripButton13.Image = My.Resources.Resources.icons8_smart_checkin_64
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(59, 43)
        Me.ToolStripButton13.Text = "Check In"
        Me.ToolStripButton13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Enabled = False
        Me.ToolStripButton3.Image = My.Resources.Resources.Stylewriter_2
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(36, 43)
        Me.ToolStripButton3.Text = "Print"
        Me.ToolStripButton3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Enabled = False
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(45, 43)
        Me.ToolStripButton4.Text = "Export"
        Me.ToolStripButton4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = My.Resources.Resources.eTrash_empty
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(47, 43)
        Me.ToolStripButton8.Text = "Delete"
        Me.ToolStripButton8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Image = My.Resources.Resources.icons8_alarm_clock_100
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(56, 43)
        Me.ToolStripButton7.Text = "Booking"
        Me.ToolStripButton7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.Image = My.Resources.Resources.icons8_booking_58
        Me.ToolStripButton17.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Size = New System.Drawing.Size(94, 43)
        Me.ToolStripButton17.Text = "Today's PickUp"
        Me.ToolStripButton17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton17.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.Image = My.Resources.Resources.icons8_return_48
        Me.ToolStripButton15.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Size = New System.Drawing.Size(92, 43)
        Me.ToolStripButton15.Text = "Today's Return"
        Me.ToolStripButton15.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.Image = My.Resources.Resources.icons8_overdue_64
        Me.ToolStripButton18.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Size = New System.Drawing.Size(59, 43)
        Me.ToolStripButton18.Text = "OverDue"
        Me.ToolStripButton18.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton18.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.Image = My.Resources.Resources.icons8_pay_date_48
        Me.ToolStripButton19.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Size = New System.Drawing.Size(108, 43)
        Me.ToolStripButton19.Text = "Pending Payment"
        Me.ToolStripButton19.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton19.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.Image = My.Resources.Resources.icons8_task_completed_48
        Me.ToolStripButton20.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Size = New System.Drawing.Size(72, 43)
        Me.ToolStripButton20.Text = "Completed"
        Me.ToolStripButton20.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton20.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.Image = My.Resources.Resources.icons8_refresh_64
        Me.ToolStripButton16.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Size = New System.Drawing.Size(55, 43)
        Me.ToolStripButton16.Text = "Refresh"
        Me.ToolStripButton16.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton16.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.icons8_search_property_48
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(50, 43)
        Me.ToolStripButton5.Text = "Search"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = My.Resources.Resources.icons8_close_64
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(44, 43)
        Me.ToolStripButton9.Text = "Close"
        Me.ToolStripButton9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(90, 46)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1334, 925)
        Me.TabControl1.TabIndex = 32
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.RadioButton1)
        Me.TabPage1.Controls.Add(Me.ProgressSteps1)
        Me.TabPage1.Controls.Add(Me.AxBarCodeWiz3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me.TabPage1.Size = New System.Drawing.Size(1326, 897)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Details"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(Me.TextBox44)
        Me.GroupBox2.Controls.Add(Me.TextBox43)
        Me.GroupBox2.Controls.Add(CustomerNumberLabel)
        Me.GroupBox2.Controls.Add(Me.CustomerNumberTextBox)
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
        Me.GroupBox2.Controls.Add(Me.TextBox36)
        Me.GroupBox2.Controls.Add(Me.Label64)
        Me.GroupBox2.Location = New System.Drawing.Point(22, 78)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(1234, 158)
        Me.GroupBox2.TabIndex = 65
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Customer Details"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = My.Resources.Resources.avatar
        Me.PictureBox1.Location = New System.Drawing.Point(658, 25)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(125, 125)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 244
        Me.PictureBox1.TabStop = False
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(694, 63)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(66, 21)
        Me.TextBox44.TabIndex = 246
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(694, 86)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(55, 21)
        Me.TextBox43.TabIndex = 245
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
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(672, 59)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(58, 21)
        Me.TextBox36.TabIndex = 67
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(691, 33)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(52, 15)
        Me.Label64.TabIndex = 41
        Me.Label64.Text = "Label64"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(624, 49)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(57, 22)
        Me.Button5.TabIndex = 69
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.DataGridView1)
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Controls.Add(Me.TextBox27)
        Me.GroupBox5.Controls.Add(Me.TextBox4)
        Me.GroupBox5.Controls.Add(Me.TextBox32)
        Me.GroupBox5.Location = New System.Drawing.Point(677, 556)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.GroupBox5.Size = New System.Drawing.Size(583, 299)
        Me.GroupBox5.TabIndex = 64
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Charges and Tax"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 20)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(577, 273)
        Me.DataGridView1.TabIndex = 12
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
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(67, 221)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(52, 21)
        Me.TextBox27.TabIndex = 513
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(54, 248)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(65, 21)
        Me.TextBox4.TabIndex = 67
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(17, 237)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(52, 21)
        Me.TextBox32.TabIndex = 68
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TabControl2)
        Me.GroupBox3.Location = New System.Drawing.Point(23, 241)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1234, 306)
        Me.GroupBox3.TabIndex = 66
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Equipments"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(3, 17)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1228, 286)
        Me.TabControl2.TabIndex = 13
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PictureBox2)
        Me.TabPage3.Controls.Add(Me.TextBox45)
        Me.TabPage3.Controls.Add(Me.TextBox8)
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.Controls.Add(Me.Button4)
        Me.TabPage3.Controls.Add(Label42)
        Me.TabPage3.Controls.Add(Label39)
        Me.TabPage3.Controls.Add(Me.TextBox60)
        Me.TabPage3.Controls.Add(Me.TextBox7)
        Me.TabPage3.Controls.Add(Me.Label36)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Label17)
        Me.TabPage3.Controls.Add(Label38)
        Me.TabPage3.Controls.Add(Me.TextBox25)
        Me.TabPage3.Controls.Add(Me.TextBox18)
        Me.TabPage3.Controls.Add(Me.BindingNavigator1)
        Me.TabPage3.Controls.Add(Label33)
        Me.TabPage3.Controls.Add(Me.TextBox22)
        Me.TabPage3.Controls.Add(Label32)
        Me.TabPage3.Controls.Add(Me.TextBox21)
        Me.TabPage3.Controls.Add(Label31)
        Me.TabPage3.Controls.Add(Me.TextBox20)
        Me.TabPage3.Controls.Add(Me.TextBox16)
        Me.TabPage3.Controls.Add(Label30)
        Me.TabPage3.Controls.Add(Me.TextBox19)
        Me.TabPage3.Controls.Add(Label26)
        Me.TabPage3.Controls.Add(Me.TextBox26)
        Me.TabPage3.Controls.Add(Me.TextBox9)
        Me.TabPage3.Controls.Add(Me.TextBox10)
        Me.TabPage3.Controls.Add(Me.TextBox11)
        Me.TabPage3.Controls.Add(Me.TextBox12)
        Me.TabPage3.Controls.Add(Me.TextBox13)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Label12)
        Me.TabPage3.Controls.Add(Me.TextBox14)
        Me.TabPage3.Controls.Add(Label13)
        Me.TabPage3.Controls.Add(Me.TextBox15)
        Me.TabPage3.Controls.Add(Label14)
        Me.TabPage3.Controls.Add(Label15)
        Me.TabPage3.Controls.Add(Me.TextBox23)
        Me.TabPage3.Controls.Add(Label16)
        Me.TabPage3.Controls.Add(Me.TextBox24)
        Me.TabPage3.Controls.Add(Me.TextBox6)
        Me.TabPage3.Controls.Add(Label5)
        Me.TabPage3.Controls.Add(Me.DateTimePicker1)
        Me.TabPage3.Controls.Add(Me.DateTimePicker2)
        Me.TabPage3.Controls.Add(Label9)
        Me.TabPage3.Controls.Add(Me.DateTimePicker3)
        Me.TabPage3.Controls.Add(Label10)
        Me.TabPage3.Controls.Add(Me.DateTimePicker4)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.TextBox54)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.TextBox55)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.TextBox56)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.TextBox59)
        Me.TabPage3.Controls.Add(Me.TextBox50)
        Me.TabPage3.Controls.Add(Me.TextBox33)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1220, 258)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Details"
        Me.TabPage3.UseVisualStyleBackColor = True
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
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(1037, 89)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(170, 21)
        Me.TextBox45.TabIndex = 543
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
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(997, 172)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(97, 26)
        Me.Button2.TabIndex = 542
        Me.Button2.Text = "Replace"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1110, 172)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(97, 26)
        Me.Button4.TabIndex = 541
        Me.Button4.Text = "Lease renewal"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox60
        '
        Me.TextBox60.ForeColor = System.Drawing.Color.Blue
        Me.TextBox60.Location = New System.Drawing.Point(229, 196)
        Me.TextBox60.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(87, 21)
        Me.TextBox60.TabIndex = 489
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(882, 169)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(89, 21)
        Me.TextBox7.TabIndex = 247
        Me.TextBox7.Text = "0"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.Color.Blue
        Me.Label36.Location = New System.Drawing.Point(322, 199)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(41, 15)
        Me.Label36.TabIndex = 490
        Me.Label36.Text = "Hours"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.Color.Blue
        Me.Label37.Location = New System.Drawing.Point(129, 199)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(92, 15)
        Me.Label37.TabIndex = 488
        Me.Label37.Text = "Exceeded Time"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(469, 197)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(87, 21)
        Me.TextBox25.TabIndex = 485
        Me.TextBox25.Text = "0"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(704, 197)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(85, 21)
        Me.TextBox18.TabIndex = 484
        Me.TextBox18.Text = "0"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.CountItem = Me.ToolStripLabel2
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Left
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton6, Me.ToolStripButton12, Me.ToolStripSeparator2, Me.ToolStripTextBox2, Me.ToolStripLabel2, Me.ToolStripSeparator3, Me.ToolStripButton21, Me.ToolStripButton22, Me.ToolStripSeparator4})
        Me.BindingNavigator1.Location = New System.Drawing.Point(3, 3)
        Me.BindingNavigator1.MoveFirstItem = Me.ToolStripButton6
        Me.BindingNavigator1.MoveLastItem = Me.ToolStripButton22
        Me.BindingNavigator1.MoveNextItem = Me.ToolStripButton21
        Me.BindingNavigator1.MovePreviousItem = Me.ToolStripButton12
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.ToolStripTextBox2
        Me.BindingNavigator1.Size = New System.Drawing.Size(53, 252)
        Me.BindingNavigator1.TabIndex = 463
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(50, 17)
        Me.ToolStripLabel2.Text = "/ {0}"
        Me.ToolStripLabel2.ToolTipText = "总项数"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.Size = New System.Drawing.Size(50, 20)
        Me.ToolStripButton6.Text = "移到第一条记录"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton12.Size = New System.Drawing.Size(50, 20)
        Me.ToolStripButton12.Text = "移到上一条记录"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(50, 6)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.AccessibleName = "位置"
        Me.ToolStripTextBox2.AutoSize = False
        Me.ToolStripTextBox2.Font = New System.Drawing.Font("Microsoft YaHei UI", 9.0!)
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox2.Text = "0"
        Me.ToolStripTextBox2.ToolTipText = "当前位置"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(50, 6)
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton21.Image = CType(resources.GetObject("ToolStripButton21.Image"), System.Drawing.Image)
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton21.Size = New System.Drawing.Size(50, 20)
        Me.ToolStripButton21.Text = "移到下一条记录"
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton22.Image = CType(resources.GetObject("ToolStripButton22.Image"), System.Drawing.Image)
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton22.Size = New System.Drawing.Size(50, 20)
        Me.ToolStripButton22.Text = "移到最后一条记录"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(50, 6)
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
        Me.TextBox26.Location = New System.Drawing.Point(882, 196)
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
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(414, 131)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(120, 21)
        Me.TextBox6.TabIndex = 464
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 15)
        Me.Label4.TabIndex = 415
        Me.Label4.Text = "Equipment Type"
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
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(1008, 116)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(199, 21)
        Me.TextBox33.TabIndex = 468
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DataGridView2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1220, 258)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "List"
        Me.TabPage4.UseVisualStyleBackColor = True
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
        Me.DataGridView2.Size = New System.Drawing.Size(1214, 252)
        Me.DataGridView2.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ComboBox1)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.ComboBox2)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.TextBox35)
        Me.GroupBox6.Controls.Add(Label34)
        Me.GroupBox6.Controls.Add(Label40)
        Me.GroupBox6.Controls.Add(Me.TextBox61)
        Me.GroupBox6.Controls.Add(Me.TextBox34)
        Me.GroupBox6.Controls.Add(Label35)
        Me.GroupBox6.Controls.Add(Me.TextBox5)
        Me.GroupBox6.Controls.Add(Label6)
        Me.GroupBox6.Controls.Add(Me.TextBox3)
        Me.GroupBox6.Controls.Add(Label22)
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
        Me.GroupBox6.Location = New System.Drawing.Point(26, 556)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.GroupBox6.Size = New System.Drawing.Size(645, 299)
        Me.GroupBox6.TabIndex = 63
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Rate Calculations"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(449, 28)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(174, 23)
        Me.ComboBox1.TabIndex = 519
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(335, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 15)
        Me.Label1.TabIndex = 518
        Me.Label1.Text = "Return Location"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(124, 26)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(189, 23)
        Me.ComboBox2.TabIndex = 517
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 15)
        Me.Label7.TabIndex = 516
        Me.Label7.Text = "Pick-up Location"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(68, 250)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(558, 21)
        Me.TextBox35.TabIndex = 515
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(337, 157)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(89, 21)
        Me.TextBox61.TabIndex = 511
        Me.TextBox61.Text = "0"
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox34
        '
        Me.TextBox34.Enabled = False
        Me.TextBox34.ForeColor = System.Drawing.Color.Red
        Me.TextBox34.Location = New System.Drawing.Point(536, 159)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(88, 21)
        Me.TextBox34.TabIndex = 510
        Me.TextBox34.Text = "0.00"
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.ForeColor = System.Drawing.Color.Red
        Me.TextBox5.Location = New System.Drawing.Point(124, 127)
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
        Me.TextBox3.Location = New System.Drawing.Point(449, 60)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(174, 21)
        Me.TextBox3.TabIndex = 277
        Me.TextBox3.Text = "0"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(449, 92)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(174, 21)
        Me.TextBox17.TabIndex = 266
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(349, 93)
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
        Me.ComboBox4.Location = New System.Drawing.Point(124, 92)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(189, 23)
        Me.ComboBox4.TabIndex = 265
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(7, 96)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(98, 15)
        Me.Label27.TabIndex = 270
        Me.Label27.Text = "Credit Card Type"
        '
        'ComboBox3
        '
        Me.ComboBox3.DisplayMember = "RepairShopName"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(124, 58)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(189, 23)
        Me.ComboBox3.TabIndex = 264
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(9, 63)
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
        Me.TextBox58.Location = New System.Drawing.Point(337, 128)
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
        Me.Label56.Location = New System.Drawing.Point(237, 132)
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
        Me.TextBox48.Location = New System.Drawing.Point(124, 188)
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
        Me.TextBox30.Location = New System.Drawing.Point(337, 187)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(89, 21)
        Me.TextBox30.TabIndex = 248
        Me.TextBox30.Text = "0.00"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.TextBox28.Location = New System.Drawing.Point(536, 128)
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
        Me.TextBox40.Location = New System.Drawing.Point(537, 221)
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
        Me.TextBox41.Location = New System.Drawing.Point(337, 223)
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
        Me.TextBox42.Location = New System.Drawing.Point(537, 188)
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
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.ForeColor = System.Drawing.Color.Red
        Me.TextBox2.Location = New System.Drawing.Point(151, 25)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(137, 21)
        Me.TextBox2.TabIndex = 35
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(1370, 131)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(173, 54)
        Me.PictureBox3.TabIndex = 43
        Me.PictureBox3.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(1127, 141)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(0, 15)
        Me.Label29.TabIndex = 36
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(248, 25)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(21, 21)
        Me.TextBox1.TabIndex = 34
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(75, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 15)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Contract #"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(345, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 15)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Reservation #"
        Me.Label2.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.RadioButton1.Location = New System.Drawing.Point(728, 78)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(91, 19)
        Me.RadioButton1.TabIndex = 29
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Reservation"
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton1.Visible = False
        '
        'ProgressSteps1
        '
        '
        '
        '
        Me.ProgressSteps1.BackgroundStyle.Class = "ProgressSteps"
        Me.ProgressSteps1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressSteps1.ContainerControlProcessDialogKey = True
        Me.ProgressSteps1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.StepItem1, Me.StepItem2, Me.StepItem3, Me.StepItem4, Me.StepItem5})
        Me.ProgressSteps1.Location = New System.Drawing.Point(486, 18)
        Me.ProgressSteps1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProgressSteps1.Name = "ProgressSteps1"
        Me.ProgressSteps1.Size = New System.Drawing.Size(461, 24)
        Me.ProgressSteps1.TabIndex = 44
        '
        'StepItem1
        '
        Me.StepItem1.Name = "StepItem1"
        Me.StepItem1.Symbol = ChrW(&HF022)
        Me.StepItem1.SymbolSize = 13.0!
        Me.StepItem1.Text = "Booking/Rental Now<b></b>"
        Me.StepItem1.Value = 100
        '
        'StepItem2
        '
        Me.StepItem2.Name = "StepItem2"
        Me.StepItem2.Symbol = ChrW(&HF1F0)
        Me.StepItem2.SymbolSize = 13.0!
        Me.StepItem2.Text = "Payment"
        '
        'StepItem3
        '
        Me.StepItem3.Name = "StepItem3"
        Me.StepItem3.Symbol = ChrW(&HF045)
        Me.StepItem3.SymbolSize = 13.0!
        Me.StepItem3.Text = "CheckOut"
        '
        'StepItem4
        '
        Me.StepItem4.Name = "StepItem4"
        Me.StepItem4.Symbol = ChrW(&HF021)
        Me.StepItem4.SymbolSize = 13.0!
        Me.StepItem4.Text = "CheckIn"
        Me.StepItem4.Visible = False
        '
        'StepItem5
        '
        Me.StepItem5.Name = "StepItem5"
        Me.StepItem5.Symbol = ChrW(&HF00C)
        Me.StepItem5.SymbolSize = 13.0!
        Me.StepItem5.Text = "Complete"
        '
        'AxBarCodeWiz3
        '
        Me.AxBarCodeWiz3.Location = New System.Drawing.Point(301, 8)
        Me.AxBarCodeWiz3.Name = "AxBarCodeWiz3"
        Me.AxBarCodeWiz3.OcxState = CType(resources.GetObject("AxBarCodeWiz3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxBarCodeWiz3.Size = New System.Drawing.Size(146, 55)
        Me.AxBarCodeWiz3.TabIndex = 45
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.DataGridView3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me.TabPage2.Size = New System.Drawing.Size(1326, 897)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "List"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Location = New System.Drawing.Point(6, 8)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowTemplate.Height = 23
        Me.DataGridView3.Size = New System.Drawing.Size(1314, 881)
        Me.DataGridView3.TabIndex = 0
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(87, 6)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(87, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(87, 17)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(87, 6)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(87, 6)
        '
        'TSBindingNavigator
        '
        Me.TSBindingNavigator.AddNewItem = Nothing
        Me.TSBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TSBindingNavigator.DeleteItem = Nothing
        Me.TSBindingNavigator.Dock = System.Windows.Forms.DockStyle.Left
        Me.TSBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.TSBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.TSBindingNavigator.Location = New System.Drawing.Point(0, 46)
        Me.TSBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TSBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TSBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TSBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TSBindingNavigator.Name = "TSBindingNavigator"
        Me.TSBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TSBindingNavigator.Size = New System.Drawing.Size(90, 925)
        Me.TSBindingNavigator.TabIndex = 31
        Me.TSBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(87, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(87, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(87, 24)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(87, 24)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'frmContractlist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1424, 971)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TSBindingNavigator)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmContractlist"
        Me.ShowIcon = False
        Me.Text = "Contract List"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxBarCodeWiz3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TSBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TSBindingNavigator.ResumeLayout(False)
        Me.TSBindingNavigator.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton17 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton18 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton19 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton20 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CustomerNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Phone1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LicenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DPhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton21 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton22 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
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
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ProgressSteps1 As DevComponents.DotNetBar.ProgressSteps
    Friend WithEvents StepItem1 As DevComponents.DotNetBar.StepItem
    Friend WithEvents StepItem4 As DevComponents.DotNetBar.StepItem
    Friend WithEvents AxBarCodeWiz3 As AxBARCODEWIZLib.AxBarCodeWiz
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
End Class
