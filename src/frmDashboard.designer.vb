Partial Class frmDashboard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim EmployeeNameLabel As System.Windows.Forms.Label
        Dim RShopNameLabel As System.Windows.Forms.Label
        Dim MetroTileFrame1 As DevComponents.DotNetBar.Metro.MetroTileFrame
        Dim MetroTileFrame5 As DevComponents.DotNetBar.Metro.MetroTileFrame
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDashboard))
        Dim MetroTileFrame4 As DevComponents.DotNetBar.Metro.MetroTileFrame
        Dim MetroTileFrame3 As DevComponents.DotNetBar.Metro.MetroTileFrame
        Dim MetroTileFrame2 As DevComponents.DotNetBar.Metro.MetroTileFrame
        Dim ChartXy1 As DevComponents.DotNetBar.Charts.ChartXy = New DevComponents.DotNetBar.Charts.ChartXy()
        Dim Background1 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background2 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background3 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim BorderColor1 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim Thickness1 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim Padding1 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim Background4 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim BorderColor2 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim Thickness2 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim Padding2 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim Background5 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim BorderColor3 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim Thickness3 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim Padding3 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim Padding4 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim ChartTitle1 As DevComponents.DotNetBar.Charts.ChartTitle = New DevComponents.DotNetBar.Charts.ChartTitle()
        Dim Padding5 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim Background6 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background7 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background8 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background9 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background10 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background11 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background12 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background13 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim PieChart1 As DevComponents.DotNetBar.Charts.PieChart = New DevComponents.DotNetBar.Charts.PieChart()
        Dim Background14 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim BorderColor4 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim Thickness4 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim Padding6 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim Background15 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim BorderColor5 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim Thickness5 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim Padding7 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim Background16 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim BorderColor6 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim Thickness6 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim Padding8 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim Padding9 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim ChartTitle2 As DevComponents.DotNetBar.Charts.ChartTitle = New DevComponents.DotNetBar.Charts.ChartTitle()
        Dim Padding10 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim Background17 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background18 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background19 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background20 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background21 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background22 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background23 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background24 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim ChartXy2 As DevComponents.DotNetBar.Charts.ChartXy = New DevComponents.DotNetBar.Charts.ChartXy()
        Dim Background25 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim ChartSeries1 As DevComponents.DotNetBar.Charts.ChartSeries = New DevComponents.DotNetBar.Charts.ChartSeries()
        Dim SeriesPoint1 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint2 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint3 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint4 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint5 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint6 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint7 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint8 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint9 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint10 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim Background26 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background27 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim BorderColor7 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim Thickness7 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim Padding11 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim Background28 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim BorderColor8 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim Thickness8 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim Padding12 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim Background29 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim BorderColor9 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim Thickness9 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim Padding13 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim Padding14 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim ChartTitle3 As DevComponents.DotNetBar.Charts.ChartTitle = New DevComponents.DotNetBar.Charts.ChartTitle()
        Dim Padding15 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim Background30 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background31 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background32 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background33 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background34 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background35 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background36 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background37 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim ChartXy3 As DevComponents.DotNetBar.Charts.ChartXy = New DevComponents.DotNetBar.Charts.ChartXy()
        Dim Background38 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim ChartSeries2 As DevComponents.DotNetBar.Charts.ChartSeries = New DevComponents.DotNetBar.Charts.ChartSeries()
        Dim SeriesPoint11 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint12 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint13 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint14 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint15 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint16 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint17 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint18 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint19 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim SeriesPoint20 As DevComponents.DotNetBar.Charts.SeriesPoint = New DevComponents.DotNetBar.Charts.SeriesPoint()
        Dim Background39 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background40 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim BorderColor10 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim Thickness10 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim Padding16 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim Background41 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim BorderColor11 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim Thickness11 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim Padding17 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim Background42 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim BorderColor12 As DevComponents.DotNetBar.Charts.Style.BorderColor = New DevComponents.DotNetBar.Charts.Style.BorderColor()
        Dim Thickness12 As DevComponents.DotNetBar.Charts.Style.Thickness = New DevComponents.DotNetBar.Charts.Style.Thickness()
        Dim Padding18 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim Padding19 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim ChartTitle4 As DevComponents.DotNetBar.Charts.ChartTitle = New DevComponents.DotNetBar.Charts.ChartTitle()
        Dim Padding20 As DevComponents.DotNetBar.Charts.Style.Padding = New DevComponents.DotNetBar.Charts.Style.Padding()
        Dim Background43 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background44 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background45 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background46 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background47 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background48 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background49 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Dim Background50 As DevComponents.DotNetBar.Charts.Style.Background = New DevComponents.DotNetBar.Charts.Style.Background()
        Me.ChartControl2 = New DevComponents.DotNetBar.Charts.ChartControl()
        Me.ChartControl1 = New DevComponents.DotNetBar.Charts.ChartControl()
        EmployeeNameComboBox = New System.Windows.Forms.ComboBox()
        RShopNameComboBox = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ChartControl4 = New DevComponents.DotNetBar.Charts.ChartControl()
        Me.ChartControl3 = New DevComponents.DotNetBar.Charts.ChartControl()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MetroTilePanel1 = New DevComponents.DotNetBar.Metro.MetroTilePanel()
        Me.ItemContainer1 = New DevComponents.DotNetBar.ItemContainer()
        Me.MetroTileItem1 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTileItem4 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTileItem9 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTilePanel2 = New DevComponents.DotNetBar.Metro.MetroTilePanel()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ItemContainer2 = New DevComponents.DotNetBar.ItemContainer()
        Me.MetroTileItem5 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTileItem6 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTileItem7 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTileItem8 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTileItem2 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTileItem3 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Label3 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        EmployeeNameLabel = New System.Windows.Forms.Label()
        RShopNameLabel = New System.Windows.Forms.Label()
        MetroTileFrame1 = New DevComponents.DotNetBar.Metro.MetroTileFrame()
        MetroTileFrame5 = New DevComponents.DotNetBar.Metro.MetroTileFrame()
        MetroTileFrame4 = New DevComponents.DotNetBar.Metro.MetroTileFrame()
        MetroTileFrame3 = New DevComponents.DotNetBar.Metro.MetroTileFrame()
        MetroTileFrame2 = New DevComponents.DotNetBar.Metro.MetroTileFrame()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.MetroTilePanel2.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(346, 30)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(40, 15)
        Label3.TabIndex = 167
        Label3.Text = "Model"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(183, 29)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(40, 15)
        Label2.TabIndex = 165
        Label2.Text = "Brand"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(15, 29)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(32, 15)
        Label1.TabIndex = 161
        Label1.Text = "Type"
        '
        'EmployeeNameLabel
        '
        EmployeeNameLabel.AutoSize = True
        EmployeeNameLabel.Location = New System.Drawing.Point(237, 27)
        EmployeeNameLabel.Name = "EmployeeNameLabel"
        EmployeeNameLabel.Size = New System.Drawing.Size(32, 15)
        EmployeeNameLabel.TabIndex = 161
        EmployeeNameLabel.Text = "Type"
        '
        'RShopNameLabel
        '
        RShopNameLabel.AutoSize = True
        RShopNameLabel.Location = New System.Drawing.Point(20, 27)
        RShopNameLabel.Name = "RShopNameLabel"
        RShopNameLabel.Size = New System.Drawing.Size(54, 15)
        RShopNameLabel.TabIndex = 159
        RShopNameLabel.Text = "Location"
        '
        'MetroTileFrame1
        '
        MetroTileFrame1.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        MetroTileFrame1.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileFrame5
        '
        MetroTileFrame5.Image = CType(resources.GetObject("MetroTileFrame5.Image"), System.Drawing.Image)
        MetroTileFrame5.ImageIndent = New System.Drawing.Point(4, 0)
        MetroTileFrame5.ImageTextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        MetroTileFrame5.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        MetroTileFrame5.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileFrame4
        '
        MetroTileFrame4.ImageIndent = New System.Drawing.Point(4, 0)
        MetroTileFrame4.ImageTextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        MetroTileFrame4.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        MetroTileFrame4.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileFrame3
        '
        MetroTileFrame3.Image = CType(resources.GetObject("MetroTileFrame3.Image"), System.Drawing.Image)
        MetroTileFrame3.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        MetroTileFrame3.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileFrame2
        '
        MetroTileFrame2.Image = CType(resources.GetObject("MetroTileFrame4.Image"), System.Drawing.Image)
        MetroTileFrame2.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        MetroTileFrame2.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ChartControl2
        '
        ChartXy1.AxisX.MajorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.Gainsboro
        ChartXy1.AxisX.MinorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.WhiteSmoke
        ChartXy1.AxisX.MinorTickmarks.TickmarkCount = 0
        ChartXy1.AxisX.Title.Name = Nothing
        ChartXy1.AxisY.AxisAlignment = DevComponents.DotNetBar.Charts.AxisAlignment.Far
        ChartXy1.AxisY.MajorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.Gainsboro
        ChartXy1.AxisY.MinorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.WhiteSmoke
        ChartXy1.AxisY.Title.Name = Nothing
        ChartXy1.ChartCrosshair.AxisOrientation = DevComponents.DotNetBar.Charts.AxisOrientation.Y
        ChartXy1.ChartCrosshair.CrosshairLabelMode = DevComponents.DotNetBar.Charts.CrosshairLabelMode.NearestSeries
        Background1.Color1 = System.Drawing.Color.White
        ChartXy1.ChartCrosshair.CrosshairVisualStyle.Background = Background1
        ChartXy1.ChartCrosshair.HighlightPoints = True
        ChartXy1.ChartCrosshair.ShowCrosshairLabels = True
        ChartXy1.ChartCrosshair.ShowValueXLabels = True
        ChartXy1.ChartCrosshair.ShowValueXLine = True
        ChartXy1.ChartCrosshair.ShowValueYLabels = True
        ChartXy1.ChartCrosshair.ShowValueYLine = True
        Background2.Color1 = System.Drawing.Color.Yellow
        ChartXy1.ChartSeriesVisualStyle.MarkerHighlightVisualStyle.Background = Background2
        ChartXy1.ChartSeriesVisualStyle.MarkerHighlightVisualStyle.Size = New System.Drawing.Size(15, 15)
        ChartXy1.ChartSeriesVisualStyle.MarkerHighlightVisualStyle.Type = DevComponents.DotNetBar.Charts.PointMarkerType.Triangle
        Background3.Color1 = System.Drawing.Color.White
        ChartXy1.ChartVisualStyle.Background = Background3
        BorderColor1.Bottom = System.Drawing.Color.Black
        BorderColor1.Left = System.Drawing.Color.Black
        BorderColor1.Right = System.Drawing.Color.Black
        BorderColor1.Top = System.Drawing.Color.Black
        ChartXy1.ChartVisualStyle.BorderColor = BorderColor1
        Thickness1.Bottom = 1
        Thickness1.Left = 1
        Thickness1.Right = 1
        Thickness1.Top = 1
        ChartXy1.ChartVisualStyle.BorderThickness = Thickness1
        Padding1.Bottom = 6
        Padding1.Left = 6
        Padding1.Right = 6
        Padding1.Top = 6
        ChartXy1.ChartVisualStyle.Padding = Padding1
        Background4.Color1 = System.Drawing.Color.White
        ChartXy1.ContainerVisualStyles.Default.Background = Background4
        BorderColor2.Bottom = System.Drawing.Color.DimGray
        BorderColor2.Left = System.Drawing.Color.DimGray
        BorderColor2.Right = System.Drawing.Color.DimGray
        BorderColor2.Top = System.Drawing.Color.DimGray
        ChartXy1.ContainerVisualStyles.Default.BorderColor = BorderColor2
        Thickness2.Bottom = 1
        Thickness2.Left = 1
        Thickness2.Right = 1
        Thickness2.Top = 1
        ChartXy1.ContainerVisualStyles.Default.BorderThickness = Thickness2
        ChartXy1.ContainerVisualStyles.Default.DropShadow.Enabled = DevComponents.DotNetBar.Charts.Style.Tbool.[True]
        Padding2.Bottom = 6
        Padding2.Left = 6
        Padding2.Right = 6
        Padding2.Top = 6
        ChartXy1.ContainerVisualStyles.Default.Padding = Padding2
        ChartXy1.Legend.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.TopLeft
        ChartXy1.Legend.AlignVerticalItems = True
        Background5.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartXy1.Legend.ChartLegendVisualStyles.Default.Background = Background5
        BorderColor3.Bottom = System.Drawing.Color.Black
        BorderColor3.Left = System.Drawing.Color.Black
        BorderColor3.Right = System.Drawing.Color.Black
        BorderColor3.Top = System.Drawing.Color.Black
        ChartXy1.Legend.ChartLegendVisualStyles.Default.BorderColor = BorderColor3
        Thickness3.Bottom = 1
        Thickness3.Left = 1
        Thickness3.Right = 1
        Thickness3.Top = 1
        ChartXy1.Legend.ChartLegendVisualStyles.Default.BorderThickness = Thickness3
        Padding3.Bottom = 8
        Padding3.Left = 8
        Padding3.Right = 8
        Padding3.Top = 8
        ChartXy1.Legend.ChartLegendVisualStyles.Default.Margin = Padding3
        Padding4.Bottom = 4
        Padding4.Left = 4
        Padding4.Right = 4
        Padding4.Top = 4
        ChartXy1.Legend.ChartLegendVisualStyles.Default.Padding = Padding4
        ChartXy1.Legend.Direction = DevComponents.DotNetBar.Charts.Direction.LeftToRight
        ChartXy1.Legend.MaxHorizontalPct = 75.0R
        ChartXy1.Legend.Placement = DevComponents.DotNetBar.Charts.Placement.Inside
        ChartXy1.Legend.Visible = True
        ChartXy1.MinContentSize = New System.Drawing.Size(300, 300)
        ChartXy1.Name = "ChartXy1"
        ChartTitle1.ChartTitleVisualStyle.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.MiddleCenter
        ChartTitle1.ChartTitleVisualStyle.Font = New System.Drawing.Font("Georgia", 16.0!)
        Padding5.Bottom = 8
        Padding5.Left = 8
        Padding5.Right = 8
        Padding5.Top = 8
        ChartTitle1.ChartTitleVisualStyle.Padding = Padding5
        ChartTitle1.ChartTitleVisualStyle.TextColor = System.Drawing.Color.Navy
        ChartTitle1.Name = "Title1"
        ChartTitle1.Text = "Equipment  Revenue And Number of Agreement"
        ChartTitle1.XyAlignment = DevComponents.DotNetBar.Charts.XyAlignment.Top
        ChartXy1.Titles.Add(ChartTitle1)
        Me.ChartControl2.ChartPanel.ChartContainers.Add(ChartXy1)
        Me.ChartControl2.ChartPanel.Legend.Visible = False
        Me.ChartControl2.ChartPanel.Name = "PrimaryPanel"
        Background6.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl2.DefaultVisualStyles.HScrollBarVisualStyles.MouseOver.ArrowBackground = Background6
        Background7.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl2.DefaultVisualStyles.HScrollBarVisualStyles.MouseOver.ThumbBackground = Background7
        Background8.Color1 = System.Drawing.Color.White
        Me.ChartControl2.DefaultVisualStyles.HScrollBarVisualStyles.SelectedMouseOver.ArrowBackground = Background8
        Background9.Color1 = System.Drawing.Color.White
        Me.ChartControl2.DefaultVisualStyles.HScrollBarVisualStyles.SelectedMouseOver.ThumbBackground = Background9
        Background10.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl2.DefaultVisualStyles.VScrollBarVisualStyles.MouseOver.ArrowBackground = Background10
        Background11.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl2.DefaultVisualStyles.VScrollBarVisualStyles.MouseOver.ThumbBackground = Background11
        Background12.Color1 = System.Drawing.Color.White
        Me.ChartControl2.DefaultVisualStyles.VScrollBarVisualStyles.SelectedMouseOver.ArrowBackground = Background12
        Background13.Color1 = System.Drawing.Color.White
        Me.ChartControl2.DefaultVisualStyles.VScrollBarVisualStyles.SelectedMouseOver.ThumbBackground = Background13
        Me.ChartControl2.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.ChartControl2.Location = New System.Drawing.Point(9, 62)
        Me.ChartControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ChartControl2.Name = "ChartControl2"
        Me.ChartControl2.Size = New System.Drawing.Size(627, 724)
        Me.ChartControl2.TabIndex = 171
        Me.ChartControl2.Text = "ChartControl2"
        '
        'ChartControl1
        '
        Background14.Color1 = System.Drawing.Color.White
        PieChart1.ChartVisualStyle.Background = Background14
        BorderColor4.Bottom = System.Drawing.Color.Black
        BorderColor4.Left = System.Drawing.Color.Black
        BorderColor4.Right = System.Drawing.Color.Black
        BorderColor4.Top = System.Drawing.Color.Black
        PieChart1.ChartVisualStyle.BorderColor = BorderColor4
        Thickness4.Bottom = 1
        Thickness4.Left = 1
        Thickness4.Right = 1
        Thickness4.Top = 1
        PieChart1.ChartVisualStyle.BorderThickness = Thickness4
        Padding6.Bottom = 6
        Padding6.Left = 6
        Padding6.Right = 6
        Padding6.Top = 6
        PieChart1.ChartVisualStyle.Padding = Padding6
        Background15.Color1 = System.Drawing.Color.White
        PieChart1.ContainerVisualStyles.Default.Background = Background15
        BorderColor5.Bottom = System.Drawing.Color.DimGray
        BorderColor5.Left = System.Drawing.Color.DimGray
        BorderColor5.Right = System.Drawing.Color.DimGray
        BorderColor5.Top = System.Drawing.Color.DimGray
        PieChart1.ContainerVisualStyles.Default.BorderColor = BorderColor5
        Thickness5.Bottom = 1
        Thickness5.Left = 1
        Thickness5.Right = 1
        Thickness5.Top = 1
        PieChart1.ContainerVisualStyles.Default.BorderThickness = Thickness5
        PieChart1.ContainerVisualStyles.Default.DropShadow.Enabled = DevComponents.DotNetBar.Charts.Style.Tbool.[True]
        Padding7.Bottom = 6
        Padding7.Left = 6
        Padding7.Right = 6
        Padding7.Top = 6
        PieChart1.ContainerVisualStyles.Default.Padding = Padding7
        PieChart1.IsExploded = True
        PieChart1.Legend.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.BottomCenter
        PieChart1.Legend.AlignVerticalItems = True
        Background16.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        PieChart1.Legend.ChartLegendVisualStyles.Default.Background = Background16
        BorderColor6.Bottom = System.Drawing.Color.Black
        BorderColor6.Left = System.Drawing.Color.Black
        BorderColor6.Right = System.Drawing.Color.Black
        BorderColor6.Top = System.Drawing.Color.Black
        PieChart1.Legend.ChartLegendVisualStyles.Default.BorderColor = BorderColor6
        Thickness6.Bottom = 1
        Thickness6.Left = 1
        Thickness6.Right = 1
        Thickness6.Top = 1
        PieChart1.Legend.ChartLegendVisualStyles.Default.BorderThickness = Thickness6
        Padding8.Bottom = 4
        Padding8.Left = 4
        Padding8.Right = 4
        Padding8.Top = 4
        PieChart1.Legend.ChartLegendVisualStyles.Default.Margin = Padding8
        Padding9.Bottom = 4
        Padding9.Left = 4
        Padding9.Right = 4
        Padding9.Top = 4
        PieChart1.Legend.ChartLegendVisualStyles.Default.Padding = Padding9
        PieChart1.Legend.Direction = DevComponents.DotNetBar.Charts.Direction.LeftToRight
        PieChart1.Legend.MaxVerticalPct = 90.0R
        PieChart1.Legend.Placement = DevComponents.DotNetBar.Charts.Placement.Outside
        PieChart1.Legend.Visible = True
        PieChart1.Name = "PieChart1"
        ChartTitle2.ChartTitleVisualStyle.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.MiddleCenter
        ChartTitle2.ChartTitleVisualStyle.Font = New System.Drawing.Font("Georgia", 16.0!)
        Padding10.Bottom = 8
        Padding10.Left = 8
        Padding10.Right = 8
        Padding10.Top = 8
        ChartTitle2.ChartTitleVisualStyle.Padding = Padding10
        ChartTitle2.ChartTitleVisualStyle.TextColor = System.Drawing.Color.Navy
        ChartTitle2.Name = "Title1"
        ChartTitle2.Text = "Equipment  Status"
        ChartTitle2.XyAlignment = DevComponents.DotNetBar.Charts.XyAlignment.Top
        PieChart1.Titles.Add(ChartTitle2)
        Me.ChartControl1.ChartPanel.ChartContainers.Add(PieChart1)
        Me.ChartControl1.ChartPanel.Legend.Visible = False
        Me.ChartControl1.ChartPanel.Name = "PrimaryPanel"
        Background17.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl1.DefaultVisualStyles.HScrollBarVisualStyles.MouseOver.ArrowBackground = Background17
        Background18.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl1.DefaultVisualStyles.HScrollBarVisualStyles.MouseOver.ThumbBackground = Background18
        Background19.Color1 = System.Drawing.Color.White
        Me.ChartControl1.DefaultVisualStyles.HScrollBarVisualStyles.SelectedMouseOver.ArrowBackground = Background19
        Background20.Color1 = System.Drawing.Color.White
        Me.ChartControl1.DefaultVisualStyles.HScrollBarVisualStyles.SelectedMouseOver.ThumbBackground = Background20
        Background21.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl1.DefaultVisualStyles.VScrollBarVisualStyles.MouseOver.ArrowBackground = Background21
        Background22.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl1.DefaultVisualStyles.VScrollBarVisualStyles.MouseOver.ThumbBackground = Background22
        Background23.Color1 = System.Drawing.Color.White
        Me.ChartControl1.DefaultVisualStyles.VScrollBarVisualStyles.SelectedMouseOver.ArrowBackground = Background23
        Background24.Color1 = System.Drawing.Color.White
        Me.ChartControl1.DefaultVisualStyles.VScrollBarVisualStyles.SelectedMouseOver.ThumbBackground = Background24
        Me.ChartControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.ChartControl1.Location = New System.Drawing.Point(6, 52)
        Me.ChartControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.Size = New System.Drawing.Size(493, 372)
        Me.ChartControl1.TabIndex = 163
        Me.ChartControl1.Text = "ChartControl1"
        '
        'EmployeeNameComboBox
        '
        EmployeeNameComboBox.FormattingEnabled = True
        EmployeeNameComboBox.Items.AddRange(New Object() {"Economy", "Fullsize"})
        EmployeeNameComboBox.Location = New System.Drawing.Point(279, 24)
        EmployeeNameComboBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        EmployeeNameComboBox.Name = "EmployeeNameComboBox"
        EmployeeNameComboBox.Size = New System.Drawing.Size(98, 23)
        EmployeeNameComboBox.TabIndex = 162
        EmployeeNameComboBox.Text = "All"
        '
        'RShopNameComboBox
        '
        RShopNameComboBox.DisplayMember = "RepairShopName"
        RShopNameComboBox.FormattingEnabled = True
        RShopNameComboBox.Location = New System.Drawing.Point(86, 24)
        RShopNameComboBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        RShopNameComboBox.Name = "RShopNameComboBox"
        RShopNameComboBox.Size = New System.Drawing.Size(139, 23)
        RShopNameComboBox.TabIndex = 160
        RShopNameComboBox.Text = "All"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(390, 26)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(95, 23)
        Me.ComboBox3.TabIndex = 168
        Me.ComboBox3.Text = "All"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ChartControl4)
        Me.GroupBox3.Location = New System.Drawing.Point(1188, 129)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(657, 420)
        Me.GroupBox3.TabIndex = 35
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Revenue By Customers"
        '
        'ChartControl4
        '
        ChartXy2.AxisX.MajorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.Gainsboro
        ChartXy2.AxisX.MinorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.WhiteSmoke
        ChartXy2.AxisX.Title.Name = Nothing
        ChartXy2.AxisY.AxisAlignment = DevComponents.DotNetBar.Charts.AxisAlignment.Far
        ChartXy2.AxisY.MajorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.Gainsboro
        ChartXy2.AxisY.MinorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.WhiteSmoke
        ChartXy2.AxisY.Title.Name = Nothing
        ChartXy2.BarShadingEnabled = DevComponents.DotNetBar.Charts.Style.Tbool.[True]
        ChartXy2.ChartCrosshair.CrosshairLabelMode = DevComponents.DotNetBar.Charts.CrosshairLabelMode.NearestSeries
        Background25.Color1 = System.Drawing.Color.White
        ChartXy2.ChartCrosshair.CrosshairVisualStyle.Background = Background25
        ChartXy2.ChartCrosshair.HighlightPoints = True
        ChartXy2.ChartCrosshair.ShowCrosshairLabels = True
        ChartXy2.ChartCrosshair.ShowValueXLabels = True
        ChartXy2.ChartCrosshair.ShowValueXLine = True
        ChartXy2.ChartCrosshair.ShowValueYLabels = True
        ChartXy2.ChartCrosshair.ShowValueYLine = True
        ChartSeries1.CrosshairHighlightPoints = DevComponents.DotNetBar.Charts.Style.Tbool.[True]
        ChartSeries1.EmptyValues = Nothing
        ChartSeries1.Name = "Series1"
        SeriesPoint1.ValueX = 0.0R
        SeriesPoint1.ValueY = New Object() {20.0R}
        SeriesPoint2.ValueX = 1.0R
        SeriesPoint2.ValueY = New Object() {39.0R}
        SeriesPoint3.ValueX = 2.0R
        SeriesPoint3.ValueY = New Object() {40.0R}
        SeriesPoint4.ValueX = 3.0R
        SeriesPoint4.ValueY = New Object() {31.0R}
        SeriesPoint5.ValueX = 4.0R
        SeriesPoint5.ValueY = New Object() {8.0R}
        SeriesPoint6.ValueX = 5.0R
        SeriesPoint6.ValueY = New Object() {12.0R}
        SeriesPoint7.ValueX = 6.0R
        SeriesPoint7.ValueY = New Object() {49.0R}
        SeriesPoint8.ValueX = 7.0R
        SeriesPoint8.ValueY = New Object() {39.0R}
        SeriesPoint9.ValueX = 8.0R
        SeriesPoint9.ValueY = New Object() {31.0R}
        SeriesPoint10.ValueX = 9.0R
        SeriesPoint10.ValueY = New Object() {18.0R}
        ChartSeries1.SeriesPoints.Add(SeriesPoint1)
        ChartSeries1.SeriesPoints.Add(SeriesPoint2)
        ChartSeries1.SeriesPoints.Add(SeriesPoint3)
        ChartSeries1.SeriesPoints.Add(SeriesPoint4)
        ChartSeries1.SeriesPoints.Add(SeriesPoint5)
        ChartSeries1.SeriesPoints.Add(SeriesPoint6)
        ChartSeries1.SeriesPoints.Add(SeriesPoint7)
        ChartSeries1.SeriesPoints.Add(SeriesPoint8)
        ChartSeries1.SeriesPoints.Add(SeriesPoint9)
        ChartSeries1.SeriesPoints.Add(SeriesPoint10)
        ChartSeries1.SeriesType = DevComponents.DotNetBar.Charts.SeriesType.VerticalBar
        ChartXy2.ChartSeries.Add(ChartSeries1)
        Background26.Color1 = System.Drawing.Color.Yellow
        ChartXy2.ChartSeriesVisualStyle.MarkerHighlightVisualStyle.Background = Background26
        ChartXy2.ChartSeriesVisualStyle.MarkerHighlightVisualStyle.Size = New System.Drawing.Size(15, 15)
        ChartXy2.ChartSeriesVisualStyle.MarkerHighlightVisualStyle.Type = DevComponents.DotNetBar.Charts.PointMarkerType.Triangle
        Background27.Color1 = System.Drawing.Color.White
        ChartXy2.ChartVisualStyle.Background = Background27
        BorderColor7.Bottom = System.Drawing.Color.Black
        BorderColor7.Left = System.Drawing.Color.Black
        BorderColor7.Right = System.Drawing.Color.Black
        BorderColor7.Top = System.Drawing.Color.Black
        ChartXy2.ChartVisualStyle.BorderColor = BorderColor7
        Thickness7.Bottom = 1
        Thickness7.Left = 1
        Thickness7.Right = 1
        Thickness7.Top = 1
        ChartXy2.ChartVisualStyle.BorderThickness = Thickness7
        Padding11.Bottom = 6
        Padding11.Left = 6
        Padding11.Right = 6
        Padding11.Top = 6
        ChartXy2.ChartVisualStyle.Padding = Padding11
        Background28.Color1 = System.Drawing.Color.White
        ChartXy2.ContainerVisualStyles.Default.Background = Background28
        BorderColor8.Bottom = System.Drawing.Color.DimGray
        BorderColor8.Left = System.Drawing.Color.DimGray
        BorderColor8.Right = System.Drawing.Color.DimGray
        BorderColor8.Top = System.Drawing.Color.DimGray
        ChartXy2.ContainerVisualStyles.Default.BorderColor = BorderColor8
        Thickness8.Bottom = 1
        Thickness8.Left = 1
        Thickness8.Right = 1
        Thickness8.Top = 1
        ChartXy2.ContainerVisualStyles.Default.BorderThickness = Thickness8
        ChartXy2.ContainerVisualStyles.Default.DropShadow.Enabled = DevComponents.DotNetBar.Charts.Style.Tbool.[True]
        Padding12.Bottom = 6
        Padding12.Left = 6
        Padding12.Right = 6
        Padding12.Top = 6
        ChartXy2.ContainerVisualStyles.Default.Padding = Padding12
        ChartXy2.Legend.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.TopLeft
        ChartXy2.Legend.AlignVerticalItems = True
        Background29.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartXy2.Legend.ChartLegendVisualStyles.Default.Background = Background29
        BorderColor9.Bottom = System.Drawing.Color.Black
        BorderColor9.Left = System.Drawing.Color.Black
        BorderColor9.Right = System.Drawing.Color.Black
        BorderColor9.Top = System.Drawing.Color.Black
        ChartXy2.Legend.ChartLegendVisualStyles.Default.BorderColor = BorderColor9
        Thickness9.Bottom = 1
        Thickness9.Left = 1
        Thickness9.Right = 1
        Thickness9.Top = 1
        ChartXy2.Legend.ChartLegendVisualStyles.Default.BorderThickness = Thickness9
        Padding13.Bottom = 8
        Padding13.Left = 8
        Padding13.Right = 8
        Padding13.Top = 8
        ChartXy2.Legend.ChartLegendVisualStyles.Default.Margin = Padding13
        Padding14.Bottom = 4
        Padding14.Left = 4
        Padding14.Right = 4
        Padding14.Top = 4
        ChartXy2.Legend.ChartLegendVisualStyles.Default.Padding = Padding14
        ChartXy2.Legend.Direction = DevComponents.DotNetBar.Charts.Direction.LeftToRight
        ChartXy2.Legend.MaxHorizontalPct = 75.0R
        ChartXy2.Legend.Placement = DevComponents.DotNetBar.Charts.Placement.Inside
        ChartXy2.Legend.Visible = True
        ChartXy2.Name = "ChartXy1"
        ChartTitle3.ChartTitleVisualStyle.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.MiddleCenter
        ChartTitle3.ChartTitleVisualStyle.Font = New System.Drawing.Font("Georgia", 16.0!)
        Padding15.Bottom = 8
        Padding15.Left = 8
        Padding15.Right = 8
        Padding15.Top = 8
        ChartTitle3.ChartTitleVisualStyle.Padding = Padding15
        ChartTitle3.ChartTitleVisualStyle.TextColor = System.Drawing.Color.Navy
        ChartTitle3.Name = "Title1"
        ChartTitle3.Text = "Revenue By Customers"
        ChartTitle3.XyAlignment = DevComponents.DotNetBar.Charts.XyAlignment.Top
        ChartXy2.Titles.Add(ChartTitle3)
        Me.ChartControl4.ChartPanel.ChartContainers.Add(ChartXy2)
        Me.ChartControl4.ChartPanel.Legend.Visible = False
        Me.ChartControl4.ChartPanel.Name = "PrimaryPanel"
        Background30.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl4.DefaultVisualStyles.HScrollBarVisualStyles.MouseOver.ArrowBackground = Background30
        Background31.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl4.DefaultVisualStyles.HScrollBarVisualStyles.MouseOver.ThumbBackground = Background31
        Background32.Color1 = System.Drawing.Color.White
        Me.ChartControl4.DefaultVisualStyles.HScrollBarVisualStyles.SelectedMouseOver.ArrowBackground = Background32
        Background33.Color1 = System.Drawing.Color.White
        Me.ChartControl4.DefaultVisualStyles.HScrollBarVisualStyles.SelectedMouseOver.ThumbBackground = Background33
        Background34.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl4.DefaultVisualStyles.VScrollBarVisualStyles.MouseOver.ArrowBackground = Background34
        Background35.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl4.DefaultVisualStyles.VScrollBarVisualStyles.MouseOver.ThumbBackground = Background35
        Background36.Color1 = System.Drawing.Color.White
        Me.ChartControl4.DefaultVisualStyles.VScrollBarVisualStyles.SelectedMouseOver.ArrowBackground = Background36
        Background37.Color1 = System.Drawing.Color.White
        Me.ChartControl4.DefaultVisualStyles.VScrollBarVisualStyles.SelectedMouseOver.ThumbBackground = Background37
        Me.ChartControl4.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.ChartControl4.Location = New System.Drawing.Point(6, 23)
        Me.ChartControl4.Name = "ChartControl4"
        Me.ChartControl4.Size = New System.Drawing.Size(645, 391)
        Me.ChartControl4.TabIndex = 18
        Me.ChartControl4.Text = "ChartControl4"
        '
        'ChartControl3
        '
        ChartXy3.AxisX.MajorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.Gainsboro
        ChartXy3.AxisX.MinorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.WhiteSmoke
        ChartXy3.AxisX.Title.Name = Nothing
        ChartXy3.AxisY.AxisAlignment = DevComponents.DotNetBar.Charts.AxisAlignment.Far
        ChartXy3.AxisY.MajorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.Gainsboro
        ChartXy3.AxisY.MinorGridLines.GridLinesVisualStyle.LineColor = System.Drawing.Color.WhiteSmoke
        ChartXy3.AxisY.Title.Name = Nothing
        ChartXy3.BarShadingEnabled = DevComponents.DotNetBar.Charts.Style.Tbool.[True]
        ChartXy3.ChartCrosshair.CrosshairLabelMode = DevComponents.DotNetBar.Charts.CrosshairLabelMode.NearestSeries
        Background38.Color1 = System.Drawing.Color.White
        ChartXy3.ChartCrosshair.CrosshairVisualStyle.Background = Background38
        ChartXy3.ChartCrosshair.HighlightPoints = True
        ChartXy3.ChartCrosshair.ShowCrosshairLabels = True
        ChartXy3.ChartCrosshair.ShowValueXLabels = True
        ChartXy3.ChartCrosshair.ShowValueXLine = True
        ChartXy3.ChartCrosshair.ShowValueYLabels = True
        ChartXy3.ChartCrosshair.ShowValueYLine = True
        ChartSeries2.CrosshairHighlightPoints = DevComponents.DotNetBar.Charts.Style.Tbool.[True]
        ChartSeries2.EmptyValues = Nothing
        ChartSeries2.Name = "Series1"
        SeriesPoint11.ValueX = 0.0R
        SeriesPoint11.ValueY = New Object() {20.0R}
        SeriesPoint12.ValueX = 1.0R
        SeriesPoint12.ValueY = New Object() {39.0R}
        SeriesPoint13.ValueX = 2.0R
        SeriesPoint13.ValueY = New Object() {40.0R}
        SeriesPoint14.ValueX = 3.0R
        SeriesPoint14.ValueY = New Object() {31.0R}
        SeriesPoint15.ValueX = 4.0R
        SeriesPoint15.ValueY = New Object() {8.0R}
        SeriesPoint16.ValueX = 5.0R
        SeriesPoint16.ValueY = New Object() {12.0R}
        SeriesPoint17.ValueX = 6.0R
        SeriesPoint17.ValueY = New Object() {49.0R}
        SeriesPoint18.ValueX = 7.0R
        SeriesPoint18.ValueY = New Object() {39.0R}
        SeriesPoint19.ValueX = 8.0R
        SeriesPoint19.ValueY = New Object() {31.0R}
        SeriesPoint20.ValueX = 9.0R
        SeriesPoint20.ValueY = New Object() {18.0R}
        ChartSeries2.SeriesPoints.Add(SeriesPoint11)
        ChartSeries2.SeriesPoints.Add(SeriesPoint12)
        ChartSeries2.SeriesPoints.Add(SeriesPoint13)
        ChartSeries2.SeriesPoints.Add(SeriesPoint14)
        ChartSeries2.SeriesPoints.Add(SeriesPoint15)
        ChartSeries2.SeriesPoints.Add(SeriesPoint16)
        ChartSeries2.SeriesPoints.Add(SeriesPoint17)
        ChartSeries2.SeriesPoints.Add(SeriesPoint18)
        ChartSeries2.SeriesPoints.Add(SeriesPoint19)
        ChartSeries2.SeriesPoints.Add(SeriesPoint20)
        ChartSeries2.SeriesType = DevComponents.DotNetBar.Charts.SeriesType.VerticalBar
        ChartXy3.ChartSeries.Add(ChartSeries2)
        Background39.Color1 = System.Drawing.Color.Yellow
        ChartXy3.ChartSeriesVisualStyle.MarkerHighlightVisualStyle.Background = Background39
        ChartXy3.ChartSeriesVisualStyle.MarkerHighlightVisualStyle.Size = New System.Drawing.Size(15, 15)
        ChartXy3.ChartSeriesVisualStyle.MarkerHighlightVisualStyle.Type = DevComponents.DotNetBar.Charts.PointMarkerType.Triangle
        Background40.Color1 = System.Drawing.Color.White
        ChartXy3.ChartVisualStyle.Background = Background40
        BorderColor10.Bottom = System.Drawing.Color.Black
        BorderColor10.Left = System.Drawing.Color.Black
        BorderColor10.Right = System.Drawing.Color.Black
        BorderColor10.Top = System.Drawing.Color.Black
        ChartXy3.ChartVisualStyle.BorderColor = BorderColor10
        Thickness10.Bottom = 1
        Thickness10.Left = 1
        Thickness10.Right = 1
        Thickness10.Top = 1
        ChartXy3.ChartVisualStyle.BorderThickness = Thickness10
        Padding16.Bottom = 6
        Padding16.Left = 6
        Padding16.Right = 6
        Padding16.Top = 6
        ChartXy3.ChartVisualStyle.Padding = Padding16
        Background41.Color1 = System.Drawing.Color.White
        ChartXy3.ContainerVisualStyles.Default.Background = Background41
        BorderColor11.Bottom = System.Drawing.Color.DimGray
        BorderColor11.Left = System.Drawing.Color.DimGray
        BorderColor11.Right = System.Drawing.Color.DimGray
        BorderColor11.Top = System.Drawing.Color.DimGray
        ChartXy3.ContainerVisualStyles.Default.BorderColor = BorderColor11
        Thickness11.Bottom = 1
        Thickness11.Left = 1
        Thickness11.Right = 1
        Thickness11.Top = 1
        ChartXy3.ContainerVisualStyles.Default.BorderThickness = Thickness11
        ChartXy3.ContainerVisualStyles.Default.DropShadow.Enabled = DevComponents.DotNetBar.Charts.Style.Tbool.[True]
        Padding17.Bottom = 6
        Padding17.Left = 6
        Padding17.Right = 6
        Padding17.Top = 6
        ChartXy3.ContainerVisualStyles.Default.Padding = Padding17
        ChartXy3.Legend.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.TopLeft
        ChartXy3.Legend.AlignVerticalItems = True
        Background42.Color1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ChartXy3.Legend.ChartLegendVisualStyles.Default.Background = Background42
        BorderColor12.Bottom = System.Drawing.Color.Black
        BorderColor12.Left = System.Drawing.Color.Black
        BorderColor12.Right = System.Drawing.Color.Black
        BorderColor12.Top = System.Drawing.Color.Black
        ChartXy3.Legend.ChartLegendVisualStyles.Default.BorderColor = BorderColor12
        Thickness12.Bottom = 1
        Thickness12.Left = 1
        Thickness12.Right = 1
        Thickness12.Top = 1
        ChartXy3.Legend.ChartLegendVisualStyles.Default.BorderThickness = Thickness12
        Padding18.Bottom = 8
        Padding18.Left = 8
        Padding18.Right = 8
        Padding18.Top = 8
        ChartXy3.Legend.ChartLegendVisualStyles.Default.Margin = Padding18
        Padding19.Bottom = 4
        Padding19.Left = 4
        Padding19.Right = 4
        Padding19.Top = 4
        ChartXy3.Legend.ChartLegendVisualStyles.Default.Padding = Padding19
        ChartXy3.Legend.Direction = DevComponents.DotNetBar.Charts.Direction.LeftToRight
        ChartXy3.Legend.MaxHorizontalPct = 75.0R
        ChartXy3.Legend.Placement = DevComponents.DotNetBar.Charts.Placement.Inside
        ChartXy3.Legend.Visible = True
        ChartXy3.Name = "ChartXy1"
        ChartTitle4.ChartTitleVisualStyle.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.MiddleCenter
        ChartTitle4.ChartTitleVisualStyle.Font = New System.Drawing.Font("Georgia", 16.0!)
        Padding20.Bottom = 8
        Padding20.Left = 8
        Padding20.Right = 8
        Padding20.Top = 8
        ChartTitle4.ChartTitleVisualStyle.Padding = Padding20
        ChartTitle4.ChartTitleVisualStyle.TextColor = System.Drawing.Color.Navy
        ChartTitle4.Name = "Title1"
        ChartTitle4.Text = "Revenue statistics"
        ChartTitle4.XyAlignment = DevComponents.DotNetBar.Charts.XyAlignment.Top
        ChartXy3.Titles.Add(ChartTitle4)
        Me.ChartControl3.ChartPanel.ChartContainers.Add(ChartXy3)
        Me.ChartControl3.ChartPanel.Legend.Visible = False
        Me.ChartControl3.ChartPanel.Name = "PrimaryPanel"
        Background43.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl3.DefaultVisualStyles.HScrollBarVisualStyles.MouseOver.ArrowBackground = Background43
        Background44.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl3.DefaultVisualStyles.HScrollBarVisualStyles.MouseOver.ThumbBackground = Background44
        Background45.Color1 = System.Drawing.Color.White
        Me.ChartControl3.DefaultVisualStyles.HScrollBarVisualStyles.SelectedMouseOver.ArrowBackground = Background45
        Background46.Color1 = System.Drawing.Color.White
        Me.ChartControl3.DefaultVisualStyles.HScrollBarVisualStyles.SelectedMouseOver.ThumbBackground = Background46
        Background47.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl3.DefaultVisualStyles.VScrollBarVisualStyles.MouseOver.ArrowBackground = Background47
        Background48.Color1 = System.Drawing.Color.AliceBlue
        Me.ChartControl3.DefaultVisualStyles.VScrollBarVisualStyles.MouseOver.ThumbBackground = Background48
        Background49.Color1 = System.Drawing.Color.White
        Me.ChartControl3.DefaultVisualStyles.VScrollBarVisualStyles.SelectedMouseOver.ArrowBackground = Background49
        Background50.Color1 = System.Drawing.Color.White
        Me.ChartControl3.DefaultVisualStyles.VScrollBarVisualStyles.SelectedMouseOver.ThumbBackground = Background50
        Me.ChartControl3.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.ChartControl3.Location = New System.Drawing.Point(786, 558)
        Me.ChartControl3.Name = "ChartControl3"
        Me.ChartControl3.Size = New System.Drawing.Size(1069, 354)
        Me.ChartControl3.TabIndex = 34
        Me.ChartControl3.Text = "ChartControl3"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(660, 564)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(120, 32)
        Me.Button7.TabIndex = 33
        Me.Button7.Text = "Count By Year"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(691, 754)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(80, 21)
        Me.DateTimePicker1.TabIndex = 32
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(669, 882)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(95, 16)
        Me.RadioButton5.TabIndex = 31
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Count By Day"
        Me.RadioButton5.UseVisualStyleBackColor = True
        Me.RadioButton5.Visible = False
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(660, 882)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(101, 16)
        Me.RadioButton4.TabIndex = 30
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Count By Week"
        Me.RadioButton4.UseVisualStyleBackColor = True
        Me.RadioButton4.Visible = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(664, 882)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton3.TabIndex = 29
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Count By Month"
        Me.RadioButton3.UseVisualStyleBackColor = True
        Me.RadioButton3.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(656, 896)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(119, 16)
        Me.RadioButton2.TabIndex = 28
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Count By Quarter"
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton2.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(666, 564)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(101, 16)
        Me.RadioButton1.TabIndex = 27
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Count By Year"
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton1.Visible = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(660, 602)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(120, 32)
        Me.Button6.TabIndex = 26
        Me.Button6.Text = "Count By Quarter"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(660, 640)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(120, 32)
        Me.Button5.TabIndex = 25
        Me.Button5.Text = "Count By Month"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(660, 678)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 32)
        Me.Button4.TabIndex = 24
        Me.Button4.Text = "Count By Week"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(660, 716)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 32)
        Me.Button3.TabIndex = 23
        Me.Button3.Text = "Count By Day"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Economy", "Fullsize"})
        Me.ComboBox2.Location = New System.Drawing.Point(224, 25)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(107, 23)
        Me.ComboBox2.TabIndex = 166
        Me.ComboBox2.Text = "All"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox3)
        Me.GroupBox2.Controls.Add(Me.ChartControl2)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Label3)
        Me.GroupBox2.Controls.Add(Label2)
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Label1)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(1, 126)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(649, 786)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Equipment Rental Revenue"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(417, 30)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 15)
        Me.Label4.TabIndex = 170
        Me.Label4.Text = "Label4"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(491, 24)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(152, 30)
        Me.Button2.TabIndex = 164
        Me.Button2.Text = "Show By SerialNumber"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Economy", "Fullsize"})
        Me.ComboBox1.Location = New System.Drawing.Point(61, 26)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(116, 23)
        Me.ComboBox1.TabIndex = 162
        Me.ComboBox1.Text = "All"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(397, 21)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(94, 30)
        Me.Button1.TabIndex = 164
        Me.Button1.Text = "Show"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.ChartControl1)
        Me.GroupBox1.Controls.Add(EmployeeNameLabel)
        Me.GroupBox1.Controls.Add(EmployeeNameComboBox)
        Me.GroupBox1.Controls.Add(RShopNameLabel)
        Me.GroupBox1.Controls.Add(RShopNameComboBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(654, 125)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(518, 426)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Equipment  Status"
        '
        'MetroTilePanel1
        '
        Me.MetroTilePanel1.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.MetroTilePanel1.BackgroundStyle.Class = "MetroTilePanel"
        Me.MetroTilePanel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroTilePanel1.ContainerControlProcessDialogKey = True
        Me.MetroTilePanel1.DragDropSupport = True
        Me.MetroTilePanel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroTilePanel1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer1})
        Me.MetroTilePanel1.Location = New System.Drawing.Point(1, 2)
        Me.MetroTilePanel1.Margin = New System.Windows.Forms.Padding(1)
        Me.MetroTilePanel1.Name = "MetroTilePanel1"
        Me.MetroTilePanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.MetroTilePanel1.ReserveLeftSpace = False
        Me.MetroTilePanel1.Size = New System.Drawing.Size(649, 122)
        Me.MetroTilePanel1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.MetroTilePanel1.TabIndex = 19
        Me.MetroTilePanel1.Text = "MetroTilePanel1"
        '
        'ItemContainer1
        '
        '
        '
        '
        Me.ItemContainer1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer1.FixedSize = New System.Drawing.Size(0, 70)
        Me.ItemContainer1.MultiLine = True
        Me.ItemContainer1.Name = "ItemContainer1"
        Me.ItemContainer1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.MetroTileItem1, Me.MetroTileItem4, Me.MetroTileItem9})
        '
        '
        '
        Me.ItemContainer1.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer1.TitleStyle.BorderBottomWidth = 20
        Me.ItemContainer1.TitleStyle.Class = "MetroTileGroupTitle"
        Me.ItemContainer1.TitleStyle.CornerDiameter = 6
        Me.ItemContainer1.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer1.TitleStyle.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemContainer1.TitleStyle.MaximumHeight = 80
        Me.ItemContainer1.TitleText = "Basic information"
        '
        'MetroTileItem1
        '
        Me.MetroTileItem1.AutoRotateFramesInterval = 4000
        Me.MetroTileItem1.Frames.Add(MetroTileFrame4)
        Me.MetroTileItem1.Image = My.Resources.Resources.ObriRia
        Me.MetroTileItem1.ImageIndent = New System.Drawing.Point(4, 0)
        Me.MetroTileItem1.ImageTextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroTileItem1.Name = "MetroTileItem1"
        Me.MetroTileItem1.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem1.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        Me.MetroTileItem1.TileSize = New System.Drawing.Size(160, 70)
        Me.MetroTileItem1.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileItem4
        '
        Me.MetroTileItem4.AutoRotateFramesInterval = 3000
        Me.MetroTileItem4.Image = My.Resources.Resources.lordeNex
        Me.MetroTileItem4.Name = "MetroTileItem4"
        Me.MetroTileItem4.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem4.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        Me.MetroTileItem4.TileSize = New System.Drawing.Size(160, 70)
        Me.MetroTileItem4.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileItem9
        '
        Me.MetroTileItem9.AutoRotateFramesInterval = 5000
        Me.MetroTileItem9.Image = My.Resources.Resources.icons8_user_64
        Me.MetroTileItem9.Name = "MetroTileItem9"
        Me.MetroTileItem9.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem9.Text = "MetroTileItem9"
        Me.MetroTileItem9.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        Me.MetroTileItem9.TileSize = New System.Drawing.Size(160, 70)
        Me.MetroTileItem9.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTilePanel2
        '
        '
        '
        '
        Me.MetroTilePanel2.BackgroundStyle.Class = "MetroTilePanel"
        Me.MetroTilePanel2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroTilePanel2.ContainerControlProcessDialogKey = True
        Me.MetroTilePanel2.Controls.Add(Me.Button8)
        Me.MetroTilePanel2.DragDropSupport = True
        Me.MetroTilePanel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroTilePanel2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer2})
        Me.MetroTilePanel2.Location = New System.Drawing.Point(654, 2)
        Me.MetroTilePanel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MetroTilePanel2.MultiLine = True
        Me.MetroTilePanel2.Name = "MetroTilePanel2"
        Me.MetroTilePanel2.ReserveLeftSpace = False
        Me.MetroTilePanel2.Size = New System.Drawing.Size(1361, 121)
        Me.MetroTilePanel2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.MetroTilePanel2.TabIndex = 20
        Me.MetroTilePanel2.Text = "MetroTilePanel2"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(852, 73)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(123, 30)
        Me.Button8.TabIndex = 0
        Me.Button8.Text = "Summary Report"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'ItemContainer2
        '
        '
        '
        '
        Me.ItemContainer2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer2.FixedSize = New System.Drawing.Size(0, 70)
        Me.ItemContainer2.MultiLine = True
        Me.ItemContainer2.Name = "ItemContainer2"
        Me.ItemContainer2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.MetroTileItem5, Me.MetroTileItem6, Me.MetroTileItem7, Me.MetroTileItem8, Me.MetroTileItem2, Me.MetroTileItem3})
        '
        '
        '
        Me.ItemContainer2.TitleMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer2.TitleStyle.BorderBottomWidth = 20
        Me.ItemContainer2.TitleStyle.Class = "MetroTileGroupTitle"
        Me.ItemContainer2.TitleStyle.CornerDiameter = 6
        Me.ItemContainer2.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer2.TitleStyle.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemContainer2.TitleStyle.MaximumHeight = 80
        Me.ItemContainer2.TitleText = "Rental  Management Summary"
        '
        'MetroTileItem5
        '
        Me.MetroTileItem5.AutoRotateFramesInterval = 5500
        Me.MetroTileItem5.Frames.Add(MetroTileFrame5)
        Me.MetroTileItem5.Image = CType(resources.GetObject("MetroTileItem5.Image"), System.Drawing.Image)
        Me.MetroTileItem5.ImageIndent = New System.Drawing.Point(4, 0)
        Me.MetroTileItem5.ImageTextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.MetroTileItem5.Name = "MetroTileItem5"
        Me.MetroTileItem5.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem5.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        Me.MetroTileItem5.TileSize = New System.Drawing.Size(160, 70)
        Me.MetroTileItem5.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileItem6
        '
        Me.MetroTileItem6.AutoRotateFramesInterval = 3500
        Me.MetroTileItem6.Frames.Add(MetroTileFrame1)
        Me.MetroTileItem6.Image = My.Resources.Resources.icons8_check_in_64
        Me.MetroTileItem6.Name = "MetroTileItem6"
        Me.MetroTileItem6.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem6.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        Me.MetroTileItem6.TileSize = New System.Drawing.Size(160, 70)
        Me.MetroTileItem6.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileItem7
        '
        Me.MetroTileItem7.AutoRotateFramesInterval = 4500
        Me.MetroTileItem7.Frames.Add(MetroTileFrame3)
        Me.MetroTileItem7.Image = CType(resources.GetObject("MetroTileItem7.Image"), System.Drawing.Image)
        Me.MetroTileItem7.Name = "MetroTileItem7"
        Me.MetroTileItem7.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem7.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        Me.MetroTileItem7.TileSize = New System.Drawing.Size(160, 60)
        Me.MetroTileItem7.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileItem8
        '
        Me.MetroTileItem8.AutoRotateFramesInterval = 4500
        Me.MetroTileItem8.Frames.Add(MetroTileFrame2)
        Me.MetroTileItem8.Image = CType(resources.GetObject("MetroTileItem8.Image"), System.Drawing.Image)
        Me.MetroTileItem8.Name = "MetroTileItem8"
        Me.MetroTileItem8.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem8.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        Me.MetroTileItem8.TileSize = New System.Drawing.Size(160, 60)
        Me.MetroTileItem8.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileItem2
        '
        Me.MetroTileItem2.AutoRotateFramesInterval = 3900
        Me.MetroTileItem2.Frames.Add(MetroTileFrame1)
        Me.MetroTileItem2.Image = My.Resources.Resources.icons8_booking_58
        Me.MetroTileItem2.Name = "MetroTileItem2"
        Me.MetroTileItem2.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem2.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        Me.MetroTileItem2.TileSize = New System.Drawing.Size(160, 60)
        Me.MetroTileItem2.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileItem3
        '
        Me.MetroTileItem3.Name = "MetroTileItem3"
        Me.MetroTileItem3.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem3.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.[Default]
        Me.MetroTileItem3.TileSize = New System.Drawing.Size(160, 60)
        Me.MetroTileItem3.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroTileItem3.Visible = False
        '
        'frmDashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1527, 925)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ChartControl3)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MetroTilePanel1)
        Me.Controls.Add(Me.MetroTilePanel2)
        Me.Name = "frmDashboard"
        Me.ShowIcon = False
        Me.Text = "Dashboard"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MetroTilePanel2.ResumeLayout(False)
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private components As System.ComponentModel.IContainer
End Class
