<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChangeVehicle
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label10 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label11 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label12 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label13 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label14 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label15 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label16 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label17 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label18 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label19 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label20 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label21 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label22 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.schedulerControl1 = New DevExpress.XtraScheduler.SchedulerControl()
        Me.SchedulerDataStorage1 = New DevExpress.XtraScheduler.SchedulerDataStorage(Me.components)
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Label10)
        Me.Panel1.Controls.Add(Label11)
        Me.Panel1.Controls.Add(Label12)
        Me.Panel1.Controls.Add(Label13)
        Me.Panel1.Controls.Add(Label14)
        Me.Panel1.Controls.Add(Label15)
        Me.Panel1.Controls.Add(Label16)
        Me.Panel1.Controls.Add(Label17)
        Me.Panel1.Controls.Add(Label18)
        Me.Panel1.Controls.Add(Label19)
        Me.Panel1.Controls.Add(Label20)
        Me.Panel1.Controls.Add(Label21)
        Me.Panel1.Controls.Add(Label22)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.DateTimePicker3)
        Me.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.Panel1.Controls.Add(Me.DateTimePicker4)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Me.ComboBox4)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Controls.Add(Me.TextBox12)
        Me.Panel1.Controls.Add(Me.TextBox14)
        Me.Panel1.Controls.Add(Me.TextBox13)
        Me.Panel1.Controls.Add(Me.TextBox10)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1380, 140)
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(12, 15)
        Label10.Text = "From"
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(270, 15)
        Label11.Text = "To"
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(12, 47)
        Label12.Text = "Type"
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(270, 47)
        Label13.Text = "Location"
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(12, 79)
        Label14.Text = "Brand"
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(270, 79)
        Label15.Text = "Model"
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(640, 15)
        Label16.Text = "Current SerialNumber"
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(640, 47)
        Label17.Text = "SerialNumber"
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(640, 79)
        Label18.Text = "Brand"
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(640, 111)
        Label19.Text = "Model"
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(920, 15)
        Label20.Text = "Equipment Type"
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(920, 47)
        Label21.Text = "Date of manufacture"
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(920, 79)
        Label22.Text = "Technical summary"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Location = New System.Drawing.Point(60, 12)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(110, 21)
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker3.ShowUpDown = True
        Me.DateTimePicker3.Location = New System.Drawing.Point(175, 12)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(80, 21)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker2.Location = New System.Drawing.Point(300, 12)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(110, 21)
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker4.ShowUpDown = True
        Me.DateTimePicker4.Location = New System.Drawing.Point(415, 12)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(80, 21)
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(60, 44)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(195, 20)
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(330, 44)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(165, 20)
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(60, 76)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(195, 20)
        '
        'ComboBox4
        '
        Me.ComboBox4.Location = New System.Drawing.Point(330, 76)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(165, 20)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(510, 40)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 28)
        Me.Button2.Text = "Refresh"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(510, 74)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 28)
        Me.Button1.Text = "Clear Filter"
        '
        'TextBox6
        '
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Location = New System.Drawing.Point(780, 12)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(120, 21)
        '
        'TextBox12
        '
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Location = New System.Drawing.Point(780, 44)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(120, 21)
        '
        'TextBox14
        '
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Location = New System.Drawing.Point(780, 76)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(120, 21)
        '
        'TextBox13
        '
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Location = New System.Drawing.Point(780, 108)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(120, 21)
        '
        'TextBox10
        '
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Location = New System.Drawing.Point(1050, 12)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(200, 21)
        '
        'TextBox3
        '
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Location = New System.Drawing.Point(1050, 44)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(200, 21)
        '
        'TextBox2
        '
        Me.TextBox2.Multiline = True
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Location = New System.Drawing.Point(1050, 76)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(200, 54)
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1270, 12)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 30)
        Me.Button4.Text = "Replace"
        '
        'schedulerControl1
        '
        Me.schedulerControl1.DataStorage = Me.SchedulerDataStorage1
        Me.schedulerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.schedulerControl1.GroupType = DevExpress.XtraScheduler.SchedulerGroupType.Resource
        Me.schedulerControl1.Name = "schedulerControl1"
        '
        'SchedulerDataStorage1
        '
        Me.SchedulerDataStorage1.Appointments.Labels.CreateNewLabel(1, "Overdue", "&Overdue", System.Drawing.Color.FromArgb(255, 194, 190))
        Me.SchedulerDataStorage1.Appointments.Labels.CreateNewLabel(2, "Rental", "&Rental", System.Drawing.Color.FromArgb(168, 213, 255))
        Me.SchedulerDataStorage1.Appointments.Labels.CreateNewLabel(3, "Booking", "&Booking", System.Drawing.Color.FromArgb(193, 244, 156))
        Me.SchedulerDataStorage1.Appointments.Labels.CreateNewLabel(5, "Maintenance", "&Maintenance", System.Drawing.Color.FromArgb(244, 206, 147))
        Me.SchedulerDataStorage1.Appointments.Labels.CreateNewLabel(6, "Reservation", "R&eservation", System.Drawing.Color.FromArgb(199, 244, 255))
        '
        'frmChangeVehicle
        '
        Me.ClientSize = New System.Drawing.Size(1380, 700)
        Me.Controls.Add(Me.schedulerControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmChangeVehicle"
        Me.Text = "Replace Equipment"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents SchedulerDataStorage1 As DevExpress.XtraScheduler.SchedulerDataStorage
End Class
