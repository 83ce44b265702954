' Lists document headers in a grid and lets the user open, create, delete, copy and pass selected
' headers to a KnjizenjeRobnoForm dialog. Header rows arrive through
' PopulateGridZagPrekoKlaseCallBack. Loading, deleting, copying and saving the pretax account each
' build a CloudGK client with the same auto-login credentials and endpoint. LockBasicWindow
' switches between the header list and the edit tab control. isNew, ZagID, staID and myRowIndex
' carry state from Novi or Izmjeni into the rest of the form. After the dialog,
' RepopulateNakonKnjizenja removes the returned IDs from the grid.
Imports LineWin.LOCALIZE
Imports LineWin.JEZIK
Imports LineWin.modPomocneFunkcije
Imports LineWin.modConstants
Imports EdiOperations
Imports System.ServiceModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.Runtime.CompilerServices

Partial Public Class UlazneFaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Varijable"
#End Region

    ''' <summary>
    ''' Stores the received table in dtZag and rewrites each Sifra cell as "code - name" using
    ''' classArtikal. For example, Sifra "1001" with article Naziv "X" becomes "1001 - X". A row
    ''' whose lookup throws keeps its plain code, because the empty Catch moves on to the next row.
    ''' The method then binds the grid, focuses and selects the first row when there is one,
    ''' disposes clAsync and turns the hourglass off.
    ''' </summary>
    Friend Sub PopulateGridZagPrekoKlaseCallBack(ByVal myDT As DataTable, msg As String)
        isLoading = False
        dtZag = myDT
        Dim x As Integer = 0
        Dim clArt As classArtikal
        For x = 0 To dtZag.Rows.Count - 1
            Try
                clArt = New classArtikal(dtZag.Rows(x).Item("Sifra"))
                dtZag.Rows(x).Item("Sifra") = dtZag.Rows(x).Item("Sifra") & " - " & clArt.Naziv
                clArt.Dispose()
            Catch
            End Try
        Next
        GControl.DataSource = dtZag
        GView.ClearSelection()
        ' Focus and selection are set only when there is a row to point at.
        If dtZag.Rows.Count > 0 Then
            GView.FocusedRowHandle = 0
            GView.SelectRow(0)
        End If
        If clAsync IsNot Nothing Then clAsync.Dispose()
        SetHourGlass(False)
    End Sub

#Region "UIKontrole"


    ''' <summary>
    ''' Both targets check their own button's Enabled state, so a key press cannot bypass a disabled
    ''' button.
    ''' </summary>
    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        'pogodi koji taster je pritisnut
        Select Case e.KeyCode
            Case Keys.Delete
                Brisi()
            Case Keys.Enter
                Izmjeni()
        End Select
    End Sub

    Private Sub GView_RowClick(sender As Object, e As RowClickEventArgs) Handles GView.RowClick
        ' Only a left click with two or more clicks on a row handle of 0 or above opens editing,
        ' so negative handles never reach Izmjeni.
        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                Izmjeni()
            End If
        End If
    End Sub

#End Region

#Region "COMBOPOPULATE"


    ''' <summary>
    ''' Rebuilds xDTGodine from scratch with one fixed row whose DD value "Dnevnik" is also the
    ''' combo's starting selection. When online, a background thread runs
    ''' classRMZag.PopulateCBOGodina with document type 61 and DisplayDataGodine as callback.
    ''' Fetched years can therefore arrive after the combo is already bound.
    ''' </summary>
    Private Sub PopulateCboGodina()
        xDTGodine.Columns.Clear()
        xDTGodine.Rows.Clear()
        xDTGodine.Columns.Add("DD", GetType(String))
        xDTGodine.Columns.Add("Naziv", GetType(String))
        Dim myRow As DataRow

        myRow = xDTGodine.NewRow()
        myRow("DD") = "Dnevnik"
        myRow("Naziv") = LR(2098, -1)
        xDTGodine.Rows.Add(myRow)

        ' Offline, the combo holds only the Dnevnik row.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            'start Async dohvata godina
            Dim xRMZ As New classRMZag
            xRMZ.ClientForm = Me
            xRMZ.P09_RMZ_VD = 61
            xRMZ.CallClientCallback = New PravilaIzvodaDelegat(AddressOf DisplayDataGodine)
            GodineThread = New Threading.Thread(AddressOf xRMZ.PopulateCBOGodina)
            GodineThread.Name = "Godine"
            GodineThread.IsBackground = True
            GodineThread.Start()
        End If

        cboGodina.Properties.DataSource = xDTGodine
        cboGodina.Properties.ValueMember = "DD"
        cboGodina.Properties.DisplayMember = "Naziv"
        ' The method runs again from RepopulateNakonKnjizenja, and without this flag every run
        ' would add another Naziv column.
        If bDodaoGodineKol = False Then
            Dim colGodina As New LookUpColumnInfo("Naziv", "Naziv", 70)
            cboGodina.Properties.Columns.Add(colGodina)
            bDodaoGodineKol = True
        End If
        cboGodina.EditValue = "Dnevnik"
    End Sub

    ''' <summary>
    ''' Merge adds the fetched rows into the table the combo is already bound to, so no rebinding is
    ''' needed.
    ''' </summary>
    Friend Sub DisplayDataGodine(ByVal myDT As DataTable)
        xDTGodine.Merge(myDT)
    End Sub

#End Region

#Region "NoviIzmjeniBrisi"

    ''' <summary>
    ''' True hides the header grid and every list-level button and shows xTC at the top-left corner.
    ''' False reverses that and focuses btnNovi after a new document or the grid after an edit.
    ''' isLockedWindow records which state is showing.
    ''' </summary>
    Private Sub LockBasicWindow(ulaz As Boolean)
        If ulaz Then
            isLockedWindow = True
            xTC.Location = New Point(0, 0)
            GControl.Visible = False
            xTC.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            btnKnjizi.Visible = False
            btnIzlaz.Visible = False
            cboOpcije.Visible = False
            cboGodina.Visible = False
        Else
            isLockedWindow = False
            GControl.Visible = True
            xTC.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            btnKnjizi.Visible = True
            btnIzlaz.Visible = True
            cboOpcije.Visible = True
            cboGodina.Visible = True
            If isNew Then
                btnNovi.Focus()
            Else
                GControl.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the header fields. The unit field gets a default from
    ''' classObrJed.GetObrJedPrvuNasilno, which is passed the current lbnObrJed text. Money fields
    ''' become 0 with 2 decimals, dates become empty, and dpoDani and myNaruzba are reset.
    ''' </summary>
    Private Sub ClearFields()
        txtBrojRacuna.Text = String.Empty
        txtDobavljac.Text = String.Empty
        lbnDobavljac.Text = String.Empty
        txtObrJed.Text = classObrJed.GetObrJedPrvuNasilno(lbnObrJed.Text)
        ceIznosSaPDV.EditValue = FMDec(0, 2)
        cePDVDa.EditValue = FMDec(0, 2)
        cePDVNe.EditValue = FMDec(0, 2)
        deDatum.EditValue = Nothing
        deDPO.EditValue = Nothing
        dpoDani = 0
        lblBrojKalk.Text = ""
        txtOznaka.Text = ""
        myNaruzba = ""
    End Sub

    ''' <summary>
    ''' Resets the line entry fields, with the quantity defaulting to 1 and the cost amount to 0.
    ''' </summary>
    Private Sub ClearSta()
        txtSifra.Text = String.Empty
        ceKolicina.EditValue = FMDec(1, 2)
        ceIznosTroska.EditValue = FMDec(0, 2)
        lbnSifra.Text = String.Empty
    End Sub

    ''' <summary>
    ''' With bPraviPuniNovi true, the method honours a disabled btnNovi and switches to the edit
    ''' view; with false it skips both and only resets the form. ZagID -1 separates a new header
    ''' from a loaded one, whose ID Izmjeni sets. The shown number is taken from
    ''' classRMZag.DajMiNoviBrojDokumenta for the user's year and VeleprodajneKalkulacije.
    ''' </summary>
    Private Sub Novi(ByVal bPraviPuniNovi As Boolean)
        If bPraviPuniNovi Then
            If btnNovi.Enabled = False Then Exit Sub
            LockBasicWindow(True)
        End If
        ClearFields()
        ClearSta()
        btnSnimi.Visible = True

        ' dtSta is unbound and disposed, so the line grid starts empty.
        GCSta.DataSource = Nothing
        If Not dtSta Is Nothing Then
            dtSta.Dispose()
            dtSta = Nothing
        End If
        txtBrojRacuna.Select()
        txtBrojRacuna.Focus()

        isNew = True
        myRowIndex = 0
        ZagID = -1
        staID = NewInt()

        clZag = New classRMZag
        lblBrojKalk.Text = clZag.DajMiNoviBrojDokumenta(1, GetUser().UserGodina, VrsteDokumenata.VeleprodajneKalkulacije)
        clZag.Dispose()

    End Sub

    ''' <summary>
    ''' Loads the focused header by its RMZ_ID through UF_Load and uses the first returned table.
    ''' Row 0 supplies the header fields, and every row supplies one line for dtSta. Returned error
    ''' text produces a warning and stops before the window changes. An exception aborts the channel
    ''' and is reported through GlobalServiceMessage.
    ''' </summary>
    Private Sub Izmjeni()
        If btnIzmjeni.Enabled = False Then Exit Sub
        If GView.FocusedRowHandle < 0 Then Exit Sub
        Dim myErr As String = ""
        Dim dtRMZ As New DataTable
        Dim myRowIndexLoad As Integer = 0

        ZagID = CType(GView.GetRowCellValue(GView.FocusedRowHandle, colRMZ_ID), Integer)

        Dim _CLD As New LineWin.CloudGK.CloudGKClient
        _CLD.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        _CLD.ClientCredentials.UserName.Password = gAutoLoginPassword
        _CLD.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Try
            dtRMZ = _CLD.UF_Load(gFirmaGUID, ZagID, myErr).Tables(0)
            ' Close runs only after a successful call; the Catch uses Abort, because a faulted WCF
            ' channel cannot be closed normally.
            _CLD.Close()

            If Not String.IsNullOrEmpty(myErr) Then
                WarningMessage(myErr)
                Exit Sub
            End If
        Catch ex As Exception
            _CLD.Abort()
            GlobalServiceMessage("UlazneFaktureForm", ex.ToString)
        End Try

        ClearFields()
        ClearSta()
        ' With myPRIKAZ 0 the save button is shown; with any other value the document opens
        ' without it.
        If myPRIKAZ = 0 Then
            btnSnimi.Visible = True
        Else
            btnSnimi.Visible = False
        End If
        GCSta.DataSource = Nothing
        If Not dtSta Is Nothing Then
            dtSta.Clear()
        End If

        LockBasicWindow(True)

        isNew = False
        ' The focused grid handle is kept in myRowIndex for code working on this edit.
        myRowIndex = GView.FocusedRowHandle
        staID = NewInt()

        ' An empty result leaves the edit view open with cleared fields.
        If dtRMZ.Rows.Count <= 0 Then Exit Sub

        lblBrojKalk.Text = dtRMZ.Rows(0)("RMZ_DOK")
        txtBrojRacuna.Text = dtRMZ.Rows(0)("RMZ_DOKPRATECI")
        txtDobavljac.Text = dtRMZ.Rows(0)("RMZ_PARTNER")
        txtObrJed.Text = dtRMZ.Rows(0)("RMZ_OBRJED")
        ' Dates go through FMDT as short dates and amounts through FMDec with 2 decimals. The two
        ' nullable fields go through NullToPrazno, and the order value is also trimmed.
        deDatum.EditValue = FMDT(dtRMZ.Rows(0)("RMZ_DATDOK"), DateFormat.ShortDate)
        deDPO.EditValue = FMDT(dtRMZ.Rows(0)("RMZ_DPO"), DateFormat.ShortDate)
        ceIznosSaPDV.EditValue = FMDec(dtRMZ.Rows(0)("RMZ_FAKIZNOS"), 2)
        cePDVDa.EditValue = FMDec(dtRMZ.Rows(0)("RMZ_PDVDA"), 2)
        cePDVNe.EditValue = FMDec(dtRMZ.Rows(0)("RMZ_PDVNE"), 2)

        lbnDobavljac.Text = dtRMZ.Rows(0)("P_NAZIV")
        lbnObrJed.Text = dtRMZ.Rows(0)("OJ_NAZIV")
        txtOznaka.Text = NullToPrazno(dtRMZ.Rows(0)("RMZ_POS_SIFRAOSIGURANJA"))
        myNaruzba = NullToPrazno(dtRMZ.Rows(0)("RMZ_NARUDZBA")).Trim

        Dim dRow As DataRow
        PripremiGridStavki()
        ' Maps service columns to line grid columns: RMS_SIFRA to SIFRA, ART_NAZIV to NAZIV,
        ' RMS_ULAZ to KOL and RMS_ULAZVPV to IZNOS.
        For myRowIndexLoad = 0 To dtRMZ.Rows.Count - 1
            dRow = dtSta.NewRow
            dRow("RMS_ID") = dtRMZ.Rows(myRowIndexLoad)("RMS_ID")
            dRow("SIFRA") = dtRMZ.Rows(myRowIndexLoad)("RMS_SIFRA")
            dRow("NAZIV") = dtRMZ.Rows(myRowIndexLoad)("ART_NAZIV")
            dRow("KOL") = dtRMZ.Rows(myRowIndexLoad)("RMS_ULAZ")
            dRow("IZNOS") = dtRMZ.Rows(myRowIndexLoad)("RMS_ULAZVPV")
            dtSta.Rows.Add(dRow)
        Next
        GCSta.DataSource = dtSta
    End Sub

    ''' <summary>
    ''' Deletes the focused header after a Yes to a prompt that shows its ID and RMZ_DOKPRATECI
    ''' value. UF_Brisi returns error text. Non-empty text or an exception ends the method with the
    ''' grid untouched. On success the DataRow is removed from dtZag, and the row above gets
    ''' selection and focus. For example, deleting handle 3 moves focus to handle 2, while deleting
    ''' handle 0 leaves focus to the grid.
    ''' </summary>
    Private Sub Brisi()
        If btnBrisi.Enabled = False Then Exit Sub
        If GView.RowCount = 0 Then Exit Sub
        If GView.FocusedRowHandle < 0 Then
            WarningMessage(LR(176, -1))
            Exit Sub
        End If
        Dim myID As Integer = CType(GView.GetRowCellValue(GView.FocusedRowHandle, colRMZ_ID), Integer)
        ' myRowIndex is reset before the prompt and set to the focused handle only after Yes.
        myRowIndex = 0
        Dim msgErr As String = ""
        ShowYesNo(LR(2362, -1) & " " & myID & " - " & GView.GetRowCellValue(GView.FocusedRowHandle, colRMZ_DOKPRATECI), "", LR(21, -1), False)
        If gYesNo = ENUM_YES_NO.NO Then Exit Sub
        myRowIndex = GView.FocusedRowHandle
        Dim _CLD As New LineWin.CloudGK.CloudGKClient
        _CLD.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        _CLD.ClientCredentials.UserName.Password = gAutoLoginPassword
        _CLD.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Try
            msgErr = _CLD.UF_Brisi(gFirmaGUID, myID)
            _CLD.Close()
        Catch ex As Exception
            _CLD.Abort()
            GlobalServiceMessage(Me.GetType.Name & "-" & System.Reflection.MethodInfo.GetCurrentMethod.Name, ex.ToString())
            Exit Sub
        End Try
        ' Error text from the service ends the method here without a message.
        If Not String.IsNullOrEmpty(msgErr) Then Exit Sub
        dtZag.Rows.Remove(GView.GetDataRow(myRowIndex))
        GControl.RefreshDataSource()
        If myRowIndex > 0 And GView.RowCount > 0 Then
            GView.ClearSelection()
            GView.SelectRow(myRowIndex - 1)
            GView.FocusedRowHandle = myRowIndex - 1
        End If
    End Sub

    'Upitnici obrada
    Private Sub Knjizi()
        ' Requires online mode, a non-empty grid, a usable focused handle, an enabled btnKnjizi
        ' and a DefKontoPretporeza value, which option 3 can set. Each selected data row adds its
        ' RMZ_ID, and a selected group row adds the IDs of all its children. intGodina takes the
        ' year of the last collected date and stays 2013 only when nothing is collected.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            WarningMessage(LR(2746, -1))
            Exit Sub
        End If
        If GView.RowCount = 0 Then Exit Sub
        If GView.FocusedRowHandle = Int32.MinValue Or GView.FocusedRowHandle = -2147483646 Then Exit Sub
        If btnKnjizi.Enabled = False Then Exit Sub

        If String.IsNullOrEmpty(DefKontoPretporeza) Then
            WarningMessage(LR(176, -1) & " " & LR(145, -1) & " " & LR(1983, -1))
            Exit Sub
        End If

        Dim arrKnjizi As List(Of String) = New List(Of String)
        Dim intSelectedRowHandle As Integer
        Dim intGodina As Int16 = 2013
        For Each intSelectedRowHandle In GView.GetSelectedRows
            If GView.IsGroupRow(intSelectedRowHandle) = False Then
                If GView.IsValidRowHandle(intSelectedRowHandle) Then
                    arrKnjizi.Add(GView.GetRowCellValue(intSelectedRowHandle, colRMZ_ID))
                    intGodina = Year(CType(GView.GetRowCellValue(intSelectedRowHandle, colRMZ_DATDOK), DateTime))
                End If
            Else
                For myIndex As Integer = 0 To GView.GetChildRowCount(intSelectedRowHandle) - 1
                    arrKnjizi.Add(GView.GetRowCellValue(GView.GetChildRowHandle(intSelectedRowHandle, myIndex), colRMZ_ID))
                    intGodina = Year(CType(GView.GetRowCellValue(GView.GetChildRowHandle(intSelectedRowHandle, myIndex), colRMZ_DATDOK), DateTime))
                Next
            End If
        Next

        ' The dialog gets the ID array, the table from PripremiDTKnjizenja and
        ' RepopulateNakonKnjizenja as its callback. Using disposes it when ShowDialog returns.
        Using frmKnjizenja As New KnjizenjeRobnoForm
            frmKnjizenja.myPosiljalac = VrsteDokumenata.VeleprodajneKalkulacije
            frmKnjizenja.mySkladiste = -1
            frmKnjizenja.PrijedlogGodine = intGodina
            frmKnjizenja.nizKnjizi = arrKnjizi.ToArray
            frmKnjizenja.DTKnjizenja = PripremiDTKnjizenja()
            frmKnjizenja.SetProknjizenoCallBack = New KnjizenjeDelegat(AddressOf RepopulateNakonKnjizenja)
            frmKnjizenja.ShowDialog(Me)
        End Using

        ' BeginInvoke runs OsvjeziToDo on a thread-pool thread without waiting for it.
        Dim clkToDo As New ToDoDelegat(AddressOf OsvjeziToDo)
        clkToDo.BeginInvoke(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Builds one row for every data row in the grid, not only the selected ones, so the dialog
    ''' receives the full list. SKLADISTE1 is fixed at 1, SKLADISTE2 at 0 and OTACID_BF at "0".
    ''' AcceptChanges marks the rows unchanged before the table is handed over.
    ''' </summary>
    Private Function PripremiDTKnjizenja() As DataTable
        Dim xDT As New DataTable
        xDT.Columns.Add("ID", GetType(Integer))
        xDT.Columns.Add("DOK", GetType(String))
        xDT.Columns.Add("DATDOK", GetType(DateTime))
        xDT.Columns.Add("PARTNER", GetType(String))
        xDT.Columns.Add("PARTNERNAZIV", GetType(String))
        xDT.Columns.Add("SKLADISTE1", GetType(Short))
        xDT.Columns.Add("SKLADISTE2", GetType(Short))
        xDT.Columns.Add("OTACID_BF", GetType(String))

        Dim dRow As DataRow
        ' Groups are expanded first so that RowCount also covers data rows inside collapsed
        ' groups.
        GView.ExpandAllGroups()
        For i As Integer = 0 To GView.RowCount - 1
            If GView.IsGroupRow(i) = False Then
                If GView.IsValidRowHandle(i) Then
                    dRow = xDT.NewRow
                    dRow("ID") = GView.GetRowCellValue(i, colRMZ_ID)
                    dRow("DOK") = GView.GetRowCellValue(i, colRMZ_DOK)
                    dRow("DATDOK") = GView.GetRowCellValue(i, colRMZ_DATDOK)
                    dRow("PARTNER") = GView.GetRowCellValue(i, colRMZ_PARTNER)
                    dRow("PARTNERNAZIV") = GView.GetRowCellValue(i, colPARTNERNAZIV)
                    dRow("SKLADISTE1") = 1
                    dRow("SKLADISTE2") = 0
                    dRow("OTACID_BF") = 0
                    xDT.Rows.Add(dRow)
                End If
            End If
        Next
        xDT.AcceptChanges()

        Return xDT
    End Function


    ''' <summary>
    ''' Receives the table of returned rows and, for an empty table, changes nothing. isLoading is
    ''' set while the grid changes so that cboOpcije_EditValueChanged ignores events, and the years
    ''' combo is rebuilt. After removal, selection is restored relative to the last deleted handle.
    ''' For example, if handle 5 was last deleted and focus is now on 3, row 3 is selected. If focus
    ''' is on 7, row 5 is selected and focused.
    ''' </summary>
    Private Sub RepopulateNakonKnjizenja(ByVal xDT As DataTable)
        If xDT.Rows.Count = 0 Then Exit Sub

        'Ovdje obrisati sve stavke koje su proknjizene iz grida

        isLoading = True

        PopulateCboGodina()

        Dim mySelRowHandle As Integer
        For i As Integer = 0 To xDT.Rows.Count - 1
            ' Scans from the bottom so that deleting a row does not shift handles still to be
            ' checked; mySelRowHandle keeps the last deleted handle.
            For j As Integer = GView.RowCount - 1 To 0 Step -1
                If xDT.Rows(i).Item("ID") = GView.GetRowCellValue(j, colRMZ_ID) Then
                    mySelRowHandle = j
                    GView.DeleteRow(j)
                End If
            Next
        Next

        isLoading = False

        If Not xDT Is Nothing Then
            xDT.Clear()
            xDT.Dispose()
        End If

        GView.ClearSelection()
        If GView.RowCount > 0 Then
            If GView.FocusedRowHandle = Int32.MinValue Then Exit Sub
            If mySelRowHandle = GView.FocusedRowHandle Then
                GView.SelectRow(mySelRowHandle)
            Else
                If mySelRowHandle > GView.FocusedRowHandle Then
                    GView.SelectRow(GView.FocusedRowHandle)
                Else
                    GView.SelectRow(mySelRowHandle)
                    GView.FocusedRowHandle = mySelRowHandle
                End If
            End If
        End If

    End Sub

#End Region

#Region "OPCIJE"

    ''' <summary>
    ''' Fills the options combo with IDs 0 to 4, which cboOpcije_EditValueChanged dispatches on. ID
    ''' 3's caption uses the same resource texts as the pretax account prompt.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim xDT As New DataTable("Opcije")
        Dim NewRow As DataRow

        xDT.Columns.Add("ID", Type.GetType("System.Int16"))
        xDT.Columns.Add("Naziv", Type.GetType("System.String"))

        NewRow = xDT.NewRow()
        NewRow("ID") = 0
        NewRow("Naziv") = LR(61, -1)
        xDT.Rows.Add(NewRow)

        NewRow = xDT.NewRow()
        NewRow("ID") = 1
        NewRow("Naziv") = LR(62, -1)
        xDT.Rows.Add(NewRow)

        NewRow = xDT.NewRow()
        NewRow("ID") = 2
        NewRow("Naziv") = LR(138, -1)
        xDT.Rows.Add(NewRow)

        NewRow = xDT.NewRow()
        NewRow("ID") = 3
        NewRow("Naziv") = LR(145, -1) & " " & LR(1983, -1)
        xDT.Rows.Add(NewRow)

        NewRow = xDT.NewRow()
        NewRow("ID") = 4
        NewRow("Naziv") = "Copy"
        xDT.Rows.Add(NewRow)

        cboOpcije.Properties.DataSource = xDT
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"
        Dim colBrojDokumenta As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(colBrojDokumenta)
    End Sub

    ''' <summary>
    ''' Skips while isLoading is set, then runs the chosen action. Resetting EditValue to Nothing at
    ''' the end raises this event again, and the Nothing check ends that second call at once.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading Then Exit Sub
        Dim myID As Object = CType(cboOpcije.EditValue, Object)
        If myID Is Nothing Then Exit Sub
        Select Case myID.ToString
            Case "0"
                SaveUserSettings()
            Case "1"
                DeleteUserSettings()
            Case "2"
                ' Opens the column chooser to the right of the grid and below its top edge.
                GView.ColumnsCustomization(New System.Drawing.Point(GControl.Width + Left, Top + GControl.Top + 300))
            Case "3"
                Dim myKontoPrijeporez As String = ""
                Dim myErr As String = ""
                Dim myDefaultValueKonto As String = DefKontoPretporeza

                ' The prompt is prefilled with a fixed default when no account is set yet.
                If String.IsNullOrEmpty(DefKontoPretporeza) Then myDefaultValueKonto = "2700"

                myKontoPrijeporez = InputBox("Unesite " & LR(145, -1) & " " & LR(1983, -1), "lorneTra-EDI", myDefaultValueKonto)
                ' An empty reply, as from Cancel, saves nothing.
                If NullToPrazno(myKontoPrijeporez) = "" Then Exit Select

                Dim _CLD As New LineWin.CloudGK.CloudGKClient
                _CLD.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                _CLD.ClientCredentials.UserName.Password = gAutoLoginPassword
                _CLD.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
                Try
                    ' The local value changes before the service call, so it stays changed even
                    ' when the save returns an error or throws.
                    DefKontoPretporeza = myKontoPrijeporez
                    myErr = _CLD.UF_KontoPretPorez_Snimi(gFirmaGUID, myKontoPrijeporez)
                    _CLD.Close()

                    If myErr <> "" Then
                        WarningMessage(myErr)
                    End If
                Catch ex As Exception
                    GlobalServiceMessage(Me.GetType.Name & "-" & System.Reflection.MethodInfo.GetCurrentMethod.Name, ex.ToString())
                End Try
            Case "4"
                Copy_Paste()

        End Select
        cboOpcije.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' Asks UlazneFakture_Copy_Paste to copy the header whose RMZ_ID is focused. On success the
    ''' header grid is reloaded through PopulateGridZaglavlja. Returned error text or an exception
    ''' shows a message and skips the reload.
    ''' </summary>
    Private Sub Copy_Paste()
        Dim _CLD As New LineWin.CloudGK.CloudGKClient
        _CLD.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        _CLD.ClientCredentials.UserName.Password = gAutoLoginPassword
        _CLD.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim myErr As String = ""
        Try
            myErr = _CLD.UlazneFakture_Copy_Paste(gFirmaGUID, CInt(GView.GetFocusedRowCellValue(colRMZ_ID)))
            _CLD.Close()
            If myErr <> "" Then
                WarningMessage(myErr)
                Exit Sub
            End If
        Catch ex As Exception
            GlobalServiceMessage(Me.GetType.Name & "-" & System.Reflection.MethodInfo.GetCurrentMethod.Name, ex.ToString())
            Exit Sub
        End Try

        PopulateGridZaglavlja()
    End Sub

#End Region

End Class
