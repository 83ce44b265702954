Imports LineWin
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ALFiskAdresarReport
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

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ALFiskAdresarReport))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblMF_ZIPGrad = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMF_Adresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMF_NazivFirme = New DevExpress.XtraReports.UI.XRLabel()
        Me.Logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAdresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZipGrad = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.lblUgovorIBFU = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDrzava = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMF_ZIPGrad, Me.lblMF_Adresa, Me.lblMF_NazivFirme, Me.Logo})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 256.5474!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblMF_ZIPGrad
        '
        Me.lblMF_ZIPGrad.CanGrow = False
        Me.lblMF_ZIPGrad.Dpi = 254.0!
        Me.lblMF_ZIPGrad.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Italic)
        Me.lblMF_ZIPGrad.LocationFloat = New DevExpress.Utils.PointFloat(185.9918!, 185.8611!)
        Me.lblMF_ZIPGrad.Name = "lblMF_ZIPGrad"
        Me.lblMF_ZIPGrad.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblMF_ZIPGrad.SizeF = New System.Drawing.SizeF(858.5847!, 58.53473!)
        Me.lblMF_ZIPGrad.StylePriority.UseFont = False
        Me.lblMF_ZIPGrad.StylePriority.UseTextAlignment = False
        Me.lblMF_ZIPGrad.Text = "00000 Grad"
        Me.lblMF_ZIPGrad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.lblMF_ZIPGrad.WordWrap = False
        '
        'lblMF_Adresa
        '
        Me.lblMF_Adresa.CanGrow = False
        Me.lblMF_Adresa.Dpi = 254.0!
        Me.lblMF_Adresa.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Italic)
        Me.lblMF_Adresa.LocationFloat = New DevExpress.Utils.PointFloat(185.9918!, 127.3264!)
        Me.lblMF_Adresa.Name = "lblMF_Adresa"
        Me.lblMF_Adresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblMF_Adresa.SizeF = New System.Drawing.SizeF(858.5847!, 58.53471!)
        Me.lblMF_Adresa.StylePriority.UseFont = False
        Me.lblMF_Adresa.StylePriority.UseTextAlignment = False
        Me.lblMF_Adresa.Text = "Glavna ulica 1"
        Me.lblMF_Adresa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.lblMF_Adresa.WordWrap = False
        '
        'lblMF_NazivFirme
        '
        Me.lblMF_NazivFirme.CanGrow = False
        Me.lblMF_NazivFirme.Dpi = 254.0!
        Me.lblMF_NazivFirme.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Italic)
        Me.lblMF_NazivFirme.LocationFloat = New DevExpress.Utils.PointFloat(185.9918!, 68.79166!)
        Me.lblMF_NazivFirme.Name = "lblMF_NazivFirme"
        Me.lblMF_NazivFirme.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblMF_NazivFirme.SizeF = New System.Drawing.SizeF(858.5847!, 58.53472!)
        Me.lblMF_NazivFirme.StylePriority.UseFont = False
        Me.lblMF_NazivFirme.StylePriority.UseTextAlignment = False
        Me.lblMF_NazivFirme.Text = "Primjer d.o.o."
        Me.lblMF_NazivFirme.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.lblMF_NazivFirme.WordWrap = False
        '
        'Logo
        '
        Me.Logo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Logo.Dpi = 254.0!
        Me.Logo.ImageSource = New DevExpress.XtraPrinting.Drawing.ImageSource("img", resources.GetString("Logo.ImageSource"))
        Me.Logo.LocationFloat = New DevExpress.Utils.PointFloat(0!, 68.79166!)
        Me.Logo.Name = "Logo"
        Me.Logo.SizeF = New System.Drawing.SizeF(175.4084!, 175.4084!)
        Me.Logo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.Logo.StylePriority.UseBorders = False
        '
        'lblFirma
        '
        Me.lblFirma.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblFirma.CanGrow = False
        Me.lblFirma.Dpi = 254.0!
        Me.lblFirma.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblFirma.LocationFloat = New DevExpress.Utils.PointFloat(948.7426!, 213.823!)
        Me.lblFirma.Name = "lblFirma"
        Me.lblFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblFirma.SizeF = New System.Drawing.SizeF(1024.085!, 58.53461!)
        Me.lblFirma.StylePriority.UseBorders = False
        Me.lblFirma.StylePriority.UseFont = False
        Me.lblFirma.StylePriority.UseTextAlignment = False
        Me.lblFirma.Text = "lblFirma"
        Me.lblFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.lblFirma.WordWrap = False
        '
        'lblAdresa
        '
        Me.lblAdresa.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblAdresa.CanGrow = False
        Me.lblAdresa.Dpi = 254.0!
        Me.lblAdresa.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblAdresa.LocationFloat = New DevExpress.Utils.PointFloat(948.7426!, 272.3577!)
        Me.lblAdresa.Name = "lblAdresa"
        Me.lblAdresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblAdresa.SizeF = New System.Drawing.SizeF(1024.085!, 58.53476!)
        Me.lblAdresa.StylePriority.UseBorders = False
        Me.lblAdresa.StylePriority.UseFont = False
        Me.lblAdresa.StylePriority.UseTextAlignment = False
        Me.lblAdresa.Text = "lblAdresa"
        Me.lblAdresa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.lblAdresa.WordWrap = False
        '
        'lblZipGrad
        '
        Me.lblZipGrad.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblZipGrad.CanGrow = False
        Me.lblZipGrad.Dpi = 254.0!
        Me.lblZipGrad.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.lblZipGrad.LocationFloat = New DevExpress.Utils.PointFloat(948.7426!, 330.8924!)
        Me.lblZipGrad.Multiline = True
        Me.lblZipGrad.Name = "lblZipGrad"
        Me.lblZipGrad.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblZipGrad.SizeF = New System.Drawing.SizeF(1024.085!, 58.53!)
        Me.lblZipGrad.StylePriority.UseBorders = False
        Me.lblZipGrad.StylePriority.UseFont = False
        Me.lblZipGrad.StylePriority.UseTextAlignment = False
        Me.lblZipGrad.Text = "lblZipGrad"
        Me.lblZipGrad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblZipGrad.WordWrap = False
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 50.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDrzava, Me.lblUgovorIBFU, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.lblZipGrad, Me.lblAdresa, Me.lblFirma})
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 558.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblUgovorIBFU
        '
        Me.lblUgovorIBFU.CanGrow = False
        Me.lblUgovorIBFU.Dpi = 254.0!
        Me.lblUgovorIBFU.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblUgovorIBFU.LocationFloat = New DevExpress.Utils.PointFloat(0!, 389.427!)
        Me.lblUgovorIBFU.Name = "lblUgovorIBFU"
        Me.lblUgovorIBFU.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblUgovorIBFU.SizeF = New System.Drawing.SizeF(694.543!, 58.5347!)
        Me.lblUgovorIBFU.StylePriority.UseFont = False
        Me.lblUgovorIBFU.StylePriority.UseTextAlignment = False
        Me.lblUgovorIBFU.Text = "lblUgovorIBFU"
        Me.lblUgovorIBFU.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.lblUgovorIBFU.WordWrap = False
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel6.BorderWidth = 2.0!
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1972.827!, 213.8232!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(25.68018!, 220.583!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseBorderWidth = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.XrLabel6.WordWrap = False
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel5.BorderWidth = 2.0!
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(883.3749!, 213.8232!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(65.36774!, 220.583!)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseBorderWidth = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.XrLabel5.WordWrap = False
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel4.BorderWidth = 2.0!
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(883.3749!, 434.4062!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(1115.132!, 13.55554!)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseBorderWidth = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.XrLabel4.WordWrap = False
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel3.BorderWidth = 2.0!
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(883.3749!, 155.2883!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(1115.132!, 58.5347!)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseBorderWidth = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.XrLabel3.WordWrap = False
        '
        'lblDrzava
        '
        Me.lblDrzava.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDrzava.CanGrow = False
        Me.lblDrzava.Dpi = 254.0!
        Me.lblDrzava.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.lblDrzava.LocationFloat = New DevExpress.Utils.PointFloat(948.7426!, 389.4224!)
        Me.lblDrzava.Multiline = True
        Me.lblDrzava.Name = "lblDrzava"
        Me.lblDrzava.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblDrzava.SizeF = New System.Drawing.SizeF(1024.085!, 44.98395!)
        Me.lblDrzava.StylePriority.UseBorders = False
        Me.lblDrzava.StylePriority.UseFont = False
        Me.lblDrzava.StylePriority.UseTextAlignment = False
        Me.lblDrzava.Text = "lblDrzava"
        Me.lblDrzava.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.lblDrzava.WordWrap = False
        '
        'ALFiskAdresarReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Dpi = 254.0!
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 558)
        Me.PageWidth = 2200
        Me.PaperKind = System.Drawing.Printing.PaperKind.DLEnvelope
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 25.0!
        Me.Version = "20.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAdresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZipGrad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMF_ZIPGrad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMF_Adresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMF_NazivFirme As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblUgovorIBFU As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDrzava As DevExpress.XtraReports.UI.XRLabel
End Class
