' Deletes and loads calculation headers and their items for the form. BrisiZaglavlje and
' BrisiStavku follow one path: check view mode, delete rights, a usable focused row and online
' state; ask for confirmation; send the selected IDs to the data class as one comma-joined string;
' remove the same rows from the local DataTable; then pull focus back if the last row went.
' LoadZaglavlje reads the header at myFazRowIndex through classRMZag, fills the header editors and
' lookup labels, then recalculates totals. LoadStavku does the same for the focused item through
' classRMSta and derives unit and line values from it.
Option Explicit On
Option Strict Off
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports LineWin.ModConstants
Imports LineWin.mdlUpozorenja
Imports LineWin.modPomocneFunkcije

Partial Public Class KalkulacijeForm
    Inherits XtraForm

    ''' <summary>
    ''' Deletes every selected header row after confirmation, in the database through
    ''' classRMZag.Delete and in dtZag, then refreshes the to-do list in the background and updates
    ''' button states.
    ''' </summary>
    Private Sub BrisiZaglavlje()

        Dim nrProvjereOstvarenostiIspravke As Boolean
        Dim rowHandleZaglavlja As Integer
        Dim brojDokumentaBrisan As String = ""
        Dim poruka As String

        Dim selectionCount As Integer
        Dim brojevi() As Integer

        ' In view mode (myPRIKAZ = 1) deletion is silently ignored, before any rights check or
        ' message.
        If myPRIKAZ = 1 Then Exit Sub

        If Me.trenutnoPravo < PravaKorisnika.Brisanje Then
            modPomocneFunkcije.WarningMessage(modPomocneFunkcije.LR((2181)))
            Exit Sub
        End If

        ' Returns when the focused handle is one of the two special non-data values checked here,
        ' so no cell reads run on them.
        If Me.GVZag.FocusedRowHandle = Int32.MinValue Or Me.GVZag.FocusedRowHandle = -2147483646 Then
            Exit Sub
        End If

        If gOnlineOffLine = False Then
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If

        rowHandleZaglavlja = 0
        selectionCount = 0
        brojevi = GVZag.GetSelectedRows()

        ' Counts the selected handles; the count picks the confirmation text below, and zero
        ' selected rows ends the method without asking.
        For Each rowHandleZaglavlja In brojevi
            selectionCount = selectionCount + 1
        Next

        If selectionCount = 1 Then
            ' With one row selected, the prompt names that document by its number and partner,
            ' read from the focused row.
            poruka = GVZag.GetRowCellValue(Me.GVZag.FocusedRowHandle, Me.colRMZ_DOK) & " - " & GVZag.GetRowCellValue(Me.GVZag.FocusedRowHandle, Me.colRMZ_PARTNER)
            modPomocneFunkcije.ShowYesNo(modPomocneFunkcije.LR(2362), poruka, modPomocneFunkcije.LR(21))
        ElseIf selectionCount > 1 Then
            poruka = modPomocneFunkcije.LR(1469)
            modPomocneFunkcije.ShowYesNo(poruka, "", modPomocneFunkcije.LR(21))
        Else
            Exit Sub
        End If
        ' gYesNo is the answer stored by ShowYesNo; only a yes continues to the delete.
        If gYesNo Then
            nrProvjereOstvarenostiIspravke = False

            ' Builds the ID list handed to Delete, e.g. selected IDs 12, 15 and 20 give
            ' "12,15,20", and raises the flag if any selected row has a non-empty RMZ_DDC value.
            For Each rowHandleZaglavlja In GVZag.GetSelectedRows()
                If brojDokumentaBrisan = "" Then
                    brojDokumentaBrisan = GVZag.GetRowCellValue(rowHandleZaglavlja, Me.colRMZ_ID).ToString
                Else
                    brojDokumentaBrisan = brojDokumentaBrisan & "," & GVZag.GetRowCellValue(rowHandleZaglavlja, Me.colRMZ_ID).ToString
                End If

                If modPomocneFunkcije.NullToPrazno(GVZag.GetRowCellValue(rowHandleZaglavlja, Me.colRMZ_DDC)) <> String.Empty Then
                    nrProvjereOstvarenostiIspravke = True
                End If
            Next

            ' zagid and myFazRowIndex are form-level state, left pointing at the focused row from
            ' before the removal.
            zagid = Me.GVZag.GetRowCellValue(Me.GVZag.FocusedRowHandle, Me.colRMZ_ID)
            myFazRowIndex = Me.GVZag.FocusedRowHandle

            classRMZag.Delete(brojDokumentaBrisan, nrProvjereOstvarenostiIspravke, vrstaDokumenta)

            ' The selected handles are turned into DataRow objects before anything is removed,
            ' because removing rows shifts the grid handles of the rows after them.
            For Each redZaglavlja As DataRow In Array.ConvertAll(Of Integer, DataRow)(Me.GVZag.GetSelectedRows(), Function(h) GVZag.GetDataRow(h))
                dtZag.Rows.Remove(redZaglavlja)
            Next
            Me.GCZag.RefreshDataSource()

            ' When the removed row was the last one, focus moves up one: with 5 rows and handle 4
            ' focused, one deletion leaves 4 rows, 4 = 4, so focus goes to 3. Handle 0 is never
            ' moved.
            If myFazRowIndex > 0 Then
                If myFazRowIndex = dtZag.Rows.Count Then
                    Me.GVZag.FocusedRowHandle = myFazRowIndex - 1
                End If
            End If

            ' OsvjeziToDo runs through the delegate's BeginInvoke on a pool thread, so the form
            ' does not wait for it, and the result is never collected with EndInvoke.
            Dim s As New ToDoDelegat(AddressOf OsvjeziToDo)
            s.BeginInvoke(Nothing, Nothing)
            ButtonsEnabled("BrisiZaglavlje")
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected item rows of the current header in the same way as BrisiZaglavlje,
    ''' passing 2 as the second argument of classRMSta.Delete.
    ''' </summary>
    Private Sub BrisiStavku()
        Dim poruka As String
        Dim rowHandleStavka As Integer
        Dim brojStavkeBrisane As String = ""

        Dim selectionCount As Integer
        Dim brojevi() As Integer

        If myPRIKAZ = 1 Then Exit Sub

        If Me.trenutnoPravo < PravaKorisnika.Brisanje Then
            modPomocneFunkcije.WarningMessage(modPomocneFunkcije.LR((2181)))
            Exit Sub
        End If

        If Me.GVZag.FocusedRowHandle = Int32.MinValue Or Me.GVZag.FocusedRowHandle = -2147483646 Then
            Exit Sub
        End If

        ' Both the header and the item grid need a usable focused row; an item with no valid
        ' header focus is never deleted.
        If Me.GVSta.FocusedRowHandle = Int32.MinValue Or Me.GVSta.FocusedRowHandle = -2147483646 Then
            Exit Sub
        End If

        If gOnlineOffLine = False Then
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If

        rowHandleStavka = 0
        selectionCount = 0
        brojevi = GVSta.GetSelectedRows()
        For Each rowHandleStavka In brojevi
            selectionCount = selectionCount + 1
        Next

        If selectionCount = 1 Then
            ' The single-row prompt shows the focused item's code and article name.
            poruka = String.Format("{0} - {1}", GVSta.GetFocusedRowCellValue(Me.colRMS_SIFRA), GVSta.GetFocusedRowCellValue(Me.colART_NAZIV))
            modPomocneFunkcije.ShowYesNo(modPomocneFunkcije.LR(2362), poruka, modPomocneFunkcije.LR(21))
        ElseIf selectionCount > 1 Then
            poruka = modPomocneFunkcije.LR(1469)
            modPomocneFunkcije.ShowYesNo(poruka, "", modPomocneFunkcije.LR(21))
        Else
            Exit Sub
        End If
        If gYesNo Then

            For Each rowHandleStavka In GVSta.GetSelectedRows()
                If brojStavkeBrisane = "" Then
                    brojStavkeBrisane = GVSta.GetRowCellValue(rowHandleStavka, Me.colRMS_ID).ToString
                Else
                    brojStavkeBrisane = brojStavkeBrisane & "," & GVSta.GetRowCellValue(rowHandleStavka, Me.colRMS_ID).ToString
                End If
            Next
            ' staid and myFasRowIndex keep the pre-deletion focused item for form-level use.
            staid = GVSta.GetFocusedRowCellValue(Me.colRMS_ID)
            myFasRowIndex = Me.GVSta.FocusedRowHandle
            classRMSta.Delete(brojStavkeBrisane, 2)

            For Each redStavke As DataRow In Array.ConvertAll(Of Integer, DataRow)(GVSta.GetSelectedRows(), Function(h) GVSta.GetDataRow(h))
                dtSta.Rows.Remove(redStavke)
            Next
            Me.GCSta.RefreshDataSource()

            ' Same last-row focus step as for headers, applied to both item grids so GVSta2 stays
            ' on the same handle as GVSta.
            If myFasRowIndex > 0 Then
                If myFasRowIndex = dtSta.Rows.Count Then
                    GVSta.FocusedRowHandle = myFasRowIndex - 1
                    Me.GVSta2.FocusedRowHandle = myFasRowIndex - 1
                End If
            End If

            ButtonsEnabled("BrisiStavku")
        End If
    End Sub

    ''' <summary>
    ''' Loads the header whose handle is in myFazRowIndex, which the caller must set first, into
    ''' clZag and the header editors.
    ''' </summary>
    Private Sub LoadZaglavlje()
        Dim v As DataRow
        Dim pom As Long

        ' For a group row the ID is taken from its first data row, because a group row has no
        ' RMZ_ID cell of its own.
        If Me.GVZag.IsGroupRow(myFazRowIndex) Then
            zagid = Convert.ToInt32(GVZag.GetRowCellValue(Me.GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), Me.colRMZ_ID))
        Else
            zagid = Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_ID)
        End If

        clZag = New classRMZag(zagid)

        With clZag
            ' The entry type goes into rgVrstaUnosa first, because the later steps branch on its
            ' SelectedIndex.
            Me.rgVrstaUnosa.SelectedIndex = modPomocneFunkcije.NullToInt16(.P10_RMZ_PodVD)
            isLoading = True
            Me.chkNefakturisanaRoba.Checked = modPomocneFunkcije.BitUBoolean(.P42_RMZ_ISPORUKA_NACIN)
            Me.txtBroj.Text = .P03_RMZ_DOK
            Me.deDatum.EditValue = .P04_RMZ_DATDOK
            Me.txtDobavljac.Text = .P13_RMZ_PARTNER
            Me.txtKontoPar.Text = .P14_RMZ_KONTOPAR
            Me.txtFakturaDobav.Text = .P24_RMZ_DOKPRATECI
            Me.ceStatVrijednostIzvoza.EditValue = 0D
            Me.deDatumFaktura.EditValue = MinDatumToNothing(.P25_RMZ_DATDOKPRATECI)
            Me.deDPO.EditValue = MinDatumToNothing(.P17_RMZ_DPO)
            Me.txtObrJed.Text = .P08_RMZ_OBRJED
            Me.txtKontoUlazniPDV.Text = .P15_RMZ_PRIMALAC
            Me.cePDVDA.EditValue = .P20_RMZ_PDVDA
            Me.cePDVNE.EditValue = .P21_RMZ_PDVNE
            Me.txtNapomena.Text = .P12_RMZ_NAPOMENA
            Me.txtTKM.Text = .P46_RMZ_TKM
            Me.partnerKnjigaKUF = .P23_RMZ_PDVKNJIGA
            Me.ceMasaUkupno.EditValue = FMDec(.P22_RMZ_ZAVPOSTO, 5)
            Me.ceZapreminaUkupno.EditValue = FMDec(.P19_RMZ_STATVRIJEDNOST, 2)
            ' For entry type 2 the two amounts P38 and P39 are shown swapped: P38 goes to the
            ' plain field and P39 to the EUR field; any other type does the reverse.
            If modPomocneFunkcije.NullToInt16(.P10_RMZ_PodVD) = 2 Then
                Me.ceNetoFaktVrijednost.EditValue = .P38_RMZ_FAKIZNOS
                Me.LookUpValuta.EditValue = .P40_RMZ_VALUTA
                Me.ceNetoFaktVrijednostEUR.EditValue = .P39_RMZ_FAKPOPUST
            Else
                Me.ceNetoFaktVrijednost.EditValue = .P39_RMZ_FAKPOPUST
                Me.LookUpValuta.EditValue = .P40_RMZ_VALUTA
                Me.ceNetoFaktVrijednostEUR.EditValue = .P38_RMZ_FAKIZNOS
            End If
        End With

        ' Dependent costs are loaded asynchronously for every entry type except index 0.
        If Me.rgVrstaUnosa.SelectedIndex <> 0 Then PopulateGridZavisnihAsync((zagid))

        PopulateLookupTenderi(clZag.P04_RMZ_DATDOK, clZag.P13_RMZ_PARTNER)
        Me.GLETenderi.EditValue = clZag.P36_RMZ_REAL_UGOVORID

        ' Partner and account names come from their own classes; each object is disposed once its
        ' name is copied into a label and into clZag's name fields.
        cPartner = New classPartneri(Me.txtDobavljac.Text)
        Me.lbnDobavljac.Text = cPartner.Naziv
        clZag.F13_PARTNERNAZIV = cPartner.Naziv
        Me.lblUpozorenje.Text = cPartner.Upozorenje
        cPartner.Dispose()

        cKonto = New classKonta(Me.txtKontoPar.Text)
        Me.lbnKontoPar.Text = cKonto.NazivKonta
        clZag.F14_KONTOPARNAZIV = Me.lbnKontoPar.Text
        cKonto.Dispose()

        ' The input VAT account label is filled for every type except index 2, so for type 2 it
        ' keeps its earlier text.
        If Me.rgVrstaUnosa.SelectedIndex <> 2 Then
            cKonto = New classKonta(Me.txtKontoUlazniPDV.Text)
            Me.lbnKontoUlazniPDV.Text = cKonto.NazivKonta
            cKonto.Dispose()
        End If

        v = classObrJed.GetObrJed(Me.txtObrJed.Text)
        Me.lbnObrJed.Text = v("OJ_NAZIV")
        clZag.F08_OBRJEDNAZIV = Me.lbnObrJed.Text

        If Me.deDatumFaktura.EditValue IsNot Nothing AndAlso Me.deDPO.EditValue IsNot Nothing Then
            ' Days between invoice date and DPO, computed only when both dates are set; an invoice
            ' date ten days before the DPO gives 10, and a later invoice date gives a negative
            ' count.
            pom = DateAndTime.DateDiff(DateInterval.Day, CDate(Me.deDatumFaktura.EditValue), CDate(Me.deDPO.EditValue))
            Me.txtDpoDani.Text = pom
        Else
            Me.txtDpoDani.Text = ""
        End If

        ' If the partner's KUF book code cannot be resolved through LR, a fixed warning text is
        ' shown instead.
        Try
            Me.lbnKUF.Text = modPomocneFunkcije.LR(Me.partnerKnjigaKUF)
        Catch ex As Exception
            Me.lbnKUF.Text = "Nije odabran KUF za dobavljača!"
        End Try
        ' Header totals are recalculated only after all fields above are filled, since the
        ' calculation reads them from the form.
        PreracunZaglavlja()
    End Sub

    ''' <summary>
    ''' Loads the focused item of GVSta into clSta and the item editors, and derives unit and line
    ''' values from the stored prices and quantity.
    ''' </summary>
    Private Sub LoadStavku()

        staid = Me.GVSta.GetRowCellValue(Me.GVSta.FocusedRowHandle, Me.colRMS_ID)
        clSta = New classRMSta(staid)

        ' Keeps GVSta2 on the same item by finding its RMS_ID; if it is not found, focus in that
        ' grid is left as it is.
        Dim index As Int32 = Me.GVSta2.LocateByValue(0, Me.colRMS_ID, staid)
        If index <> Int32.MinValue Then
            Me.GVSta2.FocusedRowHandle = index
            GVSta2.SelectRow(index)
        End If

        With clSta
            txtSifraA.EditValue = .P03_RMS_SIFRA
            myUneseniBarKod = .P06_RMS_UNESENIBARKOD
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(.P03_RMS_SIFRA, _Konto, False)
            myBarKodMultiplikator = Convert.ToInt32(myArtikalStruktura.Multiplikator)
            lbnNaziv.Text = myArtikalStruktura.Naziv & " (" & myArtikalStruktura.JM & ")"
            lbnKataloski.Text = myArtikalStruktura.KatBr
            lbnPakovanje.Text = myArtikalStruktura.Pakovanje
            lbnGrupa.Text = myArtikalStruktura.GrupaNaziv
            lbnLokacija.Text = myArtikalStruktura.LokacijaOpis
            lblUneseniBarkod.Text = .P06_RMS_UNESENIBARKOD
            ceKolicinaA.EditValue = FMDec(.P04_RMS_ULAZ, gK)
            ceKoeficijentKolicineA.EditValue = FMDec(.P35_RMS_POS_UDIOZAVODA, 3)
            If modPomocneFunkcije.NullToPrazno(.P32_RMS_ROK) <> "" Then deRokTrajanjaA.EditValue = FMDT(CDate(.P32_RMS_ROK), DateFormat.ShortDate)
            ceFCA.EditValue = FMDec(.P07_RMS_FC, gNC)
            cePopustPosA.EditValue = FMDec(.P13_RMS_POPUSTPOS, 2)
            cePopustA.EditValue = FMDec(.P14_RMS_POPUSTV, gZ)
            txtPopustRacunicaA.EditValue = classPolitike.BazaToDisplay_Broj(.P15_RMS_POPUSTRACUNICA)
            txtPopustRacunicaA.Tag = .P15_RMS_POPUSTRACUNICA
            txtPopustRacunicaA.Properties.AccessibleDescription = classPolitike.BazaToDisplay_Naziv(.P16_RMS_POPUSTOPIS)
            ceNCA.EditValue = FMDec(.P09_RMS_NC, gNC)
            ceZavisniA.EditValue = FMDec(.P08_RMS_ZAVISNI_NIV, gNC)
            If .P09_RMS_NC <> 0 Then
                ' Margin percentage is (VPC - NC) / NC * 100, e.g. NC 80 and VPC 100 give 25; with
                ' NC 0 the field is set to 100 to avoid dividing by zero.
                ceMarzaPosA.EditValue = FMDec(((.P11_RMS_VPC - .P09_RMS_NC) / .P09_RMS_NC) * 100, gZ + 1)
            Else
                ceMarzaPosA.EditValue = FMDec(100, gZ + 1)
            End If
            ceMarzaA.EditValue = FMDec(.P10_RMS_MARZA, gZ)
            ceVPCA.EditValue = FMDec(.P11_RMS_VPC, gZ)
            txtTarifaA.Text = .P17_RMS_TARIFA
            txtPorezPosA.EditValue = .P18_RMS_POREZPOS
            txtPorezA.EditValue = FMDec(.P19_RMS_POREZ, 2)
            ' The tax keeps 10 decimals in Tag for later calculations while the editor shows 2,
            ' and the output tax amount is kept in AccessibleDescription.
            txtPorezA.Tag = FormatNumber(.P19_RMS_POREZ, 10)
            txtPorezA.Properties.AccessibleDescription = FormatNumber(.P28_RMS_IZLAZPOREZV, 2)
            ceMPCA.EditValue = FMDec(.P12_RMS_MPC, 2)
            NCStavka.EditValue = FMDec(.P20_RMS_ULAZNV, 2)
            MarzaStavka.EditValue = FMDec(.P21_RMS_ULAZMARZAV, 2)
            VPCStavka.EditValue = FMDec(.P22_RMS_ULAZVPV, 2)
            PorezStavka.EditValue = FMDec(.P23_RMS_ULAZPOREZV, 2)
            MPCStavka.EditValue = FMDec(.P24_RMS_ULAZMPV, 2)
            If Not String.IsNullOrEmpty(.P30_RMS_SERBR) Then
                Dim clSerBr As String
                ' Only the text after the last slash of the serial field is shown, e.g. "A/B/123"
                ' gives "123"; without a slash the field is left unchanged.
                Dim brojSlasheva As Integer = .P30_RMS_SERBR.LastIndexOf("/")
                Dim intLen As Integer = .P30_RMS_SERBR.Length
                If brojSlasheva <> -1 Then
                    clSerBr = .P30_RMS_SERBR.Substring(brojSlasheva + 1)
                    txtNaimenovanjeA.Text = clSerBr
                End If
            End If
            txtCarinskaTarifaA.Text = .P31_RMS_GARANCIJA
            If Not String.IsNullOrEmpty(txtCarinskaTarifaA.Text) Then
                ' The validating handler is called directly so a loaded customs tariff gets the
                ' same lookup and display as one typed by the user.
                txtCarinskaTarifa_Validating(txtCarinskaTarifaA, New System.ComponentModel.CancelEventArgs)
            End If
            txtDodatniTekstA.Text = .P33_RMS_DODATNIOPIS
            ' Net foreign price is FC reduced by the percent discount, e.g. FC 10 with 20 percent
            ' gives 8; with no percent discount it equals FC.
            If Me.cePopustPosA.EditValue = 0D Then
                Me.ceNetoFCA.EditValue = FMDec(.P07_RMS_FC, gNC)
            Else
                Me.ceNetoFCA.EditValue = FMDec(.P07_RMS_FC * (1 - (.P13_RMS_POPUSTPOS / 100)), gNC)
            End If
            ' Converts the net foreign price to local currency with the rate already in
            ' txtKursValutaA, so that text must be numeric when this runs.
            Me.ceNetoFCKMA.EditValue = FMDec(Me.ceNetoFCA.EditValue * CDec(Me.txtKursValutaA.Text), gNC)
            ' Dependent costs as a percent of the local net price, e.g. 2 on 8 gives 25; a zero
            ' net price gives 0.
            If Me.ceNetoFCKMA.EditValue <> 0 Then
                Me.ceZavisniPosA.EditValue = FMDec(Me.ceZavisniA.EditValue / Me.ceNetoFCKMA.EditValue * 100, 4)
            Else
                Me.ceZavisniPosA.EditValue = FMDec(0, 4)
            End If
            'Prenos vrijenosti na fasetu
            Me.FCStavka.EditValue = FMDec(Me.ceFCA.EditValue * .P04_RMS_ULAZ, 2)
            ' Each line value is the unit value above multiplied by the entered quantity
            ' P04_RMS_ULAZ, rounded to 2 decimals.
            Me.PopustStavka.EditValue = FMDec(Me.cePopustA.EditValue * .P04_RMS_ULAZ, 2)
            Me.NetoFCStavka.EditValue = FMDec(Me.ceNetoFCA.EditValue * .P04_RMS_ULAZ, 2)
            Me.NetoFCKMStavka.EditValue = FMDec(Me.ceNetoFCKMA.EditValue * .P04_RMS_ULAZ, 2)
            Me.ZavisniStavka.EditValue = FMDec(Me.ceZavisniA.EditValue * .P04_RMS_ULAZ, 2)
        End With
    End Sub

End Class
