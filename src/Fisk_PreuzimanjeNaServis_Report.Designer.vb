<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fisk_PreuzimanjeNaServis_Report
	Inherits DevExpress.XtraReports.UI.XtraReport

	'XtraReport overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the XtraReport designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the ReportDesigner
	'It can be modified using the ReportDesigner.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
		Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
		Me.lblTehnicki = New DevExpress.XtraReports.UI.XRLabel()
		Me.lblServis = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
		Me.lblNapomena = New DevExpress.XtraReports.UI.XRLabel()
		Me.lbnStatus = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
		Me.lbnDatumFiskalizacije = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
		Me.lbnUgovor = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
		Me.lbnIBFU = New DevExpress.XtraReports.UI.XRLabel()
		Me.lblIBFU = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
		Me.lbnMjesto = New DevExpress.XtraReports.UI.XRLabel()
		Me.lbnDatum = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
		Me.lbnFirma = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
		Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
		Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
		Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
		Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
		Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel13, Me.XrLabel12, Me.XrLabel10, Me.XrLabel15, Me.XrLabel14, Me.lblTehnicki, Me.lblServis, Me.XrLabel11, Me.lblNapomena, Me.lbnStatus, Me.XrLabel9, Me.lbnDatumFiskalizacije, Me.XrLabel8, Me.lbnUgovor, Me.XrLabel7, Me.lbnIBFU, Me.lblIBFU, Me.XrLabel6, Me.lbnMjesto, Me.lbnDatum, Me.XrLabel5, Me.lbnFirma, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
		Me.Detail.HeightF = 961.2502!
		Me.Detail.Name = "Detail"
		Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'XrLabel15
		'
		Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.XrLabel15.CanGrow = False
		Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(83.33334!, 446.375!)
		Me.XrLabel15.Multiline = True
		Me.XrLabel15.Name = "XrLabel15"
		Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel15.SizeF = New System.Drawing.SizeF(518.75!, 34.45834!)
		Me.XrLabel15.StylePriority.UseBorders = False
		Me.XrLabel15.StylePriority.UseFont = False
		Me.XrLabel15.StylePriority.UseTextAlignment = False
		Me.XrLabel15.Text = "Tehnički pregled fiskalnog uređaja"
		Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'XrLabel14
		'
		Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.XrLabel14.CanGrow = False
		Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(83.33334!, 390.125!)
		Me.XrLabel14.Multiline = True
		Me.XrLabel14.Name = "XrLabel14"
		Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel14.SizeF = New System.Drawing.SizeF(518.75!, 34.45834!)
		Me.XrLabel14.StylePriority.UseBorders = False
		Me.XrLabel14.StylePriority.UseFont = False
		Me.XrLabel14.StylePriority.UseTextAlignment = False
		Me.XrLabel14.Text = "Servis fiskalnog uređaja"
		Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'lblTehnicki
		'
		Me.lblTehnicki.Borders = DevExpress.XtraPrinting.BorderSide.All
		Me.lblTehnicki.CanGrow = False
		Me.lblTehnicki.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
		Me.lblTehnicki.LocationFloat = New DevExpress.Utils.PointFloat(37.5!, 445.8333!)
		Me.lblTehnicki.Multiline = True
		Me.lblTehnicki.Name = "lblTehnicki"
		Me.lblTehnicki.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.lblTehnicki.SizeF = New System.Drawing.SizeF(35.0!, 35.0!)
		Me.lblTehnicki.StylePriority.UseBorders = False
		Me.lblTehnicki.StylePriority.UseFont = False
		Me.lblTehnicki.StylePriority.UseTextAlignment = False
		Me.lblTehnicki.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
		'
		'lblServis
		'
		Me.lblServis.Borders = DevExpress.XtraPrinting.BorderSide.All
		Me.lblServis.CanGrow = False
		Me.lblServis.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
		Me.lblServis.LocationFloat = New DevExpress.Utils.PointFloat(37.5!, 389.5833!)
		Me.lblServis.Multiline = True
		Me.lblServis.Name = "lblServis"
		Me.lblServis.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.lblServis.SizeF = New System.Drawing.SizeF(35.0!, 35.0!)
		Me.lblServis.StylePriority.UseBorders = False
		Me.lblServis.StylePriority.UseFont = False
		Me.lblServis.StylePriority.UseTextAlignment = False
		Me.lblServis.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
		'
		'XrLabel11
		'
		Me.XrLabel11.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
		Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
		Me.XrLabel11.CanGrow = False
		Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
		Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(428.2499!, 926.7919!)
		Me.XrLabel11.Multiline = True
		Me.XrLabel11.Name = "XrLabel11"
		Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel11.SizeF = New System.Drawing.SizeF(317.7083!, 34.45831!)
		Me.XrLabel11.StylePriority.UseBorderDashStyle = False
		Me.XrLabel11.StylePriority.UseBorders = False
		Me.XrLabel11.StylePriority.UseFont = False
		Me.XrLabel11.StylePriority.UseTextAlignment = False
		Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'lblNapomena
		'
		Me.lblNapomena.Borders = DevExpress.XtraPrinting.BorderSide.All
		Me.lblNapomena.CanGrow = False
		Me.lblNapomena.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
		Me.lblNapomena.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 507.2917!)
		Me.lblNapomena.Multiline = True
		Me.lblNapomena.Name = "lblNapomena"
		Me.lblNapomena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.lblNapomena.SizeF = New System.Drawing.SizeF(745.9583!, 366.0417!)
		Me.lblNapomena.StylePriority.UseBorders = False
		Me.lblNapomena.StylePriority.UseFont = False
		Me.lblNapomena.StylePriority.UseTextAlignment = False
		Me.lblNapomena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'lbnStatus
		'
		Me.lbnStatus.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
		Me.lbnStatus.CanGrow = False
		Me.lbnStatus.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.lbnStatus.LocationFloat = New DevExpress.Utils.PointFloat(201.0417!, 336.9584!)
		Me.lbnStatus.Multiline = True
		Me.lbnStatus.Name = "lbnStatus"
		Me.lbnStatus.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
		Me.lbnStatus.SizeF = New System.Drawing.SizeF(544.9166!, 34.45833!)
		Me.lbnStatus.StylePriority.UseBorders = False
		Me.lbnStatus.StylePriority.UseFont = False
		Me.lbnStatus.StylePriority.UsePadding = False
		Me.lbnStatus.StylePriority.UseTextAlignment = False
		Me.lbnStatus.Text = "lbnStatus"
		Me.lbnStatus.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'XrLabel9
		'
		Me.XrLabel9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
		Me.XrLabel9.CanGrow = False
		Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
		Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 336.9584!)
		Me.XrLabel9.Multiline = True
		Me.XrLabel9.Name = "XrLabel9"
		Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel9.SizeF = New System.Drawing.SizeF(201.0417!, 34.45833!)
		Me.XrLabel9.StylePriority.UseBorders = False
		Me.XrLabel9.StylePriority.UseFont = False
		Me.XrLabel9.StylePriority.UseTextAlignment = False
		Me.XrLabel9.Text = "Status:"
		Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'lbnDatumFiskalizacije
		'
		Me.lbnDatumFiskalizacije.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
		Me.lbnDatumFiskalizacije.CanGrow = False
		Me.lbnDatumFiskalizacije.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.lbnDatumFiskalizacije.LocationFloat = New DevExpress.Utils.PointFloat(201.0417!, 302.5001!)
		Me.lbnDatumFiskalizacije.Multiline = True
		Me.lbnDatumFiskalizacije.Name = "lbnDatumFiskalizacije"
		Me.lbnDatumFiskalizacije.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
		Me.lbnDatumFiskalizacije.SizeF = New System.Drawing.SizeF(544.9166!, 34.45833!)
		Me.lbnDatumFiskalizacije.StylePriority.UseBorders = False
		Me.lbnDatumFiskalizacije.StylePriority.UseFont = False
		Me.lbnDatumFiskalizacije.StylePriority.UsePadding = False
		Me.lbnDatumFiskalizacije.StylePriority.UseTextAlignment = False
		Me.lbnDatumFiskalizacije.Text = "lbnDatumFiskalizacije"
		Me.lbnDatumFiskalizacije.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'XrLabel8
		'
		Me.XrLabel8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
		Me.XrLabel8.CanGrow = False
		Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
		Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 302.5001!)
		Me.XrLabel8.Multiline = True
		Me.XrLabel8.Name = "XrLabel8"
		Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel8.SizeF = New System.Drawing.SizeF(201.0417!, 34.45833!)
		Me.XrLabel8.StylePriority.UseBorders = False
		Me.XrLabel8.StylePriority.UseFont = False
		Me.XrLabel8.StylePriority.UseTextAlignment = False
		Me.XrLabel8.Text = "Datum fiskalizacije:"
		Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'lbnUgovor
		'
		Me.lbnUgovor.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
		Me.lbnUgovor.CanGrow = False
		Me.lbnUgovor.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.lbnUgovor.LocationFloat = New DevExpress.Utils.PointFloat(201.0417!, 268.0417!)
		Me.lbnUgovor.Multiline = True
		Me.lbnUgovor.Name = "lbnUgovor"
		Me.lbnUgovor.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
		Me.lbnUgovor.SizeF = New System.Drawing.SizeF(544.9166!, 34.45833!)
		Me.lbnUgovor.StylePriority.UseBorders = False
		Me.lbnUgovor.StylePriority.UseFont = False
		Me.lbnUgovor.StylePriority.UsePadding = False
		Me.lbnUgovor.StylePriority.UseTextAlignment = False
		Me.lbnUgovor.Text = "lbnUgovor"
		Me.lbnUgovor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'XrLabel7
		'
		Me.XrLabel7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
		Me.XrLabel7.CanGrow = False
		Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
		Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 268.0417!)
		Me.XrLabel7.Multiline = True
		Me.XrLabel7.Name = "XrLabel7"
		Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel7.SizeF = New System.Drawing.SizeF(201.0417!, 34.45833!)
		Me.XrLabel7.StylePriority.UseBorders = False
		Me.XrLabel7.StylePriority.UseFont = False
		Me.XrLabel7.StylePriority.UseTextAlignment = False
		Me.XrLabel7.Text = "Ugovor:"
		Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'lbnIBFU
		'
		Me.lbnIBFU.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
		Me.lbnIBFU.CanGrow = False
		Me.lbnIBFU.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.lbnIBFU.LocationFloat = New DevExpress.Utils.PointFloat(201.0417!, 233.5834!)
		Me.lbnIBFU.Multiline = True
		Me.lbnIBFU.Name = "lbnIBFU"
		Me.lbnIBFU.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
		Me.lbnIBFU.SizeF = New System.Drawing.SizeF(544.9166!, 34.45833!)
		Me.lbnIBFU.StylePriority.UseBorders = False
		Me.lbnIBFU.StylePriority.UseFont = False
		Me.lbnIBFU.StylePriority.UsePadding = False
		Me.lbnIBFU.StylePriority.UseTextAlignment = False
		Me.lbnIBFU.Text = "lbnIBFU"
		Me.lbnIBFU.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'lblIBFU
		'
		Me.lblIBFU.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
		Me.lblIBFU.CanGrow = False
		Me.lblIBFU.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
		Me.lblIBFU.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 233.5833!)
		Me.lblIBFU.Multiline = True
		Me.lblIBFU.Name = "lblIBFU"
		Me.lblIBFU.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.lblIBFU.SizeF = New System.Drawing.SizeF(201.0417!, 34.45833!)
		Me.lblIBFU.StylePriority.UseBorders = False
		Me.lblIBFU.StylePriority.UseFont = False
		Me.lblIBFU.StylePriority.UseTextAlignment = False
		Me.lblIBFU.Text = "Uređaj IBFU:"
		Me.lblIBFU.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'XrLabel6
		'
		Me.XrLabel6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
		Me.XrLabel6.CanGrow = False
		Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
		Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 199.125!)
		Me.XrLabel6.Multiline = True
		Me.XrLabel6.Name = "XrLabel6"
		Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel6.SizeF = New System.Drawing.SizeF(201.0417!, 34.45833!)
		Me.XrLabel6.StylePriority.UseBorders = False
		Me.XrLabel6.StylePriority.UseFont = False
		Me.XrLabel6.StylePriority.UseTextAlignment = False
		Me.XrLabel6.Text = "Mjesto instalacije:"
		Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'lbnMjesto
		'
		Me.lbnMjesto.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
		Me.lbnMjesto.CanGrow = False
		Me.lbnMjesto.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.lbnMjesto.LocationFloat = New DevExpress.Utils.PointFloat(201.0417!, 199.125!)
		Me.lbnMjesto.Multiline = True
		Me.lbnMjesto.Name = "lbnMjesto"
		Me.lbnMjesto.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
		Me.lbnMjesto.SizeF = New System.Drawing.SizeF(544.9166!, 34.45833!)
		Me.lbnMjesto.StylePriority.UseBorders = False
		Me.lbnMjesto.StylePriority.UseFont = False
		Me.lbnMjesto.StylePriority.UsePadding = False
		Me.lbnMjesto.StylePriority.UseTextAlignment = False
		Me.lbnMjesto.Text = "lbnMjesto"
		Me.lbnMjesto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'lbnDatum
		'
		Me.lbnDatum.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
		Me.lbnDatum.CanGrow = False
		Me.lbnDatum.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.lbnDatum.LocationFloat = New DevExpress.Utils.PointFloat(201.0417!, 164.6667!)
		Me.lbnDatum.Multiline = True
		Me.lbnDatum.Name = "lbnDatum"
		Me.lbnDatum.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
		Me.lbnDatum.SizeF = New System.Drawing.SizeF(544.9166!, 34.45833!)
		Me.lbnDatum.StylePriority.UseBorders = False
		Me.lbnDatum.StylePriority.UseFont = False
		Me.lbnDatum.StylePriority.UsePadding = False
		Me.lbnDatum.StylePriority.UseTextAlignment = False
		Me.lbnDatum.Text = "lbnDatum"
		Me.lbnDatum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'XrLabel5
		'
		Me.XrLabel5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
		Me.XrLabel5.CanGrow = False
		Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
		Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 164.6667!)
		Me.XrLabel5.Multiline = True
		Me.XrLabel5.Name = "XrLabel5"
		Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel5.SizeF = New System.Drawing.SizeF(201.0417!, 34.45833!)
		Me.XrLabel5.StylePriority.UseBorders = False
		Me.XrLabel5.StylePriority.UseFont = False
		Me.XrLabel5.StylePriority.UseTextAlignment = False
		Me.XrLabel5.Text = "Datum preuzimanja:"
		Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'lbnFirma
		'
		Me.lbnFirma.Borders = DevExpress.XtraPrinting.BorderSide.All
		Me.lbnFirma.CanGrow = False
		Me.lbnFirma.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.lbnFirma.LocationFloat = New DevExpress.Utils.PointFloat(201.0417!, 130.2083!)
		Me.lbnFirma.Multiline = True
		Me.lbnFirma.Name = "lbnFirma"
		Me.lbnFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
		Me.lbnFirma.SizeF = New System.Drawing.SizeF(544.9166!, 34.45833!)
		Me.lbnFirma.StylePriority.UseBorders = False
		Me.lbnFirma.StylePriority.UseFont = False
		Me.lbnFirma.StylePriority.UsePadding = False
		Me.lbnFirma.StylePriority.UseTextAlignment = False
		Me.lbnFirma.Text = "lbnFirma"
		Me.lbnFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'XrLabel4
		'
		Me.XrLabel4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
		Me.XrLabel4.CanGrow = False
		Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
		Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 130.2083!)
		Me.XrLabel4.Multiline = True
		Me.XrLabel4.Name = "XrLabel4"
		Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel4.SizeF = New System.Drawing.SizeF(201.0417!, 34.45833!)
		Me.XrLabel4.StylePriority.UseBorders = False
		Me.XrLabel4.StylePriority.UseFont = False
		Me.XrLabel4.StylePriority.UseTextAlignment = False
		Me.XrLabel4.Text = "Firma:"
		Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'XrLabel3
		'
		Me.XrLabel3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
		Me.XrLabel3.CanGrow = False
		Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(545.9583!, 35.41667!)
		Me.XrLabel3.Multiline = True
		Me.XrLabel3.Name = "XrLabel3"
		Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel3.SizeF = New System.Drawing.SizeF(200.0!, 61.54168!)
		Me.XrLabel3.StylePriority.UseBorders = False
		Me.XrLabel3.StylePriority.UseFont = False
		Me.XrLabel3.StylePriority.UseTextAlignment = False
		Me.XrLabel3.Text = "FIS-01/A"
		Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
		'
		'XrLabel2
		'
		Me.XrLabel2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
		Me.XrLabel2.CanGrow = False
		Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
		Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(201.0417!, 35.41667!)
		Me.XrLabel2.Multiline = True
		Me.XrLabel2.Name = "XrLabel2"
		Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel2.SizeF = New System.Drawing.SizeF(344.9166!, 61.54168!)
		Me.XrLabel2.StylePriority.UseBorders = False
		Me.XrLabel2.StylePriority.UseFont = False
		Me.XrLabel2.StylePriority.UseTextAlignment = False
		Me.XrLabel2.Text = "o preuzimanju fiskalnog uređaja " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "na servis"
		Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
		'
		'XrLabel1
		'
		Me.XrLabel1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
		Me.XrLabel1.CanGrow = False
		Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
		Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
		Me.XrLabel1.Multiline = True
		Me.XrLabel1.Name = "XrLabel1"
		Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel1.SizeF = New System.Drawing.SizeF(201.0417!, 96.95834!)
		Me.XrLabel1.StylePriority.UseBorders = False
		Me.XrLabel1.StylePriority.UseFont = False
		Me.XrLabel1.StylePriority.UseTextAlignment = False
		Me.XrLabel1.Text = "Primjer d.o.o." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Glavna ulica 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "00000 Grad" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tel: +" & _
			"000 00 000-000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "email: info@company.example"
		Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
		'
		'TopMargin
		'
		Me.TopMargin.HeightF = 40.0!
		Me.TopMargin.Name = "TopMargin"
		Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'BottomMargin
		'
		Me.BottomMargin.HeightF = 40.0!
		Me.BottomMargin.Name = "BottomMargin"
		Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'PageFooter
		'
		Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtCopyRight, Me.XrPageInfo1, Me.txtUser})
		Me.PageFooter.HeightF = 17.29163!
		Me.PageFooter.Name = "PageFooter"
		'
		'txtCopyRight
		'
		Me.txtCopyRight.Borders = DevExpress.XtraPrinting.BorderSide.Top
		Me.txtCopyRight.Font = New System.Drawing.Font("Tahoma", 8.0!)
		Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
		Me.txtCopyRight.Name = "txtCopyRight"
		Me.txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.txtCopyRight.SizeF = New System.Drawing.SizeF(300.6247!, 17.29163!)
		Me.txtCopyRight.StylePriority.UseBorders = False
		Me.txtCopyRight.StylePriority.UseFont = False
		Me.txtCopyRight.Text = "txtCopyRight"
		'
		'XrPageInfo1
		'
		Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
		Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
		Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(300.6247!, 0.0!)
		Me.XrPageInfo1.Name = "XrPageInfo1"
		Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(145.8752!, 17.29158!)
		Me.XrPageInfo1.StylePriority.UseBorders = False
		Me.XrPageInfo1.StylePriority.UseFont = False
		Me.XrPageInfo1.StylePriority.UseTextAlignment = False
		Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		'
		'txtUser
		'
		Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
		Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
		Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(446.4999!, 0.00006357829!)
		Me.txtUser.Name = "txtUser"
		Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.txtUser.SizeF = New System.Drawing.SizeF(300.5001!, 17.29157!)
		Me.txtUser.StylePriority.UseBorders = False
		Me.txtUser.StylePriority.UseFont = False
		Me.txtUser.StylePriority.UseTextAlignment = False
		Me.txtUser.Text = "txtUser"
		Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
		'
		'XrLabel10
		'
		Me.XrLabel10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
		Me.XrLabel10.CanGrow = False
		Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
		Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(201.0417!, 0.0!)
		Me.XrLabel10.Multiline = True
		Me.XrLabel10.Name = "XrLabel10"
		Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel10.SizeF = New System.Drawing.SizeF(344.9166!, 35.41667!)
		Me.XrLabel10.StylePriority.UseBorders = False
		Me.XrLabel10.StylePriority.UseFont = False
		Me.XrLabel10.StylePriority.UseTextAlignment = False
		Me.XrLabel10.Text = "POTVRDA"
		Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
		'
		'XrLabel12
		'
		Me.XrLabel12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right)), DevExpress.XtraPrinting.BorderSide)
		Me.XrLabel12.CanGrow = False
		Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 10.0!)
		Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(545.9583!, 0.0!)
		Me.XrLabel12.Multiline = True
		Me.XrLabel12.Name = "XrLabel12"
		Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel12.SizeF = New System.Drawing.SizeF(200.0!, 35.41667!)
		Me.XrLabel12.StylePriority.UseBorders = False
		Me.XrLabel12.StylePriority.UseFont = False
		Me.XrLabel12.StylePriority.UseTextAlignment = False
		Me.XrLabel12.Text = "OBRAZAC"
		Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
		'
		'XrLabel13
		'
		Me.XrLabel13.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
		Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
		Me.XrLabel13.CanGrow = False
		Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
		Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 926.7918!)
		Me.XrLabel13.Multiline = True
		Me.XrLabel13.Name = "XrLabel13"
		Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel13.SizeF = New System.Drawing.SizeF(317.7083!, 34.45831!)
		Me.XrLabel13.StylePriority.UseBorderDashStyle = False
		Me.XrLabel13.StylePriority.UseBorders = False
		Me.XrLabel13.StylePriority.UseFont = False
		Me.XrLabel13.StylePriority.UseTextAlignment = False
		Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
		'
		'Fisk_PreuzimanjeNaServis_Report
		'
		Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageFooter})
		Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
		Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
		Me.PageHeight = 1169
		Me.PageWidth = 827
		Me.PaperKind = System.Drawing.Printing.PaperKind.A4
		Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
		Me.Version = "15.2"
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub

	Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
	Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
	Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
	Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
	Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
	Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents lbnFirma As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents lbnDatum As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents lbnMjesto As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents lbnUgovor As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents lbnIBFU As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents lblIBFU As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents lbnDatumFiskalizacije As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents lbnStatus As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents lblNapomena As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents lblTehnicki As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents lblServis As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
End Class
