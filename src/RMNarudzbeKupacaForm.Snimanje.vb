' Handles the header and item entry panels of the document form: it validates the typed fields,
' copies them into the clZag header object or the clSta item object, and saves them on a
' background thread when online. The save threads call back into SnimiZagEnd and SnimiStaEnd with
' the temporary ID and the stored ID. On success the grid row keeps its place and takes the new
' ID; on error the row is removed. LockBasicWindow switches the window between browsing, header
' entry and item entry. NovoZaglavlje, the save buttons and the cancel button move between these
' modes and share isNew, zagid, staid, clZag and myFazRowIndex.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports System.Net.Mail
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraReports.UI
Imports System.Threading

Partial Public Class RMNarudzbeKupacaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reloads the item grid for whichever header is focused after several items were added at
    ''' once.
    ''' </summary>
    Private Sub DodavanjeViseStavkiCallBack()
        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
    End Sub

#Region "Izgled events"
    Private Sub btnSnimiIzgled_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiIzgled.ItemClick
        SaveUserSettings()
    End Sub

    Private Sub btnVratiDefaultIzgled_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVratiDefaultIzgled.ItemClick
        DeleteUserSettings()
    End Sub
#End Region
#Region "Servisi"
    Private Sub btnServisPredracun_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisPredracun.ItemClick
        KreirajPredracun()
    End Sub
    Private Sub btnServisFaktura_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisFaktura.ItemClick
        KreirajFakturu()
    End Sub

    Private Sub btnServisPrijenosnica_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisPrijenosnica.ItemClick
        KreirajPrijenosnicu()
    End Sub
#End Region
    ''' <summary>
    ''' Flips the quick item entry flag and then lets PodesiBrziUnosStavki apply the new setting to
    ''' the form.
    ''' </summary>
    Private Sub bckBrziUnos_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles bckBrziUnos.ItemClick
        brziUnosStavki = Not brziUnosStavki
        PodesiBrziUnosStavki()
    End Sub

    ''' <summary>
    ''' The header window closes only when SnimiZaglavlje accepts the input; on a validation failure
    ''' the panel stays open so the user can correct the marked field.
    ''' </summary>
    Private Sub btnSnimiZag_Click(sender As Object, e As EventArgs) Handles btnSnimiZag.Click
        If SnimiZaglavlje() Then
            Sviraj("STAVKA")
            ' Only a newly created header starts OsvjeziToDo through BeginInvoke, so the caller
            ' does not wait for it, and then updates which buttons are enabled.
            If isNew Then
                Dim dlgOsvjezi = New ToDoDelegat(AddressOf OsvjeziToDo)
                dlgOsvjezi.BeginInvoke(Nothing, Nothing)
                ButtonsEnabled()
            End If
            LockBasicWindow(0)
        End If
    End Sub

    Private Sub btnOtkaziZag_Click(sender As Object, e As EventArgs) Handles btnOtkaziZag.Click
        clZag.Dispose()
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub

    ''' <summary>
    ''' Returns False and keeps the header panel open when a required field is empty or the number
    ''' is already used. Otherwise it fills clZag, starts the online save thread, updates the header
    ''' grid right away and returns True.
    ''' </summary>
    Private Function SnimiZaglavlje() As Boolean
        Dim bOK As Boolean
        Dim sGreska As String
        Dim ctlGreska As Control

        bOK = True
        sGreska = ""
        ctlGreska = Nothing

        ' The first missing field adds the LR(176) heading and becomes the focus target, and later
        ' missing fields only add lines. For example, with both number and customer empty the
        ' message has one heading and two lines, and focus goes to txtBroj.
        If txtBroj.Text = "" Then
            sGreska = LR(176) + vbNewLine
            sGreska = sGreska + " - " + lblBroj.Text + vbNewLine
            ctlGreska = txtBroj
        End If
        If deDatum.Text = "" Then
            If sGreska = "" Then
                sGreska = LR(176) + vbNewLine
                ctlGreska = deDatum
            End If
            sGreska = sGreska + " - " + lblDatum.Text + vbNewLine
        End If
        If String.IsNullOrWhiteSpace(txtKupac.Text) Then
            If sGreska = "" Then
                sGreska = LR(176) + vbNewLine
                ctlGreska = txtKupac
            End If
            sGreska = sGreska + " - " + lblKupac.Text + vbNewLine
        End If

        If sGreska <> "" Then
            WarningMessage(sGreska + vbNewLine + LR(352))
            ctlGreska.Focus()
            Return False
        End If

        ' The duplicate check covers the warehouse, the current header ID, the typed number, the
        ' year of the date and the document type. The same number in another year or for another
        ' document type is therefore accepted.
        If clZag.DaLiFakturaSaOvimBrojemVecPostoji(_Konto, zagid, txtBroj.Text, Year(deDatum.EditValue), _vrstaDokumenta) Then
            WarningMessage(LR(1577))
            txtBroj.Focus()
            Return False
        End If

        cPartner = New classPartneri(txtKupac.Text)
        ' When neither recipient field is filled, the customer code is copied in and the partner's
        ' full recipient description is used.
        If String.IsNullOrWhiteSpace(txtPrimalac.Text) And String.IsNullOrWhiteSpace(txtPrimalacOpis.Text) Then
            txtPrimalac.Text = txtKupac.Text
            txtPrimalacOpis.Text = cPartner.PuniOpisPrimaoca
        End If
        If String.IsNullOrEmpty(Me.txtObrJed.Text) Then
            txtObrJed.Text = cPartner.ObrJed
        End If
        cPartner.Dispose()

        ' The unit falls back in order: the partner's value first, then the value of the warehouse
        ' given by _Konto, then whatever GetObrJedPrvuNasilno returns.
        If String.IsNullOrEmpty(Me.txtObrJed.Text) Then
            Dim _cSkl As New classSklad(_Konto)
            Me.txtObrJed.Text = _cSkl.SKH_ObrJedID
            Me.lbnObrJed.Text = _cSkl.SKH_ObrJed
            _cSkl.Dispose()
        End If

        If String.IsNullOrEmpty(Me.txtObrJed.Text) Then
            txtObrJed.Text = classObrJed.GetObrJedPrvuNasilno(lbnObrJed.Text)
        End If
        Cursor.Current = Cursors.WaitCursor
        sGreska = String.Empty
        With clZag
            .P01_RMZ_ID = zagid
            .P02_RMZ_SKLADISTE = _Konto
            .P03_RMZ_DOK = txtBroj.Text
            .P04_RMZ_DATDOK = deDatum.EditValue
            .P08_RMZ_OBRJED = txtObrJed.Text   'ID
            .P09_RMZ_VD = _vrstaDokumenta
            .P10_RMZ_PodVD = ""  '("A" vise nema smisla), B1-IZ, B2-PZ
            ' A new header has no parent, so it gets 0; an edited header keeps the parent ID from
            ' its focused grid row.
            If isNew = True Then
                .P11_RMZ_OTAC_ID = 0
            Else
                .P11_RMZ_OTAC_ID = CType(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID), Integer)                           'OtacID
            End If
            .P12_RMZ_NAPOMENA = Me.txtNapomena.Text
            .P13_RMZ_PARTNER = Me.txtKupac.Text
            .P14_RMZ_KONTOPAR = partnerKonto
            .P23_RMZ_PDVKNJIGA = partnerKnjigaKIF
            .P15_RMZ_PRIMALAC = Me.txtPrimalac.Text
            .P16_RMZ_PRIMALACOPIS = Me.txtPrimalacOpis.Text
            .P17_RMZ_DPO = CType(deDatum.EditValue, Date)
            Dim pos_status As Integer
            ' The status index is stored one higher, except that the fourth entry is stored as 5.
            ' Index 0 gives 1, index 2 gives 3, and index 3 gives 5.
            If cboStatus.SelectedIndex = 3 Then
                pos_status = 5
            Else
                pos_status = cboStatus.SelectedIndex + 1
            End If
            .P30_RMZ_POS_STATUS = pos_status
            Dim pom As Object
            Dim pomstring As String
            Dim punktackaIndex As Integer

            ' Takes the text before the first period of the selected payment item as a Short. For
            ' example, "3.Something" gives 3.
            pom = cboNacinPlacanja.Properties.Items(cboNacinPlacanja.SelectedIndex)

            If Not pom Is Nothing Then
                pomstring = pom.ToString
                punktackaIndex = pomstring.IndexOf(".")
                pomstring = pomstring.Substring(0, punktackaIndex)
                .P31_RMZ_POS_STOL = CType(pomstring, Short)
            Else
                .P31_RMZ_POS_STOL = 0
            End If
            .P37_RMZ_KNJIZENO = False
            .P36_RMZ_REAL_UGOVORID = CInt(Me.GLETenderi.EditValue)
            .P40_RMZ_VALUTA = GetFirma().DomVal
            .P41_RMZ_USERID = New Guid(GetUser().UserID)
            .P46_RMZ_TKM = "" 'TKM
            .P47_RMZ_VOZAC = "" 'Vozac
            .P48_RMZ_NARUDZBA = txtOznaka.Text
            .P49_RMZ_DATNARUDZBE = System.DateTime.MinValue
            .F02_SKL_NAZIV = TLV.FocusedNode.GetDisplayText(tlvSKL_NAZIV)
            .F08_OBRJEDNAZIV = Me.lbnObrJed.Text
            .F13_PARTNERNAZIV = Me.lbnKupac.Text
            .F15_PRIMALACNAZIV = Me.txtPrimalacOpis.Text
            .F44_TIPPARTNERA = partnerTipPartnera
        End With

        ' A save thread for the header is started here only when online. The header object, the
        ' isNew flag and the temporary zagid (as oldID) go to classRMSnimiZagAsync, which reports
        ' back through SnimiZagEnd.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' Create the thread object. This does not start the thread.
            Dim classSnimiZagAsync = New classRMSnimiZagAsync(Me, isNew, clZag, Me.Name.ToLower, "", "")
            classSnimiZagAsync.iTip = 0
            classSnimiZagAsync.pomocniDT = Nothing
            classSnimiZagAsync.oldID = zagid
            SnimiZagThread = New System.Threading.Thread(AddressOf classSnimiZagAsync.SnimiZag)
            SnimiZagThread.Name = "SnimiRMZag"
            SnimiZagThread.IsBackground = True
            ' Start the worker thread.
            SnimiZagThread.Start()
        End If
        Dim _P12_ANA_STATUS As String
        Cursor.Current = Cursors.Default

        _P12_ANA_STATUS = ""
        ' Builds the status text shown in the grid as number, period and LR text. The fourth entry
        ' is prefixed with SelectedIndex + 2, which is 5, to match the stored status.
        Select Case (cboStatus.SelectedIndex + 1)
            Case 1
                _P12_ANA_STATUS = (cboStatus.SelectedIndex + 1) & "." & LR(1724) ' "Očekuje se otprema"
            Case 2
                _P12_ANA_STATUS = (cboStatus.SelectedIndex + 1) & "." & LR(1725) ' "Fakturisano"
            Case 3
                _P12_ANA_STATUS = (cboStatus.SelectedIndex + 1) & "." & LR(1726) ' "PDV Storniran"
            Case 4
                _P12_ANA_STATUS = (cboStatus.SelectedIndex + 2) & "." & LR(1727) ' "Fakturisan na grešnog kupca"
        End Select

        GVZag.GetDataSourceRowIndex(myFazRowIndex)
        If bOK Then
            ' A new header is added to dtZag at once and located again by its temporary zagid.
            ' That row is the one SnimiZagEnd later finds through OldID.
            If Me.isNew = True Then
                ' isLoading is True only for the time the row is being added to dtZag.
                isLoading = True
                dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow))
                isLoading = False
                GCZag.RefreshDataSource()
                myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, zagid)
                GVZag.FocusedRowHandle = myFazRowIndex
            Else
                ' For an edited header, the status text is written to the data row and to the grid
                ' cells, and then IzmjeniDataRow copies the remaining clZag values into the
                ' focused row.
                dtZag.Rows(GVZag.GetDataSourceRowIndex(myFazRowIndex))("POS_STATUS") = _P12_ANA_STATUS
                GVZag.SetRowCellValue(myFazRowIndex, colPOS_STATUS, _P12_ANA_STATUS)
                GVZag.SetRowCellValue(myFazRowIndex, colRMZ_POS_STATUS, (cboStatus.SelectedIndex + 1))
                clZag.IzmjeniDataRow(clZag, GVZag.GetDataRow(myFazRowIndex))
            End If
            ' A selected tender with a nonzero value starts loading its contract items in the
            ' background after the header is saved.
            If gOnlineOffLine = OnlineOffLine.OnLine AndAlso GLETenderi.EditValue IsNot Nothing Then
                If GLETenderi.EditValue <> 0 Then
                    NapuniUgovorneStavke(GLETenderi.EditValue)
                End If
            End If
        End If

        clZag.Dispose()

        Return bOK
    End Function
    ''' <summary>
    ''' Save thread callback for a header. OldID is the temporary ID given when the save started.
    ''' LocateByValue returns Integer.MinValue when no row has that ID, so both checks are needed
    ''' before using the handle.
    ''' </summary>
    Friend Sub SnimiZagEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        Dim rowHandle As Integer = Me.GVZag.LocateByValue(0, Me.colRMZ_ID, OldID)

        ' A non-empty message means the save failed: the temporary row is deleted so the grid does
        ' not show an unsaved header. A numeric message is used as an LR index, and any other text
        ' is shown as is.
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If rowHandle <> Integer.MinValue Then
                If rowHandle >= 0 Then
                    GVZag.DeleteRow(rowHandle)
                End If
            End If

            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CType(sMessage, Integer)))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If
            Exit Sub
        End If

        ' On success, the stored ID replaces the temporary one in the grid, and items can be added
        ' now that the header has its real ID.
        If rowHandle <> Integer.MinValue Then
            If rowHandle >= 0 Then
                GVZag.SetRowCellValue(rowHandle, Me.colRMZ_ID, newID)
                btnNovaStavka.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Clears dtTenderi and starts a background thread that lists the tender items for the current
    ''' partner's code and JIB, the account numbers and the KIF book. The thread hands its table to
    ''' StavkeTenderaCallback.
    ''' </summary>
    Private Sub NapuniUgovorneStavke(ByVal zaTender As Integer)
        'ovdje cu uvrstiti stavke sa tendera koje nemaju pripadajuce realizacije od aktivnog partnera i napuniti dtTenderi tablicu 
        ' sa njima, sto ce se onda koristiti npr. kod svjezeg otvaranje novog zaglavlja (primjer)
        dtTenderi.Clear()
        clZag = New classRMZag(Me, "StavkeTendera", Me.Name)
        stavkeTenderaThread = New Thread(Sub() clZag.ListStavkeTendera(Me, "StkeTen", 0, zaTender, Me.cPartner.PARTNER, Me.cPartner.PARTNER_JIB, gNumKonta, clZag.GetKnjigaKIF(), dtTenderi)) With {
            .Name = "StavkeTendera",
            .IsBackground = True
        }
        ' Start the worker thread.
        stavkeTenderaThread.Start()
    End Sub
    ''' <summary>
    ''' Callback of the tender item thread: a message is shown as a warning and leaves dtTenderi as
    ''' cleared, and otherwise the returned table replaces dtTenderi.
    ''' </summary>
    Friend Sub StavkeTenderaCallback(ByVal myDT As DataTable, ByVal msg As String)
        'ovdje ne moze napraviti while jer to radi objekat
        If Not String.IsNullOrEmpty(msg) Then
            WarningMessage(msg)
            Return
        End If
        dtTenderi = myDT
    End Sub

    ''' <summary>
    ''' Same flow as SnimiZaglavlje for one item. It validates the fields and the margin, fills
    ''' clSta, and then either starts the online save thread or writes to the offline cache and
    ''' syncs.
    ''' </summary>
    Private Function SnimiStavku() As Boolean
        Dim bOK As Boolean
        Dim sGreska As String
        Dim ctlGreska As Control

        bOK = True
        sGreska = ""
        ctlGreska = Nothing

        If txtSifra.Text = "" Then
            sGreska = LR(176) + vbNewLine
            sGreska = sGreska + " - " + lblSifra.Text + vbNewLine
            ctlGreska = txtSifra
        End If
        If ceKolicina.EditValue = 0 Then
            If sGreska = "" Then
                sGreska = LR(176) + vbNewLine
                ctlGreska = ceKolicina
            End If
            sGreska = sGreska + " - " + lblKolicina.Text + vbNewLine
        End If
        ' An empty name label means the code did not resolve to an article. This adds the LR(177)
        ' block and always moves focus to the code field, even when an earlier field was also
        ' missing.
        If String.IsNullOrEmpty(lbnNaziv.Text) Then
            sGreska = sGreska + LR(177) + vbNewLine
            sGreska = sGreska + " - " + lblSifra.Text + vbNewLine
            ctlGreska = txtSifra
        End If

        If sGreska <> "" Then
            WarningMessage(sGreska + vbNewLine + LR(352))
            ctlGreska.Focus()
            Return False
        End If
        'provjera da li je marza veca ili jednaka min. predefinisanoj dozvoljenoj marzi ako nije podesena onda je 0.00
        Dim ocekMarza As Decimal
        ' The margin check is skipped when the article has no minimum margin or its kind is "347".
        ' With a purchase value of 0 the margin counts as 100. Otherwise it is _Marza / _NC * 100,
        ' rounded to gZ + 1 decimals. For example, 15 / 100 gives 15, which is rejected against a
        ' minimum of 20.
        If myArtikalStruktura.MinimalnaMarza <> 0D AndAlso myArtikalStruktura.Vrsta <> "347" Then
            If Me._NC = 0D Then
                ocekMarza = 100D
            Else
                ocekMarza = FMDec(Me._Marza / Me._NC * 100D, gZ + 1)
            End If
            If ocekMarza < myArtikalStruktura.MinimalnaMarza Then
                WarningMessage(LR(1157)) ' "Ne možete snimiti stavku, marža je manja od ugovorene!"
                Return False
            End If
        End If

        With clSta
            .P01_RMS_ID = staid
            .P02_RMZ_ID = zagid
            .P03_RMS_SIFRA = Me.txtSifra.Text

            .P04_RMS_ULAZ = ceKolicina.EditValue
            .P05_RMS_IZLAZ = 0
            .P06_RMS_UNESENIBARKOD = "" 'ps_UnesenBarkod
            .P13_RMS_POPUSTPOS = cePopustPos.EditValue
            .P14_RMS_POPUSTV = cePopust.EditValue

            ' With a percentage discount and no breakdown typed, the breakdown string is built as
            ' that percentage plus three zero parts, each with two decimals (10 gives
            ' "10.00+0.00+0.00+0.00"), and paired with the default description "Osnovni+Ne+Ne+Ne".
            ' A typed breakdown or description is taken from the control's Tag, not its Text.
            If cePopustPos.EditValue <> 0D Then
                ' onda povuci iz kontrola u radMoc treba formirati tuples string
                If String.IsNullOrWhiteSpace(txtPopustracunica.Text) Then
                    .P15_RMS_POPUSTRACUNICA = CType(FormatNumber(CStr(cePopustPos.EditValue), 2) + "+" + FormatNumber(0, 2) + "+" + FormatNumber(0, 2) + "+" + FormatNumber(0, 2), String)
                Else
                    .P15_RMS_POPUSTRACUNICA = txtPopustracunica.Tag
                End If
                If String.IsNullOrWhiteSpace(txtPopustOpis.Text) Then
                    .P16_RMS_POPUSTOPIS = "Osnovni+Ne+Ne+Ne"
                Else
                    .P16_RMS_POPUSTOPIS = txtPopustOpis.Tag
                End If
            Else
                .P15_RMS_POPUSTRACUNICA = ""
                .P16_RMS_POPUSTOPIS = ""
            End If
            .P17_RMS_TARIFA = txtTarifa.Text
            .P18_RMS_POREZPOS = CType(txtPorezPos.Text, Decimal)
            .P19_RMS_POREZ = CType(txtPorez.Tag, Decimal)
            ' The values held in the outgoing value fields are moved into the matching incoming
            ' fields, and the outgoing fields are then zeroed. This matches the quantity, which is
            ' booked as incoming with outgoing set to 0.
            .P20_RMS_ULAZNV = .P25_RMS_IZLAZNV
            .P21_RMS_ULAZMARZAV = .P26_RMS_IZLAZMARZAV
            .P22_RMS_ULAZVPV = .P27_RMS_IZLAZVPV
            .P23_RMS_ULAZPOREZV = .P28_RMS_IZLAZPOREZV
            .P24_RMS_ULAZMPV = .P29_RMS_IZLAZMPV
            .P25_RMS_IZLAZNV = 0.0
            .P26_RMS_IZLAZMARZAV = 0.0
            .P27_RMS_IZLAZVPV = 0.0
            .P28_RMS_IZLAZPOREZV = 0.0
            .P29_RMS_IZLAZMPV = 0.0
            .P30_RMS_SERBR = ""    'ZA TRACENJE
            .P31_RMS_GARANCIJA = "" 'ZA TRACENJE? MOZDA BUDUCA OPCIJA
            .P32_RMS_ROK = ""  'DATUM
            .P33_RMS_DODATNIOPIS = txtDodatniOpis.Text
            .P37_RMS_STATUS = 0
            .P38_RMS_OTACID = 0
            .P39_RMS_USERID = New Guid(GetUser().UserID)
            .P40_RMS_DATUM_VRIJEME = Now()

            .F03_ART_PAKOVANJE = myArtikalStruktura.Pakovanje
            .F03_ART_NAZIV = myArtikalStruktura.Naziv
            .F03_ART_KATBR = myArtikalStruktura.KatBr
            .F03_ART_JM = myArtikalStruktura.JM
            .F03_ART_GRUPA = myArtikalStruktura.GrupaID
            .F03_AGP_NAZIV = myArtikalStruktura.GrupaNaziv
            .F10_RMS_MARZAPOS = _MarzaPos

        End With

        ' Create the thread object. This does not start the thread.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim classSnimiStaAsync = New classRMSnimiStaAsync(Me, isNew, String.Empty, clSta, Me.Name)
            classSnimiStaAsync.iTip = 0
            classSnimiStaAsync.pomocniDS = Nothing
            classSnimiStaAsync.oldID = staid
            SnimiZagThread = New System.Threading.Thread(AddressOf classSnimiStaAsync.SnimiSta)
            SnimiZagThread.Name = "SnimiRMSta"
            SnimiZagThread.IsBackground = True
            ' Start the worker thread.
            SnimiZagThread.Start()
        Else
            If isNew = True Then
                classRMOffLine.cachoRM.Tables("tblRMSta").Rows.Add(clSta.DodajDataRow(clSta, classRMOffLine.cachoRM.Tables("tblRMSta").NewRow))
            Else
                clSta.IzmjeniDataRow(clSta, classRMOffLine.cachoRM.Tables("tblRMSta").Rows.Find(staid))
            End If
            'samo u pozadini OffLine
            XML_Sync("RM")
        End If
        Return bOK
    End Function
    ''' <summary>
    ''' Save thread callback for an item, with the same handle checks as SnimiZagEnd. On success the
    ''' new ID is written both to dtSta, through the data source index of the row, and to the grid
    ''' cell.
    ''' </summary>
    Friend Sub SnimiStaEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        Dim rowHandle As Integer = Me.GVSta.LocateByValue(0, Me.colRMS_ID, OldID)

        ' A failed item save deletes the row carrying the temporary ID and shows the message,
        ' either as an LR index when it is numeric or as raw text.
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If rowHandle <> Integer.MinValue Then
                If rowHandle >= 0 Then
                    GVSta.DeleteRow(rowHandle)
                End If
            End If

            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CType(sMessage, Integer)))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If

            Exit Sub
        End If

        Dim rowIndex As Integer
        If rowHandle <> Integer.MinValue Then
            If rowHandle >= 0 Then
                rowIndex = GVSta.GetDataSourceRowIndex(rowHandle)
                dtSta.Rows(rowIndex)("RMS_ID") = newID
                GVSta.SetRowCellValue(rowHandle, Me.colRMS_ID, newID)
            End If
        End If

    End Sub

    Private Sub ClearZaglavlje()
        txtBroj.Text = ""
        deDatum.EditValue = Nothing
        txtNapomena.Text = ""
        txtKupac.Text = ""
        lbnKupac.Text = ""
        txtPrimalac.Text = ""
        txtPrimalacOpis.Text = ""
        txtNapomena.Text = ""
        txtNapomena2.Text = ""
        deDatumIsporuke.EditValue = Nothing
        cboNacinPlacanja.SelectedIndex = 0
        cboStatus.SelectedIndex = 0
        txtOznaka.Text = ""
        GLETenderi.Properties.DataSource = Nothing
        Me.txtObrJed.Text = ""
        Me.lbnObrJed.Text = ""
    End Sub
    ''' <summary>
    ''' Resets the item panel. Quantity and prices are reset with the gK and gZ decimal places, and
    ''' the retail and amount fields with two. The hidden purchase value and margin values are also
    ''' set to zero, so the margin check cannot reuse them from the previous item.
    ''' </summary>
    Private Sub ClearStavke()
        txtSifra.Text = String.Empty
        lbnKataloski.Text = String.Empty
        lbnNaziv.Text = String.Empty
        lbnGrupa.Text = String.Empty
        lbnPakovanje.Text = String.Empty
        txtDodatniOpis.Text = String.Empty
        ceKolicina.EditValue = FMDec(0D, gK)
        chkKolicina.Checked = False
        ceVPC.EditValue = FMDec(0D, gZ)
        ceVPCPopust.EditValue = FMDec(0D, gZ)
        ceMPC.EditValue = FMDec(0D, 2)
        ceMPCPopust.EditValue = FMDec(0D, 2)
        txtTarifa.Text = String.Empty
        txtPorezPos.Text = String.Empty
        txtPorez.Text = String.Empty
        cePopustPos.EditValue = FMDec(0D, 2)
        cePopust.EditValue = FMDec(0D, 2)
        txtPopustOpis.Text = ""
        txtPopustracunica.Text = ""
        ceIznosBez.EditValue = FMDec(0D, 2)
        ceIznosSa.EditValue = FMDec(0D, 2)
        _NC = 0D
        _Marza = 0D
        _MarzaPos = 0D
        GCSkladista.DataSource = Nothing

        lblRaspolozivoKodDobavljaca.Text = "Kod dobavljača: NE"
    End Sub
    ''' <summary>
    ''' Mode 0 hides both entry panels and shows the browsing controls. Modes 1 and 2 show the
    ''' header or item panel at the top-left and hide the browsing controls. Each mode also sets the
    ''' form's CancelButton, so Esc triggers exit, header cancel or item cancel in turn.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal iNacin As Short)

        '0 - osnovno stanje prozora
        '1 - Unos Zaglavlja
        '2 - Unos Stavke
        Select Case iNacin
            Case 0
                Me.pnlZag.Visible = False
                Me.pnlSta.Visible = False
                Me.CancelButton = Me.btnIzlaz
            Case 1
                Me.pnlZag.Location = New Point(0, 0)
                Me.pnlZag.Visible = True
                Me.pnlZag.BringToFront()
                Me.CancelButton = Me.btnOtkaziZag
            Case 2
                Me.pnlSta.Location = New Point(0, 0)
                Me.pnlSta.Visible = True
                Me.pnlSta.BringToFront()
                Me.CancelButton = Me.btnOtkaziSta
        End Select

        ' Any value other than 0 hides the browsing controls, including values outside 0 to 2,
        ' which show no panel.
        If iNacin = 0 Then
            Me.TLV.Visible = True
            Me.SCC.Visible = True
            Me.GroupControl2.Visible = True
            Me.btnNovoZaglavlje.Visible = True
            Me.btnIzmjeniZaglavlje.Visible = True
            Me.btnIzmjeniStavku.Visible = True
            Me.btnNovaStavka.Visible = True
            btnServisi.Visible = True
            Me.btnIzlaz.Visible = True
            Me.btnPrint.Visible = True
            Me.GCSta.TabStop = True
        Else
            Me.TLV.Visible = False
            Me.SCC.Visible = False
            Me.GroupControl2.Visible = False
            Me.btnNovoZaglavlje.Visible = False
            Me.btnIzmjeniZaglavlje.Visible = False
            Me.btnIzmjeniStavku.Visible = False
            Me.btnNovaStavka.Visible = False
            btnServisi.Visible = False
            Me.btnIzlaz.Visible = False
            Me.btnPrint.Visible = False
            Me.GCSta.TabStop = False
        End If

    End Sub
    ''' <summary>
    ''' Does nothing when the button is disabled, warns when the current right is below 2, and also
    ''' does nothing when _Konto is 0 or -1.
    ''' </summary>
    Private Sub NovoZaglavlje()
        If btnNovoZaglavlje.Enabled = False Then Exit Sub

        If trenutnoPravo < 2 Then
            WarningMessage(LR(2180))
            Exit Sub
        End If
        If Not ((_Konto = 0) Or (_Konto = -1)) Then
            ClearZaglavlje()
            isNew = True
            clZag = New classRMZag
            ' The next document number is asked for the current year and document type. zagid gets
            ' a temporary value from NewInt, which SnimiZagEnd later swaps for the stored ID.
            Me.txtBroj.Text = clZag.DajMiNoviBrojDokumenta(_Konto, Year(Now()), _vrstaDokumenta) ' "RM"
            zagid = NewInt()
            deDatum.EditValue = FMDT(Now(), Microsoft.VisualBasic.DateFormat.ShortDate)

            myFazRowIndex = 0
            ' Column filters are cleared so the new row added on save is not hidden by a filter
            ' when it is located and focused.
            GVZag.ClearColumnsFilter()
            LockBasicWindow(1)
            Me.txtBroj.Focus()
            Me.txtBroj.Select()
        End If
    End Sub

End Class
