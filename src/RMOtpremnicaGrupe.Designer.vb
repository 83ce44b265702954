<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RMOtpremnicaGrupe
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.fldBR2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldBR1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldST5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldST4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldST3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldST2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldST1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.GHFaktura = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblVozac = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMjestoIzdavanja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFB = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFA = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBR2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBR1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblST5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblST4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblST3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblST2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblST1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRBR = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDOK = New DevExpress.XtraReports.UI.XRLabel()
        Me.PNLB = New DevExpress.XtraReports.UI.XRPanel()
        Me.fldFB1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldFB2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldFB3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldFB4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldFB5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PNLA = New DevExpress.XtraReports.UI.XRPanel()
        Me.fldFA1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSumaZapremine = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldSumaMase = New DevExpress.XtraReports.UI.XRLabel()
        Me.sumBR2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.sumBR1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotpis4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotpis3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotpis2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotpis1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldDodatniOpis = New DevExpress.XtraReports.UI.XRLabel()
        Me.GHPredefinisano = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblFirmaJIB = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaWWW = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaSud = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaPIB = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaAdresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaZipGrad = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaTel = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFirmaEMail = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRacun1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GHLogo = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.PBTop = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.GFPotpisi = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldBR2, Me.fldBR1, Me.fldST5, Me.fldST4, Me.fldST3, Me.fldST2, Me.fldST1, Me.XrLabel12})
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'fldBR2
        '
        Me.fldBR2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.BR2", "{0:n2}")})
        Me.fldBR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldBR2.LocationFloat = New DevExpress.Utils.PointFloat(672.9166!, 0.0!)
        Me.fldBR2.Name = "fldBR2"
        Me.fldBR2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldBR2.SizeF = New System.Drawing.SizeF(74.08337!, 16.0!)
        Me.fldBR2.StylePriority.UseFont = False
        Me.fldBR2.StylePriority.UseTextAlignment = False
        Me.fldBR2.Text = "fldBR2"
        Me.fldBR2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldBR1
        '
        Me.fldBR1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.BR1", "{0:n2}")})
        Me.fldBR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldBR1.LocationFloat = New DevExpress.Utils.PointFloat(595.8333!, 0.0!)
        Me.fldBR1.Name = "fldBR1"
        Me.fldBR1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldBR1.SizeF = New System.Drawing.SizeF(77.08337!, 16.0!)
        Me.fldBR1.StylePriority.UseFont = False
        Me.fldBR1.StylePriority.UseTextAlignment = False
        Me.fldBR1.Text = "fldBR1"
        Me.fldBR1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldST5
        '
        Me.fldST5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.ST5")})
        Me.fldST5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldST5.LocationFloat = New DevExpress.Utils.PointFloat(514.5833!, 0.0!)
        Me.fldST5.Name = "fldST5"
        Me.fldST5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldST5.SizeF = New System.Drawing.SizeF(81.25!, 16.0!)
        Me.fldST5.StylePriority.UseFont = False
        Me.fldST5.Text = "fldST5"
        '
        'fldST4
        '
        Me.fldST4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.ST4")})
        Me.fldST4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldST4.LocationFloat = New DevExpress.Utils.PointFloat(429.1666!, 0.0!)
        Me.fldST4.Name = "fldST4"
        Me.fldST4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldST4.SizeF = New System.Drawing.SizeF(85.41666!, 16.0!)
        Me.fldST4.StylePriority.UseFont = False
        Me.fldST4.Text = "fldST4"
        '
        'fldST3
        '
        Me.fldST3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.ST3")})
        Me.fldST3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldST3.LocationFloat = New DevExpress.Utils.PointFloat(239.5833!, 0.0!)
        Me.fldST3.Name = "fldST3"
        Me.fldST3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldST3.SizeF = New System.Drawing.SizeF(189.5834!, 16.0!)
        Me.fldST3.StylePriority.UseFont = False
        Me.fldST3.Text = "fldST3"
        '
        'fldST2
        '
        Me.fldST2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.ST2")})
        Me.fldST2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldST2.LocationFloat = New DevExpress.Utils.PointFloat(139.5833!, 0.0!)
        Me.fldST2.Name = "fldST2"
        Me.fldST2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldST2.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.fldST2.StylePriority.UseFont = False
        Me.fldST2.Text = "fldST2"
        '
        'fldST1
        '
        Me.fldST1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.ST1")})
        Me.fldST1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldST1.LocationFloat = New DevExpress.Utils.PointFloat(39.58333!, 0.0!)
        Me.fldST1.Name = "fldST1"
        Me.fldST1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldST1.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.fldST1.StylePriority.UseFont = False
        Me.fldST1.Text = "fldST1"
        '
        'XrLabel12
        '
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.RBR")})
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(39.58333!, 16.0!)
        Me.XrLabel12.StylePriority.UseFont = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RunningSum
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel12.Summary = XrSummary1
        Me.XrLabel12.Text = "XrLabel12"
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
        'GHFaktura
        '
        Me.GHFaktura.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblVozac, Me.XrLabel4, Me.lblMjestoIzdavanja, Me.lblFB, Me.lblFA, Me.lblBR2, Me.lblBR1, Me.lblST5, Me.lblST4, Me.lblST3, Me.lblST2, Me.lblST1, Me.lblRBR, Me.XrLabel11, Me.lblDOK, Me.PNLB, Me.PNLA, Me.XrLabel2})
        Me.GHFaktura.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("FAZID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GHFaktura.HeightF = 295.0!
        Me.GHFaktura.Level = 1
        Me.GHFaktura.Name = "GHFaktura"
        '
        'lblVozac
        '
        Me.lblVozac.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblVozac.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 235.2916!)
        Me.lblVozac.Name = "lblVozac"
        Me.lblVozac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVozac.SizeF = New System.Drawing.SizeF(383.3331!, 16.0!)
        Me.lblVozac.StylePriority.UseFont = False
        Me.lblVozac.Text = "lblVozac"
        Me.lblVozac.Visible = False
        '
        'XrLabel4
        '
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.OZNAKA")})
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(642.3124!, 235.2916!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(104.6876!, 16.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblMjestoIzdavanja
        '
        Me.lblMjestoIzdavanja.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblMjestoIzdavanja.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 219.2916!)
        Me.lblMjestoIzdavanja.Name = "lblMjestoIzdavanja"
        Me.lblMjestoIzdavanja.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMjestoIzdavanja.SizeF = New System.Drawing.SizeF(383.3331!, 16.0!)
        Me.lblMjestoIzdavanja.StylePriority.UseFont = False
        Me.lblMjestoIzdavanja.Text = "lblMjestoIzdavanja"
        '
        'lblFB
        '
        Me.lblFB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFB.LocationFloat = New DevExpress.Utils.PointFloat(418.25!, 0.0!)
        Me.lblFB.Name = "lblFB"
        Me.lblFB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFB.SizeF = New System.Drawing.SizeF(318.75!, 20.41667!)
        Me.lblFB.StylePriority.UseFont = False
        Me.lblFB.Text = "lblFB"
        '
        'lblFA
        '
        Me.lblFA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFA.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 0.0!)
        Me.lblFA.Name = "lblFA"
        Me.lblFA.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFA.SizeF = New System.Drawing.SizeF(285.4167!, 20.41667!)
        Me.lblFA.StylePriority.UseFont = False
        Me.lblFA.Text = "lblFA"
        '
        'lblBR2
        '
        Me.lblBR2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblBR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBR2.LocationFloat = New DevExpress.Utils.PointFloat(672.9167!, 253.1249!)
        Me.lblBR2.Name = "lblBR2"
        Me.lblBR2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBR2.SizeF = New System.Drawing.SizeF(74.08331!, 41.74998!)
        Me.lblBR2.StylePriority.UseBorders = False
        Me.lblBR2.StylePriority.UseFont = False
        Me.lblBR2.StylePriority.UseTextAlignment = False
        Me.lblBR2.Text = "lblBR2"
        Me.lblBR2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblBR1
        '
        Me.lblBR1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblBR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBR1.LocationFloat = New DevExpress.Utils.PointFloat(595.8331!, 253.1249!)
        Me.lblBR1.Name = "lblBR1"
        Me.lblBR1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBR1.SizeF = New System.Drawing.SizeF(77.08356!, 41.74998!)
        Me.lblBR1.StylePriority.UseBorders = False
        Me.lblBR1.StylePriority.UseFont = False
        Me.lblBR1.StylePriority.UseTextAlignment = False
        Me.lblBR1.Text = "lblBR1"
        Me.lblBR1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblST5
        '
        Me.lblST5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblST5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblST5.LocationFloat = New DevExpress.Utils.PointFloat(514.5832!, 253.1249!)
        Me.lblST5.Name = "lblST5"
        Me.lblST5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblST5.SizeF = New System.Drawing.SizeF(81.25006!, 41.74998!)
        Me.lblST5.StylePriority.UseBorders = False
        Me.lblST5.StylePriority.UseFont = False
        Me.lblST5.StylePriority.UseTextAlignment = False
        Me.lblST5.Text = "lblST5"
        Me.lblST5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblST4
        '
        Me.lblST4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblST4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblST4.LocationFloat = New DevExpress.Utils.PointFloat(429.1666!, 253.1249!)
        Me.lblST4.Name = "lblST4"
        Me.lblST4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblST4.SizeF = New System.Drawing.SizeF(85.41666!, 41.74998!)
        Me.lblST4.StylePriority.UseBorders = False
        Me.lblST4.StylePriority.UseFont = False
        Me.lblST4.StylePriority.UseTextAlignment = False
        Me.lblST4.Text = "lblST4"
        Me.lblST4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblST3
        '
        Me.lblST3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblST3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblST3.LocationFloat = New DevExpress.Utils.PointFloat(239.5833!, 253.125!)
        Me.lblST3.Name = "lblST3"
        Me.lblST3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblST3.SizeF = New System.Drawing.SizeF(189.5834!, 41.74994!)
        Me.lblST3.StylePriority.UseBorders = False
        Me.lblST3.StylePriority.UseFont = False
        Me.lblST3.StylePriority.UseTextAlignment = False
        Me.lblST3.Text = "lblST3"
        Me.lblST3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblST2
        '
        Me.lblST2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblST2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblST2.LocationFloat = New DevExpress.Utils.PointFloat(139.5833!, 253.1249!)
        Me.lblST2.Name = "lblST2"
        Me.lblST2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblST2.SizeF = New System.Drawing.SizeF(100.0!, 41.74998!)
        Me.lblST2.StylePriority.UseBorders = False
        Me.lblST2.StylePriority.UseFont = False
        Me.lblST2.StylePriority.UseTextAlignment = False
        Me.lblST2.Text = "lblST2"
        Me.lblST2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblST1
        '
        Me.lblST1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblST1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblST1.LocationFloat = New DevExpress.Utils.PointFloat(39.58333!, 253.1249!)
        Me.lblST1.Name = "lblST1"
        Me.lblST1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblST1.SizeF = New System.Drawing.SizeF(100.0!, 41.74998!)
        Me.lblST1.StylePriority.UseBorders = False
        Me.lblST1.StylePriority.UseFont = False
        Me.lblST1.StylePriority.UseTextAlignment = False
        Me.lblST1.Text = "lblST1"
        Me.lblST1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblRBR
        '
        Me.lblRBR.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblRBR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRBR.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 253.125!)
        Me.lblRBR.Name = "lblRBR"
        Me.lblRBR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRBR.SizeF = New System.Drawing.SizeF(39.58333!, 41.74994!)
        Me.lblRBR.StylePriority.UseBorders = False
        Me.lblRBR.StylePriority.UseFont = False
        Me.lblRBR.StylePriority.UseTextAlignment = False
        Me.lblRBR.Text = "lblRBR"
        Me.lblRBR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel11
        '
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.DOK")})
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(9.99999!, 190.2916!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(729.0833!, 29.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "XrLabel11"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblDOK
        '
        Me.lblDOK.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblDOK.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 161.2916!)
        Me.lblDOK.Name = "lblDOK"
        Me.lblDOK.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDOK.SizeF = New System.Drawing.SizeF(729.0833!, 29.0!)
        Me.lblDOK.StylePriority.UseFont = False
        Me.lblDOK.StylePriority.UseTextAlignment = False
        Me.lblDOK.Text = "lblDOK"
        Me.lblDOK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PNLB
        '
        Me.PNLB.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.PNLB.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldFB1, Me.fldFB2, Me.fldFB3, Me.fldFB4, Me.fldFB5})
        Me.PNLB.LocationFloat = New DevExpress.Utils.PointFloat(418.25!, 20.41667!)
        Me.PNLB.Name = "PNLB"
        Me.PNLB.SizeF = New System.Drawing.SizeF(320.8333!, 129.4166!)
        Me.PNLB.StylePriority.UseBorders = False
        '
        'fldFB1
        '
        Me.fldFB1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldFB1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.fldFB1.LocationFloat = New DevExpress.Utils.PointFloat(9.999969!, 10.00001!)
        Me.fldFB1.Name = "fldFB1"
        Me.fldFB1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldFB1.SizeF = New System.Drawing.SizeF(300.8334!, 18.0!)
        Me.fldFB1.StylePriority.UseBorders = False
        Me.fldFB1.StylePriority.UseFont = False
        Me.fldFB1.Text = "fldFB1"
        '
        'fldFB2
        '
        Me.fldFB2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldFB2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldFB2.LocationFloat = New DevExpress.Utils.PointFloat(9.999969!, 27.99997!)
        Me.fldFB2.Name = "fldFB2"
        Me.fldFB2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldFB2.SizeF = New System.Drawing.SizeF(300.8334!, 18.00001!)
        Me.fldFB2.StylePriority.UseBorders = False
        Me.fldFB2.StylePriority.UseFont = False
        Me.fldFB2.Text = "fldFB2"
        '
        'fldFB3
        '
        Me.fldFB3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldFB3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldFB3.LocationFloat = New DevExpress.Utils.PointFloat(9.999969!, 46.00001!)
        Me.fldFB3.Name = "fldFB3"
        Me.fldFB3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldFB3.SizeF = New System.Drawing.SizeF(300.8334!, 17.99999!)
        Me.fldFB3.StylePriority.UseBorders = False
        Me.fldFB3.StylePriority.UseFont = False
        Me.fldFB3.Text = "fldFB3"
        '
        'fldFB4
        '
        Me.fldFB4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldFB4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldFB4.LocationFloat = New DevExpress.Utils.PointFloat(9.999969!, 64.00004!)
        Me.fldFB4.Name = "fldFB4"
        Me.fldFB4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldFB4.SizeF = New System.Drawing.SizeF(300.8333!, 18.0!)
        Me.fldFB4.StylePriority.UseBorders = False
        Me.fldFB4.StylePriority.UseFont = False
        Me.fldFB4.Text = "fldFB4"
        '
        'fldFB5
        '
        Me.fldFB5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldFB5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fldFB5.LocationFloat = New DevExpress.Utils.PointFloat(9.999969!, 82.0!)
        Me.fldFB5.Name = "fldFB5"
        Me.fldFB5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldFB5.SizeF = New System.Drawing.SizeF(300.8334!, 18.0!)
        Me.fldFB5.StylePriority.UseBorders = False
        Me.fldFB5.StylePriority.UseFont = False
        Me.fldFB5.Text = "fldFB5"
        '
        'PNLA
        '
        Me.PNLA.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.PNLA.CanGrow = False
        Me.PNLA.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldFA1})
        Me.PNLA.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 20.41667!)
        Me.PNLA.Name = "PNLA"
        Me.PNLA.SizeF = New System.Drawing.SizeF(331.25!, 129.4166!)
        Me.PNLA.StylePriority.UseBorders = False
        '
        'fldFA1
        '
        Me.fldFA1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldFA1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.FA1")})
        Me.fldFA1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.fldFA1.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 10.00001!)
        Me.fldFA1.Multiline = True
        Me.fldFA1.Name = "fldFA1"
        Me.fldFA1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldFA1.SizeF = New System.Drawing.SizeF(311.25!, 18.0!)
        Me.fldFA1.StylePriority.UseBorders = False
        Me.fldFA1.StylePriority.UseFont = False
        Me.fldFA1.Text = "fldFA1"
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.ISPORUKA")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(383.3331!, 219.2916!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(363.4947!, 16.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.fldSumaZapremine, Me.fldSumaMase, Me.sumBR2, Me.sumBR1})
        Me.GroupFooter1.HeightF = 65.74998!
        Me.GroupFooter1.Level = 1
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrLabel3
        '
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.NAPOMENA")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 48.74999!)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(625.0!, 17.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'fldSumaZapremine
        '
        Me.fldSumaZapremine.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldSumaZapremine.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 32.75!)
        Me.fldSumaZapremine.Name = "fldSumaZapremine"
        Me.fldSumaZapremine.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumaZapremine.SizeF = New System.Drawing.SizeF(383.8542!, 16.0!)
        Me.fldSumaZapremine.StylePriority.UseFont = False
        Me.fldSumaZapremine.Text = "fldSumaZapremine"
        '
        'fldSumaMase
        '
        Me.fldSumaMase.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.fldSumaMase.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 16.75002!)
        Me.fldSumaMase.Name = "fldSumaMase"
        Me.fldSumaMase.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldSumaMase.SizeF = New System.Drawing.SizeF(383.8542!, 16.0!)
        Me.fldSumaMase.StylePriority.UseFont = False
        Me.fldSumaMase.Text = "fldSumaMase"
        '
        'sumBR2
        '
        Me.sumBR2.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.sumBR2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.BR2")})
        Me.sumBR2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.sumBR2.LocationFloat = New DevExpress.Utils.PointFloat(672.9167!, 0.0!)
        Me.sumBR2.Name = "sumBR2"
        Me.sumBR2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumBR2.SizeF = New System.Drawing.SizeF(74.08331!, 16.75!)
        Me.sumBR2.StylePriority.UseBorders = False
        Me.sumBR2.StylePriority.UseFont = False
        Me.sumBR2.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:n2}"
        XrSummary7.IgnoreNullValues = True
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumBR2.Summary = XrSummary7
        Me.sumBR2.Text = "sumBR2"
        Me.sumBR2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'sumBR1
        '
        Me.sumBR1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.sumBR1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.BR1")})
        Me.sumBR1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.sumBR1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.sumBR1.Name = "sumBR1"
        Me.sumBR1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.sumBR1.SizeF = New System.Drawing.SizeF(672.9166!, 16.75!)
        Me.sumBR1.StylePriority.UseBorders = False
        Me.sumBR1.StylePriority.UseFont = False
        Me.sumBR1.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sumBR1.Summary = XrSummary6
        Me.sumBR1.Text = "XrLabel18"
        Me.sumBR1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPotpis4
        '
        Me.lblPotpis4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPotpis4.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblPotpis4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblPotpis4.LocationFloat = New DevExpress.Utils.PointFloat(586.9999!, 46.50002!)
        Me.lblPotpis4.Name = "lblPotpis4"
        Me.lblPotpis4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPotpis4.SizeF = New System.Drawing.SizeF(160.0!, 17.5!)
        Me.lblPotpis4.StylePriority.UseBorderDashStyle = False
        Me.lblPotpis4.StylePriority.UseBorders = False
        Me.lblPotpis4.StylePriority.UseFont = False
        Me.lblPotpis4.StylePriority.UseTextAlignment = False
        Me.lblPotpis4.Text = "lblPotpis4"
        Me.lblPotpis4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPotpis3
        '
        Me.lblPotpis3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPotpis3.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblPotpis3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblPotpis3.LocationFloat = New DevExpress.Utils.PointFloat(393.75!, 46.50002!)
        Me.lblPotpis3.Name = "lblPotpis3"
        Me.lblPotpis3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPotpis3.SizeF = New System.Drawing.SizeF(160.0!, 17.5!)
        Me.lblPotpis3.StylePriority.UseBorderDashStyle = False
        Me.lblPotpis3.StylePriority.UseBorders = False
        Me.lblPotpis3.StylePriority.UseFont = False
        Me.lblPotpis3.StylePriority.UseTextAlignment = False
        Me.lblPotpis3.Text = "lblPotpis3"
        Me.lblPotpis3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPotpis2
        '
        Me.lblPotpis2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPotpis2.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblPotpis2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblPotpis2.LocationFloat = New DevExpress.Utils.PointFloat(198.9583!, 46.50002!)
        Me.lblPotpis2.Name = "lblPotpis2"
        Me.lblPotpis2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPotpis2.SizeF = New System.Drawing.SizeF(160.0!, 17.5!)
        Me.lblPotpis2.StylePriority.UseBorderDashStyle = False
        Me.lblPotpis2.StylePriority.UseBorders = False
        Me.lblPotpis2.StylePriority.UseFont = False
        Me.lblPotpis2.StylePriority.UseTextAlignment = False
        Me.lblPotpis2.Text = "lblPotpis2"
        Me.lblPotpis2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPotpis1
        '
        Me.lblPotpis1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPotpis1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblPotpis1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblPotpis1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 46.50002!)
        Me.lblPotpis1.Name = "lblPotpis1"
        Me.lblPotpis1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPotpis1.SizeF = New System.Drawing.SizeF(160.0!, 17.5!)
        Me.lblPotpis1.StylePriority.UseBorderDashStyle = False
        Me.lblPotpis1.StylePriority.UseBorders = False
        Me.lblPotpis1.StylePriority.UseFont = False
        Me.lblPotpis1.StylePriority.UseTextAlignment = False
        Me.lblPotpis1.Text = "lblPotpis1"
        Me.lblPotpis1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.txtUser, Me.txtCopyRight})
        Me.PageFooter.HeightF = 21.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(313.5416!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.RunningBand = Me.GHFaktura
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(115.625!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(429.1666!, 0.0!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(317.8334!, 17.29157!)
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
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(313.5416!, 17.29163!)
        Me.txtCopyRight.StylePriority.UseBorders = False
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1})
        Me.DetailReport.Level = 0
        Me.DetailReport.Name = "DetailReport"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.fldDodatniOpis})
        Me.Detail1.HeightF = 15.0!
        Me.Detail1.Name = "Detail1"
        '
        'XrLabel1
        '
        Me.XrLabel1.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLabel1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(139.5833!, 15.0!)
        Me.XrLabel1.StylePriority.UseBorderDashStyle = False
        Me.XrLabel1.StylePriority.UseBorders = False
        '
        'fldDodatniOpis
        '
        Me.fldDodatniOpis.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldDodatniOpis.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.fldDodatniOpis.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.DODATNIOPIS")})
        Me.fldDodatniOpis.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.fldDodatniOpis.LocationFloat = New DevExpress.Utils.PointFloat(139.5833!, 0.0!)
        Me.fldDodatniOpis.Name = "fldDodatniOpis"
        Me.fldDodatniOpis.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldDodatniOpis.SizeF = New System.Drawing.SizeF(607.4167!, 15.0!)
        Me.fldDodatniOpis.StylePriority.UseBorderDashStyle = False
        Me.fldDodatniOpis.StylePriority.UseBorders = False
        Me.fldDodatniOpis.StylePriority.UseFont = False
        Me.fldDodatniOpis.Text = "fldDodatniOpis"
        '
        'GHPredefinisano
        '
        Me.GHPredefinisano.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFirmaJIB, Me.lblFirmaWWW, Me.lblFirmaSud, Me.lblFirmaPIB, Me.lblFirmaAdresa, Me.lblFirmaNaziv, Me.lblFirmaZipGrad, Me.lblFirmaTel, Me.lblFirmaEMail, Me.lblRacun1})
        Me.GHPredefinisano.HeightF = 109.0!
        Me.GHPredefinisano.Level = 2
        Me.GHPredefinisano.Name = "GHPredefinisano"
        '
        'lblFirmaJIB
        '
        Me.lblFirmaJIB.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaJIB.LocationFloat = New DevExpress.Utils.PointFloat(531.5627!, 47.0417!)
        Me.lblFirmaJIB.Name = "lblFirmaJIB"
        Me.lblFirmaJIB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaJIB.SizeF = New System.Drawing.SizeF(215.4372!, 16.75!)
        Me.lblFirmaJIB.StylePriority.UseFont = False
        Me.lblFirmaJIB.StylePriority.UseTextAlignment = False
        Me.lblFirmaJIB.Text = "lblFirmaJIB"
        Me.lblFirmaJIB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblFirmaWWW
        '
        Me.lblFirmaWWW.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaWWW.LocationFloat = New DevExpress.Utils.PointFloat(531.5627!, 30.29168!)
        Me.lblFirmaWWW.Name = "lblFirmaWWW"
        Me.lblFirmaWWW.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaWWW.SizeF = New System.Drawing.SizeF(215.4372!, 16.75!)
        Me.lblFirmaWWW.StylePriority.UseFont = False
        Me.lblFirmaWWW.StylePriority.UseTextAlignment = False
        Me.lblFirmaWWW.Text = "lblFirmaWWW"
        Me.lblFirmaWWW.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblFirmaSud
        '
        Me.lblFirmaSud.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaSud.LocationFloat = New DevExpress.Utils.PointFloat(531.3908!, 80.5417!)
        Me.lblFirmaSud.Name = "lblFirmaSud"
        Me.lblFirmaSud.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaSud.SizeF = New System.Drawing.SizeF(215.4372!, 16.74998!)
        Me.lblFirmaSud.StylePriority.UseFont = False
        Me.lblFirmaSud.StylePriority.UseTextAlignment = False
        Me.lblFirmaSud.Text = "lblFirmaSud"
        Me.lblFirmaSud.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblFirmaPIB
        '
        Me.lblFirmaPIB.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaPIB.LocationFloat = New DevExpress.Utils.PointFloat(531.5627!, 63.79167!)
        Me.lblFirmaPIB.Name = "lblFirmaPIB"
        Me.lblFirmaPIB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaPIB.SizeF = New System.Drawing.SizeF(215.2652!, 16.75!)
        Me.lblFirmaPIB.StylePriority.UseFont = False
        Me.lblFirmaPIB.StylePriority.UseTextAlignment = False
        Me.lblFirmaPIB.Text = "lblFirmaPIB"
        Me.lblFirmaPIB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblFirmaAdresa
        '
        Me.lblFirmaAdresa.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaAdresa.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 30.29167!)
        Me.lblFirmaAdresa.Name = "lblFirmaAdresa"
        Me.lblFirmaAdresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaAdresa.SizeF = New System.Drawing.SizeF(219.4525!, 16.75!)
        Me.lblFirmaAdresa.StylePriority.UseFont = False
        Me.lblFirmaAdresa.Text = "lblFirmaAdresa"
        '
        'lblFirmaNaziv
        '
        Me.lblFirmaNaziv.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblFirmaNaziv.LocationFloat = New DevExpress.Utils.PointFloat(6.811961E-05!, 0.0!)
        Me.lblFirmaNaziv.Name = "lblFirmaNaziv"
        Me.lblFirmaNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaNaziv.SizeF = New System.Drawing.SizeF(746.9999!, 30.29167!)
        Me.lblFirmaNaziv.StylePriority.UseFont = False
        Me.lblFirmaNaziv.StylePriority.UseTextAlignment = False
        Me.lblFirmaNaziv.Text = "lblFirmaNaziv"
        Me.lblFirmaNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblFirmaZipGrad
        '
        Me.lblFirmaZipGrad.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaZipGrad.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 47.04171!)
        Me.lblFirmaZipGrad.Name = "lblFirmaZipGrad"
        Me.lblFirmaZipGrad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaZipGrad.SizeF = New System.Drawing.SizeF(219.4525!, 16.75!)
        Me.lblFirmaZipGrad.StylePriority.UseFont = False
        Me.lblFirmaZipGrad.Text = "lblFirmaZipGrad"
        '
        'lblFirmaTel
        '
        Me.lblFirmaTel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaTel.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 63.79171!)
        Me.lblFirmaTel.Name = "lblFirmaTel"
        Me.lblFirmaTel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaTel.SizeF = New System.Drawing.SizeF(219.4525!, 16.74999!)
        Me.lblFirmaTel.StylePriority.UseFont = False
        Me.lblFirmaTel.Text = "lblFirmaTel"
        '
        'lblFirmaEMail
        '
        Me.lblFirmaEMail.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblFirmaEMail.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 80.5417!)
        Me.lblFirmaEMail.Name = "lblFirmaEMail"
        Me.lblFirmaEMail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirmaEMail.SizeF = New System.Drawing.SizeF(219.4525!, 16.75!)
        Me.lblFirmaEMail.StylePriority.UseFont = False
        Me.lblFirmaEMail.StylePriority.UseTextAlignment = False
        Me.lblFirmaEMail.Text = "lblFirmaEMail"
        Me.lblFirmaEMail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblRacun1
        '
        Me.lblRacun1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblRacun1.LocationFloat = New DevExpress.Utils.PointFloat(219.4525!, 30.29168!)
        Me.lblRacun1.Name = "lblRacun1"
        Me.lblRacun1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRacun1.SizeF = New System.Drawing.SizeF(312.1102!, 16.75!)
        Me.lblRacun1.StylePriority.UseFont = False
        Me.lblRacun1.StylePriority.UseTextAlignment = False
        Me.lblRacun1.Text = "lblRacun1"
        Me.lblRacun1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GHLogo
        '
        Me.GHLogo.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.PBTop})
        Me.GHLogo.HeightF = 121.0!
        Me.GHLogo.Level = 3
        Me.GHLogo.Name = "GHLogo"
        '
        'PBTop
        '
        Me.PBTop.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PBTop.BorderWidth = 0.0!
        Me.PBTop.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.PBTop.Name = "PBTop"
        Me.PBTop.SizeF = New System.Drawing.SizeF(746.9999!, 107.13!)
        Me.PBTop.Sizing = DevExpress.XtraPrinting.ImageSizeMode.Squeeze
        Me.PBTop.StylePriority.UseBorders = False
        Me.PBTop.StylePriority.UseBorderWidth = False
        '
        'GFPotpisi
        '
        Me.GFPotpisi.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPotpis1, Me.lblPotpis2, Me.lblPotpis3, Me.lblPotpis4})
        Me.GFPotpisi.HeightF = 64.00002!
        Me.GFPotpisi.Level = 2
        Me.GFPotpisi.Name = "GFPotpisi"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6, Me.XrLabel7, Me.XrLabel5})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("ARTIKAL_GRUPA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 33.33333!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrLabel5
        '
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.ARTIKAL_GRUPA")})
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 9.999974!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(429.1666!, 23.33336!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "XrLabel5"
        '
        'XrLabel6
        '
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.BR1")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(595.8331!, 9.999974!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(77.08331!, 23.33336!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel6.Summary = XrSummary2
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel7
        '
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Garancija.BR2")})
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(672.9167!, 9.999974!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(73.91107!, 23.33336!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel7.Summary = XrSummary3
        Me.XrLabel7.Text = "XrLabel7"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'RMOtpremnicaGrupe
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GHFaktura, Me.GroupFooter1, Me.PageFooter, Me.DetailReport, Me.GHPredefinisano, Me.GHLogo, Me.GFPotpisi, Me.GroupHeader1})
        Me.DataMember = "Garancija"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "13.1"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents GHFaktura As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents PNLB As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents fldFB1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldFB2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldFB3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldFB4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldFB5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PNLA As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents fldFA1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDOK As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldBR2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldBR1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldST5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldST4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldST3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldST2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldST1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sumBR2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sumBR1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPotpis1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPotpis4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPotpis3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPotpis2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBR2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBR1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblST5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblST4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblST3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblST2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblST1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRBR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFA As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents fldDodatniOpis As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSumaZapremine As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldSumaMase As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GHPredefinisano As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GHLogo As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents PBTop As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblFirmaAdresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaZipGrad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaTel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaEMail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRacun1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaJIB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaWWW As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaSud As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFirmaPIB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjestoIzdavanja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GFPotpisi As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVozac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
End Class
