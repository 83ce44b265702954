' Handles a document's header and its line items: creating and editing each, then validating and
' saving an item. NovoZagljavlje and IzmjeniZaglavlje reset the header fields, optionally load
' them through LoadZaglavlje, and show the header panel via LockBasicWindow(1). NovaStavka and
' IzmjeniStavku do the same for an item with ClearStavke, LoadStavku and LockBasicWindow(2).
' SnimiStavku then builds clSta from the form and either saves it on a background thread, whose
' outcome returns through SnimiStaEnd, or writes it into the offline cache. These methods share
' isNew, zagId, staId, clZag, clSta and the focused rows of GVZag and GVSta, so the new or edit
' methods must run before SnimiStavku.
Partial Public Class OstaliForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns False when rights, the header id or validation fail. Otherwise it returns True once
    ''' the save has started (online) or been cached (offline), so True does not mean the online
    ''' save succeeded; that outcome arrives later in SnimiStaEnd.
    ''' </summary>
    Private Function SnimiStavku() As Boolean
        ' Both branches show message 2180, so a user below Novi rights can neither add nor edit an
        ' item.
        If trenutnoPravo < PravaKorisnika.Novi Then
            If isNew Then
                ModPomocneFunkcije.WarningMessage(ModPomocneFunkcije.LR(2180, -1))
            Else
                ModPomocneFunkcije.WarningMessage(ModPomocneFunkcije.LR(2180, -1))
            End If
            Return False
        End If
        ' Online only: a negative zagId is re-read from the focused header row, and if that is
        ' still negative the item has no header to attach to, so nothing is saved.
        If gOnlineOffLine = OnlineOffLine.OnLine And zagId < 0 Then
            zagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
            If zagId < 0 Then
                ModPomocneFunkcije.WarningMessage(ModPomocneFunkcije.LR(2843, -1))
                Return False
            End If
        End If
        'Need to check here some variables
        Dim DataOK As Boolean = True
        Dim errMessage As String = ""
        Dim currControle As Control = Nothing
        ' All problems are collected into one message. currControle remembers which control gets
        ' focus: the first empty field, though a failed article lookup later forces txtSifra.
        If txtSifra.Text = "" Then
            errMessage = ModPomocneFunkcije.LR(176, -1) & vbNewLine
            errMessage = errMessage & " - " & lblSifra.Text & vbNewLine
            currControle = txtSifra
        End If
        If ceUlaz.Text = "" Then
            ' The heading text (176) is added only once, so ceUlaz becomes the focus target only
            ' when the code field was filled.
            If errMessage = "" Then
                errMessage = ModPomocneFunkcije.LR(176, -1) & vbNewLine
                currControle = ceUlaz
            End If
            errMessage = errMessage & " - " & lblUlaz.Text & vbNewLine
        End If
        ' The lookup also runs on an empty code, which yields no name. Example: code and quantity
        ' both empty gives heading 176, both labels, then text 177 with the code label, and focus
        ' goes to txtSifra.
        Dim tmpName As String = classCjenovnik.GetArtikalNameShort(txtSifra.Text, _Konto, True)
        If String.IsNullOrWhiteSpace(tmpName) Then
            lblNaziv.Text = String.Empty
            errMessage = errMessage & ModPomocneFunkcije.LR(177, -1) & vbNewLine & " - " & lblSifra.Text & vbNewLine
            currControle = txtSifra
        End If
        If Not errMessage = "" Then
            ' Text 352 is appended as the closing line of the warning.
            ModPomocneFunkcije.WarningMessage(errMessage & vbNewLine & ModPomocneFunkcije.LR(352, -1))
            currControle.Focus()
            Return False
        Else

            ' Copies the form into clSta. Fields this form does not edit (barcode, discounts,
            ' serial number, warranty, description) are fixed to zero or empty.
            With clSta
                .P01_RMS_ID = staId
                .P02_RMZ_ID = zagId
                .P03_RMS_SIFRA = txtSifra.Text
                .P04_RMS_ULAZ = ceUlaz.EditValue
                .P05_RMS_IZLAZ = ceIzlaz.EditValue
                .P06_RMS_UNESENIBARKOD = String.Empty
                .P08_RMS_ZAVISNI_NIV = 0
                .P09_RMS_NC = ceNC.EditValue
                .P10_RMS_MARZA = txtMarza.Text
                .P11_RMS_VPC = ceVPC.EditValue
                .P12_RMS_MPC = ceMPC.EditValue
                .P13_RMS_POPUSTPOS = 0
                .P14_RMS_POPUSTV = 0
                .P15_RMS_POPUSTRACUNICA = String.Empty
                .P16_RMS_POPUSTOPIS = String.Empty
                .P17_RMS_TARIFA = txtTarifa.Text
                .P18_RMS_POREZPOS = txtPorezPos.Text
                .P19_RMS_POREZ = txtPorez.Tag
                .P20_RMS_ULAZNV = ceUlazNV.EditValue
                .P21_RMS_ULAZMARZAV = txtUlazMarza.Text
                .P22_RMS_ULAZVPV = txtUlazVPV.Text
                .P23_RMS_ULAZPOREZV = txtUlazPorez.Text
                .P24_RMS_ULAZMPV = ceUlazMPV.Text
                .P25_RMS_IZLAZNV = ceIzlazNV.EditValue
                .P26_RMS_IZLAZMARZAV = txtIzlazMarza.Text
                .P27_RMS_IZLAZVPV = txtIzlazVPV.Text
                .P28_RMS_IZLAZPOREZV = txtIzlazPorez.Text
                .P29_RMS_IZLAZMPV = ceIzlazMPV.EditValue
                .P30_RMS_SERBR = String.Empty
                .P31_RMS_GARANCIJA = String.Empty

                ' With firm FEFO mode 3 the expiry is derived from the article code itself, but
                ' only when it is 11 characters long; any other length stores an empty expiry. In
                ' other modes it comes from the date editor, and a blank editor stores empty.
                If GetFirma().PracenjeFEFO = 3 Then
                    If txtSifra.Text.Length = 11 Then
                        .P32_RMS_ROK = clsFEFO3.GetDateFromStringAsFormatString(txtSifra.Text)
                    Else
                        .P32_RMS_ROK = ""
                    End If
                Else
                    If deRokTrajanja.Text = "" Then
                        .P32_RMS_ROK = String.Empty
                    Else
                        .P32_RMS_ROK = ModPomocneFunkcije.DatToStr(deRokTrajanja.EditValue)
                    End If
                End If

                .P33_RMS_DODATNIOPIS = String.Empty

                ' For an existing item, the three values this form cannot edit are copied from the
                ' focused GVSta row so saving keeps them. This relies on the grid focus still
                ' being on the edited row.
                If isNew Then
                    .P35_RMS_POS_UDIOZAVODA = 0
                    .P38_RMS_OTACID = 0
                    .P07_RMS_FC = 0
                Else
                    .P35_RMS_POS_UDIOZAVODA = GVSta.GetFocusedRowCellValue(colRMS_POS_UDIOZAVODA)
                    .P38_RMS_OTACID = GVSta.GetFocusedRowCellValue(colRMS_OTACID)
                    .P07_RMS_FC = GVSta.GetFocusedRowCellValue(colRMS_FC)
                End If

                .P37_RMS_STATUS = 0
                ' Each save is stamped with the current user and the local time.
                .P39_RMS_USERID = New Guid(GetUser.UserID)
                .P40_RMS_DATUM_VRIJEME = Now

                ' Article details are copied from myArtikalStruktura as it stands; nothing here
                ' reloads it for the code in txtSifra.
                .F03_ART_PAKOVANJE = myArtikalStruktura.Pakovanje
                .F03_ART_NAZIV = myArtikalStruktura.Naziv
                .F03_ART_KATBR = myArtikalStruktura.KatBr
                .F03_ART_JM = myArtikalStruktura.JM
                .F03_ART_GRUPA = myArtikalStruktura.GrupaID
                .F03_AGP_NAZIV = myArtikalStruktura.GrupaNaziv
                .F10_RMS_MARZAPOS = 0
            End With

            If gOnlineOffLine = OnlineOffLine.OnLine Then
                ' The async saver receives the form so it can call back into SnimiStaEnd. oldID
                ' carries the temporary staId so the callback can find the row and swap in the
                ' server id.
                Dim classSnimi As classRMSnimiStaAsync = New classRMSnimiStaAsync(Me, isNew, String.Empty, clSta, Me.Name)
                classSnimi.iTip = 0
                classSnimi.pomocniDS = Nothing
                classSnimi.oldID = staId

                ' The thread is kept in SnimiStaThread. IsBackground lets the application exit
                ' without waiting for it.
                SnimiStaThread = New System.Threading.Thread(AddressOf classSnimi.SnimiSta)
                SnimiStaThread.Name = "SnimiRMSta"
                SnimiStaThread.IsBackground = True
                SnimiStaThread.Start()

            Else
                ' Offline: a new item is appended to the cached tblRMSta, and an edit is located
                ' with Rows.Find(staId), which needs the table to have a primary key.
                ' XML_Sync("RM") then persists the cache.
                If isNew Then
                    classRMOffLine.cachoRM.Tables("tblRMSta").Rows.Add(clSta.DodajDataRow(clSta, classRMOffLine.cachoRM.Tables("tblRMSta").NewRow))
                Else
                    clSta.IzmjeniDataRow(clSta, classRMOffLine.cachoRM.Tables("tblRMSta").Rows.Find(staId))
                End If
                ModPomocneFunkcije.XML_Sync("RM")
            End If
            Return DataOK
        End If
    End Function

    ''' <summary>
    ''' Callback for the async save. A non-empty sMessage means failure: the row holding OldID is
    ''' removed from the grid and the message shown. On success, the new id replaces OldID both in
    ''' dtSta and in the grid cell.
    ''' </summary>
    Friend Sub SnimiStaEnd(OldID As Integer, newID As Integer, sMessage As String)
        Dim iRowIndex As Integer = GVSta.LocateByValue(0, colRMS_ID, OldID)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            ' LocateByValue yields Integer.MinValue when nothing is found. Requiring >= 0 also
            ' skips negative handles, so only a real data row is touched.
            If iRowIndex <> Integer.MinValue AndAlso iRowIndex >= 0 Then
                GVSta.DeleteRow(iRowIndex)
            End If

            ' A numeric message is a text resource id, so "42" shows LR(42); any other text is
            ' shown raw after "CallBack: ".
            If IsNumeric(sMessage) Then
                ModPomocneFunkcije.ErrorMessage(ModPomocneFunkcije.LR(CInt(sMessage), -1))
            Else
                ModPomocneFunkcije.ErrorMessage("CallBack: " & sMessage)
            End If
            Exit Sub
        End If
        If iRowIndex <> Integer.MinValue AndAlso iRowIndex >= 0 Then
            ' Grid row handles differ from data-source positions once the view is sorted, filtered
            ' or grouped, so the dtSta row is reached through GetDataSourceRowIndex.
            Dim iDataSourceIndex As Integer = GVSta.GetDataSourceRowIndex(iRowIndex)
            dtSta.Rows(iDataSourceIndex).Item("RMS_ID") = newID
            GVSta.SetRowCellValue(iRowIndex, colRMS_ID, newID)
        End If
    End Sub

    ''' <summary>
    ''' Empties every header input and its lookup label. Both new and edit header paths call it
    ''' before filling.
    ''' </summary>
    Private Sub ClearZaglavlje()
        txtBroj.Text = String.Empty
        deDatum.EditValue = Nothing
        txtTipDok.Text = String.Empty
        txtObrJed.Text = String.Empty
        txtNapomena.Text = String.Empty
        txtPodVD.Text = String.Empty
        lbnObrJed.Text = String.Empty
        txtTKM.Text = String.Empty
        txtDobavljac.Text = String.Empty
        lbnDobavljac.Text = String.Empty
        lblKontoPar.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Resets amounts to zero, formatted with gK for quantities, gNC and gZ for prices and margin,
    ''' and 2 decimals for values. The expiry editor loses both its EditValue and its Text, because
    ''' SnimiStavku tests Text.
    ''' </summary>
    Private Sub ClearStavke()
        txtSifra.Text = ""
        lblNaziv.Text = ""
        ceUlaz.EditValue = ModPomocneFunkcije.FMDec(0, gK)
        ceIzlaz.EditValue = ModPomocneFunkcije.FMDec(0, gK)
        ceNC.Text = ModPomocneFunkcije.FMDec(0, gNC)
        ceUlazNV.Text = ModPomocneFunkcije.FMDec(0, 2)
        ceIzlazNV.Text = ModPomocneFunkcije.FMDec(0, 2)
        txtMarza.Text = ModPomocneFunkcije.FMDec(0, gZ)
        txtUlazMarza.Text = ModPomocneFunkcije.FMDec(0, 2)
        txtIzlazMarza.Text = ModPomocneFunkcije.FMDec(0, 2)
        ceVPC.EditValue = ModPomocneFunkcije.FMDec(0, gZ)
        txtUlazVPV.Text = ModPomocneFunkcije.FMDec(0, 2)
        txtIzlazVPV.Text = ModPomocneFunkcije.FMDec(0, 2)
        txtPorez.Text = ModPomocneFunkcije.FMDec(0, 2)
        txtUlazPorez.Text = ModPomocneFunkcije.FMDec(0, 2)
        txtIzlazPorez.Text = ModPomocneFunkcije.FMDec(0, 2)
        ceMPC.Text = ModPomocneFunkcije.FMDec(0, 2)
        ceUlazMPV.Text = ModPomocneFunkcije.FMDec(0, 2)
        ceIzlazMPV.Text = ModPomocneFunkcije.FMDec(0, 2)
        txtTarifa.Text = ""
        txtPorezPos.Text = ""
        deRokTrajanja.EditValue = Nothing
        deRokTrajanja.Text = ""
        lbnKnjigStanje1.Text = FormatNumber(0, gK)
        lbnTekuceStanje1.Text = FormatNumber(0, gK)
    End Sub

    ''' <summary>
    ''' Mode 0 returns to the list, 1 shows the header panel and 2 the item panel. CancelButton
    ''' follows the visible panel so Esc triggers its cancel button. Any non-zero mode hides the
    ''' list, tree and buttons and takes the item grid out of tab order, so only the panel can be
    ''' used.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal iNacin As Int16)
        Select Case iNacin
            Case 0
                pnlZag.Visible = False
                pnlSta.Visible = False
                btnIzlaz.Select()
                Me.CancelButton = btnIzlaz
                Me.Text = NaslovForme
            Case 1
                pnlZag.Location = New Point(0, 0)
                pnlZag.Visible = True
                pnlZag.BringToFront()
                Me.CancelButton = btnOtkaziZag
            Case 2
                pnlSta.Location = New Point(0, 0)
                pnlSta.Visible = True
                pnlSta.BringToFront()
                Me.CancelButton = btnOtkaziSta
        End Select
        If iNacin = 0 Then
            TLV.Visible = True
            SCC.Visible = True
            GroupControl2.Visible = True
            btnNovoZaglavlje.Visible = True
            btnIzmjeniZaglavlje.Visible = True
            btnIzmjeniStavku.Visible = True
            btnNovaStavka.Visible = True
            btnKnjizi.Visible = True
            btnServisi.Visible = True
            btnIzlaz.Visible = True
            btnPrint.Visible = True
            GCSta.TabStop = True
        Else
            TLV.Visible = False
            SCC.Visible = False
            GroupControl2.Visible = False
            btnNovoZaglavlje.Visible = False
            btnIzmjeniZaglavlje.Visible = False
            btnIzmjeniStavku.Visible = False
            btnNovaStavka.Visible = False
            btnKnjizi.Visible = False
            btnServisi.Visible = False
            btnIzlaz.Visible = False
            btnPrint.Visible = False
            GCSta.TabStop = False
        End If
    End Sub

    ''' <summary>
    ''' Does nothing when the button is disabled, rights are below Novi, or no account (_Konto 0) is
    ''' set. Otherwise it starts a header with a temporary id from NewInt and the next document
    ''' number for the account, the user's year and the document type.
    ''' </summary>
    Private Sub NovoZagljavlje()
        If Not btnNovoZaglavlje.Enabled Then Exit Sub
        If trenutnoPravo < PravaKorisnika.Novi Then
            ModPomocneFunkcije.WarningMessage(ModPomocneFunkcije.LR(2179, -1))
            Exit Sub
        End If
        If _Konto = 0 Then Exit Sub
        ClearZaglavlje()
        isNew = True

        clZag = New classRMZag
        zagId = ModPomocneFunkcije.NewInt

        txtBroj.Text = clZag.DajMiNoviBrojDokumenta(_Konto, gUserGodina, _vrstaDokumenta)

        ' The date defaults to today in short date form.
        deDatum.EditValue = ModPomocneFunkcije.FMDT(Now, DateFormat.ShortDate)

        ' Row index 0 and cleared filters leave the header grid in a known state while the panel
        ' is open.
        myFazRowIndex = 0
        GVZag.ClearColumnsFilter()
        LockBasicWindow(1)
        txtBroj.Focus()
        txtBroj.Select()
        isLoading = False
    End Sub

    ''' <summary>
    ''' pritisnutoJeDugme is True for the button path, which also checks that the button is enabled
    ''' and switches to the item panel. With False the layout, filter and title stay as they are,
    ''' and only the fields and item state are reset.
    ''' </summary>
    Private Sub NovaStavka(ByVal pritisnutoJeDugme As Boolean)
        If pritisnutoJeDugme AndAlso Not btnNovaStavka.Enabled Then Exit Sub
        If trenutnoPravo < PravaKorisnika.Novi Then
            ModPomocneFunkcije.WarningMessage(ModPomocneFunkcije.LR(2180, -1))
            Exit Sub
        End If
        ' Exits when the focused header handle is one of the two special values checked, so zagId
        ' is read only from a usable row.
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then
            Exit Sub
        End If
        ' For a group row, the id comes from its data row returned by
        ' GetDataRowHandleByGroupRowHandle.
        If GVZag.IsGroupRow(GVZag.FocusedRowHandle) Then
            zagId = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(GVZag.FocusedRowHandle), colRMZ_ID)
        Else
            zagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
        End If
        ClearStavke()
        If pritisnutoJeDugme Then
            GVSta.ClearColumnsFilter()
            SwitchControls(True)
            LockBasicWindow(2)
            myFasRowIndex = 0
            Me.Text = NaslovForme & " (" & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DOK) & ")"
        End If
        isNew = True
        clSta = New classRMSta
        ' The temporary staId later becomes oldID in SnimiStavku and is replaced in SnimiStaEnd.
        staId = ModPomocneFunkcije.NewInt
        txtSifra.Focus()
        txtSifra.Select()
    End Sub

    ''' <summary>
    ''' Editing requires exactly Novi_Izmjena or Novi_Izmjena_Brisanje. The focused handle must be
    ''' stored in myFazRowIndex before LoadZaglavlje, which reads it.
    ''' </summary>
    Private Sub IzmjeniZaglavlje()
        If Not btnIzmjeniZaglavlje.Enabled Then Exit Sub
        If Not (trenutnoPravo = PravaKorisnika.Novi_Izmjena Or trenutnoPravo = PravaKorisnika.Novi_Izmjena_Brisanje) Then
            ModPomocneFunkcije.WarningMessage(ModPomocneFunkcije.LR(2169, -1))
            Exit Sub
        End If
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then
            Exit Sub
        End If
        myFazRowIndex = GVZag.FocusedRowHandle
        ModPomocneFunkcije.SetHourGlass(True)
        ClearZaglavlje()
        LoadZaglavlje()
        LockBasicWindow(1)
        isNew = False
        txtBroj.Focus()
        txtBroj.Select()
        ModPomocneFunkcije.SetHourGlass(False)
        isLoading = False
    End Sub

    ''' <summary>
    ''' Needs a focused header and a focused item row. Unlike NovaStavka, zagId is read straight
    ''' from the focused header row with no group-row handling.
    ''' </summary>
    Private Sub IzmjeniStavku(ByVal pritisnutoJeDugme As Boolean)
        If pritisnutoJeDugme AndAlso Not btnIzmjeniStavku.Enabled Then Exit Sub
        If Not (trenutnoPravo = PravaKorisnika.Novi_Izmjena Or trenutnoPravo = PravaKorisnika.Novi_Izmjena_Brisanje) Then
            ModPomocneFunkcije.WarningMessage(ModPomocneFunkcije.LR(2180, -1))
            Exit Sub
        End If
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub
        zagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
        ' A negative item handle (no row or a group row) leaves the form unchanged.
        If GVSta.FocusedRowHandle < 0 Then Exit Sub
        ClearStavke()
        LoadStavku()
        ' Both branches refresh the article details and its stock figures after loading; only the
        ' button path switches the layout, stores myFasRowIndex and sets the title.
        If pritisnutoJeDugme Then
            PostaviStvariZaArtikal(txtSifra.EditValue, False)

            GVSta.ClearColumnsFilter()
            SwitchControls(True)
            LockBasicWindow(2)
            myFasRowIndex = GVSta.FocusedRowHandle
            Me.Text = NaslovForme & " (" & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DOK) & ")"
            PopulateStanjaArtiklaNaSkladistu(txtSifra.EditValue)
        Else
            PostaviStvariZaArtikal(txtSifra.EditValue, False)
            PopulateStanjaArtiklaNaSkladistu(txtSifra.EditValue)
        End If
        ' isNew False makes SnimiStavku copy the preserved grid values instead of zeroing them.
        isNew = False
        txtSifra.Focus()
        txtSifra.Select()
        Exit Sub
    End Sub

    ''' <summary>
    ''' myFazRowIndex is used only to detect a group row; for a data row the focused row is read,
    ''' which matches myFazRowIndex when called from IzmjeniZaglavlje.
    ''' </summary>
    Private Sub LoadZaglavlje()
        If GVZag.IsGroupRow(myFazRowIndex) Then
            zagId = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colRMZ_ID)
        Else
            zagId = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        End If
        Dim rowRMZaglavlje As DataRow

        clZag = New classRMZag(zagId)

        txtBroj.Text = clZag.P03_RMZ_DOK
        deDatum.EditValue = clZag.P04_RMZ_DATDOK
        txtObrJed.Text = clZag.P08_RMZ_OBRJED
        txtTipDok.Text = clZag.P24_RMZ_DOKPRATECI
        txtNapomena.Text = clZag.P12_RMZ_NAPOMENA
        txtPodVD.Text = clZag.P10_RMZ_PodVD
        txtTKM.Text = clZag.P46_RMZ_TKM

        txtDobavljac.Text = clZag.P13_RMZ_PARTNER
        lblKontoPar.Text = clZag.P14_RMZ_KONTOPAR

        ' The looked-up row is indexed directly, so the organisational unit in txtObrJed must
        ' exist. Its name also goes to clZag.F08_OBRJEDNAZIV.
        rowRMZaglavlje = classObrJed.GetObrJed(txtObrJed.Text) ' For lbnObrJed.Text
        lbnObrJed.Text = rowRMZaglavlje("OJ_NAZIV")

        clZag.F08_OBRJEDNAZIV = lbnObrJed.Text

        ' A partner is loaded only when a code is present; otherwise lbnDobavljac stays as
        ' ClearZaglavlje left it. cPartner is disposed once its name has been copied.
        If Not String.IsNullOrEmpty(txtDobavljac.Text) Then
            cPartner = New classPartneri(txtDobavljac.Text)
            lbnDobavljac.Text = cPartner.Naziv

            clZag.F13_PARTNERNAZIV = cPartner.Naziv
            cPartner.Dispose()
        End If
    End Sub

End Class
