' Validates and saves a purchase invoice header together with its cost item lines, and keeps the
' grid layout and window placement per user. Snimi checks the header fields, the lookups and the
' sum of the item lines, then asks about duplicates. It then sends the header and a copy of the
' item table to the CloudGK service and mirrors the result into the local header table dtZag. Item
' lines live in dtSta, which is bound to GCSta. SnimiStavku inserts or updates the row whose
' RMS_ID equals staID. IzmjeniStavku and the multi-select callback load rows back into the editor
' by setting staID, so the next SnimiStavku updates that row instead of adding one.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
Imports System.IO
Imports System.ServiceModel


Partial Public Class UlazneFaktureForm
    Inherits XtraForm

    ''' <summary>
    ''' Restores nothing, not even the window placement, when the layout XML is missing.
    ''' ForceInitialize runs before RestoreLayoutFromXml so the grid's columns exist when the layout
    ''' is applied. Setting keys follow the form UserID|FormName|SettingName, the same keys
    ''' SaveUserSettings writes.
    ''' </summary>
    Private Sub LoadUserSettings()
        If Not System.IO.File.Exists(putDoXML) Then Return
        GControl.ForceInitialize()
        GView.RestoreLayoutFromXml(putDoXML)

        ' A missing key or a failed conversion is swallowed, and whatever was assigned before it
        ' stays applied. For example, if Size is missing, StartPosition is already set but
        ' Location is not.
        Try
            ' SaveUserSettings always stores 0 here, which is FormStartPosition.Manual, so the
            ' Location restored two lines below is honoured instead of being overridden by
            ' automatic placement.
            Me.StartPosition = CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1, Integer)
            Me.ClientSize = New System.Drawing.Size(CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, Integer), CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2, Integer))
            Me.Location = New System.Drawing.Point(CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, Integer), CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2, Integer))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writes the grid layout first, then three records under the same keys LoadUserSettings reads.
    ''' ClientSize is stored rather than Size, so the restore reproduces the same inner area.
    ''' </summary>
    Private Sub SaveUserSettings()
        GView.SaveLayoutToXml(putDoXML)
        Dim savePosition As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        savePosition.SettingName = "Size"
        savePosition.Value1 = Me.ClientSize.Width
        savePosition.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(savePosition, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        savePosition = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        savePosition.SettingName = "Location"
        savePosition.Value1 = Me.Location.X
        savePosition.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(savePosition, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        savePosition = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        savePosition.SettingName = "StartUp"
        savePosition.Value1 = 0
        savePosition.Value2 = 0
        GetUser.UserSettings.Save(savePosition, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub

    ''' <summary>
    ''' Removes only the grid layout file, and the form closes only if there was one. Because
    ''' LoadUserSettings returns early without that file, the next opening also skips restoring size
    ''' and location.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If System.IO.File.Exists(putDoXML) = True Then
            System.IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Validation, the duplicate prompt, the service call and the local row update run in that
    ''' order. Any failure before the service call returns without contacting the service.
    ''' </summary>
    Private Sub Snimi()
        Dim greska As String = "", ctrl As Control = Nothing

        ' The first missing field sets the heading LR(176) and the control to focus. Every missing
        ' field then appends one " - label" line. For example, an empty number and an empty
        ' supplier give the heading, then the number label line, then the supplier label line, and
        ' focus goes to txtBrojRacuna.
        If txtBrojRacuna.Text = "" Then greska = LR(176, -1) & vbCrLf : greska = String.Format("{0} - {1}{2}", greska, lblBrojRacuna.Text, vbCrLf) : ctrl = txtBrojRacuna
        If deDatum.EditValue = Nothing Then
            If String.IsNullOrEmpty(greska) Then
                greska = LR(176, -1) & vbCrLf
                ctrl = deDatum
            End If
            greska = String.Format("{0} - {1}{2}", greska, lblDatum.Text, vbCrLf)
        End If
        If String.IsNullOrEmpty(txtDobavljac.Text) Then
            If String.IsNullOrEmpty(greska) Then
                greska = LR(176, -1) & vbCrLf
                ctrl = txtDobavljac
            End If
            greska = String.Format("{0} - {1}{2}", greska, lblDobavljac.Text, vbCrLf)
        End If
        If String.IsNullOrEmpty(txtObrJed.Text) Then
            If String.IsNullOrEmpty(greska) Then
                greska = LR(176, -1) & vbCrLf
                ctrl = txtObrJed
            End If
            greska = String.Format("{0} - {1}{2}", greska, lblObrJed.Text, vbCrLf)
        End If

        ' A code typed without a resolved name means the lookup did not find it. The LR(177)
        ' heading is used only when no earlier error exists, and only the first error chooses the
        ' focus target.
        If String.IsNullOrWhiteSpace(lbnDobavljac.Text) And Not String.IsNullOrWhiteSpace(txtDobavljac.Text) Then
            If String.IsNullOrEmpty(greska) Then
                greska = LR(177, -1) & vbCrLf
                ctrl = txtDobavljac
            End If
            greska = String.Format("{0} - {1}{2}", greska, lblDobavljac.Text, vbCrLf)
        End If
        If String.IsNullOrWhiteSpace(lbnObrJed.Text) And Not String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            If String.IsNullOrEmpty(greska) Then
                greska = LR(177, -1) & vbCrLf
                ctrl = txtObrJed
            End If
            greska = String.Format("{0} - {1}{2}", greska, lblObrJed.Text, vbCrLf)
        End If

        ' Takes the grid footer summary of the item amount column. A null or non-numeric summary
        ' makes the conversion throw, and the total falls back to 0.
        Dim sumUlazVPV As Object = colRMS_ULAZVPV.SummaryItem.SummaryValue
        Dim ulaz_VRIJEDN_PDV As Decimal : ulaz_VRIJEDN_PDV = 0
        Try
            ulaz_VRIJEDN_PDV = sumUlazVPV.ToString 'zbroj stavki ulaz vrijednost sa PDV
        Catch
            ulaz_VRIJEDN_PDV = 0
        End Try

        ' The item total must equal the invoice amount minus the recognised PDV. For example, an
        ' amount of 125 with 25 PDV DA requires the items to sum to 100. This message is appended
        ' without a heading, and it moves focus to txtSifra only when no field error chose a
        ' control.
        If ulaz_VRIJEDN_PDV <> ceIznosSaPDV.EditValue - cePDVDa.EditValue Then
            greska = greska & "Suma troškova nije jednaka iznosu sa PDV - PDV DA" & vbCrLf
            If ctrl Is Nothing Then ctrl = txtSifra
        End If

        If greska <> "" Then
            WarningMessage(greska & vbCrLf & LR(352, -1))
            ctrl.Focus()
            Return
        End If

        Dim intKontrola As Int16 = 0
        clZag = New classRMZag
        ' Checks for an invoice with the same number, supplier and year of the document date. Any
        ' nonzero result, positive or negative, shows the same question, and answering no stops
        ' the save. A zero result continues silently.
        intKontrola = clZag.DaLiUlaznaFakturaVecPostoji(1, ZagID, txtBrojRacuna.Text, txtDobavljac.Text, Year(deDatum.EditValue), 61, lblBrojKalk.Text)

        If intKontrola < 0 Then
            ShowYesNo(LR(3253, -1), LR(2154, -1), LR(21, -1), False)
            If gYesNo = ENUM_YES_NO.NO Then
                txtBrojRacuna.Focus()
                Return
            End If
        ElseIf intKontrola > 0 Then
            ShowYesNo(LR(3253, -1), LR(2154, -1), LR(21, -1), False)
            If gYesNo = ENUM_YES_NO.NO Then
                txtBrojRacuna.Focus()
                Return
            End If
        End If
        clZag.Dispose()

        ' An empty payment due date defaults to the document date, so both the service and the
        ' local row always receive a date.
        If deDPO.EditValue = Nothing Then deDPO.EditValue = deDatum.EditValue

        ' A new client is built for each save, using the global login credentials and the endpoint
        ' address resolved by the name CloudGK.
        Dim cloudClient As New CloudGK.CloudGKClient
        cloudClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cloudClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        cloudClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Dim message As String = ""
        Dim ds As New DataSet("UlazneFakture")

        ' A copy is added because a DataTable can belong to only one DataSet. The copy also keeps
        ' dtSta itself outside this DataSet.
        ds.Tables.Add(dtSta.Copy)

        Try
            ' The service returns the header ID, which replaces ZagID once the save worked; a
            ' non-empty message or -1 means the save failed and ZagID and the local list are left
            ' unchanged.
            Dim noviZagID As Integer = cloudClient.UF_Snimi(gFirmaGUID, ZagID, lblBrojKalk.Text, deDatum.EditValue, txtBrojRacuna.Text, txtDobavljac.Text, ceIznosSaPDV.EditValue, cePDVDa.EditValue, cePDVNe.EditValue, txtObrJed.Text, deDPO.EditValue, ds, isNew, txtOznaka.Text, myNaruzba, message)
            ' The channel is closed before the result is checked, so it is released on both the
            ' success path and the failure path.
            cloudClient.Close()
            If Not String.IsNullOrEmpty(message) OrElse noviZagID = -1 Then
                WarningMessage(message)
                Return
            End If
            ZagID = noviZagID

            Dim dr As DataRow

            ' A new invoice gets a fresh row with an empty RMZ_DDC and DOCFLAG 0. An edit maps the
            ' grid row handle myRowIndex to its index in dtZag and accepts that row's pending
            ' changes before overwriting it.
            If isNew Then
                dr = dtZag.NewRow
                dr("RMZ_DDC") = ""
                dr("DOCFLAG") = 0
            Else
                dr = dtZag.Rows(GView.GetDataSourceRowIndex(myRowIndex))
                dr.AcceptChanges()
            End If
            dr("RMZ_ID") = ZagID
            dr("RMZ_DOKPRATECI") = txtBrojRacuna.Text 'broj računa
            dr("RMZ_DATDOK") = deDatum.EditValue 'datum računa
            dr("RMZ_DOK") = lblBrojKalk.Text 'interni broj KALK
            dr("RMZ_PARTNER") = txtDobavljac.Text 'dobavljač
            dr("PARTNERNAZIV") = lbnDobavljac.Text 'dobavljač naziv
            dr("RMZ_OBRJED") = txtObrJed.Text 'orgjed šifra
            dr("OBRJEDNAZIV") = lbnObrJed.Text 'orgjed šifra naziv
            dr("RMZ_FAKIZNOS") = ceIznosSaPDV.EditValue
            dr("RMZ_PDVDA") = cePDVDa.EditValue 'pdv za priznati
            dr("RMZ_PDVNE") = cePDVNe.EditValue 'pdv ne priznati
            dr("RMZ_DPO") = deDPO.EditValue 'datum plaćanja obveze
            dr("RMZ_POS_SIFRAOSIGURANJA") = txtOznaka.Text 'oznaka doc
            ' The Sifra column summarises the invoice by its first item as "code - name", or stays
            ' empty when there are no items.
            If GVSta.RowCount > 0 Then
                dr("Sifra") = GVSta.GetRowCellValue(0, colRMS_SIFRA) & " - " & GVSta.GetRowCellValue(0, colART_NAZIV)
            Else
                dr("Sifra") = ""
            End If

            ' Only new rows are added here. AcceptChanges then marks every row in dtZag as
            ' unchanged, because the service has already stored them.
            If isNew Then dtZag.Rows.Add(dr)
            dtZag.AcceptChanges()
            GControl.RefreshDataSource()

            ' After an edit the window is unlocked. After a new invoice the multi-item mode is
            ' cleared and Novi(False) prepares the next entry.
            If Not isNew Then
                LockBasicWindow(False)
            Else
                bMultiStavke = False
                Novi(False)
            End If
        Catch ex As Exception
            GlobalServiceMessage("UlazneFaktureForm-Snimi", ex.ToString)
        End Try

        ds.Dispose()
    End Sub

    ''' <summary>
    ''' Requires a code and a nonzero quantity and amount, then writes the editor fields into the
    ''' item row whose RMS_ID equals staID, adding that row when none matches.
    ''' </summary>
    Private Sub SnimiStavku()
        Dim greska As String = "", ctrl As Control = Nothing

        If String.IsNullOrEmpty(txtSifra.Text) Then greska = LR(176, -1) & vbCrLf : greska = String.Format("{0} - {1}{2}", greska, lblSifra.Text, vbCrLf) : ctrl = txtSifra
        If ceKolicina.EditValue = 0 Then
            If String.IsNullOrEmpty(greska) Then
                greska = LR(176, -1) & vbCrLf
                ctrl = ceKolicina
            End If
            greska = String.Format("{0} - {1}{2}", greska, lblKolicina.Text, vbCrLf)
        End If
        If ceIznosTroska.EditValue = 0 Then
            If String.IsNullOrEmpty(greska) Then
                greska = LR(176, -1) & vbCrLf
                ctrl = ceIznosTroska
            End If
            greska = String.Format("{0} - {1}{2}", greska, lblIznos.Text, vbCrLf)
        End If

        ' -1 stands for no row with this staID, which makes the code below add a new row.
        Dim intSta As Int32 = -1

        If greska <> "" Then
            WarningMessage(greska)
            Return
        End If

        ' Offline nothing is written to the table, but the fields are still cleared and a new
        ' staID is taken below.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' The item table is created and bound on the first item, so the grid has a data source
            ' before any row is searched or added.
            If GCSta.DataSource Is Nothing Then
                PripremiGridStavki()
                GCSta.DataSource = dtSta
            End If
            Dim view As ColumnView = GCSta.FocusedView
            view.BeginUpdate()
            Dim dr As DataRow
            Try
                ' LocateByValue returns Int32.MinValue when no row matches, and this is turned
                ' into -1. An exception also leaves -1, so a new row is added.
                intSta = view.LocateByValue(intSta, colRMS_ID, staID)
                If intSta = Int32.MinValue Then
                    intSta = -1
                Else
                    Dim x As Integer = view.GetRowCellValue(intSta, colRMS_ID)
                End If
            Catch ex As Exception
            End Try
            view.EndUpdate()

            ' An existing row is edited in place after its pending changes are accepted. A new row
            ' is created from the bound table so it gets the same columns.
            If intSta <> -1 Then
                dr = GVSta.GetDataRow(intSta)
                dr.AcceptChanges()
            Else
                dr = CType(GCSta.DataSource, DataTable).NewRow
            End If

            dr("RMS_ID") = staID
            dr("SIFRA") = txtSifra.Text 'barkod sifra
            dr("NAZIV") = lbnSifra.Text
            dr("KOL") = ceKolicina.EditValue 'kolicina
            dr("IZNOS") = ceIznosTroska.EditValue 'iznos

            If intSta = -1 Then CType(GCSta.DataSource, DataTable).Rows.Add(dr)
        End If
        ClearSta()
        ' A fresh staID from NewInt means the next save adds a new row unless IzmjeniStavku or the
        ' multi-select flow loads an existing one.
        staID = NewInt()
        ' In multi-item mode, saving row n loads row n+1 into the editor and selects its amount.
        ' For example, after saving row 0 of three, row 1 is loaded. After the last row, or after
        ' a newly added row, nothing further happens.
        If bMultiStavke Then
            If intSta <> -1 Then
                intSta += 1
                If intSta < GVSta.RowCount Then
                    GVSta.SelectRow(intSta)
                    GVSta.FocusedRowHandle = intSta

                    txtSifra.Text = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)
                    lbnSifra.Text = GVSta.GetFocusedRowCellValue(colART_NAZIV)
                    ceIznosTroska.EditValue = GVSta.GetFocusedRowCellValue(colRMS_ULAZVPV)
                    ceKolicina.EditValue = GVSta.GetFocusedRowCellValue(colRMS_ULAZ)
                    staID = GVSta.GetFocusedRowCellValue(colRMS_ID)

                    ceIznosTroska.Focus()
                    ceIznosTroska.Select()
                    ceIznosTroska.SelectAll()
                    Return
                End If
            End If
        Else
            txtSifra.Focus()
            txtSifra.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Builds the item table once, with the columns SnimiStavku and ViseArtikalaCallback write. An
    ''' existing dtSta is kept as it is.
    ''' </summary>
    Private Sub PripremiGridStavki()
        If dtSta Is Nothing Then
            dtSta = New DataTable("Stavke")

            dtSta.Columns.Add("RMS_ID", GetType(Integer))
            dtSta.Columns.Add("SIFRA", GetType(String))
            dtSta.Columns.Add("KOL", GetType(Decimal))
            dtSta.Columns.Add("NAZIV", GetType(String))
            dtSta.Columns.Add("IZNOS", GetType(Decimal))
        End If
    End Sub

    ''' <summary>
    ''' Selecting the whole content on focus lets typing replace the old value. The call on sender
    ''' is late-bound through Object.
    ''' </summary>
    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles txtDobavljac.GotFocus, txtBrojRacuna.GotFocus, txtObrJed.GotFocus,
        ceIznosSaPDV.GotFocus, cePDVDa.GotFocus, cePDVNe.GotFocus, deDatum.GotFocus, deDPO.GotFocus, ceKolicina.GotFocus, ceIznosTroska.GotFocus
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' The isLoading guard stops this handler from running again while the header grid is
    ''' repopulated, and it also silences the handler during other loading. "Dnevnik" sets myPRIKAZ
    ''' to 0, and any other choice sets it to 1.
    ''' </summary>
    Private Sub cboGodina_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboGodina.EditValueChanged
        If isLoading Then Return

        isLoading = True

        PopulateGridZaglavlja()
        If cboGodina.EditValue = "Dnevnik" Then
            myPRIKAZ = 0
        Else
            myPRIKAZ = 1
        End If

        isLoading = False
        ButtonsEnabled()
    End Sub

    Private Sub btnSniniSta_Click(sender As Object, e As EventArgs) Handles btnSniniSta.Click
        SnimiStavku()
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As System.EventArgs) Handles btnOtkazi.Click
        LockBasicWindow(False)
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As System.EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    ''' <summary>
    ''' Enter loads the focused item into the editor, and Delete asks for confirmation and then
    ''' removes the item.
    ''' </summary>
    Private Sub GVSta_KeyDown(sender As Object, e As KeyEventArgs) Handles GVSta.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniStavku()
            Case Keys.Delete
                BrisiStavku()
        End Select
    End Sub

    ''' <summary>
    ''' Only a left double click on a data row opens the editor, because negative handles are not
    ''' data rows.
    ''' </summary>
    Private Sub GVSta_RowClick(sender As Object, e As RowClickEventArgs) Handles GVSta.RowClick
        If e.Button = System.Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then IzmjeniStavku()
        End If
    End Sub

    ''' <summary>
    ''' Setting staID to the focused row's ID makes the next SnimiStavku update this row instead of
    ''' adding one. The method returns on an empty grid or an invalid focused row.
    ''' </summary>
    Private Sub IzmjeniStavku()
        If GVSta.RowCount = 0 OrElse GVSta.FocusedRowHandle = Int32.MinValue Then Return

        staID = GVSta.GetFocusedRowCellValue(colRMS_ID)
        txtSifra.Text = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)
        lbnSifra.Text = GVSta.GetFocusedRowCellValue(colART_NAZIV)

        ceKolicina.EditValue = GVSta.GetFocusedRowCellValue(colRMS_ULAZ)
        ceIznosTroska.EditValue = GVSta.GetFocusedRowCellValue(colRMS_ULAZVPV)

        txtSifra.Focus()
        txtSifra.SelectAll()
    End Sub

    ''' <summary>
    ''' AcceptChanges removes the row for good, so the table copy that Snimi sends does not carry it
    ''' as a row marked deleted.
    ''' </summary>
    Private Sub BrisiStavku()
        If GVSta.FocusedRowHandle < 0 Then Return
        ShowYesNo(LR(2362, -1), GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colART_NAZIV), "lorneTra EDI", False)
        If gYesNo Then
            GVSta.DeleteRow(GVSta.FocusedRowHandle)
            CType(GCSta.DataSource, DataTable).AcceptChanges()
        End If
    End Sub

    Private Sub OsvjeziToDo()
        If fToDo IsNot Nothing Then fToDo.PopulateList()
    End Sub

    ''' <summary>
    ''' Only the first typed character changes the label. A leading "-" shows LR(1118), which
    ''' matches the name search that validation uses for "-". Clearing the field restores the
    ''' default label and clears the name.
    ''' </summary>
    Private Sub txtSifra_EditValueChanged(sender As Object, e As EventArgs) Handles txtSifra.EditValueChanged
        If txtSifra.Text.Length = 1 Then
            Dim r As String = txtSifra.Text.Substring(0, 1)
            Select Case r
                Case "-"
                    lblSifra.Text = LR(1118, -1)
                Case Else
                    lblSifra.Text = LR(181, -1)
            End Select
        ElseIf txtSifra.Text.Length = 0 Then
            lblSifra.Text = LR(181, -1) 'Šifra / Barkod:"
            lbnSifra.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Keeps the code that was in the field when it got focus.
    ''' </summary>
    Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus
        myOldSifra = NullToPrazno(CType(sender, TextEdit).EditValue)
    End Sub

    ''' <summary>
    ''' A blank code clears the name, and an unchanged value skips the lookup. A code not found
    ''' opens the price list search. Its mode depends on the first character: "/" for catalog
    ''' number, "*" for barcode, "-" for name, and anything else for code. The callbacks fill the
    ''' fields, and cancelling clears them.
    ''' </summary>
    Private Sub txtSifra_Validating(sender As Object, e As CancelEventArgs) Handles txtSifra.Validating
        Dim tI As TextEdit = CType(sender, TextEdit)

        If String.IsNullOrWhiteSpace(tI.EditValue) Then
            lbnSifra.Text = String.Empty
            Return
        End If

        If tI.OldEditValue = tI.EditValue Then Return
        cArtikal = New classArtikal(tI.Text)
        If String.IsNullOrWhiteSpace(cArtikal.Naziv) Then
            bSkocioCjenovnik = True
            Dim f As New FUCjenovnikForm
            If GL_ROBNO > 0 Then
                f.KojeStavke = 1
            Else
                f.KojeStavke = 1
            End If
            f.PosiljalacVrijednost = tI.Text
            Select Case tI.Text.Substring(0, 1)
                Case "/"
                    f.VrstaPoziva = VrstaPozivaEnum.KatBr
                Case "*"
                    f.VrstaPoziva = VrstaPozivaEnum.BarKod
                Case "-"
                    f.VrstaPoziva = VrstaPozivaEnum.Naziv
                Case Else
                    f.VrstaPoziva = VrstaPozivaEnum.Sifra
            End Select
            f.SetArtikalPUNICallback = New SetArtikalPuniDelegat(AddressOf ArtikalPuniCallBack)
            f.SetViseStavkiCallback = New SetNapomeneDelegat(AddressOf ViseArtikalaCallback)
            If f.ShowDialog <> Windows.Forms.DialogResult.OK Then
                Me.txtSifra.Text = String.Empty
                lblSifra.Text = LR(181, -1)
                lbnSifra.Text = String.Empty
            End If
            f.Close()
            f.Dispose()
        Else
            ' A found item replaces the typed text with its canonical code and shows "Name (JM) -
            ' #Group#".
            lblSifra.Text = LR(181, -1)
            tI.EditValue = cArtikal.Sifra
            lbnSifra.Text = String.Format("{0} ({1}) - #{2}#", cArtikal.Naziv, cArtikal.JM, cArtikal.GrupaNaziv)
        End If
        cArtikal.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the code and name for a single item picked in the search dialog.
    ''' </summary>
    Private Sub ArtikalPuniCallBack(ByVal Sifra As String, ByVal KatBr As String, ByVal Naziv As String, ByVal JM As String, ByVal Vrsta As Int16, NazivZaLablu As String, LokacijaOpis As String)
        lbnSifra.Text = Naziv
        txtSifra.Text = Sifra
    End Sub

    ''' <summary>
    ''' Takes a pipe-separated list of codes and adds one row per code, each with a new staID,
    ''' quantity 1 and amount 0. For example, "A1|B2" adds two rows. The first row is then loaded
    ''' for editing with bMultiStavke set, so each SnimiStavku moves to the next row. Every amount
    ''' must be entered, because SnimiStavku rejects 0. An empty list changes nothing.
    ''' </summary>
    Private Sub ViseArtikalaCallback(nizStavki As String)
        If nizStavki = "" Then Return
        Dim stavke() As String = nizStavki.Split("|")
        For i As Integer = 0 To stavke.GetLength(0) - 1
            bMultiStavke = True
            Me.txtSifra.Text = stavke(i).ToString
            ' The name comes from the cached item table, found by its primary key.
            Me.lbnSifra.Text = classArtikal.cacheArtikli.Rows.Find(stavke(i).ToString)("ART_NAZIV")

            ceKolicina.EditValue = 1D
            ceIznosTroska.EditValue = 0D

            If gOnlineOffLine = OnlineOffLine.OnLine Then
                If GCSta.DataSource Is Nothing Then
                    PripremiGridStavki()
                    GCSta.DataSource = dtSta
                End If
                Dim dr As DataRow
                dr = CType(GCSta.DataSource, DataTable).NewRow

                staID = NewInt()

                dr("RMS_ID") = staID
                dr("SIFRA") = txtSifra.Text 'barkod sifra
                dr("NAZIV") = lbnSifra.Text
                dr("KOL") = ceKolicina.EditValue 'kolicina
                dr("IZNOS") = ceIznosTroska.EditValue 'iznos

                CType(GCSta.DataSource, DataTable).Rows.Add(dr)
            End If

            Threading.Thread.Sleep(10)
        Next

        ' The first row, not the last one added, is loaded into the editor, so amounts are entered
        ' from the top of the list down.
        If GVSta.RowCount > 0 Then
            GVSta.SelectRow(0)
            GVSta.FocusedRowHandle = 0

            txtSifra.Text = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)
            lbnSifra.Text = GVSta.GetFocusedRowCellValue(colART_NAZIV)
            ceIznosTroska.EditValue = GVSta.GetFocusedRowCellValue(colRMS_ULAZVPV)
            ceKolicina.EditValue = GVSta.GetFocusedRowCellValue(colRMS_ULAZ)
            staID = GVSta.GetFocusedRowCellValue(colRMS_ID)

        End If

        ceIznosTroska.Focus()
        ceIznosTroska.SelectAll()

    End Sub

    ''' <summary>
    ''' An empty supplier code clears the name. A code that DobavljacLostFocus rejects cancels
    ''' validation, which keeps focus in the field.
    ''' </summary>
    Private Sub txtDobavljac_Validating(sender As Object, e As CancelEventArgs) Handles txtDobavljac.Validating
        Dim dummy As TextEdit = CType(sender, TextEdit)

        If dummy.Text = "" Then
            lbnDobavljac.Text = ""
            Return
        End If
        If DobavljacLostFocus(False, dummy) = False Then
            e.Cancel = True
            Return
        End If
    End Sub

    ''' <summary>
    ''' Fills the supplier code and name chosen in the partner lookup.
    ''' </summary>
    Private Sub PartnerCallBack(ByVal PartnerSifra As String, ByVal partnerNaziv As String)
        txtDobavljac.Text = PartnerSifra
        lbnDobavljac.Text = partnerNaziv
    End Sub

End Class
