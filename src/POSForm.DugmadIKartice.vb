' Routes ribbon button clicks to the POS procedures and handles coupon replies, consumer-card
' entry, card review dialogs, the line-edit panel and the parameters window. A successful coupon
' reply finds each listed item code in the focused receipt grid and rewrites that row's discount,
' tax, margin and amount cells from a classRMSta recalculation. It then reads the grid summary
' back into the receipt total. A swiped card code is looked up in the cached contacts and checked
' for being active, and its group is mapped to a points-or-discount type; review dialogs get the
' contact and receipt total and report back through callbacks. These paths share form fields such
' as myKontakt, lyonessCardIDpolje, myArtikalStruktura and zadnjaAkcijaPreracunPopusta, so a
' change to one path can affect the others.
#Region "Imports"
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

#End Region

Partial Public Class POSForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Controls"
#End Region

#Region "Events"
    ''' <summary>
    ''' The Handles clause binds this to btnTestPrintera, so the printer-test button runs the
    ''' non-fiscal text procedure.
    ''' </summary>
    Private Sub btnNefiskalniTekst_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTestPrintera.ItemClick
        NefiskalniTekstProc()
    End Sub

    Private Sub btnProvjeraArtikla_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProvjeraArtikla.ItemClick
        ArtikalInfoProc("")
    End Sub

    Private Sub btnPrintX_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintX.ItemClick
        PresjekStanjaProc()
    End Sub

    Private Sub btnPrintZ_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintZ.ItemClick
        DnevniIzvjestajProc()
    End Sub

    Private Sub btnNefiskalniRezim_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNefiskalniRezim.ItemClick
        NefiskalniRezimProc()
    End Sub

    Private Sub btnIzPredracuna_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnIzPredracuna.ItemClick
        RacunIzPredracunaProc()
    End Sub

    Private Sub btnSnimiIzgled_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiIzgled.ItemClick
        SaveUserSettings()
    End Sub

    Private Sub btnVratiIzgled_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVratiIzgled.ItemClick
        DeleteUserSettings()
    End Sub

    Private Sub btnUMemoriju_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUMemoriju.ItemClick
        RacunUMemorijuProc()
    End Sub

    Private Sub btnIzMemorije_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnIzMemorije.ItemClick
        RacunIzMemorijeProc()
    End Sub

    Private Sub btnIzlaz_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnIzlaz.ItemClick
        IzlazProc()
    End Sub

    Private Sub btnUplate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUplate.ItemClick
        UplateKredita()
    End Sub

#End Region

#Region "TabCO"
    ''' <summary>
    ''' Only confirms receipt of the points reply with a message box; the reply object is not read.
    ''' </summary>
    Public Sub SlusanjeTabCO_Odgovora(odgovor As RespDiscount_PurchaseTabCo)

        MsgBox("Bodovi potvrđeni")

    End Sub

    ''' <summary>
    ''' Does nothing unless odgovor.success is true. Every code in validArticles gets the same
    ''' announced percentage discount. A code updates a row only if the code is on the receipt and
    ''' the price list returns a non-blank label name for it.
    ''' </summary>
    Public Sub SlusanjeTabCo_KuponiOdgovori(odgovor As RespGetCouponTabCo)

        Dim NajavljeniPopust As Decimal
        Dim ArtikliZaSkenirani As List(Of String)

        If odgovor.success Then

            NajavljeniPopust = odgovor.payload.discount
            ArtikliZaSkenirani = odgovor.payload.validArticles

            Dim currentViewLocal As ColumnView
            currentViewLocal = GCC.FocusedView
            Dim handle As Integer
            Dim column As GridColumn
            Dim postojiArtiklNaRacunu As Boolean

            Dim vpcLokalno As Decimal
            Dim mpcLokalno As Decimal
            Dim kolicinaLokalno As Decimal
            Dim ModPackIznosLokalno As Decimal
            Dim NadjenArtiklNaRacunuZaPopust As Boolean
            Dim cijenaSaPopustom As Decimal
            Dim noviMpc As Decimal

            ' BeginUpdate here and EndUpdate after the loop batch all cell writes into one
            ' repaint.
            currentViewLocal.BeginUpdate()

            handle = -1
            column = currentViewLocal.Columns("RMS_SIFRA")
            postojiArtiklNaRacunu = False

            For Each sifraArtikla In ArtikliZaSkenirani

                ' Each search restarts from -1, so only the first row holding a given code is
                ' found and discounted.
                handle = -1

                Try
                    handle = currentViewLocal.LocateByValue(handle, column, sifraArtikla)
                    ' LocateByValue returns Integer.MinValue when nothing matches; this is turned
                    ' into -1 so one test covers both "not found" and a swallowed exception.
                    If handle = Integer.MinValue Then
                        handle = -1
                    End If
                Catch

                Finally

                End Try

                If handle <> -1 Then ' pronašao ga je u masteru

                    myArtikalStruktura = classCjenovnik.GetArtikalNameEx(sifraArtikla, GetKasa.Skladiste, True)

                    If Not String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then

                        postojiArtiklNaRacunu = True

                        ' vpcLokalno is filled from the MPC cell, and this same value goes back
                        ' unchanged as P12_RMS_MPC and into colRMS_MPC; only the discount changes
                        ' the amounts.
                        vpcLokalno = currentViewLocal.GetRowCellValue(handle, colRMS_MPC)
                        kolicinaLokalno = currentViewLocal.GetRowCellValue(handle, Me.colRMS_IZLAZ)


                        ' Discounted unit price is rounded to 2 places before multiplying by
                        ' quantity, then rounded again: MPC 10.00, discount 15, quantity 3 gives
                        ' 10.00 × 0.85 = 8.50, then 8.50 × 3 = 25.50.
                        ModPackIznosLokalno = (FMDec(FMDec((vpcLokalno * (1 - (NajavljeniPopust / 100))), 2) * kolicinaLokalno, 2))

                        Dim rms_staLocal As New classRMSta

                        rms_staLocal.P03_RMS_SIFRA = gView.GetRowCellValue(handle, colRMS_SIFRA)
                        rms_staLocal.P05_RMS_IZLAZ = kolicinaLokalno
                        rms_staLocal.P09_RMS_NC = gView.GetRowCellValue(handle, Me.colRMS_NC)
                        rms_staLocal.F10_RMS_MARZAPOS = 0
                        rms_staLocal.P10_RMS_MARZA = 0
                        rms_staLocal.P11_RMS_VPC = myArtikalStruktura.VPC
                        rms_staLocal.P12_RMS_MPC = vpcLokalno
                        rms_staLocal.P13_RMS_POPUSTPOS = NajavljeniPopust
                        rms_staLocal.P14_RMS_POPUSTV = 0
                        rms_staLocal.P18_RMS_POREZPOS = gView.GetRowCellValue(handle, colRMS_POREZPOS)

                        ' Margin, tax and the P25–P29 line values written below are whatever this
                        ' recalculation leaves in rms_staLocal, so its inputs must be set before
                        ' this call.
                        rms_staLocal.PreracunFaktSta("ceMPC", drSkladPOS("POS_VRSTA_SKLADISTA"), 0, 0)

                        ' Builds a four-part discount breakdown such as "15.00+0.00+0.00+0.00"
                        ' (separator per current culture), matched by the four parts of
                        ' PopustOpis.
                        myArtikalStruktura.PopustRacunica = String.Format("{0}+{1}+{1}+{1}", FormatNumber(NajavljeniPopust, 2), FormatNumber(0, 2))
                        myArtikalStruktura.PopustOpis = "Kupon+Ne+Ne+Ne"

                        currentViewLocal.SetRowCellValue(handle, colRMS_MARZA, FMDec(rms_staLocal.P10_RMS_MARZA, gZ))
                        currentViewLocal.SetRowCellValue(handle, colRMS_MPC, FMDec(vpcLokalno, 2))
                        currentViewLocal.SetRowCellValue(handle, colRMS_VPC, FMDec(rms_staLocal.P11_RMS_VPC, gZ))
                        currentViewLocal.SetRowCellValue(handle, colRMS_POREZ, FMDec(rms_staLocal.P19_RMS_POREZ, 10))
                        currentViewLocal.SetRowCellValue(handle, colRMS_POPUSTPOS, FMDec(NajavljeniPopust, 2))
                        currentViewLocal.SetRowCellValue(handle, colRMS_POPUSTV, FMDec(rms_staLocal.P14_RMS_POPUSTV, 2))
                        currentViewLocal.SetRowCellValue(handle, colRMS_POPUSTOPIS, NullToPrazno(myArtikalStruktura.PopustOpis))
                        currentViewLocal.SetRowCellValue(handle, colRMS_POPUSTRACUNICA, NullToPrazno(myArtikalStruktura.PopustRacunica))

                        currentViewLocal.SetRowCellValue(handle, colRMS_IZLAZNV, FMDec(rms_staLocal.P25_RMS_IZLAZNV, 2))
                        currentViewLocal.SetRowCellValue(handle, colRMS_IZLAZMARZAV, FMDec(rms_staLocal.P26_RMS_IZLAZMARZAV, 2))
                        currentViewLocal.SetRowCellValue(handle, colRMS_IZLAZVPV, FMDec(rms_staLocal.P27_RMS_IZLAZVPV, 2))
                        currentViewLocal.SetRowCellValue(handle, colRMS_IZLAZPOREZV, FMDec(rms_staLocal.P28_RMS_IZLAZPOREZV, 2))
                        currentViewLocal.SetRowCellValue(handle, colRMS_IZLAZMPV, FMDec(rms_staLocal.P29_RMS_IZLAZMPV, 2))

                        rms_staLocal.Dispose()

                        ' Accepts changes on the whole DataTable after each row, so the edited
                        ' rows end up with an unchanged RowState.
                        CType(GCC.DataSource, DataTable).AcceptChanges()

                        ' Cleared so the shared field holds no coupon item after this row is done.
                        myArtikalStruktura = Nothing

                    End If

                End If

            Next

            currentViewLocal.EndUpdate()

            GCC.RefreshDataSource()

            ' Resets to 0, the "nothing" state from the Fields notes, which also lifts the -10
            ' lock that IzmjeniProc checks.
            zadnjaAkcijaPreracunPopusta = 0

            ' The new receipt total is read from the colRMS_IZLAZMPV summary after
            ' RefreshDataSource, so it reflects the rewritten row amounts.
            ModPackIznosLokalno = CDec(colRMS_IZLAZMPV.SummaryItem.SummaryValue.ToString)
            Call PostaviIznos(FMDec(ModPackIznosLokalno, 2))

            ' The warning also shows when codes matched rows but none had a label name in the
            ' price list.
            If postojiArtiklNaRacunu = False Then
                WarningMessage("Na računu nema artikla za koji se veže skenirani kupon!")
            Else
                MsgBox("Primjenjen popust po kuponu!")
            End If


            ' Puts focus back in the item code box with its text selected, so the next scan
            ' replaces it.
            UnosDokPanel.Focus()
            txtSifra.Focus()
            txtSifra.Select()
            txtSifra.SelectAll()

        End If

    End Sub

    ''' <summary>
    ''' Joins the error and its explanation on two lines and shows them through MyNotePad.
    ''' </summary>
    Public Sub SlusanjeTabCO_ErroriRazni(greska As String, dodatnoObjasnjenje As String)
        Dim poruka As String

        poruka = greska & Environment.NewLine

        poruka = poruka & "Objašnjenje:" & dodatnoObjasnjenje

        MyNotePad(poruka)
    End Sub
#End Region

#Region "PotrosackeKartica - Lyoness i Evsaza"
    ''' <summary>
    ''' The dialog reports the entered driver name through the callback, which stores it in
    ''' imeVozacaZaPumpe; Using disposes the dialog after ShowDialog returns.
    ''' </summary>
    Private Sub UnosImenaVozaca_PumpeProc()
        Using frmUnosVozacaPumpe As New UnosVozacaPumpeFrm()

            frmUnosVozacaPumpe.VozaciCallback = New SetNapomeneDelegat(AddressOf UnosVozacaPumpeCallback)

            frmUnosVozacaPumpe.ShowDialog(Me)
        End Using
    End Sub

    Private Sub UnosVozacaPumpeCallback(ByVal imeVozaca As String)
        imeVozacaZaPumpe = imeVozaca
    End Sub

    Private Sub PotrosackeKarticeProc()
        Using frmPotrosackaKartica As New PotrosackaKarticaUnos()

            frmPotrosackaKartica.KarticaCallback = New SetNapomeneDelegat(AddressOf PotrosackaKarticaCallback)

            frmPotrosackaKartica.ShowDialog(Me)

        End Using

    End Sub

    Private Sub PotrosackaKarticaCallback(ByVal novaKartica As String)

        ' The "user" prefix is matched case-insensitively and marks a user code rather than a
        ' card. Substring(5) drops the prefix and one more character; input shorter than five
        ' characters gives an empty code. myKontakt is not touched on this path.
        If novaKartica.ToLower.StartsWith("user") Then
            '. . . sifra korisnika
            btnLyonessReminder.Text = "TabCO Korisnik"

            lyonessCardIDpolje = If(novaKartica.Length > 5, novaKartica.Substring(5), "")

            btnLyonessReminder.Appearance.BackColor = Color.Yellow

            Exit Sub
        End If

        ' Quotes are doubled so the code stays a valid DataTable.Select literal. If several
        ' contacts share the code, the last one wins; if none match, myKontakt keeps its earlier
        ' values.
        If classKontakti.cacheKontakti IsNot Nothing Then

            For Each data As DataRow In classKontakti.cacheKontakti.Select($"KodKartice='{novaKartica.Replace("'", "''")}'")

                myKontakt.brojKartice = data("BrojKartice")
                myKontakt.grupaKartice = data("GrupaKartice")
                myKontakt.ime = data("Ime")
                myKontakt.prezime = data("Prezime")
                myKontakt.kontaktID = data("KontaktID")
                myKontakt.kodKartice = novaKartica
                ' Starting value of 1; it is replaced below when the card group has an entry for
                ' this warehouse.
                myKontakt.vrstaBodoviPopust = 1 ' NAPOMENA ovo vrijedi za Lyoness potrošačke kartice
                myKontakt.aktivnaKartica = BitUBoolean(data("Aktivna"))

            Next

        End If


        If Not String.IsNullOrWhiteSpace(myKontakt.brojKartice) Then

            ' An inactive card clears the contact and returns before the button text and
            ' lyonessCardIDpolje are updated.
            If Not myKontakt.aktivnaKartica Then

                WarningMessage("Kartica je deaktivirana. Ne može se koristiti!")

                myKontakt = New KontaktStruktura

                Return

            End If

            If classEvsazaCard.cacheVrste IsNot Nothing Then
                Dim keys(1) As Object
                Dim row As DataRow

                keys(0) = GetKasa.Skladiste
                keys(1) = myKontakt.grupaKartice

                ' Rows.Find with two key values needs cacheVrste to have a two-column primary key
                ' of warehouse and card group; with no match the type stays 1.
                row = classEvsazaCard.cacheVrste.Rows.Find(keys)

                If row IsNot Nothing Then
                    myKontakt.vrstaBodoviPopust = row("MKV_VRSTA")
                End If
            End If
            lyonessCardIDpolje = myKontakt.brojKartice

            ' Type 1 only marks the button yellow. Any other type marks it turquoise and
            ' recalculates discounts on the receipt at once.
            If myKontakt.vrstaBodoviPopust = 1 Then
                'Lyoness

                btnLyonessReminder.Appearance.BackColor = Color.Yellow
            Else

                btnLyonessReminder.Appearance.BackColor = Color.Turquoise

                PreracunPopustaNakonUnosaPotrosackeKartice()

            End If

            ' Shows card number and group, e.g. "12345 3".
            btnLyonessReminder.Text = myKontakt.brojKartice & " " & CStr(myKontakt.grupaKartice)

        Else

            WarningMessage("Provukli ste nepostojeću karticu ili karticu koja još nije aktivna!")

        End If


    End Sub

    ''' <summary>
    ''' Opens the card review with card type fixed at 1, in TabCO mode, and passes
    ''' lyonessCardIDpolje as the TabCO card.
    ''' </summary>
    Private Sub PotrosackeKarticeTabCOPregledProc()

        Using frmPotrosackaKartica As New PotrosackaKarticaPregled

            frmPotrosackaKartica.vrstaKartice = 1

            frmPotrosackaKartica.DummyCallback = New SetNapomeneDelegat(AddressOf PotrosackeKarticePonistiCallback)

            'Tab CO
            frmPotrosackaKartica.isTabCOPoziv = True
            frmPotrosackaKartica.tabCOKartica = lyonessCardIDpolje

            ' Only in print mode does the dialog get the points-payment callback and a receipt
            ' total; a zero or negative total is sent as 0.
            If bPrintMod Then

                frmPotrosackaKartica.KoristenjeBodovaCallback = New SetDecimalDelegat(AddressOf KoristenjeBodovaCallback)

                Dim totaliRacuna As Decimal = CDec(colRMS_IZLAZMPV.SummaryItem.SummaryValue.ToString)

                If totaliRacuna > 0 Then
                    frmPotrosackaKartica.totalRacuna = FMDec(totaliRacuna, 2)
                Else
                    frmPotrosackaKartica.totalRacuna = 0
                End If

            End If

            frmPotrosackaKartica.myKont = myKontakt

            frmPotrosackaKartica.ShowDialog(Me)

        End Using

    End Sub

    ''' <summary>
    ''' Same as the TabCO review, but the card type comes from myKontakt and no TabCO card is
    ''' passed.
    ''' </summary>
    Private Sub PotrosackeKarticePregledProc()

        Using frmPotrosackaKartica As New PotrosackaKarticaPregled


            frmPotrosackaKartica.vrstaKartice = myKontakt.vrstaBodoviPopust

            'Tab CO,
            frmPotrosackaKartica.isTabCOPoziv = False
            frmPotrosackaKartica.tabCOKartica = ""

            frmPotrosackaKartica.DummyCallback = New SetNapomeneDelegat(AddressOf PotrosackeKarticePonistiCallback)

            If bPrintMod Then

                frmPotrosackaKartica.KoristenjeBodovaCallback = New SetDecimalDelegat(AddressOf KoristenjeBodovaCallback)

                Dim totaliRacuna As Decimal = CDec(colRMS_IZLAZMPV.SummaryItem.SummaryValue.ToString)

                If totaliRacuna > 0 Then
                    frmPotrosackaKartica.totalRacuna = FMDec(totaliRacuna, 2)
                Else
                    frmPotrosackaKartica.totalRacuna = 0
                End If

            End If


            frmPotrosackaKartica.myKont = myKontakt

            frmPotrosackaKartica.ShowDialog(Me)

        End Using

    End Sub

    ''' <summary>
    ''' Cancelling the card ignores the argument. It clears the discount-action state, the contact
    ''' and the card ID, and puts the button back to its default look.
    ''' </summary>
    Private Sub PotrosackeKarticePonistiCallback(ByVal dummyPolje As String)
        zadnjaAkcijaPreracunPopusta = 0

        myKontakt = New KontaktStruktura

        lyonessCardIDpolje = ""

        btnLyonessReminder.Appearance.BackColor = Color.RosyBrown
        btnLyonessReminder.Text = "Klub Potrošača"
    End Sub

    ''' <summary>
    ''' Setting EditValue from code does not raise Validated, so the handler is called directly to
    ''' apply the points payment. Nothing happens while no points payment control exists.
    ''' </summary>
    Private Sub KoristenjeBodovaCallback(ByVal brojBodova As Decimal)
        If ctlKontrolaPlacanjaBodovima IsNot Nothing Then
            ctlKontrolaPlacanjaBodovima.EditValue = FMDec(brojBodova, 2)
            Uplate_Validated(ctlKontrolaPlacanjaBodovima, New EventArgs())
        End If
    End Sub


    Private Sub LyonessKarticaProc()
        Using frmLyonessKartica As New LyonessKarticaUnos()

            frmLyonessKartica.LyonessCallback = New SetNapomeneDelegat(AddressOf LyonessKarticaCallback)

            frmLyonessKartica.ShowDialog(Me)

        End Using
    End Sub

    ''' <summary>
    ''' Stores the entered code as is, without any contact lookup or active check.
    ''' </summary>
    Private Sub LyonessKarticaCallback(ByVal novaKartica As String)
        lyonessCardIDpolje = novaKartica

        btnLyonessReminder.Appearance.BackColor = Color.Yellow
        btnLyonessReminder.Text = novaKartica
    End Sub

#End Region

#Region "Izmijeni"
    ''' <summary>
    ''' Checks run in order and stop at the first failure: menu item enabled, a data row focused
    ''' (negative handles are not data rows), payment panel closed, user right 3 or 5, no
    ''' payment-method discount (-10), and on pump licences no row with print order 10.
    ''' </summary>
    Private Sub IzmjeniProc()

        If NavBarIzmjeni.Enabled = False Then Return
        If gView.FocusedRowHandle < 0 Then Exit Sub
        If PlacanjePanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible Then Exit Sub

        If Not trenutnoPravo = 3 And Not trenutnoPravo = 5 Then

            WarningMessage(LR(2180, -1))

            Exit Sub
        End If

        If zadnjaAkcijaPreracunPopusta = -10 Then

            WarningMessage("Obračunali ste popuste po načinu plaćanja. Ne možete više mijenjati stavke!")

            Exit Sub
        End If

        'RMS_POS_PRINTORDER = 10
        If POSKasaVrsta = POSKasaLicenca.PUMPE Then
            If CType(gView.GetFocusedRowCellValue(colRMS_POS_PRINTORDER), Integer) = 10 Then

                WarningMessage(LR(3002, -1))

                Exit Sub

            End If
        End If

        ' With Rabat_Kolicina 0, price and amount are locked. With the JaldaVan licence, the
        ' discount stays editable.
        If GetUser.UserRights(gFirmaGUID).Rabat_Kolicina = 0 Then
            'korisnik ne smije mijenjati cijenu i popust

            If ImaLicencuJaldaVan() Then
                ceCijena2.Enabled = False
                ceIznos2.Properties.ReadOnly = True
                ceCijena2.TabStop = False
            Else
                ceCijena2.Enabled = False
                cePopust2.Enabled = False
                ceIznos2.Properties.ReadOnly = True
                ceCijena2.TabStop = False
                cePopust2.TabStop = False
            End If

        End If

        ' Loads the focused row's item into the shared myArtikalStruktura for use while the edit
        ' panel is open.
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(gView.GetFocusedRowCellValue(colRMS_SIFRA), GetKasa.Skladiste, True)


        ceKolicina2.EditValue = gView.GetFocusedRowCellValue(colRMS_IZLAZ)
        ceCijena2.EditValue = gView.GetFocusedRowCellValue(colRMS_MPC)
        cePopust2.EditValue = gView.GetFocusedRowCellValue(colRMS_POPUSTPOS)
        ' Keeps the discount the row had when editing started.
        inicijalnoKolikiJePopust = cePopust2.EditValue

        ceIznos2.EditValue = gView.GetFocusedRowCellValue(colRMS_IZLAZMPV)

        ' The grid is disabled so the focused row cannot change while the edit panel is open.
        GCC.Enabled = False

        IzmjenaDokPanel.ShowSliding()

        IzmjenaDokPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible

        IzmjenaDokPanel.Focus()
        ceKolicina2.Focus()
        ceKolicina2.Select()
        ceKolicina2.SelectAll()

    End Sub
#End Region

#Region "Parametri"
    Private Sub ParametriProc()

        ' Access needs either the system right or the receipts right to be non-zero.
        If GetUser.UserRights(gFirmaGUID).Sistemski = 0 AndAlso GetUser.UserRights(gFirmaGUID).Racuni = 0 Then
            WarningMessage("Nemate dovoljna prava da otvorite parametre rada!")
            Exit Sub
        End If

        ' Opened modeless, so this method returns at once and the work continues in
        ' ParametriProcCallBack. The window becomes an MDI child when this form is one.
        Dim frmPOSForm As New POSFormUpitna(POSFormUpitna.Pozivalac.POSForma, trenutnoSistemskoPravoUPScale) With {.SetCallBack = New SetNapomeneDelegat(AddressOf ParametriProcCallBack)}

        If Me.MdiParent Is Nothing Then
            frmPOSForm.Show(Me)
        Else
            frmPOSForm.MdiParent = Me.MdiParent
            frmPOSForm.Show()
        End If

    End Sub

    Private Sub ParametriProcCallBack(ByVal povratniTekst As String)
        PostaviPanelUnosa()

        ClearSta(True)

        PostaviPanelUnosa()

        ' Reloads the POS warehouse row, because the parameters may have changed; without it, work
        ' in the register is blocked.
        drSkladPOS = classSklad.cacheSkladPOS.Rows.Find(GetKasa.Skladiste)

        If drSkladPOS Is Nothing Then
            WarningMessage("Ne postoji definicija skladišta na kojem će raditi ova POS kasa." & vbNewLine & "Dalji rad u kasi nije moguć")

            OnemoguciRad()
        End If

        ' "PromjenaSQL" means the database connection changed, and this form closes.
        If povratniTekst = "PromjenaSQL" Then
            'opet smo zatvorili tablice, pa moramo sve na startu da zatvorimo
            Me.Close()
        End If

    End Sub
#End Region

#Region "Fields"

    '-1 manjak, 0 nista, 1 vise 2 presnimaj
    'če rezultat biti -10 to znači da je nakon plaćanja bilo nekog broja negativnog, odnosno da je
    'obračunato kako je saldo manji od ukupnog iznosa i to se pamti da više ne smije ulaziti u one zaštite od manjka


#End Region


End Class
