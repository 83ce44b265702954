<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BudgetObrazac1316Report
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

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.fldKonto = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldBolde = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldIndeks = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPlan2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldIzvrsenje = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPlan = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPozicija = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldRBR = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.DS_Reports1 = New LineWin.DS_Reports()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblDjelatnost = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOperativni = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifDjelatnosti = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFond = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOrganizacijski = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFunkcionalni = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIdentifikacijski = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNazivBanke2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblObrazac = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNadleznoMinistrastvo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotrosackaJedinica = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOpcina = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPeriod = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lbl1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKonto = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIndex = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRBR = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPlan = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIzvrsenje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPlan2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblNapomena = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.DS_Reports1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldKonto, Me.fldBolde, Me.fldIndeks, Me.fldPlan2, Me.fldIzvrsenje, Me.fldPlan, Me.fldPozicija, Me.fldRBR})
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RBR", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'fldKonto
        '
        Me.fldKonto.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldKonto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBudzetasi1316.KONTO")})
        Me.fldKonto.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.fldKonto.Name = "fldKonto"
        Me.fldKonto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKonto.SizeF = New System.Drawing.SizeF(116.6667!, 16.0!)
        Me.fldKonto.StylePriority.UseBorders = False
        Me.fldKonto.StylePriority.UseTextAlignment = False
        Me.fldKonto.Text = "fldKonto"
        Me.fldKonto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fldBolde
        '
        Me.fldBolde.CanGrow = False
        Me.fldBolde.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBudzetasi1316.BOLDE")})
        Me.fldBolde.LocationFloat = New DevExpress.Utils.PointFloat(1071.916!, 0.0!)
        Me.fldBolde.Name = "fldBolde"
        Me.fldBolde.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldBolde.SizeF = New System.Drawing.SizeF(10.0!, 16.0!)
        Me.fldBolde.Text = "fldBolde"
        Me.fldBolde.Visible = False
        '
        'fldIndeks
        '
        Me.fldIndeks.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldIndeks.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldIndeks.CanGrow = False
        Me.fldIndeks.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBudzetasi1316.INDEKS", "{0:n0}")})
        Me.fldIndeks.LocationFloat = New DevExpress.Utils.PointFloat(1011.291!, 0.0!)
        Me.fldIndeks.Name = "fldIndeks"
        Me.fldIndeks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldIndeks.SizeF = New System.Drawing.SizeF(60.62488!, 16.0!)
        Me.fldIndeks.StylePriority.UseBorders = False
        Me.fldIndeks.StylePriority.UseTextAlignment = False
        Me.fldIndeks.Text = "fldIndeks"
        Me.fldIndeks.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPlan2
        '
        Me.fldPlan2.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldPlan2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldPlan2.CanGrow = False
        Me.fldPlan2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBudzetasi1316.PLAN2", "{0:n0}")})
        Me.fldPlan2.LocationFloat = New DevExpress.Utils.PointFloat(911.2914!, 0.0!)
        Me.fldPlan2.Name = "fldPlan2"
        Me.fldPlan2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPlan2.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.fldPlan2.StylePriority.UseBorders = False
        Me.fldPlan2.StylePriority.UseTextAlignment = False
        Me.fldPlan2.Text = "fldPlan2"
        Me.fldPlan2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldIzvrsenje
        '
        Me.fldIzvrsenje.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldIzvrsenje.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldIzvrsenje.CanGrow = False
        Me.fldIzvrsenje.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBudzetasi1316.IZVRSENJE", "{0:n0}")})
        Me.fldIzvrsenje.LocationFloat = New DevExpress.Utils.PointFloat(811.2914!, 0.0!)
        Me.fldIzvrsenje.Name = "fldIzvrsenje"
        Me.fldIzvrsenje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldIzvrsenje.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.fldIzvrsenje.StylePriority.UseBorders = False
        Me.fldIzvrsenje.StylePriority.UseTextAlignment = False
        Me.fldIzvrsenje.Text = "fldIzvrsenje"
        Me.fldIzvrsenje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPlan
        '
        Me.fldPlan.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldPlan.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldPlan.CanGrow = False
        Me.fldPlan.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBudzetasi1316.PLAN", "{0:n0}")})
        Me.fldPlan.LocationFloat = New DevExpress.Utils.PointFloat(711.2914!, 0.0!)
        Me.fldPlan.Name = "fldPlan"
        Me.fldPlan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPlan.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.fldPlan.StylePriority.UseBorders = False
        Me.fldPlan.StylePriority.UseTextAlignment = False
        Me.fldPlan.Text = "fldPlan"
        Me.fldPlan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPozicija
        '
        Me.fldPozicija.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldPozicija.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldPozicija.CanGrow = False
        Me.fldPozicija.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBudzetasi1316.POZICIJA")})
        Me.fldPozicija.LocationFloat = New DevExpress.Utils.PointFloat(171.875!, 0.0!)
        Me.fldPozicija.Name = "fldPozicija"
        Me.fldPozicija.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPozicija.SizeF = New System.Drawing.SizeF(539.4164!, 16.0!)
        Me.fldPozicija.StylePriority.UseBorders = False
        Me.fldPozicija.StylePriority.UseTextAlignment = False
        Me.fldPozicija.Text = "fldPozicija"
        Me.fldPozicija.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'fldRBR
        '
        Me.fldRBR.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.fldRBR.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldRBR.CanGrow = False
        Me.fldRBR.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBudzetasi1316.REDNI")})
        Me.fldRBR.LocationFloat = New DevExpress.Utils.PointFloat(116.6667!, 0.0!)
        Me.fldRBR.Name = "fldRBR"
        Me.fldRBR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldRBR.SizeF = New System.Drawing.SizeF(55.20834!, 16.0!)
        Me.fldRBR.StylePriority.UseBorders = False
        Me.fldRBR.StylePriority.UseTextAlignment = False
        Me.fldRBR.Text = "fldRBR"
        Me.fldRBR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDjelatnost, Me.XrLabel12, Me.lblOperativni, Me.XrLabel13, Me.lblSifDjelatnosti, Me.XrLabel14, Me.lblFond, Me.XrLabel15, Me.lblOrganizacijski, Me.XrLabel16, Me.lblFunkcionalni, Me.lblIdentifikacijski, Me.XrLabel17, Me.lblNazivBanke2, Me.XrLabel11, Me.lblObrazac, Me.XrLabel8, Me.lblNadleznoMinistrastvo, Me.XrLabel4, Me.lblPotrosackaJedinica, Me.XrLabel5, Me.lblOpcina, Me.XrLabel6, Me.XrLabel18, Me.XrLabel20, Me.lblPeriod, Me.lblTitle})
        Me.ReportHeader.HeightF = 281.25!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblDjelatnost
        '
        Me.lblDjelatnost.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblDjelatnost.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblDjelatnost.CanGrow = False
        Me.lblDjelatnost.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDjelatnost.LocationFloat = New DevExpress.Utils.PointFloat(234.375!, 196.875!)
        Me.lblDjelatnost.Name = "lblDjelatnost"
        Me.lblDjelatnost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDjelatnost.SizeF = New System.Drawing.SizeF(248.9583!, 18.0!)
        Me.lblDjelatnost.StylePriority.UseBorderDashStyle = False
        Me.lblDjelatnost.StylePriority.UseBorders = False
        Me.lblDjelatnost.StylePriority.UseFont = False
        Me.lblDjelatnost.StylePriority.UseTextAlignment = False
        Me.lblDjelatnost.Text = "lblDjelatnost"
        Me.lblDjelatnost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel12
        '
        Me.XrLabel12.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel12.CanGrow = False
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(565.1251!, 37.2083!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(171.875!, 18.0!)
        Me.XrLabel12.StylePriority.UseBorderDashStyle = False
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Operativni broj:"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblOperativni
        '
        Me.lblOperativni.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblOperativni.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblOperativni.CanGrow = False
        Me.lblOperativni.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblOperativni.LocationFloat = New DevExpress.Utils.PointFloat(737.0!, 37.2083!)
        Me.lblOperativni.Name = "lblOperativni"
        Me.lblOperativni.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOperativni.SizeF = New System.Drawing.SizeF(306.6666!, 18.0!)
        Me.lblOperativni.StylePriority.UseBorderDashStyle = False
        Me.lblOperativni.StylePriority.UseBorders = False
        Me.lblOperativni.StylePriority.UseFont = False
        Me.lblOperativni.StylePriority.UseTextAlignment = False
        Me.lblOperativni.Text = "lblOperativni"
        Me.lblOperativni.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel13.CanGrow = False
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(565.1251!, 55.2083!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(171.875!, 18.0!)
        Me.XrLabel13.StylePriority.UseBorderDashStyle = False
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Šifra djelatnosti:"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblSifDjelatnosti
        '
        Me.lblSifDjelatnosti.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblSifDjelatnosti.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSifDjelatnosti.CanGrow = False
        Me.lblSifDjelatnosti.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblSifDjelatnosti.LocationFloat = New DevExpress.Utils.PointFloat(737.0!, 55.2083!)
        Me.lblSifDjelatnosti.Name = "lblSifDjelatnosti"
        Me.lblSifDjelatnosti.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSifDjelatnosti.SizeF = New System.Drawing.SizeF(306.6666!, 18.0!)
        Me.lblSifDjelatnosti.StylePriority.UseBorderDashStyle = False
        Me.lblSifDjelatnosti.StylePriority.UseBorders = False
        Me.lblSifDjelatnosti.StylePriority.UseFont = False
        Me.lblSifDjelatnosti.StylePriority.UseTextAlignment = False
        Me.lblSifDjelatnosti.Text = "lblSifDjelatnosti"
        Me.lblSifDjelatnosti.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel14
        '
        Me.XrLabel14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel14.CanGrow = False
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(737.0!, 86.45837!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(128.2501!, 18.0!)
        Me.XrLabel14.StylePriority.UseBorderDashStyle = False
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "Fond:"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblFond
        '
        Me.lblFond.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblFond.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblFond.CanGrow = False
        Me.lblFond.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFond.LocationFloat = New DevExpress.Utils.PointFloat(865.2499!, 86.45837!)
        Me.lblFond.Name = "lblFond"
        Me.lblFond.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFond.SizeF = New System.Drawing.SizeF(206.6664!, 18.0!)
        Me.lblFond.StylePriority.UseBorderDashStyle = False
        Me.lblFond.StylePriority.UseBorders = False
        Me.lblFond.StylePriority.UseFont = False
        Me.lblFond.StylePriority.UseTextAlignment = False
        Me.lblFond.Text = "lblFond"
        Me.lblFond.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel15
        '
        Me.XrLabel15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel15.CanGrow = False
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(737.0!, 104.4584!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(128.2501!, 18.0!)
        Me.XrLabel15.StylePriority.UseBorderDashStyle = False
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Organizacijski kod:"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblOrganizacijski
        '
        Me.lblOrganizacijski.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblOrganizacijski.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblOrganizacijski.CanGrow = False
        Me.lblOrganizacijski.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblOrganizacijski.LocationFloat = New DevExpress.Utils.PointFloat(865.2499!, 104.4584!)
        Me.lblOrganizacijski.Name = "lblOrganizacijski"
        Me.lblOrganizacijski.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOrganizacijski.SizeF = New System.Drawing.SizeF(206.6664!, 18.0!)
        Me.lblOrganizacijski.StylePriority.UseBorderDashStyle = False
        Me.lblOrganizacijski.StylePriority.UseBorders = False
        Me.lblOrganizacijski.StylePriority.UseFont = False
        Me.lblOrganizacijski.StylePriority.UseTextAlignment = False
        Me.lblOrganizacijski.Text = "lblOrganizacijski"
        Me.lblOrganizacijski.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel16
        '
        Me.XrLabel16.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel16.CanGrow = False
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(737.0!, 122.4583!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(128.2501!, 18.0!)
        Me.XrLabel16.StylePriority.UseBorderDashStyle = False
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "Funkcionalni kodovi:"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblFunkcionalni
        '
        Me.lblFunkcionalni.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblFunkcionalni.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblFunkcionalni.CanGrow = False
        Me.lblFunkcionalni.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFunkcionalni.LocationFloat = New DevExpress.Utils.PointFloat(865.2501!, 122.4584!)
        Me.lblFunkcionalni.Name = "lblFunkcionalni"
        Me.lblFunkcionalni.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFunkcionalni.SizeF = New System.Drawing.SizeF(206.6665!, 18.0!)
        Me.lblFunkcionalni.StylePriority.UseBorderDashStyle = False
        Me.lblFunkcionalni.StylePriority.UseBorders = False
        Me.lblFunkcionalni.StylePriority.UseFont = False
        Me.lblFunkcionalni.StylePriority.UseTextAlignment = False
        Me.lblFunkcionalni.Text = "lblFunkcionalni"
        Me.lblFunkcionalni.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblIdentifikacijski
        '
        Me.lblIdentifikacijski.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblIdentifikacijski.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblIdentifikacijski.CanGrow = False
        Me.lblIdentifikacijski.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblIdentifikacijski.LocationFloat = New DevExpress.Utils.PointFloat(736.9999!, 18.0!)
        Me.lblIdentifikacijski.Name = "lblIdentifikacijski"
        Me.lblIdentifikacijski.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIdentifikacijski.SizeF = New System.Drawing.SizeF(306.6666!, 18.0!)
        Me.lblIdentifikacijski.StylePriority.UseBorderDashStyle = False
        Me.lblIdentifikacijski.StylePriority.UseBorders = False
        Me.lblIdentifikacijski.StylePriority.UseFont = False
        Me.lblIdentifikacijski.StylePriority.UseTextAlignment = False
        Me.lblIdentifikacijski.Text = "lblIdentifikacijski"
        Me.lblIdentifikacijski.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel17
        '
        Me.XrLabel17.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel17.CanGrow = False
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(737.0!, 161.4584!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(334.9167!, 18.0!)
        Me.XrLabel17.StylePriority.UseBorderDashStyle = False
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "Pojedinačni obrazac: ______________________________________________"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblNazivBanke2
        '
        Me.lblNazivBanke2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblNazivBanke2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblNazivBanke2.CanGrow = False
        Me.lblNazivBanke2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNazivBanke2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblNazivBanke2.Name = "lblNazivBanke2"
        Me.lblNazivBanke2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNazivBanke2.SizeF = New System.Drawing.SizeF(200.0!, 18.0!)
        Me.lblNazivBanke2.StylePriority.UseBorderDashStyle = False
        Me.lblNazivBanke2.StylePriority.UseBorders = False
        Me.lblNazivBanke2.StylePriority.UseFont = False
        Me.lblNazivBanke2.StylePriority.UseTextAlignment = False
        Me.lblNazivBanke2.Text = "Bosna i Hercegovina"
        Me.lblNazivBanke2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel11.CanGrow = False
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 18.0!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(200.0!, 18.0!)
        Me.XrLabel11.StylePriority.UseBorderDashStyle = False
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "Federacija Bosne i Hercegovine"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblObrazac
        '
        Me.lblObrazac.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblObrazac.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblObrazac.CanGrow = False
        Me.lblObrazac.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblObrazac.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 55.2083!)
        Me.lblObrazac.Name = "lblObrazac"
        Me.lblObrazac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblObrazac.SizeF = New System.Drawing.SizeF(200.0!, 18.0!)
        Me.lblObrazac.StylePriority.UseBorderDashStyle = False
        Me.lblObrazac.StylePriority.UseBorders = False
        Me.lblObrazac.StylePriority.UseFont = False
        Me.lblObrazac.StylePriority.UseTextAlignment = False
        Me.lblObrazac.Text = "Obrazac 7."
        Me.lblObrazac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 86.45837!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(171.875!, 18.0!)
        Me.XrLabel8.StylePriority.UseBorderDashStyle = False
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Nadležno ministarstvo:"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblNadleznoMinistrastvo
        '
        Me.lblNadleznoMinistrastvo.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblNadleznoMinistrastvo.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNadleznoMinistrastvo.CanGrow = False
        Me.lblNadleznoMinistrastvo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNadleznoMinistrastvo.LocationFloat = New DevExpress.Utils.PointFloat(171.875!, 86.45837!)
        Me.lblNadleznoMinistrastvo.Name = "lblNadleznoMinistrastvo"
        Me.lblNadleznoMinistrastvo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNadleznoMinistrastvo.SizeF = New System.Drawing.SizeF(218.75!, 18.0!)
        Me.lblNadleznoMinistrastvo.StylePriority.UseBorderDashStyle = False
        Me.lblNadleznoMinistrastvo.StylePriority.UseBorders = False
        Me.lblNadleznoMinistrastvo.StylePriority.UseFont = False
        Me.lblNadleznoMinistrastvo.StylePriority.UseTextAlignment = False
        Me.lblNadleznoMinistrastvo.Text = "lblNadleznoMinistrastvo"
        Me.lblNadleznoMinistrastvo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 121.875!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(171.875!, 18.0!)
        Me.XrLabel4.StylePriority.UseBorderDashStyle = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Potrošačka jedinica - glava:"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblPotrosackaJedinica
        '
        Me.lblPotrosackaJedinica.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblPotrosackaJedinica.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPotrosackaJedinica.CanGrow = False
        Me.lblPotrosackaJedinica.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPotrosackaJedinica.LocationFloat = New DevExpress.Utils.PointFloat(171.875!, 121.875!)
        Me.lblPotrosackaJedinica.Name = "lblPotrosackaJedinica"
        Me.lblPotrosackaJedinica.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPotrosackaJedinica.SizeF = New System.Drawing.SizeF(218.7499!, 18.0!)
        Me.lblPotrosackaJedinica.StylePriority.UseBorderDashStyle = False
        Me.lblPotrosackaJedinica.StylePriority.UseBorders = False
        Me.lblPotrosackaJedinica.StylePriority.UseFont = False
        Me.lblPotrosackaJedinica.StylePriority.UseTextAlignment = False
        Me.lblPotrosackaJedinica.Text = "lblPotrosackaJedinica"
        Me.lblPotrosackaJedinica.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 157.2917!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(171.875!, 18.0!)
        Me.XrLabel5.StylePriority.UseBorderDashStyle = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Općina:"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblOpcina
        '
        Me.lblOpcina.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblOpcina.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblOpcina.CanGrow = False
        Me.lblOpcina.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblOpcina.LocationFloat = New DevExpress.Utils.PointFloat(171.875!, 157.2917!)
        Me.lblOpcina.Name = "lblOpcina"
        Me.lblOpcina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOpcina.SizeF = New System.Drawing.SizeF(218.7499!, 18.0!)
        Me.lblOpcina.StylePriority.UseBorderDashStyle = False
        Me.lblOpcina.StylePriority.UseBorders = False
        Me.lblOpcina.StylePriority.UseFont = False
        Me.lblOpcina.StylePriority.UseTextAlignment = False
        Me.lblOpcina.Text = "lblOpcina"
        Me.lblOpcina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 196.875!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(234.375!, 18.0!)
        Me.XrLabel6.StylePriority.UseBorderDashStyle = False
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Djelatnost po standardnoj klasifikaciji:"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel18
        '
        Me.XrLabel18.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel18.CanGrow = False
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(737.0!, 179.4584!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(334.9167!, 18.0!)
        Me.XrLabel18.StylePriority.UseBorderDashStyle = False
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "Konsolidovani obarazac: ___________________________________________"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel20
        '
        Me.XrLabel20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel20.CanGrow = False
        Me.XrLabel20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(565.1249!, 18.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(171.875!, 18.0!)
        Me.XrLabel20.StylePriority.UseBorderDashStyle = False
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "Identifikacijski broj:"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblPeriod
        '
        Me.lblPeriod.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblPeriod.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPeriod.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblPeriod.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 252.2084!)
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPeriod.SizeF = New System.Drawing.SizeF(1079.0!, 19.04164!)
        Me.lblPeriod.StylePriority.UseBorderDashStyle = False
        Me.lblPeriod.StylePriority.UseBorders = False
        Me.lblPeriod.StylePriority.UseFont = False
        Me.lblPeriod.StylePriority.UseTextAlignment = False
        Me.lblPeriod.Text = "lblPeriod"
        Me.lblPeriod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblTitle
        '
        Me.lblTitle.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 233.1668!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1079.0!, 19.04164!)
        Me.lblTitle.StylePriority.UseBorderDashStyle = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "lblTitle"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lbl1, Me.lblKonto, Me.lblIndex, Me.lbl7, Me.lblRBR, Me.lbl2, Me.lbl3, Me.XrLabel2, Me.lbl4, Me.lblPlan, Me.lbl5, Me.lblIzvrsenje, Me.lbl6, Me.lblPlan2})
        Me.PageHeader.HeightF = 97.45824!
        Me.PageHeader.Name = "PageHeader"
        '
        'lbl1
        '
        Me.lbl1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lbl1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl1.CanGrow = False
        Me.lbl1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbl1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 79.45792!)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl1.SizeF = New System.Drawing.SizeF(116.6667!, 18.0!)
        Me.lbl1.StylePriority.UseBorderDashStyle = False
        Me.lbl1.StylePriority.UseBorders = False
        Me.lbl1.StylePriority.UseFont = False
        Me.lbl1.StylePriority.UseTextAlignment = False
        Me.lbl1.Text = "1"
        Me.lbl1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblKonto
        '
        Me.lblKonto.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lblKonto.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKonto.CanGrow = False
        Me.lblKonto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKonto.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblKonto.Name = "lblKonto"
        Me.lblKonto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKonto.SizeF = New System.Drawing.SizeF(116.6667!, 79.45834!)
        Me.lblKonto.StylePriority.UseBorderDashStyle = False
        Me.lblKonto.StylePriority.UseBorders = False
        Me.lblKonto.StylePriority.UseFont = False
        Me.lblKonto.StylePriority.UseTextAlignment = False
        Me.lblKonto.Text = "Konto"
        Me.lblKonto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblIndex
        '
        Me.lblIndex.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lblIndex.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblIndex.CanGrow = False
        Me.lblIndex.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblIndex.LocationFloat = New DevExpress.Utils.PointFloat(1011.292!, 0.0!)
        Me.lblIndex.Multiline = True
        Me.lblIndex.Name = "lblIndex"
        Me.lblIndex.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIndex.SizeF = New System.Drawing.SizeF(60.62494!, 79.45834!)
        Me.lblIndex.StylePriority.UseBorderDashStyle = False
        Me.lblIndex.StylePriority.UseBorders = False
        Me.lblIndex.StylePriority.UseFont = False
        Me.lblIndex.StylePriority.UseTextAlignment = False
        Me.lblIndex.Text = "Index" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6/4"
        Me.lblIndex.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lbl7
        '
        Me.lbl7.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lbl7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lbl7.CanGrow = False
        Me.lbl7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbl7.LocationFloat = New DevExpress.Utils.PointFloat(1011.292!, 79.45824!)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl7.SizeF = New System.Drawing.SizeF(60.62494!, 18.0!)
        Me.lbl7.StylePriority.UseBorderDashStyle = False
        Me.lbl7.StylePriority.UseBorders = False
        Me.lbl7.StylePriority.UseFont = False
        Me.lbl7.StylePriority.UseTextAlignment = False
        Me.lbl7.Text = "7"
        Me.lbl7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblRBR
        '
        Me.lblRBR.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lblRBR.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblRBR.CanGrow = False
        Me.lblRBR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRBR.LocationFloat = New DevExpress.Utils.PointFloat(116.6667!, 0.0!)
        Me.lblRBR.Name = "lblRBR"
        Me.lblRBR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRBR.SizeF = New System.Drawing.SizeF(55.20834!, 79.45834!)
        Me.lblRBR.StylePriority.UseBorderDashStyle = False
        Me.lblRBR.StylePriority.UseBorders = False
        Me.lblRBR.StylePriority.UseFont = False
        Me.lblRBR.StylePriority.UseTextAlignment = False
        Me.lblRBR.Text = "R. br."
        Me.lblRBR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lbl2
        '
        Me.lbl2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lbl2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl2.CanGrow = False
        Me.lbl2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbl2.LocationFloat = New DevExpress.Utils.PointFloat(116.6667!, 79.45805!)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl2.SizeF = New System.Drawing.SizeF(55.20834!, 18.0!)
        Me.lbl2.StylePriority.UseBorderDashStyle = False
        Me.lbl2.StylePriority.UseBorders = False
        Me.lbl2.StylePriority.UseFont = False
        Me.lbl2.StylePriority.UseTextAlignment = False
        Me.lbl2.Text = "2"
        Me.lbl2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lbl3
        '
        Me.lbl3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lbl3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl3.CanGrow = False
        Me.lbl3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbl3.LocationFloat = New DevExpress.Utils.PointFloat(171.875!, 79.45824!)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl3.SizeF = New System.Drawing.SizeF(539.4167!, 18.0!)
        Me.lbl3.StylePriority.UseBorderDashStyle = False
        Me.lbl3.StylePriority.UseBorders = False
        Me.lbl3.StylePriority.UseFont = False
        Me.lbl3.StylePriority.UseTextAlignment = False
        Me.lbl3.Text = "3"
        Me.lbl3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(171.875!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(539.4167!, 79.45834!)
        Me.XrLabel2.StylePriority.UseBorderDashStyle = False
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Stavka"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lbl4
        '
        Me.lbl4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lbl4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl4.CanGrow = False
        Me.lbl4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbl4.LocationFloat = New DevExpress.Utils.PointFloat(711.2917!, 79.45824!)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl4.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lbl4.StylePriority.UseBorderDashStyle = False
        Me.lbl4.StylePriority.UseBorders = False
        Me.lbl4.StylePriority.UseFont = False
        Me.lbl4.StylePriority.UseTextAlignment = False
        Me.lbl4.Text = "4"
        Me.lbl4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPlan
        '
        Me.lblPlan.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lblPlan.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPlan.CanGrow = False
        Me.lblPlan.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPlan.LocationFloat = New DevExpress.Utils.PointFloat(711.2917!, 0.0!)
        Me.lblPlan.Name = "lblPlan"
        Me.lblPlan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPlan.SizeF = New System.Drawing.SizeF(100.0!, 79.45833!)
        Me.lblPlan.StylePriority.UseBorderDashStyle = False
        Me.lblPlan.StylePriority.UseBorders = False
        Me.lblPlan.StylePriority.UseFont = False
        Me.lblPlan.StylePriority.UseTextAlignment = False
        Me.lblPlan.Text = "Plan"
        Me.lblPlan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lbl5
        '
        Me.lbl5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lbl5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl5.CanGrow = False
        Me.lbl5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbl5.LocationFloat = New DevExpress.Utils.PointFloat(811.2917!, 79.45824!)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl5.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lbl5.StylePriority.UseBorderDashStyle = False
        Me.lbl5.StylePriority.UseBorders = False
        Me.lbl5.StylePriority.UseFont = False
        Me.lbl5.StylePriority.UseTextAlignment = False
        Me.lbl5.Text = "5"
        Me.lbl5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblIzvrsenje
        '
        Me.lblIzvrsenje.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lblIzvrsenje.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblIzvrsenje.CanGrow = False
        Me.lblIzvrsenje.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblIzvrsenje.LocationFloat = New DevExpress.Utils.PointFloat(811.2917!, 0.0!)
        Me.lblIzvrsenje.Name = "lblIzvrsenje"
        Me.lblIzvrsenje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIzvrsenje.SizeF = New System.Drawing.SizeF(100.0!, 79.45823!)
        Me.lblIzvrsenje.StylePriority.UseBorderDashStyle = False
        Me.lblIzvrsenje.StylePriority.UseBorders = False
        Me.lblIzvrsenje.StylePriority.UseFont = False
        Me.lblIzvrsenje.StylePriority.UseTextAlignment = False
        Me.lblIzvrsenje.Text = "Izvršenje"
        Me.lblIzvrsenje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lbl6
        '
        Me.lbl6.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lbl6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbl6.CanGrow = False
        Me.lbl6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbl6.LocationFloat = New DevExpress.Utils.PointFloat(911.2917!, 79.45824!)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl6.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.lbl6.StylePriority.UseBorderDashStyle = False
        Me.lbl6.StylePriority.UseBorders = False
        Me.lbl6.StylePriority.UseFont = False
        Me.lbl6.StylePriority.UseTextAlignment = False
        Me.lbl6.Text = "6"
        Me.lbl6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPlan2
        '
        Me.lblPlan2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lblPlan2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPlan2.CanGrow = False
        Me.lblPlan2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPlan2.LocationFloat = New DevExpress.Utils.PointFloat(911.2917!, 0.0!)
        Me.lblPlan2.Name = "lblPlan2"
        Me.lblPlan2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPlan2.SizeF = New System.Drawing.SizeF(100.0!, 79.45833!)
        Me.lblPlan2.StylePriority.UseBorderDashStyle = False
        Me.lblPlan2.StylePriority.UseBorders = False
        Me.lblPlan2.StylePriority.UseFont = False
        Me.lblPlan2.StylePriority.UseTextAlignment = False
        Me.lblPlan2.Text = "Plan"
        Me.lblPlan2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooter.HeightF = 26.12502!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(923.9583!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(147.9576!, 26.12502!)
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblNapomena})
        Me.ReportFooter.HeightF = 20.50003!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblNapomena
        '
        Me.lblNapomena.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblNapomena.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblNapomena.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblNapomena.LocationFloat = New DevExpress.Utils.PointFloat(116.6667!, 0.0!)
        Me.lblNapomena.Multiline = True
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNapomena.SizeF = New System.Drawing.SizeF(955.2504!, 20.50003!)
        Me.lblNapomena.StylePriority.UseBorderDashStyle = False
        Me.lblNapomena.StylePriority.UseBorders = False
        Me.lblNapomena.StylePriority.UseFont = False
        Me.lblNapomena.StylePriority.UseTextAlignment = False
        Me.lblNapomena.Text = "lblNapomena"
        Me.lblNapomena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BudgetObrazac1316Report
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.PageFooter, Me.ReportFooter})
        Me.DataMember = "DTBudzetasi1316"
        Me.DataSource = Me.DS_Reports1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "13.1"
        CType(Me.DS_Reports1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents DS_Reports1 As LineWin.DS_Reports
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblIndex As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRBR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPlan As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIzvrsenje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPlan2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldIndeks As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPlan2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldIzvrsenje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPlan As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPozicija As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldRBR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldBolde As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDjelatnost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOperativni As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSifDjelatnosti As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFond As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOrganizacijski As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFunkcionalni As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIdentifikacijski As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNazivBanke2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblObrazac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNadleznoMinistrastvo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPotrosackaJedinica As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOpcina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPeriod As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldKonto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKonto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblNapomena As DevExpress.XtraReports.UI.XRLabel
End Class
