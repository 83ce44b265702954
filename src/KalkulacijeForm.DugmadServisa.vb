' Wires the form's toolbar and button events to routines kept elsewhere in the class, and drives
' header and item editing. LockBasicWindow switches between three modes: 0 shows the grid, 1 shows
' the header panel and 2 shows the item panel. NovoZaglavlje and IzmjeniZaglavlje open mode 1, and
' NovaStavka and IzmjeniStavku open mode 2. Saving or cancelling a header returns to mode 0. These
' routines share form state such as isNew, isLoading, zagid, staid, clZag, clSta, myFazRowIndex
' and myFasRowIndex. Item work reads its ID, currency and date from the header row focused in
' GVZag, so a real header row must be focused first.
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.Drawing
Imports DevExpress.XtraGrid.Columns
Imports System.Linq
Imports System.Math
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports Microsoft.VisualBasic.Strings
Imports System.Threading
Imports DevExpress.XtraBars


Partial Public Class KalkulacijeForm
    Inherits XtraForm

#Region "ImportTekDok"


    ''' <summary>
    ''' Runs only online and only when a real header row is focused, not the Integer.MinValue handle
    ''' or the auto-filter row. The import form opens with Show, which does not block, so this
    ''' handler returns at once and TekDokCallBack reloads the items later.
    ''' </summary>
    Private Sub btnImportTekDok_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImportTekDok.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then Return
            Dim FormImportTekDok = New KalkImportTekDok()
            FormImportTekDok.Owner = Me
            FormImportTekDok.myPosiljalac = "TEKDOK"
            FormImportTekDok.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
            FormImportTekDok.myDatum = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
            FormImportTekDok.mySkladiste = _Konto
            FormImportTekDok.myVS = VrstaSkladista
            FormImportTekDok.myValuta = GVZag.GetFocusedRowCellValue(colRMZ_VALUTA)
            ' The callback reads the focused header ID when it runs, not when the import opens, so
            ' it refreshes whichever header is focused at that moment.
            FormImportTekDok.myCallBack = AddressOf TekDokCallBack
            FormImportTekDok.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub
    Private Sub TekDokCallBack()
        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
    End Sub
#End Region

#Region "KontrolaCijena"
    Private Sub btnKontrolaCijena_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnKontrolaCijena.ItemClick
        KontrolaCijenaIzvjestaj()
    End Sub
#End Region

#Region "Servisi"
    ''' <summary>
    ''' Three of the service buttons go through the single Servisi routine with a
    ''' modConstants.Servisi value, while merging two documents has its own routine.
    ''' </summary>
    Private Sub btnSpajanjeKalkulacija_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSpajanjeKalkulacija.ItemClick
        Servisi(modConstants.Servisi.SpajanjeKalkulacija)
    End Sub

    Private Sub btnSpojiDvijeKalkulacije_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSpojiDvijeKalkulacije.ItemClick
        SpojiDvijeKalkulacije()
    End Sub
    ''' <summary>
    ''' GenerisanjeNazvanja
    ''' </summary>
    Private Sub btnGenerisanjeNaimenovanja_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGenerisanjeNaimenovanja.ItemClick
        Servisi(modConstants.Servisi.GenerisanjeNaimenovanja)
    End Sub

    Private Sub btnGenerisanjeSkarta_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnGenerisanjeSkarta.ItemClick
        Servisi(modConstants.Servisi.GenerisanjeSkarta)
    End Sub
#End Region

#Region "Ucitavanje Narudzbenice"
    Private Sub btnKreiranjeKalkIzNarudzbi_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnKreiranjeKalkIzNarudzbi.ItemClick
        KreiranjeKalkulacijeIzNarudzbi()
    End Sub
#End Region

#Region "Pravljenje Veze Sa Narudzbom"
    Private Sub btnVezaSaNarudzbama_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVezaSaNarudzbama.ItemClick
        PravljenjeVezeSaNarudzbom()
    End Sub
#End Region

#Region "KreiranjeKalkIzPomocnih"
    Private Sub btnKreiranjeKalkIzPomocnih_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnKreiranjeKalkIzPomocnih.ItemClick
        KreiranjeKalkulacijeIzPomocnih()
    End Sub
#End Region

#Region "RasporedZavisnihTroskova"
    Private Sub btnServisRasporedZavTroskova_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnServisRasporedZavTroskova.ItemClick
        RasporedZavisnihTroskovaF()
    End Sub
#End Region

#Region "RasporedNarucenihKolicina"
    Private Sub btnRasporedNarucenihKolicina_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRasporedNarucenihKolicina.ItemClick
        RasporedNarucenihKolicinaPrijenosnice()

    End Sub
    Private Sub btnRasporedSlobodniKolicina_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnRasporedSlobodniKolicina.ItemClick
        RasporedNenarucenihKolicinaPrijenosnice()
    End Sub
#End Region

#Region "Zaglavlje"
    Private Sub btnKnjizi_Click(sender As Object, e As EventArgs) Handles btnKnjizi.Click
        Knjizi()
    End Sub

    ''' <summary>
    ''' Nothing happens unless SnimiZaglavlje returns True. For a new header, OsvjeziToDo starts
    ''' through BeginInvoke on a pool thread and is not waited on, so the save does not block. dtSta
    ''' is then emptied so items from a previously shown header do not stay visible.
    ''' </summary>
    Private Sub btnSnimiZag_Click(sender As Object, e As EventArgs) Handles btnSnimiZag.Click
        If SnimiZaglavlje() Then
            Sviraj("STAVKA")
            If isNew Then
                Dim myNewTODODelegat As New ToDoDelegat(AddressOf OsvjeziToDo)
                Dim IAsyncResult As IAsyncResult
                IAsyncResult = myNewTODODelegat.BeginInvoke(Nothing, Nothing)

                ButtonsEnabled("btnSnimiZag")
                If dtSta IsNot Nothing Then dtSta.Rows.Clear()
            End If
            ' Returns to the grid. For a new header, focus then moves down the container chain to
            ' btnNovaStavka so the user can start entering items straight away.
            LockBasicWindow(0)
            If isNew Then
                SCC.Focus()
                pnlDole.Focus()
                btnNovaStavka.Focus()
                btnNovaStavka.Select()
            End If
        End If
    End Sub

#End Region

#Region "OtkaziZaglavlje"
    Private Sub btnOtkaziZag_Click(sender As Object, e As EventArgs) Handles btnOtkaziZag.Click
        ' Cancelling disposes the header object without saving and leaves the fields filled. They
        ' are reset by ClearZaglavlje the next time a header is opened.
        clZag.Dispose()
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub

#End Region

#Region "ClearZaglavlje"
    ''' <summary>
    ''' Resets the header editor. The currency defaults to GetFirma.DomVal instead of empty, and
    ''' zeros go through FMDec, with 5 decimals for mass and 2 for volume. The routine also restores
    ''' ceKolicinaA's back colour and unbinds the dependent-cost and tender sources.
    ''' </summary>
    Private Sub ClearZaglavlje()
        chkNefakturisanaRoba.Checked = False
        txtBroj.Text = ""

        deDatum.EditValue = Nothing
        txtDobavljac.Text = String.Empty
        lbnDobavljac.Text = String.Empty
        lbnKUF.Text = String.Empty
        txtKontoPar.Text = String.Empty
        lbnKontoPar.Text = String.Empty
        txtObrJed.Text = String.Empty
        lbnObrJed.Text = String.Empty
        txtDpoDani.Text = String.Empty
        deDPO.EditValue = Nothing
        LookUpValuta.EditValue = GetFirma.DomVal
        ceStatVrijednostIzvoza.EditValue = FMDec(decimal.Zero)
        txtFakturaDobav.Text = String.Empty
        deDatumFaktura.EditValue = Nothing
        txtNapomena.Text = String.Empty
        lblUpozorenje.Text = String.Empty
        GCZavTroskovi.DataSource = Nothing
        txtKontoUlazniPDV.Text = String.Empty
        lbnKontoUlazniPDV.Text = String.Empty
        cePDVDA.EditValue = FMDec(decimal.Zero)
        cePDVNE.EditValue = FMDec(decimal.Zero)
        txtTKM.Text = String.Empty
        ceNetoFaktVrijednost.EditValue = FMDec(decimal.Zero)
        ceNetoFaktVrijednostEUR.EditValue = FMDec(decimal.Zero)
        ceMasaUkupno.EditValue = FMDec(decimal.Zero, 5)
        ceZapreminaUkupno.EditValue = FMDec(decimal.Zero, 2)
        ceKolicinaA.Properties.Appearance.BackColor = originalBackColor

        GLETenderi.Properties.DataSource = Nothing
    End Sub

#End Region
#Region "ClearStavke"
    ''' <summary>
    ''' isLoading is True for the whole reset, so handlers that check it can skip recalculation
    ''' while the fields change. It is set back to False at the end.
    ''' </summary>
    Private Sub ClearStavke()

        isLoading = True
        txtSifraA.Text = String.Empty
        lbnNaziv.Text = String.Empty
        lbnKataloski.Text = String.Empty
        lbnPakovanje.Text = String.Empty
        lbnGrupa.Text = String.Empty
        lbnLokacija.Text = String.Empty
        lblUneseniBarkod.Text = String.Empty
        ' Decimal counts come from the global settings: gK for quantity, gNC for prices and gZ for
        ' amounts. The margin percentage gets one extra place (gZ + 1).
        ceKolicinaA.EditValue = FMDec(decimal.Zero, gK)
        ceKoeficijentKolicineA.EditValue = FMDec(decimal.One, 3)
        txtCarinskaTarifaA.Text = String.Empty
        lbnCarinskaTarifaA.Text = String.Empty
        layCarinskaTarifaLbn.Text = String.Empty

        txtNaimenovanjeA.Text = String.Empty
        ' The caption joins LR(1066) with the focused header's RMZ_PRIMALAC in parentheses, so it
        ' needs a focused header row.
        layNaimenovanje.Text = LR(1066) & " (" & GVZag.GetFocusedRowCellValue(colRMZ_PRIMALAC) & ")"
        deRokTrajanjaA.EditValue = Nothing
        ' Both EditValue and Text are cleared so the date editor shows no leftover text.
        deRokTrajanjaA.Text = ""
        ceFCA.EditValue = FMDec(decimal.Zero, gNC)
        cePopustPosA.EditValue = FMDec(decimal.Zero)
        txtPopustRacunicaA.Text = String.Empty
        txtPopustRacunicaA.Tag = String.Empty
        txtPopustRacunicaA.Properties.AccessibleDescription = String.Empty
        cePopustA.EditValue = FMDec(decimal.Zero, gZ)
        ceNetoFCA.EditValue = FMDec(decimal.Zero, gNC)
        ceNetoFCKMA.EditValue = FMDec(decimal.Zero, gNC)
        ceNCA.EditValue = FMDec(decimal.Zero, gNC)
        ceZavisniA.EditValue = FMDec(decimal.Zero)
        ceZavisniPosA.EditValue = FMDec(decimal.Zero)
        ceMarzaPosA.EditValue = FMDec(decimal.Zero, gZ + 1)
        ceMarzaA.EditValue = FMDec(decimal.Zero, gZ)
        ceVPCA.EditValue = FMDec(decimal.Zero, gZ)
        ' The default tariff is "E" when the firm is in the VAT system and "A" otherwise. The tax
        ' percentage is then looked up for that same code, so the two fields stay consistent.
        If GetFirma.USistemuPDV Then
            txtTarifaA.Text = "E"
        Else
            txtTarifaA.Text = "A"
        End If
        txtPorezPosA.EditValue = classTarife.GetTarifaPosto(txtTarifaA.Text)
        txtPorezA.EditValue = FMDec(decimal.Zero)

        ceMPCA.EditValue = FMDec(decimal.Zero)
        txtDodatniTekstA.Text = String.Empty

        ' Zeroes the per-item (Stavka) and whole-document (Kalk) summary fields shown beside the
        ' item editor.
        FCStavka.EditValue = FMDec(decimal.Zero)
        PopustStavka.EditValue = FMDec(decimal.Zero)
        NetoFCKMStavka.EditValue = FMDec(decimal.Zero)
        NetoFCStavka.EditValue = FMDec(decimal.Zero)
        ZavisniStavka.EditValue = FMDec(decimal.Zero)
        VPCStavka.EditValue = FMDec(decimal.Zero)
        MarzaStavka.EditValue = FMDec(decimal.Zero)
        PorezStavka.EditValue = FMDec(decimal.Zero)
        MPCStavka.EditValue = FMDec(decimal.Zero)
        FCKalk.EditValue = FMDec(decimal.Zero)
        PopustKalk.EditValue = FMDec(decimal.Zero)
        NetoFCKalk.EditValue = FMDec(decimal.Zero)
        NetoFCKMKalk.EditValue = FMDec(decimal.Zero)
        ZavisniKalk.EditValue = FMDec(decimal.Zero)
        NCKalk.EditValue = FMDec(decimal.Zero)
        MarzaKalk.EditValue = FMDec(decimal.Zero)
        VPCKalk.EditValue = FMDec(decimal.Zero)
        PorezKalk.EditValue = FMDec(decimal.Zero)
        MPCKalk.EditValue = FMDec(decimal.Zero)
        memoInfoArtikla.Text = String.Empty
        isLoading = False

    End Sub
#End Region

#Region "Lock Window"
    ''' <summary>
    ''' In mode 0 the grid layout fills the form, both panels are hidden, Escape maps to btnIzlaz
    ''' and the title goes back to NaslovForme. In modes 1 and 2 the chosen panel is placed at 0,0
    ''' and brought to the front. The grid layout is undocked and disabled so it cannot be used
    ''' while editing, and Escape maps to that panel's cancel button. Any other value changes
    ''' nothing.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal iNacin As Short)
        Select Case iNacin 'Zatvorena
            Case 0

                TableLayout.Dock = DockStyle.Fill
                pnlZag.Visible = False
                pnlSta.Visible = False
                TableLayout.Enabled = True
                CancelButton = btnIzlaz
                Me.Text = NaslovForme
            Case 1
                'Zaglavlje
                pnlZag.Location = New Point(0, 0)
                pnlZag.Visible = True
                TableLayout.Dock = DockStyle.None
                TableLayout.Enabled = False
                pnlZag.BringToFront()
                CancelButton = btnOtkaziZag
            Case 2 'Stavka
                ' Field setup depends on the focused header's RMZ_PodVD and runs before the item
                ' panel becomes visible.
                PostavljanjePoljaNaStavci(GVZag.GetFocusedRowCellValue(colRMZ_PodVD))
                pnlSta.Location = New Point(0, 0)
                pnlSta.Visible = True
                TableLayout.Dock = DockStyle.None
                TableLayout.Enabled = False
                pnlSta.BringToFront()
                CancelButton = btnOtkaziSta


        End Select
    End Sub
#End Region

#Region "Dodavanje novog,izmjena starog zaglavlja"
    ''' <summary>
    ''' Stops if the button is disabled, if the right is below Dodavanje, or if _Konto is 0. A new
    ''' classRMZag and a new zagid are created. The proposed number comes from
    ''' DajMiNoviBrojDokumenta for _Konto, gUserGodina and vrstaDokumenta, and the date is set to
    ''' today.
    ''' </summary>
    Private Sub NovoZaglavlje()
        If Not btnNovoZaglavlje.Enabled Then Exit Sub
        If trenutnoPravo < PravaKorisnika.Dodavanje Then
            WarningMessage(LR(2179)) 'Nemate pravo dodavanja ovog dokumenta
            Exit Sub
        End If
        If _Konto = 0 Then Exit Sub

        ClearZaglavlje()
        rgVrstaUnosa.SelectedIndex = 0
        isNew = True
        clZag = New classRMZag
        zagid = NewInt()
        txtBroj.Text = clZag.DajMiNoviBrojDokumenta(_Konto, gUserGodina, vrstaDokumenta)
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)

        myFazRowIndex = 0
        ' Header grid filters are cleared and myFazRowIndex is reset to 0 for the new header.
        GVZag.ClearColumnsFilter()
        LockBasicWindow(1)
        txtBroj.Focus()
        txtBroj.Select()
        isLoading = False
    End Sub

    Private Sub IzmjeniZaglavlje()
        If Not btnIzmjeniZaglavlje.Enabled Then Exit Sub
        ' Editing is allowed only when trenutnoPravo is exactly Brisanje or PristupSvimBazama. Any
        ' other level, including Dodavanje, is refused here.
        If trenutnoPravo <> PravaKorisnika.Brisanje And trenutnoPravo <> PravaKorisnika.PristupSvimBazama Then
            WarningMessage(LR(2169)) 'Nemate pravo izmjene ovog dokumenta
            Exit Sub

        End If

        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub

        ' Keeps the handle of the header being edited in myFazRowIndex.
        myFazRowIndex = GVZag.FocusedRowHandle

        ' The hourglass covers the load. ClearZaglavlje runs before LoadZaglavlje so fields that
        ' LoadZaglavlje does not fill keep no values from the previous header.
        SetHourGlass(True)
        ClearZaglavlje()
        LoadZaglavlje()

        LockBasicWindow(1)

        isNew = False
        txtBroj.Focus()
        txtBroj.Select()
        SetHourGlass(False)

        isLoading = False

    End Sub
#End Region

#Region "DodavanjeNoveStavke"
    ''' <summary>
    ''' pritisnutoJeDugme marks a call from the button. Only then is the Enabled state checked and
    ''' the item panel opened with its currency labels, title and myFasRowIndex = 0. When False, the
    ''' panel is left as it is and only the fields are reset for the next item.
    ''' </summary>
    Private Sub NovaStavka(pritisnutoJeDugme As Boolean)

        MyDTMP = Nothing
        If pritisnutoJeDugme AndAlso Not btnNovaStavka.Enabled Then Exit Sub
        If trenutnoPravo < PravaKorisnika.Dodavanje Then
            WarningMessage(LR(2180)) 'Nemate pravo dodavanja ovog dokumenta
            Exit Sub
        End If
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub
        ' zagid is taken again from the focused header so the new item belongs to the header that
        ' is currently selected.
        zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)

        ClearStavke()


        ' The rate is looked up for the header currency on RMZ_DATDOKPRATECI. A result of 0, for
        ' example when no rate is found, is replaced with 1 and shown as 1.000000, so conversions
        ' that use this rate do not come out as zero.
        Dim iKurs As Decimal = decimal.One
        Dim sValuta As String = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_VALUTA)
        Dim dtValuta As Date = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DATDOKPRATECI)
        Dim iDatumVazenjaKursa As Date = Date.MinValue

        iKurs = classKursnaLista.GetKursNaDatumLINQ(sValuta, dtValuta, iDatumVazenjaKursa)

        If iKurs = 0 Then
            iKurs = 1
        End If

        txtKursValutaA.Text = FormatNumber(iKurs, 6)
        If pritisnutoJeDugme Then
            GVSta.ClearColumnsFilter()
            PostaviGVSta2PremaGVSta()

            ' The header's currency code becomes the caption of the foreign-currency fields.
            layFCStavka.Text = GVZag.GetFocusedRowCellValue(colRMZ_VALUTA)
            layPopustStavka.Text = GVZag.GetFocusedRowCellValue(colRMZ_VALUTA)
            layNetoFCStavka.Text = GVZag.GetFocusedRowCellValue(colRMZ_VALUTA)
            lbnKursValutaA.Text = GVZag.GetFocusedRowCellValue(colRMZ_VALUTA)
            LockBasicWindow(2)
            Me.Text = NaslovForme & " " _
                                & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_PARTNER) & " (" _
                                & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DOK) & ")"
            myFasRowIndex = 0
        End If

        isNew = True
        ' A new item gets a fresh classRMSta and a new staid before PrikazKalkulacijeUStavci(True)
        ' fills the calculation display.
        clSta = New classRMSta
        staid = NewInt()

        PrikazKalkulacijeUStavci(isNew)

        txtSifraA.Focus()
        txtSifraA.Select()


    End Sub
#End Region

#Region "IzmjeniStavku"
    ''' <summary>
    ''' Uses the same rights rule as IzmjeniZaglavlje. It also needs a focused item row with a
    ''' handle of 0 or more, so group and filter rows are rejected.
    ''' </summary>
    Private Sub IzmjeniStavku(pritisnutoJeDugme As Boolean)

        MyDTMP = Nothing
        If pritisnutoJeDugme AndAlso Not btnIzmjeniStavku.Enabled Then Exit Sub
        If trenutnoPravo <> PravaKorisnika.Brisanje And trenutnoPravo <> PravaKorisnika.PristupSvimBazama Then
            WarningMessage(LR(2180)) 'Nemate pravo dodavanja ovog dokumenta
            Exit Sub
        End If
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub
        zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)

        If GVSta.FocusedRowHandle < 0 Then Exit Sub

        ClearStavke()

        Dim iKurs As Decimal = decimal.One
        Dim sValuta As String = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_VALUTA)
        Dim dtValuta As Date = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DATDOKPRATECI)
        Dim iDatumVazenjaKursa As Date = Date.MinValue

        iKurs = classKursnaLista.GetKursNaDatumLINQ(sValuta, dtValuta, iDatumVazenjaKursa)

        If iKurs = 0 Then
            iKurs = 1
        End If

        ' The rate is written to txtKursValutaA before LoadStavku runs, so the field already holds
        ' it while the item loads.
        txtKursValutaA.Text = FormatNumber(iKurs, 6)
        LoadStavku()

        If pritisnutoJeDugme Then
            GVSta.ClearColumnsFilter()
            PostaviGVSta2PremaGVSta()
            ' Both branches call PostaviStvariZaArtikal and PopulateSerijskeBrojeveNaStavci with
            ' txtSifraA.EditValue, which relies on LoadStavku having filled that field first.
            PostaviStvariZaArtikal(txtSifraA.EditValue, False, True)
            PopulateSerijskeBrojeveNaStavci(txtSifraA.EditValue)
            layFCStavka.Text = GVZag.GetFocusedRowCellValue(colRMZ_VALUTA)
            layPopustStavka.Text = GVZag.GetFocusedRowCellValue(colRMZ_VALUTA)
            layNetoFCStavka.Text = GVZag.GetFocusedRowCellValue(colRMZ_VALUTA)
            lbnKursValutaA.Text = GVZag.GetFocusedRowCellValue(colRMZ_VALUTA)
            LockBasicWindow(2)
            ' Unlike a new item, which resets it to 0, editing records the focused item row in
            ' myFasRowIndex.
            myFasRowIndex = GVSta.FocusedRowHandle

            Me.Text = NaslovForme & " " _
                               & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_PARTNER) & " (" _
                               & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DOK) & ")"
        Else
            PostaviStvariZaArtikal(txtSifraA.EditValue, False, True)
            PopulateSerijskeBrojeveNaStavci(txtSifraA.EditValue)

        End If

        ' isNew is set to False before PrikazKalkulacijeUStavci so the display is built for an
        ' existing item.
        isNew = False

        txtSifraA.Focus()
        txtSifraA.Select()

        PrikazKalkulacijeUStavci(isNew)
    End Sub

#End Region
End Class
