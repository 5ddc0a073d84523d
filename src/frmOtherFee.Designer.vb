<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOtherFee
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
        Me.Label1 = New Label()
        Me.DateTimePicker1 = New DateTimePicker()
        Me.Label2 = New Label()
        Me.ComboBox1 = New ComboBox()
        Me.Label4 = New Label()
        Me.Text2 = New TextBox()
        Me.Label3 = New Label()
        Me.Text1 = New TextBox()
        Me.Button1 = New Button()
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
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Text2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Text1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Dock = DockStyle.Top
        Me.Panel1.Size = New Size(100, 84)
        Me.Panel1.Name = "Panel1"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 17)
        Me.Label1.Text = "Date"
        Me.Label1.Name = "Label1"
        Me.DateTimePicker1.Location = New Point(112, 14)
        Me.DateTimePicker1.Size = New Size(200, 23)
        Me.DateTimePicker1.Format = DateTimePickerFormat.Short
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(330, 17)
        Me.Label2.Text = "SerialNumber"
        Me.Label2.Name = "Label2"
        Me.ComboBox1.Location = New Point(430, 14)
        Me.ComboBox1.Size = New Size(200, 23)
        Me.ComboBox1.Name = "ComboBox1"
        Me.Label4.AutoSize = True
        Me.Label4.Location = New Point(650, 17)
        Me.Label4.Text = "Amount"
        Me.Label4.Name = "Label4"
        Me.Text2.Location = New Point(730, 14)
        Me.Text2.Size = New Size(120, 23)
        Me.Text2.Name = "Text2"
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Point(12, 51)
        Me.Label3.Text = "Description"
        Me.Label3.Name = "Label3"
        Me.Text1.Location = New Point(112, 48)
        Me.Text1.Size = New Size(518, 23)
        Me.Text1.Name = "Text1"
        Me.Button1.Location = New Point(650, 46)
        Me.Button1.Size = New Size(93, 27)
        Me.Button1.Text = "Add"
        Me.Button1.Name = "Button1"
        Me.Button2.Location = New Point(757, 46)
        Me.Button2.Size = New Size(93, 27)
        Me.Button2.Text = "Delete"
        Me.Button2.Name = "Button2"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New Size(880, 500)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmOtherFee"
        Me.Text = "Equipment maintenance records"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Text2 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Text1 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents BindingSource1 As BindingSource
End Class
