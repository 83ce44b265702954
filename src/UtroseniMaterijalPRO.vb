' A form that reports material usage for one article over a date range and kind, loading the rows
' from a remote service into a grid and printing them. On load, captions are localized and the
' dates default to the first of January of the current year through today. Validating the code
' field resolves the article name, or opens the article lookup whose callback writes the chosen
' code and name back. Refresh queries the service with the code, dates and selected kind. Print
' builds headers and footers and previews the grid.
Imports LineWin
Public Class UtroseniMaterijalPRO

    Private cArtikal As classArtikal

    Private Sub UtroseniMaterijalPRO_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Resursi()

        ' The start date is built as a year-01-01 string from the current year, then formatted as
        ' a short date.
        deOdDat.EditValue = FMDT(Year(Now).ToString & "-01-01", DateFormat.ShortDate)
        deDoDat.EditValue = FMDT(Now, DateFormat.ShortDate)

        txtSifra.Focus()
        txtSifra.SelectAll()

    End Sub

    Private Sub Resursi()

        Text = LR(1397, -1)

        lblSifra.Text = LR(181, -1)
        lbnSifra.Text = ""

        lblOdDat.Text = LR(568, -1)
        lblDoDan.Text = LR(569, -1)

        ' The selected item's EditValue is what Refresh passes to the service as the kind.
        rgVrsta.Properties.Items(0).Description = LR(1342, -1)
        rgVrsta.Properties.Items(1).Description = LR(2007, -1)

        btnPrintaj.Text = LR(160, 0)
        btnIzlaz.Text = LR(56, 1)

        btnOsvjezi.Text = LR(2220, 0)

    End Sub

    Private Sub txtSifra_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating

        ' An empty code just clears the name label. A known code shows its name. An unknown code
        ' opens the lookup, seeded with the typed text.
        If txtSifra.Text <> "" Then
            cArtikal = New classArtikal(txtSifra.Text)
            If cArtikal.Naziv <> "" Then
                lbnSifra.Text = cArtikal.Naziv
            Else
                'pozovi šifarnik artikala
                Dim ArtikliFm As New ArtikliForm

                ' A leading minus switches the lookup to searching by name instead of by code.
                If txtSifra.Text.StartsWith("-") = True Then
                    ArtikliFm.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If

                ' While the dialog is open, the callback fills the code box and name label with
                ' the chosen article.
                ArtikliFm.SetArtikalCallBack = AddressOf ArtikalCallBack
                ArtikliFm.PosiljalacVrijednost = txtSifra.Text

                If ArtikliFm.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then
                    txtSifra.Text = ""
                    lbnSifra.Text = ""
                    ' Cancelling validation keeps focus in the emptied code field until a valid
                    ' article is chosen.
                    e.Cancel = True
                End If
                ArtikliFm.Close()
                ArtikliFm.Dispose()

            End If
            ' The article object is disposed in both branches once its name has been read.
            cArtikal.Dispose()
        Else
            lbnSifra.Text = ""
        End If

    End Sub
    Private Sub ArtikalCallBack(ByVal Sifra As String, ByVal Naziv As String, ByVal Vrsta As String)
        txtSifra.Text = Sifra
        lbnSifra.Text = Naziv
    End Sub

    Private Sub btnOsvjezi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOsvjezi.Click

        If txtSifra.Text = "" Then

            Call WarningMessage(LR(488, -1))

        Else

            ' Blank dates are refilled with the same defaults used on load, so the service always
            ' gets both bounds.
            If deOdDat.Text = "" Then
                deOdDat.EditValue = FMDT(Year(Now).ToString & "-01-01", DateFormat.ShortDate)
            End If

            If deDoDat.Text = "" Then
                deDoDat.EditValue = FMDT(Now, DateFormat.ShortDate)
            End If

            ' A new client is created on each click, with credentials from globals and an endpoint
            ' address resolved at run time.
            Dim CloudRM5 As New CloudRM5.CloudRM5Client

            CloudRM5.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            CloudRM5.ClientCredentials.UserName.Password = gAutoLoginPassword

            CloudRM5.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM5"))


            Dim SQLError As String = ""

            Dim DS As New DataSet("DS")

            Try

                ' SQLError is filled by the call. A non-empty value means the query failed, so it
                ' is shown and the grid keeps its old rows.
                DS = CloudRM5.Utrosak_Materijala_Proizvoda(gFirmaGUID,
                                                           txtSifra.Text,
                                                           deOdDat.EditValue,
                                                           deDoDat.EditValue,
                                                           rgVrsta.EditValue,
                                                           SQLError)
                CloudRM5.Close()

                If SQLError <> "" Then
                    MsgBox(SQLError)
                    Exit Sub
                End If

            Catch ex As Exception
                ' Abort is used instead of Close, because Close on a faulted channel can throw
                ' again.
                CloudRM5.Abort()
                MsgBox(ex.ToString)
                Exit Sub
            End Try

            ' Clearing the source first forces a rebind. Binding a copy of the first table lets
            ' the dataset be disposed right after.
            GControl.DataSource = Nothing
            GControl.DataSource = DS.Tables(0).Copy

            DS.Dispose()

        End If

    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click

        Dim H1 As String = "lorneTra EDI - " & GetFirma().FirmaIme
        Dim H2 As String = Me.Text
        Dim H3 As String = txtSifra.Text & " " & lbnSifra.Text
        Dim F1 As String = My.Application.Info.Copyright
        Dim F2 As String = "[Page # of Pages #]"

        Dim F3 As String = ""

        ' The footer shows the user's first name and surname initial, plus the current time when
        ' the company setting asks for dates on documents.
        If GetFirma.DatumNaDokumentima = True Then
            F3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            F3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If


        Dim _pageHF As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        ' Header and footer are cleared before adding, so repeated prints don't stack entries.
        _pageHF.Header.Content.Clear()
        _pageHF.Footer.Content.Clear()
        _pageHF.Header.Content.AddRange(New String() {H1, H2, H3})
        _pageHF.Footer.Content.AddRange(New String() {F1, F2, F3})

        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)

    End Sub

End Class
