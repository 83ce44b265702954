<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PLKartonZaposlenog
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

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer. 
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.DS_Reports1 = New LineWin.DS_Reports()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblFirma = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZaposleni = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblJMBG = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtJMBG = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLK = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtLK = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAdresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtAdresa = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblGrad = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtGrad = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKanton = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtKanton = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDrzava = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDrzava = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZip = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtZip = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFax = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFax = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTel = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTel = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMob = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMob = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEmail = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtEmail = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtManager = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblManager = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtWeb = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblWeb = New DevExpress.XtraReports.UI.XRLabel()
        Me.PBPhoto = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblZanimanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtZanimanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStrucnaSprema = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtStrucnaSprema = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRadnoMjesto = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtRadnoMjesto = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOdjel = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtOdjel = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtBanka1Racun = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBanka1Racun = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtBanka1Naziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBanka1Naziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtBanka2Racun = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBanka2Racun = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtBanka2Naziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBanka2Naziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSpol = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSpol = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBrojDjece = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtBrojDjece = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDatumRodjenja = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDatumRodjenja = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtBracnoStanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBracnoStanje = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblZdrBroj = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtZdrBroj = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMjestoIsplate = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMjestoIsplate = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtLicniKoef = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLicniKoef = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtKoefPlate = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKoefPlate = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtStaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblObrJed = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtObrJed = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtOtisao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOtisao = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDosao = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDosao = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtNapomena = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOvlastenaOsoba = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMP = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBefeficirani = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtBeneficirani = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBeneficiraniSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtBeneficiraniSifra = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.DS_Reports1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblBefeficirani, Me.txtBeneficirani, Me.lblBeneficiraniSifra, Me.txtBeneficiraniSifra, Me.lblMP, Me.lblOvlastenaOsoba, Me.txtNapomena, Me.txtOtisao, Me.lblOtisao, Me.txtDosao, Me.lblDosao, Me.lblStaz, Me.txtStaz, Me.lblObrJed, Me.txtObrJed, Me.txtLicniKoef, Me.lblLicniKoef, Me.txtKoefPlate, Me.lblKoefPlate, Me.lblZdrBroj, Me.txtZdrBroj, Me.lblMjestoIsplate, Me.txtMjestoIsplate, Me.txtDatumRodjenja, Me.lblDatumRodjenja, Me.txtBracnoStanje, Me.lblBracnoStanje, Me.lblSpol, Me.txtSpol, Me.lblBrojDjece, Me.txtBrojDjece, Me.txtBanka2Racun, Me.lblBanka2Racun, Me.txtBanka2Naziv, Me.lblBanka2Naziv, Me.txtBanka1Racun, Me.lblBanka1Racun, Me.txtBanka1Naziv, Me.lblBanka1Naziv, Me.lblRadnoMjesto, Me.txtRadnoMjesto, Me.lblOdjel, Me.txtOdjel, Me.lblZanimanje, Me.txtZanimanje, Me.lblStrucnaSprema, Me.txtStrucnaSprema, Me.txtManager, Me.lblManager, Me.txtWeb, Me.lblWeb, Me.lblMob, Me.txtMob, Me.lblEmail, Me.txtEmail, Me.txtFax, Me.lblFax, Me.txtTel, Me.lblTel, Me.lblDrzava, Me.txtDrzava, Me.lblZip, Me.txtZip, Me.txtKanton, Me.lblKanton, Me.txtGrad, Me.lblGrad, Me.txtAdresa, Me.lblAdresa, Me.txtLK, Me.lblLK, Me.lblSifra, Me.txtSifra, Me.txtJMBG, Me.lblJMBG})
        Me.Detail.HeightF = 913.5417!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.PBPhoto, Me.lblZaposleni, Me.lblTitle, Me.lblFirma})
        Me.PageHeader.HeightF = 108.4167!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.txtUser, Me.txtCopyRight})
        Me.PageFooter.HeightF = 17.29164!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblFirma
        '
        Me.lblFirma.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblFirma.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFirma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblFirma.Name = "lblFirma"
        Me.lblFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.lblFirma.SizeF = New System.Drawing.SizeF(190.625!, 62.58334!)
        Me.lblFirma.StylePriority.UseBorders = False
        Me.lblFirma.StylePriority.UseFont = False
        Me.lblFirma.StylePriority.UseTextAlignment = False
        Me.lblFirma.Text = "lblFirma"
        Me.lblFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblTitle
        '
        Me.lblTitle.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(190.625!, 0.0!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(445.9583!, 62.58334!)
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "lblTitle"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblZaposleni
        '
        Me.lblZaposleni.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblZaposleni.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.lblZaposleni.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 66.58334!)
        Me.lblZaposleni.Name = "lblZaposleni"
        Me.lblZaposleni.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZaposleni.SizeF = New System.Drawing.SizeF(636.5833!, 33.41666!)
        Me.lblZaposleni.StylePriority.UseBorders = False
        Me.lblZaposleni.StylePriority.UseFont = False
        Me.lblZaposleni.StylePriority.UseTextAlignment = False
        Me.lblZaposleni.Text = "lblZaposleni"
        Me.lblZaposleni.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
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
        'XrPageInfo1
        '
        Me.XrPageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(300.6247!, 6.357829E-05!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(147.8752!, 17.29158!)
        Me.XrPageInfo1.StylePriority.UseBorders = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblJMBG
        '
        Me.lblJMBG.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblJMBG.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJMBG.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 0.0!)
        Me.lblJMBG.Name = "lblJMBG"
        Me.lblJMBG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.lblJMBG.SizeF = New System.Drawing.SizeF(181.375!, 20.0!)
        Me.lblJMBG.StylePriority.UseBorders = False
        Me.lblJMBG.StylePriority.UseFont = False
        Me.lblJMBG.StylePriority.UseTextAlignment = False
        Me.lblJMBG.Text = "lblJMBG"
        Me.lblJMBG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtJMBG
        '
        Me.txtJMBG.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtJMBG.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.txtJMBG.LocationFloat = New DevExpress.Utils.PointFloat(556.375!, 0.0!)
        Me.txtJMBG.Name = "txtJMBG"
        Me.txtJMBG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtJMBG.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.txtJMBG.StylePriority.UseBorders = False
        Me.txtJMBG.StylePriority.UseFont = False
        Me.txtJMBG.StylePriority.UseTextAlignment = False
        Me.txtJMBG.Text = "txtJMBG"
        Me.txtJMBG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSifra
        '
        Me.lblSifra.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSifra.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSifra.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSifra.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.lblSifra.StylePriority.UseBorders = False
        Me.lblSifra.StylePriority.UseFont = False
        Me.lblSifra.StylePriority.UseTextAlignment = False
        Me.lblSifra.Text = "lblSifra"
        Me.lblSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtSifra
        '
        Me.txtSifra.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtSifra.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtSifra.LocationFloat = New DevExpress.Utils.PointFloat(190.625!, 0.0!)
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSifra.SizeF = New System.Drawing.SizeF(184.375!, 20.0!)
        Me.txtSifra.StylePriority.UseBorders = False
        Me.txtSifra.StylePriority.UseFont = False
        Me.txtSifra.StylePriority.UseTextAlignment = False
        Me.txtSifra.Text = "txtSifra"
        Me.txtSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblLK
        '
        Me.lblLK.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblLK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblLK.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.00001!)
        Me.lblLK.Name = "lblLK"
        Me.lblLK.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblLK.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.lblLK.StylePriority.UseBorders = False
        Me.lblLK.StylePriority.UseFont = False
        Me.lblLK.StylePriority.UseTextAlignment = False
        Me.lblLK.Text = "lblLK"
        Me.lblLK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtLK
        '
        Me.txtLK.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtLK.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtLK.LocationFloat = New DevExpress.Utils.PointFloat(190.625!, 20.00001!)
        Me.txtLK.Name = "txtLK"
        Me.txtLK.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtLK.SizeF = New System.Drawing.SizeF(184.375!, 20.0!)
        Me.txtLK.StylePriority.UseBorders = False
        Me.txtLK.StylePriority.UseFont = False
        Me.txtLK.StylePriority.UseTextAlignment = False
        Me.txtLK.Text = "txtLK"
        Me.txtLK.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblAdresa
        '
        Me.lblAdresa.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblAdresa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblAdresa.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 20.00001!)
        Me.lblAdresa.Name = "lblAdresa"
        Me.lblAdresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAdresa.SizeF = New System.Drawing.SizeF(181.375!, 20.0!)
        Me.lblAdresa.StylePriority.UseBorders = False
        Me.lblAdresa.StylePriority.UseFont = False
        Me.lblAdresa.StylePriority.UseTextAlignment = False
        Me.lblAdresa.Text = "lblAdresa"
        Me.lblAdresa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtAdresa
        '
        Me.txtAdresa.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtAdresa.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtAdresa.LocationFloat = New DevExpress.Utils.PointFloat(556.375!, 20.00001!)
        Me.txtAdresa.Name = "txtAdresa"
        Me.txtAdresa.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtAdresa.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.txtAdresa.StylePriority.UseBorders = False
        Me.txtAdresa.StylePriority.UseFont = False
        Me.txtAdresa.StylePriority.UseTextAlignment = False
        Me.txtAdresa.Text = "txtAdresa"
        Me.txtAdresa.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblGrad
        '
        Me.lblGrad.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblGrad.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblGrad.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 40.00003!)
        Me.lblGrad.Name = "lblGrad"
        Me.lblGrad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGrad.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.lblGrad.StylePriority.UseBorders = False
        Me.lblGrad.StylePriority.UseFont = False
        Me.lblGrad.StylePriority.UseTextAlignment = False
        Me.lblGrad.Text = "lblGrad"
        Me.lblGrad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtGrad
        '
        Me.txtGrad.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtGrad.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtGrad.LocationFloat = New DevExpress.Utils.PointFloat(190.6251!, 40.00003!)
        Me.txtGrad.Name = "txtGrad"
        Me.txtGrad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtGrad.SizeF = New System.Drawing.SizeF(184.375!, 20.0!)
        Me.txtGrad.StylePriority.UseBorders = False
        Me.txtGrad.StylePriority.UseFont = False
        Me.txtGrad.StylePriority.UseTextAlignment = False
        Me.txtGrad.Text = "txtGrad"
        Me.txtGrad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblKanton
        '
        Me.lblKanton.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKanton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKanton.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 40.00003!)
        Me.lblKanton.Name = "lblKanton"
        Me.lblKanton.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKanton.SizeF = New System.Drawing.SizeF(181.375!, 20.0!)
        Me.lblKanton.StylePriority.UseBorders = False
        Me.lblKanton.StylePriority.UseFont = False
        Me.lblKanton.StylePriority.UseTextAlignment = False
        Me.lblKanton.Text = "lblKanton"
        Me.lblKanton.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtKanton
        '
        Me.txtKanton.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtKanton.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtKanton.LocationFloat = New DevExpress.Utils.PointFloat(556.375!, 40.00003!)
        Me.txtKanton.Name = "txtKanton"
        Me.txtKanton.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtKanton.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.txtKanton.StylePriority.UseBorders = False
        Me.txtKanton.StylePriority.UseFont = False
        Me.txtKanton.StylePriority.UseTextAlignment = False
        Me.txtKanton.Text = "txtKanton"
        Me.txtKanton.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDrzava
        '
        Me.lblDrzava.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDrzava.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDrzava.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 60.00004!)
        Me.lblDrzava.Name = "lblDrzava"
        Me.lblDrzava.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDrzava.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.lblDrzava.StylePriority.UseBorders = False
        Me.lblDrzava.StylePriority.UseFont = False
        Me.lblDrzava.StylePriority.UseTextAlignment = False
        Me.lblDrzava.Text = "lblDrzava"
        Me.lblDrzava.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtDrzava
        '
        Me.txtDrzava.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtDrzava.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtDrzava.LocationFloat = New DevExpress.Utils.PointFloat(190.6251!, 60.00004!)
        Me.txtDrzava.Name = "txtDrzava"
        Me.txtDrzava.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDrzava.SizeF = New System.Drawing.SizeF(184.375!, 20.0!)
        Me.txtDrzava.StylePriority.UseBorders = False
        Me.txtDrzava.StylePriority.UseFont = False
        Me.txtDrzava.StylePriority.UseTextAlignment = False
        Me.txtDrzava.Text = "txtDrzava"
        Me.txtDrzava.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblZip
        '
        Me.lblZip.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblZip.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblZip.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 60.00004!)
        Me.lblZip.Name = "lblZip"
        Me.lblZip.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZip.SizeF = New System.Drawing.SizeF(181.375!, 20.0!)
        Me.lblZip.StylePriority.UseBorders = False
        Me.lblZip.StylePriority.UseFont = False
        Me.lblZip.StylePriority.UseTextAlignment = False
        Me.lblZip.Text = "lblZip"
        Me.lblZip.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtZip
        '
        Me.txtZip.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtZip.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtZip.LocationFloat = New DevExpress.Utils.PointFloat(556.375!, 60.00004!)
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtZip.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.txtZip.StylePriority.UseBorders = False
        Me.txtZip.StylePriority.UseFont = False
        Me.txtZip.StylePriority.UseTextAlignment = False
        Me.txtZip.Text = "txtZip"
        Me.txtZip.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtFax
        '
        Me.txtFax.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtFax.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtFax.LocationFloat = New DevExpress.Utils.PointFloat(556.375!, 80.00005!)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtFax.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.txtFax.StylePriority.UseBorders = False
        Me.txtFax.StylePriority.UseFont = False
        Me.txtFax.StylePriority.UseTextAlignment = False
        Me.txtFax.Text = "txtFax"
        Me.txtFax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFax
        '
        Me.lblFax.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblFax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFax.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 80.00005!)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFax.SizeF = New System.Drawing.SizeF(181.375!, 20.0!)
        Me.lblFax.StylePriority.UseBorders = False
        Me.lblFax.StylePriority.UseFont = False
        Me.lblFax.StylePriority.UseTextAlignment = False
        Me.lblFax.Text = "lblFax"
        Me.lblFax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtTel
        '
        Me.txtTel.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtTel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtTel.LocationFloat = New DevExpress.Utils.PointFloat(190.6251!, 80.00005!)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTel.SizeF = New System.Drawing.SizeF(184.375!, 20.0!)
        Me.txtTel.StylePriority.UseBorders = False
        Me.txtTel.StylePriority.UseFont = False
        Me.txtTel.StylePriority.UseTextAlignment = False
        Me.txtTel.Text = "txtTel"
        Me.txtTel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTel
        '
        Me.lblTel.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblTel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTel.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 80.00005!)
        Me.lblTel.Name = "lblTel"
        Me.lblTel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTel.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.lblTel.StylePriority.UseBorders = False
        Me.lblTel.StylePriority.UseFont = False
        Me.lblTel.StylePriority.UseTextAlignment = False
        Me.lblTel.Text = "lblTel"
        Me.lblTel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMob
        '
        Me.lblMob.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMob.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMob.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 100.0001!)
        Me.lblMob.Name = "lblMob"
        Me.lblMob.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMob.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.lblMob.StylePriority.UseBorders = False
        Me.lblMob.StylePriority.UseFont = False
        Me.lblMob.StylePriority.UseTextAlignment = False
        Me.lblMob.Text = "lblMob"
        Me.lblMob.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtMob
        '
        Me.txtMob.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtMob.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtMob.LocationFloat = New DevExpress.Utils.PointFloat(190.6251!, 100.0001!)
        Me.txtMob.Name = "txtMob"
        Me.txtMob.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMob.SizeF = New System.Drawing.SizeF(184.375!, 20.0!)
        Me.txtMob.StylePriority.UseBorders = False
        Me.txtMob.StylePriority.UseFont = False
        Me.txtMob.StylePriority.UseTextAlignment = False
        Me.txtMob.Text = "txtMob"
        Me.txtMob.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblEmail
        '
        Me.lblEmail.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblEmail.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblEmail.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 100.0001!)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblEmail.SizeF = New System.Drawing.SizeF(181.375!, 20.0!)
        Me.lblEmail.StylePriority.UseBorders = False
        Me.lblEmail.StylePriority.UseFont = False
        Me.lblEmail.StylePriority.UseTextAlignment = False
        Me.lblEmail.Text = "lblEmail"
        Me.lblEmail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtEmail
        '
        Me.txtEmail.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtEmail.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtEmail.LocationFloat = New DevExpress.Utils.PointFloat(556.375!, 100.0001!)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtEmail.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.txtEmail.StylePriority.UseBorders = False
        Me.txtEmail.StylePriority.UseFont = False
        Me.txtEmail.StylePriority.UseTextAlignment = False
        Me.txtEmail.Text = "txtEmail"
        Me.txtEmail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtManager
        '
        Me.txtManager.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtManager.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtManager.LocationFloat = New DevExpress.Utils.PointFloat(556.375!, 120.0001!)
        Me.txtManager.Name = "txtManager"
        Me.txtManager.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtManager.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.txtManager.StylePriority.UseBorders = False
        Me.txtManager.StylePriority.UseFont = False
        Me.txtManager.StylePriority.UseTextAlignment = False
        Me.txtManager.Text = "txtManager"
        Me.txtManager.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblManager
        '
        Me.lblManager.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblManager.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblManager.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 120.0001!)
        Me.lblManager.Name = "lblManager"
        Me.lblManager.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblManager.SizeF = New System.Drawing.SizeF(181.375!, 20.0!)
        Me.lblManager.StylePriority.UseBorders = False
        Me.lblManager.StylePriority.UseFont = False
        Me.lblManager.StylePriority.UseTextAlignment = False
        Me.lblManager.Text = "lblManager"
        Me.lblManager.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtWeb
        '
        Me.txtWeb.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtWeb.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtWeb.LocationFloat = New DevExpress.Utils.PointFloat(190.6251!, 120.0001!)
        Me.txtWeb.Name = "txtWeb"
        Me.txtWeb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtWeb.SizeF = New System.Drawing.SizeF(184.375!, 20.0!)
        Me.txtWeb.StylePriority.UseBorders = False
        Me.txtWeb.StylePriority.UseFont = False
        Me.txtWeb.StylePriority.UseTextAlignment = False
        Me.txtWeb.Text = "txtWeb"
        Me.txtWeb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblWeb
        '
        Me.lblWeb.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblWeb.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblWeb.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 120.0001!)
        Me.lblWeb.Name = "lblWeb"
        Me.lblWeb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWeb.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.lblWeb.StylePriority.UseBorders = False
        Me.lblWeb.StylePriority.UseFont = False
        Me.lblWeb.StylePriority.UseTextAlignment = False
        Me.lblWeb.Text = "lblWeb"
        Me.lblWeb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'PBPhoto
        '
        Me.PBPhoto.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.PBPhoto.LocationFloat = New DevExpress.Utils.PointFloat(647.0!, 0.0!)
        Me.PBPhoto.Name = "PBPhoto"
        Me.PBPhoto.SizeF = New System.Drawing.SizeF(100.0!, 100.0!)
        Me.PBPhoto.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.PBPhoto.StylePriority.UseBorders = False
        '
        'lblZanimanje
        '
        Me.lblZanimanje.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblZanimanje.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblZanimanje.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 151.9792!)
        Me.lblZanimanje.Name = "lblZanimanje"
        Me.lblZanimanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZanimanje.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.lblZanimanje.StylePriority.UseBorders = False
        Me.lblZanimanje.StylePriority.UseFont = False
        Me.lblZanimanje.StylePriority.UseTextAlignment = False
        Me.lblZanimanje.Text = "lblZanimanje"
        Me.lblZanimanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtZanimanje
        '
        Me.txtZanimanje.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtZanimanje.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtZanimanje.LocationFloat = New DevExpress.Utils.PointFloat(190.6251!, 151.9792!)
        Me.txtZanimanje.Name = "txtZanimanje"
        Me.txtZanimanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtZanimanje.SizeF = New System.Drawing.SizeF(184.375!, 20.0!)
        Me.txtZanimanje.StylePriority.UseBorders = False
        Me.txtZanimanje.StylePriority.UseFont = False
        Me.txtZanimanje.StylePriority.UseTextAlignment = False
        Me.txtZanimanje.Text = "txtZanimanje"
        Me.txtZanimanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStrucnaSprema
        '
        Me.lblStrucnaSprema.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblStrucnaSprema.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblStrucnaSprema.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 151.9792!)
        Me.lblStrucnaSprema.Name = "lblStrucnaSprema"
        Me.lblStrucnaSprema.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStrucnaSprema.SizeF = New System.Drawing.SizeF(181.375!, 20.0!)
        Me.lblStrucnaSprema.StylePriority.UseBorders = False
        Me.lblStrucnaSprema.StylePriority.UseFont = False
        Me.lblStrucnaSprema.StylePriority.UseTextAlignment = False
        Me.lblStrucnaSprema.Text = "lblStrucnaSprema"
        Me.lblStrucnaSprema.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtStrucnaSprema
        '
        Me.txtStrucnaSprema.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtStrucnaSprema.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtStrucnaSprema.LocationFloat = New DevExpress.Utils.PointFloat(556.375!, 151.9792!)
        Me.txtStrucnaSprema.Name = "txtStrucnaSprema"
        Me.txtStrucnaSprema.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtStrucnaSprema.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.txtStrucnaSprema.StylePriority.UseBorders = False
        Me.txtStrucnaSprema.StylePriority.UseFont = False
        Me.txtStrucnaSprema.StylePriority.UseTextAlignment = False
        Me.txtStrucnaSprema.Text = "txtStrucnaSprema"
        Me.txtStrucnaSprema.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblRadnoMjesto
        '
        Me.lblRadnoMjesto.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblRadnoMjesto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRadnoMjesto.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 171.9792!)
        Me.lblRadnoMjesto.Name = "lblRadnoMjesto"
        Me.lblRadnoMjesto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRadnoMjesto.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.lblRadnoMjesto.StylePriority.UseBorders = False
        Me.lblRadnoMjesto.StylePriority.UseFont = False
        Me.lblRadnoMjesto.StylePriority.UseTextAlignment = False
        Me.lblRadnoMjesto.Text = "lblRadnoMjesto"
        Me.lblRadnoMjesto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtRadnoMjesto
        '
        Me.txtRadnoMjesto.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtRadnoMjesto.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtRadnoMjesto.LocationFloat = New DevExpress.Utils.PointFloat(190.6251!, 171.9792!)
        Me.txtRadnoMjesto.Name = "txtRadnoMjesto"
        Me.txtRadnoMjesto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtRadnoMjesto.SizeF = New System.Drawing.SizeF(184.375!, 20.0!)
        Me.txtRadnoMjesto.StylePriority.UseBorders = False
        Me.txtRadnoMjesto.StylePriority.UseFont = False
        Me.txtRadnoMjesto.StylePriority.UseTextAlignment = False
        Me.txtRadnoMjesto.Text = "txtRadnoMjesto"
        Me.txtRadnoMjesto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblOdjel
        '
        Me.lblOdjel.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblOdjel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblOdjel.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 171.9792!)
        Me.lblOdjel.Name = "lblOdjel"
        Me.lblOdjel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOdjel.SizeF = New System.Drawing.SizeF(181.375!, 20.0!)
        Me.lblOdjel.StylePriority.UseBorders = False
        Me.lblOdjel.StylePriority.UseFont = False
        Me.lblOdjel.StylePriority.UseTextAlignment = False
        Me.lblOdjel.Text = "lblOdjel"
        Me.lblOdjel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtOdjel
        '
        Me.txtOdjel.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtOdjel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtOdjel.LocationFloat = New DevExpress.Utils.PointFloat(556.375!, 171.9792!)
        Me.txtOdjel.Name = "txtOdjel"
        Me.txtOdjel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtOdjel.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.txtOdjel.StylePriority.UseBorders = False
        Me.txtOdjel.StylePriority.UseFont = False
        Me.txtOdjel.StylePriority.UseTextAlignment = False
        Me.txtOdjel.Text = "txtOdjel"
        Me.txtOdjel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtBanka1Racun
        '
        Me.txtBanka1Racun.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtBanka1Racun.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtBanka1Racun.LocationFloat = New DevExpress.Utils.PointFloat(556.375!, 191.9792!)
        Me.txtBanka1Racun.Name = "txtBanka1Racun"
        Me.txtBanka1Racun.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtBanka1Racun.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.txtBanka1Racun.StylePriority.UseBorders = False
        Me.txtBanka1Racun.StylePriority.UseFont = False
        Me.txtBanka1Racun.StylePriority.UseTextAlignment = False
        Me.txtBanka1Racun.Text = "txtBanka1Racun"
        Me.txtBanka1Racun.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblBanka1Racun
        '
        Me.lblBanka1Racun.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblBanka1Racun.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBanka1Racun.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 191.9792!)
        Me.lblBanka1Racun.Name = "lblBanka1Racun"
        Me.lblBanka1Racun.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBanka1Racun.SizeF = New System.Drawing.SizeF(181.375!, 20.0!)
        Me.lblBanka1Racun.StylePriority.UseBorders = False
        Me.lblBanka1Racun.StylePriority.UseFont = False
        Me.lblBanka1Racun.StylePriority.UseTextAlignment = False
        Me.lblBanka1Racun.Text = "lblBanka1Racun"
        Me.lblBanka1Racun.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtBanka1Naziv
        '
        Me.txtBanka1Naziv.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtBanka1Naziv.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtBanka1Naziv.LocationFloat = New DevExpress.Utils.PointFloat(190.6251!, 191.9792!)
        Me.txtBanka1Naziv.Name = "txtBanka1Naziv"
        Me.txtBanka1Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtBanka1Naziv.SizeF = New System.Drawing.SizeF(184.375!, 20.0!)
        Me.txtBanka1Naziv.StylePriority.UseBorders = False
        Me.txtBanka1Naziv.StylePriority.UseFont = False
        Me.txtBanka1Naziv.StylePriority.UseTextAlignment = False
        Me.txtBanka1Naziv.Text = "txtBanka1Naziv"
        Me.txtBanka1Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblBanka1Naziv
        '
        Me.lblBanka1Naziv.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblBanka1Naziv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBanka1Naziv.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 191.9792!)
        Me.lblBanka1Naziv.Name = "lblBanka1Naziv"
        Me.lblBanka1Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBanka1Naziv.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.lblBanka1Naziv.StylePriority.UseBorders = False
        Me.lblBanka1Naziv.StylePriority.UseFont = False
        Me.lblBanka1Naziv.StylePriority.UseTextAlignment = False
        Me.lblBanka1Naziv.Text = "lblBanka1Naziv"
        Me.lblBanka1Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtBanka2Racun
        '
        Me.txtBanka2Racun.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtBanka2Racun.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtBanka2Racun.LocationFloat = New DevExpress.Utils.PointFloat(556.375!, 211.9792!)
        Me.txtBanka2Racun.Name = "txtBanka2Racun"
        Me.txtBanka2Racun.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtBanka2Racun.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.txtBanka2Racun.StylePriority.UseBorders = False
        Me.txtBanka2Racun.StylePriority.UseFont = False
        Me.txtBanka2Racun.StylePriority.UseTextAlignment = False
        Me.txtBanka2Racun.Text = "txtBanka2Racun"
        Me.txtBanka2Racun.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblBanka2Racun
        '
        Me.lblBanka2Racun.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblBanka2Racun.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBanka2Racun.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 211.9792!)
        Me.lblBanka2Racun.Name = "lblBanka2Racun"
        Me.lblBanka2Racun.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBanka2Racun.SizeF = New System.Drawing.SizeF(181.375!, 20.0!)
        Me.lblBanka2Racun.StylePriority.UseBorders = False
        Me.lblBanka2Racun.StylePriority.UseFont = False
        Me.lblBanka2Racun.StylePriority.UseTextAlignment = False
        Me.lblBanka2Racun.Text = "lblBanka2Racun"
        Me.lblBanka2Racun.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtBanka2Naziv
        '
        Me.txtBanka2Naziv.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtBanka2Naziv.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtBanka2Naziv.LocationFloat = New DevExpress.Utils.PointFloat(190.6251!, 211.9792!)
        Me.txtBanka2Naziv.Name = "txtBanka2Naziv"
        Me.txtBanka2Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtBanka2Naziv.SizeF = New System.Drawing.SizeF(184.375!, 20.0!)
        Me.txtBanka2Naziv.StylePriority.UseBorders = False
        Me.txtBanka2Naziv.StylePriority.UseFont = False
        Me.txtBanka2Naziv.StylePriority.UseTextAlignment = False
        Me.txtBanka2Naziv.Text = "txtBanka2Naziv"
        Me.txtBanka2Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblBanka2Naziv
        '
        Me.lblBanka2Naziv.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblBanka2Naziv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBanka2Naziv.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 211.9792!)
        Me.lblBanka2Naziv.Name = "lblBanka2Naziv"
        Me.lblBanka2Naziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBanka2Naziv.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.lblBanka2Naziv.StylePriority.UseBorders = False
        Me.lblBanka2Naziv.StylePriority.UseFont = False
        Me.lblBanka2Naziv.StylePriority.UseTextAlignment = False
        Me.lblBanka2Naziv.Text = "lblBanka2Naziv"
        Me.lblBanka2Naziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSpol
        '
        Me.lblSpol.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSpol.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSpol.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 231.9792!)
        Me.lblSpol.Name = "lblSpol"
        Me.lblSpol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSpol.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.lblSpol.StylePriority.UseBorders = False
        Me.lblSpol.StylePriority.UseFont = False
        Me.lblSpol.StylePriority.UseTextAlignment = False
        Me.lblSpol.Text = "lblSpol"
        Me.lblSpol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtSpol
        '
        Me.txtSpol.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtSpol.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtSpol.LocationFloat = New DevExpress.Utils.PointFloat(190.6251!, 231.9792!)
        Me.txtSpol.Name = "txtSpol"
        Me.txtSpol.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSpol.SizeF = New System.Drawing.SizeF(184.375!, 20.0!)
        Me.txtSpol.StylePriority.UseBorders = False
        Me.txtSpol.StylePriority.UseFont = False
        Me.txtSpol.StylePriority.UseTextAlignment = False
        Me.txtSpol.Text = "txtSpol"
        Me.txtSpol.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblBrojDjece
        '
        Me.lblBrojDjece.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblBrojDjece.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBrojDjece.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 231.9792!)
        Me.lblBrojDjece.Name = "lblBrojDjece"
        Me.lblBrojDjece.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBrojDjece.SizeF = New System.Drawing.SizeF(181.375!, 20.0!)
        Me.lblBrojDjece.StylePriority.UseBorders = False
        Me.lblBrojDjece.StylePriority.UseFont = False
        Me.lblBrojDjece.StylePriority.UseTextAlignment = False
        Me.lblBrojDjece.Text = "lblBrojDjece"
        Me.lblBrojDjece.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtBrojDjece
        '
        Me.txtBrojDjece.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtBrojDjece.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtBrojDjece.LocationFloat = New DevExpress.Utils.PointFloat(556.375!, 231.9792!)
        Me.txtBrojDjece.Name = "txtBrojDjece"
        Me.txtBrojDjece.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtBrojDjece.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.txtBrojDjece.StylePriority.UseBorders = False
        Me.txtBrojDjece.StylePriority.UseFont = False
        Me.txtBrojDjece.StylePriority.UseTextAlignment = False
        Me.txtBrojDjece.Text = "txtBrojDjece"
        Me.txtBrojDjece.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtDatumRodjenja
        '
        Me.txtDatumRodjenja.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtDatumRodjenja.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtDatumRodjenja.LocationFloat = New DevExpress.Utils.PointFloat(556.375!, 251.9793!)
        Me.txtDatumRodjenja.Name = "txtDatumRodjenja"
        Me.txtDatumRodjenja.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDatumRodjenja.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.txtDatumRodjenja.StylePriority.UseBorders = False
        Me.txtDatumRodjenja.StylePriority.UseFont = False
        Me.txtDatumRodjenja.StylePriority.UseTextAlignment = False
        Me.txtDatumRodjenja.Text = "txtDatumRodjenja"
        Me.txtDatumRodjenja.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDatumRodjenja
        '
        Me.lblDatumRodjenja.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDatumRodjenja.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDatumRodjenja.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 251.9793!)
        Me.lblDatumRodjenja.Name = "lblDatumRodjenja"
        Me.lblDatumRodjenja.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDatumRodjenja.SizeF = New System.Drawing.SizeF(181.375!, 20.0!)
        Me.lblDatumRodjenja.StylePriority.UseBorders = False
        Me.lblDatumRodjenja.StylePriority.UseFont = False
        Me.lblDatumRodjenja.StylePriority.UseTextAlignment = False
        Me.lblDatumRodjenja.Text = "lblDatumRodjenja"
        Me.lblDatumRodjenja.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtBracnoStanje
        '
        Me.txtBracnoStanje.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtBracnoStanje.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtBracnoStanje.LocationFloat = New DevExpress.Utils.PointFloat(190.6251!, 251.9793!)
        Me.txtBracnoStanje.Name = "txtBracnoStanje"
        Me.txtBracnoStanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtBracnoStanje.SizeF = New System.Drawing.SizeF(184.375!, 20.0!)
        Me.txtBracnoStanje.StylePriority.UseBorders = False
        Me.txtBracnoStanje.StylePriority.UseFont = False
        Me.txtBracnoStanje.StylePriority.UseTextAlignment = False
        Me.txtBracnoStanje.Text = "txtBracnoStanje"
        Me.txtBracnoStanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblBracnoStanje
        '
        Me.lblBracnoStanje.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblBracnoStanje.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBracnoStanje.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 251.9793!)
        Me.lblBracnoStanje.Name = "lblBracnoStanje"
        Me.lblBracnoStanje.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBracnoStanje.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.lblBracnoStanje.StylePriority.UseBorders = False
        Me.lblBracnoStanje.StylePriority.UseFont = False
        Me.lblBracnoStanje.StylePriority.UseTextAlignment = False
        Me.lblBracnoStanje.Text = "lblBracnoStanje"
        Me.lblBracnoStanje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblZdrBroj
        '
        Me.lblZdrBroj.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblZdrBroj.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblZdrBroj.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 271.9793!)
        Me.lblZdrBroj.Name = "lblZdrBroj"
        Me.lblZdrBroj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZdrBroj.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.lblZdrBroj.StylePriority.UseBorders = False
        Me.lblZdrBroj.StylePriority.UseFont = False
        Me.lblZdrBroj.StylePriority.UseTextAlignment = False
        Me.lblZdrBroj.Text = "lblZdrBroj"
        Me.lblZdrBroj.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtZdrBroj
        '
        Me.txtZdrBroj.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtZdrBroj.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtZdrBroj.LocationFloat = New DevExpress.Utils.PointFloat(190.6251!, 271.9793!)
        Me.txtZdrBroj.Name = "txtZdrBroj"
        Me.txtZdrBroj.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtZdrBroj.SizeF = New System.Drawing.SizeF(184.375!, 20.0!)
        Me.txtZdrBroj.StylePriority.UseBorders = False
        Me.txtZdrBroj.StylePriority.UseFont = False
        Me.txtZdrBroj.StylePriority.UseTextAlignment = False
        Me.txtZdrBroj.Text = "txtZdrBroj"
        Me.txtZdrBroj.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMjestoIsplate
        '
        Me.lblMjestoIsplate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblMjestoIsplate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMjestoIsplate.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 271.9793!)
        Me.lblMjestoIsplate.Name = "lblMjestoIsplate"
        Me.lblMjestoIsplate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMjestoIsplate.SizeF = New System.Drawing.SizeF(181.375!, 20.0!)
        Me.lblMjestoIsplate.StylePriority.UseBorders = False
        Me.lblMjestoIsplate.StylePriority.UseFont = False
        Me.lblMjestoIsplate.StylePriority.UseTextAlignment = False
        Me.lblMjestoIsplate.Text = "lblMjestoIsplate"
        Me.lblMjestoIsplate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtMjestoIsplate
        '
        Me.txtMjestoIsplate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtMjestoIsplate.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtMjestoIsplate.LocationFloat = New DevExpress.Utils.PointFloat(556.375!, 271.9793!)
        Me.txtMjestoIsplate.Name = "txtMjestoIsplate"
        Me.txtMjestoIsplate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMjestoIsplate.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.txtMjestoIsplate.StylePriority.UseBorders = False
        Me.txtMjestoIsplate.StylePriority.UseFont = False
        Me.txtMjestoIsplate.StylePriority.UseTextAlignment = False
        Me.txtMjestoIsplate.Text = "txtMjestoIsplate"
        Me.txtMjestoIsplate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtLicniKoef
        '
        Me.txtLicniKoef.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtLicniKoef.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtLicniKoef.LocationFloat = New DevExpress.Utils.PointFloat(556.3749!, 291.9793!)
        Me.txtLicniKoef.Name = "txtLicniKoef"
        Me.txtLicniKoef.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtLicniKoef.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.txtLicniKoef.StylePriority.UseBorders = False
        Me.txtLicniKoef.StylePriority.UseFont = False
        Me.txtLicniKoef.StylePriority.UseTextAlignment = False
        Me.txtLicniKoef.Text = "txtLicniKoef"
        Me.txtLicniKoef.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblLicniKoef
        '
        Me.lblLicniKoef.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblLicniKoef.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblLicniKoef.LocationFloat = New DevExpress.Utils.PointFloat(374.9999!, 291.9793!)
        Me.lblLicniKoef.Name = "lblLicniKoef"
        Me.lblLicniKoef.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblLicniKoef.SizeF = New System.Drawing.SizeF(181.375!, 20.0!)
        Me.lblLicniKoef.StylePriority.UseBorders = False
        Me.lblLicniKoef.StylePriority.UseFont = False
        Me.lblLicniKoef.StylePriority.UseTextAlignment = False
        Me.lblLicniKoef.Text = "lblLicniKoef"
        Me.lblLicniKoef.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtKoefPlate
        '
        Me.txtKoefPlate.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtKoefPlate.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtKoefPlate.LocationFloat = New DevExpress.Utils.PointFloat(190.625!, 291.9793!)
        Me.txtKoefPlate.Name = "txtKoefPlate"
        Me.txtKoefPlate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtKoefPlate.SizeF = New System.Drawing.SizeF(184.375!, 20.0!)
        Me.txtKoefPlate.StylePriority.UseBorders = False
        Me.txtKoefPlate.StylePriority.UseFont = False
        Me.txtKoefPlate.StylePriority.UseTextAlignment = False
        Me.txtKoefPlate.Text = "txtKoefPlate"
        Me.txtKoefPlate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblKoefPlate
        '
        Me.lblKoefPlate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKoefPlate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKoefPlate.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 291.9793!)
        Me.lblKoefPlate.Name = "lblKoefPlate"
        Me.lblKoefPlate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKoefPlate.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.lblKoefPlate.StylePriority.UseBorders = False
        Me.lblKoefPlate.StylePriority.UseFont = False
        Me.lblKoefPlate.StylePriority.UseTextAlignment = False
        Me.lblKoefPlate.Text = "lblKoefPlate"
        Me.lblKoefPlate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStaz
        '
        Me.lblStaz.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblStaz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblStaz.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 311.9793!)
        Me.lblStaz.Name = "lblStaz"
        Me.lblStaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStaz.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.lblStaz.StylePriority.UseBorders = False
        Me.lblStaz.StylePriority.UseFont = False
        Me.lblStaz.StylePriority.UseTextAlignment = False
        Me.lblStaz.Text = "lblStaz"
        Me.lblStaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtStaz
        '
        Me.txtStaz.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtStaz.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtStaz.LocationFloat = New DevExpress.Utils.PointFloat(190.625!, 311.9793!)
        Me.txtStaz.Name = "txtStaz"
        Me.txtStaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtStaz.SizeF = New System.Drawing.SizeF(184.375!, 20.0!)
        Me.txtStaz.StylePriority.UseBorders = False
        Me.txtStaz.StylePriority.UseFont = False
        Me.txtStaz.StylePriority.UseTextAlignment = False
        Me.txtStaz.Text = "txtStaz"
        Me.txtStaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblObrJed
        '
        Me.lblObrJed.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblObrJed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblObrJed.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 311.9793!)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblObrJed.SizeF = New System.Drawing.SizeF(181.375!, 20.0!)
        Me.lblObrJed.StylePriority.UseBorders = False
        Me.lblObrJed.StylePriority.UseFont = False
        Me.lblObrJed.StylePriority.UseTextAlignment = False
        Me.lblObrJed.Text = "lblObrJed"
        Me.lblObrJed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtObrJed
        '
        Me.txtObrJed.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtObrJed.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtObrJed.LocationFloat = New DevExpress.Utils.PointFloat(556.375!, 311.9793!)
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtObrJed.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.txtObrJed.StylePriority.UseBorders = False
        Me.txtObrJed.StylePriority.UseFont = False
        Me.txtObrJed.StylePriority.UseTextAlignment = False
        Me.txtObrJed.Text = "txtObrJed"
        Me.txtObrJed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtOtisao
        '
        Me.txtOtisao.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtOtisao.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtOtisao.LocationFloat = New DevExpress.Utils.PointFloat(556.375!, 331.9793!)
        Me.txtOtisao.Name = "txtOtisao"
        Me.txtOtisao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtOtisao.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.txtOtisao.StylePriority.UseBorders = False
        Me.txtOtisao.StylePriority.UseFont = False
        Me.txtOtisao.StylePriority.UseTextAlignment = False
        Me.txtOtisao.Text = "txtOtisao"
        Me.txtOtisao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblOtisao
        '
        Me.lblOtisao.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblOtisao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblOtisao.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 331.9793!)
        Me.lblOtisao.Name = "lblOtisao"
        Me.lblOtisao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOtisao.SizeF = New System.Drawing.SizeF(181.375!, 20.0!)
        Me.lblOtisao.StylePriority.UseBorders = False
        Me.lblOtisao.StylePriority.UseFont = False
        Me.lblOtisao.StylePriority.UseTextAlignment = False
        Me.lblOtisao.Text = "lblOtisao"
        Me.lblOtisao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtDosao
        '
        Me.txtDosao.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtDosao.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtDosao.LocationFloat = New DevExpress.Utils.PointFloat(190.625!, 331.9793!)
        Me.txtDosao.Name = "txtDosao"
        Me.txtDosao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtDosao.SizeF = New System.Drawing.SizeF(184.375!, 20.0!)
        Me.txtDosao.StylePriority.UseBorders = False
        Me.txtDosao.StylePriority.UseFont = False
        Me.txtDosao.StylePriority.UseTextAlignment = False
        Me.txtDosao.Text = "txtDosao"
        Me.txtDosao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDosao
        '
        Me.lblDosao.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblDosao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDosao.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 331.9793!)
        Me.lblDosao.Name = "lblDosao"
        Me.lblDosao.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDosao.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.lblDosao.StylePriority.UseBorders = False
        Me.lblDosao.StylePriority.UseFont = False
        Me.lblDosao.StylePriority.UseTextAlignment = False
        Me.lblDosao.Text = "lblDosao"
        Me.lblDosao.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtNapomena
        '
        Me.txtNapomena.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.txtNapomena.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtNapomena.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 400.0!)
        Me.txtNapomena.Multiline = True
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtNapomena.SizeF = New System.Drawing.SizeF(747.0!, 448.125!)
        Me.txtNapomena.StylePriority.UseBorders = False
        Me.txtNapomena.StylePriority.UseFont = False
        Me.txtNapomena.StylePriority.UseTextAlignment = False
        Me.txtNapomena.Text = "txtNapomena"
        Me.txtNapomena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblOvlastenaOsoba
        '
        Me.lblOvlastenaOsoba.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblOvlastenaOsoba.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.lblOvlastenaOsoba.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 858.1251!)
        Me.lblOvlastenaOsoba.Name = "lblOvlastenaOsoba"
        Me.lblOvlastenaOsoba.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOvlastenaOsoba.SizeF = New System.Drawing.SizeF(363.5417!, 55.41663!)
        Me.lblOvlastenaOsoba.StylePriority.UseBorders = False
        Me.lblOvlastenaOsoba.StylePriority.UseFont = False
        Me.lblOvlastenaOsoba.StylePriority.UseTextAlignment = False
        Me.lblOvlastenaOsoba.Text = "lblOvlastenaOsoba"
        Me.lblOvlastenaOsoba.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblMP
        '
        Me.lblMP.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblMP.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic)
        Me.lblMP.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 858.1251!)
        Me.lblMP.Name = "lblMP"
        Me.lblMP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMP.SizeF = New System.Drawing.SizeF(371.9999!, 55.41663!)
        Me.lblMP.StylePriority.UseBorders = False
        Me.lblMP.StylePriority.UseFont = False
        Me.lblMP.StylePriority.UseTextAlignment = False
        Me.lblMP.Text = "lblMP"
        Me.lblMP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblBefeficirani
        '
        Me.lblBefeficirani.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblBefeficirani.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBefeficirani.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 351.9793!)
        Me.lblBefeficirani.Name = "lblBefeficirani"
        Me.lblBefeficirani.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBefeficirani.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.lblBefeficirani.StylePriority.UseBorders = False
        Me.lblBefeficirani.StylePriority.UseFont = False
        Me.lblBefeficirani.StylePriority.UseTextAlignment = False
        Me.lblBefeficirani.Text = "lblBefeficirani"
        Me.lblBefeficirani.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtBeneficirani
        '
        Me.txtBeneficirani.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.txtBeneficirani.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtBeneficirani.LocationFloat = New DevExpress.Utils.PointFloat(190.625!, 351.9793!)
        Me.txtBeneficirani.Name = "txtBeneficirani"
        Me.txtBeneficirani.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtBeneficirani.SizeF = New System.Drawing.SizeF(184.375!, 20.0!)
        Me.txtBeneficirani.StylePriority.UseBorders = False
        Me.txtBeneficirani.StylePriority.UseFont = False
        Me.txtBeneficirani.StylePriority.UseTextAlignment = False
        Me.txtBeneficirani.Text = "txtBeneficirani"
        Me.txtBeneficirani.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblBeneficiraniSifra
        '
        Me.lblBeneficiraniSifra.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblBeneficiraniSifra.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBeneficiraniSifra.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 351.9793!)
        Me.lblBeneficiraniSifra.Name = "lblBeneficiraniSifra"
        Me.lblBeneficiraniSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBeneficiraniSifra.SizeF = New System.Drawing.SizeF(181.375!, 20.0!)
        Me.lblBeneficiraniSifra.StylePriority.UseBorders = False
        Me.lblBeneficiraniSifra.StylePriority.UseFont = False
        Me.lblBeneficiraniSifra.StylePriority.UseTextAlignment = False
        Me.lblBeneficiraniSifra.Text = "lblBeneficiraniSifra"
        Me.lblBeneficiraniSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtBeneficiraniSifra
        '
        Me.txtBeneficiraniSifra.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.txtBeneficiraniSifra.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.txtBeneficiraniSifra.LocationFloat = New DevExpress.Utils.PointFloat(556.375!, 351.9793!)
        Me.txtBeneficiraniSifra.Name = "txtBeneficiraniSifra"
        Me.txtBeneficiraniSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtBeneficiraniSifra.SizeF = New System.Drawing.SizeF(190.625!, 20.0!)
        Me.txtBeneficiraniSifra.StylePriority.UseBorders = False
        Me.txtBeneficiraniSifra.StylePriority.UseFont = False
        Me.txtBeneficiraniSifra.StylePriority.UseTextAlignment = False
        Me.txtBeneficiraniSifra.Text = "txtBeneficiraniSifra"
        Me.txtBeneficiraniSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'PLKartonZaposlenog
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.PageFooter})
        Me.DataMember = "KartonZaposlenog_DT"
        Me.DataSource = Me.DS_Reports1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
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
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZaposleni As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblJMBG As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtJMBG As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSifra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSifra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtLK As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLK As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtAdresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAdresa As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtKanton As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKanton As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtGrad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGrad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDrzava As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDrzava As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZip As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtZip As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFax As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFax As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMob As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtMob As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEmail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtEmail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtManager As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblManager As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtWeb As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWeb As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PBPhoto As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblZanimanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtZanimanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStrucnaSprema As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtStrucnaSprema As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRadnoMjesto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtRadnoMjesto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOdjel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtOdjel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtBanka2Racun As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBanka2Racun As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtBanka2Naziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBanka2Naziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtBanka1Racun As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBanka1Racun As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtBanka1Naziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBanka1Naziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSpol As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSpol As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBrojDjece As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtBrojDjece As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDatumRodjenja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatumRodjenja As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtBracnoStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBracnoStanje As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZdrBroj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtZdrBroj As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMjestoIsplate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtMjestoIsplate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtLicniKoef As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLicniKoef As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtKoefPlate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKoefPlate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtStaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblObrJed As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtObrJed As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtOtisao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOtisao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDosao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDosao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtNapomena As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMP As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOvlastenaOsoba As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBefeficirani As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtBeneficirani As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBeneficiraniSifra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtBeneficiraniSifra As DevExpress.XtraReports.UI.XRLabel
End Class
