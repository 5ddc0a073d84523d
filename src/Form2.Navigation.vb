Imports System.Data.SqlClient

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

#Region "Power"
    ''' <summary>
    ''' Returns True when PowerId appears in the comma-separated list PowerS. InStr gives a 1-based
    ''' position, or 0 when the pattern is absent. It also gives 0 when PowerS is Nothing or empty,
    ''' so a user with no list holds no permission.
    ''' </summary>
    Public Function TestPower(ByVal PowerId As Integer) As Boolean
        ' Both the id and the search pattern are wrapped in commas, so only a whole entry matches
        ' and never a digit run inside another entry. With PowerS ",3,15,182,", an id of 15 finds
        ' ",15," and returns True, while an id of 1 or 18 finds nothing. This holds only if PowerS
        ' starts and ends with a comma; otherwise the first and last ids can never match.
        If InStr(1, PowerS, "," & PowerId & ",", CompareMethod.Text) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Sub GetPo(ByVal sUserN As String)
    End Sub
#End Region

#Region "Disable Menu"
    ''' <summary>
    ''' Turns off the menu entries for permission number i. Visual Basic cases never fall through,
    ''' so a Case with no statements does nothing, and an unlisted number is ignored without error.
    ''' Only 3, 173, 182, 185 and 302 change anything.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        ' Exactly one Case can match, so the order of the Case lines does not matter. As an
        ' example, DisableMenu(185) reaches only the PictureBox70 line and then leaves the Select.
        Select Case i
            ' Where a picture and a label both lead to a window, both must be disabled, because
            ' either one's Click would still open it.
            Case 3                  '_客户列表
                ' PictureBox1's Click opens frmContractlist inside frmMain, and disabling it cuts
                ' off that route. ButtonItem3 opens the same window and this case leaves it
                ' enabled.
                PictureBox1.Enabled = False
                Label1.Enabled = False
            ' Every number listed from 9 through 179 has an empty Case. Passing one of them
            ' matches, does nothing and leaves every control enabled, just as an unlisted number
            ' would.
            Case 9                  '_过来根据ID查询客户信息

            Case 15                 '_新增客户信息

            Case 21                 '_修改客户信息

            Case 27                 '_查询客户信息

            Case 33                 '_删除客户信息

            Case 39                 '_ 供应商列表

            Case 45                 '_根据ID查询供应商信息

            Case 51                 '_更新供应商信息

            Case 57                 '_ 查询供应商信息

            Case 63                 '_删除供应商信息

            Case 69                 '车辆状态查询：查询车辆的状态

            Case 75                 '_保险公司信息：查询

            Case 93                 '_年检查询：查询年检信息

            Case 99                 '_保养查询：查询保养信息

            Case 105                '_事故记录查询：查询事故记录信息

            Case 173                '_收款查询 - 超期合同：查询超期未收款的合同，超期一个月的。
                ' Case 173 changes only Label51. A disabled control receives no mouse input, so
                ' Label51 raises neither Click nor MouseEnter while disabled.
                Label51.Enabled = False
            Case 178                'ReCalculate Last Month Month End Balances

            Case 179                '_查询某个会计月份的会计总账：查询聪奥计月份的会计总账
            Case 182                '_权限管理：通过员工查询权限
                ' PictureBox102 and Label50 both open frmPower, so both are disabled
                ' to cut off each route.
                PictureBox102.Enabled = False
                ' ButtonItem13 also opens frmPower through PictureBox102_Click, and it stays
                ' enabled after DisableMenu(182).
                Label50.Enabled = False
            Case 185                '_各项收费的线路信息：查询
                ' PictureBox70's Click opens frmCCLX modally through PictureBox70_Click_1.
                ' ButtonItem6 opens the same dialog and is not changed here.
                PictureBox70.Enabled = False
            ' Disabling PictureBox189 stops its Click, which opens frmCLSZ as a dialog.
            Case 302                '_车辆转移：转移某辆车到另外一个地区
                ' ButtonItem7 also opens frmCLSZ modally, and it stays enabled after
                ' DisableMenu(302).
                PictureBox189.Enabled = False
                Label114.Enabled = False
        End Select
    End Sub
#End Region

    Private Sub Label4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' SelectTab switches TabControl1 to the given page, which must be one of TabControl1's own
        ' pages. Each of these handlers maps one picture to one page, and PictureBox69 and
        ' PictureBox71 both lead to TabPage4.
        TabControl1.SelectTab(TabPage8)
    End Sub

    Private Sub PictureBox64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectTab(TabPage5)
    End Sub

    Private Sub PictureBox65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectTab(TabPage6)
    End Sub

    Private Sub PictureBox63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectTab(TabPage3)
    End Sub

    Private Sub PictureBox58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectTab(TabPage7)
    End Sub

    Private Sub PictureBox69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectTab(TabPage4)
    End Sub

    Private Sub PictureBox71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabControl1.SelectTab(TabPage4)
    End Sub

    Private Sub PictureBox116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub PictureBox72_Click(sender As Object, e As EventArgs) Handles PictureBox72.Click
        ' MdiParent is assigned before Show so the window opens inside frmMain rather than as a
        ' separate top-level window. frmMain must be an MDI container, or the assignment throws
        ' ArgumentException. frmEmployee is the default instance, so a repeated click reuses the
        ' same window instead of opening another, and a closed one is recreated on next access.
        frmEmployee.MdiParent = frmMain
        frmEmployee.Show()
    End Sub


    Private Sub PictureBox72_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox72.MouseEnter
        ' A control's Cursor applies only while the pointer is over that control, so setting Hand
        ' on enter needs no reset on leave.
        PictureBox72.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' Label35_Click, PictureBox72_Click and ButtonItem5_Click all run the same two statements.
    ''' Each of them reaches the single default frmEmployee instance, so any mix of clicks shows one
    ''' window.
    ''' </summary>
    Private Sub Label35_Click(sender As Object, e As EventArgs) Handles Label35.Click
        frmEmployee.MdiParent = frmMain
        frmEmployee.Show()
    End Sub

    Private Sub Label35_MouseEnter(sender As Object, e As EventArgs) Handles Label35.MouseEnter
        Label35.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox92_Click(sender As Object, e As EventArgs)
        frmGYSLX.Show()


    End Sub

    Private Sub Label45_Click(sender As Object, e As EventArgs)
        frmGYSLX.Show()


    End Sub


    Private Sub PictureBox96_Click(sender As Object, e As EventArgs)
        frmGYSLX.Show()
    End Sub


    ''' <summary>
    ''' Label47 opens frmGYSLX modelessly, and the call returns at once. While that window is open,
    ''' the modal route through PictureBox96 or ButtonItem10 calls ShowDialog on a visible form and
    ''' throws.
    ''' </summary>
    Private Sub Label47_Click(sender As Object, e As EventArgs) Handles Label47.Click


        frmGYSLX.Show()
    End Sub

    Private Sub PictureBox145_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label91_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label91_MouseEnter(sender As Object, e As EventArgs)
        Label91.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub Label51_MouseEnter(sender As Object, e As EventArgs)
        Label51.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    ''' <summary>
    ''' PictureBox131, Label79 and bInbox all open the same frmCus default instance as an MDI child
    ''' of frmMain.
    ''' </summary>
    Private Sub PictureBox131_Click(sender As Object, e As EventArgs) Handles PictureBox131.Click
        frmCus.MdiParent = frmMain
        frmCus.Show()
    End Sub

    Private Sub Label79_Click(sender As Object, e As EventArgs) Handles Label79.Click
        frmCus.MdiParent = frmMain
        frmCus.Show()
    End Sub

    Private Sub Label79_MouseEnter(sender As Object, e As EventArgs) Handles Label79.MouseEnter
        Label79.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox131_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox131.MouseEnter
        PictureBox131.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs)
        Label1.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub Label64_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Label86_MouseEnter(sender As Object, e As EventArgs)
        Label86.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
    ''' <summary>
    ''' One handler serves both PictureBox102 and ButtonItem13, so either click puts the frmPower
    ''' default instance inside frmMain.
    ''' </summary>
    Private Sub PictureBox102_Click(sender As Object, e As EventArgs) Handles PictureBox102.Click, ButtonItem13.Click
        frmPower.MdiParent = frmMain
        frmPower.Show()
    End Sub

    ''' <summary>
    ''' No MdiParent is assigned here. frmPower opens inside frmMain only if that instance got its
    ''' MdiParent earlier through PictureBox102 or ButtonItem13 and has not been recreated since.
    ''' Otherwise it opens as its own top-level window. The hand cursor is set on click, not on
    ''' enter, so it appears only after the first click.
    ''' </summary>
    Private Sub Label50_Click(sender As Object, e As EventArgs) Handles Label50.Click
        Label50.Cursor = System.Windows.Forms.Cursors.Hand
        frmPower.Show()
    End Sub


    Private Sub Form2_Load(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox193_Click(sender As Object, e As EventArgs)

    End Sub


    Private Sub PictureBox193_MouseEnter(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox147_Click(sender As Object, e As EventArgs)
        frmCLSZ.Show()
    End Sub

    Private Sub PictureBox67_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox189_Click(sender As Object, e As EventArgs)


    End Sub


    ''' <summary>
    ''' One handler serves PictureBox205, Label2 and PictureBox3, and bDrafts_Click repeats the same
    ''' steps. All four lead to the one frmEquipment default instance in frmMain.
    ''' </summary>
    Private Sub PictureBox205_Click(sender As Object, e As EventArgs) Handles PictureBox205.Click, Label2.Click, PictureBox3.Click
        frmEquipment.MdiParent = frmMain
        frmEquipment.Show()
    End Sub

    Private Sub PictureBox205_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox205.MouseEnter
        PictureBox205.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox3_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox3.MouseEnter
        PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' bJournal_Click opens the same frmOtherFee instance in the same way.
    ''' </summary>
    Private Sub PictureBox201_Click(sender As Object, e As EventArgs) Handles PictureBox201.Click
        frmOtherFee.MdiParent = frmMain
        frmOtherFee.Show()
    End Sub

    Private Sub PictureBox201_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox201.MouseEnter
        PictureBox201.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox196_Click(sender As Object, e As EventArgs) Handles PictureBox196.Click

    End Sub

    Private Sub PictureBox196_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox196.MouseEnter
        PictureBox196.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' bUpdate_Click opens the same frmCLZT instance in the same way.
    ''' </summary>
    Private Sub PictureBox202_Click(sender As Object, e As EventArgs) Handles PictureBox202.Click
        frmCLZT.MdiParent = frmMain
        frmCLZT.Show()
    End Sub

    Private Sub PictureBox202_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox202.MouseEnter
        PictureBox202.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub Label120_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox70_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox70_Click_1(sender As Object, e As EventArgs) Handles PictureBox70.Click
        ' ShowDialog blocks this handler until frmCCLX closes, and it throws if that form is
        ' already shown modelessly.
        frmCCLX.ShowDialog()
    End Sub

    Private Sub PictureBox189_Click_1(sender As Object, e As EventArgs) Handles PictureBox189.Click
        Try
            ' ShowDialog throws InvalidOperationException when frmCLSZ is already visible, for
            ' example after a modeless Show. The Catch reports that and any other exception
            ' to the user in a message box.
            frmCLSZ.ShowDialog()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub PictureBox189_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox189.MouseEnter
        PictureBox189.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox70_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox70.MouseEnter
        PictureBox70.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox145_Click_1(sender As Object, e As EventArgs) Handles PictureBox145.Click

    End Sub

    Private Sub PictureBox145_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox145.MouseEnter
        PictureBox145.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' frmCompanyInf gets no MdiParent, so it opens as a modeless top-level window. ButtonItem4
    ''' does the same. Calling Show on the default instance while it is visible opens no second
    ''' copy.
    ''' </summary>
    Private Sub PictureBox207_Click(sender As Object, e As EventArgs) Handles PictureBox207.Click
        frmCompanyInf.Show()
    End Sub

    Private Sub PictureBox207_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox207.MouseEnter
        PictureBox207.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox152_Click(sender As Object, e As EventArgs) Handles PictureBox152.Click

    End Sub

    Private Sub PictureBox152_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox152.MouseEnter
        PictureBox152.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox74_Click_1(sender As Object, e As EventArgs) Handles PictureBox74.Click
        ' General_Options is shown modally, so this handler waits until that window is closed.
        General_Options.ShowDialog()
    End Sub

    Private Sub PictureBox74_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox74.MouseEnter
        PictureBox74.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' PictureBox82 and ButtonItem9 share this handler, so both lead to the one frmTaxandCharges
    ''' instance inside frmMain.
    ''' </summary>
    Private Sub PictureBox82_Click_1(sender As Object, e As EventArgs) Handles PictureBox82.Click, ButtonItem9.Click
        frmTaxandCharges.MdiParent = frmMain
        frmTaxandCharges.Show()

    End Sub

    Private Sub PictureBox82_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox82.MouseEnter
        PictureBox82.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox96_Click_1(sender As Object, e As EventArgs) Handles PictureBox96.Click, ButtonItem10.Click
        ' frmGYSLX is shown modally here. An exception from ShowDialog, such as when the form is
        ' already visible, is not caught and reaches the caller.
        frmGYSLX.ShowDialog()
    End Sub

    Private Sub PictureBox96_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox96.MouseEnter
        PictureBox96.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' ButtonItem3_Click reaches the same frmContractlist instance with the same two steps.
    ''' </summary>
    Private Sub PictureBox1_Click_1(sender As Object, e As EventArgs) Handles PictureBox1.Click
        frmContractlist.MdiParent = frmMain
        frmContractlist.Show()

    End Sub

    Private Sub PictureBox1_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox1.MouseEnter
        PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' ButtonItem16_Click runs the same modal call. While frmCusAllPrint is open, this form takes
    ''' no input, so neither route can start a second ShowDialog on it.
    ''' </summary>
    Private Sub PictureBox212_Click(sender As Object, e As EventArgs) Handles PictureBox212.Click
        frmCusAllPrint.ShowDialog()
    End Sub

    Private Sub ButtonItem16_Click(sender As Object, e As EventArgs) Handles ButtonItem16.Click
        frmCusAllPrint.ShowDialog()
    End Sub


    ''' <summary>
    ''' frmDBPrint is modeless and top-level, and ButtonItem26 opens the same instance. A second
    ''' click while it is visible opens no second window.
    ''' </summary>
    Private Sub PictureBox214_Click(sender As Object, e As EventArgs) Handles PictureBox214.Click
        frmDBPrint.Show()
    End Sub

    Private Sub ButtonItem26_Click(sender As Object, e As EventArgs) Handles ButtonItem26.Click
        frmDBPrint.Show()
    End Sub

    Private Sub PictureBox208_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ButtonItem21_Click(sender As Object, e As EventArgs) Handles ButtonItem21.Click

    End Sub



    ''' <summary>
    ''' The print windows come in pairs: a picture and a ButtonItem call the same ShowDialog. The
    ''' pairs are PictureBox213 with ButtonItem15, PictureBox44 with ButtonItem17, PictureBox211
    ''' with ButtonItem18, PictureBox210 with ButtonItem19, PictureBox209 with ButtonItem20, and
    ''' PictureBox122 with ButtonItem22.
    ''' </summary>
    Private Sub PictureBox213_Click(sender As Object, e As EventArgs) Handles PictureBox213.Click
        frmVehicleAllPrint.ShowDialog()
    End Sub

    Private Sub PictureBox44_Click(sender As Object, e As EventArgs) Handles PictureBox44.Click
        frmExpensesPrint.ShowDialog()
    End Sub

    Private Sub PictureBox211_Click(sender As Object, e As EventArgs) Handles PictureBox211.Click
        frmRentalsByDatePrint.ShowDialog()
    End Sub

    Private Sub PictureBox210_Click(sender As Object, e As EventArgs) Handles PictureBox210.Click
        frmRentalsByVehiclePrint.ShowDialog()
    End Sub

    Private Sub PictureBox209_Click(sender As Object, e As EventArgs) Handles PictureBox209.Click
        frmRentalsGroupByCustomerPrint.ShowDialog()
    End Sub

    Private Sub PictureBox122_Click_1(sender As Object, e As EventArgs) Handles PictureBox122.Click
        frmInvoiceByDatePrint.ShowDialog()
    End Sub

    ''' <summary>
    ''' This is the menu route to frmVehicleAllPrint. It blocks until the window closes, just as the
    ''' PictureBox213 route does.
    ''' </summary>
    Private Sub ButtonItem15_Click(sender As Object, e As EventArgs) Handles ButtonItem15.Click
        frmVehicleAllPrint.ShowDialog()
    End Sub

    Private Sub ButtonItem17_Click(sender As Object, e As EventArgs) Handles ButtonItem17.Click
        frmExpensesPrint.ShowDialog()
    End Sub

    Private Sub ButtonItem18_Click(sender As Object, e As EventArgs) Handles ButtonItem18.Click
        frmRentalsByDatePrint.ShowDialog()
    End Sub

    Private Sub ButtonItem19_Click(sender As Object, e As EventArgs) Handles ButtonItem19.Click
        frmRentalsByVehiclePrint.ShowDialog()
    End Sub

    Private Sub ButtonItem20_Click(sender As Object, e As EventArgs) Handles ButtonItem20.Click
        frmRentalsGroupByCustomerPrint.ShowDialog()
    End Sub

    Private Sub ButtonItem22_Click(sender As Object, e As EventArgs) Handles ButtonItem22.Click
        frmInvoiceByDatePrint.ShowDialog()
    End Sub

    Private Sub PictureBox102_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox102.MouseEnter
        PictureBox102.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox106_Click(sender As Object, e As EventArgs) Handles PictureBox106.Click, ButtonItem14.Click
        ' frmPassword is modal, so the rest of the application cannot take input until it closes.
        frmPassword.ShowDialog()
    End Sub


    Private Sub PictureBox106_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox106.MouseEnter
        PictureBox106.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub Label52_Click(sender As Object, e As EventArgs) Handles Label52.Click
    End Sub

    ''' <summary>
    ''' The hand cursor is set on Click here, since no MouseEnter handler exists for PictureBox100.
    ''' The pointer becomes a hand over it only after it has been clicked once.
    ''' </summary>
    Private Sub PictureBox100_Click(sender As Object, e As EventArgs) Handles PictureBox100.Click
        PictureBox100.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    ''' <summary>
    ''' PictureBox215 and ButtonItem25 reach one frmInvoiceShow instance, and PictureBox216 and
    ''' ButtonItem23 reach one frmPaymentsList instance. Both windows open inside frmMain.
    ''' </summary>
    Private Sub PictureBox215_Click(sender As Object, e As EventArgs) Handles PictureBox215.Click
        frmInvoiceShow.MdiParent = frmMain
        frmInvoiceShow.Show()
    End Sub

    Private Sub ButtonItem25_Click(sender As Object, e As EventArgs) Handles ButtonItem25.Click
        frmInvoiceShow.MdiParent = frmMain
        frmInvoiceShow.Show()
    End Sub

    Private Sub PictureBox216_Click(sender As Object, e As EventArgs) Handles PictureBox216.Click
        frmPaymentsList.MdiParent = frmMain
        frmPaymentsList.Show()
    End Sub

    Private Sub ButtonItem23_Click(sender As Object, e As EventArgs) Handles ButtonItem23.Click
        frmPaymentsList.MdiParent = frmMain
        frmPaymentsList.Show()
    End Sub

    ''' <summary>
    ''' Each MouseEnter sets the same Hand cursor, so every entry after the first leaves it
    ''' unchanged. The setting lasts for the control, not just for one visit.
    ''' </summary>
    Private Sub PictureBox215_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox215.MouseEnter
        PictureBox215.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox216_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox216.MouseEnter
        PictureBox216.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox212_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox212.MouseEnter
        PictureBox212.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox213_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox213.MouseEnter
        PictureBox213.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox44_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox44.MouseEnter
        PictureBox44.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox211_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox211.MouseEnter
        PictureBox211.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox210_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox210.MouseEnter
        PictureBox210.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox209_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox209.MouseEnter
        PictureBox209.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox122_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox122.MouseEnter
        PictureBox122.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox208_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox208.MouseEnter
        PictureBox208.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub PictureBox214_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox214.MouseEnter
        PictureBox214.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub



    ''' <summary>
    ''' This is the same opening step as PictureBox205_Click, so the menu and the pictures share one
    ''' frmEquipment window.
    ''' </summary>
    Private Sub bDrafts_Click(sender As Object, e As EventArgs) Handles bDrafts.Click
        frmEquipment.MdiParent = frmMain
        frmEquipment.Show()
    End Sub

    ''' <summary>
    ''' Form7 is modal, so this handler returns only after Form7 is closed.
    ''' </summary>
    Private Sub bOutbox_Click(sender As Object, e As EventArgs) Handles bOutbox.Click
        Form7.ShowDialog()
    End Sub

    Private Sub bSentItems_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' This matches PictureBox201_Click, and both routes share one frmOtherFee window in frmMain.
    ''' </summary>
    Private Sub bJournal_Click(sender As Object, e As EventArgs) Handles bJournal.Click
        frmOtherFee.MdiParent = frmMain
        frmOtherFee.Show()
    End Sub

    ''' <summary>
    ''' This matches PictureBox202_Click, and both routes share one frmCLZT window in frmMain.
    ''' </summary>
    Private Sub bUpdate_Click(sender As Object, e As EventArgs) Handles bUpdate.Click
        frmCLZT.MdiParent = frmMain
        frmCLZT.Show()
    End Sub

    ''' <summary>
    ''' This matches PictureBox131_Click and Label79_Click, and all three routes share one frmCus
    ''' window in frmMain.
    ''' </summary>
    Private Sub bInbox_Click(sender As Object, e As EventArgs) Handles bInbox.Click
        frmCus.MdiParent = frmMain
        frmCus.Show()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
    End Sub

    ''' <summary>
    ''' This matches PictureBox1_Click_1, so DisableMenu(3) leaves this route open to
    ''' frmContractlist.
    ''' </summary>
    Private Sub ButtonItem3_Click(sender As Object, e As EventArgs) Handles ButtonItem3.Click
        frmContractlist.MdiParent = frmMain
        frmContractlist.Show()

    End Sub

    ''' <summary>
    ''' This matches PictureBox72_Click and Label35_Click, and all three routes share one
    ''' frmEmployee window in frmMain.
    ''' </summary>
    Private Sub ButtonItem5_Click(sender As Object, e As EventArgs) Handles ButtonItem5.Click
        frmEmployee.MdiParent = frmMain
        frmEmployee.Show()
    End Sub

    ''' <summary>
    ''' This matches PictureBox207_Click. frmCompanyInf opens modelessly, outside frmMain.
    ''' </summary>
    Private Sub ButtonItem4_Click(sender As Object, e As EventArgs) Handles ButtonItem4.Click
        frmCompanyInf.Show()

    End Sub

    Private Sub ButtonItem24_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' There is no Try here, unlike PictureBox189_Click_1. An exception from ShowDialog, such as
    ''' frmCLSZ already being visible, reaches the caller instead of a message box.
    ''' </summary>
    Private Sub ButtonItem7_Click(sender As Object, e As EventArgs) Handles ButtonItem7.Click
        frmCLSZ.ShowDialog()
    End Sub

    ''' <summary>
    ''' This matches PictureBox70_Click_1. frmCCLX is shown modally and throws if it is already
    ''' visible.
    ''' </summary>
    Private Sub ButtonItem6_Click(sender As Object, e As EventArgs) Handles ButtonItem6.Click
        frmCCLX.ShowDialog()
    End Sub

    ''' <summary>
    ''' This matches PictureBox74_Click_1, so General_Options opens modally from either the picture
    ''' or the menu item.
    ''' </summary>
    Private Sub ButtonItem8_Click(sender As Object, e As EventArgs) Handles ButtonItem8.Click
        General_Options.ShowDialog()
    End Sub
End Class
