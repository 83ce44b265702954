' Printing, Excel export and the opening of helper windows for the supplier-order form, all driven
' by the focused row of the header grid GVZag. The print paths build a SQL ORDER BY list, mostly
' from the item grid GVSta's sorted columns through KreirajSort, and hand it to a DevExpress
' report shown in a ribbon preview. The button handlers read warehouse, partner and header ID from
' the focused header and open modal dialogs or MDI-child forms. Some of those forms get a delegate
' that reloads the item grid through PopulateGridStavke. The header save and cancel handlers both
' end by unlocking the window with LockBasicWindow(0).
Imports LineWin
Imports LineWin.CloudRM
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Partial Public Class NarudzbeDobavForm
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Fetches export rows for the focused order header from the CloudRM service and opens them in
    ''' ExportToExcelForm.
    ''' </summary>
    Private Sub _excelExportNovi()
        Dim xZagID As Integer = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        ' Only negative IDs skip the export; an ID of 0 still goes to the service.
        If xZagID >= 0 Then
            Dim mService As New CloudRM.CloudRMClient
            ' The client logs in with the application's auto-login user and password and is
            ' pointed at the address that Get_BL_Service_URI returns for "CloudRM".
            mService.ClientCredentials.UserName.UserName = LineWin.gAutoLoginKorisnik
            mService.ClientCredentials.UserName.Password = LineWin.gAutoLoginPassword
            mService.Endpoint.Address = New System.ServiceModel.EndpointAddress(LineWin.Get_BL_Service_URI("CloudRM"))

            Dim inDT As New DataTable("EXCEL")
            Dim xErr As String = ""

            Try
                ' The service fills xErr with error text and returns a DataSet whose first table
                ' holds the rows. Non-empty text means the call failed logically, so the user is
                ' warned and no export form opens.
                inDT = mService.Narudzba_Excel(LineWin.gFirmaGUID, xZagID, xErr).Tables(0)
                mService.Close()

                If xErr <> "" Then
                    LineWin.WarningMessage(xErr)
                    Exit Sub
                End If

            Catch ex As Exception
                ' A transport or service exception is reported under the form name plus this
                ' method's name, and nothing is exported.
                LineWin.GlobalServiceMessage("NarudzbeDobavForm_" & System.Reflection.MethodBase.GetCurrentMethod.Name, ex.ToString)
                Exit Sub
            End Try

            Dim exportForma As New ExportToExcelForm
            exportForma.myPosiljac = "NarudzbeDobavForm"
            ' The export form gets its own copy, so disposing inDT two lines later does not empty
            ' the table it shows.
            exportForma.inDT = inDT.Copy

            exportForma.Show()

            inDT.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' Opens the PomDokServis dialog to fill the order from auxiliary documents for a chosen
    ''' warehouse.
    ''' </summary>
    Private Sub btnIzPomocnih_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnIzPomocnih.ItemClick

        Dim xSifra As Short = 0
        Dim xZagId As Integer = 0

        ' With no fixed _Konto, the warehouse comes from the focused header. Example: _Konto = 0
        ' and RMZ_SKLADISTE = 5 gives mySklad 5 and myZagID 0. With _Konto = 3, mySklad is 3 and
        ' myZagID is the focused RMZ_ID.
        If _Konto = 0 Then
            xSifra = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
        Else
            xSifra = _Konto
        End If

        ' Without a warehouse code there is nothing to pick from, so no dialog opens.
        If xSifra = 0 Then Exit Sub

        If _Konto <> 0 Then
            xZagId = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        Else
            xZagId = 0
        End If

        ' Shown modally and disposed by Using. After the dialog works, the callback reloads the
        ' item grid for the focused header.
        Using PupdvPomDok As New PomDokServis
            PupdvPomDok.myVD = 11
            PupdvPomDok.myVS = _vrstaSkladista
            PupdvPomDok.mySklad = xSifra
            PupdvPomDok.myCallBack = New PopulateRMDelegat(AddressOf PopulateCallbackPuni)
            PupdvPomDok.myZagID = xZagId
            ' The dialog receives the header grid's live data source, not a copy.
            PupdvPomDok.myDT = GCZag.DataSource
            PupdvPomDok.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>
    ''' Opens the work-order wizard with the same warehouse and header selection rules as
    ''' btnIzPomocnih_ItemClick, plus the focused header's partner and _Konto. It is given no reload
    ''' callback.
    ''' </summary>
    Private Sub btnIzRadnihNaloga_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnIzRadnihNaloga.ItemClick

        Dim xSifra As Short = 0
        Dim xZagId As Integer = 0

        If _Konto = 0 Then
            xSifra = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
        Else
            xSifra = _Konto
        End If

        If xSifra = 0 Then Exit Sub

        If _Konto <> 0 Then
            xZagId = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        Else
            xZagId = 0
        End If

        Using NDW As New NarudzbeDobavWizardRadN
            NDW.myVD = 11
            NDW.myVS = _vrstaSkladista
            NDW.mySklad = xSifra
            NDW.myZagID = xZagId
            NDW.myPartner = GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)
            NDW._Konto = _Konto
            NDW.myDT = GCZag.DataSource

            NDW.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>
    ''' Callback for PomDokServis. It reloads items for whichever header is focused when it runs.
    ''' </summary>
    Private Sub PopulateCallbackPuni(ZagID As Integer)
        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
    End Sub

    Private Sub btnKontrolaKolicina_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKontrolaKolicina.ItemClick
        ' Exits before reading any header cell when the focused row handle equals either of the
        ' two special handle values checked.
        If GVZag.FocusedRowHandle = System.Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        ' Non-modal MDI child. The supplier name is passed for display only, and the child reloads
        ' this form through RepopulateNakonWizardaStavki.
        Dim NewKontR As New KontrolaKolicinaZaNarudzbe
        NewKontR.myDobavljac = GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)
        NewKontR.myDobavNazivSamoZaFormu = GVZag.GetFocusedRowCellValue(colPARTNERNAZIV)
        NewKontR.mySkladPreneseno = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
        NewKontR.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        NewKontR.RepopulateCallback = New SetNapomeneDelegat(AddressOf RepopulateNakonWizardaStavki)
        NewKontR.MdiParent = MdiParent
        NewKontR.Show()
    End Sub

    Private Sub btnOdUgovora_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOdUgovora.ItemClick
        If GVZag.FocusedRowHandle = System.Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        ' A header with no contract (null becomes "" through NullToPrazno) or contract "0" cannot
        ' open the contract-based order form.
        Dim xUgovID As String = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_REAL_UGOVORID))

        If xUgovID = "" Or xUgovID = "0" Then Exit Sub

        Dim iZagID As Integer = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        Dim iSklID As Integer = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)

        Dim NewDob As New NarudzbeOdUgovoraForm
        NewDob.myUgovorID = xUgovID
        NewDob.myZagID = iZagID
        ' Unlike the wizards, this form gets the form's own document type rather than the fixed
        ' 11.
        NewDob.myVD = _vrstaDokumenta
        NewDob.myVS = _vrstaSkladista
        NewDob.mySkladID = iSklID
        NewDob.myRepopulateCallback = New RefreshDelegat(AddressOf RepopulateRepopulateCallback)
        NewDob.MdiParent = MdiParent
        NewDob.Show()

    End Sub

    ''' <summary>
    ''' Callback for NarudzbeOdUgovoraForm. Because the form is non-modal, the reload follows
    ''' whatever header is focused when the callback fires.
    ''' </summary>
    Private Sub RepopulateRepopulateCallback()
        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
    End Sub

    Private Sub btnBrisiMultiple_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBrisiMultiple.ItemClick

    End Sub

    Private Sub btnSnimiZag_Click(sender As Object, e As EventArgs) Handles btnSnimiZag.Click
        ' Nothing happens, the window stays locked, unless SnimiZaglavlje reports success.
        If SnimiZaglavlje() Then

            Sviraj("STAVKA")

            If isNew Then
                ' BeginInvoke runs OsvjeziToDo on a thread-pool thread, so a new header's to-do
                ' refresh does not block the UI.
                Dim osvjeziDelegat As ToDoDelegat = New ToDoDelegat(AddressOf OsvjeziToDo)
                osvjeziDelegat.BeginInvoke(Nothing, Nothing)
                ButtonsEnabled()
            End If
            LockBasicWindow(0)
        End If
    End Sub

    Private Sub btnOtkaziZag_Click(sender As Object, e As EventArgs) Handles btnOtkaziZag.Click
        ' Cancelling discards the header edit object before the window is unlocked.
        clZag.Dispose()
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub

    ''' <summary>
    ''' nacin picks the report. Values 0, 2, 10, 21 and 211 print the order through RMNarudzbeDOB
    ''' with an encrypted sort. Any other value prints RMIzdatnica with the plain ORDER BY text;
    ''' there nacin 111 sets its extra flag to 1, and others such as 5 leave it at 0.
    ''' </summary>
    Private Sub Printaj(Optional nacin As Short = 0, Optional ForceBarCode As Boolean = False, Optional ForcePaketno As Boolean = False)

        Dim xNaslov As String = LR(1172, -1).ToUpper
        Dim xSifra As Integer = GVZag.GetFocusedRowCellValue(colRMZ_ID)

        Dim x_sel As String = ""
        Dim xOrderBy As String = ""
        Dim xFieldName As String = ""
        Dim xSortText As String = ""

        ' Each sorted item-grid column adds one qualified database column in the grid's direction.
        ' Any SortOrder text other than "Ascending" becomes DESC.
        If GVSta.SortedColumns.Count > 0 Then
            For i As Integer = 0 To GVSta.SortedColumns.Count - 1
                xFieldName = GVSta.SortedColumns(i).FieldName
                xSortText = GVSta.SortedColumns(i).SortOrder.ToString

                If xSortText = "Ascending" Then
                    xSortText = "ASC"
                Else
                    xSortText = "DESC"
                End If

                ' An empty or unmapped field name adds RMS_ID ASC, whatever the column's
                ' direction.
                Select Case xFieldName
                    Case ""
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", xOrderBy)
                    Case "RMS_SIFRA"
                        KreirajSort("dbo.tblArtikli.ART_SIFRA " & xSortText, xOrderBy)
                    Case "ART_KATBR"
                        KreirajSort("dbo.tblArtikli.ART_KATBR " & xSortText, xOrderBy)
                    Case "ART_NAZIV"
                        KreirajSort("dbo.tblArtikli.ART_NAZIV " & xSortText, xOrderBy)
                    Case "ART_JM"
                        KreirajSort("dbo.tblArtikli.ART_JM " & xSortText, xOrderBy)
                    Case "ART_GRUPA"
                        KreirajSort("dbo.tblArtikli.ART_GRUPA " & xSortText, xOrderBy)
                    Case "AGP_NAZIV"
                        KreirajSort("dbo.tblArtikli.ART_SIFRA " & xSortText, xOrderBy)
                    Case "RMS_IZLAZ"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZ " & xSortText, xOrderBy)
                    Case "RMS_POS_UDIOZAVODA"
                        KreirajSort("dbo.tblRMSta.RMS_POS_UDIOZAVODA " & xSortText, xOrderBy)
                    Case "RMS_FC"
                        KreirajSort("dbo.tblRMSta.RMS_FC " & xSortText, xOrderBy)
                    Case "RMS_NC"
                        KreirajSort("dbo.tblRMSta.RMS_NC " & xSortText, xOrderBy)
                    Case "RMS_MARZA"
                        KreirajSort("dbo.tblRMSta.RMS_MARZA " & xSortText, xOrderBy)
                    Case "RMS_VPC"
                        KreirajSort("dbo.tblRMSta.RMS_VPC " & xSortText, xOrderBy)
                    Case "RMS_MPC"
                        KreirajSort("dbo.tblRMSta.RMS_MPC " & xSortText, xOrderBy)
                    Case "RMS_IZLAZVPV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZVPV " & xSortText, xOrderBy)
                    Case "RMS_IZLAZMPV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZMPV " & xSortText, xOrderBy)
                    Case "RMS_ZAVISNI_NIV"
                        KreirajSort("dbo.tblRMSta.RMS_ZAVISNI_NIV " & xSortText, xOrderBy)
                    Case "RMS_UNESENIBARKOD"
                        KreirajSort("dbo.tblRMSta.RMS_UNESENIBARKOD " & xSortText, xOrderBy)
                    Case Else
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", xOrderBy)
                End Select
            Next
        Else
            ' No grid sort means the items print in RMS_ID order.
            xOrderBy = "dbo.tblRMSta.RMS_ID ASC"

        End If


        Dim xSecureKey As String = String.Empty
        xSecureKey = String.Empty
        ' The key variable is put in front of the encrypted ORDER BY text, and the report receives
        ' that combined string.
        x_sel = EncryptString(xOrderBy, xSecureKey)
        x_sel = xSecureKey + x_sel

        Dim Report As DevExpress.XtraReports.UI.XtraReport
        If nacin = 0 Or nacin = 2 Or nacin = 10 Or nacin = 21 Or nacin = 211 Then
            Report = New RMNarudzbeDOB(xNaslov, xSifra, x_sel, nacin, 0, GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), "", ForceBarCode, ForcePaketno)

        Else
            ' The issue-slip title is not uppercased, and RMIzdatnica receives xOrderBy
            ' unencrypted.
            xNaslov = LR(1220, -1)
            Dim xUklXRotacijaRM As Short = 0
            If nacin = 111 Then
                xUklXRotacijaRM = 1
            End If
            Report = New RMIzdatnica(xSifra, GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), xOrderBy, 2, xNaslov, "", xUklXRotacijaRM)

        End If

        Dim reportPrintTool = New ReportPrintTool(Report)
        reportPrintTool.ShowRibbonPreview()

    End Sub

    ''' <summary>
    ''' Prints one combined order report for every row in GVZag, not just the focused one.
    ''' </summary>
    Private Sub PrintajZbirno()
        Dim xCount As Integer = 0
        Dim xSifra As Integer = 0
        Dim xOBJID As String = ""
        Dim x_sel As String = ""
        Dim xOrderBy As String = ""
        Dim xFieldName As String = ""
        Dim xSortText As String = ""

        Dim xDatDok As DateTime

        ' Builds a comma-separated ID list; rows with RMZ_ID 12, 15 and 20 give "12,15,20". The
        ' document date is taken from the first row only.
        For xCount = 0 To GVZag.RowCount - 1
            If xOBJID = "" Then
                xOBJID = GVZag.GetRowCellValue(xCount, colRMZ_ID)
                xDatDok = GVZag.GetRowCellValue(xCount, colRMZ_DATDOK)
            Else
                xOBJID = xOBJID & "," & GVZag.GetRowCellValue(xCount, colRMZ_ID)
            End If
        Next
        ' With no header rows there is nothing to print.
        If xOBJID = "" Then Exit Sub
        Dim xNaslov As String = LR(1172, -1).ToUpper
        xSifra = GVZag.GetFocusedRowCellValue(colRMZ_ID)

        If GVSta.SortedColumns.Count > 0 Then
            For i As Integer = 0 To GVSta.SortedColumns.Count - 1
                xFieldName = GVSta.SortedColumns(i).FieldName
                xSortText = GVSta.SortedColumns(i).SortOrder.ToString

                If xSortText = "Ascending" Then
                    xSortText = "ASC"
                Else
                    xSortText = "DESC"
                End If

                ' This mapping differs from Printaj's: it adds ART_PROIZVID, sorts AGP_NAZIV by
                ' the group table, and has no RMS_FC, RMS_ZAVISNI_NIV or RMS_UNESENIBARKOD cases.
                Select Case xFieldName
                    Case ""
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", xSortText)
                    Case "RMS_SIFRA"
                        KreirajSort("dbo.tblArtikli.ART_SIFRA " & xSortText, xOrderBy)
                    Case "ART_KATBR"
                        KreirajSort("dbo.tblArtikli.ART_KATBR " & xSortText, xOrderBy)
                    Case "ART_NAZIV"
                        KreirajSort("dbo.tblArtikli.ART_NAZIV " & xSortText, xOrderBy)
                    Case "ART_JM"
                        KreirajSort("dbo.tblArtikli.ART_JM " & xSortText, xOrderBy)
                    Case "ART_GRUPA"
                        KreirajSort("dbo.tblArtikli.ART_GRUPA " & xSortText, xOrderBy)
                    Case "AGP_NAZIV"
                        KreirajSort("dbo.tblArtGrupe.AGP_NAZIV " & xSortText, xOrderBy)
                    Case "RMS_IZLAZ"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZ " & xSortText, xOrderBy)
                    Case "RMS_POS_UDIOZAVODA"
                        KreirajSort("dbo.tblRMSta.RMS_POS_UDIOZAVODA " & xSortText, xOrderBy)
                    Case "RMS_NC"
                        KreirajSort("dbo.tblRMSta.RMS_NC " & xSortText, xOrderBy)
                    Case "RMS_MARZA"
                        KreirajSort("dbo.tblRMSta.RMS_MARZA " & xSortText, xOrderBy)
                    Case "RMS_VPC"
                        KreirajSort("dbo.tblRMSta.RMS_VPC " & xSortText, xOrderBy)
                    Case "RMS_MPC"
                        KreirajSort("dbo.tblRMSta.RMS_MPC " & xSortText, xOrderBy)
                    Case "RMS_IZLAZVPV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZVPV " & xSortText, xOrderBy)
                    Case "RMS_IZLAZMPV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZMPV " & xSortText, xOrderBy)
                    Case "ART_PROIZVID"
                        KreirajSort("dbo.tblArtikli.ART_PROIZVID " & xSortText, xOrderBy)
                    Case Else
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", xOrderBy)
                End Select
            Next
        Else
            xOrderBy = "dbo.tblRMSta.RMS_ID ASC"

        End If

        Dim xSecureKey As String = String.Empty
        xSecureKey = String.Empty
        x_sel = EncryptString(xOrderBy, xSecureKey)
        x_sel = xSecureKey + x_sel

        Dim Report As DevExpress.XtraReports.UI.XtraReport
        ' Mode 0 with the fifth argument 1 passes the ID list, the first row's date and the
        ' focused header's partner.
        Report = New RMNarudzbeDOB(xNaslov, xOBJID, x_sel, 0, 1, xDatDok, GVZag.GetFocusedRowCellValue(colRMZ_PARTNER), False, False)

        Dim reportPrintTool = New ReportPrintTool(Report)
        reportPrintTool.ShowRibbonPreview()

    End Sub


    ''' <summary>
    ''' Prints the complaint version of the focused order. It always uses RMS_ID order and ignores
    ''' the grid's sort.
    ''' </summary>
    Private Sub PrintajReklamirano()
        Dim xNaslov As String = LR(3035, -1).ToUpper
        Dim xSifra As Integer = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        Dim xOrderBy As String = ""
        Dim x_sel As String = " dbo.tblRMSta.RMS_ID ASC "
        Dim xSecureKey As String = String.Empty
        xSecureKey = String.Empty
        xOrderBy = EncryptString(x_sel, xSecureKey)
        xOrderBy = xSecureKey + xOrderBy


        Dim Report As DevExpress.XtraReports.UI.XtraReport
        ' Here xOrderBy holds the encrypted string; report mode 1 with the fifth argument 2
        ' selects this variant.
        Report = New RMNarudzbeDOB(xNaslov, xSifra, xOrderBy, 1, 2, GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), "", False, False)

        Dim reportPrintTool = New ReportPrintTool(Report)
        reportPrintTool.ShowRibbonPreview()

    End Sub

    ''' <summary>
    ''' Appends one ORDER BY term, comma-joined. A null, empty or whitespace-only list is replaced
    ''' rather than appended to. Example: "dbo.tblArtikli.ART_NAZIV DESC" then "dbo.tblRMSta.RMS_VPC
    ''' ASC" gives "dbo.tblArtikli.ART_NAZIV DESC,dbo.tblRMSta.RMS_VPC ASC".
    ''' </summary>
    Private Sub KreirajSort(ByVal xOvajSort As String, ByRef xSort As String)
        If String.IsNullOrWhiteSpace(xSort) Then
            xSort = xOvajSort
        Else
            xSort = xSort & "," & xOvajSort
        End If
    End Sub

End Class
