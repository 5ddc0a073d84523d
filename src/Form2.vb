<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents fields can be reached from any code in the same assembly, and each holds
    ''' Nothing until an instance is assigned, so reading a control's properties before then throws
    ''' a NullReferenceException.
    ''' </summary>
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    ''' <summary>
    ''' Because these fields are declared WithEvents, a method with a Handles clause naming one of
    ''' them stays bound to whichever PictureBox is currently assigned. Assigning a new instance
    ''' detaches those handlers from the old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox122 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox208 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox209 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox210 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox211 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox212 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox213 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox214 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The side bar, its panel items and buttons are DevComponents DotNetBar types, so the project
    ''' must keep its reference to that library for this form to build and open in the designer.
    ''' </summary>
    Friend WithEvents sideBar1 As DevComponents.DotNetBar.SideBar
    ''' <summary>
    ''' Declaring these fields creates no objects and adds nothing to sideBar1. Each panel item and
    ''' button appears only once it has been constructed and added to the bar.
    ''' </summary>
    Friend WithEvents SideBarPanelItem5 As DevComponents.DotNetBar.SideBarPanelItem
    Friend WithEvents ButtonItem25 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem23 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents sideBarPanelItem1 As DevComponents.DotNetBar.SideBarPanelItem
    ''' <summary>
    ''' A Handles clause refers to a WithEvents field by its name, so renaming a field such as
    ''' bInbox or bDrafts means renaming it in every Handles clause that names it. Otherwise the
    ''' project stops building.
    ''' </summary>
    Friend WithEvents bInbox As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents sideBarPanelItem2 As DevComponents.DotNetBar.SideBarPanelItem
    Friend WithEvents bDrafts As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents bOutbox As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents bSentItems As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents bJournal As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents bUpdate As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SideBarPanelItem3 As DevComponents.DotNetBar.SideBarPanelItem
    ''' <summary>
    ''' Setting any of these fields to Nothing unhooks its Handles-bound handlers, so later events
    ''' from that item no longer reach this form even if the item is still shown.
    ''' </summary>
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SideBarPanelItem4 As DevComponents.DotNetBar.SideBarPanelItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem24 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem11 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SideBarPanelItem6 As DevComponents.DotNetBar.SideBarPanelItem
    Friend WithEvents ButtonItem15 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem16 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem17 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem18 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem19 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem20 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem22 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem21 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem26 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SideBarPanelItem7 As DevComponents.DotNetBar.SideBarPanelItem
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem14 As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' The order of these field declarations has no effect on where the controls appear or on their
    ''' tab order. Those come from the properties set on each control.
    ''' </summary>
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents PictureBox152 As System.Windows.Forms.PictureBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents PictureBox96 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox82 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox74 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Being Friend rather than Private, these controls can be read or replaced from other classes
    ''' in the same assembly, not only from Form2.
    ''' </summary>
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Dim at class level declares a Private field, visible only inside Form2 and its partial
    ''' files. Being a String, it holds Nothing until assigned, so any code that reads it before
    ''' assignment must handle Nothing.
    ''' </summary>
    Dim PowerS As String

End Class
