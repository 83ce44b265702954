<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SefSingleReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLine13 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine12 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine11 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine10 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine9 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine()
        Me.txtPotpisGostOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtPotpisUserOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtPotpisGostIn = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtPotpisUserIn = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.txtOpisOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtUserOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDatumOut = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtOpisIn = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtUserIn = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDatumIn = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtVraceno = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtPrimljeno = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.HotelReportsDS1 = New LineWin.HotelReportsDS()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.txtFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        CType(Me.HotelReportsDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine13, Me.XrLine12, Me.XrLine11, Me.XrLine10, Me.XrLine9, Me.XrLine8, Me.XrLine7, Me.XrLine6, Me.txtPotpisGostOut, Me.txtPotpisUserOut, Me.txtPotpisGostIn, Me.txtPotpisUserIn, Me.XrLine4, Me.XrLine3, Me.XrLine2, Me.XrLine1, Me.txtOpisOut, Me.txtUserOut, Me.txtDatumOut, Me.txtOpisIn, Me.txtUserIn, Me.txtDatumIn, Me.txtVraceno, Me.txtPrimljeno, Me.XrPictureBox1, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.Detail.HeightF = 910.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine13
        '
        Me.XrLine13.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine13.LocationFloat = New DevExpress.Utils.PointFloat(522.9167!, 27.33329!)
        Me.XrLine13.Name = "XrLine13"
        Me.XrLine13.SizeF = New System.Drawing.SizeF(219.9166!, 7.291666!)
        '
        'XrLine12
        '
        Me.XrLine12.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine12.LocationFloat = New DevExpress.Utils.PointFloat(136.4583!, 27.33329!)
        Me.XrLine12.Name = "XrLine12"
        Me.XrLine12.SizeF = New System.Drawing.SizeF(231.25!, 7.29167!)
        '
        'XrLine11
        '
        Me.XrLine11.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine11.LocationFloat = New DevExpress.Utils.PointFloat(387.5!, 213.7916!)
        Me.XrLine11.Name = "XrLine11"
        Me.XrLine11.SizeF = New System.Drawing.SizeF(359.375!, 7.291672!)
        '
        'XrLine10
        '
        Me.XrLine10.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 213.7916!)
        Me.XrLine10.Name = "XrLine10"
        Me.XrLine10.SizeF = New System.Drawing.SizeF(367.7083!, 7.291672!)
        '
        'XrLine9
        '
        Me.XrLine9.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.XrLine9.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine9.LocationFloat = New DevExpress.Utils.PointFloat(742.8333!, 34.62496!)
        Me.XrLine9.Name = "XrLine9"
        Me.XrLine9.SizeF = New System.Drawing.SizeF(4.166667!, 179.1667!)
        '
        'XrLine8
        '
        Me.XrLine8.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.XrLine8.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine8.LocationFloat = New DevExpress.Utils.PointFloat(387.5!, 34.62496!)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.SizeF = New System.Drawing.SizeF(4.166667!, 179.1667!)
        '
        'XrLine7
        '
        Me.XrLine7.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.XrLine7.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine7.LocationFloat = New DevExpress.Utils.PointFloat(365.625!, 34.62496!)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.SizeF = New System.Drawing.SizeF(4.166667!, 179.1667!)
        '
        'XrLine6
        '
        Me.XrLine6.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.XrLine6.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 34.62496!)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.SizeF = New System.Drawing.SizeF(4.166667!, 179.1667!)
        '
        'txtPotpisGostOut
        '
        Me.txtPotpisGostOut.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.txtPotpisGostOut.LocationFloat = New DevExpress.Utils.PointFloat(442.8334!, 877.6249!)
        Me.txtPotpisGostOut.Name = "txtPotpisGostOut"
        Me.txtPotpisGostOut.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtPotpisGostOut.SizeF = New System.Drawing.SizeF(290.625!, 20.91675!)
        Me.txtPotpisGostOut.StylePriority.UseFont = False
        Me.txtPotpisGostOut.StylePriority.UseTextAlignment = False
        Me.txtPotpisGostOut.Text = "txtPotpisGostOut"
        Me.txtPotpisGostOut.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtPotpisUserOut
        '
        Me.txtPotpisUserOut.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.txtPotpisUserOut.LocationFloat = New DevExpress.Utils.PointFloat(6.458314!, 877.6249!)
        Me.txtPotpisUserOut.Name = "txtPotpisUserOut"
        Me.txtPotpisUserOut.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtPotpisUserOut.SizeF = New System.Drawing.SizeF(290.625!, 20.91675!)
        Me.txtPotpisUserOut.StylePriority.UseFont = False
        Me.txtPotpisUserOut.StylePriority.UseTextAlignment = False
        Me.txtPotpisUserOut.Text = "txtPotpisUserOut"
        Me.txtPotpisUserOut.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtPotpisGostIn
        '
        Me.txtPotpisGostIn.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.txtPotpisGostIn.LocationFloat = New DevExpress.Utils.PointFloat(442.8334!, 810.8334!)
        Me.txtPotpisGostIn.Name = "txtPotpisGostIn"
        Me.txtPotpisGostIn.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtPotpisGostIn.SizeF = New System.Drawing.SizeF(290.625!, 20.91675!)
        Me.txtPotpisGostIn.StylePriority.UseFont = False
        Me.txtPotpisGostIn.StylePriority.UseTextAlignment = False
        Me.txtPotpisGostIn.Text = "txtPotpisGostIn"
        Me.txtPotpisGostIn.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtPotpisUserIn
        '
        Me.txtPotpisUserIn.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic)
        Me.txtPotpisUserIn.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 810.8334!)
        Me.txtPotpisUserIn.Name = "txtPotpisUserIn"
        Me.txtPotpisUserIn.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtPotpisUserIn.SizeF = New System.Drawing.SizeF(290.625!, 20.91675!)
        Me.txtPotpisUserIn.StylePriority.UseFont = False
        Me.txtPotpisUserIn.StylePriority.UseTextAlignment = False
        Me.txtPotpisUserIn.Text = "txtPotpisUserIn"
        Me.txtPotpisUserIn.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine4
        '
        Me.XrLine4.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(442.8334!, 875.5416!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(290.625!, 2.083313!)
        '
        'XrLine3
        '
        Me.XrLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 875.5416!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(290.625!, 2.083313!)
        '
        'XrLine2
        '
        Me.XrLine2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(442.8334!, 808.75!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(290.625!, 2.083313!)
        '
        'XrLine1
        '
        Me.XrLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 808.75!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(290.625!, 2.083313!)
        '
        'txtOpisOut
        '
        Me.txtOpisOut.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOpisOut.LocationFloat = New DevExpress.Utils.PointFloat(402.5!, 95.99997!)
        Me.txtOpisOut.Name = "txtOpisOut"
        Me.txtOpisOut.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtOpisOut.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.txtOpisOut.StylePriority.UseFont = False
        Me.txtOpisOut.Text = "txtOpisOut"
        '
        'txtUserOut
        '
        Me.txtUserOut.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtUserOut.LocationFloat = New DevExpress.Utils.PointFloat(402.5!, 70.99997!)
        Me.txtUserOut.Name = "txtUserOut"
        Me.txtUserOut.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUserOut.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.txtUserOut.StylePriority.UseFont = False
        Me.txtUserOut.Text = "txtUserOut"
        '
        'txtDatumOut
        '
        Me.txtDatumOut.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtDatumOut.LocationFloat = New DevExpress.Utils.PointFloat(402.5!, 45.99997!)
        Me.txtDatumOut.Name = "txtDatumOut"
        Me.txtDatumOut.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDatumOut.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.txtDatumOut.StylePriority.UseFont = False
        Me.txtDatumOut.Text = "txtDatumOut"
        '
        'txtOpisIn
        '
        Me.txtOpisIn.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtOpisIn.LocationFloat = New DevExpress.Utils.PointFloat(9.999721!, 91.99995!)
        Me.txtOpisIn.Name = "txtOpisIn"
        Me.txtOpisIn.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtOpisIn.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.txtOpisIn.StylePriority.UseFont = False
        Me.txtOpisIn.Text = "txtOpisIn"
        '
        'txtUserIn
        '
        Me.txtUserIn.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtUserIn.LocationFloat = New DevExpress.Utils.PointFloat(9.999721!, 68.99995!)
        Me.txtUserIn.Name = "txtUserIn"
        Me.txtUserIn.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUserIn.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.txtUserIn.StylePriority.UseFont = False
        Me.txtUserIn.Text = "txtUserIn"
        '
        'txtDatumIn
        '
        Me.txtDatumIn.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtDatumIn.LocationFloat = New DevExpress.Utils.PointFloat(9.999721!, 45.99997!)
        Me.txtDatumIn.Name = "txtDatumIn"
        Me.txtDatumIn.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDatumIn.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.txtDatumIn.StylePriority.UseFont = False
        Me.txtDatumIn.Text = "txtDatumIn"
        '
        'txtVraceno
        '
        Me.txtVraceno.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtVraceno.LocationFloat = New DevExpress.Utils.PointFloat(402.5!, 22.99999!)
        Me.txtVraceno.Name = "txtVraceno"
        Me.txtVraceno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtVraceno.SizeF = New System.Drawing.SizeF(111.4584!, 23.0!)
        Me.txtVraceno.StylePriority.UseFont = False
        Me.txtVraceno.Text = "txtVraceno"
        '
        'txtPrimljeno
        '
        Me.txtPrimljeno.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtPrimljeno.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 22.99999!)
        Me.txtPrimljeno.Name = "txtPrimljeno"
        Me.txtPrimljeno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtPrimljeno.SizeF = New System.Drawing.SizeF(101.6666!, 23.0!)
        Me.txtPrimljeno.StylePriority.UseFont = False
        Me.txtPrimljeno.Text = "txtPrimljeno"
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrPictureBox1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Image", Nothing, "SefSingle.Slika")})
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(60.41635!, 240.8749!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(640.0!, 480.0!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.XrPictureBox1.StylePriority.UseBorders = False
        '
        'XrLabel6
        '
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SefSingle.UserOut")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(513.9584!, 68.99995!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(154.1667!, 22.99998!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "XrLabel6"
        '
        'XrLabel5
        '
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SefSingle.UserIn")})
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(115.208!, 68.99995!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(155.2083!, 23.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "XrLabel5"
        '
        'XrLabel4
        '
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SefSingle.OpisOut")})
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(513.9584!, 91.99995!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(223.0416!, 108.4166!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "XrLabel4"
        '
        'XrLabel3
        '
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SefSingle.OpisIn")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(115.208!, 91.99995!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(238.5417!, 108.4166!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SefSingle.DatumOut", "{0:dd.MM.yyyy}")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(513.9584!, 45.99997!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(154.1667!, 23.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "XrLabel2"
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SefSingle.DatumIn", "{0:dd.MM.yyyy}")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(115.208!, 45.99997!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(155.2083!, 23.0!)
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
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'HotelReportsDS1
        '
        Me.HotelReportsDS1.DataSetName = "HotelReportsDS"
        Me.HotelReportsDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XrLabel7
        '
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SefSingle.Partner")})
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(9.999688!, 95.87501!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(726.9999!, 23.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "XrLabel7"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtFirma, Me.txtTitle, Me.XrLabel7})
        Me.ReportHeader.HeightF = 132.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtFirma
        '
        Me.txtFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtFirma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtFirma.Name = "txtFirma"
        Me.txtFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtFirma.SizeF = New System.Drawing.SizeF(608.9583!, 23.0!)
        Me.txtFirma.StylePriority.UseFont = False
        Me.txtFirma.Text = "txtFirma"
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(9.999688!, 56.87501!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(727.0!, 39.00001!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.txtUser, Me.txtCopyRight, Me.XrLine5})
        Me.PageFooter.HeightF = 47.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(328.125!, 12.5!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtUser
        '
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(446.3748!, 12.5!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(300.5002!, 22.49997!)
        Me.txtUser.StylePriority.UseFont = False
        Me.txtUser.StylePriority.UseTextAlignment = False
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtCopyRight
        '
        Me.txtCopyRight.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtCopyRight.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 12.5!)
        Me.txtCopyRight.Name = "txtCopyRight"
        Me.txtCopyRight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(300.6247!, 22.49997!)
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'XrLine5
        '
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(746.875!, 12.5!)
        '
        'SefSingleReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageFooter})
        Me.DataMember = "SefSingle"
        Me.DataSource = Me.HotelReportsDS1
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 0)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "9.3"
        CType(Me.HotelReportsDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents HotelReportsDS1 As LineWin.HotelReportsDS
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtOpisOut As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtUserOut As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDatumOut As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtOpisIn As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtUserIn As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDatumIn As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtVraceno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPrimljeno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPotpisGostOut As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPotpisUserOut As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPotpisGostIn As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPotpisUserIn As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLine13 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine12 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine11 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine10 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine9 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine8 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents txtFirma As DevExpress.XtraReports.UI.XRLabel
End Class
