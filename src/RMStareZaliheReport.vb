' Builds a printable A4 report from a table returned by the Report_StareZalihe service. The
' constructor calls the service and decodes the returned bytes into a DataSet, then binds the
' report to a copy of its UlaziIzlazi table. Each detail row shows SIFRA, NAZIV, MaxiDatum,
' BrojDana, KOLICINA and VRIJEDNOST. Rows sit under up to four nested group headers on GRUPA1 to
' GRUPA4, and each header carries its own VRIJEDNOST sum, with a grand total in the report footer.
' After the data arrives, the constructor removes the group bands that the pipe-separated group
' list does not need and fills in the captions. If the service call fails, the constructor shows a
' message and returns early, so the report keeps its design-time binding and untranslated
' captions.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports LineWin.CloudRMServisi3


''' <summary>
''' Designer-built layout whose labels bind to UlaziIzlazi column paths, so any replacement data
''' source must expose a table by that name with those columns.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class RMStareZaliheReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base dispose runs whether or not components was ever created.
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.fldVrijednost = New DevExpress.XtraReports.UI.XRLabel
        Me.fldProsjecna = New DevExpress.XtraReports.UI.XRLabel
        Me.fldKolicina = New DevExpress.XtraReports.UI.XRLabel
        Me.fldNaziv = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.RmIzvjestaji1 = New LineWin.RMIzvjestaji
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.fldGrupa1Sivo = New DevExpress.XtraReports.UI.XRLabel
        Me.fldVrijednostG1 = New DevExpress.XtraReports.UI.XRLabel
        Me.fldGrupa1 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.fldVrijednostG2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.fldVrijednostG3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader4 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.fldVrijednostG4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.lblValuta = New DevExpress.XtraReports.UI.XRLabel
        Me.txtSubTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.txtMojaFirma = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.txtUser = New DevExpress.XtraReports.UI.XRLabel
        Me.txtCopyRight = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.lblTotal = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.lblZadnjaPromjena = New DevExpress.XtraReports.UI.XRLabel
        Me.lblVrijednost = New DevExpress.XtraReports.UI.XRLabel
        Me.lblKolicina = New DevExpress.XtraReports.UI.XRLabel
        Me.lblBrojDana = New DevExpress.XtraReports.UI.XRLabel
        Me.lblNaziv = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSifra = New DevExpress.XtraReports.UI.XRLabel
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.fldVrijednost, Me.fldProsjecna, Me.fldKolicina, Me.fldNaziv, Me.XrLabel5})
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.MaxiDatum", "{0:dd.MM.yyyy}")})
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(412.625!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(86.45834!, 16.0!)
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'fldVrijednost
        '
        Me.fldVrijednost.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.VRIJEDNOST", "{0:n2}")})
        Me.fldVrijednost.LocationFloat = New DevExpress.Utils.PointFloat(641.7919!, 0.0!)
        Me.fldVrijednost.Name = "fldVrijednost"
        Me.fldVrijednost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednost.SizeF = New System.Drawing.SizeF(105.2081!, 16.0!)
        Me.fldVrijednost.StylePriority.UseTextAlignment = False
        Me.fldVrijednost.Text = "fldVrijednost"
        Me.fldVrijednost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldProsjecna
        '
        Me.fldProsjecna.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.BrojDana")})
        Me.fldProsjecna.LocationFloat = New DevExpress.Utils.PointFloat(499.0833!, 0.0!)
        Me.fldProsjecna.Name = "fldProsjecna"
        Me.fldProsjecna.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldProsjecna.SizeF = New System.Drawing.SizeF(42.70847!, 16.0!)
        Me.fldProsjecna.StylePriority.UseTextAlignment = False
        Me.fldProsjecna.Text = "fldProsjecna"
        Me.fldProsjecna.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldKolicina
        '
        Me.fldKolicina.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.KOLICINA", "{0:n2}")})
        Me.fldKolicina.LocationFloat = New DevExpress.Utils.PointFloat(541.7919!, 0.0!)
        Me.fldKolicina.Name = "fldKolicina"
        Me.fldKolicina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKolicina.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.fldKolicina.StylePriority.UseTextAlignment = False
        Me.fldKolicina.Text = "fldKolicina"
        Me.fldKolicina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'fldNaziv
        '
        Me.fldNaziv.CanGrow = False
        Me.fldNaziv.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.NAZIV")})
        Me.fldNaziv.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 0.0!)
        Me.fldNaziv.Name = "fldNaziv"
        Me.fldNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldNaziv.SizeF = New System.Drawing.SizeF(312.625!, 16.0!)
        Me.fldNaziv.Text = "fldNaziv"
        Me.fldNaziv.WordWrap = False
        '
        'XrLabel5
        '
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.SIFRA")})
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.XrLabel5.Text = "XrLabel5"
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
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldGrupa1Sivo, Me.fldVrijednostG1, Me.fldGrupa1})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA1", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 18.0!
        Me.GroupHeader1.Level = 3
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'fldGrupa1Sivo
        '
        Me.fldGrupa1Sivo.BackColor = System.Drawing.Color.Gainsboro
        Me.fldGrupa1Sivo.LocationFloat = New DevExpress.Utils.PointFloat(463.6668!, 0.0!)
        Me.fldGrupa1Sivo.Name = "fldGrupa1Sivo"
        Me.fldGrupa1Sivo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldGrupa1Sivo.SizeF = New System.Drawing.SizeF(78.12509!, 18.0!)
        Me.fldGrupa1Sivo.StylePriority.UseBackColor = False
        Me.fldGrupa1Sivo.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n2}"
        Me.fldGrupa1Sivo.Summary = XrSummary1
        Me.fldGrupa1Sivo.Text = "  "
        Me.fldGrupa1Sivo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldVrijednostG1
        '
        Me.fldVrijednostG1.BackColor = System.Drawing.Color.Gainsboro
        Me.fldVrijednostG1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.VRIJEDNOST")})
        Me.fldVrijednostG1.LocationFloat = New DevExpress.Utils.PointFloat(541.7919!, 0.0!)
        Me.fldVrijednostG1.Name = "fldVrijednostG1"
        Me.fldVrijednostG1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednostG1.SizeF = New System.Drawing.SizeF(205.2081!, 18.0!)
        Me.fldVrijednostG1.StylePriority.UseBackColor = False
        Me.fldVrijednostG1.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:n2}"
        XrSummary2.IgnoreNullValues = True
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldVrijednostG1.Summary = XrSummary2
        Me.fldVrijednostG1.Text = "fldVrijednostG1"
        Me.fldVrijednostG1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldGrupa1
        '
        Me.fldGrupa1.BackColor = System.Drawing.Color.Gainsboro
        Me.fldGrupa1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.GRUPA1")})
        Me.fldGrupa1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.fldGrupa1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.fldGrupa1.Name = "fldGrupa1"
        Me.fldGrupa1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldGrupa1.SizeF = New System.Drawing.SizeF(463.6667!, 18.0!)
        Me.fldGrupa1.StylePriority.UseBackColor = False
        Me.fldGrupa1.StylePriority.UseFont = False
        Me.fldGrupa1.StylePriority.UseTextAlignment = False
        Me.fldGrupa1.Text = "fldGrupa1"
        Me.fldGrupa1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldVrijednostG2, Me.XrLabel2})
        Me.GroupHeader2.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA2", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader2.HeightF = 18.0!
        Me.GroupHeader2.Level = 2
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'fldVrijednostG2
        '
        Me.fldVrijednostG2.BackColor = System.Drawing.Color.Transparent
        Me.fldVrijednostG2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.VRIJEDNOST")})
        Me.fldVrijednostG2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fldVrijednostG2.LocationFloat = New DevExpress.Utils.PointFloat(625.1201!, 0.0!)
        Me.fldVrijednostG2.Name = "fldVrijednostG2"
        Me.fldVrijednostG2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednostG2.SizeF = New System.Drawing.SizeF(121.8799!, 18.0!)
        Me.fldVrijednostG2.StylePriority.UseBackColor = False
        Me.fldVrijednostG2.StylePriority.UseFont = False
        Me.fldVrijednostG2.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:n2}"
        XrSummary4.IgnoreNullValues = True
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldVrijednostG2.Summary = XrSummary4
        Me.fldVrijednostG2.Text = "fldVrijednostG2"
        Me.fldVrijednostG2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.GRUPA2")})
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(463.6667!, 18.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldVrijednostG3, Me.XrLabel3})
        Me.GroupHeader3.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA3", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader3.HeightF = 18.0!
        Me.GroupHeader3.Level = 1
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'fldVrijednostG3
        '
        Me.fldVrijednostG3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.VRIJEDNOST")})
        Me.fldVrijednostG3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.fldVrijednostG3.LocationFloat = New DevExpress.Utils.PointFloat(625.1201!, 0.0!)
        Me.fldVrijednostG3.Name = "fldVrijednostG3"
        Me.fldVrijednostG3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednostG3.SizeF = New System.Drawing.SizeF(121.8799!, 18.0!)
        Me.fldVrijednostG3.StylePriority.UseFont = False
        Me.fldVrijednostG3.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:n2}"
        XrSummary3.IgnoreNullValues = True
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldVrijednostG3.Summary = XrSummary3
        Me.fldVrijednostG3.Text = "XrLabel17"
        Me.fldVrijednostG3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel3
        '
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.GRUPA3")})
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(21.35417!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(442.3126!, 18.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldVrijednostG4, Me.XrLabel4})
        Me.GroupHeader4.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("GRUPA4", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader4.HeightF = 16.0!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'fldVrijednostG4
        '
        Me.fldVrijednostG4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.VRIJEDNOST")})
        Me.fldVrijednostG4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.fldVrijednostG4.LocationFloat = New DevExpress.Utils.PointFloat(625.1201!, 0.0!)
        Me.fldVrijednostG4.Name = "fldVrijednostG4"
        Me.fldVrijednostG4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldVrijednostG4.SizeF = New System.Drawing.SizeF(121.8799!, 16.0!)
        Me.fldVrijednostG4.StylePriority.UseFont = False
        Me.fldVrijednostG4.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:n2}"
        XrSummary5.IgnoreNullValues = True
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.fldVrijednostG4.Summary = XrSummary5
        Me.fldVrijednostG4.Text = "fldVrijednostG4"
        Me.fldVrijednostG4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel4
        '
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.GRUPA4")})
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(39.40972!, 0.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(424.257!, 16.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblValuta, Me.txtSubTitle, Me.txtTitle, Me.txtMojaFirma})
        Me.ReportHeader.HeightF = 93.75!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblValuta
        '
        Me.lblValuta.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblValuta.LocationFloat = New DevExpress.Utils.PointFloat(683.9794!, 67.50851!)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblValuta.SizeF = New System.Drawing.SizeF(61.02039!, 22.4915!)
        Me.lblValuta.StylePriority.UseFont = False
        Me.lblValuta.StylePriority.UseTextAlignment = False
        Me.lblValuta.Text = "lblValuta"
        Me.lblValuta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtSubTitle
        '
        Me.txtSubTitle.CanGrow = False
        Me.txtSubTitle.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSubTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 67.50851!)
        Me.txtSubTitle.Name = "txtSubTitle"
        Me.txtSubTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSubTitle.SizeF = New System.Drawing.SizeF(683.9794!, 22.4915!)
        Me.txtSubTitle.StylePriority.UseFont = False
        Me.txtSubTitle.StylePriority.UseTextAlignment = False
        Me.txtSubTitle.Text = "txtSubTitle"
        Me.txtSubTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.txtSubTitle.WordWrap = False
        '
        'txtTitle
        '
        Me.txtTitle.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 37.5!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtTitle.SizeF = New System.Drawing.SizeF(744.9998!, 28.7415!)
        Me.txtTitle.StylePriority.UseFont = False
        Me.txtTitle.StylePriority.UseTextAlignment = False
        Me.txtTitle.Text = "txtTitle"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'txtMojaFirma
        '
        Me.txtMojaFirma.CanGrow = False
        Me.txtMojaFirma.Font = New System.Drawing.Font("Tahoma", 9.75!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                        Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.txtMojaFirma.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.txtMojaFirma.Name = "txtMojaFirma"
        Me.txtMojaFirma.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtMojaFirma.SizeF = New System.Drawing.SizeF(742.9996!, 19.45538!)
        Me.txtMojaFirma.StylePriority.UseFont = False
        Me.txtMojaFirma.StylePriority.UseTextAlignment = False
        Me.txtMojaFirma.Text = "txtMojaFirma"
        Me.txtMojaFirma.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.txtMojaFirma.WordWrap = False
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.txtUser, Me.txtCopyRight})
        Me.PageFooter.HeightF = 17.29163!
        Me.PageFooter.Name = "PageFooter"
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
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTotal, Me.XrLabel6})
        Me.ReportFooter.HeightF = 20.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblTotal
        '
        Me.lblTotal.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.lblTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTotal.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotal.SizeF = New System.Drawing.SizeF(499.0833!, 20.0!)
        Me.lblTotal.StylePriority.UseBorders = False
        Me.lblTotal.StylePriority.UseFont = False
        Me.lblTotal.StylePriority.UseTextAlignment = False
        Me.lblTotal.Text = "lblTotal"
        Me.lblTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "UlaziIzlazi.VRIJEDNOST")})
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(499.0833!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(247.9167!, 20.0!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:n2}"
        XrSummary6.IgnoreNullValues = True
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel6.Summary = XrSummary6
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblZadnjaPromjena, Me.lblVrijednost, Me.lblKolicina, Me.lblBrojDana, Me.lblNaziv, Me.lblSifra})
        Me.PageHeader.HeightF = 49.04167!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblZadnjaPromjena
        '
        Me.lblZadnjaPromjena.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblZadnjaPromjena.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblZadnjaPromjena.LocationFloat = New DevExpress.Utils.PointFloat(412.625!, 0.0!)
        Me.lblZadnjaPromjena.Name = "lblZadnjaPromjena"
        Me.lblZadnjaPromjena.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblZadnjaPromjena.SizeF = New System.Drawing.SizeF(86.45834!, 49.04167!)
        Me.lblZadnjaPromjena.StylePriority.UseBorders = False
        Me.lblZadnjaPromjena.StylePriority.UseFont = False
        Me.lblZadnjaPromjena.StylePriority.UseTextAlignment = False
        Me.lblZadnjaPromjena.Text = "lblZadnjaPromjena"
        Me.lblZadnjaPromjena.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblVrijednost
        '
        Me.lblVrijednost.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Right) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblVrijednost.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblVrijednost.LocationFloat = New DevExpress.Utils.PointFloat(641.7919!, 0.0!)
        Me.lblVrijednost.Name = "lblVrijednost"
        Me.lblVrijednost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVrijednost.SizeF = New System.Drawing.SizeF(105.2081!, 49.04167!)
        Me.lblVrijednost.StylePriority.UseBorders = False
        Me.lblVrijednost.StylePriority.UseFont = False
        Me.lblVrijednost.StylePriority.UseTextAlignment = False
        Me.lblVrijednost.Text = "lblVrijednost"
        Me.lblVrijednost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblKolicina
        '
        Me.lblKolicina.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblKolicina.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblKolicina.LocationFloat = New DevExpress.Utils.PointFloat(541.7919!, 0.0!)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblKolicina.SizeF = New System.Drawing.SizeF(99.99997!, 49.04167!)
        Me.lblKolicina.StylePriority.UseBorders = False
        Me.lblKolicina.StylePriority.UseFont = False
        Me.lblKolicina.StylePriority.UseTextAlignment = False
        Me.lblKolicina.Text = "lblKolicina"
        Me.lblKolicina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblBrojDana
        '
        Me.lblBrojDana.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblBrojDana.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBrojDana.LocationFloat = New DevExpress.Utils.PointFloat(499.0833!, 0.0!)
        Me.lblBrojDana.Name = "lblBrojDana"
        Me.lblBrojDana.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBrojDana.SizeF = New System.Drawing.SizeF(42.70853!, 49.04167!)
        Me.lblBrojDana.StylePriority.UseBorders = False
        Me.lblBrojDana.StylePriority.UseFont = False
        Me.lblBrojDana.StylePriority.UseTextAlignment = False
        Me.lblBrojDana.Text = "lblBrojDana"
        Me.lblBrojDana.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblNaziv
        '
        Me.lblNaziv.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblNaziv.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNaziv.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 0.0!)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNaziv.SizeF = New System.Drawing.SizeF(312.625!, 49.04167!)
        Me.lblNaziv.StylePriority.UseBorders = False
        Me.lblNaziv.StylePriority.UseFont = False
        Me.lblNaziv.StylePriority.UseTextAlignment = False
        Me.lblNaziv.Text = "lblNaziv"
        Me.lblNaziv.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSifra
        '
        Me.lblSifra.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblSifra.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSifra.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSifra.SizeF = New System.Drawing.SizeF(100.0!, 49.04167!)
        Me.lblSifra.StylePriority.UseBorders = False
        Me.lblSifra.StylePriority.UseFont = False
        Me.lblSifra.StylePriority.UseTextAlignment = False
        Me.lblSifra.Text = "lblSifra"
        Me.lblSifra.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'RMStareZaliheReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1, Me.GroupHeader2, Me.GroupHeader3, Me.GroupHeader4, Me.ReportHeader, Me.PageFooter, Me.ReportFooter, Me.PageHeader})
        Me.DataMember = "UlaziIzlazi"
        Me.DataSource = Me.RmIzvjestaji1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "13.1"
        CType(Me.RmIzvjestaji1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#Region " Deklaracije "
    Friend WithEvents Detail As DetailBand
    Friend WithEvents TopMargin As TopMarginBand
    Friend WithEvents BottomMargin As BottomMarginBand
    ''' <summary>
    ''' Design-time data source; it stays bound only when the service returns no UlaziIzlazi table.
    ''' </summary>
    Friend WithEvents RmIzvjestaji1 As RMIzvjestaji
    Friend WithEvents fldVrijednost As XRLabel
    ''' <summary>
    ''' Shows the BrojDana column, placed under the lblBrojDana header despite its name.
    ''' </summary>
    Friend WithEvents fldProsjecna As XRLabel
    Friend WithEvents fldKolicina As XRLabel
    Friend WithEvents fldNaziv As XRLabel
    Friend WithEvents XrLabel5 As XRLabel
    Friend WithEvents GroupHeader1 As GroupHeaderBand
    Friend WithEvents fldGrupa1 As XRLabel
    Friend WithEvents GroupHeader2 As GroupHeaderBand
    Friend WithEvents XrLabel2 As XRLabel
    Friend WithEvents GroupHeader3 As GroupHeaderBand
    Friend WithEvents XrLabel3 As XRLabel
    Friend WithEvents GroupHeader4 As GroupHeaderBand
    Friend WithEvents XrLabel4 As XRLabel
    Friend WithEvents ReportHeader As ReportHeaderBand
    Friend WithEvents PageFooter As PageFooterBand
    Friend WithEvents txtCopyRight As XRLabel
    Friend WithEvents txtUser As XRLabel
    Friend WithEvents XrPageInfo1 As XRPageInfo
    Friend WithEvents txtMojaFirma As XRLabel
    Friend WithEvents txtTitle As XRLabel
    Friend WithEvents ReportFooter As ReportFooterBand
    Friend WithEvents PageHeader As PageHeaderBand
    Friend WithEvents txtSubTitle As XRLabel
    Friend WithEvents lblSifra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVrijednost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKolicina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBrojDana As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Unbound gray cell that continues the shading between fldGrupa1 and fldVrijednostG1: 463.67 +
    ''' 78.13 = 541.79, where the value cell starts.
    ''' </summary>
    Friend WithEvents fldGrupa1Sivo As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Each of the four group value labels sums VRIJEDNOST with Running set to Group, so the total
    ''' resets whenever its own GRUPA field changes and skips nulls.
    ''' </summary>
    Friend WithEvents fldVrijednostG1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldVrijednostG2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldVrijednostG3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldVrijednostG4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTotal As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Grand total of VRIJEDNOST, running over the whole report rather than per group.
    ''' </summary>
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValuta As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Prints MaxiDatum as dd.MM.yyyy in the column headed by lblZadnjaPromjena.
    ''' </summary>
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZadnjaPromjena As DevExpress.XtraReports.UI.XRLabel
#End Region


    ''' <summary>
    ''' All the filter parameters are passed unchanged to the service. The report only lays out the
    ''' table it gets back.
    ''' </summary>
    Sub New(ByVal DSSource As DataSet, ByVal GrupnaPolja As String, ByVal KontrolnoPolje As Short, ByVal NaDan As Date, ByVal BrojDana As Integer, ByVal DnevnaObrada As Boolean, ByVal Vrsta As Byte, ByVal VrstaJM As Short)

        ' This must run first: the code below removes bands and sets text on controls that it
        ' creates.
        Me.InitializeComponent()

        ' Every exit below clears the hourglass before leaving, so any new early exit must do the
        ' same.
        SetHourGlass(True)
        Dim Zipano As Boolean = False
        Dim xParam As Byte()
        Dim xMessage As String = ""
        Dim ds As New DataSet
        ' The credentials come from global auto-login values, and the endpoint address is looked
        ' up by service name at run time rather than taken from configuration.
        Dim WBL As New CloudRMServisi3Client
        WBL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WBL.ClientCredentials.UserName.Password = gAutoLoginPassword
        WBL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
        Try
            ' xMessage and Zipano come back as output parameters. A message starting with "TIME:"
            ' is only informational and the report goes on; any other message aborts the report.
            xParam = WBL.Report_StareZalihe(gFirmaGUID, DSSource, NaDan, BrojDana, GrupnaPolja, KontrolnoPolje, BooleanUBit(DnevnaObrada), gLanguage, Vrsta, VrstaJM, xMessage, Zipano)
            ' The channel is closed only after a successful call; the catch blocks use Abort,
            ' which tears down a faulted channel without another call that could throw.
            WBL.Close()
            If (Not String.IsNullOrEmpty(xMessage)) Then
                If (xMessage.StartsWith("TIME:") = False) Then
                    WarningMessage(xMessage)
                    SetHourGlass(False)
                    Exit Sub
                Else
                    MyNotePad(xMessage)
                End If
            End If
            ' A null payload leaves ds empty, so the UlaziIzlazi check below fails and no data
            ' replaces the design-time source.
            If xParam IsNot Nothing Then
                Dim sm As New IO.MemoryStream(xParam)
                ' Zipano says whether the bytes are compressed or plain DataSet XML.
                If Zipano Then ds = UnZip_MS_HDD(sm) Else ds.ReadXml(sm)
                sm.Dispose()
            End If
        Catch exCom As ServiceModel.CommunicationException
            WBL.Abort()
            GlobalWebServiceMessage()
            SetHourGlass(False)
            Exit Sub
        Catch ex As Exception
            WBL.Abort()
            GlobalServiceMessage("RMStareZaliheReport", ex.ToString)
            SetHourGlass(False)
            Exit Sub
        End Try

        ' Split always returns at least one element, so an empty GrupnaPolja still counts as one
        ' group. Four or more fields remove no band.
        Dim BrojGrupa As Integer = GrupnaPolja.Split("|").GetLength(0)

        ' GroupHeader1 has Level 3 (outermost) and GroupHeader4 has Level 0 (innermost). Removing
        ' from the inner end keeps the outer headers, which match the first group fields in order.
        Select Case BrojGrupa

            Case 0
                Me.Bands.Remove(Me.GroupHeader4)
                Me.Bands.Remove(Me.GroupHeader3)
                Me.Bands.Remove(Me.GroupHeader2)
                Me.Bands.Remove(Me.GroupHeader1)

            Case 1
                Me.Bands.Remove(Me.GroupHeader4)
                Me.Bands.Remove(Me.GroupHeader3)
                Me.Bands.Remove(Me.GroupHeader2)

            Case 2
                Me.Bands.Remove(Me.GroupHeader4)
                Me.Bands.Remove(Me.GroupHeader3)

            Case 3
                Me.Bands.Remove(Me.GroupHeader4)
        End Select

        FixedResursi()

        ' The currency code is wrapped in brackets, so a DomVal of "EUR" shows as "(EUR)".
        Me.lblValuta.Text = String.Format("({0})", GetFirma.DomVal)

        Me.lblSifra.Text = LR(181, -1)
        Me.lblNaziv.Text = LR(1118, -1)
        Me.lblKolicina.Text = LR(929, -1)
        Me.lblBrojDana.Text = LR(672, -1)
        Me.txtTitle.Text = LR(896, -1)

        ' Any KontrolnoPolje other than 1 or 2 falls to the third header.
        If KontrolnoPolje = 1 Then
            Me.lblVrijednost.Text = LR(741, -1)
        ElseIf KontrolnoPolje = 2 Then
            Me.lblVrijednost.Text = LR(1401, -1)
        Else
            Me.lblVrijednost.Text = LR(2039, -1)
        End If

        ' With BrojDana 90 this reads resource 104, a colon, the short date, a comma, resource
        ' 2918, " 90 ", then resource 729; the Vrsta suffix is appended next.
        Dim xSubTitle As String = LR(104, -1) & ":" & FormatDateTime(NaDan, DateFormat.ShortDate) & ", " & LR(2918, -1) & " " & BrojDana & " " & LR(729, -1)
        ' Vrsta 2 has its own last-change header. Vrsta 1 and all other values share one header
        ' but get different subtitle suffixes.
        If Vrsta = 2 Then
            xSubTitle &= " (" & LR(2105, -1) & ")"
            Me.lblZadnjaPromjena.Text = LR(1214, -1)
        ElseIf Vrsta = 1 Then
            xSubTitle &= " (" & LR(2916, -1) & ")"
            Me.lblZadnjaPromjena.Text = LR(2917, -1)
        Else
            xSubTitle &= " (" & LR(2915, -1) & ")"
            Me.lblZadnjaPromjena.Text = LR(2917, -1)
        End If

        Me.txtSubTitle.Text = xSubTitle


        ' Caption printed left of the report-wide VRIJEDNOST total in XrLabel6.
        Me.lblTotal.Text = LR(557, -1)

        ' Quantity decimals follow gK. For example, gK = 3 gives "{0:n3}", shown as 1,234.500.
        Me.fldKolicina.DataBindings(0).FormatString = "{0:n" & gK & "}"
        ' The copied table does not belong to ds, so it stays usable after ds is disposed below.
        If ds.Tables("UlaziIzlazi") IsNot Nothing Then
            Me.DataSource = ds.Tables("UlaziIzlazi").Copy
            Me.DataMember = "UlaziIzlazi"
        End If

        ' The hourglass is cleared here because the VrstaJM early exit below would otherwise skip
        ' it. Disposing ds is harmless because the report holds a copy of the table.
        SetHourGlass(False)
        ds.Dispose()

        ' VrstaJM 0, and any value outside 1 to 4, keeps the quantity header set above.
        If VrstaJM = 0 Then Exit Sub

        ' Only the quantity column header changes here; the bound KOLICINA values and their format
        ' stay as set above.
        Select Case VrstaJM
            Case 1
                Me.lblKolicina.Text = LR(778, -1) & " " & LR(783, -1)
            Case 2
                Me.lblKolicina.Text = LR(824, -1) & " " & LR(783, -1)
            Case 3
                Me.lblKolicina.Text = LR(1779, -1)
                If GetFirma.JIB = "4202001540005" Then Me.lblKolicina.Text = "m2"
            Case 4
                Me.lblKolicina.Text = LR(2038, -1)
        End Select

    End Sub

    ''' <summary>
    ''' Sets header and footer text that does not depend on the report parameters.
    ''' </summary>
    Private Sub FixedResursi()
        ' GetFirma and GetUser are called again for each value rather than cached.
        Me.txtMojaFirma.Text = GetFirma.FirmaIme
        Me.txtCopyRight.Text = My.Application.Info.Copyright

        ' The current date and time are added to the user line only when the firm prints dates on
        ' documents.
        If GetFirma.DatumNaDokumentima Then
            ' Only the first letter of the surname is kept, followed by a dot; an empty surname
            ' leaves just the given name and ". ".
            Me.txtUser.Text = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". " & Now()
        Else
            Me.txtUser.Text = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        End If

    End Sub

End Class
