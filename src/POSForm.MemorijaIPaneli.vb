' Handles several actions on the POS form: reloading a bill held in memory into the item grid,
' building a bill from a pro-forma invoice entered by number, depositing cash into the configured
' fiscal device, sending pending bills to the remote exchange service, raising rights through an
' admin login dialog, and keeping dock panels in step with their menu check items. Both
' bill-loading routines follow the same path. They run only while bSlobodniRezim is True, bind
' rows to GCC, fill myKupac and the customer boxes, then set bSlobodniRezim to False and enable
' print and edit. Last, they recompute the shown total from the grid summary. The panel handlers
' share isLoading as a re-entry guard.
Imports System.Text
Imports System.Threading
Imports Microsoft.PointOfService

Partial Public Class POSForm
    Inherits DevExpress.XtraEditors.XtraForm

    '---------------------------------------------------------------

    'prava prodavača

    Private Sub RacunIzMemorijeProc()
        ' Loading is refused while bSlobodniRezim is False. The flag is cleared below once a bill
        ' is loaded, so a second load stays blocked until other code sets it back to True.
        If bSlobodniRezim = False Then
            WarningMessage(LR(2823)) 'Zatvori trenutni račun !!!
            Exit Sub
        End If

        Dim dtObrisaniRacun As DataTable = New DataTable("POSKasa")
        Dim cKasa As classPOSKasa = New classPOSKasa
        ' The code below reads myKupac and myKontakt after this call, so it relies on
        ' UcitajRacunIzMemorije to fill them along with the returned rows.
        dtObrisaniRacun = cKasa.UcitajRacunIzMemorije(GetKasa.Skladiste, GetKasa.Kasa, myKupac, myKontakt)
        ' When no rows come back, the grid and customer are left untouched, but the memory cache
        ' entry is still deleted at the end of the method.
        If dtObrisaniRacun.Rows.Count > 0 Then
            GCC.DataSource = dtObrisaniRacun
            ClearSta(True)
            ' An empty customer code resets to a blank customer. Otherwise UnosPartnera chooses
            ' what is shown: 0 shows the customer code and name, and 1 shows the recipient. Any
            ' other value leaves both boxes as they were.
            If myKupac.Kupac = "" Then
                PostaviPraznogKupca()
            Else
                If GetKasa.UnosPartnera = 0 Then
                    txtKupac.Text = myKupac.Kupac
                    lbnKupac.Text = myKupac.NazivKupca
                ElseIf GetKasa.UnosPartnera = 1 Then
                    txtKupac.Text = myKupac.Primalac
                    ' A recipient that is not in the cached partners shows no name.
                    lbnKupac.Text = NullToPrazno(classPartneri.cachePartneri.Rows.Find(myKupac.Primalac)?.Item("P_NAZIV"))
                End If
            End If

            ' Marks a bill as open, which blocks the memory and pro-forma loads until the flag
            ' returns to True, and enables printing and editing for the loaded rows.
            bSlobodniRezim = False
            NavBarPrint.Enabled = True
            NavBarIzmjeni.Enabled = True
            btnPrint.Enabled = True
            btnIzmjeni.Enabled = True

            'LyonessClub kartica
            myArtikalStruktura = Nothing
            ' Card details are restored only when the licence check passes and a card number was
            ' stored. A vrstaBodoviPopust of 1 colours the button yellow, and any other value
            ' colours it turquoise. The caption is the card number and group joined by a space.
            If ImaLicencuPotrosackeKartice() = True Then
                If myKontakt.brojKartice <> "" Then
                    lyonessCardIDpolje = myKontakt.brojKartice
                    If myKontakt.vrstaBodoviPopust = 1 Then
                        btnLyonessReminder.Appearance.BackColor = Color.Yellow
                    Else
                        btnLyonessReminder.Appearance.BackColor = Color.Turquoise
                    End If
                    btnLyonessReminder.Text = myKontakt.brojKartice + " " + CStr(myKontakt.grupaKartice)
                End If
            End If

            ' The total is read from the MPV column's summary after rebinding, so it reflects the
            ' rows just loaded, and is passed to PostaviIznos rounded to two decimals.
            Dim dNewTotal As Decimal = CDec(colRMS_IZLAZMPV.SummaryItem.SummaryValue.ToString)
            PostaviIznos(FMDec(dNewTotal, 2))

            ' Focus moves to the panel first and then to the code box, with its text selected, so
            ' the next keystrokes start a new item code.
            UnosDokPanel.Focus()
            txtSifra.Focus()
            txtSifra.SelectAll()
        End If

        ' Runs whenever the open-bill guard passed, whether or not rows were found.
        Cache_Delete("POSM", True)
    End Sub

    Private Sub IzlazProc()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cash can be deposited only after fiscalisation succeeded. The amount is then handed to the
    ''' routine for the device type in FiskVrstaG.
    ''' </summary>
    Private Sub UbaciNovac_u_Fiskalni(ByVal iznosUnos As Decimal)
        If bFiskalizacijaOK = False Then
            WarningMessage(LR(2269))
            Exit Sub
        End If

        Select Case FiskVrstaG
            Case FiskalniPrinter.TRING
                UnosNovca_TRING(iznosUnos)
            Case FiskalniPrinter.NSC
                UnosNovca_NSC(iznosUnos)
            Case FiskalniPrinter.PELDETIXTremol
                UnosNovca_PELDETIX(iznosUnos)
            Case FiskalniPrinter.ERP
                UnosNovca_ERP(iznosUnos)
            Case FiskalniPrinter.HCP
                UnosNovca_HCP(iznosUnos)
            Case FiskalniPrinter.FLINK
                UnosNovca_FLINK(iznosUnos)
            Case FiskalniPrinter.FISLINK
                UnosNovca_FISLINK(iznosUnos)
            Case FiskalniPrinter.CONFIG
                UnosNovca_Config(iznosUnos)
            Case Else
                ' Any device type not listed above gets this message and no deposit is made.
                OKMessage("Ova opcija je samo za unos novca u fiskalne uređaje!")
        End Select
    End Sub

    ''' <summary>
    ''' Builds a new bill from an existing pro-forma. Each of its items is copied into a fresh grid
    ''' table, its customer is taken over, and any separate table of stock to deduct is kept for
    ''' later use.
    ''' </summary>
    Private Sub RacunIzPredracunaProc()
        Dim dtPZR As DataTable = New DataTable("Racun")
        Dim dsPZR As DataSet = New DataSet("Predracun")
        Dim sBrPredracuna As String = ""
        Dim iPOSStol As Integer = 0

        If bSlobodniRezim = False Then
            WarningMessage(LR(2823)) 'Zatvori trenutni račun !!!
            Exit Sub
        End If

        ' The option is available only online; offline, the user just gets the unavailable-option
        ' notice.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' ClearSta runs before the prompt, so it takes effect even when the user then cancels.
            ClearSta(True)
            sBrPredracuna = InputBox("Unesite broj predračuna od kojeg želite kreirati račun!", "Broj predračuna", "")
            ' InputBox returns an empty string on Cancel, which ends the action here.
            If String.IsNullOrEmpty(sBrPredracuna) Then
                Exit Sub
            Else
                'neka za sada bude u glavnoj bazi                
                Dim sMsg As String = ""
                ' POSKasaLokalniSQL selects the source. Both calls report problems through sMsg,
                ' and any message aborts before the grid is changed.
                If POSKasaLokalniSQL = True Then
                    dsPZR = classPOSKasa.RacunIzPredracunaPOS_LokalniSQL(sBrPredracuna, GetKasa.Skladiste, sMsg)
                Else
                    dsPZR = classPOSKasa.RacunIzPredracunaPOS2(sBrPredracuna, GetKasa.Skladiste, sMsg)
                End If
                If String.IsNullOrEmpty(sMsg) = False Then
                    WarningMessage(sMsg)
                    Exit Sub
                End If
                If dsPZR.Tables.Count = 0 Then
                    Exit Sub
                End If
                dtPZR = dsPZR.Tables(0).Copy
                If dtPZR Is Nothing Then
                    Exit Sub
                End If

                ' When the second table is absent, the flag and table are reset, so data from an
                ' earlier pro-forma does not carry over to this bill.
                If dsPZR.Tables.Count > 1 Then  'ima neprihodovani materijal za skinuti lager
                    dtNP_od_Predracuna = dsPZR.Tables(1).Copy
                    bDoneseniNPizPredracuna = True
                Else
                    bDoneseniNPizPredracuna = False
                    dtNP_od_Predracuna = Nothing
                End If

                Dim sMsg2 As String = "" 'poruka koja se vadi tijekom institucije artikla na računu

                Dim sbJedanArtikliHaveNoStock As New StringBuilder
                If dtPZR.Rows.Count > 0 Then
                    ' Header values are read from the first row only. The table number is stored
                    ' further down in zadnjaAkcijaPreracunPopusta.
                    iPOSStol = dtPZR.Rows(0).Item("RMZ_POS_STOL")
                    izPredracuna_RMZID = dtPZR.Rows(0).Item("RMZ_ID")

                    Dim dtPOSKasa As DataTable
                    dtPOSKasa = New DataTable("POSKasa")
                    ' Clone copies only the schema of the cached tblRMSta, so the grid gets the
                    ' same columns as a normal bill; the table created on the line above is
                    ' replaced.
                    dtPOSKasa = classRMOffLine.cachoRM.Tables("tblRMSta").Clone()

                    For j As Integer = 0 To dtPZR.Rows.Count - 1
                        Dim drNew As DataRow = dtPOSKasa.NewRow
                        ' Each row gets a new id from NewInt and an RMZ_ID of -1, so it is not
                        ' tied to the pro-forma header. Nullable source columns go through the
                        ' NullTo helpers, and the rest are copied as they are.
                        drNew.Item("RMS_ID") = NewInt()
                        drNew.Item("RMZ_ID") = -1
                        drNew.Item("RMS_SIFRA") = dtPZR.Rows(j).Item("RMS_SIFRA")
                        drNew.Item("ART_KATBR") = NullToPrazno(dtPZR.Rows(j).Item("ART_KATBR"))
                        drNew.Item("ART_NAZIV") = dtPZR.Rows(j).Item("ART_NAZIV")
                        drNew.Item("RMS_IZLAZ") = dtPZR.Rows(j).Item("RMS_IZLAZ")
                        drNew.Item("RMS_NC") = dtPZR.Rows(j).Item("RMS_NC")
                        drNew.Item("RMS_MARZA") = dtPZR.Rows(j).Item("RMS_MARZA")
                        drNew.Item("RMS_VPC") = dtPZR.Rows(j).Item("RMS_VPC")
                        drNew.Item("RMS_POREZ") = dtPZR.Rows(j).Item("RMS_POREZ")
                        drNew.Item("RMS_MPC") = dtPZR.Rows(j).Item("RMS_MPC")
                        drNew.Item("RMS_IZLAZNV") = dtPZR.Rows(j).Item("RMS_IZLAZNV")
                        drNew.Item("RMS_IZLAZMARZAV") = dtPZR.Rows(j).Item("RMS_IZLAZMARZAV")
                        drNew.Item("RMS_IZLAZVPV") = dtPZR.Rows(j).Item("RMS_IZLAZVPV")
                        drNew.Item("RMS_IZLAZPOREZV") = dtPZR.Rows(j).Item("RMS_IZLAZPOREZV")
                        drNew.Item("RMS_IZLAZMPV") = dtPZR.Rows(j).Item("RMS_IZLAZMPV")
                        drNew.Item("RMS_POPUSTPOS") = dtPZR.Rows(j).Item("RMS_POPUSTPOS")
                        drNew.Item("RMS_TARIFA") = dtPZR.Rows(j).Item("RMS_TARIFA")
                        drNew.Item("RMS_POREZPOS") = dtPZR.Rows(j).Item("RMS_POREZPOS")
                        drNew.Item("RMS_POPUSTV") = NullToNula(dtPZR.Rows(j).Item("RMS_POPUSTV"))
                        drNew.Item("RMS_POPUSTOPIS") = NullToPrazno(dtPZR.Rows(j).Item("RMS_POPUSTOPIS"))
                        drNew.Item("RMS_POPUSTRACUNICA") = NullToPrazno(dtPZR.Rows(j).Item("RMS_POPUSTRACUNICA"))
                        drNew.Item("ART_POS_PLUKASE") = dtPZR.Rows(j).Item("ART_POS_PLUKASE")
                        drNew.Item("ART_JM") = NullToPrazno(dtPZR.Rows(j).Item("ART_JM"))
                        drNew.Item("RMS_UNESENIBARKOD") = dtPZR.Rows(j).Item("RMS_UNESENIBARKOD")
                        drNew.Item("RMS_POS_PRINTORDER") = NullToInt32(dtPZR.Rows(j).Item("RMS_POS_PRINTORDER"))
                        drNew.Item("RMS_POS_UDIOZAVODA") = NullToNula(dtPZR.Rows(j).Item("RMS_POS_UDIOZAVODA"))
                        drNew.Item("RMS_SERBR") = NullToPrazno(dtPZR.Rows(j).Item("RMS_SERBR"))
                        drNew.Item("RMS_POS_DOKTOR") = NullToPrazno(dtPZR.Rows(j).Item("RMS_POS_DOKTOR"))
                        drNew.Item("RMS_DODATNIOPIS") = NullToPrazno(dtPZR.Rows(j).Item("RMS_DODATNIOPIS"))
                        drNew.Item("ART_GRUPA") = NullToInt32(dtPZR.Rows(j).Item("ART_GRUPA"))

                        dtPOSKasa.Rows.Add(drNew)

                        ' Stock is checked per item only when NakonPrintanjaOcistiStavke is set.
                        ' Messages are collected and shown once, after the loop.
                        If GetKasa.NakonPrintanjaOcistiStavke = True Then
                            sMsg2 = PrikazRaspoloziveKolicineSYNC(dtPZR.Rows(j).Item("RMS_SIFRA"), dtPZR.Rows(j).Item("RMS_IZLAZ"))
                            If Not String.IsNullOrWhiteSpace(sMsg2) Then
                                sbJedanArtikliHaveNoStock.AppendLine(sMsg2)
                            End If
                        End If
                    Next
                    GCC.DataSource = dtPOSKasa
                    GCC.RefreshDataSource()
                    ' The customer is rebuilt from the first row. The warning text, DPO and
                    ' country are reset to empty or 0 rather than read from the pro-forma.
                    myKupac.Kupac = dtPZR.Rows(0).Item("RMZ_PARTNER")
                    myKupac.NazivKupca = dtPZR.Rows(0).Item("P_NAZIV")
                    myKupac.KnjigaKIFKupac = dtPZR.Rows(0).Item("RMZ_PDVKNJIGA")
                    myKupac.KupacUpozorenje = ""
                    myKupac.DPOKupac = 0
                    myKupac.ObrJedPartner = NullToPrazno(dtPZR.Rows(0).Item("RMZ_OBRJED"))
                    myKupac.KontoPar = NullToPrazno(dtPZR.Rows(0).Item("RMZ_KONTOPAR"))
                    myKupac.Primalac = NullToPrazno(dtPZR.Rows(0).Item("RMZ_PRIMALAC"))
                    myKupac.PrimalacOpis = NullToPrazno(dtPZR.Rows(0).Item("RMZ_PRIMALACOPIS"))
                    myKupac.JIB = NullToPrazno(dtPZR.Rows(0).Item("P_JIB"))
                    myKupac.PIB = NullToPrazno(dtPZR.Rows(0).Item("P_PIB_LK"))
                    myKupac.ZIP = NullToPrazno(dtPZR.Rows(0).Item("P_ZIP"))
                    myKupac.Grad = NullToPrazno(dtPZR.Rows(0).Item("G_GRADIME"))
                    myKupac.Adresa = NullToPrazno(dtPZR.Rows(0).Item("P_ULICA"))
                    myKupac.DrzavaKupac = 0
                    If GetKasa.UnosPartnera = 0 Then
                        txtKupac.Text = myKupac.Kupac
                        lbnKupac.Text = myKupac.NazivKupca
                    ElseIf GetKasa.UnosPartnera = 1 Then
                        txtKupac.Text = myKupac.Primalac
                        ' Here the name comes from a classPartneri lookup by customer code, while
                        ' the box shows the recipient. The memory path instead looks up the
                        ' recipient in the partner cache.
                        cPartner = New classPartneri(myKupac.Kupac)
                        lbnKupac.Text = cPartner.Naziv
                        cPartner.Dispose()
                    End If

                    bSlobodniRezim = False
                    NavBarPrint.Enabled = True
                    NavBarIzmjeni.Enabled = True
                    btnPrint.Enabled = True
                    btnIzmjeni.Enabled = True

                    ' Stores the pro-forma's POS table number from the first row.
                    zadnjaAkcijaPreracunPopusta = iPOSStol

                    ' A pro-forma carries no voucher, card or driver, so these are cleared and the
                    ' card button reset. The LoyaltyTabCO check runs last, so its colours and
                    ' caption override the ones set just before.
                    iskoristeniVaucerSerBr = ""
                    lyonessCardIDpolje = ""
                    imeVozacaZaPumpe = ""
                    myKontakt = Nothing
                    If ImaLicencuPotrosackeKartice() = True Then
                        btnLyonessReminder.Appearance.BackColor = Color.RosyBrown
                        btnLyonessReminder.Text = "Klub Potrošača"
                    Else
                        btnLyonessReminder.Appearance.BackColor = Color.White
                        btnLyonessReminder.Text = "Cashback Kartica"
                    End If
                    If ImaLicencuLoyaltyTabCO() = True Then
                        btnLyonessReminder.Appearance.BackColor = Color.AliceBlue
                        btnLyonessReminder.Appearance.BackColor2 = Color.DarkBlue
                        btnLyonessReminder.Text = "Klub Potrošača"
                    End If
                End If
                ' Collected stock messages are shown together in one warning.
                If sbJedanArtikliHaveNoStock.Length > 0 Then
                    WarningMessage(sbJedanArtikliHaveNoStock.ToString)
                End If
                ' The total is recomputed even when the pro-forma had no rows; in that case it
                ' reflects whatever the grid already held.
                Dim dNewTotal As Decimal = CDec(colRMS_IZLAZMPV.SummaryItem.SummaryValue.ToString)
                PostaviIznos(FMDec(dNewTotal, 2))

                UnosDokPanel.Focus()
                txtSifra.Focus()
                txtSifra.Select()
                txtSifra.SelectAll()
            End If

        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub


    ''' <summary>
    ''' Sends locally stored bills to the exchange service. saPorukomZaOffline controls the offline
    ''' notice, and IstiThreadPaPrikaziProgres controls whether a service exception is reported.
    ''' </summary>
    Private Sub RazmjenaProc(saPorukomZaOffline As Boolean, IstiThreadPaPrikaziProgres As Boolean)
        ' bRazmjenaUToku keeps a second exchange from starting while one runs. The Finally block
        ' resets it and closes the progress form even when an exception escapes.
        If bRazmjenaUToku = True Then Exit Sub
        bRazmjenaUToku = True

        Try
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            PrikaziProgres2Formu("Slanje računa u toku...molimo pričekajte")
            ' Waits 6 seconds for NSC or CONFIG devices and 2 seconds otherwise, polling on the
            ' calling thread before preparing the data.
            If FiskVrstaG = FiskalniPrinter.NSC OrElse FiskVrstaG = FiskalniPrinter.CONFIG Then
                Dim krajCekanja As DateTime = DateAdd(DateInterval.Second, 6, DateTime.Now) 'wait for 6 sec ... ovo za neke drugaciji sustav razmjena         
                Do
                    Thread.Sleep(1)
                Loop Until DateTime.Now > krajCekanja
            Else
                Dim krajCekanja As DateTime = DateAdd(DateInterval.Second, 2, DateTime.Now) 'wait for 2 sec ... ovo za neke drugaciji sustav razmjena         
                Do
                    Thread.Sleep(1)
                Loop Until DateTime.Now > krajCekanja
            End If

            Dim dsPOSKasa As DataSet = New DataSet("Racuni")
            Dim pk As classPOSKasa = New classPOSKasa
            ' PripremiRazmjenu supplies the bills to send. The first table's RMZ_ID values are
            ' joined with commas; for ids 15, 16 and 20 the list is "15,16,20".
            dsPOSKasa = pk.PripremiRazmjenu(GetKasa.Skladiste)
            If dsPOSKasa.Tables.Count > 0 Then
                If dsPOSKasa.Tables(0).Rows.Count > 0 Then
                    ' string build id-ova očitanih iz datatablea                    
                    Dim sSpojeniIDovi As String = String.Empty
                    For i As Integer = 0 To dsPOSKasa.Tables(0).Rows.Count - 1
                        If String.IsNullOrEmpty(sSpojeniIDovi) Then
                            sSpojeniIDovi = dsPOSKasa.Tables(0).Rows(i).Item("RMZ_ID")
                        Else
                            sSpojeniIDovi = sSpojeniIDovi & "," & dsPOSKasa.Tables(0).Rows(i).Item("RMZ_ID")
                        End If
                    Next
                    'SLANJE cele tabele u BL
                    Dim RR As New CloudRMPOSRazmjena.CloudRMPOSRazmjenaClient
                    Dim sMsg As String = ""
                    Dim pID As Integer = 0
                    RR.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                    RR.ClientCredentials.UserName.Password = gAutoLoginPassword
                    RR.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMPOSRazmjena"))
                    Try
                        ' The whole dataset is sent in one call. An empty reply means success.
                        sMsg = RR.RazmjenaPOSLokalniSQL(gFirmaGUID, dsPOSKasa, pID)
                        RR.Close()
                        ' Bills are marked as exchanged only on an empty reply. When the service
                        ' returns a message, they stay unmarked and the message is shown.
                        If String.IsNullOrWhiteSpace(sMsg) Then
                            pk.OznaciUpravoRazmjenjeneRacune(GetKasa.Skladiste, sSpojeniIDovi)
                        Else
                            WarningMessage(sMsg)
                        End If
                    Catch ex As Exception
                        ' A failed call is reported only when IstiThreadPaPrikaziProgres is True;
                        ' otherwise the exception is dropped, and no bills are marked.
                        If IstiThreadPaPrikaziProgres = True Then
                            GlobalServiceMessage("POSForm-RazmjenaProc", ex.ToString)
                        End If
                    End Try
                End If
            End If
            pk.Dispose()
        Else
            ' The offline notice is optional, so the exchange can also be started without
            ' user-facing messages.
            If saPorukomZaOffline = True Then
                OpcijaNijeDostupnaUOffLine()
            End If
        End If
        Finally
        ZatvoriProgres2Formu()
        bRazmjenaUToku = False
        End Try
    End Sub


    Private Sub AdminLoginProc()
        Using AdminLoginForma As POSFormAdminLogin = New POSFormAdminLogin
            ' The dialog reports its outcome through this callback rather than a return value.
            AdminLoginForma.SetLogonCallback = New POSAdminLogonDelegat(AddressOf AdminLoginCallback)
            AdminLoginForma.ShowDialog()
        End Using
    End Sub


    ''' <summary>
    ''' An empty sMsg means the login succeeded. Rights are then taken from the user's entry for
    ''' gFirmaGUID. On failure, only the system right is set to -1 and trenutnoPravo keeps its
    ''' previous value.
    ''' </summary>
    Private Sub AdminLoginCallback(logovaniUser As classUser, sMsg As String)
        If String.IsNullOrWhiteSpace(sMsg) Then
            trenutnoPravo = logovaniUser.UserRights(gFirmaGUID).ELPOS
            trenutnoSistemskoPravoUPScale = logovaniUser.UserRights(gFirmaGUID).Sistemski
            OKMessage("Nemojte zaboraviti zatvoriti POS prozor kada završite sa radom kako bi poništili svoja prava !!!")
        Else
            trenutnoSistemskoPravoUPScale = -1
        End If
    End Sub


    ''' <summary>
    ''' The isLoading guard stops this handler from changing visibility while the panel's own
    ''' ClosingPanel handler is unchecking the menu item.
    ''' </summary>
    Private Sub mnuPanelUnosVisible_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPanelUnosVisible.CheckedChanged
        If isLoading = False Then
            If mnuPanelUnosVisible.Checked = True Then
                UnosDokPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible
            Else
                UnosDokPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
            End If
        End If
    End Sub


    Private Sub mnuPanelAlatiVisible_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPanelAlatiVisible.CheckedChanged
        If isLoading = False Then
            If mnuPanelAlatiVisible.Checked = True Then
                AlatiDokPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible
            Else
                AlatiDokPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
            End If
        End If
    End Sub


    Private Sub mnuPanelArtikliVisible_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPanelArtikliVisible.CheckedChanged
        If isLoading = False Then
            If mnuPanelArtikliVisible.Checked = True Then
                ArtikliDokPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible
            Else
                ArtikliDokPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
            End If
        End If
    End Sub


    Private Sub mnuPanelDonjiVisible_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPanelDonjiVisible.CheckedChanged
        If isLoading = False Then
            If mnuPanelDonjiVisible.Checked = True Then
                DonjiDokPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Visible
            Else
                DonjiDokPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing a panel unchecks its menu item with isLoading raised, so the CheckedChanged handler
    ''' does not act on a panel that is already closing. The three handlers below follow the same
    ''' pattern.
    ''' </summary>
    Private Sub UnosDokPanel_ClosingPanel(sender As Object, e As DevExpress.XtraBars.Docking.DockPanelCancelEventArgs) Handles UnosDokPanel.ClosingPanel
        isLoading = True
        mnuPanelUnosVisible.Checked = False
        isLoading = False
    End Sub

    Private Sub ArtikliDokPanel_ClosingPanel(sender As Object, e As DevExpress.XtraBars.Docking.DockPanelCancelEventArgs) Handles ArtikliDokPanel.ClosingPanel
        isLoading = True
        mnuPanelArtikliVisible.Checked = False
        isLoading = False
    End Sub

    Private Sub AlatiDokPanel_ClosingPanel(sender As Object, e As DevExpress.XtraBars.Docking.DockPanelCancelEventArgs) Handles AlatiDokPanel.ClosingPanel
        isLoading = True
        mnuPanelAlatiVisible.Checked = False
        isLoading = False
    End Sub

    Private Sub DonjiDokPanel_ClosingPanel(sender As Object, e As DevExpress.XtraBars.Docking.DockPanelCancelEventArgs) Handles DonjiDokPanel.ClosingPanel
        isLoading = True
        mnuPanelDonjiVisible.Checked = False
        isLoading = False
    End Sub


    ''' <summary>
    ''' Closing the payment panel leaves print mode and hides the change label.
    ''' </summary>
    Private Sub PlacanjePanel_ClosingPanel(sender As Object, e As DevExpress.XtraBars.Docking.DockPanelCancelEventArgs) Handles PlacanjePanel.ClosingPanel
        bPrintMod = False
        lblKusur.Visible = False
    End Sub

    ''' <summary>
    ''' Records the code as it was before editing, and remembers this box as the last focused
    ''' control, which the Validated handler checks.
    ''' </summary>
    Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus
        myOLDSifra = NullToPrazno(CType(sender, DevExpress.XtraEditors.TextEdit).EditValue)
        ZadnjiCtl = sender
        sender.SelectAll()
    End Sub


    ''' <summary>
    ''' Empty text does nothing. Otherwise bMozeVagaBarkodRad and the current article's Masa decide
    ''' between asking a scale for a weight and adding the typed item.
    ''' </summary>
    Private Sub txtSifra_Validated(sender As Object, e As EventArgs) Handles txtSifra.Validated
        Dim txtSifraLocal As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If Not String.IsNullOrEmpty(txtSifraLocal.Text) Then
            ' In mode 1 a request is written to the serial port only when it is open. Nothing here
            ' reads a reply, and write errors are only logged.
            If bMozeVagaBarkodRad = 1 AndAlso myArtikalStruktura.Masa = -42 Then
                Try
                    If KomPort.IsOpen = True Then KomPort.Write("W") 'OK, javi potrebnu količinu vagi
                Catch ex As Exception
                    ErrorLog(Me.Text, "pitaj vagu-greška", ex.Message)
                End Try
            ElseIf bMozeVagaBarkodRad = 2 AndAlso myArtikalStruktura.Masa = -42 Then
                ' In mode 2 the OPOS scale is claimed with a 3000 ms timeout, enabled, and read
                ' with a 1000 ms timeout. Any exception is swallowed, so the weight stays 0.
                Dim POSVagaOPOSPesho As Decimal = 0.0
                Dim vagaPreuzeta As Boolean = False
                Try
                    tagPOSVaga.posCommon.Claim(3000)
                    vagaPreuzeta = True
                    tagPOSVaga.posCommon.DeviceEnabled = True
                    '-----------------------------------------------
                    POSVagaOPOSPesho = vagaOPOS.ReadWeight(1000)
                    '-----------------------------------------------
                Catch ex As Exception
                End Try
                ' Release is outside the Try, so it runs after a failed read as well; a scale that
                ' was not claimed is not released.
                If vagaPreuzeta Then tagPOSVaga.posCommon.Release()
                ' The weight is shown with three decimals; after a failed read this is 0.000.
                ceKolicina.EditValue = FMDec(POSVagaOPOSPesho, 3)
                ' When the code box was the last focused control, the item is added directly;
                ' otherwise focus moves on with a Tab.
                If ZadnjiCtl.Name = "txtSifra" Then
                    'Pošalji lagani ENTER na taj textbox
                    DodajStavku(False, 0)
                Else
                    SendKeys.Send("{tab}")
                End If
            Else
                'ti si okinuo validaciju sa next ili previous i želiš se micati
                If ZadnjiCtl.Name = txtSifraLocal.Name Then
                    ' With NakonPrintanjaOcistiStavke set, messages are pumped every 10 ms until
                    ' other code sets bDonioRasolozivost. The item is then added and the flag
                    ' cleared, ready for the next entry.
                    If GetKasa.NakonPrintanjaOcistiStavke = True Then
                        Do
                            Application.DoEvents()
                            Thread.Sleep(10)
                        Loop Until bDonioRasolozivost = True
                        DodajStavku(False, 0)
                        bDonioRasolozivost = False
                    Else
                        DodajStavku(False, 0)
                    End If
                End If
            End If
        End If
    End Sub

End Class
