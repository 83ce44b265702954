''' <summary>
''' A dialog for entering or editing a single journal entry booked against a stay. On load it fills
''' the entry-kind and payment-method lookups, resets the editors, and then loads an existing entry
''' when myZ_ID is set. Stay ids and service codes are resolved to descriptive labels through the
''' CloudHotel service, opening browse or catalogue dialogs when a lookup fails. The debit is
''' recomputed from price, quantity and discount. Snimi checks the entry, sends it with Zurnal_Snimi
''' and invokes myCallback. The caller sets the Friend fields before the form loads, because Load
''' reads them.
''' </summary>
Public Class ExtraSingle

    ''' <summary>
    ''' Entry kind. ClearSta preselects it in cboVrstaUnosa, and Resursi appends a localized suffix
    ''' to the caption for kinds 2 and 3.
    ''' </summary>
    Friend myVrsta As Short = 0
    ''' <summary>
    ''' When True, the caption also carries the source name of myVrsta.
    ''' </summary>
    Friend myLockedVrsta As Boolean = False
    ''' <summary>
    ''' Journal entry id. -1 means a new entry; any other value makes Load call LoadFields. The
    ''' value is also passed as the key to Zurnal_Snimi.
    ''' </summary>
    Friend myZ_ID As Integer = -1
    ''' <summary>
    ''' Stay id preset into txtBoravak on load when it is not -1.
    ''' </summary>
    Friend myPOSS_ID As Integer = -1
    ''' <summary>
    ''' Called with no arguments after each successful save, before the form closes or resets for
    ''' the next entry.
    ''' </summary>
    Friend myCallback As RefreshDelegat = Nothing

    ''' <summary>
    ''' Result of the last article lookup, from txtUsluga validation or the catalogue callback. Its
    ''' Sifra, NazivZaLablu and MPC fill the code, the name label and the price.
    ''' </summary>
    Private myArtikalStruktura As ArtikalStruktura
    ''' <summary>
    ''' Lookups are bound first so the combos can accept myVrsta and a payment id. ClearSta must run
    ''' before LoadFields, or its defaults would overwrite the loaded values. The myPOSS_ID preset
    ''' runs last, so it overrides the stay loaded from the entry.
    ''' </summary>
    Private Sub ExtraSingle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Resursi()
        Me.PopulateCBOVrstaUnosa()
        Me.PopulateRepositoryNacinPlacanja()

        ClearSta()

        If myZ_ID <> -1 Then LoadFields()

        If Me.myPOSS_ID <> -1 Then
            Me.txtBoravak.Text = Me.myPOSS_ID
            Me.lbnBoravak.Text = getBoravakOpisno(Me.myPOSS_ID)
        End If

        deDatum.Focus()
        deDatum.SelectAll()
    End Sub
    Private Sub Resursi()
        ' Captions come from LR. The window title can gain two suffixes: the source name when
        ' myLockedVrsta is set, then a label for kind 2 or 3.
        Me.Text = LR(2652) & " - " & gHotel_ObjekatNaziv
        If Me.myLockedVrsta = True Then Me.Text = Me.Text & " (" & classPosjeta.GetSourceName(Me.myVrsta) & ") "

        If Me.myVrsta = 2 Then
            Me.Text = Me.Text & " (" & LR(1501) & ")"
        ElseIf Me.myVrsta = 3 Then
            Me.Text = Me.Text & " (" & LR(151) & ")"
        End If

        Me.lblBoravak.Text = LR(1695)

        Me.lblUsluga.Text = LR(347)
        Me.lblKol.Text = LR(929)
        Me.lblCijena.Text = LR(1998)
        Me.lblPopustPos.Text = LR(1077) & "%"

        Me.lblDatum.Text = LR(261)
        Me.lblNacinPlacanja.Text = LR(1271)
        Me.lblOpis.Text = LR(337)

        Me.lblDuguje.Text = LR(453)
        Me.lblPotrazuje.Text = LR(454)
        Me.lblVrsta.Text = LR(350)

        Me.btnIzlaz.Text = LR(56) ' "&Zatvori"
        Me.btnSnimi.Text = LR(162) '"&Snimi"
        Me.btnSnimiNastavi.Text = LR(162) & "/" & LR(157) '"&Snimi/Nastavi" 
    End Sub

    ''' <summary>
    ''' Resets the editors to a blank new entry: today's date, quantity 1, zero amounts and
    ''' discount, and kind myVrsta. ceCijena is not touched here.
    ''' </summary>
    Private Sub ClearSta()
        gboNacinPlacanja.EditValue = Nothing

        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        ceDuguje.EditValue = 0
        cePotrazuje.EditValue = 0
        cePopustPos.EditValue = 0
        seKol.EditValue = 1

        txtOpis.Text = ""
        cboVrstaUnosa.EditValue = Me.myVrsta

        txtBoravak.Text = ""
        lbnBoravak.Text = ""
        txtUsluga.Text = ""
        lbnUsluga.Text = ""
    End Sub
#Region "Auxilary Procs"
    ''' <summary>
    ''' Builds an in-memory table with only kinds 2 and 3, named by classPosjeta.GetSourceName. The
    ''' lookup shows just the DM column and stores VM as the edit value.
    ''' </summary>
    Private Sub PopulateCBOVrstaUnosa()
        Dim dt As DataTable = New DataTable

        dt.Columns.Add("VM", GetType(Short))
        dt.Columns.Add("DM", GetType(String))

        Dim dr As DataRow = dt.NewRow
        dr("VM") = 2
        dr("DM") = classPosjeta.GetSourceName(2)
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("VM") = 3
        dr("DM") = classPosjeta.GetSourceName(3)
        dt.Rows.Add(dr)

        dt.AcceptChanges()

        Me.cboVrstaUnosa.Properties.DataSource = dt
        Me.cboVrstaUnosa.Properties.ValueMember = "VM"
        Me.cboVrstaUnosa.Properties.DisplayMember = "DM"

        Dim NewCol As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)
        Me.cboVrstaUnosa.Properties.Columns.Add(NewCol)

    End Sub
    ''' <summary>
    ''' Binds the payment methods returned by the service to gboNacinPlacanja. VM and DM stay hidden
    ''' and only NP_NAZIV is shown. On an exception a message is shown and the lookup gets no data
    ''' source.
    ''' </summary>
    Private Sub PopulateRepositoryNacinPlacanja()
        Dim ds As DataSet
        Dim ErrMsg As String = ""
        Dim proxy As CloudHotel.CloudHotelClient
        proxy = New CloudHotel.CloudHotelClient()
        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            ds = proxy.Blagajna_PopulateRepositoryNacinPlacanja(gFirmaGUID)
            proxy.Close()
            If ErrMsg <> "" Then
                WarningMessage(ErrMsg)
                Exit Sub
            End If
        Catch ex As Net.WebException
            ' A WebException goes to GlobalServiceMessage with a context tag; other exceptions go
            ' to WarningMessage.
            GlobalServiceMessage("ExtraPrintForm-PopulateRepositoryUsluge", ex.ToString)
            Exit Sub
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        Me.gboNacinPlacanja.Properties.DataSource = ds.Tables(0)

        gboNPView.Columns("VM").Visible = False
        gboNPView.Columns("DM").Visible = False
        gboNPView.Columns("NP_NAZIV").Caption = LR(336)
        gboNPView.Columns("NP_NAZIV").Width = 300

        ds.Dispose()
    End Sub
    ''' <summary>
    ''' Fetches the entry myZ_ID and copies its columns into the editors. Each row overwrites the
    ''' previous one, so the last row wins, and zero rows leave the ClearSta defaults. Every row
    ''' also costs a stay lookup and an article lookup.
    ''' </summary>
    Private Sub LoadFields()
        Dim ds As New DataSet("DS")
        Dim i As Integer = 0

        Dim proxy As CloudHotel.CloudHotelClient
        proxy = New CloudHotel.CloudHotelClient()
        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            ds = proxy.Zurnal_Load(gFirmaGUID, Me.myZ_ID)
            proxy.Close()
        Catch ex As System.Net.WebException
            GlobalServiceMessage("HotelZurnalForm-Izmjeni", ex.ToString)
            Exit Sub
        Catch ex As System.Exception
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        For i = 0 To ds.Tables(0).Rows.Count - 1
            Me.myZ_ID = ds.Tables(0).Rows(i).Item("Z_ID")
            Me.deDatum.EditValue = ds.Tables(0).Rows(i).Item("Z_DATUM")
            Me.txtBoravak.Text = ds.Tables(0).Rows(i).Item("Z_POSS_ID")
            ' The stay description comes from a separate service call through getBoravakOpisno,
            ' not from the journal row.
            Me.lbnBoravak.Text = getBoravakOpisno(Me.txtBoravak.Text)
            Me.txtUsluga.EditValue = ds.Tables(0).Rows(i).Item("Z_SIFRA")

            Dim clsArt As classArtikal = New classArtikal(txtUsluga.Text)
            If clsArt IsNot Nothing Then Me.lbnUsluga.Text = clsArt.Naziv
            clsArt.Dispose()

            Me.seKol.EditValue = ds.Tables(0).Rows(i).Item("Z_KOL")

            Me.ceCijena.EditValue = ds.Tables(0).Rows(i).Item("Z_CIJENA")
            Me.cePopustPos.EditValue = ds.Tables(0).Rows(i).Item("Z_POPUSTPOS")

            Me.ceDuguje.EditValue = ds.Tables(0).Rows(i).Item("Z_DUGUJE")
            Me.cePotrazuje.EditValue = ds.Tables(0).Rows(i).Item("Z_POTRAZUJE")
            Me.txtOpis.Text = NullToPrazno(ds.Tables(0).Rows(i).Item("Z_OPIS"))

            ' The payment method is set only when Z_NP_ID, passed through NullToNula, is non-zero;
            ' otherwise the lookup stays empty from ClearSta.
            If NullToNula(ds.Tables(0).Rows(i).Item("Z_NP_ID")) <> 0 Then gboNacinPlacanja.EditValue = ds.Tables(0).Rows(i).Item("Z_NP_ID")

            cboVrstaUnosa.EditValue = ds.Tables(0).Rows(i).Item("Z_SOURCE")
        Next i

        ds.Dispose()
        deDatum.Focus()
        deDatum.SelectAll()
    End Sub

    ''' <summary>
    ''' No path sets e.Cancel, so focus always moves on. A lone "+" becomes "0" and is looked up
    ''' like any other id. Non-numeric text clears both fields. When the lookup returns no
    ''' description, BoravciBrowseForm opens; if it does not return OK, the stay is cleared.
    ''' </summary>
    Private Sub txtBoravak_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtBoravak.Validating
        If CType(sender, DevExpress.XtraEditors.TextEdit).Text <> "" Then
            If txtBoravak.Text = "+" Then txtBoravak.Text = "0"
            If Not IsNumeric(txtBoravak.Text) Then
                txtBoravak.Text = String.Empty
                lbnBoravak.Text = String.Empty
                Exit Sub
            End If

            lbnBoravak.Text = getBoravakOpisno(txtBoravak.Text)
            If lbnBoravak.Text = "" Then
                Dim frm As New BoravciBrowseForm
                frm.myBoravciBrowseCallBack = New SetDvaStringaDelegat(AddressOf Me.BoravciCallBack)
                If frm.ShowDialog <> Windows.Forms.DialogResult.OK Then
                    txtBoravak.Text = String.Empty
                    lbnBoravak.Text = String.Empty
                End If
                frm.Close()
                frm.Dispose()
            End If
        Else
            lbnBoravak.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Called by the browse dialog. A non-numeric id is ignored, and the label is rebuilt through
    ''' getBoravakOpisno rather than taken from the dialog.
    ''' </summary>
    Private Sub BoravciCallBack(POSSID As String, Naziv As String)
        If IsNumeric(POSSID) Then
            txtBoravak.Text = POSSID
            lbnBoravak.Text = getBoravakOpisno(txtBoravak.Text)
        End If
    End Sub
    ''' <summary>
    ''' Returns note, guest name and short date joined by spaces and trimmed, so an empty note
    ''' leaves no leading space. Every failure returns an empty string, which callers treat as an
    ''' unknown stay: validation opens the browse dialog and Snimi refuses to save.
    ''' </summary>
    Private Function getBoravakOpisno(POSS_ID As Integer) As String
        Dim Tekst As String = ""
        Dim ds As New DataSet
        Dim ErrMsg As String = ""
        Dim i As Integer = 0

        Dim proxy As CloudHotel.CloudHotelClient
        proxy = New CloudHotel.CloudHotelClient()
        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Dim Naziv As String = ""
        Try
            ds = proxy.Posjete_LoadFields(gFirmaGUID, POSS_ID, Naziv, ErrMsg)
            proxy.Close()
            ' A non-empty ErrMsg after the call is shown and yields an empty description.
            If ErrMsg <> "" Then
                WarningMessage(ErrMsg)
                Return ""
            End If
        Catch ex As Net.WebException
            GlobalServiceMessage("PosjeteSingleWin-LoadFields", ex.ToString)
            ' On failure the channel is aborted rather than closed.
            proxy.Abort()
            Return ""
        Catch ex As Exception
            WarningMessage(ex.ToString)
            proxy.Abort()
            Return ""
        End Try

        ' With several rows, the text from the last row is returned.
        For i = 0 To ds.Tables(0).Rows.Count - 1
            Try
                Tekst = NullToPrazno(ds.Tables(0).Rows(i).Item("POSS_NAPOMENAREZ")) & " " &
                        NullToPrazno(ds.Tables(0).Rows(i).Item("POSS_OSOBAIME")) & " " &
                        FormatDateTime(ds.Tables(0).Rows(i).Item("POSS_DATUM"), vbShortDate)
                Tekst = Tekst.Trim
            Catch ex As Exception
                MsgBox(ex.ToString)
                Return ""
            End Try
        Next i
        ds.Dispose()
        Return Tekst
    End Function
    ''' <summary>
    ''' While only the first character has been typed, a prefix of "/", "*" or "-" switches the
    ''' caption to the matching search mode used by txtUsluga_Validating. The caption then stays as
    ''' longer text is typed, and clearing the field restores it and empties the name.
    ''' </summary>
    Private Sub txtUsluga_EditValueChanged(sender As Object, e As EventArgs) Handles txtUsluga.EditValueChanged
        If txtUsluga.Text.Length = 1 Then
            Select Case txtUsluga.Text.Substring(0, 1)
                Case "/"
                    lblUsluga.Text = LR(340)
                Case "*"
                    lblUsluga.Text = LR(339)
                Case "-"
                    lblUsluga.Text = LR(1118)
                Case Else
                    lblUsluga.Text = LR(347)
            End Select
        ElseIf txtUsluga.Text.Length = 0 Then
            lblUsluga.Text = LR(347)
            lbnUsluga.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Resolves the typed code in the mini store. A blank NazivZaLablu means the code did not
    ''' resolve, so CjenovnikForm opens prefilled with the typed text. Otherwise the field is
    ''' replaced by the canonical Sifra, and the price and debit are filled.
    ''' </summary>
    Private Sub txtUsluga_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtUsluga.Validating
        Dim Txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)

        If Txt.Text <> "" Then
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Txt.Text, gHotel_SkladisteMiniID, True)
            If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
                Dim cjenovnikfrm As CjenovnikForm = New CjenovnikForm
                cjenovnikfrm.FilterSkladista = gHotel_SkladisteMiniID
                cjenovnikfrm.VrstaSkladista = MagacinskaKartica.VrstaSkladistaEnum.Hotelski
                cjenovnikfrm.SifraAkoJeIma = myArtikalStruktura.Sifra
                cjenovnikfrm.JeNeaktivnaUCjenovniku = myArtikalStruktura.NadjenPoBarKodu
                cjenovnikfrm.PosiljalacVrijednost = Txt.Text

                ' Txt.Text is non-empty here, so Substring has a character to take. The prefix
                ' picks KatBr, BarKod or Naziv, and any other first character means Sifra.
                Select Case Txt.Text.Substring(0, 1)
                    Case "/"
                        cjenovnikfrm.VrstaPoziva = VrstaPozivaEnum.KatBr
                    Case "*"
                        cjenovnikfrm.VrstaPoziva = VrstaPozivaEnum.BarKod
                    Case "-"
                        cjenovnikfrm.VrstaPoziva = VrstaPozivaEnum.Naziv
                    Case Else
                        cjenovnikfrm.VrstaPoziva = VrstaPozivaEnum.Sifra
                End Select

                cjenovnikfrm.SetArtikalPuniCallBack = New SetArtikalPuniDelegat(AddressOf Me.ArtikalPuniCallBack)
                ' When the catalogue is cancelled, code, caption and name are cleared, so Snimi
                ' will report the service as missing.
                If cjenovnikfrm.ShowDialog <> Windows.Forms.DialogResult.OK Then
                    txtUsluga.Text = String.Empty
                    lblUsluga.Text = LR(347)
                    lbnUsluga.Text = String.Empty
                End If
                cjenovnikfrm.Close()
                cjenovnikfrm.Dispose()
            Else
                lblUsluga.Text = LR(347)

                Txt.EditValue = myArtikalStruktura.Sifra
                lbnUsluga.Text = myArtikalStruktura.NazivZaLablu

                ceCijena.EditValue = FMDec(myArtikalStruktura.MPC, 2)
                ' Debit = price × quantity × (1 − discount/100), with FMDec applied at 2 places.
                ' For example, price 10, quantity 3 and discount 10 give 10 × 3 × 0.9 = 27.00.
                ceDuguje.EditValue = FMDec((ceCijena.EditValue * seKol.EditValue) * (1 - (cePopustPos.EditValue / 100D)), 2)
            End If
        Else
            lbnUsluga.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Only Sifra is used. The article is queried again to get its label and MPC, and the debit
    ''' uses the same formula as validation.
    ''' </summary>
    Private Sub ArtikalPuniCallBack(Sifra As String, KatBr As String, Naziv As String, JM As String, Vrsta As Short, NazivZaLablu As String, LokacijaOpis As String)
        txtUsluga.Text = Sifra

        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, gHotel_SkladisteMiniID, True)

        lbnUsluga.Text = myArtikalStruktura.NazivZaLablu
        ceCijena.EditValue = FMDec(myArtikalStruktura.MPC, 2)
        ceDuguje.EditValue = FMDec((ceCijena.EditValue * seKol.EditValue) * (1 - (cePopustPos.EditValue / 100D)), 2)
    End Sub
    ''' <summary>
    ''' Quantity, price and discount each recompute the debit when they lose focus, so a hand-typed
    ''' debit is overwritten the next time one of them is left.
    ''' </summary>
    Private Sub seKol_LostFocus(sender As Object, e As EventArgs) Handles seKol.LostFocus
        ceDuguje.EditValue = FMDec((ceCijena.EditValue * seKol.EditValue) * (1 - (cePopustPos.EditValue / 100D)), 2)
    End Sub
    Private Sub ceCijena_LostFocus(sender As Object, e As EventArgs) Handles ceCijena.LostFocus
        ceDuguje.EditValue = FMDec((ceCijena.EditValue * seKol.EditValue) * (1 - (cePopustPos.EditValue / 100D)), 2)
    End Sub
    Private Sub cePopustPos_LostFocus(sender As Object, e As EventArgs) Handles cePopustPos.LostFocus
        ceDuguje.EditValue = FMDec((ceCijena.EditValue * seKol.EditValue) * (1 - (cePopustPos.EditValue / 100D)), 2)
    End Sub
#End Region
    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
    Private Sub btnSnimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub
    Private Sub btnSnimiNastavi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimiNastavi.Click
        ' Saves but keeps the form open for another entry.
        Snimi(True)
    End Sub
    Private Sub Snimi(Optional NastaviUnos As Boolean = False)
        Dim oZurnal As New CloudHotel.clsZurnal
        Dim ErrMsg As String = ""
        Dim Txt As String = ""
        Dim ctrolFocusn As Control = Nothing

        ' Only one side is kept: kind 3 keeps the credit, and any other kind keeps the debit. For
        ' example, kind 2 with debit 27 and credit 5 saves with credit 0.
        If Me.cboVrstaUnosa.EditValue = 3 Then
            Me.ceDuguje.EditValue = 0
        Else
            Me.cePotrazuje.EditValue = 0
        End If

        ' Each missing item adds a line under the LR(176) header. Only the first failing check
        ' sets ctrolFocusn, because the later checks look at Txt = "" first.
        If lbnBoravak.Text = "" Then
            Txt = LR(176) & vbNewLine
            Txt = Txt & " - " & lblBoravak.Text & vbNewLine
            ctrolFocusn = Me.txtBoravak
        End If
        If lbnUsluga.Text = "" Then
            If Txt = "" Then
                Txt = LR(176) & vbNewLine
                ctrolFocusn = Me.txtUsluga
            End If
            Txt = Txt & " - " & lblUsluga.Text & vbNewLine
        End If
        If deDatum.Text = "" Then
            If Txt = "" Then
                Txt = LR(176) & vbNewLine
                ctrolFocusn = Me.deDatum
            End If
            Txt = Txt & " - " & lblDatum.Text & vbNewLine
        End If

        ' A credit needs a payment method and kind 3; a debit needs a kind other than 3.
        If cePotrazuje.EditValue <> 0D Then
            If gboNacinPlacanja.Text = "" Then
                If Txt = "" Then
                    Txt = LR(176) & vbNewLine
                    ctrolFocusn = Me.gboNacinPlacanja
                End If
                Txt = Txt & " - " & lblNacinPlacanja.Text & vbNewLine
            End If
            If cboVrstaUnosa.EditValue <> 3 Then
                If Txt = "" Then
                    Txt = LR(176) & vbNewLine
                    ctrolFocusn = cboVrstaUnosa
                End If
                Txt = Txt & " - " & lblVrsta.Text & vbNewLine
            End If
        ElseIf ceDuguje.EditValue <> 0D Then
            If cboVrstaUnosa.EditValue = 3 Then
                If Txt = "" Then
                    Txt = LR(176) & vbNewLine
                    ctrolFocusn = cboVrstaUnosa
                End If
                Txt = Txt & " - " & lblVrsta.Text & vbNewLine
            End If
        End If
        ' After one side is zeroed above, equal amounts can only mean both are zero. For example,
        ' kind 2 with debit 0 is rejected with the debit label listed.
        If ceDuguje.EditValue = cePotrazuje.EditValue Then
            If Txt = "" Then
                Txt = LR(176) & vbNewLine
                ctrolFocusn = ceDuguje
            End If
            Txt = Txt & " - " & lblDuguje.Text & vbNewLine
        End If

        ' Any non-empty Txt was built by a branch that also set ctrolFocusn, so the focus target
        ' exists here.
        If Txt <> "" Then
            WarningMessage(Txt & vbNewLine & LR(352))
            ctrolFocusn.Focus()
            Exit Sub
        End If

        ' Supplies the tariff for the record and is disposed on every exit path below.
        Dim clsArt As classArtikal = New classArtikal(txtUsluga.Text)

        oZurnal.P01_Z_ID = Me.myZ_ID
        oZurnal.P02_Z_ObjekatID = gHotel_ObjekatID
        oZurnal.P03_Z_DATUM = deDatum.EditValue
        oZurnal.P04_Z_POSS_ID = txtBoravak.Text
        oZurnal.P05_Z_SIFRA = txtUsluga.Text
        oZurnal.P06_Z_KOL = seKol.EditValue
        oZurnal.P07_Z_CIJENA = ceCijena.EditValue
        oZurnal.P08_Z_TARIFA = clsArt.Tarifa
        oZurnal.P09_Z_POPUSTPOS = cePopustPos.EditValue
        oZurnal.P10_Z_DUGUJE = ceDuguje.EditValue
        oZurnal.P11_Z_POTRAZUJE = cePotrazuje.EditValue
        oZurnal.P12_Z_OPIS = txtOpis.Text
        oZurnal.P13_Z_SOURCE = cboVrstaUnosa.EditValue

        ' Kind 2 books to the mini store; kinds 0, 1 and 3 book to the main store.
        Select Case cboVrstaUnosa.EditValue
            Case 0
                oZurnal.P14_Z_SKLADISTE = gHotel_SkladisteID
            Case 1
                oZurnal.P14_Z_SKLADISTE = gHotel_SkladisteID
            Case 2
                oZurnal.P14_Z_SKLADISTE = gHotel_SkladisteMiniID
            Case 3
                oZurnal.P14_Z_SKLADISTE = gHotel_SkladisteID
        End Select

        oZurnal.P19_Z_USERID = New Guid(GetUser.UserID)

        ' No selected payment method is sent as id 0.
        If Me.gboNacinPlacanja.EditValue <> Nothing Then
            oZurnal.P20_Z_NP_ID = Me.gboNacinPlacanja.EditValue
        Else
            oZurnal.P20_Z_NP_ID = 0
        End If
        ' Both ids are always sent as 0 from this form.
        oZurnal.P22_Z_RMZ_ID = 0
        oZurnal.P23_Z_RMS_ID = 0

        Dim proxy = New CloudHotel.CloudHotelClient()
        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            proxy.Zurnal_Snimi(gFirmaGUID, Me.myZ_ID, oZurnal, ErrMsg)
            proxy.Close()
            ' On a service error message, the form stays open with all values intact so the user
            ' can retry.
            If ErrMsg <> "" Then
                WarningMessage(ErrMsg)
                clsArt.Dispose()
                Exit Sub
            End If
        Catch ex As Net.WebException
            GlobalServiceMessage("HotelZurnalForm-Snimi", ex.ToString)
            proxy.Abort()
            clsArt.Dispose()
            Exit Sub
        Catch ex As Exception
            WarningMessage(ex.ToString)
            proxy.Abort()
            clsArt.Dispose()
            Exit Sub
        End Try

        clsArt.Dispose()
        ' Reached only after a successful save, so the caller refreshes just once the entry
        ' exists.
        If myCallback IsNot Nothing Then myCallback.Invoke()

        If NastaviUnos = False Then
            Me.Close()
        Else
            ' Resetting myZ_ID makes the next save create a new entry instead of overwriting this
            ' one. The stay, kind and price are kept for consecutive entries on the same stay.
            myZ_ID = -1
            ' ovo je za NastaviUnos
            gboNacinPlacanja.EditValue = Nothing

            deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
            ceDuguje.EditValue = 0
            cePotrazuje.EditValue = 0
            cePopustPos.EditValue = 0
            seKol.EditValue = 1

            txtOpis.Text = ""
            txtUsluga.Text = ""
            lbnUsluga.Text = ""

            Me.deDatum.Focus()
            Me.deDatum.SelectAll()
        End If
    End Sub
End Class
