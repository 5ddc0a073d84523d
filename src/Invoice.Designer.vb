<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Invoice
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim JsonSchemaNode1 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("root", Nothing, DevExpress.DataAccess.Json.JsonNodeType.[Object])
        Dim JsonSchemaNode2 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("agreementListId", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Long?))
        Dim JsonSchemaNode3 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("agreementNr", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode4 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("veClass", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode5 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("veYear", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode6 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("veBrand", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode7 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("veModel", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode8 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("vePlateNr", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode9 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("pickupDate", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Date?))
        Dim JsonSchemaNode10 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("returnDate", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Date?))
        Dim JsonSchemaNode11 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("totaldays", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Long?))
        Dim JsonSchemaNode12 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("f1", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode13 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("monthRate", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode14 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("f2", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode15 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("weekRate", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode16 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("f3", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode17 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("dailyRate", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode18 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("f4", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode19 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("hourlyRate", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode20 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("f5", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode21 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("changesTotal", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode22 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("invoiceTotal", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode23 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("status", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode24 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("checkoutTime", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Date?))
        Dim JsonSchemaNode25 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("checkinTime", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Date?))
        Dim JsonSchemaNode26 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("eth", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode27 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("ethcharges", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode28 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("otherCharges", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode29 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("eventType", False, DevExpress.DataAccess.Json.JsonNodeType.[Property])
        Dim JsonSchemaNode30 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("allDay", False, DevExpress.DataAccess.Json.JsonNodeType.[Property])
        Dim JsonSchemaNode31 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("renewalCharges", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode32 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("actionType", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode33 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("fname", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode34 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("lname", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode35 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("renewal", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode36 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("beforeRenewalDate", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Date?))
        Dim JsonSchemaNode37 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("renewalDescription", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode38 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("root", Nothing, DevExpress.DataAccess.Json.JsonNodeType.[Object])
        Dim JsonSchemaNode39 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("agreementNewId", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Long?))
        Dim JsonSchemaNode40 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("agreementNr", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode41 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("actionType", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode42 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("cusNr", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode43 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("fname", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode44 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("lname", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode45 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("cell", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode46 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("email", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode47 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("address", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode48 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("pickupDate", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Date?))
        Dim JsonSchemaNode49 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("returnDate", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Date?))
        Dim JsonSchemaNode50 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("pickupLocation", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode51 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("returnLocation", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode52 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("depositMethod", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode53 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("depositAmount", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode54 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("creditCardType", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode55 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("creditCardNr", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode56 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("changesTotal", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode57 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("taxTotal", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode58 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("discountTotal", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode59 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("invoiceTotal", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode60 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("amountPaid", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode61 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("amountDue", True, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode62 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("status", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode63 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("checkoutTime", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Date?))
        Dim JsonSchemaNode64 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("checkinTime", False, DevExpress.DataAccess.Json.JsonNodeType.[Property])
        Dim JsonSchemaNode65 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("eth", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Dim JsonSchemaNode66 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("ethcharges", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode67 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("otherCharges", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode68 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("eventType", False, DevExpress.DataAccess.Json.JsonNodeType.[Property])
        Dim JsonSchemaNode69 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("allDay", False, DevExpress.DataAccess.Json.JsonNodeType.[Property])
        Dim JsonSchemaNode70 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("renewalCharges", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode71 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("renewal", False, DevExpress.DataAccess.Json.JsonNodeType.[Property])
        Dim JsonSchemaNode72 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("beforeRenewalDate", False, DevExpress.DataAccess.Json.JsonNodeType.[Property])
        Dim JsonSchemaNode73 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("renewalDescription", False, DevExpress.DataAccess.Json.JsonNodeType.[Property])
        Dim JsonSchemaNode74 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("othersChanges", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode75 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("rentTotal", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(Double?))
        Dim JsonSchemaNode76 As DevExpress.DataAccess.Json.JsonSchemaNode = New DevExpress.DataAccess.Json.JsonSchemaNode("notes", False, DevExpress.DataAccess.Json.JsonNodeType.[Property], GetType(String))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.JsonDataSource1 = New DevExpress.DataAccess.Json.JsonDataSource(Me.components)
        Me.JsonDataSource2 = New DevExpress.DataAccess.Json.JsonDataSource(Me.components)
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.DetailReport1 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail2 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.HeightF = 84.37509!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 125.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'JsonDataSource1
        '
        Me.JsonDataSource1.ConnectionName = "JsonConnection 2"
        Me.JsonDataSource1.Name = "JsonDataSource1"
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode2)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode3)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode4)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode5)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode6)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode7)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode8)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode9)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode10)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode11)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode12)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode13)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode14)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode15)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode16)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode17)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode18)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode19)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode20)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode21)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode22)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode23)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode24)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode25)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode26)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode27)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode28)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode29)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode30)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode31)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode32)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode33)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode34)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode35)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode36)
        JsonSchemaNode1.Nodes.Add(JsonSchemaNode37)
        Me.JsonDataSource1.Schema = JsonSchemaNode1
        '
        'JsonDataSource2
        '
        Me.JsonDataSource2.ConnectionName = "JsonConnection 3"
        Me.JsonDataSource2.Name = "JsonDataSource2"
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode39)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode40)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode41)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode42)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode43)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode44)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode45)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode46)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode47)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode48)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode49)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode50)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode51)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode52)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode53)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode54)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode55)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode56)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode57)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode58)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode59)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode60)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode61)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode62)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode63)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode64)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode65)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode66)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode67)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode68)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode69)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode70)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode71)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode72)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode73)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode74)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode75)
        JsonSchemaNode38.Nodes.Add(JsonSchemaNode76)
        Me.JsonDataSource2.Schema = JsonSchemaNode38
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1})
        Me.DetailReport.DataSource = Me.JsonDataSource2
        Me.DetailReport.Level = 0
        Me.DetailReport.Name = "DetailReport"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.Detail1.HeightF = 58.33298!
        Me.Detail1.Name = "Detail1"
        '
        'DetailReport1
        '
        Me.DetailReport1.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail2})
        Me.DetailReport1.DataSource = Me.JsonDataSource1
        Me.DetailReport1.Level = 1
        Me.DetailReport1.Name = "DetailReport1"
        '
        'Detail2
        '
        Me.Detail2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail2.Name = "Detail2"
        '
        'XrLabel1
        '
        Me.XrLabel1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[agreementNewId]")})
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(38.54167!, 10.00001!)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel1.Text = "XrLabel1"
        '
        'XrLabel2
        '
        Me.XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[agreementNr]")})
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(175.0!, 10.00001!)
        Me.XrLabel2.Multiline = True
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel3
        '
        Me.XrLabel3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[address]")})
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(300.0!, 10.00001!)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel3.Text = "XrLabel3"
        '
        'XrTable1
        '
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(10.0001!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(639.9999!, 25.0!)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell10})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 11.5R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[pickupDate]")})
        Me.XrTableCell3.Multiline = True
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "XrTableCell3"
        Me.XrTableCell3.Weight = 0.15384615384615385R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[returnDate]")})
        Me.XrTableCell4.Multiline = True
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "XrTableCell4"
        Me.XrTableCell4.Weight = 0.15384615384615385R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[totaldays]")})
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "XrTableCell5"
        Me.XrTableCell5.Weight = 0.15384615384615385R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[veBrand]")})
        Me.XrTableCell6.Multiline = True
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "XrTableCell6"
        Me.XrTableCell6.Weight = 0.15384615384615385R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[veClass]")})
        Me.XrTableCell7.Multiline = True
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "XrTableCell7"
        Me.XrTableCell7.Weight = 0.15384615384615385R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[veModel]")})
        Me.XrTableCell8.Multiline = True
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "XrTableCell8"
        Me.XrTableCell8.Weight = 0.15384615384615385R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[vePlateNr]")})
        Me.XrTableCell9.Multiline = True
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "XrTableCell9"
        Me.XrTableCell9.Weight = 0.15384615384615385R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[veYear]")})
        Me.XrTableCell10.Multiline = True
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "XrTableCell10"
        Me.XrTableCell10.Weight = 0.15384615384615385R
        '
        'XrLabel4
        '
        Me.XrLabel4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[fname]")})
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(419.9999!, 10.00001!)
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel4.Text = "XrLabel4"
        '
        'XrLabel5
        '
        Me.XrLabel5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[lname]")})
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(539.9999!, 10.00001!)
        Me.XrLabel5.Multiline = True
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel5.Text = "XrLabel5"
        '
        'Invoice
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.DetailReport, Me.DetailReport1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.JsonDataSource1, Me.JsonDataSource2})
        Me.DataSource = Me.JsonDataSource1
        Me.Margins = New DevExpress.Drawing.DXMargins(100.0!, 100.0!, 125.0!, 100.0!)
        Me.Version = "22.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents JsonDataSource1 As DevExpress.DataAccess.Json.JsonDataSource
    Friend WithEvents JsonDataSource2 As DevExpress.DataAccess.Json.JsonDataSource
    Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DetailReport1 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail2 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
End Class
