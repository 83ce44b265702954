' Builds a delivery note for one revers. The constructor fills the firm line and title, fetches
' the revers data from the CloudRMServisi7 service, and takes the number, date and recipient for
' the subtitle from the first row. It then binds the report to the DTRevers table. Kolone lays
' out, in equal widths across the page, one header label and one bound detail label for each
' listed column the table actually has.
Imports DevExpress.XtraReports.UI

''' <summary>
''' Otpremnica uz revers REZ_ID (PrintRevers, tabela DTRevers): broj i datum reversa, primalac, pa stavke
''' (sifra, kataloski broj, opis, serijski broj, kolicina, dodatni opis). iNacin (0 ili 2 kod pozivaoca) ne mijenja izgled.
''' </summary>
Public Class ReversiOtpremaRpt

    Sub New(ByVal REZ_ID As Integer, ByVal iNacin As Int16)
        InitializeComponent()
        txtMojaFirma.Text = GetFirma().FirmaIme & ", " & GetFirma.Adresa & ", " & GetFirma().ZIP & " " & GetFirma().GradIme
        txtTitle.Text = "OTPREMNICA"

        Dim BL_S As New LineWin.CloudRMServisi7.CloudRMServisi7Client()
        BL_S.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL_S.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL_S.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi7"))
        Dim dsG As DataSet = Nothing
        Try
            dsG = BL_S.PrintRevers(gFirmaGUID, REZ_ID)
            BL_S.Close()
        Catch ex As Exception
            GlobalServiceMessage("ReversiOtpremaRpt", ex.ToString())
            ' On a service failure the report keeps only the firm line and title, because no data
            ' source has been set yet.
            Exit Sub
        End Try
        If dsG Is Nothing OrElse Not dsG.Tables.Contains("DTRevers") Then Exit Sub

        Dim dt As DataTable = dsG.Tables("DTRevers")
        ' Subtitle fields come from the first row only; an empty table leaves the subtitle blank
        ' but is still bound.
        If dt.Rows.Count > 0 Then
            txtSubTitle.Text = String.Format("{0} {1}  {2}  {3}", LR(444), NullToPrazno(dt.Rows(0)("REZ_DOK")),
                                             FormatDateTime(CDate(dt.Rows(0)("REZ_DATDOK")), DateFormat.ShortDate), NullToPrazno(dt.Rows(0)("REZ_PRIMALACOPIS")))
        End If
        Me.DataSource = dsG
        Me.DataMember = "DTRevers"
        Kolone(dt, {"RES_SIFRA", "ART_KATBR", "RES_SIFRAOPIS", "RES_SERBR", "RES_KOLICINA", "RES_DODATNIOPIS"})
    End Sub

    ''' <summary>Navedene kolone tabele: naslov u zaglavlju strane, vrijednost u detalju.</summary>
    Private Sub Kolone(ByVal dt As DataTable, ByVal polja As String())
        Dim postoje As String() = polja.Where(Function(p) dt.Columns.Contains(p)).ToArray
        If postoje.Length = 0 Then Exit Sub
        ' The printable width is split evenly and floored. For example, 650 units over six columns
        ' gives 108 each, placed at x = 0, 108, …, 540. Header labels show the raw column names.
        Dim sirina As Single = CSng(Math.Floor((PageWidth - Margins.Left - Margins.Right) / postoje.Length))
        Dim x As Single = 0
        For Each p As String In postoje
            Dim naslov As New XRLabel With {.Text = p, .LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(sirina, 18),
                                            .Borders = DevExpress.XtraPrinting.BorderSide.Bottom}
            PageHeader.Controls.AddRange(New XRControl() {naslov})
            Dim polje As New XRLabel With {.LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(sirina, 18)}
            polje.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DTRevers." & p)})
            Detail.Controls.AddRange(New XRControl() {polje})
            x += sirina
        Next
    End Sub

End Class
