' Saves a partner record edited on this form and supports the form's editing controls. Snimi
' checks required fields and duplicate codes, copies every control value into a row of the shared
' classPartneri.cachePartneri table, and adds or commits that row. It then starts a background
' thread that calls SnimiAsync with the same row and gives control back to the user at once.
' SnimiEnd takes the outcome of a save: a non-blank message is shown and
' classPartneri.QueuePartneri is queued on the thread pool, otherwise a returned PLU is written
' into the grid. In both methods, trenutniPogled decides whether GView or CardView is searched and
' focused.
Imports System.Threading
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class PartneriForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Validation gathers every failing field into one message but remembers only the first failing
    ''' control, so focus lands on the topmost problem. The header line is added only while the
    ''' message is still empty, which is why each block tests ErrorMessage first. Nothing is written
    ''' to the cache until all checks and duplicate tests pass.
    ''' </summary>
    Private Sub Snimi()
        Dim ErrorMessage As String = ""
        Dim firstOJ As Control = Nothing
        ' An empty code sets the header and the focus target directly, because it is the first
        ' check.
        If txtSifra.Text = "" Then
            ErrorMessage = LR(176, -1) + vbCrLf
            ErrorMessage += " - " + lblSifra.Text + vbCrLf
            firstOJ = txtSifra
        End If
        ' The code is lowercased before being searched for any character of DisallowedUrlChars;
        ' the message then lists those characters as one string.
        If txtSifra.Text.ToLower.IndexOfAny(DisallowedUrlChars) >= 0 Then
            If ErrorMessage = "" Then
                ErrorMessage = LR(176, -1) + vbCrLf
                firstOJ = txtSifra
            End If
            ErrorMessage += " - " + lblSifra.Text + " - " + LR(428, -1) + ": " + String.Join(", ", {New String(DisallowedUrlChars)}) + vbCrLf
        End If
        If txtNaziv.Text = "" Then
            If ErrorMessage = "" Then
                ErrorMessage = LR(176, -1) + vbCrLf
                firstOJ = txtNaziv
            End If
            ErrorMessage += " - " + lblNaziv.Text + vbCrLf
        End If
        If LookUpGrad.EditValue Is Nothing Then
            If ErrorMessage = "" Then
                ErrorMessage = LR(176, -1) + vbCrLf
                firstOJ = LookUpGrad
            End If
            ErrorMessage += " - " + lblGrad.Text + vbCrLf
        End If
        If txtAdresa.Text = "" Then
            If ErrorMessage = "" Then
                ErrorMessage = LR(176, -1) + vbCrLf
                firstOJ = txtAdresa
            End If
            ErrorMessage += " - " + lblAdresa.Text + vbCrLf
        End If
        If txtZIP.Text = "" Then
            If ErrorMessage = "" Then
                ErrorMessage = LR(176, -1) + vbCrLf
                firstOJ = txtZIP
            End If
            ErrorMessage += " - " + lblZIP.Text + vbCrLf
        End If
        If txtJIB.Text = "" Then
            If ErrorMessage = "" Then
                ErrorMessage = LR(176, -1) + vbCrLf
                firstOJ = txtJIB
            End If
            ErrorMessage += " - " + lblJIB.Text + vbCrLf
        End If

        ' The telephone becomes required only when the current firm's JIB equals this fixed value;
        ' for every other firm it may stay empty.
        If (GetFirma.JIB = "4227779040002") Then
            If (txtTelefon.Text = "") Then
                If (ErrorMessage = "") Then
                    ErrorMessage = LR(176, -1) + vbCrLf
                    firstOJ = txtTelefon
                End If
                ErrorMessage += " - " + lblTelefon.Text + vbCrLf
            End If
        End If

        ' firstOJ is set in the same step that makes ErrorMessage non-empty, so it is never
        ' Nothing here.
        If Not ErrorMessage = "" Then
            WarningMessage(ErrorMessage + vbCrLf + LR(352, -1))
            firstOJ.Focus()
            Exit Sub
        End If
        ' A missing value is replaced with decimal zero, so P_BENEFICIRANISTEPEN later receives a
        ' number instead of Nothing.
        If ceBeneficiraniStepen.EditValue = Nothing Then
            ceBeneficiraniStepen.EditValue = 0D
        End If
        ' A new partner is refused outright when its code is already a key in the cache or, on the
        ' next test, when its JIB is already in use.
        If isNew AndAlso classPartneri.cachePartneri.Rows.Contains(txtSifra.Text) Then
            WarningMessage(LR(173, -1))
            Exit Sub
        ElseIf isNew AndAlso txtJIB.Text <> "" AndAlso classPartneri.ProvjeriDupliJIB(txtJIB.Text) Then
            WarningMessage(LR(173, -1) + " - JIB ")
            Exit Sub
        ElseIf Not isNew AndAlso txtJIB.Text <> "" AndAlso classPartneri.ProvjeriDupliJIB(txtJIB.Text, txtSifra.Text) Then
            ShowYesNo(LR(173, -1) + " - JIB", LR(2154, -1), LR(21, -1), False)
            If gYesNo = ENUM_YES_NO.NO Then Exit Sub
        End If

        ' An empty count becomes "0", so P_BROJISPORUKA receives numeric text.
        If String.IsNullOrEmpty(txtBrojBesplatnihIsporuka.Text) Then
            txtBrojBesplatnihIsporuka.Text = 0
        End If


        Dim nRow As DataRow
        ' A new row from NewRow is not in the table until Rows.Add below. An existing row is found
        ' by its code and has its pending changes accepted first, so its RowState is Unchanged
        ' before the columns are overwritten.
        If isNew Then
            nRow = classPartneri.cachePartneri.NewRow
        Else
            nRow = classPartneri.cachePartneri.Rows.Find(txtSifra.Text)
            nRow.AcceptChanges()
        End If

        ' The key is stored trimmed and uppercased, so " ab1 " is saved as "AB1"; double quotes
        ' are removed from the name a few lines below.
        nRow("P_SIFRA") = txtSifra.Text.Trim.ToUpper
        nRow("P_BARKOD") = OcistiKodKartice(txtBarKodPartnera.Text)
        nRow("P_JIB") = txtJIB.Text.Trim
        nRow("P_PIB_LK") = txtPIB.Text.Trim
        nRow("P_NAZIV") = txtNaziv.Text.Trim.Replace("""", "")
        ' The type code and its display text use the same number: 254 when cePravno is checked,
        ' 255 for ceFizicko, and 256 when neither is checked.
        If cePravno.Checked Then
            nRow("P_TIP") = "254"
            nRow("P_TIPNAZIV") = LR(254, -1)
        ElseIf ceFizicko.Checked Then
            nRow("P_TIP") = "255"
            nRow("P_TIPNAZIV") = LR(255, -1)
        Else
            nRow("P_TIP") = "256"
            nRow("P_TIPNAZIV") = LR(256, -1)
        End If
        nRow("P_ULICA") = txtAdresa.Text.Trim
        nRow("P_GRADID") = LookUpGrad.EditValue
        nRow("P_ZIP") = txtZIP.Text.Trim
        nRow("P_TEL") = txtTelefon.Text.Trim
        nRow("P_FAX") = txtFax.Text.Trim
        nRow("P_MOB") = txtMobitel.Text.Trim
        nRow("P_EMAIL") = txtEmail.Text.Trim
        nRow("P_WEB") = txtWeb.Text
        nRow("P_SUD_RODITELJ") = txtSud.Text
        nRow("P_BANKARACUN") = txtRacun1.Text.Trim
        nRow("P_BANKANAZIV") = MRUBanka1.Text.Trim
        nRow("P_BANKA2RACUN") = txtRacun2.Text.Trim
        nRow("P_BANKA2NAZIV") = txtBanka2.Text.Trim
        nRow("P_DRUGVAL") = txtDrugaValuta.Text
        nRow("P_DIREKTOR") = txtDirektor.Text.Trim
        nRow("P_KONTAKTOSOBA") = txtKontakt.Text.Trim
        nRow("P_NAPOMENA") = txtNapomena.Text
        nRow("P_ZANIMANJE") = MRUZanimanje.Text
        nRow("P_STRUCNASPREMA") = MRUStrucnaSprema.Text
        nRow("P_RADNOMJESTO") = txtRadnoMjesto.Text
        nRow("P_ODJEL") = txtOdjel.Text

        ' A blank editor or Date.MinValue both mean no date and are stored as DBNull; the date
        ' columns below follow the same rule.
        If deDatumRodjenja.Text = "" Or deDatumRodjenja.EditValue = Date.MinValue Then
            nRow("P_DATROD") = DBNull.Value
        Else
            nRow("P_DATROD") = deDatumRodjenja.EditValue
        End If

        nRow("P_ZDRBROJ") = txtZdravstveniBroj.Text
        nRow("P_MJESTOISPLATE") = txtMjestoIsplate.Text
        nRow("P_TEKUCI") = txtTekuciRacun.Text
        nRow("P_KOEFPLATE") = ceKoeficijent.EditValue
        nRow("P_MR_GOD") = ceGodineStaza.EditValue
        nRow("P_MR_KOEF") = ceKoeficijentMinulog.EditValue
        If dePromjenaGodinaStaza.Text = "" Or dePromjenaGodinaStaza.EditValue = Date.MinValue Then
            nRow("P_MR_AZUR") = DBNull.Value
        Else
            nRow("P_MR_AZUR") = dePromjenaGodinaStaza.EditValue
        End If

        If deDatumDolaska.Text = "" Or deDatumDolaska.EditValue = Date.MinValue Then
            nRow("P_DOSAO") = DBNull.Value
        Else
            nRow("P_DOSAO") = deDatumDolaska.EditValue
        End If
        ' P_OTISAO comes from deDatumOdlaska when ceZaposleni is checked and from
        ' deMaxDugVrijediOd otherwise, so the column holds a different date depending on that box.
        If ceZaposleni.Checked Then
            If deDatumOdlaska.Text = "" Or deDatumOdlaska.EditValue = Date.MinValue Then
                nRow("P_OTISAO") = DBNull.Value
            Else
                nRow("P_OTISAO") = deDatumOdlaska.EditValue
            End If
        ElseIf deMaxDugVrijediOd.Text = "" Or deMaxDugVrijediOd.EditValue = Date.MinValue Then
            nRow("P_OTISAO") = DBNull.Value
        Else
            nRow("P_OTISAO") = deMaxDugVrijediOd.EditValue
        End If
        nRow("P_WEB_PASSWORD") = txtWebPassword.Text

        Dim webPartner = LookUpWebPartner.EditValue
        nRow("P_WEB_PARTNER") = webPartner

        ' After lblObrJed is double-clicked the lookup holds "" rather than Nothing, so "" is
        ' stored through ToString; only Nothing takes the Else branch.
        Dim obrJed = LookUpObrJed.EditValue
        If obrJed IsNot Nothing Then
            nRow("P_OBRJED") = obrJed.ToString
            obrJed = LookUpGrad.GetColumnValue("OJ_NAZIV")
            nRow("OJ_NAZIV") = LookUpObrJed.Text
        Else
            nRow("P_OBRJED") = ""
            nRow("OJ_NAZIV") = ""
        End If


        nRow("P_DODATNIKOEF") = ceDodatniKoeficijent.EditValue
        nRow("P_USISTEMUPDV") = BooleanUBit(ceUPDVSistemu.Checked)

        'KNJIGA IZLAZNIH FAKTURA
        Dim SifraCurrent = LookUpKIF.EditValue
        ' When no book is chosen, fixed fallback codes are written (1976 here, 1972 for KUF
        ' below). A chosen value goes through CShort, so a code outside the Short range throws
        ' OverflowException.
        If SifraCurrent IsNot Nothing Then
            nRow("P_PDVKNJIGAKIF") = CShort(SifraCurrent.ToString)
        Else
            nRow("P_PDVKNJIGAKIF") = 1976
        End If

        'KNJIGA ULAZNIH FAKTURA
        SifraCurrent = LookUpKUF.EditValue
        If SifraCurrent IsNot Nothing Then
            nRow("P_PDVKNJIGAKUF") = CShort(SifraCurrent.ToString)
        Else
            nRow("P_PDVKNJIGAKUF") = 1972
        End If

        nRow("P_ISVLASNIK") = CEVlasnik.Checked
        nRow("P_BENEFICIRANISTAZ") = BooleanUBit(ceBeneficiraniStaz.Checked)
        nRow("P_BENEFICIRANISTEPEN") = ceBeneficiraniStepen.EditValue
        nRow("P_BENEFICIRANISIFRA") = txtBeneficiraniSifra.Text
        nRow("P_LICNI_KOEF_ODBITKA") = ceKoeficijentLicnogOdbitka.EditValue
        nRow("P_ISZABRANJENEFAKTURE") = ceZabraniFakturisanje.Checked

        nRow("P_TIPPARTNERA") = MRUTipPartnera.Text

        nRow("P_CENTRALAKUPCA") = txtCentralaKupca.Text

        nRow("P_DOGOVORENIDPO") = CShort(seUgovoreniDPO.EditValue)
        nRow("P_MAKSIMALNIDUG") = FMDec(ceMaksimalniDug.EditValue, 2)
        nRow("P_DOGOVORENAKAMATA") = FMDec(ceKamata.EditValue, 5)
        nRow("P_UPOZORENJE") = txtUpozorenje.Text
        nRow("P_SPOL") = MRUSpol.Text
        nRow("P_BRACNOSTANJE") = MRUBracnoStanje.Text
        nRow("P_BROJDJECE") = PraznoToNula(txtBrojDjece.Text)
        nRow("P_BROJISPORUKA") = txtBrojBesplatnihIsporuka.Text
        nRow("P_RANG") = txtRang.Text
        nRow("P_RACUNISPLATE") = MRURacunPosiljaoca.Text
        nRow("P_AKTIVNO") = ceAktivno.Checked

        nRow("G_GRADIME") = LookUpGrad.Text
        nRow("CentralaKupca") = String.Empty
        ' Country data is found by following city to canton to country in the cached tables. A
        ' missing city or canton row falls back to DrzavaPartnera 1 with empty names, while a
        ' missing country row keeps the canton's DRZAVA_ID and leaves only DrzavaIme empty.
        Dim rowGrad = classDrzaveKantoniOpcine.cacheGradovi.Rows.Find(LookUpGrad.EditValue)
        If rowGrad IsNot Nothing Then
            Dim IDKantona As Integer = CInt(rowGrad("KANTON_ID"))
            Dim rowKanton = classDrzaveKantoniOpcine.cacheKantoni.Rows.Find(IDKantona)
            If rowKanton IsNot Nothing Then
                Dim IDDrzave As Integer = CInt(rowKanton("DRZAVA_ID"))
                nRow("DrzavaPartnera") = IDDrzave
                nRow("K_KANTON") = rowKanton("K_KANTON")
                Dim rowDrzava = classDrzaveKantoniOpcine.cacheDrzave.Rows.Find(IDDrzave)
                If rowDrzava IsNot Nothing Then
                    nRow("DrzavaIme") = rowDrzava("DR_IME")
                Else
                    nRow("DrzavaIme") = ""
                End If
            Else
                nRow("DrzavaPartnera") = 1
                nRow("K_KANTON") = ""
                nRow("DrzavaIme") = ""
            End If
        Else
            nRow("DrzavaPartnera") = 1
            nRow("K_KANTON") = ""
            nRow("DrzavaIme") = ""
        End If
        nRow("P_MAXDUGTIP") = cboVrstaMaxDuga.EditValue
        nRow("P_AUX01") = ""

        nRow("P_SATIRADA") = ceSatiRada.EditValue
        nRow("P_LATITUDE") = ceLatitude.EditValue
        nRow("P_LONGITUDE") = ceLongitude.EditValue
        nRow("P_POVRSINA") = cePovrsinaObjekta.EditValue
        nRow("P_MJESTORODJENJA") = txtMjestoRodjenja.Text.Trim
        nRow("P_DOZVOLABORAVKA") = txtDozvolaBoravka.Text.Trim
        nRow("P_BROJDATUMUGOVORA") = txtBrojDatumUgovora.Text.Trim
        nRow("P_RADVRSTA") = txtRadVrsta.Text.Trim
        nRow("P_PROBNIVRIJEME") = txtProbniVrijeme.Text.Trim
        nRow("P_BROJDATUMUGOVORAP") = txtBrojDatumUgovoraP.Text.Trim
        nRow("P_RADINOSTRANSTVO") = txtRadInostranstvo.Text.Trim
        nRow("P_NAZNAKA1") = txtNaznaka1.Text.Trim
        nRow("P_NAZNAKA2") = txtNaznaka2.Text.Trim
        nRow("P_RADNOVRIJEME") = txtRadnoVrijeme.Text.Trim
        nRow("P_RANIJISTAZ") = txtRanijiStaz.Text.Trim
        nRow("P_PIORANIJISTAZ") = txtPIORanijiStaz.Text.Trim
        nRow("P_MIROVANJESTAZA") = txtMirovanjeStaza.Text.Trim
        nRow("P_RAZLOGPRESTANKA") = txtRazlogPrestanka.Text.Trim
        nRow("P_DRUGIPODACI") = txtDrugiPodaci.Text.Trim

        Dim cpu As New classPartneri(Me, 0)

        ' The worker thread gets this same DataRow object, so every column must be filled and the
        ' cache add or AcceptChanges below must be done before Start. The window does not wait
        ' for the save.
        If isNew Then
            ' LocateByValue uses the trimmed and uppercased code, the same as the stored key.
            classPartneri.cachePartneri.Rows.Add(nRow)
            GCC.RefreshDataSource()
            ' Only the view named by trenutniPogled is searched. The handle it returns becomes
            ' that view's focused row, so the new partner is selected after the refresh.
            If trenutniPogled = "GView" Then
                myRowIndex = GView.LocateByValue(0, colP_SIFRA, txtSifra.Text.Trim.ToUpper)
                GView.FocusedRowHandle = myRowIndex
            Else
                myRowIndex = CardView.LocateByValue(0, crdP_SIFRA, txtSifra.Text.Trim.ToUpper)
                CardView.FocusedRowHandle = myRowIndex
            End If
        Else
            ' Accepting here makes the edited values the row's originals, so the cached row reads
            ' as Unchanged while the worker saves it.
            nRow.AcceptChanges()
        End If

        ' The lambda hands over isNew and the very nRow object. IsBackground lets the application
        ' exit without waiting for this thread.
        snimiThread = New Thread(Sub() cpu.SnimiAsync(isNew, nRow))
        snimiThread.Name = "SnimiPartner"
        snimiThread.IsBackground = True
        snimiThread.Start()

        ' These calls run right after Start, so the window is usable again while the save is still
        ' in progress.
        SetHourGlass(False)
        Sviraj("STAVKA")
        LockBasicWindow(False)
        ButtonsEnabled()

    End Sub

    ''' <summary>
    ''' Receives the result of a save. Sifra locates the row, newPLU is either a value for P_PLUKASE
    ''' or -1, and a blank sMessage means no error.
    ''' </summary>
    Public Sub SnimiEnd(Sifra As String, newPLU As Integer, sMessage As String)
        Dim nRowIndex As Integer = 0
        If trenutniPogled = "GView" Then
            nRowIndex = GView.LocateByValue(0, colP_SIFRA, Sifra)
        Else
            nRowIndex = CardView.LocateByValue(0, crdP_SIFRA, Sifra)
        End If

        If Not String.IsNullOrWhiteSpace(sMessage) Then
            ' A numeric message is used as the key for LR, as the fixed numbers elsewhere in this
            ' file are; any other text is shown as it is. In both cases the thread-pool job with
            ' state 2 is queued and no PLU is written.
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(sMessage, -1))
            Else
                ErrorMessage(sMessage)
            End If

            ThreadPool.QueueUserWorkItem(AddressOf classPartneri.QueuePartneri, 2)

            Exit Sub
        End If
        ' LocateByValue returns Integer.MinValue when the code is not found. The PLU cell is
        ' updated only in the grid view and only when a value other than -1 came back.
        If nRowIndex <> Integer.MinValue AndAlso nRowIndex >= 0 AndAlso trenutniPogled = "GView" AndAlso newPLU <> -1 Then
            GView.SetRowCellValue(nRowIndex, colP_PLUKASE, newPLU)
        End If
    End Sub


    Private Sub TEXTKontrole_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtSifra.GotFocus, txtNaziv.GotFocus, txtAdresa.GotFocus,
        txtZIP.GotFocus, LookUpGrad.GotFocus, txtFax.GotFocus,
        txtTelefon.GotFocus, txtJIB.GotFocus, txtWeb.GotFocus,
        txtSud.GotFocus, txtRacun1.GotFocus, txtRacun2.GotFocus, txtDrugaValuta.GotFocus,
        LookUpKUF.GotFocus, LookUpKIF.GotFocus, txtBanka2.GotFocus,
        txtMobitel.GotFocus, txtEmail.GotFocus, txtPIB.GotFocus,
        txtDirektor.GotFocus, txtNapomena.GotFocus, txtKontakt.GotFocus,
        txtTekuciRacun.GotFocus, seUgovoreniDPO.GotFocus, ceMaksimalniDug.GotFocus, ceKamata.GotFocus,
        txtBrojBesplatnihIsporuka.GotFocus, txtRang.GotFocus, txtWebPassword.GotFocus,
        txtMjestoRodjenja.GotFocus, txtDozvolaBoravka.GotFocus,
        txtBrojDatumUgovora.GotFocus, txtBrojDatumUgovoraP.GotFocus,
        txtProbniVrijeme.GotFocus, txtRadVrsta.GotFocus, txtZdravstveniBroj.GotFocus,
        txtCentralaKupca.GotFocus, cePovrsinaObjekta.GotFocus, ceSatiRada.GotFocus,
        deDatumRodjenja.GotFocus, deDatumDolaska.GotFocus, deDatumOdlaska.GotFocus, dePromjenaGodinaStaza.GotFocus,
        ceKoeficijent.GotFocus, ceDodatniKoeficijent.GotFocus, ceKoeficijentLicnogOdbitka.GotFocus, ceGodineStaza.GotFocus,
        ceKoeficijentMinulog.GotFocus, LookUpWebPartner.GotFocus, LookUpObrJed.GotFocus, txtUpozorenje.GotFocus, deMaxDugVrijediOd.GotFocus
        ' sender is late-bound, so every listed editor must expose SelectAll. Selecting the whole
        ' text on focus lets typing replace the old value.
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Runs when the code-change dialog reports back; it only plays the sound and unlocks the
    ''' window.
    ''' </summary>
    Private Sub ZamjenaSifreCallBack(PartnerSifra As String, partnerNaziv As String)
        Sviraj("DODAJ")
        LockBasicWindow(False)
    End Sub

    Private Sub txtJIB_LostFocus(sender As Object, e As EventArgs) Handles txtJIB.LostFocus
        ' For a legal entity in the VAT system with an empty PIB, the PIB is the JIB without its
        ' first character, so a 13-character JIB gives a 12-character PIB. A PIB that is already
        ' filled in is never overwritten.
        If String.IsNullOrEmpty(txtPIB.Text) AndAlso cePravno.Checked AndAlso ceUPDVSistemu.Checked AndAlso Not String.IsNullOrEmpty(txtJIB.Text) Then
            txtPIB.Text = txtJIB.Text.Substring(1)
        End If
    End Sub

    Private Sub lblObrJed_DoubleClick(sender As Object, e As EventArgs) Handles lblObrJed.DoubleClick
        ' Snimi stores this "" as an empty P_OBRJED and an empty OJ_NAZIV.
        LookUpObrJed.EditValue = ""
    End Sub

    Private Sub LookUpGrad_Validated(sender As Object, e As EventArgs) Handles LookUpGrad.Validated
        ' The ZIP is filled from the chosen city only while the ZIP box is blank, so a ZIP the
        ' user typed is kept.
        If Not LookUpGrad.EditValue Is Nothing AndAlso String.IsNullOrWhiteSpace(txtZIP.Text) Then
            txtZIP.Text = classDrzaveKantoniOpcine.GetZIPOdGrada(LookUpGrad.EditValue)
        End If
    End Sub


    Private Sub cmdDoc_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cmdDoc.Opening
        Dim View As DevExpress.XtraGrid.Views.Base.ColumnView = GCC.FocusedView
        Dim RowHnd = View.FocusedRowHandle
        ' The menu works on the focused row of whichever view is focused in GCC, and that row's
        ' P_PLUKASE decides the buttons.
        Dim IDPartnerKase As Integer = NullToInt32(View.GetRowCellValue(RowHnd, colP_PLUKASE))

        ' All three commands are enabled only when online and the row's P_PLUKASE is above zero;
        ' offline they are always disabled.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If IDPartnerKase > 0 Then
                cmd_New.Enabled = True
                cmd_View.Enabled = True
                cmd_Delete.Enabled = True
            Else
                cmd_New.Enabled = False
                cmd_View.Enabled = False
                cmd_Delete.Enabled = False
            End If
        Else
            cmd_New.Enabled = False
            cmd_View.Enabled = False
            cmd_Delete.Enabled = False
        End If

    End Sub


    Private Sub lblLatitude_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLongitude.DoubleClick, lblLatitude.DoubleClick
        ' The map form reports a picked position through novaGeoLokacija. It opens as a non-modal
        ' MDI child when this form has an MDI parent, and otherwise as a modal dialog owned by
        ' this form.
        Dim crmMapa As New CRMMapaPartnera With {
            .SetGeoCallback = AddressOf novaGeoLokacija
        }
        If Me.MdiParent IsNot Nothing Then
            crmMapa.MdiParent = MdiParent
            crmMapa.Show()
        Else
            crmMapa.ShowDialog(Me)
        End If
    End Sub

    Private Sub novaGeoLokacija(lat As Double, lon As Double)
        ' Both coordinates go through DoubleFormat with 8 as the second argument before reaching
        ' the editors that Snimi saves as P_LATITUDE and P_LONGITUDE.
        ceLatitude.EditValue = DoubleFormat(lat, 8)
        ceLongitude.EditValue = DoubleFormat(lon, 8)
    End Sub

    Private Sub ceKontrole_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) _
        Handles CEVlasnik.KeyPress, ceAktivno.KeyPress, ceUPDVSistemu.KeyPress, ceZabraniFakturisanje.KeyPress
        ' Enter (character 13) on these check boxes is turned into a Tab key, and the original key
        ' is marked handled so it is not processed further.
        If Asc(e.KeyChar) = 13 Then
            SendKeys.Send("{tab}")
            e.Handled = True
        End If
    End Sub

    Private Sub GView_RowCountChanged(sender As Object, e As EventArgs) Handles GView.RowCountChanged
        ' Button states depend on the row count, so they are recomputed every time the grid's row
        ' count changes.
        ButtonsEnabled()
    End Sub

    Private Sub btnPromjenaSifre_Click(sender As Object, e As EventArgs) Handles btnPromjenaSifre.Click
        ' The dialog is modal and is disposed by Using. It receives the current code and reports
        ' back through ZamjenaSifreCallBack.
        Using Pomozna As New PrijenosGrupeForm
            Pomozna.StaraSifra = txtSifra.Text
            Pomozna.Posiljalac = PrijenosGrupeForm.Posiljaoc.Partneri
            Pomozna.SetPartnerCallBack = AddressOf ZamjenaSifreCallBack
            Pomozna.ShowDialog()
        End Using
    End Sub

    Private Sub PrintableComponent1_CreateReportHeaderArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) _
        Handles PrintableComponent1.CreateReportHeaderArea
        ' The screen title is centred in a box half the page wide; the firm name sits top left.
        Dim textH As DevExpress.XtraPrinting.TextBrick = e.Graph.DrawString(Me.Text, Color.Navy, New RectangleF(e.Graph.ClientPageSize.Width \ 4 + 40, 0, e.Graph.ClientPageSize.Width \ 2, 40), DevExpress.XtraPrinting.BorderSide.None)
        ' Worked numbers: on a client page 800 wide the title box starts at 800 \ 4 + 40 = 240 and
        ' is 800 \ 2 = 400 wide. Integer division drops any remainder.
        textH.Font = New Font("Tahoma", 14, FontStyle.Bold)
        textH.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Center)
        
        ' The firm name is drawn left-aligned in a fixed 150 by 25 box at the top left, in 8.25
        ' point Tahoma.
        Dim textF As DevExpress.XtraPrinting.TextBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), DevExpress.XtraPrinting.BorderSide.None)
        textF.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
        textF.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Near)
    End Sub
End Class
