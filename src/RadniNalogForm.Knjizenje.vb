' Prints the accompanying documents for work orders and books them, using a header grid (GVZag)
' and its item grid (GVSta). Printing reads the header and parent IDs of the focused or grouped
' header row and turns the item grid's sort columns into an SQL ORDER BY text. It then picks a
' report or a label dialog by document kind. Booking collects the IDs of the selected headers and
' passes them, with a table of all header rows, to KnjizenjeRobnoForm, which calls back
' RepopulateNakonKnjizenja so booked rows are dropped and the grid is refocused. PostaviPravo caps
' the current work order right by the right stored for a warehouse in the TLV tree.
Imports LineWin.modConstants
Imports LineWin.modMain
Imports LineWin.modPomocneFunkcije
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Partial Public Class RadniNalogForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "VarijableModula"

#End Region
#Region "Print.Dokumenti"
    ''' <summary>
    ''' Vrsta picks the document kind, and iskalkulacija is passed unchanged to the report
    ''' constructors. The method also sets the shared fields zagId and otacZagId, which stay set
    ''' after it returns.
    ''' </summary>
    Private Sub PrintajPopratneDokumente(ByVal Vrsta As Short, Optional ByVal iskalkulacija As Short = 0)
        ' Nothing is printed when printing is disabled or the item grid has no rows, so every
        ' report below has items to show.
        If btnPrint.Enabled = False OrElse GVSta.RowCount = 0 Then Return
        ' When myFazRowIndex is a group row, the IDs come from the data row that DevExpress maps
        ' to that group. Otherwise they come from the focused header row.
        If GVZag.IsGroupRow(myFazRowIndex) = True Then
            otacZagId = CType(GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colRMZ_OTAC_ID), Integer)
            zagId = CType(GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colRMZ_ID), Integer)
        Else
            otacZagId = CType(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID), Integer)
            zagId = CType(GVZag.GetFocusedRowCellValue(colRMZ_ID), Integer)
        End If
        Dim mySort As String = ""
        Dim ColumnsToSort As String = ""
        Dim sortOrder As String = ""
        ' Each sorted column of the item grid is mapped to a fully qualified database column, so
        ' the report lists items in the same order as the grid.
        If GVSta.SortedColumns.Count > 0 Then
            For i As Integer = 0 To GVSta.SortedColumns.Count - 1
                ColumnsToSort = GVSta.SortedColumns(i).FieldName
                sortOrder = GVSta.SortedColumns(i).SortOrder.ToString
                ' DevExpress gives SortOrder as an enum name, and only "Ascending" maps to ASC.
                ' Any other value becomes DESC.
                If sortOrder = "Ascending" Then
                    sortOrder = "ASC"
                Else : sortOrder = "DESC"
                End If
                ' Each grid field name is sent to the table that really holds it: article fields
                ' go to tblArtikli, group names to tblArtGrupe, and item values to tblRMSta.
                Select Case ColumnsToSort
                    Case ""
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", mySort)
                    Case "RMS_SIFRA"
                        KreirajSort("dbo.tblArtikli.ART_SIFRA " & sortOrder, mySort)
                    Case "ART_KATBR"
                        KreirajSort("dbo.tblArtikli.ART_KATBR " & sortOrder, mySort)
                    Case "ART_NAZIV"
                        KreirajSort("dbo.tblArtikli.ART_NAZIV " & sortOrder, mySort)
                    Case "ART_JM"
                        KreirajSort("dbo.tblArtikli.ART_JM " & sortOrder, mySort)
                    Case "ART_GRUPA"
                        KreirajSort("dbo.tblArtikli.ART_GRUPA " & sortOrder, mySort)
                    Case "AGP_NAZIV"
                        KreirajSort("dbo.tblArtGrupe.AGP_NAZIV " & sortOrder, mySort)
                    Case "RMS_IZLAZ"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZ " & sortOrder, mySort)
                    Case "RMS_NC"
                        KreirajSort("dbo.tblRMSta.RMS_NC " & sortOrder, mySort)
                    Case "RMS_MARZA"
                        KreirajSort("dbo.tblRMSta.RMS_MARZA " & sortOrder, mySort)
                    Case "RMS_VPC"
                        KreirajSort("dbo.tblRMSta.RMS_VPC " & sortOrder, mySort)
                    Case "RMS_MPC"
                        KreirajSort("dbo.tblRMSta.RMS_MPC " & sortOrder, mySort)
                    Case "RMS_POPUSTPOS"
                        KreirajSort("dbo.tblRMSta.RMS_POPUSTPOS " & sortOrder, mySort)
                    Case "RMS_POPUSTV"
                        KreirajSort("dbo.tblRMSta.RMS_POPUSTV " & sortOrder, mySort)
                    Case "RMS_IZLAZNV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZNV " & sortOrder, mySort)

                    Case "RMS_IZLAZVPV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZVPV " & sortOrder, mySort)

                    Case "ART_ZAMJENSKI"
                        KreirajSort("dbo.tblArtikli.ART_ZAMJENSKI " & sortOrder, mySort)
                    Case "ART_CARINSKATARIFA"
                        KreirajSort("dbo.tblArtikli.ART_CARINSKATARIFA " & sortOrder, mySort)
                    ' An unmapped field still adds a clause on RMS_ID in ascending order, so an
                    ' unknown column falls back to ID order and does not break the query.
                    Case Else
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", mySort)
                End Select
            Next i
        Else
            ' With no sorted columns the clause is set directly rather than through KreirajSort.
            mySort = "dbo.tblRMSta.RMS_ID ASC"
        End If
        ' The partner label is built only when a partner code exists, for example "1001 - name".
        ' Otherwise the report gets an empty string.
        Dim pIme As String = ""
        If String.IsNullOrEmpty(Convert.ToString(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))) = False Then
            pIme = GVZag.GetFocusedRowCellValue(colRMZ_PARTNER) & " - " & GVZag.GetFocusedRowCellValue(colPARTNERNAZIV)
        End If
        Select Case Vrsta
            ' For these kinds the method returns without printing, after the sort and the IDs have
            ' already been prepared.
            Case 5, 8, 9, 10
                Return
            Case 0
                Dim proreport As New UCD_KomentarReport(zagId, otacZagId, GVZag.GetFocusedRowCellValue(colRMZ_DOK), GVZag.GetFocusedRowCellValue(colRMZ_DATDOK))
                Dim pt As New ReportPrintTool(proreport)
                pt.ShowRibbonPreview()
            ' Kinds 1, 7 and 11 all use the work order report with the grid sort. Kind 11 differs
            ' only by the extra True argument.
            Case 1 'RADNI NALOG mora biti na istoj vrsti da bi radilo sortiranje grida
                Dim proreport As New RMRadniNalogReport(zagId, otacZagId, GVZag.GetFocusedRowCellValue(colRMZ_DOK), GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2), Vrsta, GVZag.GetFocusedRowCellValue(colRMZ_DOKPRATECI), pIme, iskalkulacija, mySort)
                Dim pt As New ReportPrintTool(proreport)
                pt.ShowRibbonPreview()
            Case 11
                Dim proreport As New RMRadniNalogReport(zagId, otacZagId, GVZag.GetFocusedRowCellValue(colRMZ_DOK), GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2), Vrsta, GVZag.GetFocusedRowCellValue(colRMZ_DOKPRATECI), pIme, iskalkulacija, mySort, True)
                Dim pt As New ReportPrintTool(proreport)
                pt.ShowRibbonPreview()
            Case 2 'Ponuda
                ' For an offer, the first argument is the value of the first warehouse column, not
                ' zagId.
                Dim proreport As New RMRadniNalogReport(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), otacZagId, GVZag.GetFocusedRowCellValue(colRMZ_DOK), GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2), Vrsta, GVZag.GetFocusedRowCellValue(colRMZ_DOKPRATECI), pIme, iskalkulacija, mySort)
                Dim pt As New ReportPrintTool(proreport)
                pt.ShowRibbonPreview()
            Case 3 'Etikete
                ' The warehouse type is looked up in the cached warehouse table by the second
                ' warehouse's key and passed to the label dialog.
                Dim vrstaSkl As Short = classSklad.cacheSklad.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2))("SKL_VRSTA_SKLADISTA")
                Using GetVrstaEtikete As New RMLabeleUpitnaForm
                    GetVrstaEtikete.mySort = mySort
                    GetVrstaEtikete.myTKM = GVZag.GetFocusedRowCellValue(colRMZ_TKM)
                    GetVrstaEtikete.myFAZ = otacZagId
                    GetVrstaEtikete.myVS = vrstaSkl
                    GetVrstaEtikete.ShowDialog(Me)
                End Using
            Case 4
                ' Kind 4 always passes 5 as the kind to the norm report, while kind 6 passes its
                ' own Vrsta. Neither norm report gets the sort clause.
                Dim proreport As New RMNormativReport(zagId, otacZagId, GVZag.GetFocusedRowCellValue(colRMZ_DOK), GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2), 5, GVZag.GetFocusedRowCellValue(colRMZ_DOKPRATECI), pIme, iskalkulacija)
                Dim pt As New ReportPrintTool(proreport)
                pt.ShowRibbonPreview()
            Case 6
                Dim proreport As New RMNormativReport(zagId, otacZagId, GVZag.GetFocusedRowCellValue(colRMZ_DOK), GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2), Vrsta, GVZag.GetFocusedRowCellValue(colRMZ_DOKPRATECI), pIme, iskalkulacija)
                Dim pt As New ReportPrintTool(proreport)
                pt.ShowRibbonPreview()
            Case 7
                Dim proreport As New RMRadniNalogReport(zagId, otacZagId, GVZag.GetFocusedRowCellValue(colRMZ_DOK), GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2), Vrsta, GVZag.GetFocusedRowCellValue(colRMZ_DOKPRATECI), pIme, iskalkulacija, mySort)
                Dim pt As New ReportPrintTool(proreport)
                pt.ShowRibbonPreview()
        End Select
    End Sub


    Private Sub PrintajKalkL()
        ' Returns when the grid is empty or the focused handle is one of two special non-data
        ' handle values.
        If GVZag.RowCount = 0 OrElse CType(GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646, Integer) Then Return
        Dim idpor As String = ""

        idpor = CType(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID), String)
        ' The calculation report is opened for the parent ID of the focused header, always sorted
        ' by item ID, with the production calculation document kind.
        Dim proreport As New RMKalkulacijeLReport(Nothing, CType(idpor, Integer), "dbo.tblRMSta.RMS_ID ASC", VrsteDokumenata.ProizvodneKalkulacije, "0", 0)
        Dim pt As New ReportPrintTool(proreport)
        pt.ShowRibbonPreview()
    End Sub

#End Region

#Region "KnjiženjeDokumenata"
    Private Sub Knjizi()
        ' Booking needs an online connection, so offline mode shows a warning and stops first.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            WarningMessage(LR(2746, -1))
            Return
        End If
        If GVZag.RowCount = 0 OrElse CType(GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646, Integer) Then Return
        If Not btnKnjizi.Enabled OrElse gOnlineOffLine <> OnlineOffLine.OnLine Then Return
        ' When MoguLiDodatiRekord returns 1, a warning is shown, and Application.Exit followed by
        ' End ends the whole program, not just this form.
        If MoguLiDodatiRekord() = 1 Then
            WarningMessage(LR(1010, -1) & vbNewLine & LR(1011, -1) & vbNewLine & vbNewLine & LR(735, -1))
            Application.Exit()
            End
        End If
        Dim nizKnjizi As New List(Of String)
        ' The year starts at 2013 and is overwritten by each collected row's document date. The
        ' suggested year therefore comes from the last row visited.
        Dim godina As Short = 2013
        Dim rowindex As Integer
        ' Selected data rows add their own ID. A selected group row adds the IDs of all its direct
        ' child rows, so booking a group books all of its headers.
        For Each rowindex In GVZag.GetSelectedRows
            If GVZag.IsGroupRow(rowindex) = False Then
                If GVZag.IsValidRowHandle(rowindex) Then
                    nizKnjizi.Add(GVZag.GetRowCellValue(rowindex, colRMZ_ID))
                    godina = Year(GVZag.GetRowCellValue(rowindex, colRMZ_DATDOK))
                End If
            Else
                For j As Integer = 0 To GVZag.GetChildRowCount(rowindex) - 1
                    nizKnjizi.Add(GVZag.GetRowCellValue(GVZag.GetChildRowHandle(rowindex, j), colRMZ_ID))
                    godina = Year(GVZag.GetRowCellValue(GVZag.GetChildRowHandle(rowindex, j), colRMZ_DATDOK))
                Next
            End If
        Next rowindex
        ' The dialog gets the sender kind, the warehouse from _Konto, the suggested year, the IDs
        ' to book, and a table of all header rows.
        Using KnjizenjeDR As New KnjizenjeRobnoForm
            KnjizenjeDR.myPosiljalac = VrsteDokumenata.RadniNalog
            KnjizenjeDR.mySkladiste = Me._Konto
            KnjizenjeDR.PrijedlogGodine = godina
            KnjizenjeDR.nizKnjizi = nizKnjizi.ToArray
            KnjizenjeDR.DTKnjizenja = PripremiDTKnjizenja()
            ' The booking form calls RepopulateNakonKnjizenja with the table of booked rows, so
            ' the grid is updated before the dialog closes.
            KnjizenjeDR.SetProknjizenoCallBack = New KnjizenjeDelegat(AddressOf Me.RepopulateNakonKnjizenja)
            KnjizenjeDR.ShowDialog(Me)
        End Using
        ' The to-do refresh starts through BeginInvoke after the dialog closes, so Knjizi returns
        ' without waiting for it.
        Dim toDoDel = New ToDoDelegat(AddressOf OsvjeziToDo)
        toDoDel.BeginInvoke(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Builds an in-memory copy of the header grid rows for the booking form. The partner columns
    ''' are left as empty strings.
    ''' </summary>
    Private Function PripremiDTKnjizenja() As DataTable
        Dim DT As New DataTable
        DT.Columns.Add("ID", GetType(Integer))
        DT.Columns.Add("DOK", GetType(String))
        DT.Columns.Add("DATDOK", GetType(Date))
        DT.Columns.Add("PARTNER", GetType(String))
        DT.Columns.Add("PARTNERNAZIV", GetType(String))
        DT.Columns.Add("SKLADISTE1", GetType(Short))
        DT.Columns.Add("SKLADISTE2", GetType(Short))
        DT.Columns.Add("OTACID_BF", GetType(String))
        ' Groups are expanded first, so rows inside collapsed groups are reached by the loop over
        ' the grid's row count.
        GVZag.ExpandAllGroups()
        For i As Integer = 0 To GVZag.RowCount - 1
            ' Group rows are skipped, so the table holds only real header records.
            If GVZag.IsGroupRow(i) = False AndAlso GVZag.IsValidRowHandle(i) Then
                Dim row As DataRow = DT.NewRow()
                row("ID") = GVZag.GetRowCellValue(i, colRMZ_ID)
                row("DOK") = GVZag.GetRowCellValue(i, colRMZ_DOK)
                row("DATDOK") = GVZag.GetRowCellValue(i, colRMZ_DATDOK)
                row("PARTNER") = ""
                row("PARTNERNAZIV") = ""
                row("SKLADISTE1") = GVZag.GetRowCellValue(i, colRMZ_SKLADISTE)
                row("SKLADISTE2") = GVZag.GetRowCellValue(i, colRMZ_SKLADISTE2)
                row("OTACID_BF") = GVZag.GetRowCellValue(i, colRMZ_OTAC_ID)
                DT.Rows.Add(row)
            End If
        Next
        ' AcceptChanges marks all added rows as unchanged, so the table reads as a snapshot and
        ' not as pending inserts.
        DT.AcceptChanges()
        Return DT

    End Function

    ''' <summary>
    ''' xDT holds the booked rows. This method removes them from the header grid, then disposes the
    ''' table it was given.
    ''' </summary>
    Private Sub RepopulateNakonKnjizenja(ByVal xDT As DataTable)
        If xDT.Rows.Count = 0 Then Exit Sub
        ' isLoading stays True only while the year list is refreshed and rows are deleted.
        isLoading = True
        PopulateCboGodina()
        Dim i, j, focusrow As Integer
        For i = 0 To xDT.Rows.Count - 1
            ' Scanning backwards keeps the not-yet-checked handles valid, because each DeleteRow
            ' shifts the handles of the rows after it.
            For j = GVZag.RowCount - 1 To 0 Step -1
                If xDT.Rows(i)("ID") = GVZag.GetRowCellValue(j, colRMZ_ID) Then
                    ' focusrow ends up holding the handle of the last deleted row and is used
                    ' below to choose which row to select.
                    focusrow = j
                    GVZag.DeleteRow(j)
                End If
            Next
        Next
        isLoading = False
        If xDT IsNot Nothing Then
            xDT.Clear()
            xDT.Dispose()
        End If
        GVZag.ClearSelection()
        ' Worked case: if focusrow is 4 and focus now sits on handle 3, the second branch selects
        ' 3 and reloads its items. If focusrow is below the focused handle, focus is moved back to
        ' focusrow instead.
        If GVZag.RowCount > 0 AndAlso GVZag.FocusedRowHandle <> Int32.MinValue Then
            If focusrow = GVZag.FocusedRowHandle Then
                GVZag.SelectRow(focusrow)
                ' When the focused handle equals focusrow, the items grid is reloaded explicitly
                ' for the header that now holds that position.
                PopulateGridStavke(CType(GVZag.GetFocusedRowCellValue(colRMZ_ID), Integer), CType(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID), Integer))
            ElseIf focusrow > GVZag.FocusedRowHandle Then
                GVZag.SelectRow(GVZag.FocusedRowHandle)
                PopulateGridStavke(CType(GVZag.GetFocusedRowCellValue(colRMZ_ID), Integer), CType(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID), Integer))
            Else
                GVZag.SelectRow(focusrow)
                GVZag.FocusedRowHandle = focusrow
            End If
        Else : GCSta.DataSource = Nothing
        End If
        ' Button states are recalculated after the grid contents change.
        ButtonsEnabled()
    End Sub

#End Region

#Region "PopuniGridTLV"

    'Postavi prava za počadno skladište u gridu prava
    Private Sub PostaviPravo(ByVal Skladiste As Short)
        ' The warehouse is looked up by SKL_ID in the rights tree. A missing node leaves PHZ at 0.
        Dim row As DevExpress.XtraTreeList.Nodes.TreeListNode = TLV.FindNodeByFieldValue("SKL_ID", Skladiste)
        Dim PHZ As Short = 0
        If Not row Is Nothing Then PHZ = CType(row.GetValue(tlvVrstaPrava), Short)
        ' The starting point is the user's work order right for the current company.
        trenutnoPravo = GetUser.UserRights(gFirmaGUID).RadniNalozi
        ' Only warehouse rights below 2 cap the user right. For example, a user right of 3 becomes
        ' 1 when PHZ is 1, stays 3 when PHZ is 2, and becomes 0 when the warehouse is not in the
        ' tree.
        If PHZ < 2 Then
            If trenutnoPravo > PHZ Then trenutnoPravo = PHZ
        End If
    End Sub

#End Region


End Class
