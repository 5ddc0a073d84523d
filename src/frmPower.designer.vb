<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPower
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmployee))
        Me.ToolStrip1 = New ToolStrip()
        Me.ToolStripLabel2 = New ToolStripLabel()
        Me.ToolStripTextBox2 = New ToolStripTextBox()
        Me.ToolStripLabel3 = New ToolStripLabel()
        Me.ToolStripTextBox3 = New ToolStripTextBox()
        Me.ToolStripButton9 = New ToolStripButton()
        Me.ToolStripButton2 = New ToolStripButton()
        Me.HYBindingNavigator = New BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New ToolStripButton()
        Me.BindingNavigatorSeparator = New ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New ToolStripTextBox()
        Me.BindingNavigatorCountItem = New ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New ToolStripButton()
        Me.BindingNavigatorSeparator2 = New ToolStripSeparator()
        Me.EmployeeBindingSource = New BindingSource(Me.components)
        Me.SplitContainer1 = New SplitContainer()
        Me.DataGridView1 = New DataGridView()
        Me.EmployeeIDDataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        Me.EmployeeNameDataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        Me.UserNDataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        Me.DPhoneDataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        Me.PosiDataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
        Me.Powers = New DataGridViewTextBoxColumn()
        Me.TabControl1 = New TabControl()
        Me.TabPage1 = New TabPage()
        Me.GroupBox25 = New GroupBox()
        Me.CheckBox120 = New CheckBox()
        Me.CheckBox121 = New CheckBox()
        Me.CheckBox122 = New CheckBox()
        Me.CheckBox123 = New CheckBox()
        Me.GroupBox1 = New GroupBox()
        Me.CheckBox1 = New CheckBox()
        Me.CheckBox2 = New CheckBox()
        Me.CheckBox3 = New CheckBox()
        Me.CheckBox4 = New CheckBox()
        Me.CheckBox5 = New CheckBox()
        Me.GroupBox45 = New GroupBox()
        Me.CheckBox194 = New CheckBox()
        Me.CheckBox196 = New CheckBox()
        Me.CheckBox201 = New CheckBox()
        Me.CheckBox202 = New CheckBox()
        Me.CheckBox203 = New CheckBox()
        Me.CheckBox204 = New CheckBox()
        Me.GroupBox30 = New GroupBox()
        Me.CheckBox136 = New CheckBox()
        Me.CheckBox138 = New CheckBox()
        Me.CheckBox140 = New CheckBox()
        Me.CheckBox141 = New CheckBox()
        Me.CheckBox142 = New CheckBox()
        Me.GroupBox29 = New GroupBox()
        Me.CheckBox137 = New CheckBox()
        Me.CheckBox139 = New CheckBox()
        Me.GroupBox28 = New GroupBox()
        Me.CheckBox132 = New CheckBox()
        Me.CheckBox133 = New CheckBox()
        Me.CheckBox134 = New CheckBox()
        Me.CheckBox135 = New CheckBox()
        Me.CheckBox200 = New CheckBox()
        Me.CheckBox205 = New CheckBox()
        Me.GroupBox27 = New GroupBox()
        Me.CheckBox128 = New CheckBox()
        Me.CheckBox129 = New CheckBox()
        Me.CheckBox130 = New CheckBox()
        Me.CheckBox131 = New CheckBox()
        Me.GroupBox26 = New GroupBox()
        Me.CheckBox124 = New CheckBox()
        Me.CheckBox125 = New CheckBox()
        Me.CheckBox126 = New CheckBox()
        Me.CheckBox127 = New CheckBox()
        Me.GroupBox4 = New GroupBox()
        Me.CheckBox16 = New CheckBox()
        Me.CheckBox17 = New CheckBox()
        Me.CheckBox18 = New CheckBox()
        Me.CheckBox19 = New CheckBox()
        Me.CheckBox20 = New CheckBox()
        Me.GroupBox5 = New GroupBox()
        Me.CheckBox21 = New CheckBox()
        Me.CheckBox22 = New CheckBox()
        Me.CheckBox23 = New CheckBox()
        Me.CheckBox24 = New CheckBox()
        Me.CheckBox25 = New CheckBox()
        Me.GroupBox3 = New GroupBox()
        Me.CheckBox11 = New CheckBox()
        Me.CheckBox12 = New CheckBox()
        Me.CheckBox13 = New CheckBox()
        Me.CheckBox14 = New CheckBox()
        Me.CheckBox15 = New CheckBox()
        Me.GroupBox2 = New GroupBox()
        Me.CheckBox6 = New CheckBox()
        Me.CheckBox7 = New CheckBox()
        Me.CheckBox8 = New CheckBox()
        Me.CheckBox9 = New CheckBox()
        Me.CheckBox10 = New CheckBox()
        Me.TabPage2 = New TabPage()
        Me.GroupBox14 = New GroupBox()
        Me.CheckBox68 = New CheckBox()
        Me.CheckBox69 = New CheckBox()
        Me.CheckBox237 = New CheckBox()
        Me.GroupBox13 = New GroupBox()
        Me.CheckBox61 = New CheckBox()
        Me.CheckBox62 = New CheckBox()
        Me.CheckBox64 = New CheckBox()
        Me.CheckBox65 = New CheckBox()
        Me.CheckBox219 = New CheckBox()
        Me.GroupBox12 = New GroupBox()
        Me.CheckBox56 = New CheckBox()
        Me.CheckBox57 = New CheckBox()
        Me.CheckBox58 = New CheckBox()
        Me.CheckBox59 = New CheckBox()
        Me.CheckBox60 = New CheckBox()
        Me.GroupBox10 = New GroupBox()
        Me.CheckBox46 = New CheckBox()
        Me.CheckBox47 = New CheckBox()
        Me.CheckBox48 = New CheckBox()
        Me.CheckBox49 = New CheckBox()
        Me.CheckBox50 = New CheckBox()
        Me.GroupBox6 = New GroupBox()
        Me.CheckBox26 = New CheckBox()
        Me.CheckBox27 = New CheckBox()
        Me.CheckBox28 = New CheckBox()
        Me.CheckBox29 = New CheckBox()
        Me.CheckBox30 = New CheckBox()
        Me.GroupBox11 = New GroupBox()
        Me.CheckBox51 = New CheckBox()
        Me.CheckBox52 = New CheckBox()
        Me.CheckBox53 = New CheckBox()
        Me.CheckBox54 = New CheckBox()
        Me.CheckBox55 = New CheckBox()
        Me.GroupBox9 = New GroupBox()
        Me.CheckBox41 = New CheckBox()
        Me.CheckBox42 = New CheckBox()
        Me.CheckBox43 = New CheckBox()
        Me.CheckBox44 = New CheckBox()
        Me.CheckBox45 = New CheckBox()
        Me.GroupBox8 = New GroupBox()
        Me.CheckBox36 = New CheckBox()
        Me.CheckBox37 = New CheckBox()
        Me.CheckBox38 = New CheckBox()
        Me.CheckBox39 = New CheckBox()
        Me.CheckBox40 = New CheckBox()
        Me.GroupBox7 = New GroupBox()
        Me.CheckBox31 = New CheckBox()
        Me.CheckBox32 = New CheckBox()
        Me.CheckBox33 = New CheckBox()
        Me.CheckBox34 = New CheckBox()
        Me.CheckBox35 = New CheckBox()
        Me.TabPage3 = New TabPage()
        Me.GroupBox47 = New GroupBox()
        Me.CheckBox211 = New CheckBox()
        Me.CheckBox212 = New CheckBox()
        Me.CheckBox213 = New CheckBox()
        Me.CheckBox214 = New CheckBox()
        Me.CheckBox215 = New CheckBox()
        Me.CheckBox216 = New CheckBox()
        Me.CheckBox217 = New CheckBox()
        Me.CheckBox218 = New CheckBox()
        Me.CheckBox220 = New CheckBox()
        Me.GroupBox15 = New GroupBox()
        Me.CheckBox63 = New CheckBox()
        Me.CheckBox66 = New CheckBox()
        Me.CheckBox67 = New CheckBox()
        Me.CheckBox70 = New CheckBox()
        Me.CheckBox71 = New CheckBox()
        Me.CheckBox72 = New CheckBox()
        Me.GroupBox24 = New GroupBox()
        Me.CheckBox115 = New CheckBox()
        Me.CheckBox116 = New CheckBox()
        Me.CheckBox117 = New CheckBox()
        Me.CheckBox118 = New CheckBox()
        Me.CheckBox119 = New CheckBox()
        Me.GroupBox23 = New GroupBox()
        Me.CheckBox110 = New CheckBox()
        Me.CheckBox111 = New CheckBox()
        Me.CheckBox112 = New CheckBox()
        Me.CheckBox113 = New CheckBox()
        Me.CheckBox114 = New CheckBox()
        Me.GroupBox22 = New GroupBox()
        Me.CheckBox105 = New CheckBox()
        Me.CheckBox106 = New CheckBox()
        Me.CheckBox107 = New CheckBox()
        Me.CheckBox108 = New CheckBox()
        Me.CheckBox109 = New CheckBox()
        Me.GroupBox21 = New GroupBox()
        Me.CheckBox100 = New CheckBox()
        Me.CheckBox101 = New CheckBox()
        Me.CheckBox102 = New CheckBox()
        Me.CheckBox103 = New CheckBox()
        Me.CheckBox104 = New CheckBox()
        Me.GroupBox20 = New GroupBox()
        Me.CheckBox95 = New CheckBox()
        Me.CheckBox96 = New CheckBox()
        Me.CheckBox97 = New CheckBox()
        Me.CheckBox98 = New CheckBox()
        Me.CheckBox99 = New CheckBox()
        Me.GroupBox19 = New GroupBox()
        Me.CheckBox90 = New CheckBox()
        Me.CheckBox91 = New CheckBox()
        Me.CheckBox92 = New CheckBox()
        Me.CheckBox93 = New CheckBox()
        Me.CheckBox94 = New CheckBox()
        Me.GroupBox18 = New GroupBox()
        Me.CheckBox85 = New CheckBox()
        Me.CheckBox86 = New CheckBox()
        Me.CheckBox87 = New CheckBox()
        Me.CheckBox88 = New CheckBox()
        Me.CheckBox89 = New CheckBox()
        Me.GroupBox17 = New GroupBox()
        Me.CheckBox80 = New CheckBox()
        Me.CheckBox81 = New CheckBox()
        Me.CheckBox82 = New CheckBox()
        Me.CheckBox83 = New CheckBox()
        Me.CheckBox84 = New CheckBox()
        Me.GroupBox16 = New GroupBox()
        Me.CheckBox73 = New CheckBox()
        Me.CheckBox74 = New CheckBox()
        Me.CheckBox75 = New CheckBox()
        Me.CheckBox76 = New CheckBox()
        Me.CheckBox77 = New CheckBox()
        Me.CheckBox78 = New CheckBox()
        Me.CheckBox79 = New CheckBox()
        Me.TabPage6 = New TabPage()
        Me.GroupBox48 = New GroupBox()
        Me.CheckBox221 = New CheckBox()
        Me.CheckBox222 = New CheckBox()
        Me.CheckBox223 = New CheckBox()
        Me.CheckBox224 = New CheckBox()
        Me.CheckBox225 = New CheckBox()
        Me.CheckBox226 = New CheckBox()
        Me.CheckBox227 = New CheckBox()
        Me.CheckBox228 = New CheckBox()
        Me.CheckBox238 = New CheckBox()
        Me.GroupBox35 = New GroupBox()
        Me.CheckBox163 = New CheckBox()
        Me.CheckBox166 = New CheckBox()
        Me.CheckBox167 = New CheckBox()
        Me.GroupBox34 = New GroupBox()
        Me.CheckBox158 = New CheckBox()
        Me.CheckBox159 = New CheckBox()
        Me.CheckBox160 = New CheckBox()
        Me.CheckBox161 = New CheckBox()
        Me.CheckBox162 = New CheckBox()
        Me.GroupBox33 = New GroupBox()
        Me.CheckBox153 = New CheckBox()
        Me.CheckBox154 = New CheckBox()
        Me.CheckBox155 = New CheckBox()
        Me.CheckBox156 = New CheckBox()
        Me.CheckBox157 = New CheckBox()
        Me.GroupBox32 = New GroupBox()
        Me.CheckBox148 = New CheckBox()
        Me.CheckBox149 = New CheckBox()
        Me.CheckBox150 = New CheckBox()
        Me.CheckBox151 = New CheckBox()
        Me.CheckBox152 = New CheckBox()
        Me.GroupBox31 = New GroupBox()
        Me.CheckBox143 = New CheckBox()
        Me.CheckBox144 = New CheckBox()
        Me.CheckBox145 = New CheckBox()
        Me.CheckBox146 = New CheckBox()
        Me.CheckBox147 = New CheckBox()
        Me.TabPage7 = New TabPage()
        Me.GroupBox46 = New GroupBox()
        Me.CheckBox206 = New CheckBox()
        Me.CheckBox207 = New CheckBox()
        Me.CheckBox208 = New CheckBox()
        Me.CheckBox209 = New CheckBox()
        Me.CheckBox210 = New CheckBox()
        Me.GroupBox40 = New GroupBox()
        Me.CheckBox186 = New CheckBox()
        Me.CheckBox187 = New CheckBox()
        Me.CheckBox188 = New CheckBox()
        Me.CheckBox189 = New CheckBox()
        Me.GroupBox39 = New GroupBox()
        Me.CheckBox181 = New CheckBox()
        Me.CheckBox182 = New CheckBox()
        Me.CheckBox183 = New CheckBox()
        Me.CheckBox184 = New CheckBox()
        Me.CheckBox185 = New CheckBox()
        Me.GroupBox38 = New GroupBox()
        Me.CheckBox176 = New CheckBox()
        Me.CheckBox177 = New CheckBox()
        Me.CheckBox178 = New CheckBox()
        Me.CheckBox179 = New CheckBox()
        Me.CheckBox180 = New CheckBox()
        Me.GroupBox37 = New GroupBox()
        Me.CheckBox171 = New CheckBox()
        Me.CheckBox172 = New CheckBox()
        Me.CheckBox173 = New CheckBox()
        Me.CheckBox174 = New CheckBox()
        Me.CheckBox175 = New CheckBox()
        Me.GroupBox36 = New GroupBox()
        Me.CheckBox164 = New CheckBox()
        Me.CheckBox165 = New CheckBox()
        Me.CheckBox168 = New CheckBox()
        Me.CheckBox169 = New CheckBox()
        Me.CheckBox170 = New CheckBox()
        Me.TabPage8 = New TabPage()
        Me.GroupBox49 = New GroupBox()
        Me.CheckBox229 = New CheckBox()
        Me.CheckBox230 = New CheckBox()
        Me.CheckBox231 = New CheckBox()
        Me.CheckBox232 = New CheckBox()
        Me.CheckBox233 = New CheckBox()
        Me.CheckBox234 = New CheckBox()
        Me.CheckBox235 = New CheckBox()
        Me.CheckBox236 = New CheckBox()
        Me.GroupBox43 = New GroupBox()
        Me.CheckBox190 = New CheckBox()
        Me.CheckBox192 = New CheckBox()
        Me.GroupBox42 = New GroupBox()
        Me.CheckBox195 = New CheckBox()
        Me.CheckBox197 = New CheckBox()
        Me.GroupBox41 = New GroupBox()
        Me.CheckBox191 = New CheckBox()
        Me.CheckBox193 = New CheckBox()
        Me.TabPage9 = New TabPage()
        Me.GroupBox44 = New GroupBox()
        Me.CheckBox198 = New CheckBox()
        Me.CheckBox199 = New CheckBox()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New ToolStripItem() {Me.ToolStripLabel2, Me.ToolStripTextBox2, Me.ToolStripLabel3, Me.ToolStripTextBox3, Me.ToolStripButton9, Me.ToolStripButton2})
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Text = "User Name"
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Text = "Password"
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Text = "Save"
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "Close"
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.TextBox.MinimumSize = New Size(120, 0)
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.TextBox.MinimumSize = New Size(120, 0)
        '
        'HYBindingNavigator
        '
        Me.HYBindingNavigator.AddNewItem = Nothing
        Me.HYBindingNavigator.BindingSource = Me.EmployeeBindingSource
        Me.HYBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.HYBindingNavigator.DeleteItem = Nothing
        Me.HYBindingNavigator.Items.AddRange(New ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.HYBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.HYBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.HYBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.HYBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.HYBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.HYBindingNavigator.Name = "HYBindingNavigator"
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMoveNextItem.DisplayStyle = ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveLastItem.DisplayStyle = ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New Size(50, 25)
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        '
        'EmployeeBindingSource
        '
        Me.EmployeeBindingSource.DataSource = GetType(Employee)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = DockStyle.Fill
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = Orientation.Horizontal
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New Size(1180, 650)
        Me.SplitContainer1.SplitterDistance = 200
        Me.EmployeeIDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.EmployeeIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.EmployeeIDDataGridViewTextBoxColumn.Name = "EmployeeIDDataGridViewTextBoxColumn"
        Me.EmployeeNameDataGridViewTextBoxColumn.DataPropertyName = "EmployeeName"
        Me.EmployeeNameDataGridViewTextBoxColumn.HeaderText = "Employee Name"
        Me.EmployeeNameDataGridViewTextBoxColumn.Name = "EmployeeNameDataGridViewTextBoxColumn"
        Me.UserNDataGridViewTextBoxColumn.DataPropertyName = "UserN"
        Me.UserNDataGridViewTextBoxColumn.HeaderText = "User Name"
        Me.UserNDataGridViewTextBoxColumn.Name = "UserNDataGridViewTextBoxColumn"
        Me.DPhoneDataGridViewTextBoxColumn.DataPropertyName = "Phone"
        Me.DPhoneDataGridViewTextBoxColumn.HeaderText = "Phone Number"
        Me.DPhoneDataGridViewTextBoxColumn.Name = "DPhoneDataGridViewTextBoxColumn"
        Me.PosiDataGridViewTextBoxColumn.DataPropertyName = "Posi"
        Me.PosiDataGridViewTextBoxColumn.HeaderText = "Place of work"
        Me.PosiDataGridViewTextBoxColumn.Name = "PosiDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.Powers.DataPropertyName = "Powers"
        Me.Powers.HeaderText = "Powers"
        Me.Powers.Name = "Powers"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.Columns.AddRange(New DataGridViewColumn() {Me.EmployeeIDDataGridViewTextBoxColumn, Me.EmployeeNameDataGridViewTextBoxColumn, Me.UserNDataGridViewTextBoxColumn, Me.DPhoneDataGridViewTextBoxColumn, Me.PosiDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.Powers})
        Me.DataGridView1.DataSource = Me.EmployeeBindingSource
        Me.DataGridView1.Dock = DockStyle.Fill
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage6, Me.TabPage7, Me.TabPage8, Me.TabPage9})
        Me.TabControl1.Dock = DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.AddRange(New Control() {Me.GroupBox25, Me.GroupBox1, Me.GroupBox45, Me.GroupBox30, Me.GroupBox29, Me.GroupBox28, Me.GroupBox27, Me.GroupBox26, Me.GroupBox4, Me.GroupBox5, Me.GroupBox3, Me.GroupBox2})
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Customers"
        Me.GroupBox25.Controls.AddRange(New Control() {Me.CheckBox123, Me.CheckBox122, Me.CheckBox121, Me.CheckBox120})
        Me.GroupBox25.Location = New Point(6, 6)
        Me.GroupBox25.Size = New Size(280, 122)
        Me.GroupBox25.Text = "120 - 123"
        Me.CheckBox120.Dock = DockStyle.Top
        Me.CheckBox120.Text = "120"
        Me.CheckBox121.Dock = DockStyle.Top
        Me.CheckBox121.Text = "121"
        Me.CheckBox122.Dock = DockStyle.Top
        Me.CheckBox122.Text = "122"
        Me.CheckBox123.Dock = DockStyle.Top
        Me.CheckBox123.Text = "123"
        Me.GroupBox1.Controls.AddRange(New Control() {Me.CheckBox5, Me.CheckBox4, Me.CheckBox3, Me.CheckBox2, Me.CheckBox1})
        Me.GroupBox1.Location = New Point(292, 6)
        Me.GroupBox1.Size = New Size(280, 146)
        Me.GroupBox1.Text = "1 - 5"
        Me.CheckBox1.Dock = DockStyle.Top
        Me.CheckBox1.Text = "1"
        Me.CheckBox2.Dock = DockStyle.Top
        Me.CheckBox2.Text = "2"
        Me.CheckBox3.Dock = DockStyle.Top
        Me.CheckBox3.Text = "Customers"
        Me.CheckBox4.Dock = DockStyle.Top
        Me.CheckBox4.Text = "4"
        Me.CheckBox5.Dock = DockStyle.Top
        Me.CheckBox5.Text = "5"
        Me.GroupBox45.Controls.AddRange(New Control() {Me.CheckBox204, Me.CheckBox203, Me.CheckBox202, Me.CheckBox201, Me.CheckBox196, Me.CheckBox194})
        Me.GroupBox45.Location = New Point(578, 6)
        Me.GroupBox45.Size = New Size(280, 170)
        Me.GroupBox45.Text = "194 - 204"
        Me.CheckBox194.Dock = DockStyle.Top
        Me.CheckBox194.Text = "194"
        Me.CheckBox196.Dock = DockStyle.Top
        Me.CheckBox196.Text = "196"
        Me.CheckBox201.Dock = DockStyle.Top
        Me.CheckBox201.Text = "201"
        Me.CheckBox202.Dock = DockStyle.Top
        Me.CheckBox202.Text = "Database backup and restore (home page)"
        Me.CheckBox203.Dock = DockStyle.Top
        Me.CheckBox203.Text = "Equipment maintenance Expenses (home page)"
        Me.CheckBox204.Dock = DockStyle.Top
        Me.CheckBox204.Text = "204"
        Me.GroupBox30.Controls.AddRange(New Control() {Me.CheckBox142, Me.CheckBox141, Me.CheckBox140, Me.CheckBox138, Me.CheckBox136})
        Me.GroupBox30.Location = New Point(864, 6)
        Me.GroupBox30.Size = New Size(280, 146)
        Me.GroupBox30.Text = "136 - 142"
        Me.CheckBox136.Dock = DockStyle.Top
        Me.CheckBox136.Text = "136"
        Me.CheckBox138.Dock = DockStyle.Top
        Me.CheckBox138.Text = "138"
        Me.CheckBox140.Dock = DockStyle.Top
        Me.CheckBox140.Text = "140"
        Me.CheckBox141.Dock = DockStyle.Top
        Me.CheckBox141.Text = "141"
        Me.CheckBox142.Dock = DockStyle.Top
        Me.CheckBox142.Text = "142"
        Me.GroupBox29.Controls.AddRange(New Control() {Me.CheckBox139, Me.CheckBox137})
        Me.GroupBox29.Location = New Point(6, 134)
        Me.GroupBox29.Size = New Size(280, 74)
        Me.GroupBox29.Text = "137 - 139"
        Me.CheckBox137.Dock = DockStyle.Top
        Me.CheckBox137.Text = "137"
        Me.CheckBox139.Dock = DockStyle.Top
        Me.CheckBox139.Text = "139"
        Me.GroupBox28.Controls.AddRange(New Control() {Me.CheckBox205, Me.CheckBox200, Me.CheckBox135, Me.CheckBox134, Me.CheckBox133, Me.CheckBox132})
        Me.GroupBox28.Location = New Point(292, 158)
        Me.GroupBox28.Size = New Size(280, 170)
        Me.GroupBox28.Text = "132 - 205"
        Me.CheckBox132.Dock = DockStyle.Top
        Me.CheckBox132.Text = "132"
        Me.CheckBox133.Dock = DockStyle.Top
        Me.CheckBox133.Text = "133"
        Me.CheckBox134.Dock = DockStyle.Top
        Me.CheckBox134.Text = "134"
        Me.CheckBox135.Dock = DockStyle.Top
        Me.CheckBox135.Text = "135"
        Me.CheckBox200.Dock = DockStyle.Top
        Me.CheckBox200.Text = "Database backup and restore"
        Me.CheckBox205.Dock = DockStyle.Top
        Me.CheckBox205.Text = "205"
        Me.GroupBox27.Controls.AddRange(New Control() {Me.CheckBox131, Me.CheckBox130, Me.CheckBox129, Me.CheckBox128})
        Me.GroupBox27.Location = New Point(864, 158)
        Me.GroupBox27.Size = New Size(280, 122)
        Me.GroupBox27.Text = "128 - 131"
        Me.CheckBox128.Dock = DockStyle.Top
        Me.CheckBox128.Text = "128"
        Me.CheckBox129.Dock = DockStyle.Top
        Me.CheckBox129.Text = "129"
        Me.CheckBox130.Dock = DockStyle.Top
        Me.CheckBox130.Text = "130"
        Me.CheckBox131.Dock = DockStyle.Top
        Me.CheckBox131.Text = "131"
        Me.GroupBox26.Controls.AddRange(New Control() {Me.CheckBox127, Me.CheckBox126, Me.CheckBox125, Me.CheckBox124})
        Me.GroupBox26.Location = New Point(578, 182)
        Me.GroupBox26.Size = New Size(280, 122)
        Me.GroupBox26.Text = "124 - 127"
        Me.CheckBox124.Dock = DockStyle.Top
        Me.CheckBox124.Text = "124"
        Me.CheckBox125.Dock = DockStyle.Top
        Me.CheckBox125.Text = "125"
        Me.CheckBox126.Dock = DockStyle.Top
        Me.CheckBox126.Text = "126"
        Me.CheckBox127.Dock = DockStyle.Top
        Me.CheckBox127.Text = "127"
        Me.GroupBox4.Controls.AddRange(New Control() {Me.CheckBox20, Me.CheckBox19, Me.CheckBox18, Me.CheckBox17, Me.CheckBox16})
        Me.GroupBox4.Location = New Point(6, 214)
        Me.GroupBox4.Size = New Size(280, 146)
        Me.GroupBox4.Text = "16 - 20"
        Me.CheckBox16.Dock = DockStyle.Top
        Me.CheckBox16.Text = "16"
        Me.CheckBox17.Dock = DockStyle.Top
        Me.CheckBox17.Text = "17"
        Me.CheckBox18.Dock = DockStyle.Top
        Me.CheckBox18.Text = "18"
        Me.CheckBox19.Dock = DockStyle.Top
        Me.CheckBox19.Text = "19"
        Me.CheckBox20.Dock = DockStyle.Top
        Me.CheckBox20.Text = "20"
        Me.GroupBox5.Controls.AddRange(New Control() {Me.CheckBox25, Me.CheckBox24, Me.CheckBox23, Me.CheckBox22, Me.CheckBox21})
        Me.GroupBox5.Location = New Point(864, 286)
        Me.GroupBox5.Size = New Size(280, 146)
        Me.GroupBox5.Text = "21 - 25"
        Me.CheckBox21.Dock = DockStyle.Top
        Me.CheckBox21.Text = "Modify customer"
        Me.CheckBox22.Dock = DockStyle.Top
        Me.CheckBox22.Text = "22"
        Me.CheckBox23.Dock = DockStyle.Top
        Me.CheckBox23.Text = "23"
        Me.CheckBox24.Dock = DockStyle.Top
        Me.CheckBox24.Text = "24"
        Me.CheckBox25.Dock = DockStyle.Top
        Me.CheckBox25.Text = "25"
        Me.GroupBox3.Controls.AddRange(New Control() {Me.CheckBox15, Me.CheckBox14, Me.CheckBox13, Me.CheckBox12, Me.CheckBox11})
        Me.GroupBox3.Location = New Point(578, 310)
        Me.GroupBox3.Size = New Size(280, 146)
        Me.GroupBox3.Text = "11 - 15"
        Me.CheckBox11.Dock = DockStyle.Top
        Me.CheckBox11.Text = "11"
        Me.CheckBox12.Dock = DockStyle.Top
        Me.CheckBox12.Text = "12"
        Me.CheckBox13.Dock = DockStyle.Top
        Me.CheckBox13.Text = "13"
        Me.CheckBox14.Dock = DockStyle.Top
        Me.CheckBox14.Text = "14"
        Me.CheckBox15.Dock = DockStyle.Top
        Me.CheckBox15.Text = "New customer"
        Me.GroupBox2.Controls.AddRange(New Control() {Me.CheckBox10, Me.CheckBox9, Me.CheckBox8, Me.CheckBox7, Me.CheckBox6})
        Me.GroupBox2.Location = New Point(292, 334)
        Me.GroupBox2.Size = New Size(280, 146)
        Me.GroupBox2.Text = "6 - 10"
        Me.CheckBox6.Dock = DockStyle.Top
        Me.CheckBox6.Text = "6"
        Me.CheckBox7.Dock = DockStyle.Top
        Me.CheckBox7.Text = "7"
        Me.CheckBox8.Dock = DockStyle.Top
        Me.CheckBox8.Text = "8"
        Me.CheckBox9.Dock = DockStyle.Top
        Me.CheckBox9.Text = "Customer by ID"
        Me.CheckBox10.Dock = DockStyle.Top
        Me.CheckBox10.Text = "10"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.AddRange(New Control() {Me.GroupBox14, Me.GroupBox13, Me.GroupBox12, Me.GroupBox10, Me.GroupBox6, Me.GroupBox11, Me.GroupBox9, Me.GroupBox8, Me.GroupBox7})
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Equipment"
        Me.GroupBox14.Controls.AddRange(New Control() {Me.CheckBox237, Me.CheckBox69, Me.CheckBox68})
        Me.GroupBox14.Location = New Point(6, 6)
        Me.GroupBox14.Size = New Size(280, 98)
        Me.GroupBox14.Text = "68 - 237"
        Me.CheckBox68.Dock = DockStyle.Top
        Me.CheckBox68.Text = "68"
        Me.CheckBox69.Dock = DockStyle.Top
        Me.CheckBox69.Text = "Equipment status query"
        Me.CheckBox237.Dock = DockStyle.Top
        Me.CheckBox237.Text = "Customer List"
        Me.GroupBox13.Controls.AddRange(New Control() {Me.CheckBox219, Me.CheckBox65, Me.CheckBox64, Me.CheckBox62, Me.CheckBox61})
        Me.GroupBox13.Location = New Point(292, 6)
        Me.GroupBox13.Size = New Size(280, 146)
        Me.GroupBox13.Text = "61 - 219"
        Me.CheckBox61.Dock = DockStyle.Top
        Me.CheckBox61.Text = "61"
        Me.CheckBox62.Dock = DockStyle.Top
        Me.CheckBox62.Text = "62"
        Me.CheckBox64.Dock = DockStyle.Top
        Me.CheckBox64.Text = "64"
        Me.CheckBox65.Dock = DockStyle.Top
        Me.CheckBox65.Text = "65"
        Me.CheckBox219.Dock = DockStyle.Top
        Me.CheckBox219.Text = "Delete contract, Check Out"
        Me.GroupBox12.Controls.AddRange(New Control() {Me.CheckBox60, Me.CheckBox59, Me.CheckBox58, Me.CheckBox57, Me.CheckBox56})
        Me.GroupBox12.Location = New Point(578, 6)
        Me.GroupBox12.Size = New Size(280, 146)
        Me.GroupBox12.Text = "56 - 60"
        Me.CheckBox56.Dock = DockStyle.Top
        Me.CheckBox56.Text = "56"
        Me.CheckBox57.Dock = DockStyle.Top
        Me.CheckBox57.Text = "Search suppliers"
        Me.CheckBox58.Dock = DockStyle.Top
        Me.CheckBox58.Text = "Equipment maintenance records"
        Me.CheckBox59.Dock = DockStyle.Top
        Me.CheckBox59.Text = "59"
        Me.CheckBox60.Dock = DockStyle.Top
        Me.CheckBox60.Text = "60"
        Me.GroupBox10.Controls.AddRange(New Control() {Me.CheckBox50, Me.CheckBox49, Me.CheckBox48, Me.CheckBox47, Me.CheckBox46})
        Me.GroupBox10.Location = New Point(864, 6)
        Me.GroupBox10.Size = New Size(280, 146)
        Me.GroupBox10.Text = "46 - 50"
        Me.CheckBox46.Dock = DockStyle.Top
        Me.CheckBox46.Text = "46"
        Me.CheckBox47.Dock = DockStyle.Top
        Me.CheckBox47.Text = "47"
        Me.CheckBox48.Dock = DockStyle.Top
        Me.CheckBox48.Text = "Insurance"
        Me.CheckBox49.Dock = DockStyle.Top
        Me.CheckBox49.Text = "49"
        Me.CheckBox50.Dock = DockStyle.Top
        Me.CheckBox50.Text = "50"
        Me.GroupBox6.Controls.AddRange(New Control() {Me.CheckBox30, Me.CheckBox29, Me.CheckBox28, Me.CheckBox27, Me.CheckBox26})
        Me.GroupBox6.Location = New Point(6, 110)
        Me.GroupBox6.Size = New Size(280, 146)
        Me.GroupBox6.Text = "26 - 30"
        Me.CheckBox26.Dock = DockStyle.Top
        Me.CheckBox26.Text = "26"
        Me.CheckBox27.Dock = DockStyle.Top
        Me.CheckBox27.Text = "Search customers"
        Me.CheckBox28.Dock = DockStyle.Top
        Me.CheckBox28.Text = "Equipment"
        Me.CheckBox29.Dock = DockStyle.Top
        Me.CheckBox29.Text = "29"
        Me.CheckBox30.Dock = DockStyle.Top
        Me.CheckBox30.Text = "30"
        Me.GroupBox11.Controls.AddRange(New Control() {Me.CheckBox55, Me.CheckBox54, Me.CheckBox53, Me.CheckBox52, Me.CheckBox51})
        Me.GroupBox11.Location = New Point(292, 158)
        Me.GroupBox11.Size = New Size(280, 146)
        Me.GroupBox11.Text = "51 - 55"
        Me.CheckBox51.Dock = DockStyle.Top
        Me.CheckBox51.Text = "Update supplier"
        Me.CheckBox52.Dock = DockStyle.Top
        Me.CheckBox52.Text = "52"
        Me.CheckBox53.Dock = DockStyle.Top
        Me.CheckBox53.Text = "53"
        Me.CheckBox54.Dock = DockStyle.Top
        Me.CheckBox54.Text = "54"
        Me.CheckBox55.Dock = DockStyle.Top
        Me.CheckBox55.Text = "55"
        Me.GroupBox9.Controls.AddRange(New Control() {Me.CheckBox45, Me.CheckBox44, Me.CheckBox43, Me.CheckBox42, Me.CheckBox41})
        Me.GroupBox9.Location = New Point(578, 158)
        Me.GroupBox9.Size = New Size(280, 146)
        Me.GroupBox9.Text = "41 - 45"
        Me.CheckBox41.Dock = DockStyle.Top
        Me.CheckBox41.Text = "41"
        Me.CheckBox42.Dock = DockStyle.Top
        Me.CheckBox42.Text = "42"
        Me.CheckBox43.Dock = DockStyle.Top
        Me.CheckBox43.Text = "Booking&Contract page"
        Me.CheckBox44.Dock = DockStyle.Top
        Me.CheckBox44.Text = "44"
        Me.CheckBox45.Dock = DockStyle.Top
        Me.CheckBox45.Text = "Supplier by ID"
        Me.GroupBox8.Controls.AddRange(New Control() {Me.CheckBox40, Me.CheckBox39, Me.CheckBox38, Me.CheckBox37, Me.CheckBox36})
        Me.GroupBox8.Location = New Point(864, 158)
        Me.GroupBox8.Size = New Size(280, 146)
        Me.GroupBox8.Text = "36 - 40"
        Me.CheckBox36.Dock = DockStyle.Top
        Me.CheckBox36.Text = "36"
        Me.CheckBox37.Dock = DockStyle.Top
        Me.CheckBox37.Text = "37"
        Me.CheckBox38.Dock = DockStyle.Top
        Me.CheckBox38.Text = "38"
        Me.CheckBox39.Dock = DockStyle.Top
        Me.CheckBox39.Text = "Supplier list"
        Me.CheckBox40.Dock = DockStyle.Top
        Me.CheckBox40.Text = "40"
        Me.GroupBox7.Controls.AddRange(New Control() {Me.CheckBox35, Me.CheckBox34, Me.CheckBox33, Me.CheckBox32, Me.CheckBox31})
        Me.GroupBox7.Location = New Point(6, 262)
        Me.GroupBox7.Size = New Size(280, 146)
        Me.GroupBox7.Text = "31 - 35"
        Me.CheckBox31.Dock = DockStyle.Top
        Me.CheckBox31.Text = "31"
        Me.CheckBox32.Dock = DockStyle.Top
        Me.CheckBox32.Text = "32"
        Me.CheckBox33.Dock = DockStyle.Top
        Me.CheckBox33.Text = "Schedule"
        Me.CheckBox34.Dock = DockStyle.Top
        Me.CheckBox34.Text = "34"
        Me.CheckBox35.Dock = DockStyle.Top
        Me.CheckBox35.Text = "35"
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.AddRange(New Control() {Me.GroupBox47, Me.GroupBox15, Me.GroupBox24, Me.GroupBox23, Me.GroupBox22, Me.GroupBox21, Me.GroupBox20, Me.GroupBox19, Me.GroupBox18, Me.GroupBox17, Me.GroupBox16})
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Booking&Contract"
        Me.GroupBox47.Controls.AddRange(New Control() {Me.CheckBox220, Me.CheckBox218, Me.CheckBox217, Me.CheckBox216, Me.CheckBox215, Me.CheckBox214, Me.CheckBox213, Me.CheckBox212, Me.CheckBox211})
        Me.GroupBox47.Location = New Point(6, 6)
        Me.GroupBox47.Size = New Size(280, 242)
        Me.GroupBox47.Text = "211 - 220"
        Me.CheckBox211.Dock = DockStyle.Top
        Me.CheckBox211.Text = "New invoice"
        Me.CheckBox212.Dock = DockStyle.Top
        Me.CheckBox212.Text = "Check In"
        Me.CheckBox213.Dock = DockStyle.Top
        Me.CheckBox213.Text = "Contracts List"
        Me.CheckBox214.Dock = DockStyle.Top
        Me.CheckBox214.Text = "Pay Invoice"
        Me.CheckBox215.Dock = DockStyle.Top
        Me.CheckBox215.Text = "215"
        Me.CheckBox216.Dock = DockStyle.Top
        Me.CheckBox216.Text = "Modify contract"
        Me.CheckBox217.Dock = DockStyle.Top
        Me.CheckBox217.Text = "217"
        Me.CheckBox218.Dock = DockStyle.Top
        Me.CheckBox218.Text = "Rental Now, New Booking"
        Me.CheckBox220.Dock = DockStyle.Top
        Me.CheckBox220.Text = "Print and export contracts"
        Me.GroupBox15.Controls.AddRange(New Control() {Me.CheckBox72, Me.CheckBox71, Me.CheckBox70, Me.CheckBox67, Me.CheckBox66, Me.CheckBox63})
        Me.GroupBox15.Location = New Point(292, 6)
        Me.GroupBox15.Size = New Size(280, 170)
        Me.GroupBox15.Text = "63 - 72"
        Me.CheckBox63.Dock = DockStyle.Top
        Me.CheckBox63.Text = "Delete supplier"
        Me.CheckBox66.Dock = DockStyle.Top
        Me.CheckBox66.Text = "Schedule (side bar)"
        Me.CheckBox67.Dock = DockStyle.Top
        Me.CheckBox67.Text = "Status Settings"
        Me.CheckBox70.Dock = DockStyle.Top
        Me.CheckBox70.Text = "Booking (home page)"
        Me.CheckBox71.Dock = DockStyle.Top
        Me.CheckBox71.Text = "71"
        Me.CheckBox72.Dock = DockStyle.Top
        Me.CheckBox72.Text = "Booking"
        Me.GroupBox24.Controls.AddRange(New Control() {Me.CheckBox119, Me.CheckBox118, Me.CheckBox117, Me.CheckBox116, Me.CheckBox115})
        Me.GroupBox24.Location = New Point(578, 6)
        Me.GroupBox24.Size = New Size(280, 146)
        Me.GroupBox24.Text = "115 - 119"
        Me.CheckBox115.Dock = DockStyle.Top
        Me.CheckBox115.Text = "115"
        Me.CheckBox116.Dock = DockStyle.Top
        Me.CheckBox116.Text = "116"
        Me.CheckBox117.Dock = DockStyle.Top
        Me.CheckBox117.Text = "117"
        Me.CheckBox118.Dock = DockStyle.Top
        Me.CheckBox118.Text = "118"
        Me.CheckBox119.Dock = DockStyle.Top
        Me.CheckBox119.Text = "119"
        Me.GroupBox23.Controls.AddRange(New Control() {Me.CheckBox114, Me.CheckBox113, Me.CheckBox112, Me.CheckBox111, Me.CheckBox110})
        Me.GroupBox23.Location = New Point(864, 6)
        Me.GroupBox23.Size = New Size(280, 146)
        Me.GroupBox23.Text = "110 - 114"
        Me.CheckBox110.Dock = DockStyle.Top
        Me.CheckBox110.Text = "110"
        Me.CheckBox111.Dock = DockStyle.Top
        Me.CheckBox111.Text = "111"
        Me.CheckBox112.Dock = DockStyle.Top
        Me.CheckBox112.Text = "112"
        Me.CheckBox113.Dock = DockStyle.Top
        Me.CheckBox113.Text = "113"
        Me.CheckBox114.Dock = DockStyle.Top
        Me.CheckBox114.Text = "114"
        Me.GroupBox22.Controls.AddRange(New Control() {Me.CheckBox109, Me.CheckBox108, Me.CheckBox107, Me.CheckBox106, Me.CheckBox105})
        Me.GroupBox22.Location = New Point(578, 158)
        Me.GroupBox22.Size = New Size(280, 146)
        Me.GroupBox22.Text = "105 - 109"
        Me.CheckBox105.Dock = DockStyle.Top
        Me.CheckBox105.Text = "Accident records query"
        Me.CheckBox106.Dock = DockStyle.Top
        Me.CheckBox106.Text = "106"
        Me.CheckBox107.Dock = DockStyle.Top
        Me.CheckBox107.Text = "107"
        Me.CheckBox108.Dock = DockStyle.Top
        Me.CheckBox108.Text = "108"
        Me.CheckBox109.Dock = DockStyle.Top
        Me.CheckBox109.Text = "109"
        Me.GroupBox21.Controls.AddRange(New Control() {Me.CheckBox104, Me.CheckBox103, Me.CheckBox102, Me.CheckBox101, Me.CheckBox100})
        Me.GroupBox21.Location = New Point(864, 158)
        Me.GroupBox21.Size = New Size(280, 146)
        Me.GroupBox21.Text = "100 - 104"
        Me.CheckBox100.Dock = DockStyle.Top
        Me.CheckBox100.Text = "100"
        Me.CheckBox101.Dock = DockStyle.Top
        Me.CheckBox101.Text = "101"
        Me.CheckBox102.Dock = DockStyle.Top
        Me.CheckBox102.Text = "102"
        Me.CheckBox103.Dock = DockStyle.Top
        Me.CheckBox103.Text = "103"
        Me.CheckBox104.Dock = DockStyle.Top
        Me.CheckBox104.Text = "104"
        Me.GroupBox20.Controls.AddRange(New Control() {Me.CheckBox99, Me.CheckBox98, Me.CheckBox97, Me.CheckBox96, Me.CheckBox95})
        Me.GroupBox20.Location = New Point(292, 182)
        Me.GroupBox20.Size = New Size(280, 146)
        Me.GroupBox20.Text = "95 - 99"
        Me.CheckBox95.Dock = DockStyle.Top
        Me.CheckBox95.Text = "95"
        Me.CheckBox96.Dock = DockStyle.Top
        Me.CheckBox96.Text = "96"
        Me.CheckBox97.Dock = DockStyle.Top
        Me.CheckBox97.Text = "97"
        Me.CheckBox98.Dock = DockStyle.Top
        Me.CheckBox98.Text = "98"
        Me.CheckBox99.Dock = DockStyle.Top
        Me.CheckBox99.Text = "Maintenance query"
        Me.GroupBox19.Controls.AddRange(New Control() {Me.CheckBox94, Me.CheckBox93, Me.CheckBox92, Me.CheckBox91, Me.CheckBox90})
        Me.GroupBox19.Location = New Point(6, 254)
        Me.GroupBox19.Size = New Size(280, 146)
        Me.GroupBox19.Text = "90 - 94"
        Me.CheckBox90.Dock = DockStyle.Top
        Me.CheckBox90.Text = "90"
        Me.CheckBox91.Dock = DockStyle.Top
        Me.CheckBox91.Text = "91"
        Me.CheckBox92.Dock = DockStyle.Top
        Me.CheckBox92.Text = "92"
        Me.CheckBox93.Dock = DockStyle.Top
        Me.CheckBox93.Text = "Annual inspection query"
        Me.CheckBox94.Dock = DockStyle.Top
        Me.CheckBox94.Text = "94"
        Me.GroupBox18.Controls.AddRange(New Control() {Me.CheckBox89, Me.CheckBox88, Me.CheckBox87, Me.CheckBox86, Me.CheckBox85})
        Me.GroupBox18.Location = New Point(578, 310)
        Me.GroupBox18.Size = New Size(280, 146)
        Me.GroupBox18.Text = "85 - 89"
        Me.CheckBox85.Dock = DockStyle.Top
        Me.CheckBox85.Text = "85"
        Me.CheckBox86.Dock = DockStyle.Top
        Me.CheckBox86.Text = "86"
        Me.CheckBox87.Dock = DockStyle.Top
        Me.CheckBox87.Text = "87"
        Me.CheckBox88.Dock = DockStyle.Top
        Me.CheckBox88.Text = "88"
        Me.CheckBox89.Dock = DockStyle.Top
        Me.CheckBox89.Text = "89"
        Me.GroupBox17.Controls.AddRange(New Control() {Me.CheckBox84, Me.CheckBox83, Me.CheckBox82, Me.CheckBox81, Me.CheckBox80})
        Me.GroupBox17.Location = New Point(864, 310)
        Me.GroupBox17.Size = New Size(280, 146)
        Me.GroupBox17.Text = "80 - 84"
        Me.CheckBox80.Dock = DockStyle.Top
        Me.CheckBox80.Text = "80"
        Me.CheckBox81.Dock = DockStyle.Top
        Me.CheckBox81.Text = "81"
        Me.CheckBox82.Dock = DockStyle.Top
        Me.CheckBox82.Text = "82"
        Me.CheckBox83.Dock = DockStyle.Top
        Me.CheckBox83.Text = "83"
        Me.CheckBox84.Dock = DockStyle.Top
        Me.CheckBox84.Text = "84"
        Me.GroupBox16.Controls.AddRange(New Control() {Me.CheckBox79, Me.CheckBox78, Me.CheckBox77, Me.CheckBox76, Me.CheckBox75, Me.CheckBox74, Me.CheckBox73})
        Me.GroupBox16.Location = New Point(292, 334)
        Me.GroupBox16.Size = New Size(280, 194)
        Me.GroupBox16.Text = "73 - 79"
        Me.CheckBox73.Dock = DockStyle.Top
        Me.CheckBox73.Text = "73"
        Me.CheckBox74.Dock = DockStyle.Top
        Me.CheckBox74.Text = "74"
        Me.CheckBox75.Dock = DockStyle.Top
        Me.CheckBox75.Text = "Insurance companies"
        Me.CheckBox76.Dock = DockStyle.Top
        Me.CheckBox76.Text = "76"
        Me.CheckBox77.Dock = DockStyle.Top
        Me.CheckBox77.Text = "77"
        Me.CheckBox78.Dock = DockStyle.Top
        Me.CheckBox78.Text = "78"
        Me.CheckBox79.Dock = DockStyle.Top
        Me.CheckBox79.Text = "79"
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Controls.AddRange(New Control() {Me.GroupBox48, Me.GroupBox35, Me.GroupBox34, Me.GroupBox33, Me.GroupBox32, Me.GroupBox31})
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "Basic information"
        Me.GroupBox48.Controls.AddRange(New Control() {Me.CheckBox238, Me.CheckBox228, Me.CheckBox227, Me.CheckBox226, Me.CheckBox225, Me.CheckBox224, Me.CheckBox223, Me.CheckBox222, Me.CheckBox221})
        Me.GroupBox48.Location = New Point(6, 6)
        Me.GroupBox48.Size = New Size(280, 242)
        Me.GroupBox48.Text = "221 - 238"
        Me.CheckBox221.Dock = DockStyle.Top
        Me.CheckBox221.Text = "Dashboard, Summary Report"
        Me.CheckBox222.Dock = DockStyle.Top
        Me.CheckBox222.Text = "222"
        Me.CheckBox223.Dock = DockStyle.Top
        Me.CheckBox223.Text = "Payments Options"
        Me.CheckBox224.Dock = DockStyle.Top
        Me.CheckBox224.Text = "Tax and Charges"
        Me.CheckBox225.Dock = DockStyle.Top
        Me.CheckBox225.Text = "General Options"
        Me.CheckBox226.Dock = DockStyle.Top
        Me.CheckBox226.Text = "Brand and Model setting"
        Me.CheckBox227.Dock = DockStyle.Top
        Me.CheckBox227.Text = "Insurance company"
        Me.CheckBox228.Dock = DockStyle.Top
        Me.CheckBox228.Text = "Equipment type settings"
        Me.CheckBox238.Dock = DockStyle.Top
        Me.CheckBox238.Text = "238"
        Me.GroupBox35.Controls.AddRange(New Control() {Me.CheckBox167, Me.CheckBox166, Me.CheckBox163})
        Me.GroupBox35.Location = New Point(292, 6)
        Me.GroupBox35.Size = New Size(280, 98)
        Me.GroupBox35.Text = "163 - 167"
        Me.CheckBox163.Dock = DockStyle.Top
        Me.CheckBox163.Text = "163"
        Me.CheckBox166.Dock = DockStyle.Top
        Me.CheckBox166.Text = "166"
        Me.CheckBox167.Dock = DockStyle.Top
        Me.CheckBox167.Text = "167"
        Me.GroupBox34.Controls.AddRange(New Control() {Me.CheckBox162, Me.CheckBox161, Me.CheckBox160, Me.CheckBox159, Me.CheckBox158})
        Me.GroupBox34.Location = New Point(578, 6)
        Me.GroupBox34.Size = New Size(280, 146)
        Me.GroupBox34.Text = "158 - 162"
        Me.CheckBox158.Dock = DockStyle.Top
        Me.CheckBox158.Text = "158"
        Me.CheckBox159.Dock = DockStyle.Top
        Me.CheckBox159.Text = "159"
        Me.CheckBox160.Dock = DockStyle.Top
        Me.CheckBox160.Text = "160"
        Me.CheckBox161.Dock = DockStyle.Top
        Me.CheckBox161.Text = "161"
        Me.CheckBox162.Dock = DockStyle.Top
        Me.CheckBox162.Text = "162"
        Me.GroupBox33.Controls.AddRange(New Control() {Me.CheckBox157, Me.CheckBox156, Me.CheckBox155, Me.CheckBox154, Me.CheckBox153})
        Me.GroupBox33.Location = New Point(864, 6)
        Me.GroupBox33.Size = New Size(280, 146)
        Me.GroupBox33.Text = "153 - 157"
        Me.CheckBox153.Dock = DockStyle.Top
        Me.CheckBox153.Text = "153"
        Me.CheckBox154.Dock = DockStyle.Top
        Me.CheckBox154.Text = "154"
        Me.CheckBox155.Dock = DockStyle.Top
        Me.CheckBox155.Text = "155"
        Me.CheckBox156.Dock = DockStyle.Top
        Me.CheckBox156.Text = "156"
        Me.CheckBox157.Dock = DockStyle.Top
        Me.CheckBox157.Text = "157"
        Me.GroupBox32.Controls.AddRange(New Control() {Me.CheckBox152, Me.CheckBox151, Me.CheckBox150, Me.CheckBox149, Me.CheckBox148})
        Me.GroupBox32.Location = New Point(292, 110)
        Me.GroupBox32.Size = New Size(280, 146)
        Me.GroupBox32.Text = "148 - 152"
        Me.CheckBox148.Dock = DockStyle.Top
        Me.CheckBox148.Text = "Modify employee"
        Me.CheckBox149.Dock = DockStyle.Top
        Me.CheckBox149.Text = "Employees"
        Me.CheckBox150.Dock = DockStyle.Top
        Me.CheckBox150.Text = "New employee"
        Me.CheckBox151.Dock = DockStyle.Top
        Me.CheckBox151.Text = "151"
        Me.CheckBox152.Dock = DockStyle.Top
        Me.CheckBox152.Text = "152"
        Me.GroupBox31.Controls.AddRange(New Control() {Me.CheckBox147, Me.CheckBox146, Me.CheckBox145, Me.CheckBox144, Me.CheckBox143})
        Me.GroupBox31.Location = New Point(578, 158)
        Me.GroupBox31.Size = New Size(280, 146)
        Me.GroupBox31.Text = "143 - 147"
        Me.CheckBox143.Dock = DockStyle.Top
        Me.CheckBox143.Text = "143"
        Me.CheckBox144.Dock = DockStyle.Top
        Me.CheckBox144.Text = "144"
        Me.CheckBox145.Dock = DockStyle.Top
        Me.CheckBox145.Text = "145"
        Me.CheckBox146.Dock = DockStyle.Top
        Me.CheckBox146.Text = "Delete employee"
        Me.CheckBox147.Dock = DockStyle.Top
        Me.CheckBox147.Text = "Export employees"
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Controls.AddRange(New Control() {Me.GroupBox46, Me.GroupBox40, Me.GroupBox39, Me.GroupBox38, Me.GroupBox37, Me.GroupBox36})
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Text = "Payments"
        Me.GroupBox46.Controls.AddRange(New Control() {Me.CheckBox210, Me.CheckBox209, Me.CheckBox208, Me.CheckBox207, Me.CheckBox206})
        Me.GroupBox46.Location = New Point(6, 6)
        Me.GroupBox46.Size = New Size(280, 146)
        Me.GroupBox46.Text = "206 - 210"
        Me.CheckBox206.Dock = DockStyle.Top
        Me.CheckBox206.Text = "206"
        Me.CheckBox207.Dock = DockStyle.Top
        Me.CheckBox207.Text = "Delete invoice"
        Me.CheckBox208.Dock = DockStyle.Top
        Me.CheckBox208.Text = "Print and export invoices"
        Me.CheckBox209.Dock = DockStyle.Top
        Me.CheckBox209.Text = "Invoices (home page), modify invoice"
        Me.CheckBox210.Dock = DockStyle.Top
        Me.CheckBox210.Text = "Invoices, Payments List"
        Me.GroupBox40.Controls.AddRange(New Control() {Me.CheckBox189, Me.CheckBox188, Me.CheckBox187, Me.CheckBox186})
        Me.GroupBox40.Location = New Point(292, 6)
        Me.GroupBox40.Size = New Size(280, 122)
        Me.GroupBox40.Text = "186 - 189"
        Me.CheckBox186.Dock = DockStyle.Top
        Me.CheckBox186.Text = "186"
        Me.CheckBox187.Dock = DockStyle.Top
        Me.CheckBox187.Text = "187"
        Me.CheckBox188.Dock = DockStyle.Top
        Me.CheckBox188.Text = "188"
        Me.CheckBox189.Dock = DockStyle.Top
        Me.CheckBox189.Text = "189"
        Me.GroupBox39.Controls.AddRange(New Control() {Me.CheckBox185, Me.CheckBox184, Me.CheckBox183, Me.CheckBox182, Me.CheckBox181})
        Me.GroupBox39.Location = New Point(578, 6)
        Me.GroupBox39.Size = New Size(280, 146)
        Me.GroupBox39.Text = "181 - 185"
        Me.CheckBox181.Dock = DockStyle.Top
        Me.CheckBox181.Text = "181"
        Me.CheckBox182.Dock = DockStyle.Top
        Me.CheckBox182.Text = "Permissions by employee"
        Me.CheckBox183.Dock = DockStyle.Top
        Me.CheckBox183.Text = "183"
        Me.CheckBox184.Dock = DockStyle.Top
        Me.CheckBox184.Text = "184"
        Me.CheckBox185.Dock = DockStyle.Top
        Me.CheckBox185.Text = "Charges by route"
        Me.GroupBox38.Controls.AddRange(New Control() {Me.CheckBox180, Me.CheckBox179, Me.CheckBox178, Me.CheckBox177, Me.CheckBox176})
        Me.GroupBox38.Location = New Point(864, 6)
        Me.GroupBox38.Size = New Size(280, 146)
        Me.GroupBox38.Text = "176 - 180"
        Me.CheckBox176.Dock = DockStyle.Top
        Me.CheckBox176.Text = "176"
        Me.CheckBox177.Dock = DockStyle.Top
        Me.CheckBox177.Text = "177"
        Me.CheckBox178.Dock = DockStyle.Top
        Me.CheckBox178.Text = "ReCalculate Last Month Month End Balances"
        Me.CheckBox179.Dock = DockStyle.Top
        Me.CheckBox179.Text = "General ledger of a month"
        Me.CheckBox180.Dock = DockStyle.Top
        Me.CheckBox180.Text = "180"
        Me.GroupBox37.Controls.AddRange(New Control() {Me.CheckBox175, Me.CheckBox174, Me.CheckBox173, Me.CheckBox172, Me.CheckBox171})
        Me.GroupBox37.Location = New Point(292, 134)
        Me.GroupBox37.Size = New Size(280, 146)
        Me.GroupBox37.Text = "171 - 175"
        Me.CheckBox171.Dock = DockStyle.Top
        Me.CheckBox171.Text = "171"
        Me.CheckBox172.Dock = DockStyle.Top
        Me.CheckBox172.Text = "172"
        Me.CheckBox173.Dock = DockStyle.Top
        Me.CheckBox173.Text = "Overdue contracts collection"
        Me.CheckBox174.Dock = DockStyle.Top
        Me.CheckBox174.Text = "174"
        Me.CheckBox175.Dock = DockStyle.Top
        Me.CheckBox175.Text = "175"
        Me.GroupBox36.Controls.AddRange(New Control() {Me.CheckBox170, Me.CheckBox169, Me.CheckBox168, Me.CheckBox165, Me.CheckBox164})
        Me.GroupBox36.Location = New Point(6, 158)
        Me.GroupBox36.Size = New Size(280, 146)
        Me.GroupBox36.Text = "164 - 170"
        Me.CheckBox164.Dock = DockStyle.Top
        Me.CheckBox164.Text = "164"
        Me.CheckBox165.Dock = DockStyle.Top
        Me.CheckBox165.Text = "165"
        Me.CheckBox168.Dock = DockStyle.Top
        Me.CheckBox168.Text = "168"
        Me.CheckBox169.Dock = DockStyle.Top
        Me.CheckBox169.Text = "169"
        Me.CheckBox170.Dock = DockStyle.Top
        Me.CheckBox170.Text = "170"
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.Controls.AddRange(New Control() {Me.GroupBox49, Me.GroupBox43, Me.GroupBox42, Me.GroupBox41})
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Text = "Reports"
        Me.GroupBox49.Controls.AddRange(New Control() {Me.CheckBox236, Me.CheckBox235, Me.CheckBox234, Me.CheckBox233, Me.CheckBox232, Me.CheckBox231, Me.CheckBox230, Me.CheckBox229})
        Me.GroupBox49.Location = New Point(6, 6)
        Me.GroupBox49.Size = New Size(280, 218)
        Me.GroupBox49.Text = "229 - 236"
        Me.CheckBox229.Dock = DockStyle.Top
        Me.CheckBox229.Text = "Company Details"
        Me.CheckBox230.Dock = DockStyle.Top
        Me.CheckBox230.Text = "Invoice By Date"
        Me.CheckBox231.Dock = DockStyle.Top
        Me.CheckBox231.Text = "Payments By Types"
        Me.CheckBox232.Dock = DockStyle.Top
        Me.CheckBox232.Text = "Rentals By Customer"
        Me.CheckBox233.Dock = DockStyle.Top
        Me.CheckBox233.Text = "Rentals By Equipment"
        Me.CheckBox234.Dock = DockStyle.Top
        Me.CheckBox234.Text = "Rentals By Date"
        Me.CheckBox235.Dock = DockStyle.Top
        Me.CheckBox235.Text = "Equipment maintenance records report"
        Me.CheckBox236.Dock = DockStyle.Top
        Me.CheckBox236.Text = "Equipment List"
        Me.GroupBox43.Controls.AddRange(New Control() {Me.CheckBox192, Me.CheckBox190})
        Me.GroupBox43.Location = New Point(292, 6)
        Me.GroupBox43.Size = New Size(280, 74)
        Me.GroupBox43.Text = "190 - 192"
        Me.CheckBox190.Dock = DockStyle.Top
        Me.CheckBox190.Text = "190"
        Me.CheckBox192.Dock = DockStyle.Top
        Me.CheckBox192.Text = "192"
        Me.GroupBox42.Controls.AddRange(New Control() {Me.CheckBox197, Me.CheckBox195})
        Me.GroupBox42.Location = New Point(578, 6)
        Me.GroupBox42.Size = New Size(280, 74)
        Me.GroupBox42.Text = "195 - 197"
        Me.CheckBox195.Dock = DockStyle.Top
        Me.CheckBox195.Text = "195"
        Me.CheckBox197.Dock = DockStyle.Top
        Me.CheckBox197.Text = "197"
        Me.GroupBox41.Controls.AddRange(New Control() {Me.CheckBox193, Me.CheckBox191})
        Me.GroupBox41.Location = New Point(864, 6)
        Me.GroupBox41.Size = New Size(280, 74)
        Me.GroupBox41.Text = "191 - 193"
        Me.CheckBox191.Dock = DockStyle.Top
        Me.CheckBox191.Text = "191"
        Me.CheckBox193.Dock = DockStyle.Top
        Me.CheckBox193.Text = "193"
        '
        'TabPage9
        '
        Me.TabPage9.AutoScroll = True
        Me.TabPage9.Controls.AddRange(New Control() {Me.GroupBox44})
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Text = "System Settings"
        Me.GroupBox44.Controls.AddRange(New Control() {Me.CheckBox199, Me.CheckBox198})
        Me.GroupBox44.Location = New Point(6, 6)
        Me.GroupBox44.Size = New Size(280, 74)
        Me.GroupBox44.Text = "198 - 199"
        Me.CheckBox198.Dock = DockStyle.Top
        Me.CheckBox198.Text = "198"
        Me.CheckBox199.Dock = DockStyle.Top
        Me.CheckBox199.Text = "Authorization Settings"
        '
        'frmPower
        '
        Me.AutoScaleDimensions = New SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(1180, 700)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.HYBindingNavigator)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmPower"
        Me.Text = "Authorization Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents HYBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox120 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox121 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox122 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox123 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox45 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox194 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox196 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox201 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox202 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox203 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox204 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox136 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox138 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox140 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox141 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox142 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox137 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox139 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox133 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox200 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox205 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox132 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox134 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox135 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox128 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox129 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox130 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox131 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox124 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox125 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox126 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox127 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox237 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox68 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox69 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox219 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox61 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox65 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox56 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox58 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox59 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox55 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox47 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox220 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox216 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox217 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox218 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox211 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox212 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox213 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox214 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox215 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox72 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox66 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox67 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox70 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox71 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox115 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox116 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox117 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox118 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox119 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox110 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox111 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox112 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox113 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox114 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox105 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox106 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox107 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox108 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox109 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox100 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox101 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox102 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox103 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox104 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox95 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox96 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox97 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox98 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox99 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox90 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox91 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox92 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox93 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox94 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox85 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox86 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox87 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox88 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox89 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox80 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox81 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox82 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox83 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox84 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox78 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox79 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox73 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox74 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox75 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox76 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox77 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox48 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox238 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox226 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox227 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox228 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox221 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox222 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox223 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox224 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox225 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox163 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox166 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox167 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox158 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox159 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox160 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox161 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox162 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox153 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox154 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox155 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox156 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox157 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox148 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox149 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox150 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox151 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox152 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox143 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox144 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox145 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox146 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox147 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox46 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox206 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox207 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox208 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox209 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox210 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox186 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox187 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox188 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox189 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox181 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox182 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox183 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox184 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox185 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox176 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox177 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox178 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox179 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox180 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox171 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox172 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox173 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox174 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox175 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox164 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox165 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox168 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox169 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox170 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox49 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox229 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox230 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox231 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox232 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox233 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox234 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox235 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox236 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox190 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox192 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox195 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox197 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox191 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox193 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox198 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox199 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents EmployeeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmployeeIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmployeeNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DPhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Powers As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
