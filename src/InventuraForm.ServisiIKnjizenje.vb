' Runs the inventory form's menu actions: printing reports, running stock services, posting
' documents and restoring saved layouts. The focused row of the header grid GVZag supplies the
' document ID, number, date and store for each action. The item grid GVSta's sorting, grouping and
' filter are turned into an SQL sort string, a grouping flag and an ID list for the reports.
' Posting collects the selected header IDs and opens a posting dialog, which calls back
' RepopulateNakonKnjizenja to remove the posted rows and refocus the grid. The fields _Konto,
' _vrstaDokumenta, _vrstaSkladista and isLoading are shared with the rest of the form.
Imports LineWin.modPomocneFunkcije
Imports System.Data.SqlClient
Imports LineWin.modConstants
Imports LineWin.modMain
Imports LineWin.ClsOstalo

Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraReports.UI
Partial Public Class InventuraForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Menu metode"

    ''' <summary>
    ''' Prints or previews a document for the focused header, picked by Vrsta. Besides the codes in
    ''' the note below, 3 opens the label dialog and 4 prints the list report with its last flag set
    ''' to True. Any other code returns without output.
    ''' </summary>
    Private Sub PrintajPopratneDokumente(ByVal Vrsta As Short)
        'NAPOMENA!!!!!!!!
        'Vrsta printa: 0-Lista,1-Lista sa marzo,2-LabeleSPotpisom,11-zapisnik,101-"TabelaA",102-"TabelaB"

        If btnPrint.Enabled = False Then Exit Sub

        ' With no item rows visible there is nothing to print, so the method stops before reading
        ' any header value.
        If GVSta.RowCount = 0 Then Exit Sub
        Dim mFaz As String = ""
        ' The header ID is kept as a string for the label dialog and converted with CInt for the
        ' report constructors.
        mFaz = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID).ToString
        Dim mSort As String = ""
        Dim mFieldName As String = ""
        Dim mSortOrder As String = ""
        Dim mGroup As Boolean = False

        Dim i As Integer


        ' Each sorted grid column is mapped to its SQL expression and passed to KreirajSort with
        ' mSort. For example, a grid sorted by ART_NAZIV descending yields
        ' "dbo.tblArtikli.ART_NAZIV DESC".
        If GVSta.SortedColumns.Count > 0 Then
            For i = 0 To GVSta.SortedColumns.Count - 1 Step 1
                mFieldName = GVSta.SortedColumns.Item(i).FieldName
                mSortOrder = GVSta.SortedColumns.Item(i).SortOrder.ToString
                ' SortOrder.ToString gives the enum name; only "Ascending" maps to ASC and every
                ' other value maps to DESC.
                If mSortOrder = "Ascending" Then
                    mSortOrder = "ASC"
                Else
                    mSortOrder = "DESC"
                End If
                Select Case mFieldName
                    ' A column with no field name, or one not listed below, falls back to item ID
                    ' ascending.
                    Case ""
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", mSort)
                    Case "RMS_SIFRA"
                        KreirajSort("dbo.tblArtikli.ART_SIFRA " & mSortOrder, mSort)
                    Case "ART_KATBR"
                        KreirajSort("dbo.tblArtikli.ART_KATBR " & mSortOrder, mSort)
                    Case "ART_NAZIV"
                        KreirajSort("dbo.tblArtikli.ART_NAZIV " & mSortOrder, mSort)
                    Case "ART_JM"
                        KreirajSort("dbo.tblArtikli.ART_JM " & mSortOrder, mSort)
                    Case "ART_GRUPA"
                        KreirajSort("dbo.tblArtikli.ART_GRUPA " & mSortOrder, mSort)
                    Case "AGP_NAZIV"
                        KreirajSort("dbo.tblArtGrupe.AGP_NAZIV " & mSortOrder, mSort)
                    Case "RMS_ULAZ"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZ " & mSortOrder, mSort)
                    Case "RMS_IZLAZ"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZ " & mSortOrder, mSort)
                    Case "RMS_FC"
                        KreirajSort("dbo.tblRMSta.RMS_FC " & mSortOrder, mSort)
                    Case "RMS_NC"
                        KreirajSort("dbo.tblRMSta.RMS_NC " & mSortOrder, mSort)
                    Case "RMS_MARZA"
                        KreirajSort("dbo.tblRMSta.RMS_MARZA " & mSortOrder, mSort)
                    Case "RMS_VPC"
                        KreirajSort("dbo.tblRMSta.RMS_VPC " & mSortOrder, mSort)
                    Case "RMS_MPC"
                        KreirajSort("dbo.tblRMSta.RMS_MPC " & mSortOrder, mSort)
                    Case "RMS_POPUSTPOS"
                        KreirajSort("dbo.tblRMSta.RMS_POPUSTPOS " & mSortOrder, mSort)
                    Case "RMS_POPUSTV"
                        KreirajSort("dbo.tblRMSta.RMS_POPUSTV " & mSortOrder, mSort)
                    Case "RMS_ULAZNV"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZNV " & mSortOrder, mSort)
                    Case "RMS_ULAZVPV"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZVPV " & mSortOrder, mSort)
                    Case "RMS_ULAZMPV"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZMPV " & mSortOrder, mSort)
                    Case "Visak"
                        ' Visak, Manjak and Nivelacija are read from text columns, so they are
                        ' cast to Decimal to sort by number rather than by text ("10" after "9").
                        KreirajSort("CAST(dbo.tblRMSta.RMS_DODATNIOPIS AS Decimal(18,6)) " & mSortOrder, mSort)
                    Case "Manjak"
                        KreirajSort("CAST(dbo.tblRMSta.RMS_POS_DOKTOR AS Decimal(18,6)) " & mSortOrder, mSort)
                    Case "Nivelacija"
                        KreirajSort("CAST(dbo.tblRMSta.RMS_ZAVISNI_NIV AS Decimal(18,6)) " & mSortOrder, mSort)
                    Case Else
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", mSort)
                End Select
            Next
        Else
            ' With no sorted columns, items are ordered by ID ascending.
            mSort = "dbo.tblRMSta.RMS_ID ASC"
        End If

        ' The grouping flag is passed to every report constructor below.
        If GVSta.GroupCount > 0 Then mGroup = True

        Dim mySelId As DataSet = Nothing
        ' When a grid filter is active, the IDs of the visible item rows go into table "Stavke" of
        ' DataSet "StavkeDS". Group rows are skipped. With no filter, mySelId stays Nothing.
        If Not GVSta.ActiveFilter.IsEmpty Then
            Dim dtSelekcijaStavki As DataTable
            dtSelekcijaStavki = New DataTable("Stavke")
            dtSelekcijaStavki.Columns.Add("ID", GetType(Integer))

            For i = 0 To GVSta.RowCount - 1
                If GVSta.IsGroupRow(i) = False Then
                    Dim drw As DataRow
                    drw = dtSelekcijaStavki.NewRow
                    drw("ID") = GVSta.GetRowCellValue(i, colRMS_ID)
                    dtSelekcijaStavki.Rows.Add(drw)
                End If
            Next i
            mySelId = New DataSet("StavkeDS")
            mySelId.Tables.Add(dtSelekcijaStavki)
        End If

        ' mTabView is 1 only for code 11 and 0 otherwise.
        Dim mTabView As Short = 0
        If Vrsta = 1 Then
            mTabView = 0
        ElseIf Vrsta = 11 Then
            mTabView = 1
        End If

        ' mTabVrsta is 1 for code 101, 2 for code 102 and 0 otherwise. For example, Vrsta 102
        ' gives mTabView 0 and mTabVrsta 2.
        Dim mTabVrsta As Short = 0
        If Vrsta = 101 Then
            mTabVrsta = 1
        ElseIf Vrsta = 102 Then
            mTabVrsta = 2
        End If
        Select Case Vrsta
            Case 0
                ' Codes 0 and 4 build the same list report and differ only in the final Boolean
                ' argument.
                Dim InvListe As New RMInvListaReport(CInt(mFaz), _vrstaDokumenta, mSort, GVZag.GetFocusedRowCellValue(colRMZ_DOK), GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), _Konto, mySelId, mGroup, False)
                ' Each report opens in a ribbon preview window that is brought in front of this
                ' form.
                Dim pt As New ReportPrintTool(InvListe)
                pt.ShowRibbonPreview()
                pt.PreviewRibbonForm.BringToFront()


            Case 1, 11
                ' Codes 1 and 11 both use report mode 1 and differ only in mTabView.
                Dim InventuraL2 As New RMInventuraLReport(CInt(mFaz), _vrstaDokumenta, mSort, GVZag.GetFocusedRowCellValue(colRMZ_DOK), GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), _Konto, 1, mySelId, mGroup, mTabView, mTabVrsta, GVZag.GetFocusedRowCellValue(colRMZ_NAPOMENA))
                Dim pt As New ReportPrintTool(InventuraL2)
                pt.ShowRibbonPreview()
                pt.PreviewRibbonForm.BringToFront()


            Case 2
                ' Code 2 uses report mode 2 with tab view and tab kind both fixed at 0.
                Dim InventuraL2 As New RMInventuraLReport(CInt(mFaz), _vrstaDokumenta, mSort, GVZag.GetFocusedRowCellValue(colRMZ_DOK), GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), _Konto, 2, mySelId, mGroup, 0, 0, GVZag.GetFocusedRowCellValue(colRMZ_NAPOMENA))
                Dim pt As New ReportPrintTool(InventuraL2)
                pt.ShowRibbonPreview()
                pt.PreviewRibbonForm.BringToFront()

            Case 3
                ' The label dialog receives only the sort string, TKM, header ID and store type;
                ' the filter ID list and grouping flag are not passed.
                Using dForm As New RMLabeleUpitnaForm
                    dForm.mySort = mSort
                    dForm.myTKM = GVZag.GetFocusedRowCellValue(colRMZ_TKM)
                    dForm.myFAZ = mFaz
                    dForm.myVS = _vrstaSkladista
                    dForm.ShowDialog(Me)
                End Using
                'Poziv forme za izbor opcija.


            Case 4
                Dim InvListe As New RMInvListaReport(CInt(mFaz), _vrstaDokumenta, mSort, GVZag.GetFocusedRowCellValue(colRMZ_DOK), GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), _Konto, mySelId, mGroup, True)
                Dim pt As New ReportPrintTool(InvListe)
                pt.ShowRibbonPreview()
                pt.PreviewRibbonForm.BringToFront()
            Case 101, 102
                ' Codes 101 and 102 also use report mode 1, differing from each other only in
                ' mTabVrsta.
                Dim InventuraL2 As New RMInventuraLReport(CInt(mFaz), _vrstaDokumenta, mSort, GVZag.GetFocusedRowCellValue(colRMZ_DOK), GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), _Konto, 1, mySelId, mGroup, mTabView, mTabVrsta, GVZag.GetFocusedRowCellValue(colRMZ_NAPOMENA))
                Dim pt As New ReportPrintTool(InventuraL2)
                pt.ShowRibbonPreview()
                pt.PreviewRibbonForm.BringToFront()
            Case Else
                Exit Sub
        End Select

    End Sub

    ''' <summary>
    ''' Loads articles with their book stock into the focused inventory document as of its date. A
    ''' non-empty returned string is an error and is shown as a warning. An empty result means
    ''' success, and the item grid is reloaded.
    ''' </summary>
    Private Sub Servis_DonosArtikalaSaKnjigStanjem()
        Dim strErrmess As String = ""
        strErrmess = classServisiRM.Inventure_DonosKnjigovodstvenihSifri(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), _Konto, _vrstaSkladista)
        If Not String.IsNullOrEmpty(strErrmess) Then
            WarningMessage(strErrmess)
        Else
            PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID), _vrstaSkladista)
        End If
    End Sub

    Private Sub Servis_SpajanjeSifriAzuriranjeStanja()
        Dim strErrmess As String = ""
        ' The service gets a copy of the item grid's table, so the grid's own table is left as it
        ' is while the service runs. Error text goes to MyNotePad instead of a warning box.
        strErrmess = classServisiRM.Inventure_SpajanjeSifriAzuriranjeStanja_LocalProcessing(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), _Konto, _vrstaSkladista, CType(GCSta.DataSource, DataTable).Copy)
        If Not String.IsNullOrEmpty(strErrmess) Then
            MyNotePad(strErrmess)
        Else
            PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID), _vrstaSkladista)
        End If
    End Sub

    Private Sub Servis_ExportDeklaracija(ByVal SaKol As Boolean)
        ' Exports declarations for the focused document; SaKol is passed through unchanged.
        classServisiRM.Servis_ExportDeklaracija(CInt(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)), SaKol, _vrstaDokumenta, GVZag.GetFocusedRowCellValue(colRMZ_TKM))
    End Sub

    Private Sub Servis_MobilniCitaci()

    End Sub

    ''' <summary>
    ''' Opens the auxiliary-document service dialog for a store. The store comes from _Konto when it
    ''' is set, otherwise from the focused header. For example, _Konto 0 with header store 5 gives
    ''' mSklad 5 and mRMZID 0.
    ''' </summary>
    Private Sub Servis_IzPomDok()
        Dim mSklad As Short = 0
        Dim mRMZID As Integer = 0

        If _Konto = 0 Then
            mSklad = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
        Else
            mSklad = _Konto

        End If
        ' Without a store there is nothing to work on, so the dialog is not shown.
        If mSklad = 0 Then
            Exit Sub
        End If
        ' A header ID is passed only in single-store mode (_Konto non-zero); otherwise 0 is
        ' passed.
        If _Konto <> 0 Then
            mRMZID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        Else
            mRMZID = 0
        End If

        Using KtoForm As New PomDokServis
            KtoForm.myVD = _vrstaDokumenta
            KtoForm.myVS = _vrstaSkladista
            KtoForm.mySklad = mSklad
            ' The dialog calls back PopulateCallbackPuni, which reloads the header grid.
            KtoForm.myCallBack = AddressOf PopulateCallbackPuni
            KtoForm.myZagID = mRMZID
            KtoForm.myDT = GCZag.DataSource
            KtoForm.ShowDialog(Me)
        End Using
    End Sub
    ''' <summary>
    ''' ZagID is not used; the whole header grid is reloaded.
    ''' </summary>
    Private Sub PopulateCallbackPuni(ByVal ZagID As Integer)
        PopulateGridZagPrekoKlaseAsync()
    End Sub
#End Region
#Region "Knjiženje"
    ''' <summary>
    ''' Posts the selected inventory documents through the posting dialog. The guards run in order:
    ''' the offline warning, an empty grid, an invalid or filter-row focus, and a disabled button.
    ''' </summary>
    Private Sub Knjizi()


        If gOnlineOffLine = OnlineOffLine.OffLine Then
            WarningMessage(LR(2746, -1))
            Exit Sub
        End If
        If GVZag.RowCount = 0 Then Exit Sub
        If GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub
        If btnKnjizi.Enabled = False Then Exit Sub

        ' This second state check exits silently for any state other than OnLine.
        If gOnlineOffLine <> OnlineOffLine.OnLine Then
            Exit Sub
        End If

        'Provjera broja dozvoljenih aktivacija programa
        If MoguLiDodatiRekord() = 1 Then
            ' When the activation limit is reached, the user is warned and the application ends
            ' right away.
            WarningMessage(LR(1010, -1) & vbNewLine & LR(1011, -1) & vbNewLine & vbNewLine & LR(735, -1))
            Application.Exit()
            End
        End If


        Dim mIdList As New List(Of String)
        Dim mSRP As Integer
        ' The default year is used only when no selected row supplies a date. Otherwise the year
        ' of the last row processed wins.
        Dim mGod As Short = 2013

        ' A selected group row contributes every child row. Other selected handles are added only
        ' if they are valid.
        Dim SelektiraniIdevi() As Integer = GVZag.GetSelectedRows()
        For Each SelektiraniId As Integer In SelektiraniIdevi
            mSRP = SelektiraniId
            If GVZag.IsGroupRow(mSRP) = True Then
                Dim iRowHandle As Integer
                For iRowHandle = 0 To GVZag.GetChildRowCount(mSRP) - 1
                    mIdList.Add(GVZag.GetRowCellValue(GVZag.GetChildRowHandle(mSRP, iRowHandle), colRMZ_ID))
                    mGod = Year(GVZag.GetRowCellValue(GVZag.GetChildRowHandle(mSRP, iRowHandle), colRMZ_DATDOK))
                Next iRowHandle
            Else
                If GVZag.IsValidRowHandle(mSRP) = True Then
                    mIdList.Add(GVZag.GetRowCellValue(mSRP, colRMZ_ID))
                    mGod = Year(GVZag.GetRowCellValue(mSRP, colRMZ_DATDOK))
                End If
            End If
        Next
        'Ažuriraj
        Using KForm As New KnjizenjeRobnoForm
            KForm.myPosiljalac = _vrstaDokumenta
            KForm.mySkladiste = _Konto
            KForm.PrijedlogGodine = mGod
            KForm.nizKnjizi = mIdList.ToArray
            ' The posting table lists every data row in the header grid, not only the selected
            ' ones; the selected IDs are passed separately in nizKnjizi.
            KForm.DTKnjizenja = PripremiDTKnjizenja()
            ' After posting, the dialog hands back a table of posted IDs to
            ' RepopulateNakonKnjizenja.
            KForm.SetProknjizenoCallBack = AddressOf RepopulateNakonKnjizenja
            KForm.ShowDialog(Me)

        End Using

        Dim AzuriranjeAsync As ToDoDelegat = New ToDoDelegat(AddressOf OsvjeziToDo)
        AzuriranjeAsync.BeginInvoke(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Builds the header table the posting dialog expects. Partner fields are empty strings,
    ''' SKLADISTE2 is 0 and OTACID_BF holds "0".
    ''' </summary>
    Private Function PripremiDTKnjizenja() As DataTable
        Dim mdt As New DataTable
        mdt.Columns.Add("ID", GetType(Integer))
        mdt.Columns.Add("DOK", GetType(String))
        mdt.Columns.Add("DATDOK", GetType(Date))
        mdt.Columns.Add("PARTNER", GetType(String))
        mdt.Columns.Add("PARTNERNAZIV", GetType(String))
        mdt.Columns.Add("SKLADISTE1", GetType(Short))
        mdt.Columns.Add("SKLADISTE2", GetType(Short))
        mdt.Columns.Add("OTACID_BF", GetType(String))
        Dim mRndRow As DataRow
        Dim i As Integer

        ' Groups are expanded first so the handle loop reaches rows inside groups as well.
        GVZag.ExpandAllGroups()
        For i = 0 To GVZag.RowCount - 1
            If GVZag.IsGroupRow(i) = False Then
                If GVZag.IsValidRowHandle(i) = True Then
                    mRndRow = mdt.NewRow
                    mRndRow("ID") = GVZag.GetRowCellValue(i, colRMZ_ID)
                    mRndRow("DOK") = GVZag.GetRowCellValue(i, colRMZ_DOK)
                    mRndRow("DATDOK") = GVZag.GetRowCellValue(i, colRMZ_DATDOK)
                    mRndRow("PARTNER") = ""
                    mRndRow("PARTNERNAZIV") = ""
                    mRndRow("SKLADISTE1") = GVZag.GetRowCellValue(i, colRMZ_SKLADISTE)
                    mRndRow("SKLADISTE2") = 0
                    mRndRow("OTACID_BF") = 0
                    mdt.Rows.Add(mRndRow)
                End If
            End If
        Next i
        ' AcceptChanges leaves every row Unchanged before the table is handed over.
        mdt.AcceptChanges()
        Return mdt
    End Function
    ''' <summary>
    ''' Removes posted headers from the grid and restores focus and selection. It also clears and
    ''' disposes the table passed in, so the caller must not use that table afterward.
    ''' </summary>
    Private Sub RepopulateNakonKnjizenja(ByVal xDT As DataTable)
        If xDT.Rows.Count() = 0 Then Exit Sub
        Dim i As Integer
        Dim j As Integer
        Dim mid As Integer

        ' isLoading stays True while the year list is refreshed and rows are deleted, and is
        ' cleared afterward.
        isLoading = True

        PopulateCboGodina()

        For i = 0 To xDT.Rows.Count - 1
            ' Handles are scanned from last to first so a deletion does not shift handles still to
            ' be checked. mid ends up as the handle of the last matching row deleted.
            For j = GVZag.RowCount - 1 To 0 Step -1
                If xDT.Rows(i)("ID") = GVZag.GetRowCellValue(j, colRMZ_ID) Then
                    mid = j
                    GVZag.DeleteRow(j)

                End If
            Next j
        Next

        isLoading = False
        If xDT IsNot Nothing Then
            xDT.Clear()
            xDT.Dispose()
        End If
        GVZag.ClearSelection()

        If GVZag.RowCount > 0 AndAlso GVZag.FocusedRowHandle <> GridControl.InvalidRowHandle Then

            ' If focus sits on the deleted position, or a later row was removed, the focused row
            ' is selected and its items are reloaded. Otherwise mid is selected and focused. For
            ' example, deleting handle 3 of 5 leaves focus at 3, so the first branch runs.
            If mid = GVZag.FocusedRowHandle Then
                GVZag.SelectRow(mid)
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID), _vrstaSkladista)
            ElseIf mid > GVZag.FocusedRowHandle Then
                GVZag.SelectRow(GVZag.FocusedRowHandle)
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID), _vrstaSkladista)
            Else
                GVZag.SelectRow(mid)
                GVZag.FocusedRowHandle = mid
            End If

        Else
            ' With no headers left, the item grid is emptied.
            GCSta.DataSource = Nothing
        End If

        ButtonsEnabled()

    End Sub
#End Region
    ''' <summary>
    ''' Restores the header grid layout from putDoXMLFaz, then the form's start position, size,
    ''' location and splitter. Settings are read under keys of the form UserID|FormName|Key. Any
    ''' missing or unreadable setting stops the remaining ones in the Try without an error.
    ''' </summary>
    Private Sub LoadUserSettings()
        If IO.File.Exists(putDoXMLFaz) Then
            GCZag.ForceInitialize()
            GVZag.RestoreLayoutFromXml(putDoXMLFaz)
            Try
                StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|StartUp").Value1)
                ClientSize = New Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|Size").Value2))
                Location = New Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|Location").Value2))

                SCC.SplitterPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString & "|SplitterPosition").Value1)
            Catch ex As Exception
            End Try
            ' The item layout is restored only when the header layout file also exists.
            If IO.File.Exists(putDoXMLFas) Then
                GCSta.ForceInitialize()
                GVSta.RestoreLayoutFromXml(putDoXMLFas)
            End If
        End If
    End Sub
End Class
