Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GKBilansUspjehaReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPRE = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldTEK = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPozicija = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKonto = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldBOLDE = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.DS_Reports1 = New LineWin.DS_Reports()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPeriod = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNazivBanke3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBrojRacuna3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifraOpcine = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifraDjelatnosti = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPDVBroj = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIDBroj = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBrojRacuna2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNazivBanke2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBrojRacuna1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNazivBanke1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSjediste = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDjelatnost = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNazivPravnogLica = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTelefonKnjigovodje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDozvolaKnjigovodje = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDirektor = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRacunovodja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatumIzvjestaja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGrad = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me.DS_Reports1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel41, Me.fldPRE, Me.fldTEK, Me.XrLabel3, Me.fldPozicija, Me.fldKonto, Me.fldBOLDE})
        Me.Detail.HeightF = 18.0!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RBR", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel41
        '
        Me.XrLabel41.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.XrLabel41.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel41.CanGrow = False
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(451.1667!, 0.0!)
        Me.XrLabel41.Multiline = True
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(45.83334!, 18.0!)
        Me.XrLabel41.StylePriority.UseBorders = False
        Me.XrLabel41.Text = " "
        '
        'fldPRE
        '
        Me.fldPRE.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldPRE.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldPRE.CanGrow = False
        Me.fldPRE.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBilansUspjeha.PRE", "{0:n0}")})
        Me.fldPRE.LocationFloat = New DevExpress.Utils.PointFloat(647.0!, 0.0!)
        Me.fldPRE.Multiline = True
        Me.fldPRE.Name = "fldPRE"
        Me.fldPRE.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPRE.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.fldPRE.StylePriority.UseBorders = False
        Me.fldPRE.StylePriority.UseTextAlignment = False
        Me.fldPRE.Text = "fldPRE"
        Me.fldPRE.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldTEK
        '
        Me.fldTEK.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldTEK.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldTEK.CanGrow = False
        Me.fldTEK.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBilansUspjeha.TEK", "{0:n0}")})
        Me.fldTEK.LocationFloat = New DevExpress.Utils.PointFloat(547.0!, 0.0!)
        Me.fldTEK.Multiline = True
        Me.fldTEK.Name = "fldTEK"
        Me.fldTEK.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldTEK.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.fldTEK.StylePriority.UseBorders = False
        Me.fldTEK.StylePriority.UseTextAlignment = False
        Me.fldTEK.Text = "fldTEK"
        Me.fldTEK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel3
        '
        Me.XrLabel3.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.XrLabel3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBilansUspjeha.AOP")})
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(497.0!, 0.0!)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(50.0!, 18.0!)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fldPozicija
        '
        Me.fldPozicija.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldPozicija.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBilansUspjeha.POZICIJA")})
        Me.fldPozicija.LocationFloat = New DevExpress.Utils.PointFloat(61.86447!, 0.0!)
        Me.fldPozicija.Multiline = True
        Me.fldPozicija.Name = "fldPozicija"
        Me.fldPozicija.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPozicija.SizeF = New System.Drawing.SizeF(387.3022!, 18.0!)
        Me.fldPozicija.StylePriority.UseBorders = False
        Me.fldPozicija.StylePriority.UseTextAlignment = False
        Me.fldPozicija.Text = "fldPozicija"
        Me.fldPozicija.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'fldKonto
        '
        Me.fldKonto.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldKonto.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldKonto.CanGrow = False
        Me.fldKonto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBilansUspjeha.KONTO")})
        Me.fldKonto.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.fldKonto.Multiline = True
        Me.fldKonto.Name = "fldKonto"
        Me.fldKonto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKonto.SizeF = New System.Drawing.SizeF(61.86441!, 18.0!)
        Me.fldKonto.StylePriority.UseBorders = False
        Me.fldKonto.StylePriority.UseTextAlignment = False
        Me.fldKonto.Text = "fldKonto"
        Me.fldKonto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fldBOLDE
        '
        Me.fldBOLDE.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldBOLDE.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldBOLDE.CanGrow = False
        Me.fldBOLDE.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBilansUspjeha.BOLDE")})
        Me.fldBOLDE.LocationFloat = New DevExpress.Utils.PointFloat(449.1667!, 0.0!)
        Me.fldBOLDE.Multiline = True
        Me.fldBOLDE.Name = "fldBOLDE"
        Me.fldBOLDE.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldBOLDE.SizeF = New System.Drawing.SizeF(2.0!, 18.0!)
        Me.fldBOLDE.StylePriority.UseBorders = False
        Me.fldBOLDE.Text = "fldBOLDE"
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
        'DS_Reports1
        '
        Me.DS_Reports1.DataSetName = "DS_Reports"
        Me.DS_Reports1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel39, Me.XrLabel32, Me.XrLabel30, Me.XrLabel31, Me.XrLabel29, Me.XrLabel27, Me.XrLabel28, Me.lblPeriod, Me.txtTitle, Me.XrLabel24, Me.XrLabel23, Me.lblNazivBanke3, Me.lblBrojRacuna3, Me.XrLabel21, Me.XrLabel16, Me.XrLabel22, Me.lblSifraOpcine, Me.XrLabel20, Me.lblSifraDjelatnosti, Me.XrLabel19, Me.lblPDVBroj, Me.XrLabel17, Me.lblIDBroj, Me.lblBrojRacuna2, Me.XrLabel18, Me.lblNazivBanke2, Me.lblBrojRacuna1, Me.XrLabel12, Me.XrLabel15, Me.lblNazivBanke1, Me.XrLabel14, Me.lblSjediste, Me.XrLabel13, Me.lblDjelatnost, Me.XrLabel11, Me.lblNazivPravnogLica})
        Me.ReportHeader.HeightF = 363.9584!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel39
        '
        Me.XrLabel39.Angle = 90.0!
        Me.XrLabel39.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(451.1667!, 313.7855!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(45.83334!, 49.99997!)
        Me.XrLabel39.StylePriority.UseBorders = False
        Me.XrLabel39.StylePriority.UseTextAlignment = False
        Me.XrLabel39.Text = "Bilješka"
        Me.XrLabel39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel32
        '
        Me.XrLabel32.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel32.CanGrow = False
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(547.0!, 313.7855!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(200.0!, 27.17288!)
        Me.XrLabel32.StylePriority.UseBorders = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "I Z N O S"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel30
        '
        Me.XrLabel30.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel30.CanGrow = False
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(547.0!, 340.9583!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel30.StylePriority.UseBorders = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "Tekuća godina"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel31
        '
        Me.XrLabel31.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel31.CanGrow = False
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(647.0!, 340.9583!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel31.StylePriority.UseBorders = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = "Prethodna godina"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel29
        '
        Me.XrLabel29.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel29.CanGrow = False
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(497.0!, 313.7855!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(50.0!, 50.17291!)
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "Oznaka za AOP"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel27
        '
        Me.XrLabel27.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel27.CanGrow = False
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 313.7855!)
        Me.XrLabel27.Multiline = True
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(61.86441!, 50.0!)
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "Grupa konta, konto"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel28
        '
        Me.XrLabel28.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel28.CanGrow = False
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(61.86447!, 313.7855!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(389.3022!, 50.17291!)
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "P O Z I C I J A"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPeriod
        '
        Me.lblPeriod.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lblPeriod.LocationFloat = New DevExpress.Utils.PointFloat(0.00001589457!, 283.2501!)
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPeriod.SizeF = New System.Drawing.SizeF(746.9999!, 24.58334!)
        Me.lblPeriod.StylePriority.UseFont = False
        Me.lblPeriod.StylePriority.UseTextAlignment = False
        Me.lblPeriod.Text = "lblPeriod"
        Me.lblPeriod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.00001589457!, 255.5418!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(746.9999!, 27.70831!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel24
        '
        Me.XrLabel24.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(497.0!, 227.5417!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(250.0!, 10.0!)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "Za pravna lica koja vode knjigovodstvo u skladu"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel23
        '
        Me.XrLabel23.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(497.0!, 245.5418!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(250.0!, 10.0!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "sa kontnim okvirom za privredna društva"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblNazivBanke3
        '
        Me.lblNazivBanke3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblNazivBanke3.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNazivBanke3.LocationFloat = New DevExpress.Utils.PointFloat(497.0!, 163.5417!)
        Me.lblNazivBanke3.Name = "lblNazivBanke3"
        Me.lblNazivBanke3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNazivBanke3.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.lblNazivBanke3.StylePriority.UseBorderDashStyle = False
        Me.lblNazivBanke3.StylePriority.UseBorders = False
        Me.lblNazivBanke3.StylePriority.UseTextAlignment = False
        Me.lblNazivBanke3.Text = "lblNazivBanke3"
        Me.lblNazivBanke3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblBrojRacuna3
        '
        Me.lblBrojRacuna3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        Me.lblBrojRacuna3.LocationFloat = New DevExpress.Utils.PointFloat(497.0!, 191.5417!)
        Me.lblBrojRacuna3.Name = "lblBrojRacuna3"
        Me.lblBrojRacuna3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBrojRacuna3.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.lblBrojRacuna3.StylePriority.UseFont = False
        Me.lblBrojRacuna3.StylePriority.UseTextAlignment = False
        Me.lblBrojRacuna3.Text = "lblBrojRacuna3"
        Me.lblBrojRacuna3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel21
        '
        Me.XrLabel21.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(497.0!, 181.5417!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(250.0!, 10.0!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = "(Banka)"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel16
        '
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(497.0!, 0.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(250.0!, 10.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "BUpr"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel22
        '
        Me.XrLabel22.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(497.0!, 142.0!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(250.0!, 10.0!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "Šifra Općine"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblSifraOpcine
        '
        Me.lblSifraOpcine.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        Me.lblSifraOpcine.LocationFloat = New DevExpress.Utils.PointFloat(497.0!, 124.0!)
        Me.lblSifraOpcine.Name = "lblSifraOpcine"
        Me.lblSifraOpcine.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSifraOpcine.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.lblSifraOpcine.StylePriority.UseFont = False
        Me.lblSifraOpcine.StylePriority.UseTextAlignment = False
        Me.lblSifraOpcine.Text = "lblSifraOpcine"
        Me.lblSifraOpcine.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel20
        '
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(497.0!, 102.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(250.0!, 10.0!)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "Šifra djelatnosti SKD"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblSifraDjelatnosti
        '
        Me.lblSifraDjelatnosti.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        Me.lblSifraDjelatnosti.LocationFloat = New DevExpress.Utils.PointFloat(497.0!, 84.0!)
        Me.lblSifraDjelatnosti.Name = "lblSifraDjelatnosti"
        Me.lblSifraDjelatnosti.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSifraDjelatnosti.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.lblSifraDjelatnosti.StylePriority.UseFont = False
        Me.lblSifraDjelatnosti.StylePriority.UseTextAlignment = False
        Me.lblSifraDjelatnosti.Text = "lblSifraDjelatnosti"
        Me.lblSifraDjelatnosti.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel19
        '
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(497.0!, 65.99997!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(250.0!, 10.0!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "Identifikacioni broj za indirektne poreze"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPDVBroj
        '
        Me.lblPDVBroj.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        Me.lblPDVBroj.LocationFloat = New DevExpress.Utils.PointFloat(497.0!, 47.99997!)
        Me.lblPDVBroj.Name = "lblPDVBroj"
        Me.lblPDVBroj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPDVBroj.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.lblPDVBroj.StylePriority.UseFont = False
        Me.lblPDVBroj.StylePriority.UseTextAlignment = False
        Me.lblPDVBroj.Text = "lblPDVBroj"
        Me.lblPDVBroj.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel17
        '
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(497.0!, 28.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(250.0!, 10.0!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "Identifikacioni broj za direktne poreze"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblIDBroj
        '
        Me.lblIDBroj.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        Me.lblIDBroj.LocationFloat = New DevExpress.Utils.PointFloat(497.0!, 10.0!)
        Me.lblIDBroj.Name = "lblIDBroj"
        Me.lblIDBroj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIDBroj.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.lblIDBroj.StylePriority.UseFont = False
        Me.lblIDBroj.StylePriority.UseTextAlignment = False
        Me.lblIDBroj.Text = "lblIDBroj"
        Me.lblIDBroj.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblBrojRacuna2
        '
        Me.lblBrojRacuna2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        Me.lblBrojRacuna2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 237.5417!)
        Me.lblBrojRacuna2.Name = "lblBrojRacuna2"
        Me.lblBrojRacuna2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBrojRacuna2.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.lblBrojRacuna2.StylePriority.UseFont = False
        Me.lblBrojRacuna2.StylePriority.UseTextAlignment = False
        Me.lblBrojRacuna2.Text = "lblBrojRacuna2"
        Me.lblBrojRacuna2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel18
        '
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 227.5417!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(250.0!, 10.0!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "(Banka)"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblNazivBanke2
        '
        Me.lblNazivBanke2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblNazivBanke2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNazivBanke2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 209.5417!)
        Me.lblNazivBanke2.Name = "lblNazivBanke2"
        Me.lblNazivBanke2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNazivBanke2.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.lblNazivBanke2.StylePriority.UseBorderDashStyle = False
        Me.lblNazivBanke2.StylePriority.UseBorders = False
        Me.lblNazivBanke2.StylePriority.UseFont = False
        Me.lblNazivBanke2.StylePriority.UseTextAlignment = False
        Me.lblNazivBanke2.Text = "lblNazivBanke2"
        Me.lblNazivBanke2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblBrojRacuna1
        '
        Me.lblBrojRacuna1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Underline)
        Me.lblBrojRacuna1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 191.5417!)
        Me.lblBrojRacuna1.Name = "lblBrojRacuna1"
        Me.lblBrojRacuna1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBrojRacuna1.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.lblBrojRacuna1.StylePriority.UseFont = False
        Me.lblBrojRacuna1.StylePriority.UseTextAlignment = False
        Me.lblBrojRacuna1.Text = "lblBrojRacuna1"
        Me.lblBrojRacuna1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel12
        '
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 153.5417!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(250.0!, 10.0!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Transakcijski računi (naziv banke i broj računa)"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel15
        '
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 181.5417!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(250.0!, 10.0!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "(Banka)"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblNazivBanke1
        '
        Me.lblNazivBanke1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblNazivBanke1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNazivBanke1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 163.5417!)
        Me.lblNazivBanke1.Name = "lblNazivBanke1"
        Me.lblNazivBanke1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNazivBanke1.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.lblNazivBanke1.StylePriority.UseBorderDashStyle = False
        Me.lblNazivBanke1.StylePriority.UseBorders = False
        Me.lblNazivBanke1.StylePriority.UseTextAlignment = False
        Me.lblNazivBanke1.Text = "lblNazivBanke1"
        Me.lblNazivBanke1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel14
        '
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 130.0!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(250.0!, 10.0!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "(Sjedište i adresa pravnog lica)"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblSjediste
        '
        Me.lblSjediste.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblSjediste.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblSjediste.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 112.0!)
        Me.lblSjediste.Name = "lblSjediste"
        Me.lblSjediste.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSjediste.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.lblSjediste.StylePriority.UseBorderDashStyle = False
        Me.lblSjediste.StylePriority.UseBorders = False
        Me.lblSjediste.StylePriority.UseTextAlignment = False
        Me.lblSjediste.Text = "lblSjediste"
        Me.lblSjediste.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 102.0!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(250.0!, 10.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "(Djelatnost)"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblDjelatnost
        '
        Me.lblDjelatnost.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblDjelatnost.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblDjelatnost.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 84.0!)
        Me.lblDjelatnost.Name = "lblDjelatnost"
        Me.lblDjelatnost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDjelatnost.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.lblDjelatnost.StylePriority.UseBorderDashStyle = False
        Me.lblDjelatnost.StylePriority.UseBorders = False
        Me.lblDjelatnost.StylePriority.UseTextAlignment = False
        Me.lblDjelatnost.Text = "lblDjelatnost"
        Me.lblDjelatnost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 74.0!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(250.0!, 10.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "(Naziv pravnog lica)"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblNazivPravnogLica
        '
        Me.lblNazivPravnogLica.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblNazivPravnogLica.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNazivPravnogLica.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.0!)
        Me.lblNazivPravnogLica.Name = "lblNazivPravnogLica"
        Me.lblNazivPravnogLica.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNazivPravnogLica.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.lblNazivPravnogLica.StylePriority.UseBorderDashStyle = False
        Me.lblNazivPravnogLica.StylePriority.UseBorders = False
        Me.lblNazivPravnogLica.StylePriority.UseTextAlignment = False
        Me.lblNazivPravnogLica.Text = "lblNazivPravnogLica"
        Me.lblNazivPravnogLica.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel40, Me.XrLabel10, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6})
        Me.PageHeader.HeightF = 23.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLabel40
        '
        Me.XrLabel40.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(451.1667!, 0.0!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(45.83334!, 23.0!)
        Me.XrLabel40.StylePriority.UseBorders = False
        Me.XrLabel40.StylePriority.UseTextAlignment = False
        Me.XrLabel40.Text = "3"
        Me.XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(61.86447!, 0.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(389.3023!, 23.0!)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "2"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel9.CanGrow = False
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(497.0!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(50.00012!, 23.0!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "4"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(547.0!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "5"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(647.0!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "6"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel6.Multiline = True
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(61.86441!, 23.0!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "1"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel38, Me.lblTelefonKnjigovodje, Me.lblDozvolaKnjigovodje, Me.XrLabel37, Me.XrLabel25, Me.lblDirektor, Me.XrLabel35, Me.XrLabel34, Me.lblRacunovodja, Me.lblDatumIzvjestaja, Me.lblGrad, Me.XrLabel33, Me.XrLabel26})
        Me.ReportFooter.HeightF = 115.75!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel38
        '
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(248.9583!, 21.88133!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(133.3686!, 15.0!)
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        Me.XrLabel38.Text = "Certificirani računovođa"
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblTelefonKnjigovodje
        '
        Me.lblTelefonKnjigovodje.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.lblTelefonKnjigovodje.LocationFloat = New DevExpress.Utils.PointFloat(316.4583!, 90.0!)
        Me.lblTelefonKnjigovodje.Name = "lblTelefonKnjigovodje"
        Me.lblTelefonKnjigovodje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTelefonKnjigovodje.SizeF = New System.Drawing.SizeF(65.86859!, 15.00001!)
        Me.lblTelefonKnjigovodje.StylePriority.UseFont = False
        Me.lblTelefonKnjigovodje.StylePriority.UseTextAlignment = False
        Me.lblTelefonKnjigovodje.Text = "lblTelefonKnjigovodje"
        Me.lblTelefonKnjigovodje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblDozvolaKnjigovodje
        '
        Me.lblDozvolaKnjigovodje.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.lblDozvolaKnjigovodje.LocationFloat = New DevExpress.Utils.PointFloat(316.4583!, 75.0!)
        Me.lblDozvolaKnjigovodje.Name = "lblDozvolaKnjigovodje"
        Me.lblDozvolaKnjigovodje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDozvolaKnjigovodje.SizeF = New System.Drawing.SizeF(65.86859!, 15.0!)
        Me.lblDozvolaKnjigovodje.StylePriority.UseFont = False
        Me.lblDozvolaKnjigovodje.StylePriority.UseTextAlignment = False
        Me.lblDozvolaKnjigovodje.Text = "lblDozvolaKnjigovodje"
        Me.lblDozvolaKnjigovodje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel37
        '
        Me.XrLabel37.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(248.9583!, 90.0!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(65.86859!, 15.00001!)
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        Me.XrLabel37.Text = "Kontakt telefon"
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel25
        '
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(248.9583!, 75.0!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(65.86859!, 15.0!)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "Broj dozvole"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblDirektor
        '
        Me.lblDirektor.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblDirektor.LocationFloat = New DevExpress.Utils.PointFloat(589.6548!, 48.0!)
        Me.lblDirektor.Name = "lblDirektor"
        Me.lblDirektor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDirektor.SizeF = New System.Drawing.SizeF(133.3686!, 15.0!)
        Me.lblDirektor.StylePriority.UseFont = False
        Me.lblDirektor.StylePriority.UseTextAlignment = False
        Me.lblDirektor.Text = "lblDirektor"
        Me.lblDirektor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel35
        '
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(589.6548!, 21.88133!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(133.3686!, 15.0!)
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        Me.XrLabel35.Text = "Direktor"
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel34
        '
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(471.257!, 21.88133!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(44.38562!, 15.0!)
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        Me.XrLabel34.Text = "M. P."
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblRacunovodja
        '
        Me.lblRacunovodja.LocationFloat = New DevExpress.Utils.PointFloat(248.9583!, 48.0!)
        Me.lblRacunovodja.Name = "lblRacunovodja"
        Me.lblRacunovodja.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRacunovodja.SizeF = New System.Drawing.SizeF(133.3686!, 15.0!)
        Me.lblRacunovodja.StylePriority.UseTextAlignment = False
        Me.lblRacunovodja.Text = "lblRacunovodja"
        Me.lblRacunovodja.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblDatumIzvjestaja
        '
        Me.lblDatumIzvjestaja.LocationFloat = New DevExpress.Utils.PointFloat(62.86439!, 48.0!)
        Me.lblDatumIzvjestaja.Name = "lblDatumIzvjestaja"
        Me.lblDatumIzvjestaja.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatumIzvjestaja.SizeF = New System.Drawing.SizeF(133.3686!, 15.0!)
        Me.lblDatumIzvjestaja.StylePriority.UseTextAlignment = False
        Me.lblDatumIzvjestaja.Text = "lblDatumIzvjestaja"
        Me.lblDatumIzvjestaja.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblGrad
        '
        Me.lblGrad.LocationFloat = New DevExpress.Utils.PointFloat(62.86439!, 21.88133!)
        Me.lblGrad.Name = "lblGrad"
        Me.lblGrad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGrad.SizeF = New System.Drawing.SizeF(133.3686!, 15.0!)
        Me.lblGrad.StylePriority.UseTextAlignment = False
        Me.lblGrad.Text = "lblGrad"
        Me.lblGrad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel33
        '
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 48.0!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(61.86441!, 15.0!)
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "Dana"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel26
        '
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 21.88133!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(61.86441!, 15.0!)
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "U"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel36, Me.XrPageInfo1})
        Me.PageFooter.HeightF = 23.00001!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrLabel36
        '
        Me.XrLabel36.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(196.233!, 23.00001!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        Me.XrLabel36.Text = "Copyright lorneTra doo"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(647.0!, 9.536743E-06!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'GKBilansUspjehaReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.ReportFooter, Me.PageFooter})
        Me.DataMember = "DTBilansUspjeha"
        Me.DataSource = Me.DS_Reports1
        Me.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "11.2"
        CType(Me.DS_Reports1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents DS_Reports1 As DS_Reports
    Friend WithEvents fldPRE As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldTEK As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPozicija As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldKonto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPeriod As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNazivBanke3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBrojRacuna3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSifraOpcine As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSifraDjelatnosti As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPDVBroj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIDBroj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBrojRacuna2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNazivBanke2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBrojRacuna1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNazivBanke1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSjediste As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDjelatnost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNazivPravnogLica As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblDirektor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRacunovodja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatumIzvjestaja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGrad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTelefonKnjigovodje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDozvolaKnjigovodje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldBOLDE As DevExpress.XtraReports.UI.XRLabel
End Class
