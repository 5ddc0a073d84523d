<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCusSe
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
        Me.Label7 = New Label()
        Me.TextBox1 = New TextBox()
        Me.Button1 = New Button()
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
        Me.Button3 = New Button()
        Me.Button2 = New Button()
        Me.BindingSource1 = New BindingSource(Me.components)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Dock = DockStyle.Fill
        Me.DataGridView1.Name = "DataGridView1"
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Button1)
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
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Dock = DockStyle.Top
        Me.Panel1.Size = New Size(100, 170)
        Me.Panel1.Name = "Panel1"
        Me.Label7.AutoSize = True
        Me.Label7.Location = New Point(12, 17)
        Me.Label7.Text = "Number, name, company or phone"
        Me.Label7.Name = "Label7"
        Me.TextBox1.Location = New Point(230, 14)
        Me.TextBox1.Size = New Size(300, 23)
        Me.TextBox1.Name = "TextBox1"
        Me.Button1.Location = New Point(540, 12)
        Me.Button1.Size = New Size(93, 27)
        Me.Button1.Text = "Search"
        Me.Button1.Name = "Button1"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 57)
        Me.Label1.Text = "Customer Number"
        Me.Label1.Name = "Label1"
        Me.Text1.Location = New Point(124, 54)
        Me.Text1.Size = New Size(200, 23)
        Me.Text1.Name = "Text1"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(12, 91)
        Me.Label2.Text = "Company Name"
        Me.Label2.Name = "Label2"
        Me.Text2.Location = New Point(124, 88)
        Me.Text2.Size = New Size(200, 23)
        Me.Text2.Name = "Text2"
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Point(12, 125)
        Me.Label3.Text = "Customer Name"
        Me.Label3.Name = "Label3"
        Me.Text3.Location = New Point(124, 122)
        Me.Text3.Size = New Size(200, 23)
        Me.Text3.Name = "Text3"
        Me.Label4.AutoSize = True
        Me.Label4.Location = New Point(342, 57)
        Me.Label4.Text = "Cell"
        Me.Label4.Name = "Label4"
        Me.Text4.Location = New Point(454, 54)
        Me.Text4.Size = New Size(200, 23)
        Me.Text4.Name = "Text4"
        Me.Label5.AutoSize = True
        Me.Label5.Location = New Point(342, 91)
        Me.Label5.Text = "Email"
        Me.Label5.Name = "Label5"
        Me.Text5.Location = New Point(454, 88)
        Me.Text5.Size = New Size(200, 23)
        Me.Text5.Name = "Text5"
        Me.Label6.AutoSize = True
        Me.Label6.Location = New Point(342, 125)
        Me.Label6.Text = "Address"
        Me.Label6.Name = "Label6"
        Me.Text6.Location = New Point(454, 122)
        Me.Text6.Size = New Size(200, 23)
        Me.Text6.Name = "Text6"
        Me.Button3.Location = New Point(660, 54)
        Me.Button3.Size = New Size(110, 27)
        Me.Button3.Text = "Add New"
        Me.Button3.Name = "Button3"
        Me.Button2.Location = New Point(660, 88)
        Me.Button2.Size = New Size(110, 27)
        Me.Button2.Text = "OK"
        Me.Button2.Name = "Button2"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New Size(790, 420)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Name = "frmCusSe"
        Me.Text = "Search Or Add New Customers"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button1 As Button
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
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents BindingSource1 As BindingSource
End Class
