Partial Class PLSpecifikacijaVlasnikReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the XtraReport system
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PLSpecifikacijaVlasnikReport))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.lbl22a_Stopa = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl22a_Iznos = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl22a_Naziv = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl22a_RBR = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl21a_RBR = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl21a_Naziv = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl21a_Stopa = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl21a_Iznos = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl20a_Iznos = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl20a_Stopa = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl20a_Naziv = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl20a_RBR = New DevExpress.XtraReports.UI.XRLabel
        Me.fldDatumIsplate = New DevExpress.XtraReports.UI.XRLabel
        Me.fldSatiBolovanje = New DevExpress.XtraReports.UI.XRLabel
        Me.fldSati = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblBrojZaposlenih = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel52 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel55 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl22_Iznos = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel59 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblJMB1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel83 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel63 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel61 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblIzjavaDole = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl22_Stopa = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl21_Iznos = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl21_Stopa = New DevExpress.XtraReports.UI.XRLabel
        Me.lblZDRR = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel84 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblPIOR = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel82 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel81 = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl22_Naziv = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl21_Naziv = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel76 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblPIOText = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel74 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel73 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel72 = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl22_RBR = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl21_RBR = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel66 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel67 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel65 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel54 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel53 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGodinaDo3 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGodinaDo4 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGodinaDo1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGodinaDo2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGodinaOd4 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGodinaOd3 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGodinaOd2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGodinaOd1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblMjesecDo1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblMjesecDo2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDanDo2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblMjesecOd2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblMjesecOd1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDanDo1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblJIB13 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblJIB12 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblJIB11 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblJIB10 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblJIB9 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblJIB8 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblJIB7 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblJIB6 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblJIB5 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblJIB4 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblJIB3 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblJIB2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblVrstaDjelatnosti = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblOpcina = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblAdresa = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblJIB1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFirma = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.PlateDataSet1 = New PlateDataSet
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.lblObrazac = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        CType(Me.PlateDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lbl22a_Stopa, Me.lbl22a_Iznos, Me.lbl22a_Naziv, Me.lbl22a_RBR, Me.lbl21a_RBR, Me.lbl21a_Naziv, Me.lbl21a_Stopa, Me.lbl21a_Iznos, Me.lbl20a_Iznos, Me.lbl20a_Stopa, Me.lbl20a_Naziv, Me.lbl20a_RBR, Me.fldDatumIsplate, Me.fldSatiBolovanje, Me.fldSati, Me.XrLabel41, Me.XrLabel38, Me.XrLabel11, Me.lblBrojZaposlenih, Me.XrLabel52, Me.XrLabel55, Me.XrLabel50, Me.XrLabel51, Me.XrLabel47, Me.XrLabel48, Me.XrLabel33, Me.lbl22_Iznos, Me.XrLabel60, Me.XrLabel59, Me.XrLabel21, Me.XrLabel46, Me.lblJMB1, Me.XrLabel31, Me.XrLabel32, Me.XrLabel28, Me.XrLabel30, Me.XrLabel25, Me.XrLabel26, Me.XrLabel13, Me.XrLabel20, Me.XrLabel83, Me.XrLabel63, Me.XrLabel61, Me.lblIzjavaDole, Me.lbl22_Stopa, Me.lbl21_Iznos, Me.lbl21_Stopa, Me.lblZDRR, Me.XrLabel84, Me.lblPIOR, Me.XrLabel82, Me.XrLabel81, Me.lbl22_Naziv, Me.lbl21_Naziv, Me.XrLabel76, Me.lblPIOText, Me.XrLabel74, Me.XrLabel73, Me.XrLabel72, Me.lbl22_RBR, Me.lbl21_RBR, Me.XrLabel66, Me.XrLabel67, Me.XrLabel65, Me.XrLabel54, Me.XrLabel53, Me.XrLabel49, Me.XrLabel45, Me.XrLine5, Me.XrLabel40, Me.XrLabel37, Me.XrLabel36, Me.XrLabel35, Me.XrLabel34, Me.XrLabel8, Me.lblGodinaDo3, Me.lblGodinaDo4, Me.lblGodinaDo1, Me.lblGodinaDo2, Me.lblGodinaOd4, Me.lblGodinaOd3, Me.lblGodinaOd2, Me.lblGodinaOd1, Me.lblMjesecDo1, Me.lblMjesecDo2, Me.XrLabel29, Me.XrLabel27, Me.lblDanDo2, Me.lblMjesecOd2, Me.lblMjesecOd1, Me.XrLabel17, Me.XrLabel15, Me.lblDanDo1, Me.lblJIB13, Me.lblJIB12, Me.lblJIB11, Me.lblJIB10, Me.lblJIB9, Me.lblJIB8, Me.lblJIB7, Me.lblJIB6, Me.lblJIB5, Me.lblJIB4, Me.lblJIB3, Me.lblJIB2, Me.XrLabel22, Me.XrLabel12, Me.XrLabel10, Me.XrLabel24, Me.XrLabel23, Me.lblVrstaDjelatnosti, Me.XrLabel19, Me.lblOpcina, Me.XrLabel16, Me.lblAdresa, Me.XrLabel14, Me.lblJIB1, Me.XrLabel6, Me.XrLabel7, Me.lblFirma, Me.XrLabel9, Me.XrLabel39, Me.XrLabel42, Me.XrLabel18})
        Me.Detail.HeightF = 961.5361!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lbl22a_Stopa
        '
        Me.lbl22a_Stopa.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl22a_Stopa.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lbl22a_Stopa.LocationFloat = New DevExpress.Utils.PointFloat(504.0!, 725.4099!)
        Me.lbl22a_Stopa.Name = "lbl22a_Stopa"
        Me.lbl22a_Stopa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl22a_Stopa.SizeF = New System.Drawing.SizeF(106.6018!, 22.99976!)
        Me.lbl22a_Stopa.StylePriority.UseBackColor = False
        Me.lbl22a_Stopa.StylePriority.UseBorders = False
        Me.lbl22a_Stopa.Text = " "
        '
        'lbl22a_Iznos
        '
        Me.lbl22a_Iznos.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lbl22a_Iznos.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.F22A_IZNOS")})
        Me.lbl22a_Iznos.LocationFloat = New DevExpress.Utils.PointFloat(610.6024!, 725.4096!)
        Me.lbl22a_Iznos.Name = "lbl22a_Iznos"
        Me.lbl22a_Iznos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl22a_Iznos.SizeF = New System.Drawing.SizeF(134.3978!, 23.0!)
        Me.lbl22a_Iznos.StylePriority.UseBorders = False
        Me.lbl22a_Iznos.StylePriority.UseTextAlignment = False
        Me.lbl22a_Iznos.Text = "lbl22a_Iznos"
        Me.lbl22a_Iznos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lbl22a_Naziv
        '
        Me.lbl22a_Naziv.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lbl22a_Naziv.BorderWidth = 1.0!
        Me.lbl22a_Naziv.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lbl22a_Naziv.LocationFloat = New DevExpress.Utils.PointFloat(51.52381!, 725.4099!)
        Me.lbl22a_Naziv.Name = "lbl22a_Naziv"
        Me.lbl22a_Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.lbl22a_Naziv.SizeF = New System.Drawing.SizeF(451.7765!, 23.00006!)
        Me.lbl22a_Naziv.StylePriority.UseBorders = False
        Me.lbl22a_Naziv.StylePriority.UseBorderWidth = False
        Me.lbl22a_Naziv.StylePriority.UseFont = False
        Me.lbl22a_Naziv.StylePriority.UsePadding = False
        Me.lbl22a_Naziv.StylePriority.UseTextAlignment = False
        Me.lbl22a_Naziv.Text = "Od čega ukupne obaveze u FBiH (19+ 20a) + 21 a))"
        Me.lbl22a_Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lbl22a_RBR
        '
        Me.lbl22a_RBR.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lbl22a_RBR.BorderWidth = 1.0!
        Me.lbl22a_RBR.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lbl22a_RBR.LocationFloat = New DevExpress.Utils.PointFloat(2.098147!, 725.4099!)
        Me.lbl22a_RBR.Name = "lbl22a_RBR"
        Me.lbl22a_RBR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl22a_RBR.SizeF = New System.Drawing.SizeF(49.64336!, 22.99997!)
        Me.lbl22a_RBR.StylePriority.UseBorders = False
        Me.lbl22a_RBR.StylePriority.UseBorderWidth = False
        Me.lbl22a_RBR.StylePriority.UseFont = False
        Me.lbl22a_RBR.StylePriority.UsePadding = False
        Me.lbl22a_RBR.StylePriority.UseTextAlignment = False
        Me.lbl22a_RBR.Text = "22 a)"
        Me.lbl22a_RBR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lbl21a_RBR
        '
        Me.lbl21a_RBR.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl21a_RBR.BorderWidth = 1.0!
        Me.lbl21a_RBR.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lbl21a_RBR.LocationFloat = New DevExpress.Utils.PointFloat(2.098147!, 679.4098!)
        Me.lbl21a_RBR.Name = "lbl21a_RBR"
        Me.lbl21a_RBR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl21a_RBR.SizeF = New System.Drawing.SizeF(49.64336!, 22.99997!)
        Me.lbl21a_RBR.StylePriority.UseBorders = False
        Me.lbl21a_RBR.StylePriority.UseBorderWidth = False
        Me.lbl21a_RBR.StylePriority.UseFont = False
        Me.lbl21a_RBR.StylePriority.UsePadding = False
        Me.lbl21a_RBR.StylePriority.UseTextAlignment = False
        Me.lbl21a_RBR.Text = "21 a)"
        Me.lbl21a_RBR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lbl21a_Naziv
        '
        Me.lbl21a_Naziv.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl21a_Naziv.BorderWidth = 1.0!
        Me.lbl21a_Naziv.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lbl21a_Naziv.LocationFloat = New DevExpress.Utils.PointFloat(51.52381!, 679.4099!)
        Me.lbl21a_Naziv.Name = "lbl21a_Naziv"
        Me.lbl21a_Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.lbl21a_Naziv.SizeF = New System.Drawing.SizeF(451.7765!, 23.0!)
        Me.lbl21a_Naziv.StylePriority.UseBorders = False
        Me.lbl21a_Naziv.StylePriority.UseBorderWidth = False
        Me.lbl21a_Naziv.StylePriority.UseFont = False
        Me.lbl21a_Naziv.StylePriority.UsePadding = False
        Me.lbl21a_Naziv.StylePriority.UseTextAlignment = False
        Me.lbl21a_Naziv.Text = "Od čega deoprinosi za osiguranje od nezaposlenostie u FBiH (21 x stopa)"
        Me.lbl21a_Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lbl21a_Stopa
        '
        Me.lbl21a_Stopa.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl21a_Stopa.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.F21A_STOPA", "{0:n2}")})
        Me.lbl21a_Stopa.LocationFloat = New DevExpress.Utils.PointFloat(503.0812!, 679.4096!)
        Me.lbl21a_Stopa.Name = "lbl21a_Stopa"
        Me.lbl21a_Stopa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl21a_Stopa.SizeF = New System.Drawing.SizeF(107.5212!, 23.0!)
        Me.lbl21a_Stopa.StylePriority.UseBorders = False
        Me.lbl21a_Stopa.StylePriority.UseTextAlignment = False
        Me.lbl21a_Stopa.Text = "lbl21a_Stopa"
        Me.lbl21a_Stopa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lbl21a_Iznos
        '
        Me.lbl21a_Iznos.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl21a_Iznos.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.F21A_IZNOS")})
        Me.lbl21a_Iznos.LocationFloat = New DevExpress.Utils.PointFloat(610.6024!, 679.4097!)
        Me.lbl21a_Iznos.Name = "lbl21a_Iznos"
        Me.lbl21a_Iznos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl21a_Iznos.SizeF = New System.Drawing.SizeF(134.3977!, 22.99994!)
        Me.lbl21a_Iznos.StylePriority.UseBorders = False
        Me.lbl21a_Iznos.StylePriority.UseTextAlignment = False
        Me.lbl21a_Iznos.Text = "lbl21a_Iznos"
        Me.lbl21a_Iznos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lbl20a_Iznos
        '
        Me.lbl20a_Iznos.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl20a_Iznos.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.F20A_IZNOS", "{0:n2}")})
        Me.lbl20a_Iznos.LocationFloat = New DevExpress.Utils.PointFloat(610.9!, 633.4094!)
        Me.lbl20a_Iznos.Name = "lbl20a_Iznos"
        Me.lbl20a_Iznos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl20a_Iznos.SizeF = New System.Drawing.SizeF(134.1!, 23.0!)
        Me.lbl20a_Iznos.StylePriority.UseBorders = False
        Me.lbl20a_Iznos.StylePriority.UseTextAlignment = False
        Me.lbl20a_Iznos.Text = "lbl20a_Iznos"
        Me.lbl20a_Iznos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lbl20a_Stopa
        '
        Me.lbl20a_Stopa.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl20a_Stopa.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.F20A_STOPA", "{0:n2}")})
        Me.lbl20a_Stopa.LocationFloat = New DevExpress.Utils.PointFloat(503.0809!, 633.4095!)
        Me.lbl20a_Stopa.Name = "lbl20a_Stopa"
        Me.lbl20a_Stopa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl20a_Stopa.SizeF = New System.Drawing.SizeF(107.521!, 23.0!)
        Me.lbl20a_Stopa.StylePriority.UseBorders = False
        Me.lbl20a_Stopa.StylePriority.UseTextAlignment = False
        Me.lbl20a_Stopa.Text = "lbl20a_Stopa"
        Me.lbl20a_Stopa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lbl20a_Naziv
        '
        Me.lbl20a_Naziv.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl20a_Naziv.BorderWidth = 1.0!
        Me.lbl20a_Naziv.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lbl20a_Naziv.LocationFloat = New DevExpress.Utils.PointFloat(51.74071!, 633.4097!)
        Me.lbl20a_Naziv.Name = "lbl20a_Naziv"
        Me.lbl20a_Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.lbl20a_Naziv.SizeF = New System.Drawing.SizeF(451.5592!, 23.0!)
        Me.lbl20a_Naziv.StylePriority.UseBorders = False
        Me.lbl20a_Naziv.StylePriority.UseBorderWidth = False
        Me.lbl20a_Naziv.StylePriority.UseFont = False
        Me.lbl20a_Naziv.StylePriority.UsePadding = False
        Me.lbl20a_Naziv.StylePriority.UseTextAlignment = False
        Me.lbl20a_Naziv.Text = "Od čega deoprinosi za zdravstveno osiguranje u FBiH (20 x stopa)"
        Me.lbl20a_Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lbl20a_RBR
        '
        Me.lbl20a_RBR.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl20a_RBR.BorderWidth = 1.0!
        Me.lbl20a_RBR.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lbl20a_RBR.LocationFloat = New DevExpress.Utils.PointFloat(2.097766!, 633.4097!)
        Me.lbl20a_RBR.Name = "lbl20a_RBR"
        Me.lbl20a_RBR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl20a_RBR.SizeF = New System.Drawing.SizeF(49.64336!, 22.99997!)
        Me.lbl20a_RBR.StylePriority.UseBorders = False
        Me.lbl20a_RBR.StylePriority.UseBorderWidth = False
        Me.lbl20a_RBR.StylePriority.UseFont = False
        Me.lbl20a_RBR.StylePriority.UsePadding = False
        Me.lbl20a_RBR.StylePriority.UseTextAlignment = False
        Me.lbl20a_RBR.Text = "20 a)"
        Me.lbl20a_RBR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fldDatumIsplate
        '
        Me.fldDatumIsplate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.fldDatumIsplate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.DATUMISPLATEKOCKICE")})
        Me.fldDatumIsplate.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.fldDatumIsplate.LocationFloat = New DevExpress.Utils.PointFloat(472.8194!, 370.475!)
        Me.fldDatumIsplate.Name = "fldDatumIsplate"
        Me.fldDatumIsplate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldDatumIsplate.SizeF = New System.Drawing.SizeF(272.0855!, 32.99994!)
        Me.fldDatumIsplate.StylePriority.UseBorders = False
        Me.fldDatumIsplate.StylePriority.UseFont = False
        Me.fldDatumIsplate.StylePriority.UseTextAlignment = False
        Me.fldDatumIsplate.Text = "fldDatumIsplate"
        Me.fldDatumIsplate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fldSatiBolovanje
        '
        Me.fldSatiBolovanje.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldSatiBolovanje.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.SATBOLOVANJE", "{0:n2}")})
        Me.fldSatiBolovanje.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fldSatiBolovanje.LocationFloat = New DevExpress.Utils.PointFloat(237.3264!, 370.475!)
        Me.fldSatiBolovanje.Name = "fldSatiBolovanje"
        Me.fldSatiBolovanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSatiBolovanje.SizeF = New System.Drawing.SizeF(235.493!, 32.99994!)
        Me.fldSatiBolovanje.StylePriority.UseBorders = False
        Me.fldSatiBolovanje.StylePriority.UseFont = False
        Me.fldSatiBolovanje.StylePriority.UseTextAlignment = False
        Me.fldSatiBolovanje.Text = "fldSatiBolovanje"
        Me.fldSatiBolovanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fldSati
        '
        Me.fldSati.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.fldSati.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.SATI", "{0:n2}")})
        Me.fldSati.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fldSati.LocationFloat = New DevExpress.Utils.PointFloat(2.094968!, 370.475!)
        Me.fldSati.Name = "fldSati"
        Me.fldSati.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSati.SizeF = New System.Drawing.SizeF(235.2314!, 32.99994!)
        Me.fldSati.StylePriority.UseBorders = False
        Me.fldSati.StylePriority.UseFont = False
        Me.fldSati.StylePriority.UseTextAlignment = False
        Me.fldSati.Text = "fldSati"
        Me.fldSati.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel41
        '
        Me.XrLabel41.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Left), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel41.BorderWidth = 1.0!
        Me.XrLabel41.CanGrow = False
        Me.XrLabel41.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(472.8194!, 351.1834!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 4, 0, 100.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(272.0855!, 19.29166!)
        Me.XrLabel41.StylePriority.UseBorders = False
        Me.XrLabel41.StylePriority.UseBorderWidth = False
        Me.XrLabel41.StylePriority.UseFont = False
        Me.XrLabel41.StylePriority.UsePadding = False
        Me.XrLabel41.StylePriority.UseTextAlignment = False
        Me.XrLabel41.Text = "14) Datum uplate doprinosa (dan/mjesec/godina)"
        Me.XrLabel41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel38
        '
        Me.XrLabel38.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel38.BorderWidth = 1.0!
        Me.XrLabel38.CanGrow = False
        Me.XrLabel38.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(237.3264!, 351.1833!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 4, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(235.493!, 19.29166!)
        Me.XrLabel38.StylePriority.UseBorders = False
        Me.XrLabel38.StylePriority.UseBorderWidth = False
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UsePadding = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        Me.XrLabel38.Text = "13) Broj radnih sati na bolovanje"
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel11.BorderWidth = 1.0!
        Me.XrLabel11.CanGrow = False
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(2.094968!, 351.1833!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 4, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(235.2314!, 19.29166!)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseBorderWidth = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UsePadding = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "12) Broj radnih sati"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblBrojZaposlenih
        '
        Me.lblBrojZaposlenih.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblBrojZaposlenih.BorderWidth = 1.0!
        Me.lblBrojZaposlenih.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblBrojZaposlenih.LocationFloat = New DevExpress.Utils.PointFloat(504.0!, 155.3194!)
        Me.lblBrojZaposlenih.Name = "lblBrojZaposlenih"
        Me.lblBrojZaposlenih.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.lblBrojZaposlenih.SizeF = New System.Drawing.SizeF(84.88412!, 32.99995!)
        Me.lblBrojZaposlenih.StylePriority.UseBorders = False
        Me.lblBrojZaposlenih.StylePriority.UseBorderWidth = False
        Me.lblBrojZaposlenih.StylePriority.UseFont = False
        Me.lblBrojZaposlenih.StylePriority.UsePadding = False
        Me.lblBrojZaposlenih.StylePriority.UseTextAlignment = False
        Me.lblBrojZaposlenih.Text = "7) Broj zaposlenih"
        Me.lblBrojZaposlenih.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel52
        '
        Me.XrLabel52.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel52.BorderWidth = 1.0!
        Me.XrLabel52.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel52.LocationFloat = New DevExpress.Utils.PointFloat(56.5972!, 129.0!)
        Me.XrLabel52.Name = "XrLabel52"
        Me.XrLabel52.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel52.SizeF = New System.Drawing.SizeF(423.3078!, 15.29167!)
        Me.XrLabel52.StylePriority.UseBorders = False
        Me.XrLabel52.StylePriority.UseBorderWidth = False
        Me.XrLabel52.StylePriority.UseFont = False
        Me.XrLabel52.StylePriority.UseTextAlignment = False
        Me.XrLabel52.Text = "Brisanje podataka za već predate specifikacije 2002 poslane fondovima"
        Me.XrLabel52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel55
        '
        Me.XrLabel55.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel55.BorderWidth = 1.0!
        Me.XrLabel55.CanGrow = False
        Me.XrLabel55.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel55.LocationFloat = New DevExpress.Utils.PointFloat(33.25996!, 129.0!)
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel55.SizeF = New System.Drawing.SizeF(18.47911!, 15.29164!)
        Me.XrLabel55.StylePriority.UseBorders = False
        Me.XrLabel55.StylePriority.UseBorderWidth = False
        Me.XrLabel55.StylePriority.UseFont = False
        Me.XrLabel55.StylePriority.UseTextAlignment = False
        Me.XrLabel55.Text = " "
        Me.XrLabel55.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel55.WordWrap = False
        '
        'XrLabel50
        '
        Me.XrLabel50.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel50.BorderWidth = 1.0!
        Me.XrLabel50.CanGrow = False
        Me.XrLabel50.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel50.LocationFloat = New DevExpress.Utils.PointFloat(33.2599!, 107.0!)
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel50.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel50.SizeF = New System.Drawing.SizeF(18.47911!, 15.29164!)
        Me.XrLabel50.StylePriority.UseBorders = False
        Me.XrLabel50.StylePriority.UseBorderWidth = False
        Me.XrLabel50.StylePriority.UseFont = False
        Me.XrLabel50.StylePriority.UseTextAlignment = False
        Me.XrLabel50.Text = " "
        Me.XrLabel50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel50.WordWrap = False
        '
        'XrLabel51
        '
        Me.XrLabel51.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel51.BorderWidth = 1.0!
        Me.XrLabel51.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel51.LocationFloat = New DevExpress.Utils.PointFloat(56.5972!, 107.0!)
        Me.XrLabel51.Name = "XrLabel51"
        Me.XrLabel51.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel51.SizeF = New System.Drawing.SizeF(423.3078!, 15.29167!)
        Me.XrLabel51.StylePriority.UseBorders = False
        Me.XrLabel51.StylePriority.UseBorderWidth = False
        Me.XrLabel51.StylePriority.UseFont = False
        Me.XrLabel51.StylePriority.UseTextAlignment = False
        Me.XrLabel51.Text = "Izmjena podataka za već predate specifikacije 2002 poslane fondovima"
        Me.XrLabel51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel47
        '
        Me.XrLabel47.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel47.BorderWidth = 1.0!
        Me.XrLabel47.CanGrow = False
        Me.XrLabel47.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(33.25996!, 85.00001!)
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel47.SizeF = New System.Drawing.SizeF(18.47906!, 15.29164!)
        Me.XrLabel47.StylePriority.UseBorders = False
        Me.XrLabel47.StylePriority.UseBorderWidth = False
        Me.XrLabel47.StylePriority.UseFont = False
        Me.XrLabel47.StylePriority.UseTextAlignment = False
        Me.XrLabel47.Text = " "
        Me.XrLabel47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel47.WordWrap = False
        '
        'XrLabel48
        '
        Me.XrLabel48.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel48.BorderWidth = 1.0!
        Me.XrLabel48.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel48.LocationFloat = New DevExpress.Utils.PointFloat(56.5972!, 85.00001!)
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel48.SizeF = New System.Drawing.SizeF(166.6597!, 15.29167!)
        Me.XrLabel48.StylePriority.UseBorders = False
        Me.XrLabel48.StylePriority.UseBorderWidth = False
        Me.XrLabel48.StylePriority.UseFont = False
        Me.XrLabel48.StylePriority.UseTextAlignment = False
        Me.XrLabel48.Text = "Prijava podataka"
        Me.XrLabel48.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel33
        '
        Me.XrLabel33.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel33.BorderWidth = 1.0!
        Me.XrLabel33.CanGrow = False
        Me.XrLabel33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.BRUTO")})
        Me.XrLabel33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(356.723!, 322.6882!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(50, 2, 2, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(388.1937!, 28.49513!)
        Me.XrLabel33.StylePriority.UseBorders = False
        Me.XrLabel33.StylePriority.UseBorderWidth = False
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UsePadding = False
        Me.XrLabel33.Text = "XrLabel33"
        '
        'lbl22_Iznos
        '
        Me.lbl22_Iznos.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl22_Iznos.LocationFloat = New DevExpress.Utils.PointFloat(610.8193!, 702.4099!)
        Me.lbl22_Iznos.Name = "lbl22_Iznos"
        Me.lbl22_Iznos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl22_Iznos.SizeF = New System.Drawing.SizeF(134.1808!, 22.99994!)
        Me.lbl22_Iznos.StylePriority.UseBorders = False
        Me.lbl22_Iznos.StylePriority.UseTextAlignment = False
        Me.lbl22_Iznos.Text = "lbl22_Iznos"
        Me.lbl22_Iznos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel60
        '
        Me.XrLabel60.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel60.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.VlasnikNaziv")})
        Me.XrLabel60.LocationFloat = New DevExpress.Utils.PointFloat(2.094968!, 470.8894!)
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel60.Padding = New DevExpress.XtraPrinting.PaddingInfo(30, 2, 4, 0, 100.0!)
        Me.XrLabel60.SizeF = New System.Drawing.SizeF(356.7115!, 22.60379!)
        Me.XrLabel60.StylePriority.UseBorders = False
        Me.XrLabel60.StylePriority.UsePadding = False
        Me.XrLabel60.Text = "XrLabel60"
        '
        'XrLabel59
        '
        Me.XrLabel59.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel59.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.VlasnikOpcina")})
        Me.XrLabel59.LocationFloat = New DevExpress.Utils.PointFloat(359.735!, 509.4097!)
        Me.XrLabel59.Name = "XrLabel59"
        Me.XrLabel59.Padding = New DevExpress.XtraPrinting.PaddingInfo(30, 2, 4, 0, 100.0!)
        Me.XrLabel59.SizeF = New System.Drawing.SizeF(383.2674!, 22.99994!)
        Me.XrLabel59.StylePriority.UseBorders = False
        Me.XrLabel59.StylePriority.UsePadding = False
        Me.XrLabel59.Text = "XrLabel59"
        '
        'XrLabel21
        '
        Me.XrLabel21.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.VlasnikAdresa")})
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(2.094968!, 509.4097!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(30, 2, 4, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(357.64!, 22.99994!)
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UsePadding = False
        Me.XrLabel21.Text = "XrLabel21"
        '
        'XrLabel46
        '
        Me.XrLabel46.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel46.BorderWidth = 1.0!
        Me.XrLabel46.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(358.8064!, 456.5563!)
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel46.SizeF = New System.Drawing.SizeF(70.54922!, 36.93686!)
        Me.XrLabel46.StylePriority.UseBorders = False
        Me.XrLabel46.StylePriority.UseBorderWidth = False
        Me.XrLabel46.StylePriority.UseFont = False
        Me.XrLabel46.StylePriority.UsePadding = False
        Me.XrLabel46.StylePriority.UseTextAlignment = False
        Me.XrLabel46.Text = "16) JIB/JMB"
        Me.XrLabel46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblJMB1
        '
        Me.lblJMB1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblJMB1.BorderWidth = 1.0!
        Me.lblJMB1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.VlasnikJMB")})
        Me.lblJMB1.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblJMB1.LocationFloat = New DevExpress.Utils.PointFloat(435.0!, 465.0!)
        Me.lblJMB1.Name = "lblJMB1"
        Me.lblJMB1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJMB1.SizeF = New System.Drawing.SizeF(305.822!, 24.0!)
        Me.lblJMB1.StylePriority.UseBorders = False
        Me.lblJMB1.StylePriority.UseBorderWidth = False
        Me.lblJMB1.StylePriority.UseFont = False
        Me.lblJMB1.StylePriority.UseTextAlignment = False
        Me.lblJMB1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel31
        '
        Me.XrLabel31.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel31.BorderWidth = 1.0!
        Me.XrLabel31.CanGrow = False
        Me.XrLabel31.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(384.8196!, 270.6045!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel31.StylePriority.UseBorders = False
        Me.XrLabel31.StylePriority.UseBorderWidth = False
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = " "
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel31.WordWrap = False
        '
        'XrLabel32
        '
        Me.XrLabel32.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel32.BorderWidth = 1.0!
        Me.XrLabel32.CanGrow = False
        Me.XrLabel32.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(408.1597!, 270.6045!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(166.6597!, 12.0!)
        Me.XrLabel32.StylePriority.UseBorders = False
        Me.XrLabel32.StylePriority.UseBorderWidth = False
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "b) paušalno"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel28
        '
        Me.XrLabel28.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel28.BorderWidth = 1.0!
        Me.XrLabel28.CanGrow = False
        Me.XrLabel28.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(384.8225!, 255.6046!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseBorderWidth = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = " "
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel28.WordWrap = False
        '
        'XrLabel30
        '
        Me.XrLabel30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel30.BorderWidth = 1.0!
        Me.XrLabel30.CanGrow = False
        Me.XrLabel30.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(408.1597!, 255.6046!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(166.6597!, 12.0!)
        Me.XrLabel30.StylePriority.UseBorders = False
        Me.XrLabel30.StylePriority.UseBorderWidth = False
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "a) poslovnih knjiga"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel25
        '
        Me.XrLabel25.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel25.BorderWidth = 1.0!
        Me.XrLabel25.CanGrow = False
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(33.25698!, 301.1877!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseBorderWidth = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = " "
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel25.WordWrap = False
        '
        'XrLabel26
        '
        Me.XrLabel26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel26.BorderWidth = 1.0!
        Me.XrLabel26.CanGrow = False
        Me.XrLabel26.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(56.5972!, 301.1877!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(166.6597!, 12.0!)
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseBorderWidth = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "d) poljoprivrede i šumarstva"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel13.BorderWidth = 1.0!
        Me.XrLabel13.CanGrow = False
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(33.25999!, 286.1883!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseBorderWidth = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = " "
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel13.WordWrap = False
        '
        'XrLabel20
        '
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel20.BorderWidth = 1.0!
        Me.XrLabel20.CanGrow = False
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(56.5972!, 286.1883!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(166.6597!, 12.0!)
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseBorderWidth = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "c) nisko akumulacijska"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel83
        '
        Me.XrLabel83.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel83.BorderWidth = 1.0!
        Me.XrLabel83.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrLabel83.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 877.2366!)
        Me.XrLabel83.Multiline = True
        Me.XrLabel83.Name = "XrLabel83"
        Me.XrLabel83.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 4, 0, 100.0!)
        Me.XrLabel83.SizeF = New System.Drawing.SizeF(742.905!, 84.2995!)
        Me.XrLabel83.StylePriority.UseBorders = False
        Me.XrLabel83.StylePriority.UseBorderWidth = False
        Me.XrLabel83.StylePriority.UseFont = False
        Me.XrLabel83.StylePriority.UsePadding = False
        Me.XrLabel83.Text = resources.GetString("XrLabel83.Text")
        '
        'XrLabel63
        '
        Me.XrLabel63.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel63.LocationFloat = New DevExpress.Utils.PointFloat(449.9992!, 821.4515!)
        Me.XrLabel63.Name = "XrLabel63"
        Me.XrLabel63.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 6, 0, 100.0!)
        Me.XrLabel63.SizeF = New System.Drawing.SizeF(294.0838!, 42.49994!)
        Me.XrLabel63.StylePriority.UseBorders = False
        Me.XrLabel63.StylePriority.UsePadding = False
        Me.XrLabel63.Text = "Datum"
        '
        'XrLabel61
        '
        Me.XrLabel61.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel61.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 821.4515!)
        Me.XrLabel61.Name = "XrLabel61"
        Me.XrLabel61.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 6, 0, 100.0!)
        Me.XrLabel61.SizeF = New System.Drawing.SizeF(449.9992!, 42.5!)
        Me.XrLabel61.StylePriority.UseBorders = False
        Me.XrLabel61.StylePriority.UsePadding = False
        Me.XrLabel61.Text = "Potpis obveznika"
        '
        'lblIzjavaDole
        '
        Me.lblIzjavaDole.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblIzjavaDole.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 777.6182!)
        Me.lblIzjavaDole.Name = "lblIzjavaDole"
        Me.lblIzjavaDole.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 4, 0, 100.0!)
        Me.lblIzjavaDole.SizeF = New System.Drawing.SizeF(744.083!, 43.83331!)
        Me.lblIzjavaDole.StylePriority.UseBorders = False
        Me.lblIzjavaDole.StylePriority.UsePadding = False
        Me.lblIzjavaDole.Text = "Upoznat sam sa svim sankcijama propisanim Zakonom i drugim propisima, izjavljujem " & _
            "da su podaci navedeni u ovoj specifikaciji uključujući sve priloge tačni, potpuni" & _
            " i jasni."
        '
        'lbl22_Stopa
        '
        Me.lbl22_Stopa.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl22_Stopa.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl22_Stopa.LocationFloat = New DevExpress.Utils.PointFloat(503.2999!, 702.4099!)
        Me.lbl22_Stopa.Name = "lbl22_Stopa"
        Me.lbl22_Stopa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl22_Stopa.SizeF = New System.Drawing.SizeF(107.5194!, 22.99985!)
        Me.lbl22_Stopa.StylePriority.UseBackColor = False
        Me.lbl22_Stopa.StylePriority.UseBorders = False
        Me.lbl22_Stopa.Text = " "
        '
        'lbl21_Iznos
        '
        Me.lbl21_Iznos.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl21_Iznos.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.NEZR_IZNOS", "{0:n2}")})
        Me.lbl21_Iznos.LocationFloat = New DevExpress.Utils.PointFloat(610.9001!, 656.4094!)
        Me.lbl21_Iznos.Name = "lbl21_Iznos"
        Me.lbl21_Iznos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl21_Iznos.SizeF = New System.Drawing.SizeF(134.1!, 23.00006!)
        Me.lbl21_Iznos.StylePriority.UseBorders = False
        Me.lbl21_Iznos.StylePriority.UseTextAlignment = False
        Me.lbl21_Iznos.Text = "lbl21_Iznos"
        Me.lbl21_Iznos.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lbl21_Stopa
        '
        Me.lbl21_Stopa.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl21_Stopa.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.NEZR_POSTO", "{0:n2}")})
        Me.lbl21_Stopa.LocationFloat = New DevExpress.Utils.PointFloat(503.1631!, 656.4099!)
        Me.lbl21_Stopa.Name = "lbl21_Stopa"
        Me.lbl21_Stopa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl21_Stopa.SizeF = New System.Drawing.SizeF(107.4388!, 23.0!)
        Me.lbl21_Stopa.StylePriority.UseBorders = False
        Me.lbl21_Stopa.StylePriority.UseTextAlignment = False
        Me.lbl21_Stopa.Text = "lbl21_Stopa"
        Me.lbl21_Stopa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblZDRR
        '
        Me.lblZDRR.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblZDRR.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.ZDRR_IZNOS", "{0:n2}")})
        Me.lblZDRR.LocationFloat = New DevExpress.Utils.PointFloat(610.9001!, 610.4095!)
        Me.lblZDRR.Name = "lblZDRR"
        Me.lblZDRR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZDRR.SizeF = New System.Drawing.SizeF(134.0047!, 23.0!)
        Me.lblZDRR.StylePriority.UseBorders = False
        Me.lblZDRR.StylePriority.UseTextAlignment = False
        Me.lblZDRR.Text = "lblZDRR"
        Me.lblZDRR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel84
        '
        Me.XrLabel84.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel84.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.ZDRR_POSTO", "{0:n2}")})
        Me.XrLabel84.LocationFloat = New DevExpress.Utils.PointFloat(503.0809!, 610.4098!)
        Me.XrLabel84.Name = "XrLabel84"
        Me.XrLabel84.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel84.SizeF = New System.Drawing.SizeF(107.7401!, 22.99976!)
        Me.XrLabel84.StylePriority.UseBorders = False
        Me.XrLabel84.StylePriority.UseTextAlignment = False
        Me.XrLabel84.Text = "XrLabel84"
        Me.XrLabel84.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPIOR
        '
        Me.lblPIOR.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPIOR.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.PIOR_IZNOS", "{0:n2}")})
        Me.lblPIOR.LocationFloat = New DevExpress.Utils.PointFloat(610.9001!, 587.4094!)
        Me.lblPIOR.Name = "lblPIOR"
        Me.lblPIOR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPIOR.SizeF = New System.Drawing.SizeF(134.0997!, 23.00006!)
        Me.lblPIOR.StylePriority.UseBorders = False
        Me.lblPIOR.StylePriority.UseTextAlignment = False
        Me.lblPIOR.Text = "lblPIOR"
        Me.lblPIOR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel82
        '
        Me.XrLabel82.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel82.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SpecifikacijaFBiH.PIOR_POSTO", "{0:n2}")})
        Me.XrLabel82.LocationFloat = New DevExpress.Utils.PointFloat(503.0809!, 587.4097!)
        Me.XrLabel82.Name = "XrLabel82"
        Me.XrLabel82.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel82.SizeF = New System.Drawing.SizeF(107.7385!, 23.00006!)
        Me.XrLabel82.StylePriority.UseBorders = False
        Me.XrLabel82.StylePriority.UseTextAlignment = False
        Me.XrLabel82.Text = "XrLabel82"
        Me.XrLabel82.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel81
        '
        Me.XrLabel81.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel81.BorderWidth = 1.0!
        Me.XrLabel81.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel81.LocationFloat = New DevExpress.Utils.PointFloat(1.702176!, 748.4099!)
        Me.XrLabel81.Name = "XrLabel81"
        Me.XrLabel81.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 3, 100.0!)
        Me.XrLabel81.SizeF = New System.Drawing.SizeF(742.905!, 29.20831!)
        Me.XrLabel81.StylePriority.UseBorders = False
        Me.XrLabel81.StylePriority.UseBorderWidth = False
        Me.XrLabel81.StylePriority.UseFont = False
        Me.XrLabel81.StylePriority.UsePadding = False
        Me.XrLabel81.StylePriority.UseTextAlignment = False
        Me.XrLabel81.Text = "Dio 4 - Izjava poduzetnika"
        Me.XrLabel81.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'lbl22_Naziv
        '
        Me.lbl22_Naziv.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl22_Naziv.BorderWidth = 1.0!
        Me.lbl22_Naziv.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lbl22_Naziv.LocationFloat = New DevExpress.Utils.PointFloat(51.52381!, 702.4098!)
        Me.lbl22_Naziv.Name = "lbl22_Naziv"
        Me.lbl22_Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.lbl22_Naziv.SizeF = New System.Drawing.SizeF(451.5575!, 23.0!)
        Me.lbl22_Naziv.StylePriority.UseBorders = False
        Me.lbl22_Naziv.StylePriority.UseBorderWidth = False
        Me.lbl22_Naziv.StylePriority.UseFont = False
        Me.lbl22_Naziv.StylePriority.UsePadding = False
        Me.lbl22_Naziv.StylePriority.UseTextAlignment = False
        Me.lbl22_Naziv.Text = "Ukupni doprinosi (19+20+21)"
        Me.lbl22_Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lbl21_Naziv
        '
        Me.lbl21_Naziv.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl21_Naziv.BorderWidth = 1.0!
        Me.lbl21_Naziv.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lbl21_Naziv.LocationFloat = New DevExpress.Utils.PointFloat(51.52381!, 656.4098!)
        Me.lbl21_Naziv.Name = "lbl21_Naziv"
        Me.lbl21_Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.lbl21_Naziv.SizeF = New System.Drawing.SizeF(451.5592!, 23.0!)
        Me.lbl21_Naziv.StylePriority.UseBorders = False
        Me.lbl21_Naziv.StylePriority.UseBorderWidth = False
        Me.lbl21_Naziv.StylePriority.UseFont = False
        Me.lbl21_Naziv.StylePriority.UsePadding = False
        Me.lbl21_Naziv.StylePriority.UseTextAlignment = False
        Me.lbl21_Naziv.Text = "Doprinosi za osiguranje od nezaposlenosti"
        Me.lbl21_Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel76
        '
        Me.XrLabel76.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel76.BorderWidth = 1.0!
        Me.XrLabel76.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel76.LocationFloat = New DevExpress.Utils.PointFloat(51.74109!, 610.4098!)
        Me.XrLabel76.Name = "XrLabel76"
        Me.XrLabel76.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel76.SizeF = New System.Drawing.SizeF(451.5592!, 23.0!)
        Me.XrLabel76.StylePriority.UseBorders = False
        Me.XrLabel76.StylePriority.UseBorderWidth = False
        Me.XrLabel76.StylePriority.UseFont = False
        Me.XrLabel76.StylePriority.UsePadding = False
        Me.XrLabel76.StylePriority.UseTextAlignment = False
        Me.XrLabel76.Text = "Doprinosi za zdravstveno osiguranje"
        Me.XrLabel76.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPIOText
        '
        Me.lblPIOText.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPIOText.BorderWidth = 1.0!
        Me.lblPIOText.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblPIOText.LocationFloat = New DevExpress.Utils.PointFloat(51.74071!, 587.4102!)
        Me.lblPIOText.Name = "lblPIOText"
        Me.lblPIOText.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.lblPIOText.SizeF = New System.Drawing.SizeF(451.5576!, 23.0!)
        Me.lblPIOText.StylePriority.UseBorders = False
        Me.lblPIOText.StylePriority.UseBorderWidth = False
        Me.lblPIOText.StylePriority.UseFont = False
        Me.lblPIOText.StylePriority.UsePadding = False
        Me.lblPIOText.StylePriority.UseTextAlignment = False
        Me.lblPIOText.Text = "Doprinosi za penzijsko i invalidsko osiguranje"
        Me.lblPIOText.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel74
        '
        Me.XrLabel74.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel74.BorderWidth = 1.0!
        Me.XrLabel74.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel74.LocationFloat = New DevExpress.Utils.PointFloat(610.9001!, 561.4097!)
        Me.XrLabel74.Name = "XrLabel74"
        Me.XrLabel74.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel74.SizeF = New System.Drawing.SizeF(134.0996!, 25.99969!)
        Me.XrLabel74.StylePriority.UseBorders = False
        Me.XrLabel74.StylePriority.UseBorderWidth = False
        Me.XrLabel74.StylePriority.UseFont = False
        Me.XrLabel74.StylePriority.UsePadding = False
        Me.XrLabel74.StylePriority.UseTextAlignment = False
        Me.XrLabel74.Text = "d) Iznos"
        Me.XrLabel74.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel73
        '
        Me.XrLabel73.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel73.BorderWidth = 1.0!
        Me.XrLabel73.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel73.LocationFloat = New DevExpress.Utils.PointFloat(503.0809!, 561.4097!)
        Me.XrLabel73.Name = "XrLabel73"
        Me.XrLabel73.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel73.SizeF = New System.Drawing.SizeF(107.7401!, 26.00006!)
        Me.XrLabel73.StylePriority.UseBorders = False
        Me.XrLabel73.StylePriority.UseBorderWidth = False
        Me.XrLabel73.StylePriority.UseFont = False
        Me.XrLabel73.StylePriority.UsePadding = False
        Me.XrLabel73.StylePriority.UseTextAlignment = False
        Me.XrLabel73.Text = "c) Stopa"
        Me.XrLabel73.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel72
        '
        Me.XrLabel72.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel72.BorderWidth = 1.0!
        Me.XrLabel72.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel72.LocationFloat = New DevExpress.Utils.PointFloat(52.4404!, 561.4097!)
        Me.XrLabel72.Name = "XrLabel72"
        Me.XrLabel72.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel72.SizeF = New System.Drawing.SizeF(450.6407!, 26.00006!)
        Me.XrLabel72.StylePriority.UseBorders = False
        Me.XrLabel72.StylePriority.UseBorderWidth = False
        Me.XrLabel72.StylePriority.UseFont = False
        Me.XrLabel72.StylePriority.UsePadding = False
        Me.XrLabel72.StylePriority.UseTextAlignment = False
        Me.XrLabel72.Text = "b) Opis"
        Me.XrLabel72.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lbl22_RBR
        '
        Me.lbl22_RBR.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl22_RBR.BorderWidth = 1.0!
        Me.lbl22_RBR.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lbl22_RBR.LocationFloat = New DevExpress.Utils.PointFloat(2.002652!, 702.4098!)
        Me.lbl22_RBR.Name = "lbl22_RBR"
        Me.lbl22_RBR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl22_RBR.SizeF = New System.Drawing.SizeF(49.64415!, 23.0!)
        Me.lbl22_RBR.StylePriority.UseBorders = False
        Me.lbl22_RBR.StylePriority.UseBorderWidth = False
        Me.lbl22_RBR.StylePriority.UseFont = False
        Me.lbl22_RBR.StylePriority.UsePadding = False
        Me.lbl22_RBR.StylePriority.UseTextAlignment = False
        Me.lbl22_RBR.Text = "22"
        Me.lbl22_RBR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lbl21_RBR
        '
        Me.lbl21_RBR.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl21_RBR.BorderWidth = 1.0!
        Me.lbl21_RBR.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lbl21_RBR.LocationFloat = New DevExpress.Utils.PointFloat(2.094968!, 656.4097!)
        Me.lbl21_RBR.Name = "lbl21_RBR"
        Me.lbl21_RBR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl21_RBR.SizeF = New System.Drawing.SizeF(49.64336!, 23.0!)
        Me.lbl21_RBR.StylePriority.UseBorders = False
        Me.lbl21_RBR.StylePriority.UseBorderWidth = False
        Me.lbl21_RBR.StylePriority.UseFont = False
        Me.lbl21_RBR.StylePriority.UsePadding = False
        Me.lbl21_RBR.StylePriority.UseTextAlignment = False
        Me.lbl21_RBR.Text = "21"
        Me.lbl21_RBR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel66
        '
        Me.XrLabel66.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel66.BorderWidth = 1.0!
        Me.XrLabel66.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel66.LocationFloat = New DevExpress.Utils.PointFloat(2.097766!, 587.4102!)
        Me.XrLabel66.Name = "XrLabel66"
        Me.XrLabel66.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel66.SizeF = New System.Drawing.SizeF(49.64336!, 23.0!)
        Me.XrLabel66.StylePriority.UseBorders = False
        Me.XrLabel66.StylePriority.UseBorderWidth = False
        Me.XrLabel66.StylePriority.UseFont = False
        Me.XrLabel66.StylePriority.UsePadding = False
        Me.XrLabel66.StylePriority.UseTextAlignment = False
        Me.XrLabel66.Text = "19"
        Me.XrLabel66.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel67
        '
        Me.XrLabel67.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel67.BorderWidth = 1.0!
        Me.XrLabel67.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel67.LocationFloat = New DevExpress.Utils.PointFloat(2.097734!, 610.4098!)
        Me.XrLabel67.Name = "XrLabel67"
        Me.XrLabel67.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel67.SizeF = New System.Drawing.SizeF(49.64336!, 22.99997!)
        Me.XrLabel67.StylePriority.UseBorders = False
        Me.XrLabel67.StylePriority.UseBorderWidth = False
        Me.XrLabel67.StylePriority.UseFont = False
        Me.XrLabel67.StylePriority.UsePadding = False
        Me.XrLabel67.StylePriority.UseTextAlignment = False
        Me.XrLabel67.Text = "20"
        Me.XrLabel67.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel65
        '
        Me.XrLabel65.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel65.BorderWidth = 1.0!
        Me.XrLabel65.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel65.LocationFloat = New DevExpress.Utils.PointFloat(2.097766!, 561.4098!)
        Me.XrLabel65.Name = "XrLabel65"
        Me.XrLabel65.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel65.SizeF = New System.Drawing.SizeF(49.64336!, 26.0!)
        Me.XrLabel65.StylePriority.UseBorders = False
        Me.XrLabel65.StylePriority.UseBorderWidth = False
        Me.XrLabel65.StylePriority.UseFont = False
        Me.XrLabel65.StylePriority.UsePadding = False
        Me.XrLabel65.StylePriority.UseTextAlignment = False
        Me.XrLabel65.Text = "a) R.Br."
        Me.XrLabel65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel54
        '
        Me.XrLabel54.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel54.BorderWidth = 1.0!
        Me.XrLabel54.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel54.LocationFloat = New DevExpress.Utils.PointFloat(359.735!, 493.4935!)
        Me.XrLabel54.Name = "XrLabel54"
        Me.XrLabel54.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel54.SizeF = New System.Drawing.SizeF(384.348!, 15.91666!)
        Me.XrLabel54.StylePriority.UseBorders = False
        Me.XrLabel54.StylePriority.UseBorderWidth = False
        Me.XrLabel54.StylePriority.UseFont = False
        Me.XrLabel54.StylePriority.UsePadding = False
        Me.XrLabel54.StylePriority.UseTextAlignment = False
        Me.XrLabel54.Text = "18) Općina"
        Me.XrLabel54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel53
        '
        Me.XrLabel53.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel53.BorderWidth = 1.0!
        Me.XrLabel53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel53.LocationFloat = New DevExpress.Utils.PointFloat(2.094967!, 532.4098!)
        Me.XrLabel53.Name = "XrLabel53"
        Me.XrLabel53.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 3, 100.0!)
        Me.XrLabel53.SizeF = New System.Drawing.SizeF(742.9052!, 28.99994!)
        Me.XrLabel53.StylePriority.UseBorders = False
        Me.XrLabel53.StylePriority.UseBorderWidth = False
        Me.XrLabel53.StylePriority.UseFont = False
        Me.XrLabel53.StylePriority.UsePadding = False
        Me.XrLabel53.StylePriority.UseTextAlignment = False
        Me.XrLabel53.Text = "Dio 3 - Podatci o doprinosima"
        Me.XrLabel53.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel49
        '
        Me.XrLabel49.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel49.BorderWidth = 1.0!
        Me.XrLabel49.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(2.002652!, 493.4935!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(357.7323!, 15.91669!)
        Me.XrLabel49.StylePriority.UseBorders = False
        Me.XrLabel49.StylePriority.UseBorderWidth = False
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.StylePriority.UsePadding = False
        Me.XrLabel49.StylePriority.UseTextAlignment = False
        Me.XrLabel49.Text = "17) Adresa"
        Me.XrLabel49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel45
        '
        Me.XrLabel45.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel45.BorderWidth = 1.0!
        Me.XrLabel45.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(2.094968!, 456.5563!)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel45.SizeF = New System.Drawing.SizeF(356.7115!, 14.33319!)
        Me.XrLabel45.StylePriority.UseBorders = False
        Me.XrLabel45.StylePriority.UseBorderWidth = False
        Me.XrLabel45.StylePriority.UseFont = False
        Me.XrLabel45.StylePriority.UsePadding = False
        Me.XrLabel45.StylePriority.UseTextAlignment = False
        Me.XrLabel45.Text = "15) Prezime i ime"
        Me.XrLabel45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine5
        '
        Me.XrLine5.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(744.0828!, 456.5561!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(2.0!, 75.85379!)
        '
        'XrLabel40
        '
        Me.XrLabel40.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel40.BorderWidth = 1.0!
        Me.XrLabel40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(2.002652!, 403.475!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 4, 100.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(742.9022!, 53.08133!)
        Me.XrLabel40.StylePriority.UseBorders = False
        Me.XrLabel40.StylePriority.UseBorderWidth = False
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.StylePriority.UsePadding = False
        Me.XrLabel40.StylePriority.UseTextAlignment = False
        Me.XrLabel40.Text = "Dio 2 - Podatci o poduzetniku"
        Me.XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel37
        '
        Me.XrLabel37.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel37.BorderWidth = 1.0!
        Me.XrLabel37.CanGrow = False
        Me.XrLabel37.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(56.5972!, 270.6045!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(166.6597!, 12.0!)
        Me.XrLabel37.StylePriority.UseBorders = False
        Me.XrLabel37.StylePriority.UseBorderWidth = False
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        Me.XrLabel37.Text = "b) djelatnost obrta"
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel36
        '
        Me.XrLabel36.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel36.BorderWidth = 1.0!
        Me.XrLabel36.CanGrow = False
        Me.XrLabel36.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(33.25701!, 270.6045!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel36.StylePriority.UseBorders = False
        Me.XrLabel36.StylePriority.UseBorderWidth = False
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        Me.XrLabel36.Text = " "
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel36.WordWrap = False
        '
        'XrLabel35
        '
        Me.XrLabel35.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel35.BorderWidth = 1.0!
        Me.XrLabel35.CanGrow = False
        Me.XrLabel35.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(56.5972!, 255.6046!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(166.6597!, 12.0!)
        Me.XrLabel35.StylePriority.UseBorders = False
        Me.XrLabel35.StylePriority.UseBorderWidth = False
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        Me.XrLabel35.Text = "a) slobodno zanimanje"
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel34
        '
        Me.XrLabel34.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel34.BorderWidth = 1.0!
        Me.XrLabel34.CanGrow = False
        Me.XrLabel34.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(33.25999!, 255.6046!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(12.0!, 12.0!)
        Me.XrLabel34.StylePriority.UseBorders = False
        Me.XrLabel34.StylePriority.UseBorderWidth = False
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        Me.XrLabel34.Text = " "
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel34.WordWrap = False
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Left), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel8.BorderWidth = 1.0!
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(356.723!, 298.1882!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 4, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(388.182!, 24.5!)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseBorderWidth = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UsePadding = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "11) Osnovica za obračun"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblGodinaDo3
        '
        Me.lblGodinaDo3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaDo3.BorderWidth = 1.0!
        Me.lblGodinaDo3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaDo3.LocationFloat = New DevExpress.Utils.PointFloat(682.8196!, 107.0!)
        Me.lblGodinaDo3.Name = "lblGodinaDo3"
        Me.lblGodinaDo3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGodinaDo3.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblGodinaDo3.StylePriority.UseBorders = False
        Me.lblGodinaDo3.StylePriority.UseBorderWidth = False
        Me.lblGodinaDo3.StylePriority.UseFont = False
        Me.lblGodinaDo3.StylePriority.UseTextAlignment = False
        Me.lblGodinaDo3.Text = "8"
        Me.lblGodinaDo3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaDo4
        '
        Me.lblGodinaDo4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaDo4.BorderWidth = 1.0!
        Me.lblGodinaDo4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaDo4.LocationFloat = New DevExpress.Utils.PointFloat(700.8195!, 107.0!)
        Me.lblGodinaDo4.Name = "lblGodinaDo4"
        Me.lblGodinaDo4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGodinaDo4.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblGodinaDo4.StylePriority.UseBorders = False
        Me.lblGodinaDo4.StylePriority.UseBorderWidth = False
        Me.lblGodinaDo4.StylePriority.UseFont = False
        Me.lblGodinaDo4.StylePriority.UseTextAlignment = False
        Me.lblGodinaDo4.Text = "8"
        Me.lblGodinaDo4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaDo1
        '
        Me.lblGodinaDo1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaDo1.BorderWidth = 1.0!
        Me.lblGodinaDo1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaDo1.LocationFloat = New DevExpress.Utils.PointFloat(646.8195!, 107.0!)
        Me.lblGodinaDo1.Name = "lblGodinaDo1"
        Me.lblGodinaDo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGodinaDo1.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblGodinaDo1.StylePriority.UseBorders = False
        Me.lblGodinaDo1.StylePriority.UseBorderWidth = False
        Me.lblGodinaDo1.StylePriority.UseFont = False
        Me.lblGodinaDo1.StylePriority.UseTextAlignment = False
        Me.lblGodinaDo1.Text = "8"
        Me.lblGodinaDo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaDo2
        '
        Me.lblGodinaDo2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaDo2.BorderWidth = 1.0!
        Me.lblGodinaDo2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaDo2.LocationFloat = New DevExpress.Utils.PointFloat(664.8195!, 107.0!)
        Me.lblGodinaDo2.Name = "lblGodinaDo2"
        Me.lblGodinaDo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGodinaDo2.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblGodinaDo2.StylePriority.UseBorders = False
        Me.lblGodinaDo2.StylePriority.UseBorderWidth = False
        Me.lblGodinaDo2.StylePriority.UseFont = False
        Me.lblGodinaDo2.StylePriority.UseTextAlignment = False
        Me.lblGodinaDo2.Text = "8"
        Me.lblGodinaDo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd4
        '
        Me.lblGodinaOd4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaOd4.BorderWidth = 1.0!
        Me.lblGodinaOd4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaOd4.LocationFloat = New DevExpress.Utils.PointFloat(700.8196!, 85.0!)
        Me.lblGodinaOd4.Name = "lblGodinaOd4"
        Me.lblGodinaOd4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGodinaOd4.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblGodinaOd4.StylePriority.UseBorders = False
        Me.lblGodinaOd4.StylePriority.UseBorderWidth = False
        Me.lblGodinaOd4.StylePriority.UseFont = False
        Me.lblGodinaOd4.StylePriority.UseTextAlignment = False
        Me.lblGodinaOd4.Text = "8"
        Me.lblGodinaOd4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd3
        '
        Me.lblGodinaOd3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaOd3.BorderWidth = 1.0!
        Me.lblGodinaOd3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaOd3.LocationFloat = New DevExpress.Utils.PointFloat(682.8196!, 85.0!)
        Me.lblGodinaOd3.Name = "lblGodinaOd3"
        Me.lblGodinaOd3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGodinaOd3.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblGodinaOd3.StylePriority.UseBorders = False
        Me.lblGodinaOd3.StylePriority.UseBorderWidth = False
        Me.lblGodinaOd3.StylePriority.UseFont = False
        Me.lblGodinaOd3.StylePriority.UseTextAlignment = False
        Me.lblGodinaOd3.Text = "8"
        Me.lblGodinaOd3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd2
        '
        Me.lblGodinaOd2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaOd2.BorderWidth = 1.0!
        Me.lblGodinaOd2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaOd2.LocationFloat = New DevExpress.Utils.PointFloat(664.8196!, 85.0!)
        Me.lblGodinaOd2.Name = "lblGodinaOd2"
        Me.lblGodinaOd2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGodinaOd2.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblGodinaOd2.StylePriority.UseBorders = False
        Me.lblGodinaOd2.StylePriority.UseBorderWidth = False
        Me.lblGodinaOd2.StylePriority.UseFont = False
        Me.lblGodinaOd2.StylePriority.UseTextAlignment = False
        Me.lblGodinaOd2.Text = "8"
        Me.lblGodinaOd2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblGodinaOd1
        '
        Me.lblGodinaOd1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGodinaOd1.BorderWidth = 1.0!
        Me.lblGodinaOd1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblGodinaOd1.LocationFloat = New DevExpress.Utils.PointFloat(646.8196!, 85.0!)
        Me.lblGodinaOd1.Name = "lblGodinaOd1"
        Me.lblGodinaOd1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGodinaOd1.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblGodinaOd1.StylePriority.UseBorders = False
        Me.lblGodinaOd1.StylePriority.UseBorderWidth = False
        Me.lblGodinaOd1.StylePriority.UseFont = False
        Me.lblGodinaOd1.StylePriority.UseTextAlignment = False
        Me.lblGodinaOd1.Text = "8"
        Me.lblGodinaOd1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMjesecDo1
        '
        Me.lblMjesecDo1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMjesecDo1.BorderWidth = 1.0!
        Me.lblMjesecDo1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMjesecDo1.LocationFloat = New DevExpress.Utils.PointFloat(592.8195!, 107.0!)
        Me.lblMjesecDo1.Name = "lblMjesecDo1"
        Me.lblMjesecDo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMjesecDo1.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblMjesecDo1.StylePriority.UseBorders = False
        Me.lblMjesecDo1.StylePriority.UseBorderWidth = False
        Me.lblMjesecDo1.StylePriority.UseFont = False
        Me.lblMjesecDo1.StylePriority.UseTextAlignment = False
        Me.lblMjesecDo1.Text = "8"
        Me.lblMjesecDo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMjesecDo2
        '
        Me.lblMjesecDo2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMjesecDo2.BorderWidth = 1.0!
        Me.lblMjesecDo2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMjesecDo2.LocationFloat = New DevExpress.Utils.PointFloat(610.8196!, 107.0!)
        Me.lblMjesecDo2.Name = "lblMjesecDo2"
        Me.lblMjesecDo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMjesecDo2.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblMjesecDo2.StylePriority.UseBorders = False
        Me.lblMjesecDo2.StylePriority.UseBorderWidth = False
        Me.lblMjesecDo2.StylePriority.UseFont = False
        Me.lblMjesecDo2.StylePriority.UseTextAlignment = False
        Me.lblMjesecDo2.Text = "8"
        Me.lblMjesecDo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel29
        '
        Me.XrLabel29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel29.BorderWidth = 1.0!
        Me.XrLabel29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(628.8195!, 107.0!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseBorderWidth = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "/"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel27
        '
        Me.XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel27.BorderWidth = 1.0!
        Me.XrLabel27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(574.8195!, 107.0!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseBorderWidth = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "/"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDanDo2
        '
        Me.lblDanDo2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDanDo2.BorderWidth = 1.0!
        Me.lblDanDo2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDanDo2.LocationFloat = New DevExpress.Utils.PointFloat(556.8194!, 107.0!)
        Me.lblDanDo2.Name = "lblDanDo2"
        Me.lblDanDo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDanDo2.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblDanDo2.StylePriority.UseBorders = False
        Me.lblDanDo2.StylePriority.UseBorderWidth = False
        Me.lblDanDo2.StylePriority.UseFont = False
        Me.lblDanDo2.StylePriority.UseTextAlignment = False
        Me.lblDanDo2.Text = "8"
        Me.lblDanDo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMjesecOd2
        '
        Me.lblMjesecOd2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMjesecOd2.BorderWidth = 1.0!
        Me.lblMjesecOd2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMjesecOd2.LocationFloat = New DevExpress.Utils.PointFloat(610.8196!, 85.0!)
        Me.lblMjesecOd2.Name = "lblMjesecOd2"
        Me.lblMjesecOd2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMjesecOd2.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblMjesecOd2.StylePriority.UseBorders = False
        Me.lblMjesecOd2.StylePriority.UseBorderWidth = False
        Me.lblMjesecOd2.StylePriority.UseFont = False
        Me.lblMjesecOd2.StylePriority.UseTextAlignment = False
        Me.lblMjesecOd2.Text = "8"
        Me.lblMjesecOd2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMjesecOd1
        '
        Me.lblMjesecOd1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMjesecOd1.BorderWidth = 1.0!
        Me.lblMjesecOd1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMjesecOd1.LocationFloat = New DevExpress.Utils.PointFloat(592.8196!, 85.0!)
        Me.lblMjesecOd1.Name = "lblMjesecOd1"
        Me.lblMjesecOd1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMjesecOd1.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblMjesecOd1.StylePriority.UseBorders = False
        Me.lblMjesecOd1.StylePriority.UseBorderWidth = False
        Me.lblMjesecOd1.StylePriority.UseFont = False
        Me.lblMjesecOd1.StylePriority.UseTextAlignment = False
        Me.lblMjesecOd1.Text = "8"
        Me.lblMjesecOd1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel17
        '
        Me.XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel17.BorderWidth = 1.0!
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(628.8196!, 85.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseBorderWidth = False
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "/"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel15.BorderWidth = 1.0!
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(556.8195!, 85.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseBorderWidth = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "1"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDanDo1
        '
        Me.lblDanDo1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDanDo1.BorderWidth = 1.0!
        Me.lblDanDo1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDanDo1.LocationFloat = New DevExpress.Utils.PointFloat(538.8194!, 107.0!)
        Me.lblDanDo1.Name = "lblDanDo1"
        Me.lblDanDo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDanDo1.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.lblDanDo1.StylePriority.UseBorders = False
        Me.lblDanDo1.StylePriority.UseBorderWidth = False
        Me.lblDanDo1.StylePriority.UseFont = False
        Me.lblDanDo1.StylePriority.UseTextAlignment = False
        Me.lblDanDo1.Text = "8"
        Me.lblDanDo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB13
        '
        Me.lblJIB13.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB13.BorderWidth = 1.0!
        Me.lblJIB13.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB13.LocationFloat = New DevExpress.Utils.PointFloat(692.8195!, 33.0!)
        Me.lblJIB13.Name = "lblJIB13"
        Me.lblJIB13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB13.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB13.StylePriority.UseBorders = False
        Me.lblJIB13.StylePriority.UseBorderWidth = False
        Me.lblJIB13.StylePriority.UseFont = False
        Me.lblJIB13.StylePriority.UseTextAlignment = False
        Me.lblJIB13.Text = "8"
        Me.lblJIB13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB12
        '
        Me.lblJIB12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB12.BorderWidth = 1.0!
        Me.lblJIB12.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB12.LocationFloat = New DevExpress.Utils.PointFloat(670.8195!, 33.0!)
        Me.lblJIB12.Name = "lblJIB12"
        Me.lblJIB12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB12.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB12.StylePriority.UseBorders = False
        Me.lblJIB12.StylePriority.UseBorderWidth = False
        Me.lblJIB12.StylePriority.UseFont = False
        Me.lblJIB12.StylePriority.UseTextAlignment = False
        Me.lblJIB12.Text = "8"
        Me.lblJIB12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB11
        '
        Me.lblJIB11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB11.BorderWidth = 1.0!
        Me.lblJIB11.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB11.LocationFloat = New DevExpress.Utils.PointFloat(648.8195!, 33.0!)
        Me.lblJIB11.Name = "lblJIB11"
        Me.lblJIB11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB11.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB11.StylePriority.UseBorders = False
        Me.lblJIB11.StylePriority.UseBorderWidth = False
        Me.lblJIB11.StylePriority.UseFont = False
        Me.lblJIB11.StylePriority.UseTextAlignment = False
        Me.lblJIB11.Text = "8"
        Me.lblJIB11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB10
        '
        Me.lblJIB10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB10.BorderWidth = 1.0!
        Me.lblJIB10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB10.LocationFloat = New DevExpress.Utils.PointFloat(626.8195!, 33.0!)
        Me.lblJIB10.Name = "lblJIB10"
        Me.lblJIB10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB10.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB10.StylePriority.UseBorders = False
        Me.lblJIB10.StylePriority.UseBorderWidth = False
        Me.lblJIB10.StylePriority.UseFont = False
        Me.lblJIB10.StylePriority.UseTextAlignment = False
        Me.lblJIB10.Text = "8"
        Me.lblJIB10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB9
        '
        Me.lblJIB9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB9.BorderWidth = 1.0!
        Me.lblJIB9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB9.LocationFloat = New DevExpress.Utils.PointFloat(604.8194!, 33.0!)
        Me.lblJIB9.Name = "lblJIB9"
        Me.lblJIB9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB9.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB9.StylePriority.UseBorders = False
        Me.lblJIB9.StylePriority.UseBorderWidth = False
        Me.lblJIB9.StylePriority.UseFont = False
        Me.lblJIB9.StylePriority.UseTextAlignment = False
        Me.lblJIB9.Text = "8"
        Me.lblJIB9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB8
        '
        Me.lblJIB8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB8.BorderWidth = 1.0!
        Me.lblJIB8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB8.LocationFloat = New DevExpress.Utils.PointFloat(582.8193!, 33.0!)
        Me.lblJIB8.Name = "lblJIB8"
        Me.lblJIB8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB8.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB8.StylePriority.UseBorders = False
        Me.lblJIB8.StylePriority.UseBorderWidth = False
        Me.lblJIB8.StylePriority.UseFont = False
        Me.lblJIB8.StylePriority.UseTextAlignment = False
        Me.lblJIB8.Text = "8"
        Me.lblJIB8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB7
        '
        Me.lblJIB7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB7.BorderWidth = 1.0!
        Me.lblJIB7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB7.LocationFloat = New DevExpress.Utils.PointFloat(560.8194!, 33.0!)
        Me.lblJIB7.Name = "lblJIB7"
        Me.lblJIB7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB7.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB7.StylePriority.UseBorders = False
        Me.lblJIB7.StylePriority.UseBorderWidth = False
        Me.lblJIB7.StylePriority.UseFont = False
        Me.lblJIB7.StylePriority.UseTextAlignment = False
        Me.lblJIB7.Text = "8"
        Me.lblJIB7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB6
        '
        Me.lblJIB6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB6.BorderWidth = 1.0!
        Me.lblJIB6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB6.LocationFloat = New DevExpress.Utils.PointFloat(538.8194!, 33.0!)
        Me.lblJIB6.Name = "lblJIB6"
        Me.lblJIB6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB6.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB6.StylePriority.UseBorders = False
        Me.lblJIB6.StylePriority.UseBorderWidth = False
        Me.lblJIB6.StylePriority.UseFont = False
        Me.lblJIB6.StylePriority.UseTextAlignment = False
        Me.lblJIB6.Text = "8"
        Me.lblJIB6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB5
        '
        Me.lblJIB5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB5.BorderWidth = 1.0!
        Me.lblJIB5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB5.LocationFloat = New DevExpress.Utils.PointFloat(516.8194!, 33.0!)
        Me.lblJIB5.Name = "lblJIB5"
        Me.lblJIB5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB5.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB5.StylePriority.UseBorders = False
        Me.lblJIB5.StylePriority.UseBorderWidth = False
        Me.lblJIB5.StylePriority.UseFont = False
        Me.lblJIB5.StylePriority.UseTextAlignment = False
        Me.lblJIB5.Text = "8"
        Me.lblJIB5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB4
        '
        Me.lblJIB4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB4.BorderWidth = 1.0!
        Me.lblJIB4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB4.LocationFloat = New DevExpress.Utils.PointFloat(494.8194!, 33.0!)
        Me.lblJIB4.Name = "lblJIB4"
        Me.lblJIB4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB4.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB4.StylePriority.UseBorders = False
        Me.lblJIB4.StylePriority.UseBorderWidth = False
        Me.lblJIB4.StylePriority.UseFont = False
        Me.lblJIB4.StylePriority.UseTextAlignment = False
        Me.lblJIB4.Text = "8"
        Me.lblJIB4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB3
        '
        Me.lblJIB3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB3.BorderWidth = 1.0!
        Me.lblJIB3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB3.LocationFloat = New DevExpress.Utils.PointFloat(472.8194!, 33.0!)
        Me.lblJIB3.Name = "lblJIB3"
        Me.lblJIB3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB3.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB3.StylePriority.UseBorders = False
        Me.lblJIB3.StylePriority.UseBorderWidth = False
        Me.lblJIB3.StylePriority.UseFont = False
        Me.lblJIB3.StylePriority.UseTextAlignment = False
        Me.lblJIB3.Text = "8"
        Me.lblJIB3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblJIB2
        '
        Me.lblJIB2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB2.BorderWidth = 1.0!
        Me.lblJIB2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB2.LocationFloat = New DevExpress.Utils.PointFloat(450.8194!, 33.0!)
        Me.lblJIB2.Name = "lblJIB2"
        Me.lblJIB2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB2.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB2.StylePriority.UseBorders = False
        Me.lblJIB2.StylePriority.UseBorderWidth = False
        Me.lblJIB2.StylePriority.UseFont = False
        Me.lblJIB2.StylePriority.UseTextAlignment = False
        Me.lblJIB2.Text = "8"
        Me.lblJIB2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel22
        '
        Me.XrLabel22.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(588.8841!, 155.3194!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(156.0208!, 32.99995!)
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "1"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel12.BorderWidth = 1.0!
        Me.XrLabel12.CanGrow = False
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(356.723!, 227.4096!)
        Me.XrLabel12.Multiline = True
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 4, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(388.1819!, 70.77864!)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseBorderWidth = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UsePadding = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "10) Dohodak se utvrđuje na osnovu (Označiti odgovarajuće polje)"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel10.BorderWidth = 1.0!
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(2.094968!, 227.4096!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 4, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(354.628!, 123.7738!)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseBorderWidth = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UsePadding = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "9) Vrsta samostalne djelatnosti (Označiti odgovarajuće polje)"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel24
        '
        Me.XrLabel24.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel24.BorderWidth = 1.0!
        Me.XrLabel24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(538.8195!, 85.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseBorderWidth = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "0"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel23
        '
        Me.XrLabel23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel23.BorderWidth = 1.0!
        Me.XrLabel23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(574.8195!, 85.0!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(18.0!, 18.0!)
        Me.XrLabel23.StylePriority.UseBorders = False
        Me.XrLabel23.StylePriority.UseBorderWidth = False
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "/"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblVrstaDjelatnosti
        '
        Me.lblVrstaDjelatnosti.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblVrstaDjelatnosti.BorderWidth = 1.0!
        Me.lblVrstaDjelatnosti.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblVrstaDjelatnosti.LocationFloat = New DevExpress.Utils.PointFloat(2.094968!, 205.6944!)
        Me.lblVrstaDjelatnosti.Name = "lblVrstaDjelatnosti"
        Me.lblVrstaDjelatnosti.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVrstaDjelatnosti.SizeF = New System.Drawing.SizeF(742.905!, 21.71524!)
        Me.lblVrstaDjelatnosti.StylePriority.UseBorders = False
        Me.lblVrstaDjelatnosti.StylePriority.UseBorderWidth = False
        Me.lblVrstaDjelatnosti.StylePriority.UseFont = False
        Me.lblVrstaDjelatnosti.StylePriority.UseTextAlignment = False
        Me.lblVrstaDjelatnosti.Text = "52698"
        Me.lblVrstaDjelatnosti.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Left), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel19.BorderWidth = 1.0!
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(2.094968!, 188.3194!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(742.905!, 17.37495!)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseBorderWidth = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UsePadding = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "8) Vrsta djelatnosti (Šifra, naziv)"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblOpcina
        '
        Me.lblOpcina.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblOpcina.BorderWidth = 1.0!
        Me.lblOpcina.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblOpcina.LocationFloat = New DevExpress.Utils.PointFloat(324.3056!, 155.3194!)
        Me.lblOpcina.Name = "lblOpcina"
        Me.lblOpcina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOpcina.SizeF = New System.Drawing.SizeF(178.9929!, 32.99997!)
        Me.lblOpcina.StylePriority.UseBorders = False
        Me.lblOpcina.StylePriority.UseBorderWidth = False
        Me.lblOpcina.StylePriority.UseFont = False
        Me.lblOpcina.StylePriority.UseTextAlignment = False
        Me.lblOpcina.Text = "Centar - Sarajevo"
        Me.lblOpcina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel16
        '
        Me.XrLabel16.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel16.BorderWidth = 1.0!
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(237.3264!, 155.3194!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(86.97916!, 32.99995!)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseBorderWidth = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UsePadding = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "6) Općina"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblAdresa
        '
        Me.lblAdresa.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblAdresa.BorderWidth = 1.0!
        Me.lblAdresa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblAdresa.LocationFloat = New DevExpress.Utils.PointFloat(56.5972!, 155.3194!)
        Me.lblAdresa.Name = "lblAdresa"
        Me.lblAdresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAdresa.SizeF = New System.Drawing.SizeF(180.7292!, 32.99996!)
        Me.lblAdresa.StylePriority.UseBorders = False
        Me.lblAdresa.StylePriority.UseBorderWidth = False
        Me.lblAdresa.StylePriority.UseFont = False
        Me.lblAdresa.StylePriority.UseTextAlignment = False
        Me.lblAdresa.Text = "Glavna ulica 1"
        Me.lblAdresa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel14.BorderWidth = 1.0!
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(2.094968!, 155.3194!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(54.50222!, 32.99995!)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseBorderWidth = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UsePadding = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "5) Adresa"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblJIB1
        '
        Me.lblJIB1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJIB1.BorderWidth = 1.0!
        Me.lblJIB1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB1.LocationFloat = New DevExpress.Utils.PointFloat(428.8194!, 33.0!)
        Me.lblJIB1.Name = "lblJIB1"
        Me.lblJIB1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJIB1.SizeF = New System.Drawing.SizeF(22.0!, 24.0!)
        Me.lblJIB1.StylePriority.UseBorders = False
        Me.lblJIB1.StylePriority.UseBorderWidth = False
        Me.lblJIB1.StylePriority.UseFont = False
        Me.lblJIB1.StylePriority.UseTextAlignment = False
        Me.lblJIB1.Text = "8"
        Me.lblJIB1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.BorderWidth = 1.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(2.094976!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(742.905!, 22.0!)
        Me.XrLabel6.StylePriority.UseBorderWidth = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Dio 1 - Podatci o registrovanoj djelatnosti"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel7.BorderWidth = 1.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(2.094976!, 27.86118!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(54.50224!, 32.99995!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseBorderWidth = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UsePadding = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "1) Naziv"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFirma
        '
        Me.lblFirma.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblFirma.BorderWidth = 1.0!
        Me.lblFirma.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFirma.LocationFloat = New DevExpress.Utils.PointFloat(56.5972!, 27.86109!)
        Me.lblFirma.Name = "lblFirma"
        Me.lblFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirma.SizeF = New System.Drawing.SizeF(303.125!, 32.99997!)
        Me.lblFirma.StylePriority.UseBorders = False
        Me.lblFirma.StylePriority.UseBorderWidth = False
        Me.lblFirma.StylePriority.UseFont = False
        Me.lblFirma.StylePriority.UseTextAlignment = False
        Me.lblFirma.Text = "Primjer d.o.o."
        Me.lblFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel9.BorderWidth = 1.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(359.7222!, 27.86109!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(56.59723!, 32.99995!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseBorderWidth = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UsePadding = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "2) JIB/JMB"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel39
        '
        Me.XrLabel39.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel39.BorderWidth = 1.0!
        Me.XrLabel39.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(416.3194!, 27.86109!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(328.5856!, 33.00005!)
        Me.XrLabel39.StylePriority.UseBorders = False
        Me.XrLabel39.StylePriority.UseBorderWidth = False
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.StylePriority.UseTextAlignment = False
        Me.XrLabel39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel42
        '
        Me.XrLabel42.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel42.BorderWidth = 1.0!
        Me.XrLabel42.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(2.094968!, 60.86114!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 4, 0, 100.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(501.905!, 94.4583!)
        Me.XrLabel42.StylePriority.UseBorders = False
        Me.XrLabel42.StylePriority.UseBorderWidth = False
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.StylePriority.UsePadding = False
        Me.XrLabel42.StylePriority.UseTextAlignment = False
        Me.XrLabel42.Text = "3) Operacija"
        Me.XrLabel42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel18.BorderWidth = 1.0!
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(504.0!, 60.86111!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 4, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(240.9999!, 94.45833!)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseBorderWidth = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UsePadding = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "4) Period (od/do) - (Dan/Mjesec/Godina)"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 50.0!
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
        'PlateDataSet1
        '
        Me.PlateDataSet1.DataSetName = "PlateDataSet"
        Me.PlateDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5, Me.XrLabel4, Me.lblTitle, Me.lblObrazac, Me.XrLabel1})
        Me.PageHeader.HeightF = 100.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel5.BorderWidth = 1.0!
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(594.4583!, 0.0!)
        Me.XrLabel5.Multiline = True
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(150.4466!, 100.0!)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseBorderWidth = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel4.BorderWidth = 1.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(148.9583!, 89.91667!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(445.4999!, 10.08333!)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseBorderWidth = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(148.9583!, 23.08334!)
        Me.lblTitle.Multiline = True
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(445.5!, 66.91666!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Specifikacija uz uplatu" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "doprinosa po" & _
            "duzetnika sa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "prebivalištem u Federaciji BiH"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblObrazac
        '
        Me.lblObrazac.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblObrazac.BorderWidth = 1.0!
        Me.lblObrazac.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblObrazac.LocationFloat = New DevExpress.Utils.PointFloat(148.9583!, 0.0!)
        Me.lblObrazac.Name = "lblObrazac"
        Me.lblObrazac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblObrazac.SizeF = New System.Drawing.SizeF(445.4999!, 23.0!)
        Me.lblObrazac.StylePriority.UseBorders = False
        Me.lblObrazac.StylePriority.UseBorderWidth = False
        Me.lblObrazac.StylePriority.UseFont = False
        Me.lblObrazac.StylePriority.UseTextAlignment = False
        Me.lblObrazac.Text = "Obrazac 2002"
        Me.lblObrazac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Left), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.BorderWidth = 1.0!
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(148.9583!, 100.0!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseBorderWidth = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Bosna i Hercegovina" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FEDERACIJA BOSNE I HERCEGOVINE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Federalno" & _
            " ministarstvo financija/finansija" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "POREZNA UPRAVA"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PLSpecifikacijaVlasnikReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader})
        Me.DataMember = "SpecifikacijaFBiH"
        Me.DataSource = Me.PlateDataSet1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 50, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.2"
        CType(Me.PlateDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
