' Temporary declarations so the build compiles while this issue is worked on; replaced by the real members.
Imports DevComponents.DotNetBar.Charts
Partial Class frmDashboard
    Private Sub InitChartCus()
    End Sub
    Private Sub InitChartDay()
    End Sub
    Private Sub GYSDJShow()
    End Sub
    Private Sub RshopShow()
    End Sub
    Private Sub ShowBrand()
    End Sub
    Private Sub ClassShow()
    End Sub
    Private Sub TotalCars()
    End Sub
    Private Sub AviCars()
    End Sub
    Private Sub ShowCusCount()
    End Sub
    Private Sub LocationCount()
    End Sub
    Private Sub TodayPickupShow()
    End Sub
    Private Sub TodayReturnShow()
    End Sub
    Private Sub OverDuesShow()
    End Sub
    Private Sub PendingPaymentShow()
    End Sub
    Private Sub BookingShow()
    End Sub
    Private Sub InitChartMakeAll()
    End Sub
    Private Sub AddSeriesNew(chart As PieChart)
    End Sub
    Private Sub AddSeriesByLocation(chart As PieChart, location As String)
    End Sub
    Private Sub AddSeriesByClass(chart As PieChart, type As String)
    End Sub
    Private Sub AddSeriesByLocationClass(chart As PieChart, location As String, type As String)
    End Sub
    Private Sub AddSeriesRevenuesPlateAll(chart As ChartXy)
    End Sub
    Private Sub InitChartMake(make As String)
    End Sub
    Private Sub InitChartMakeAndModel(make As String, model As String)
    End Sub
    Private Sub ModelShow(make As String)
    End Sub
End Class
