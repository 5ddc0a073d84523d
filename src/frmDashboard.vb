' Builds a dashboard form of DotNetBar pie and XY charts, tiles and filter combo boxes. The load
' handler creates the controls, sets up the charts, and then fills the lists and counts through a
' fixed run of helper calls. Button1 redraws the pie chart in ChartControl1 from the shop and
' employee combo texts. ComboBox2 and ComboBox3 redraw the make and model charts. Each
' InitializeChart variant takes container 0 of ChartControl1 as a PieChart and differs only in
' which series helper it calls.
Imports DevComponents.DotNetBar.Charts
Partial Public Class frmDashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitChartPlate reads the container named "ChartXy1" from this control.
    ''' </summary>
    Private WithEvents ChartControl2 As DevComponents.DotNetBar.Charts.ChartControl
    ''' <summary>
    ''' Container 0 of this control must be a PieChart, because every InitializeChart variant casts
    ''' it that way.
    ''' </summary>
    Friend WithEvents ChartControl1 As DevComponents.DotNetBar.Charts.ChartControl
    ''' <summary>
    ''' Button1 reads this text. The literal "All" means no employee filter.
    ''' </summary>
    Friend WithEvents EmployeeNameComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Button1 reads this text. The literal "All" means no shop filter.
    ''' </summary>
    Friend WithEvents RShopNameComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' This text is passed as the model filter, and it is always paired with the make text from
    ''' ComboBox2.
    ''' </summary>
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ChartControl4 As DevComponents.DotNetBar.Charts.ChartControl
    Friend WithEvents ChartControl3 As DevComponents.DotNetBar.Charts.ChartControl
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' This text is passed as the make filter. On lost focus, its non-empty text is also passed to
    ''' ModelShow.
    ''' </summary>
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MetroTilePanel1 As DevComponents.DotNetBar.Metro.MetroTilePanel
    Friend WithEvents ItemContainer1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents MetroTileItem1 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTileItem4 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTileItem9 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTilePanel2 As DevComponents.DotNetBar.Metro.MetroTilePanel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents ItemContainer2 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents MetroTileItem5 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTileItem6 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTileItem7 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTileItem8 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTileItem2 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTileItem3 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents BindingSource1 As BindingSource

    Private Sub InitializeChart()

        ' CType throws InvalidCastException if container 0 is not a PieChart. The same holds in
        ' the three variants below.
        Dim chartPie = CType(ChartControl1.ChartPanel.ChartContainers(0), PieChart)

        'CreateSeries
        AddSeriesNew(chartPie)

    End Sub
    Private Sub InitializeChart1()

        ' Same pie container, filtered only by the shop text.
        Dim chartPie = CType(ChartControl1.ChartPanel.ChartContainers(0), PieChart)

        'CreateSeries
        AddSeriesByLocation(chartPie, RShopNameComboBox.Text)

    End Sub
    Private Sub InitializeChart2()

        ' Same pie container, filtered only by the employee text.
        Dim chartPie = CType(ChartControl1.ChartPanel.ChartContainers(0), PieChart)

        'CreateSeries
        AddSeriesByClass(chartPie, EmployeeNameComboBox.Text)

    End Sub
    Private Sub InitializeChart3()

        ' Same pie container, filtered by both the shop and employee texts.
        Dim chartPie = CType(ChartControl1.ChartPanel.ChartContainers(0), PieChart)

        'CreateSeries
        AddSeriesByLocationClass(chartPie, RShopNameComboBox.Text, EmployeeNameComboBox.Text)

    End Sub
    Private Sub frmDashboard_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        InitializeComponent()
        InitChartCus()
        InitializeChart()
        InitChartDay()

        GYSDJShow()
        RshopShow()
        ShowBrand()
        ClassShow()
        TotalCars()
        AviCars()
        ShowCusCount()
        LocationCount()
        TodayPickupShow()
        TodayReturnShow()
        OverDuesShow()
        PendingPaymentShow()
        BookingShow()
        Dim testNumber As Integer = 23
        Dim testString As String = testNumber.ToString()
        ' The XY chart in ChartControl2 is configured last, after the lists and counts are filled.
        InitChartPlate()

    End Sub
    Sub Comp()

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' The checks below are not exclusive, so several variants can run in one click and the
        ' last one wins. Shop "All" with employee "All" runs InitializeChart twice. Shop X with
        ' employee "All" runs only InitializeChart1. Shop "All" with employee Y runs
        ' InitializeChart and then InitializeChart2. Shop X with employee Y runs InitializeChart1,
        ' InitializeChart2 and InitializeChart3 in that order.
        If RShopNameComboBox.Text = "All" Then
            InitializeChart()
        End If


        If RShopNameComboBox.Text <> "All" Then
            InitializeChart1()
        End If


        ' VB's And does not short-circuit, so both comparisons are always evaluated.
        If EmployeeNameComboBox.Text = "All" And RShopNameComboBox.Text = "All" Then
            InitializeChart()
        End If
        If EmployeeNameComboBox.Text <> "All" Then
            InitializeChart2()
        End If


        If EmployeeNameComboBox.Text <> "All" And RShopNameComboBox.Text <> "All" Then
            InitializeChart3()
        End If

    End Sub

    ''' <summary>
    ''' The model filter is read together with the make in ComboBox2. Choosing "All" for the model
    ''' shows every model of the selected make, or every make when the make is "All" too.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox3.Text = "All" Then
            If ComboBox2.Text = "All" Then InitChartMakeAll() Else InitChartMake(ComboBox2.Text)
            Exit Sub
        End If
        ' This is reached only when the model is not "All". The make text is passed even when it
        ' is "All".
        InitChartMakeAndModel(ComboBox2.Text, ComboBox3.Text)
    End Sub
    Private Sub ComboBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        ' This selects between the all-makes chart and the single-make chart. Exit Sub keeps
        ' InitChartMake from running with "All".
        If ComboBox2.Text = "All" Then
            InitChartMakeAll()
            Exit Sub
        End If
        InitChartMake(ComboBox2.Text)

    End Sub

    Private Sub ComboBox2_LostFocus(sender As Object, e As System.EventArgs) Handles ComboBox2.LostFocus

        ' This repeats the redraw done on selection change, so the chart also follows text that
        ' was typed into the box.
        If ComboBox2.Text = "All" Then
            InitChartMakeAll()
        Else
            InitChartMake(ComboBox2.Text)
        End If

        ' "All" counts as non-empty here, so ModelShow also receives "All". Only an empty box
        ' skips refreshing the model list.
        If ComboBox2.Text <> "" Then
            ModelShow(ComboBox2.Text)
        End If
    End Sub
    Private Sub InitChartPlate()
        ' Reference the ChartXy object...
        Dim ChartXy1 = CType(ChartControl2.ChartPanel.ChartContainers("ChartXy1"), ChartXy)

        ' Configure the X and Y axis...
        CType(ChartXy1.AxisX, ChartAxis).GridSpacing = 100000.0
        ' These are three format sections: positive, negative and zero. The negative section has
        ' no minus sign. So 1234567 shows as "1,234,567", -2500 shows as "2,500", and 0 shows as
        ' "0".
        ChartXy1.AxisX.MajorTickmarks.LabelVisualStyle.TextFormat = "###,###;###,###;0"
        ' The X axis gets 3 minor tickmarks between each pair of major ones.
        ChartXy1.AxisX.MinorTickmarks.TickmarkCount = 3
        CType(ChartXy1.AxisY, ChartAxis).AxisMargins = 10


        ChartXy1.AxisY.MajorTickmarks.LabelVisualStyle.TextColor = System.Drawing.Color.Navy
        ChartXy1.AxisY.MajorTickmarks.LabelVisualStyle.Font = New System.Drawing.Font("Georgia", 9)
        ' With a count of 0, the Y axis shows only major tickmarks.
        ChartXy1.AxisY.MinorTickmarks.TickmarkCount = 0

        ' Configure the legend...
        ChartXy1.Legend.Alignment = DevComponents.DotNetBar.Charts.Style.Alignment.BottomRight

        ' Foreward is the enum member's spelling in the library.
        ChartXy1.Legend.Direction = DevComponents.DotNetBar.Charts.Direction.Foreward

        ' Configure the XY chart...
        ChartXy1.BarOverlayEnabled = True

        ' Configure the crosshair...
        ChartXy1.ChartCrosshair.CrosshairLabelVisualStyle.Background = New DevComponents.DotNetBar.Charts.Style.Background(System.Drawing.Color.Linen)
        ' Both crosshair value lines share the same dashed indigo style, so X and Y readings look
        ' alike.
        ChartXy1.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LinePattern = DevComponents.DotNetBar.Charts.Style.LinePattern.Dash
        ChartXy1.ChartCrosshair.CrosshairVisualStyle.ValueXLineStyle.LineColor = System.Drawing.Color.Indigo
        ChartXy1.ChartCrosshair.CrosshairVisualStyle.ValueYLineStyle.LinePattern = DevComponents.DotNetBar.Charts.Style.LinePattern.Dash
        ChartXy1.ChartCrosshair.CrosshairVisualStyle.ValueYLineStyle.LineColor = System.Drawing.Color.Indigo

        ' Add series to the chart...
        AddSeriesRevenuesPlateAll(ChartXy1)


    End Sub


End Class
