Imports System.ComponentModel
Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RMLabeleReport4x7M
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblKM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblJM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMPC = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTKM = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUlaz = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifra = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji()
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.lblNC, Me.lblNaziv2, Me.lblKM, Me.lblJM, Me.lblMPC, Me.lblTKM, Me.lblUlaz, Me.lblSifra, Me.lblNaziv})
        Me.Detail.HeightF = 153.1355!
        Me.Detail.KeepTogether = True
        Me.Detail.MultiColumn.ColumnSpacing = 8.0!
        Me.Detail.MultiColumn.ColumnWidth = 186.0!
        Me.Detail.MultiColumn.Layout = DevExpress.XtraPrinting.ColumnLayout.AcrossThenDown
        Me.Detail.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnWidth
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RMS_SIFRA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_NAZIV2")})
        Me.XrLabel1.Font = New System.Drawing.Font("Trebuchet MS", 7.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 59.07354!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(186.0!, 17.0!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UsePadding = False
        Me.XrLabel1.Text = "lblNaziv2"
        '
        'lblNC
        '
        Me.lblNC.CanGrow = False
        Me.lblNC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_NC", "{0:n2}")})
        Me.lblNC.Font = New System.Drawing.Font("Trebuchet MS", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblNC.LocationFloat = New DevExpress.Utils.PointFloat(74.39761!, 95.06709!)
        Me.lblNC.Name = "lblNC"
        Me.lblNC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 4, 0, 0, 100.0!)
        Me.lblNC.SizeF = New System.Drawing.SizeF(111.6024!, 30.0!)
        Me.lblNC.StylePriority.UseBackColor = False
        Me.lblNC.StylePriority.UseBorders = False
        Me.lblNC.StylePriority.UseFont = False
        Me.lblNC.StylePriority.UseForeColor = False
        Me.lblNC.StylePriority.UsePadding = False
        Me.lblNC.StylePriority.UseTextAlignment = False
        Me.lblNC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNaziv2
        '
        Me.lblNaziv2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblNaziv2.CanGrow = False
        Me.lblNaziv2.Font = New System.Drawing.Font("Trebuchet MS", 7.0!, System.Drawing.FontStyle.Italic)
        Me.lblNaziv2.LocationFloat = New DevExpress.Utils.PointFloat(0.00001083721!, 76.07353!)
        Me.lblNaziv2.Name = "lblNaziv2"
        Me.lblNaziv2.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.lblNaziv2.SizeF = New System.Drawing.SizeF(186.0!, 48.99356!)
        Me.lblNaziv2.StylePriority.UseBorders = False
        Me.lblNaziv2.StylePriority.UseFont = False
        Me.lblNaziv2.StylePriority.UsePadding = False
        Me.lblNaziv2.Text = "Cijena sa uračunatim popustom za gotovinsko plaćanje: "
        '
        'lblKM
        '
        Me.lblKM.BackColor = System.Drawing.Color.Black
        Me.lblKM.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKM.CanGrow = False
        Me.lblKM.Font = New System.Drawing.Font("Trebuchet MS", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblKM.ForeColor = System.Drawing.Color.White
        Me.lblKM.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 125.0671!)
        Me.lblKM.Multiline = True
        Me.lblKM.Name = "lblKM"
        Me.lblKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.lblKM.SizeF = New System.Drawing.SizeF(85.76125!, 19.69!)
        Me.lblKM.StylePriority.UseBackColor = False
        Me.lblKM.StylePriority.UseBorders = False
        Me.lblKM.StylePriority.UseFont = False
        Me.lblKM.StylePriority.UseForeColor = False
        Me.lblKM.StylePriority.UsePadding = False
        Me.lblKM.StylePriority.UseTextAlignment = False
        Me.lblKM.Text = "lblKM"
        Me.lblKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblJM
        '
        Me.lblJM.BackColor = System.Drawing.Color.Black
        Me.lblJM.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblJM.CanGrow = False
        Me.lblJM.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_JM")})
        Me.lblJM.Font = New System.Drawing.Font("Trebuchet MS", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblJM.ForeColor = System.Drawing.Color.White
        Me.lblJM.LocationFloat = New DevExpress.Utils.PointFloat(85.76125!, 125.0671!)
        Me.lblJM.Multiline = True
        Me.lblJM.Name = "lblJM"
        Me.lblJM.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 0, 0, 100.0!)
        Me.lblJM.SizeF = New System.Drawing.SizeF(45.02044!, 19.69!)
        Me.lblJM.StylePriority.UseBackColor = False
        Me.lblJM.StylePriority.UseBorders = False
        Me.lblJM.StylePriority.UseFont = False
        Me.lblJM.StylePriority.UseForeColor = False
        Me.lblJM.StylePriority.UsePadding = False
        Me.lblJM.StylePriority.UseTextAlignment = False
        Me.lblJM.Text = "lblJM"
        Me.lblJM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblMPC
        '
        Me.lblMPC.BackColor = System.Drawing.Color.Black
        Me.lblMPC.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or (DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right)),DevExpress.XtraPrinting.BorderSide)
        Me.lblMPC.CanGrow = False
        Me.lblMPC.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_MPC", "{0:n2}")})
        Me.lblMPC.Font = New System.Drawing.Font("Trebuchet MS", 7.25!, System.Drawing.FontStyle.Bold)
        Me.lblMPC.ForeColor = System.Drawing.Color.White
        Me.lblMPC.LocationFloat = New DevExpress.Utils.PointFloat(130.7817!, 125.0671!)
        Me.lblMPC.Name = "lblMPC"
        Me.lblMPC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 4, 0, 0, 100.0!)
        Me.lblMPC.SizeF = New System.Drawing.SizeF(55.21831!, 19.69!)
        Me.lblMPC.StylePriority.UseBackColor = False
        Me.lblMPC.StylePriority.UseBorders = False
        Me.lblMPC.StylePriority.UseFont = False
        Me.lblMPC.StylePriority.UseForeColor = False
        Me.lblMPC.StylePriority.UsePadding = False
        Me.lblMPC.StylePriority.UseTextAlignment = False
        Me.lblMPC.Text = "lblMPC"
        Me.lblMPC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTKM
        '
        Me.lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.lblTKM.CanGrow = False
        Me.lblTKM.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMZ_TKM")})
        Me.lblTKM.Font = New System.Drawing.Font("Trebuchet MS", 7.0!)
        Me.lblTKM.LocationFloat = New DevExpress.Utils.PointFloat(64.07264!, 0.3149787!)
        Me.lblTKM.Name = "lblTKM"
        Me.lblTKM.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.lblTKM.SizeF = New System.Drawing.SizeF(66.70907!, 19.68504!)
        Me.lblTKM.StylePriority.UseBorders = False
        Me.lblTKM.StylePriority.UseFont = False
        Me.lblTKM.StylePriority.UsePadding = False
        Me.lblTKM.StylePriority.UseTextAlignment = False
        Me.lblTKM.Text = "lblTKM"
        Me.lblTKM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblUlaz
        '
        Me.lblUlaz.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblUlaz.CanGrow = False
        Me.lblUlaz.Font = New System.Drawing.Font("Trebuchet MS", 7.0!)
        Me.lblUlaz.LocationFloat = New DevExpress.Utils.PointFloat(130.7817!, 0.3149747!)
        Me.lblUlaz.Name = "lblUlaz"
        Me.lblUlaz.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.lblUlaz.SizeF = New System.Drawing.SizeF(55.21835!, 19.68504!)
        Me.lblUlaz.StylePriority.UseBorders = False
        Me.lblUlaz.StylePriority.UseFont = False
        Me.lblUlaz.StylePriority.UsePadding = False
        Me.lblUlaz.StylePriority.UseTextAlignment = False
        Me.lblUlaz.Text = "Ul: [RMZ_DOK]"
        Me.lblUlaz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblSifra
        '
        Me.lblSifra.BackColor = System.Drawing.Color.Black
        Me.lblSifra.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.lblSifra.CanGrow = False
        Me.lblSifra.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.RMS_SIFRA")})
        Me.lblSifra.Font = New System.Drawing.Font("Trebuchet MS", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblSifra.ForeColor = System.Drawing.Color.White
        Me.lblSifra.LocationFloat = New DevExpress.Utils.PointFloat(0.000007947284!, 0.3149774!)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.lblSifra.SizeF = New System.Drawing.SizeF(64.07263!, 19.68504!)
        Me.lblSifra.StylePriority.UseBackColor = False
        Me.lblSifra.StylePriority.UseBorders = False
        Me.lblSifra.StylePriority.UseFont = False
        Me.lblSifra.StylePriority.UseForeColor = False
        Me.lblSifra.StylePriority.UsePadding = False
        Me.lblSifra.StylePriority.UseTextAlignment = False
        Me.lblSifra.Text = "lblSifra"
        Me.lblSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblNaziv
        '
        Me.lblNaziv.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblNaziv.CanGrow = False
        Me.lblNaziv.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RobnoTablica.ART_NAZIV")})
        Me.lblNaziv.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(0.000007224807!, 20.00002!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 2, 4, 0, 100.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(186.0!, 39.07352!)
        Me.lblNaziv.StylePriority.UseBorders = False
        Me.lblNaziv.StylePriority.UseFont = False
        Me.lblNaziv.StylePriority.UsePadding = False
        Me.lblNaziv.Text = "lblNaziv"
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.HeightF = 20.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.HeightF = 20.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'RmIzvjestaji1
        '
        Me.RmIzvjestaji1.DataSetName = "RMIzvjestaji"
        Me.RmIzvjestaji1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RMLabeleReport4x7M
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "RobnoTablica"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 20, 20)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportPrintOptions.DetailCountOnEmptyDataSource = 24
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "20.2"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMarginBand1 As TopMarginBand
    Friend WithEvents BottomMarginBand1 As BottomMarginBand
    Friend WithEvents lblNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents lblSifra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTKM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUlaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMPC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblJM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaziv2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
End Class
