' Handles the header and item entry fields of an invoice form. It also saves and restores the grid
' layouts and window placement. Lost-focus and validating handlers look up each entered code:
' customer, partner account, accounting unit or article. When nothing matches, they open a lookup
' dialog whose callback delegate writes the chosen values back into the controls. The shared
' fields trenutnidelegatPartner and trenutniDelegatKonta must be set before a dialog opens,
' because the callbacks act only on the branch they name. Accepting a customer then sets the
' payment due date, refreshes the accounting unit and fills a default partner account.
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports LineWin.modPomocneFunkcije
Imports LineWin.modFunkcije
Imports DevExpress.XtraGrid.Columns

Partial Public Class FUFaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "USERSETTINGS"
    ''' <summary>
    ''' Grid layouts are restored only when the header layout file exists. Window settings are read
    ''' from user settings under the key "UserID|FormName|Setting". If one key is missing, the
    ''' exception is swallowed and the settings after it in this block are not applied. For example,
    ''' a missing Size leaves Location and the splitter at their defaults.
    ''' </summary>
    Private Sub LoadUserSettings()

        If IO.File.Exists(putDoXMLFaz) Then
            ' Forces the grid to initialize before the XML layout is applied, so the restored
            ' layout has columns and views to bind to.
            GCZag.ForceInitialize()
            GVZag.RestoreLayoutFromXml(putDoXMLFaz)
            Try
                ' The stored value is cast to FormStartPosition. SaveUserSettings always writes 0
                ' (Manual), which makes the restored Location take effect.
                Me.StartPosition = CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1)
                Me.ClientSize = New System.Drawing.Size(CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1), CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2))
                Me.Location = New System.Drawing.Point(CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1), CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2))
                SCC.SplitterPosition = CInt(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "SplitterPosition").Value1)
            Catch ex As Exception
            End Try

            ' The item grid layout is checked only inside the header check, so it is restored only
            ' when both layout files exist.
            If IO.File.Exists(putDoXMLFas) Then
                GCSta.ForceInitialize()
                GVSta.RestoreLayoutFromXml(putDoXMLFas)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes both grid layouts and four setting records. Each record uses a fresh
    ''' classUserSettings instance, and its key matches the format that LoadUserSettings reads back.
    ''' </summary>
    Private Sub SaveUserSettings()
        GVZag.SaveLayoutToXml(putDoXMLFaz)
        GVSta.SaveLayoutToXml(putDoXMLFas)

        Dim us As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "Size"
        us.Value1 = CStr(Me.ClientSize.Width)
        us.Value2 = CStr(Me.ClientSize.Height)
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")

        us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "Location"
        us.Value1 = CStr(Me.Location.X)
        us.Value2 = CStr(Me.Location.Y)
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")

        us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "StartUp"
        ' 0 stored as StartUp corresponds to FormStartPosition.Manual, so on the next load the
        ' saved Location is used instead of a system-chosen position.
        us.Value1 = CStr(0)
        us.Value2 = CStr(0)
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")

        us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "SplitterPosition"
        us.Value1 = CStr(SCC.SplitterPosition)
        us.Value2 = CStr(0)
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|" & "SplitterPosition")
    End Sub


    ''' <summary>
    ''' Deletes both layout files so the next load uses default layouts. File errors are ignored so
    ''' the form still closes.
    ''' </summary>
    Private Sub DeleteUserSettings()
        Try
            If IO.File.Exists(putDoXMLFaz) Then
                IO.File.Delete(putDoXMLFaz)
            End If
            If IO.File.Exists(putDoXMLFas) Then
                IO.File.Delete(putDoXMLFas)
            End If
        Catch
        End Try
        Me.Close()
    End Sub
#End Region

#Region "KUPAC"
    ''' <summary>
    ''' The isLoading guard stops lookups and dialogs while the form is being filled in code. An
    ''' empty customer code clears the name, both VAT book values and the warning label.
    ''' </summary>
    Private Sub txtKupac_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtKupac.LostFocus
        If isLoading Then Exit Sub

        Dim c As TextEdit = CType(sender, TextEdit)

        If c.Text <> "" Then
            KupacLostFocus(False, c)
        Else
            lbnKupac.Text = String.Empty
            partnerKnjigaKIF = 0
            partnerKnjigaKUF = 0
            lblUpozorenje.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Called back by the partner lookup form and acts only while trenutnidelegatPartner is
    ''' "Kupac". txtKupac.Tag receives the KIF book value, the same as partnerKnjigaKIF. A partner
    ''' with the invoice restriction flag has its code, name, Tag and KIF value cleared, and a
    ''' warning is shown.
    ''' </summary>
    Private Sub PartnerPuniCallBack(ByVal PartnerSifra As String,
                ByVal partnerNaziv As String, ByVal knjigaKUF As Short, ByVal knjigaKIF As Short,
        ByVal isPDVObveznik As Boolean, ByVal isDomaci As Boolean, ByVal porukaUpozorenja As String, ByVal TipPartnera As String, ByVal isZabranjeneFakture As Boolean, ByVal DPO As Integer)
        Select Case trenutnidelegatPartner
            Case "Kupac"
                If Not isZabranjeneFakture Then
                    txtKupac.Text = PartnerSifra
                    lbnKupac.Text = partnerNaziv
                    txtKupac.Tag = knjigaKIF
                    partnerKnjigaKIF = knjigaKIF
                    partnerKnjigaKUF = knjigaKUF
                    lblUpozorenje.Text = porukaUpozorenja
                Else
                    txtKupac.Text = String.Empty
                    lbnKupac.Text = String.Empty
                    txtKupac.Tag = String.Empty
                    partnerKnjigaKIF = 0
                    WarningMessage(LR(2551)) '"Ovaj partner ima ograničenje na izdavanje računa.")
                End If
        End Select
    End Sub
#End Region

#Region "KONTO_PAR"
    ''' <summary>
    ''' Builds classKonta from the typed code, and a non-empty NazivKonta means the account exists.
    ''' Otherwise the chart of accounts dialog opens, searching by name when the text starts with
    ''' "-" and by code otherwise. If the dialog is not confirmed, both field and label are cleared.
    ''' cKonto is disposed on both paths.
    ''' </summary>
    Private Sub txtKontoPar_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtKontoPar.LostFocus
        If isLoading Then Exit Sub

        Dim c As TextEdit = CType(sender, TextEdit)

        If c.Text <> "" Then
            cKonto = New classKonta(c.Text)

            If cKonto.NazivKonta <> "" Then
                lbnKontoPar.Text = cKonto.NazivKonta
            Else
                Dim frm As New KontniPlanForm
                ' Must be set before the dialog opens, because KontoCallback fills txtKontoPar
                ' only in the "Konto" branch.
                trenutniDelegatKonta = "Konto"
                frm.SetKontaCallBack = New SetKontoDelegat(AddressOf KontoCallback)

                If c.Text.StartsWith("-") Then
                    frm.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv
                Else
                    frm.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
                End If
                frm.PosiljalacVrijednost = c.Text

                ' On OK, KontoCallback has already written the chosen code and name, so only the
                ' cancel path needs handling here.
                If frm.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then
                    c.Text = ""
                    lbnKontoPar.Text = ""
                End If
                frm.Close()
                frm.Dispose()
            End If
            cKonto.Dispose()
        Else
            lbnKontoPar.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Receives the chosen account from KontniPlanForm. naziv2 and tipKonta are ignored.
    ''' </summary>
    Private Sub KontoCallback(ByVal konto As String, ByVal naziv As String, ByVal naziv2 As String, ByVal tipKonta As String)
        Select Case trenutniDelegatKonta
            Case "Konto"
                txtKontoPar.Text = konto
                lbnKontoPar.Text = naziv
        End Select

    End Sub
#End Region

#Region "OBRAČUNSKA JEDINICA"
    ''' <summary>
    ''' Same pattern as the partner account: a row whose OJ_NAZIV is empty opens ObrJedForm, with
    ''' "-" meaning search by name. Cancelling clears the code and label.
    ''' </summary>
    Private Sub txtObrJed_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtObrJed.LostFocus
        If isLoading Then Exit Sub

        Dim c As TextEdit = CType(sender, TextEdit)

        If c.Text <> "" Then
            Dim drObrJed As DataRow = classObrJed.GetObrJed(c.Text)

            If drObrJed("OJ_NAZIV") <> "" Then
                lbnObrJed.Text = CStr(drObrJed("OJ_NAZIV"))
            Else
                Dim frm As New ObrJedForm
                frm.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)

                If c.Text.StartsWith("-") Then
                    frm.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv
                Else
                    frm.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
                End If
                frm.PosiljalacVrijednost = c.Text

                If frm.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then
                    c.Text = ""
                    lbnObrJed.Text = ""
                End If
                frm.Close()
                frm.Dispose()
            End If
        Else
            lbnObrJed.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other callbacks, this one has no selector field and always writes to the
    ''' accounting unit controls.
    ''' </summary>
    Private Sub ObrJedCallBack(ByVal id As String, ByVal naziv As String)
        txtObrJed.Text = id
        lbnObrJed.Text = naziv
    End Sub

#End Region

#Region "VALIDACIJE"
    ''' <summary>
    ''' A blank day count becomes "0". When a document date exists, the due date is recomputed as
    ''' date plus days; for example, 15 days sets deDPO 15 days after deDatum.
    ''' </summary>
    Private Sub txtDpoDani_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDpoDani.Validating
        Dim c As TextEdit = CType(sender, TextEdit)

        If String.IsNullOrWhiteSpace(c.Text) Then
            c.Text = "0"
        End If

        If deDatum.EditValue <> Nothing Then
            deDPO.EditValue = DateAdd(DateInterval.Day, CDbl(txtDpoDani.Text), CDate(deDatum.EditValue))
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both date editors and branches on the control's Name. Changing deDatum
    ''' checks the year and moves the due date by the current day count. Changing deDPO recomputes
    ''' the day count instead; for example, a due date 30 days after the document date sets
    ''' txtDpoDani to "30".
    ''' </summary>
    Private Sub deDatum_i_deDPO_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles deDatum.Validating, deDPO.Validating
        Dim c As DateEdit = CType(sender, DateEdit)
        If c.EditValue = Nothing Then Exit Sub

        If String.IsNullOrWhiteSpace(txtDpoDani.Text) Then
            txtDpoDani.Text = "0"
        End If

        Select Case c.Name
            Case "deDatum"
                ProvjeriTekucuGodinu(CDate(c.EditValue))
                deDPO.EditValue = DateAdd(DateInterval.Day, CDbl(txtDpoDani.Text), CDate(deDatum.EditValue))
            Case "deDPO"
                txtDpoDani.Text = CStr(DateDiff(DateInterval.Day, CDate(deDatum.EditValue), CDate(deDPO.EditValue)))
        End Select
    End Sub
#End Region

    ''' <summary>
    ''' Returns True when the customer is accepted. Accepting also sets the due date, refreshes the
    ''' accounting unit and fills a default partner account. It returns False if the partner is
    ''' restricted, the lookup is cancelled or no default account is configured.
    ''' </summary>
    Private Function KupacLostFocus(pozvanPrekoPrimaoca As Boolean, ctl As TextEdit) As Boolean
        KupacLostFocus = True

        ' An empty Naziv on the constructed partner means no partner matched the typed code.
        cPartner = New classPartneri(ctl.Text)

        If cPartner.Naziv <> String.Empty Then
            If cPartner.isZabranjeneFakture Then
                WarningMessage(LR(2551)) '"Ovaj partner ima ograničenje na izdavanje računa.")
                txtKupac.Text = String.Empty
                lbnKupac.Text = String.Empty
                txtKupac.Tag = String.Empty
                partnerKnjigaKIF = 0
                KupacLostFocus = False
            Else
                lbnKupac.Text = cPartner.Naziv
                txtKupac.Tag = cPartner.PDVKnjigaKIF
                partnerKnjigaKIF = cPartner.PDVKnjigaKIF
                partnerKnjigaKUF = cPartner.PDVKnjigaKUF
                lblUpozorenje.Text = cPartner.Upozorenje
            End If
        Else
            ' Without a "-" prefix, the lookup form opens in its default search mode.
            Dim frm As New PartneriForm(1)

            If ctl.Text.StartsWith("-") Then
                frm.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv
            End If

            trenutnidelegatPartner = "Kupac"
            frm.SetPartnerPuniCallBack = New SetPartnerPuniDelegat(AddressOf PartnerPuniCallBack)
            frm.PosiljalacVrijednost = ctl.Text

            ' The callback has rewritten txtKupac by the time the dialog returns OK. cPartner is
            ' reloaded from that code so the steps below use the chosen partner.
            If frm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK AndAlso txtKupac.Text <> "" Then
                cPartner = New classPartneri(txtKupac.Text)
            Else
                ctl.Text = ""
                lbnKupac.Text = ""
                txtKupac.Tag = ""
                partnerKnjigaKIF = 0
                KupacLostFocus = False
            End If
            frm.Close()
            frm.Dispose()
        End If

        ' The partner's agreed day count takes priority; for example, 45 gives a due date 45 days
        ' after deDatum. With 0, wholesale, retail and production invoices use InicijalniDPO, and
        ' every other document type uses InicijalniDPOPred.
        If KupacLostFocus Then
            '"POSTAVI DATUM PLACANJA
            Dim dpoDate As Date
            If cPartner.DogovoreniDPO <> 0 Then
                dpoDate = DateAdd(DateInterval.Day, cPartner.DogovoreniDPO, CDate(deDatum.EditValue))
                txtDpoDani.Text = CStr(cPartner.DogovoreniDPO)
            Else
                If Me.VrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Or
                       Me.VrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or
                       Me.VrstaDokumenta = VrsteDokumenata.ProizvodneFakture Then
                    dpoDate = DateAdd(DateInterval.Day, GetFirma.InicijalniDPO, CDate(deDatum.EditValue))
                    txtDpoDani.Text = CStr(GetFirma.InicijalniDPO)
                Else
                    dpoDate = DateAdd(DateInterval.Day, GetFirma.InicijalniDPOPred, CDate(deDatum.EditValue))
                    txtDpoDani.Text = CStr(GetFirma.InicijalniDPOPred)
                End If
            End If
            deDPO.EditValue = FMDT(dpoDate, DateFormat.ShortDate)

            '"Obračunske jedinice za sve partnere u pravnom subjektu su one koje su definisane za tog pravnog subjekta, ali se one uzimaju iz kartice partnera.
            If Not String.IsNullOrWhiteSpace(txtObrJed.Text) Then txtObrJed_LostFocus(txtObrJed, Nothing)

            '"Samo kod kupca-partnera se daje prioritet oznakama konta za partnera u odnosu na oznake konta u Zaglavlju FU.
            If String.IsNullOrWhiteSpace(txtKontoPar.Text) Then
                ' Tip "254" selects the Pravno accounts and any other type the Fizicko ones.
                ' Within each pair, a partner in the firm's own country gets the BH account and
                ' any other partner the ST account. This runs only when no account was typed.
                If cPartner.Tip = "254" Then
                    If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                        txtKontoPar.Text = GetFirma.KontoKupacBHPravno
                    Else
                        txtKontoPar.Text = GetFirma.KontoKupacSTPravno
                    End If
                Else
                    If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                        txtKontoPar.Text = GetFirma.KontoKupacBHFizicko
                    Else
                        txtKontoPar.Text = GetFirma.KontoKupacSTFizicko
                    End If
                End If

                ' An empty firm account leaves the customer rejected. A filled one is resolved
                ' through txtKontoPar_LostFocus, which fills the label or opens the chart of
                ' accounts.
                If String.IsNullOrWhiteSpace(txtKontoPar.Text) Then
                    WarningMessage(LR(1445)) '"Za partnera nije definisan konto.")
                    KupacLostFocus = False
                Else
                    txtKontoPar_LostFocus(txtKontoPar, Nothing)
                End If
            End If
        End If

        cPartner.Dispose()
    End Function
#Region "LINKOVI"
    ''' <summary>
    ''' Opens the partner list with no search value, and the result arrives through
    ''' PartnerPuniCallBack. That path does not recompute the due date or the partner account.
    ''' </summary>
    Private Sub lblKupac_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles lblKupac.Click
        Using frm As New PartneriForm(1)
            trenutnidelegatPartner = "Kupac"

            frm.SetPartnerPuniCallBack = New SetPartnerPuniDelegat(AddressOf PartnerPuniCallBack)

            frm.StartPosition = FormStartPosition.WindowsDefaultLocation

            frm.ShowDialog(Me)
            frm.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Opens the chart of accounts with an empty search value. KontoCallback fills the account
    ''' because trenutniDelegatKonta is set to "Konto".
    ''' </summary>
    Private Sub lblKontoPar_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles lblKontoPar.Click
        Using frm As New KontniPlanForm
            trenutniDelegatKonta = "Konto"
            frm.SetKontaCallBack = New SetKontoDelegat(AddressOf KontoCallback)
            frm.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
            frm.PosiljalacVrijednost = ""
            frm.ShowDialog(Me)
            frm.Close()
        End Using
    End Sub

    Private Sub lblNapomena_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles lblNapomena.Click
        Using frm As New NapomeneForm
            frm.SetNapomeneCallBack = New SetNapomeneDelegat(AddressOf NapomeneCallBack)
            frm.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
            frm.ShowDialog(Me)
            frm.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Appends the chosen note on a new line, or replaces the text when the field is blank.
    ''' </summary>
    Private Sub NapomeneCallBack(ByVal donesenaNapomena As String)
        If String.IsNullOrWhiteSpace(txtNapomena.Text) Then
            txtNapomena.Text = donesenaNapomena
        Else
            txtNapomena.Text &= vbNewLine & donesenaNapomena
        End If
    End Sub

    ''' <summary>
    ''' Lists documents for storno filtered by warehouse 1, the document date and the current
    ''' customer code. The callback uses only the first returned string.
    ''' </summary>
    Private Sub lblStornoDok_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles lblBFStornoDokumenta.Click
        Using frm As New FaktureSCHPregledForm
            frm.mySkladiste = 1
            frm.myNaDan = CDate(deDatum.EditValue)
            frm.myPartnerSifra = txtKupac.Text
            frm.myVrstaPregleda = FaktureSCHPregledForm.PregledEnum.ListaDokumenataZaStorno
            frm.SetGenericCallBack = New SetCetiriStringaDelegat(AddressOf StornoDokCallBack)
            frm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' A non-empty document number also switches the invoice kind to ReklamiranaFaktura. An empty
    ''' result leaves both fields unchanged.
    ''' </summary>
    Private Sub StornoDokCallBack(ByVal str1 As String, ByVal str2 As String, ByVal str3 As String, str4 As String)
        If Not String.IsNullOrWhiteSpace(str1) Then
            txtBFStornoDokumenta.Text = str1
            ComboVrstaFakture.SelectedIndex = VrsteFaktureIndex.ReklamiranaFaktura
        End If
    End Sub

    Private Sub lblObrJed_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles lblObrJed.Click
        Using frm As New ObrJedForm
            frm.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)
            frm.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
            frm.PosiljalacVrijednost = ""
            frm.ShowDialog(Me)
            frm.Close()
        End Using
    End Sub

#End Region

    ''' <summary>
    ''' The label is chosen from the first typed character: "-" shows LR(1118), and anything else
    ''' shows LR(181). Longer text leaves the label as it was. Clearing the field restores LR(181)
    ''' and empties the article name.
    ''' </summary>
    Private Sub txtSifra_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtSifra.EditValueChanged
        If txtSifra.Text.Length = 1 Then
            Select Case txtSifra.Text.Substring(0, 1)
                Case "-"
                    lblSifra.Text = LR(1118)
                Case Else
                    lblSifra.Text = LR(181)
            End Select
        ElseIf txtSifra.Text.Length = 0 Then
            lblSifra.Text = LR(181)
            lbnSifra.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Remembers the code at focus time so txtSifra_Validated can tell whether the code really
    ''' changed.
    ''' </summary>
    Private Sub txtSifra_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtSifra.GotFocus
        myOldSifra = NullToPrazno(CType(sender, TextEdit).EditValue)
    End Sub

    ''' <summary>
    ''' Runs after validation passes. A non-empty code reloads the article data with isNew as the
    ''' second argument, and item totals are recalculated only when the code differs from the
    ''' focus-time value.
    ''' </summary>
    Private Sub txtSifra_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtSifra.Validated
        Dim tb As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)

        If tb.EditValue <> String.Empty Then
            If isNew Then
                PostaviStvariZaArtikal(CStr(tb.EditValue), True)
            Else
                PostaviStvariZaArtikal(CStr(tb.EditValue), False)
            End If
            If myOldSifra <> tb.EditValue Then
                PreracunStavki(ceMPC)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Looks up the article only when the value differs from OldEditValue. When no article matches,
    ''' FUCjenovnikForm opens with a search mode chosen by prefix: "/" catalog number, "*" barcode,
    ''' "-" name, otherwise code. That dialog can also return several articles through
    ''' ViseArtikalaCallback.
    ''' </summary>
    Private Sub txtSifra_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating
        Dim c As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)

        If Not String.IsNullOrWhiteSpace(CStr(c.EditValue)) Then
            If Not c.OldEditValue = c.EditValue Then
                cArtikal = New classArtikal(c.Text)

                If String.IsNullOrWhiteSpace(cArtikal.Naziv) Then
                    Dim frm As New FUCjenovnikForm
                    frm.PosiljalacVrijednost = c.Text
                    frm.KojeStavke = 0
                    Select Case c.Text.Substring(0, 1)
                        Case "/"
                            frm.VrstaPoziva = modConstants.VrstaPozivaEnum.KatBr
                        Case "*"
                            frm.VrstaPoziva = modConstants.VrstaPozivaEnum.BarKod
                        Case "-"
                            frm.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv
                        Case Else
                            frm.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
                    End Select
                    frm.SetArtikalPUNICallback = New SetArtikalPuniDelegat(AddressOf ArtikalPuniCallBack)
                    frm.SetViseStavkiCallback = New SetNapomeneDelegat(AddressOf ViseArtikalaCallback)
                    ' Any result other than OK clears the code, resets the label and empties the
                    ' article name.
                    If frm.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                        txtSifra.Text = String.Empty
                        lblSifra.Text = LR(181)
                        lbnSifra.Text = String.Empty
                    End If
                    frm.Close()
                    frm.Dispose()
                Else
                    Dim novaStvar As Boolean = False

                    Dim rowhandle As Integer
                    Dim newstaID As Integer = 0
                    ' Searches the item grid for a row with the same code. LocateByValue returns
                    ' Int32.MinValue when nothing matches, which is normalized to -1. Lookup
                    ' errors are swallowed and leave -1.
                    Dim myGV As ColumnView = CType(GCSta.FocusedView, ColumnView)
                    myGV.BeginUpdate()
                    rowhandle = -1 'Da ne bi pronasao prvi red u GRID-u
                    Try
                        rowhandle = myGV.LocateByValue(rowhandle, Me.colRMS_SIFRA, c.EditValue)
                        If rowhandle = System.Int32.MinValue Then
                            rowhandle = -1
                        Else
                            newstaID = CInt(myGV.GetRowCellValue(rowhandle, Me.colRMS_ID))
                        End If
                    Catch ex As Exception
                    End Try
                    myGV.EndUpdate()

                    ' For a new item, any matching row counts as a duplicate. For an edited item,
                    ' a match counts only if it is a different row (its RMS_ID differs from
                    ' staID).
                    If rowhandle <> -1 Then
                        If isNew Then
                            novaStvar = True
                        Else
                            If staID <> newstaID Then
                                novaStvar = True
                            End If
                        End If

                        If novaStvar Then
                            'prikaži poruku
                            ShowYesNo(LR(1502), LR(1503), LR(21), False)
                            ' Answering No clears the code and sets e.Cancel, which keeps focus in
                            ' the field and skips txtSifra_Validated.
                            If gYesNo = ENUM_YES_NO.NO Then
                                c.EditValue = String.Empty
                                lbnSifra.Text = String.Empty
                                e.Cancel = True
                            End If
                        End If
                    End If

                    lblSifra.Text = LR(181)

                    ' Replaces the typed text with the article's code and shows its name, unit and
                    ' group.
                    If Not e.Cancel Then
                        c.EditValue = cArtikal.Sifra
                        lbnSifra.Text = cArtikal.Naziv & " (" & cArtikal.JM & ")" & " - " & "#" & cArtikal.GrupaNaziv & "#"
                    End If
                End If
                cArtikal.Dispose()
            End If
        Else
            lbnSifra.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Only the code is used, and the other values are taken later by txtSifra_Validating and
    ''' PostaviStvariZaArtikal.
    ''' </summary>
    Private Sub ArtikalPuniCallBack(ByVal Sifra As String, ByVal KatBr As String, ByVal Naziv As String, JM As String, Vrsta As Short, NazivZaLablu As String, LokacijaOpis As String)
        txtSifra.Text = Sifra
    End Sub

    ''' <summary>
    ''' The codes arrive separated by "|". Each code becomes a saved item with quantity 1, so "A|B"
    ''' saves two items. A final NovaStavka leaves an empty item ready for input, and an empty
    ''' string adds nothing.
    ''' </summary>
    Private Sub ViseArtikalaCallback(ByVal nizStavki As String)
        If nizStavki = "" Then Exit Sub
        Dim _stavke As String() = nizStavki.Split(New Char() {"|"c})
        For i = 0 To _stavke.GetLength(0) - 1
            NovaStavka(False)
            txtSifra.Text = _stavke(i).ToString
            ceKolicina.EditValue = 1D
            PostaviStvariZaArtikal(txtSifra.Text, True)
            PreracunStavki(ceMPC)
            SnimiStavku()
            Threading.Thread.Sleep(10)
        Next

        NovaStavka(False)
    End Sub

    ''' <summary>
    ''' One handler serves all header editors through late binding on sender.
    ''' </summary>
    Private Sub TEXTKontrole_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboVrstaFakture.GotFocus, txtBF.GotFocus, txtNapomena.GotFocus, txtBFStornoDokumenta.GotFocus, txtObrJed.GotFocus, deDPO.GotFocus, txtDpoDani.GotFocus, txtKontoPar.GotFocus, txtKupac.GotFocus, deDatum.GotFocus, txtBroj.GotFocus, LookUpValuta.GotFocus
        'podešava da se cijeli sadržaj edit control-a markira kad dobije Focus
        sender.SelectAll()
    End Sub

    Private Sub TEXTControleStavke_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ceMPCPopust.GotFocus, ceVPCPopust.GotFocus, txtDodatniOpis.GotFocus, cePopust.GotFocus, cePopustPos.GotFocus, ceMPC.GotFocus, txtPorezPos.GotFocus, ceVPC.GotFocus, ceKolicina.GotFocus, LookUpTarifa.GotFocus
        sender.selectAll()
    End Sub

    ''' <summary>
    ''' Leaving quantity, price or discount fields recalculates the item, passing the control that
    ''' lost focus.
    ''' </summary>
    Private Sub ceOVI_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cePopust.LostFocus, cePopustPos.LostFocus, ceMPC.LostFocus, ceVPC.LostFocus, ceKolicina.LostFocus
        PreracunStavki(sender)
    End Sub

End Class
