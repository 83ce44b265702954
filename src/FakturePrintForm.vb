' Lets the user pick a document layout and print options for one invoice or pro-forma, builds the
' matching DevExpress report, and prints it or opens a ribbon preview. It also sends the same
' invoice to whichever fiscal device FiskVrstaG names. The caller fills the Friend my* fields
' before the form loads, because Load, Resursi and every print and fiscal path read them. TRING
' and RSAPI answer within the call and store the fiscal number at once. Each file-based device
' first gets a FileSystemWatcher on its reply folder from a SlusajOdgovor* method, and the fswIn
' handlers later pick the receipt or refund number out of the reply file by _SlusamKojiTipUredjaja
' and _JeLiReklamirani, then pass it to the invoice record, SetBFCallback and myBF. The small-font
' choice is read from firm settings on load and written back on close.
Imports System.IO
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.IO.FileSystemWatcher
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports
''' <summary>
''' Each instance works on the single invoice described by its Friend my* fields, and all the fiscal
''' listening state below belongs to that instance.
''' </summary>
Public Class FakturePrintForm

    ''' <summary>
    ''' Declared WithEvents so fswIn_Changed, fswIn_Created and fswIn_Renamed follow whichever
    ''' watcher is assigned here. Each SlusajOdgovor* method assigns a new one, and the handlers
    ''' dispose it once a reply has been parsed. No SynchronizingObject is set, so its events arrive
    ''' on thread-pool threads rather than the UI thread.
    ''' </summary>
    Private WithEvents fswIn As FileSystemWatcher
    ''' <summary>
    ''' Set once by ProvjeraFiskalizacije during Load. While it is False, Fiskalizacija refuses any
    ''' call made with direktniPoziv = False.
    ''' </summary>
    Private bFiskalizacijaOK As Boolean = False
    ''' <summary>
    ''' Reset at the start of each Fiskalizacija call and set only when myBF already holds a number
    ''' and the user asks for a duplicate. PrintRacuna_TRING reads it to choose its duplicate path.
    ''' </summary>
    Private bMyDuplikat As Boolean
    ''' <summary>
    ''' True only for the span of one btnFiskal_Click, so a further button click handled during that
    ''' call, for instance while a message box is up, returns without fiscalising again. The Ctrl+F
    ''' path does not look at it.
    ''' </summary>
    Private fiskalizacijaUToku As Boolean = False
    ''' <summary>
    ''' Device helpers, one field per fiscal device type; the Fiskalizacija paths create a new
    ''' instance for each call instead of reusing an earlier one.
    ''' </summary>
    Private priNSC As classNSCtxt
    Private priPELDETIX As classPeldetixXML
    Private priERP As classERPTXT
    Private priHCP As classHCPxml
    Private priFlink As classFLink
    Private cTring As classTringXML
    Private priConfig As classConfig
    Private priRSAPI As classRSAPI
    ''' <summary>
    ''' Toggled by Ctrl+T. Only PrintRacuna_RSAPI reads it, sending the next receipt in "Training"
    ''' mode, and clears it again once PrintRacuna returns, so test mode covers a single receipt.
    ''' </summary>
    Private myIsTrainingFisk As Boolean = False
    ''' <summary>
    ''' Set by each SlusajOdgovor* method from whether myRF is filled; the reply parsers read it to
    ''' take the refund number instead of the receipt number.
    ''' </summary>
    Private _JeLiReklamirani As Boolean
    ''' <summary>
    ''' Holds the invoice id given to the last SlusajOdgovor* call; the reply handlers store numbers
    ''' against myFazID.
    ''' </summary>
    Private _uFAZID As Integer
    ''' <summary>
    ''' Tells fswIn_Changed and fswIn_Created how to parse a reply: 0 for the NSC listener, 1 ERP, 2
    ''' HCP, 3 FLINK, 8 Config. The TREMOL listener does not set it, so it keeps the value left by
    ''' the previous listener, or 0 on a new form.
    ''' </summary>
    Private _SlusamKojiTipUredjaja As Int16 = 0
    ''' <summary>
    ''' Only used to test that the configured reply folder exists before a watcher is created on it.
    ''' </summary>
    Private dir_Provjere As DirectoryInfo
    ''' <summary>
    ''' Optional; when set, it receives each new fiscal number as soon as one is stored.
    ''' </summary>
    Private _SetBFCallback As SetNapomeneDelegat

    ''' <summary>
    ''' Set by the caller before fiscalising. Every use checks it for Nothing, so leaving it unset
    ''' only skips the notification.
    ''' </summary>
    Public WriteOnly Property SetBFCallback() As SetNapomeneDelegat
        Set(ByVal value As SetNapomeneDelegat)
            _SetBFCallback = value
        End Set
    End Property
    ''' <summary>
    ''' Load runs in order: LoadDefaults puts the user's defaults into the controls, then Resursi
    ''' sets captions and, for non-invoice documents, resets the selection and removes items, then
    ''' ProvjeraFiskalizacije reads the device type. Resursi and the seal check depend on myVD and
    ''' myPodVD, and the focus step on myIsDirect, so the caller must set them first.
    ''' </summary>
    Private Sub FakturePrintForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Items 9 and 17 are disabled before Resursi may remove items 10 and 7. The disabled item
        ' objects keep their state when later items shift position.
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            rgVrstaDokumenta.Properties.Items(9).Enabled = False
            rgVrstaDokumenta.Properties.Items(17).Enabled = False
        End If
        LoadDefaults()
        Resursi()

        ' In direct mode Enter triggers btnPrint, and Printaj then prints without preview and
        ' closes the form.
        If myIsDirect Then
            btnPrint.Focus()
            btnPrint.Select()
            Me.AcceptButton = btnPrint
        End If
        ProvjeraFiskalizacije()

        ' st stays "0" when reading the setting throws. Any stored value other than exactly "0"
        ' turns small font on, so "1", " 0" or "true" all check the box.
        Dim st As String = "0"
        Try
            st = FirmaSettings(FirmaSettingsEnum.PrintFaktura_SmallFont.ToString).Value1
        Catch
        End Try
        If st = "0" Then
            Me.chkSmallFont.Checked = False
        Else
            Me.chkSmallFont.Checked = True
        End If

        ' The seal option is reset on every load and shown only with the electronic invoice
        ' licence and one of the three invoice document types. When hidden it stays unchecked, so
        ' RMFaktura receives False.
        Me.chkElektronskiPecat.Checked = False
        Me.chkElektronskiPecat.Visible = False
        If (ImaLicencuElektronskeFakture()) AndAlso ((myVD = VrsteDokumenata.VeleprodajneFakture) Or (myVD = VrsteDokumenata.MaloprodajneFakture) Or (myVD = VrsteDokumenata.ProizvodneFakture)) Then
            Me.chkElektronskiPecat.Visible = True
        End If

        Dim ImaEldaNo As Boolean = ImaLicencuLorretia()
        ' These work-order types fall into the non-invoice branch of Resursi, which forces
        ' SelectedIndex to 0. Calling LoadDefaults again restores the user's default document,
        ' mark and memo choices for them.
        Select Case myVD
            Case VrsteDokumenata.RadniNalogInterniZavrseno, VrsteDokumenata.RadniNalogInterniZavrseno4, VrsteDokumenata.RadniNalogInterni4
                LoadDefaults()
        End Select
    End Sub
    ''' <summary>
    ''' Ctrl+F runs the same fiscalisation as btnFiskal but skips the payment-method checks and the
    ''' fiskalizacijaUToku guard. Ctrl+T toggles one-receipt test mode for the RSAPI device and
    ''' tells the user which state is now active.
    ''' </summary>
    Private Sub FakturePrintForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Control AndAlso e.KeyCode = Keys.F Then
            Fiskalizacija(False)
        ElseIf e.Control AndAlso e.KeyCode = Keys.T Then
            If myIsTrainingFisk = False Then
                myIsTrainingFisk = True
                WarningMessage("RSAPI: Slijedeći račun će biti odštampan kao test i neće biti fiskalizovan")
            Else
                myIsTrainingFisk = False
                WarningMessage("RSAPI: Test modul isključen")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Persists the small-font choice under PrintFaktura_SmallFont as "1" or "0", the same values
    ''' Load reads back. An existing entry is updated; otherwise one is added with an empty Value2
    ''' and uBazi 0. SnimiPromjeneFirmaSettings is then called for that key in both cases.
    ''' </summary>
    Private Sub FakturePrintForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim s As String = "0"
        If chkSmallFont.Checked = True Then
            s = "1"
        Else
            s = "0"
        End If
        If FirmaSettings.Contains(FirmaSettingsEnum.PrintFaktura_SmallFont.ToString) Then
            FirmaSettings(FirmaSettingsEnum.PrintFaktura_SmallFont.ToString).Value1 = s
        Else
            Dim fs As New classFirmaSettings
            fs.Naziv = FirmaSettingsEnum.PrintFaktura_SmallFont.ToString
            fs.Value1 = s
            fs.Value2 = ""
            fs.uBazi = 0
            FirmaSettings.Add(fs, FirmaSettingsEnum.PrintFaktura_SmallFont.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.PrintFaktura_SmallFont.ToString)
    End Sub
    ''' <summary>
    ''' bFiskalizacijaOK is False only when FiskVrstaG is NEPOSTOJECI. Any other device type enables
    ''' fiscalising, whether or not its folders are configured.
    ''' </summary>
    Private Sub ProvjeraFiskalizacije()
        If FiskVrstaG = FiskalniPrinter.NEPOSTOJECI Then
            bFiskalizacijaOK = False
        Else
            bFiskalizacijaOK = True
        End If
    End Sub

    ''' <summary>
    ''' Copies the current user's saved defaults into the controls; EditValue picks each radio item
    ''' by its value, not its position.
    ''' </summary>
    Private Sub LoadDefaults()
        rgVrstaDokumenta.EditValue = GetUser.DefDok
        rgOznakaNaDokumentu.EditValue = GetUser.DefOznaka
        rgMemo.EditValue = GetUser.Memo

        chkPopustInfo.Checked = GetUser.PrikazPopustInfo
        chkPorezInfo.Checked = GetUser.PrikazPorezInfo
        chkMasaZapremina.Checked = GetUser.PrikazMasaZapreminaInfo
        chkPrimalac.Checked = GetUser.PrikazPrimaoca
        chkDodatniTekst.Checked = GetUser.PrikazDodatniOpis
        chkRokTrajanja.Checked = GetUser.PrikazRokInfo
        chkSerBrojevi.Checked = GetUser.PrikazSerBrojevi
        chkBarkodovi.Checked = GetUser.PrintBarkodovi
        chkPoGrupama.Checked = GetUser.PrintPoGrupama
        chkNeto.Checked = GetUser.PrikazNetoFaktura
    End Sub

    ''' <summary>
    ''' Fills every caption through LR. Invoice types get the firm's invoice word (t) and captions
    ''' for all twenty document items. Other types get the pro-forma word (tt), lose items 10 and 7,
    ''' and have btnFiskal hidden.
    ''' </summary>
    Private Sub Resursi()
        btnOtkazi.Text = LR(15, 0) 'Otkaži
        btnPrint.Text = LR(160, 0) 'Prikaži i printaj

        Dim t As String = LR(GetFirma.FakturaText, True)
        Dim tt As String = LR(GetFirma.PredracunText, True)

        GCKreiranjeFaktura.Text = LR(570, True)  'Kreiranje fakture

        GCVrstaDokumenta.Text = LR(938, True)        'Vrsta dokumenta
        ' The same three invoice types are tested in Load, in Printaj for items 3, 4 and 19, and
        ' here; together they decide layout, captions and whether btnFiskal is shown.
        If (myVD = VrsteDokumenata.VeleprodajneFakture) Or (myVD = VrsteDokumenata.MaloprodajneFakture) Or (myVD = VrsteDokumenata.ProizvodneFakture) Then
            Me.Text = LR(75, True) & " - " & LR(570, True)
            ' An advance invoice keeps its own label for item 0; every other sub-type shows the
            ' firm's invoice word.
            If myPodVD <> "Avansna faktura" Then
                rgVrstaDokumenta.Properties.Items(0).Description = t          '"faktura"
            Else
                rgVrstaDokumenta.Properties.Items(0).Description = LR(2545, True) 'Avansna faktura
            End If

            rgVrstaDokumenta.Properties.Items(1).Description = String.Format("{0}/{1}", t, LR(1250, True))  '"faktura-otpremnica"
            rgVrstaDokumenta.Properties.Items(2).Description = LR(1525, True)   '"ponuda"
            rgVrstaDokumenta.Properties.Items(3).Description = LR(1526, True)    '"garantni"
            rgVrstaDokumenta.Properties.Items(4).Description = LR(1251, True)  '"narudžbenica"
            rgVrstaDokumenta.Properties.Items(5).Description = LR(2028, True)      '"otpremnica"
            rgVrstaDokumenta.Properties.Items(6).Description = String.Format("{0} {1}", t, LR(673, True))         '"faktura valuta"
            rgVrstaDokumenta.Properties.Items(7).Description = LR(2104, True)      '"knjizna obavijest"
            rgVrstaDokumenta.Properties.Items(8).Description = String.Format("{0} {1}", t, LR(1933, True)) '"faktura sa trošarinom"
            rgVrstaDokumenta.Properties.Items(9).Description = LR(1964, True)      '"izlazna kalk"

            rgVrstaDokumenta.Properties.Items(10).Description = LR(1782, True) & " PDV-SL-2"
            rgVrstaDokumenta.Properties.Items(11).Description = LR(2872, True)

            rgVrstaDokumenta.Properties.Items(12).Description = t & " (Compact)"
            rgVrstaDokumenta.Properties.Items(13).Description = LR(1250, True) & " (" & LR(2207, True) & ")"
            rgVrstaDokumenta.Properties.Items(14).Description = LR(1458, True)
            rgVrstaDokumenta.Properties.Items(15).Description = t & " (Compact) " & LR(673, True)
            rgVrstaDokumenta.Properties.Items(16).Description = LR(3063, True) ' "Zaostali dokumenti"
            rgVrstaDokumenta.Properties.Items(17).Description = LR(56, True) ' "Izlaz meso"
            rgVrstaDokumenta.Properties.Items(18).Description = LR(1688, True) ' "Nalog blagajni"
            rgVrstaDokumenta.Properties.Items(19).Description = LR(3194, True) ' "Otplatni plan"

            chkNeto.Text = LR(2351, True)
            chkBruto.Text = LR(778, True) & " " & LR(1203, True)
        Else
            Me.Text = LR(76, True) & " - " & LR(570, True)
            ' Forces the first item regardless of the default LoadDefaults chose; Load calls
            ' LoadDefaults again only for the work-order types.
            rgVrstaDokumenta.SelectedIndex = 0
            rgVrstaDokumenta.Properties.Items(0).Description = tt     '"ponuda"
            rgVrstaDokumenta.Properties.Items(1).Description = String.Format("{0}/{1}", tt, LR(1250, True))         '"ponuda-otpremnica"
            rgVrstaDokumenta.Properties.Items(2).Description = LR(1525, True)
            rgVrstaDokumenta.Properties.Items(3).Description = LR(2030, True)
            rgVrstaDokumenta.Properties.Items(4).Description = LR(1251, True)     '"narudzbenica"
            rgVrstaDokumenta.Properties.Items(5).Description = LR(2028, True)     '"otpremnica"
            rgVrstaDokumenta.Properties.Items(6).Description = String.Format("{0} {1}", tt, LR(673, True))
            rgVrstaDokumenta.Properties.Items(7).Description = LR(2104, True)
            rgVrstaDokumenta.Properties.Items(8).Description = String.Format("{0} {1}", tt, LR(1933, True))' "predracun sa trošarinom"
            rgVrstaDokumenta.Properties.Items(9).Description = LR(1964, True)     '"izlazna kalk"

            ' Item 10 gets no caption here because it is removed below.
            rgVrstaDokumenta.Properties.Items(11).Description = LR(2872, True)     '"otpremnica2"

            rgVrstaDokumenta.Properties.Items(12).Description = tt & " (Compact)"
            rgVrstaDokumenta.Properties.Items(13).Description = LR(1250, True) & " (" & LR(2207, True) & ")"
            rgVrstaDokumenta.Properties.Items(14).Description = LR(1458, True)
            rgVrstaDokumenta.Properties.Items(15).Description = tt & " (Compact) " & LR(673, True)
            rgVrstaDokumenta.Properties.Items(16).Description = LR(3063, True) ' "Zaostali dokumenti"
            rgVrstaDokumenta.Properties.Items(17).Description = LR(56, True) ' "Izlaz meso"
            rgVrstaDokumenta.Properties.Items(18).Description = LR(1688, True) ' "Nalog blagajni"
            rgVrstaDokumenta.Properties.Items(19).Description = LR(3312, True) ' "Zapisnik o primopredaji"

            ' RemoveAt(10) runs before RemoveAt(7) so that index 7 still points at the original
            ' item 7. In the reverse order, the list would shift after the first removal and the
            ' second call would remove the original item 11. Of the twenty items, eighteen remain.
            rgVrstaDokumenta.Properties.Items.RemoveAt(10)
            rgVrstaDokumenta.Properties.Items.RemoveAt(7)
            chkNeto.Text = LR(824, True)
            chkBruto.Text = LR(778, True)
            btnFiskal.Visible = False
        End If

        GCOznakaNaDokumentu.Text = LR(1532, True)     'Oznaka na dokumentu
        rgOznakaNaDokumentu.Properties.Items(0).Description = LR(1528, True) '"original"
        rgOznakaNaDokumentu.Properties.Items(1).Description = LR(1529, True) '"kopija"
        rgOznakaNaDokumentu.Properties.Items(2).Description = LR(1530, True) '"bez oznake"
        rgOznakaNaDokumentu.Properties.Items(3).Description = LR(1329, True) '"plaćeno"

        GCMemo.Text = LR(1642, True)  'Memo na dokumentu
        rgMemo.Properties.Items(0).Description = LR(1640, True)   'Svaki artikal sa posebnim memo
        rgMemo.Properties.Items(1).Description = LR(1641, True)   'Dodati predefinirani memo
        rgMemo.Properties.Items(2).Description = LR(1527, True)   'Bez memo

        GCOstalo.Text = LR(513, True) ' "Ostalo"
        chkPopustInfo.Text = LR(1819, True) '"Info o popustu u cijeni"
        chkPorezInfo.Text = LR(1718, True) '"Info o porezu u cijeni"
        chkMasaZapremina.Text = String.Format("{0}/{1}", LR(342, True), LR(1779, True)) '"Masa/Zapremina info"
        chkDodatniTekst.Text = LR(634, True) '"Dodatni tekst info"
        chkPrimalac.Text = LR(686, True)       '"Primalac robe"
        chkRokTrajanja.Text = String.Format("{0}/{1}", LR(1663, True), LR(1664, True))       '"Rok trajanja/garancija"
        chkSerBrojevi.Text = LR(1273, True)    '"Ser.brojevi"
        chkPoGrupama.Text = LR(2625, True)
        chkBarkodovi.Text = LR(2207, True)

        chkPoGaranciji.Text = LR(3149, True)   ' "Prikaži po garancijama"
        chkUgovorInfo.Text = LR(2401, True) & " Info" ' "Ugovor"

        chkElektronskiPecat.Text = LR(3309, True)
    End Sub

    Private Sub btnFiskal_Click(sender As Object, e As EventArgs) Handles btnFiskal.Click
        If fiskalizacijaUToku = False Then

            ' 2014.01.18 dodato u slučaju da je kod vrste dokumenta odabrano nešto što nema izabrano "plaćeno"
            ' greška je kad se  klikne na fiskalizaciju
            ' ako nema nacin placanja vraca nothing i to je exception na myDTNP.Rows.Count
            ' jer postoje slučajevi aktivnosti i servisni nalog kada nema nacina placanja, znaci tada nikada ne cemo fiskalizovati
            'I zbog toga sam preveo tu liniju kao uvjet
            If myDTNP Is Nothing Then
                WarningMessage("Ne postoje načini plaćanja za ovu fakturu nije moguće printanje!")
                Return
            End If
            ' An empty payment table is refused as well as a missing one, so this path does not
            ' send an invoice without payment rows to the device.
            If myDTNP.Rows.Count = 0 Then
                WarningMessage("Ne postoje načini plaćanja uz fakturu, printanje nije moguće!")
                Return
            End If
            ' The flag spans the whole call, including any message boxes Fiskalizacija shows.
            fiskalizacijaUToku = True
            Fiskalizacija(False)
            fiskalizacijaUToku = False
        End If
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Printaj()
    End Sub

    ''' <summary>
    ''' Varijable u kojma se čuvaju inicijalne vrijednosti prosljeđene sa prethodnka forme ( na isti način
    ''' bez obzira koji modul se radi )
    ''' </summary>
    ''' <remarks></remarks>
    Friend MySortBy As String = "" 'Radi sortiranja dodano 26.09.07
    ''' <summary>
    ''' Set by the caller before the form is shown. myIsDirect prints straight to the printer and
    ''' then closes. myFazID is the invoice id every report and fiscal call uses. myBF is the fiscal
    ''' receipt number, and a non-empty value means the invoice is already fiscalised. A filled myRF
    ''' marks a refund. myDTStavke and myDTNP are the item and payment rows sent to the device.
    ''' </summary>
    Friend myIsDirect As Boolean
    Friend mySklad As Int16
    Friend myFazID As Integer ' Dodato 2020.05.27
    Friend myPodVD As String
    Friend myVD As VrsteDokumenata
    Friend myBF As String
    Friend myRF As String
    Friend myPartner As String
    Friend myDTStavke As DataTable
    Friend myDTNP As DataTable
    Friend myBrojRacuna As String
    Friend myDatumRacuna As Date = Nothing
    Friend myVS As VrsteSkladista
    ''' <summary>
    ''' Passed only to RMFaktura; the compact report gets Nothing in its place, and the others take
    ''' myFazID or myDTStavke.
    ''' </summary>
    Friend dsPrint As DataSet = Nothing
    Friend myIsFaktureUsluga As Boolean

    ''' <summary>
    ''' Reads the selected item and option boxes, builds one report for that choice, and prints it
    ''' in direct mode or opens a ribbon preview. Option flags travel as strings, mostly "0" or "1".
    ''' Each branch fills only the flags its report takes and leaves the rest at "0".
    ''' </summary>
    Private Sub Printaj()
        Dim vdfiksni As String = "1"
        Dim memo As String = "0"
        Dim barkodovi As String = "0"
        Dim primalac As String = "0"
        Dim rokTrajanja As String = "0"
        Dim masa As String = "0"
        Dim dodatni As String = "0"
        Dim serni As String = "0"
        Dim pogrupama As String = "0"
        Dim neto As String = "0"
        Dim popust As String = "0"
        Dim aSortBy As String = String.Empty
        Dim porez As String = "0"
        Dim poGaranciji As String = "0"
        Dim smallfont As String = "0"

        ' aSortBy holds the caption at the selected position, as Resursi set it, and is handed to
        ' most of the reports below.
        aSortBy = rgVrstaDokumenta.Properties.Items(rgVrstaDokumenta.SelectedIndex).Description 'Dodato 06.06.07

        '-- PROBLEm SA FAKTURE PREDRACUNI ------------------------------------------------------------------------------------
        Select Case rgVrstaDokumenta.EditValue
            ' Invoice-like layouts. vdfiksni is remapped to a compact code: items 0, 1 and 2 keep
            ' 0, 1 and 2, while item 6 gives 3, item 7 gives 4 and item 8 gives 5. Items 12 and 15
            ' leave the default "1" and choose their layout through tipZahtjeva instead.
            Case 0, 1, 2, 6, 7, 8, 12, 15
                If rgVrstaDokumenta.EditValue = 0 Then
                    vdfiksni = 0
                ElseIf rgVrstaDokumenta.EditValue = 1 Then
                    vdfiksni = 1
                ElseIf rgVrstaDokumenta.EditValue = 2 Then
                    vdfiksni = 2
                ElseIf rgVrstaDokumenta.EditValue = 6 Then
                    vdfiksni = 3
                ElseIf rgVrstaDokumenta.EditValue = 7 Then
                    vdfiksni = 4
                ElseIf rgVrstaDokumenta.EditValue = 8 Then
                    vdfiksni = 5
                End If

                memo = rgMemo.EditValue
                ' barkodovi takes the check box's EditValue as is, while the other flags here are
                ' mapped to "0" or "1".
                barkodovi = chkBarkodovi.EditValue

                If chkPrimalac.Checked = True Then
                    primalac = "1"
                Else
                    primalac = "0"
                End If

                If chkRokTrajanja.Checked = True Then
                    rokTrajanja = "1"
                Else
                    rokTrajanja = "0"
                End If

                If chkMasaZapremina.Checked = True Then
                    masa = "1"
                Else
                    masa = "0"
                End If

                If chkDodatniTekst.Checked = True Then
                    dodatni = "1"
                Else
                    dodatni = "0"
                End If

                If chkSerBrojevi.Checked = True Then
                    serni = "1"
                Else
                    serni = "0"
                End If

                ' neto is "1" for net, "2" for gross and "0" when neither box is checked. The
                ' CheckedChanged handlers keep both boxes from being checked at once.
                If chkNeto.Checked = True Then
                    neto = "1"
                ElseIf chkBruto.Checked = True Then
                    neto = "2"
                Else
                    neto = "0"
                End If

                If chkPoGrupama.Checked = True Then
                    pogrupama = "1"
                Else
                    pogrupama = "0"
                End If

                If chkPopustInfo.Checked = True Then
                    popust = "1"
                Else
                    popust = "0"
                End If

                If chkPorezInfo.Checked = True Then
                    porez = "1"
                Else
                    porez = "0"
                End If

                If chkPoGaranciji.Checked Then
                    poGaranciji = "1"
                Else
                    poGaranciji = "0"
                End If

                ' smallfont only changes from "0" here, and only RMFaktura receives it.
                If chkSmallFont.Checked = True Then
                    smallfont = "1"
                End If

                ' Tested first, so a vdfiksni of 3 (item 6) from a production warehouse with the
                ' licence always goes to RMFakturaUCD, with the document mark converted by CStr.
                ' The same item from another warehouse type, or without the licence, falls through
                ' to RMFaktura.
                If vdfiksni = 3 AndAlso myVS = VrsteSkladista.ProizvodnoSkladiste AndAlso ImaLicencuLomPoslova() Then 'poziva izvjestaj Proizvodni nalog s uslugom
                    Dim faktura As RMFakturaUCD = New RMFakturaUCD(myPodVD, aSortBy, myFazID, vdfiksni, memo, barkodovi, primalac, rokTrajanja, masa, dodatni, serni, MySortBy, pogrupama, neto, False, CStr(rgOznakaNaDokumentu.EditValue))

                    Dim tool As ReportPrintTool = New ReportPrintTool(faktura, False)
                    If myIsDirect = True Then
                        tool.Print()
                    Else
                        tool.ShowRibbonPreview()
                        tool.PreviewRibbonForm.BringToFront()
                    End If
                ElseIf rgVrstaDokumenta.EditValue = 12 OrElse rgVrstaDokumenta.EditValue = 15 Then 'faktra kompakt ili fakt compact valuta
                    Dim tipZahtjeva As String = "1"
                    If rgVrstaDokumenta.EditValue = 15 Then 'fakt compact valuta
                        tipZahtjeva = "3"
                    End If
                    ' 2017.10.18 dodato
                    Dim faktura As RMFakturaJUR = New RMFakturaJUR(Nothing, myIsFaktureUsluga, myPodVD, aSortBy, myFazID, tipZahtjeva, memo, barkodovi, primalac, rokTrajanja, masa, dodatni, serni, MySortBy, pogrupama, neto, rgOznakaNaDokumentu.EditValue, popust, porez)
                    Dim tool As ReportPrintTool = New ReportPrintTool(faktura, False)
                    If myIsDirect = True Then
                        tool.Print()
                    Else
                        tool.ShowRibbonPreview()
                        tool.PreviewRibbonForm.BringToFront()
                    End If
                Else
                    ' Items 0, 1, 2, 6, 7 and 8 not taken above use RMFaktura with every collected
                    ' flag, the contract-info box and the electronic-seal box.
                    Dim faktura As RMFaktura = New RMFaktura(dsPrint, myIsFaktureUsluga, myPodVD, aSortBy, myFazID, vdfiksni, memo, barkodovi, primalac, rokTrajanja, masa, dodatni, serni, MySortBy, pogrupama, neto, rgOznakaNaDokumentu.EditValue, popust, porez, poGaranciji, myVD, smallfont, chkUgovorInfo.Checked, chkElektronskiPecat.Checked)
                    Dim tool As ReportPrintTool = New ReportPrintTool(faktura, False)
                    If myIsDirect = True Then
                        tool.Print()
                    Else
                        tool.ShowRibbonPreview()
                        tool.PreviewRibbonForm.BringToFront()
                    End If
                End If
                '-- PROBLEm SA PONUDAMA ------------------------------------------------------------------------------------------
            Case 3, 4
                If chkRokTrajanja.Checked = True Then
                    rokTrajanja = "1"
                Else
                    rokTrajanja = "0"
                End If

                If chkMasaZapremina.Checked = True Then
                    masa = "1"
                Else
                    masa = "0"
                End If

                If chkDodatniTekst.Checked = True Then
                    dodatni = "1"
                Else
                    dodatni = "0"
                End If


                If rgVrstaDokumenta.EditValue = 3 Then
                    vdfiksni = 0
                ElseIf rgVrstaDokumenta.EditValue = 4 Then
                    vdfiksni = 1
                End If

                ' For the three invoice types both items use RMGarancija with that vdfiksni. For
                ' other document types, item 3 uses RMNalogSkladistu with mySklad, and item 4
                ' falls to RMGarancija below.
                If myVD = VrsteDokumenata.VeleprodajneFakture Or myVD = VrsteDokumenata.MaloprodajneFakture Or myVD = VrsteDokumenata.ProizvodneFakture Then
                    Dim ponuda As RMGarancija = New RMGarancija(aSortBy, myFazID, dodatni, masa, rokTrajanja, vdfiksni, MySortBy, False)
                    Dim tool As ReportPrintTool = New ReportPrintTool(ponuda, False)

                    If myIsDirect = True Then
                        tool.Print()
                    Else
                        tool.ShowRibbonPreview()
                        tool.PreviewRibbonForm.BringToFront()
                    End If
                ElseIf rgVrstaDokumenta.EditValue = 3 Then
                    Dim ponuda As RMNalogSkladistu = New RMNalogSkladistu(aSortBy, myFazID, dodatni, masa, rokTrajanja, vdfiksni, MySortBy, False, False, mySklad)
                    Dim tool As ReportPrintTool = New ReportPrintTool(ponuda, False)

                    If myIsDirect = True Then
                        tool.Print()
                    Else
                        tool.ShowRibbonPreview()
                        tool.PreviewRibbonForm.BringToFront()
                    End If
                Else
                    Dim ponuda As RMGarancija = New RMGarancija(aSortBy, myFazID, dodatni, masa, rokTrajanja, vdfiksni, MySortBy, False)
                    Dim tool As ReportPrintTool = New ReportPrintTool(ponuda, False)

                    If myIsDirect = True Then
                        tool.Print()
                    Else
                        tool.ShowRibbonPreview()
                        tool.PreviewRibbonForm.BringToFront()
                    End If
                End If

                '-- PROBLEM SA OTPREMNICAMA ----------------------------------------------------------------------------------------------
            Case 5, 17
                ' Items 5 and 17 also read the memo choice and the recipient box, unlike items 3
                ' and 4.
                memo = rgMemo.EditValue

                If chkRokTrajanja.Checked = True Then
                    rokTrajanja = "1"
                Else
                    rokTrajanja = "0"
                End If

                If chkMasaZapremina.Checked = True Then
                    masa = "1"
                Else
                    masa = "0"
                End If

                If chkDodatniTekst.Checked = True Then
                    dodatni = "1"
                Else
                    dodatni = "0"
                End If

                If chkPrimalac.Checked = True Then
                    primalac = "1"
                Else
                    primalac = "0"
                End If
                vdfiksni = 2

                If rgVrstaDokumenta.EditValue = 5 Then

                    ' 2015.12.31 dodato da bi se koristile magacin date roka ako je u nastavak narudzbi
                    If myVS = VrsteSkladista.ProizvodnoSkladiste AndAlso ImaLicencuLomPoslova() Then
                        If chkRokTrajanja.Checked = True Then
                            rokTrajanja = "43"
                        Else
                            rokTrajanja = "42"
                        End If
                    End If

                    ' Without grouping, RMOtpremnica is printed with its last two arguments False;
                    ' with grouping checked, RMOtpremnicaGrupe takes the same inputs.
                    If chkPoGrupama.Checked = False Then
                        Dim otpremnica As RMOtpremnica = New RMOtpremnica(aSortBy, myFazID, dodatni, masa, rokTrajanja, MySortBy, memo, primalac, False, False)
                        Dim tool As ReportPrintTool = New ReportPrintTool(otpremnica, False)
                        If myIsDirect = True Then
                            tool.Print()
                        Else
                            tool.ShowRibbonPreview()
                            tool.PreviewRibbonForm.BringToFront()
                        End If
                    Else ' Po grupama
                        Dim otpremnica As RMOtpremnicaGrupe = New RMOtpremnicaGrupe(aSortBy, myFazID, dodatni, masa, rokTrajanja, MySortBy, memo, primalac, False)
                        Dim tool As ReportPrintTool = New ReportPrintTool(otpremnica, False)
                        If myIsDirect = True Then
                            tool.Print()
                        Else
                            tool.ShowRibbonPreview()
                            tool.PreviewRibbonForm.BringToFront()
                        End If
                    End If

                Else
                    ' Item 17 lands here and uses RMOtpremnica with its ninth argument True,
                    ' without the warehouse-specific expiry codes or grouping.
                    Dim faktura As RMOtpremnica = New RMOtpremnica(aSortBy, myFazID, dodatni, masa, rokTrajanja, MySortBy, memo, primalac, True, False)
                    Dim tool As ReportPrintTool = New ReportPrintTool(faktura, False)
                    If myIsDirect = True Then
                        tool.Print()
                    Else
                        tool.ShowRibbonPreview()
                        tool.PreviewRibbonForm.BringToFront()
                    End If
                End If

                '-- SVE STO JE KALKULACIJA ----------------------------------------------------------------------------------
            Case 9 'stara kalkulacija ima sortiranje preko faze i preko vrste dokumenta za izlazne dok.
                ' The calculation report receives Nothing as its first argument, and only myFazID,
                ' MySortBy and myVD from this form, with fixed zeros and False flags.
                Dim kalk As RMKalkulacijeLReport = New RMKalkulacijeLReport(Nothing, myFazID, MySortBy, myVD, 0, 0, False, False)
                Dim tool As ReportPrintTool = New ReportPrintTool(kalk, False)
                If myIsDirect = True Then
                    tool.Print()
                Else
                    tool.ShowRibbonPreview()
                    tool.PreviewRibbonForm.BringToFront()
                End If

            Case 10
                ' The PDV-SL-2 report takes only the invoice id, the service flag and MySortBy.
                Dim kalk As RMPDV_SL2 = New RMPDV_SL2(myFazID, myIsFaktureUsluga, MySortBy)
                Dim tool As ReportPrintTool = New ReportPrintTool(kalk, False)
                If myIsDirect = True Then
                    tool.Print()
                Else
                    tool.ShowRibbonPreview()
                    tool.PreviewRibbonForm.BringToFront()
                End If

            Case 11
                ' Items 11 and 16 both use RMIzdatnica with the invoice id as text and mySklad.
                ' They differ only in the fourth argument, which is 0 here and 4 for item 16.
                Dim ponuda As RMIzdatnica = New RMIzdatnica(CStr(myFazID), mySklad, MySortBy, 0, "", "", 0)
                Dim tool As ReportPrintTool = New ReportPrintTool(ponuda, False)

                If myIsDirect = True Then
                    tool.Print()
                Else
                    tool.ShowRibbonPreview()
                    tool.PreviewRibbonForm.BringToFront()
                End If
                '-- PROBLEM SA OTPREMNICAMA ----------------------------------------------------------------------------------------------
                'barkodirane
            Case 13
                ' Item 13 gathers the same flags as item 5, including the production-warehouse
                ' expiry codes "42" and "43", and prints RMOtpremnicaBarkod; it has no grouping
                ' variant.
                memo = rgMemo.EditValue

                If chkRokTrajanja.Checked = True Then
                    rokTrajanja = "1"
                Else
                    rokTrajanja = "0"
                End If

                If chkMasaZapremina.Checked = True Then
                    masa = "1"
                Else
                    masa = "0"
                End If

                If chkDodatniTekst.Checked = True Then
                    dodatni = "1"
                Else
                    dodatni = "0"
                End If

                If chkPrimalac.Checked = True Then
                    primalac = "1"
                Else
                    primalac = "0"
                End If
                vdfiksni = 2

                ' 2015.12.31 dodato da bi se koristile magacin date roka ako je u nastavak narudzbi
                If myVS = VrsteSkladista.ProizvodnoSkladiste AndAlso ImaLicencuLomPoslova() Then
                    If chkRokTrajanja.Checked = True Then
                        rokTrajanja = "43"
                    Else
                        rokTrajanja = "42"
                    End If
                End If

                Dim otpremnica As RMOtpremnicaBarkod = New RMOtpremnicaBarkod(aSortBy, myFazID, dodatni, masa, rokTrajanja, MySortBy, memo, primalac)
                Dim tool As ReportPrintTool = New ReportPrintTool(otpremnica, False)
                If myIsDirect = True Then
                    tool.Print()
                Else
                    tool.ShowRibbonPreview()
                    tool.PreviewRibbonForm.BringToFront()
                End If


                '-- PROBLEM SA KATALOGOM ----------------------------------------------------------------------------
            Case 14
                ' The catalogue is built from myDTStavke with fixed column names, and the net and
                ' barcode boxes are passed as Booleans. It always opens a preview, even in direct
                ' mode.
                Dim katalog As RMKatalogReport = New RMKatalogReport(myDTStavke, "RMS_SIFRA", "RMS_VPC", "RMS_MPC", "", True, myBrojRacuna, 0, chkNeto.Checked, chkBarkodovi.Checked)
                Dim tool As ReportPrintTool = New ReportPrintTool(katalog, False)
                tool.ShowRibbonPreview()
                tool.PreviewRibbonForm.BringToFront()

            Case 16
                Dim ponuda As RMIzdatnica = New RMIzdatnica(CStr(myFazID), mySklad, MySortBy, 4, "", "", 0)
                Dim tool As ReportPrintTool = New ReportPrintTool(ponuda, False)

                If myIsDirect = True Then
                    tool.Print()
                Else
                    tool.ShowRibbonPreview()
                    tool.PreviewRibbonForm.BringToFront()
                End If
            Case 18
                ' This report needs only myFazID and mySklad.
                Dim nalogblagajni As RMFakturaNalogBlagajni = New RMFakturaNalogBlagajni(myFazID, mySklad)
                Dim tool As ReportPrintTool = New ReportPrintTool(nalogblagajni, False)

                If myIsDirect = True Then
                    tool.Print()
                Else
                    tool.ShowRibbonPreview()
                    tool.PreviewRibbonForm.BringToFront()
                End If

            Case 19
                ' For invoice types, item 19 uses RMFaktureOtplatniReport, built from the invoice
                ' number, date and partner. For other types it uses RMOtpremnica with its tenth
                ' argument True; only dodatni is read there, and the other flags keep their "0"
                ' defaults. Both paths always preview.
                If myVD = VrsteDokumenata.VeleprodajneFakture Or myVD = VrsteDokumenata.MaloprodajneFakture Or myVD = VrsteDokumenata.ProizvodneFakture Then
                    Dim plan As XtraReport = New RMFaktureOtplatniReport(myFazID, myBrojRacuna, myDatumRacuna, myPartner, True)
                    Dim tool As ReportPrintTool = New ReportPrintTool(plan, False)
                    tool.ShowRibbonPreview()
                    tool.PreviewRibbonForm.BringToFront()
                Else
                    If chkDodatniTekst.Checked = True Then
                        dodatni = "1"
                    Else
                        dodatni = "0"
                    End If
                    Dim otpremnica As RMOtpremnica = New RMOtpremnica(aSortBy, myFazID, dodatni, masa, rokTrajanja, MySortBy, memo, primalac, False, True)
                    Dim tool As ReportPrintTool = New ReportPrintTool(otpremnica, False)
                    tool.ShowRibbonPreview()
                    tool.PreviewRibbonForm.BringToFront()
                End If
        End Select
        ' Direct mode closes the form after any branch, including those that only opened a
        ' preview, and also when the selected value matched no case and nothing was printed.
        If myIsDirect = True Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' direktniPoziv True skips the configured-device check; the form's own callers pass False. A
    ''' non-empty myBF means the invoice is already fiscalised, so the user is offered a duplicate
    ''' instead of a new receipt, and No ends the call. Each device branch then either sends a new
    ''' receipt or prints the duplicate, using myRF to choose the refund variant.
    ''' </summary>
    Friend Sub Fiskalizacija(ByVal direktniPoziv As Boolean)
        If direktniPoziv = False AndAlso bFiskalizacijaOK = False Then
            WarningMessage(LR(2269, True))  'Ne postoji definisan fiskalni uređaj!
            Exit Sub
        End If

        bMyDuplikat = False
        If Not String.IsNullOrEmpty(myBF) Then
            ShowYesNo(LR(1788, True), LR(1789, True), LR(20, True), False)  ' Ovaj dokument je fiskalizovan. Postoji BF/RF.Da li želite dupikat za " / " Da / Ne 
            ' gYesNo is the global answer ShowYesNo leaves behind.
            If gYesNo = ENUM_YES_NO.NO Then Exit Sub
            bMyDuplikat = True
        End If

        Dim strErr As String = String.Empty
        Select Case FiskVrstaG
            ' TRING handles new receipts and duplicates inside PrintRacuna_TRING, so this branch
            ' does not look at bMyDuplikat itself. A failure with an empty strErr gets the generic
            ' message.
            Case FiskalniPrinter.TRING
                If Not PrintRacuna_TRING(strErr) Then
                    If String.IsNullOrEmpty(strErr) Then
                        WarningMessage(LR(1787, True))   ' Neuspjela fiskalizacija!
                    Else
                        WarningMessage(strErr)
                    End If
                Else
                    MsgBox("OK")
                End If

            ' RSAPI answers within the call, so "OK" follows the device's reply, and a parsed
            ' number has already been stored.
            Case FiskalniPrinter.RSAPI
                If Not bMyDuplikat Then
                    PrintRacuna_RSAPI(strErr)
                    If Not String.IsNullOrEmpty(strErr) Then
                        WarningMessage(strErr)
                    Else
                        MsgBox("OK")
                    End If
                Else
                    ' Duplicates go through a fresh RSAPI client using myBF; when myRF is filled
                    ' the refund duplicate is printed, still addressed by myBF.
                    priRSAPI = New classRSAPI(FiskOutG, FiskInG, apiRSToken, FiskPeldetixModelG)
                    If String.IsNullOrEmpty(myRF) Then
                        priRSAPI.PrintajDuplikatRacuna(myBF)
                    Else
                        priRSAPI.PrintajDuplikatReklamiranogRacuna(myBF)
                    End If
                    priRSAPI.Dispose()
                End If


            Case FiskalniPrinter.PELDETIXTremol
                ' For the file-based devices, "OK" only means the request was written without
                ' error; the fiscal number is stored later by the fswIn handlers. On an error the
                ' message is shown and nothing more is done.
                If Not bMyDuplikat Then
                    PrintRacuna_PELDETIX(strErr)
                    If Not String.IsNullOrEmpty(strErr) Then
                        WarningMessage(strErr)
                        Exit Sub
                    Else
                        MsgBox("OK")
                    End If
                Else
                    priPELDETIX = New classPeldetixXML(FiskOutG)
                    If String.IsNullOrEmpty(myRF) Then
                        priPELDETIX.DuplikatRacun(myBF)
                    Else
                        priPELDETIX.DuplicatReklamiranog(myBF)
                    End If
                    priPELDETIX.Dispose()
                End If
            Case FiskalniPrinter.NSC 'NISKA SNAGA
                If Not bMyDuplikat Then
                    PrintRacuna_NSC(strErr)
                    If Not String.IsNullOrEmpty(strErr) Then
                        WarningMessage(strErr)
                        Exit Sub
                    Else
                        MsgBox("OK")
                    End If
                Else
                    ' CInt(myBF) requires myBF to hold a whole number; other text makes the
                    ' conversion throw. The Config branch below has the same requirement.
                    priNSC = New classNSCtxt
                    If String.IsNullOrEmpty(myRF) Then
                        priNSC.PrintajDuplikatRacuna_Firmware314(CInt(myBF), "")
                    Else
                        priNSC.PrintajDuplikatReklamiranogRacuna_Firmware314(CInt(myBF), "")
                    End If
                    priNSC.Dispose()
                End If


            Case FiskalniPrinter.CONFIG
                If Not bMyDuplikat Then
                    PrintRacuna_Config(strErr)
                    If Not String.IsNullOrEmpty(strErr) Then
                        WarningMessage(strErr)
                        Exit Sub
                    Else
                        MsgBox("OK")
                    End If
                Else
                    priConfig = New classConfig
                    If String.IsNullOrEmpty(myRF) Then
                        priConfig.PrintajDuplikatRacuna(CInt(myBF), "")
                    Else
                        priConfig.PrintajDuplikatReklamiranogRacuna(CInt(myBF), "")
                    End If
                    priConfig.Dispose()
                End If

            Case FiskalniPrinter.ERP
                If Not bMyDuplikat Then
                    PrintRacuna_ERP(strErr)
                    If Not String.IsNullOrEmpty(strErr) Then
                        WarningMessage(strErr)
                    Else
                        MsgBox("OK")
                    End If
                Else
                    priERP = New classERPTXT
                    If String.IsNullOrEmpty(myRF) Then
                        ' ERP duplicates are addressed by type: "P" with the receipt number, or
                        ' "R" with the refund number myRF; strErr reports a failure.
                        priERP.PrintDuplikataRaznih("P", myBF, strErr)
                    Else
                        priERP.PrintDuplikataRaznih("R", myRF, strErr)
                    End If
                    If Not String.IsNullOrEmpty(strErr) Then WarningMessage(strErr)
                    priERP.Dispose()
                End If
            Case FiskalniPrinter.FLINK
                If Not bMyDuplikat Then
                    PrintRacuna_FLINK(strErr)
                    If Not String.IsNullOrEmpty(strErr) Then
                        WarningMessage(strErr)
                    Else
                        MsgBox("OK")
                    End If
                Else
                    ' tu nema dupikata
                End If
            Case FiskalniPrinter.HCP
                If Not bMyDuplikat Then
                    PrintRacuna_HCP(strErr)
                    If Not String.IsNullOrEmpty(strErr) Then
                        WarningMessage(strErr)
                    Else
                        MsgBox("OK")
                    End If
                Else
                    ' HCP duplicates are requested by constructing classHCPxml with the command
                    ' name, myBF and the output folder; the object is disposed straight after.
                    If String.IsNullOrEmpty(myRF) Then
                        priHCP = New classHCPxml("DuplikatRacuna", myBF, gDTFikalni.Rows(0)("outfolder"))
                    Else
                        priHCP = New classHCPxml("DuplikatReklamiranogRacuna", myBF, gDTFikalni.Rows(0)("outfolder"))
                    End If
                    priHCP.Dispose()
                End If
            ' FISLINK and DOS take no action in either mode.
            Case FiskalniPrinter.FISLINK
            Case FiskalniPrinter.DOS
                ' tu nema duplikata
        End Select
    End Sub

    ''' <summary>
    ''' Returns True only when a new receipt was accepted with VrstaOdgovora "OK", or when a
    ''' duplicate was sent without error. Otherwise strErr carries the device or send error.
    ''' </summary>
    Private Function PrintRacuna_TRING(ByRef strErr As String) As Boolean
        Dim ok As Boolean = True
        Dim xml As Stream = Nothing
        cTring = New classTringXML(FiskOutG, CInt(FiskInG))
        If bMyDuplikat Then
            ' Ordinal comparison of the device signature. Anything sorting after "AC", such as
            ' "AD" or "ACX", uses the numbered duplicate calls: refund by myRF, receipt by myBF.
            ' "AC" itself or "AB" uses the older call, which sends no receipt number.
            If String.CompareOrdinal(gTRINGSign, "AC") > 0 Then
                If String.IsNullOrEmpty(myRF) Then
                    xml = cTring.StampatiDuplikatFiskalnogRacuna30(myBF)
                Else
                    xml = cTring.StampatiDuplikatReklamiranogRacuna30(myRF)
                End If
                cTring.PosaljiServeru(xml, strErr)
                If Not String.IsNullOrEmpty(strErr) Then
                    ok = False
                End If
            Else

                xml = cTring.stampatiduplikatfiskalnogracuna20()
                cTring.PosaljiServeru(xml, strErr)
                If Not String.IsNullOrEmpty(strErr) Then
                    ok = False
                End If
            End If
        Else
            ' ok starts False so every early error returns False; only an "OK" answer sets it
            ' True.
            ok = False
            xml = cTring.PrintRacun(myFazID, myBF, myRF, myPartner, myDTStavke, myDTNP, myVS, myBrojRacuna, strErr)
            If Not String.IsNullOrEmpty(strErr) Then
                ok = False
            Else
                cTring.PosaljiServeru(xml, strErr)
                If Not String.IsNullOrEmpty(strErr) Then
                    ok = False
                Else
                    ' On "OK" the new number goes to the invoice record, then the callback, then
                    ' myBF. A later Fiskalizacija call therefore sees myBF and offers a duplicate.
                    If cTring.VrstaOdgovora = "OK" Then
                        classRMZag.Faktura_UbaciBF(myFazID, cTring.NoviBF)
                        If _SetBFCallback IsNot Nothing Then
                            _SetBFCallback.Invoke(cTring.NoviBF)
                        End If
                        myBF = cTring.NoviBF
                        ok = True
                    Else
                        ' Any other answer is returned as the error text.
                        strErr = cTring.Odgovor
                        ok = False
                    End If

                End If
            End If
            If xml IsNot Nothing Then xml.Dispose()
            cTring.Dispose()
        End If
        Return ok
    End Function

    ''' <summary>
    ''' The watcher is started before the request is written, so a reply file the device produces
    ''' quickly is still seen. If sending reports an error, the watcher is disposed, which ends the
    ''' wait for a reply.
    ''' </summary>
    Private Sub PrintRacuna_PELDETIX(ByRef sMessage As String)
        priPELDETIX = New classPeldetixXML(gDTFikalni.Rows(0)("outfolder"))
        Dim bReklamni As Boolean
        If String.IsNullOrEmpty(myRF) Then
            bReklamni = False
        Else
            bReklamni = True
        End If
        SlusajOdgovorTREMOLFiskalnihPrintera(bReklamni, myFazID)
        priPELDETIX.PrintRacun(myFazID, myBF, myRF, myPartner, myDTStavke, myDTNP, myVS, myBrojRacuna, False, sMessage)
        priPELDETIX.Dispose()
        If Not String.IsNullOrEmpty(sMessage) AndAlso fswIn IsNot Nothing Then fswIn.Dispose()
    End Sub

    ''' <summary>
    ''' Works within the call. For a refund it first reads the device status to build the full
    ''' refund number, then prints and stores the number from the device's reply.
    ''' </summary>
    Private Sub PrintRacuna_RSAPI(ByRef strErr As String)
        priRSAPI = New classRSAPI(FiskOutG, FiskInG, apiRSToken, FiskPeldetixModelG)

        Dim rf As String = myRF
        ' Only refunds need the status call; a normal receipt passes myRF through NullToPrazno
        ' unchanged.
        If Not String.IsNullOrEmpty(myRF) Then
            Dim RacunOdg As StatusResponse
            RacunOdg = priRSAPI.ProvjeraStatusa(strErr)
            ' A missing status ends the call with an error before anything is printed.
            If RacunOdg Is Nothing Then
                strErr = "Greška čitanja statusa uređaja. Error: StatusResponse"
                Exit Sub
            End If

            ' For a refund, myRF is sent prefixed with the first two dash-separated parts of the
            ' device's lastInvoiceNumber: "X-Y-100" with myRF "57" sends "X-Y-57". sa(1) needs
            ' at least two parts. myRF itself keeps "57", so a retry prefixes it afresh.
            Dim sa() As String = RacunOdg.lastInvoiceNumber.Split({"-"c}, StringSplitOptions.RemoveEmptyEntries)
            If sa.Length > 0 Then
                rf = sa(0) & "-" & sa(1) & "-" & myRF
            Else
                strErr = "Greška čitanja serijskog broja uređaja. Error: lastInvoiceNumber"
                Exit Sub
            End If
        End If

        Try
            Dim RacunOdg As RacunOdgovor
            ' Training mode differs only in the last argument, "Training" instead of an empty
            ' string.
            If myIsTrainingFisk = True Then
                RacunOdg = priRSAPI.PrintRacuna(myFazID, myBF, NullToPrazno(rf), myPartner, myDTStavke, myDTNP, myVS, myBrojRacuna, False, False, strErr, "Training")
            Else
                RacunOdg = priRSAPI.PrintRacuna(myFazID, myBF, NullToPrazno(rf), myPartner, myDTStavke, myDTNP, myVS, myBrojRacuna, False, False, strErr, "")
            End If
            ' Cleared whether or not the print succeeded, as long as PrintRacuna returned; an
            ' exception from it leaves test mode on.
            myIsTrainingFisk = False

            ' The stored number is the third dash-separated part of invoiceNumber, so "X-Y-123"
            ' stores 123 in the record, the callback and myBF. A non-numeric third part stores
            ' nothing. Fewer than three parts raise an exception, which the Catch below reports.
            Dim sa() As String = RacunOdg.invoiceNumber.Split({"-"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim br As Integer
            If sa.Length > 0 AndAlso Int32.TryParse(sa(2), br) Then
                classRMZag.Faktura_UbaciBF(myFazID, br)
                If _SetBFCallback IsNot Nothing Then
                    _SetBFCallback.Invoke(br)
                End If
                myBF = br
            End If
            priRSAPI.Dispose()
        Catch ex As Exception
            ' Any exception, including one from reading RacunOdg after a failed print, replaces
            ' strErr with the connection message and is written to the error log.
            strErr = "Greška printanja fiskalnog računa. Provjerite konekciju sa uređajem. " & ex.Message
            ErrorLog("RSAPI", "PrintRacunaSaPoziva", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same order as the other file-based devices: listen first, then send. The model
    ''' string comes from the first fiscal settings row and is empty when that value is DBNull.
    ''' </summary>
    Private Sub PrintRacuna_Config(ByRef strErr As String)
        priConfig = New classConfig

        Dim bReklamni As Boolean
        If String.IsNullOrEmpty(myRF) Then
            bReklamni = False
        Else
            bReklamni = True
        End If
        SlusajOdgovorConfigFiskalnihPrintera(bReklamni, myFazID) ' Problem ako smo dva puta kliknuli, dva programa slušaju, postaviti varijable u modul

        Dim sModel As String = ""
        If Not IsDBNull(gDTFikalni.Rows(0)("model")) Then sModel = gDTFikalni.Rows(0)("model")
        priConfig.PrintRacuna(myFazID, myBF, myRF, myPartner, myDTStavke, myDTNP, myVS, myBrojRacuna, False, False, sModel, strErr)
        priConfig.Dispose()
        If Not String.IsNullOrEmpty(strErr) AndAlso fswIn IsNot Nothing Then fswIn.Dispose()
    End Sub

    ''' <summary>
    ''' Same flow as PrintRacuna_Config. Only the helper class and the listener's type code differ,
    ''' 0 here and 8 there, though both watch Odgovor.txt and parse it the same way.
    ''' </summary>
    Private Sub PrintRacuna_NSC(ByRef StrErr As String)
        priNSC = New classNSCtxt
        Dim bReklamni As Boolean
        If String.IsNullOrEmpty(myRF) Then
            bReklamni = False
        Else
            bReklamni = True
        End If
        SlusajOdgovorNSCFiskalnihPrintera(bReklamni, myFazID) ' Problem ako smo dva puta kliknuli, dva programa slušaju, postaviti varijable u modul

        Dim sModel As String = ""
        If Not IsDBNull(gDTFikalni.Rows(0)("model")) Then sModel = gDTFikalni.Rows(0)("model")
        priNSC.PrintRacuna(myFazID, myBF, myRF, myPartner, myDTStavke, myDTNP, myVS, myBrojRacuna, False, False, sModel, StrErr)
        priNSC.Dispose()
        If Not String.IsNullOrEmpty(StrErr) AndAlso fswIn IsNot Nothing Then fswIn.Dispose()
    End Sub

    ''' <summary>
    ''' ERP receives the output folder as an argument instead of through its constructor; its reply
    ''' is a *.eln file parsed in fswIn_Changed.
    ''' </summary>
    Private Sub PrintRacuna_ERP(ByRef sMessage As String)
        priERP = New classERPTXT
        Dim bReklamni As Boolean
        If String.IsNullOrEmpty(myRF) Then
            bReklamni = False
        Else
            bReklamni = True
        End If
        SlusajOdgovorERPFiskalnihPrintera(bReklamni, myFazID)
        priERP.PrintRacuna(gDTFikalni.Rows(0)("outfolder"), myFazID, myBF, myRF, myPartner, myDTStavke, myDTNP, myVS, myBrojRacuna, False, sMessage)
        priERP.Dispose()
        If Not String.IsNullOrEmpty(sMessage) AndAlso fswIn IsNot Nothing Then fswIn.Dispose()
    End Sub

    Private Sub PrintRacuna_FISLINK()

    End Sub
    ''' <summary>
    ''' FLINK replies arrive as *.INP files and are parsed under type code 3.
    ''' </summary>
    Private Sub PrintRacuna_FLINK(ByRef sMessage As String)

        priFlink = New classFLink
        Dim bReklamni As Boolean
        If String.IsNullOrEmpty(myRF) Then
            bReklamni = False
        Else
            bReklamni = True
        End If

        SlusajOdgovorFLINKFiskalnihPrintera(bReklamni, myFazID)
        priFlink.PrintRacuna(myFazID, myBF, myRF, myPartner, myDTStavke, myDTNP, myVS, myBrojRacuna, False, sMessage)
        priFlink.Dispose()
        If Not String.IsNullOrEmpty(sMessage) AndAlso fswIn IsNot Nothing Then fswIn.Dispose()
    End Sub
    ''' <summary>
    ''' HCP replies are handled by fswIn_Created, not fswIn_Changed, and this method leaves the
    ''' watcher running even when sMessage reports an error.
    ''' </summary>
    Private Sub PrintRacuna_HCP(ByRef sMessage As String)
        priHCP = New classHCPxml(gDTFikalni.Rows(0)("outfolder"))
        Dim bReklamni As Boolean
        If String.IsNullOrEmpty(myRF) Then
            bReklamni = False
        Else
            bReklamni = True
        End If
        SlusajOdgovorHCPFiskalnihPrintera(bReklamni, myFazID)
        priHCP.PrintRacun(myFazID, myBF, myRF, myPartner, myDTStavke, myDTNP, myVS, myBrojRacuna, sMessage)
        priHCP.Dispose()
    End Sub


    ''' <summary>
    ''' Every SlusajOdgovor* method follows the same steps: record the refund flag and invoice id,
    ''' require a configured reply folder that exists, then create a new watcher with the device's
    ''' file filter. Events are enabled last, after Path and Filter are set. A missing folder only
    ''' warns, so the caller still sends the request but no new watcher is created.
    ''' </summary>
    Private Sub SlusajOdgovorFLINKFiskalnihPrintera(ByVal jeLiReklamni As Boolean, ByVal odgovorZaFazID As Integer)
        _JeLiReklamirani = jeLiReklamni
        _uFAZID = odgovorZaFazID

        ' An empty folder name stops here with a warning and no watcher, so the device's reply
        ' will not be recorded for this invoice.
        If String.IsNullOrEmpty(gDTFikalni.Rows(0)("infolder")) Then
            WarningMessage("GREŠKA:Nije definiran direktorij gdje fiskalni uređaj ostavlja fajlove odgovora!")
            Exit Sub
        End If

        Try
            dir_Provjere = New DirectoryInfo(gDTFikalni.Rows(0)("infolder"))
            If Not dir_Provjere.Exists Then
                WarningMessage("GREŠKA:Ne postoji definirani direktorij za odgovore fiskalnog uređaja!")
            Else
                fswIn = New FileSystemWatcher
                Try
                    fswIn.Path = gDTFikalni.Rows(0)("infolder")
                    fswIn.Filter = "*.INP"
                    fswIn.IncludeSubdirectories = False

                    fswIn.EnableRaisingEvents = True
                    _SlusamKojiTipUredjaja = 3
                Catch ex As Exception
                    ErrorMessage(ex.Message)
                End Try
            End If
        Catch ex As Exception
            ErrorMessage(ex.Message)
        End Try
    End Sub
    Private Sub SlusajOdgovorHCPFiskalnihPrintera(ByVal JeLiReklamirani As Boolean, ByVal OdgovorZaFazID As Integer)
        _JeLiReklamirani = JeLiReklamirani
        _uFAZID = OdgovorZaFazID

        If String.IsNullOrEmpty(gDTFikalni.Rows(0)("infolder")) Then
            WarningMessage("GREŠKA:Nije definiran direktorij gdje fiskalni uređaj ostavlja fajlove odgovora!")
            Exit Sub
        End If

        Try
            dir_Provjere = New DirectoryInfo(gDTFikalni.Rows(0)("infolder"))
            If Not dir_Provjere.Exists Then
                WarningMessage("GREŠKA:Ne postoji definirani direktorij za odgovore fiskalnog uređaja!")
            Else
                fswIn = New FileSystemWatcher
                Try
                    fswIn.Path = gDTFikalni.Rows(0)("infolder")
                    ' HCP watches every file because fswIn_Created reacts to both bill_state.xml
                    ' and rcp_300001.ok.
                    fswIn.Filter = "*.*"
                    fswIn.IncludeSubdirectories = False

                    fswIn.EnableRaisingEvents = True
                    _SlusamKojiTipUredjaja = 2
                Catch ex As Exception
                    ErrorMessage(ex.Message)
                End Try
            End If
        Catch ex As Exception
            ErrorMessage(ex.Message)
        End Try
    End Sub
    Private Sub SlusajOdgovorTREMOLFiskalnihPrintera(ByVal jeLiReklamni As Boolean, ByVal odgovorZaFazID As Integer)
        _JeLiReklamirani = jeLiReklamni
        _uFAZID = odgovorZaFazID

        If String.IsNullOrEmpty(gDTFikalni.Rows(0)("infolder")) Then
            WarningMessage("GREŠKA:Nije definiran direktorij gdje fiskalni uređaj ostavlja fajlove odgovora!")
            Exit Sub
        End If

        Try
            dir_Provjere = New DirectoryInfo(gDTFikalni.Rows(0)("infolder"))
            If Not dir_Provjere.Exists Then
                WarningMessage("GREŠKA:Ne postoji definirani direktorij za odgovore fiskalnog uređaja!")
            Else
                fswIn = New FileSystemWatcher
                Try
                    fswIn.Path = gDTFikalni.Rows(0)("infolder")
                    ' TREMOL replies are read in fswIn_Renamed, which does not check
                    ' _SlusamKojiTipUredjaja.
                    fswIn.Filter = "Prodaja.out"
                    fswIn.IncludeSubdirectories = False

                    fswIn.EnableRaisingEvents = True
                Catch ex As Exception
                    ErrorMessage(ex.Message)
                End Try
            End If
        Catch ex As Exception
            ErrorMessage(ex.Message)
        End Try
    End Sub

    Private Sub SlusajOdgovorNSCFiskalnihPrintera(ByVal jeLiReklamni As Boolean, ByVal odgovorZaFazID As Integer)
        _JeLiReklamirani = jeLiReklamni
        _uFAZID = odgovorZaFazID

        If String.IsNullOrEmpty(gDTFikalni.Rows(0)("infolder")) Then
            WarningMessage("GREŠKA:Nije definiran direktorij gdje fiskalni uređaj ostavlja fajlove odgovora!")
            Exit Sub
        End If

        Try
            dir_Provjere = New DirectoryInfo(gDTFikalni.Rows(0)("infolder"))
            If Not dir_Provjere.Exists Then
                WarningMessage("GREŠKA:Ne postoji definirani direktorij za odgovore fiskalnog uređaja!")
            Else
                fswIn = New FileSystemWatcher
                Try
                    fswIn.Path = gDTFikalni.Rows(0)("infolder")
                    fswIn.Filter = "Odgovor.txt"
                    fswIn.IncludeSubdirectories = False

                    fswIn.EnableRaisingEvents = True
                    _SlusamKojiTipUredjaja = 0
                Catch ex As Exception
                    ErrorMessage(ex.Message)
                End Try
            End If
        Catch ex As Exception
            ErrorMessage(ex.Message)
        End Try
    End Sub
    Private Sub SlusajOdgovorConfigFiskalnihPrintera(ByVal jeLiReklamni As Boolean, ByVal odgovorZaFazID As Integer)
        _JeLiReklamirani = jeLiReklamni
        _uFAZID = odgovorZaFazID

        If String.IsNullOrEmpty(gDTFikalni.Rows(0)("infolder")) Then
            WarningMessage("GREŠKA:Nije definiran direktorij gdje fiskalni uređaj ostavlja fajlove odgovora!")
            Exit Sub
        End If

        Try
            dir_Provjere = New DirectoryInfo(gDTFikalni.Rows(0)("infolder"))
            If Not dir_Provjere.Exists Then
                WarningMessage("GREŠKA:Ne postoji definirani direktorij za odgovore fiskalnog uređaja!")
            Else
                fswIn = New FileSystemWatcher
                Try
                    fswIn.Path = gDTFikalni.Rows(0)("infolder")
                    ' Same file name as the NSC listener; code 8 routes it to the identical parser
                    ' branch in fswIn_Changed.
                    fswIn.Filter = "Odgovor.txt"
                    fswIn.IncludeSubdirectories = False

                    fswIn.EnableRaisingEvents = True
                    _SlusamKojiTipUredjaja = 8
                Catch ex As Exception
                    ErrorMessage(ex.Message)
                End Try
            End If
        Catch ex As Exception
            ErrorMessage(ex.Message)
        End Try
    End Sub

    Private Sub SlusajOdgovorERPFiskalnihPrintera(ByVal jeLiReklamni As Boolean, ByVal odgovorZaFazID As Integer)
        _JeLiReklamirani = jeLiReklamni
        _uFAZID = odgovorZaFazID

        If String.IsNullOrEmpty(gDTFikalni.Rows(0)("infolder")) Then
            WarningMessage("GREŠKA:Nije definiran direktorij gdje fiskalni uređaj ostavlja fajlove odgovora!")
            Exit Sub
        End If

        Try
            dir_Provjere = New DirectoryInfo(gDTFikalni.Rows(0)("infolder"))
            If Not dir_Provjere.Exists Then
                WarningMessage("GREŠKA:Ne postoji definirani direktorij za odgovore fiskalnog uređaja!")
            Else
                fswIn = New FileSystemWatcher
                Try
                    fswIn.Path = gDTFikalni.Rows(0)("infolder")
                    fswIn.Filter = "*.eln"
                    fswIn.IncludeSubdirectories = False

                    fswIn.EnableRaisingEvents = True
                    _SlusamKojiTipUredjaja = 1
                Catch ex As Exception
                    ErrorMessage(ex.Message)
                End Try
            End If
        Catch ex As Exception
            ErrorMessage(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles reply files for every type code except 2. It waits 300 ms, rereads until text
    ''' appears, extracts the number by type code and hands it to UpisiBF. It then disposes the
    ''' watcher, so only the first readable reply is used. The waits are busy loops on the event's
    ''' thread.
    ''' </summary>
    Private Sub fswIn_Changed(ByVal sender As Object, ByVal e As IO.FileSystemEventArgs) Handles fswIn.Changed
        Dim T1 As DateTime = Now
        T1 = T1.AddMilliseconds(300)
        Do
        Loop Until Now > T1
        Dim s As String = ""
        Dim InputString As String = ""
        ' HCP replies are left to fswIn_Created.
        If _SlusamKojiTipUredjaja = 2 Then Exit Sub
        Dim ic As Integer = 0
        ' This rereads until the file has text. Each read that does not throw adds one to ic, and
        ' the tenth ends the handler with an error while the watcher keeps running. A read that
        ' throws is logged, counts too and waits 200 ms; the tenth ends the loop.
        Do Until InputString <> ""
            Try
                InputString = File.ReadAllText(e.FullPath)
                ic += 1
                If ic >= 10 Then
                    ErrorMessage("GREŠKA:Ne može se pročitati datoteka odgovora!")
                    Exit Sub
                End If
                T1 = Now
                T1 = T1.AddMilliseconds(200)
                Do
                Loop Until Now > T1

            Catch ex As Exception
                ErrorLog("clasaFiskalnihSlusanja", "fswIn_Created", CStr(ic) & "---" & ex.Message)
                ic += 1
                If ic >= 10 Then Exit Do
                Threading.Thread.Sleep(200)
            End Try
        Loop

        ' After ten failed reads InputString is still empty, so nothing is stored and the watcher
        ' stays active for a later change.
        If InputString = "" Then Exit Sub
        ' PRSTEN
        If _SlusamKojiTipUredjaja = 0 Then
            ' Type 0 finds "56,1," and takes the text after the first ";" that follows it. For a
            ' receipt the number lies between that text's first and last comma, so "7,1234,9"
            ' gives "1234". For a refund it lies between the last comma and the next ";", so
            ' "7,1234,55;x" gives "55"; a ";" must follow the last comma.
            Dim ix As Integer = InputString.IndexOf("56,1,")
            Dim ixa As Integer = -1
            Dim ixb As Integer = -1
            If ix <> -1 Then
                s = InputString.Substring(ix)
                ix = -1
                ix = s.IndexOf(";")
                If ix <> -1 Then
                    Dim sd As String = s.Substring(ix + 1)
                    ixa = sd.IndexOf(",")
                    ixb = sd.LastIndexOf(",")
                    If _JeLiReklamirani = False Then


                        s = sd.Substring(ixa + 1, ixb - ixa - 1)
                        ' Anything but a whole number is not stored, and the handler still ends
                        ' with fswIn.Dispose.
                        UpisiBF(s)
                    Else
                        s = sd.Substring(ixb)
                        ix = s.IndexOf(";")
                        s = s.Substring(1, ix - 1)
                        UpisiBF(s)
                    End If
                End If
            End If


        ElseIf _SlusamKojiTipUredjaja = 1 Then ' ERP
            ' "ERROR:" is six characters long, so only the device text after it is shown.
            ' Otherwise the number follows "BF:" for a receipt or "RF:" for a refund, each three
            ' characters. Everything after the tag is trimmed and parsed, so "BF: 1234" plus a
            ' line break gives 1234, but with any other text after the number nothing is stored.
            Dim intx As Integer = InputString.IndexOf("ERROR:")
            If intx <> -1 Then
                WarningMessage(InputString.Substring(intx + 6))
            Else

                If Not _JeLiReklamirani Then
                    intx = InputString.IndexOf("BF:")
                Else
                    intx = InputString.IndexOf("RF:")
                End If
                If intx <> -1 Then
                    s = InputString.Substring(intx + 3)
                    s = s.Trim
                    UpisiBF(s)
                End If

            End If

        ElseIf _SlusamKojiTipUredjaja = 2 Then ' HCP
        ElseIf _SlusamKojiTipUredjaja = 3 Then ' Flink

            ' Type 3 uses the first "J,1," block for a receipt and the last for a refund. The
            ' number is the text after the last ";" in what follows "Ok" plus one separator, and
            ' for a receipt that text is cut before any next "J,1,". Example:
            ' "J,1,Ok;5;1234\nJ,1,Ok;6;99" gives 1234 for a receipt and 99 for a refund.
            Dim intx As Integer

            If Not _JeLiReklamirani Then
                intx = InputString.IndexOf("J,1,")
            Else

                intx = InputString.LastIndexOf("J,1,")
            End If

            If intx <> -1 Then
                s = InputString.Substring(intx)
                intx = -1
                intx = s.IndexOf("Ok")
                If intx <> -1 Then
                    Dim s1 As String = s.Substring(intx + 3)

                    If Not _JeLiReklamirani AndAlso s1.Contains("J,1,") Then
                        Dim j As Integer = 0
                        j = s1.IndexOf("J,1,")
                        ' j - 1 also drops the character just before the next block, such as its
                        ' line break.
                        s1 = s1.Substring(0, j - 1)
                    End If

                    intx = s1.LastIndexOf(";")
                    s = s1.Substring(intx + 1)
                    s = s.Trim
                    UpisiBF(s)
                End If

            End If
        ElseIf _SlusamKojiTipUredjaja = 8 Then ' PRSTEN
            ' Type 8 repeats the type 0 parse exactly, with the same receipt and refund rules.
            Dim ix As Integer = InputString.IndexOf("56,1,")
            Dim ixa As Integer = -1
            Dim ixb As Integer = -1
            If ix <> -1 Then
                s = InputString.Substring(ix)
                ix = -1
                ix = s.IndexOf(";")
                If ix <> -1 Then
                    Dim sd As String = s.Substring(ix + 1)
                    ixa = sd.IndexOf(",")
                    ixb = sd.LastIndexOf(",")
                    If _JeLiReklamirani = False Then


                        s = sd.Substring(ixa + 1, ixb - ixa - 1)
                        UpisiBF(s)
                    Else
                        s = sd.Substring(ixb)
                        ix = s.IndexOf(";")
                        s = s.Substring(1, ix - 1)
                        UpisiBF(s)
                    End If
                End If
            End If
        End If

        ' Reached for every type code except 2 once text was read, whether or not a number was
        ' found, so one reply file ends the listening.
        fswIn.Dispose()
    End Sub

    ''' <summary>
    ''' Only the HCP listener (type 2) acts here: bill_state.xml carries the number, and
    ''' rcp_300001.ok triggers a Bill_State request. Other created files only cost the 300 ms wait.
    ''' </summary>
    Private Sub fswIn_Created(ByVal sender As Object, ByVal e As IO.FileSystemEventArgs) Handles fswIn.Created
        Dim T1 As DateTime = Now
        T1 = T1.AddMilliseconds(300)
        Do
        Loop Until Now > T1

        Dim tbl As DataTable
        Dim s As String = ""
        Dim ds As DataSet
        If _SlusamKojiTipUredjaja = 2 Then  ' HCP
            If e.Name = "bill_state.xml" Then
                ds = New DataSet("fajla")
                ds.ReadXml(e.FullPath)
                Dim i As Integer
                Dim j As Integer
                Dim k As Integer
                ' Every row of every table is scanned, and Exit For leaves only the column loop.
                ' Each row holding the wanted column therefore calls UpisiBF, and the last such
                ' row decides myBF.
                For i = 0 To ds.Tables.Count - 1
                    tbl = ds.Tables(i)
                    For j = 0 To tbl.Rows.Count - 1
                        For k = 0 To tbl.Columns.Count - 1
                            Dim sa As String = tbl.Columns(k).ColumnName

                            If Not _JeLiReklamirani Then
                                If sa = "RECEIPT_NUMBER" Then
                                    s = tbl.Rows(j)(k)
                                    UpisiBF(s)
                                    Exit For
                                End If
                            Else
                                If sa = "REFOUND_RECEIPT_NUMBER" Then
                                    s = tbl.Rows(j)(k)
                                    UpisiBF(s)
                                    Exit For
                                End If
                            End If

                        Next
                    Next
                Next
                ' The watcher is disposed before the file is deleted, so the deletion raises no
                ' further event here. The delete follows a one-second wait, and a failed delete is
                ' ignored.
                fswIn.Dispose()
                Dim systemTime As DateTime
                systemTime = DateAdd(DateInterval.Second, 1, Now)
                Do
                    System.Threading.Thread.Sleep(1)
                Loop Until Now > systemTime
                Try
                    File.Delete(e.FullPath)
                Catch ex As Exception
                End Try
            ElseIf e.Name.ToLower = "rcp_300001.ok" Then
                Dim systemTime As DateTime
                systemTime = DateAdd(DateInterval.Second, 1, Now)
                Do
                    System.Threading.Thread.Sleep(1)
                Loop Until Now > systemTime
                Try
                    File.Delete(e.FullPath)
                Catch ex As Exception
                End Try
                Dim hcp As classHCPxml = New classHCPxml(gDTFikalni.Rows(0)("outfolder"))
                hcp.Bill_State()
                hcp.CMD_OK()
                hcp.Dispose()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Handles renamed files for any type code, with the same 300 ms wait and ten-try read as
    ''' fswIn_Changed, though here the 200 ms pause sleeps in 1 ms steps. It finds "ReceiptNumber=",
    ''' skips one character after it and takes the next six. "ReceiptNumber=\"000123\"" gives
    ''' "000123" and stores 123. At least seven characters must follow the tag.
    ''' </summary>
    Private Sub fswIn_Renamed(ByVal sender As Object, ByVal e As IO.RenamedEventArgs) Handles fswIn.Renamed
        Dim T1 As DateTime = Now
        T1 = T1.AddMilliseconds(300)
        Do
        Loop Until Now > T1
        Dim InputString As String = ""
        Dim ic As Integer = 0
        Do Until InputString <> ""
            Try
                InputString = File.ReadAllText(e.FullPath)
                ic += 1
                If ic >= 10 Then
                    ErrorMessage("GREŠKA:Ne može se pročitati datoteka odgovora!")
                    Exit Sub
                End If
                T1 = Now
                T1 = T1.AddMilliseconds(200)
                Do Until Now >= T1
                    Threading.Thread.Sleep(1)
                Loop
            Catch ex As Exception
                ErrorLog("clasaFiskalnihSlusanja", "fswIn_Renamed", CStr(ic) & "---" & ex.Message)
                ic += 1
                If ic >= 10 Then Exit Do
                Threading.Thread.Sleep(200)
            End Try
        Loop
        If InputString = "" Then Exit Sub
        Dim ix As Integer = InputString.IndexOf("ReceiptNumber=")
        If ix <> -1 Then
            Dim s As String = InputString.Substring(ix + 14)
            s = s.Substring(1, 6)
            Dim fb As Integer = -1
            ' Unlike UpisiBF, the parsed Integer goes to the callback and myBF, so leading zeros
            ' are dropped there too.
            If Integer.TryParse(s, fb) Then
                classRMZag.Faktura_UbaciBF(myFazID, fb)
                If _SetBFCallback IsNot Nothing Then
                    _SetBFCallback.Invoke(fb)
                End If
                myBF = fb
            End If
        End If
        ' Disposed after any readable file, even one without the tag.
        fswIn.Dispose()
    End Sub
    ''' <summary>
    ''' Stores the device's fiscal number on the invoice and hands it on, only when it is a whole
    ''' number; any other text stores nothing.
    ''' </summary>
    Private Sub UpisiBF(ByVal s As String)
        ' The record gets the parsed Integer, but the callback and myBF get the original text, so
        ' "0123" stores 123 in the invoice and leaves myBF as "0123".
        Dim fb As Integer
        If Not Integer.TryParse(s, fb) Then Exit Sub
        classRMZag.Faktura_UbaciBF(myFazID, fb)
        If _SetBFCallback IsNot Nothing Then
            _SetBFCallback.Invoke(s)
        End If
        myBF = s
    End Sub
    ''' <summary>
    ''' Checking net or gross clears the other, so at most one is checked. Both may be unchecked,
    ''' which Printaj sends as neto "0".
    ''' </summary>
    Private Sub chkNeto_CheckedChanged(sender As Object, e As EventArgs) Handles chkNeto.CheckedChanged
        If chkNeto.Checked Then
            chkBruto.Checked = False
        End If
    End Sub

    Private Sub chkBruto_CheckedChanged(sender As Object, e As EventArgs) Handles chkBruto.CheckedChanged
        If chkBruto.Checked Then
            chkNeto.Checked = False
        End If
    End Sub

End Class
