' Posts the selected calculation headers through a posting dialog and then removes the posted rows
' from the header grid. It also saves and restores per-user grid and form layout, opens lookup
' dialogs for supplier, account, unit and note fields, and validates those fields. Lookup dialogs
' return their choice through a callback. Before a dialog opens, trenutniDelegatKonta or
' trenutnidelegatPartner must be set so the shared callback knows which textbox to fill. isLoading
' is raised while the grid is rebuilt so the validating handlers skip their lookups.
Imports LineWin
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Starts posting. It stops early when offline, when the header grid is empty, when the focus
    ''' is on no row or on the auto-filter row, or when the posting button is disabled. The rest of
    ''' the work runs only in online mode.
    ''' </summary>
    Private Sub Knjizi()
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            WarningMessage(LR(2746, -1))
            Exit Sub
        End If

        If Me.GVZag.RowCount = 0 Then Exit Sub
        If (Me.GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle _
        Or Me.GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle) Then Exit Sub
        If Not btnKnjizi.Enabled Then Exit Sub
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' When MoguLiDodatiRekord returns 1, a warning is shown and the whole process ends:
            ' End terminates at once, so nothing after this point runs.
            If MoguLiDodatiRekord() = 1 Then
                WarningMessage(LR(1010, -1) & vbNewLine & LR(1011, -1) & vbNewLine & vbNewLine & LR(735, -1))
                Application.Exit()
                End
            End If
            ' Compares the focused header's total with the grid summary of colRMS_ULAZNV. A gap
            ' above 0.01 asks the user to confirm. For example, 100.00 against 100.005 passes
            ' silently, while 100.00 against 100.02 shows both values and waits for Yes.
            Dim dgTOTAL As Decimal = Me.GVZag.GetFocusedRowCellValue(colRMZ_POS_IZNOSSABODOVA)
            Dim dgTBUTON_UKUPNO As Decimal = colRMS_ULAZNV.SummaryItem.SummaryValue.ToString
            Dim msgAttachon As String = ""
            If Math.Abs(dgTOTAL - dgTBUTON_UKUPNO) > 0.01D Then
                msgAttachon = " - " & LR(741, -1) & " (" _
                                & LR(1856, -1) & ":" & FormatNumber(dgTOTAL, 2) & "; " _
                                & LR(1447, -1) & ":" & FormatNumber(dgTBUTON_UKUPNO, 2) & ")"

                msgAttachon &= vbNewLine & LR(1229, -1)

                ShowYesNo(LR(1228, -1), msgAttachon, "lorneTra EDI", False)
                If gYesNo = ENUM_YES_NO.NO Then
                    Exit Sub
                End If
            End If


            ' Collects the IDs to post. A selected group row contributes all of its child rows.
            ' godNalog starts at 2013 and is overwritten by the document year of each row visited,
            ' so the last row read decides the suggested year.
            Dim myselectedRows As New List(Of String)
            Dim myselectedRowHandle As Integer, godNalog As Short = 2013
            For Each myselectedRowHandle In Me.GVZag.GetSelectedRows()
                If Not Me.GVZag.IsGroupRow(myselectedRowHandle) Then
                    'za slucaj da je header
                    If Me.GVZag.IsValidRowHandle(myselectedRowHandle) Then
                        myselectedRows.Add(Me.GVZag.GetRowCellValue(myselectedRowHandle, Me.colRMZ_ID))
                        godNalog = Year(Me.GVZag.GetRowCellValue(myselectedRowHandle, Me.colRMZ_DATDOK))
                    End If
                Else
                    For j As Integer = 0 To Me.GVZag.GetChildRowCount(myselectedRowHandle) - 1
                        myselectedRows.Add(Me.GVZag.GetRowCellValue(Me.GVZag.GetChildRowHandle(myselectedRowHandle, j), Me.colRMZ_ID))
                        godNalog = Year(Me.GVZag.GetRowCellValue(Me.GVZag.GetChildRowHandle(myselectedRowHandle, j), Me.colRMZ_DATDOK))
                    Next
                End If
            Next

            ' The dialog gets the ID array plus a table of every header row, and
            ' RepopulateNakonKnjizenja as its callback. The Using block disposes the dialog once
            ' ShowDialog returns.
            Using iniBLness As New KnjizenjeRobnoForm
                iniBLness.myPosiljalac = vrstaDokumenta
                iniBLness.mySkladiste = _Konto
                iniBLness.PrijedlogGodine = godNalog
                iniBLness.nizKnjizi = myselectedRows.ToArray
                iniBLness.DTKnjizenja = PripremiDTKnjizenja()
                iniBLness.SetProknjizenoCallBack = New KnjizenjeDelegat(AddressOf RepopulateNakonKnjizenja)
                iniBLness.ShowDialog(Me)
            End Using

            ' OsvjeziToDo runs through BeginInvoke on a pool thread, so the UI does not wait for
            ' it.
            Dim newTODO As New ToDoDelegat(AddressOf OsvjeziToDo)
            newTODO.BeginInvoke(Nothing, Nothing)


        End If
    End Sub
    ''' <summary>
    ''' Builds a table of every data row in the header grid, not only the selected ones. Groups are
    ''' expanded first: rows inside collapsed groups have no handle in the range 0 to RowCount-1 and
    ''' would otherwise be skipped.
    ''' </summary>
    Private Function PripremiDTKnjizenja() As DataTable
        Dim xDT As New DataTable
        xDT.Columns.Add("ID", GetType(Integer))
        xDT.Columns.Add("DOK", GetType(String))
        xDT.Columns.Add("DATDOK", GetType(Date))
        xDT.Columns.Add("PARTNER", GetType(String))
        xDT.Columns.Add("PARTNERNAZIV", GetType(String))
        xDT.Columns.Add("SKLADISTE1", GetType(Short))
        xDT.Columns.Add("SKLADISTE2", GetType(Short))
        xDT.Columns.Add("OTACID_BF", GetType(String))

        Dim i As Integer
        GVZag.ExpandAllGroups()
        For i = 0 To GVZag.RowCount - 1 Step 1
            If Not GVZag.IsGroupRow(i) Then
                If GVZag.IsValidRowHandle(i) Then
                    Dim newDR As DataRow = xDT.NewRow

                    newDR.Item("ID") = GVZag.GetRowCellValue(i, colRMZ_ID)
                    newDR.Item("DOK") = GVZag.GetRowCellValue(i, colRMZ_DOK)
                    newDR.Item("DATDOK") = GVZag.GetRowCellValue(i, colRMZ_DATDOK)
                    newDR.Item("PARTNER") = GVZag.GetRowCellValue(i, colRMZ_PARTNER)
                    newDR.Item("PARTNERNAZIV") = GVZag.GetRowCellValue(i, colPARTNERNAZIV)
                    newDR.Item("SKLADISTE1") = GVZag.GetRowCellValue(i, colRMZ_SKLADISTE)
                    ' SKLADISTE2 and OTACID_BF are always filled with 0; OTACID_BF is a string
                    ' column, so it holds "0".
                    newDR.Item("SKLADISTE2") = 0
                    newDR.Item("OTACID_BF") = 0
                    xDT.Rows.Add(newDR)
                End If 'provjera ispravnog row handle-a
            End If
        Next i
        ' AcceptChanges marks the rows as Unchanged, so the receiver sees no pending Added rows.
        xDT.AcceptChanges()

        Return xDT

    End Function

    ''' <summary>
    ''' Callback from the posting dialog with the posted rows. An empty table changes nothing.
    ''' </summary>
    Private Sub RepopulateNakonKnjizenja(xDT As DataTable)
        If xDT.Rows.Count = 0 Then Exit Sub

        Dim i As Integer
        Dim j As Integer 'ovo ide obrnuto - treba radi handle-ova grida
        Dim zadnjiHandle As Integer

        ' isLoading stays True while the year combo is refilled and rows are deleted, so change
        ' and validating handlers ignore these updates.
        isLoading = True
        PopulateCboGodina()
        For i = 0 To xDT.Rows.Count - 1 Step 1
            ' The scan runs bottom-up because deleting a row shifts the handles of the rows below
            ' it. zadnjiHandle ends as the lowest matching handle for the last posted ID that
            ' matched. It stays 0 if nothing matched.
            For j = Me.GVZag.RowCount - 1 To 0 Step -1
                If xDT.Rows(i).Item("ID") = Me.GVZag.GetRowCellValue(j, Me.colRMZ_ID) Then
                    zadnjiHandle = j
                    Me.GVZag.DeleteRow(j)
                End If
            Next
        Next
        isLoading = False
        ' The table is cleared and disposed here, so the caller must not use it after the callback
        ' returns.
        If Not xDT Is Nothing Then
            xDT.Clear()
            xDT.Dispose()
        End If
        Me.GVZag.ClearSelection()
        ' Restores the selection near the deleted rows. If the focus landed on zadnjiHandle, that
        ' row is selected and its items are loaded. If the focus is above it, for example focus 3
        ' and zadnjiHandle 5, the focused row is selected and loaded. Otherwise zadnjiHandle is
        ' selected and focused. With no rows left, both item grids are emptied.
        If Me.GVZag.RowCount > 0 AndAlso Me.GVZag.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            If zadnjiHandle = Me.GVZag.FocusedRowHandle Then
                Me.GVZag.SelectRow(zadnjiHandle)
                Me.PopulateGridStavke(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_ID))
            ElseIf zadnjiHandle > Me.GVZag.FocusedRowHandle Then
                Me.GVZag.SelectRow(Me.GVZag.FocusedRowHandle)
                Me.PopulateGridStavke(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_ID))
            Else
                Me.GVZag.SelectRow(zadnjiHandle)
                Me.GVZag.FocusedRowHandle = zadnjiHandle
            End If
        Else
            Me.GCSta.DataSource = Nothing
            Me.GCSta2.DataSource = Nothing
        End If

        ButtonsEnabled("RepopulateNakonKnjizenja")
    End Sub


    ''' <summary>
    ''' The grid layout must exist before restoring, hence ForceInitialize. The window size,
    ''' position, start mode and splitter are restored only when the header layout file exists. All
    ''' four sit in one Try, so a missing setting key stops the ones after it without an error.
    ''' </summary>
    Private Sub LoadUserSettings()

        If File.Exists(putDoXMLZag) Then
            Me.GCZag.ForceInitialize()
            Me.GVZag.RestoreLayoutFromXml(putDoXMLZag)
            Try
                Me.StartPosition = GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New Size(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New Point(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
                Me.SCC.SplitterPosition = GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|SplitterPosition").Value1
            Catch ex As Exception
            End Try

            If File.Exists(putDoXMLSta) Then
                Me.GCSta.ForceInitialize()
                Me.GVSta.RestoreLayoutFromXml(putDoXMLSta)
            End If
        End If

        ' The item layout control is restored on its own, whether or not the grid layout files
        ' exist.
        If File.Exists(putDoLayoutStavki) Then
            Me.LayoutControlStavki.RestoreLayoutFromXml(putDoLayoutStavki)
        End If


    End Sub

    ''' <summary>
    ''' Column filters are cleared before saving so they are not stored in the layout and reapplied
    ''' at the next open.
    ''' </summary>
    Private Sub SaveUserSettings()
        Me.GVZag.ClearColumnsFilter()
        Me.GVSta.ClearColumnsFilter()

        Me.GVZag.SaveLayoutToXml(putDoXMLZag)
        Me.GVSta.SaveLayoutToXml(putDoXMLSta)
        ' The item layout is written only when bMijenjaoLayoutStavki was set. The flag is reset
        ' afterwards, so an unchanged layout is not rewritten.
        If Me.bMijenjaoLayoutStavki Then
            Me.LayoutControlStavki.SaveLayoutToXml(putDoLayoutStavki)
        End If

        bMijenjaoLayoutStavki = False

        ' Each setting is keyed "UserID|FormName|SettingName", the same key LoadUserSettings
        ' reads.
        Dim newSetting As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        newSetting.SettingName = "Size"
        newSetting.Value1 = Me.ClientSize.Width
        newSetting.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(newSetting, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        newSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        newSetting.SettingName = "Location"
        newSetting.Value1 = Me.Location.X
        newSetting.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(newSetting, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        newSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        newSetting.SettingName = "StartUp"
        ' StartUp is stored as 0, which LoadUserSettings assigns to StartPosition. 0 is
        ' FormStartPosition.Manual, so the saved Location is honoured at the next open.
        newSetting.Value1 = 0
        newSetting.Value2 = 0
        GetUser.UserSettings.Save(newSetting, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

        newSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        newSetting.SettingName = "SplitterPosition"
        newSetting.Value1 = Me.SCC.SplitterPosition
        newSetting.Value2 = 0
        GetUser.UserSettings.Save(newSetting, GetUser.UserID & "|" & Me.Name.ToString & "|SplitterPosition")
    End Sub

    ''' <summary>
    ''' Deletes the three layout files, ignores file errors and closes the form. Entries in
    ''' GetUser.UserSettings are not removed. Because the header layout file is gone,
    ''' LoadUserSettings skips the saved size and position at the next open.
    ''' </summary>
    Private Sub DeleteUserSettings()
        Try
            If File.Exists(putDoXMLZag) Then
                File.Delete(putDoXMLZag)
            End If


            If File.Exists(putDoXMLSta) Then
                File.Delete(putDoXMLSta)
            End If
            If File.Exists(putDoLayoutStavki) Then
                File.Delete(putDoLayoutStavki)
            End If
        Catch
        End Try
        Me.Close()
    End Sub

    ''' <summary>
    ''' trenutnidelegatPartner is set before the dialog opens so PartnerPuniCallBack fills the
    ''' supplier fields.
    ''' </summary>
    Private Sub lblDobavljac_Click(sender As Object, e As System.EventArgs) Handles lblDobavljac.Click
        Using newForma As New PartneriForm(1)
            trenutnidelegatPartner = "Dobavljac"
            newForma.SetPartnerPuniCallBack = New SetPartnerPuniDelegat(AddressOf PartnerPuniCallBack)
            newForma.StartPosition = FormStartPosition.WindowsDefaultLocation
            newForma.ShowDialog(Me)
            newForma.Close()
        End Using
    End Sub

    Private Sub lblKontoPar_Click(sender As Object, e As System.EventArgs) Handles lblKontoPar.Click
        Using newForma As New KontniPlanForm
            ' Routes KontoCallback to the counterpart account field.
            trenutniDelegatKonta = "Konto"
            newForma.SetKontaCallBack = New SetKontoDelegat(AddressOf KontoCallback)
            newForma.VrstaPoziva = VrstaPozivaEnum.Sifra
            newForma.PosiljalacVrijednost = ""
            newForma.ShowDialog(Me)
            newForma.Close()
        End Using
    End Sub

    Private Sub lblObrJed_Click(sender As Object, e As System.EventArgs) Handles lblObrJed.Click
        Using newForma As New ObrJedForm
            newForma.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)
            newForma.VrstaPoziva = VrstaPozivaEnum.Sifra
            newForma.PosiljalacVrijednost = ""
            newForma.ShowDialog(Me)
            newForma.Close()
        End Using
    End Sub


    Private Sub lblNapomena_Click(sender As Object, e As System.EventArgs) Handles lblNapomena.Click
        Using newForma As New NapomeneForm
            newForma.SetNapomeneCallBack = New SetNapomeneDelegat(AddressOf NapomeneCallBack)
            newForma.VrstaPoziva = VrstaPozivaEnum.Sifra
            newForma.ShowDialog(Me)
            newForma.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Appends the chosen note on a new line, unless the box is empty or whitespace; then the note
    ''' replaces it.
    ''' </summary>
    Private Sub NapomeneCallBack(ByVal donesenaNapomena As String)
        If String.IsNullOrWhiteSpace(Me.txtNapomena.Text) Then
            Me.txtNapomena.Text = donesenaNapomena
        Else
            Me.txtNapomena.Text = Me.txtNapomena.Text & vbNewLine & donesenaNapomena
        End If
    End Sub

    Private Sub lblKursValuta_Click(sender As Object, e As System.EventArgs) Handles layKursValuta.Click
        ' The exchange-rate list opens only while bMozeClickKurs_i_Zavisni is True.
        If Me.bMozeClickKurs_i_Zavisni Then
            Using newKurs As New KursnaListaForm
                newKurs.ShowDialog(Me)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' A blank value clears the name label. A known account shows its name. Otherwise a picker
    ''' opens: text starting with "-" searches by name, any other text by code. On OK, KontoCallback
    ''' has already filled the fields. On cancel, the text is cleared and e.Cancel keeps the focus
    ''' in the box.
    ''' </summary>
    Private Sub txtKontoPar_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles txtKontoPar.Validating
        If isLoading Then Exit Sub
        Dim vTekst As TextEdit = sender
        If vTekst.Text = "" Then
            Me.lbnKontoPar.Text = ""
        Else
            cKonto = New classKonta(vTekst.Text)
            If cKonto.NazivKonta <> "" Then
                Me.lbnKontoPar.Text = cKonto.NazivKonta
            Else
                Dim kontoForm As New KontniPlanForm
                trenutniDelegatKonta = "Konto"
                kontoForm.SetKontaCallBack = New SetKontoDelegat(AddressOf KontoCallback)
                If vTekst.Text.StartsWith("-") Then
                    kontoForm.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    kontoForm.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                kontoForm.PosiljalacVrijednost = vTekst.Text
                If kontoForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                Else
                    vTekst.Text = ""
                    Me.lbnKontoPar.Text = ""
                    e.Cancel = True
                End If
                kontoForm.Close()
                kontoForm.Dispose()
            End If

            ' cKonto is a form-level field, replaced and disposed on each check.
            cKonto.Dispose()
        End If

    End Sub
    Private Sub txtKontoUlazniPDV_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles txtKontoUlazniPDV.Validating
        If isLoading Then Exit Sub
        ' When rgVrstaUnosa has index 2 selected, this field is not validated.
        If Me.rgVrstaUnosa.SelectedIndex = 2 Then Exit Sub
        Dim vTekst As TextEdit = sender
        If vTekst.Text = "" Then
            Me.lbnKontoUlazniPDV.Text = ""
        Else
            cKonto = New classKonta(vTekst.Text)
            If cKonto.NazivKonta <> "" Then
                Me.lbnKontoUlazniPDV.Text = cKonto.NazivKonta
            Else
                Dim kontoForm As New KontniPlanForm
                ' This key makes KontoCallback fill the input VAT fields instead of the
                ' counterpart account.
                trenutniDelegatKonta = "kontoulaznipdv"
                kontoForm.SetKontaCallBack = New SetKontoDelegat(AddressOf KontoCallback)
                If vTekst.Text.StartsWith("-") Then
                    kontoForm.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    kontoForm.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                kontoForm.PosiljalacVrijednost = vTekst.Text
                If kontoForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                Else
                    vTekst.Text = ""
                    Me.lbnKontoUlazniPDV.Text = ""
                    e.Cancel = True
                End If
                kontoForm.Close()
                kontoForm.Dispose()
            End If
            cKonto.Dispose()
        End If
    End Sub

    Private Sub txtDobavljac_GotFocus(sender As Object, e As System.EventArgs) Handles txtDobavljac.GotFocus
        ' Remembers the code the box held on entry, so Validating can skip the lookup when the
        ' code is unchanged.
        Me.myOldSifra = NullToPrazno(DirectCast(sender, TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    Private Sub txtDobavljac_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles txtDobavljac.Validating
        Dim txtt As TextEdit
        txtt = sender

        ' Clearing the supplier also resets its ledger numbers, warning text and type, so no stale
        ' partner data remains.
        If txtt.Text = "" Then
            lbnDobavljac.Text = ""
            Me.partnerKnjigaKIF = 0
            Me.partnerKnjigaKUF = 0
            Me.partnerPorukaUpozorenja = ""
            Me.partnerTipPartnera = ""
            Me.lbnKUF.Text = String.Empty
        Else 'ako nije prazan
            If txtt.Text = myOldSifra Then
                'ako nije promijenjen dobavljac
            Else
                ' A changed code goes through DobavljacLostFocus. A False result cancels
                ' validation and keeps the focus in the box.
                If Not DobavljacLostFocus(False, txtt) Then
                    e.Cancel = True
                Else
                    'ovo je sve ok
                End If
            End If

        End If
    End Sub
    ''' <summary>
    ''' Only the "Dobavljac" key is handled. The VAT, domestic, blocked-invoice and DPO arguments
    ''' are not used here.
    ''' </summary>
    Private Sub PartnerPuniCallBack(ByVal PartnerSifra As String, ByVal partnerNaziv As String, ByVal knjigaKUF As Short, ByVal knjigaKIF As Short, ByVal isPDVObveznik As Boolean, ByVal isDomaci As Boolean, ByVal porukaUpozorenja As String, ByVal TipPartnera As String, ByVal isZabranjeneFakture As Boolean, ByVal DPO As Integer)

        Select Case trenutnidelegatPartner
            Case "Dobavljac"
                Me.txtDobavljac.Text = PartnerSifra
                Me.lbnDobavljac.Text = partnerNaziv

                Me.partnerKnjigaKIF = knjigaKIF
                Me.partnerKnjigaKUF = knjigaKUF
                Me.partnerPorukaUpozorenja = porukaUpozorenja
                Me.partnerTipPartnera = TipPartnera
                Try
                    ' The KUF ledger number is used as an LR resource id. If the lookup throws, a
                    ' fixed message is shown instead.
                    Me.lbnKUF.Text = LR(partnerKnjigaKUF, -1)
                Catch ex As Exception
                    Me.lbnKUF.Text = "Nije odabran KUF za dobavljača!"
                End Try
        End Select
    End Sub

    ''' <summary>
    ''' trenutniDelegatKonta picks which account box and label receive the choice. An unknown key
    ''' changes nothing.
    ''' </summary>
    Private Sub KontoCallback(ByVal konto As String, ByVal naziv As String, naziv2 As String, tipKonta As String)
        Select Case trenutniDelegatKonta
            Case "Konto"
                Me.txtKontoPar.Text = konto
                Me.lbnKontoPar.Text = naziv
            Case "kontoulaznipdv"
                Me.txtKontoUlazniPDV.Text = konto
                Me.lbnKontoUlazniPDV.Text = naziv
        End Select
    End Sub

    ''' <summary>
    ''' Same lookup flow as the account fields, with one difference: cancelling the picker clears
    ''' the box without setting e.Cancel, so the focus can leave.
    ''' </summary>
    Private Sub txtObrJed_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles txtObrJed.Validating
        Dim vTekst As TextEdit = sender
        If vTekst.Text = "" Then
            Me.lbnObrJed.Text = ""
        Else
            Dim dr As DataRow = classObrJed.GetObrJed(vTekst.Text)
            If dr.Item("OJ_NAZIV") <> "" Then
                Me.lbnObrJed.Text = dr.Item("OJ_NAZIV")
                Exit Sub
            End If
            Dim newForm As New ObrJedForm
            newForm.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)
            If vTekst.Text.StartsWith("-") Then
                newForm.VrstaPoziva = VrstaPozivaEnum.Naziv
            Else
                newForm.VrstaPoziva = VrstaPozivaEnum.Sifra
            End If
            newForm.PosiljalacVrijednost = vTekst.Text
            If newForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            Else
                vTekst.Text = ""
                Me.lbnObrJed.Text = ""
            End If
            newForm.Close()
            newForm.Dispose()


        End If


    End Sub

    Private Sub ObrJedCallBack(ByVal id As String, ByVal naziv As String)
        Me.txtObrJed.Text = id
        Me.lbnObrJed.Text = naziv
    End Sub

    Private Sub ceKurs_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs)
        Dim _myCnt As CalcEdit = sender
        ' An empty rate is replaced with FMDec(1, 6). No Handles clause ties this handler to a
        ' control here.
        If _myCnt.EditValue = Nothing Then _myCnt.EditValue = FMDec(1, 6)
    End Sub

    ''' <summary>
    ''' Keeps the invoice date, due date and day count consistent. A blank day count becomes "0"
    ''' first.
    ''' </summary>
    Private Sub deDatumFaktura_i_deDPO_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles deDatumFaktura.Validating, deDPO.Validating
        Dim _me As DateEdit
        _me = sender
        If _me.EditValue = Nothing Then Exit Sub
        If String.IsNullOrWhiteSpace(Me.txtDpoDani.Text) Then
            Me.txtDpoDani.Text = "0"
        End If

        If _me.Name = "deDatumFaktura" Then
            ' A year before 1939 warns and cancels, but the due date below is still recalculated.
            If Year(_me.EditValue) < 1939 Then
                WarningMessage("Neispravna godina!")
                e.Cancel = True
            End If
            ' Due date = invoice date + days. For example, 10 March plus "30" gives 9 April.
            Me.deDPO.EditValue = DateAdd(DateInterval.Day, CDbl(Me.txtDpoDani.Text), Me.deDatumFaktura.EditValue)
        ElseIf _me.Name = "deDPO" Then
            ' Days = due date minus invoice date. For example, 10 March to 9 April gives 30.
            Me.txtDpoDani.Text = DateDiff(DateInterval.Day, Me.deDatumFaktura.EditValue, Me.deDPO.EditValue)
        End If

    End Sub

    Private Sub txtDpoDani_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles txtDpoDani.Validating
        Dim _me As TextEdit
        _me = sender
        If String.IsNullOrWhiteSpace(_me.Text) Then
            _me.Text = "0"
        End If
        ' The due date is recalculated only when an invoice date is set. For example, "15" on 1
        ' May gives 16 May.
        If Me.deDatumFaktura.EditValue <> Nothing Then
            Me.deDPO.EditValue = DateAdd(DateInterval.Day, CDbl(Me.txtDpoDani.Text), Me.deDatumFaktura.EditValue)
        End If

    End Sub


End Class
