' Runs the contract form's two modes: a list mode with the contract grid, and a detail mode with
' the tab control. LockBasicWindow switches between them. Novi and Izmjeni both clear the editors
' and enter detail mode. Novi marks the record as new with MyID -1, while Izmjeni loads the
' focused row's contract through classRealUgovor.LoadFields and fills the editors and sub-grids
' from it. Brisi and KopirajUgovor act on the focused grid row, and copying ends with a full
' reload done while isLoading is set. The options combo dispatches layout save, layout reset, the
' column chooser and copy, then clears itself.
Imports DevExpress.XtraGrid.Views.Base

Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid


Partial Public Class RealUgovoriForm
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Only a left double-click on a data row opens editing; rows with negative handles are
    ''' ignored.
    ''' </summary>
    Private Sub GView_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If (e.Button = Windows.Forms.MouseButtons.Left) And (e.Clicks >= 2) Then
            If e.RowHandle >= 0 Then
                Izmjeni()
            End If
        End If
    End Sub

    ''' <summary>
    ''' True enters detail mode: both grids, the New/Edit/Delete buttons and the options combo are
    ''' hidden, and the tab control is shown at a fixed position. False restores list mode and its
    ''' captions. The tab control is only moved when entering, so after leaving it stays where it
    ''' was placed.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)

        If ulaz Then
            isLockedWindow = True
            Me.lblTIP.Text = Me.MyTip2
            Me.xTC.Location = New Point(12, 86)


            Me.GControl.Visible = False
            Me.GCObjekti.Visible = False
            Me.xTC.Visible = True

            Me.btnNovi.Visible = False
            Me.btnIzmjeni.Visible = False
            Me.btnBrisi.Visible = False
            Me.btnPrintaj.Enabled = True
            Me.btnPrintaj.Text = LR(162, 0)
            Me.btnIzlaz.Text = LR(15, 0)
            Me.cboOpcije.Visible = False
        Else

            isLockedWindow = False

            Me.lblTIP.Text = Me.MyTip

            Me.GControl.Visible = True
            Me.GCObjekti.Visible = True
            Me.xTC.Visible = False

            Me.btnNovi.Visible = True
            Me.btnIzmjeni.Visible = True
            Me.btnBrisi.Visible = True
            Me.btnPrintaj.Text = LR(160, 0)
            Me.btnIzlaz.Text = LR(56, 1)
            Me.cboOpcije.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Status and invoicing type are reset to 0 rather than Nothing, so those combos select their 0
    ''' entry. MyDDC goes to 0 here, and Novi overrides it afterwards.
    ''' </summary>
    Private Sub ClearFields()

        Me.txtBroj.Text = ""
        Me.deDatum.EditValue = Nothing
        Me.txtPartner.Text = ""
        Me.lbnPartner.Text = ""
        Me.cboStatus.EditValue = 0
        Me.cboVrstaFakturisanja.EditValue = 0
        Me.cboVrstaDjelatnosti.EditValue = Nothing
        Me.deDatumPredaje.EditValue = Nothing
        Me.deDatumPocetka.EditValue = Nothing
        Me.deDatumZavrsetka.EditValue = Nothing
        Me.deDatumPrekida.EditValue = Nothing
        Me.deDatumGarancije.EditValue = Nothing
        Me.txtNapomena.Text = ""
        Me.txtNaslov.Text = ""

        MyDDC = 0
        Me.lblBrojila.Text = ""


        Me.txtPunomocenik1.Text = ""
        Me.txtPunomocenik2.Text = ""
        Me.txtDokaz1.Text = ""
        Me.txtDokaz2.Text = ""
        Me.txtOznaka.Text = ""

    End Sub
    ''' <summary>
    ''' Returns early when the New button is disabled, so any caller obeys the same enablement as
    ''' the button. The sub-grid sources are nulled so rows from a previously opened contract do not
    ''' remain visible.
    ''' </summary>
    Private Sub Novi()


        If Not Me.btnNovi.Enabled Then Return

        Me.xTC.SelectedTabPageIndex = 0

        LockBasicWindow(True)
        ClearFields()
        Me.GCPoslovni.DataSource = Nothing
        Me.GCOstale.DataSource = Nothing
        Me.GCPrihodi.DataSource = Nothing
        Me.GCGodisnji.DataSource = Nothing

        ' Must come after ClearFields, which would otherwise reset it back to 0.
        MyDDC = -1


        Me.Text = MyTitle
        Me.txtBroj.Select()
        Me.txtBroj.Focus()

        ' isNew True with MyID -1 marks the record as not yet saved; myRowIndex is reset to 0.
        isNew = True
        MyID = -1
        myRowIndex = 0

    End Sub
    ''' <summary>
    ''' Reads the contract ID and row handle from the focused grid row, then loads a data set. Table
    ''' 0 holds the header row, tables 1 to 4 feed the four sub-grids, and table 5 lists the
    ''' premises rows used for the label text.
    ''' </summary>
    Private Sub Izmjeni()


        If Not Me.btnIzmjeni.Enabled Then Return

        Me.xTC.SelectedTabPageIndex = 0

        ClearFields()


        LockBasicWindow(True)


        ' Assigning Nothing to an Integer gives 0; the grid value overwrites it immediately.
        Dim roID As Integer = Nothing

        roID = Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.col_UgovorID)
        myRowIndex = Me.GView.FocusedRowHandle


        MyID = roID

        isNew = False


        Dim ds As New DataSet
        ds = classRealUgovor.LoadFields(roID)

        ' Relies on table 0 having at least one row; Rows(0) throws if LoadFields returned none.
        Me.txtBroj.Text = ds.Tables(0).Rows(0)("UG_BROJUGOVORA")
        Me.deDatum.EditValue = ds.Tables(0).Rows(0)("UG_DATUMUGOVORA")
        Me.txtPartner.Text = ds.Tables(0).Rows(0)("UG_ZAKUPACID")
        Me.cboStatus.EditValue = CType(ds.Tables(0).Rows(0)("UG_STATUSUGOVORAID"), Int16)
        Me.cboVrstaFakturisanja.EditValue = ds.Tables(0).Rows(0)("UG_VRSTAFAKTURISANJAID")
        ' A result of 0 leaves the activity-type combo empty instead of selecting a 0 entry.
        Dim VrstaDjelatnosti As Decimal = NullToNula(ds.Tables(0).Rows(0)("UG_VRSTADJELATNOSTIID"))
        If VrstaDjelatnosti = 0 Then
            Me.cboVrstaDjelatnosti.EditValue = Nothing
        Else
            Me.cboVrstaDjelatnosti.EditValue = ds.Tables(0).Rows(0)("UG_VRSTADJELATNOSTIID")
        End If
        ' A blank value, or the bare #12:00:00 AM# literal (Date.MinValue), is shown as an empty
        ' date. OrElse keeps CDate from running when the text is blank. The same rule applies to
        ' each date below.
        If NullToPrazno(ds.Tables(0).Rows(0)("UG_DATUMPREDAJE")) = "" OrElse CDate(ds.Tables(0).Rows(0)("UG_DATUMPREDAJE")) = #12:00:00 AM# Then
            Me.deDatumPredaje.EditValue = Nothing
        Else
            Me.deDatumPredaje.EditValue = ds.Tables(0).Rows(0)("UG_DATUMPREDAJE")
        End If
        If NullToPrazno(ds.Tables(0).Rows(0)("UG_DATUMPOCETKA")) = "" OrElse CDate(ds.Tables(0).Rows(0)("UG_DATUMPOCETKA")) = #12:00:00 AM# Then
            Me.deDatumPocetka.EditValue = Nothing
        Else
            Me.deDatumPocetka.EditValue = ds.Tables(0).Rows(0)("UG_DATUMPOCETKA")
        End If
        If NullToPrazno(ds.Tables(0).Rows(0)("UG_ZAVRSETKA")) = "" OrElse CDate(ds.Tables(0).Rows(0)("UG_ZAVRSETKA")) = #12:00:00 AM# Then
            Me.deDatumZavrsetka.EditValue = Nothing
        Else
            Me.deDatumZavrsetka.EditValue = ds.Tables(0).Rows(0)("UG_ZAVRSETKA")
        End If

        If NullToPrazno(ds.Tables(0).Rows(0)("UG_PREKIDA")) = "" OrElse CDate(ds.Tables(0).Rows(0)("UG_PREKIDA")) = #12:00:00 AM# Then
            Me.deDatumPrekida.EditValue = Nothing
        Else
            Me.deDatumPrekida.EditValue = ds.Tables(0).Rows(0)("UG_PREKIDA")
        End If
        If NullToPrazno(ds.Tables(0).Rows(0)("UG_DATUMGARANCIJE")) = "" OrElse CDate(ds.Tables(0).Rows(0)("UG_DATUMGARANCIJE")) = #12:00:00 AM# Then
            Me.deDatumGarancije.EditValue = Nothing
        Else
            Me.deDatumGarancije.EditValue = ds.Tables(0).Rows(0)("UG_DATUMGARANCIJE")
        End If


        Me.txtNapomena.Text = NullToPrazno(ds.Tables(0).Rows(0)("UG_NAPOMENA"))
        Me.txtNaslov.Text = NullToPrazno(ds.Tables(0).Rows(0)("UG_NASLOV"))


        Me.txtPunomocenik1.Text = NullToPrazno(ds.Tables(0).Rows(0)("UG_PUNOMOCENIK1"))
        Me.txtPunomocenik2.Text = NullToPrazno(ds.Tables(0).Rows(0)("UG_PUNOMOCENIK2"))

        Me.txtDokaz1.Text = NullToPrazno(ds.Tables(0).Rows(0)("UG_DOKAZ1"))
        Me.txtDokaz2.Text = NullToPrazno(ds.Tables(0).Rows(0)("UG_DOKAZ2"))
        Me.txtOznaka.Text = NullToPrazno(ds.Tables(0).Rows(0)("UG_OZNAKA"))


        PopulateCBOPoslovni()
        Me.GCPoslovni.DataSource = ds.Tables(1)
        Me.GCOstale.DataSource = ds.Tables(2)

        Me.GCPrihodi.DataSource = ds.Tables(3)

        Me.GCGodisnji.DataSource = ds.Tables(4)

        Dim BrojiloText As String = ""
        Dim i As Integer
        ' Adds one fixed-width line for each row whose PP_BROJILOSTRUJA is not blank: PP_BROJ is
        ' left-aligned in 20 characters and the PP_BROJILOSTRUJA value right-aligned in 20. For
        ' example, "A1" and "12345" give "A1", then 33 spaces, then "12345".
        For i = 0 To ds.Tables(5).Rows.Count - 1

            If NullToPrazno(ds.Tables(5).Rows(i)("PP_BROJILOSTRUJA")) <> "" Then
                BrojiloText = BrojiloText & ds.Tables(5).Rows(i)("PP_BROJ").ToString.PadRight(20) & ds.Tables(5).Rows(i)("PP_BROJILOSTRUJA").ToString.PadLeft(20) & vbCrLf
            End If

        Next

        Me.lblBrojila.Text = BrojiloText

        ' The caption combines the number, the contract date and the partner code, and Printaj
        ' reuses it as the header title.
        Me.Text = MyTitle & " - " & Me.txtBroj.Text & " (" & Me.deDatum.EditValue & ") " & Me.txtPartner.Text
        Me.txtPartner.Focus()

        Me.txtBroj.Focus()

        PopulateGridPoslovni()
        PopulateGridEuroStat()
        PopulateGridDokumenti()
        PopulateGridAlerti()

    End Sub

    Private Sub Printaj()

        Dim hFirma As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim hNaslov As String = Me.Text
        Dim hPrazno As String = ""
        Dim fPoruka As String = My.Application.Info.Copyright
        Dim fPage As String = "[Page # of Pages #]"
        Dim fUsers As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        If GetFirma.DatumNaDokumentima Then
            fUsers = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            fUsers = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim hfLI As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(Me.PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)

        ' Clearing first stops repeated prints from appending a second set of header and footer
        ' entries.
        hfLI.Header.Content.Clear()
        hfLI.Footer.Content.Clear()

        hfLI.Header.Content.AddRange(New [String]() {hFirma, hNaslov, hPrazno})
        hfLI.Footer.Content.AddRange(New [String]() {fPoruka, fPage, fUsers})

        PrintableComponentLink1.CreateDocument()

        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)

    End Sub
    ''' <summary>
    ''' Asks for confirmation, then deletes through classRealUgovor.Brisi only when the focused row
    ''' yields a non-zero ID. Only on success is the row removed locally, so a failed delete leaves
    ''' the grid unchanged.
    ''' </summary>
    Private Sub Brisi()


        If Not btnBrisi.Enabled Then Return

        Dim brisiID As Integer

        Dim uspjesno As Boolean = False

        brisiID = NullToNula(Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.col_UgovorID))

        ShowYesNo(LR(1469, -1), "", LR(21, -1), False)
        If gYesNo = ENUM_YES_NO.NO Then Return
        myRowIndex = 0
        If brisiID <> 0 Then
            myRowIndex = GView.FocusedRowHandle
            uspjesno = classRealUgovor.Brisi(brisiID)
        End If

        If brisiID <> 0 Then
            If uspjesno Then
                ' myRowIndex was captured before the removal, so it still points at the deleted
                ' row's handle.
                dsMain.Tables(0).Rows.Remove(Me.GView.GetDataRow(myRowIndex))

                ' After deleting the first row, or when no rows remain, no selection is made.
                If myRowIndex > 0 And dvMain.Count > 0 Then
                    GView.SelectRow(myRowIndex - 1)

                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' On leaving the partner box, a non-blank code is looked up through classPartneri. A found
    ''' name is shown beside it. Otherwise PartneriForm opens with the typed text, and a leading "-"
    ''' switches it to the Naziv call kind. The choice returns through PartnerCallback, and
    ''' cancelling clears both the code and the name. rb is disposed on both branches.
    ''' </summary>
    Private Sub txtPartner_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtPartner.LostFocus
        Dim tb As DevExpress.XtraEditors.TextEdit
        tb = sender

        If tb.Text <> "" Then

            Dim rb As classPartneri

            rb = New classPartneri(tb.Text)

            If rb.Naziv <> "" Then

                Me.lbnPartner.Text = rb.Naziv

            Else

                Dim frm As New PartneriForm(1)

                If tb.Text.StartsWith("-") Then
                    frm.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                frm.SetPartnerCallBack = AddressOf PartnerCallback
                frm.PosiljalacVrijednost = tb.Text
                If frm.ShowDialog(Me) <> DialogResult.OK Then
                    tb.Text = ""
                    Me.lbnPartner.Text = ""
                End If
                frm.Close()

            End If

            rb.Dispose()

        Else

            Me.lbnPartner.Text = ""

        End If
    End Sub

    Private Sub PartnerCallback(ByVal novaSifra As String, ByVal noviNaziv As String)
        Me.txtPartner.Text = novaSifra
        Me.lbnPartner.Text = noviNaziv
    End Sub
    ''' <summary>
    ''' IDs 0 to 3 must match the cases in cboOpcije_EditValueChanged; the captions come from LR.
    ''' </summary>
    Private Sub PopulateComboOpcije()

        Dim dt As New DataTable("Opcije")
        dt.Columns.Add("ID", GetType(Int16))
        dt.Columns.Add("Naziv", GetType(String))

        Dim row As DataRow = dt.NewRow
        row.Item("ID") = 0
        row.Item("Naziv") = LR(61, -1)
        dt.Rows.Add(row)

        row = dt.NewRow
        row.Item("ID") = 1
        row.Item("Naziv") = LR(62, -1)
        dt.Rows.Add(row)

        row = dt.NewRow
        row.Item("ID") = 2
        row.Item("Naziv") = LR(138, -1)
        dt.Rows.Add(row)

        row = dt.NewRow
        row.Item("ID") = 3
        row.Item("Naziv") = LR(1943, -1) & " " & LR(2401, -1)
        dt.Rows.Add(row)

        With Me.cboOpcije
            .Properties.DataSource = dt
            .Properties.DisplayMember = "Naziv"
            .Properties.ValueMember = "ID"
        End With

        Dim col As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        Me.cboOpcije.Properties.Columns.Add(col)

    End Sub

    ''' <summary>
    ''' Resetting EditValue to Nothing at the end re-raises this event, which then returns at the
    ''' Nothing check. The reset also lets the same option be picked again.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged

        If isLoading Then Return
        Dim oVal As Object = Me.cboOpcije.EditValue
        If oVal Is Nothing Then Return
        Dim val As String = oVal.ToString

        Select Case val
            Case "0"
                SaveUserSettings()
            Case "1"
                DeleteUserSettings()
            Case "2"

                ' The column chooser opens at the grid's right edge, offset vertically by the
                ' form's and the grid's tops.
                Me.GView.ColumnsCustomization(New Point(Me.GControl.Width, Me.GControl.Top + Me.Top))

            Case "3"

                KopirajUgovor()


        End Select

        Me.cboOpcije.EditValue = Nothing

    End Sub


    ''' <summary>
    ''' Uses the focused row's ID; any error while reading it counts as 0, and a non-positive ID
    ''' means nothing happens.
    ''' </summary>
    Private Sub KopirajUgovor()

        Dim idGrid As Int32 = 0

        Try

            idGrid = NullToNula(Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, Me.col_UgovorID))

        Catch
            idGrid = 0
        End Try

        If idGrid <= 0 Then Return

        Dim xReturnStatus As String = ""
        Dim endPointOK As Boolean = False

        Dim cloudReal As New CloudRealEstate.CloudRealClient

        cloudReal.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cloudReal.ClientCredentials.UserName.Password = gAutoLoginPassword

        cloudReal.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))

        ' endPointOK becomes True only after Close succeeds, so on any failure Finally aborts the
        ' channel instead of leaving it open. A non-empty return string is shown as a service
        ' message.
        Try

            xReturnStatus = cloudReal.Ugovori_Copy(gFirmaGUID, idGrid)

            cloudReal.Close()
            endPointOK = True

            If xReturnStatus <> "" Then
                GlobalServiceMessage("RealUgovoriForm_KopirajUgovor", xReturnStatus)
            End If

        Catch ex As Exception
            GlobalServiceMessage("RealUgovoriForm_KopirajUgovor", ex.ToString)

        Finally
            If Not endPointOK Then
                cloudReal.Abort()
            End If

        End Try

        ' The grids reload whether or not the copy succeeded; isLoading suppresses the options
        ' handler during the reload.
        isLoading = True

        PopulateGrid()


        PopulateGridPoslovni()
        PopulateGridEuroStat()
        PopulateGridDokumenti()
        PopulateGridAlerti()

        isLoading = False

    End Sub


#Region "User Settings"

    ''' <summary>
    ''' Does nothing without a saved layout file. ForceInitialize creates the grid's columns before
    ''' the layout is applied. Size and location come from user settings keyed
    ''' "UserID|FormName|Setting", and any failure is swallowed so the designer values stay.
    ''' </summary>
    Private Sub LoadUserSettings()
        If IO.File.Exists(putDoXML) Then
            Me.GControl.ForceInitialize()

            GView.RestoreLayoutFromXml(putDoXML)

            Try

                Me.StartPosition = GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1

                Me.ClientSize = New Size(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New Point(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)

            Catch ex As Exception
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Writes the same three keys LoadUserSettings reads. StartUp is saved as 0, which is
    ''' FormStartPosition.Manual, so the restored Location takes effect.
    ''' </summary>
    Private Sub SaveUserSettings()

        GView.SaveLayoutToXml(putDoXML)

        Dim us As New classUserSettings(GetUser.UserID, Me.Name.ToString)

        us.SettingName = "Size"
        us.Value1 = Me.ClientSize.Width
        us.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "Location"
        us.Value1 = Me.Location.X
        us.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "StartUp"
        us.Value1 = 0
        us.Value2 = 0
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")


    End Sub
    ''' <summary>
    ''' Removes only the layout file and closes the form; if no file exists, nothing happens. The
    ''' size and location settings are left in place.
    ''' </summary>
    Private Sub DeleteUserSettings()


        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML)
            Me.Close()
        End If

    End Sub

#End Region

    ''' <summary>
    ''' SelectAll is late-bound on sender, so every control listed in Handles must expose a
    ''' SelectAll method.
    ''' </summary>
    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles txtBroj.GotFocus, deDatum.GotFocus, txtPartner.GotFocus, txtNapomena.GotFocus, deDatumPrekida.GotFocus, deDatumZavrsetka.GotFocus, deDatumPocetka.GotFocus, deDatumPredaje.GotFocus, cboVrstaDjelatnosti.GotFocus, cboVrstaFakturisanja.GotFocus, cboStatus.GotFocus
        sender.SelectAll()

    End Sub

End Class
