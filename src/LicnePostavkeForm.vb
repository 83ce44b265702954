''' <summary>
''' Edits the signed-in user's personal preferences. On load it fills the year and skin lists, sets
''' localized captions, and copies the current GetUser values into the controls. On save it writes
''' the control values back onto GetUser and stores two of them as separate keyed per-user settings.
''' It then persists everything through SaveUserParcijalno_Cloud, and only after that succeeds does
''' it pass a changed skin name to the caller's callback and close. Saving works only in online
''' mode, and the auto-hide checkbox together with iPostvkaAutoSkrivanja encodes the single
''' TopRekordi value, ranging from 0 to 3.
''' </summary>
Public Class LicnePostavkeForm

    ''' <summary>
    ''' Delegata funkcija za vraćanje rezultata sa ovog prozori u prozor iz koga je pozvan
    ''' </summary>
    Public WriteOnly Property SetSkinCallback() As SetNapomeneDelegat
        Set(ByVal value As SetNapomeneDelegat)
            ' The opening form sets this before showing the form. If it is left Nothing, a
            ' different skin choice is simply not applied on save.
            _SetSkinCallback = value
        End Set
    End Property

    ''' <summary>
    ''' Holds TopRekordi as read in LoadFields, normalized to 0 when it falls outside 0–3. Odd
    ''' values mean auto-hide is on, and the save step uses this field to keep the stored 0/2 or 1/3
    ''' variant.
    ''' </summary>
    Private iPostvkaAutoSkrivanja As Short

    'deklaracija delegate
    Private _SetSkinCallback As SetNapomeneDelegat

#Region "Form Events"

    ''' <summary>
    ''' The order matters because LoadFields selects entries by index, so both lists must be filled
    ''' before it runs.
    ''' </summary>
    Private Sub LicnePostavkeForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PopulateCboUserGodine()
        PopulateCboSkins()
        Resursi()
        LoadFields()
    End Sub
#End Region


#Region "Functions"

    Private Sub Resursi()
        Text = String.Format("{0} - {1} {2}", LR(1252, -1), GetUser.Ime, GetUser.Prezime)
        btnSnimi.Text = LR(162, 0)
        btnCancel.Text = LR(15, 0)
        lblBrojRekorda.Text = LR(2208, -1)
        lblGodine.Text = LR(471, -1)
        lblTeme.Text = "Teme"
        chkZvuk.Text = LR(1486, -1)
        lblPromjenaLozinke.Text = LR(1618, -1)
        chkAutoSakriGlavniMenu.Text = LR(119, -1)
        chkOsnovniUnosKataloski.Text = LR(2867, -1)
        chkAutoProtu.Text = LR(979, -1)

        ' The firm's invoice caption, taken from a resource number stored on the firm, is reused
        ' as the prefix or the whole label of several document-type choices below.
        Dim sFaktureText As String = LR(CInt(GetFirma.FakturaText), -1)

        With GCKalkulacije
            .Text = LR(1911, -1)
            rgKalkulacije.Properties.Items(0).Description = LR(1201, -1)
            rgKalkulacije.Properties.Items(1).Description = LR(1202, -1)
        End With
        With GCKreiranjeFaktura
            .Text = LR(570, -1)
            GCVrstaDokumenta.Text = LR(938, -1)
            ' Captions are assigned by item position, so the item order defined on the radio group
            ' decides which label lands on which choice.
            rgVrstaDokumenta.Properties.Items(0).Description = sFaktureText
            rgVrstaDokumenta.Properties.Items(1).Description = String.Format("{0}/{1}", sFaktureText, LR(1250, -1))
            rgVrstaDokumenta.Properties.Items(2).Description = LR(1525, -1)
            rgVrstaDokumenta.Properties.Items(3).Description = LR(1526, -1)
            rgVrstaDokumenta.Properties.Items(4).Description = LR(1251, -1)
            rgVrstaDokumenta.Properties.Items(5).Description = LR(2028, -1)
            rgVrstaDokumenta.Properties.Items(6).Description = String.Format("{0} {1}", sFaktureText, LR(673, -1))
            rgVrstaDokumenta.Properties.Items(7).Description = LR(2104, -1)
            rgVrstaDokumenta.Properties.Items(8).Description = String.Format("{0} {1}", sFaktureText, LR(1933, -1))
            rgVrstaDokumenta.Properties.Items(9).Description = LR(1964, -1)
            rgVrstaDokumenta.Properties.Items(10).Description = LR(1782, -1) & " PDV-SL-2"
            rgVrstaDokumenta.Properties.Items(11).Description = LR(2872, -1)
            rgVrstaDokumenta.Properties.Items(12).Description = sFaktureText & " (Compact)"

            GCOznakaNaDokumentu.Text = LR(1532, -1)
            rgOznakaNaDokumentu.Properties.Items(0).Description = LR(1528, -1)
            rgOznakaNaDokumentu.Properties.Items(1).Description = LR(1529, -1)
            rgOznakaNaDokumentu.Properties.Items(2).Description = LR(1530, -1)
            rgOznakaNaDokumentu.Properties.Items(3).Description = LR(1329, -1)

            GCMemo.Text = LR(1642, -1)
            rgMemo.Properties.Items(0).Description = LR(1640, -1)
            rgMemo.Properties.Items(1).Description = LR(1641, -1)
            rgMemo.Properties.Items(2).Description = LR(1527, -1)

            GCOstalo.Text = LR(513, -1)
            chkPopustInfo.Text = LR(1819, -1)
            chkMasaZapremina.Text = String.Format("{0}/{1}", LR(342, -1), LR(1779, -1))
            chkDodatniTekst.Text = LR(634, -1)
            chkPrimalac.Text = LR(686, -1)
            chkRokTrajanja.Text = String.Format("{0}/{1}", LR(1663, -1), LR(1664, -1))
            chkSerBrojevi.Text = LR(1273, -1)
            chkPoGrupama.Text = LR(2625, -1)
            chkBarkodovi.Text = LR(2207, -1)
            chkNetoFaktura.Text = LR(2351, -1)
            chkPorezInfo.Text = LR(1718, -1)
        End With
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimi.Click
        ' In offline mode nothing on GetUser is changed, and only a warning is shown.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim sError As String = String.Empty

            ' A stored variant is kept only if it agrees with the checkbox; otherwise the base
            ' value is used. For example, a loaded 3 with the box cleared saves 0, a loaded 2 with
            ' the box ticked saves 1, and a loaded 2 left unticked saves 2.
            If chkAutoSakriGlavniMenu.Checked = False Then
                If iPostvkaAutoSkrivanja = 0 Or iPostvkaAutoSkrivanja = 2 Then
                    GetUser.TopRekordi = iPostvkaAutoSkrivanja
                Else
                    GetUser.TopRekordi = 0
                End If
            Else
                If iPostvkaAutoSkrivanja = 1 Or iPostvkaAutoSkrivanja = 3 Then
                    GetUser.TopRekordi = iPostvkaAutoSkrivanja
                Else
                    GetUser.TopRekordi = 1
                End If
            End If

            ' CInt throws if the combo text is empty or not numeric. The global gUserGodina is
            ' also updated here, before the cloud save has succeeded.
            GetUser.UserGodina = CShort(CInt(cboUserGodine.Text))
            gUserGodina = CShort(CInt(cboUserGodine.Text))
            GetUser.Zvuk = chkZvuk.Checked
            GetUser.NacinUnosaKalkulacija = CShort(rgKalkulacije.EditValue)
            GetUser.DefDok = CShort(rgVrstaDokumenta.EditValue)
            GetUser.DefOznaka = CShort(rgOznakaNaDokumentu.EditValue)
            GetUser.Memo = CShort(rgMemo.EditValue)
            GetUser.PrikazPopustInfo = chkPopustInfo.Checked
            GetUser.PrikazPorezInfo = chkPorezInfo.Checked
            GetUser.PrikazMasaZapreminaInfo = chkMasaZapremina.Checked
            GetUser.PrikazPrimaoca = chkPrimalac.Checked
            GetUser.PrikazDodatniOpis = chkDodatniTekst.Checked
            GetUser.PrikazRokInfo = chkRokTrajanja.Checked
            GetUser.PrikazSerBrojevi = chkSerBrojevi.Checked
            GetUser.PrintPoGrupama = chkPoGrupama.Checked
            GetUser.PrintBarkodovi = chkBarkodovi.Checked
            GetUser.PrikazNetoFaktura = chkNetoFaktura.Checked
            GetUser.UnosPoKataloskom = chkOsnovniUnosKataloski.Checked
            GetUser.AutoProtuGK = chkAutoProtu.Checked

            'Nove postavke
            Dim newSetting As New classUserSettings(GetUser.UserID, "SveForme")
            newSetting.SettingName = "UnosKataloski"
            newSetting.Value1 = CStr(chkOsnovniUnosKataloski.Checked)
            newSetting.Value2 = CStr(0)

            GetUser.UserSettings.Save(newSetting, GetUser.UserID & "|SveForme|UnosKataloski")

            newSetting = New classUserSettings(GetUser.UserID, "SveForme")
            newSetting.SettingName = "AutoProtuGK"
            newSetting.Value1 = CStr(chkAutoProtu.Checked)
            newSetting.Value2 = CStr(0)

            GetUser.UserSettings.Save(newSetting, GetUser.UserID & "|SveForme|AutoProtuGK")

            'snimanje postavki
            sError = GetUser.SaveUserParcijalno_Cloud()
            If Not String.IsNullOrEmpty(sError) Then
                WarningMessage(sError)
                Return
            End If
            If _SetSkinCallback IsNot Nothing Then
                ' The callback fires only when the chosen skin differs from the current global
                ' gSkinIme, so re-saving with the same skin does not re-apply it.
                If cboSkins.Text <> gSkinIme Then
                    _SetSkinCallback(cboSkins.Text)
                End If
            End If
            Me.Close()
        Else
            WarningMessage(LR(2746, -1))
        End If
    End Sub

    Private Sub lblPromjenaLozinke_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblPromjenaLozinke.Click
        Dim sUrl As String = "https://www.softvendor.example/ba/Account/Login.aspx"
        ' This hands the address to the shell's default handler, normally the browser. The result
        ' is not checked.
        System.Diagnostics.Process.Start(sUrl)
    End Sub


#End Region


#Region "Reset props to original values"
    ''' <summary>
    ''' Popunjavanje combobox-a sa raspoloživim godinama
    ''' </summary>
    Private Sub PopulateCboUserGodine()
        ' Items are added as Integer values, and the save step reads them back through the combo's
        ' Text.
        For Each iGodina As Integer In nizGodina
            cboUserGodine.Properties.Items.Add(iGodina)
        Next
    End Sub

    Private Sub PopulateCboSkins()
        For Each sSkin As String In nizSkinova2019
            cboSkins.Properties.Items.Add(sSkin)
        Next
    End Sub

    Private Sub LoadFields()
        txtBrojRekorda.Text = CStr(GetUser.TopRekordi)
        ' The index is derived as year minus 2010, so a stored year of 2015 selects index 5.
        cboUserGodine.SelectedIndex = GetUser.UserGodina - 2010
        chkZvuk.Checked = GetUser.Zvuk
        rgKalkulacije.EditValue = GetUser.NacinUnosaKalkulacija
        rgVrstaDokumenta.EditValue = GetUser.DefDok
        rgOznakaNaDokumentu.EditValue = GetUser.DefOznaka
        rgMemo.EditValue = GetUser.Memo
        chkPopustInfo.Checked = GetUser.PrikazPopustInfo
        chkMasaZapremina.Checked = GetUser.PrikazMasaZapreminaInfo
        chkPrimalac.Checked = GetUser.PrikazPrimaoca
        chkDodatniTekst.Checked = GetUser.PrikazDodatniOpis
        chkRokTrajanja.Checked = GetUser.PrikazRokInfo
        chkSerBrojevi.Checked = GetUser.PrikazSerBrojevi
        chkPoGrupama.Checked = GetUser.PrintPoGrupama
        chkBarkodovi.Checked = GetUser.PrintBarkodovi
        chkNetoFaktura.Checked = GetUser.PrikazNetoFaktura
        chkOsnovniUnosKataloski.Checked = GetUser.UnosPoKataloskom
        chkAutoProtu.Checked = GetUser.AutoProtuGK
        chkPorezInfo.Checked = GetUser.PrikazPorezInfo

        ' The raw value is remembered so the save step can preserve the 0/2 or 1/3 variant.
        ' Anything outside 0–3 is treated as 0, meaning auto-hide is off.
        iPostvkaAutoSkrivanja = CShort(GetUser.TopRekordi)
        If iPostvkaAutoSkrivanja = 1 Or iPostvkaAutoSkrivanja = 3 Then
            chkAutoSakriGlavniMenu.Checked = True
        ElseIf iPostvkaAutoSkrivanja = 0 Or iPostvkaAutoSkrivanja = 2 Then
            chkAutoSakriGlavniMenu.Checked = False
        Else
            iPostvkaAutoSkrivanja = 0
            chkAutoSakriGlavniMenu.Checked = False
        End If

        ' The skin name must match exactly; if no item matches, the combo's selection is left
        ' untouched.
        For reda As Integer = 0 To cboSkins.Properties.Items.Count - 1
            If cboSkins.Properties.Items(reda).ToString = gSkinIme Then
                cboSkins.SelectedIndex = reda
                Exit For
            End If
        Next
    End Sub

#End Region
End Class
