' Saves the header and items of a price-level document (nivelacija) from the form's editors, and
' prints it. When online, the data is saved on a background thread; otherwise it goes into the
' cached offline DataSet and XML_Sync("RM") is called. SnimiZaglavlje validates the header, fills
' clZag, starts the save, then adds or updates the row in the header grid. SnimiZagEnd later
' either swaps the row's old ID for the returned newID or deletes the row and shows the error.
' SnimiStavku and SnimiStaEnd do the same for items on GVSta and dtSta. Printaj turns the item
' grid's sort into a comma-separated sort string for the report.
Imports DevExpress.XtraGrid.Views.Base
Partial Public Class NivelacijaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True once the save has been started or the offline cache updated, and False only
    ''' when the document number is already taken. When the field checks fail, it shows a warning
    ''' and exits before the result is assigned, so the function's default False is returned.
    ''' </summary>
    Private Function SnimiZaglavlje() As Boolean
        Dim result As Boolean
        result = True
        Dim poruka As String = ""
        Dim ControlSaGreskom As Control = Nothing
        ' Only the first missing required field gets the LR(176) heading and receives focus; later
        ' missing fields just add their " - label" line under it.
        If txtBroj.Text = "" Then
            poruka = LR(176) & vbNewLine
            poruka = poruka & " - " & lblBroj.Text & vbNewLine
            ControlSaGreskom = txtBroj
        End If
        If deDatum.Text = "" Then
            If poruka = "" Then
                poruka = LR(176) & vbNewLine
                ControlSaGreskom = deDatum
            End If
            poruka = poruka & " - " & lblDatum.Text & vbNewLine
        End If
        ' The unit code has text but its name label is empty, so the code did not resolve to a
        ' known unit; this adds the LR(177) block.
        If String.IsNullOrWhiteSpace(lbnObrJed.Text) And Not String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            poruka = poruka & LR(177) & vbNewLine
            poruka = poruka & " - " & lblObrJed.Text & vbNewLine
            If ControlSaGreskom Is Nothing Then
                ControlSaGreskom = txtObrJed
            End If
        End If
        ' Replaces the whole message built so far, so an invalid _Konto reports only LR(3174),
        ' while focus still goes to any control recorded above.
        If _Konto < 1 Then
            poruka = LR(3174)
        End If
        If poruka <> "" Then
            WarningMessage(poruka & vbNewLine & LR(352))
            If ControlSaGreskom IsNot Nothing Then
                ControlSaGreskom.Focus()
            End If
        Else
            ' Duplicate check uses the konto, the current zagId, the typed number, the year of the
            ' date and the document type; on a match it focuses the number field and returns False
            ' without saving.
            If clZag.DaLiFakturaSaOvimBrojemVecPostoji(_Konto, zagId, txtBroj.Text, Year(deDatum.EditValue), _vrstaDokumenta) Then
                WarningMessage(LR(1577))
                txtBroj.Focus()
                result = False
                Exit Function
            End If
            ' An empty unit is filled first from the warehouse record for _Konto, and only if that
            ' is also empty from GetObrJedPrvuNasilno with the unit label text.
            If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
                Dim mySklad As New classSklad(_Konto)
                txtObrJed.Text = mySklad.SKH_ObrJedID
                mySklad.Dispose()
            End If
            If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
                txtObrJed.Text = classObrJed.GetObrJedPrvuNasilno(lbnObrJed.Text)
            End If
            Cursor.Current = Cursors.WaitCursor
            poruka = String.Empty
            ' clZag is loaded from the editors; the order and delivery fields are always blanked,
            ' and the posted flag (KNJIZENO) is always False on save.
            With clZag
                .P01_RMZ_ID = zagId
                .P02_RMZ_SKLADISTE = _Konto
                .P03_RMZ_DOK = txtBroj.Text
                .P04_RMZ_DATDOK = deDatum.EditValue
                .P08_RMZ_OBRJED = txtObrJed.Text
                .P09_RMZ_VD = _vrstaDokumenta
                .P10_RMZ_PodVD = String.Empty
                .P12_RMZ_NAPOMENA = txtNapomena.Text
                .P17_RMZ_DPO = deDatum.EditValue
                .P24_RMZ_DOKPRATECI = String.Empty
                .P37_RMZ_KNJIZENO = False
                .P40_RMZ_VALUTA = GetFirma.DomVal
                .P41_RMZ_USERID = New Guid(GetUser.UserID)
                .P46_RMZ_TKM = txtTKM.Text
                .P47_RMZ_VOZAC = ""
                .P48_RMZ_NARUDZBA = ""
                .P49_RMZ_DATNARUDZBE = Nothing
                ' The warehouse name comes from the focused node of the TLV tree, so a node must
                ' be focused when this runs.
                .F02_SKL_NAZIV = TLV.FocusedNode.GetDisplayText(tlvSKL_NAZIV)
                .F08_OBRJEDNAZIV = lbnObrJed.Text
            End With
            If gOnlineOffLine = OnlineOffLine.OnLine Then
                ' The save runs on a background thread; oldID carries the current zagId so the
                ' completion handler can find the grid row by that ID.
                Dim clSaveZ As New classRMSnimiZagAsync(Me, isNew, clZag, Name.ToLower, "", "")
                clSaveZ.iTip = 0
                clSaveZ.pomocniDT = Nothing
                clSaveZ.oldID = zagId
                SnimiZagThread = New System.Threading.Thread(AddressOf clSaveZ.SnimiZag)
                SnimiZagThread.Name = "SnimiRMZag"
                SnimiZagThread.IsBackground = True
                SnimiZagThread.Start()
            Else
                ' Offline: new headers are appended to tblRMZag in the cache, while edits update
                ' the row found by primary key zagId. The cache is then synced to XML.
                If isNew Then
                    classRMOffLine.cachoRM.Tables("tblRMZag").Rows.Add(clZag.DodajDataRow(clZag, classRMOffLine.cachoRM.Tables("tblRMZag").NewRow))
                Else
                    clZag.IzmjeniDataRow(clZag, classRMOffLine.cachoRM.Tables("tblRMZag").Rows.Find(zagId))
                End If
                XML_Sync("RM")
            End If
            Cursor.Current = Cursors.Default
            If result Then
                If isNew Then
                    ' isLoading is True only while the new header row is added to dtZag.
                    isLoading = True
                    dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow))
                    isLoading = False
                    GCZag.RefreshDataSource()
                    ' The new row is found again by zagId so it can be focused, and myFazRowIndex
                    ' is kept; the edit branch below uses that index to update the same row later.
                    myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, zagId)
                    GVZag.FocusedRowHandle = myFazRowIndex
                Else
                    clZag.IzmjeniDataRow(clZag, GVZag.GetDataRow(myFazRowIndex))
                End If
            End If
            clZag.Dispose()
            SnimiZaglavlje = result
        End If
    End Function

    ''' <summary>
    ''' Looks up the header grid row whose ID equals OldID. A non-empty sMessage means failure: the
    ''' row is removed and the message is shown, through LR when it is numeric or with a "CallBack:
    ''' " prefix otherwise. An empty sMessage means success.
    ''' </summary>
    Friend Sub SnimiZagEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        Dim rowIndex As Integer = GVZag.LocateByValue(0, colRMZ_ID, OldID)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            ' LocateByValue returns Integer.MinValue when no row matches, so both checks guard
            ' against a missing row.
            If rowIndex <> Integer.MinValue AndAlso rowIndex >= 0 Then
                GVZag.DeleteRow(rowIndex)
            End If
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CInt(sMessage)))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If
            Exit Sub
        End If
        If rowIndex <> Integer.MinValue AndAlso rowIndex >= 0 Then
            ' On success the grid row gets its new ID, and adding items (btnNovaStavka) is
            ' enabled.
            GVZag.SetRowCellValue(rowIndex, colRMZ_ID, newID)
            btnNovaStavka.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Builds clSta from the item editors and saves it the same way as the header. It returns False
    ''' on missing rights, and on validation failure it exits with the default False.
    ''' </summary>
    Private Function SnimiStavku() As Boolean
        If trenutnoPravo < PravaKorisnika.Novi Then
            If isNew Then
                WarningMessage(LR(2180))
            Else
                WarningMessage(LR(2180))
            End If
            Return False
        End If
        Dim result As Boolean
        result = True
        Dim poruka As String = ""
        Dim ControlSaGreskom As Control = Nothing
        If txtSifra.Text = "" Then
            poruka = LR(176) & vbNewLine
            poruka = poruka & " - " & lblSifra.Text & vbNewLine
            ControlSaGreskom = txtSifra
        End If
        ' The item code must resolve to a short article name for this konto; otherwise the name
        ' label is cleared and the LR(177) block is added.
        If String.IsNullOrWhiteSpace(classCjenovnik.GetArtikalNameShort(txtSifra.Text, _Konto, True)) Then
            lbnSifra.Text = String.Empty
            poruka = poruka & LR(177) & vbNewLine & " - " & lblSifra.Text & vbNewLine
            ControlSaGreskom = txtSifra
        End If
        If poruka <> "" Then
            WarningMessage(poruka & vbNewLine & LR(352))
            ' ControlSaGreskom is always set here, because both checks that fill poruka also set
            ' it to txtSifra.
            ControlSaGreskom.Focus()
            Exit Function
        End If
        ' An empty or zero old price is replaced by the book price in txtKnjigCijena before the
        ' item is built, so P36 below stores a real old price.
        If ceStaraCijena.EditValue Is Nothing Then
            ceStaraCijena.EditValue = CDec(txtKnjigCijena.Text)
        Else
            If ceStaraCijena.EditValue = 0D Then
                ceStaraCijena.EditValue = CDec(txtKnjigCijena.Text)
            End If
        End If
        With clSta
            .P01_RMS_ID = staId
            .P02_RMZ_ID = zagId
            .P03_RMS_SIFRA = txtSifra.Text
            .P04_RMS_ULAZ = 0
            .P05_RMS_IZLAZ = 0
            .P06_RMS_UNESENIBARKOD = String.Empty
            .P07_RMS_FC = CDec(txtKnjigCijena.Text)
            .P08_RMS_ZAVISNI_NIV = CDec(txtKnjigStanje.Text)
            .P09_RMS_NC = CDec(txtNC.Text)
            .P10_RMS_MARZA = CDec(txtMarza.Text)
            ' For retail levelling, the new price is the MPC and VPC comes from txtVPC. Otherwise
            ' the new price is the VPC and the MPC is the new price plus the tax held in
            ' txtPorez.Tag, passed to FMDec with 2; e.g. 10.00 + 1.70 gives 11.70.
            If _vrstaDokumenta = VrsteDokumenata.MaloprodajneNivelacije Then
                .P11_RMS_VPC = CDec(txtVPC.Text)
                .P12_RMS_MPC = CDec(ceNovaCijena.EditValue)
            Else
                .P11_RMS_VPC = CDec(ceNovaCijena.EditValue)
                .P12_RMS_MPC = FMDec(CDec(ceNovaCijena.EditValue + CDec(txtPorez.Tag)), 2)
            End If
            .P13_RMS_POPUSTPOS = 0
            .P14_RMS_POPUSTV = 0
            .P15_RMS_POPUSTRACUNICA = String.Empty
            .P16_RMS_POPUSTOPIS = String.Empty
            .P17_RMS_TARIFA = txtTarifa.Text
            .P18_RMS_POREZPOS = txtPorezPos.Text
            .P19_RMS_POREZ = txtPorez.Tag
            .P20_RMS_ULAZNV = 0
            ' Both the margin field and the VPV field of the incoming value take the same
            ' levelling margin from txtNivelacijaMarza.
            .P21_RMS_ULAZMARZAV = CDec(txtNivelacijaMarza.Text)
            .P22_RMS_ULAZVPV = CDec(txtNivelacijaMarza.Text)
            .P23_RMS_ULAZPOREZV = CDec(txtNivelacijaPorez.Text)
            .P24_RMS_ULAZMPV = CDec(txtNivelacija.Text)
            .P25_RMS_IZLAZNV = 0
            .P26_RMS_IZLAZMARZAV = 0
            .P27_RMS_IZLAZVPV = 0
            .P28_RMS_IZLAZPOREZV = 0
            .P29_RMS_IZLAZMPV = 0
            .P30_RMS_SERBR = ""
            .P31_RMS_GARANCIJA = ""
            .P32_RMS_ROK = ""
            .P33_RMS_DODATNIOPIS = ""
            .P35_RMS_POS_UDIOZAVODA = CDec(txtKnjigSaldo.Text)
            ' The old price is stored as text, formatted to two decimals before DecToStr.
            .P36_RMS_POS_DOKTOR = DecToStr(CDec(FormatNumber(ceStaraCijena.Text, 2)))
            .P37_RMS_STATUS = 0
            .P38_RMS_OTACID = 0
            .P39_RMS_USERID = New Guid(GetUser.UserID)
            .P40_RMS_DATUM_VRIJEME = Now
            .F03_ART_PAKOVANJE = myArtikalStruktura.Pakovanje
            .F03_ART_NAZIV = myArtikalStruktura.Naziv
            .F03_ART_KATBR = myArtikalStruktura.KatBr
            .F03_ART_JM = myArtikalStruktura.JM
            .F03_ART_GRUPA = myArtikalStruktura.GrupaID
            .F03_AGP_NAZIV = myArtikalStruktura.GrupaNaziv
            .F10_RMS_MARZAPOS = CDec(txtMarzaPos.Text)
        End With
        ' Online saves go to a background thread with oldID = staId; offline saves update tblRMSta
        ' in the cache and sync it, mirroring the header path.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim clSaveS As New classRMSnimiStaAsync(Me, isNew, String.Empty, clSta, Me.Name)
            clSaveS.iTip = 0
            clSaveS.pomocniDS = Nothing
            clSaveS.oldID = staId
            SnimiStaThread = New System.Threading.Thread(AddressOf clSaveS.SnimiSta)
            SnimiStaThread.Name = "SnimiRMSta"
            SnimiStaThread.IsBackground = True
            SnimiStaThread.Start()

        Else
            If isNew Then
                classRMOffLine.cachoRM.Tables("tblRMSta").Rows.Add(clSta.DodajDataRow(clSta, classRMOffLine.cachoRM.Tables("tblRMSta").NewRow))
            Else
                clSta.IzmjeniDataRow(clSta, classRMOffLine.cachoRM.Tables("tblRMSta").Rows.Find(staId))
            End If
            XML_Sync("RM")
        End If
        SnimiStavku = result
    End Function
    ''' <summary>
    ''' Same contract as SnimiZagEnd, applied to the item grid. On failure the row is deleted; on
    ''' success the new ID is written to both dtSta and the grid cell.
    ''' </summary>
    Friend Sub SnimiStaEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        Dim rowIndex As Integer = GVSta.LocateByValue(0, colRMS_ID, OldID)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If rowIndex <> Integer.MinValue AndAlso rowIndex >= 0 Then
                GVSta.DeleteRow(rowIndex)
            End If
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CInt(sMessage)))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If
            Exit Sub
        End If
        If rowIndex <> Integer.MinValue AndAlso rowIndex >= 0 Then
            ' The grid row handle is converted to the data source index, because sorting or
            ' filtering makes the grid handle differ from the DataTable row position.
            Dim DataSource_rowIndex As Integer = GVSta.GetDataSourceRowIndex(rowIndex)
            dtSta.Rows(DataSource_rowIndex).Item("RMS_ID") = newID
            GVSta.SetRowCellValue(rowIndex, colRMS_ID, newID)
        End If
    End Sub
    ''' <summary>
    ''' Does nothing if printing is disabled or there are no items. Otherwise it prints directly or
    ''' opens a ribbon preview of RMNivelacijaReport for the focused header.
    ''' </summary>
    Private Sub Printaj(isDirect As Boolean)
        If Not btnPrint.Enabled Then Exit Sub
        If GVSta.RowCount = 0 Then Exit Sub
        Dim iszagID As String = ""
        iszagID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID).ToString
        Dim sSort1 As String = ""
        Dim FildovaNaPogledu As String = ""
        Dim sSortOrder As String = ""
        Dim sSortImena As String = ""
        ' Each sorted grid column maps to a qualified table column in grid sort order. For
        ' example, ART_NAZIV descending then RMS_MPC ascending gives "dbo.tblArtikli.ART_NAZIV
        ' DESC,dbo.tblRMSta.RMS_MPC ASC".
        If GVSta.SortedColumns.Count > 0 Then
            For I As Integer = 0 To GVSta.SortedColumns.Count - 1
                FildovaNaPogledu = GVSta.SortedColumns(I).FieldName
                sSortOrder = GVSta.SortedColumns(I).SortOrder.ToString
                ' Any sort order other than Ascending becomes DESC.
                If sSortOrder = "Ascending" Then
                    sSortOrder = "ASC"
                Else
                    sSortOrder = "DESC"
                End If
                Select Case FildovaNaPogledu
                    Case ""
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", sSort1)
                    Case "RMS_SIFRA"
                        KreirajSort("dbo.tblArtikli.ART_SIFRA " & sSortOrder, sSort1)
                    Case "ART_KATBR"
                        KreirajSort("dbo.tblArtikli.ART_KATBR " & sSortOrder, sSort1)
                    Case "ART_NAZIV"
                        KreirajSort("dbo.tblArtikli.ART_NAZIV " & sSortOrder, sSort1)
                    Case "ART_JM"
                        KreirajSort("dbo.tblArtikli.ART_JM " & sSortOrder, sSort1)
                    Case "ART_GRUPA"
                        KreirajSort("dbo.tblArtikli.ART_GRUPA " & sSortOrder, sSort1)
                    Case "AGP_NAZIV"
                        KreirajSort("dbo.tblArtGrupe.AGP_NAZIV " & sSortOrder, sSort1)
                    Case "RMS_ULAZ"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZ " & sSortOrder, sSort1)
                    Case "RMS_IZLAZ"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZ " & sSortOrder, sSort1)
                    Case "RMS_FC"
                        KreirajSort("dbo.tblRMSta.RMS_FC " & sSortOrder, sSort1)
                    Case "RMS_NC"
                        KreirajSort("dbo.tblRMSta.RMS_NC " & sSortOrder, sSort1)
                    Case "RMS_MARZA"
                        KreirajSort("dbo.tblRMSta.RMS_MARZA " & sSortOrder, sSort1)
                    Case "RMS_VPC"
                        KreirajSort("dbo.tblRMSta.RMS_VPC " & sSortOrder, sSort1)
                    Case "RMS_MPC"
                        KreirajSort("dbo.tblRMSta.RMS_MPC " & sSortOrder, sSort1)
                    Case "RMS_POPUSTPOS"
                        KreirajSort("dbo.tblRMSta.RMS_POPUSTPOS " & sSortOrder, sSort1)
                    Case "RMS_POPUSTV"
                        KreirajSort("dbo.tblRMSta.RMS_POPUSTV " & sSortOrder, sSort1)
                    Case "RMS_ULAZNV"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZNV " & sSortOrder, sSort1)
                    Case "RMS_ULAZVPV"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZVPV " & sSortOrder, sSort1)
                    Case "RMS_ULAZMPV"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZMPV " & sSortOrder, sSort1)
                    Case "RMS_IZLAZNV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZNV " & sSortOrder, sSort1)
                    Case "RMS_IZLAZVPV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZVPV " & sSortOrder, sSort1)
                    Case "RMS_IZLAZMPV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZMPV " & sSortOrder, sSort1)
                    ' Columns without a mapping add "dbo.tblRMSta.RMS_ID ASC", so the sort string
                    ' is never empty while columns are sorted.
                    Case Else
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", sSort1)
                End Select
            Next
        Else
            ' With no sorted columns, the report is ordered by item ID.
            sSort1 = "dbo.tblRMSta.RMS_ID ASC"
        End If
        Dim report As New RMNivelacijaReport(CInt(iszagID), CStr(GVZag.GetFocusedRowCellValue(colRMZ_DOK)), CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)), _Konto, sSort1)
        Dim tool As New DevExpress.XtraReports.UI.ReportPrintTool(report)
        If isDirect Then
            tool.Print()
        Else
            tool.ShowRibbonPreview()
        End If
    End Sub

    ''' <summary>
    ''' Appends xOvajSort to xSort with a comma, or sets it when xSort is empty or whitespace; e.g.
    ''' "A ASC" then "B DESC" gives "A ASC,B DESC".
    ''' </summary>
    Private Sub KreirajSort(ByVal xOvajSort As String, ByRef xSort As String)
        If String.IsNullOrWhiteSpace(xSort) = True Then
            xSort = xOvajSort
        Else
            xSort = xSort & "," & xOvajSort
        End If
    End Sub
End Class
