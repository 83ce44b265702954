' Handles the transfer-document form's commands: saving or cancelling a line item, opening header
' and item editing, printing the document and its accompanying documents, building a waybill
' preview and a grid listing, and starting service routines. Both grid layouts are written to XML
' files, and window size, position, start mode and splitter position are stored per user under
' keys of the form "userID|formName|SettingName"; LoadUserSettings reads the same keys back.
' Printing first runs a server-side stock check chosen by the company's FEFO mode, reloads the
' item grid, and prints only if that check returns no message. Several commands read the focused
' row of the header grid GVZag, so they do nothing useful without a focused header.
Imports LineWin.modSQL
Imports LineWin.modConstants
Imports System.IO
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.Server.Base
Imports LineWin.DMConnection
Imports System.ServiceModel
Imports DevExpress.XtraSpreadsheet
Imports Microsoft.Win32

Partial Public Class PrijenosniceForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Restores layouts only when the header layout file exists, and the item layout and window
    ''' settings are read inside that branch too, so an item layout file or stored settings alone
    ''' are not applied. ForceInitialize runs before each RestoreLayoutFromXml so the grid has
    ''' created its columns before the layout is applied to them.
    ''' </summary>
    Private Sub LoadUserSettings()

        If File.Exists(putDoXMLFaz) Then

            GCZag.ForceInitialize()
            GVZag.RestoreLayoutFromXml(putDoXMLFaz)
            ' All four settings share one Try, so a missing or non-numeric entry throws and
            ' silently skips the rest of the block. Keys match SaveUserSettings: for user 5 on
            ' this form, size is looked up under "5|PrijenosniceForm|Size".
            Try
                ' SaveUserSettings always stores 0 here, which is FormStartPosition.Manual, so the
                ' saved Location is used rather than a centred or default position.
                Me.StartPosition = CType(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString() & "|" & "StartUp").Value1), FormStartPosition)
                Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString() & "|" & "Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString() & "|" & "Size").Value2)
                Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString() & "|" & "Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString() & "|" & "Location").Value2)

                Me.SCC.SplitterPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString() & "|" & "SplitterPosition").Value1
            Catch ex As Exception
            End Try

            If File.Exists(putDoXMLFas) Then
                GCSta.ForceInitialize()
                GVSta.RestoreLayoutFromXml(putDoXMLFas)
            End If


        End If
    End Sub

    ''' <summary>
    ''' Column filters are cleared first so the saved layouts never carry a filter that would hide
    ''' rows the next time the form opens. Calling this also clears the filters the user currently
    ''' sees.
    ''' </summary>
    Private Sub SaveUserSettings()
        GVZag.ClearColumnsFilter()
        GVSta.ClearColumnsFilter()

        GVZag.SaveLayoutToXml(putDoXMLFaz)
        GVSta.SaveLayoutToXml(putDoXMLFas)

        ' A new classUserSettings is built for each setting because each is saved under its own
        ' key. Value1 and Value2 hold width and height, X and Y, or a single value with 0 as
        ' filler.
        Dim US As New classUserSettings(GetUser.UserID, Me.Name.ToString())

        US.SettingName = "Size"
        US.Value1 = Me.ClientSize.Width
        US.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(US, GetUser.UserID & "|" & Me.Name.ToString() & "|" & "Size")

        US = New classUserSettings(GetUser.UserID, Me.Name.ToString())
        US.SettingName = "Location"
        US.Value1 = Me.Location.X
        US.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(US, GetUser.UserID & "|" & Me.Name.ToString() & "|" & "Location")

        US = New classUserSettings(GetUser.UserID, Me.Name.ToString())
        US.SettingName = "StartUp"
        US.Value1 = 0
        US.Value2 = 0
        GetUser.UserSettings.Save(US, GetUser.UserID & "|" & Me.Name.ToString() & "|" & "StartUp")

        US = New classUserSettings(GetUser.UserID, Me.Name.ToString())
        US.SettingName = "SplitterPosition"
        US.Value1 = Me.SCC.SplitterPosition
        US.Value2 = 0
        GetUser.UserSettings.Save(US, GetUser.UserID & "|" & Me.Name.ToString() & "|" & "SplitterPosition")
    End Sub

    ''' <summary>
    ''' Only the two layout files are removed. The stored size, location and splitter entries stay,
    ''' but because LoadUserSettings needs the header layout file before reading them, they are not
    ''' applied until a layout is saved again. The form closes so the change is seen when it is next
    ''' opened.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If File.Exists(putDoXMLFaz) Then
            File.Delete(putDoXMLFaz)
        End If
        If File.Exists(putDoXMLFas) Then
            File.Delete(putDoXMLFas)
        End If
        Me.Close()
    End Sub


    ''' <summary>
    ''' On a successful SnimiStavku, a new item is appended to dtSta and an edited item is written
    ''' into its grid row. In both cases the four extra price and value fields are then copied from
    ''' the text boxes into the table row.
    ''' </summary>
    Private Sub btnSnimiSta_Click(sender As Object, e As EventArgs) Handles btnSnimiSta.Click
        If SnimiStavku() Then
            modPomocneFunkcije.Sviraj("STAVKA")
            If isNew Then
                ' The grid is bound on first use. If dtSta has no schema yet, it is cloned from
                ' the offline cache's tblRMSta, given the two extra decimal columns RMS_NC2 and
                ' RMS_MPC2, and emptied.
                If GCSta.DataSource Is Nothing Then
                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then
                        dtSta = classRMOffLine.cachoRM.Tables("tblRMSta").Clone()
                        dtSta.Columns.Add("RMS_NC2", GetType(Decimal))
                        dtSta.Columns.Add("RMS_MPC2", GetType(Decimal))
                        dtSta.Rows.Clear()
                    End If

                    GCSta.DataSource = dtSta
                End If

                ' DodajDataRow fills the new row from clSta. The row is then found by its RMS_ID
                ' (staid) so it can be focused. Grid row handles are mapped back to dtSta
                ' positions with GetDataSourceRowIndex because sorting in the view makes handles
                ' differ from table indexes.
                dtSta.Rows.Add(clSta.DodajDataRow(clSta, dtSta.NewRow()))
                GCSta.RefreshDataSource()
                myFasRowIndex = GVSta.LocateByValue(0, colRMS_ID, staid)
                GVSta.ClearSelection()
                GVSta.FocusedRowHandle = myFasRowIndex
                clSta.Dispose()

                dtSta.Rows(GVSta.GetDataSourceRowIndex(myFasRowIndex))("RMS_NC2") = txtNC2.Text
                dtSta.Rows(GVSta.GetDataSourceRowIndex(myFasRowIndex))("RMS_MPC2") = txtMPC2.Text
                dtSta.Rows(GVSta.GetDataSourceRowIndex(myFasRowIndex))("RMS_ULAZNV") = txtNV2.Text
                dtSta.Rows(GVSta.GetDataSourceRowIndex(myFasRowIndex))("RMS_ULAZMPV") = txtMPV2.Text
                ' Opens the next new item straight away, so items can be entered one after another
                ' without pressing New each time.
                NovaStavka(False)
            Else
                clSta.IzmjeniDataRow(clSta, GVSta.GetDataRow(myFasRowIndex))
                Dim row As Integer = GVSta.FocusedRowHandle
                dtSta.Rows(GVSta.GetDataSourceRowIndex(row))("RMS_NC2") = txtNC2.Text
                dtSta.Rows(GVSta.GetDataSourceRowIndex(row))("RMS_MPC2") = txtMPC2.Text
                dtSta.Rows(GVSta.GetDataSourceRowIndex(myFasRowIndex))("RMS_ULAZNV") = txtNV2.Text
                dtSta.Rows(GVSta.GetDataSourceRowIndex(myFasRowIndex))("RMS_ULAZMPV") = txtMPV2.Text
                ' After the edited row is written, MoveNext tests whether a next row exists. If
                ' the focused handle is unchanged, the last row was edited, and editing ends by
                ' restoring the controls and unlocking the window. Otherwise that next row is
                ' opened for editing.
                GVSta.MoveNext()

                If row = GVSta.FocusedRowHandle Then
                    clSta.Dispose()
                    SwitchControls(False)
                    LockBasicWindow(0)
                Else
                    myFasRowIndex = GVSta.FocusedRowHandle
                    clSta.Dispose()
                    IzmjeniStavku(False)
                End If
            End If
            ' Buttons are re-evaluated only after a successful save. A failed SnimiStavku leaves
            ' the form in edit mode.
            ButtonsEnabled()
        End If
    End Sub

    ''' <summary>
    ''' Discards the current item edit: clears the item fields, releases clSta and returns the
    ''' controls and window to browse mode.
    ''' </summary>
    Private Sub btnOtkaziSta_Click(sender As Object, e As EventArgs) Handles btnOtkaziSta.Click
        ClearStavke()
        clSta.Dispose()
        SwitchControls(False)
        LockBasicWindow(0)
        modPomocneFunkcije.Sviraj("OTKAZ")
    End Sub

    Private Sub btnNovoZaglavlje_Click(sender As Object, e As EventArgs) Handles btnNovoZaglavlje.Click
        NovoZagljavlje()
    End Sub

    Private Sub btnIzmjeniZaglavlje_Click(sender As Object, e As EventArgs) Handles btnIzmjeniZaglavlje.Click
        IzmjeniZaglavlje()
    End Sub

    Private Sub btnNovaStavka_Click(sender As Object, e As EventArgs) Handles btnNovaStavka.Click
        NovaStavka(True)
    End Sub

    Private Sub btnIzmjeniStavku_Click(sender As Object, e As EventArgs) Handles btnIzmjeniStavku.Click
        IzmjeniStavku(True)
    End Sub


    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        modPomocneFunkcije.Sviraj("IZLAZ")
        Me.Close()
    End Sub


    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click

        ' The empty Then branch makes the click do nothing when no real header is focused.
        ' Int32.MinValue is the grid's invalid row handle and Int32.MinValue + 2 its auto-filter
        ' row handle.
        If (GVZag.FocusedRowHandle = Int32.MinValue) Or (GVZag.FocusedRowHandle = Int32.MinValue + 2) Then
        Else
            ' With FEFO mode 1 and myPRIKAZ = 0, the partial FEFO union service runs first. The
            ' item grid is reloaded from the focused header's ID and parent ID whether or not the
            ' check reported anything. A non-empty message is shown as a warning and printing
            ' stops.
            If GetFirma().PracenjeFEFO = 1 AndAlso myPRIKAZ = 0 Then
                Dim bezMsg As String = ""
                bezMsg = Union_FEFO_Parcijalno()

                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID))

                If bezMsg <> "" Then    'OVO JE DODANO JEDNO VRIJEME RADI INFORMATIVNOSTI,DA LI U MINUSU
                    WarningMessage("FEFO_Fakture:" & bezMsg)

                    Return

                End If
            End If

            ' Mode 3 follows the same pattern but passes the document date, so Prijenosnice_FEFO3
            ' can skip the check for documents dated before its cutoff.
            If GetFirma().PracenjeFEFO = 3 AndAlso myPRIKAZ = 0 Then
                Dim bezMsg As String = ""
                bezMsg = Prijenosnice_FEFO3(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK))

                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID))

                If bezMsg <> "" Then    'OVO JE DODANO JEDNO VRIJEME RADI INFORMATIVNOSTI,DA LI U MINUSU
                    WarningMessage("FEFO_Prijenosnice:" & bezMsg)

                    Return

                End If
            End If

            ' Reached only when neither FEFO check returned a message. Other handlers reuse
            ' Printaj with a different second or third argument.
            Printaj(False, 0, False)

        End If
    End Sub

    ''' <summary>
    ''' Returns the service reply for the focused header, or an empty string when the reply is blank
    ''' or the program is offline. Offline, it also shows the not-available notice.
    ''' </summary>
    Private Function Union_FEFO() As String
        Dim ret As String = ""
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim x As String = ""
            x = classServisiRM.Fakture_FEFOUnion_Prijenosnice(GVZag.GetFocusedRowCellValue(colRMZ_ID))

            If Not String.IsNullOrWhiteSpace(x) Then
                ret = x
            End If
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Same contract as Union_FEFO but calls the partial service. Because offline returns an empty
    ''' string after the notice, btnPrint_Click then goes on to print.
    ''' </summary>
    Private Function Union_FEFO_Parcijalno() As String

        Dim ret As String = ""
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim x As String = ""
            x = classServisiRM.Fakture_FEFOUnion_Prijenosnice_Parcijalno(GVZag.GetFocusedRowCellValue(colRMZ_ID))

            If Not String.IsNullOrWhiteSpace(x) Then
                ret = x
            End If
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Online, only documents dated on or after the cutoff in the code are sent to the service.
    ''' Earlier dates return an empty string without a call, so btnPrint_Click prints them with no
    ''' mode-3 check.
    ''' </summary>
    Private Function Prijenosnice_FEFO3(ByVal Datum As Date) As String

        Dim ret As String = ""
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim x As String = ""
            If Datum >= CDate("2019-01-01") Then
                x = classServisiRM.Prijenosnice_FEFO3(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID))

                If Not String.IsNullOrWhiteSpace(x) Then
                    ret = x
                End If
            Else
                ret = ""
            End If
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
        Return ret
    End Function


    ''' <summary>
    ''' Same print routine as the main button, with 1 as the second argument and without the FEFO
    ''' checks.
    ''' </summary>
    Private Sub btnPrijenosniceBarKod_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrijenosniceBarKod.ItemClick
        Printaj(False, 1, False)
    End Sub

    ''' <summary>
    ''' Each of the following menu items passes a fixed code to PrintajPrateceDokumente, which
    ''' selects the accompanying document to print. The codes used are 0, 1, 2, 3, 4, 10 and 21.
    ''' </summary>
    Private Sub btnPrintKalkulacijaPrijenosnica_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintKalkulacijaPrijenosnica.ItemClick
        PrintajPrateceDokumente(0)
    End Sub

    Private Sub btnPrintKalkulacijaPrijenosnicaBarKod_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintKalkulacijaPrijenosnicaBarKod.ItemClick
        PrintajPrateceDokumente(10)
    End Sub

    Private Sub btnPrintOtpremnicaPrijenosnica_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintOtpremnicaPrijenosnica.ItemClick
        PrintajPrateceDokumente(2)

    End Sub
    Private Sub btnPrintOtpremnicaBarkodovi2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintOtpremnicaBarkodovi2.ItemClick
        PrintajPrateceDokumente(21)
    End Sub


    Private Sub btnPrintOtpremnicaPrijenosnicaCijene_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintOtpremnicaPrijenosnicaCijene.ItemClick
        PrintajPrateceDokumente(1)

    End Sub

    Private Sub btnPrintLabele_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintLabele.ItemClick
        PrintajPrateceDokumente(3)

    End Sub

    Private Sub btnPrintOtpremnicaBarkodovi_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintOtpremnicaBarkodovi.ItemClick
        PrintajPrateceDokumente(4)
    End Sub

    Private Sub btnPopis_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPopis.ItemClick
        Popis()
    End Sub

    ''' <summary>
    ''' Prints with the third argument True and, unlike btnPrint_Click, runs no FEFO check first.
    ''' </summary>
    Private Sub btnPrintObrazacKCV_KCMA_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintObrazacKCV_KCMA.ItemClick

        Printaj(False, 0, True)
    End Sub

    ''' <summary>
    ''' Builds a waybill preview for the focused header. The report receives a sender block, source
    ''' and destination warehouse blocks, a route line and an item table, all passed to
    ''' RMTovarniList.
    ''' </summary>
    Private Sub btnTovarniList_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTovarniList.ItemClick
        If (GVZag.FocusedRowHandle = Int32.MinValue) Or (GVZag.FocusedRowHandle = Int32.MinValue + 2) Then
        Else
            ' otacZagID and zagid are form fields, not locals, so opening a waybill also changes
            ' the current header IDs that other methods of the form read.
            otacZagID = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
            zagid = GVZag.GetFocusedRowCellValue(colRMZ_ID)

            ' The value of this column is used as a partner key for the sender block. An empty
            ' value means the company itself is the sender.
            Dim polaznoSkladiste As String = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_VOZAC))

            If gOnlineOffLine = OnlineOffLine.OnLine Then
                ' In FEFO mode 4, the auxiliary-records check must answer exactly "OK". Any other
                ' reply is parsed and shown in a text window, and no waybill is built. Offline,
                ' mode 4 blocks the waybill with a warning because the check cannot run.
                If GetFirma().PracenjeFEFO = 4 Then
                    Dim msgFEFO4 As String = classServisiRM.FEFO4_ProvjeraUnesenePomocneEvidencije_Kalk_PRI(zagid, otacZagID, _vrstaDokumenta)

                    If msgFEFO4 <> "OK" Then
                        Dim msg = ParsirajCloudOdgovor(msgFEFO4)

                        MyNotePad(msg)

                        Return
                    End If

                End If
            Else

                If GetFirma().PracenjeFEFO = 4 Then
                    WarningMessage(LR(3344, -1))
                    Return
                End If

            End If


            Dim FirmaAdresa = ""
            Dim BrojDokumenta As String = ""
            Dim DatumDokumenta As String = ""
            Dim FirmaPolazno As String = ""
            Dim FirmaOdredisno As String = ""
            Dim AdresaOdredisno = ""
            Dim Trasa As String = ""

            ' The sender block falls back to the company's own details when no partner key is set
            ' or the partner lookup gives no name. The partner version has no country line, while
            ' the company version includes one.
            If String.IsNullOrWhiteSpace(polaznoSkladiste) Then

                FirmaAdresa = GetFirma.FirmaIme & vbNewLine
                FirmaAdresa = FirmaAdresa & GetFirma.Adresa & vbNewLine
                FirmaAdresa = FirmaAdresa & GetFirma.ZIP & " " & GetFirma.GradIme & vbNewLine
                FirmaAdresa = FirmaAdresa & GetFirma.DrzavaIme & vbNewLine
                FirmaAdresa = FirmaAdresa & "JIB: " & GetFirma.JIB & vbNewLine
                FirmaAdresa = FirmaAdresa & "PIB: " & GetFirma.PIB & vbNewLine
                FirmaAdresa = FirmaAdresa & "TEL: " & GetFirma.Tel & vbNewLine
                FirmaAdresa = FirmaAdresa & "FAX: " & GetFirma.Fax & vbNewLine

            Else
                Dim polaznoSklad As New classPartneri(polaznoSkladiste)
                If Not String.IsNullOrWhiteSpace(polaznoSklad.Naziv) Then

                    FirmaAdresa = polaznoSklad.Naziv & vbNewLine
                    FirmaAdresa = FirmaAdresa & polaznoSklad.Ulica & vbNewLine
                    FirmaAdresa = FirmaAdresa & polaznoSklad.Zip & " " & polaznoSklad.GradIme & vbNewLine
                    FirmaAdresa = FirmaAdresa & "JIB: " & polaznoSklad.JIB & vbNewLine
                    FirmaAdresa = FirmaAdresa & "PIB: " & polaznoSklad.PIB_LK & vbNewLine
                    FirmaAdresa = FirmaAdresa & "TEL: " & polaznoSklad.Tel & vbNewLine
                    FirmaAdresa = FirmaAdresa & "FAX: " & polaznoSklad.Fax & vbNewLine

                Else
                    FirmaAdresa = GetFirma.FirmaIme & vbNewLine
                    FirmaAdresa = FirmaAdresa & GetFirma.Adresa & vbNewLine
                    FirmaAdresa = FirmaAdresa & GetFirma.ZIP & " " & GetFirma.GradIme & vbNewLine
                    FirmaAdresa = FirmaAdresa & GetFirma.DrzavaIme & vbNewLine
                    FirmaAdresa = FirmaAdresa & "JIB: " & GetFirma.JIB & vbNewLine
                    FirmaAdresa = FirmaAdresa & "PIB: " & GetFirma.PIB & vbNewLine
                    FirmaAdresa = FirmaAdresa & "TEL: " & GetFirma.Tel & vbNewLine
                    FirmaAdresa = FirmaAdresa & "FAX: " & GetFirma.Fax & vbNewLine

                End If
            End If

            ' DatumDokumenta is a String, so the date cell is converted using the current
            ' culture's date format.
            BrojDokumenta = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
            DatumDokumenta = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)

            Dim SkladistePolazno As Integer = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
            Dim SkladisteOdredisno As Integer = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)

            Dim clPolaznoS = New classSklad(SkladistePolazno)
            Dim clOdredisnoS = New classSklad(SkladisteOdredisno)

            ' FirmaPolazno puts the company name in front of the source warehouse. FirmaOdredisno
            ' and AdresaOdredisno are built identically from the destination warehouse. Trasa
            ' joins the two cities: source city A and destination city B give "A - B".
            FirmaPolazno = GetFirma.FirmaIme & " - " & clPolaznoS.NazivSkladista & vbNewLine
            FirmaPolazno = FirmaPolazno & clPolaznoS.SKH_Adresa & vbNewLine
            FirmaPolazno = FirmaPolazno & clPolaznoS.SKH_ZIP & " " & clPolaznoS.SKH_GradIme & vbNewLine
            FirmaPolazno = FirmaPolazno & "JIB: " & clPolaznoS.SKH_JIB & vbNewLine
            FirmaPolazno = FirmaPolazno & "PIB: " & clPolaznoS.SKH_PDV & vbNewLine
            FirmaPolazno = FirmaPolazno & "TEL: " & clPolaznoS.SKH_Telefon & vbNewLine
            FirmaPolazno = FirmaPolazno & "FAX: " & clPolaznoS.SKH_Fax & vbNewLine

            FirmaOdredisno = clOdredisnoS.NazivSkladista & vbNewLine
            FirmaOdredisno = FirmaOdredisno & clOdredisnoS.SKH_Adresa & vbNewLine
            FirmaOdredisno = FirmaOdredisno & clOdredisnoS.SKH_ZIP & " " & clOdredisnoS.SKH_GradIme & vbNewLine
            FirmaOdredisno = FirmaOdredisno & "JIB: " & clOdredisnoS.SKH_JIB & vbNewLine
            FirmaOdredisno = FirmaOdredisno & "PIB: " & clOdredisnoS.SKH_PDV & vbNewLine
            FirmaOdredisno = FirmaOdredisno & "TEL: " & clOdredisnoS.SKH_Telefon & vbNewLine
            FirmaOdredisno = FirmaOdredisno & "FAX: " & clOdredisnoS.SKH_Fax & vbNewLine

            AdresaOdredisno = clOdredisnoS.NazivSkladista & vbNewLine
            AdresaOdredisno = AdresaOdredisno & clOdredisnoS.SKH_Adresa & vbNewLine
            AdresaOdredisno = AdresaOdredisno & clOdredisnoS.SKH_ZIP & " " & clOdredisnoS.SKH_GradIme & vbNewLine
            AdresaOdredisno = AdresaOdredisno & "JIB: " & clOdredisnoS.SKH_JIB & vbNewLine
            AdresaOdredisno = AdresaOdredisno & "PIB: " & clOdredisnoS.SKH_PDV & vbNewLine
            AdresaOdredisno = AdresaOdredisno & "TEL: " & clOdredisnoS.SKH_Telefon & vbNewLine
            AdresaOdredisno = AdresaOdredisno & "FAX: " & clOdredisnoS.SKH_Fax & vbNewLine

            Trasa = clPolaznoS.SKH_GradIme & " - " & clOdredisnoS.SKH_GradIme

            ' The item table reads grid rows by handle, from 0 to RowCount - 1, so it follows the
            ' item grid's current sort and filter. KOL takes the value of the RMS_IZLAZ column.
            Dim dt As New DataTable("DT")
            dt.Columns.Add("SIFRA", GetType(String))
            dt.Columns.Add("NAZIV", GetType(String))
            dt.Columns.Add("JM", GetType(String))
            dt.Columns.Add("KOL", GetType(Decimal))

            For i As Integer = 0 To GVSta.RowCount - 1 Step 1

                Dim rw As DataRow = dt.NewRow
                rw("SIFRA") = GVSta.GetRowCellValue(i, colRMS_SIFRA)
                rw("NAZIV") = GVSta.GetRowCellValue(i, colART_NAZIV)
                rw("JM") = GVSta.GetRowCellValue(i, colART_JM)
                rw("KOL") = GVSta.GetRowCellValue(i, colRMS_IZLAZ)

                dt.Rows.Add(rw)
            Next


            dt.AcceptChanges()

            ' The warehouse objects are released once their text has been copied into the strings
            ' above.
            clPolaznoS.Dispose()
            clOdredisnoS.Dispose()


            Dim rptLista As New RMTovarniList(FirmaPolazno, BrojDokumenta, DatumDokumenta, FirmaOdredisno, AdresaOdredisno, Trasa, FirmaAdresa, dt)
            Dim tool1 As ReportPrintTool = New ReportPrintTool(rptLista, False)
            tool1.ShowRibbonPreview()

        End If
    End Sub
    ''' <summary>
    ''' Prints through PrintableComponentLink1 with a preview. Header content is cleared here
    ''' because the CreateReportHeaderArea handler draws the title and company name instead.
    ''' </summary>
    Private Sub Popis()
        Dim TitleServis As String = "lorneTra EDI - " + GetFirma.FirmaIme
        Dim PopisDesc As String = LR(109, -1)

        Dim Copy As String = My.Application.Info.Copyright

        Dim brojStranice As String = "[Page # of Pages #]"

        Dim korisnik As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        ' The signature is the user's first name followed by the surname's first letter and a
        ' period. The current date and time are added when the company has dates on documents
        ' turned on.
        If GetFirma.DatumNaDokumentima Then
            korisnik = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            korisnik = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim HeaderFooter As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
        HeaderFooter.Header.Content.Clear()
        HeaderFooter.Footer.Content.Clear()

        ' The three footer strings fill the left, centre and right footer sections. brojStranice
        ' uses the print engine's page placeholders, so each page shows its own number and the
        ' page total.
        HeaderFooter.Footer.Content.AddRange(New String() {Copy, brojStranice, korisnik})

        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub


    ''' <summary>
    ''' Draws the form title centred in a box half the page wide, starting a quarter of the page
    ''' plus 40 units in. The company name goes top left in a 150 by 25 box. With a 1000-unit page,
    ''' integer division places the title box from x = 290 to x = 790.
    ''' </summary>
    Private Sub PrintableComponentLink1_CreateReportHeaderArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLink1.CreateReportHeaderArea
        Dim NazivDesc As DevExpress.XtraPrinting.TextBrick = e.Graph.DrawString(NaslovForme, Color.Navy, New RectangleF((e.Graph.ClientPageSize.Width \ 4) + 40, 0, e.Graph.ClientPageSize.Width \ 2, 40), DevExpress.XtraPrinting.BorderSide.None)

        NazivDesc.Font = New Font("Tahoma", 14, FontStyle.Bold)
        NazivDesc.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Center)

        Dim firma As DevExpress.XtraPrinting.TextBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), DevExpress.XtraPrinting.BorderSide.None)
        firma.Font = New Font("Tahoma", 8.25, FontStyle.Regular)

        firma.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Near)
    End Sub

    Private Sub btnServisi_Click(sender As Object, e As EventArgs) Handles btnServisi.Click

    End Sub


    ''' <summary>
    ''' Each service menu item only calls its matching routine, and all the work happens there.
    ''' </summary>
    Private Sub btnServisNedostajucihKolicina_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisNedostajucihKolicina.ItemClick
        Servis_DonosNedostajucihKolicina()
    End Sub

    Private Sub btnServisPriOdKalk_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisPriOdKalk.ItemClick
        Servis_PrijenosnicaOdKalkulacije()
    End Sub

    Private Sub btnServisPraznjenjePolaznog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisPraznjenjePolaznog.ItemClick
        Servis_PraznjenjePolaznogSkladiste()
    End Sub

    Private Sub btnServisPriOdManjkova_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisPriOdManjkova.ItemClick
        Servis_PrijenosnicaOdInventurnihManjkova()
    End Sub

    Private Sub btnPrijenosniceIzPomocnih_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrijenosniceIzPomocnih.ItemClick
        Servis_KreiranjePrijenosniceIzPomocnih()

    End Sub

    Private Sub btnServisImportExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisImportExcel.ItemClick
        Servis_Import_Excel()

    End Sub

    Private Sub btnServisOdIstorijeAutoSerivsa_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisOdIstorijeAutoSerivsa.ItemClick
        Servis_StavkeOdIstorijeAutoServisa()
    End Sub


    Private Sub btnServisRascjepPoPri_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisRascjepPoPri.ItemClick

        ServisRascjepaPoPrijenosnici()

    End Sub

    Private Sub btnServisiRascjepPoSpecTezini_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisiRascjepPoSpecTezini.ItemClick
        ServisRascjepaPoPrijenosniciSpecificnaTezina()
    End Sub

    ''' <summary>
    ''' Saves the current layout and window settings for this user. The next menu item removes the
    ''' layout files and closes the form.
    ''' </summary>
    Private Sub btnSnimiIzgledForme_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiIzgledForme.ItemClick
        SaveUserSettings()
    End Sub
    Private Sub btnVratiIzgled_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVratiIzgled.ItemClick
        DeleteUserSettings()
    End Sub

    ''' <summary>
    ''' Fits the form to the primary screen's working area with 20-unit side margins. An extra 100
    ''' is taken off the height while the main ribbon is expanded. For a 1920 by 1040 working area,
    ''' this gives 1880 by 840 with the ribbon expanded and 1880 by 940 when it is minimized.
    ''' </summary>
    Private Sub btnAutoSizeForme_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAutoSizeForme.ItemClick
        If fmain.RibonAplikacije.Minimized = False Then
            Me.Width = Screen.PrimaryScreen.WorkingArea.Width - 40
            Me.Height = Screen.PrimaryScreen.WorkingArea.Height - 100 - 100
            Me.Location = New Point(20, 10)

        Else
            Me.Width = Screen.PrimaryScreen.WorkingArea.Width - 40
            Me.Height = Screen.PrimaryScreen.WorkingArea.Height - 100
            Me.Location = New Point(20, 10)
        End If
    End Sub

    ''' <summary>
    ''' The two declaration exports differ only in the flag: False here, True for the quantity
    ''' declaration.
    ''' </summary>
    Private Sub btnExportDeklaracija_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportDeklaracija.ItemClick
        ServisExportDeklaracija(False)
    End Sub

    Private Sub btnExportKolicinskeDeklaracije_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportKolicinskeDeklaracije.ItemClick
        ServisExportDeklaracija(True)
    End Sub

    Private Sub btnExportDeklaracijaCSV_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportDeklaracijaCSV.ItemClick
        ' InputBox returns an empty string on Cancel, and the export is then skipped.
        Dim TKMnovi As String = InputBox("Unesite broj TKM/TKV", "lorneTra-EDI", "1")
        If TKMnovi = "" Then Return
        ' Sends the focused header ID, the quantity flag, the document type and the number the
        ' user entered. The CSV quantity export below differs only in its second argument being
        ' True.
        classServisiRM.Servis_ExportDeklaracijaCSV(Me.GVZag.GetFocusedRowCellValue(colRMZ_ID), False, _vrstaDokumenta, TKMnovi, False)
    End Sub

    Private Sub btnExportKolicinskeDeklaracijeCSV_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExportKolicinskeDeklaracijeCSV.ItemClick
        ' InputBox returns an empty string on Cancel, and the export is then skipped.
        Dim TKMnovi As String = InputBox("Unesite broj TKM/TKV", "lorneTra-EDI", "1")
        If TKMnovi = "" Then Return
        classServisiRM.Servis_ExportDeklaracijaCSV(Me.GVZag.GetFocusedRowCellValue(colRMZ_ID), True, _vrstaDokumenta, TKMnovi, False)
    End Sub

    ''' <summary>
    ''' Both items run the same ServisZT routine, passing 0 here and 1 in the next handler.
    ''' </summary>
    Private Sub btnZavisniTroskovi0_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnZavisniTroskovi0.ItemClick
        ServisZT(0S)

    End Sub

    Private Sub btnZavisniTroskovi1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnZavisniTroskovi1.ItemClick
        ServisZT(1S)

    End Sub
End Class
