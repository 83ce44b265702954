' Event handlers and helpers for a form that edits price-change documents: headers in the GVZag
' grid and their item rows in GVSta, with old and new prices. Header and item editing use the
' overlay panels pnlZag and pnlSta, which LockBasicWindow shows over the list, while
' SwitchControls moves the item grid into the item panel during editing. The form-level fields
' isNew, clZag/clSta, zagId/staId and myFazRowIndex/myFasRowIndex carry state from the method that
' opens an editor to the save or cancel handler. Items can also be imported from Excel through a
' dialog callback that sends the rows to the CloudRM service.
Imports LineWin.classPrint
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports System.Drawing
Partial Public Class NivelacijaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Prefills the input box with the focused header's current TKM/TKV value when it has one, and
    ''' writes only a non-empty answer; since InputBox returns an empty string on cancel, cancelling
    ''' and clearing the text both leave the document unchanged.
    ''' </summary>
    Private Sub cm_TKM_Click(sender As System.Object, e As System.EventArgs) Handles cm_TKM.Click
        Dim myTKM As String
        Dim TKM As String = ""

        TKM = modPomocneFunkcije.NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_TKM))

        If String.IsNullOrEmpty(TKM) Then
            myTKM = InputBox("Unesite broj TKM/TKV", "lorneTra-EDI")
        Else
            myTKM = InputBox("Izmjenite postojeći broj TKM/TKV", "lorneTra-EDI", TKM)
        End If

        If String.IsNullOrEmpty(myTKM) = False Then
            classServisiRM.TKM_UpisNaPostojeciDokument(GVZag.GetFocusedRowCellValue(colRMZ_ID), myTKM)
        End If

    End Sub

#Region "ToDoList"
    Private Sub OsvjeziToDo()
        If fToDo IsNot Nothing Then
            fToDo.PopulateList()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Saves the item in the panel. A new item is appended locally and the panel is reset for the
    ''' next entry, while an edited item is written back and the editor moves on to the next row.
    ''' </summary>
    Private Sub btnSnimiSta_Click(sender As Object, e As EventArgs) Handles btnSnimiSta.Click
        If SnimiStavku() Then
            Sviraj("STAVKA")
            If isNew Then
                If GCSta.DataSource Is Nothing Then
                    ' An empty header has no item source yet, so dtSta is built as an empty clone
                    ' of the cached tblRMSta schema to give new rows the right columns.
                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then
                        dtSta = classRMOffLine.cachoRM.Tables("tblRMSta").Clone
                        dtSta.Rows.Clear()
                    End If
                    GCSta.DataSource = dtSta
                End If

                ' The row is filled from clSta and added to the local table instead of reloading
                ' from the database, then found again by staId so focus lands on it.
                dtSta.Rows.Add(clSta.DodajDataRow(clSta, dtSta.NewRow))

                GCSta.RefreshDataSource()
                myFasRowIndex = GVSta.LocateByValue(0, colRMS_ID, staId)
                GVSta.ClearSelection()
                GVSta.FocusedRowHandle = myFasRowIndex

                clSta.Dispose()

                ' With False the item panel stays open and only the fields and ids are reset,
                ' which allows rapid entry of several items.
                NovaStavka(False)
            Else

                ' myFasRowIndex is the row captured when editing began, so the edit is written
                ' there even if focus has since moved.
                clSta.IzmjeniDataRow(clSta, GVSta.GetDataRow(myFasRowIndex))

                Dim tFRH As Integer = GVSta.FocusedRowHandle
                GVSta.MoveNext()

                ' MoveNext leaves the handle unchanged on the last row; for example, after editing
                ' handle 2 of three rows it stays 2, so the editor closes, while from handle 0 it
                ' becomes 1 and that row is loaded for editing.
                If tFRH = GVSta.FocusedRowHandle Then
                    clSta.Dispose()

                    SwitchControls(False)
                    LockBasicWindow(0)
                Else
                    myFasRowIndex = GVSta.FocusedRowHandle
                    clSta.Dispose()

                    IzmjeniStavku(False)
                End If

            End If

            ButtonsEnabled()
        End If

    End Sub

    ''' <summary>
    ''' Discards the unsaved item inputs, puts the item grid back into the main layout and shows the
    ''' list.
    ''' </summary>
    Private Sub btnOtkaziSta_Click(sender As Object, e As EventArgs) Handles btnOtkaziSta.Click
        ClearStavke()
        clSta.Dispose()

        SwitchControls(False)
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub

    Private Sub btnNovoZaglavlje_Click(sender As System.Object, e As System.EventArgs) Handles btnNovoZaglavlje.Click
        NovoZagljavlje()
    End Sub

    Private Sub btnIzmjeniZaglavlje_Click(sender As System.Object, e As System.EventArgs) Handles btnIzmjeniZaglavlje.Click
        IzmjeniZaglavlje()
    End Sub

    Private Sub btnNovaStavka_Click(sender As System.Object, e As System.EventArgs) Handles btnNovaStavka.Click
        NovaStavka(True)
    End Sub

    Private Sub btnIzmjeniStavku_Click(sender As System.Object, e As System.EventArgs) Handles btnIzmjeniStavku.Click
        IzmjeniStavku(True)
    End Sub

    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        Printaj(False)
    End Sub
    Private Sub btnPrintLabele_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintLabele.ItemClick
        PrintajPopratneDokumente(0)
    End Sub
    Private Sub btnServisi_Click(sender As System.Object, e As System.EventArgs) Handles btnServisi.Click
        Servisi(0)
    End Sub
    Private Sub btnSnimiIzgled_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiIzgled.ItemClick
        SaveUserSettings()
    End Sub
    Private Sub btnDefaultIzgled_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDefaultIzgled.ItemClick
        DeleteUserSettings()
    End Sub
    Private Sub btnServisOsvjeziStanja_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisOsvjeziStanja.ItemClick
        Servisi(1)
    End Sub
    Private Sub btnServisKopiranjeNivelacije_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisKopiranjeNivelacije.ItemClick
        Servisi(0)
    End Sub

    ''' <summary>
    ''' The dialog is given zero for warehouse, type and header, plus a column hint (A = code, B =
    ''' price); the rows it reads come back through Import_Excel_Novi_CallBack.
    ''' </summary>
    Private Sub btnImportExcel_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportExcel.ItemClick
        Using dlg As New RMUpitnaImportExcel

            dlg.mySkladiste = 0
            dlg.myVS = 0
            dlg.myZagID = 0
            dlg.CallBackExcel = New ExcelDelegat(AddressOf Import_Excel_Novi_CallBack)
            dlg.myKonvencija = "Kolone: A-SIFRA  B-CIJENA"
            dlg.myPosiljalac = "Nivelacija"
            dlg.ShowDialog(Me)
        End Using
    End Sub
    ''' <summary>
    ''' Sends imported rows to the focused header. A null or empty table does nothing beyond
    ''' toggling the hourglass, and every failure path clears the hourglass before exiting.
    ''' </summary>
    Private Sub Import_Excel_Novi_CallBack(DT As DataTable, Nacin As String)
        Dim brojac As Integer = 0

        Call SetHourGlass(True)
        If DT IsNot Nothing AndAlso DT.Rows.Count > 0 AndAlso DT.Columns.Count > 0 Then
            Try
                If DT.Columns.Contains("SIFRA") = False Then
                    MsgBox("Ne postoji kolona SIFRA", MsgBoxStyle.Exclamation, "UPOZORENJE")
                    Call SetHourGlass(False)
                    Exit Sub
                End If
                If DT.Columns.Contains("CIJENA") = False Then
                    MsgBox("Ne postoji kolona CIJENA", MsgBoxStyle.Exclamation, "UPOZORENJE")
                    Call SetHourGlass(False)
                    Exit Sub
                End If

                ' Codes are trimmed so spreadsheet padding does not break the key lookup;
                ' AcceptChanges then makes the trimmed values the rows' original state.
                For brojac = 0 To DT.Rows.Count - 1
                    DT.Rows(brojac)("SIFRA") = NullToPrazno(DT.Rows(brojac)("SIFRA")).Trim
                Next
                DT.AcceptChanges()

                Dim msg As String = ""
                ' All unknown codes are gathered into one message so the user sees every bad code
                ' at once, and nothing is sent while any remain.
                For brojac = 0 To DT.Rows.Count - 1
                    If classArtikal.cacheArtikli.Rows.Find(DT.Rows(brojac)("SIFRA")) Is Nothing Then
                        msg &= "Nedostaje šifra u artiklima:" & DT.Rows(brojac)("SIFRA") & vbCrLf
                    End If
                Next

                If msg <> "" Then
                    Call SetHourGlass(False)
                    Call WarningMessage(msg)
                    Exit Sub
                End If

                ' The service method takes a DataSet, so the table is wrapped in one.
                Dim ds As New DataSet("DS")
                ds.Tables.Add(DT)

                Dim Nalog As String = ""
                Dim server As New CloudRM.CloudRMClient
                server.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                server.ClientCredentials.UserName.Password = gAutoLoginPassword
                server.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

                Try
                    ' A non-empty string returned by the service is a message to show, and the
                    ' items are then not reloaded.
                    Nalog = server.Nivelacije_ImportExcel(gFirmaGUID, ds, GVZag.GetFocusedRowCellValue(colRMZ_ID), _Konto, GVZag.GetFocusedRowCellValue(colRMZ_DATDOK))
                    If Nalog <> "" Then
                        Call SetHourGlass(False)
                        Call WarningMessage(Nalog)
                        Exit Sub
                    End If
                Catch ex As Exception
                    Call SetHourGlass(False)
                    Call GlobalServiceMessage("Nivelacija_Import_Excel_Novi_CallBack", ex.ToString)
                    Exit Sub
                Finally
                    ' A faulted WCF channel is aborted because Close on a faulted channel throws;
                    ' otherwise it is closed normally.
                    If server.State = ServiceModel.CommunicationState.Faulted Then
                        server.Abort()
                    Else
                        server.Close()
                    End If
                End Try
                ds.Dispose()

                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))

            Catch ex As Exception
                Call SetHourGlass(False)
                Call WarningMessage(ex.Message)
                Exit Sub
            End Try

        End If
        Call SetHourGlass(False)
    End Sub
    Private Sub btnKnjizi_Click(sender As System.Object, e As System.EventArgs) Handles btnKnjizi.Click
        Knjizi()
    End Sub

#Region "Zaglavlje"
    ''' <summary>
    ''' On a successful save of a new header, the to-do list is refreshed through BeginInvoke so the
    ''' save does not wait for it. Items left from the previous header are cleared, and focus moves
    ''' to the new-item button.
    ''' </summary>
    Private Sub btnSnimiZag_Click(sender As System.Object, e As System.EventArgs) Handles btnSnimiZag.Click
        If SnimiZaglavlje() Then
            Sviraj("STAVKA")
            If isNew Then
                Dim myToDoDelegat As New NivelacijaForm.ToDoDelegat(AddressOf OsvjeziToDo)
                myToDoDelegat.BeginInvoke(Nothing, Nothing)
                ButtonsEnabled()
                If dtSta IsNot Nothing Then dtSta.Rows.Clear()
            End If

            LockBasicWindow(0)
            If isNew Then
                SCC.Focus()
                btnNovaStavka.Focus()
            End If
        End If
    End Sub
    Private Sub btnOzkaziZag_Click(sender As System.Object, e As System.EventArgs) Handles btnOtkaziZag.Click
        clZag.Dispose()
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub
    ''' <summary>
    ''' The default organisational unit comes from the warehouse row for _Konto, which must exist
    ''' because Rows.Find returning Nothing would fail here; when the warehouse has none,
    ''' classObrJed.GetObrJedPrvuNasilno supplies one.
    ''' </summary>
    Private Sub ClearZaglavlje()
        txtBroj.Text = String.Empty
        deDatum.EditValue = Nothing
        txtNapomena.Text = String.Empty

        Dim strNaziv As String = String.Empty
        Dim strOBJ As String = NullToPrazno(classSklad.cacheSklad.Rows.Find(_Konto)("SKH_OBRJED"))
        If String.IsNullOrEmpty(strOBJ) = True Then
            strOBJ = classObrJed.GetObrJedPrvuNasilno(strNaziv)
        Else
            strNaziv = CStr(classObrJed.GetObrJed(strOBJ)("OJ_NAZIV"))
        End If
        txtObrJed.Text = strOBJ
        lbnObrJed.Text = strNaziv
        txtTKM.Text = String.Empty
    End Sub
#End Region
#Region "Stavke"
    ''' <summary>
    ''' Each value is zero, formatted with the decimal counts in gNC, gZ and gK; the margin-percent
    ''' field uses one more decimal than gZ.
    ''' </summary>
    Private Sub ClearStavke()
        txtSifra.Text = ""
        ceStaraCijena.EditValue = FMDec(0, 2)
        ceNovaCijena.EditValue = FMDec(0, 2)
        lbnSifra.Text = ""
        txtNC.Text = FMDec(0, gNC)
        txtMarza.Text = FMDec(0, gZ)
        txtMarzaPos.Text = FMDec(0, gZ + 1)
        txtVPC.Text = FMDec(0, gZ)
        txtPorez.Text = FMDec(0, 2)
        txtPorezPos.Text = FMDec(0, gZ)
        txtTarifa.Text = FMDec(0, 2)
        txtKnjigCijena.Text = FMDec(0, 2)
        txtKnjigSaldo.Text = FMDec(0, 2)
        txtNivelacijaMarza.Text = FMDec(0, 2)
        txtNivelacijaPorez.Text = FMDec(0, 2)
        txtNivelacija.Text = FMDec(0, 2)
        txtKnjigStanje.Text = FMDec(0, gK)
    End Sub
#End Region

    ''' <summary>
    ''' Mode 0 shows the list with Escape mapped to exit; modes 1 and 2 overlay the header or item
    ''' panel at the top-left, disable the list and map Escape to that panel's cancel button.
    ''' </summary>
    Private Sub LockBasicWindow(iNacin As Short)
        Select Case iNacin
            Case 0 'lista
                Me.TableLayout.Dock = DockStyle.Fill
                Me.pnlZag.Visible = False
                Me.pnlSta.Visible = False
                Me.TableLayout.Enabled = True
                GCSta.TabStop = True
                Me.CancelButton = btnIzlaz

                Me.Text = NaslovForme

            Case 1 'zaglavlje
                Me.pnlZag.Location = New Point(0, 0)
                Me.pnlZag.Visible = True
                Me.TableLayout.Dock = DockStyle.None
                Me.TableLayout.Enabled = False
                Me.pnlZag.BringToFront()

                Me.CancelButton = btnOtkaziZag

            Case 2 'stavke
                Me.pnlSta.Location = New Point(0, 0)
                Me.pnlSta.Visible = True
                Me.TableLayout.Dock = DockStyle.None
                Me.TableLayout.Enabled = False
                Me.pnlSta.BringToFront()
                GCSta.TabStop = False

                Me.CancelButton = btnOtkaziSta
        End Select
    End Sub
    ''' <summary>
    ''' Reparenting the item grid loses its selection, so the focused row is captured first (clamped
    ''' to 0 when nothing is focused) and restored afterwards in both directions.
    ''' </summary>
    Private Sub SwitchControls(Ulaz As Boolean)
        Dim i As Integer = GVSta.FocusedRowHandle
        If i < 0 Then i = 0
        If Ulaz Then
            SCC.Panel2.Controls.Remove(GCSta)
            SCC.Panel2.Controls.Remove(pnlDole)

            pnlSta.Panel1.Controls.Add(GCSta)
            GCSta.Anchor = AnchorStyles.None
            GCSta.Dock = DockStyle.Fill
            GVSta.SelectRow(i)
            GVSta.FocusedRowHandle = i
        Else

            pnlSta.Panel1.Controls.Remove(GCSta)

            SCC.Panel2.Controls.Add(GCSta)
            SCC.Panel2.Controls.Add(pnlDole)
            GCSta.Anchor = AnchorStyles.None
            GCSta.Dock = DockStyle.Fill
            GVSta.SelectRow(i)
            GVSta.FocusedRowHandle = i
        End If
    End Sub
    Private Sub NovoZagljavlje()
        ' When the button is disabled the shortcut path exits too, so keyboard and button behave
        ' alike.
        If btnNovoZaglavlje.Enabled = False Then Exit Sub

        If trenutnoPravo < PravaKorisnika.Novi Then
            WarningMessage(LR(2179, -1))
            Exit Sub
        End If

        ' With no warehouse selected, ClearZaglavlje would have no warehouse row to read, so this
        ' returns first.
        If _Konto = 0 Then Exit Sub 'ako se objekt nema ničega uzeti u obzir treba izaći iz događaja.
        Call ClearZaglavlje()
        isNew = True
        clZag = New classRMZag

        zagId = NewInt()

        ' Clearing the header filter lets the header the dialog creates be found by
        ' PopulateCallBack.
        GVZag.ClearColumnsFilter()

        isLoading = False

        Using dlg As New NivelacijaServisiForm
            dlg.MyPosiljalac = "Nivelacija"
            dlg.mySkladiste = _Konto
            dlg.MyVS = _vrstaSkladista
            dlg.MyVD = _vrstaDokumenta

            dlg.Owner = Me

            ' Creating the header is left to NivelacijaServisiForm, which reports the new id
            ' through PopulateCallBack.
            dlg.PopulateRobnoCallback = New PopulateRMDelegat(AddressOf PopulateCallBack)
            dlg.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' Reloads the headers and focuses the new one, falling back to row 0 when LocateByValue
    ''' reports it as not found.
    ''' </summary>
    Private Sub PopulateCallBack(newID As Integer)
        PopulateGridZaglavlja()
        myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, newID)
        If myFazRowIndex = Integer.MinValue Then myFazRowIndex = 0
        GVZag.FocusedRowHandle = myFazRowIndex
        GVZag.SelectRow(myFazRowIndex)
        Call Sviraj("STAVKA")
    End Sub
    Private Sub IzmjeniZaglavlje()
        If btnIzmjeniZaglavlje.Enabled = False Then Exit Sub
        ' Only the two edit rights are accepted; any other right value is refused, whatever its
        ' rank.
        If trenutnoPravo <> PravaKorisnika.Novi_Izmjena Then
            If trenutnoPravo <> PravaKorisnika.Novi_Izmjena_Brisanje Then
                WarningMessage(LR(2169, -1))
                Exit Sub
            End If
        End If

        ' Special handles are rejected before any field is cleared, so the list is left untouched.
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub
        myFazRowIndex = GVZag.FocusedRowHandle

        Call SetHourGlass(True)
        ClearZaglavlje()

        LoadZaglavlje()
        LockBasicWindow(1)

        isNew = False
        txtBroj.Focus()
        txtBroj.Select()
        Call SetHourGlass(False)
        isLoading = False
    End Sub
    Private Sub NovaStavka(ByVal pritisnutoJeDugme As Boolean)
        If pritisnutoJeDugme AndAlso btnNovaStavka.Enabled = False Then Exit Sub
        If trenutnoPravo < PravaKorisnika.Novi Then
            WarningMessage(LR(2180, -1))
            Exit Sub
        End If
        ' As when editing a header, with no real header row focused no item can be added; a group
        ' row names no header either.
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Or GVZag.IsGroupRow(GVZag.FocusedRowHandle) Then Exit Sub

        ' The new item's header id is read from the focused header row, which is the one the save
        ' attaches the item to.
        zagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)

        Call ClearStavke()

        If pritisnutoJeDugme Then
            GVSta.ClearColumnsFilter()
            SwitchControls(True)

            LockBasicWindow(2)

            ' New items start from row 0; the save moves focus to the added row itself.
            myFasRowIndex = 0

            Text = NaslovForme & " (" & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DOK) & ")"

        End If
        isNew = True
        clSta = New classRMSta

        staId = NewInt()

        txtSifra.Focus()
        txtSifra.Select()
    End Sub
    Private Sub IzmjeniStavku(ByVal pritisnutoJeDugme As Boolean)
        If pritisnutoJeDugme AndAlso btnIzmjeniStavku.Enabled = False Then Exit Sub

        If trenutnoPravo <> PravaKorisnika.Novi_Izmjena Then
            If trenutnoPravo <> PravaKorisnika.Novi_Izmjena_Brisanje Then
                Call WarningMessage(LR(2180, -1))
                Exit Sub
            End If
        End If

        ' The header must be valid before zagId is read, and a negative item handle (no item row
        ' focused) exits before anything loads.
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        zagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)

        If GVSta.FocusedRowHandle < 0 Then Exit Sub

        Call ClearStavke()
        Call LoadStavku()

        If pritisnutoJeDugme Then
            GVSta.ClearColumnsFilter()
            SwitchControls(True)

            LockBasicWindow(2)

            ' This row is where btnSnimiSta_Click writes the edited values back.
            myFasRowIndex = GVSta.FocusedRowHandle

            Text = NaslovForme & " (" & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DOK) & ")"
        End If

        isNew = False

        txtSifra.Focus()
        txtSifra.Select()
    End Sub
    Private Sub LoadZaglavlje()
        '1. Prvo učitamo zaglavlje sa baze
        If GVZag.IsGroupRow(myFazRowIndex) Then
            zagId = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colRMZ_ID)
        Else
            zagId = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        End If
        clZag = New classRMZag(zagId)
        '2. Ovdje se vrši čitanje sa baze
        With clZag
            txtBroj.Text = .P03_RMZ_DOK
            deDatum.EditValue = .P04_RMZ_DATDOK
            txtNapomena.Text = .P12_RMZ_NAPOMENA
            txtObrJed.Text = .P08_RMZ_OBRJED
            txtTKM.Text = .P46_RMZ_TKM
        End With
        Dim strNaziv As String = ""

        ' The organisational-unit name is looked up only when a code is present, leaving the label
        ' empty otherwise.
        If String.IsNullOrEmpty(txtObrJed.Text) = False Then
            strNaziv = CStr(classObrJed.GetObrJed(txtObrJed.Text)("OJ_NAZIV"))
        End If
        lbnObrJed.Text = strNaziv
    End Sub

End Class
