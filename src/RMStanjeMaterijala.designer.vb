<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMStanjeMaterijala
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.flsUdio_Neutroseno = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldZav_Utoseno = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldFC_Ulaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldIzlaz_Raspolozivno = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldUlaz_Stanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSubTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblRaspolozivno = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNeutroseno = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUtroseno = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPUK = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKatBr = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.XrLabel9, Me.flsUdio_Neutroseno, Me.fldZav_Utoseno, Me.fldFC_Ulaz, Me.fldIzlaz_Raspolozivno, Me.fldUlaz_Stanje, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2})
        Me.Detail.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Detail.HeightF = 31.99998!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZNV", "{0:n2}")})
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(578.9999!, 15.99998!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel5.StylePriority.UseBorderDashStyle = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel6
        '
        Me.XrLabel6.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMPV", "{0:n2}")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(978.9999!, 15.99998!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel6.StylePriority.UseBorderDashStyle = False
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel6.Visible = False
        '
        'XrLabel7
        '
        Me.XrLabel7.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMARZAV", "{0:n2}")})
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(678.9999!, 15.99998!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel7.StylePriority.UseBorderDashStyle = False
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "XrLabel7"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel8
        '
        Me.XrLabel8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZVPV", "{0:n2}")})
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(778.9999!, 15.99998!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel8.StylePriority.UseBorderDashStyle = False
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "XrLabel8"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel8.Visible = False
        '
        'XrLabel9
        '
        Me.XrLabel9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZPOREZV", "{0:n2}")})
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(878.9999!, 15.99998!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel9.StylePriority.UseBorderDashStyle = False
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "XrLabel9"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel9.Visible = False
        '
        'flsUdio_Neutroseno
        '
        Me.flsUdio_Neutroseno.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.flsUdio_Neutroseno.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.flsUdio_Neutroseno.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_POS_UDIOZAVODA")})
        Me.flsUdio_Neutroseno.LocationFloat = New DevExpress.Utils.PointFloat(878.9999!, 0.0!)
        Me.flsUdio_Neutroseno.Name = "flsUdio_Neutroseno"
        Me.flsUdio_Neutroseno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.flsUdio_Neutroseno.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.flsUdio_Neutroseno.StylePriority.UseBorderDashStyle = False
        Me.flsUdio_Neutroseno.StylePriority.UseBorders = False
        Me.flsUdio_Neutroseno.StylePriority.UseTextAlignment = False
        Me.flsUdio_Neutroseno.Text = "flsUdio_Neutroseno"
        Me.flsUdio_Neutroseno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldZav_Utoseno
        '
        Me.fldZav_Utoseno.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldZav_Utoseno.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldZav_Utoseno.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ZAVISNI_NIV")})
        Me.fldZav_Utoseno.LocationFloat = New DevExpress.Utils.PointFloat(778.9999!, 0.0!)
        Me.fldZav_Utoseno.Name = "fldZav_Utoseno"
        Me.fldZav_Utoseno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldZav_Utoseno.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.fldZav_Utoseno.StylePriority.UseBorderDashStyle = False
        Me.fldZav_Utoseno.StylePriority.UseBorders = False
        Me.fldZav_Utoseno.StylePriority.UseTextAlignment = False
        Me.fldZav_Utoseno.Text = "fldZav_Utoseno"
        Me.fldZav_Utoseno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldFC_Ulaz
        '
        Me.fldFC_Ulaz.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldFC_Ulaz.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldFC_Ulaz.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_FC")})
        Me.fldFC_Ulaz.LocationFloat = New DevExpress.Utils.PointFloat(678.9999!, 0.0!)
        Me.fldFC_Ulaz.Name = "fldFC_Ulaz"
        Me.fldFC_Ulaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldFC_Ulaz.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.fldFC_Ulaz.StylePriority.UseBorderDashStyle = False
        Me.fldFC_Ulaz.StylePriority.UseBorders = False
        Me.fldFC_Ulaz.StylePriority.UseTextAlignment = False
        Me.fldFC_Ulaz.Text = "fldFC_Ulaz"
        Me.fldFC_Ulaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldIzlaz_Raspolozivno
        '
        Me.fldIzlaz_Raspolozivno.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldIzlaz_Raspolozivno.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldIzlaz_Raspolozivno.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_IZLAZ")})
        Me.fldIzlaz_Raspolozivno.LocationFloat = New DevExpress.Utils.PointFloat(978.9999!, 0.0!)
        Me.fldIzlaz_Raspolozivno.Name = "fldIzlaz_Raspolozivno"
        Me.fldIzlaz_Raspolozivno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldIzlaz_Raspolozivno.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.fldIzlaz_Raspolozivno.StylePriority.UseBorderDashStyle = False
        Me.fldIzlaz_Raspolozivno.StylePriority.UseBorders = False
        Me.fldIzlaz_Raspolozivno.StylePriority.UseTextAlignment = False
        Me.fldIzlaz_Raspolozivno.Text = "fldIzlaz_Raspolozivno"
        Me.fldIzlaz_Raspolozivno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldUlaz_Stanje
        '
        Me.fldUlaz_Stanje.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.fldUlaz_Stanje.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.fldUlaz_Stanje.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZ")})
        Me.fldUlaz_Stanje.LocationFloat = New DevExpress.Utils.PointFloat(578.9999!, 0.0!)
        Me.fldUlaz_Stanje.Name = "fldUlaz_Stanje"
        Me.fldUlaz_Stanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldUlaz_Stanje.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.fldUlaz_Stanje.StylePriority.UseBorderDashStyle = False
        Me.fldUlaz_Stanje.StylePriority.UseBorders = False
        Me.fldUlaz_Stanje.StylePriority.UseTextAlignment = False
        Me.fldUlaz_Stanje.Text = "fldUlaz_Stanje"
        Me.fldUlaz_Stanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_NAZIV")})
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(234.375!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(344.6249!, 16.0!)
        Me.XrLabel4.StylePriority.UseBorderDashStyle = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.Text = "XrLabel4"
        '
        'XrLabel3
        '
        Me.XrLabel3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_KATBR")})
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(134.375!, 16.0!)
        Me.XrLabel3.StylePriority.UseBorderDashStyle = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.Text = "XrLabel3"
        '
        'XrLabel2
        '
        Me.XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_SIFRA")})
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel2.StylePriority.UseBorderDashStyle = False
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.Text = "XrLabel2"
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
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtMojaFirma, Me.txtTitle, Me.txtSubTitle})
        Me.ReportHeader.HeightF = 103.125!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'txtMojaFirma
        '
        Me.txtMojaFirma.CanGrow = False
        Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
            Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.txtMojaFirma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtMojaFirma.Name = "txtMojaFirma"
        Me.txtMojaFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(1079.0!, 19.45538!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 39.24707!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(1079.0!, 28.7415!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtSubTitle
        '
        Me.txtSubTitle.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtSubTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 67.98856!)
        Me.txtSubTitle.Name = "txtSubTitle"
        Me.txtSubTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSubTitle.SizeF = New System.Drawing.SizeF(1079.0!, 22.4915!)
        Me.txtSubTitle.StylePriority.UseFont = False
        Me.txtSubTitle.StylePriority.UseTextAlignment = False
        Me.txtSubTitle.Text = "txtSubTitle"
        Me.txtSubTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        Me.txtCopyRight.SizeF = New System.Drawing.SizeF(300.0!, 17.29163!)
        Me.txtCopyRight.StylePriority.UseBorders = False
        Me.txtCopyRight.StylePriority.UseFont = False
        Me.txtCopyRight.Text = "txtCopyRight"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(300.0!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(479.0001!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtUser
        '
        Me.txtUser.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.txtUser.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.txtUser.LocationFloat = New DevExpress.Utils.PointFloat(779.0001!, 0.0!)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtUser.SizeF = New System.Drawing.SizeF(300.0!, 17.29157!)
        Me.txtUser.StylePriority.UseBorders = False
        Me.txtUser.StylePriority.UseFont = False
        Me.txtUser.StylePriority.UseTextAlignment = False
        Me.txtUser.Text = "txtUser"
        Me.txtUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblRaspolozivno, Me.lblNeutroseno, Me.lblUtroseno, Me.lblUlaz, Me.lblPUK, Me.lblStanje, Me.lblNaziv, Me.lblKatBr, Me.lblSifra})
        Me.PageHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PageHeader.HeightF = 51.04167!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.StylePriority.UseFont = False
        '
        'lblRaspolozivno
        '
        Me.lblRaspolozivno.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblRaspolozivno.LocationFloat = New DevExpress.Utils.PointFloat(978.9999!, 0.0!)
        Me.lblRaspolozivno.Name = "lblRaspolozivno"
        Me.lblRaspolozivno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRaspolozivno.SizeF = New System.Drawing.SizeF(100.0!, 49.04167!)
        Me.lblRaspolozivno.StylePriority.UseBorders = False
        Me.lblRaspolozivno.StylePriority.UseTextAlignment = False
        Me.lblRaspolozivno.Text = "lblRaspolozivno"
        Me.lblRaspolozivno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblNeutroseno
        '
        Me.lblNeutroseno.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNeutroseno.LocationFloat = New DevExpress.Utils.PointFloat(878.9999!, 23.00002!)
        Me.lblNeutroseno.Name = "lblNeutroseno"
        Me.lblNeutroseno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNeutroseno.SizeF = New System.Drawing.SizeF(100.0!, 26.04165!)
        Me.lblNeutroseno.StylePriority.UseBorders = False
        Me.lblNeutroseno.StylePriority.UseTextAlignment = False
        Me.lblNeutroseno.Text = "lblNeutroseno"
        Me.lblNeutroseno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblUtroseno
        '
        Me.lblUtroseno.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblUtroseno.LocationFloat = New DevExpress.Utils.PointFloat(779.0001!, 23.00002!)
        Me.lblUtroseno.Name = "lblUtroseno"
        Me.lblUtroseno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUtroseno.SizeF = New System.Drawing.SizeF(100.0!, 26.04165!)
        Me.lblUtroseno.StylePriority.UseBorders = False
        Me.lblUtroseno.StylePriority.UseTextAlignment = False
        Me.lblUtroseno.Text = "lblUtroseno"
        Me.lblUtroseno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblUlaz
        '
        Me.lblUlaz.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblUlaz.LocationFloat = New DevExpress.Utils.PointFloat(678.9999!, 23.00002!)
        Me.lblUlaz.Name = "lblUlaz"
        Me.lblUlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUlaz.SizeF = New System.Drawing.SizeF(100.0!, 26.04165!)
        Me.lblUlaz.StylePriority.UseBorders = False
        Me.lblUlaz.StylePriority.UseTextAlignment = False
        Me.lblUlaz.Text = "lblUlaz"
        Me.lblUlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPUK
        '
        Me.lblPUK.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblPUK.LocationFloat = New DevExpress.Utils.PointFloat(678.9999!, 0.0!)
        Me.lblPUK.Name = "lblPUK"
        Me.lblPUK.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPUK.SizeF = New System.Drawing.SizeF(300.0!, 23.0!)
        Me.lblPUK.StylePriority.UseBorders = False
        Me.lblPUK.StylePriority.UseTextAlignment = False
        Me.lblPUK.Text = "lblPUK"
        Me.lblPUK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblStanje
        '
        Me.lblStanje.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblStanje.LocationFloat = New DevExpress.Utils.PointFloat(578.9999!, 0.0!)
        Me.lblStanje.Name = "lblStanje"
        Me.lblStanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStanje.SizeF = New System.Drawing.SizeF(100.0!, 49.04167!)
        Me.lblStanje.StylePriority.UseBorders = False
        Me.lblStanje.StylePriority.UseTextAlignment = False
        Me.lblStanje.Text = "lblStanje"
        Me.lblStanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblNaziv
        '
        Me.lblNaziv.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(234.375!, 0.0!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(344.6249!, 49.04167!)
        Me.lblNaziv.StylePriority.UseBorders = False
        Me.lblNaziv.StylePriority.UseTextAlignment = False
        Me.lblNaziv.Text = "lblNaziv"
        Me.lblNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblKatBr
        '
        Me.lblKatBr.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKatBr.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 0.0!)
        Me.lblKatBr.Name = "lblKatBr"
        Me.lblKatBr.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKatBr.SizeF = New System.Drawing.SizeF(134.375!, 49.04167!)
        Me.lblKatBr.StylePriority.UseBorders = False
        Me.lblKatBr.StylePriority.UseTextAlignment = False
        Me.lblKatBr.Text = "lblKatBr"
        Me.lblKatBr.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblSifra
        '
        Me.lblSifra.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSifra.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSifra.SizeF = New System.Drawing.SizeF(100.0!, 49.04167!)
        Me.lblSifra.StylePriority.UseBorders = False
        Me.lblSifra.StylePriority.UseTextAlignment = False
        Me.lblSifra.Text = "lblSifra"
        Me.lblSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11, Me.XrLabel10})
        Me.GroupHeader1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("AGP_NAZIV", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 26.00001!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.StylePriority.UseFont = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.AGP_NAZIV")})
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(578.9999!, 16.0!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "XrLabel1"
        '
        'XrLabel14
        '
        Me.XrLabel14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZNV")})
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(578.9998!, 10.00001!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel14.StylePriority.UseBorderDashStyle = False
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel14.Summary = XrSummary6
        Me.XrLabel14.Text = "XrLabel14"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel13
        '
        Me.XrLabel13.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMPV")})
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(978.9998!, 10.00001!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel13.StylePriority.UseBorderDashStyle = False
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:n2}"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel13.Summary = XrSummary7
        Me.XrLabel13.Text = "XrLabel13"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel13.Visible = False
        '
        'XrLabel12
        '
        Me.XrLabel12.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMARZAV")})
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(678.9998!, 10.00001!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel12.StylePriority.UseBorderDashStyle = False
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:n2}"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel12.Summary = XrSummary8
        Me.XrLabel12.Text = "XrLabel12"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel11
        '
        Me.XrLabel11.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZVPV")})
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(778.9998!, 10.00001!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel11.StylePriority.UseBorderDashStyle = False
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        XrSummary9.FormatString = "{0:n2}"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel11.Summary = XrSummary9
        Me.XrLabel11.Text = "XrLabel11"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel11.Visible = False
        '
        'XrLabel10
        '
        Me.XrLabel10.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZPOREZV")})
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(878.9998!, 10.00001!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel10.StylePriority.UseBorderDashStyle = False
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        XrSummary10.FormatString = "{0:n2}"
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel10.Summary = XrSummary10
        Me.XrLabel10.Text = "XrLabel10"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel10.Visible = False
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel15, Me.XrLabel16, Me.XrLabel17, Me.XrLabel18, Me.XrLabel19})
        Me.ReportFooter.HeightF = 16.66667!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel15
        '
        Me.XrLabel15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZPOREZV")})
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(878.9998!, 0.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel15.StylePriority.UseBorderDashStyle = False
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel15.Summary = XrSummary1
        Me.XrLabel15.Text = "XrLabel15"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel15.Visible = False
        '
        'XrLabel16
        '
        Me.XrLabel16.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZVPV")})
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(778.9998!, 0.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel16.StylePriority.UseBorderDashStyle = False
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel16.Summary = XrSummary2
        Me.XrLabel16.Text = "XrLabel16"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel16.Visible = False
        '
        'XrLabel17
        '
        Me.XrLabel17.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMARZAV")})
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(678.9998!, 0.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel17.StylePriority.UseBorderDashStyle = False
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel17.Summary = XrSummary3
        Me.XrLabel17.Text = "XrLabel17"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel18
        '
        Me.XrLabel18.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZMPV")})
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(978.9998!, 0.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel18.StylePriority.UseBorderDashStyle = False
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel18.Summary = XrSummary4
        Me.XrLabel18.Text = "XrLabel18"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel18.Visible = False
        '
        'XrLabel19
        '
        Me.XrLabel19.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_ULAZNV")})
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic)
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05!, 0.0!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(678.9998!, 16.0!)
        Me.XrLabel19.StylePriority.UseBorderDashStyle = False
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel19.Summary = XrSummary5
        Me.XrLabel19.Text = "XrLabel19"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'RMStanjeMaterijala
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageFooter, Me.PageHeader, Me.GroupHeader1, Me.ReportFooter})
        Me.DataMember = "RobnoTablica"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "13.1"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents txtMojaFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSubTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents flsUdio_Neutroseno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldZav_Utoseno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldFC_Ulaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldIzlaz_Raspolozivno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldUlaz_Stanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRaspolozivno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNeutroseno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUtroseno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUlaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPUK As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKatBr As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSifra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
End Class
