<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCus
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
        Me.ToolStripButton3 = New ToolStripButton()
        Me.ToolStripButton8 = New ToolStripButton()
        Me.ToolStripComboBox1 = New ToolStripComboBox()
        Me.ToolStripButton5 = New ToolStripButton()
        Me.ToolStripButton9 = New ToolStripButton()
        Me.BindingSource1 = New BindingSource(Me.components)
        Me.OpenFileDialog1 = New OpenFileDialog()
        Me.Label1 = New Label()
        Me.Text1 = New TextBox()
        Me.Label2 = New Label()
        Me.Text2 = New TextBox()
        Me.Label3 = New Label()
        Me.Text3 = New TextBox()
        Me.Label4 = New Label()
        Me.Text4 = New TextBox()
        Me.Label5 = New Label()
        Me.Text5 = New TextBox()
        Me.Label6 = New Label()
        Me.Text6 = New TextBox()
        Me.Label7 = New Label()
        Me.Text7 = New TextBox()
        Me.Label8 = New Label()
        Me.Text8 = New TextBox()
        Me.Label9 = New Label()
        Me.Text9 = New TextBox()
        Me.Label10 = New Label()
        Me.Text10 = New TextBox()
        Me.Label11 = New Label()
        Me.Text11 = New TextBox()
        Me.Label12 = New Label()
        Me.Text12 = New TextBox()
        Me.Label13 = New Label()
        Me.Text13 = New TextBox()
        Me.PictureBox1 = New PictureBox()
        Me.Button3 = New Button()
        Me.Command1 = New Button()
        Me.Command2 = New Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel1.Controls.Add(Me.Text2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Text3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Text4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Text5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Text6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Text7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Text8)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Text9)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Text10)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Text11)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Text12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Text13)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Command1)
        Me.Panel1.Controls.Add(Me.Command2)
        Me.Panel1.Dock = DockStyle.Top
        Me.Panel1.Size = New Size(100, 200)
        Me.Panel1.Name = "Panel1"
        Me.ToolStrip1.Items.AddRange(New ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton8, Me.ToolStripComboBox1, Me.ToolStripButton5, Me.ToolStripButton9})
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
        Me.ToolStripButton3.Image = My.Resources.Resources.Stylewriter_2
        Me.ToolStripButton3.Text = "Print"
        Me.ToolStripButton3.TextImageRelation = TextImageRelation.ImageAboveText
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton8.Image = My.Resources.Resources.eTrash_empty
        Me.ToolStripButton8.Text = "Delete"
        Me.ToolStripButton8.TextImageRelation = TextImageRelation.ImageAboveText
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripComboBox1.Size = New Size(160, 25)
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripButton5.Image = My.Resources.Resources.Sherlock
        Me.ToolStripButton5.Text = "Search"
        Me.ToolStripButton5.TextImageRelation = TextImageRelation.ImageAboveText
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton9.Image = My.Resources.Resources.appico
        Me.ToolStripButton9.Text = "Close"
        Me.ToolStripButton9.TextImageRelation = TextImageRelation.ImageAboveText
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.OpenFileDialog1.Filter = "Pictures|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 17)
        Me.Label1.Text = "ID"
        Me.Label1.Name = "Label1"
        Me.Text1.Location = New Point(124, 14)
        Me.Text1.Size = New Size(200, 23)
        Me.Text1.ReadOnly = True
        Me.Text1.Name = "Text1"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(12, 51)
        Me.Label2.Text = "Customer Number"
        Me.Label2.Name = "Label2"
        Me.Text2.Location = New Point(124, 48)
        Me.Text2.Size = New Size(200, 23)
        Me.Text2.Name = "Text2"
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Point(12, 85)
        Me.Label3.Text = "Customer Name"
        Me.Label3.Name = "Label3"
        Me.Text3.Location = New Point(124, 82)
        Me.Text3.Size = New Size(200, 23)
        Me.Text3.Name = "Text3"
        Me.Label4.AutoSize = True
        Me.Label4.Location = New Point(12, 119)
        Me.Label4.Text = "Company Name"
        Me.Label4.Name = "Label4"
        Me.Text4.Location = New Point(124, 116)
        Me.Text4.Size = New Size(200, 23)
        Me.Text4.Name = "Text4"
        Me.Label5.AutoSize = True
        Me.Label5.Location = New Point(342, 17)
        Me.Label5.Text = "Phone"
        Me.Label5.Name = "Label5"
        Me.Text5.Location = New Point(454, 14)
        Me.Text5.Size = New Size(200, 23)
        Me.Text5.Name = "Text5"
        Me.Label6.AutoSize = True
        Me.Label6.Location = New Point(342, 51)
        Me.Label6.Text = "Cell"
        Me.Label6.Name = "Label6"
        Me.Text6.Location = New Point(454, 48)
        Me.Text6.Size = New Size(200, 23)
        Me.Text6.Name = "Text6"
        Me.Label7.AutoSize = True
        Me.Label7.Location = New Point(342, 85)
        Me.Label7.Text = "Email"
        Me.Label7.Name = "Label7"
        Me.Text7.Location = New Point(454, 82)
        Me.Text7.Size = New Size(200, 23)
        Me.Text7.Name = "Text7"
        Me.Label8.AutoSize = True
        Me.Label8.Location = New Point(342, 119)
        Me.Label8.Text = "Customer Type"
        Me.Label8.Name = "Label8"
        Me.Text8.Location = New Point(454, 116)
        Me.Text8.Size = New Size(200, 23)
        Me.Text8.Name = "Text8"
        Me.Label9.AutoSize = True
        Me.Label9.Location = New Point(672, 17)
        Me.Label9.Text = "Status"
        Me.Label9.Name = "Label9"
        Me.Text9.Location = New Point(784, 14)
        Me.Text9.Size = New Size(200, 23)
        Me.Text9.Name = "Text9"
        Me.Label10.AutoSize = True
        Me.Label10.Location = New Point(672, 51)
        Me.Label10.Text = "Join Date"
        Me.Label10.Name = "Label10"
        Me.Text10.Location = New Point(784, 48)
        Me.Text10.Size = New Size(200, 23)
        Me.Text10.Name = "Text10"
        Me.Label11.AutoSize = True
        Me.Label11.Location = New Point(672, 85)
        Me.Label11.Text = "Note"
        Me.Label11.Name = "Label11"
        Me.Text11.Location = New Point(784, 82)
        Me.Text11.Size = New Size(200, 23)
        Me.Text11.Name = "Text11"
        Me.Label12.AutoSize = True
        Me.Label12.Location = New Point(672, 119)
        Me.Label12.Text = "Picture"
        Me.Label12.Name = "Label12"
        Me.Text12.Location = New Point(784, 116)
        Me.Text12.Size = New Size(200, 23)
        Me.Text12.ReadOnly = True
        Me.Text12.Name = "Text12"
        Me.Label13.AutoSize = True
        Me.Label13.Location = New Point(12, 153)
        Me.Label13.Text = "Address"
        Me.Label13.Name = "Label13"
        Me.Text13.Location = New Point(124, 150)
        Me.Text13.Size = New Size(530, 23)
        Me.Text13.Name = "Text13"
        Me.PictureBox1.BorderStyle = BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.avatar
        Me.PictureBox1.Location = New Point(1010, 14)
        Me.PictureBox1.Size = New Size(116, 124)
        Me.PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        Me.PictureBox1.Name = "PictureBox1"
        Me.Button3.Location = New Point(1010, 146)
        Me.Button3.Size = New Size(116, 27)
        Me.Button3.Text = "Picture..."
        Me.Button3.Name = "Button3"
        Me.Command1.Location = New Point(784, 148)
        Me.Command1.Size = New Size(93, 27)
        Me.Command1.Text = "Save"
        Me.Command1.Visible = False
        Me.Command1.Name = "Command1"
        Me.Command2.Location = New Point(884, 148)
        Me.Command2.Size = New Size(93, 27)
        Me.Command2.Text = "Cancel"
        Me.Command2.Visible = False
        Me.Command2.Name = "Command2"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New Size(1150, 600)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmCus"
        Me.Text = "Customers"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents ToolStripButton8 As ToolStripButton
    Friend WithEvents ToolStripComboBox1 As ToolStripComboBox
    Friend WithEvents ToolStripButton5 As ToolStripButton
    Friend WithEvents ToolStripButton9 As ToolStripButton
    Friend WithEvents BindingSource1 As BindingSource
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents Label1 As Label
    Friend WithEvents Text1 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Text2 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Text3 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Text4 As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Text5 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Text6 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Text7 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Text8 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Text9 As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Text10 As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Text11 As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Text12 As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Text13 As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Command1 As Button
    Friend WithEvents Command2 As Button
End Class
