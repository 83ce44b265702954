<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMTovarniList
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotpis1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotpis2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotpis3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKolicina = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCIjena = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCijena = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtRelacija = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRelacija = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtPrimatelj = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDatum = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtBroj = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtNarucitelj = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtPrijevoznik = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPrijevoznik = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.txtDatum2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.RmIzvjestaji1 = New RMIzvjestaji()
        Me.lblMasaBruto = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMasaNeto = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMasaBruto = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMasaNeto = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel10, Me.XrLabel9, Me.XrLabel8, Me.XrLabel4})
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TovarniListDT.KOL", "{0:n2}")})
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(636.9998!, 0.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel10.StylePriority.UseBorderDashStyle = False
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "XrLabel10"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel9
        '
        Me.XrLabel9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel9.CanGrow = False
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TovarniListDT.JM")})
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(568.25!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(68.74988!, 16.0!)
        Me.XrLabel9.StylePriority.UseBorderDashStyle = False
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "XrLabel9"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel8
        '
        Me.XrLabel8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel8.CanGrow = False
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TovarniListDT.NAZIV")})
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(468.25!, 16.0!)
        Me.XrLabel8.StylePriority.UseBorderDashStyle = False
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.Text = "XrLabel8"
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "TovarniListDT.SIFRA")})
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel4.StylePriority.UseBorderDashStyle = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.Text = "XrLabel4"
        '
        'XrLabel7
        '
        Me.XrLabel7.CanGrow = False
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(485.958!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(251.0417!, 23.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "OBRAZAC TL-01A"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel6
        '
        Me.XrLabel6.CanGrow = False
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1.04154!, 258.2499!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(101.1666!, 23.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "DATUM:"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(1.04154!, 235.25!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(101.1666!, 23.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "BROJ:"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPotpis1
        '
        Me.lblPotpis1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPotpis1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblPotpis1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblPotpis1.LocationFloat = New DevExpress.Utils.PointFloat(1.041794!, 9.999974!)
        Me.lblPotpis1.Name = "lblPotpis1"
        Me.lblPotpis1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPotpis1.SizeF = New System.Drawing.SizeF(198.5417!, 17.5!)
        Me.lblPotpis1.StylePriority.UseBorderDashStyle = False
        Me.lblPotpis1.StylePriority.UseBorders = False
        Me.lblPotpis1.StylePriority.UseFont = False
        Me.lblPotpis1.StylePriority.UseTextAlignment = False
        Me.lblPotpis1.Text = "(prijevoznik)"
        Me.lblPotpis1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPotpis2
        '
        Me.lblPotpis2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPotpis2.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblPotpis2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblPotpis2.LocationFloat = New DevExpress.Utils.PointFloat(281.8748!, 9.999974!)
        Me.lblPotpis2.Name = "lblPotpis2"
        Me.lblPotpis2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPotpis2.SizeF = New System.Drawing.SizeF(193.3333!, 17.5!)
        Me.lblPotpis2.StylePriority.UseBorderDashStyle = False
        Me.lblPotpis2.StylePriority.UseBorders = False
        Me.lblPotpis2.StylePriority.UseFont = False
        Me.lblPotpis2.StylePriority.UseTextAlignment = False
        Me.lblPotpis2.Text = "(naručitelj)"
        Me.lblPotpis2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblPotpis3
        '
        Me.lblPotpis3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.lblPotpis3.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblPotpis3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.lblPotpis3.LocationFloat = New DevExpress.Utils.PointFloat(568.25!, 9.999974!)
        Me.lblPotpis3.Name = "lblPotpis3"
        Me.lblPotpis3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPotpis3.SizeF = New System.Drawing.SizeF(178.75!, 17.5!)
        Me.lblPotpis3.StylePriority.UseBorderDashStyle = False
        Me.lblPotpis3.StylePriority.UseBorders = False
        Me.lblPotpis3.StylePriority.UseFont = False
        Me.lblPotpis3.StylePriority.UseTextAlignment = False
        Me.lblPotpis3.Text = "(primatelj)"
        Me.lblPotpis3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblKolicina
        '
        Me.lblKolicina.CanGrow = False
        Me.lblKolicina.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKolicina.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 498.9604!)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKolicina.SizeF = New System.Drawing.SizeF(450.5835!, 23.0!)
        Me.lblKolicina.StylePriority.UseFont = False
        Me.lblKolicina.StylePriority.UseTextAlignment = False
        Me.lblKolicina.Text = "KOLIČINA I VRSTA TERETA KOJI SE PREVOZI I DATUM UTOVARA TERETA:"
        Me.lblKolicina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCIjena
        '
        Me.lblCIjena.CanGrow = False
        Me.lblCIjena.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblCIjena.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 475.9605!)
        Me.lblCIjena.Name = "lblCIjena"
        Me.lblCIjena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCIjena.SizeF = New System.Drawing.SizeF(153.125!, 23.0!)
        Me.lblCIjena.StylePriority.UseFont = False
        Me.lblCIjena.StylePriority.UseTextAlignment = False
        Me.lblCIjena.Text = "CIJENA PRIJEVOZA:"
        Me.lblCIjena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtCijena
        '
        Me.txtCijena.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtCijena.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtCijena.CanGrow = False
        Me.txtCijena.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtCijena.LocationFloat = New DevExpress.Utils.PointFloat(153.1248!, 475.9605!)
        Me.txtCijena.Name = "txtCijena"
        Me.txtCijena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtCijena.SizeF = New System.Drawing.SizeF(583.8753!, 22.99994!)
        Me.txtCijena.StylePriority.UseBorderDashStyle = False
        Me.txtCijena.StylePriority.UseBorders = False
        Me.txtCijena.StylePriority.UseFont = False
        Me.txtCijena.StylePriority.UseTextAlignment = False
        Me.txtCijena.Text = "PRIJEVOZ URAČUNAT U CIJENU ROBE."
        Me.txtCijena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtRelacija
        '
        Me.txtRelacija.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtRelacija.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtRelacija.CanGrow = False
        Me.txtRelacija.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtRelacija.LocationFloat = New DevExpress.Utils.PointFloat(153.1248!, 452.9605!)
        Me.txtRelacija.Name = "txtRelacija"
        Me.txtRelacija.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtRelacija.SizeF = New System.Drawing.SizeF(582.8334!, 23.0!)
        Me.txtRelacija.StylePriority.UseBorderDashStyle = False
        Me.txtRelacija.StylePriority.UseBorders = False
        Me.txtRelacija.StylePriority.UseFont = False
        Me.txtRelacija.StylePriority.UseTextAlignment = False
        Me.txtRelacija.Text = "txtRelacija"
        Me.txtRelacija.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblRelacija
        '
        Me.lblRelacija.CanGrow = False
        Me.lblRelacija.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRelacija.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 452.9605!)
        Me.lblRelacija.Name = "lblRelacija"
        Me.lblRelacija.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRelacija.SizeF = New System.Drawing.SizeF(153.125!, 23.0!)
        Me.lblRelacija.StylePriority.UseFont = False
        Me.lblRelacija.StylePriority.UseTextAlignment = False
        Me.lblRelacija.Text = "RELACIJA:"
        Me.lblRelacija.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(394.7917!, 295.2291!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(251.0417!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "PRIMATELJ TERETA:"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'txtPrimatelj
        '
        Me.txtPrimatelj.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtPrimatelj.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtPrimatelj.CanGrow = False
        Me.txtPrimatelj.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtPrimatelj.LocationFloat = New DevExpress.Utils.PointFloat(395.8332!, 318.2292!)
        Me.txtPrimatelj.Multiline = True
        Me.txtPrimatelj.Name = "txtPrimatelj"
        Me.txtPrimatelj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtPrimatelj.SizeF = New System.Drawing.SizeF(341.1666!, 123.0!)
        Me.txtPrimatelj.StylePriority.UseBorderDashStyle = False
        Me.txtPrimatelj.StylePriority.UseBorders = False
        Me.txtPrimatelj.StylePriority.UseFont = False
        Me.txtPrimatelj.Text = "txtPrimatelj"
        '
        'txtDatum
        '
        Me.txtDatum.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtDatum.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtDatum.CanGrow = False
        Me.txtDatum.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtDatum.LocationFloat = New DevExpress.Utils.PointFloat(102.2082!, 258.2499!)
        Me.txtDatum.Name = "txtDatum"
        Me.txtDatum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDatum.SizeF = New System.Drawing.SizeF(251.0417!, 23.0!)
        Me.txtDatum.StylePriority.UseBorderDashStyle = False
        Me.txtDatum.StylePriority.UseBorders = False
        Me.txtDatum.StylePriority.UseFont = False
        Me.txtDatum.StylePriority.UseTextAlignment = False
        Me.txtDatum.Text = "txtDatum"
        Me.txtDatum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtBroj
        '
        Me.txtBroj.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtBroj.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtBroj.CanGrow = False
        Me.txtBroj.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtBroj.LocationFloat = New DevExpress.Utils.PointFloat(102.2081!, 235.2499!)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtBroj.SizeF = New System.Drawing.SizeF(251.0417!, 23.0!)
        Me.txtBroj.StylePriority.UseBorderDashStyle = False
        Me.txtBroj.StylePriority.UseBorders = False
        Me.txtBroj.StylePriority.UseFont = False
        Me.txtBroj.StylePriority.UseTextAlignment = False
        Me.txtBroj.Text = "txtBroj"
        Me.txtBroj.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(1.04154!, 295.2291!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(251.0417!, 23.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "NARUČITELJ PRIJEVOZA:"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'txtNarucitelj
        '
        Me.txtNarucitelj.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtNarucitelj.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtNarucitelj.CanGrow = False
        Me.txtNarucitelj.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtNarucitelj.LocationFloat = New DevExpress.Utils.PointFloat(1.04154!, 318.2292!)
        Me.txtNarucitelj.Multiline = True
        Me.txtNarucitelj.Name = "txtNarucitelj"
        Me.txtNarucitelj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtNarucitelj.SizeF = New System.Drawing.SizeF(352.2083!, 123.0!)
        Me.txtNarucitelj.StylePriority.UseBorderDashStyle = False
        Me.txtNarucitelj.StylePriority.UseBorders = False
        Me.txtNarucitelj.StylePriority.UseFont = False
        Me.txtNarucitelj.Text = "txtNarucitelj"
        '
        'XrLabel1
        '
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(1.04154!, 190.375!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(735.9583!, 34.45833!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "TOVARNI LIST"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtPrijevoznik
        '
        Me.txtPrijevoznik.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtPrijevoznik.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtPrijevoznik.CanGrow = False
        Me.txtPrijevoznik.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtPrijevoznik.LocationFloat = New DevExpress.Utils.PointFloat(1.04154!, 32.99999!)
        Me.txtPrijevoznik.Multiline = True
        Me.txtPrijevoznik.Name = "txtPrijevoznik"
        Me.txtPrijevoznik.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtPrijevoznik.SizeF = New System.Drawing.SizeF(352.2083!, 123.0!)
        Me.txtPrijevoznik.StylePriority.UseBorderDashStyle = False
        Me.txtPrijevoznik.StylePriority.UseBorders = False
        Me.txtPrijevoznik.StylePriority.UseFont = False
        Me.txtPrijevoznik.Text = "txtPrijevoznik"
        '
        'lblPrijevoznik
        '
        Me.lblPrijevoznik.CanGrow = False
        Me.lblPrijevoznik.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPrijevoznik.LocationFloat = New DevExpress.Utils.PointFloat(1.04154!, 10.00004!)
        Me.lblPrijevoznik.Name = "lblPrijevoznik"
        Me.lblPrijevoznik.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrijevoznik.SizeF = New System.Drawing.SizeF(251.0417!, 23.0!)
        Me.lblPrijevoznik.StylePriority.UseFont = False
        Me.lblPrijevoznik.StylePriority.UseTextAlignment = False
        Me.lblPrijevoznik.Text = "POŠILJATELJ:"
        Me.lblPrijevoznik.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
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
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtCopyRight, Me.XrPageInfo1, Me.txtUser})
        Me.PageFooter.HeightF = 17.29163!
        Me.PageFooter.Name = "PageFooter"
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
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(300.6247!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(147.8752!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(448.4999!, 0.0!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(298.5001!, 17.29157!)
        Me.txtUser.StylePriority.UseBorders = False
        Me.txtUser.StylePriority.UseFont = False
        Me.txtUser.StylePriority.UseTextAlignment = False
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPotpis2, Me.lblPotpis3, Me.lblPotpis1})
        Me.ReportFooter.HeightF = 42.70833!
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.PrintAtBottom = True
        '
        'lblFirma
        '
        Me.lblFirma.CanGrow = False
        Me.lblFirma.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFirma.LocationFloat = New DevExpress.Utils.PointFloat(394.7917!, 10.00004!)
        Me.lblFirma.Name = "lblFirma"
        Me.lblFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFirma.SizeF = New System.Drawing.SizeF(251.0417!, 23.0!)
        Me.lblFirma.StylePriority.UseFont = False
        Me.lblFirma.StylePriority.UseTextAlignment = False
        Me.lblFirma.Text = "PRIJEVOZNIK:"
        Me.lblFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'txtFirma
        '
        Me.txtFirma.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtFirma.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtFirma.CanGrow = False
        Me.txtFirma.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtFirma.LocationFloat = New DevExpress.Utils.PointFloat(394.7917!, 32.99999!)
        Me.txtFirma.Multiline = True
        Me.txtFirma.Name = "txtFirma"
        Me.txtFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtFirma.SizeF = New System.Drawing.SizeF(342.2083!, 123.0!)
        Me.txtFirma.StylePriority.UseBorderDashStyle = False
        Me.txtFirma.StylePriority.UseBorders = False
        Me.txtFirma.StylePriority.UseFont = False
        Me.txtFirma.Text = "txtFirma"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtMasaNeto, Me.txtMasaBruto, Me.lblMasaNeto, Me.lblMasaBruto, Me.txtDatum2, Me.lblFirma, Me.txtPrijevoznik, Me.XrLabel1, Me.txtNarucitelj, Me.XrLabel2, Me.txtBroj, Me.txtDatum, Me.txtPrimatelj, Me.XrLabel3, Me.lblRelacija, Me.txtRelacija, Me.txtCijena, Me.lblCIjena, Me.lblKolicina, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.txtFirma, Me.lblPrijevoznik})
        Me.ReportHeader.HeightF = 583.3333!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtDatum2
        '
        Me.txtDatum2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtDatum2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtDatum2.CanGrow = False
        Me.txtDatum2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtDatum2.LocationFloat = New DevExpress.Utils.PointFloat(450.5835!, 498.9604!)
        Me.txtDatum2.Name = "txtDatum2"
        Me.txtDatum2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDatum2.SizeF = New System.Drawing.SizeF(286.4166!, 23.0!)
        Me.txtDatum2.StylePriority.UseBorderDashStyle = False
        Me.txtDatum2.StylePriority.UseBorders = False
        Me.txtDatum2.StylePriority.UseFont = False
        Me.txtDatum2.StylePriority.UseTextAlignment = False
        Me.txtDatum2.Text = "txtDatum2"
        Me.txtDatum2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11})
        Me.PageHeader.HeightF = 50.70831!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel14.CanGrow = False
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(636.9998!, 9.999974!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(100.0!, 40.70833!)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "Količina"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel13.CanGrow = False
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(568.25!, 9.999974!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(68.74988!, 40.70833!)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "JM"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel12.CanGrow = False
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 9.999974!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(468.25!, 40.70833!)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Naziv"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel11
        '
        Me.XrLabel11.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel11.CanGrow = False
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(1.04154!, 9.999974!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(98.95846!, 40.70833!)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "Šifra"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblMasaBruto
        '
        Me.lblMasaBruto.CanGrow = False
        Me.lblMasaBruto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMasaBruto.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 521.9603!)
        Me.lblMasaBruto.Name = "lblMasaBruto"
        Me.lblMasaBruto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMasaBruto.SizeF = New System.Drawing.SizeF(153.125!, 23.0!)
        Me.lblMasaBruto.StylePriority.UseFont = False
        Me.lblMasaBruto.StylePriority.UseTextAlignment = False
        Me.lblMasaBruto.Text = "MASA BRUTO:"
        Me.lblMasaBruto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMasaNeto
        '
        Me.lblMasaNeto.CanGrow = False
        Me.lblMasaNeto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMasaNeto.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 544.9603!)
        Me.lblMasaNeto.Name = "lblMasaNeto"
        Me.lblMasaNeto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMasaNeto.SizeF = New System.Drawing.SizeF(153.125!, 23.0!)
        Me.lblMasaNeto.StylePriority.UseFont = False
        Me.lblMasaNeto.StylePriority.UseTextAlignment = False
        Me.lblMasaNeto.Text = "MASA NETO:"
        Me.lblMasaNeto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtMasaBruto
        '
        Me.txtMasaBruto.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtMasaBruto.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtMasaBruto.CanGrow = False
        Me.txtMasaBruto.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtMasaBruto.LocationFloat = New DevExpress.Utils.PointFloat(153.125!, 521.9604!)
        Me.txtMasaBruto.Name = "txtMasaBruto"
        Me.txtMasaBruto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMasaBruto.SizeF = New System.Drawing.SizeF(583.8751!, 22.99988!)
        Me.txtMasaBruto.StylePriority.UseBorderDashStyle = False
        Me.txtMasaBruto.StylePriority.UseBorders = False
        Me.txtMasaBruto.StylePriority.UseFont = False
        Me.txtMasaBruto.StylePriority.UseTextAlignment = False
        Me.txtMasaBruto.Text = "0.00"
        Me.txtMasaBruto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtMasaNeto
        '
        Me.txtMasaNeto.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.txtMasaNeto.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtMasaNeto.CanGrow = False
        Me.txtMasaNeto.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtMasaNeto.LocationFloat = New DevExpress.Utils.PointFloat(153.1248!, 544.9603!)
        Me.txtMasaNeto.Name = "txtMasaNeto"
        Me.txtMasaNeto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMasaNeto.SizeF = New System.Drawing.SizeF(583.8754!, 22.99982!)
        Me.txtMasaNeto.StylePriority.UseBorderDashStyle = False
        Me.txtMasaNeto.StylePriority.UseBorders = False
        Me.txtMasaNeto.StylePriority.UseFont = False
        Me.txtMasaNeto.StylePriority.UseTextAlignment = False
        Me.txtMasaNeto.Text = "0.00"
        Me.txtMasaNeto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RMTovarniList
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageFooter, Me.ReportFooter, Me.ReportHeader, Me.PageHeader})
        Me.DataMember = "TovarniListDT"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "20.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPrijevoznik As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrijevoznik As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents txtDatum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtBroj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtNarucitelj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPrimatelj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtRelacija As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRelacija As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKolicina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCIjena As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCijena As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPotpis1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPotpis2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPotpis3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDatum2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtMasaNeto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtMasaBruto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMasaNeto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMasaBruto As DevExpress.XtraReports.UI.XRLabel
End Class
