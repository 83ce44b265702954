' Commands for the focused document header and its items in the two grids: opening serial-number
' and price forms, copying a document, exporting, posting, reloading after posting, working out
' the user's right for a warehouse, and importing from Excel. Most routines first check the
' focused row of GVZag (headers) or GVSta (items), and many do nothing in offline mode. Posting
' runs in a particular order. Knjizi gathers the selected header IDs and builds the table from
' PripremiDTKnjizenja. The posting dialog then calls RepopulateNakonKnjizenja, which removes the
' posted headers from the grid and moves the focus.
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Mask
Imports System.ComponentModel

Partial Public Class OstaliForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Servisi"
    ''' <summary>
    ''' Ulaz picks the myTIP value and whether one item is targeted. Cases 1-3 and 7 pass myStaID =
    ''' -1, so the form works on the whole focused header. Cases 4-6 and 8 pass the focused GVSta
    ''' item's ID. Any other Ulaz, or offline mode, does nothing.
    ''' </summary>
    Private Sub Servisi(ByVal Ulaz As Int16)
        Select Case Ulaz
            Case 1
                ' Kalkulacija nabavne vrijednosti iz databaze u serijski broj - prema datumu PS
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    ' The form is shown modeless as an MDI child, so this method returns at once
                    ' after Show.
                    SetHourGlass(True)
                    Dim myForm As New EvidencijaSerBrForm With {.MdiParent = Me.MdiParent, .myTIP = 0, .myStaID = -1, .myZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), .myKonto = CType(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), Int16), .myDok = CType(GVZag.GetFocusedRowCellValue(colRMZ_DOK), String), .myDatDok = CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)), .myVD = _vrstaDokumenta}
                    myForm.Show()
                End If

            Case 2
                ' Kalkulacija nabavne vrijednosti iz databaze u serijski broj - zadnji ulaz
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    SetHourGlass(True)
                    Dim myForm As New EvidencijaSerBrForm With {.MdiParent = Me.MdiParent, .myTIP = 1, .myStaID = -1, .myZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), .myKonto = CType(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), Int16), .myDok = CType(GVZag.GetFocusedRowCellValue(colRMZ_DOK), String), .myDatDok = CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)), .myVD = _vrstaDokumenta}
                    myForm.Show()
                End If
            Case 3
                ' Kalkulacija nabavne vrijednosti iz databaze u serijski broj - po FIFO principu
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    SetHourGlass(True)
                    Dim myForm As New EvidencijaSerBrForm With {.MdiParent = Me.MdiParent, .myTIP = 2, .myStaID = -1, .myZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), .myKonto = CType(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), Int16), .myDok = CType(GVZag.GetFocusedRowCellValue(colRMZ_DOK), String), .myDatDok = CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)), .myVD = _vrstaDokumenta}
                    myForm.Show()
                End If

            Case 4
                ' Kalkulacija nabavne vrijednosti iz databaze u serijski broj - prema datumu PS
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    SetHourGlass(True)
                    Dim myForm As New EvidencijaSerBrForm With {.MdiParent = Me.MdiParent, .myTIP = 0, .myStaID = CInt(GVSta.GetFocusedRowCellValue(colRMS_ID)), .myZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), .myKonto = CType(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), Int16), .myDok = CType(GVZag.GetFocusedRowCellValue(colRMZ_DOK), String), .myDatDok = CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)), .myVD = _vrstaDokumenta}
                    myForm.Show()
                End If

            Case 5
                ' Kalkulacija nabavne vrijednosti iz databaze u serijski broj - zadnji ulaz
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    SetHourGlass(True)
                    Dim myForm As New EvidencijaSerBrForm With {.MdiParent = Me.MdiParent, .myTIP = 1, .myStaID = CInt(GVSta.GetFocusedRowCellValue(colRMS_ID)), .myZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), .myKonto = CType(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), Int16), .myDok = CType(GVZag.GetFocusedRowCellValue(colRMZ_DOK), String), .myDatDok = CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)), .myVD = _vrstaDokumenta}
                    myForm.Show()
                End If
            Case 6
                ' Kalkulacija nabavne vrijednosti iz databaze u serijski broj - po FIFO principu
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    SetHourGlass(True)
                    Dim myForm As New EvidencijaSerBrForm With {.MdiParent = Me.MdiParent, .myTIP = 2, .myStaID = CInt(GVSta.GetFocusedRowCellValue(colRMS_ID)), .myZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), .myKonto = CType(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), Int16), .myDok = CType(GVZag.GetFocusedRowCellValue(colRMZ_DOK), String), .myDatDok = CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)), .myVD = _vrstaDokumenta}
                    myForm.Show()
                End If
            Case 7
                ' Kalkulacija nabavne vrijednosti iz databaze u serijski broj - kumulativno (Serijski 4)
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    SetHourGlass(True)
                    Dim myForm As New EvidencijaSerBrForm With {.MdiParent = Me.MdiParent, .myTIP = 3, .myStaID = -1, .myZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), .myKonto = CType(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), Int16), .myDok = CType(GVZag.GetFocusedRowCellValue(colRMZ_DOK), String), .myDatDok = CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)), .myVD = _vrstaDokumenta}
                    myForm.Show()
                End If
            Case 8
                ' Kalkulacija stanja sa serijskim brojevima
                If gOnlineOffLine = OnlineOffLine.OnLine Then
                    SetHourGlass(True)
                    Dim myForm As New EvidencijaSerBrForm With {.MdiParent = Me.MdiParent, .myTIP = 3, .myStaID = CInt(GVSta.GetFocusedRowCellValue(colRMS_ID)), .myZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), .myKonto = CType(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), Int16), .myDok = CType(GVZag.GetFocusedRowCellValue(colRMZ_DOK), String), .myDatDok = CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)), .myVD = _vrstaDokumenta}
                    myForm.Show()
                End If
        End Select
    End Sub

    Private Sub ServisExportDeklaracija(ByVal Kolicinski As Boolean)
        ' Integer.MinValue is the grid's handle for "no row", so the export runs only for a real
        ' header or group row, never for the auto-filter row.
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub
        Servis_ExportDeklaracija(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), Kolicinski, _vrstaDokumenta, CStr(GVZag.GetFocusedRowCellValue(colRMZ_TKM)))
    End Sub

    Private Sub KopiranjeDokumentaServis()
        ' A negative handle means no data row is focused (group, filter or none), so there is
        ' nothing to copy.
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        If gOnlineOffLine = OnlineOffLine.OffLine Then Exit Sub
        ' prvo treba snimiti prazno zaglavlje sa novim brojem, onda se na to snimi stavka sa više količina....
        Dim myGreska As String = String.Empty
        ' staId is given zagId's value further down, before zagId is replaced by the new header's
        ' ID. That earlier value is what SnimiStaPrekoCopy receives as its source.
        Dim staId As Int32 = 0 ' ovo je PRIMARY KEY iz stavke koju cemo kopirati
        Dim novaKol As Decimal = 1
        ' prvo snimi zaglavlje
        LoadZaglavlje()
        ' After LoadZaglavlje, the date and number editors are overwritten with today and a
        ' freshly issued number. That number comes from DajMiNoviBrojDokumenta for _Konto, the
        ' current year and _vrstaDokumenta.
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        txtBroj.Text = clZag.DajMiNoviBrojDokumenta(_Konto, CType(Year(Now), Int16), _vrstaDokumenta)
        novaKol = 1
        Me.isNew = True
        With clZag
            .P02_RMZ_SKLADISTE = _Konto
            staId = zagId
            ' Partner, posting-order and parent fields are blanked and P37_RMZ_KNJIZENO is set to
            ' False, so the copy starts as an unposted document with no partner.
            .P17_RMZ_DPO = FMDT(Now, DateFormat.ShortDate)
            .P04_RMZ_DATDOK = FMDT(Now, DateFormat.ShortDate)
            .P03_RMZ_DOK = txtBroj.Text
            .P09_RMZ_VD = CShort(_vrstaDokumenta)
            clZag.P10_RMZ_PodVD = txtPodVD.Text
            .F13_PARTNERNAZIV = String.Empty
            .F08_OBRJEDNAZIV = lbnObrJed.Text
            .F14_KONTOPARNAZIV = String.Empty
            .P05_RMZ_VN = String.Empty
            .P06_RMZ_NALOG = String.Empty
            .P07_RMZ_DATNALOG = New Date
            .P08_RMZ_OBRJED = txtObrJed.Text
            .P11_RMZ_OTAC_ID = 0
            .P13_RMZ_PARTNER = String.Empty
            .P14_RMZ_KONTOPAR = String.Empty
            .P15_RMZ_PRIMALAC = String.Empty
            .P16_RMZ_PRIMALACOPIS = String.Empty
            .P24_RMZ_DOKPRATECI = txtTipDok.Text
            .P27_RMZ_RF = String.Empty
            .P26_RMZ_BF = String.Empty
            .P41_RMZ_USERID = New Guid(GetUser.UserID)
            .P37_RMZ_KNJIZENO = False
            .P40_RMZ_VALUTA = GetFirma.DomVal
            ' NewInt supplies a temporary ID passed as oldID. SnimiZagSync returns the stored
            ' header's ID, which replaces it in zagId and P01_RMZ_ID.
            zagId = NewInt()
            Dim zagServis As New classRMSnimiZagAsync(True, clZag, String.Empty, String.Empty) With {.oldID = zagId, .iTip = 0, .pomocniDT = Nothing}
            zagId = zagServis.SnimiZagSync(myGreska)
            clZag.P01_RMZ_ID = zagId
        End With
        ' The header must be saved before the items, because the item copy needs the new zagId. A
        ' save error stops the copy before any item is written.
        If Not String.IsNullOrWhiteSpace(myGreska) Then
            WarningMessage(myGreska)
            Exit Sub
        End If
        Dim staServis As New classRMSnimiStaAsync
        ' Items are copied from the header held in staId to the new header, with quantity novaKol,
        ' which is always 1 here.
        myGreska = staServis.SnimiStaPrekoCopy(staId, zagId, novaKol)
        If Not String.IsNullOrWhiteSpace(myGreska) Then
            WarningMessage(myGreska)
            Exit Sub
        End If
        dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow))
        GCZag.RefreshDataSource()

        ' The new row is added to dtZag locally rather than by reloading. LocateByValue then finds
        ' its handle, searching from handle 0, so that the copy becomes the focused row.
        myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, zagId)
        GVZag.ClearSelection()
        GVZag.FocusedRowHandle = myFazRowIndex
    End Sub

    Private Sub Knjizi()
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            WarningMessage(LR(2746))
            Exit Sub
        End If
        If GVZag.RowCount = 0 Then Exit Sub
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub
        If Not btnKnjizi.Enabled Then Exit Sub
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' A return of 1 stops the whole application after the warning. End terminates the
            ' process straight away, without running the remaining code.
            If MoguLiDodatiRekord() = 1 Then
                WarningMessage(LR(1010) & vbNewLine & LR(1011) & vbNewLine & vbNewLine & LR(735))
                Application.Exit()
                End
            End If
            Dim mySelRow As Int32
            Dim mySelZag As New List(Of String)
            Dim prijedlogGodine As Int16 = 2013 ' namjerno stara godina

            ' Selected group rows are replaced by their direct child rows, so posting always
            ' receives header IDs. The year suggestion is overwritten for each row, so it ends up
            ' as the year of the last row visited. For example, rows dated 2023 then 2024 give
            ' 2024.
            For Each v As Int32 In GVZag.GetSelectedRows
                mySelRow = v
                If GVZag.IsGroupRow(mySelRow) Then
                    For groupcounter As Int32 = 0 To GVZag.GetChildRowCount(mySelRow) - 1
                        mySelZag.Add(CStr(GVZag.GetRowCellValue(GVZag.GetChildRowHandle(mySelRow, groupcounter), colRMZ_ID)))
                        prijedlogGodine = CType(Year(CDate(GVZag.GetRowCellValue(GVZag.GetChildRowHandle(mySelRow, groupcounter), colRMZ_DATDOK))), Int16)

                    Next groupcounter
                Else
                    If GVZag.IsValidRowHandle(mySelRow) Then
                        mySelZag.Add(CStr(GVZag.GetRowCellValue(mySelRow, colRMZ_ID)))
                        prijedlogGodine = CType(Year(CDate(GVZag.GetRowCellValue(mySelRow, colRMZ_DATDOK))), Int16)
                    End If
                End If
            Next

            ' DataTable sa 2 baratne kolone koje sluze za druge glavne programe  .. testiranje se vrsi u podaci komercijala
            Using knjizenjeForm As New KnjizenjeRobnoForm With {.myPosiljalac = _vrstaDokumenta, .mySkladiste = _Konto, .PrijedlogGodine = prijedlogGodine, .nizKnjizi = mySelZag.ToArray, .DTKnjizenja = PripremiDTKnjizenja, .SetProknjizenoCallBack = New KnjizenjeDelegat(AddressOf RepopulateNakonKnjizenja)}
                knjizenjeForm.ShowDialog(Me)
            End Using
            Dim toDoDel As New ToDoDelegat(AddressOf OsvjeziToDo)
            ' OsvjeziToDo is started asynchronously through the delegate without waiting; no
            ' EndInvoke follows here.
            toDoDel.BeginInvoke(Nothing, Nothing)
        End If
    End Sub

    Private Function PripremiDTKnjizenja() As DataTable
        Dim result As New DataTable
        With result
            .Columns.Add("ID", GetType(Int32))
            .Columns.Add("DOK", GetType(String))
            .Columns.Add("DATDOK", GetType(Date))
            .Columns.Add("PARTNER", GetType(String))
            .Columns.Add("PARTNERNAZIV", GetType(String))
            .Columns.Add("SKLADISTE1", GetType(Int16))
            .Columns.Add("SKLADISTE2", GetType(Int16))
            .Columns.Add("OTACID_BF", GetType(String))
        End With
        ' Groups are expanded first so that every header row is in RowCount. The loop then adds
        ' every header in the grid to the table, not only the selected ones.
        GVZag.ExpandAllGroups()
        Dim i As Int32
        For i = 0 To GVZag.RowCount - 1
            ' Group rows and invalid handles are skipped, so only data rows become table rows.
            If GVZag.IsGroupRow(i) Then Continue For
            If Not GVZag.IsValidRowHandle(i) Then Continue For
            Dim dRow As DataRow = result.NewRow
            dRow("ID") = GVZag.GetRowCellValue(i, colRMZ_ID)
            dRow("DOK") = GVZag.GetRowCellValue(i, colRMZ_DOK)
            dRow("DATDOK") = GVZag.GetRowCellValue(i, colRMZ_DATDOK)
            ' Partner and second-warehouse columns are filled with placeholder values: empty
            ' strings and 0.
            dRow("PARTNER") = ""
            dRow("PARTNERNAZIV") = ""
            dRow("SKLADISTE1") = GVZag.GetRowCellValue(i, colRMZ_SKLADISTE)
            dRow("SKLADISTE2") = 0
            dRow("OTACID_BF") = 0
            result.Rows.Add(dRow)
        Next i
        ' AcceptChanges leaves every row in the Unchanged state, so the receiver sees no pending
        ' additions.
        result.AcceptChanges()
        Return result
    End Function

    Private Sub RepopulateNakonKnjizenja(ByVal xDT As DataTable)
        Dim i, j As Int32
        Dim oldfocus As Int32
        ' xDT lists the posted headers by ID. An empty table means nothing was posted and the grid
        ' is left as it is.
        If xDT.Rows.Count = 0 Then Exit Sub
        isLoading = True
        PopulateCboGodina()
        For i = 0 To xDT.Rows.Count - 1
            ' The inner loop runs backwards so that deleting row j does not shift the handles
            ' still to be checked. oldfocus ends as the lowest matching handle for the last posted
            ' ID that was found.
            For j = GVZag.RowCount - 1 To 0 Step -1
                If xDT.Rows(i)("ID") = GVZag.GetRowCellValue(j, colRMZ_ID) Then
                    oldfocus = j
                    GVZag.DeleteRow(j)
                End If
            Next j
        Next i
        isLoading = False
        If xDT IsNot Nothing Then
            ' The table is cleared and disposed here, so the caller must not use it after the
            ' callback returns.
            xDT.Clear()
            xDT.Dispose()
        End If
        GVZag.ClearSelection()
        If GVZag.RowCount > 0 AndAlso GVZag.FocusedRowHandle <> Integer.MinValue Then
            ' Focus is restored by comparing the removed position with the grid's new focus. If
            ' they are equal or the removed row lay below the focus, the focused header is
            ' selected and its items are reloaded. If it lay above, focus and selection move to
            ' the old handle.
            If oldfocus = GVZag.FocusedRowHandle Then
                GVZag.SelectRow(oldfocus)
                PopulateGridStavke(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)))
            ElseIf oldfocus > GVZag.FocusedRowHandle Then
                GVZag.SelectRow(GVZag.FocusedRowHandle)
                PopulateGridStavke(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)))
            Else
                GVZag.SelectRow(oldfocus)
                GVZag.FocusedRowHandle = oldfocus
            End If
        Else
            ' With no headers left, the items grid is unbound.
            GCSta.DataSource = Nothing
        End If
        ButtonsEnabled()
    End Sub

    Private Sub PostaviPravo(ByVal Skladiste As Int16)
        ' The warehouse's right comes from the TLV node whose SKL_ID matches. If no node matches,
        ' mojePravo stays 0 and goes through the same comparison.
        Dim xNode As DevExpress.XtraTreeList.Nodes.TreeListNode = TLV.FindNodeByFieldValue("SKL_ID", Skladiste)
        Dim mojePravo As Int16 = 0
        If xNode IsNot Nothing Then mojePravo = CShort(xNode.GetValue(tlvVrstaPrava))
        trenutnoPravo = GetUser.UserRights(gFirmaGUID).OstaliDokumenti
        ' The user's general right for this document group is lowered to the warehouse's right
        ' only when that right is below PravaKorisnika.Novi. A warehouse right at or above Novi
        ' never raises or lowers it.
        If mojePravo < PravaKorisnika.Novi AndAlso trenutnoPravo > mojePravo Then trenutnoPravo = mojePravo
    End Sub

#End Region

    Private Sub deDatum_Validating(sender As Object, e As CancelEventArgs) Handles deDatum.Validating
        Dim deTemp As DateEdit = CType(sender, DateEdit)
        ' The year check runs only when the editor holds a value. e.Cancel is never set here, so
        ' this handler does not stop focus from leaving the editor.
        If deTemp.EditValue <> Nothing Then ProvjeriTekucuGodinu(CDate(deTemp.EditValue))
    End Sub
    ' izvjestaj sa cijenama
    Private Sub KontrolaCijenaIzvjestaj()
        ' The report needs at least one item row and a real focused header. Its form opens
        ' modeless with that header's ID.
        If GVSta.RowCount = 0 Then Exit Sub
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub
        Dim myForm As New RMKontrolaCijenaForm(_vrstaDokumenta) With {.MdiParent = Me.MdiParent, .zagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))}
        myForm.Show()
    End Sub

    Private Sub btnImportExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportExcel.ItemClick
        ' Import Excel 
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' Import needs a real focused header, because the rows are written to that header's
            ' ID. The dialog is modal, and the Using block disposes it after it closes.
            If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub
            Using xForm As New RMUpitnaImportExcel With {.mySkladiste = _Konto, .myVS = CByte(_vrstaSkladista), .myZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), .CallBackExcel = New ExcelDelegat(AddressOf ExcellCallBack_Simple), .myKonvencija = "Kolone: A-Šifra, B-Količina, C-NC (nabavna cijena),   Opcija: D-MPC (cijena sa pdv)"}
                ' ovaj naš import je recimo standardni oblik podataka
                xForm.ShowDialog(Me)
            End Using
        Else
            ' In offline mode no import form is created.
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
End Class
