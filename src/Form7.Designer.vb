<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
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
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label3 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label4 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.schedulerControl1 = New DevExpress.XtraScheduler.SchedulerControl()
        Me.SchedulerDataStorage1 = New DevExpress.XtraScheduler.SchedulerDataStorage(Me.components)
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Me.ComboBox4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1200, 40)
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(12, 13)
        Label1.Text = "Type"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(60, 10)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(180, 20)
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(260, 13)
        Label2.Text = "Location"
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(320, 10)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(180, 20)
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(520, 13)
        Label3.Text = "Brand"
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(570, 10)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(180, 20)
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(770, 13)
        Label4.Text = "Model"
        '
        'ComboBox4
        '
        Me.ComboBox4.Location = New System.Drawing.Point(820, 10)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(180, 20)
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
        'Form7
        '
        Me.ClientSize = New System.Drawing.Size(1200, 700)
        Me.Controls.Add(Me.schedulerControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form7"
        Me.Text = "Schedule"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents schedulerControl1 As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents SchedulerDataStorage1 As DevExpress.XtraScheduler.SchedulerDataStorage
End Class
