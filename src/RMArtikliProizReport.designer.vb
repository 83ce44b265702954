Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports System.Drawing

Partial Public Class RMArtikliProizReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary15 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary16 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary17 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary18 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary19 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary20 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary21 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary22 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary23 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary24 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary25 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary26 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary27 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary28 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary29 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary30 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary31 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary32 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary33 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary34 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary35 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary36 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary37 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary38 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary39 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary40 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary41 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary42 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary43 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary44 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary45 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary46 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary47 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary48 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMarza = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVrijednost = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKolicina = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKolicinaG1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPopustG1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FldMarzaG1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVrijednostG1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldGrupa1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKolicinaG2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPopustG2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMarzaG2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVrijednostG2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPopustG3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKolicinaG3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMarzaG3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVrijednostG3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader4 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPopustG4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMarzaG4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVrijednostG4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKolicinaG4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblValuta = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSubTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblUMarza = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRMarza = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSaldo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDuguje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotrazuje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIzlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader5 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldMarzaG5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPopustG5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVrijednostG5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKolicinaG5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel26, Me.XrLabel7, Me.XrLabel14, Me.XrLabel9, Me.XrLabel8, Me.fldMarza, Me.fldVrijednost, Me.fldKolicina, Me.fldNaziv, Me.XrLabel5})
        Me.Detail.HeightF = 14.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("NAZIV", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel26
        '
        Me.XrLabel26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.RMARZA", "{0:n0}")})
        Me.XrLabel26.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(978.9999!, 0.0!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(100.0!, 14.0!)
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "XrLabel26"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel7
        '
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.UMARZA", "{0:n0}")})
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(878.9999!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(100.0!, 14.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "XrLabel7"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel14
        '
        Me.XrLabel14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.SALDO", "{0:n0}")})
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(778.9999!, 0.0!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(100.0!, 14.0!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "XrLabel14"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel9
        '
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.DUGUJE", "{0:n2}")})
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(578.9999!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(100.0001!, 14.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "XrLabel9"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel8
        '
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.STANJE", "{0:n2}")})
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(478.9999!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(99.99997!, 14.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "XrLabel8"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldMarza
        '
        Me.fldMarza.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.POTRAZUJE", "{0:n2}")})
        Me.fldMarza.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldMarza.LocationFloat = New DevExpress.Utils.PointFloat(678.9999!, 0.0!)
        Me.fldMarza.Name = "fldMarza"
        Me.fldMarza.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarza.SizeF = New System.Drawing.SizeF(100.0!, 14.0!)
        Me.fldMarza.StylePriority.UseFont = False
        Me.fldMarza.StylePriority.UseTextAlignment = False
        Me.fldMarza.Text = "fldMarza"
        Me.fldMarza.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldVrijednost
        '
        Me.fldVrijednost.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.IZLAZ", "{0:n2}")})
        Me.fldVrijednost.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldVrijednost.LocationFloat = New DevExpress.Utils.PointFloat(378.9999!, 0.0!)
        Me.fldVrijednost.Name = "fldVrijednost"
        Me.fldVrijednost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednost.SizeF = New System.Drawing.SizeF(100.0!, 14.0!)
        Me.fldVrijednost.StylePriority.UseFont = False
        Me.fldVrijednost.StylePriority.UseTextAlignment = False
        Me.fldVrijednost.Text = "fldVrijednost"
        Me.fldVrijednost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldKolicina
        '
        Me.fldKolicina.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.ULAZ", "{0:n2}")})
        Me.fldKolicina.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldKolicina.LocationFloat = New DevExpress.Utils.PointFloat(279.0!, 0.0!)
        Me.fldKolicina.Name = "fldKolicina"
        Me.fldKolicina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKolicina.SizeF = New System.Drawing.SizeF(99.99997!, 14.0!)
        Me.fldKolicina.StylePriority.UseFont = False
        Me.fldKolicina.StylePriority.UseTextAlignment = False
        Me.fldKolicina.Text = "fldKolicina"
        Me.fldKolicina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldNaziv
        '
        Me.fldNaziv.CanGrow = False
        Me.fldNaziv.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.NAZIV")})
        Me.fldNaziv.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldNaziv.LocationFloat = New DevExpress.Utils.PointFloat(78.125!, 0.0!)
        Me.fldNaziv.Name = "fldNaziv"
        Me.fldNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNaziv.SizeF = New System.Drawing.SizeF(200.8749!, 14.0!)
        Me.fldNaziv.StylePriority.UseFont = False
        Me.fldNaziv.Text = "fldNaziv"
        Me.fldNaziv.WordWrap = False
        '
        'XrLabel5
        '
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.SIFRA")})
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(78.125!, 14.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "XrLabel5"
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
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel38, Me.XrLabel37, Me.XrLabel20, Me.XrLabel19, Me.fldKolicinaG1, Me.fldPopustG1, Me.FldMarzaG1, Me.fldVrijednostG1, Me.fldGrupa1})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA1", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 20.00001!
        Me.GroupHeader1.Level = 4
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrLabel38
        '
        Me.XrLabel38.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel38.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.RMARZA")})
        Me.XrLabel38.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(978.9996!, 0.0!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.XrLabel38.StylePriority.UseBackColor = False
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.IgnoreNullValues = True
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel38.Summary = XrSummary1
        Me.XrLabel38.Text = "XrLabel38"
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel37
        '
        Me.XrLabel37.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel37.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.UMARZA")})
        Me.XrLabel37.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(878.9996!, 0.0!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.XrLabel37.StylePriority.UseBackColor = False
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.IgnoreNullValues = True
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel37.Summary = XrSummary2
        Me.XrLabel37.Text = "XrLabel37"
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel20
        '
        Me.XrLabel20.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.SALDO")})
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(778.9999!, 0.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.XrLabel20.StylePriority.UseBackColor = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.IgnoreNullValues = True
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel20.Summary = XrSummary3
        Me.XrLabel20.Text = "XrLabel20"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel19
        '
        Me.XrLabel19.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.DUGUJE")})
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(578.9999!, 0.0!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(99.99976!, 18.0!)
        Me.XrLabel19.StylePriority.UseBackColor = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.IgnoreNullValues = True
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel19.Summary = XrSummary4
        Me.XrLabel19.Text = "XrLabel19"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldKolicinaG1
        '
        Me.fldKolicinaG1.BackColor = System.Drawing.Color.Gainsboro
        Me.fldKolicinaG1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.ULAZ")})
        Me.fldKolicinaG1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldKolicinaG1.LocationFloat = New DevExpress.Utils.PointFloat(279.0!, 0.0!)
        Me.fldKolicinaG1.Name = "fldKolicinaG1"
        Me.fldKolicinaG1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKolicinaG1.SizeF = New System.Drawing.SizeF(99.99997!, 18.0!)
        Me.fldKolicinaG1.StylePriority.UseBackColor = False
        Me.fldKolicinaG1.StylePriority.UseFont = False
        Me.fldKolicinaG1.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.IgnoreNullValues = True
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldKolicinaG1.Summary = XrSummary5
        Me.fldKolicinaG1.Text = "fldKolicinaG1"
        Me.fldKolicinaG1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPopustG1
        '
        Me.fldPopustG1.BackColor = System.Drawing.Color.Gainsboro
        Me.fldPopustG1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.STANJE")})
        Me.fldPopustG1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldPopustG1.LocationFloat = New DevExpress.Utils.PointFloat(479.0!, 0.0!)
        Me.fldPopustG1.Name = "fldPopustG1"
        Me.fldPopustG1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPopustG1.SizeF = New System.Drawing.SizeF(99.99997!, 18.0!)
        Me.fldPopustG1.StylePriority.UseBackColor = False
        Me.fldPopustG1.StylePriority.UseFont = False
        Me.fldPopustG1.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        XrSummary6.IgnoreNullValues = True
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldPopustG1.Summary = XrSummary6
        Me.fldPopustG1.Text = "fldPopustG1"
        Me.fldPopustG1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'FldMarzaG1
        '
        Me.FldMarzaG1.BackColor = System.Drawing.Color.Gainsboro
        Me.FldMarzaG1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.POTRAZUJE")})
        Me.FldMarzaG1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.FldMarzaG1.LocationFloat = New DevExpress.Utils.PointFloat(678.9998!, 0.0!)
        Me.FldMarzaG1.Name = "FldMarzaG1"
        Me.FldMarzaG1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.FldMarzaG1.SizeF = New System.Drawing.SizeF(100.0002!, 18.0!)
        Me.FldMarzaG1.StylePriority.UseBackColor = False
        Me.FldMarzaG1.StylePriority.UseFont = False
        Me.FldMarzaG1.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:n2}"
        XrSummary7.IgnoreNullValues = True
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.FldMarzaG1.Summary = XrSummary7
        Me.FldMarzaG1.Text = "FldMarzaG1"
        Me.FldMarzaG1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldVrijednostG1
        '
        Me.fldVrijednostG1.BackColor = System.Drawing.Color.Gainsboro
        Me.fldVrijednostG1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.IZLAZ")})
        Me.fldVrijednostG1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldVrijednostG1.LocationFloat = New DevExpress.Utils.PointFloat(379.0!, 0.0!)
        Me.fldVrijednostG1.Name = "fldVrijednostG1"
        Me.fldVrijednostG1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednostG1.SizeF = New System.Drawing.SizeF(99.99994!, 18.0!)
        Me.fldVrijednostG1.StylePriority.UseBackColor = False
        Me.fldVrijednostG1.StylePriority.UseFont = False
        Me.fldVrijednostG1.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:n2}"
        XrSummary8.IgnoreNullValues = True
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldVrijednostG1.Summary = XrSummary8
        Me.fldVrijednostG1.Text = "fldVrijednostG1"
        Me.fldVrijednostG1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldGrupa1
        '
        Me.fldGrupa1.BackColor = System.Drawing.Color.Gainsboro
        Me.fldGrupa1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.GRUPA1")})
        Me.fldGrupa1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.fldGrupa1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.fldGrupa1.Name = "fldGrupa1"
        Me.fldGrupa1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldGrupa1.SizeF = New System.Drawing.SizeF(278.9999!, 18.0!)
        Me.fldGrupa1.StylePriority.UseBackColor = False
        Me.fldGrupa1.StylePriority.UseFont = False
        Me.fldGrupa1.StylePriority.UseTextAlignment = False
        Me.fldGrupa1.Text = "fldGrupa1"
        Me.fldGrupa1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel36, Me.XrLabel35, Me.XrLabel21, Me.XrLabel18, Me.fldKolicinaG2, Me.fldPopustG2, Me.fldMarzaG2, Me.fldVrijednostG2, Me.XrLabel2})
        Me.GroupHeader2.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA2", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader2.HeightF = 16.0!
        Me.GroupHeader2.Level = 3
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'XrLabel36
        '
        Me.XrLabel36.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel36.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.RMARZA")})
        Me.XrLabel36.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(978.9996!, 0.0!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(100.0002!, 16.0!)
        Me.XrLabel36.StylePriority.UseBackColor = False
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        XrSummary9.FormatString = "{0:n2}"
        XrSummary9.IgnoreNullValues = True
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel36.Summary = XrSummary9
        Me.XrLabel36.Text = "XrLabel36"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel35
        '
        Me.XrLabel35.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel35.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.UMARZA")})
        Me.XrLabel35.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(878.9997!, 0.0!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(100.0002!, 16.0!)
        Me.XrLabel35.StylePriority.UseBackColor = False
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        XrSummary10.FormatString = "{0:n2}"
        XrSummary10.IgnoreNullValues = True
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel35.Summary = XrSummary10
        Me.XrLabel35.Text = "XrLabel35"
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel21
        '
        Me.XrLabel21.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.SALDO")})
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(778.9999!, 0.0!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(100.0002!, 16.0!)
        Me.XrLabel21.StylePriority.UseBackColor = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        XrSummary11.FormatString = "{0:n2}"
        XrSummary11.IgnoreNullValues = True
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel21.Summary = XrSummary11
        Me.XrLabel21.Text = "XrLabel21"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel18
        '
        Me.XrLabel18.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.DUGUJE")})
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(578.9999!, 0.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(100.0001!, 16.0!)
        Me.XrLabel18.StylePriority.UseBackColor = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        XrSummary12.FormatString = "{0:n2}"
        XrSummary12.IgnoreNullValues = True
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel18.Summary = XrSummary12
        Me.XrLabel18.Text = "XrLabel18"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldKolicinaG2
        '
        Me.fldKolicinaG2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.ULAZ")})
        Me.fldKolicinaG2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldKolicinaG2.LocationFloat = New DevExpress.Utils.PointFloat(279.0!, 0.0!)
        Me.fldKolicinaG2.Name = "fldKolicinaG2"
        Me.fldKolicinaG2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKolicinaG2.SizeF = New System.Drawing.SizeF(99.99991!, 16.0!)
        Me.fldKolicinaG2.StylePriority.UseFont = False
        Me.fldKolicinaG2.StylePriority.UseTextAlignment = False
        XrSummary13.FormatString = "{0:n2}"
        XrSummary13.IgnoreNullValues = True
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldKolicinaG2.Summary = XrSummary13
        Me.fldKolicinaG2.Text = "fldKolicinaG2"
        Me.fldKolicinaG2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPopustG2
        '
        Me.fldPopustG2.BackColor = System.Drawing.Color.Transparent
        Me.fldPopustG2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.STANJE")})
        Me.fldPopustG2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldPopustG2.LocationFloat = New DevExpress.Utils.PointFloat(479.0!, 0.0!)
        Me.fldPopustG2.Name = "fldPopustG2"
        Me.fldPopustG2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPopustG2.SizeF = New System.Drawing.SizeF(99.99973!, 16.0!)
        Me.fldPopustG2.StylePriority.UseBackColor = False
        Me.fldPopustG2.StylePriority.UseFont = False
        Me.fldPopustG2.StylePriority.UseTextAlignment = False
        XrSummary14.FormatString = "{0:n2}"
        XrSummary14.IgnoreNullValues = True
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldPopustG2.Summary = XrSummary14
        Me.fldPopustG2.Text = "fldPopustG2"
        Me.fldPopustG2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldMarzaG2
        '
        Me.fldMarzaG2.BackColor = System.Drawing.Color.Transparent
        Me.fldMarzaG2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.POTRAZUJE")})
        Me.fldMarzaG2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldMarzaG2.LocationFloat = New DevExpress.Utils.PointFloat(678.9999!, 0.0!)
        Me.fldMarzaG2.Name = "fldMarzaG2"
        Me.fldMarzaG2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarzaG2.SizeF = New System.Drawing.SizeF(100.0001!, 16.0!)
        Me.fldMarzaG2.StylePriority.UseBackColor = False
        Me.fldMarzaG2.StylePriority.UseFont = False
        Me.fldMarzaG2.StylePriority.UseTextAlignment = False
        XrSummary15.FormatString = "{0:n2}"
        XrSummary15.IgnoreNullValues = True
        XrSummary15.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldMarzaG2.Summary = XrSummary15
        Me.fldMarzaG2.Text = "fldMarzaG2"
        Me.fldMarzaG2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldVrijednostG2
        '
        Me.fldVrijednostG2.BackColor = System.Drawing.Color.Transparent
        Me.fldVrijednostG2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.IZLAZ")})
        Me.fldVrijednostG2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.fldVrijednostG2.LocationFloat = New DevExpress.Utils.PointFloat(379.0!, 0.0!)
        Me.fldVrijednostG2.Name = "fldVrijednostG2"
        Me.fldVrijednostG2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednostG2.SizeF = New System.Drawing.SizeF(99.99994!, 16.0!)
        Me.fldVrijednostG2.StylePriority.UseBackColor = False
        Me.fldVrijednostG2.StylePriority.UseFont = False
        Me.fldVrijednostG2.StylePriority.UseTextAlignment = False
        XrSummary16.FormatString = "{0:n2}"
        XrSummary16.IgnoreNullValues = True
        XrSummary16.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldVrijednostG2.Summary = XrSummary16
        Me.fldVrijednostG2.Text = "fldVrijednostG2"
        Me.fldVrijednostG2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.GRUPA2")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(278.9999!, 16.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel34, Me.XrLabel33, Me.XrLabel22, Me.XrLabel17, Me.fldPopustG3, Me.fldKolicinaG3, Me.fldMarzaG3, Me.fldVrijednostG3, Me.XrLabel3})
        Me.GroupHeader3.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA3", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader3.HeightF = 16.0!
        Me.GroupHeader3.Level = 2
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'XrLabel34
        '
        Me.XrLabel34.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.RMARZA")})
        Me.XrLabel34.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Underline)
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(978.9998!, 0.0!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        XrSummary17.FormatString = "{0:n2}"
        XrSummary17.IgnoreNullValues = True
        XrSummary17.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel34.Summary = XrSummary17
        Me.XrLabel34.Text = "XrLabel34"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel33
        '
        Me.XrLabel33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.UMARZA")})
        Me.XrLabel33.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Underline)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(879.0001!, 0.0!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        XrSummary18.FormatString = "{0:n2}"
        XrSummary18.IgnoreNullValues = True
        XrSummary18.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel33.Summary = XrSummary18
        Me.XrLabel33.Text = "XrLabel33"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel22
        '
        Me.XrLabel22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.SALDO")})
        Me.XrLabel22.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Underline)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(778.9999!, 0.0!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        XrSummary19.FormatString = "{0:n2}"
        XrSummary19.IgnoreNullValues = True
        XrSummary19.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel22.Summary = XrSummary19
        Me.XrLabel22.Text = "XrLabel22"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel17
        '
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.DUGUJE")})
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Underline)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(578.9999!, 0.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(99.99976!, 16.0!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        XrSummary20.FormatString = "{0:n2}"
        XrSummary20.IgnoreNullValues = True
        XrSummary20.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel17.Summary = XrSummary20
        Me.XrLabel17.Text = "XrLabel17"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPopustG3
        '
        Me.fldPopustG3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.STANJE")})
        Me.fldPopustG3.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Underline)
        Me.fldPopustG3.LocationFloat = New DevExpress.Utils.PointFloat(479.0!, 0.0!)
        Me.fldPopustG3.Name = "fldPopustG3"
        Me.fldPopustG3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPopustG3.SizeF = New System.Drawing.SizeF(99.99985!, 16.0!)
        Me.fldPopustG3.StylePriority.UseFont = False
        Me.fldPopustG3.StylePriority.UseTextAlignment = False
        XrSummary21.FormatString = "{0:n2}"
        XrSummary21.IgnoreNullValues = True
        XrSummary21.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldPopustG3.Summary = XrSummary21
        Me.fldPopustG3.Text = "fldPopustG3"
        Me.fldPopustG3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldKolicinaG3
        '
        Me.fldKolicinaG3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.ULAZ")})
        Me.fldKolicinaG3.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Underline)
        Me.fldKolicinaG3.LocationFloat = New DevExpress.Utils.PointFloat(279.0!, 0.0!)
        Me.fldKolicinaG3.Name = "fldKolicinaG3"
        Me.fldKolicinaG3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKolicinaG3.SizeF = New System.Drawing.SizeF(99.99991!, 16.0!)
        Me.fldKolicinaG3.StylePriority.UseFont = False
        Me.fldKolicinaG3.StylePriority.UseTextAlignment = False
        XrSummary22.FormatString = "{0:n2}"
        XrSummary22.IgnoreNullValues = True
        XrSummary22.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldKolicinaG3.Summary = XrSummary22
        Me.fldKolicinaG3.Text = "fldKolicinaG3"
        Me.fldKolicinaG3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldMarzaG3
        '
        Me.fldMarzaG3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.POTRAZUJE")})
        Me.fldMarzaG3.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Underline)
        Me.fldMarzaG3.LocationFloat = New DevExpress.Utils.PointFloat(678.9999!, 0.0!)
        Me.fldMarzaG3.Name = "fldMarzaG3"
        Me.fldMarzaG3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarzaG3.SizeF = New System.Drawing.SizeF(100.0001!, 16.0!)
        Me.fldMarzaG3.StylePriority.UseFont = False
        Me.fldMarzaG3.StylePriority.UseTextAlignment = False
        XrSummary23.FormatString = "{0:n2}"
        XrSummary23.IgnoreNullValues = True
        XrSummary23.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldMarzaG3.Summary = XrSummary23
        Me.fldMarzaG3.Text = "fldMarzaG3"
        Me.fldMarzaG3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldVrijednostG3
        '
        Me.fldVrijednostG3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.IZLAZ")})
        Me.fldVrijednostG3.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Underline)
        Me.fldVrijednostG3.LocationFloat = New DevExpress.Utils.PointFloat(379.0!, 0.0!)
        Me.fldVrijednostG3.Name = "fldVrijednostG3"
        Me.fldVrijednostG3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednostG3.SizeF = New System.Drawing.SizeF(99.99997!, 16.0!)
        Me.fldVrijednostG3.StylePriority.UseFont = False
        Me.fldVrijednostG3.StylePriority.UseTextAlignment = False
        XrSummary24.FormatString = "{0:n2}"
        XrSummary24.IgnoreNullValues = True
        XrSummary24.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldVrijednostG3.Summary = XrSummary24
        Me.fldVrijednostG3.Text = "fldVrijednostG3"
        Me.fldVrijednostG3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel3
        '
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.GRUPA3")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Underline)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(21.35417!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(257.6458!, 16.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel32, Me.XrLabel31, Me.XrLabel23, Me.XrLabel16, Me.fldPopustG4, Me.fldMarzaG4, Me.fldVrijednostG4, Me.fldKolicinaG4, Me.XrLabel4})
        Me.GroupHeader4.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA4", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader4.HeightF = 15.625!
        Me.GroupHeader4.Level = 1
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'XrLabel32
        '
        Me.XrLabel32.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.RMARZA")})
        Me.XrLabel32.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(978.9998!, 0.6249745!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(100.0001!, 15.0!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        XrSummary25.FormatString = "{0:n2}"
        XrSummary25.IgnoreNullValues = True
        XrSummary25.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel32.Summary = XrSummary25
        Me.XrLabel32.Text = "XrLabel32"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel31
        '
        Me.XrLabel31.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.UMARZA")})
        Me.XrLabel31.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(878.9998!, 0.6249745!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(100.0001!, 15.0!)
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        XrSummary26.FormatString = "{0:n2}"
        XrSummary26.IgnoreNullValues = True
        XrSummary26.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel31.Summary = XrSummary26
        Me.XrLabel31.Text = "XrLabel31"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel23
        '
        Me.XrLabel23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.SALDO")})
        Me.XrLabel23.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(778.9999!, 0.6249745!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(100.0001!, 15.0!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        XrSummary27.FormatString = "{0:n2}"
        XrSummary27.IgnoreNullValues = True
        XrSummary27.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel23.Summary = XrSummary27
        Me.XrLabel23.Text = "XrLabel23"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel16
        '
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.DUGUJE")})
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(578.9998!, 0.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(100.0001!, 15.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        XrSummary28.FormatString = "{0:n2}"
        XrSummary28.IgnoreNullValues = True
        XrSummary28.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel16.Summary = XrSummary28
        Me.XrLabel16.Text = "XrLabel16"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPopustG4
        '
        Me.fldPopustG4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.STANJE")})
        Me.fldPopustG4.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.fldPopustG4.LocationFloat = New DevExpress.Utils.PointFloat(478.9999!, 0.0!)
        Me.fldPopustG4.Name = "fldPopustG4"
        Me.fldPopustG4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPopustG4.SizeF = New System.Drawing.SizeF(99.99997!, 15.0!)
        Me.fldPopustG4.StylePriority.UseFont = False
        Me.fldPopustG4.StylePriority.UseTextAlignment = False
        XrSummary29.FormatString = "{0:n2}"
        XrSummary29.IgnoreNullValues = True
        XrSummary29.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldPopustG4.Summary = XrSummary29
        Me.fldPopustG4.Text = "fldPopustG4"
        Me.fldPopustG4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldMarzaG4
        '
        Me.fldMarzaG4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.POTRAZUJE")})
        Me.fldMarzaG4.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.fldMarzaG4.LocationFloat = New DevExpress.Utils.PointFloat(678.9999!, 0.0!)
        Me.fldMarzaG4.Name = "fldMarzaG4"
        Me.fldMarzaG4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarzaG4.SizeF = New System.Drawing.SizeF(100.0001!, 15.0!)
        Me.fldMarzaG4.StylePriority.UseFont = False
        Me.fldMarzaG4.StylePriority.UseTextAlignment = False
        XrSummary30.FormatString = "{0:n2}"
        XrSummary30.IgnoreNullValues = True
        XrSummary30.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldMarzaG4.Summary = XrSummary30
        Me.fldMarzaG4.Text = "fldMarzaG4"
        Me.fldMarzaG4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldVrijednostG4
        '
        Me.fldVrijednostG4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.IZLAZ")})
        Me.fldVrijednostG4.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.fldVrijednostG4.LocationFloat = New DevExpress.Utils.PointFloat(378.9999!, 0.0!)
        Me.fldVrijednostG4.Name = "fldVrijednostG4"
        Me.fldVrijednostG4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednostG4.SizeF = New System.Drawing.SizeF(100.0!, 15.0!)
        Me.fldVrijednostG4.StylePriority.UseFont = False
        Me.fldVrijednostG4.StylePriority.UseTextAlignment = False
        XrSummary31.FormatString = "{0:n2}"
        XrSummary31.IgnoreNullValues = True
        XrSummary31.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldVrijednostG4.Summary = XrSummary31
        Me.fldVrijednostG4.Text = "fldVrijednostG4"
        Me.fldVrijednostG4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldKolicinaG4
        '
        Me.fldKolicinaG4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.ULAZ")})
        Me.fldKolicinaG4.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.fldKolicinaG4.LocationFloat = New DevExpress.Utils.PointFloat(279.0!, 0.0!)
        Me.fldKolicinaG4.Name = "fldKolicinaG4"
        Me.fldKolicinaG4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKolicinaG4.SizeF = New System.Drawing.SizeF(99.99991!, 15.0!)
        Me.fldKolicinaG4.StylePriority.UseFont = False
        Me.fldKolicinaG4.StylePriority.UseTextAlignment = False
        XrSummary32.FormatString = "{0:n2}"
        XrSummary32.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldKolicinaG4.Summary = XrSummary32
        Me.fldKolicinaG4.Text = "fldKolicinaG4"
        Me.fldKolicinaG4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel4
        '
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.GRUPA4")})
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(39.4097!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(239.5902!, 15.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblValuta, Me.txtSubTitle, Me.txtTitle, Me.txtMojaFirma})
        Me.ReportHeader.HeightF = 93.75!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblValuta
        '
        Me.lblValuta.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblValuta.LocationFloat = New DevExpress.Utils.PointFloat(923.1046!, 67.50851!)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblValuta.SizeF = New System.Drawing.SizeF(155.8955!, 22.49149!)
        Me.lblValuta.StylePriority.UseFont = False
        Me.lblValuta.StylePriority.UseTextAlignment = False
        Me.lblValuta.Text = "lblValuta"
        Me.lblValuta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtSubTitle
        '
        Me.txtSubTitle.CanGrow = False
        Me.txtSubTitle.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtSubTitle.LocationFloat = New DevExpress.Utils.PointFloat(167.7083!, 67.50851!)
        Me.txtSubTitle.Name = "txtSubTitle"
        Me.txtSubTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSubTitle.SizeF = New System.Drawing.SizeF(755.3964!, 22.4915!)
        Me.txtSubTitle.StylePriority.UseFont = False
        Me.txtSubTitle.StylePriority.UseTextAlignment = False
        Me.txtSubTitle.Text = "txtSubTitle"
        Me.txtSubTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.txtSubTitle.WordWrap = False
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 37.5!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(1079.0!, 28.7415!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtMojaFirma
        '
        Me.txtMojaFirma.CanGrow = False
        Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                    Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.txtMojaFirma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtMojaFirma.Name = "txtMojaFirma"
        Me.txtMojaFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(1079.0!, 19.45538!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.txtUser, Me.txtCopyRight})
        Me.PageFooter.HeightF = 17.29163!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(300.6247!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(489.8752!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(790.4999!, 0.0!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(298.5001!, 17.29157!)
        Me.txtUser.StylePriority.UseBorders = False
        Me.txtUser.StylePriority.UseFont = False
        Me.txtUser.StylePriority.UseTextAlignment = False
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel28, Me.XrLabel27, Me.XrLabel25, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11, Me.XrLabel10, Me.lblTotal, Me.XrLabel6})
        Me.ReportFooter.HeightF = 20.00001!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel28
        '
        Me.XrLabel28.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel28.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel28.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.RMARZA")})
        Me.XrLabel28.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(979.0002!, 0.0!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(100.0001!, 20.0!)
        Me.XrLabel28.StylePriority.UseBackColor = False
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        XrSummary33.FormatString = "{0:n2}"
        XrSummary33.IgnoreNullValues = True
        XrSummary33.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel28.Summary = XrSummary33
        Me.XrLabel28.Text = "XrLabel28"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel27
        '
        Me.XrLabel27.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel27.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.UMARZA")})
        Me.XrLabel27.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(878.9999!, 0.0!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(100.0001!, 20.0!)
        Me.XrLabel27.StylePriority.UseBackColor = False
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        XrSummary34.FormatString = "{0:n2}"
        XrSummary34.IgnoreNullValues = True
        XrSummary34.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel27.Summary = XrSummary34
        Me.XrLabel27.Text = "XrLabel27"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel25
        '
        Me.XrLabel25.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.SALDO")})
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(778.9999!, 0.0!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(100.0001!, 20.0!)
        Me.XrLabel25.StylePriority.UseBackColor = False
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        XrSummary35.FormatString = "{0:n2}"
        XrSummary35.IgnoreNullValues = True
        XrSummary35.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel25.Summary = XrSummary35
        Me.XrLabel25.Text = "XrLabel25"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.DUGUJE")})
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(578.9999!, 0.0!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(100.0!, 20.0!)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        XrSummary36.FormatString = "{0:n2}"
        XrSummary36.IgnoreNullValues = True
        XrSummary36.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel13.Summary = XrSummary36
        Me.XrLabel13.Text = "XrLabel13"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel12
        '
        Me.XrLabel12.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.POTRAZUJE")})
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(678.9999!, 0.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(100.0!, 20.0!)
        Me.XrLabel12.StylePriority.UseBackColor = False
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        XrSummary37.FormatString = "{0:n2}"
        XrSummary37.IgnoreNullValues = True
        XrSummary37.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel12.Summary = XrSummary37
        Me.XrLabel12.Text = "XrLabel12"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel11
        '
        Me.XrLabel11.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.STANJE")})
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(478.9999!, 0.0!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(100.0!, 20.0!)
        Me.XrLabel11.StylePriority.UseBackColor = False
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        XrSummary38.FormatString = "{0:n2}"
        XrSummary38.IgnoreNullValues = True
        XrSummary38.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel11.Summary = XrSummary38
        Me.XrLabel11.Text = "XrLabel11"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.ULAZ")})
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(278.9999!, 0.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(100.0!, 20.0!)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        XrSummary39.FormatString = "{0:n2}"
        XrSummary39.IgnoreNullValues = True
        XrSummary39.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel10.Summary = XrSummary39
        Me.XrLabel10.Text = "XrLabel10"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTotal
        '
        Me.lblTotal.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTotal.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotal.SizeF = New System.Drawing.SizeF(278.9999!, 20.0!)
        Me.lblTotal.StylePriority.UseBorders = False
        Me.lblTotal.StylePriority.UseFont = False
        Me.lblTotal.StylePriority.UseTextAlignment = False
        Me.lblTotal.Text = "lblTotal"
        Me.lblTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.IZLAZ")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(378.9999!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(100.0!, 20.0!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        XrSummary40.FormatString = "{0:n2}"
        XrSummary40.IgnoreNullValues = True
        XrSummary40.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel6.Summary = XrSummary40
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblUMarza, Me.lblRMarza, Me.lblSaldo, Me.lblDuguje, Me.lblStanje, Me.lblPotrazuje, Me.lblIzlaz, Me.lblUlaz, Me.lblNaziv, Me.lblSifra})
        Me.PageHeader.HeightF = 49.04167!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblUMarza
        '
        Me.lblUMarza.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblUMarza.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUMarza.LocationFloat = New DevExpress.Utils.PointFloat(878.9998!, 0.0!)
        Me.lblUMarza.Name = "lblUMarza"
        Me.lblUMarza.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUMarza.SizeF = New System.Drawing.SizeF(100.0001!, 49.04167!)
        Me.lblUMarza.StylePriority.UseBorders = False
        Me.lblUMarza.StylePriority.UseFont = False
        Me.lblUMarza.StylePriority.UseTextAlignment = False
        Me.lblUMarza.Text = "lblUMarza"
        Me.lblUMarza.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblRMarza
        '
        Me.lblRMarza.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblRMarza.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRMarza.LocationFloat = New DevExpress.Utils.PointFloat(978.9998!, 0.0!)
        Me.lblRMarza.Name = "lblRMarza"
        Me.lblRMarza.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRMarza.SizeF = New System.Drawing.SizeF(100.0001!, 49.04167!)
        Me.lblRMarza.StylePriority.UseBorders = False
        Me.lblRMarza.StylePriority.UseFont = False
        Me.lblRMarza.StylePriority.UseTextAlignment = False
        Me.lblRMarza.Text = "lblRMarza"
        Me.lblRMarza.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblSaldo
        '
        Me.lblSaldo.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSaldo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSaldo.LocationFloat = New DevExpress.Utils.PointFloat(778.9999!, 0.0!)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSaldo.SizeF = New System.Drawing.SizeF(100.0!, 49.04167!)
        Me.lblSaldo.StylePriority.UseBorders = False
        Me.lblSaldo.StylePriority.UseFont = False
        Me.lblSaldo.StylePriority.UseTextAlignment = False
        Me.lblSaldo.Text = "lblSaldo"
        Me.lblSaldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblDuguje
        '
        Me.lblDuguje.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDuguje.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDuguje.LocationFloat = New DevExpress.Utils.PointFloat(578.9998!, 0.0!)
        Me.lblDuguje.Name = "lblDuguje"
        Me.lblDuguje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDuguje.SizeF = New System.Drawing.SizeF(99.99994!, 49.04167!)
        Me.lblDuguje.StylePriority.UseBorders = False
        Me.lblDuguje.StylePriority.UseFont = False
        Me.lblDuguje.StylePriority.UseTextAlignment = False
        Me.lblDuguje.Text = "lblDuguje"
        Me.lblDuguje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblStanje
        '
        Me.lblStanje.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblStanje.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblStanje.LocationFloat = New DevExpress.Utils.PointFloat(478.9999!, 0.0!)
        Me.lblStanje.Name = "lblStanje"
        Me.lblStanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStanje.SizeF = New System.Drawing.SizeF(99.99985!, 49.04167!)
        Me.lblStanje.StylePriority.UseBorders = False
        Me.lblStanje.StylePriority.UseFont = False
        Me.lblStanje.StylePriority.UseTextAlignment = False
        Me.lblStanje.Text = "lblStanje"
        Me.lblStanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPotrazuje
        '
        Me.lblPotrazuje.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPotrazuje.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPotrazuje.LocationFloat = New DevExpress.Utils.PointFloat(678.9998!, 0.0!)
        Me.lblPotrazuje.Name = "lblPotrazuje"
        Me.lblPotrazuje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPotrazuje.SizeF = New System.Drawing.SizeF(100.0001!, 49.04167!)
        Me.lblPotrazuje.StylePriority.UseBorders = False
        Me.lblPotrazuje.StylePriority.UseFont = False
        Me.lblPotrazuje.StylePriority.UseTextAlignment = False
        Me.lblPotrazuje.Text = "lblPotrazuje"
        Me.lblPotrazuje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblIzlaz
        '
        Me.lblIzlaz.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblIzlaz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblIzlaz.LocationFloat = New DevExpress.Utils.PointFloat(379.0!, 0.0!)
        Me.lblIzlaz.Name = "lblIzlaz"
        Me.lblIzlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIzlaz.SizeF = New System.Drawing.SizeF(99.99994!, 49.04167!)
        Me.lblIzlaz.StylePriority.UseBorders = False
        Me.lblIzlaz.StylePriority.UseFont = False
        Me.lblIzlaz.StylePriority.UseTextAlignment = False
        Me.lblIzlaz.Text = "lblIzlaz"
        Me.lblIzlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblUlaz
        '
        Me.lblUlaz.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblUlaz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUlaz.LocationFloat = New DevExpress.Utils.PointFloat(279.0!, 0.0!)
        Me.lblUlaz.Name = "lblUlaz"
        Me.lblUlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUlaz.SizeF = New System.Drawing.SizeF(99.99991!, 49.04167!)
        Me.lblUlaz.StylePriority.UseBorders = False
        Me.lblUlaz.StylePriority.UseFont = False
        Me.lblUlaz.StylePriority.UseTextAlignment = False
        Me.lblUlaz.Text = "lblUlaz"
        Me.lblUlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNaziv
        '
        Me.lblNaziv.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNaziv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(78.125!, 0.0!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(200.8749!, 49.04167!)
        Me.lblNaziv.StylePriority.UseBorders = False
        Me.lblNaziv.StylePriority.UseFont = False
        Me.lblNaziv.StylePriority.UseTextAlignment = False
        Me.lblNaziv.Text = "lblNaziv"
        Me.lblNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSifra
        '
        Me.lblSifra.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSifra.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSifra.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSifra.SizeF = New System.Drawing.SizeF(78.125!, 49.04167!)
        Me.lblSifra.StylePriority.UseBorders = False
        Me.lblSifra.StylePriority.UseFont = False
        Me.lblSifra.StylePriority.UseTextAlignment = False
        Me.lblSifra.Text = "lblSifra"
        Me.lblSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader5
        '
        Me.GroupHeader5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel30, Me.XrLabel29, Me.XrLabel24, Me.XrLabel15, Me.fldMarzaG5, Me.fldPopustG5, Me.fldVrijednostG5, Me.fldKolicinaG5, Me.XrLabel1})
        Me.GroupHeader5.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA5", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader5.HeightF = 15.0!
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'XrLabel30
        '
        Me.XrLabel30.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.RMARZA")})
        Me.XrLabel30.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(978.9998!, 0.0!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(100.0001!, 15.0!)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        XrSummary41.FormatString = "{0:n2}"
        XrSummary41.IgnoreNullValues = True
        XrSummary41.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel30.Summary = XrSummary41
        Me.XrLabel30.Text = "XrLabel30"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel29
        '
        Me.XrLabel29.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.UMARZA")})
        Me.XrLabel29.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(878.9998!, 0.0!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(100.0001!, 15.0!)
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        XrSummary42.FormatString = "{0:n2}"
        XrSummary42.IgnoreNullValues = True
        XrSummary42.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel29.Summary = XrSummary42
        Me.XrLabel29.Text = "XrLabel29"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel24
        '
        Me.XrLabel24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.SALDO")})
        Me.XrLabel24.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(778.9999!, 0.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(100.0001!, 15.0!)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        XrSummary43.FormatString = "{0:n2}"
        XrSummary43.IgnoreNullValues = True
        XrSummary43.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel24.Summary = XrSummary43
        Me.XrLabel24.Text = "XrLabel24"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel15
        '
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.DUGUJE")})
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(578.9998!, 0.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(100.0001!, 15.0!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        XrSummary44.FormatString = "{0:n2}"
        XrSummary44.IgnoreNullValues = True
        XrSummary44.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel15.Summary = XrSummary44
        Me.XrLabel15.Text = "XrLabel15"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldMarzaG5
        '
        Me.fldMarzaG5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.POTRAZUJE")})
        Me.fldMarzaG5.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.fldMarzaG5.LocationFloat = New DevExpress.Utils.PointFloat(678.9999!, 0.0!)
        Me.fldMarzaG5.Name = "fldMarzaG5"
        Me.fldMarzaG5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldMarzaG5.SizeF = New System.Drawing.SizeF(100.0!, 15.0!)
        Me.fldMarzaG5.StylePriority.UseFont = False
        Me.fldMarzaG5.StylePriority.UseTextAlignment = False
        XrSummary45.FormatString = "{0:n2}"
        XrSummary45.IgnoreNullValues = True
        XrSummary45.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldMarzaG5.Summary = XrSummary45
        Me.fldMarzaG5.Text = "fldMarzaG5"
        Me.fldMarzaG5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPopustG5
        '
        Me.fldPopustG5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.STANJE")})
        Me.fldPopustG5.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.fldPopustG5.LocationFloat = New DevExpress.Utils.PointFloat(478.9999!, 0.0!)
        Me.fldPopustG5.Name = "fldPopustG5"
        Me.fldPopustG5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPopustG5.SizeF = New System.Drawing.SizeF(99.99985!, 15.0!)
        Me.fldPopustG5.StylePriority.UseFont = False
        Me.fldPopustG5.StylePriority.UseTextAlignment = False
        XrSummary46.FormatString = "{0:n2}"
        XrSummary46.IgnoreNullValues = True
        XrSummary46.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldPopustG5.Summary = XrSummary46
        Me.fldPopustG5.Text = "fldPopustG5"
        Me.fldPopustG5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldVrijednostG5
        '
        Me.fldVrijednostG5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.IZLAZ")})
        Me.fldVrijednostG5.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.fldVrijednostG5.LocationFloat = New DevExpress.Utils.PointFloat(378.9999!, 0.0!)
        Me.fldVrijednostG5.Name = "fldVrijednostG5"
        Me.fldVrijednostG5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednostG5.SizeF = New System.Drawing.SizeF(100.0!, 15.0!)
        Me.fldVrijednostG5.StylePriority.UseFont = False
        Me.fldVrijednostG5.StylePriority.UseTextAlignment = False
        XrSummary47.FormatString = "{0:n2}"
        XrSummary47.IgnoreNullValues = True
        XrSummary47.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldVrijednostG5.Summary = XrSummary47
        Me.fldVrijednostG5.Text = "fldVrijednostG5"
        Me.fldVrijednostG5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldKolicinaG5
        '
        Me.fldKolicinaG5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.ULAZ")})
        Me.fldKolicinaG5.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.fldKolicinaG5.LocationFloat = New DevExpress.Utils.PointFloat(279.0!, 0.0!)
        Me.fldKolicinaG5.Name = "fldKolicinaG5"
        Me.fldKolicinaG5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKolicinaG5.SizeF = New System.Drawing.SizeF(99.99994!, 15.0!)
        Me.fldKolicinaG5.StylePriority.UseFont = False
        Me.fldKolicinaG5.StylePriority.UseTextAlignment = False
        XrSummary48.FormatString = "{0:n2}"
        XrSummary48.IgnoreNullValues = True
        XrSummary48.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldKolicinaG5.Summary = XrSummary48
        Me.fldKolicinaG5.Text = "fldKolicinaG5"
        Me.fldKolicinaG5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ArtProizvDT.GRUPA5")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(39.4097!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(239.5902!, 15.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'RMArtikliProizReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1, Me.GroupHeader2, Me.GroupHeader3, Me.GroupHeader4, Me.ReportHeader, Me.PageFooter, Me.ReportFooter, Me.PageHeader, Me.GroupHeader5})
        Me.DataMember = "ArtProizvDT"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "13.1"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
