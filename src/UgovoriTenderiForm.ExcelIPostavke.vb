' Edits and checks a contract's item rows, moves the item grid between two containers, prints,
' stores window and grid layout, and sends item rows to and from Excel. The typed item and account
' codes are looked up. When a lookup fails, a modal search form opens and writes the chosen value
' back through ArtikalCallBack or KontoCallback. An Excel import returns a DataTable through
' ExcellCallBack_Simple. That method fills in missing optional columns, sends the table to the
' CloudSifrarnici2 service under the focused header's UG_ID, and then reloads the item grid. Form
' fields such as myArtikalStruktura, oldVrijednost and isLoading carry state between these
' handlers.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports LineWin.modPomocneFunkcije
Imports LineWin.modConstants

Partial Public Class UgovoriTenderiForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Sifra validations "

    ''' <summary>
    ''' An empty field clears the name label and is accepted. If the value still equals myOldSifra,
    ''' all checks are skipped. Otherwise the code is looked up in the catalogue. A failed lookup
    ''' turns the text into a search term for ArtikliForm. A found code is checked against the item
    ''' grid for a duplicate before it is accepted.
    ''' </summary>
    Private Sub txtSifra_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating

        Dim edt As DevExpress.XtraEditors.TextEdit = DirectCast(sender, DevExpress.XtraEditors.TextEdit)
        If edt.Text = "" Then
            lbnNaziv.Text = String.Empty
            Exit Sub
        End If
        If myOldSifra = edt.EditValue Then Exit Sub

        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(edt.Text, 0, True)
        ' An empty display name means the lookup found no item, so the typed text is used as a
        ' search term.
        If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
            Dim _f As New ArtikliForm
            _f.PosiljalacVrijednost = edt.Text
            ' The first character picks the search mode: "/" catalogue number, "*" barcode, "-"
            ' name, and anything else a code. The empty case returned earlier, so there is always
            ' a first character to read.
            Select Case edt.Text.Substring(0, 1)
                Case "/"
                    _f.VrstaPoziva = VrstaPozivaEnum.KatBr
                Case "*"
                    _f.VrstaPoziva = VrstaPozivaEnum.BarKod
                Case "-"
                    _f.VrstaPoziva = VrstaPozivaEnum.Naziv
                Case Else
                    _f.VrstaPoziva = VrstaPozivaEnum.Sifra
            End Select
            ' The search form reports the chosen item through ArtikalCallBack. That fills txtSifra
            ' and myArtikalStruktura before ShowDialog returns, so after OK this method exits
            ' without the duplicate check below.
            _f.SetArtikalCallBack = AddressOf ArtikalCallBack
            If _f.ShowDialog <> System.Windows.Forms.DialogResult.OK Then
                txtSifra.Text = String.Empty
                lblSifra.Text = LR(181, -1)
                lbnNaziv.Text = String.Empty
                ' Cancelling validation keeps focus in the editor, which has just been cleared.
                e.Cancel = True
            End If
            _f.Close()
            _f.Dispose()
            Exit Sub
        End If

        Dim IsChanged As Boolean = False
        Dim staIDLocal As Integer = 0
        ' Searches the UGS_SIFRA column of the item view from handle -1, which means from the
        ' first row. LocateByValue returns Int32.MinValue when nothing matches, and that is turned
        ' into -1. Any exception is ignored and the update bracket is still closed.
        With CType(GCSta.FocusedView, ColumnView)
            .BeginUpdate()
            Dim fRowHandle As Integer = -1
            Dim mojKolona As GridColumn = .Columns("UGS_SIFRA")
            Try
                fRowHandle = .LocateByValue(fRowHandle, mojKolona, edt.EditValue)
                If fRowHandle = Int32.MinValue Then
                    fRowHandle = -1
                Else
                    staIDLocal = CInt(.GetRowCellValue(fRowHandle, colUGS_ID))
                End If
            Catch ex As System.Exception
            Finally

            End Try
            .EndUpdate()

            ' A matching row always counts as a duplicate for a new record (isNew). For an edited
            ' record it counts only when that row's UGS_ID differs from staid. Example: editing
            ' staid 15 with the code found on UGS_ID 15 gives no prompt, but found on UGS_ID 22
            ' gives a prompt.
            If fRowHandle <> -1 Then
                If isNew Then
                    IsChanged = True
                ElseIf staid <> staIDLocal Then
                    IsChanged = True
                End If

                If IsChanged Then
                    ' ShowYesNo reports the answer through the global gYesNo. No clears the field
                    ' and cancels, while Yes falls through and accepts the duplicate.
                    ShowYesNo(LR(1502, -1), LR(1503, -1), LR(21, -1), False)
                    If gYesNo = ENUM_YES_NO.NO Then
                        edt.EditValue = String.Empty
                        lbnNaziv.Text = String.Empty
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            End If
        End With

        lblSifra.Text = LR(181, -1)
        ' Replaces the typed text with the catalogue's own code from the lookup result.
        edt.EditValue = myArtikalStruktura.Sifra
        lbnNaziv.Text = myArtikalStruktura.NazivZaLablu
    End Sub

    ''' <summary>
    ''' The label text comes from a fresh lookup of Sifra, which also refreshes myArtikalStruktura
    ''' for later use.
    ''' </summary>
    Private Sub ArtikalCallBack(ByVal Sifra As String, ByVal Naziv As String, Vrsta As Short)
        txtSifra.Text = Sifra
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, 0, True)
        lbnNaziv.Text = myArtikalStruktura.NazivZaLablu
    End Sub
#End Region

    ''' <summary>
    ''' Ulaz True moves GCSta from SCC.Panel2 into pnlSta.Panel1, fills that panel and remembers the
    ''' old size in staraVelicina. False restores that size and puts the grid back. Call True before
    ''' False, because only the True path stores the size.
    ''' </summary>
    Private Sub SwitchControls(Ulaz As Boolean)
        Dim rH As Integer = GVSta.FocusedRowHandle
        ' A negative handle, meaning no row or a special row, falls back to row 0 so a real row is
        ' reselected after moving the grid.
        If rH < 0 Then rH = 0

        If Ulaz Then
            staraVelicina = GCSta.Size

            SCC.Panel2.Controls.Remove(GCSta)
            pnlSta.Panel1.Controls.Add(GCSta)
            GCSta.Dock = DockStyle.Fill

            GVSta.SelectRow(rH)
            GVSta.FocusedRowHandle = rH
        Else
            GCSta.Dock = DockStyle.None
            GCSta.Size = staraVelicina
            GCSta.Anchor = (AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Right Or AnchorStyles.Left)

            pnlSta.Panel1.Controls.Remove(GCSta)
            SCC.Panel2.Controls.Add(GCSta)

            GVSta.SelectRow(rH)
            GVSta.FocusedRowHandle = rH
        End If

    End Sub

    ''' <summary>
    ''' Exits when the focused handle is Int32.MinValue or -2147483646, so a report is built only
    ''' when a UG_ID can be read from the focused header row.
    ''' </summary>
    Private Sub Printaj()
        If GVZag.FocusedRowHandle = Int32.MinValue OrElse GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        Dim rep As New TenderReport(CInt(GVZag.GetFocusedRowCellValue(colUG_ID)))
        Dim tool As New DevExpress.XtraReports.UI.ReportPrintTool(rep, False)
        tool.ShowRibbonPreview()
    End Sub

    ''' <summary>
    ''' Restores the header grid layout, then the window settings, then the item grid layout. A
    ''' missing header layout file returns at once, which skips the other two even if the item file
    ''' exists.
    ''' </summary>
    Private Sub LoadUserSettings()
        If Not IO.File.Exists(putDoXMLFaz) Then Exit Sub

        ' ForceInitialize builds the grid's columns so the saved layout has columns to apply to.
        GCZag.ForceInitialize()
        GVZag.RestoreLayoutFromXml(putDoXMLFaz)
        ' The first setting that is missing or invalid throws. The settings after it stay at their
        ' defaults, and the exception is ignored.
        Try
            ' SaveUserSettings stores 0 here, which is FormStartPosition.Manual, so the Location
            ' set two lines later takes effect.
            Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
            ' Keys have the form "UserID|FormName|Setting". Value1 and Value2 hold width and
            ' height, or X and Y.
            Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
            Me.Location = New System.Drawing.Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
            SCC.SplitterPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|SplitterPosition").Value1
        Catch ex As Exception
        End Try

        If Not IO.File.Exists(putDoXMLFas) Then Exit Sub

        GCSta.ForceInitialize()
        GVSta.RestoreLayoutFromXml(putDoXMLFas)

    End Sub

    ''' <summary>
    ''' Writes both grid layouts and four window settings. They use the same key format
    ''' LoadUserSettings reads, so a new setting must be added to both methods.
    ''' </summary>
    Private Sub SaveUserSettings()
        GVZag.SaveLayoutToXml(putDoXMLFaz)
        GVSta.SaveLayoutToXml(putDoXMLFas)

        Dim _us As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        _us.SettingName = "Size"
        _us.Value1 = Me.ClientSize.Width
        _us.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(_us, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        _us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        _us.SettingName = "Location"
        _us.Value1 = Me.Location.X
        _us.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(_us, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        _us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        _us.SettingName = "StartUp"
        _us.Value1 = 0
        _us.Value2 = 0
        GetUser.UserSettings.Save(_us, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

        _us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        _us.SettingName = "SplitterPosition"
        _us.Value1 = SCC.SplitterPosition
        _us.Value2 = 0
        GetUser.UserSettings.Save(_us, GetUser.UserID & "|" & Me.Name.ToString & "|SplitterPosition")
    End Sub

    ''' <summary>
    ''' Deletes only the two layout files, ignoring file errors, and then closes the form. The
    ''' window settings in GetUser.UserSettings are left as they are.
    ''' </summary>
    Private Sub DeleteUserSettings()
        Try
            If IO.File.Exists(putDoXMLFaz) Then IO.File.Delete(putDoXMLFaz)
            If IO.File.Exists(putDoXMLFas) Then IO.File.Delete(putDoXMLFas)
        Catch
        End Try
        Me.Close()
    End Sub

    Private Sub cboGodinaOd_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboGodinaOd.SelectedIndexChanged
        ' isLoading stops the reload while the combo is being filled during setup.
        If isLoading Then Exit Sub

        ' isComboBox is set before the async reload starts, so it is already true when the reload
        ' runs.
        isComboBox = True
        PopulateGridZagPrekoKlaseAsync()
    End Sub

    Private Sub PopulateCboGodine()
        Dim godina As Integer = gUserGodina

        cboGodinaOd.Properties.Items.Clear()
        For Each g As Integer In nizGodina
            cboGodinaOd.Properties.Items.Add(g)
        Next

        ' Selects the index gUserGodina − 2010. For example, 2015 selects index 5, which is the
        ' right year only when nizGodina lists consecutive years starting at 2010.
        cboGodinaOd.SelectedIndex = godina - 2010
    End Sub

    Private Sub PopulateMRUNaslov()
        classRMZag.PopulateMRUNaslovaNaUgovorima(MRUNaslov)
    End Sub

    Private Sub GVZag_CustomColumnDisplayText(sender As Object, e As CustomColumnDisplayTextEventArgs) Handles GVZag.CustomColumnDisplayText
        If e.Column.FieldName = "AktivnoNaziv" Then
            ' NullToPrazno turns a null cell into text, so null and any value other than "1" both
            ' show the LR(165) text.
            If NullToPrazno(e.Value) = "1" Then
                e.DisplayText = LR(164, -1)
            Else
                e.DisplayText = LR(165, -1)
            End If
        End If

    End Sub

    Private Sub txtKonto_GotFocus(sender As Object, e As System.EventArgs) Handles txtKonto.GotFocus
        ' sender is typed Object, so SelectAll is bound late at run time to the TextEdit.
        sender.SelectAll()
    End Sub

    Private Sub txtKonto_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtKonto.Validating

        ' Skipped while loading, so filling the form from data does not open the account search.
        If isLoading Then Exit Sub

        Dim myTextEdit As DevExpress.XtraEditors.TextEdit = DirectCast(sender, DevExpress.XtraEditors.TextEdit)
        If myTextEdit.Text = "" Then
            lbnKonto.Text = ""
            Exit Sub
        End If

        ' A non-empty NazivKonta means the account exists. Otherwise KontniPlanForm opens, in name
        ' mode for text starting with "-" and in code mode otherwise.
        cKonto = New classKonta(myTextEdit.Text)
        If cKonto.NazivKonta <> "" Then
            lbnKonto.Text = cKonto.NazivKonta
        Else
            Dim frm As New KontniPlanForm
            frm.SetKontaCallBack = AddressOf KontoCallback
            If myTextEdit.Text.StartsWith("-") Then
                frm.VrstaPoziva = VrstaPozivaEnum.Naziv
            Else
                frm.VrstaPoziva = VrstaPozivaEnum.Sifra
            End If
            frm.PosiljalacVrijednost = myTextEdit.Text
            ' On OK, KontoCallback has already written the account and its name. On cancel, the
            ' field is cleared and validation fails.
            If frm.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then
                myTextEdit.Text = ""
                lbnKonto.Text = ""
                e.Cancel = True
            End If
            frm.Close()
            frm.Dispose()
        End If
        ' cKonto is disposed on both paths. After this, the label alone keeps the account name.
        cKonto.Dispose()
    End Sub

    Private Sub KontoCallback(ByVal konto As String, ByVal naziv As String, ByVal naziv2 As String, ByVal tipKonta As String)
        txtKonto.Text = konto
        lbnKonto.Text = naziv
    End Sub

    Private Sub ceVPC_GotFocus(sender As Object, e As System.EventArgs) Handles ceVPC.GotFocus
        ' Remembers the value on entry so Validating can tell whether the user changed it. ceMPC
        ' shares oldVrijednost, so each GotFocus overwrites it.
        oldVrijednost = CDec(DirectCast(sender, DevExpress.XtraEditors.CalcEdit).EditValue)
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' When VPC is non-zero and changed and MPC is still zero, MPC becomes VPC × 1.17 rounded to 2
    ''' places. For example, 100 gives 117.00. An MPC that is already set is never overwritten.
    ''' </summary>
    Private Sub ceVPC_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ceVPC.Validating

        If ceVPC.EditValue <> 0D Then
            If oldVrijednost <> ceVPC.EditValue Then
                If ceMPC.EditValue = 0D Then ceMPC.EditValue = FMDec(CDec(ceVPC.EditValue * 1.17D), 2)
            End If
        End If

    End Sub

    Private Sub ceMPC_GotFocus(sender As Object, e As System.EventArgs) Handles ceMPC.GotFocus
        oldVrijednost = CDec(DirectCast(sender, DevExpress.XtraEditors.CalcEdit).EditValue)
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Mirrors the VPC rule: when MPC is non-zero and changed and VPC is zero, VPC becomes MPC ÷
    ''' 1.17 rounded to gZ places. For example, 117 gives 100.
    ''' </summary>
    Private Sub ceMPC_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ceMPC.Validating

        If ceMPC.EditValue <> 0D Then
            If ceMPC.EditValue <> oldVrijednost Then
                If ceVPC.EditValue = 0D Then ceVPC.EditValue = FMDec(CDec(ceMPC.EditValue / 1.17D), gZ)
            End If
        End If
    End Sub

    Private Sub btnExportToExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportToExcel.ItemClick
        ' Only permission levels 3 and 5 may export. Every other level gets the warning.
        If trenutnoPravo = 3 Or trenutnoPravo = 5 Then
            If GVZag.FocusedRowHandle <> Int32.MinValue And GVZag.FocusedRowHandle <> -2147483646 Then
                ' Besides reading the ID, this also updates the form-level zagid.
                zagid = CInt(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colUG_ID))
                If GVSta.FocusedRowHandle >= 0 Then
                    Dim _frm As New ExportToExcelForm
                    _frm.myPosiljac = "UgovoriDobavljaci"
                    ' Copy gives the export form its own table, so later changes to the grid's
                    ' data do not affect the export.
                    _frm.inDT = DirectCast(GCSta.DataSource, DataTable).Copy()
                    _frm.Show()
                End If
            End If
        Else
            WarningMessage(LR(2180, -1))
        End If
    End Sub

    ''' <summary>
    ''' Uses the same permission and focused-header checks as export. The modal dialog returns its
    ''' rows through ExcellCallBack_Simple and is disposed when the Using block ends.
    ''' </summary>
    Private Sub btnImportXLS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportXLS.ItemClick
        If trenutnoPravo = 3 Or trenutnoPravo = 5 Then
            If GVZag.FocusedRowHandle <> Int32.MinValue And GVZag.FocusedRowHandle <> -2147483646 Then
                zagid = CInt(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colUG_ID))
                Using rmEx As New RMUpitnaImportExcel
                    rmEx.myZagID = zagid
                    rmEx.myPosiljalac = "tbrNeRealSta"
                    rmEx.CallBackExcel = AddressOf ExcellCallBack_Simple
                    rmEx.myKonvencija = "Za definiciju kolona kliknite na ?"
                    rmEx.ShowDialog(Me)
                End Using
            End If
        Else
            WarningMessage(LR(2180, -1))
        End If
    End Sub

    ''' <summary>
    ''' Sends imported rows to the service for the focused header's UG_ID and then reloads the
    ''' items. It does nothing for a null table, an empty table or a table with only one column.
    ''' </summary>
    Private Sub ExcellCallBack_Simple(DT As DataTable, ByVal DummyNacin As String)
        Dim i As Integer = 0
        Dim ugovorID As Integer = CInt(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colUG_ID))

        SetHourGlass(True)
        If Not DT Is Nothing Then
            If DT.Rows.Count > 0 Then
                If DT.Columns.Count > 1 Then
                    Try
                        ' UGS_SIFRA and UGS_TRAZENAKOLICINA are required. A missing one stops the
                        ' import with a message.
                        If Not DT.Columns.Contains("UGS_SIFRA") Then
                            SetHourGlass(False)
                            MsgBox("Ne postoji kolona UGS_SIFRA", MsgBoxStyle.Exclamation, "UPOZORENJE")
                            Exit Sub
                        End If
                        If Not DT.Columns.Contains("UGS_TRAZENAKOLICINA") Then
                            SetHourGlass(False)
                            MsgBox("Ne postoji kolona UGS_TRAZENAKOLICINA", MsgBoxStyle.Exclamation, "UPOZORENJE")
                            Exit Sub
                        End If
                        ' Each optional column that is missing is added and filled with 0, or with
                        ' an empty string for UGS_NAPOMENA. This way the service always receives
                        ' the full set of columns.
                        If Not DT.Columns.Contains("UGS_UGOVORENAVPC") Then
                            DT.Columns.Add("UGS_UGOVORENAVPC", GetType(System.Decimal))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("UGS_UGOVORENAVPC") = 0
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("UGS_UGOVORENAMPC") Then
                            DT.Columns.Add("UGS_UGOVORENAMPC", GetType(System.Decimal))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("UGS_UGOVORENAMPC") = 0
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("UGS_ISPORUCENO") Then
                            DT.Columns.Add("UGS_ISPORUCENO", GetType(System.Decimal))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("UGS_ISPORUCENO") = 0
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("UGS_POPUSTPOS_IZNOS") Then
                            DT.Columns.Add("UGS_POPUSTPOS_IZNOS", GetType(System.Decimal))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("UGS_POPUSTPOS_IZNOS") = 0
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("UGS_TIPPOPUSTA") Then
                            DT.Columns.Add("UGS_TIPPOPUSTA", GetType(System.Int16))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("UGS_TIPPOPUSTA") = 0
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("UGS_NAPOMENA") Then
                            DT.Columns.Add("UGS_NAPOMENA", GetType(System.String))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("UGS_NAPOMENA") = String.Empty
                            Next
                        End If

                        Dim myExportSimple As New DataSet("ExportSimple")
                        ' Tables.Add throws when DT already belongs to another DataSet. The outer
                        ' Catch shows that as a warning.
                        myExportSimple.Tables.Add(DT)

                        Dim msg As String = ""
                        Dim ws As New LineWin.CloudSifrarnici2.CloudSifrarnici2Client
                        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
                        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))
                        Try
                            msg = ws.tbrNeRealSta_ImportExcel_Novi(gFirmaGUID, myExportSimple, ugovorID)
                            ' A non-empty reply means the service rejected the import, so the grid
                            ' is not reloaded.
                            If msg <> "" Then
                                WarningMessage(msg)
                                SetHourGlass(False)
                                Exit Sub
                            End If
                        Catch ex As Exception
                            SetHourGlass(False)
                            GlobalServiceMessage("tbrNeRealSta_ImportExcel_Novi", ex.ToString)
                            Exit Sub
                        Finally
                            ' A faulted WCF channel cannot be closed normally, so it is aborted
                            ' instead. Any other state is closed.
                            If ws.State = System.ServiceModel.CommunicationState.Faulted Then
                                ws.Abort()
                            Else
                                ws.Close()
                            End If
                        End Try
                        ' Reached only after the service returned an empty message, so the grid
                        ' shows the rows the import stored.
                        PopulateGridStavke(ugovorID)
                    Catch ex As Exception
                        SetHourGlass(False)
                        WarningMessage(ex.Message)
                        Exit Sub
                    End Try
                End If
            End If
        End If
        SetHourGlass(False)
    End Sub

    Private Sub btnExportIQVIA_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportIQVIA.ItemClick
        ' Opens the date form without waiting, as another MDI child of this form's parent, so this
        ' handler returns at once.
        Dim frm As New UpitnaDatumiForm
        frm.myPosiljalac = 3000
        frm.myPodvrsta = 0
        frm.MdiParent = MdiParent
        frm.Show()
    End Sub
End Class
