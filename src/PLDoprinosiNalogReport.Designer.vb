<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PLDoprinosiNalogReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.Field3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line1 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line2 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line4 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line5 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line6 = New DevExpress.XtraReports.UI.XRLine()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Field12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line17 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line19 = New DevExpress.XtraReports.UI.XRLine()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line20 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line21 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line22 = New DevExpress.XtraReports.UI.XRLine()
        Me.Text1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNazivFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAdresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZipGrad = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line23 = New DevExpress.XtraReports.UI.XRLine()
        Me.Line24 = New DevExpress.XtraReports.UI.XRLine()
        Me.Text11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBrojRacuna = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBanka = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line25 = New DevExpress.XtraReports.UI.XRLine()
        Me.Text15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line26 = New DevExpress.XtraReports.UI.XRLine()
        Me.Text16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line27 = New DevExpress.XtraReports.UI.XRLine()
        Me.Text17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJIB = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPIB = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtNaslov = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.Text7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.Line28 = New DevExpress.XtraReports.UI.XRLine()
        Me.Text22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line29 = New DevExpress.XtraReports.UI.XRLine()
        Me.Text23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PlateDataSet1 = New LineWin.PlateDataSet()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        CType(Me.PlateDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Field3, Me.Field4, Me.Field5, Me.Field6, Me.Field7, Me.Field8, Me.Line1, Me.Line2, Me.Line4, Me.Line5, Me.Line6})
        Me.Detail.HeightF = 13.0!
        Me.Detail.Name = "Detail"
        '
        'Field3
        '
        Me.Field3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field3.CanGrow = False
        Me.Field3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DoprinosiNalozi.UplatniRacun")})
        Me.Field3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field3.LocationFloat = New DevExpress.Utils.PointFloat(182.0!, 0.0!)
        Me.Field3.Name = "Field3"
        Me.Field3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.Field3.SizeF = New System.Drawing.SizeF(134.0!, 13.0!)
        Me.Field3.StylePriority.UsePadding = False
        Me.Field3.Text = "Field3"
        Me.Field3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Field4
        '
        Me.Field4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field4.CanGrow = False
        Me.Field4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DoprinosiNalozi.Iznos", "{0:n2}")})
        Me.Field4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field4.LocationFloat = New DevExpress.Utils.PointFloat(518.0!, 0.0!)
        Me.Field4.Name = "Field4"
        Me.Field4.SizeF = New System.Drawing.SizeF(63.0!, 13.0!)
        Me.Field4.StylePriority.UseTextAlignment = False
        Me.Field4.Text = "Field4"
        Me.Field4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Field5
        '
        Me.Field5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field5.CanGrow = False
        Me.Field5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DoprinosiNalozi.VrstaPrihoda")})
        Me.Field5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field5.LocationFloat = New DevExpress.Utils.PointFloat(653.0!, 0.0!)
        Me.Field5.Name = "Field5"
        Me.Field5.SizeF = New System.Drawing.SizeF(67.0!, 13.0!)
        Me.Field5.Text = "Field5"
        Me.Field5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Field6
        '
        Me.Field6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field6.CanGrow = False
        Me.Field6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DoprinosiNalozi.SifOpcina")})
        Me.Field6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field6.LocationFloat = New DevExpress.Utils.PointFloat(587.0!, 0.0!)
        Me.Field6.Name = "Field6"
        Me.Field6.SizeF = New System.Drawing.SizeF(61.0!, 13.0!)
        Me.Field6.Text = "Field6"
        Me.Field6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Field7
        '
        Me.Field7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field7.CanGrow = False
        Me.Field7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DoprinosiNalozi.NadleznaBanka")})
        Me.Field7.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field7.LocationFloat = New DevExpress.Utils.PointFloat(320.0!, 0.0!)
        Me.Field7.Name = "Field7"
        Me.Field7.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.Field7.SizeF = New System.Drawing.SizeF(193.0!, 13.0!)
        Me.Field7.StylePriority.UsePadding = False
        Me.Field7.Text = "Field7"
        Me.Field7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Field8
        '
        Me.Field8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field8.CanGrow = False
        Me.Field8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DoprinosiNalozi.KantonOpcina")})
        Me.Field8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Field8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Field8.Name = "Field8"
        Me.Field8.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 0, 0, 0, 100.0!)
        Me.Field8.SizeF = New System.Drawing.SizeF(176.0!, 13.0!)
        Me.Field8.StylePriority.UsePadding = False
        Me.Field8.Text = "Field8"
        Me.Field8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Line1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line1.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.Line1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Line1.LocationFloat = New DevExpress.Utils.PointFloat(651.0!, 0.0!)
        Me.Line1.Name = "Line1"
        Me.Line1.SizeF = New System.Drawing.SizeF(2.0!, 12.0!)
        Me.Line1.StylePriority.UseBorders = False
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Line2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line2.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.Line2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Line2.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 0.0!)
        Me.Line2.Name = "Line2"
        Me.Line2.SizeF = New System.Drawing.SizeF(2.0!, 12.0!)
        Me.Line2.StylePriority.UseBorders = False
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Line4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line4.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.Line4.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Line4.LocationFloat = New DevExpress.Utils.PointFloat(516.0!, 1.0!)
        Me.Line4.Name = "Line4"
        Me.Line4.SizeF = New System.Drawing.SizeF(2.0!, 12.0!)
        Me.Line4.StylePriority.UseBorders = False
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Line5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line5.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.Line5.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Line5.LocationFloat = New DevExpress.Utils.PointFloat(318.0!, 0.0!)
        Me.Line5.Name = "Line5"
        Me.Line5.SizeF = New System.Drawing.SizeF(2.0!, 12.0!)
        Me.Line5.StylePriority.UseBorders = False
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Line6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line6.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.Line6.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Line6.LocationFloat = New DevExpress.Utils.PointFloat(179.0!, 0.0!)
        Me.Line6.Name = "Line6"
        Me.Line6.SizeF = New System.Drawing.SizeF(2.0!, 12.0!)
        Me.Line6.StylePriority.UseBorders = False
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Field12, Me.Line17, Me.Line19})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("PRIMALAC", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 19.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Field12
        '
        Me.Field12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field12.CanGrow = False
        Me.Field12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DoprinosiNalozi.PRIMALAC")})
        Me.Field12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Field12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field12.LocationFloat = New DevExpress.Utils.PointFloat(3.000005!, 3.000005!)
        Me.Field12.Name = "Field12"
        Me.Field12.SizeF = New System.Drawing.SizeF(312.0!, 13.0!)
        Me.Field12.Text = "Field12"
        Me.Field12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line17
        '
        Me.Line17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Line17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line17.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Line17.Name = "Line17"
        Me.Line17.SizeF = New System.Drawing.SizeF(726.0!, 2.0!)
        Me.Line17.StylePriority.UseBorders = False
        '
        'Line19
        '
        Me.Line19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Line19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line19.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Line19.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 17.0!)
        Me.Line19.Name = "Line19"
        Me.Line19.SizeF = New System.Drawing.SizeF(724.0!, 2.0!)
        Me.Line19.StylePriority.UseBorders = False
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.XrLabel2})
        Me.GroupFooter1.HeightF = 15.08333!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.Line20, Me.Line21, Me.Line22, Me.Text1, Me.lblNazivFirma, Me.lblAdresa, Me.lblZipGrad, Me.Line23, Me.Line24, Me.Text11, Me.Text12, Me.lblBrojRacuna, Me.lblBanka, Me.Line25, Me.Text15, Me.Line26, Me.Text16, Me.Line27, Me.Text17, Me.lblJIB, Me.lblPIB, Me.txtNaslov})
        Me.ReportHeader.HeightF = 205.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DoprinosiNalozi.DatumIsplate")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(546.0001!, 91.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(176.9999!, 15.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Line20
        '
        Me.Line20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line20.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Line20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line20.LocationFloat = New DevExpress.Utils.PointFloat(3.0!, 19.0!)
        Me.Line20.Name = "Line20"
        Me.Line20.SizeF = New System.Drawing.SizeF(273.0!, 2.0!)
        Me.Line20.StylePriority.UseBorders = False
        '
        'Line21
        '
        Me.Line21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Line21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line21.LocationFloat = New DevExpress.Utils.PointFloat(3.0!, 39.0!)
        Me.Line21.Name = "Line21"
        Me.Line21.SizeF = New System.Drawing.SizeF(273.0!, 2.0!)
        Me.Line21.StylePriority.UseBorders = False
        '
        'Line22
        '
        Me.Line22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line22.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Line22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line22.LocationFloat = New DevExpress.Utils.PointFloat(3.0!, 59.0!)
        Me.Line22.Name = "Line22"
        Me.Line22.SizeF = New System.Drawing.SizeF(273.0!, 2.0!)
        Me.Line22.StylePriority.UseBorders = False
        '
        'Text1
        '
        Me.Text1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text1.CanGrow = False
        Me.Text1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text1.LocationFloat = New DevExpress.Utils.PointFloat(3.0!, 63.0!)
        Me.Text1.Name = "Text1"
        Me.Text1.SizeF = New System.Drawing.SizeF(273.0!, 13.0!)
        Me.Text1.Text = "(naziv i sjedište uplatioca)"
        Me.Text1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblNazivFirma
        '
        Me.lblNazivFirma.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNazivFirma.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNazivFirma.CanGrow = False
        Me.lblNazivFirma.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblNazivFirma.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNazivFirma.LocationFloat = New DevExpress.Utils.PointFloat(7.0!, 3.0!)
        Me.lblNazivFirma.Name = "lblNazivFirma"
        Me.lblNazivFirma.SizeF = New System.Drawing.SizeF(265.0!, 13.0!)
        Me.lblNazivFirma.Text = "prvi red fddf fff g fg dd fgdfgdfg dfgg gffdg5gf4 gfr54"
        Me.lblNazivFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblAdresa
        '
        Me.lblAdresa.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAdresa.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdresa.CanGrow = False
        Me.lblAdresa.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblAdresa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdresa.LocationFloat = New DevExpress.Utils.PointFloat(7.0!, 23.0!)
        Me.lblAdresa.Name = "lblAdresa"
        Me.lblAdresa.SizeF = New System.Drawing.SizeF(265.0!, 13.0!)
        Me.lblAdresa.Text = "drugi red fddf fff g fg dd fgdfgdfg dfggfv fdfg fgfdgf"
        Me.lblAdresa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblZipGrad
        '
        Me.lblZipGrad.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblZipGrad.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblZipGrad.CanGrow = False
        Me.lblZipGrad.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblZipGrad.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblZipGrad.LocationFloat = New DevExpress.Utils.PointFloat(7.0!, 43.0!)
        Me.lblZipGrad.Name = "lblZipGrad"
        Me.lblZipGrad.SizeF = New System.Drawing.SizeF(265.0!, 13.0!)
        Me.lblZipGrad.Text = "treci red fddf fff g fg dd fgdfgdfg dfgg fdgfdfgd rffd"
        Me.lblZipGrad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line23
        '
        Me.Line23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Line23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line23.LocationFloat = New DevExpress.Utils.PointFloat(4.0!, 113.0!)
        Me.Line23.Name = "Line23"
        Me.Line23.SizeF = New System.Drawing.SizeF(166.0!, 2.0!)
        Me.Line23.StylePriority.UseBorders = False
        '
        'Line24
        '
        Me.Line24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Line24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line24.LocationFloat = New DevExpress.Utils.PointFloat(180.0!, 113.0!)
        Me.Line24.Name = "Line24"
        Me.Line24.SizeF = New System.Drawing.SizeF(199.0!, 2.0!)
        Me.Line24.StylePriority.UseBorders = False
        '
        'Text11
        '
        Me.Text11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text11.CanGrow = False
        Me.Text11.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text11.LocationFloat = New DevExpress.Utils.PointFloat(3.0!, 118.0!)
        Me.Text11.Name = "Text11"
        Me.Text11.SizeF = New System.Drawing.SizeF(166.0!, 13.0!)
        Me.Text11.Text = "(broj računa)"
        Me.Text11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text12
        '
        Me.Text12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text12.CanGrow = False
        Me.Text12.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text12.LocationFloat = New DevExpress.Utils.PointFloat(182.0!, 118.0!)
        Me.Text12.Name = "Text12"
        Me.Text12.SizeF = New System.Drawing.SizeF(197.0!, 13.0!)
        Me.Text12.Text = "(transakciona banka)"
        Me.Text12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblBrojRacuna
        '
        Me.lblBrojRacuna.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblBrojRacuna.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBrojRacuna.CanGrow = False
        Me.lblBrojRacuna.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblBrojRacuna.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBrojRacuna.LocationFloat = New DevExpress.Utils.PointFloat(3.0!, 95.0!)
        Me.lblBrojRacuna.Name = "lblBrojRacuna"
        Me.lblBrojRacuna.SizeF = New System.Drawing.SizeF(162.0!, 13.0!)
        Me.lblBrojRacuna.Text = "treci red fddf fff g fg dd fgdfgdfg dfgg fdgfdfgd rffd"
        Me.lblBrojRacuna.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblBanka
        '
        Me.lblBanka.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblBanka.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBanka.CanGrow = False
        Me.lblBanka.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblBanka.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBanka.LocationFloat = New DevExpress.Utils.PointFloat(182.0!, 95.0!)
        Me.lblBanka.Name = "lblBanka"
        Me.lblBanka.SizeF = New System.Drawing.SizeF(197.0!, 13.0!)
        Me.lblBanka.Text = "treci red fddf fff g fg dd fgdfgdfg dfgg fdgfdfgd rffd"
        Me.lblBanka.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Line25
        '
        Me.Line25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line25.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Line25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line25.LocationFloat = New DevExpress.Utils.PointFloat(546.0!, 19.0!)
        Me.Line25.Name = "Line25"
        Me.Line25.SizeF = New System.Drawing.SizeF(177.0!, 2.0!)
        Me.Line25.StylePriority.UseBorders = False
        '
        'Text15
        '
        Me.Text15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text15.CanGrow = False
        Me.Text15.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text15.LocationFloat = New DevExpress.Utils.PointFloat(550.0!, 23.0!)
        Me.Text15.Name = "Text15"
        Me.Text15.SizeF = New System.Drawing.SizeF(170.0!, 13.0!)
        Me.Text15.Text = "(JIB)"
        Me.Text15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Line26
        '
        Me.Line26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line26.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Line26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line26.LocationFloat = New DevExpress.Utils.PointFloat(546.0!, 63.0!)
        Me.Line26.Name = "Line26"
        Me.Line26.SizeF = New System.Drawing.SizeF(177.0!, 2.0!)
        Me.Line26.StylePriority.UseBorders = False
        '
        'Text16
        '
        Me.Text16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text16.CanGrow = False
        Me.Text16.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text16.LocationFloat = New DevExpress.Utils.PointFloat(550.0!, 67.0!)
        Me.Text16.Name = "Text16"
        Me.Text16.SizeF = New System.Drawing.SizeF(170.0!, 13.0!)
        Me.Text16.Text = "(poreski djelovodni broj)"
        Me.Text16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Line27
        '
        Me.Line27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line27.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line27.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Line27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line27.LocationFloat = New DevExpress.Utils.PointFloat(546.0!, 106.0!)
        Me.Line27.Name = "Line27"
        Me.Line27.SizeF = New System.Drawing.SizeF(177.0!, 2.0!)
        Me.Line27.StylePriority.UseBorders = False
        '
        'Text17
        '
        Me.Text17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text17.CanGrow = False
        Me.Text17.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text17.LocationFloat = New DevExpress.Utils.PointFloat(550.0!, 110.0!)
        Me.Text17.Name = "Text17"
        Me.Text17.SizeF = New System.Drawing.SizeF(170.0!, 13.0!)
        Me.Text17.Text = "(datum isplate plaća)"
        Me.Text17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblJIB
        '
        Me.lblJIB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblJIB.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblJIB.CanGrow = False
        Me.lblJIB.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblJIB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblJIB.LocationFloat = New DevExpress.Utils.PointFloat(550.0!, 3.0!)
        Me.lblJIB.Name = "lblJIB"
        Me.lblJIB.SizeF = New System.Drawing.SizeF(170.0!, 13.0!)
        Me.lblJIB.Text = "treci red fddf fff g fg dd fgdfgdfg dfgg fdgfdfgd rffd"
        Me.lblJIB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPIB
        '
        Me.lblPIB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblPIB.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPIB.CanGrow = False
        Me.lblPIB.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblPIB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPIB.LocationFloat = New DevExpress.Utils.PointFloat(550.0!, 47.0!)
        Me.lblPIB.Name = "lblPIB"
        Me.lblPIB.SizeF = New System.Drawing.SizeF(170.0!, 13.0!)
        Me.lblPIB.Text = "treci red fddf fff g fg dd fgdfgdfg dfgg fdgfdfgd rffd"
        Me.lblPIB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtNaslov
        '
        Me.txtNaslov.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNaslov.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtNaslov.CanGrow = False
        Me.txtNaslov.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.txtNaslov.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtNaslov.LocationFloat = New DevExpress.Utils.PointFloat(3.0!, 158.0!)
        Me.txtNaslov.Name = "txtNaslov"
        Me.txtNaslov.SizeF = New System.Drawing.SizeF(716.0!, 19.0!)
        Me.txtNaslov.Text = "Nalog za plaćanje doprinosa uz plaće fsfr3 4trfvgb4 5zdfg t54 bgtrz4zgvh546"
        Me.txtNaslov.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Text7, Me.Text6, Me.Text5, Me.Text4, Me.Text3, Me.Text2})
        Me.PageHeader.HeightF = 38.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Text7
        '
        Me.Text7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text7.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Text7.CanGrow = False
        Me.Text7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.000003!)
        Me.Text7.Name = "Text7"
        Me.Text7.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 0, 0, 0, 100.0!)
        Me.Text7.SizeF = New System.Drawing.SizeF(181.0!, 35.99998!)
        Me.Text7.StylePriority.UseBorders = False
        Me.Text7.StylePriority.UsePadding = False
        Me.Text7.StylePriority.UseTextAlignment = False
        Me.Text7.Text = "Kanton/Općina"
        Me.Text7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Text6
        '
        Me.Text6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text6.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Text6.CanGrow = False
        Me.Text6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text6.LocationFloat = New DevExpress.Utils.PointFloat(181.0!, 2.000003!)
        Me.Text6.Name = "Text6"
        Me.Text6.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.Text6.SizeF = New System.Drawing.SizeF(139.0!, 36.0!)
        Me.Text6.StylePriority.UseBorders = False
        Me.Text6.StylePriority.UsePadding = False
        Me.Text6.StylePriority.UseTextAlignment = False
        Me.Text6.Text = "Uplatni račun"
        Me.Text6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Text5
        '
        Me.Text5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text5.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Text5.CanGrow = False
        Me.Text5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text5.LocationFloat = New DevExpress.Utils.PointFloat(518.0!, 2.000003!)
        Me.Text5.Name = "Text5"
        Me.Text5.SizeF = New System.Drawing.SizeF(68.99994!, 35.99998!)
        Me.Text5.StylePriority.UseBorders = False
        Me.Text5.StylePriority.UseTextAlignment = False
        Me.Text5.Text = "Iznos za uplatu"
        Me.Text5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text4
        '
        Me.Text4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text4.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Text4.CanGrow = False
        Me.Text4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text4.LocationFloat = New DevExpress.Utils.PointFloat(653.0001!, 2.000003!)
        Me.Text4.Name = "Text4"
        Me.Text4.SizeF = New System.Drawing.SizeF(72.99988!, 35.99998!)
        Me.Text4.StylePriority.UseBorders = False
        Me.Text4.StylePriority.UseTextAlignment = False
        Me.Text4.Text = "Vrsta prihoda"
        Me.Text4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text3
        '
        Me.Text3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text3.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Text3.CanGrow = False
        Me.Text3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text3.LocationFloat = New DevExpress.Utils.PointFloat(587.0!, 2.000003!)
        Me.Text3.Name = "Text3"
        Me.Text3.SizeF = New System.Drawing.SizeF(66.00006!, 35.99998!)
        Me.Text3.StylePriority.UseBorders = False
        Me.Text3.StylePriority.UseTextAlignment = False
        Me.Text3.Text = "Općina"
        Me.Text3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text2
        '
        Me.Text2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text2.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Text2.CanGrow = False
        Me.Text2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text2.LocationFloat = New DevExpress.Utils.PointFloat(320.0!, 2.000003!)
        Me.Text2.Name = "Text2"
        Me.Text2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.Text2.SizeF = New System.Drawing.SizeF(197.9999!, 35.99998!)
        Me.Text2.StylePriority.UseBorders = False
        Me.Text2.StylePriority.UsePadding = False
        Me.Text2.StylePriority.UseTextAlignment = False
        Me.Text2.Text = "Nadležna banka"
        Me.Text2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Line28, Me.Text22, Me.Line29, Me.Text23, Me.Text24})
        Me.ReportFooter.HeightF = 57.0!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.PrintAtBottom = True
        '
        'Line28
        '
        Me.Line28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line28.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line28.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Line28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line28.LocationFloat = New DevExpress.Utils.PointFloat(2.0!, 30.0!)
        Me.Line28.Name = "Line28"
        Me.Line28.SizeF = New System.Drawing.SizeF(164.0!, 2.0!)
        Me.Line28.StylePriority.UseBorders = False
        '
        'Text22
        '
        Me.Text22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text22.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text22.CanGrow = False
        Me.Text22.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text22.LocationFloat = New DevExpress.Utils.PointFloat(7.000001!, 34.00002!)
        Me.Text22.Name = "Text22"
        Me.Text22.SizeF = New System.Drawing.SizeF(158.0!, 13.0!)
        Me.Text22.Text = "mjesto i datum rffsdfedfsd"
        Me.Text22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Line29
        '
        Me.Line29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line29.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Line29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Line29.LocationFloat = New DevExpress.Utils.PointFloat(558.0!, 30.0!)
        Me.Line29.Name = "Line29"
        Me.Line29.SizeF = New System.Drawing.SizeF(164.0!, 2.0!)
        Me.Line29.StylePriority.UseBorders = False
        '
        'Text23
        '
        Me.Text23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text23.CanGrow = False
        Me.Text23.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text23.LocationFloat = New DevExpress.Utils.PointFloat(564.0001!, 34.00002!)
        Me.Text23.Name = "Text23"
        Me.Text23.SizeF = New System.Drawing.SizeF(158.0!, 13.0!)
        Me.Text23.Text = "ovlaštena osoba vfdfwe fcdsdf"
        Me.Text23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text24
        '
        Me.Text24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text24.CanGrow = False
        Me.Text24.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Text24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text24.LocationFloat = New DevExpress.Utils.PointFloat(344.0!, 29.99999!)
        Me.Text24.Name = "Text24"
        Me.Text24.SizeF = New System.Drawing.SizeF(35.0!, 13.0!)
        Me.Text24.Text = "M.P."
        Me.Text24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine4, Me.txtUser, Me.XrPageInfo1, Me.txtCopyRight})
        Me.PageFooter.HeightF = 19.38165!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrLine4
        '
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(727.9999!, 2.083333!)
        '
        'txtUser
        '
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(427.4999!, 2.09!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(300.5001!, 17.29157!)
        Me.txtUser.StylePriority.UseFont = False
        Me.txtUser.StylePriority.UseTextAlignment = False
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(312.0!, 2.090073!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.RunningBand = Me.GroupHeader1
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(99.99997!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtCopyRight
        '
        Me.txtCopyRight.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.09!)
        Me.txtCopyRight.Name = "txtCopyRight"
        Me.txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(276.0!, 17.29163!)
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.HeightF = 39.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.HeightF = 50.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'PlateDataSet1
        '
        Me.PlateDataSet1.DataSetName = "PlateDataSet"
        Me.PlateDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XrLabel2
        '
        Me.XrLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DoprinosiNalozi.Iznos")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(468.0001!, 2.083333!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(113.0!, 13.0!)
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel2.Summary = XrSummary1
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(727.9999!, 2.083333!)
        '
        'PLDoprinosiNalogReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.GroupHeader1, Me.GroupFooter1, Me.ReportHeader, Me.PageHeader, Me.ReportFooter, Me.PageFooter, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "DoprinosiNalozi"
        Me.DataSource = Me.PlateDataSet1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(59, 39, 39, 50)
        Me.PageHeight = 1168
        Me.PageWidth = 826
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.2"
        CType(Me.PlateDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Field3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Line1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents Field12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Line17 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line19 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents Line20 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line21 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line22 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Text1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNazivFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAdresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZipGrad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Line23 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Line24 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Text11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBrojRacuna As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBanka As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Line25 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Text15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Line26 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Text16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Line27 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Text17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJIB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPIB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtNaslov As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents Text7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents Line28 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Text22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Line29 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Text23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PlateDataSet1 As LineWin.PlateDataSet
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
End Class
