' Saves offer headers and their items through classBuildPonudeZag.Snimi and clSta.Snimi, then
' mirrors each saved record into the DataTables behind GVZag and GVSta. It also prints the focused
' header, stores and restores grid layouts and window geometry, looks up partners, keeps quantity,
' price and amount in step, and shows or hides item fields by cboVrsta. isNew, zagID, staID and
' myRowIndex are shared form state that these methods read and overwrite. A header must exist and
' be focused before an item is saved, because SnimiStavku takes zagID from the focused GVZag row.
' Norm links and the cost breakdown depend on a nonzero staID.
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI

Partial Public Class BuildPonudeForm
    Inherits XtraForm

    ''' <summary>
    ''' Checks the four required fields in the order number, date, partner, name. The LR(176)
    ''' heading is written once, and each empty field adds a " - label" line. Focus goes to the
    ''' first empty field: with only date and name empty, the message lists lblDatum then lblNaziv
    ''' and deDatum gets focus. Once validation passes, the method returns True.
    ''' </summary>
    Private Function SnimiZaglavlje() As Boolean
        Dim Rez As Boolean = True
        Dim Msg As String = ""
        Dim ctlFocus As Control = Nothing
        Dim sb As New System.Text.StringBuilder()
        If String.IsNullOrWhiteSpace(txtBroj.Text) Then
            sb.AppendLine(LR(176))
            sb.AppendLine(" - " & lblBroj.Text)
            ctlFocus = txtBroj
        End If
        If deDatum.EditValue = Nothing Then
            If sb.Length = 0 Then
                sb.AppendLine(LR(176))
                ctlFocus = deDatum
            End If
            sb.AppendLine(" - " & lblDatum.Text)
        End If

        If String.IsNullOrWhiteSpace(txtPartner.Text) Then
            If sb.Length = 0 Then
                sb.AppendLine(LR(176))
                ctlFocus = txtPartner
            End If
            sb.AppendLine(" - " & lblPartner.Text)
        End If
        If String.IsNullOrWhiteSpace(txtNaziv.Text) Then
            If sb.Length = 0 Then
                sb.AppendLine(LR(176))
                ctlFocus = txtNaziv
            End If
            sb.AppendLine(" - " & lblNaziv.Text)
        End If

        Msg = sb.ToString()
        If Not String.IsNullOrWhiteSpace(Msg) Then
            Msg = Msg & vbCrLf
            WarningMessage(Msg & LR(352))
            ctlFocus.Focus()
            Return False
        End If

        ' An empty coefficient is saved as 1 at three decimals instead of blank.
        If String.IsNullOrWhiteSpace(ceKoef.Text) Then ceKoef.EditValue = FMDec(1, 3)

        Cursor.Current = Cursors.WaitCursor
        Msg = ""

        Dim dr As DataRow
        ' A new header gets a fresh row from the grid's table, while an edit reuses the GVZag row
        ' at myRowIndex.
        If isNew Then
            dr = GCZag.DataSource.NewRow()
        Else
            dr = GVZag.GetDataRow(myRowIndex)
            ' AcceptChanges marks the row Unchanged before its fields are overwritten below.
            dr.AcceptChanges()
        End If
        ' For a new header, zagID is replaced after Snimi with the id it returns.
        dr("PON_ID") = zagID
        dr("PON_SKLADISTE") = _Konto
        dr("PON_BROJ") = txtBroj.Text
        dr("PON_DATUM") = FMDT(deDatum.EditValue, DateFormat.ShortDate)
        dr("PON_NAZIV") = txtNaziv.Text
        dr("PON_KOEF") = FMDec(ceKoef.EditValue, 3)
        dr("PON_PARTNER") = txtPartner.Text
        dr("PON_NAPOMENA") = txtNapomena.Text
        dr("P_NAZIV") = lbnPartner.Text

        ' The return value is used only when isNew is set, as the new header id.
        Dim novaPonuda = classBuildPonudeZag.Snimi(isNew, dr, Msg)
        ' A new header takes the id the server gave it.
        If isNew Then zagID = novaPonuda : dr("PON_ID") = zagID

        ' The new row is appended, then found again by zagID in colPonuda so that myRowIndex holds
        ' its grid handle.
        If isNew Then GCZag.DataSource.Rows.Add(dr) : myRowIndex = GVZag.LocateByValue(0, colPonuda, zagID)

        ' Any exception from selecting or focusing the row is ignored, so a saved header is never
        ' reported as failed because of the grid.
        Try
            GVZag.SelectRow(myRowIndex)
            GVZag.FocusedRowHandle = myRowIndex
        Catch ex As Exception

        End Try
        Return Rez
    End Function
    ''' <summary>
    ''' Saves the item being edited in the lower grid. The order number is always required, and an
    ''' empty description also blocks the save. The unit is required only when cboVrsta is 0. Unlike
    ''' SnimiZaglavlje, a failed server save sets the result to False, but the grid row is still
    ''' updated.
    ''' </summary>
    Private Function SnimiStavku() As Boolean
        Dim Rez As Boolean = True
        Dim Msg As String = ""
        Dim ctlFocus As Control = Nothing
        Dim sb As New System.Text.StringBuilder()
        Dim dr As DataRow
        If String.IsNullOrWhiteSpace(txtRBR.Text) Then
            sb.AppendLine(LR(176))
            sb.AppendLine(" - " & lblRBr.Text)
            ctlFocus = txtRBR
        End If
        If String.IsNullOrWhiteSpace(txtOpisStavke.Text) Then
            If sb.Length = 0 Then
                sb.AppendLine(LR(176))
                ctlFocus = txtOpisStavke
            End If
        End If

        ' Only type 0 items carry a unit, quantity and price, so only they need JM.
        If cboVrsta.EditValue = 0 Then
            If String.IsNullOrWhiteSpace(txtJM.Text) Then
                If sb.Length = 0 Then
                    sb.AppendLine(LR(176))
                    ctlFocus = txtJM
                End If
                sb.AppendLine(" - " & lblJM.Text)
            End If
        End If
        Msg = sb.ToString()
        If Not String.IsNullOrWhiteSpace(Msg) Then
            Msg = Msg & vbCrLf
            WarningMessage(Msg & LR(352))
            ctlFocus.Focus()
            Return False
        Else
            ' Type 1 items are saved with an empty unit and kooperant and with zero quantity,
            ' price and amount, whatever was typed.
            If cboVrsta.EditValue = 1S Then
                txtJM.Text = ""
                ceKol.EditValue = 0
                ceCijena.EditValue = 0
                ceIznos.EditValue = 0
                cboKooperant.Text = ""
            End If

            ' The item is attached to whichever header is focused in GVZag, not to the zagID left
            ' by an earlier call.
            zagID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colPonuda)
            With clSta
                .P01StavkaID = staID
                .P02PonudaID = zagID
                .P03RBR = txtRBR.Text
                .P04Naziv = txtOpisStavke.Text
                .P05JM = txtJM.Text
                .P06KOL = ceKol.EditValue
                .P07Cijena = ceCijena.EditValue
                ' An empty combo text saves an empty string rather than the combo's EditValue.
                If cboKooperant.Text = "" Then
                    .P08KOOPERANT = ""
                Else
                    .P08KOOPERANT = cboKooperant.EditValue
                End If
                .P09VRSTA = cboVrsta.EditValue
                .P10Iznos = FMDec(ceIznos.EditValue, 2)

                .P11Din_Pocetak = deDinPocetak.EditValue
                .P12Din_Kraj = deDinKraj.EditValue
                Msg = ""
                ' Snimi returns the item id, which is written back to clSta and staID. txtRBR is
                ' then reloaded from P03RBR, so the box shows the number as it stands after the
                ' save.
                staID = .Snimi(isNew, Msg)
                .P01StavkaID = staID
                txtRBR.Text = .P03RBR
                ' Type 1 items have their norms cleared through PocistiNormeJerZaglavlje once the
                ' id is known.
                If cboVrsta.EditValue = 1S Then
                    .PocistiNormeJerZaglavlje(staID)
                End If
            End With
            Cursor.Current = Cursors.Default
            ' A message from Snimi is shown and makes the method return False, but the grid row
            ' below is still written.
            If Not String.IsNullOrWhiteSpace(Msg) Then
                WarningMessage(Msg)
                Rez = False
            End If

            If isNew Then
                dr = GCSta.DataSource.NewRow()
            Else
                ' myRowIndex is the same field SnimiZaglavlje sets for GVZag, so when editing an
                ' item it must hold the item's GVSta handle.
                dr = GVSta.GetDataRow(myRowIndex)
            End If

            dr("StavkaID") = staID
            dr("PonudaID") = zagID
            dr("RBr") = txtRBR.Text
            dr("Naziv") = txtOpisStavke.Text
            dr("Vrsta") = cboVrsta.EditValue
            dr("JM") = txtJM.Text
            ' Each value is stored at its own precision: quantity at gK decimals, price at gZ and
            ' amount at 2.
            dr("Kol") = FMDec(ceKol.EditValue, gK)
            dr("Cijena") = FMDec(ceCijena.EditValue, gZ)
            dr("Iznos") = FMDec(ceIznos.EditValue, 2)
            If cboKooperant.Text = "" Then
                dr("Kooperant") = ""
            Else
                dr("Kooperant") = cboKooperant.EditValue
            End If

            ' Empty date editors are stored as DBNull rather than as a default date.
            If deDinPocetak.EditValue = Nothing Then
                dr("Din_Pocetak") = DBNull.Value
            Else
                dr("Din_Pocetak") = deDinPocetak.EditValue
            End If
            If deDinKraj.EditValue = Nothing Then
                dr("Din_Kraj") = DBNull.Value
            Else
                dr("Din_Kraj") = deDinKraj.EditValue
            End If

            ' A new item row is appended and located again by staID, so the select and focus below
            ' land on it.
            If isNew Then GCSta.DataSource.Rows.Add(dr) : myRowIndex = GVSta.LocateByValue(0, Me.colStavkaID, staID)

            Try
                GVSta.SelectRow(myRowIndex)
                GVSta.FocusedRowHandle = myRowIndex
            Catch ex As Exception

            End Try
        End If

        Return Rez
    End Function
    ''' <summary>
    ''' Opens a ribbon print preview of BuildPonudaReport for the header focused in GVZag and brings
    ''' it in front of this form.
    ''' </summary>
    Private Sub Print()
        Dim Rep As XtraReport = New BuildPonudaReport(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colPonuda))
        Dim printTool As New ReportPrintTool(Rep)
        printTool.ShowRibbonPreview()
        printTool.PreviewRibbonForm.BringToFront()
    End Sub
    Private Function Knjizi() As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Nothing is restored unless the header layout file exists. ForceInitialize runs before each
    ''' RestoreLayoutFromXml so that the grid's columns exist when the layout is applied. Window
    ''' settings are read under the key "UserID|FormName|Setting". Any failure while reading them is
    ''' ignored, and the designer values stay.
    ''' </summary>
    Private Sub LoadUserSettings()
        If (IO.File.Exists(putDoXMLZag)) Then
            GCZag.ForceInitialize()
            Me.GVZag.RestoreLayoutFromXml(putDoXMLZag)

            GCSta.ForceInitialize()
            Me.GVSta.RestoreLayoutFromXml(putDoXMLSta)

            Try
                Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New System.Drawing.Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
                SCC.SplitterPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|SplitterPosition").Value1
            Catch ex As Exception

            End Try
            If (System.IO.File.Exists(putDoXMLSta)) Then
                GCSta.ForceInitialize()
                Me.GVSta.RestoreLayoutFromXml(putDoXMLSta)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Writes both grid layouts to their XML files, then saves Size, Location, StartUp and
    ''' SplitterPosition under the same keys LoadUserSettings reads.
    ''' </summary>
    Private Sub SaveUserSettings()

        GVZag.SaveLayoutToXml(putDoXMLZag)
        GVSta.SaveLayoutToXml(putDoXMLSta)

        Dim setting As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        With setting
            .SettingName = "Size"
            .Value1 = Me.ClientSize.Width
            .Value2 = Me.ClientSize.Height
        End With
        GetUser.UserSettings.Save(setting, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        setting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        With setting
            .SettingName = "Location"
            .Value1 = Me.Location.X
            .Value2 = Me.Location.Y
        End With
        GetUser.UserSettings.Save(setting, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        setting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        With setting
            .SettingName = "StartUp"
            ' StartUp is saved as 0, which is FormStartPosition.Manual, so on the next load the
            ' saved Location is the one used.
            .Value1 = 0
            .Value2 = 0
        End With
        GetUser.UserSettings.Save(setting, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")


        setting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        With setting
            .SettingName = "SplitterPosition"
            .Value1 = SCC.SplitterPosition
            .Value2 = 0
        End With
        GetUser.UserSettings.Save(setting, GetUser.UserID & "|" & Me.Name.ToString & "|SplitterPosition")

    End Sub
    ''' <summary>
    ''' Deletes both layout files and closes the form. Because LoadUserSettings checks the header
    ''' file first, the next opening also skips the saved size, position and splitter.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If (IO.File.Exists(putDoXMLZag)) Then IO.File.Delete(putDoXMLZag)
        If (IO.File.Exists(putDoXMLSta)) Then IO.File.Delete(putDoXMLSta)
        Me.Close()
    End Sub
    ''' <summary>
    ''' When a code is typed, classPartneri looks it up. A nonblank Naziv shows the partner's name.
    ''' Otherwise PartneriForm opens with the typed text, and a leading "-" switches that search to
    ''' VrstaPozivaEnum.Naziv. A pick fills both boxes through PartnerPuniCallBack. Closing the
    ''' dialog with anything other than OK clears the code and the name. An empty code only clears
    ''' the name label.
    ''' </summary>
    Private Sub txtPartner_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtPartner.Validating
        Dim objPartnerTextBox As TextEdit = sender
        If objPartnerTextBox.Text <> "" Then
            cPartner = New classPartneri(objPartnerTextBox.Text)
            If cPartner.Naziv <> "" Then
                Me.lbnPartner.Text = cPartner.Naziv
            Else
                Dim ListPartner = New PartneriForm(1)
                If objPartnerTextBox.Text.StartsWith("-") Then
                    ListPartner.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                ListPartner.SetPartnerPuniCallBack = New SetPartnerPuniDelegat(AddressOf Me.PartnerPuniCallBack)
                ListPartner.PosiljalacVrijednost = objPartnerTextBox.Text
                If ListPartner.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    objPartnerTextBox.Text = ""
                    Me.lbnPartner.Text = ""
                End If
                ListPartner.Close()
            End If
            cPartner.Dispose()
        Else
            Me.lbnPartner.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Of the values PartneriForm passes back, only the code and the name are used.
    ''' </summary>
    Private Sub PartnerPuniCallBack(ByVal PartnerSifra As String, ByVal partnerNaziv As String, ByVal knjigaKUF As Short, ByVal knjigaKIF As Short, ByVal isPDVObveznik As Boolean, ByVal isDomaci As Boolean, ByVal porukaUpozorenja As String, ByVal TipPartnera As String, ByVal isZabranjeneFakture As Boolean, ByVal DPO As Integer)
        txtPartner.Text = PartnerSifra
        lbnPartner.Text = partnerNaziv
    End Sub
    ''' <summary>
    ''' sender is used late-bound, so every control in this Handles list must have a SelectAll
    ''' method.
    ''' </summary>
    Private Sub TEXTKontrole_GotFocus(sender As Object, e As System.EventArgs) Handles txtBroj.GotFocus, txtPartner.GotFocus, ceKol.GotFocus, ceCijena.GotFocus, ceIznos.GotFocus,
                                                  txtNaziv.GotFocus, ceKoef.GotFocus, txtNapomena.GotFocus, txtRBR.GotFocus, txtJM.GotFocus, cboVrsta.GotFocus, deDatum.GotFocus, cboKooperant.GotFocus
        sender.SelectAll()
    End Sub
    ''' <summary>
    ''' The amount is quantity at 3 decimals times price at gZ decimals, kept at 2 decimals. For
    ''' example, 2.5 times 4.10 gives 10.25. The breakdown is then recomputed for the new quantity.
    ''' </summary>
    Private Sub ceKol_LostFocus(sender As Object, e As System.EventArgs) Handles ceKol.LostFocus
        Call ProvjeriStavku()
        ceIznos.EditValue = FMDec(FMDec(ceKol.EditValue, 3) * FMDec(ceCijena.EditValue, gZ), 2)
        Call DinamickiPregledStavke(ceKol.EditValue)
    End Sub
    Private Sub ceCijena_LostFocus(sender As Object, e As System.EventArgs) Handles ceCijena.LostFocus
        Call ProvjeriStavku()
        ceIznos.EditValue = FMDec(FMDec(ceKol.EditValue, 3) * FMDec(ceCijena.EditValue, gZ), 2)
    End Sub
    ''' <summary>
    ''' Works the price back from the amount. A zero quantity is first set to 1 so the division
    ''' cannot fail. The amount is then rebuilt from the new price. For example, an amount of 10
    ''' with a quantity of 3 gives a price of 10/3 at gZ decimals, and the amount becomes 3 times
    ''' that price, which can differ from 10 in the last decimal.
    ''' </summary>
    Private Sub ceIznos_LostFocus(sender As Object, e As System.EventArgs) Handles ceIznos.LostFocus
        Call ProvjeriStavku()
        If ceKol.EditValue = 0 Then
            ceKol.EditValue = FMDec(1, 3)
        End If
        ceCijena.EditValue = FMDec(FMDec(ceIznos.EditValue, 2) / FMDec(ceKol.EditValue, 3), gZ)
        ceIznos.EditValue = FMDec(FMDec(ceKol.EditValue, 3) * FMDec(ceCijena.EditValue, gZ), 2)
    End Sub
    ''' <summary>
    ''' Turns blank numeric editors into zero at their usual precision, so the arithmetic in the
    ''' LostFocus handlers always has values to work on.
    ''' </summary>
    Private Sub ProvjeriStavku()
        If ceKol.Text = "" Then
            ceKol.EditValue = FMDec(0, 3)
        End If
        If ceCijena.Text = "" Then
            ceCijena.EditValue = FMDec(0, gZ)
        End If
        If ceIznos.Text = "" Then
            ceIznos.EditValue = FMDec(0, 2)
        End If
    End Sub
    Private Sub cboVrsta_EditValueChanged(sender As Object, e As System.EventArgs) Handles cboVrsta.EditValueChanged
        Call PrikazStavke()

    End Sub
    ''' <summary>
    ''' Type 0 shows every costing field, the norm grids and the date and worker fields. Any other
    ''' cboVrsta value hides them all.
    ''' </summary>
    Private Sub PrikazStavke()
        If cboVrsta.EditValue = 0S Then
            txtJM.Visible = True
            ceKol.Visible = True
            ceCijena.Visible = True
            ceIznos.Visible = True
            cboKooperant.Visible = True

            GCNorme.Visible = True
            btnNewNorme.Visible = True
            GCRad.Visible = True
            GCMat.Visible = True
            GCMas.Visible = True

            lblJM.Visible = True
            lblKol.Visible = True
            lblCijena.Visible = True
            lblIznos.Visible = True
            lblKooperant.Visible = True

            lblUkupno.Visible = True

            lblDinKraj.Visible = True
            lblDinPocetak.Visible = True
            deDinKraj.Visible = True
            deDinPocetak.Visible = True

            lblNS.Visible = True
            lblRadnici.Visible = True
            txtNS.Visible = True
            txtRadnici.Visible = True

        Else
            txtJM.Visible = False
            ceKol.Visible = False
            ceCijena.Visible = False
            ceIznos.Visible = False
            cboKooperant.Visible = False

            GCNorme.Visible = False
            btnNewNorme.Visible = False
            GCRad.Visible = False
            GCMat.Visible = False
            GCMas.Visible = False

            lblJM.Visible = False
            lblKol.Visible = False
            lblCijena.Visible = False
            lblIznos.Visible = False
            lblKooperant.Visible = False

            lblUkupno.Visible = False

            lblDinKraj.Visible = False
            lblDinPocetak.Visible = False
            deDinKraj.Visible = False
            deDinPocetak.Visible = False

            lblNS.Visible = False
            lblRadnici.Visible = False
            txtNS.Visible = False
            txtRadnici.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Opens BuildNormeForm as a picker, and each chosen norm arrives through NormeCallBack.
    ''' </summary>
    Private Sub btnNewNorme_Click(sender As Object, e As EventArgs) Handles btnNewNorme.Click
        Dim Norme = New BuildNormeForm
        Norme.SetNormeCallBack = New SetNormeDelegat(AddressOf Me.NormeCallBack)
        Norme.VrstaPoziva = VrstaPozivaEnum.Sifra
        Norme.ShowDialog(Me)
        Norme.Close()
    End Sub
    ''' <summary>
    ''' Links the chosen norm to the current staID with all three coefficients set to 1 and saves it
    ''' as new. Only when Snimi reports no message is the norm added to GCNorme and the breakdown
    ''' refreshed.
    ''' </summary>
    Private Sub NormeCallBack(ByVal Sifra As String, ByVal Naziv As String, ByVal JM As String)
        Dim PonudaStavkeNorme As New classBuildPonudeStaNorme
        Dim Msg As String = ""
        PonudaStavkeNorme.P01StavkaID = staID
        PonudaStavkeNorme.P02NormaID = Sifra
        PonudaStavkeNorme.P03KoefRad = 1
        PonudaStavkeNorme.P04KoefMat = 1
        PonudaStavkeNorme.P05KoefMas = 1
        PonudaStavkeNorme.Snimi(True, Msg)
        PonudaStavkeNorme.Dispose()
        ' A refused link is shown and stays out of the grid.
        If Not String.IsNullOrWhiteSpace(Msg) Then
            WarningMessage(Msg)
            Exit Sub
        End If

        Dim dr As DataRow
        dr = CType(GCNorme.DataSource, DataTable).NewRow()
        dr("NormaID") = Sifra
        dr("Opis") = Naziv
        dr("JM") = JM
        dr("KoefRad") = FMDec(1, 3)
        dr("KoefMat") = FMDec(1, 3)
        dr("KoefMas") = FMDec(1, 3)
        GCNorme.DataSource.rows.add(dr)

        Call DinamickiPregledStavke(ceKol.EditValue)
    End Sub
    ''' <summary>
    ''' When staID is 0, the method clears GCRad and the total and then stops. Otherwise it binds
    ''' the RAD, MATERIJAL and MASINE tables for the given quantity. The total label reads Iznos
    ''' from rows 9 and 10 of MANIFEST, so that table must have at least 11 rows: the first value is
    ''' formatted to 2 decimals and the second through FMDec at gZ.
    ''' </summary>
    Private Sub DinamickiPregledStavke(ByVal Kol As Decimal)

        If staID = 0 Then
            GCRad.DataSource = Nothing
            lblUkupno.Text = ""
            Exit Sub
        End If

        Dim clPonudeDin As New classBuildPonudeDin
        Dim DS_Stavka As New DataSet
        DS_Stavka = clPonudeDin.DS_Stavka(staID, Kol)
        GCRad.DataSource = DS_Stavka.Tables("RAD")
        GCMat.DataSource = DS_Stavka.Tables("MATERIJAL")
        GCMas.DataSource = DS_Stavka.Tables("MASINE")
        lblUkupno.Text = LR(557) & " " & LR(709) & ": " & FormatNumber(DS_Stavka.Tables("MANIFEST").Rows(9)("Iznos"), 2) & "    "
        lblUkupno.Text = lblUkupno.Text & LR(557) & " " & LR(922) & ": " & FMDec(DS_Stavka.Tables("MANIFEST").Rows(10)("Iznos"), gZ)

        DS_Stavka.Dispose()
        clPonudeDin.Dispose()


    End Sub
End Class
