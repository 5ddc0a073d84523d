<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Check_InNew
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ContractLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim DPhoneLabel As System.Windows.Forms.Label
        Dim LicenceLabel As System.Windows.Forms.Label
        Dim CustomerNameLabel As System.Windows.Forms.Label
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
        Dim Label6 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label54 As System.Windows.Forms.Label
        Dim Label53 As System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label48 As System.Windows.Forms.Label
        Dim Label49 As System.Windows.Forms.Label
        Dim Label50 As System.Windows.Forms.Label
        Dim Label51 As System.Windows.Forms.Label
        Dim Label52 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Check_InNew))
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.CustomerNameTextBox = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.ContractTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.DPhoneTextBox = New System.Windows.Forms.TextBox
        Me.LicenceTextBox = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.DateTimePicker5 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker6 = New System.Windows.Forms.DateTimePicker
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        ContractLabel = New System.Windows.Forms.Label
        AddressLabel = New System.Windows.Forms.Label
        DPhoneLabel = New System.Windows.Forms.Label
        LicenceLabel = New System.Windows.Forms.Label
        CustomerNameLabel = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label33 = New System.Windows.Forms.Label
        Label32 = New System.Windows.Forms.Label
        Label31 = New System.Windows.Forms.Label
        Label30 = New System.Windows.Forms.Label
        Label26 = New System.Windows.Forms.Label
        Label17 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Label44 = New System.Windows.Forms.Label
        Label43 = New System.Windows.Forms.Label
        Label41 = New System.Windows.Forms.Label
        Label54 = New System.Windows.Forms.Label
        Label53 = New System.Windows.Forms.Label
        Label47 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label48 = New System.Windows.Forms.Label
        Label49 = New System.Windows.Forms.Label
        Label50 = New System.Windows.Forms.Label
        Label51 = New System.Windows.Forms.Label
        Label52 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label29 = New System.Windows.Forms.Label
        Label34 = New System.Windows.Forms.Label
        Label35 = New System.Windows.Forms.Label
        Label39 = New System.Windows.Forms.Label
        Label40 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContractLabel
        '
        ContractLabel.AutoSize = True
        ContractLabel.Location = New System.Drawing.Point(64, 32)
        ContractLabel.Name = "ContractLabel"
        ContractLabel.Size = New System.Drawing.Size(97, 15)
        ContractLabel.TabIndex = 216
        ContractLabel.Text = "Company Name"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(108, 92)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(53, 15)
        AddressLabel.TabIndex = 215
        AddressLabel.Text = "Address"
        '
        'DPhoneLabel
        '
        DPhoneLabel.AutoSize = True
        DPhoneLabel.Location = New System.Drawing.Point(428, 61)
        DPhoneLabel.Name = "DPhoneLabel"
        DPhoneLabel.Size = New System.Drawing.Size(39, 15)
        DPhoneLabel.TabIndex = 214
        DPhoneLabel.Text = "Email"
        '
        'LicenceLabel
        '
        LicenceLabel.AutoSize = True
        LicenceLabel.Location = New System.Drawing.Point(70, 64)
        LicenceLabel.Name = "LicenceLabel"
        LicenceLabel.Size = New System.Drawing.Size(91, 15)
        LicenceLabel.TabIndex = 213
        LicenceLabel.Text = "Phone Number"
        '
        'CustomerNameLabel
        '
        CustomerNameLabel.AutoSize = True
        CustomerNameLabel.Location = New System.Drawing.Point(368, 32)
        CustomerNameLabel.Name = "CustomerNameLabel"
        CustomerNameLabel.Size = New System.Drawing.Size(99, 15)
        CustomerNameLabel.TabIndex = 212
        CustomerNameLabel.Text = "Customer Name"
        CustomerNameLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(387, 454)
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
        Label17.Location = New System.Drawing.Point(709, 428)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(73, 15)
        Label17.TabIndex = 449
        Label17.Text = "Amount rent"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.ForeColor = System.Drawing.SystemColors.Highlight
        Label12.Location = New System.Drawing.Point(587, 396)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(71, 15)
        Label12.TabIndex = 442
        Label12.Text = "Hourly Rate"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.ForeColor = System.Drawing.SystemColors.Highlight
        Label13.Location = New System.Drawing.Point(595, 368)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(63, 15)
        Label13.TabIndex = 440
        Label13.Text = "Daily Rate"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.ForeColor = System.Drawing.SystemColors.Highlight
        Label14.Location = New System.Drawing.Point(583, 336)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(75, 15)
        Label14.TabIndex = 438
        Label14.Text = "Weekly Rate"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.ForeColor = System.Drawing.SystemColors.Highlight
        Label15.Location = New System.Drawing.Point(594, 281)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(64, 15)
        Label15.TabIndex = 437
        Label15.Text = "Total Days"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.ForeColor = System.Drawing.SystemColors.Highlight
        Label16.Location = New System.Drawing.Point(581, 307)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(77, 15)
        Label16.TabIndex = 436
        Label16.Text = "Monthly Rate"
        Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(393, 281)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(44, 15)
        Label9.TabIndex = 432
        Label9.Text = "Return"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(138, 282)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(48, 15)
        Label10.TabIndex = 431
        Label10.Text = "Pick-up"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.ForeColor = System.Drawing.Color.Red
        Label6.Location = New System.Drawing.Point(65, 841)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(57, 15)
        Label6.TabIndex = 476
        Label6.Text = "Total rent"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(364, 773)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(82, 15)
        Label22.TabIndex = 475
        Label22.Text = "Deposit  Total"
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.ForeColor = System.Drawing.Color.Red
        Label44.Location = New System.Drawing.Point(463, 876)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(85, 15)
        Label44.TabIndex = 464
        Label44.Text = "Discount Total"
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.ForeColor = System.Drawing.Color.Red
        Label43.Location = New System.Drawing.Point(295, 911)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(54, 15)
        Label43.TabIndex = 462
        Label43.Text = "Tax Total"
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.ForeColor = System.Drawing.Color.Red
        Label41.Location = New System.Drawing.Point(460, 841)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(84, 15)
        Label41.TabIndex = 460
        Label41.Text = "Charges Total"
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.ForeColor = System.Drawing.Color.Red
        Label54.Location = New System.Drawing.Point(472, 936)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(78, 15)
        Label54.TabIndex = 456
        Label54.Text = "Balance Due"
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.ForeColor = System.Drawing.Color.Red
        Label53.Location = New System.Drawing.Point(271, 939)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(77, 15)
        Label53.TabIndex = 455
        Label53.Text = "Amount Paid"
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.ForeColor = System.Drawing.Color.Red
        Label47.Location = New System.Drawing.Point(474, 910)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(74, 15)
        Label47.TabIndex = 454
        Label47.Text = "Invoice Total"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.Red
        Label1.Location = New System.Drawing.Point(245, 875)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(101, 15)
        Label1.TabIndex = 479
        Label1.Text = "Renewal amount"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.ForeColor = System.Drawing.Color.Red
        Label7.Location = New System.Drawing.Point(675, 483)
        Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(107, 15)
        Label7.TabIndex = 472
        Label7.Text = "Renewal Charges"
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.ForeColor = System.Drawing.SystemColors.Highlight
        Label48.Location = New System.Drawing.Point(564, 1106)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(71, 15)
        Label48.TabIndex = 497
        Label48.Text = "Hourly Rate"
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.ForeColor = System.Drawing.SystemColors.Highlight
        Label49.Location = New System.Drawing.Point(572, 1075)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(63, 15)
        Label49.TabIndex = 495
        Label49.Text = "Daily Rate"
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.ForeColor = System.Drawing.SystemColors.Highlight
        Label50.Location = New System.Drawing.Point(560, 1045)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(75, 15)
        Label50.TabIndex = 493
        Label50.Text = "Weekly Rate"
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.ForeColor = System.Drawing.SystemColors.Highlight
        Label51.Location = New System.Drawing.Point(571, 987)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(64, 15)
        Label51.TabIndex = 492
        Label51.Text = "Total Days"
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.ForeColor = System.Drawing.SystemColors.Highlight
        Label52.Location = New System.Drawing.Point(558, 1014)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(77, 15)
        Label52.TabIndex = 491
        Label52.Text = "Monthly Rate"
        Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(275, 1014)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(48, 15)
        Label18.TabIndex = 488
        Label18.Text = "Monthly"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(25, 1014)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(46, 15)
        Label21.TabIndex = 486
        Label21.Text = "Weekly"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(281, 984)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(42, 15)
        Label29.TabIndex = 484
        Label29.Text = "Hourly"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(34, 984)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(37, 15)
        Label34.TabIndex = 482
        Label34.Text = "Daily "
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.ForeColor = System.Drawing.Color.Red
        Label35.Location = New System.Drawing.Point(382, 484)
        Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(55, 15)
        Label35.TabIndex = 476
        Label35.Text = "Charges"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.ForeColor = System.Drawing.Color.Red
        Label39.Location = New System.Drawing.Point(737, 454)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(45, 15)
        Label39.TabIndex = 483
        Label39.Text = "Invoice"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.ForeColor = System.Drawing.Color.Red
        Label40.Location = New System.Drawing.Point(10, 873)
        Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(112, 15)
        Label40.TabIndex = 508
        Label40.Text = "Exceeded Charges"
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.ForeColor = System.Drawing.Color.Red
        Me.TextBox2.Location = New System.Drawing.Point(172, 7)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(482, 21)
        Me.TextBox2.TabIndex = 48
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(Me.CustomerNameTextBox)
        Me.GroupBox2.Controls.Add(ContractLabel)
        Me.GroupBox2.Controls.Add(Me.TextBox10)
        Me.GroupBox2.Controls.Add(Me.ContractTextBox)
        Me.GroupBox2.Controls.Add(AddressLabel)
        Me.GroupBox2.Controls.Add(Me.AddressTextBox)
        Me.GroupBox2.Controls.Add(DPhoneLabel)
        Me.GroupBox2.Controls.Add(Me.DPhoneTextBox)
        Me.GroupBox2.Controls.Add(LicenceLabel)
        Me.GroupBox2.Controls.Add(Me.LicenceTextBox)
        Me.GroupBox2.Controls.Add(CustomerNameLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(2, 41)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Size = New System.Drawing.Size(913, 124)
        Me.GroupBox2.TabIndex = 46
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Customer Details"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.avatar
        Me.PictureBox1.Location = New System.Drawing.Point(678, 20)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(89, 87)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 245
        Me.PictureBox1.TabStop = False
        '
        'CustomerNameTextBox
        '
        Me.CustomerNameTextBox.Enabled = False
        Me.CustomerNameTextBox.Location = New System.Drawing.Point(481, 30)
        Me.CustomerNameTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CustomerNameTextBox.Name = "CustomerNameTextBox"
        Me.CustomerNameTextBox.Size = New System.Drawing.Size(171, 21)
        Me.CustomerNameTextBox.TabIndex = 206
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(521, 30)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(61, 21)
        Me.TextBox10.TabIndex = 48
        '
        'ContractTextBox
        '
        Me.ContractTextBox.Enabled = False
        Me.ContractTextBox.Location = New System.Drawing.Point(173, 30)
        Me.ContractTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ContractTextBox.Name = "ContractTextBox"
        Me.ContractTextBox.Size = New System.Drawing.Size(158, 21)
        Me.ContractTextBox.TabIndex = 205
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Enabled = False
        Me.AddressTextBox.Location = New System.Drawing.Point(173, 89)
        Me.AddressTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(479, 21)
        Me.AddressTextBox.TabIndex = 208
        '
        'DPhoneTextBox
        '
        Me.DPhoneTextBox.Enabled = False
        Me.DPhoneTextBox.Location = New System.Drawing.Point(481, 58)
        Me.DPhoneTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DPhoneTextBox.Name = "DPhoneTextBox"
        Me.DPhoneTextBox.Size = New System.Drawing.Size(171, 21)
        Me.DPhoneTextBox.TabIndex = 211
        '
        'LicenceTextBox
        '
        Me.LicenceTextBox.Enabled = False
        Me.LicenceTextBox.Location = New System.Drawing.Point(173, 59)
        Me.LicenceTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LicenceTextBox.Name = "LicenceTextBox"
        Me.LicenceTextBox.Size = New System.Drawing.Size(158, 21)
        Me.LicenceTextBox.TabIndex = 209
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(94, 209)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(40, 21)
        Me.TextBox31.TabIndex = 246
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(100, 9)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 15)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "Contract #"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(668, 809)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(116, 35)
        Me.Button5.TabIndex = 315
        Me.Button5.Text = "Print"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(668, 849)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(116, 35)
        Me.Button4.TabIndex = 301
        Me.Button4.Text = "Close"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(189, 1129)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(93, 35)
        Me.Button2.TabIndex = 299
        Me.Button2.Text = "Pay"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(668, 766)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(116, 35)
        Me.Button3.TabIndex = 300
        Me.Button3.Text = "Settle and Pay"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TabControl2)
        Me.GroupBox3.Location = New System.Drawing.Point(2, 170)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1099, 589)
        Me.GroupBox3.TabIndex = 320
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Equipments"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(3, 17)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1093, 569)
        Me.TabControl2.TabIndex = 13
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PictureBox2)
        Me.TabPage3.Controls.Add(Me.DataGridView2)
        Me.TabPage3.Controls.Add(Me.TextBox64)
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.TabPage3.Controls.Add(Me.TextBox69)
        Me.TabPage3.Controls.Add(Me.DateTimePicker5)
        Me.TabPage3.Controls.Add(Me.DateTimePicker6)
        Me.TabPage3.Controls.Add(Me.Label45)
        Me.TabPage3.Controls.Add(Me.TextBox67)
        Me.TabPage3.Controls.Add(Me.TextBox66)
        Me.TabPage3.Controls.Add(Me.TextBox65)
        Me.TabPage3.Controls.Add(Me.TextBox63)
        Me.TabPage3.Controls.Add(Me.TextBox31)
        Me.TabPage3.Controls.Add(Me.Label42)
        Me.TabPage3.Controls.Add(Label39)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.TextBox60)
        Me.TabPage3.Controls.Add(Me.Label36)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.Button7)
        Me.TabPage3.Controls.Add(Me.Button6)
        Me.TabPage3.Controls.Add(Label35)
        Me.TabPage3.Controls.Add(Me.TextBox53)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Label7)
        Me.TabPage3.Controls.Add(Me.TextBox7)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.TextBox29)
        Me.TabPage3.Controls.Add(Me.TextBox33)
        Me.TabPage3.Controls.Add(Me.TextBox25)
        Me.TabPage3.Controls.Add(Me.TextBox18)
        Me.TabPage3.Controls.Add(Me.TextBox6)
        Me.TabPage3.Controls.Add(Label5)
        Me.TabPage3.Controls.Add(Me.BindingNavigator1)
        Me.TabPage3.Controls.Add(Label33)
        Me.TabPage3.Controls.Add(Me.TextBox22)
        Me.TabPage3.Controls.Add(Label32)
        Me.TabPage3.Controls.Add(Me.TextBox27)
        Me.TabPage3.Controls.Add(Me.TextBox21)
        Me.TabPage3.Controls.Add(Label31)
        Me.TabPage3.Controls.Add(Me.TextBox20)
        Me.TabPage3.Controls.Add(Me.TextBox16)
        Me.TabPage3.Controls.Add(Label30)
        Me.TabPage3.Controls.Add(Me.TextBox19)
        Me.TabPage3.Controls.Add(Label26)
        Me.TabPage3.Controls.Add(Me.TextBox26)
        Me.TabPage3.Controls.Add(Label17)
        Me.TabPage3.Controls.Add(Me.TextBox9)
        Me.TabPage3.Controls.Add(Me.TextBox1)
        Me.TabPage3.Controls.Add(Me.TextBox11)
        Me.TabPage3.Controls.Add(Me.TextBox12)
        Me.TabPage3.Controls.Add(Me.TextBox13)
        Me.TabPage3.Controls.Add(Me.TextBox8)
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
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1085, 541)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Details"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(59, 6)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowTemplate.Height = 23
        Me.DataGridView2.Size = New System.Drawing.Size(1018, 262)
        Me.DataGridView2.TabIndex = 510
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(803, 240)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(56, 21)
        Me.TextBox64.TabIndex = 511
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(880, 188)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(68, 21)
        Me.TextBox69.TabIndex = 518
        '
        'DateTimePicker5
        '
        Me.DateTimePicker5.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker5.Location = New System.Drawing.Point(442, 367)
        Me.DateTimePicker5.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.Size = New System.Drawing.Size(118, 21)
        Me.DateTimePicker5.TabIndex = 517
        Me.DateTimePicker5.Value = New Date(2022, 7, 11, 22, 7, 0, 0)
        '
        'DateTimePicker6
        '
        Me.DateTimePicker6.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker6.Location = New System.Drawing.Point(441, 336)
        Me.DateTimePicker6.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.DateTimePicker6.Name = "DateTimePicker6"
        Me.DateTimePicker6.Size = New System.Drawing.Size(119, 21)
        Me.DateTimePicker6.TabIndex = 516
        Me.DateTimePicker6.Value = New Date(2022, 7, 11, 0, 0, 0, 0)
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(328, 337)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(109, 15)
        Me.Label45.TabIndex = 515
        Me.Label45.Text = "Actual Return Date"
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(903, 243)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(77, 21)
        Me.TextBox67.TabIndex = 514
        Me.TextBox67.Text = "0"
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(149, 234)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(53, 21)
        Me.TextBox66.TabIndex = 513
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(341, 234)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(53, 21)
        Me.TextBox65.TabIndex = 512
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(903, 390)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(69, 21)
        Me.TextBox63.TabIndex = 511
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(91, 240)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(0, 15)
        Me.Label42.TabIndex = 509
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(222, 200)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(52, 15)
        Me.Label38.TabIndex = 482
        Me.Label38.Text = "Label38"
        '
        'TextBox60
        '
        Me.TextBox60.Enabled = False
        Me.TextBox60.ForeColor = System.Drawing.Color.Blue
        Me.TextBox60.Location = New System.Drawing.Point(191, 481)
        Me.TextBox60.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(130, 21)
        Me.TextBox60.TabIndex = 480
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.Color.Blue
        Me.Label36.Location = New System.Drawing.Point(327, 483)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(41, 15)
        Me.Label36.TabIndex = 481
        Me.Label36.Text = "Hours"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.Color.Blue
        Me.Label37.Location = New System.Drawing.Point(91, 482)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(92, 15)
        Me.Label37.TabIndex = 479
        Me.Label37.Text = "Exceeded Time"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(1004, 446)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(77, 30)
        Me.Button7.TabIndex = 478
        Me.Button7.Text = "UnDo"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(912, 446)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(77, 30)
        Me.Button6.TabIndex = 477
        Me.Button6.Text = "Check In"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(289, 200)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(58, 21)
        Me.TextBox53.TabIndex = 474
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(146, 209)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 15)
        Me.Label8.TabIndex = 473
        Me.Label8.Text = "Label8"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(788, 425)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(71, 21)
        Me.TextBox7.TabIndex = 471
        Me.TextBox7.Text = "0"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(67, 336)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 15)
        Me.Label2.TabIndex = 470
        Me.Label2.Text = "Original Return Date"
        Me.Label2.Visible = False
        '
        'TextBox29
        '
        Me.TextBox29.Enabled = False
        Me.TextBox29.Location = New System.Drawing.Point(191, 333)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(6)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(130, 21)
        Me.TextBox29.TabIndex = 469
        Me.TextBox29.Visible = False
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(364, 209)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(81, 21)
        Me.TextBox33.TabIndex = 468
        '
        'TextBox25
        '
        Me.TextBox25.Enabled = False
        Me.TextBox25.Location = New System.Drawing.Point(441, 481)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(118, 21)
        Me.TextBox25.TabIndex = 467
        Me.TextBox25.Text = "0"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox18
        '
        Me.TextBox18.Enabled = False
        Me.TextBox18.Location = New System.Drawing.Point(788, 479)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(71, 21)
        Me.TextBox18.TabIndex = 466
        Me.TextBox18.Text = "0"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(439, 451)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(120, 21)
        Me.TextBox6.TabIndex = 464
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
        Me.BindingNavigator1.Size = New System.Drawing.Size(53, 535)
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
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(500, 209)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(60, 21)
        Me.TextBox27.TabIndex = 478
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
        Me.TextBox26.Location = New System.Drawing.Point(788, 451)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(71, 21)
        Me.TextBox26.TabIndex = 450
        Me.TextBox26.Text = "0.00"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox9
        '
        Me.TextBox9.Enabled = False
        Me.TextBox9.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox9.Location = New System.Drawing.Point(788, 331)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(71, 21)
        Me.TextBox9.TabIndex = 448
        Me.TextBox9.Text = "0.00"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox1.Location = New System.Drawing.Point(788, 392)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(71, 21)
        Me.TextBox1.TabIndex = 447
        Me.TextBox1.Text = "0.00"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox11
        '
        Me.TextBox11.Enabled = False
        Me.TextBox11.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox11.Location = New System.Drawing.Point(788, 364)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(71, 21)
        Me.TextBox11.TabIndex = 446
        Me.TextBox11.Text = "0.00"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox12
        '
        Me.TextBox12.Enabled = False
        Me.TextBox12.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox12.Location = New System.Drawing.Point(788, 277)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(71, 21)
        Me.TextBox12.TabIndex = 444
        Me.TextBox12.Text = "0.00"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox13
        '
        Me.TextBox13.Enabled = False
        Me.TextBox13.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox13.Location = New System.Drawing.Point(788, 304)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(71, 21)
        Me.TextBox13.TabIndex = 445
        Me.TextBox13.Text = "0.00"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox8
        '
        Me.TextBox8.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox8.Location = New System.Drawing.Point(666, 333)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(116, 21)
        Me.TextBox8.TabIndex = 443
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(665, 336)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 15)
        Me.Label11.TabIndex = 433
        Me.Label11.Text = "0.00"
        '
        'TextBox14
        '
        Me.TextBox14.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox14.Location = New System.Drawing.Point(666, 392)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(116, 21)
        Me.TextBox14.TabIndex = 441
        '
        'TextBox15
        '
        Me.TextBox15.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox15.Location = New System.Drawing.Point(666, 364)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(116, 21)
        Me.TextBox15.TabIndex = 439
        '
        'TextBox23
        '
        Me.TextBox23.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox23.Location = New System.Drawing.Point(666, 277)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(116, 21)
        Me.TextBox23.TabIndex = 434
        '
        'TextBox24
        '
        Me.TextBox24.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox24.Location = New System.Drawing.Point(666, 304)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(116, 21)
        Me.TextBox24.TabIndex = 435
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker1.Location = New System.Drawing.Point(441, 309)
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
        Me.DateTimePicker2.Location = New System.Drawing.Point(191, 309)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(130, 21)
        Me.DateTimePicker2.TabIndex = 428
        Me.DateTimePicker2.Value = New Date(2022, 7, 11, 22, 7, 0, 0)
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker3.Location = New System.Drawing.Point(440, 278)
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
        Me.DateTimePicker4.Location = New System.Drawing.Point(191, 278)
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
        Me.Label19.Location = New System.Drawing.Point(353, 425)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(84, 15)
        Me.Label19.TabIndex = 423
        Me.Label19.Text = "SerialNumber"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(397, 398)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 15)
        Me.Label20.TabIndex = 421
        Me.Label20.Text = "Model"
        '
        'TextBox54
        '
        Me.TextBox54.Enabled = False
        Me.TextBox54.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox54.Location = New System.Drawing.Point(191, 394)
        Me.TextBox54.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(130, 21)
        Me.TextBox54.TabIndex = 420
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(146, 397)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 15)
        Me.Label23.TabIndex = 419
        Me.Label23.Text = "Brand"
        '
        'TextBox55
        '
        Me.TextBox55.Enabled = False
        Me.TextBox55.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox55.Location = New System.Drawing.Point(192, 451)
        Me.TextBox55.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(130, 21)
        Me.TextBox55.TabIndex = 418
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(68, 454)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(118, 15)
        Me.Label24.TabIndex = 417
        Me.Label24.Text = "Date of manufacture"
        '
        'TextBox56
        '
        Me.TextBox56.Enabled = False
        Me.TextBox56.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox56.Location = New System.Drawing.Point(192, 421)
        Me.TextBox56.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(130, 21)
        Me.TextBox56.TabIndex = 416
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(91, 424)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 15)
        Me.Label4.TabIndex = 415
        Me.Label4.Text = "Equipment Type"
        '
        'TextBox59
        '
        Me.TextBox59.Enabled = False
        Me.TextBox59.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox59.Location = New System.Drawing.Point(439, 421)
        Me.TextBox59.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(122, 21)
        Me.TextBox59.TabIndex = 424
        '
        'TextBox50
        '
        Me.TextBox50.Enabled = False
        Me.TextBox50.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox50.Location = New System.Drawing.Point(439, 394)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(122, 21)
        Me.TextBox50.TabIndex = 422
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(865, 277)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(218, 147)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 414
        Me.PictureBox2.TabStop = False
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.ForeColor = System.Drawing.Color.Red
        Me.TextBox5.Location = New System.Drawing.Point(141, 837)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(89, 21)
        Me.TextBox5.TabIndex = 477
        Me.TextBox5.Text = "0.00"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(466, 770)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(174, 21)
        Me.TextBox3.TabIndex = 474
        Me.TextBox3.Text = "0"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(466, 802)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(174, 21)
        Me.TextBox17.TabIndex = 470
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(366, 803)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 15)
        Me.Label28.TabIndex = 473
        Me.Label28.Text = "Credit Card #"
        '
        'ComboBox4
        '
        Me.ComboBox4.DisplayMember = "RepairShopName"
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Visa", "MasterCard", "American Express", "Discover Card"})
        Me.ComboBox4.Location = New System.Drawing.Point(141, 802)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(189, 23)
        Me.ComboBox4.TabIndex = 469
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(24, 806)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(98, 15)
        Me.Label27.TabIndex = 472
        Me.Label27.Text = "Credit Card Type"
        '
        'ComboBox3
        '
        Me.ComboBox3.DisplayMember = "RepairShopName"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(141, 768)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(189, 23)
        Me.ComboBox3.TabIndex = 468
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(26, 773)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 15)
        Me.Label25.TabIndex = 471
        Me.Label25.Text = "Deposit  Method"
        '
        'TextBox58
        '
        Me.TextBox58.ForeColor = System.Drawing.Color.Red
        Me.TextBox58.Location = New System.Drawing.Point(358, 838)
        Me.TextBox58.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(88, 21)
        Me.TextBox58.TabIndex = 467
        Me.TextBox58.Text = "0.00"
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.SystemColors.Control
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.ForeColor = System.Drawing.Color.Red
        Me.Label56.Location = New System.Drawing.Point(253, 842)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(95, 15)
        Me.Label56.TabIndex = 466
        Me.Label56.Text = "Others Charges"
        '
        'TextBox48
        '
        Me.TextBox48.Enabled = False
        Me.TextBox48.ForeColor = System.Drawing.Color.Red
        Me.TextBox48.Location = New System.Drawing.Point(553, 871)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(89, 21)
        Me.TextBox48.TabIndex = 465
        Me.TextBox48.Text = "0.00"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox30
        '
        Me.TextBox30.Enabled = False
        Me.TextBox30.ForeColor = System.Drawing.Color.Red
        Me.TextBox30.Location = New System.Drawing.Point(357, 906)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(89, 21)
        Me.TextBox30.TabIndex = 463
        Me.TextBox30.Text = "0.00"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox28
        '
        Me.TextBox28.Enabled = False
        Me.TextBox28.ForeColor = System.Drawing.Color.Red
        Me.TextBox28.Location = New System.Drawing.Point(553, 838)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(89, 21)
        Me.TextBox28.TabIndex = 461
        Me.TextBox28.Text = "0.00"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox40
        '
        Me.TextBox40.Enabled = False
        Me.TextBox40.ForeColor = System.Drawing.Color.Red
        Me.TextBox40.Location = New System.Drawing.Point(553, 933)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(89, 21)
        Me.TextBox40.TabIndex = 459
        Me.TextBox40.Text = "0.00"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox41
        '
        Me.TextBox41.Enabled = False
        Me.TextBox41.ForeColor = System.Drawing.Color.Green
        Me.TextBox41.Location = New System.Drawing.Point(357, 935)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(89, 21)
        Me.TextBox41.TabIndex = 458
        Me.TextBox41.Text = "0.00"
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox42
        '
        Me.TextBox42.Enabled = False
        Me.TextBox42.ForeColor = System.Drawing.Color.Red
        Me.TextBox42.Location = New System.Drawing.Point(554, 907)
        Me.TextBox42.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(89, 21)
        Me.TextBox42.TabIndex = 457
        Me.TextBox42.Text = "0.00"
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.Enabled = False
        Me.TextBox4.ForeColor = System.Drawing.Color.Red
        Me.TextBox4.Location = New System.Drawing.Point(358, 871)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(88, 21)
        Me.TextBox4.TabIndex = 480
        Me.TextBox4.Text = "0.00"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox32
        '
        Me.TextBox32.Enabled = False
        Me.TextBox32.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox32.Location = New System.Drawing.Point(449, 985)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(103, 21)
        Me.TextBox32.TabIndex = 504
        Me.TextBox32.Text = "0.00"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox34
        '
        Me.TextBox34.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox34.Location = New System.Drawing.Point(641, 1044)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(208, 21)
        Me.TextBox34.TabIndex = 498
        '
        'TextBox43
        '
        Me.TextBox43.Enabled = False
        Me.TextBox43.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox43.Location = New System.Drawing.Point(877, 1040)
        Me.TextBox43.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(103, 21)
        Me.TextBox43.TabIndex = 503
        Me.TextBox43.Text = "0.00"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox44
        '
        Me.TextBox44.Enabled = False
        Me.TextBox44.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox44.Location = New System.Drawing.Point(877, 1103)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(103, 21)
        Me.TextBox44.TabIndex = 502
        Me.TextBox44.Text = "0.00"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox45
        '
        Me.TextBox45.Enabled = False
        Me.TextBox45.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox45.Location = New System.Drawing.Point(877, 1073)
        Me.TextBox45.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(103, 21)
        Me.TextBox45.TabIndex = 501
        Me.TextBox45.Text = "0.00"
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox46
        '
        Me.TextBox46.Enabled = False
        Me.TextBox46.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox46.Location = New System.Drawing.Point(877, 984)
        Me.TextBox46.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(103, 21)
        Me.TextBox46.TabIndex = 499
        Me.TextBox46.Text = "0.00"
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox47
        '
        Me.TextBox47.Enabled = False
        Me.TextBox47.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox47.Location = New System.Drawing.Point(877, 1013)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(103, 21)
        Me.TextBox47.TabIndex = 500
        Me.TextBox47.Text = "0.00"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox35
        '
        Me.TextBox35.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox35.Location = New System.Drawing.Point(641, 1104)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(208, 21)
        Me.TextBox35.TabIndex = 496
        '
        'TextBox36
        '
        Me.TextBox36.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox36.Location = New System.Drawing.Point(641, 1074)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(208, 21)
        Me.TextBox36.TabIndex = 494
        '
        'TextBox37
        '
        Me.TextBox37.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox37.Location = New System.Drawing.Point(641, 985)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(208, 21)
        Me.TextBox37.TabIndex = 489
        '
        'TextBox38
        '
        Me.TextBox38.ForeColor = System.Drawing.SystemColors.Highlight
        Me.TextBox38.Location = New System.Drawing.Point(641, 1014)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(208, 21)
        Me.TextBox38.TabIndex = 490
        '
        'TextBox39
        '
        Me.TextBox39.Enabled = False
        Me.TextBox39.Location = New System.Drawing.Point(352, 1011)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(91, 21)
        Me.TextBox39.TabIndex = 487
        '
        'TextBox49
        '
        Me.TextBox49.Enabled = False
        Me.TextBox49.Location = New System.Drawing.Point(93, 1011)
        Me.TextBox49.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(100, 21)
        Me.TextBox49.TabIndex = 485
        '
        'TextBox51
        '
        Me.TextBox51.Enabled = False
        Me.TextBox51.Location = New System.Drawing.Point(352, 981)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(91, 21)
        Me.TextBox51.TabIndex = 483
        '
        'TextBox52
        '
        Me.TextBox52.Enabled = False
        Me.TextBox52.Location = New System.Drawing.Point(93, 980)
        Me.TextBox52.Margin = New System.Windows.Forms.Padding(3, 8, 3, 8)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(100, 21)
        Me.TextBox52.TabIndex = 481
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(189, 1096)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 36)
        Me.Button1.TabIndex = 505
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(862, 1120)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(60, 21)
        Me.TextBox57.TabIndex = 506
        '
        'TextBox61
        '
        Me.TextBox61.Enabled = False
        Me.TextBox61.Location = New System.Drawing.Point(141, 869)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(89, 21)
        Me.TextBox61.TabIndex = 507
        Me.TextBox61.Text = "0"
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(749, 963)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(86, 21)
        Me.TextBox62.TabIndex = 510
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(1025, 1075)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(100, 21)
        Me.TextBox68.TabIndex = 511
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(877, 373)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(0, 15)
        Me.Label46.TabIndex = 512
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(650, 963)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(55, 21)
        Me.TextBox70.TabIndex = 513
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(358, 965)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(39, 21)
        Me.TextBox71.TabIndex = 514
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(558, 963)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(47, 21)
        Me.TextBox72.TabIndex = 515
        '
        'Check_InNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1107, 965)
        Me.Controls.Add(Me.TextBox72)
        Me.Controls.Add(Me.TextBox71)
        Me.Controls.Add(Me.TextBox70)
        Me.Controls.Add(Me.TextBox68)
        Me.Controls.Add(Me.TextBox62)
        Me.Controls.Add(Label40)
        Me.Controls.Add(Me.TextBox61)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Label48)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Label49)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Label50)
        Me.Controls.Add(Label51)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Label52)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Label18)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Label21)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Label29)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Label34)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Label22)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Label44)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Label43)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Label41)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Label54)
        Me.Controls.Add(Label53)
        Me.Controls.Add(Label47)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button5)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Check_InNew"
        Me.ShowIcon = False
        Me.Text = "Check-In"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CustomerNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ContractTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DPhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LicenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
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
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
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
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
End Class
