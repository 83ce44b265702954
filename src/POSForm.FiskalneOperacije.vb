' Adds to the point-of-sale form the procedures behind its fiscal and shift-closing actions:
' loading an issued fiscal receipt for reclamation, showing item info, switching non-fiscal mode,
' parking the current receipt in memory, and printing test, interim and daily reports. Device work
' is dispatched on FiskVrstaG to one procedure per printer type, and a type with no matching case
' does nothing. The procedures share form state: bSlobodniRezim must be True before a reclamation
' is loaded and is set back to True when a receipt is saved to memory, while myKupac,
' GCC.DataSource and the print and edit buttons change together. Both shift-closing procedures ask
' a yes or no question, read the answer from gYesNo, and end the shift in the local SQL store or
' on the server depending on POSKasaLokalniSQL.
Partial Public Class POSForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Loads an already issued fiscal receipt, found by the BF number the user types, into the grid
    ''' as a reversed copy so it can be printed or edited as a reclamation. It runs only in free
    ''' mode, and a successful load takes the form out of free mode and enables printing and
    ''' editing.
    ''' </summary>
    Private Sub ReklamiraniProc()
        If Not bSlobodniRezim Then
            WarningMessage(LR(2823, -1))
            Return
        End If
        ' Runs before the prompt, so it happens even if the user then cancels the input box.
        ClearSta(True)
        pozvaniBFZaStorno = InputBox("Unesite broj fiskalnog računa (BF) koji želite reklamirati!", "Unos")
        ' A cancelled or empty input box gives an empty string, so nothing else runs and the
        ' amount is not recalculated.
        If Not String.IsNullOrEmpty(pozvaniBFZaStorno) Then
            Dim dtRacun = New DataTable("POSKasa")
            Dim sPorukaReturn As String = ""
            ' Both lookups take the BF, warehouse and register and report problems as text in
            ' sPorukaReturn; which one is called depends only on POSKasaLokalniSQL.
            If POSKasaLokalniSQL Then
                dtRacun = classPOSKasa.ReklamiraniRacunPoBFu_LokalniSQL(pozvaniBFZaStorno, GetKasa.Skladiste, GetKasa.Kasa, sPorukaReturn, OPAiD_KodStorniranja)
            Else
                dtRacun = classPOSKasa.ReklamiraniRacunPoBFu(pozvaniBFZaStorno, GetKasa.Skladiste, GetKasa.Kasa, sPorukaReturn, OPAiD_KodStorniranja)
            End If
            Dim tmpIznos As Decimal
            ' Online and local-SQL lookups return the receipt rows themselves, so any message here
            ' is treated as an error; the offline branch below reads the message differently.
            If gOnlineOffLine = OnlineOffLine.OnLine Or POSKasaLokalniSQL Then
                If Not String.IsNullOrEmpty(sPorukaReturn) Then
                    WarningMessage(sPorukaReturn)
                    Exit Sub
                End If
                ' An empty result with no message leaves the grid and customer untouched and falls
                ' through to the total.
                If dtRacun.Rows.Count > 0 Then
                    Dim dtRacunZaGCC = New DataTable("POSKasa")
                    ' Clone copies only the columns of the cached tblRMSta layout, not its rows,
                    ' so the new table matches the grid's expected layout while starting empty.
                    dtRacunZaGCC = classRMOffLine.cachoRM.Tables("tblRMSta").Clone
                    For r As Integer = 0 To dtRacun.Rows.Count - 1
                        Dim rowStaNova As DataRow = dtRacunZaGCC.NewRow
                        ' Each copied line gets a fresh RMS_ID from NewInt and RMZ_ID -1, so it is
                        ' not tied to a stored receipt header.
                        rowStaNova("RMS_ID") = NewInt()
                        rowStaNova("RMZ_ID") = -1
                        rowStaNova("RMS_SIFRA") = dtRacun.Rows(r)("RMS_SIFRA")
                        rowStaNova("ART_NAZIV") = dtRacun.Rows(r)("ART_NAZIV")
                        ' Quantities and value columns are negated while unit prices, rates and
                        ' text are copied as they are; a sold line with RMS_IZLAZ 2 and
                        ' RMS_IZLAZMPV 10 becomes -2 and -10 at the same RMS_MPC, so the
                        ' reclamation totals are the negative of the original.
                        rowStaNova("RMS_IZLAZ") = dtRacun.Rows(r)("RMS_IZLAZ") * (-1)
                        rowStaNova("RMS_NC") = dtRacun.Rows(r)("RMS_NC")
                        rowStaNova("RMS_MARZA") = dtRacun.Rows(r)("RMS_MARZA")
                        rowStaNova("RMS_VPC") = dtRacun.Rows(r)("RMS_VPC")
                        rowStaNova("RMS_POREZ") = dtRacun.Rows(r)("RMS_POREZ")
                        rowStaNova("RMS_MPC") = dtRacun.Rows(r)("RMS_MPC")
                        rowStaNova("RMS_IZLAZNV") = dtRacun.Rows(r)("RMS_IZLAZNV") * (-1)
                        rowStaNova("RMS_IZLAZMARZAV") = dtRacun.Rows(r)("RMS_IZLAZMARZAV") * (-1)
                        rowStaNova("RMS_IZLAZVPV") = dtRacun.Rows(r)("RMS_IZLAZVPV") * (-1)
                        rowStaNova("RMS_IZLAZPOREZV") = dtRacun.Rows(r)("RMS_IZLAZPOREZV") * (-1)
                        rowStaNova("RMS_IZLAZMPV") = dtRacun.Rows(r)("RMS_IZLAZMPV") * (-1)
                        rowStaNova("RMS_POPUSTPOS") = dtRacun.Rows(r)("RMS_POPUSTPOS")
                        rowStaNova("RMS_TARIFA") = dtRacun.Rows(r)("RMS_TARIFA")
                        rowStaNova("RMS_POREZPOS") = dtRacun.Rows(r)("RMS_POREZPOS")
                        rowStaNova("RMS_POPUSTV") = dtRacun.Rows(r)("RMS_POPUSTV") * (-1)
                        rowStaNova("RMS_POPUSTOPIS") = dtRacun.Rows(r)("RMS_POPUSTOPIS")
                        rowStaNova("RMS_POPUSTRACUNICA") = dtRacun.Rows(r)("RMS_POPUSTRACUNICA")
                        rowStaNova("ART_POS_PLUKASE") = dtRacun.Rows(r)("ART_POS_PLUKASE")
                        rowStaNova("ART_JM") = dtRacun.Rows(r)("ART_JM")
                        rowStaNova("RMS_UNESENIBARKOD") = dtRacun.Rows(r)("RMS_UNESENIBARKOD")
                        rowStaNova("ART_GRUPA") = dtRacun.Rows(r)("ART_GRUPA")
                        dtRacunZaGCC.Rows.Add(rowStaNova)
                    Next
                    ' The grid repaints from the new table before its column summary is read at
                    ' the end.
                    GCC.DataSource = dtRacunZaGCC
                    GCC.RefreshDataSource()
                    ' Customer data is taken from the first row only; nullable fields go through
                    ' NullToPrazno, while partner code, name and VAT book are assigned directly.
                    myKupac.Kupac = dtRacun.Rows(0)("RMZ_PARTNER")
                    myKupac.NazivKupca = dtRacun.Rows(0)("P_NAZIV")
                    myKupac.KnjigaKIFKupac = dtRacun.Rows(0)("RMZ_PDVKNJIGA")
                    myKupac.KupacUpozorenje = ""
                    myKupac.DPOKupac = 0
                    myKupac.ObrJedPartner = NullToPrazno(dtRacun.Rows(0)("RMZ_OBRJED"))
                    myKupac.KontoPar = NullToPrazno(dtRacun.Rows(0)("RMZ_KONTOPAR"))
                    myKupac.Primalac = NullToPrazno(dtRacun.Rows(0)("RMZ_PRIMALAC"))
                    myKupac.PrimalacOpis = NullToPrazno(dtRacun.Rows(0)("RMZ_PRIMALACOPIS"))
                    myKupac.JIB = NullToPrazno(dtRacun.Rows(0)("P_JIB"))
                    myKupac.PIB = NullToPrazno(dtRacun.Rows(0)("P_PIB_LK"))
                    myKupac.ZIP = NullToPrazno(dtRacun.Rows(0)("P_ZIP"))
                    myKupac.Grad = NullToPrazno(dtRacun.Rows(0)("G_GRADIME"))
                    myKupac.Adresa = NullToPrazno(dtRacun.Rows(0)("P_ULICA"))
                    myKupac.DrzavaKupac = 0
                    ' The OPAID value stored with the found receipt replaces what
                    ' OPAiD_KodStorniranja held, with NullToInt64 handling a null column.
                    OPAiD_KodStorniranja = NullToInt64(dtRacun.Rows(0)("OPAID_ZaReklamirani"))
                    ' UnosPartnera 0 shows the partner code and name; 1 shows the recipient code
                    ' but loads the partner's name through classPartneri, disposing it right
                    ' after; any other value leaves both fields unchanged.
                    If GetKasa.UnosPartnera = 0 Then
                        txtKupac.Text = myKupac.Kupac
                        lbnKupac.Text = myKupac.NazivKupca
                    ElseIf GetKasa.UnosPartnera = 1 Then
                        txtKupac.Text = myKupac.Primalac
                        cPartner = New classPartneri(myKupac.Kupac)
                        lbnKupac.Text = cPartner.Naziv
                        cPartner.Dispose()
                    End If
                    ' Leaving free mode makes the check at the top reject another reclamation
                    ' until RacunUMemorijuProc sets the flag back to True.
                    bSlobodniRezim = False
                    NavBarPrint.Enabled = True
                    NavBarIzmjeni.Enabled = True
                    btnPrint.Enabled = True
                    btnIzmjeni.Enabled = True
                End If
            Else
                If Not String.IsNullOrEmpty(sPorukaReturn) Then
                    ' Offline, the lookup reports success as RMZ_ID: followed by the header id;
                    ' RMZ_ID:42 gives zagID 42 because the prefix is seven characters. Any other
                    ' text is shown as a warning and ends the procedure.
                    If sPorukaReturn.StartsWith("RMZ_ID:") Then
                        zagID = CInt(sPorukaReturn.Substring(7))
                    Else
                        WarningMessage(sPorukaReturn)
                        Exit Sub
                    End If
                    ' Offline the returned table is bound directly, without the per-line copy done
                    ' in the online branch.
                    GCC.DataSource = dtRacun
                    ' Rows.Find looks the header up by the primary key of the cached tblRMZag; if
                    ' nothing is found the customer keeps its previous values but the form still
                    ' leaves free mode.
                    Dim rowZa As DataRow = classRMOffLine.cachoRM.Tables("tblRMZag").Rows.Find(zagID)
                    If rowZa IsNot Nothing Then
                        myKupac.Kupac = rowZa("RMZ_PARTNER")
                        myKupac.NazivKupca = rowZa("PartnerNaziv")
                        myKupac.KnjigaKIFKupac = rowZa("RMZ_PDVKNJIGA")
                        myKupac.KupacUpozorenje = ""
                        myKupac.DPOKupac = 0
                        myKupac.ObrJedPartner = rowZa("RMZ_OBRJED")
                        myKupac.KontoPar = rowZa("RMZ_KONTOPAR")
                        myKupac.Primalac = rowZa("RMZ_PRIMALAC")
                        myKupac.PrimalacOpis = rowZa("RMZ_PRIMALACOPIS")
                        ' Here identity and address come from a classPartneri lookup instead of
                        ' the result table, and DrzavaKupac gets the partner's country instead of
                        ' 0.
                        cPartner = New classPartneri(CStr(rowZa("RMZ_PARTNER")))
                        myKupac.JIB = cPartner.JIB
                        myKupac.PIB = cPartner.PIB_LK
                        myKupac.ZIP = cPartner.Zip
                        myKupac.Grad = cPartner.GradIme
                        myKupac.Adresa = cPartner.Ulica
                        myKupac.DrzavaKupac = cPartner.DrzavaPartnera
                        cPartner.Dispose()
                    End If
                    If GetKasa.UnosPartnera = 0 Then
                        txtKupac.Text = myKupac.Kupac
                        lbnKupac.Text = myKupac.NazivKupca
                    ElseIf GetKasa.UnosPartnera = 1 Then
                        txtKupac.Text = myKupac.Primalac
                        cPartner = New classPartneri(myKupac.Kupac)
                        lbnKupac.Text = cPartner.Naziv
                        cPartner.Dispose()
                    End If
                    bSlobodniRezim = False
                    NavBarPrint.Enabled = True
                    NavBarIzmjeni.Enabled = True
                    btnPrint.Enabled = True
                    btnIzmjeni.Enabled = True
                End If
            End If
            ' Reached whenever a BF was entered and no warning ended the procedure; the shown
            ' amount is the grid's sum of RMS_IZLAZMPV passed through FMDec with two decimals,
            ' negative after an online reclamation.
            tmpIznos = colRMS_IZLAZMPV.SummaryItem.SummaryValue.ToString()
            PostaviIznos(FMDec(tmpIznos, 2))
            ' Focus moves to the panel and then to the code field, with its text selected so the
            ' next entry replaces it.
            UnosDokPanel.Focus()
            txtSifra.Focus()
            txtSifra.Select()
            txtSifra.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Opens the item info form, or does nothing if the user's mnuMP right for the current company
    ''' is 0. With no code it opens non-modally for browsing; with a code it opens modally and can
    ''' fill the sale line through ArtikalPuniCallBack.
    ''' </summary>
    Private Sub ArtikalInfoProc(ByVal ZaSifru As String)
        If GetUser.UserRights.Item(gFirmaGUID).mnuMP = 0 Then
            Exit Sub
        End If
        SetHourGlass(True)
        Dim frm As New RMArtikalInfoForm()
        If String.IsNullOrEmpty(ZaSifru) Then
            frm.VrstaPoziva = VrstaPozivaEnum.BezOznake
            frm.prosljedjenaSifra = ZaSifru
            ' The form becomes an MDI child when this form is one and is otherwise owned by this
            ' form; it is not disposed here because it stays open after the call returns.
            If MdiParent IsNot Nothing Then
                frm.MdiParent = Me.MdiParent
                frm.Show()
            Else
                frm.Show(Me)
            End If
        Else
            frm.VrstaPoziva = VrstaPozivaEnum.Sifra
            frm.prosljedjenaSifra = ZaSifru
            ' Set before ShowDialog so the info form can hand the chosen item back while it is
            ' open.
            frm.SetArtikalPuniCallBack = AddressOf ArtikalPuniCallBack
            Dim RetDailog As Windows.Forms.DialogResult = frm.ShowDialog()
            ' Any result other than OK, including closing the window, clears the typed code and
            ' its label.
            If RetDailog <> Windows.Forms.DialogResult.OK Then
                txtSifra.Text = String.Empty
                lbnSifra.Text = String.Empty
            End If
            frm.Close()
            frm.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Prints a non-fiscal test text on the configured fiscal printer once fiscalization is
    ''' confirmed as set up.
    ''' </summary>
    Private Sub NefiskalniTekstProc()
        If Not bFiskalizacijaOK Then
            WarningMessage(LR(2269, -1))
            Exit Sub
        End If
        Select Case FiskVrstaG
            Case FiskalniPrinter.TRING
                Call Test_TRING()
            Case FiskalniPrinter.NSC
                Call Test_NSC()
            Case FiskalniPrinter.PELDETIXTremol
                Call Test_PELDETIXTremol()
            Case FiskalniPrinter.ERP
                Call Test_ERP()
            Case FiskalniPrinter.HCP
                Call Test_HCP()
            Case FiskalniPrinter.FLINK
                Call Test_FLINK()
            Case FiskalniPrinter.FISLINK
                Call Test_FISLINK()
            Case FiskalniPrinter.CONFIG
                Call Test_Config()
            Case FiskalniPrinter.RSAPI
                Call Test_RSAPI()
        End Select
    End Sub

    ''' <summary>
    ''' Makes an interim cut on the fiscal device and, if the user confirms, ends the current shift;
    ''' the form then closes.
    ''' </summary>
    Private Sub PresjekStanjaProc()
        Dim IzvPresjek = New HelpTotal With {.Vrsta = 0}
        If Not bFiskalizacijaOK Then
            WarningMessage(LR(2269, -1))
            Exit Sub
        End If
        ' POS_ENABLEGUEST 0 puts the question about this register only, otherwise about the whole
        ' shop; the answer lands in gYesNo but is read only after the device report, so the cut is
        ' printed whatever the user chooses.
        If drSkladPOS("POS_ENABLEGUEST") = 0 Then
            ShowYesNo("Da li želite napraviti presjek smjene i otvoriti novu smjenu na kasi?", "", "lorneTra EDI", False)
        Else
            ShowYesNo("Da li želite napraviti presjek smjene i otvoriti novu smjenu u cijeloj prodavnici?", "", "lorneTra EDI", False)
        End If
        Select Case FiskVrstaG
            Case FiskalniPrinter.TRING
                Call PresjekStanja_TRING()
            Case FiskalniPrinter.NSC
                Call PresjekStanja_NSC()
            Case FiskalniPrinter.PELDETIXTremol
                Call PresjekStanja_PELDETIX()
            Case FiskalniPrinter.ERP
                Call PresjekStanja_ERP()
            Case FiskalniPrinter.HCP
                Call PresjekStanja_HCP()
            Case FiskalniPrinter.FLINK
                Call PresjekStanja_FLINK()
            Case FiskalniPrinter.FISLINK
                Call PresjekStanja_FISLINK()
            Case FiskalniPrinter.DOS
                Call PresjekStanja_DOS()
            Case FiskalniPrinter.CONFIG
                Call PresjekStanja_Config()
        End Select
        ' On NO the shift stays open, and only a pump licence records that a cut was made without
        ' closing it.
        If gYesNo = ENUM_YES_NO.NO Then
            If POSKasaVrsta = POSKasaLicenca.PUMPE Then
                classPOSKasa.POS_PresjekUradjenBezZakljucenjaSMjene(GetKasa.Skladiste, GetKasa.Kasa)
            End If
        Else
            ' The local-SQL path first runs RazmjenaProc, then ends the shift locally and shows
            ' the end-of-shift receipt check in a notepad window; otherwise the shift is ended on
            ' the server.
            If POSKasaLokalniSQL Then
                Call RazmjenaProc(False, True)
                classPOSKasa.POS_KrajSmjene_LokalniSQL_POS(GetKasa.Skladiste, GetKasa.Kasa, drSkladPOS("POS_ENABLEGUEST"))
                MyNotePad(classPOSKasa.POS_ProvjeraRacuna_KrajSmjene(GetKasa.Skladiste, gPOSSmjena))
            Else
                classPOSKasa.POS_KrajSmjene(GetKasa.Skladiste, GetKasa.Kasa, drSkladPOS("POS_ENABLEGUEST"))
            End If
        End If
        IzvPresjek.Vrsta = 0
        ' Set to 1 here and to 2 by DnevniIzvjestajProc, recording which of the two closings ran.
        bTotaliNaPocetkuSmjena = 1
        ' With Vrsta left at 0 the form closes; under a pump licence the hourglass cursor is reset
        ' first.
        If POSKasaVrsta = POSKasaLicenca.PUMPE Then
            SetHourGlass(True)
            sTotaliTekst = ""
            If IzvPresjek.Vrsta = 1 Then
                Dim HelpTemp = New HelpTotalTemp With {.Total = IzvPresjek}
                HelpTemp.Pumpe = New classPumpePOS(Me, Name)
                pumpeTotaliThread = New System.Threading.Thread(AddressOf HelpTemp.Pokreni)
                pumpeTotaliThread.Name = "Totali"
                pumpeTotaliThread.IsBackground = True
                pumpeTotaliThread.Start()
            Else
                SetHourGlass(False)
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Prints the daily fiscal report and ends the shift, then either starts reading pump
    ''' totalizers in the background or offers to quit the program.
    ''' </summary>
    Private Sub DnevniIzvjestajProc()
        Dim DnevniIzvjestaj As New HelpDnevnik With {.Vrsta = 0}
        ' Runs before the confirmation, so the data exchange and end-of-shift check happen even if
        ' the user then answers NO.
        If POSKasaLokalniSQL Then
            Call RazmjenaProc(False, True)
            MyNotePad(classPOSKasa.POS_ProvjeraRacuna_KrajSmjene(GetKasa.Skladiste, gPOSSmjena))
        End If
        ' Wording depends on the printer type and on POS_ENABLEGUEST; in shop-wide mode the user
        ' is told not to issue receipts until every device in the shop is closed.
        If FiskVrstaG = FiskalniPrinter.DOS Then
            If drSkladPOS("POS_ENABLEGUEST") = 0 Then
                ShowYesNo("Da li ste sigurni da želite odštampati dnevni izvještaj i zaključiti kasu?", "", "lorneTra EDI", False)
            Else
                ShowYesNo("Štampa dnevnog izvještaja i zaključenje smjene u prodavnici." & vbNewLine & "Nemojte praviti nove račune dok ne zaključite sve uređaje u prodavnici.", "Da li želite nastaviti?", "lorneTra EDI", False)
            End If
        Else
            If drSkladPOS("POS_ENABLEGUEST") = 0 Then
                ShowYesNo("Da li ste sigurni da želite odštampati dnevni izvještaj i zaključiti fiskalni uređaj?", "", "lorneTra EDI", False)
            Else
                ShowYesNo("Štampa dnevnog izvještaja i zaključenje smjene u prodavnici." & vbNewLine & "Nemojte praviti nove račune dok ne zaključite sve uređaje u prodavnici.", "Da li želite nastaviti?", "lorneTra EDI", False)
            End If
        End If
        ' Any answer other than NO continues, and the fiscalization check comes only after the
        ' question, so a declined run never shows that warning.
        If gYesNo <> ENUM_YES_NO.NO Then
            If Not bFiskalizacijaOK Then
                WarningMessage(LR(2269, -1))
                Exit Sub
            End If
            Select Case FiskVrstaG
                Case FiskalniPrinter.TRING
                    Call DnevniIzvjestaj_TRING()
                Case FiskalniPrinter.NSC
                    Call DnevniIzvjestaj_NSC()
                Case FiskalniPrinter.PELDETIXTremol
                    Call DnevniIzvjestaj_PELDETIX()
                Case FiskalniPrinter.ERP
                    Call DnevniIzvjestaj_ERP()
                Case FiskalniPrinter.HCP
                    Call DnevniIzvjestaj_HCP()
                Case FiskalniPrinter.FLINK
                    Call DnevniIzvjestaj_FLINK()
                Case FiskalniPrinter.FISLINK
                    Call DnevniIzvjestaj_FISLINK()
                Case FiskalniPrinter.DOS
                    Call DnevniIzvjestaj_DOS(False)
                Case FiskalniPrinter.CONFIG
                    Call DnevniIzvjestaj_Config()
            End Select
            ' The shift ends in the same store the register works against, with POS_ENABLEGUEST
            ' passed along as in PresjekStanjaProc.
            If POSKasaLokalniSQL Then
                classPOSKasa.POS_KrajSmjene_LokalniSQL_POS(GetKasa.Skladiste, GetKasa.Kasa, drSkladPOS("POS_ENABLEGUEST"))
            Else
                classPOSKasa.POS_KrajSmjene(GetKasa.Skladiste, GetKasa.Kasa, drSkladPOS("POS_ENABLEGUEST"))
            End If
            DnevniIzvjestaj.Vrsta = 0
            ' 2 here against 1 in PresjekStanjaProc.
            bTotaliNaPocetkuSmjena = 2
            If POSKasaVrsta = POSKasaLicenca.PUMPE Then
                SetHourGlass(True)
                '==========================================================
                'Otvaranje uzimanje totalizatora pumpnih terminala (ini fajl) 
                '==========================================================
                Try
                    ' The file name is appended straight to PumpeTotali, so that setting has to
                    ' end with a path separator; when the file exists, Vrsta 2 selects the
                    ' background totalizer read.
                    If System.IO.File.Exists(GetKasa.PumpeTotali & "totalizatori.ini") Then
                        PrikaziProgresFormu("Preuzimanje totala pumpe...molimo pričekajte!")
                        DnevniIzvjestaj.Vrsta = 2
                    End If
                Catch ex As Exception
                    SetHourGlass(False)
                End Try
                sTotaliTekst = ""
                If DnevniIzvjestaj.Vrsta <> 0 Then
                    Dim HelpTemp = New HelpDnevnikTemp With {.Dnevnik = DnevniIzvjestaj}
                    If FiskVrstaG = FiskalniPrinter.TRING Then
                        ' For this printer type the UI thread waits before the read: one second
                        ' when gTRINGSign sorts ordinally after AC, nine seconds otherwise; AD
                        ' waits one second, while AB or AC wait nine. The loop sleeps 1 ms per
                        ' pass, so the form does not respond meanwhile.
                        If String.CompareOrdinal(gTRINGSign, "AC") > 0 Then
                            Dim Rok = DateAdd(DateInterval.Second, 1, Date.Now)
                            Do
                                System.Threading.Thread.Sleep(1)
                            Loop While Date.Now <= Rok
                        Else
                            Dim Rok = DateAdd(DateInterval.Second, 9, Date.Now)
                            Do
                                System.Threading.Thread.Sleep(1)
                            Loop While Date.Now <= Rok
                        End If
                    End If
                    ' Old totalizer rows are removed so the thread fills dtTotalizatori from
                    ' empty.
                    If dtTotalizatori.Rows.Count > 0 Then
                        dtTotalizatori.Rows.Clear()
                    End If
                    HelpTemp.Pumpe = New classPumpePOS(Me, Name)
                    pumpeTotaliThread = New System.Threading.Thread(AddressOf HelpTemp.Pokreni)
                    pumpeTotaliThread.Name = "Totali"
                    ' A background thread does not keep the process alive, so quitting the program
                    ' also ends the read.
                    pumpeTotaliThread.IsBackground = True
                    pumpeTotaliThread.Start()
                Else
                    SetHourGlass(False)
                    ' NO closes only this form; any other answer calls Application.Exit and then
                    ' End, which stops the process at once.
                    ShowYesNo("Da li želite zatvoriti program sada?", "", "lorneTra EDI", False)
                    If gYesNo = ENUM_YES_NO.NO Then
                        Me.Close()
                    Else
                        Application.Exit()
                        End
                    End If
                End If
            Else
                ShowYesNo("Da li želite zatvoriti program sada?", "", "lorneTra EDI", False)
                If gYesNo = ENUM_YES_NO.NO Then
                    Me.Close()
                Else
                    Application.Exit()
                    End
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Toggles non-fiscal mode; image index 3 marks it on and 2 off, on both the button and the
    ''' navigation item. Switching it off while online asks PripremiDTKnjizenja for invoices and, if
    ''' any rows come back, opens the summary invoice print form for this warehouse.
    ''' </summary>
    Private Sub NefiskalniRezimProc()
        If bNefiskalniRezim = False Then
            bNefiskalniRezim = True
            btnNefiskalniRezim.ImageIndex = 3
            NavBarRezimNefisk.SmallImageIndex = 3
            NavBarRezimNefisk.LargeImageIndex = 3
        Else
            SetHourGlass(True)
            bNefiskalniRezim = False
            btnNefiskalniRezim.ImageIndex = 2
            NavBarRezimNefisk.SmallImageIndex = 2
            NavBarRezimNefisk.LargeImageIndex = 2
            If gOnlineOffLine = OnlineOffLine.OnLine Then
                Dim DTKnjizenja = New DataTable("Fakture")
                DTKnjizenja = PripremiDTKnjizenja()
                If DTKnjizenja.Rows.Count > 0 Then
                    ' Using disposes the modal form once the dialog closes; offline or with no
                    ' rows nothing is shown.
                    Using frmFaktureZbirno As New FaktureZbirnoPrintForm
                        frmFaktureZbirno.myKonto = GetKasa.Skladiste
                        frmFaktureZbirno.myPOSPoziv = True
                        frmFaktureZbirno.myPosiljalac = "Fakture"
                        frmFaktureZbirno.DTKnjizenja = DTKnjizenja
                        frmFaktureZbirno.ShowDialog(Me)
                    End Using
                End If
            End If
            SetHourGlass(False)
        End If
    End Sub

    ''' <summary>
    ''' Saves the current receipt to memory through SnimiRacunUMemoriju and, if that succeeds,
    ''' resets the form for a new sale; an empty grid does nothing.
    ''' </summary>
    Private Sub RacunUMemorijuProc()
        If gView.RowCount = 0 Then Exit Sub
        Dim tmpClassPOSKasa = New classPOSKasa
        Dim sPorukaReturn As String = ""
        Dim IDKartice As Integer = 0
        ' A card contact ID is sent only with the consumer-card licence and a non-empty card
        ' number; otherwise 0 is passed.
        If ImaLicencuPotrosackeKartice() Then
            If myKontakt.brojKartice <> "" Then
                IDKartice = myKontakt.kontaktID
            End If
        End If
        Dim SnimljenRacunUSQLMemoriju As Boolean = tmpClassPOSKasa.SnimiRacunUMemoriju(myKupac, GCC.DataSource, GetKasa.Skladiste, GetKasa.Kasa, IDKartice, sPorukaReturn)
        ' A returned message is shown even when the save succeeded.
        If Not String.IsNullOrEmpty(sPorukaReturn) Then
            WarningMessage(sPorukaReturn)
        End If
        ' Only a successful save clears the sale; on failure the grid, customer and card stay as
        ' they were.
        If SnimljenRacunUSQLMemoriju Then
            IzmjenaDokPanel.HideImmediately()
            IzmjenaDokPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
            NavBarIzmjeni.Enabled = False
            NavBarPrint.Enabled = False
            btnPrint.Enabled = False
            btnIzmjeni.Enabled = False
            PlacanjePanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
            PlacanjePanel.HideImmediately()
            btnPreracunPopusta.Visible = False
            bPrintMod = False
            lblKusur.Visible = False
            ' Returning to free mode and clearing pozvaniBFZaStorno lets ReklamiraniProc load the
            ' next reclamation.
            bSlobodniRezim = True
            pozvaniBFZaStorno = String.Empty
            ClearSta(True)
            PostaviIznos(FMDec(0D, 2))
            UnosDokPanel.Focus()
            ' Focus goes to the customer field when it is shown, otherwise to the code field.
            If txtKupac.Visible Then
                txtKupac.Focus()
                txtKupac.Select()
                txtKupac.SelectAll()
            Else
                txtSifra.Focus()
                txtSifra.Select()
                txtSifra.SelectAll()
            End If
            ' The grid is unbound before BindOsnovniGrid, and new customer and contact structures
            ' replace the old ones, so nothing from the saved receipt carries into the next sale.
            GCC.DataSource = Nothing
            BindOsnovniGrid()
            myKupac = New KupacPrimalacStrukturaPOS
            zadnjaAkcijaPreracunPopusta = 0

            myKontakt = New KontaktStruktura
            lyonessCardIDpolje = String.Empty
            ' The reminder button follows the licences: the consumer-card licence gives one colour
            ' and label, no licence another, and the LoyaltyTabCO licence, checked last, overrides
            ' both with a two-colour scheme and its own label.
            If ImaLicencuPotrosackeKartice() Then
                btnLyonessReminder.Appearance.BackColor = Color.RosyBrown
                btnLyonessReminder.Text = "Klub Potrošača"
            Else
                btnLyonessReminder.Appearance.BackColor = Color.White
                btnLyonessReminder.Text = "Cashback Kartica"
            End If
            If ImaLicencuLoyaltyTabCO() Then
                btnLyonessReminder.Appearance.BackColor = Color.AliceBlue
                btnLyonessReminder.Appearance.BackColor2 = Color.DarkBlue
                btnLyonessReminder.Text = "Klub Potrošača"
            End If
            txtBFStorna.Text = String.Empty
            chkZbirna.Checked = False
        End If
    End Sub

End Class
