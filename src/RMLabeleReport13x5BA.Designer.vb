Imports LineWin
Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RMLabeleReport13x5BA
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.lblDok = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbnSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTkm = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNazivProdavnice = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbnTKM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldVPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDokUlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldJM = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDok, Me.lbnSifra, Me.lblTkm, Me.lblNazivProdavnice, Me.lbnTKM, Me.lblVPC, Me.fldVPC, Me.lblDokUlaz, Me.lblSifra, Me.lblNaziv, Me.fldJM})
        Me.Detail.HeightF = 84.0!
        Me.Detail.KeepTogether = True
        Me.Detail.MultiColumn.ColumnSpacing = 4.0!
        Me.Detail.MultiColumn.ColumnWidth = 146.0!
        Me.Detail.MultiColumn.Layout = DevExpress.XtraPrinting.ColumnLayout.AcrossThenDown
        Me.Detail.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnWidth
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RMS_SIFRA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblDok
        '
        Me.lblDok.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblDok.CanGrow = False
        Me.lblDok.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_DOK")})
        Me.lblDok.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.lblDok.LocationFloat = New DevExpress.Utils.PointFloat(38.42448!, 68.51385!)
        Me.lblDok.Name = "lblDok"
        Me.lblDok.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.lblDok.SizeF = New System.Drawing.SizeF(44.17318!, 8.48613!)
        Me.lblDok.StylePriority.UseBorders = False
        Me.lblDok.StylePriority.UseFont = False
        Me.lblDok.StylePriority.UsePadding = False
        Me.lblDok.StylePriority.UseTextAlignment = False
        Me.lblDok.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'lbnSifra
        '
        Me.lbnSifra.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lbnSifra.CanGrow = False
        Me.lbnSifra.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.lbnSifra.LocationFloat = New DevExpress.Utils.PointFloat(82.59766!, 59.3125!)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 2, 0, 0, 100.0!)
        Me.lbnSifra.SizeF = New System.Drawing.SizeF(55.40234!, 9.201389!)
        Me.lbnSifra.StylePriority.UseBorders = False
        Me.lbnSifra.StylePriority.UseFont = False
        Me.lbnSifra.StylePriority.UsePadding = False
        Me.lbnSifra.StylePriority.UseTextAlignment = False
        Me.lbnSifra.Text = "Šifra:"
        Me.lbnSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTkm
        '
        Me.lblTkm.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblTkm.CanGrow = False
        Me.lblTkm.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.lblTkm.LocationFloat = New DevExpress.Utils.PointFloat(4.999995!, 59.31248!)
        Me.lblTkm.Name = "lblTkm"
        Me.lblTkm.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 0, 0, 0, 100.0!)
        Me.lblTkm.SizeF = New System.Drawing.SizeF(33.42448!, 9.201382!)
        Me.lblTkm.StylePriority.UseBorders = False
        Me.lblTkm.StylePriority.UseFont = False
        Me.lblTkm.StylePriority.UsePadding = False
        Me.lblTkm.StylePriority.UseTextAlignment = False
        Me.lblTkm.Text = "TKV:"
        Me.lblTkm.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblNazivProdavnice
        '
        Me.lblNazivProdavnice.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblNazivProdavnice.CanGrow = False
        Me.lblNazivProdavnice.Font = New System.Drawing.Font("Tahoma", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblNazivProdavnice.LocationFloat = New DevExpress.Utils.PointFloat(4.999999!, 7.000009!)
        Me.lblNazivProdavnice.Name = "lblNazivProdavnice"
        Me.lblNazivProdavnice.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.lblNazivProdavnice.SizeF = New System.Drawing.SizeF(133.0!, 12.74996!)
        Me.lblNazivProdavnice.StylePriority.UseBorders = False
        Me.lblNazivProdavnice.StylePriority.UseFont = False
        Me.lblNazivProdavnice.StylePriority.UsePadding = False
        Me.lblNazivProdavnice.StylePriority.UseTextAlignment = False
        Me.lblNazivProdavnice.Text = "lblNazivProdavnice"
        Me.lblNazivProdavnice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lbnTKM
        '
        Me.lbnTKM.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lbnTKM.CanGrow = False
        Me.lbnTKM.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_TKM")})
        Me.lbnTKM.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.lbnTKM.LocationFloat = New DevExpress.Utils.PointFloat(4.999995!, 68.51388!)
        Me.lbnTKM.Name = "lbnTKM"
        Me.lbnTKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 0, 0, 0, 100.0!)
        Me.lbnTKM.SizeF = New System.Drawing.SizeF(33.42448!, 8.486115!)
        Me.lbnTKM.StylePriority.UseBorders = False
        Me.lbnTKM.StylePriority.UseFont = False
        Me.lbnTKM.StylePriority.UsePadding = False
        Me.lbnTKM.StylePriority.UseTextAlignment = False
        Me.lbnTKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lblVPC
        '
        Me.lblVPC.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblVPC.CanGrow = False
        Me.lblVPC.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.lblVPC.LocationFloat = New DevExpress.Utils.PointFloat(4.999995!, 40.9687!)
        Me.lblVPC.Name = "lblVPC"
        Me.lblVPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 0, 0, 0, 100.0!)
        Me.lblVPC.SizeF = New System.Drawing.SizeF(26.5!, 18.34377!)
        Me.lblVPC.StylePriority.UseBorders = False
        Me.lblVPC.StylePriority.UseFont = False
        Me.lblVPC.StylePriority.UsePadding = False
        Me.lblVPC.StylePriority.UseTextAlignment = False
        Me.lblVPC.Text = "Vpc:"
        Me.lblVPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'fldVPC
        '
        Me.fldVPC.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.fldVPC.CanGrow = False
        Me.fldVPC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_VPC", "{0:n2}")})
        Me.fldVPC.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.fldVPC.LocationFloat = New DevExpress.Utils.PointFloat(31.49999!, 40.9687!)
        Me.fldVPC.Name = "fldVPC"
        Me.fldVPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.fldVPC.SizeF = New System.Drawing.SizeF(80.0!, 18.34379!)
        Me.fldVPC.StylePriority.UseBorders = False
        Me.fldVPC.StylePriority.UseFont = False
        Me.fldVPC.StylePriority.UsePadding = False
        Me.fldVPC.StylePriority.UseTextAlignment = False
        Me.fldVPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDokUlaz
        '
        Me.lblDokUlaz.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDokUlaz.CanGrow = False
        Me.lblDokUlaz.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.lblDokUlaz.LocationFloat = New DevExpress.Utils.PointFloat(38.42448!, 59.31247!)
        Me.lblDokUlaz.Name = "lblDokUlaz"
        Me.lblDokUlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.lblDokUlaz.SizeF = New System.Drawing.SizeF(44.17318!, 9.201401!)
        Me.lblDokUlaz.StylePriority.UseBorders = False
        Me.lblDokUlaz.StylePriority.UseFont = False
        Me.lblDokUlaz.StylePriority.UsePadding = False
        Me.lblDokUlaz.StylePriority.UseTextAlignment = False
        Me.lblDokUlaz.Text = "Ulaz: "
        Me.lblDokUlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'lblSifra
        '
        Me.lblSifra.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSifra.CanGrow = False
        Me.lblSifra.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_SIFRA")})
        Me.lblSifra.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.lblSifra.LocationFloat = New DevExpress.Utils.PointFloat(82.59766!, 68.51388!)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 2, 0, 0, 100.0!)
        Me.lblSifra.SizeF = New System.Drawing.SizeF(55.40237!, 8.486122!)
        Me.lblSifra.StylePriority.UseBorders = False
        Me.lblSifra.StylePriority.UseFont = False
        Me.lblSifra.StylePriority.UsePadding = False
        Me.lblSifra.StylePriority.UseTextAlignment = False
        Me.lblSifra.Text = "lblSifra"
        Me.lblSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'lblNaziv
        '
        Me.lblNaziv.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblNaziv.CanGrow = False
        Me.lblNaziv.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_NAZIV")})
        Me.lblNaziv.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(5.000043!, 19.74997!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(133.0!, 21.21874!)
        Me.lblNaziv.StylePriority.UseBorders = False
        Me.lblNaziv.StylePriority.UseFont = False
        Me.lblNaziv.StylePriority.UsePadding = False
        Me.lblNaziv.StylePriority.UseTextAlignment = False
        Me.lblNaziv.Text = "lblNaziv"
        Me.lblNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fldJM
        '
        Me.fldJM.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.fldJM.CanGrow = False
        Me.fldJM.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_JM")})
        Me.fldJM.Font = New System.Drawing.Font("Tahoma", 4.0!)
        Me.fldJM.LocationFloat = New DevExpress.Utils.PointFloat(111.5!, 40.9687!)
        Me.fldJM.Name = "fldJM"
        Me.fldJM.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 2, 0, 0, 100.0!)
        Me.fldJM.SizeF = New System.Drawing.SizeF(26.50001!, 18.34379!)
        Me.fldJM.StylePriority.UseBorders = False
        Me.fldJM.StylePriority.UseFont = False
        Me.fldJM.StylePriority.UsePadding = False
        Me.fldJM.StylePriority.UseTextAlignment = False
        Me.fldJM.Text = "fldJM"
        Me.fldJM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.HeightF = 40.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.HeightF = 30.02779!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RMLabeleReport13x5BA
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "RobnoTablica"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(45, 35, 40, 30)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportPrintOptions.DetailCountOnEmptyDataSource = 24
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "20.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DetailBand
    Friend WithEvents TopMarginBand1 As TopMarginBand
    Friend WithEvents BottomMarginBand1 As BottomMarginBand
    Friend WithEvents fldJM As XRLabel
    Friend WithEvents lblNaziv As XRLabel
    Friend WithEvents lblDokUlaz As XRLabel
    Friend WithEvents lblSifra As XRLabel
    Friend WithEvents RmIzvjestaji1 As RMIzvjestaji
    Friend WithEvents fldVPC As XRLabel
    Friend WithEvents lblVPC As XRLabel
    Friend WithEvents lbnTKM As XRLabel
    Friend WithEvents lblNazivProdavnice As XRLabel
    Friend WithEvents lbnSifra As XRLabel
    Friend WithEvents lblTkm As XRLabel
    Friend WithEvents lblDok As XRLabel
End Class
