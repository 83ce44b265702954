''' <summary>
''' Builds a printable ledger report entirely in its constructor. It loads rows from
''' classGKServisi.KUFKIF_Standard for the given book, period and filters, then binds a copy of them
''' to RmIzvjestaji1 and fills the company header, period, column captions and a two-value recap.
''' Captions and the summed column depend on whether KUFKIF equals "KUF"; any other value takes the
''' second branch. A Croatian language setting replaces some captions after the defaults are set,
''' and BezRekap hides the recap at the end.
''' </summary>
Public Class GKKUFKIFReport

    Public Sub New(ByVal KUFKIF As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Knjiga As String, ByVal VN As String, ByVal KnjigaOpisno As String, Optional ByVal BezRekap As Boolean = False, Optional ByVal Samo As Short = 2)

        ' This call is required by the designer.
        InitializeComponent()

        ' Samo is passed through unchanged; its default of 2 applies when callers omit it.
        Dim dt As DataTable = classGKServisi.KUFKIF_Standard(KUFKIF, OdDat, DoDat, Knjiga, VN, Samo)
        ' Clearing first leaves only this query's table in the report, and adding a copy lets the
        ' local table be disposed at the end without touching the bound data.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(dt.Copy)

        txtFirma1.Text = GetFirma().FirmaIme
        txtFirma2.Text = GetFirma().Adresa & " " & GetFirma().GradIme
        txtFirma3.Text = GetFirma().JIB
        txtFirma4.Text = "(identifikacijski broj za indirektne poreze)"

        ' CType formats the dates with the current culture, so the period text follows regional
        ' settings.
        txtPeriod.Text = LR(608, -1) & ":" & CType(OdDat, String) & "  " & LR(609, -1) & ":" & CType(DoDat, String)
        txtValuta.Text = GetFirma().DomVal
        lblUkupno.Text = LR(557, -1)

        lblF01.Text = LR(481, -1)
        lblF02.Text = "Broj Fakture"
        lblF03.Text = LR(445, -1)
        ' The comparison is case-sensitive, so "kuf" takes the second branch.
        If KUFKIF = "KUF" Then
            txtTitle.Text = LR(1988, -1) & " - " & KnjigaOpisno
            lblF04.Text = "Naziv (ime i prezime) i sjedište (prebivalište) dobavljača (isporučioca) dobara ili usluga"
            lblF05.Text = "Identifik. broj za indir. poreze (ili JMBG ili drugi ID dobavljača)"
            lblF06.Text = "Iznos fakture bez PDV-a"
            lblF07.Text = "Ukupan iznos fakture sa PDV-om"
            lblF08.Text = "Iznos paušalne naknade poljoprivred."
            lblF09.Text = "Ukupan iznos ulaznog poreza sadržan u fakturama"
            lblF10.Text = "Ukupan ulazni porez koji se može odbiti"
            lblF11.Text = "Ulazni porez koji se ne može odbiti"
            lblUkupnoPDVKUFKIF.Text = "Ukupno PDV KUF:"
            lblUkupnoPDVGK.Text = "Ukupno PDV GK:"
            Dim xUkupnoIzlaz As Decimal = 0
            Dim xPDV27KUFKIF As Decimal = 0
            ' Sums F10 over every row, and an empty table leaves both totals at zero, shown as
            ' 0.00. F27 is assigned, not added, so the recap shows the last row's value: rows with
            ' F27 of 5 and 7 give 7.
            For i As Integer = 0 To dt.Rows.Count - 1
                xUkupnoIzlaz += dt.Rows(i).Item("F10")
                xPDV27KUFKIF = dt.Rows(i).Item("F27")
            Next
            txtPDV.Text = FormatNumber(xUkupnoIzlaz, 2)
            txtF27.Text = FormatNumber(xPDV27KUFKIF, 2)
            ' Runs after the defaults so these captions overwrite them, and ToLower makes the
            ' language check case-insensitive.
            If gLanguage.ToLower = "hrvatski" Then
                lblF04.Text = "Naziv (ime i prezime) i sjedište (prebivalište) dobavljača (isporučitelja) dobara ili usluga"
                lblF05.Text = "Identifikacijski broj za neizvavne poreze (ili JMBG ili drugi ID dobavljača)"
                lblF07.Text = "Ukupan iznos fakture s PDV-om"

            End If
        Else
            txtTitle.Text = LR(1989, -1) & " - " & KnjigaOpisno
            lblF04.Text = "Naziv kupca - PDV obveznika (ili naznaka o gotov.isplati)"
            lblF05.Text = "Identifik. broj kupca za indir. poreze (samo za kupce - PDV obveznike)"
            lblF06.Text = "Iznos fakture"
            lblF07.Text = "Iznos interne poreske fakture u vanposlovne svrhe"
            lblF08.Text = "Iznos fakture za izvozne isporuke"
            lblF09.Text = "Iznos fakture za ostale isporuke oslobođene PDV-a"
            lblF10.Text = "Osnovica za obračun PDV-a kupcima PDV obveznicima"
            lblF11.Text = "Obračunati PDV na sve isporuke"
            If gLanguage.ToLower = "hrvatski" Then
                lblF05.Text = "Identifik. broj kupca za neizravne poreze (samo za kupce - PDV obveznike)"
                lblF07.Text = "Iznos interne poreske fakture u izvanposlovne svrhe"
            End If

            lblUkupnoPDVKUFKIF.Text = "Ukupno PDV KIF:"
            lblUkupnoPDVGK.Text = "Ukupno PDV GK:"
            Dim xUkupnoIzlaz As Decimal = 0
            Dim xPDV27KUFKIF As Decimal = 0
            ' Follows the same pattern as the first branch but sums F11, and F27 again comes from
            ' the last row.
            For i As Integer = 0 To dt.Rows.Count - 1
                xUkupnoIzlaz += dt.Rows(i).Item("F11")
                xPDV27KUFKIF = dt.Rows(i).Item("F27")
            Next
            txtPDV.Text = FormatNumber(xUkupnoIzlaz, 2)
            txtF27.Text = FormatNumber(xPDV27KUFKIF, 2)
        End If
        ' Runs after both branches, so the recap is hidden whichever branch ran.
        If BezRekap = True Then
            lblUkupnoPDVKUFKIF.Visible = False
            lblUkupnoPDVGK.Visible = False
            txtPDV.Visible = False
            txtF27.Visible = False
        End If

        txtCopyRight.Text = My.Application.Info.Copyright

        ' Only the local table is released here; the report keeps the copy added above.
        dt.Dispose()

    End Sub

End Class
