' Acts as the MDI main window of the rental application. On load it makes Form2 its first child,
' fills the status bar from labels on LoginForm, and switches on the menu items, toolbar buttons
' and Form2 side-bar entries that the signed-in user's permission list grants. The permission list
' is a comma-delimited string of numeric ids read from LoginForm.Label5. frmMain_Load walks every
' id from 0 to 238 and calls DisableMenu for each one present, while TestPower answers single-id
' checks against a copy taken when the form object is built. The other handlers open forms either
' as MDI children inside this window or as modal dialogs, and the closing handler asks for
' confirmation before also closing LoginForm.
Imports System.ComponentModel

Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by the field initializer when the frmMain object is constructed, so it holds the
    ''' permission string as it stood then. Later changes to LoginForm.Label5 are not seen by
    ''' TestPower, though frmMain_Load reads the label again on its own.
    ''' </summary>
    Private PowerS As String = LoginForm.Label5.Text
    ''' <summary>
    ''' Wraps the id in commas before searching so only whole entries match. With PowerS = ",3,28,",
    ''' TestPower(28) finds ",28," and returns True, while TestPower(2) looks for ",2," and returns
    ''' False even though the digit 2 appears. An id at the very start or end of the string matches
    ''' only if the string itself begins and ends with a comma.
    ''' </summary>
    Public Function TestPower(ByVal PowerId As Integer) As Boolean
        ' InStr returns the 1-based position of the match, or 0 when it is absent; text-compare
        ' mode makes no difference for digits.
        If InStr(1, PowerS, "," & PowerId & ",", vbTextCompare) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    Sub GetPo(ByVal sUserN As String)
    End Sub
    ''' <summary>
    ''' Called once for each granted id from frmMain_Load. Each Case assigns fixed Enabled values to
    ''' controls on this form, on Form2's picture boxes and side-bar sub-items, or on frmCus. Ids
    ''' with an empty Case, and ids not listed, change nothing. Some controls appear under two ids,
    ''' such as PictureBox215 under 209 and 210, PictureBox44 under 203 and 235, and
    ''' ToolStripButton4 under 33 and 66. Because these are only ever set True, granting either id
    ''' enables them.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 0
            Case 1
            Case 2
            ' Id 3 is the one case that turns a control off, frmCus.ToolStripButton3, while
            ' enabling NewToolStripButton, which opens frmCus, and the matching Form2 entries.
            Case 3
                frmCus.ToolStripButton3.Enabled = False
                Form2.PictureBox131.Enabled = True
                NewToolStripButton.Enabled = True
                Form2.sideBarPanelItem1.SubItems(0).Enabled = True
            Case 4
            Case 5
            Case 13

            Case 18


            Case 23
            Case 28
                Form2.PictureBox205.Enabled = True

                ToolStripButton9.Enabled = True
                Form2.sideBarPanelItem2.SubItems(0).Enabled = True
            Case 33
                ToolStripButton4.Enabled = True
            Case 38
            Case 43
                Form2.PictureBox73.Enabled = True
            Case 48
                Form2.PictureBox196.Enabled = True
                Form2.sideBarPanelItem2.SubItems(2).Enabled = True
            Case 209
                Form2.PictureBox215.Enabled = True
            Case 53
            Case 58
                Form2.PictureBox201.Enabled = True
                Form2.sideBarPanelItem2.SubItems(3).Enabled = True
            Case 62
            Case 65
            Case 66
                ToolStripButton4.Enabled = True
                Form2.sideBarPanelItem2.SubItems(1).Enabled = True
            Case 67
                Form2.PictureBox202.Enabled = True
                Form2.sideBarPanelItem2.SubItems(4).Enabled = True
            ' PictureBox2 is enabled by both 72 and 70, but only 72 also enables the side-bar item
            ' and ToolStripButton3.
            Case 72
                Form2.PictureBox2.Enabled = True
                Form2.SideBarPanelItem3.SubItems(0).Enabled = True
                ToolStripButton3.Enabled = True
            Case 70
                Form2.PictureBox2.Enabled = True
            Case 77
            Case 82
            Case 87
            Case 92
            Case 97
            Case 102
            Case 107
            Case 112
            Case 117
            Case 122
            Case 126
            Case 130
            Case 136
            Case 142
            Case 138
            Case 147
            Case 149 'Employees
                Form2.PictureBox72.Enabled = True
                员工信息ToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem4.SubItems(1).Enabled = True
            Case 152
            Case 157
            Case 162
            Case 165
            Case 170
            Case 175
            Case 180
            Case 185
            Case 190
            Case 192
            Case 194
            Case 196
            Case 204
            Case 203
                Form2.PictureBox44.Enabled = True
            Case 202
                Form2.PictureBox100.Enabled = True
            Case 201

            Case 200 'Database Backup And Restore
                数据库备份还原ToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem7.SubItems(0).Enabled = True
            Case 199
                Form2.PictureBox102.Enabled = True
                权限设置ToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem7.SubItems(1).Enabled = True
            Case 210 '充值记录
                ' PictureBox215 is also enabled by id 209, so granting either id turns it on.
                Form2.PictureBox215.Enabled = True
                Form2.PictureBox216.Enabled = True
                Form2.SideBarPanelItem5.SubItems(0).Enabled = True
                Form2.SideBarPanelItem5.SubItems(1).Enabled = True
                PrintPreviewToolStripButton.Enabled = True
                充值记录ToolStripMenuItem.Enabled = True
                预存付款ToolStripMenuItem.Enabled = True
                PrintToolStripButton.Enabled = True
            Case 212
                ToolStripButton7.Enabled = True

            Case 213
                Form2.PictureBox1.Enabled = True
                Form2.SideBarPanelItem3.SubItems(1).Enabled = True
                ToolStripButton2.Enabled = True
            Case 218 '租赁
                ' ToolStripButton7 is also enabled by id 212.
                ToolStripButton8.Enabled = True
                ToolStripButton1.Enabled = True
                ToolStripButton7.Enabled = True
            Case 221
                OpenToolStripButton.Enabled = True
                SummaryReportToolStripMenuItem.Enabled = True
                Form2.PictureBox214.Enabled = True
                Form2.SideBarPanelItem6.SubItems(8).Enabled = True
            Case 222
            Case 223
                Form2.PictureBox96.Enabled = True
                采购类型ToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem4.SubItems(7).Enabled = True
            Case 224
                Form2.PictureBox82.Enabled = True
                HelpToolStripButton.Enabled = True
                Form2.SideBarPanelItem4.SubItems(6).Enabled = True
                仓库信息ToolStripMenuItem.Enabled = True
            Case 225
                Form2.PictureBox74.Enabled = True
                物品信息ToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem4.SubItems(5).Enabled = True
            Case 226
                Form2.PictureBox189.Enabled = True
                Form2.SideBarPanelItem4.SubItems(4).Enabled = True
                Form2.SideBarPanelItem4.SubItems(8).Enabled = True
                BrandModelSettingToolStripMenuItem.Enabled = True
            Case 227

                Form2.PictureBox152.Enabled = True
                供应商信息ToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem4.SubItems(3).Enabled = True
            Case 228
                Form2.PictureBox70.Enabled = True
                ForkliftTypeSettingsToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem4.SubItems(2).Enabled = True
            Case 229

                Form2.PictureBox207.Enabled = True
                部门信息ToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem4.SubItems(0).Enabled = True
            Case 230

                Form2.PictureBox122.Enabled = True
                InvoiceByDateToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem6.SubItems(7).Enabled = True
            Case 231
                Form2.PictureBox208.Enabled = True
                PaymentsByTypesToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem6.SubItems(6).Enabled = True
            Case 232
                Form2.PictureBox210.Enabled = True
                RentalsByCustomerToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem6.SubItems(5).Enabled = True
            Case 233
                Form2.PictureBox209.Enabled = True
                RentalsByVehicleToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem6.SubItems(4).Enabled = True
            Case 234
                Form2.PictureBox211.Enabled = True
                RentalsByDateToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem6.SubItems(3).Enabled = True
            Case 235
                Form2.PictureBox44.Enabled = True
                VehicleExpensesToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem6.SubItems(2).Enabled = True
            Case 236
                Form2.PictureBox213.Enabled = True
                VehicleListToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem6.SubItems(0).Enabled = True
            Case 237
                Form2.PictureBox212.Enabled = True
                CustomerListToolStripMenuItem.Enabled = True
                Form2.SideBarPanelItem6.SubItems(1).Enabled = True
        End Select
    End Sub
    ''' <summary>
    ''' Runs for every close request, including the one from ToolStripButton6. Answering No sets
    ''' e.Cancel so the window stays open. Answering Yes lets the close proceed and also closes
    ''' LoginForm.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, _
                       ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                       Handles Me.FormClosing

        ' An exception from the prompt or from closing LoginForm is shown in a message box.
        ' Because e.Cancel is left unset on that path, the main window still closes.
        Try


            If MsgBox("Are you sure that you want to Exit the System？", MsgBoxStyle.YesNo, "Message") = MsgBoxResult.No Then
                e.Cancel = True
            Else

                ' Closing happens only after the user confirms.
                LoginForm.Close()
            End If

        Catch err As DBConcurrencyException
            MsgBox(err.Message, vbExclamation, "Message")

        Catch err As Exception
            MsgBox(err.Message, vbExclamation, "Message")

        End Try
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form2 becomes the first MDI child, and the permission loop below enables controls on
        ' that same Form2 instance.
        Form2.MdiParent = Me
        Form2.Show()
        ToolStripStatusLabel2.Text = Today
        ' This second assignment replaces the first, so the label ends up showing the current date
        ' and time.
        ToolStripStatusLabel2.Text = Now
        ' Status labels copy text from LoginForm labels, so LoginForm must still hold the
        ' signed-in user's values when this form loads.
        ToolStripStatusLabel4.Text = LoginForm.Label6.Text
        ToolStripStatusLabel6.Text = LoginForm.Label8.Text
        Dim sAdd As String
        Dim i As Integer
        ' Read afresh here rather than taken from PowerS, using the same comma-wrapped matching as
        ' TestPower.
        sAdd = LoginForm.Label5.Text
        ' The range 0 to 238 covers every id DisableMenu handles, the highest being 237, and an id
        ' above 238 in the list is ignored. Example: with ",3,149," only DisableMenu(3) and
        ' DisableMenu(149) run, and every other control keeps its designer state.
        For i = 0 To 238
            If InStr(1, sAdd, "," & i & ",", vbTextCompare) > 0 Then
                DisableMenu(i)
            Else
            End If
        Next i
    End Sub
#Region "Menu View"
    Private Sub ToolBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolBarToolStripMenuItem.Click
        ' Copies the menu item's Checked state onto the tool strip's visibility; the status bar
        ' handler below does the same for StatusStrip1.
        ToolStrip.Visible = ToolBarToolStripMenuItem.Checked
    End Sub

    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusBarToolStripMenuItem.Click
        StatusStrip1.Visible = StatusBarToolStripMenuItem.Checked
    End Sub

#End Region

#Region "Menu Windows"

    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CascadeToolStripMenuItem.Click
        ' LayoutMdi rearranges only the MDI child windows, Form2 among them; modal dialogs opened
        ' with ShowDialog are not affected.
        LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileVerticalToolStripMenuItem.Click
        LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ' MdiChildren returns an array, so closing forms inside the loop does not disturb the
            ' iteration; Form2 is closed along with the rest.
            ChildForm.Close()
        Next
    End Sub

#End Region

    Private Sub PrintPreviewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripButton.Click
        ' Setting MdiParent before Show makes the form open inside this window. This button and
        ' 充值记录ToolStripMenuItem open the same frmInvoiceShow, and both are enabled by id 210.
        frmInvoiceShow.MdiParent = Me
        frmInvoiceShow.Show()
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        ' Same target as 预存付款ToolStripMenuItem, so both open the one frmPaymentsList child; both
        ' are enabled by id 210.
        frmPaymentsList.MdiParent = Me
        frmPaymentsList.Show()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        ' Opens frmTaxandCharges, the same form as 仓库信息ToolStripMenuItem; both are enabled by id
        ' 224.
        frmTaxandCharges.MdiParent = Me
        frmTaxandCharges.Show()
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click

            frmCus.MdiParent = Me
            frmCus.Show()
    End Sub

    Private Sub 新增会员ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

            frmCus.MdiParent = Me
            frmCus.Show()
    End Sub

    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub 员工信息ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 员工信息ToolStripMenuItem.Click

            ' Enabled by id 149; opens frmEmployee as a child inside this window.
            frmEmployee.MdiParent = Me
            frmEmployee.Show()
    End Sub

    Private Sub 部门信息ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 部门信息ToolStripMenuItem.Click

            ' ShowDialog opens the form modally outside the MDI area and blocks the main window
            ' until it is closed, unlike the MdiParent and Show handlers.
            frmCompanyInf.ShowDialog()
    End Sub

    Private Sub 物品信息ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 物品信息ToolStripMenuItem.Click

            General_Options.ShowDialog()
    End Sub

    Private Sub 仓库信息ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 仓库信息ToolStripMenuItem.Click

            frmTaxandCharges.MdiParent = Me
            frmTaxandCharges.Show()
    End Sub

    Private Sub 采购类型ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 采购类型ToolStripMenuItem.Click

            frmGYSLX.ShowDialog()
    End Sub

    Private Sub 供应商类型ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        frmGYSLX.Show()
    End Sub

    Private Sub 供应商来源ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            frmGYSLX.Show()
    End Sub

    Private Sub 充值记录ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 充值记录ToolStripMenuItem.Click

            frmInvoiceShow.MdiParent = Me
            frmInvoiceShow.Show()
    End Sub

    Private Sub 预存付款ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 预存付款ToolStripMenuItem.Click

            frmPaymentsList.MdiParent = Me
            frmPaymentsList.Show()
    End Sub

    Private Sub 关于ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于ToolStripMenuItem.Click

            ' Plain Show without MdiParent opens a separate non-modal window that is not arranged
            ' or closed with the MDI children.
            frmAbout.Show()
    End Sub

    Private Sub 权限设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 权限设置ToolStripMenuItem.Click

            ' 权限设置ToolStripMenuItem is enabled by id 199.
            frmPower.MdiParent = Me
            frmPower.Show()
    End Sub

    Private Sub 修改密码ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 修改密码ToolStripMenuItem.Click

            frmPassword.Show()
    End Sub

    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Goes through frmMain_FormClosing, so the exit confirmation still applies.
        Me.Close()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ' When the modal dialog returns, Dispose releases the default instance so the next
            ' click gets a fresh frmBooking instead of the closed one. Any exception is caught and
            ' dropped without a message.
            frmBooking.ShowDialog()
            frmBooking.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub OpenToolStripButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click

            ' OpenToolStripButton is enabled by id 221 and opens frmDashboard as a child.
            frmDashboard.MdiParent = Me
            frmDashboard.Show()
    End Sub

    Private Sub ToolStripButton4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click

            ' Enabled by id 33 or 66; Form7 opens modally.
            Form7.ShowDialog()
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Try
            ' Same modal-then-dispose pattern as ToolStripButton1, here for frmBooking1, with
            ' exceptions dropped silently.
            frmBooking1.ShowDialog()
            frmBooking1.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click

            ' ToolStripButton9 is enabled by id 28.
            frmEquipment.MdiParent = Me
            frmEquipment.Show()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
    End Sub

    Private Sub BrandModelSettingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrandModelSettingToolStripMenuItem.Click
        ' Each settings and report item below is enabled by a single id in DisableMenu, from 226
        ' through 237, and opens its form modally.
        frmCLSZ.ShowDialog()
    End Sub

    Private Sub ForkliftTypeSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForkliftTypeSettingsToolStripMenuItem.Click
        frmCCLX.ShowDialog()
    End Sub

    Private Sub CustomerListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerListToolStripMenuItem.Click
        frmCusAllPrint.ShowDialog()
    End Sub

    Private Sub SummaryReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SummaryReportToolStripMenuItem.Click
        ' Uses Show without MdiParent, so frmDBPrint opens as a separate non-modal window and the
        ' main form stays usable; the item is enabled by id 221.
        frmDBPrint.Show()
    End Sub

    Private Sub InvoiceByDateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceByDateToolStripMenuItem.Click
        frmInvoiceByDatePrint.ShowDialog()
    End Sub

    Private Sub RentalsByCustomerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RentalsByCustomerToolStripMenuItem.Click
        frmRentalsGroupByCustomerPrint.ShowDialog()
    End Sub

    Private Sub RentalsByVehicleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RentalsByVehicleToolStripMenuItem.Click
        frmRentalsByVehiclePrint.ShowDialog()
    End Sub

    Private Sub RentalsByDateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RentalsByDateToolStripMenuItem.Click
        frmRentalsByDatePrint.ShowDialog()
    End Sub

    Private Sub VehicleExpensesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VehicleExpensesToolStripMenuItem.Click
        frmExpensesPrint.ShowDialog()
    End Sub

    Private Sub VehicleListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VehicleListToolStripMenuItem.Click
        frmVehicleAllPrint.ShowDialog()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        ' Builds the manual's path from the executable's folder. Process.Start hands the .docx to
        ' whatever program the system associates with that extension, so the file must sit there
        ' and such a program must be installed.
        Dim fullPath As String = Application.StartupPath + "\Equipment Rental Management Software Users Manual.docx"
        System.Diagnostics.Process.Start(fullPath)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Enabled by id 213; opens frmContractlist as a child inside this window.
        frmContractlist.MdiParent = Me
        frmContractlist.Show()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
    End Sub
End Class
