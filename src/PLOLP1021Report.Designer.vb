<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PLOLP1021Report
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

    'Required by the Report Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.Field2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field55 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field56 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field57 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.txtDio1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtJIBPoslodavca = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFirma1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFirma2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFirma3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtJMBZaposlenog = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field53 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Field54 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDio2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text54 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text55 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtKol6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtKol8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtKol12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtKol13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtKol14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text52 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtKol15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtGodina = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDonjiTekst = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.PlateDataSet1 = New PlateDataSet()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me.PlateDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Field2, Me.Field3, Me.Field4, Me.Field5, Me.Field9, Me.Field10, Me.Field11, Me.Field12, Me.Field13, Me.Field14, Me.Field17, Me.Field18, Me.Field23, Me.Field24, Me.Field55, Me.Field56, Me.Field57})
        Me.Detail.HeightF = 18.0!
        Me.Detail.Name = "Detail"
        '
        'Field2
        '
        Me.Field2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F03_VRSTAISPLATE")})
        Me.Field2.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field2.LocationFloat = New DevExpress.Utils.PointFloat(114.9164!, 0.0!)
        Me.Field2.Name = "Field2"
        Me.Field2.SizeF = New System.Drawing.SizeF(54.00003!, 18.0!)
        Me.Field2.StylePriority.UseTextAlignment = False
        Me.Field2.Text = "Field2"
        Me.Field2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Field3
        '
        Me.Field3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F02_MJESECGODINA")})
        Me.Field3.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field3.LocationFloat = New DevExpress.Utils.PointFloat(370.9165!, 0.0!)
        Me.Field3.Name = "Field3"
        Me.Field3.SizeF = New System.Drawing.SizeF(59.99991!, 18.0!)
        Me.Field3.StylePriority.UseTextAlignment = False
        Me.Field3.Text = "Field3"
        Me.Field3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Field4
        '
        Me.Field4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F01_MJESEC")})
        Me.Field4.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Field4.Name = "Field4"
        Me.Field4.SizeF = New System.Drawing.SizeF(53.00002!, 18.0!)
        Me.Field4.StylePriority.UseTextAlignment = False
        Me.Field4.Text = "Field4"
        Me.Field4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Field5
        '
        Me.Field5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F17_DATUMISPLATE", "{0:dd.MM.yy.}")})
        Me.Field5.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field5.LocationFloat = New DevExpress.Utils.PointFloat(53.0!, 0.0!)
        Me.Field5.Name = "Field5"
        Me.Field5.SizeF = New System.Drawing.SizeF(61.91637!, 18.0!)
        Me.Field5.StylePriority.UseTextAlignment = False
        Me.Field5.Text = "Field5"
        Me.Field5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Field9
        '
        Me.Field9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F16_NETONETO", "{0:n2}")})
        Me.Field9.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field9.LocationFloat = New DevExpress.Utils.PointFloat(1002.917!, 0.0!)
        Me.Field9.Name = "Field9"
        Me.Field9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field9.SizeF = New System.Drawing.SizeF(66.0!, 18.0!)
        Me.Field9.StylePriority.UsePadding = False
        Me.Field9.StylePriority.UseTextAlignment = False
        Me.Field9.Text = "Field9"
        Me.Field9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field10
        '
        Me.Field10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F06_BRUTO", "{0:n2}")})
        Me.Field10.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field10.LocationFloat = New DevExpress.Utils.PointFloat(300.9164!, 0.0!)
        Me.Field10.Name = "Field10"
        Me.Field10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field10.SizeF = New System.Drawing.SizeF(69.99994!, 18.0!)
        Me.Field10.StylePriority.UsePadding = False
        Me.Field10.StylePriority.UseTextAlignment = False
        Me.Field10.Text = "Field10"
        Me.Field10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field11
        '
        Me.Field11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F07_PIO", "{0:n2}")})
        Me.Field11.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field11.LocationFloat = New DevExpress.Utils.PointFloat(430.9164!, 0.0!)
        Me.Field11.Name = "Field11"
        Me.Field11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field11.SizeF = New System.Drawing.SizeF(62.00009!, 18.0!)
        Me.Field11.StylePriority.UsePadding = False
        Me.Field11.StylePriority.UseTextAlignment = False
        Me.Field11.Text = "Field11"
        Me.Field11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field12
        '
        Me.Field12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F08_ZDR", "{0:n2}")})
        Me.Field12.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field12.LocationFloat = New DevExpress.Utils.PointFloat(492.9165!, 0.0!)
        Me.Field12.Name = "Field12"
        Me.Field12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field12.SizeF = New System.Drawing.SizeF(62.0!, 18.0!)
        Me.Field12.StylePriority.UsePadding = False
        Me.Field12.StylePriority.UseTextAlignment = False
        Me.Field12.Text = "Field12"
        Me.Field12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field13
        '
        Me.Field13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field13.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F09_NEZ", "{0:n2}")})
        Me.Field13.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field13.LocationFloat = New DevExpress.Utils.PointFloat(554.9166!, 0.0!)
        Me.Field13.Name = "Field13"
        Me.Field13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field13.SizeF = New System.Drawing.SizeF(63.99988!, 18.0!)
        Me.Field13.StylePriority.UsePadding = False
        Me.Field13.StylePriority.UseTextAlignment = False
        Me.Field13.Text = "Field13"
        Me.Field13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field14
        '
        Me.Field14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field14.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F15_IZNOSPOREZA", "{0:n2}")})
        Me.Field14.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field14.LocationFloat = New DevExpress.Utils.PointFloat(939.9166!, 0.0!)
        Me.Field14.Name = "Field14"
        Me.Field14.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field14.SizeF = New System.Drawing.SizeF(63.00012!, 18.0!)
        Me.Field14.StylePriority.UsePadding = False
        Me.Field14.StylePriority.UseTextAlignment = False
        Me.Field14.Text = "Field14"
        Me.Field14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field17
        '
        Me.Field17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field17.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F11_NETOPRIJEPOR", "{0:n2}")})
        Me.Field17.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field17.LocationFloat = New DevExpress.Utils.PointFloat(681.9166!, 0.0!)
        Me.Field17.Name = "Field17"
        Me.Field17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field17.SizeF = New System.Drawing.SizeF(64.0!, 18.0!)
        Me.Field17.StylePriority.UsePadding = False
        Me.Field17.StylePriority.UseTextAlignment = False
        Me.Field17.Text = "Field17"
        Me.Field17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field18
        '
        Me.Field18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field18.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F13_IZNOSODBITKA", "{0:n2}")})
        Me.Field18.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field18.LocationFloat = New DevExpress.Utils.PointFloat(807.9165!, 0.0!)
        Me.Field18.Name = "Field18"
        Me.Field18.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field18.SizeF = New System.Drawing.SizeF(64.00018!, 18.0!)
        Me.Field18.StylePriority.UsePadding = False
        Me.Field18.StylePriority.UseTextAlignment = False
        Me.Field18.Text = "Field18"
        Me.Field18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field23
        '
        Me.Field23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field23.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F04_IZNOSNOVCA", "{0:n2}")})
        Me.Field23.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field23.LocationFloat = New DevExpress.Utils.PointFloat(168.9164!, 0.0!)
        Me.Field23.Name = "Field23"
        Me.Field23.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field23.SizeF = New System.Drawing.SizeF(68.0!, 18.0!)
        Me.Field23.StylePriority.UsePadding = False
        Me.Field23.StylePriority.UseTextAlignment = False
        Me.Field23.Text = "Field23"
        Me.Field23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field24
        '
        Me.Field24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field24.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F05_IZNOSSTVARI", "{0:n2}")})
        Me.Field24.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field24.LocationFloat = New DevExpress.Utils.PointFloat(236.9164!, 0.0!)
        Me.Field24.Name = "Field24"
        Me.Field24.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field24.SizeF = New System.Drawing.SizeF(64.0!, 18.0!)
        Me.Field24.StylePriority.UsePadding = False
        Me.Field24.StylePriority.UseTextAlignment = False
        Me.Field24.Text = "Field24"
        Me.Field24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field55
        '
        Me.Field55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field55.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field55.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field55.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F10_DOPRUKUPNO", "{0:n2}")})
        Me.Field55.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field55.LocationFloat = New DevExpress.Utils.PointFloat(618.9165!, 0.0!)
        Me.Field55.Name = "Field55"
        Me.Field55.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field55.SizeF = New System.Drawing.SizeF(62.99969!, 18.0!)
        Me.Field55.StylePriority.UsePadding = False
        Me.Field55.StylePriority.UseTextAlignment = False
        Me.Field55.Text = "Field55"
        Me.Field55.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field56
        '
        Me.Field56.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field56.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field56.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field56.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F14_OSNOVICAPOREZA", "{0:n2}")})
        Me.Field56.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field56.LocationFloat = New DevExpress.Utils.PointFloat(871.9166!, 0.0!)
        Me.Field56.Name = "Field56"
        Me.Field56.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.Field56.SizeF = New System.Drawing.SizeF(68.0!, 18.0!)
        Me.Field56.StylePriority.UsePadding = False
        Me.Field56.StylePriority.UseTextAlignment = False
        Me.Field56.Text = "Field56"
        Me.Field56.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Field57
        '
        Me.Field57.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field57.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field57.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field57.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.F12_KOEFODBITKA", "{0:n2}")})
        Me.Field57.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Field57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field57.LocationFloat = New DevExpress.Utils.PointFloat(745.9166!, 0.0!)
        Me.Field57.Name = "Field57"
        Me.Field57.SizeF = New System.Drawing.SizeF(61.99994!, 18.0!)
        Me.Field57.StylePriority.UseTextAlignment = False
        Me.Field57.Text = "Field57"
        Me.Field57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.XrLine2, Me.XrLine1, Me.txtDio1, Me.txtJIBPoslodavca, Me.txtFirma1, Me.Text23, Me.txtFirma2, Me.Text24, Me.txtFirma3, Me.txtJMBZaposlenog, Me.Text26, Me.Text27, Me.Field50, Me.Field51, Me.Field53, Me.Field54, Me.txtDio2, Me.Text7, Me.Text20, Me.Text8, Me.Text29, Me.Text54, Me.Text55, Me.Text9, Me.Text30, Me.Text10, Me.Text31, Me.Text11, Me.txtKol6, Me.Text12, Me.Text35, Me.Text13, Me.txtKol8, Me.Text14, Me.Text37, Me.Text15, Me.Text38, Me.Text16, Me.Text39, Me.Text17, Me.txtKol12, Me.Text18, Me.txtKol13, Me.Text33, Me.txtKol14, Me.Text52, Me.txtKol15, Me.Text42, Me.Text47, Me.Text51, Me.Text46, Me.Text5, Me.Text21, Me.txtGodina, Me.Text19, Me.Text3})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("JMB", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WholePage
        Me.GroupHeader1.HeightF = 363.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 0, 0, 0, 100.0!)
        Me.GroupHeader1.StylePriority.UsePadding = False
        '
        'XrLabel1
        '
        Me.XrLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XrLabel1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(370.9165!, 277.9998!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(311.0!, 16.0!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Doprinosi iz osnovice (na teret zaposlenika)"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLine2
        '
        Me.XrLine2.BackColor = System.Drawing.Color.Black
        Me.XrLine2.BorderWidth = 2.0!
        Me.XrLine2.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine2.LineWidth = 2.0!
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 130.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(2.0!, 124.0!)
        Me.XrLine2.StylePriority.UseBackColor = False
        Me.XrLine2.StylePriority.UseBorderWidth = False
        '
        'XrLine1
        '
        Me.XrLine1.BackColor = System.Drawing.Color.Black
        Me.XrLine1.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine1.LineWidth = 2.0!
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(1066.917!, 130.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(2.0!, 124.0!)
        Me.XrLine1.StylePriority.UseBackColor = False
        '
        'txtDio1
        '
        Me.txtDio1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDio1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtDio1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDio1.BorderWidth = 2.0!
        Me.txtDio1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtDio1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtDio1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 100.0!)
        Me.txtDio1.Name = "txtDio1"
        Me.txtDio1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 6, 0, 100.0!)
        Me.txtDio1.SizeF = New System.Drawing.SizeF(1069.0!, 30.0!)
        Me.txtDio1.StylePriority.UseBorders = False
        Me.txtDio1.StylePriority.UseBorderWidth = False
        Me.txtDio1.StylePriority.UsePadding = False
        Me.txtDio1.StylePriority.UseTextAlignment = False
        Me.txtDio1.Text = "Dio  1 - Podatci o poslodavcu/isplatiocu i poreznom obvezniku"
        Me.txtDio1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtJIBPoslodavca
        '
        Me.txtJIBPoslodavca.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJIBPoslodavca.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtJIBPoslodavca.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.txtJIBPoslodavca.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtJIBPoslodavca.LocationFloat = New DevExpress.Utils.PointFloat(2.0!, 130.0!)
        Me.txtJIBPoslodavca.Name = "txtJIBPoslodavca"
        Me.txtJIBPoslodavca.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 0, 0, 0, 100.0!)
        Me.txtJIBPoslodavca.SizeF = New System.Drawing.SizeF(528.5418!, 20.0!)
        Me.txtJIBPoslodavca.StylePriority.UsePadding = False
        Me.txtJIBPoslodavca.StylePriority.UseTextAlignment = False
        Me.txtJIBPoslodavca.Text = "1) JIB/JMB poslodavca/isplatioca"
        Me.txtJIBPoslodavca.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtFirma1
        '
        Me.txtFirma1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFirma1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFirma1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtFirma1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFirma1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFirma1.LocationFloat = New DevExpress.Utils.PointFloat(1.999998!, 150.0!)
        Me.txtFirma1.Name = "txtFirma1"
        Me.txtFirma1.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
        Me.txtFirma1.SizeF = New System.Drawing.SizeF(528.5417!, 21.0!)
        Me.txtFirma1.StylePriority.UseBorders = False
        Me.txtFirma1.StylePriority.UsePadding = False
        Me.txtFirma1.StylePriority.UseTextAlignment = False
        Me.txtFirma1.Text = "txtFirma1"
        Me.txtFirma1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Text23
        '
        Me.Text23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text23.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text23.LocationFloat = New DevExpress.Utils.PointFloat(1.999998!, 171.0!)
        Me.Text23.Name = "Text23"
        Me.Text23.SizeF = New System.Drawing.SizeF(528.5418!, 21.0!)
        Me.Text23.StylePriority.UseTextAlignment = False
        Me.Text23.Text = "2) Naziv"
        Me.Text23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtFirma2
        '
        Me.txtFirma2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFirma2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFirma2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtFirma2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFirma2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFirma2.LocationFloat = New DevExpress.Utils.PointFloat(1.999978!, 192.0!)
        Me.txtFirma2.Name = "txtFirma2"
        Me.txtFirma2.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
        Me.txtFirma2.SizeF = New System.Drawing.SizeF(528.5417!, 21.0!)
        Me.txtFirma2.StylePriority.UseBorders = False
        Me.txtFirma2.StylePriority.UsePadding = False
        Me.txtFirma2.StylePriority.UseTextAlignment = False
        Me.txtFirma2.Text = "txtFirma2"
        Me.txtFirma2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Text24
        '
        Me.Text24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text24.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text24.LocationFloat = New DevExpress.Utils.PointFloat(1.999998!, 213.0!)
        Me.Text24.Name = "Text24"
        Me.Text24.SizeF = New System.Drawing.SizeF(528.5417!, 20.00002!)
        Me.Text24.StylePriority.UseTextAlignment = False
        Me.Text24.Text = "3) Adresa sjedišta"
        Me.Text24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtFirma3
        '
        Me.txtFirma3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFirma3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFirma3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtFirma3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFirma3.LocationFloat = New DevExpress.Utils.PointFloat(1.999998!, 233.0!)
        Me.txtFirma3.Name = "txtFirma3"
        Me.txtFirma3.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
        Me.txtFirma3.SizeF = New System.Drawing.SizeF(528.5417!, 21.0!)
        Me.txtFirma3.StylePriority.UsePadding = False
        Me.txtFirma3.StylePriority.UseTextAlignment = False
        Me.txtFirma3.Text = "txtFirma3"
        Me.txtFirma3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtJMBZaposlenog
        '
        Me.txtJMBZaposlenog.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJMBZaposlenog.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtJMBZaposlenog.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.txtJMBZaposlenog.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.txtJMBZaposlenog.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtJMBZaposlenog.LocationFloat = New DevExpress.Utils.PointFloat(530.5417!, 130.0!)
        Me.txtJMBZaposlenog.Name = "txtJMBZaposlenog"
        Me.txtJMBZaposlenog.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 0, 0, 0, 100.0!)
        Me.txtJMBZaposlenog.SizeF = New System.Drawing.SizeF(536.3749!, 20.0!)
        Me.txtJMBZaposlenog.StylePriority.UseBorders = False
        Me.txtJMBZaposlenog.StylePriority.UsePadding = False
        Me.txtJMBZaposlenog.StylePriority.UseTextAlignment = False
        Me.txtJMBZaposlenog.Text = "4) JMB zaposlenika"
        Me.txtJMBZaposlenog.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Text26
        '
        Me.Text26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text26.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text26.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.Text26.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text26.LocationFloat = New DevExpress.Utils.PointFloat(530.5417!, 171.0!)
        Me.Text26.Name = "Text26"
        Me.Text26.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 0, 0, 0, 100.0!)
        Me.Text26.SizeF = New System.Drawing.SizeF(325.4583!, 20.99995!)
        Me.Text26.StylePriority.UseBorders = False
        Me.Text26.StylePriority.UsePadding = False
        Me.Text26.StylePriority.UseTextAlignment = False
        Me.Text26.Text = "5) Prezime i Ime"
        Me.Text26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Text27
        '
        Me.Text27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text27.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text27.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.Text27.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text27.LocationFloat = New DevExpress.Utils.PointFloat(530.5417!, 213.0!)
        Me.Text27.Name = "Text27"
        Me.Text27.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 0, 0, 0, 100.0!)
        Me.Text27.SizeF = New System.Drawing.SizeF(325.4583!, 20.0!)
        Me.Text27.StylePriority.UseBorders = False
        Me.Text27.StylePriority.UsePadding = False
        Me.Text27.StylePriority.UseTextAlignment = False
        Me.Text27.Text = "6) Adresa prebivališta"
        Me.Text27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Field50
        '
        Me.Field50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field50.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field50.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field50.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.JMB")})
        Me.Field50.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Field50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field50.LocationFloat = New DevExpress.Utils.PointFloat(530.5417!, 150.0!)
        Me.Field50.Name = "Field50"
        Me.Field50.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
        Me.Field50.SizeF = New System.Drawing.SizeF(536.3749!, 21.0!)
        Me.Field50.StylePriority.UseBorders = False
        Me.Field50.StylePriority.UsePadding = False
        Me.Field50.StylePriority.UseTextAlignment = False
        Me.Field50.Text = "Field50"
        Me.Field50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Field51
        '
        Me.Field51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field51.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field51.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Field51.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.IMEPREZIME")})
        Me.Field51.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Field51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field51.LocationFloat = New DevExpress.Utils.PointFloat(530.5417!, 192.0!)
        Me.Field51.Name = "Field51"
        Me.Field51.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
        Me.Field51.SizeF = New System.Drawing.SizeF(536.3749!, 21.0!)
        Me.Field51.StylePriority.UseBorders = False
        Me.Field51.StylePriority.UsePadding = False
        Me.Field51.StylePriority.UseTextAlignment = False
        Me.Field51.Text = "Field51"
        Me.Field51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Field53
        '
        Me.Field53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field53.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field53.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.Field53.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.ADRESA")})
        Me.Field53.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Field53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field53.LocationFloat = New DevExpress.Utils.PointFloat(530.5417!, 233.0!)
        Me.Field53.Name = "Field53"
        Me.Field53.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 0, 0, 0, 100.0!)
        Me.Field53.SizeF = New System.Drawing.SizeF(315.4583!, 21.0!)
        Me.Field53.StylePriority.UseBorders = False
        Me.Field53.StylePriority.UsePadding = False
        Me.Field53.StylePriority.UseTextAlignment = False
        Me.Field53.Text = "Field53"
        Me.Field53.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Field54
        '
        Me.Field54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Field54.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field54.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SYNOLIA1022.GRAD")})
        Me.Field54.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Field54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Field54.LocationFloat = New DevExpress.Utils.PointFloat(846.0001!, 233.0!)
        Me.Field54.Name = "Field54"
        Me.Field54.SizeF = New System.Drawing.SizeF(220.9166!, 21.0!)
        Me.Field54.StylePriority.UseTextAlignment = False
        Me.Field54.Text = "Field54"
        Me.Field54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtDio2
        '
        Me.txtDio2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDio2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtDio2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDio2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtDio2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtDio2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 254.0!)
        Me.txtDio2.Name = "txtDio2"
        Me.txtDio2.SizeF = New System.Drawing.SizeF(1069.0!, 24.0!)
        Me.txtDio2.StylePriority.UseBorders = False
        Me.txtDio2.StylePriority.UseTextAlignment = False
        Me.txtDio2.Text = "Dio  2 - Podatci o prihodima, doprinosima i porezu"
        Me.txtDio2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text7
        '
        Me.Text7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Text7.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 278.0!)
        Me.Text7.Name = "Text7"
        Me.Text7.SizeF = New System.Drawing.SizeF(53.00002!, 16.0!)
        Me.Text7.StylePriority.UseBorders = False
        Me.Text7.StylePriority.UseTextAlignment = False
        Me.Text7.Text = "1)"
        Me.Text7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text20
        '
        Me.Text20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text20.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text20.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text20.CanGrow = False
        Me.Text20.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text20.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 294.0!)
        Me.Text20.Name = "Text20"
        Me.Text20.SizeF = New System.Drawing.SizeF(53.00002!, 68.99997!)
        Me.Text20.StylePriority.UseBorders = False
        Me.Text20.Text = "R.Br."
        Me.Text20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text8
        '
        Me.Text8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text8.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text8.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text8.LocationFloat = New DevExpress.Utils.PointFloat(53.0!, 278.0!)
        Me.Text8.Name = "Text8"
        Me.Text8.SizeF = New System.Drawing.SizeF(61.91652!, 16.0!)
        Me.Text8.StylePriority.UseBorders = False
        Me.Text8.StylePriority.UseTextAlignment = False
        Me.Text8.Text = "2)"
        Me.Text8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text29
        '
        Me.Text29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text29.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text29.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text29.CanGrow = False
        Me.Text29.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text29.LocationFloat = New DevExpress.Utils.PointFloat(53.00003!, 294.0!)
        Me.Text29.Name = "Text29"
        Me.Text29.SizeF = New System.Drawing.SizeF(61.91648!, 68.99997!)
        Me.Text29.StylePriority.UseBorders = False
        Me.Text29.Text = "Datum isplate"
        Me.Text29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text54
        '
        Me.Text54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text54.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text54.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text54.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text54.LocationFloat = New DevExpress.Utils.PointFloat(114.9165!, 278.0!)
        Me.Text54.Name = "Text54"
        Me.Text54.SizeF = New System.Drawing.SizeF(54.00003!, 16.0!)
        Me.Text54.StylePriority.UseBorders = False
        Me.Text54.StylePriority.UseTextAlignment = False
        Me.Text54.Text = "3)"
        Me.Text54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text55
        '
        Me.Text55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text55.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text55.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text55.CanGrow = False
        Me.Text55.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text55.LocationFloat = New DevExpress.Utils.PointFloat(114.9165!, 293.9996!)
        Me.Text55.Name = "Text55"
        Me.Text55.SizeF = New System.Drawing.SizeF(54.00003!, 68.99994!)
        Me.Text55.StylePriority.UseBorders = False
        Me.Text55.Text = "Vrsta isplate"
        Me.Text55.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text9
        '
        Me.Text9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text9.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text9.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text9.LocationFloat = New DevExpress.Utils.PointFloat(168.9165!, 277.9996!)
        Me.Text9.Name = "Text9"
        Me.Text9.SizeF = New System.Drawing.SizeF(67.99989!, 16.0!)
        Me.Text9.StylePriority.UseBorders = False
        Me.Text9.StylePriority.UseTextAlignment = False
        Me.Text9.Text = "4)"
        Me.Text9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text30
        '
        Me.Text30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text30.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text30.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text30.CanGrow = False
        Me.Text30.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text30.LocationFloat = New DevExpress.Utils.PointFloat(168.9165!, 293.9996!)
        Me.Text30.Name = "Text30"
        Me.Text30.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 0, 0, 100.0!)
        Me.Text30.SizeF = New System.Drawing.SizeF(67.99988!, 68.99994!)
        Me.Text30.StylePriority.UseBorders = False
        Me.Text30.StylePriority.UsePadding = False
        Me.Text30.Text = "Prihod u KM"
        Me.Text30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text10
        '
        Me.Text10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text10.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text10.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text10.LocationFloat = New DevExpress.Utils.PointFloat(236.9164!, 277.9996!)
        Me.Text10.Name = "Text10"
        Me.Text10.SizeF = New System.Drawing.SizeF(63.99997!, 16.0!)
        Me.Text10.StylePriority.UseBorders = False
        Me.Text10.StylePriority.UseTextAlignment = False
        Me.Text10.Text = "5)"
        Me.Text10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text31
        '
        Me.Text31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text31.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text31.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text31.CanGrow = False
        Me.Text31.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text31.LocationFloat = New DevExpress.Utils.PointFloat(236.9164!, 293.9997!)
        Me.Text31.Name = "Text31"
        Me.Text31.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.Text31.SizeF = New System.Drawing.SizeF(64.0!, 68.99994!)
        Me.Text31.StylePriority.UseBorders = False
        Me.Text31.StylePriority.UsePadding = False
        Me.Text31.Text = "Iznos prihoda u stvarima ili uslugama"
        Me.Text31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text11
        '
        Me.Text11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text11.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text11.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text11.LocationFloat = New DevExpress.Utils.PointFloat(300.9164!, 277.9997!)
        Me.Text11.Name = "Text11"
        Me.Text11.SizeF = New System.Drawing.SizeF(70.0!, 16.0!)
        Me.Text11.StylePriority.UseBorders = False
        Me.Text11.StylePriority.UseTextAlignment = False
        Me.Text11.Text = "6)"
        Me.Text11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtKol6
        '
        Me.txtKol6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKol6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtKol6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtKol6.CanGrow = False
        Me.txtKol6.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.txtKol6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtKol6.LocationFloat = New DevExpress.Utils.PointFloat(300.9165!, 293.9997!)
        Me.txtKol6.Multiline = True
        Me.txtKol6.Name = "txtKol6"
        Me.txtKol6.SizeF = New System.Drawing.SizeF(69.99994!, 68.99988!)
        Me.txtKol6.StylePriority.UseBorders = False
        Me.txtKol6.Text = "Bruto plaća / naknada" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(4+5)"
        Me.txtKol6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text12
        '
        Me.Text12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text12.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text12.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text12.LocationFloat = New DevExpress.Utils.PointFloat(370.9164!, 294.0!)
        Me.Text12.Name = "Text12"
        Me.Text12.SizeF = New System.Drawing.SizeF(60.0!, 15.0!)
        Me.Text12.StylePriority.UseBorders = False
        Me.Text12.StylePriority.UseTextAlignment = False
        Me.Text12.Text = "7)"
        Me.Text12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text35
        '
        Me.Text35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text35.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text35.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text35.CanGrow = False
        Me.Text35.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text35.LocationFloat = New DevExpress.Utils.PointFloat(370.9164!, 309.0!)
        Me.Text35.Name = "Text35"
        Me.Text35.SizeF = New System.Drawing.SizeF(60.00003!, 53.99994!)
        Me.Text35.StylePriority.UseBorders = False
        Me.Text35.Text = "Ukupna stopa za doprinose"
        Me.Text35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text13
        '
        Me.Text13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text13.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text13.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text13.LocationFloat = New DevExpress.Utils.PointFloat(430.9165!, 293.9998!)
        Me.Text13.Name = "Text13"
        Me.Text13.SizeF = New System.Drawing.SizeF(62.0!, 15.0!)
        Me.Text13.StylePriority.UseBorders = False
        Me.Text13.StylePriority.UseTextAlignment = False
        Me.Text13.Text = "8)"
        Me.Text13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtKol8
        '
        Me.txtKol8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKol8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtKol8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtKol8.CanGrow = False
        Me.txtKol8.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.txtKol8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtKol8.LocationFloat = New DevExpress.Utils.PointFloat(430.9165!, 308.9998!)
        Me.txtKol8.Name = "txtKol8"
        Me.txtKol8.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.txtKol8.SizeF = New System.Drawing.SizeF(62.0!, 53.99979!)
        Me.txtKol8.StylePriority.UseBorders = False
        Me.txtKol8.StylePriority.UsePadding = False
        Me.txtKol8.Text = "PIO"
        Me.txtKol8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text14
        '
        Me.Text14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text14.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text14.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text14.LocationFloat = New DevExpress.Utils.PointFloat(492.9165!, 294.0!)
        Me.Text14.Name = "Text14"
        Me.Text14.SizeF = New System.Drawing.SizeF(61.99997!, 15.0!)
        Me.Text14.StylePriority.UseBorders = False
        Me.Text14.StylePriority.UseTextAlignment = False
        Me.Text14.Text = "9)"
        Me.Text14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text37
        '
        Me.Text37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text37.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text37.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text37.CanGrow = False
        Me.Text37.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text37.LocationFloat = New DevExpress.Utils.PointFloat(492.9165!, 309.0!)
        Me.Text37.Name = "Text37"
        Me.Text37.SizeF = New System.Drawing.SizeF(62.00003!, 53.99991!)
        Me.Text37.StylePriority.UseBorders = False
        Me.Text37.Text = "Iznos za ZO"
        Me.Text37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text15
        '
        Me.Text15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text15.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text15.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text15.LocationFloat = New DevExpress.Utils.PointFloat(554.9166!, 293.9998!)
        Me.Text15.Name = "Text15"
        Me.Text15.SizeF = New System.Drawing.SizeF(63.99982!, 15.0!)
        Me.Text15.StylePriority.UseBorders = False
        Me.Text15.StylePriority.UseTextAlignment = False
        Me.Text15.Text = "10)"
        Me.Text15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text38
        '
        Me.Text38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text38.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text38.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text38.CanGrow = False
        Me.Text38.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text38.LocationFloat = New DevExpress.Utils.PointFloat(554.9166!, 308.9998!)
        Me.Text38.Name = "Text38"
        Me.Text38.SizeF = New System.Drawing.SizeF(64.0!, 53.99991!)
        Me.Text38.StylePriority.UseBorders = False
        Me.Text38.Text = "Iznos za osiguranje od nezap."
        Me.Text38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text16
        '
        Me.Text16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text16.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text16.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text16.LocationFloat = New DevExpress.Utils.PointFloat(618.9165!, 293.9998!)
        Me.Text16.Name = "Text16"
        Me.Text16.SizeF = New System.Drawing.SizeF(62.99994!, 15.0!)
        Me.Text16.StylePriority.UseBorders = False
        Me.Text16.StylePriority.UseTextAlignment = False
        Me.Text16.Text = "11)"
        Me.Text16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text39
        '
        Me.Text39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text39.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text39.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text39.CanGrow = False
        Me.Text39.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text39.LocationFloat = New DevExpress.Utils.PointFloat(618.9166!, 308.9998!)
        Me.Text39.Name = "Text39"
        Me.Text39.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.Text39.SizeF = New System.Drawing.SizeF(63.0!, 53.99991!)
        Me.Text39.StylePriority.UseBorders = False
        Me.Text39.StylePriority.UsePadding = False
        Me.Text39.Text = "Ukupno doprinosi (8+9+10)"
        Me.Text39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text17
        '
        Me.Text17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text17.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text17.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text17.LocationFloat = New DevExpress.Utils.PointFloat(681.9164!, 277.9999!)
        Me.Text17.Name = "Text17"
        Me.Text17.SizeF = New System.Drawing.SizeF(63.99994!, 16.0!)
        Me.Text17.StylePriority.UseBorders = False
        Me.Text17.StylePriority.UseTextAlignment = False
        Me.Text17.Text = "12)"
        Me.Text17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtKol12
        '
        Me.txtKol12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKol12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtKol12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtKol12.CanGrow = False
        Me.txtKol12.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.txtKol12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtKol12.LocationFloat = New DevExpress.Utils.PointFloat(681.9166!, 294.0!)
        Me.txtKol12.Name = "txtKol12"
        Me.txtKol12.SizeF = New System.Drawing.SizeF(64.0!, 68.99988!)
        Me.txtKol12.StylePriority.UseBorders = False
        Me.txtKol12.Text = "neto"
        Me.txtKol12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text18
        '
        Me.Text18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text18.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text18.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text18.LocationFloat = New DevExpress.Utils.PointFloat(745.9165!, 278.0!)
        Me.Text18.Name = "Text18"
        Me.Text18.SizeF = New System.Drawing.SizeF(62.00006!, 16.00003!)
        Me.Text18.StylePriority.UseBorders = False
        Me.Text18.StylePriority.UseTextAlignment = False
        Me.Text18.Text = "13)"
        Me.Text18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtKol13
        '
        Me.txtKol13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKol13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtKol13.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtKol13.CanGrow = False
        Me.txtKol13.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.txtKol13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtKol13.LocationFloat = New DevExpress.Utils.PointFloat(745.9166!, 293.9998!)
        Me.txtKol13.Name = "txtKol13"
        Me.txtKol13.SizeF = New System.Drawing.SizeF(62.0!, 68.99991!)
        Me.txtKol13.StylePriority.UseBorders = False
        Me.txtKol13.Text = "faktor"
        Me.txtKol13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text33
        '
        Me.Text33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text33.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text33.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text33.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text33.LocationFloat = New DevExpress.Utils.PointFloat(807.9166!, 278.0!)
        Me.Text33.Name = "Text33"
        Me.Text33.SizeF = New System.Drawing.SizeF(63.99988!, 16.0!)
        Me.Text33.StylePriority.UseBorders = False
        Me.Text33.StylePriority.UseTextAlignment = False
        Me.Text33.Text = "14)"
        Me.Text33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtKol14
        '
        Me.txtKol14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKol14.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtKol14.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtKol14.CanGrow = False
        Me.txtKol14.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.txtKol14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtKol14.LocationFloat = New DevExpress.Utils.PointFloat(807.9166!, 294.0!)
        Me.txtKol14.Name = "txtKol14"
        Me.txtKol14.SizeF = New System.Drawing.SizeF(64.0!, 68.99994!)
        Me.txtKol14.StylePriority.UseBorders = False
        Me.txtKol14.Text = "iznos licnog"
        Me.txtKol14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text52
        '
        Me.Text52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text52.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text52.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text52.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text52.LocationFloat = New DevExpress.Utils.PointFloat(871.9166!, 277.9996!)
        Me.Text52.Name = "Text52"
        Me.Text52.SizeF = New System.Drawing.SizeF(68.0!, 16.0!)
        Me.Text52.StylePriority.UseBorders = False
        Me.Text52.StylePriority.UseTextAlignment = False
        Me.Text52.Text = "15)"
        Me.Text52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtKol15
        '
        Me.txtKol15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKol15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtKol15.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtKol15.CanGrow = False
        Me.txtKol15.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.txtKol15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtKol15.LocationFloat = New DevExpress.Utils.PointFloat(871.9166!, 294.0!)
        Me.txtKol15.Multiline = True
        Me.txtKol15.Name = "txtKol15"
        Me.txtKol15.SizeF = New System.Drawing.SizeF(68.0!, 68.99994!)
        Me.txtKol15.StylePriority.UseBorders = False
        Me.txtKol15.Text = "Osnovica poreza " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(12-14)"
        Me.txtKol15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text42
        '
        Me.Text42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text42.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text42.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text42.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text42.LocationFloat = New DevExpress.Utils.PointFloat(939.9166!, 278.0!)
        Me.Text42.Name = "Text42"
        Me.Text42.SizeF = New System.Drawing.SizeF(63.00012!, 15.99994!)
        Me.Text42.StylePriority.UseBorders = False
        Me.Text42.StylePriority.UseTextAlignment = False
        Me.Text42.Text = "16)"
        Me.Text42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text47
        '
        Me.Text47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text47.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text47.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.Text47.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text47.LocationFloat = New DevExpress.Utils.PointFloat(1002.917!, 278.0!)
        Me.Text47.Name = "Text47"
        Me.Text47.SizeF = New System.Drawing.SizeF(65.99994!, 16.0!)
        Me.Text47.StylePriority.UseBorders = False
        Me.Text47.StylePriority.UseTextAlignment = False
        Me.Text47.Text = "17)"
        Me.Text47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text51
        '
        Me.Text51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text51.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text51.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text51.CanGrow = False
        Me.Text51.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text51.LocationFloat = New DevExpress.Utils.PointFloat(939.9166!, 293.9998!)
        Me.Text51.Name = "Text51"
        Me.Text51.SizeF = New System.Drawing.SizeF(63.00012!, 68.99991!)
        Me.Text51.StylePriority.UseBorders = False
        Me.Text51.Text = "Iznos poreza (15 x 0,1)"
        Me.Text51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text46
        '
        Me.Text46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text46.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text46.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Text46.CanGrow = False
        Me.Text46.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Text46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text46.LocationFloat = New DevExpress.Utils.PointFloat(1002.917!, 293.9998!)
        Me.Text46.Multiline = True
        Me.Text46.Name = "Text46"
        Me.Text46.SizeF = New System.Drawing.SizeF(66.0!, 68.99994!)
        Me.Text46.StylePriority.UseBorders = False
        Me.Text46.Text = "Iznos plaće za isplatu" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(12 - 16)"
        Me.Text46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text5
        '
        Me.Text5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text5.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.Text5.BorderWidth = 2.0!
        Me.Text5.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Text5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 30.00001!)
        Me.Text5.Name = "Text5"
        Me.Text5.SizeF = New System.Drawing.SizeF(937.9167!, 70.0!)
        Me.Text5.StylePriority.UseBorders = False
        Me.Text5.StylePriority.UseBorderWidth = False
        Me.Text5.StylePriority.UseTextAlignment = False
        Me.Text5.Text = "Obračunski list plaća"
        Me.Text5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text21
        '
        Me.Text21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text21.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.Text21.BorderWidth = 2.0!
        Me.Text21.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text21.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Text21.Name = "Text21"
        Me.Text21.SizeF = New System.Drawing.SizeF(937.9167!, 30.0!)
        Me.Text21.StylePriority.UseBorders = False
        Me.Text21.StylePriority.UseBorderWidth = False
        Me.Text21.StylePriority.UseTextAlignment = False
        Me.Text21.Text = "Obrazac OLP - 1021"
        Me.Text21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'txtGodina
        '
        Me.txtGodina.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.txtGodina.BorderWidth = 2.0!
        Me.txtGodina.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtGodina.LocationFloat = New DevExpress.Utils.PointFloat(937.9998!, 67.00001!)
        Me.txtGodina.Name = "txtGodina"
        Me.txtGodina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtGodina.SizeF = New System.Drawing.SizeF(131.0001!, 32.99999!)
        Me.txtGodina.StylePriority.UseBorders = False
        Me.txtGodina.StylePriority.UseBorderWidth = False
        Me.txtGodina.StylePriority.UseFont = False
        Me.txtGodina.StylePriority.UseTextAlignment = False
        Me.txtGodina.Text = "Godina"
        Me.txtGodina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text19
        '
        Me.Text19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text19.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Text19.BorderWidth = 2.0!
        Me.Text19.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text19.LocationFloat = New DevExpress.Utils.PointFloat(937.9167!, 30.00001!)
        Me.Text19.Name = "Text19"
        Me.Text19.Padding = New DevExpress.XtraPrinting.PaddingInfo(8, 0, 0, 0, 100.0!)
        Me.Text19.SizeF = New System.Drawing.SizeF(130.9167!, 36.99999!)
        Me.Text19.StylePriority.UseBorders = False
        Me.Text19.StylePriority.UseBorderWidth = False
        Me.Text19.StylePriority.UseFont = False
        Me.Text19.StylePriority.UsePadding = False
        Me.Text19.StylePriority.UseTextAlignment = False
        Me.Text19.Text = "1/1 - 31/12"
        Me.Text19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Text3
        '
        Me.Text3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Text3.BorderWidth = 2.0!
        Me.Text3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Text3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text3.LocationFloat = New DevExpress.Utils.PointFloat(938.0833!, 0.0!)
        Me.Text3.Name = "Text3"
        Me.Text3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.Text3.SizeF = New System.Drawing.SizeF(130.9167!, 30.0!)
        Me.Text3.StylePriority.UseBorders = False
        Me.Text3.StylePriority.UseBorderWidth = False
        Me.Text3.StylePriority.UsePadding = False
        Me.Text3.StylePriority.UseTextAlignment = False
        Me.Text3.Text = "Porezna godina"
        Me.Text3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDonjiTekst
        '
        Me.lblDonjiTekst.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblDonjiTekst.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDonjiTekst.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDonjiTekst.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblDonjiTekst.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDonjiTekst.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.29161!)
        Me.lblDonjiTekst.Name = "lblDonjiTekst"
        Me.lblDonjiTekst.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 0, 4, 0, 100.0!)
        Me.lblDonjiTekst.SizeF = New System.Drawing.SizeF(1066.917!, 37.00002!)
        Me.lblDonjiTekst.StylePriority.UseBorders = False
        Me.lblDonjiTekst.StylePriority.UseFont = False
        Me.lblDonjiTekst.StylePriority.UsePadding = False
        Me.lblDonjiTekst.Text = "donji tekst"
        Me.lblDonjiTekst.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDonjiTekst})
        Me.PageFooter.HeightF = 62.29165!
        Me.PageFooter.Name = "PageFooter"
        '
        'PlateDataSet1
        '
        Me.PlateDataSet1.DataSetName = "PlateDataSet"
        Me.PlateDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.HeightF = 50.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.HeightF = 50.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'PLOLP1021Report
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.GroupHeader1, Me.PageFooter, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "SYNOLIA1022"
        Me.DataSource = Me.PlateDataSet1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PageHeight = 826
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "15.2"
        CType(Me.PlateDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Field2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field56 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents Text21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDio1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtJIBPoslodavca As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFirma1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFirma2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFirma3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtJMBZaposlenog As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field50 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field53 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Field54 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDio2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text54 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtKol6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtKol8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtKol12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtKol13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtKol14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text52 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtKol15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text47 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDonjiTekst As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents PlateDataSet1 As PlateDataSet
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents txtGodina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel

End Class
