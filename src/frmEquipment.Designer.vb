<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEquipment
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DataGridView1 = New DataGridView()
        Me.Panel1 = New Panel()
        Me.ToolStrip1 = New ToolStrip()
        Me.ToolStripButton1 = New ToolStripButton()
        Me.ToolStripButton2 = New ToolStripButton()
        Me.ToolStripButton8 = New ToolStripButton()
        Me.ToolStripLabel1 = New ToolStripLabel()
        Me.ToolStripComboBox1 = New ToolStripComboBox()
        Me.ToolStripComboBox2 = New ToolStripComboBox()
        Me.ToolStripButton5 = New ToolStripButton()
        Me.ToolStripButton9 = New ToolStripButton()
        Me.BindingSource1 = New BindingSource(Me.components)
        Me.Label1 = New Label()
        Me.Text1 = New TextBox()
        Me.Label2 = New Label()
        Me.ComboBox1 = New ComboBox()
        Me.Label3 = New Label()
        Me.ComboBox2 = New ComboBox()
        Me.Label4 = New Label()
        Me.ComboBox3 = New ComboBox()
        Me.Label5 = New Label()
        Me.Text2 = New TextBox()
        Me.Label6 = New Label()
        Me.ComboBox4 = New ComboBox()
        Me.Label7 = New Label()
        Me.DateTimePicker1 = New DateTimePicker()
        Me.Label8 = New Label()
        Me.DateTimePicker2 = New DateTimePicker()
        Me.Label9 = New Label()
        Me.Text3 = New TextBox()
        Me.Command1 = New Button()
        Me.Command2 = New Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Dock = DockStyle.Fill
        Me.DataGridView1.Name = "DataGridView1"
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Text1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Text2)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.ComboBox4)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Text3)
        Me.Panel1.Controls.Add(Me.Command1)
        Me.Panel1.Controls.Add(Me.Command2)
        Me.Panel1.Dock = DockStyle.Top
        Me.Panel1.Size = New Size(100, 160)
        Me.Panel1.Name = "Panel1"
        Me.ToolStrip1.Items.AddRange(New ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton8, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.ImageScalingSize = New Size(24, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStripButton1.Image = My.Resources.Resources.icons8_add_100
        Me.ToolStripButton1.Text = "New"
        Me.ToolStripButton1.TextImageRelation = TextImageRelation.ImageAboveText
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton2.Image = My.Resources.Resources.Mac_OS_X_Modern_Icon_59
        Me.ToolStripButton2.Text = "Modify"
        Me.ToolStripButton2.TextImageRelation = TextImageRelation.ImageAboveText
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton8.Image = My.Resources.Resources.eTrash_empty
        Me.ToolStripButton8.Text = "Delete"
        Me.ToolStripButton8.TextImageRelation = TextImageRelation.ImageAboveText
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripLabel1.Text = "Filter By"
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"All", "Brand", "Equipment Type", "Location", "SerialNumber Brand Model"})
        Me.ToolStripComboBox1.Size = New Size(160, 48)
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox2.Size = New Size(160, 25)
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripButton5.Image = My.Resources.Resources.Sherlock
        Me.ToolStripButton5.Text = "Search"
        Me.ToolStripButton5.TextImageRelation = TextImageRelation.ImageAboveText
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton9.Image = My.Resources.Resources.appico
        Me.ToolStripButton9.Text = "Close"
        Me.ToolStripButton9.TextImageRelation = TextImageRelation.ImageAboveText
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 17)
        Me.Label1.Text = "ID"
        Me.Label1.Name = "Label1"
        Me.Text1.Location = New Point(144, 14)
        Me.Text1.Size = New Size(200, 23)
        Me.Text1.ReadOnly = True
        Me.Text1.Name = "Text1"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(12, 51)
        Me.Label2.Text = "Equipment Type"
        Me.Label2.Name = "Label2"
        Me.ComboBox1.Location = New Point(144, 48)
        Me.ComboBox1.Size = New Size(200, 23)
        Me.ComboBox1.Name = "ComboBox1"
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Point(12, 85)
        Me.Label3.Text = "Brand"
        Me.Label3.Name = "Label3"
        Me.ComboBox2.Location = New Point(144, 82)
        Me.ComboBox2.Size = New Size(200, 23)
        Me.ComboBox2.Name = "ComboBox2"
        Me.Label4.AutoSize = True
        Me.Label4.Location = New Point(362, 17)
        Me.Label4.Text = "Model"
        Me.Label4.Name = "Label4"
        Me.ComboBox3.Location = New Point(494, 14)
        Me.ComboBox3.Size = New Size(200, 23)
        Me.ComboBox3.Name = "ComboBox3"
        Me.Label5.AutoSize = True
        Me.Label5.Location = New Point(362, 51)
        Me.Label5.Text = "SerialNumber"
        Me.Label5.Name = "Label5"
        Me.Text2.Location = New Point(494, 48)
        Me.Text2.Size = New Size(200, 23)
        Me.Text2.Name = "Text2"
        Me.Label6.AutoSize = True
        Me.Label6.Location = New Point(362, 85)
        Me.Label6.Text = "Location"
        Me.Label6.Name = "Label6"
        Me.ComboBox4.Location = New Point(494, 82)
        Me.ComboBox4.Size = New Size(200, 23)
        Me.ComboBox4.Name = "ComboBox4"
        Me.Label7.AutoSize = True
        Me.Label7.Location = New Point(712, 17)
        Me.Label7.Text = "Date of manufacture"
        Me.Label7.Name = "Label7"
        Me.DateTimePicker1.Location = New Point(844, 14)
        Me.DateTimePicker1.Size = New Size(200, 23)
        Me.DateTimePicker1.Format = DateTimePickerFormat.Short
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.Label8.AutoSize = True
        Me.Label8.Location = New Point(712, 51)
        Me.Label8.Text = "Next maintenance"
        Me.Label8.Name = "Label8"
        Me.DateTimePicker2.Location = New Point(844, 48)
        Me.DateTimePicker2.Size = New Size(200, 23)
        Me.DateTimePicker2.Format = DateTimePickerFormat.Short
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.Label9.AutoSize = True
        Me.Label9.Location = New Point(712, 85)
        Me.Label9.Text = "Note"
        Me.Label9.Name = "Label9"
        Me.Text3.Location = New Point(844, 82)
        Me.Text3.Size = New Size(200, 23)
        Me.Text3.Name = "Text3"
        Me.Command1.Location = New Point(806, 116)
        Me.Command1.Size = New Size(93, 27)
        Me.Command1.Text = "Save"
        Me.Command1.Visible = False
        Me.Command1.Name = "Command1"
        Me.Command2.Location = New Point(906, 116)
        Me.Command2.Size = New Size(93, 27)
        Me.Command2.Text = "Cancel"
        Me.Command2.Visible = False
        Me.Command2.Name = "Command2"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New Size(1060, 560)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmEquipment"
        Me.Text = "Equipment"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ToolStripButton8 As ToolStripButton
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As ToolStripComboBox
    Friend WithEvents ToolStripComboBox2 As ToolStripComboBox
    Friend WithEvents ToolStripButton5 As ToolStripButton
    Friend WithEvents ToolStripButton9 As ToolStripButton
    Friend WithEvents BindingSource1 As BindingSource
    Friend WithEvents Label1 As Label
    Friend WithEvents Text1 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Text2 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Label8 As Label
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents Label9 As Label
    Friend WithEvents Text3 As TextBox
    Friend WithEvents Command1 As Button
    Friend WithEvents Command2 As Button
End Class
