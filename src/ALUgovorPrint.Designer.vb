<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ALUgovorPrint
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ALUgovorPrint))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblTekstTopRich = New DevExpress.XtraReports.UI.XRRichText()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblZaDobavljaca = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZaKupca = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.lblTekstTopRich, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTekstTopRich})
        Me.Detail.HeightF = 50.875!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblTekstTopRich
        '
        Me.lblTekstTopRich.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTekstTopRich.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTekstTopRich.Name = "lblTekstTopRich"
        Me.lblTekstTopRich.SerializableRtfString = resources.GetString("lblTekstTopRich.SerializableRtfString")
        Me.lblTekstTopRich.SizeF = New System.Drawing.SizeF(666.9999!, 50.875!)
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 80.0!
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
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooter.HeightF = 17.29158!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(666.9999!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblZaDobavljaca, Me.lblZaKupca})
        Me.ReportFooter.HeightF = 56.25!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.PrintAtBottom = True
        '
        'lblZaDobavljaca
        '
        Me.lblZaDobavljaca.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lblZaDobavljaca.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblZaDobavljaca.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lblZaDobavljaca.LocationFloat = New DevExpress.Utils.PointFloat(382.625!, 0.0!)
        Me.lblZaDobavljaca.Name = "lblZaDobavljaca"
        Me.lblZaDobavljaca.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZaDobavljaca.SizeF = New System.Drawing.SizeF(284.375!, 23.0!)
        Me.lblZaDobavljaca.StylePriority.UseBorderDashStyle = False
        Me.lblZaDobavljaca.StylePriority.UseBorders = False
        Me.lblZaDobavljaca.StylePriority.UseFont = False
        Me.lblZaDobavljaca.StylePriority.UseTextAlignment = False
        Me.lblZaDobavljaca.Text = "ZA DOBAVLJAČA"
        Me.lblZaDobavljaca.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblZaKupca
        '
        Me.lblZaKupca.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.lblZaKupca.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblZaKupca.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.lblZaKupca.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblZaKupca.Name = "lblZaKupca"
        Me.lblZaKupca.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZaKupca.SizeF = New System.Drawing.SizeF(284.375!, 23.0!)
        Me.lblZaKupca.StylePriority.UseBorderDashStyle = False
        Me.lblZaKupca.StylePriority.UseBorders = False
        Me.lblZaKupca.StylePriority.UseFont = False
        Me.lblZaKupca.StylePriority.UseTextAlignment = False
        Me.lblZaKupca.Text = "ZA KUPCA"
        Me.lblZaKupca.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ALUgovorPrint
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageFooter, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(80, 80, 80, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "13.1"
        CType(Me.lblTekstTopRich, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblTekstTopRich As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblZaDobavljaca As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZaKupca As DevExpress.XtraReports.UI.XRLabel
End Class
