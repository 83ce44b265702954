' Builds an A4 landscape DevExpress report for one of six budget forms of the current firm over a
' date range, using data from the CloudBudzet web service. The constructor runs
' InitializeComponent first, because every label and DS_Reports1 are Nothing until it has run. It
' then calls the service method chosen by Obrazac, copies the first returned table into
' DS_Reports1, where the report's DataMember "DTBudzetasi01" finds it, and fills the header labels
' from the second table and from GetFirma. A failure puts its message in lblTitle and binds no
' data. While printing, fldRBR_BeforePrint rewrites the amount labels of each detail row and sets
' that row's fonts to bold or regular from the hidden BOLDE value.
Imports DevExpress.XtraPrinting
Imports System.ComponentModel
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class BudzetObrazac1Report
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Component Designer generated code "

    ''' <summary>
    ''' Obrazac picks both the service method and the printed title. OdDatuma and DoDatuma go to the
    ''' service unchanged and also appear in lblPeriod.
    ''' </summary>
    Public Sub New(ByVal Obrazac As String, ByVal OdDatuma As DateTime, ByVal DoDatuma As DateTime)
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        ' The service's DataSet replaces this instance. The empty one remains only when no case
        ' below matches.
        Dim Ds As New DataSet
        Dim Dt As New DataTable("DTBudzetasi01")
        ' Err starts empty, so only a message set by the service call or by the Catch below counts
        ' as a failure.
        Dim Err As String = String.Empty

        ' One client is created for each report. It is closed after a successful call and aborted
        ' after an exception.
        Dim ws As New CloudBudzet.CloudBudzetClient

        ' The service call uses the global auto-login credentials. The endpoint address is
        ' resolved by the service name "CloudBudzet" rather than taken from configuration.
        ws.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudBudzet"))

        Try
            ' Obrazac must be one of these six codes. For any other value Ds stays an empty
            ' DataSet and Err stays blank, so Tables(0) below throws.
            Select Case Obrazac
                Case "1"
                    Ds = ws.Budzet_Report_Obrazac1(modConstants.gFirmaGUID, OdDatuma, DoDatuma, Err)
                Case "2"
                    Ds = ws.Budzet_Report_Obrazac2(modConstants.gFirmaGUID, OdDatuma, DoDatuma, Err)
                Case "4"
                    Ds = ws.Budzet_Report_Obrazac4(modConstants.gFirmaGUID, OdDatuma, DoDatuma, Err)
                Case "8"
                    Ds = ws.Budzet_Report_Obrazac8(modConstants.gFirmaGUID, OdDatuma, DoDatuma, Err)
                Case "3"
                    Ds = ws.Budzet_Report_Obrazac3(modConstants.gFirmaGUID, OdDatuma, DoDatuma, Err)
                Case "GIB"
                    Ds = ws.Budzet_Report_ObrazacGIB(modConstants.gFirmaGUID, OdDatuma, DoDatuma, Err)
            End Select

            ' Close sits inside the Try, so an error while closing is also caught, turned into
            ' Err, and followed by Abort.
            ws.Close()

        Catch ex As Exception
            ' The full exception text, including the stack trace, becomes the report title.
            Err = ex.ToString
            ' Abort is used because Close on a faulted WCF channel throws again. Abort tears the
            ' channel down without throwing.
            ws.Abort()
        End Try

        ' A non-empty Err, from the service or from an exception, is shown in place of the title.
        ' No data is bound in that case.
        If Err <> "" Then
            ' Only the title changes on this path. lblObrazac keeps "Obrazac 1." and the other
            ' header labels keep their designer texts, such as "lblPeriod".
            lblTitle.Text = Err
        Else
            ' The name must equal the report's DataMember and the "DTBudzetasi01.*" bindings, or
            ' the detail band finds no rows.
            Ds.Tables(0).TableName = "DTBudzetasi01"
            ' Tables(1) is renamed but never added to DS_Reports1. It is only read directly below.
            ' If the service returns fewer than two tables, this line throws outside the Try.
            Ds.Tables(1).TableName = "Definicija"

            ' The typed DS_Reports tables are removed first because table names must be unique
            ' within a DataSet.
            DS_Reports1.Tables.Clear()
            ' A DataTable can belong to only one DataSet, and this one still belongs to Ds. It has
            ' to be copied before it is added.
            DS_Reports1.Tables.Add(Ds.Tables(0).Copy)

            ' Tables(1) should have one row with the POM_* columns. A missing column throws here,
            ' outside the Try. A missing row or DBNull value leaves the label empty.
            Dim Definicija As DataRow = If(Ds.Tables(1).Rows.Count > 0, Ds.Tables(1).Rows(0), Ds.Tables(1).NewRow)
            ' Each label is filled from a fixed POM_ column. For example, lblFond shows
            ' POM_RACUNOVODJA and lblFunkcionalni shows POM_RACUNOVODJADOZVOLA, whatever their
            ' captions say.
            lblNadleznoMinistrastvo.Text = NullToPrazno(Definicija("POM_VECINSKIVLASNIK"))
            ' These values come from GetFirma, not from the service result. They are filled even
            ' when Tables(1) has no row.
            lblPotrosackaJedinica.Text = GetFirma.FirmaIme
            lblOpcina.Text = GetFirma.GradIme
            lblDjelatnost.Text = NullToPrazno(Definicija("POM_DJELATNOST"))
            ' Only the three code labels go through Kockice. The designer also gives these three
            ' labels a bold underlined font, unlike the other values.
            lblIdentifikacijski.Text = Kockice(GetFirma.JIB)
            lblOperativni.Text = Kockice(GetFirma.PIB)
            lblSifDjelatnosti.Text = Kockice(GetFirma.Statistika)
            lblFond.Text = NullToPrazno(Definicija("POM_RACUNOVODJA"))
            lblOrganizacijski.Text = NullToPrazno(Definicija("POM_RACUNOVODJAADRESA"))
            lblFunkcionalni.Text = NullToPrazno(Definicija("POM_RACUNOVODJADOZVOLA"))

            ' FormatDateTime with ShortDate follows the current culture's date pattern.
            lblPeriod.Text = "Period izvještavanja: od " & FormatDateTime(OdDatuma, DateFormat.ShortDate) & " do " & FormatDateTime(DoDatuma, DateFormat.ShortDate) & " godine"

            ' Only the codes fetched above get a title. Otherwise the designer defaults "Obrazac
            ' 1." and its title remain.
            Select Case Obrazac
                ' This Select mirrors the one that chose the service method. A new form code must
                ' be added to both, or it loads data under the default title.
                Case "1"
                    lblTitle.Text = "Pregled prihoda, primitaka i finansiranja po ekonomskim kategorijama"
                    lblObrazac.Text = "Obrazac 1."
                Case "2"
                    lblTitle.Text = "Rashodi i izdaci po ekonomskim kategorijama"
                    lblObrazac.Text = "Obrazac 2."
                Case "4"
                    lblTitle.Text = "Posebni podaci o tekućim i kapitalnim transferima"
                    lblObrazac.Text = "Obrazac 4."
                Case "8"
                    lblTitle.Text = "Pregled prihoda, primitaka, rashoda i izdataka po ekonomskim kategorijama"
                    lblObrazac.Text = "Obrazac 8."
                Case "3"
                    lblTitle.Text = "POSEBNI PODACI - o plaćama i broju zaposlenih "
                    lblObrazac.Text = "Obrazac 3."
                Case "GIB"
                    ' The trailing spaces in the "3" and "GIB" titles print as they stand. With
                    ' TopCenter alignment they shift the centred text slightly.
                    lblTitle.Text = "GODIŠNJI IZVJEŠTAJ O IZVRŠENJU BUDŽETA "
                    lblObrazac.Text = "Obrazac GIB"
            End Select
        End If
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The band sorts rows ascending by the RBR field through SortFields. The printed order does
    ''' not depend on the order of rows from the service.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    ''' <summary>
    ''' This typed DataSet is the report's DataSource. The constructor empties it and refills it
    ''' with the copied service table, so its designed tables are not used at print time.
    ''' </summary>
    Friend WithEvents DS_Reports1 As LineWin.DS_Reports
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblPotrosackaJedinica As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNadleznoMinistrastvo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The designer text "Obrazac 1." stays unless Obrazac matches one of the six codes and no
    ''' error occurred.
    ''' </summary>
    Friend WithEvents lblObrazac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNazivBanke2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOpcina As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The same label shows the form title on success and the error text on failure.
    ''' </summary>
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDjelatnost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPeriod As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Bound to the REDNI column. Its BeforePrint handler formats every amount label in the row and
    ''' sets the row's fonts.
    ''' </summary>
    Friend WithEvents fldRBR As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFunkcionalni As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOrganizacijski As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFond As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSifDjelatnosti As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOperativni As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIdentifikacijski As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents fldKonto As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPozicija As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldINDEKS2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldINDEKS1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldPre As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldTek As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldBUDZET As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldBOLDE As DevExpress.XtraReports.UI.XRLabel

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.fldBOLDE = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldINDEKS2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldINDEKS1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPre = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldTek = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldBUDZET = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldKonto = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldPozicija = New DevExpress.XtraReports.UI.XRLabel()
        Me.fldRBR = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.DS_Reports1 = New LineWin.DS_Reports()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFunkcionalni = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOrganizacijski = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFond = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSifDjelatnosti = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOperativni = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIdentifikacijski = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPeriod = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDjelatnost = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOpcina = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPotrosackaJedinica = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNadleznoMinistrastvo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblObrazac = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNazivBanke2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me.DS_Reports1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.fldBOLDE, Me.fldINDEKS2, Me.fldINDEKS1, Me.fldPre, Me.fldTek, Me.fldBUDZET, Me.fldKonto, Me.fldPozicija, Me.fldRBR})
        Me.Detail.HeightF = 16.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RBR", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'fldBOLDE
        '
        Me.fldBOLDE.CanGrow = False
        Me.fldBOLDE.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBudzetasi01.BOLDE")})
        Me.fldBOLDE.ForeColor = System.Drawing.Color.White
        Me.fldBOLDE.LocationFloat = New DevExpress.Utils.PointFloat(1080.209!, 0.0!)
        Me.fldBOLDE.Name = "fldBOLDE"
        Me.fldBOLDE.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldBOLDE.SizeF = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.fldBOLDE.StylePriority.UseForeColor = False
        Me.fldBOLDE.Text = "fldBOLDE"
        '
        'fldINDEKS2
        '
        Me.fldINDEKS2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldINDEKS2.CanGrow = False
        Me.fldINDEKS2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBudzetasi01.INDEKS2", "{0:n0}")})
        Me.fldINDEKS2.LocationFloat = New DevExpress.Utils.PointFloat(1020.833!, 0.0!)
        Me.fldINDEKS2.Name = "fldINDEKS2"
        Me.fldINDEKS2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldINDEKS2.SizeF = New System.Drawing.SizeF(59.37518!, 16.0!)
        Me.fldINDEKS2.StylePriority.UseBorders = False
        Me.fldINDEKS2.StylePriority.UseTextAlignment = False
        Me.fldINDEKS2.Text = "fldINDEKS2"
        Me.fldINDEKS2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldINDEKS1
        '
        Me.fldINDEKS1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldINDEKS1.CanGrow = False
        Me.fldINDEKS1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBudzetasi01.INDEKS1", "{0:n0}")})
        Me.fldINDEKS1.LocationFloat = New DevExpress.Utils.PointFloat(958.3333!, 0.0!)
        Me.fldINDEKS1.Name = "fldINDEKS1"
        Me.fldINDEKS1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldINDEKS1.SizeF = New System.Drawing.SizeF(62.5!, 16.0!)
        Me.fldINDEKS1.StylePriority.UseBorders = False
        Me.fldINDEKS1.StylePriority.UseTextAlignment = False
        Me.fldINDEKS1.Text = "fldINDEKS1"
        Me.fldINDEKS1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldPre
        '
        Me.fldPre.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldPre.CanGrow = False
        Me.fldPre.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBudzetasi01.PRE", "{0:n0}")})
        Me.fldPre.LocationFloat = New DevExpress.Utils.PointFloat(833.3333!, 0.0!)
        Me.fldPre.Name = "fldPre"
        Me.fldPre.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPre.SizeF = New System.Drawing.SizeF(125.0!, 16.0!)
        Me.fldPre.StylePriority.UseBorders = False
        Me.fldPre.StylePriority.UseTextAlignment = False
        Me.fldPre.Text = "fldPre"
        Me.fldPre.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldTek
        '
        Me.fldTek.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldTek.CanGrow = False
        Me.fldTek.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBudzetasi01.TEK", "{0:n0}")})
        Me.fldTek.LocationFloat = New DevExpress.Utils.PointFloat(697.9167!, 0.0!)
        Me.fldTek.Name = "fldTek"
        Me.fldTek.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldTek.SizeF = New System.Drawing.SizeF(135.4165!, 16.0!)
        Me.fldTek.StylePriority.UseBorders = False
        Me.fldTek.StylePriority.UseTextAlignment = False
        Me.fldTek.Text = "fldTek"
        Me.fldTek.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldBUDZET
        '
        Me.fldBUDZET.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldBUDZET.CanGrow = False
        Me.fldBUDZET.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBudzetasi01.BUDZET", "{0:n0}")})
        Me.fldBUDZET.LocationFloat = New DevExpress.Utils.PointFloat(568.75!, 0.0!)
        Me.fldBUDZET.Name = "fldBUDZET"
        Me.fldBUDZET.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldBUDZET.SizeF = New System.Drawing.SizeF(129.1667!, 16.0!)
        Me.fldBUDZET.StylePriority.UseBorders = False
        Me.fldBUDZET.StylePriority.UseTextAlignment = False
        Me.fldBUDZET.Text = "fldBUDZET"
        Me.fldBUDZET.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fldKonto
        '
        Me.fldKonto.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldKonto.CanGrow = False
        Me.fldKonto.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBudzetasi01.KONTO")})
        Me.fldKonto.LocationFloat = New DevExpress.Utils.PointFloat(468.7499!, 0.0!)
        Me.fldKonto.Name = "fldKonto"
        Me.fldKonto.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldKonto.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.fldKonto.StylePriority.UseBorders = False
        Me.fldKonto.StylePriority.UseTextAlignment = False
        Me.fldKonto.Text = "fldKonto"
        Me.fldKonto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fldPozicija
        '
        Me.fldPozicija.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldPozicija.CanGrow = False
        Me.fldPozicija.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBudzetasi01.POZICIJA")})
        Me.fldPozicija.LocationFloat = New DevExpress.Utils.PointFloat(32.29167!, 0.0!)
        Me.fldPozicija.Name = "fldPozicija"
        Me.fldPozicija.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldPozicija.SizeF = New System.Drawing.SizeF(436.4583!, 16.0!)
        Me.fldPozicija.StylePriority.UseBorders = False
        Me.fldPozicija.StylePriority.UseTextAlignment = False
        Me.fldPozicija.Text = "fldPozicija"
        Me.fldPozicija.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'fldRBR
        '
        Me.fldRBR.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.fldRBR.CanGrow = False
        Me.fldRBR.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DTBudzetasi01.REDNI")})
        Me.fldRBR.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.fldRBR.Name = "fldRBR"
        Me.fldRBR.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.fldRBR.SizeF = New System.Drawing.SizeF(32.29167!, 16.0!)
        Me.fldRBR.StylePriority.UseBorders = False
        Me.fldRBR.StylePriority.UseTextAlignment = False
        Me.fldRBR.Text = "fldRBR"
        Me.fldRBR.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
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
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel18, Me.XrLabel17, Me.lblFunkcionalni, Me.XrLabel16, Me.lblOrganizacijski, Me.XrLabel15, Me.lblFond, Me.XrLabel14, Me.lblSifDjelatnosti, Me.XrLabel13, Me.lblOperativni, Me.XrLabel12, Me.lblIdentifikacijski, Me.XrLabel11, Me.lblPeriod, Me.lblTitle, Me.lblDjelatnost, Me.XrLabel6, Me.lblOpcina, Me.XrLabel5, Me.lblPotrosackaJedinica, Me.XrLabel4, Me.lblNadleznoMinistrastvo, Me.XrLabel3, Me.lblObrazac, Me.XrLabel1, Me.lblNazivBanke2})
        Me.ReportHeader.HeightF = 286.4583!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel18
        '
        Me.XrLabel18.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(709.375!, 214.875!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(369.6251!, 18.0!)
        Me.XrLabel18.StylePriority.UseBorderDashStyle = False
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "Konsolidovani obarazac: ___________________________________________"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel17
        '
        Me.XrLabel17.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(709.375!, 196.875!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(369.6251!, 18.0!)
        Me.XrLabel17.StylePriority.UseBorderDashStyle = False
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "Pojedinačni obrazac: ______________________________________________"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblFunkcionalni
        '
        Me.lblFunkcionalni.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblFunkcionalni.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblFunkcionalni.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFunkcionalni.LocationFloat = New DevExpress.Utils.PointFloat(762.3334!, 157.875!)
        Me.lblFunkcionalni.Name = "lblFunkcionalni"
        Me.lblFunkcionalni.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFunkcionalni.SizeF = New System.Drawing.SizeF(277.0833!, 18.0!)
        Me.lblFunkcionalni.StylePriority.UseBorderDashStyle = False
        Me.lblFunkcionalni.StylePriority.UseBorders = False
        Me.lblFunkcionalni.StylePriority.UseFont = False
        Me.lblFunkcionalni.StylePriority.UseTextAlignment = False
        Me.lblFunkcionalni.Text = "lblFunkcionalni"
        Me.lblFunkcionalni.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel16
        '
        Me.XrLabel16.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(590.4584!, 157.875!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(171.875!, 18.0!)
        Me.XrLabel16.StylePriority.UseBorderDashStyle = False
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "Funkcionalni kodovi:"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblOrganizacijski
        '
        Me.lblOrganizacijski.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblOrganizacijski.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblOrganizacijski.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblOrganizacijski.LocationFloat = New DevExpress.Utils.PointFloat(762.3333!, 139.875!)
        Me.lblOrganizacijski.Name = "lblOrganizacijski"
        Me.lblOrganizacijski.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOrganizacijski.SizeF = New System.Drawing.SizeF(277.0833!, 18.0!)
        Me.lblOrganizacijski.StylePriority.UseBorderDashStyle = False
        Me.lblOrganizacijski.StylePriority.UseBorders = False
        Me.lblOrganizacijski.StylePriority.UseFont = False
        Me.lblOrganizacijski.StylePriority.UseTextAlignment = False
        Me.lblOrganizacijski.Text = "lblOrganizacijski"
        Me.lblOrganizacijski.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel15
        '
        Me.XrLabel15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(590.4584!, 139.875!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(171.875!, 18.0!)
        Me.XrLabel15.StylePriority.UseBorderDashStyle = False
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Organizacijski kod:"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblFond
        '
        Me.lblFond.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblFond.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblFond.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFond.LocationFloat = New DevExpress.Utils.PointFloat(762.3333!, 121.875!)
        Me.lblFond.Name = "lblFond"
        Me.lblFond.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFond.SizeF = New System.Drawing.SizeF(277.0833!, 18.0!)
        Me.lblFond.StylePriority.UseBorderDashStyle = False
        Me.lblFond.StylePriority.UseBorders = False
        Me.lblFond.StylePriority.UseFont = False
        Me.lblFond.StylePriority.UseTextAlignment = False
        Me.lblFond.Text = "lblFond"
        Me.lblFond.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel14
        '
        Me.XrLabel14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(590.4584!, 121.875!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(171.875!, 18.0!)
        Me.XrLabel14.StylePriority.UseBorderDashStyle = False
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "Fond:"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblSifDjelatnosti
        '
        Me.lblSifDjelatnosti.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblSifDjelatnosti.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSifDjelatnosti.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblSifDjelatnosti.LocationFloat = New DevExpress.Utils.PointFloat(762.3333!, 91.20833!)
        Me.lblSifDjelatnosti.Name = "lblSifDjelatnosti"
        Me.lblSifDjelatnosti.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSifDjelatnosti.SizeF = New System.Drawing.SizeF(316.6667!, 18.0!)
        Me.lblSifDjelatnosti.StylePriority.UseBorderDashStyle = False
        Me.lblSifDjelatnosti.StylePriority.UseBorders = False
        Me.lblSifDjelatnosti.StylePriority.UseFont = False
        Me.lblSifDjelatnosti.StylePriority.UseTextAlignment = False
        Me.lblSifDjelatnosti.Text = "lblSifDjelatnosti"
        Me.lblSifDjelatnosti.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(590.4584!, 91.20833!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(171.875!, 18.0!)
        Me.XrLabel13.StylePriority.UseBorderDashStyle = False
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Šifra djelatnosti:"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblOperativni
        '
        Me.lblOperativni.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblOperativni.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblOperativni.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblOperativni.LocationFloat = New DevExpress.Utils.PointFloat(762.3333!, 73.20833!)
        Me.lblOperativni.Name = "lblOperativni"
        Me.lblOperativni.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOperativni.SizeF = New System.Drawing.SizeF(316.6667!, 18.0!)
        Me.lblOperativni.StylePriority.UseBorderDashStyle = False
        Me.lblOperativni.StylePriority.UseBorders = False
        Me.lblOperativni.StylePriority.UseFont = False
        Me.lblOperativni.StylePriority.UseTextAlignment = False
        Me.lblOperativni.Text = "lblOperativni"
        Me.lblOperativni.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel12
        '
        Me.XrLabel12.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(590.4584!, 73.20833!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(171.875!, 18.0!)
        Me.XrLabel12.StylePriority.UseBorderDashStyle = False
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Operativni broj:"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblIdentifikacijski
        '
        Me.lblIdentifikacijski.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblIdentifikacijski.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblIdentifikacijski.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblIdentifikacijski.LocationFloat = New DevExpress.Utils.PointFloat(762.3333!, 55.20833!)
        Me.lblIdentifikacijski.Name = "lblIdentifikacijski"
        Me.lblIdentifikacijski.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIdentifikacijski.SizeF = New System.Drawing.SizeF(316.6667!, 18.0!)
        Me.lblIdentifikacijski.StylePriority.UseBorderDashStyle = False
        Me.lblIdentifikacijski.StylePriority.UseBorders = False
        Me.lblIdentifikacijski.StylePriority.UseFont = False
        Me.lblIdentifikacijski.StylePriority.UseTextAlignment = False
        Me.lblIdentifikacijski.Text = "lblIdentifikacijski"
        Me.lblIdentifikacijski.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(590.4583!, 55.20833!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(171.875!, 18.0!)
        Me.XrLabel11.StylePriority.UseBorderDashStyle = False
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "Identifikacijski broj:"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblPeriod
        '
        Me.lblPeriod.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblPeriod.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPeriod.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblPeriod.LocationFloat = New DevExpress.Utils.PointFloat(10.00004!, 258.625!)
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPeriod.SizeF = New System.Drawing.SizeF(1069.0!, 19.04164!)
        Me.lblPeriod.StylePriority.UseBorderDashStyle = False
        Me.lblPeriod.StylePriority.UseBorders = False
        Me.lblPeriod.StylePriority.UseFont = False
        Me.lblPeriod.StylePriority.UseTextAlignment = False
        Me.lblPeriod.Text = "lblPeriod"
        Me.lblPeriod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblTitle
        '
        Me.lblTitle.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 239.5833!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1069.0!, 19.04164!)
        Me.lblTitle.StylePriority.UseBorderDashStyle = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Pregled prihoda, primitaka i finansiranja po ekonomskim kategorijama"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblDjelatnost
        '
        Me.lblDjelatnost.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblDjelatnost.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblDjelatnost.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDjelatnost.LocationFloat = New DevExpress.Utils.PointFloat(234.375!, 196.875!)
        Me.lblDjelatnost.Name = "lblDjelatnost"
        Me.lblDjelatnost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDjelatnost.SizeF = New System.Drawing.SizeF(317.7083!, 18.0!)
        Me.lblDjelatnost.StylePriority.UseBorderDashStyle = False
        Me.lblDjelatnost.StylePriority.UseBorders = False
        Me.lblDjelatnost.StylePriority.UseFont = False
        Me.lblDjelatnost.StylePriority.UseTextAlignment = False
        Me.lblDjelatnost.Text = "lblDjelatnost"
        Me.lblDjelatnost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 196.875!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(234.375!, 18.0!)
        Me.XrLabel6.StylePriority.UseBorderDashStyle = False
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Djelatnost po standardnoj klasifikaciji:"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblOpcina
        '
        Me.lblOpcina.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblOpcina.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblOpcina.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblOpcina.LocationFloat = New DevExpress.Utils.PointFloat(234.375!, 157.2917!)
        Me.lblOpcina.Name = "lblOpcina"
        Me.lblOpcina.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOpcina.SizeF = New System.Drawing.SizeF(317.7083!, 18.0!)
        Me.lblOpcina.StylePriority.UseBorderDashStyle = False
        Me.lblOpcina.StylePriority.UseBorders = False
        Me.lblOpcina.StylePriority.UseFont = False
        Me.lblOpcina.StylePriority.UseTextAlignment = False
        Me.lblOpcina.Text = "lblOpcina"
        Me.lblOpcina.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 157.2917!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(171.875!, 18.0!)
        Me.XrLabel5.StylePriority.UseBorderDashStyle = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Općina:"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblPotrosackaJedinica
        '
        Me.lblPotrosackaJedinica.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblPotrosackaJedinica.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblPotrosackaJedinica.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPotrosackaJedinica.LocationFloat = New DevExpress.Utils.PointFloat(234.375!, 121.875!)
        Me.lblPotrosackaJedinica.Name = "lblPotrosackaJedinica"
        Me.lblPotrosackaJedinica.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPotrosackaJedinica.SizeF = New System.Drawing.SizeF(317.7083!, 18.0!)
        Me.lblPotrosackaJedinica.StylePriority.UseBorderDashStyle = False
        Me.lblPotrosackaJedinica.StylePriority.UseBorders = False
        Me.lblPotrosackaJedinica.StylePriority.UseFont = False
        Me.lblPotrosackaJedinica.StylePriority.UseTextAlignment = False
        Me.lblPotrosackaJedinica.Text = "lblPotrosackaJedinica"
        Me.lblPotrosackaJedinica.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 121.875!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(171.875!, 18.0!)
        Me.XrLabel4.StylePriority.UseBorderDashStyle = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Potrošačka jedinica - glava:"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblNadleznoMinistrastvo
        '
        Me.lblNadleznoMinistrastvo.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblNadleznoMinistrastvo.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblNadleznoMinistrastvo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNadleznoMinistrastvo.LocationFloat = New DevExpress.Utils.PointFloat(234.375!, 86.45834!)
        Me.lblNadleznoMinistrastvo.Name = "lblNadleznoMinistrastvo"
        Me.lblNadleznoMinistrastvo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNadleznoMinistrastvo.SizeF = New System.Drawing.SizeF(317.7083!, 18.0!)
        Me.lblNadleznoMinistrastvo.StylePriority.UseBorderDashStyle = False
        Me.lblNadleznoMinistrastvo.StylePriority.UseBorders = False
        Me.lblNadleznoMinistrastvo.StylePriority.UseFont = False
        Me.lblNadleznoMinistrastvo.StylePriority.UseTextAlignment = False
        Me.lblNadleznoMinistrastvo.Text = "lblNadleznoMinistrastvo"
        Me.lblNadleznoMinistrastvo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 86.45834!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(171.875!, 18.0!)
        Me.XrLabel3.StylePriority.UseBorderDashStyle = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Nadležno ministarstvo:"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblObrazac
        '
        Me.lblObrazac.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblObrazac.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblObrazac.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblObrazac.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 55.20833!)
        Me.lblObrazac.Name = "lblObrazac"
        Me.lblObrazac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblObrazac.SizeF = New System.Drawing.SizeF(200.0!, 18.0!)
        Me.lblObrazac.StylePriority.UseBorderDashStyle = False
        Me.lblObrazac.StylePriority.UseBorders = False
        Me.lblObrazac.StylePriority.UseFont = False
        Me.lblObrazac.StylePriority.UseTextAlignment = False
        Me.lblObrazac.Text = "Obrazac 1."
        Me.lblObrazac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 18.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(200.0!, 18.0!)
        Me.XrLabel1.StylePriority.UseBorderDashStyle = False
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Federacija Bosne i Hercegovine"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblNazivBanke2
        '
        Me.lblNazivBanke2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblNazivBanke2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblNazivBanke2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNazivBanke2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblNazivBanke2.Name = "lblNazivBanke2"
        Me.lblNazivBanke2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNazivBanke2.SizeF = New System.Drawing.SizeF(200.0!, 18.0!)
        Me.lblNazivBanke2.StylePriority.UseBorderDashStyle = False
        Me.lblNazivBanke2.StylePriority.UseBorders = False
        Me.lblNazivBanke2.StylePriority.UseFont = False
        Me.lblNazivBanke2.StylePriority.UseTextAlignment = False
        Me.lblNazivBanke2.Text = "Bosna i Hercegovina"
        Me.lblNazivBanke2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel39, Me.XrLabel38, Me.XrLabel37, Me.XrLabel36, Me.XrLabel35, Me.XrLabel34, Me.XrLabel33, Me.XrLabel32, Me.XrLabel31, Me.XrLabel30, Me.XrLabel29, Me.XrLabel28, Me.XrLabel27, Me.XrLabel26, Me.XrLabel10, Me.XrLabel9})
        Me.PageHeader.HeightF = 97.4583!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLabel39
        '
        Me.XrLabel39.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel39.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel39.CanGrow = False
        Me.XrLabel39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(1020.833!, 79.4583!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(59.37518!, 18.0!)
        Me.XrLabel39.StylePriority.UseBorderDashStyle = False
        Me.XrLabel39.StylePriority.UseBorders = False
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.StylePriority.UseTextAlignment = False
        Me.XrLabel39.Text = "5"
        Me.XrLabel39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel38
        '
        Me.XrLabel38.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel38.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel38.CanGrow = False
        Me.XrLabel38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(958.3333!, 79.4583!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(62.5!, 18.0!)
        Me.XrLabel38.StylePriority.UseBorderDashStyle = False
        Me.XrLabel38.StylePriority.UseBorders = False
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        Me.XrLabel38.Text = "4"
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel37
        '
        Me.XrLabel37.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel37.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel37.CanGrow = False
        Me.XrLabel37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(833.3333!, 79.4583!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(125.0!, 18.0!)
        Me.XrLabel37.StylePriority.UseBorderDashStyle = False
        Me.XrLabel37.StylePriority.UseBorders = False
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        Me.XrLabel37.Text = "3"
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel36
        '
        Me.XrLabel36.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel36.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel36.CanGrow = False
        Me.XrLabel36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(697.9167!, 79.4583!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(135.4166!, 18.0!)
        Me.XrLabel36.StylePriority.UseBorderDashStyle = False
        Me.XrLabel36.StylePriority.UseBorders = False
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        Me.XrLabel36.Text = "2"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel35
        '
        Me.XrLabel35.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel35.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel35.CanGrow = False
        Me.XrLabel35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(568.7502!, 79.45824!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(129.1666!, 18.0!)
        Me.XrLabel35.StylePriority.UseBorderDashStyle = False
        Me.XrLabel35.StylePriority.UseBorders = False
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        Me.XrLabel35.Text = "1"
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel34
        '
        Me.XrLabel34.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel34.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel34.CanGrow = False
        Me.XrLabel34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(468.7502!, 79.45821!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(100.0!, 18.0!)
        Me.XrLabel34.StylePriority.UseBorderDashStyle = False
        Me.XrLabel34.StylePriority.UseBorders = False
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel33
        '
        Me.XrLabel33.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel33.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel33.CanGrow = False
        Me.XrLabel33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(32.29167!, 79.4583!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(436.4583!, 18.0!)
        Me.XrLabel33.StylePriority.UseBorderDashStyle = False
        Me.XrLabel33.StylePriority.UseBorders = False
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel32
        '
        Me.XrLabel32.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel32.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel32.CanGrow = False
        Me.XrLabel32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(1020.833!, 0.0!)
        Me.XrLabel32.Multiline = True
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(59.37506!, 79.45833!)
        Me.XrLabel32.StylePriority.UseBorderDashStyle = False
        Me.XrLabel32.StylePriority.UseBorders = False
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "Procenat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2/3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "x 100"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel31
        '
        Me.XrLabel31.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel31.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel31.CanGrow = False
        Me.XrLabel31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(958.3333!, 0.0!)
        Me.XrLabel31.Multiline = True
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(62.50006!, 79.45833!)
        Me.XrLabel31.StylePriority.UseBorderDashStyle = False
        Me.XrLabel31.StylePriority.UseBorders = False
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = "Procenat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2/1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "x 100"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel30
        '
        Me.XrLabel30.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel30.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel30.CanGrow = False
        Me.XrLabel30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(833.3333!, 0.0!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(125.0!, 79.45833!)
        Me.XrLabel30.StylePriority.UseBorderDashStyle = False
        Me.XrLabel30.StylePriority.UseBorders = False
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "Ostvareni kumulatvni iznos istog perioda prethodne godine"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel29
        '
        Me.XrLabel29.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel29.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel29.CanGrow = False
        Me.XrLabel29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(697.9168!, 0.0!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(135.4165!, 79.45833!)
        Me.XrLabel29.StylePriority.UseBorderDashStyle = False
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "Ostvareni kumulativni iznos u izvještajnom periodu"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel28
        '
        Me.XrLabel28.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel28.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel28.CanGrow = False
        Me.XrLabel28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(568.7502!, 0.0!)
        Me.XrLabel28.Multiline = True
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(129.1667!, 79.45833!)
        Me.XrLabel28.StylePriority.UseBorderDashStyle = False
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "Budžet/Finansijski" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "plan - izmjene" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i dopune"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel27
        '
        Me.XrLabel27.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel27.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel27.CanGrow = False
        Me.XrLabel27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(468.7502!, 0.0!)
        Me.XrLabel27.Multiline = True
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(100.0!, 79.45833!)
        Me.XrLabel27.StylePriority.UseBorderDashStyle = False
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "Ekonomski" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kod"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel26
        '
        Me.XrLabel26.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel26.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel26.CanGrow = False
        Me.XrLabel26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(32.29167!, 0.0!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(436.4584!, 79.45833!)
        Me.XrLabel26.StylePriority.UseBorderDashStyle = False
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "Opis"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel10
        '
        Me.XrLabel10.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 79.4583!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(32.29167!, 18.0!)
        Me.XrLabel10.StylePriority.UseBorderDashStyle = False
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel9
        '
        Me.XrLabel9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel9.CanGrow = False
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(32.29167!, 79.45833!)
        Me.XrLabel9.StylePriority.UseBorderDashStyle = False
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "R. br."
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooter.HeightF = 23.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(979.0002!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'BudzetObrazac1Report
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.PageFooter})
        Me.DataMember = "DTBudzetasi01"
        Me.DataSource = Me.DS_Reports1
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "13.1"
        CType(Me.DS_Reports1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

    Private Sub fldKonto_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles fldKonto.BeforePrint

    End Sub
    ''' <summary>
    ''' Runs for every detail row and rewrites the amount labels of that row: zero becomes " - " and
    ''' a negative becomes parenthesised. For example, TEK of -2500 is bound with {0:n0} as "-2,500"
    ''' and printed as "(2,500)".
    ''' </summary>
    Private Sub fldRBR_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles fldRBR.BeforePrint
        ' Any exception in the body is swallowed. Labels already rewritten before the failing step
        ' keep their new text, and the remaining labels of the row stay as bound.
        Try
            ' The Text is compared with the number 0 by late-bound conversion. Non-numeric text,
            ' such as the empty text of a null amount, is skipped and left as it is.
            If IsNumeric(fldTek.Text) AndAlso fldTek.Text = 0 Then
                ' A value that rounds to zero under {0:n0} also lands here. For example, 0.4 is
                ' bound as "0" and -0.4 as "-0", and both print as " - ".
                fldTek.Text = " - "
            ElseIf IsNumeric(fldTek.Text) AndAlso CDec(fldTek.Text) < 0 Then
                ' FormatNumber with 0 decimals re-applies the current culture's grouping after the
                ' sign is dropped. CDec reads the text back in that same culture.
                fldTek.Text = "(" & FormatNumber(-CDec(fldTek.Text), 0) & ")"
            End If
            ' PRE follows the same zero and negative rule as TEK.
            If IsNumeric(fldPre.Text) AndAlso fldPre.Text = 0 Then
                fldPre.Text = " - "
            ElseIf IsNumeric(fldPre.Text) AndAlso CDec(fldPre.Text) < 0 Then
                fldPre.Text = "(" & FormatNumber(-CDec(fldPre.Text), 0) & ")"
            End If
            ' BUDZET follows the same zero and negative rule as TEK.
            If IsNumeric(fldBUDZET.Text) AndAlso fldBUDZET.Text = 0 Then
                fldBUDZET.Text = " - "
            ElseIf IsNumeric(fldBUDZET.Text) AndAlso CDec(fldBUDZET.Text) < 0 Then
                fldBUDZET.Text = "(" & FormatNumber(-CDec(fldBUDZET.Text), 0) & ")"
            End If
            ' The percentage columns follow the same rule, so a negative index prints in
            ' parentheses and a zero index as " - ". For example, INDEKS1 of -12.6 is bound as
            ' "-13" and printed as "(13)".
            If IsNumeric(fldINDEKS1.Text) AndAlso fldINDEKS1.Text = 0 Then
                fldINDEKS1.Text = " - "
            ElseIf IsNumeric(fldINDEKS1.Text) AndAlso CDec(fldINDEKS1.Text) < 0 Then
                fldINDEKS1.Text = "(" & FormatNumber(-CDec(fldINDEKS1.Text), 0) & ")"
            End If
            If IsNumeric(fldINDEKS2.Text) AndAlso fldINDEKS2.Text = 0 Then
                fldINDEKS2.Text = " - "
            ElseIf IsNumeric(fldINDEKS2.Text) AndAlso CDec(fldINDEKS2.Text) < 0 Then
                fldINDEKS2.Text = "(" & FormatNumber(-CDec(fldINDEKS2.Text), 0) & ")"
            End If

            ' fldBOLDE is printed white and 6 units wide, so the flag is not visible on the page.
            ' The value "1" marks a row to print in bold.
            If fldBOLDE.Text = "1" Then
                ' The fonts are set on every row, in both branches, because the same label objects
                ' print every detail row. Setting only the bold case would leave every row after a
                ' flagged one bold.
                Me.fldPozicija.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                Me.fldTek.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                Me.fldPre.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))

                Me.fldRBR.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                Me.fldKonto.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                Me.fldBUDZET.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                Me.fldINDEKS1.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                Me.fldINDEKS2.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
            Else
                ' This is the same font as the report's own Font in InitializeComponent, so an
                ' unflagged row looks as the designer laid it out.
                Me.fldPozicija.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                Me.fldTek.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                Me.fldPre.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))

                Me.fldRBR.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                Me.fldKonto.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                Me.fldBUDZET.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                Me.fldINDEKS1.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                Me.fldINDEKS2.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
