' Drives the vehicle list form: a grid (GView) of vehicles, an edit panel (PNL) that takes the
' grid's place, and an options lookup that saves or resets the grid layout and form geometry.
' Buttons and keys go through Izmjeni, Brisi, Printaj and the panel save path, and LockPanel
' switches the visible controls and button captions between list mode and edit mode. The fields
' myID (-1 for a new vehicle, otherwise the edited vehicle's ID), isLoading and the layout file
' path putDoXML are shared across these methods. When SetVoziloCallBack is set, the form acts as a
' picker: Enter or a double-click hands the focused vehicle ID back and closes with OK instead of
' opening the editor.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports DevExpress.XtraReports
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class SVVozila
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub PopulateComboOpcije()
        ' Builds the three-row source for the options lookup; the IDs 0, 1 and 2 are matched as
        ' the strings "0", "1" and "2" in cboOpcije_EditValueChanged, so both places must change
        ' together.
        Dim myOpcije As New DataTable("Opcije")
        'Kreiraj kolone
        myOpcije.Columns.Add("ID", Type.GetType("System.Int16"))
        myOpcije.Columns.Add("Naziv", Type.GetType("System.String"))
        'Napuni tablicu
        Dim myRow As DataRow

        myRow = myOpcije.NewRow
        myRow("ID") = 0
        myRow("Naziv") = LR(61, -1) 'Automatsko snimanje postavki
        myOpcije.Rows.Add(myRow)

        myRow = myOpcije.NewRow
        myRow("ID") = 1
        myRow("Naziv") = LR(62, -1) 'Vrati postavke na default
        myOpcije.Rows.Add(myRow)

        myRow = myOpcije.NewRow
        myRow("ID") = 2
        myRow("Naziv") = LR(138, -1) 'Rasporedi kolone
        myOpcije.Rows.Add(myRow)

        cboOpcije.Properties.DataSource = myOpcije
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        ' Only the Naziv column is shown in the dropdown, 60 pixels wide; the ID stays hidden and
        ' serves as the value.
        Dim cboOpcijeNazivColumn As LookUpColumnInfo = New LookUpColumnInfo("Naziv", "Naziv", 60)

        'Add columns
        cboOpcije.Properties.Columns.Add(cboOpcijeNazivColumn)

    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged

        ' Ignores changes made while the form is still loading, so binding the lookup does not run
        ' an option.
        If isLoading Then Exit Sub

        Dim tmpOpcije As Object = cboOpcije.EditValue
        ' Setting EditValue back to Nothing at the end of this handler raises the event again, and
        ' this check makes that second pass do nothing.
        If tmpOpcije Is Nothing Then Exit Sub

        Select Case tmpOpcije.ToString
            Case "0" 'Automatsko snimanje postavki
                SaveUserSettings()
            Case "1" 'Vrati postavke na default
                DeleteUserSettings()
            Case "2" 'Rasporedi kolone
                ' Opens the column chooser beside the grid, e.g. a form at Left 100 with a
                ' 800-wide grid puts it at X 900, and Y is the form top plus the grid top plus
                ' 300.
                GView.ColumnsCustomization(New Point(GControl.Width + Me.Left, Me.Top + GControl.Top + 300))
        End Select

        ' Clears the selection so the same option can be picked again and still raise
        ' EditValueChanged.
        cboOpcije.EditValue = Nothing

    End Sub

    Private Sub LoadUserSettings()

        ' Without a saved layout file, neither the grid layout nor the form size and position are
        ' restored, even if those settings exist.
        If System.IO.File.Exists(putDoXML) Then

            ' Makes the grid create its columns before the XML layout is applied to them.
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)

            Try

                ' The keys are built as UserID|FormName|Setting, the same way SaveUserSettings
                ' writes them. StartUp is saved as 0, which casts to FormStartPosition.Manual, so
                ' the stored Location is honored. If any lookup or conversion throws, the
                ' remaining assignments are skipped and the form keeps its designer values.
                Me.StartPosition = CType(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1), FormStartPosition)
                Me.ClientSize = New Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2))
                Me.Location = New Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2))

            Catch ex As Exception

            End Try

        End If

    End Sub

    Private Sub SaveUserSettings()

        ' Writes the grid layout to the same path that LoadUserSettings checks for and
        ' DeleteUserSettings removes.
        GView.SaveLayoutToXml(putDoXML)

        'Snimi velicinu forme
        Dim myScreenSize As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myScreenSize.SettingName = "Size"
        ' Client size is stored rather than the outer size, matching the ClientSize assignment on
        ' load.
        myScreenSize.Value1 = Me.ClientSize.Width
        myScreenSize.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(myScreenSize, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")

        'Snimi poziciju forme
        Dim myScreenLocation As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myScreenLocation.SettingName = "Location"
        myScreenLocation.Value1 = Me.Location.X
        myScreenLocation.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(myScreenLocation, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")

        'Snimi StartUp poziciju
        Dim myScreenStartUp As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myScreenStartUp.SettingName = "StartUp"
        ' Value 0 corresponds to FormStartPosition.Manual when read back.
        myScreenStartUp.Value1 = 0
        myScreenStartUp.Value2 = 0
        GetUser.UserSettings.Save(myScreenStartUp, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")

    End Sub

    Private Sub DeleteUserSettings()

        ' Only the layout file is removed; the stored size and location stay and apply again once
        ' a new layout file is saved.
        If System.IO.File.Exists(putDoXML) Then
            System.IO.File.Delete(putDoXML)
            ' Closes the form so the next opening starts from the designer layout instead of the
            ' one still applied to the open grid.
            Me.Close()
        End If

    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        If Not btnNovi.Enabled Then Exit Sub
        ClearFields()
        LockPanel(True)
        ' Marks the panel as holding a new vehicle; Izmjeni instead sets myID to the focused
        ' vehicle's ID.
        myID = -1
        txtSasija.Focus()
        txtSasija.SelectAll()
    End Sub

    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        ' The print button doubles as the save button while the edit panel is open; LockPanel
        ' changes its caption accordingly.
        If PNL.Visible Then
            Snimi()
        Else
            Printaj()
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        ' In edit mode this cancels the edit and returns to the list without saving; in list mode
        ' it closes the form.
        If PNL.Visible Then
            Sviraj("OTKAZ")
            LockPanel(False)
            ButtonsEnabled()
        Else
            Sviraj("IZLAZ")
            Me.Close()
        End If


    End Sub

    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' With no callback, Enter opens the focused vehicle for editing; with a callback,
                ' it picks the vehicle.
                If SetVoziloCallBack Is Nothing Then
                    Izmjeni()
                Else
                    Prenesi()
                End If
            Case Keys.Delete
                Brisi()
        End Select
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            ' Negative row handles belong to group rows and other non-data rows, so only real data
            ' rows react to a double-click.
            If e.RowHandle >= 0 Then
                If SetVoziloCallBack Is Nothing Then
                    Izmjeni()
                Else
                    Prenesi()
                End If
            End If
        End If
    End Sub

    Private Sub Prenesi()

        If GView.FocusedRowHandle < 0 Then Exit Sub
        If GView.RowCount = 0 Then Exit Sub
        If SetVoziloCallBack Is Nothing Then Exit Sub

        Dim mySifra As String
        ' The ID is passed to the callback as text.
        mySifra = GView.GetRowCellValue(GView.FocusedRowHandle, colAUT_ID).ToString

        'Callback
        SetVoziloCallBack(mySifra)
        ' Setting DialogResult closes a form shown with ShowDialog and reports OK to the caller.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub

    Private Sub Brisi()
        ' Deleting is not allowed while working offline.
        If gOnlineOffLine = OnlineOffLine.OffLine Then Exit Sub
        Dim mySifra As Integer = 0
        Dim myResult As String = ""
        Try
            ' An empty value converts to 0 and a failed read is caught, so either case ends the
            ' method at the next check.
            mySifra = GView.GetFocusedRowCellValue(colAUT_ID)
        Catch
            mySifra = 0
        End Try
        If mySifra = 0 Then Exit Sub

        ' Asks for confirmation, naming the vehicle by its chassis number; gYesNo holds the answer
        ' after ShowYesNo returns.
        ShowYesNo(LR(2362, -1) & " " & GView.GetFocusedRowCellValue(colAUT_SASIJA) & "?", "", LR(21, -1), False)
        If gYesNo = ENUM_YES_NO.NO Then Exit Sub

        ' An empty result means success; any other text is shown as a warning and the grid is left
        ' unrefreshed.
        myResult = classServisiVozila.Vozila_Brisi(mySifra)
        If myResult <> "" Then
            WarningMessage(myResult)
            Exit Sub
        End If

        ' Reloads the list so the deleted vehicle disappears.
        PopulateGrid()

    End Sub

    Private Sub ClearFields()

        txtSasija.Text = ""
        txtBoja.Text = ""
        cboMarka.EditValue = Nothing
        cboOblik.EditValue = Nothing
        cboVrsta.EditValue = Nothing
        txtGodina.Text = ""
        txtKubikaza.Text = ""
        txtSnaga.Text = ""
        txtServisna.Text = ""
        txtSjedenje.Text = ""
        txtKomentar.Text = ""
        txtDatumProdaje.Text = ""
        txtGarancija.Text = ""

        ' Each detail grid gets an empty table with the columns its view binds to, so the grid
        ' shows no rows but keeps its column layout. Izmjeni relies on this when a loaded table is
        ' empty.
        Dim myNPTablice As New DataTable
        myNPTablice.Columns.Add("TA_BROJTABLICE", GetType(String))
        myNPTablice.Columns.Add("TA_DATUM", GetType(Date))
        GCTablice.DataSource = myNPTablice
        myNPTablice.Dispose()

        Dim myNPMotor As New DataTable
        myNPMotor.Columns.Add("MOT_BROJMOTORA", GetType(String))
        myNPMotor.Columns.Add("MOT_DATUMUGRADNJE", GetType(Date))
        myNPMotor.Columns.Add("MOT_VRSTAMOTORA", GetType(String))
        GCMotor.DataSource = myNPMotor
        myNPMotor.Dispose()

        Dim myNPVlasnici As New DataTable
        myNPVlasnici.Columns.Add("VL_PARTNERID", GetType(String))
        myNPVlasnici.Columns.Add("VL_DATUM", GetType(Date))
        myNPVlasnici.Columns.Add("VL_P_NAZIV", GetType(String))
        GCVlasnici.DataSource = myNPVlasnici
        myNPVlasnici.Dispose()

        Dim myNPVozaci As New DataTable
        myNPVozaci.Columns.Add("VO_IME", GetType(String))
        myNPVozaci.Columns.Add("VO_JMBG", GetType(String))
        myNPVozaci.Columns.Add("VO_ADRESA", GetType(String))
        myNPVozaci.Columns.Add("VO_TELEFON", GetType(String))
        myNPVozaci.Columns.Add("VO_NAPOMENA", GetType(String))
        GCVozaci.DataSource = myNPVozaci
        myNPVozaci.Dispose()

        Dim myNPHistorija As New DataTable
        myNPHistorija.Columns.Add("HI_KM", GetType(Integer))
        myNPHistorija.Columns.Add("HI_DATUM", GetType(DateTime))
        myNPHistorija.Columns.Add("HI_IDSERVISER", GetType(String))
        myNPHistorija.Columns.Add("HI_SIFRA", GetType(String))
        GCHistorija.DataSource = myNPHistorija
        myNPHistorija.Dispose()

        Dim myNPHistorija2 As New DataTable
        myNPHistorija2.Columns.Add("HI_KM", GetType(Integer))
        myNPHistorija2.Columns.Add("HI_DATUM", GetType(DateTime))
        myNPHistorija2.Columns.Add("HI_IDSERVISER", GetType(String))
        myNPHistorija2.Columns.Add("HI_SIFRA", GetType(String))
        GCHistorija2.DataSource = myNPHistorija2
        myNPHistorija2.Dispose()

    End Sub

    Private Sub LockPanel(Ulaz As Boolean)

        If Ulaz Then
            ' Places the panel over the area the grid occupies and opens the first tab on every
            ' entry into edit mode.
            PNL.Location = New Point(9, 85)
            PNL.SelectedTabPageIndex = 0

            PNL.Visible = True
            GControl.Visible = False

            ' New, edit and delete are hidden while editing, so a second record cannot be started
            ' from the panel.
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False

            btnPrintaj.Enabled = True

            btnPrintaj.Text = LR(162, 0)
            btnIzlaz.Text = LR(15, 0)

            ' The layout options are hidden in edit mode because they act on the grid, which is
            ' not visible.
            cboOpcije.Visible = False

        Else
            PNL.Visible = False
            GControl.Visible = True

            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True

            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)

            cboOpcije.Visible = True
            btnNovi.Focus()

        End If

    End Sub

    Private Sub Izmjeni()
        ' Editing needs the database, so nothing happens offline.
        If gOnlineOffLine = OnlineOffLine.OffLine Then Exit Sub
        Dim mySifra As Integer = 0
        Dim myDs As DataSet
        Dim myKubikaza As Decimal = 0
        Dim mySnaga As Decimal = 0

        ' An empty focused value converts to 0 and ends the method at the next check.
        mySifra = GView.GetFocusedRowCellValue(colAUT_ID)
        If mySifra <= 0 Then Exit Sub

        ' myID is set before ClearFields, which does not reset it, so the panel's save path knows
        ' which vehicle is being edited.
        myID = mySifra
        ClearFields()
        ' The returned DataSet is read by position: table 0 holds the vehicle itself, tables 1 to
        ' 4 hold plates, engines, owners and drivers, and tables 5 and 6 feed the two history
        ' grids.
        myDs = classServisiVozila.Vozila_Load(mySifra)

        'Osnovni Podatci
        If myDs.Tables(0).Rows.Count > 0 Then
            txtSasija.Text = NullToPrazno(myDs.Tables(0).Rows(0)("AUT_SASIJA"))
            txtBoja.Text = NullToPrazno(myDs.Tables(0).Rows(0)("AUT_BOJA"))
            cboMarka.EditValue = myDs.Tables(0).Rows(0)("AUT_MODELID")
            cboOblik.EditValue = myDs.Tables(0).Rows(0)("AUT_OBLIKID")
            cboVrsta.EditValue = myDs.Tables(0).Rows(0)("AUT_VRSTAID")
            txtGodina.Text = NullToNula(myDs.Tables(0).Rows(0)("AUT_GODINAPROIZVODNJE"))
            myKubikaza = NullToNula(myDs.Tables(0).Rows(0)("AUT_KUBIKAZA"))
            mySnaga = NullToNula(myDs.Tables(0).Rows(0)("AUT_SNAGA"))
            ' Engine size and power are shown rounded to whole numbers, e.g. 1598.6 appears as
            ' 1599, plus any digit grouping the regional settings add.
            txtKubikaza.Text = FormatNumber(myKubikaza, 0)
            txtSnaga.Text = FormatNumber(mySnaga, 0)
            txtServisna.Text = NullToPrazno(myDs.Tables(0).Rows(0)("AUT_SERVISNAKNJIZICA"))
            txtSjedenje.Text = NullToPrazno(myDs.Tables(0).Rows(0)("AUT_MJESTAZASJEDENJE"))
            txtKomentar.Text = NullToPrazno(myDs.Tables(0).Rows(0)("AUT_KOMENTAR"))
            ' A missing sale date leaves the field blank; otherwise the date is shown in the short
            ' date format.
            If NullToPrazno(myDs.Tables(0).Rows(0)("AUT_DATUMPRODAJE")) = "" Then
                txtDatumProdaje.Text = ""
            Else
                txtDatumProdaje.Text = FormatDateTime(CDate(myDs.Tables(0).Rows(0)("AUT_DATUMPRODAJE")), DateFormat.ShortDate)
            End If
            txtGarancija.Text = NullToPrazno(myDs.Tables(0).Rows(0)("AUT_GARANCIJA"))

        End If

        ' An empty result table is not bound, so the grid keeps the empty schema that ClearFields
        ' gave it.
        If myDs.Tables(1).Rows.Count > 0 Then
            GCTablice.DataSource = myDs.Tables(1)
        End If

        If myDs.Tables(2).Rows.Count > 0 Then
            GCMotor.DataSource = myDs.Tables(2)
        End If

        If myDs.Tables(3).Rows.Count > 0 Then
            GCVlasnici.DataSource = myDs.Tables(3)
        End If

        If myDs.Tables(4).Rows.Count > 0 Then
            GCVozaci.DataSource = myDs.Tables(4)
        End If

        If myDs.Tables(5).Rows.Count > 0 Then
            GCHistorija.DataSource = myDs.Tables(5)
        End If

        If myDs.Tables(6).Rows.Count > 0 Then
            GCHistorija2.DataSource = myDs.Tables(6)
        End If


        ' Switches to the panel only after all fields are filled, then disposes the DataSet whose
        ' tables were bound to the detail grids.
        LockPanel(True)
        myDs.Dispose()
        txtSasija.Focus()
        txtSasija.SelectAll()

    End Sub

    Private Function getZadnje_Tablica() As String
        Dim tmpSta As String = ""
        Dim tmpKad As DateTime
        Dim i As Integer = 0

        ' Walks the plates grid in its current row order and returns the plate with the latest
        ' date. Because the comparison uses >=, a tie goes to the later row: for dates D1, D2, D2
        ' in rows 0 to 2, row 2's plate is returned. An empty grid returns "".
        For i = 0 To GVTablice.RowCount - 1
            If i = 0 Then
                tmpSta = GVTablice.GetRowCellValue(i, colTA_BROJTABLICE)
                tmpKad = GVTablice.GetRowCellValue(i, colTA_DATUM)
            Else
                If GVTablice.GetRowCellValue(i, colTA_DATUM) >= tmpKad Then
                    tmpKad = GVTablice.GetRowCellValue(i, colTA_DATUM)
                    tmpSta = GVTablice.GetRowCellValue(i, colTA_BROJTABLICE)
                End If
            End If
        Next

        Return tmpSta

    End Function

    Private Function getZadnje_Motor() As String
        Dim tmpSta As String = ""
        Dim tmpKad As DateTime
        Dim i As Integer = 0

        ' Same scan as for plates, but over the engine grid by installation date, returning the
        ' engine number from the last row with the latest date.
        For i = 0 To GVMotor.RowCount - 1
            If i = 0 Then
                tmpSta = GVMotor.GetRowCellValue(i, colMOT_BROJMOTORA)
                tmpKad = GVMotor.GetRowCellValue(i, colMOT_DATUMUGRADNJE)
            Else
                If GVMotor.GetRowCellValue(i, colMOT_DATUMUGRADNJE) >= tmpKad Then
                    tmpKad = GVMotor.GetRowCellValue(i, colMOT_DATUMUGRADNJE)
                    tmpSta = GVMotor.GetRowCellValue(i, colMOT_BROJMOTORA)
                End If
            End If
        Next

        Return tmpSta

    End Function

    Private Function getZadnje_Vozac() As String
        Dim tmpSta As String = ""
        Dim tmpKo As String = ""
        Dim i As Integer = 0

        ' Uses no date: it returns the name from the last row in grid order whose name is not
        ' empty, or "" if there is none.
        For i = 0 To GVVozaci.RowCount - 1
            tmpKo = NullToPrazno(GVVozaci.GetRowCellValue(i, colVO_IME))
            If tmpKo <> "" Then
                tmpSta = tmpKo
            End If
        Next

        Return tmpSta

    End Function

    Private Function getZadnje_Vlasnik() As String
        Dim tmpSta As String = ""
        Dim tmpKad As DateTime
        Dim i As Integer = 0

        ' Same latest-date scan over the owners grid, but the stored value is a partner ID, so the
        ' partner's name is loaded for each row that wins.
        For i = 0 To GVVlasnici.RowCount - 1
            If i = 0 Then
                Dim refPartneri As New classPartneri(GVVlasnici.GetRowCellValue(i, colVL_PARTNERID))
                tmpSta = refPartneri.Naziv
                refPartneri.Dispose()

                tmpKad = GVVlasnici.GetRowCellValue(i, colVL_DATUM)
            Else
                If GVVlasnici.GetRowCellValue(i, colVL_DATUM) >= tmpKad Then
                    Dim refPartneri As New classPartneri(GVVlasnici.GetRowCellValue(i, colVL_PARTNERID))
                    tmpSta = refPartneri.Naziv
                    refPartneri.Dispose()

                    tmpKad = GVVlasnici.GetRowCellValue(i, colVL_DATUM)
                End If
            End If
        Next

        Return tmpSta

    End Function

    Private Sub Printaj()


        ' The header parts fill the left, centre and right areas of the page header; the third is
        ' empty.
        Dim PrintHeader1 As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim PrintHeader2 As String = Me.Text.ToUpper
        Dim PrintHeader3 As String = ""
        Dim PringFooter1 As String = My.Application.Info.Copyright
        ' A DevExpress page-info placeholder that is replaced with the current page number and
        ' page count when printed.
        Dim PrintFooter2 As String = "[Page # of Pages #]"
        Dim PrintFooter3 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        ' The footer shows the user's first name and surname initial, e.g. "Ana K. ", with the
        ' current date and time appended when the company setting DatumNaDokumentima is on.
        If GetFirma.DatumNaDokumentima = True Then
            PrintFooter3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            PrintFooter3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim pageHF As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
        ' Clears the previous header and footer texts so repeated prints do not pile up entries.
        pageHF.Header.Content.Clear()
        pageHF.Footer.Content.Clear()

        pageHF.Header.Content.AddRange(New String() {PrintHeader1, PrintHeader2, PrintHeader3})
        pageHF.Footer.Content.AddRange(New String() {PringFooter1, PrintFooter2, PrintFooter3})

        ' Rebuilds the document from the current grid contents before showing the preview.
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

    Private Sub PopUpPrint_Historija_ItemClick(sender As Object, e As ItemClickEventArgs) Handles PopUpPrint_Historija.ItemClick
        ' Runs only when the focused row has a positive vehicle ID.
        If CInt(GView.GetFocusedRowCellValue(colAUT_ID)) <= 0 Then Exit Sub
        History_Novo()
    End Sub

    Private Sub History_Novo()

        Dim mySifra As Integer = 0

        mySifra = GView.GetFocusedRowCellValue(colAUT_ID)

        'Create a new Report
        Dim myReport As DevExpress.XtraReports.UI.XtraReport = New VozilaHistorijaReport(GView.GetFocusedRowCellValue(colMODEL) & " " & GView.GetFocusedRowCellValue(colTREN_TABLICA) & " " & GView.GetFocusedRowCellValue(colTREN_VLASNIK) & " " & GView.GetFocusedRowCellValue(colAUT_SASIJA), mySifra)

        'Show the ReportPrintTool dialog
        Dim myPrintTool As New DevExpress.XtraReports.UI.ReportPrintTool(myReport)
        myPrintTool.ShowRibbonPreview()

    End Sub

    Private Sub History_Staro()

        Dim mySifra As Integer = 0
        Dim myDs As DataSet
        Dim myTable As New DataTable
        Dim myTable2 As New DataTable

        mySifra = GView.GetFocusedRowCellValue(colAUT_ID)
        If mySifra <= 0 Then Exit Sub

        myDs = classServisiVozila.Vozila_Load(mySifra)
        ' Copies the two history tables out of the DataSet before it is disposed, then merges them
        ' so both kinds of history print as a single list.
        myTable = myDs.Tables(5).Copy
        myTable2 = myDs.Tables(6).Copy
        myDs.Dispose()

        myTable.Merge(myTable2)
        ' Resets the binding before giving the history grid the merged copy, which
        ' PrintableComponentLink2 then prints.
        GCHistorija.DataSource = Nothing
        GCHistorija.DataSource = myTable.Copy
        myTable.Dispose()
        myTable2.Dispose()

        Dim PrintHeader1 As String = "lorneTra EDI - " & GetFirma.FirmaIme
        ' The second header part shows the focused row's current plate and owner, with
        ' NullToPrazno turning empty cells into "".
        Dim PrintHeader2 As String = LR(1733, -1) & " " & NullToPrazno(GView.GetFocusedRowCellValue(colTREN_TABLICA)) & " " & NullToPrazno(GView.GetFocusedRowCellValue(colTREN_VLASNIK))
        Dim PrintHeader3 As String = ""
        Dim PringFooter1 As String = My.Application.Info.Copyright
        Dim PrintFooter2 As String = "[Page # of Pages #]"
        Dim PrintFooter3 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        If GetFirma.DatumNaDokumentima = True Then
            PrintFooter3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            PrintFooter3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim pageHF As PageHeaderFooter = TryCast(PrintableComponentLink2.PageHeaderFooter, PageHeaderFooter)
        pageHF.Header.Content.Clear()
        pageHF.Footer.Content.Clear()

        pageHF.Header.Content.AddRange(New String() {PrintHeader1, PrintHeader2, PrintHeader3})
        pageHF.Footer.Content.AddRange(New String() {PringFooter1, PrintFooter2, PrintFooter3})

        PrintableComponentLink2.CreateDocument()
        PrintableComponentLink2.ShowRibbonPreview(Me.LookAndFeel)
        ' Unbinds the merged history after the preview is built, leaving the history grid empty.
        GCHistorija.DataSource = Nothing

    End Sub

    ''' <summary>
    ''' Delete on the plates grid calls Brisi_Tablice to remove a plate.
    ''' </summary>
    Private Sub GVTablice_KeyDown(sender As Object, e As KeyEventArgs) Handles GVTablice.KeyDown

        Select Case e.KeyCode
            Case Keys.Delete
                Brisi_Tablice()
        End Select

    End Sub

End Class
