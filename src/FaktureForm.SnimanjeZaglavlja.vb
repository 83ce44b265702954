' Validates and saves the header of an invoice or proforma invoice shown in FaktureForm, then
' keeps the header grid in step with what was saved. SnimiZaglavlje checks the user's rights and
' the required fields, fills in default values, copies the form into clZag, and either starts a
' background save thread (online) or writes to the offline cache and syncs (offline). It then adds
' or updates the matching row in dtZag. SnimiZagEnd later finds that row by its old ID and either
' removes it on an error or sets the new ID. DodajNovuStornoAvansnuCallback lets the
' advance-invoice dialog add the storno invoice it creates to the same table.
Imports DevExpress.XtraGrid.Columns
Imports System.ServiceModel
Imports LineWin.RMServis
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.Threading
Imports System.Linq
Imports DevExpress.Data
Imports System.Text
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraLayout

Partial Public Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Function SnimiZaglavlje() As Boolean
        ' A right level below 2 blocks saving entirely, and the warning depends on whether a new
        ' invoice is being created or an existing one edited.
        If trenutnoPravo < 2 Then
            If isNew Then
                WarningMessage(LR(2179)) 'Nemate pravo kreiranja nove fakture
            Else
                WarningMessage(LR(2169)) 'Nemate pravo izmjene starih faktura
            End If
            Return False
        End If
        ' An archive database blocks only the creation of new documents, and only while online;
        ' edits to existing ones still pass.
        If GL_PRO = RadnaZonaProizvoda.Arhiva AndAlso isNew AndAlso gOnlineOffLine = OnlineOffLine.OnLine Then
            WarningMessage("Arhivska verzija baze. Nije moguće kreirati nove fakture/predračune.")
            Return False
        End If

        Dim sMessage As String = ""
        Dim lFocus As Control = Nothing
        Dim sbPretraga As New System.Text.StringBuilder
        Dim DaLiSnimatiZaglavlje As Boolean = True

        ' Missing required fields are collected under a single "Morate upisati" heading, and focus
        ' is set to the first missing field in the order number, date, buyer, account.
        If String.IsNullOrWhiteSpace(txtBroj.Text) Then
            sbPretraga.AppendLine(LR(176)) 'Morate upisati :
            sbPretraga.AppendLine(" - " & lblBroj.Text)
            lFocus = txtBroj
        End If

        If deDatum.Text = "" Then
            ' The heading is appended only while the builder is still empty, so it appears once
            ' however many fields are missing.
            If sbPretraga.Length = 0 Then
                sbPretraga.AppendLine(LR(176)) 'Morate upisati :
                lFocus = deDatum
            End If
            sbPretraga.AppendLine(" - " & lblDatum.Text)
        End If

        If String.IsNullOrWhiteSpace(txtKupac.Text) Then
            If sbPretraga.Length = 0 Then
                sbPretraga.AppendLine(LR(176)) 'Morate upisati :
                lFocus = txtKupac
            End If
            sbPretraga.AppendLine(" - " & lblKupac.Text)
        End If

        If String.IsNullOrWhiteSpace(txtKontoPar.Text) Then
            If sbPretraga.Length = 0 Then
                sbPretraga.AppendLine(LR(176)) 'Morate upisati :
                lFocus = txtKontoPar
            End If
            sbPretraga.AppendLine(" - " & lblKontoPar.Text)
        End If

        If sbPretraga.Length > 0 Then
            sMessage = sbPretraga.ToString
        End If

        ' The builder is reused for a second group: codes that were typed in but whose name label
        ' stayed empty, meaning the code was not found.
        sbPretraga.Clear()

        If String.IsNullOrWhiteSpace(lbnKupac.Text) And Not String.IsNullOrWhiteSpace(txtKupac.Text) Then
            sbPretraga.AppendLine(LR(177)) 'Ne postoji šifra u Partneri :
            sbPretraga.AppendLine(" - " & lblKupac.Text)
            ' Focus moves to this field only if no earlier check has already chosen one, so the
            ' first problem found keeps the focus.
            If lFocus Is Nothing Then lFocus = txtKupac
        End If

        If String.IsNullOrWhiteSpace(txtPrimalacOpis.Text) And Not String.IsNullOrWhiteSpace(txtPrimalac.Text) Then
            If sbPretraga.Length = 0 Then sbPretraga.AppendLine(LR(177)) 'Ne postoji šifra u Partneri :
            sbPretraga.AppendLine(" - " & lblPrimalac.Text)
            If lFocus Is Nothing Then lFocus = txtPrimalac
        End If

        If String.IsNullOrWhiteSpace(lbnKontoPar.Text) And Not String.IsNullOrWhiteSpace(txtKontoPar.Text) Then
            If sbPretraga.Length = 0 Then sbPretraga.AppendLine(LR(177)) 'Ne postoji šifra u Partneri :
            sbPretraga.AppendLine(" - " & lblKontoPar.Text)
            If lFocus Is Nothing Then lFocus = txtKontoPar
        End If

        If String.IsNullOrWhiteSpace(lbnObrJed.Text) And Not String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            If sbPretraga.Length = 0 Then sbPretraga.AppendLine(LR(177)) 'Ne postoji šifra u Partneri :
            sbPretraga.AppendLine(" - " & lblObrJed.Text)
            If lFocus Is Nothing Then lFocus = txtObrJed
        End If

        If String.IsNullOrWhiteSpace(lbnVozac.Text) And Not String.IsNullOrWhiteSpace(txtVozac.Text) Then
            If sbPretraga.Length = 0 Then sbPretraga.AppendLine(LR(177)) 'Ne postoji šifra u Partneri :
            sbPretraga.AppendLine(" - " & lblVozac.Text)
            If lFocus Is Nothing Then lFocus = txtVozac
        End If

        If sbPretraga.Length > 0 Then
            sMessage &= sbPretraga.ToString
        End If

        sbPretraga.Clear()

        If _Konto < 1 Then
            sMessage = LR(3174) ' Niste izabrali Skladište !
        End If

        ' All collected messages are shown in one warning, followed by the request to check the
        ' data. Focus then goes to the first offending control.
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            sMessage &= vbCrLf
            WarningMessage(sMessage & LR(352)) 'Molim Vas provjerite podatke !
            If lFocus IsNot Nothing Then
                lFocus.Focus()
            End If
            Return False
        ElseIf clZag.DaLiFakturaSaOvimBrojemVecPostoji(_Konto, zagid, txtBroj.Text, Year(CDate(deDatum.EditValue)), vrstaDokumenta) Then
            If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or
                        vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or
                        vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
                WarningMessage(LR(1274)) 'U ovoj godini već postoji faktura sa istim brojem !
            Else
                WarningMessage(LR(1558)) 'U ovoj godini već postoji predračun sa istim brojem !
            End If
            txtBroj.Focus()
            Return False
        End If
        ' The buyer account must be of account type "152", unless it is the firm's transitional
        ' customer account.
        If NullToPrazno(classKonta.cacheKonta.Rows.Find(txtKontoPar.Text)("K_TIPKONTA")) <> "152" _
           AndAlso txtKontoPar.Text <> GetFirma.KontoKupcaPrelazni Then
            WarningMessage(LR(2905)) 'Odabrana je šifra iz kontnog plana koja ne pripada kontu kupca !"
            Return False
        End If

        ' When no currency is chosen, the firm's domestic currency is used.
        If LookUpValuta.EditValue = Nothing Then LookUpValuta.EditValue = GetFirma.DomVal

        If ImaLicencuCyteRen() Then
            If txtOznaka.Text = "" Then
                txtOznaka.Text = "FR"
            End If
        End If

        ' When both recipient fields are empty, the recipient defaults to the buyer, with the
        ' partner's full recipient description.
        If String.IsNullOrWhiteSpace(txtPrimalac.Text) And String.IsNullOrWhiteSpace(txtPrimalacOpis.Text) Then
            txtPrimalac.Text = txtKupac.Text
            cPartner = New classPartneri(txtKupac.Text)
            txtPrimalacOpis.Text = cPartner.PuniOpisPrimaoca
            cPartner.Dispose()
        End If

        ' The processing unit is taken from the warehouse first. If the warehouse has none,
        ' classObrJed supplies the first one as a fallback.
        If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            'Uzimamo obradnu jedinicu Skladišta ali ako nema onda prvu
            Dim cSkl As New classSklad(_Konto)
            txtObrJed.Text = cSkl.SKH_ObrJedID
            cSkl.Dispose()
            If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
                txtObrJed.Text = classObrJed.GetObrJedPrvuNasilno(lbnObrJed.Text)
            End If
        End If

        ' The posting date and the shipping date default to the document date, and the delivery
        ' note number defaults to the document number.
        If deDPO.Text = "" Then
            deDPO.EditValue = deDatum.EditValue
        End If
        If String.IsNullOrWhiteSpace(txtOtpremnica.Text) Then
            txtOtpremnica.Text = txtBroj.Text
        End If
        If deDatumOtpreme.Text = "" Then
            deDatumOtpreme.EditValue = deDatum.EditValue
        End If

        ' Only for the first invoice kind, on a new invoice while online: if the buyer has advance
        ' invoices up to the document date, the user is offered the advance-invoice list.
        If ComboVrstaFakture.SelectedIndex = 0 Then
            If isNew AndAlso gOnlineOffLine = OnlineOffLine.OnLine Then
                Dim cnt As Integer = clZag.PostojiLiAvansnaFaktura(_Konto, txtKupac.Text, deDatum.EditValue)

                If cnt > 0 Then
                    ShowYesNo(LR(2547), "", "Nordvik EDI", False)
                    ' The answer is read from the global gYesNo that ShowYesNo sets. Any answer
                    ' other than NO opens the list.
                    If gYesNo <> ENUM_YES_NO.NO Then
                        Using frmPregled As New FaktureSCHPregledForm With {
                                .mySkladiste = _Konto,
                                .myNaDan = deDatum.EditValue,
                                .myPartnerSifra = txtKupac.Text,
                                .myVrstaPregleda = FaktureSCHPregledForm.PregledEnum.ListaAvansnihFaktura,
                                .SetPovratnaAvansna = New StornoAvansneFaktureDelegat(AddressOf DodajNovuStornoAvansnuCallback)}

                            ' The dialog can add a storno advance invoice through
                            ' DodajNovuStornoAvansnuCallback, so a fresh number is requested. The
                            ' delivery note number follows it only when it still mirrored the old
                            ' number.
                            If frmPregled.ShowDialog(Me) = DialogResult.OK Then
                                If txtOtpremnica.Text = txtBroj.Text Then
                                    txtBroj.Text = clZag.DajMiNoviBrojFakture(_Konto, Year(deDatum.EditValue), vrstaDokumenta, False, "")
                                    txtOtpremnica.Text = txtBroj.Text
                                Else
                                    txtBroj.Text = clZag.DajMiNoviBrojFakture(_Konto, Year(deDatum.EditValue), vrstaDokumenta, False, "")
                                End If
                            End If
                        End Using
                    End If
                End If
            End If
        End If
        Cursor.Current = Cursors.WaitCursor

        sMessage = String.Empty
        ' Document kinds below 20 are treated as an invalid state and stop the save with an error.
        If vrstaDokumenta < 20 Then
            ErrorMessage("Greška u snimanju zaglavlja (VD, Pod_VD) !" & Environment.NewLine & "Molimo ovo prijavite u Nordvik da putem TeamViewera mogu pogledati šta je izazvalo ovu grešku.")
            Return False
        End If

        ' partnerTDKIF is reset on every save. Only the forwarding branch below sets it, to 1 for
        ' a partner in the firm's country or 5 otherwise, and it is stored in P21.
        partnerTDKIF = 0
        With clZag
            .P01_RMZ_ID = zagid
            .P02_RMZ_SKLADISTE = _Konto
            .P03_RMZ_DOK = txtBroj.Text
            .P04_RMZ_DATDOK = deDatum.EditValue
            .P08_RMZ_OBRJED = txtObrJed.Text
            .P09_RMZ_VD = vrstaDokumenta
            If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or
                        vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or
                        vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
                .P10_RMZ_PodVD = ComboVrstaFakture.EditValue
                .P36_RMZ_REAL_UGOVORID = GLETenderi.EditValue
                ' The VAT book is 1978 for the second invoice kind. An edited invoice takes the
                ' partner's KIF book. A new invoice of another kind keeps whatever
                ' partnerKnjigaKIF already holds.
                If ComboVrstaFakture.SelectedIndex = 1 Then
                    partnerKnjigaKIF = 1978
                ElseIf Not isNew Then
                    Dim cTmpPartner As New classPartneri(txtKupac.Text)
                    partnerKnjigaKIF = cTmpPartner.PDVKnjigaKIF
                    cTmpPartner.Dispose()
                End If

                ' For firms whose RTF text contains "[ŠPEDICIJA]", the note text picks the VAT
                ' book, and the first matching article wins. For example, "26 ZPDV" with a foreign
                ' partner gives book 1976 with mark 5.
                If GetFirma.RTF.Contains("[ŠPEDICIJA]") Then
                    cPartner = New classPartneri(txtKupac.Text)

                    If txtNapomena.Text.Contains("26 ZPDV") Then
                        partnerKnjigaKIF = 1976
                        If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                            partnerTDKIF = 1
                        Else
                            partnerTDKIF = 5
                        End If
                    ElseIf txtNapomena.Text.Contains("27 ZPDV") Then
                        partnerKnjigaKIF = 1977
                        If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                            partnerTDKIF = 1
                        Else
                            partnerTDKIF = 5
                        End If
                    ElseIf txtNapomena.Text.Contains("3 ZPDV") Then
                        partnerKnjigaKIF = 1976
                        If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                            partnerTDKIF = 1
                        Else
                            partnerTDKIF = 5
                        End If
                    End If
                    cPartner.Dispose()
                End If
            Else
                ' Non-invoice kinds store the tender selection as the sub-kind, using 0 when none
                ' is selected, and never store a contract ID.
                If GLETenderi.EditValue = Nothing Then
                    .P10_RMZ_PodVD = 0
                Else
                    .P10_RMZ_PodVD = GLETenderi.EditValue
                End If
                .P36_RMZ_REAL_UGOVORID = 0
            End If

            If isNew Then
                .P11_RMZ_OTAC_ID = 0
            Else
                ' For edits, the parent ID and the POS, pump and amount fields are copied from the
                ' focused grid row. The grid focus must therefore stay on the invoice being saved.
                .P11_RMZ_OTAC_ID = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
            End If

            .P12_RMZ_NAPOMENA = txtNapomena.Text
            .P13_RMZ_PARTNER = txtKupac.Text
            .P14_RMZ_KONTOPAR = txtKontoPar.Text
            .P15_RMZ_PRIMALAC = txtPrimalac.Text
            .P16_RMZ_PRIMALACOPIS = txtPrimalacOpis.Text
            .P17_RMZ_DPO = CDate(deDPO.EditValue)
            .P18_RMZ_PDVOSNOVICA = 0
            .P19_RMZ_STATVRIJEDNOST = ceStatVrijednostIzvoza.EditValue
            .P20_RMZ_PDVDA = 0
            .P21_RMZ_PDVNE = partnerTDKIF 'UZ OZNAKU 5 
            .P22_RMZ_ZAVPOSTO = 0
            .P23_RMZ_PDVKNJIGA = partnerKnjigaKIF
            .P24_RMZ_DOKPRATECI = txtOtpremnica.Text
            .P25_RMZ_DATDOKPRATECI = deDatumOtpreme.EditValue
            .P26_RMZ_BF = txtBF.Text
            .P27_RMZ_RF = txtRF.Text

            If isNew Then
                .P28_RMZ_POS_KASA = 0
                .P29_RMZ_POS_SMJENA = 0
                .P30_RMZ_POS_STATUS = 2
                .P31_RMZ_POS_STOL = 0
                .P32_RMZ_POS_IZNOSSABODOVA = 0
                .P34_RMZ_MJESEC_PUMPA = 0
                .P35_RMZ_GODINA_PISTOLJ = 0
                .P38_RMZ_FAKIZNOS = 0
                .P39_RMZ_FAKPOPUST = 0
            Else
                .P28_RMZ_POS_KASA = GVZag.GetFocusedRowCellValue(colRMZ_POS_KASA)
                .P29_RMZ_POS_SMJENA = GVZag.GetFocusedRowCellValue(colRMZ_POS_SMJENA)
                .P30_RMZ_POS_STATUS = GVZag.GetFocusedRowCellValue(colRMZ_POS_STATUS)
                .P31_RMZ_POS_STOL = GVZag.GetFocusedRowCellValue(colRMZ_POS_STOL)
                .P32_RMZ_POS_IZNOSSABODOVA = GVZag.GetFocusedRowCellValue(colRMZ_POS_IZNOSSABODOVA)
                .P34_RMZ_MJESEC_PUMPA = GVZag.GetFocusedRowCellValue(colRMZ_MJESEC_PUMPA)
                .P35_RMZ_GODINA_PISTOLJ = GVZag.GetFocusedRowCellValue(colRMZ_GODINA_PISTOLJ)
                .P38_RMZ_FAKIZNOS = GVZag.GetFocusedRowCellValue(colRMZ_FAKIZNOS)
                .P39_RMZ_FAKPOPUST = GVZag.GetFocusedRowCellValue(colRMZ_FAKPOPUST)
            End If

            .P33_RMZ_POS_SIFRAOSIGURANJA = txtOznaka.Text

            ' In real estate mode, a blank or non-numeric month or year is replaced with the
            ' current one before conversion. For example, "abc" becomes Month(Now). The status
            ' then comes from the combo instead of the grid.
            If isRealEstate Then
                If txtRMZ_MJESEC_PUMPA.Text = "" OrElse Not IsNumeric(txtRMZ_MJESEC_PUMPA.Text) Then
                    txtRMZ_MJESEC_PUMPA.Text = Month(Now)
                End If
                If txtRMZ_GODINA_PISTOLJ.Text = "" OrElse Not IsNumeric(txtRMZ_GODINA_PISTOLJ.Text) Then
                    txtRMZ_GODINA_PISTOLJ.Text = Year(Now)
                End If
                .P34_RMZ_MJESEC_PUMPA = CInt(txtRMZ_MJESEC_PUMPA.Text.Trim)
                .P35_RMZ_GODINA_PISTOLJ = CInt(txtRMZ_GODINA_PISTOLJ.Text.Trim)

                .P30_RMZ_POS_STATUS = cboRMZ_POS_STATUS.SelectedIndex
            End If
            .P37_RMZ_KNJIZENO = False
            .P40_RMZ_VALUTA = LookUpValuta.EditValue
            .P41_RMZ_USERID = New Guid(GetUser.UserID)
            .P42_RMZ_ISPORUKA_NACIN = cboNacinIsporuke.SelectedIndex
            .P43_RMZ_ISPORUKA_STATUS = cboStatusIsporuke.SelectedIndex
            .P44_RMZ_ISPORUKA_BESPLATNA = ceBesplatnaIsporuka.Checked
            .P45_RMZ_ISPORUKA_BROJ = txtBrojIsporuke.Text

            .P47_RMZ_VOZAC = txtVozac.Text
            .P48_RMZ_NARUDZBA = txtNarudzba.Text
            .P49_RMZ_DATNARUDZBE = deDatumNarudzbe.EditValue

            .F02_SKL_NAZIV = TLV.FocusedNode.GetDisplayText(tlvSKL_NAZIV)
            .F08_OBRJEDNAZIV = lbnObrJed.Text
            .F13_PARTNERNAZIV = lbnKupac.Text
            .F14_KONTOPARNAZIV = lbnKontoPar.Text
            .F15_PRIMALACNAZIV = txtPrimalacOpis.Text

            ' Delivery methods 0 and 1 use localized texts, and any other index uses the combo's
            ' own text.
            Select Case .P42_RMZ_ISPORUKA_NACIN
                Case 0 : .F42_ISPORUKANACIN = LR(1150)
                Case 1 : .F42_ISPORUKANACIN = LR(1151)
                Case Else : .F42_ISPORUKANACIN = cboNacinIsporuke.Text
            End Select

            ' The status text is the index, a dot and a localized label, for example "2." plus
            ' LR(1154). An index outside 0–4 leaves F43 as it was.
            Select Case .P43_RMZ_ISPORUKA_STATUS
                Case 0 : .F43_ISPORUKASTATUS = .P43_RMZ_ISPORUKA_STATUS & "." & LR(1152)
                Case 1 : .F43_ISPORUKASTATUS = .P43_RMZ_ISPORUKA_STATUS & "." & LR(1153)
                Case 2 : .F43_ISPORUKASTATUS = .P43_RMZ_ISPORUKA_STATUS & "." & LR(1154)
                Case 3 : .F43_ISPORUKASTATUS = .P43_RMZ_ISPORUKA_STATUS & "." & LR(2343)
                Case 4 : .F43_ISPORUKASTATUS = .P43_RMZ_ISPORUKA_STATUS & "." & LR(1155)
            End Select

            .F44_TIPPARTNERA = PartnerTipPartnera
        End With

        If gOnlineOffLine = OnlineOffLine.OnLine Then

            ' The online save runs on a background thread. oldID carries the current zagid, which
            ' is the ID SnimiZagEnd later uses to find the row added below.
            Dim Snimi As New classRMSnimiZagAsync(Me, isNew, clZag, Me.Name.ToLower, "", "")
            Snimi.iTip = 1
            ' With no payment methods entered, the warehouse type's default methods are sent.
            ' Otherwise the grid's current view is copied into a new table.
            If dtNP.Rows.Count = 0 Then
                Snimi.pomocniDT = classNaciniPlacanja.VratiDefaultNacinPlacanja(VrstaSkladista)
            Else
                Snimi.pomocniDT = CType(GVNacinPlacanja.DataSource, DataView).ToTable
            End If
            Snimi.oldID = zagid

            SnimiZagThread = New Thread(AddressOf Snimi.SnimiZag)
            SnimiZagThread.Name = "SnimiRMZag"
            SnimiZagThread.IsBackground = True
            SnimiZagThread.Start()

        Else
            'OffLine staff
            clZag.P38_RMZ_FAKIZNOS = zagid
            ' Offline, a new header becomes a new row in the cached tblRMZag table, and an edited
            ' one updates the cached row found by zagid.
            If isNew Then
                classRMOffLine.cachoRM.Tables("tblRMZag").Rows.Add(clZag.DodajDataRow(clZag, classRMOffLine.cachoRM.Tables("tblRMZag").NewRow))
            Else
                clZag.IzmjeniDataRow(clZag, classRMOffLine.cachoRM.Tables("tblRMZag").Rows.Find(zagid))
            End If
            Dim dtP As New DataTable("NP")
            If dtNP.Rows.Count = 0 Then
                dtP = classNaciniPlacanja.VratiDefaultNacinPlacanja(VrstaSkladista)
            Else
                dtP = CType(GVNacinPlacanja.DataSource, DataView).ToTable
            End If

            ' The payment methods are stored offline under the same zagid before the "RM" data is
            ' synced.
            classRMOffLine.DodajNPOffLine(zagid, isNew, dtP)

            dtP.Dispose()
            XML_Sync("RM")
        End If
        Cursor.Current = Cursors.Default

        'ovo je ovdje zbog UI responzivnosti
        If DaLiSnimatiZaglavlje Then
            If isNew Then
                ' isLoading is raised around the insertion so code that checks the flag treats the
                ' new row as loading rather than as a user edit.
                isLoading = True
                dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow))
                isLoading = False
                GCZag.RefreshDataSource()
                ' The new row is found by its ID, focused and selected. Its handle is kept in
                ' myFazRowIndex, which later edits use to update the same row.
                myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, zagid)
                GVZag.ClearSelection()
                GVZag.FocusedRowHandle = myFazRowIndex
                GVZag.SelectRow(myFazRowIndex)
            Else
                clZag.IzmjeniDataRow(clZag, GVZag.GetDataRow(myFazRowIndex))
            End If

            ' Contract items are loaded only online, for the three invoice kinds, when a nonzero
            ' tender is selected.
            If gOnlineOffLine = OnlineOffLine.OnLine AndAlso
                        (vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or
                        vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or
                        vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture) AndAlso
                        GLETenderi.EditValue IsNot Nothing AndAlso
                        GLETenderi.EditValue <> 0 Then

                NapuniUgovorneStavke(GLETenderi.EditValue)
            End If
        End If

        clZag.Dispose()
        Return DaLiSnimatiZaglavlje
    End Function
    Friend Sub SnimiZagEnd(OldID As Integer, newID As Integer, sMessage As String)
        ' LocateByValue returns Integer.MinValue when no row has OldID, so both checks below guard
        ' against a missing row.
        Dim rowIndex As Integer = GVZag.LocateByValue(0, colRMZ_ID, OldID)
        ' A non-empty message means the save failed: the provisional row is removed. A numeric
        ' message is used as an LR text key, and any other message is shown as is.
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If rowIndex <> Integer.MinValue AndAlso rowIndex >= 0 Then GVZag.DeleteRow(rowIndex)
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(sMessage))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If
            Exit Sub
        ElseIf rowIndex <> Integer.MinValue AndAlso rowIndex >= 0 Then
            ' On success, the provisional ID is replaced with the newly assigned one, and adding
            ' items is enabled.
            GVZag.SetRowCellValue(rowIndex, colRMZ_ID, newID)
            btnNovaStavka.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Adds the storno advance invoice created in the advance-invoice list dialog to the header
    ''' table, so it shows in the grid without reloading.
    ''' </summary>
    Private Sub DodajNovuStornoAvansnuCallback(ByVal klasaNoveFakt As classRMZag)
        dtZag.Rows.Add(klasaNoveFakt.DodajDataRow(klasaNoveFakt, dtZag.NewRow))
    End Sub

End Class
