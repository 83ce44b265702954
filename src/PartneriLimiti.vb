''' <summary>
''' Shows each partner's credit limit, amount used and remainder in a grid, and prints that grid. On
''' load, the form sets its localized captions, then fetches the rows from the CloudRMServisi3 web
''' service and binds them, then applies its size. The myWidth and myHeight fields are applied only
''' in Load, so callers set them before the form is shown. Printing fills the page header and footer
''' and then opens a ribbon preview.
''' </summary>
Public Class PartneriLimiti
#Region "Deklaracije"
  ''' <summary>
  ''' Used as the form width in Load; if callers leave it unset, the default of zero is applied.
  ''' </summary>
  Friend myWidth As Integer = 0
  Friend myHeight As Integer = 0
#End Region

#Region "Procedure i funkcije"

  ''' <summary>
  ''' Met.Pomoc.
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub Resursi()
    Me.Text = "Limit"

    Me.colPARTNER.Caption = LR(495, -1)
    Me.colPARTNERNAZIV.Caption = LR(336, -1)
    Me.colPARTNERTIP.Caption = LR(2637, -1)
    Me.colPARTNERTIPPARTNERA.Caption = LR(257, -1)
    Me.colMAXDUGTIPNAZIV.Caption = LR(350, -1)
    Me.colMAXDUG.Caption = LR(1292, -1)
    Me.colISKORISTENO.Caption = LR(2172, -1)
    Me.colOSTALO.Caption = LR(283, -1)
    Me.colMAXDUGDATUM.Caption = LR(2410, -1)

    Me.btnPrintaj.Text = LR(160, 0)
    Me.btnIzlaz.Text = LR(56, 1)
  End Sub

  ''' <summary>
  ''' Sve podatke puni u dataTabl-u, koju zatim poziva u GControl
  ''' </summary>
  ''' <remarks></remarks>
  Private Sub PopulateGRID()
    Dim DT As New DataTable("IzPredracuna")
    Dim S As New CloudRMServisi3.CloudRMServisi3Client
    Dim ServiceOK As Boolean = False

    S.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
    S.ClientCredentials.UserName.Password = gAutoLoginPassword

    ' The endpoint address is resolved at runtime from the service name, replacing whatever
    ' address the client was built with.
    S.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

    ' ServiceOK becomes true only after both the call and Close succeed, so Finally aborts the
    ' channel whenever either throws, including after Exit Sub in Catch.
    Try
      DT = S.Limiti_PopulateGrid(gFirmaGUID, gLanguage).Tables(0)
      S.Close()
      ServiceOK = True
    Catch ex As Exception
      GlobalServiceMessage("PartneriLimiti_" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
      ' On failure the grid is never rebound and keeps its earlier data source.
      Exit Sub
    Finally
      If ServiceOK = False Then S.Abort()
    End Try

    'Load data grid view from database
    Me.GControl.DataSource = DT
    DT.Dispose()
  End Sub
#End Region

#Region "Events"
  Private Sub PartneriLimiti_Load(sender As Object, e As System.EventArgs) Handles Me.Load
    'Uzimamo resurse iz fajla za formu
    Resursi()

    PopulateGRID()

    Me.StartPosition = FormStartPosition.Manual
    Me.Height = myHeight
    Me.Width = myWidth
    Me.StartPosition = FormStartPosition.CenterScreen
  End Sub

  Private Sub btnIzlaz_Click(sender As Object, e As System.EventArgs) Handles btnIzlaz.Click
    Me.Close()
  End Sub

  Private Sub btnPrintaj_Click(sender As Object, e As System.EventArgs) Handles btnPrintaj.Click
    Printaj()
  End Sub

  Private Sub Printaj()
    Dim _Header As String = "Line.System - " & GetFirma().FirmaIme
    Dim _PodnaslovNaObrascu As String = Me.Text
    Dim _TextPodnaslova As String = ""
    Dim _Power As String = My.Application.Info.Copyright
    ' DevExpress replaces this page-info placeholder with the page number and page count when
    ' rendering.
    Dim _StranaXOdY As String = "[Page # of Pages #]"
    ' Strings.Left returns an empty string for an empty surname.
    Dim _KorisnikPrintDateAndTime As String = GetUser().Ime & " " & Microsoft.VisualBasic.Strings.Left(GetUser().Prezime, 1) & ". "

    ' The current date and time is appended only when the company's DatumNaDokumentima flag is
    ' true, giving "First L. " followed by the timestamp.
    If GetFirma.DatumNaDokumentima = True Then
      _KorisnikPrintDateAndTime = GetUser().Ime & " " & Microsoft.VisualBasic.Strings.Left(GetUser().Prezime, 1) & ". " & Now
    Else
      _KorisnikPrintDateAndTime = GetUser().Ime & " " & Microsoft.VisualBasic.Strings.Left(GetUser().Prezime, 1) & ". "
    End If

    Dim headerFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)

    ' Clearing first stops repeated prints from piling up entries; each array's three strings fill
    ' the left, center and right sections.
    headerFooter.Header.Content.Clear()
    headerFooter.Footer.Content.Clear()

    headerFooter.Header.Content.AddRange(New String() {_Header, _PodnaslovNaObrascu, _TextPodnaslova})
    headerFooter.Footer.Content.AddRange(New String() {_Power, _StranaXOdY, _KorisnikPrintDateAndTime})

    ' Builds the pages from the linked component so that the preview has content to show.
    PrintableComponentLink1.CreateDocument()
    PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)
  End Sub
#End Region

End Class
