<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KarticaReportGrupe
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.Izvjestaji1 = New LineWin.Izvjestaji
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.lblPomocna = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGH1_Saldo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGH1_Pot = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGH1_Dug = New DevExpress.XtraReports.UI.XRLabel
        Me.lblGH1_Grupa = New DevExpress.XtraReports.UI.XRLabel
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.txtSubTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel
        Me.lblRBR = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNalog = New DevExpress.XtraReports.UI.XRLabel
        Me.lblVN = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNalog2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDatNalog = New DevExpress.XtraReports.UI.XRLabel
        Me.lblObrJed = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDokument = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDok = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDatDok = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDPO = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDuguje = New DevExpress.XtraReports.UI.XRLabel
        Me.lblPotrazuje = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSaldo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblOpis = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.txtValuta = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblUkupno = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrLine11 = New DevExpress.XtraReports.UI.XRLine
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        CType(Me.Izvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel12, Me.XrLabel11, Me.XrLabel10, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.Detail.HeightF = 14.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel12
        '
        Me.XrLabel12.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.OPIS")})
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(602.0831!, 0.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(144.9168!, 14.0!)
        Me.XrLabel12.StylePriority.UseBorderDashStyle = False
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UsePadding = False
        Me.XrLabel12.Text = "XrLabel12"
        '
        'XrLabel11
        '
        Me.XrLabel11.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.SAL2", "{0:n2}")})
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(521.3542!, 0.0!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(80.72888!, 14.0!)
        Me.XrLabel11.StylePriority.UseBorderDashStyle = False
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RunningSum
        Me.XrLabel11.Summary = XrSummary1
        Me.XrLabel11.Text = "XrLabel11"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel10
        '
        Me.XrLabel10.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.POT", "{0:n2}")})
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(451.0416!, 0.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(70.3125!, 14.0!)
        Me.XrLabel10.StylePriority.UseBorderDashStyle = False
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "XrLabel10"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel9
        '
        Me.XrLabel9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.DUG", "{0:n2}")})
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(380.7291!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(70.3125!, 14.0!)
        Me.XrLabel9.StylePriority.UseBorderDashStyle = False
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "XrLabel9"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel8
        '
        Me.XrLabel8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.DPO", "{0:dd.MM.yyyy}")})
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(320.8333!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(59.89582!, 14.0!)
        Me.XrLabel8.StylePriority.UseBorderDashStyle = False
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "XrLabel8"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.DATDOK", "{0:dd.MM.yyyy}")})
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(260.9375!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(59.89581!, 14.0!)
        Me.XrLabel7.StylePriority.UseBorderDashStyle = False
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "XrLabel7"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.DOK")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(205.2083!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(55.72917!, 14.0!)
        Me.XrLabel6.StylePriority.UseBorderDashStyle = False
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "XrLabel6"
        '
        'XrLabel5
        '
        Me.XrLabel5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.OBRJED")})
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(158.8541!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(46.35416!, 14.0!)
        Me.XrLabel5.StylePriority.UseBorderDashStyle = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "XrLabel5"
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.DATNALOG", "{0:dd.MM.yyyy}")})
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(98.95834!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(59.89581!, 14.0!)
        Me.XrLabel4.StylePriority.UseBorderDashStyle = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.NALOG")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(55.72917!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(43.22916!, 14.0!)
        Me.XrLabel3.StylePriority.UseBorderDashStyle = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'XrLabel2
        '
        Me.XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.VN")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(27.08333!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(28.64583!, 14.0!)
        Me.XrLabel2.StylePriority.UseBorderDashStyle = False
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel1
        '
        Me.XrLabel1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.RBR")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(27.08333!, 14.0!)
        Me.XrLabel1.StylePriority.UseBorderDashStyle = False
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "XrLabel1"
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
        'Izvjestaji1
        '
        Me.Izvjestaji1.DataSetName = "Izvjestaji"
        Me.Izvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPomocna, Me.lblGH1_Saldo, Me.lblGH1_Pot, Me.lblGH1_Dug, Me.lblGH1_Grupa})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 14.0!
        Me.GroupHeader1.Level = 1
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'lblPomocna
        '
        Me.lblPomocna.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.lblPomocna.BackColor = System.Drawing.Color.Gainsboro
        Me.lblPomocna.CanGrow = False
        Me.lblPomocna.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblPomocna.LocationFloat = New DevExpress.Utils.PointFloat(602.0832!, 0.0!)
        Me.lblPomocna.Name = "lblPomocna"
        Me.lblPomocna.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPomocna.SizeF = New System.Drawing.SizeF(144.9168!, 14.0!)
        Me.lblPomocna.StylePriority.UseBackColor = False
        Me.lblPomocna.StylePriority.UseFont = False
        Me.lblPomocna.Text = "lblPomocna"
        '
        'lblGH1_Saldo
        '
        Me.lblGH1_Saldo.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.lblGH1_Saldo.BackColor = System.Drawing.Color.Gainsboro
        Me.lblGH1_Saldo.CanGrow = False
        Me.lblGH1_Saldo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.SAL")})
        Me.lblGH1_Saldo.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblGH1_Saldo.LocationFloat = New DevExpress.Utils.PointFloat(521.3542!, 0.0!)
        Me.lblGH1_Saldo.Name = "lblGH1_Saldo"
        Me.lblGH1_Saldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGH1_Saldo.SizeF = New System.Drawing.SizeF(80.729!, 14.0!)
        Me.lblGH1_Saldo.StylePriority.UseBackColor = False
        Me.lblGH1_Saldo.StylePriority.UseFont = False
        Me.lblGH1_Saldo.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblGH1_Saldo.Summary = XrSummary2
        Me.lblGH1_Saldo.Text = "lblGH1_Saldo"
        Me.lblGH1_Saldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblGH1_Pot
        '
        Me.lblGH1_Pot.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.lblGH1_Pot.BackColor = System.Drawing.Color.Gainsboro
        Me.lblGH1_Pot.CanGrow = False
        Me.lblGH1_Pot.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.POT")})
        Me.lblGH1_Pot.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblGH1_Pot.LocationFloat = New DevExpress.Utils.PointFloat(451.0416!, 0.0!)
        Me.lblGH1_Pot.Name = "lblGH1_Pot"
        Me.lblGH1_Pot.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGH1_Pot.SizeF = New System.Drawing.SizeF(70.3125!, 14.0!)
        Me.lblGH1_Pot.StylePriority.UseBackColor = False
        Me.lblGH1_Pot.StylePriority.UseFont = False
        Me.lblGH1_Pot.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblGH1_Pot.Summary = XrSummary3
        Me.lblGH1_Pot.Text = "lblGH1_Pot"
        Me.lblGH1_Pot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblGH1_Dug
        '
        Me.lblGH1_Dug.AnchorVertical = CType((DevExpress.XtraReports.UI.VerticalAnchorStyles.Top Or DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom), DevExpress.XtraReports.UI.VerticalAnchorStyles)
        Me.lblGH1_Dug.BackColor = System.Drawing.Color.Gainsboro
        Me.lblGH1_Dug.CanGrow = False
        Me.lblGH1_Dug.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.DUG")})
        Me.lblGH1_Dug.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblGH1_Dug.LocationFloat = New DevExpress.Utils.PointFloat(322.8334!, 0.0!)
        Me.lblGH1_Dug.Name = "lblGH1_Dug"
        Me.lblGH1_Dug.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGH1_Dug.SizeF = New System.Drawing.SizeF(128.2082!, 14.0!)
        Me.lblGH1_Dug.StylePriority.UseBackColor = False
        Me.lblGH1_Dug.StylePriority.UseFont = False
        Me.lblGH1_Dug.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblGH1_Dug.Summary = XrSummary4
        Me.lblGH1_Dug.Text = "lblGH1_Dug"
        Me.lblGH1_Dug.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblGH1_Grupa
        '
        Me.lblGH1_Grupa.BackColor = System.Drawing.Color.Gainsboro
        Me.lblGH1_Grupa.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.GRUPA")})
        Me.lblGH1_Grupa.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblGH1_Grupa.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblGH1_Grupa.Name = "lblGH1_Grupa"
        Me.lblGH1_Grupa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGH1_Grupa.SizeF = New System.Drawing.SizeF(322.8334!, 14.0!)
        Me.lblGH1_Grupa.StylePriority.UseBackColor = False
        Me.lblGH1_Grupa.StylePriority.UseFont = False
        Me.lblGH1_Grupa.Text = "lblGH1_Grupa"
        '
        'txtMojaFirma
        '
        Me.txtMojaFirma.CanGrow = False
        Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                        Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.txtMojaFirma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtMojaFirma.Name = "txtMojaFirma"
        Me.txtMojaFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(732.2178!, 19.45538!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 29.87204!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(747.0!, 28.7415!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.txtTitle.WordWrap = False
        '
        'txtSubTitle
        '
        Me.txtSubTitle.CanGrow = False
        Me.txtSubTitle.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtSubTitle.LocationFloat = New DevExpress.Utils.PointFloat(59.81248!, 62.5!)
        Me.txtSubTitle.Name = "txtSubTitle"
        Me.txtSubTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSubTitle.SizeF = New System.Drawing.SizeF(612.1875!, 22.4915!)
        Me.txtSubTitle.StylePriority.UseFont = False
        Me.txtSubTitle.StylePriority.UseTextAlignment = False
        Me.txtSubTitle.Text = "txtSubTitle"
        Me.txtSubTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.txtSubTitle.WordWrap = False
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
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(446.4999!, 0.0!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(300.5001!, 17.29157!)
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
        Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05!, 0.0!)
        Me.txtCopyRight.Name = "txtCopyRight"
        Me.txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(300.6247!, 17.29163!)
        Me.txtCopyRight.StylePriority.UseBorders = False
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'lblRBR
        '
        Me.lblRBR.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblRBR.CanGrow = False
        Me.lblRBR.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblRBR.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblRBR.Name = "lblRBR"
        Me.lblRBR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRBR.SizeF = New System.Drawing.SizeF(27.08335!, 33.57936!)
        Me.lblRBR.StylePriority.UseBorders = False
        Me.lblRBR.StylePriority.UseFont = False
        Me.lblRBR.StylePriority.UseTextAlignment = False
        Me.lblRBR.Text = "rbr"
        Me.lblRBR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lblRBR.WordWrap = False
        '
        'lblNalog
        '
        Me.lblNalog.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNalog.CanGrow = False
        Me.lblNalog.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblNalog.LocationFloat = New DevExpress.Utils.PointFloat(27.08333!, 0.0!)
        Me.lblNalog.Name = "lblNalog"
        Me.lblNalog.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNalog.SizeF = New System.Drawing.SizeF(131.6875!, 17.83137!)
        Me.lblNalog.StylePriority.UseBorders = False
        Me.lblNalog.StylePriority.UseFont = False
        Me.lblNalog.StylePriority.UseTextAlignment = False
        Me.lblNalog.Text = "nalog"
        Me.lblNalog.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblNalog.WordWrap = False
        '
        'lblVN
        '
        Me.lblVN.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblVN.CanGrow = False
        Me.lblVN.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblVN.LocationFloat = New DevExpress.Utils.PointFloat(27.08333!, 17.83133!)
        Me.lblVN.Name = "lblVN"
        Me.lblVN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVN.SizeF = New System.Drawing.SizeF(32.72915!, 15.74809!)
        Me.lblVN.StylePriority.UseBorders = False
        Me.lblVN.StylePriority.UseFont = False
        Me.lblVN.StylePriority.UseTextAlignment = False
        Me.lblVN.Text = "vn"
        Me.lblVN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblVN.WordWrap = False
        '
        'lblNalog2
        '
        Me.lblNalog2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNalog2.CanGrow = False
        Me.lblNalog2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblNalog2.LocationFloat = New DevExpress.Utils.PointFloat(59.81248!, 17.83133!)
        Me.lblNalog2.Name = "lblNalog2"
        Me.lblNalog2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNalog2.SizeF = New System.Drawing.SizeF(41.14584!, 15.74804!)
        Me.lblNalog2.StylePriority.UseBorders = False
        Me.lblNalog2.StylePriority.UseFont = False
        Me.lblNalog2.StylePriority.UseTextAlignment = False
        Me.lblNalog2.Text = "nalog"
        Me.lblNalog2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblNalog2.WordWrap = False
        '
        'lblDatNalog
        '
        Me.lblDatNalog.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDatNalog.CanGrow = False
        Me.lblDatNalog.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblDatNalog.LocationFloat = New DevExpress.Utils.PointFloat(100.9583!, 17.83133!)
        Me.lblDatNalog.Name = "lblDatNalog"
        Me.lblDatNalog.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatNalog.SizeF = New System.Drawing.SizeF(57.81249!, 15.74805!)
        Me.lblDatNalog.StylePriority.UseBorders = False
        Me.lblDatNalog.StylePriority.UseFont = False
        Me.lblDatNalog.StylePriority.UseTextAlignment = False
        Me.lblDatNalog.Text = "datum"
        Me.lblDatNalog.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblDatNalog.WordWrap = False
        '
        'lblObrJed
        '
        Me.lblObrJed.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblObrJed.CanGrow = False
        Me.lblObrJed.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblObrJed.LocationFloat = New DevExpress.Utils.PointFloat(158.8541!, 0.0!)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblObrJed.SizeF = New System.Drawing.SizeF(48.35425!, 33.57943!)
        Me.lblObrJed.StylePriority.UseBorders = False
        Me.lblObrJed.StylePriority.UseFont = False
        Me.lblObrJed.StylePriority.UseTextAlignment = False
        Me.lblObrJed.Text = "obrjed"
        Me.lblObrJed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblObrJed.WordWrap = False
        '
        'lblDokument
        '
        Me.lblDokument.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDokument.CanGrow = False
        Me.lblDokument.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblDokument.LocationFloat = New DevExpress.Utils.PointFloat(207.2083!, 0.0!)
        Me.lblDokument.Name = "lblDokument"
        Me.lblDokument.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDokument.SizeF = New System.Drawing.SizeF(173.4375!, 17.83137!)
        Me.lblDokument.StylePriority.UseBorders = False
        Me.lblDokument.StylePriority.UseFont = False
        Me.lblDokument.StylePriority.UseTextAlignment = False
        Me.lblDokument.Text = "dokument"
        Me.lblDokument.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblDokument.WordWrap = False
        '
        'lblDok
        '
        Me.lblDok.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDok.CanGrow = False
        Me.lblDok.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblDok.LocationFloat = New DevExpress.Utils.PointFloat(207.2083!, 17.83133!)
        Me.lblDok.Name = "lblDok"
        Me.lblDok.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDok.SizeF = New System.Drawing.SizeF(55.72925!, 15.74805!)
        Me.lblDok.StylePriority.UseBorders = False
        Me.lblDok.StylePriority.UseFont = False
        Me.lblDok.StylePriority.UseTextAlignment = False
        Me.lblDok.Text = "broj"
        Me.lblDok.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblDok.WordWrap = False
        '
        'lblDatDok
        '
        Me.lblDatDok.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDatDok.CanGrow = False
        Me.lblDatDok.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblDatDok.LocationFloat = New DevExpress.Utils.PointFloat(262.9376!, 17.83131!)
        Me.lblDatDok.Name = "lblDatDok"
        Me.lblDatDok.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatDok.SizeF = New System.Drawing.SizeF(59.89584!, 15.74805!)
        Me.lblDatDok.StylePriority.UseBorders = False
        Me.lblDatDok.StylePriority.UseFont = False
        Me.lblDatDok.StylePriority.UseTextAlignment = False
        Me.lblDatDok.Text = "datum"
        Me.lblDatDok.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblDatDok.WordWrap = False
        '
        'lblDPO
        '
        Me.lblDPO.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDPO.CanGrow = False
        Me.lblDPO.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblDPO.LocationFloat = New DevExpress.Utils.PointFloat(322.8333!, 17.83133!)
        Me.lblDPO.Name = "lblDPO"
        Me.lblDPO.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDPO.SizeF = New System.Drawing.SizeF(57.89584!, 15.74805!)
        Me.lblDPO.StylePriority.UseBorders = False
        Me.lblDPO.StylePriority.UseFont = False
        Me.lblDPO.StylePriority.UseTextAlignment = False
        Me.lblDPO.Text = "dpo"
        Me.lblDPO.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblDPO.WordWrap = False
        '
        'lblDuguje
        '
        Me.lblDuguje.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDuguje.CanGrow = False
        Me.lblDuguje.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblDuguje.LocationFloat = New DevExpress.Utils.PointFloat(380.7292!, 0.0!)
        Me.lblDuguje.Name = "lblDuguje"
        Me.lblDuguje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDuguje.SizeF = New System.Drawing.SizeF(72.31253!, 33.57936!)
        Me.lblDuguje.StylePriority.UseBorders = False
        Me.lblDuguje.StylePriority.UseFont = False
        Me.lblDuguje.StylePriority.UseTextAlignment = False
        Me.lblDuguje.Text = "duguje"
        Me.lblDuguje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblDuguje.WordWrap = False
        '
        'lblPotrazuje
        '
        Me.lblPotrazuje.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPotrazuje.CanGrow = False
        Me.lblPotrazuje.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblPotrazuje.LocationFloat = New DevExpress.Utils.PointFloat(453.0416!, 0.0!)
        Me.lblPotrazuje.Name = "lblPotrazuje"
        Me.lblPotrazuje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPotrazuje.SizeF = New System.Drawing.SizeF(70.31247!, 33.57936!)
        Me.lblPotrazuje.StylePriority.UseBorders = False
        Me.lblPotrazuje.StylePriority.UseFont = False
        Me.lblPotrazuje.StylePriority.UseTextAlignment = False
        Me.lblPotrazuje.Text = "potrazuje"
        Me.lblPotrazuje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblPotrazuje.WordWrap = False
        '
        'lblSaldo
        '
        Me.lblSaldo.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSaldo.CanGrow = False
        Me.lblSaldo.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblSaldo.LocationFloat = New DevExpress.Utils.PointFloat(523.3541!, 0.0!)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSaldo.SizeF = New System.Drawing.SizeF(78.72913!, 33.57943!)
        Me.lblSaldo.StylePriority.UseBorders = False
        Me.lblSaldo.StylePriority.UseFont = False
        Me.lblSaldo.StylePriority.UseTextAlignment = False
        Me.lblSaldo.Text = "saldo"
        Me.lblSaldo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.lblSaldo.WordWrap = False
        '
        'lblOpis
        '
        Me.lblOpis.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Left) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblOpis.CanGrow = False
        Me.lblOpis.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblOpis.LocationFloat = New DevExpress.Utils.PointFloat(602.0832!, 0.0!)
        Me.lblOpis.Name = "lblOpis"
        Me.lblOpis.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOpis.SizeF = New System.Drawing.SizeF(142.9167!, 33.57943!)
        Me.lblOpis.StylePriority.UseBorders = False
        Me.lblOpis.StylePriority.UseFont = False
        Me.lblOpis.StylePriority.UseTextAlignment = False
        Me.lblOpis.Text = "opis"
        Me.lblOpis.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lblOpis.WordWrap = False
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtValuta, Me.txtMojaFirma, Me.txtTitle, Me.txtSubTitle})
        Me.ReportHeader.HeightF = 93.04463!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtValuta
        '
        Me.txtValuta.CanGrow = False
        Me.txtValuta.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtValuta.LocationFloat = New DevExpress.Utils.PointFloat(687.1874!, 69.24346!)
        Me.txtValuta.Name = "txtValuta"
        Me.txtValuta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtValuta.SizeF = New System.Drawing.SizeF(57.8125!, 15.74805!)
        Me.txtValuta.StylePriority.UseFont = False
        Me.txtValuta.StylePriority.UseTextAlignment = False
        Me.txtValuta.Text = "txtValuta"
        Me.txtValuta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtValuta.WordWrap = False
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.XrLabel31, Me.XrLabel30, Me.XrLabel29, Me.lblUkupno})
        Me.ReportFooter.Font = New System.Drawing.Font("Tahoma", 22.0!)
        Me.ReportFooter.HeightF = 17.83142!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.StylePriority.UseFont = False
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(745.0!, 2.083333!)
        '
        'XrLabel31
        '
        Me.XrLabel31.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.SAL")})
        Me.XrLabel31.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(521.3538!, 2.083333!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(80.72931!, 14.0!)
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel31.Summary = XrSummary5
        Me.XrLabel31.Text = "XrLabel31"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel30
        '
        Me.XrLabel30.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.POT")})
        Me.XrLabel30.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(451.0414!, 2.083333!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(70.3125!, 14.0!)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel30.Summary = XrSummary6
        Me.XrLabel30.Text = "XrLabel30"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel29
        '
        Me.XrLabel29.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.DUG")})
        Me.XrLabel29.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(322.8334!, 2.083333!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(128.208!, 14.0!)
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:n2}"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel29.Summary = XrSummary7
        Me.XrLabel29.Text = "XrLabel29"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblUkupno
        '
        Me.lblUkupno.CanGrow = False
        Me.lblUkupno.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblUkupno.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.083333!)
        Me.lblUkupno.Name = "lblUkupno"
        Me.lblUkupno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUkupno.SizeF = New System.Drawing.SizeF(156.7708!, 15.74805!)
        Me.lblUkupno.StylePriority.UseFont = False
        Me.lblUkupno.StylePriority.UseTextAlignment = False
        Me.lblUkupno.Text = "ukupno"
        Me.lblUkupno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblUkupno.WordWrap = False
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine11})
        Me.GroupFooter1.HeightF = 8.083333!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Level = 1
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrLine11
        '
        Me.XrLine11.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrLine11.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 6.0!)
        Me.XrLine11.Name = "XrLine11"
        Me.XrLine11.SizeF = New System.Drawing.SizeF(745.0!, 2.083333!)
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSaldo, Me.lblPotrazuje, Me.lblDuguje, Me.lblDPO, Me.lblDatDok, Me.lblDok, Me.lblDokument, Me.lblObrJed, Me.lblDatNalog, Me.lblNalog2, Me.lblVN, Me.lblNalog, Me.lblRBR, Me.lblOpis})
        Me.PageHeader.HeightF = 33.57943!
        Me.PageHeader.Name = "PageHeader"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel15, Me.XrLabel16, Me.XrLabel13, Me.XrLabel14})
        Me.GroupHeader2.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA2", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader2.HeightF = 20.20832!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'XrLabel15
        '
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.POT")})
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(451.0417!, 6.208324!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(70.3125!, 14.0!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:n2}"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel15.Summary = XrSummary8
        Me.XrLabel15.Text = "XrLabel33"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel16
        '
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.SAL")})
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(521.3542!, 6.208324!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(80.72913!, 14.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        XrSummary9.FormatString = "{0:n2}"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel16.Summary = XrSummary9
        Me.XrLabel16.Text = "XrLabel34"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel13
        '
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.GRUPA2")})
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(29.19814!, 6.208324!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(351.4477!, 14.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.Text = "XrLabel13"
        '
        'XrLabel14
        '
        Me.XrLabel14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "BrzaKartica.DUG")})
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(380.7292!, 6.208324!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(70.3125!, 14.0!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        XrSummary10.FormatString = "{0:n2}"
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel14.Summary = XrSummary10
        Me.XrLabel14.Text = "XrLabel32"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'KarticaReportGrupe
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1, Me.PageFooter, Me.ReportHeader, Me.ReportFooter, Me.GroupFooter1, Me.PageHeader, Me.GroupHeader2})
        Me.DataMember = "BrzaKartica"
        Me.DataSource = Me.Izvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HorizontalContentSplitting = DevExpress.XtraPrinting.HorizontalContentSplitting.Smart
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.2"
        CType(Me.Izvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Izvjestaji1 As LineWin.Izvjestaji
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents txtMojaFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSubTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblDatNalog As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNalog2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVN As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNalog As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRBR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblObrJed As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOpis As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSaldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPotrazuje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDuguje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDPO As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatDok As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDok As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDokument As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGH1_Grupa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblGH1_Saldo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGH1_Pot As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGH1_Dug As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUkupno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrLine11 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents txtValuta As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPomocna As DevExpress.XtraReports.UI.XRLabel
End Class
