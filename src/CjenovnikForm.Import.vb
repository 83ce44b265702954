' Lets the user bring warehouse price lists in from Excel, print barcode books and colour
' suspicious or unsold price rows, all through the grid view GView and the warehouse tree TLV. The
' Excel import happens in two steps. Import_Excel_Novi decides the target warehouse and checks its
' rights, then opens a dialog. That dialog hands the parsed table to Import_Excel_Novi_CallBack,
' which completes it, sends it to the CloudSifrarnici2 service, refreshes the price cache and
' reloads the grid. The two colouring methods record markers in bojeRedova, and GView_RowStyle
' reads those markers when it paints. The remaining methods save and restore the layout, toggle
' the form between entry mode and normal mode, and reset the entry editors.
Imports System.ServiceModel

Partial Public Class CjenovnikForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Works out the warehouse ID and its rights level before it opens the import dialog. The
    ''' starting values, -1 and 0, fall through to the rights check, so any path that finds no
    ''' suitable warehouse ends in the warning rather than the dialog.
    ''' </summary>
    Private Sub Import_Excel_Novi()
        Dim excSKL_ID As Int16 = -1
        Dim excNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
        Dim excVrstaPrava As Int16 = 0

        ' With an empty grid there is no row to read, so the tree is used instead. It counts only
        ' when the focused node is a selected leaf. For example, a focused node that has children
        ' leaves the rights at 0, which gives the warning.
        If GView.RowCount = 0 Then
            If TLV.FocusedNode IsNot Nothing Then
                excNode = TLV.FocusedNode
            End If
            If excNode IsNot Nothing AndAlso Not excNode.HasChildren AndAlso excNode.Selected Then
                excSKL_ID = excNode.GetValue(tlvSKL_ID)
                excVrstaPrava = excNode.GetValue(tlvVrstaPrava)
            End If
        Else
            ' A focused handle of Int32.MinValue leaves no row to read a warehouse from, so the
            ' method stops without any message.
            If GView.FocusedRowHandle = System.Int32.MinValue Then
                Exit Sub
            End If

            ' A group row holds no cell values of its own, so the warehouse is taken from its
            ' first child row.
            If GView.IsGroupRow(GView.FocusedRowHandle) Then
                excSKL_ID = GView.GetRowCellValue(GView.GetChildRowHandle(GView.FocusedRowHandle, 0), colSKC_SKLADISTE)
            ElseIf GView.FocusedRowHandle = -2147483646 Then
                excSKL_ID = GView.GetRowCellValue(0, colSKC_SKLADISTE)
            Else
                excSKL_ID = GView.GetRowCellValue(GView.FocusedRowHandle, colSKC_SKLADISTE)
            End If

            ' The rights are always read from the tree node that matches the warehouse, even when
            ' the warehouse came from the grid. If no node matches, the rights stay 0.
            excNode = TLV.FindNodeByFieldValue("SKL_ID", excSKL_ID)

            If excNode IsNot Nothing Then
                excVrstaPrava = excNode.GetValue(tlvVrstaPrava)
            End If
        End If

        ' Only rights level 2 and above may import, so levels 0 and 1 stop here.
        If excVrstaPrava < 2 Then
            WarningMessage(LR(2169, -1))
            Exit Sub
        End If

        Using frmUpit As New RMUpitnaImportExcel
            frmUpit.mySkladiste = excSKL_ID
            frmUpit.myVS = _VrstaSkladista
            frmUpit.myZagID = 0
            ' The dialog calls this callback with the parsed table and the chosen mode. All of the
            ' saving work happens there, while the dialog is still open.
            frmUpit.CallBackExcel = AddressOf Import_Excel_Novi_CallBack
            frmUpit.myKonvencija = "Za definiciju kolona kliknite na ?"
            frmUpit.myPosiljalac = "tblSkladCijene"
            frmUpit.ShowDialog(Me)
        End Using
    End Sub
    ''' <summary>
    ''' Checks and completes the imported table, sends it to the service as one DataSet, and on
    ''' success refreshes the cache and the grid. Every exit path turns the hourglass off again,
    ''' whether it is a missing column, a service message or an exception.
    ''' </summary>
    Private Sub Import_Excel_Novi_CallBack(DT As DataTable, Nacin As String)
        Dim i As Int32 = 0
        Dim XDS As DataSet
        Dim XSQL As String
        Dim XSvc As CloudSifrarnici2.CloudSifrarnici2Client

        SetHourGlass(True)

        ' Tables with no rows, or with two columns or fewer, are skipped quietly apart from the
        ' hourglass reset at the end.
        If (DT IsNot Nothing AndAlso DT.Rows.Count > 0 AndAlso DT.Columns.Count > 2) Then
            Try
                ' SKC_SKLADISTE and SKC_SIFRA are required in every mode. SKC_NC and SKC_CIJENA
                ' are required only when Nacin is 0.
                If Not DT.Columns.Contains("SKC_SKLADISTE") Then
                    SetHourGlass(False)
                    MsgBox("Ne postoji kolona SKC_SKLADISTE", MsgBoxStyle.Exclamation, "UPOZORENJE")
                    Exit Sub
                ElseIf Not DT.Columns.Contains("SKC_SIFRA") Then
                    SetHourGlass(False)
                    MsgBox("Ne postoji kolona SKC_SIFRA", MsgBoxStyle.Exclamation, "UPOZORENJE")
                    Exit Sub
                ElseIf Nacin = 0 AndAlso Not DT.Columns.Contains("SKC_NC") Then
                    SetHourGlass(False)
                    MsgBox("Ne postoji kolona SKC_NC", MsgBoxStyle.Exclamation, "UPOZORENJE")
                    Exit Sub
                ElseIf Nacin = 0 AndAlso Not DT.Columns.Contains("SKC_CIJENA") Then
                    SetHourGlass(False)
                    MsgBox("Ne postoji kolona SKC_CIJENA", MsgBoxStyle.Exclamation, "UPOZORENJE")
                    Exit Sub
                Else
                    ' In mode 0, each optional column that the sheet lacks is added and filled
                    ' with a default. Quantities, prices and margins get zero. SKC_WEB_IDE and
                    ' SKC_AKTIVNO get 1. Dates get DBNull. SKC_OPIS gets an empty string. SKC_VS
                    ' gets the form's warehouse kind. Columns the sheet already has are left as
                    ' they are.
                    If Nacin = 0 Then
                        If Not DT.Columns.Contains("SKC_MINKOL") Then
                            DT.Columns.Add("SKC_MINKOL", GetType(System.Decimal))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("SKC_MINKOL") = System.Decimal.Zero
                            Next
                            ' AcceptChanges after each fill leaves the rows in the Unchanged
                            ' state, so the defaults do not count as pending edits.
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("SKC_MAXKOL") Then
                            DT.Columns.Add("SKC_MAXKOL", GetType(System.Decimal))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("SKC_MAXKOL") = System.Decimal.Zero
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("SKC_WEB_IDE") Then
                            DT.Columns.Add("SKC_WEB_IDE", GetType(System.Int16))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("SKC_WEB_IDE") = 1
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("SKC_AKTIVNO") Then
                            DT.Columns.Add("SKC_AKTIVNO", GetType(System.Int16))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("SKC_AKTIVNO") = 1
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("SKC_EXPORT_DEKLARACIJE") Then
                            DT.Columns.Add("SKC_EXPORT_DEKLARACIJE", GetType(System.Int16))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("SKC_EXPORT_DEKLARACIJE") = 0
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("SKC_OPIS") Then
                            DT.Columns.Add("SKC_OPIS", GetType(System.String))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("SKC_OPIS") = ""
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("SKC_STANJE") Then
                            DT.Columns.Add("SKC_STANJE", GetType(System.Decimal))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("SKC_STANJE") = System.Decimal.Zero
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("SKC_POS_APOTEKACIJENABEZ") Then
                            DT.Columns.Add("SKC_POS_APOTEKACIJENABEZ", GetType(System.Decimal))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("SKC_POS_APOTEKACIJENABEZ") = System.Decimal.Zero
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("SKC_POS_UDIOZAVODA") Then
                            DT.Columns.Add("SKC_POS_UDIOZAVODA", GetType(System.Decimal))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("SKC_POS_UDIOZAVODA") = System.Decimal.Zero
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("SKC_HAPPYHOUR") Then
                            DT.Columns.Add("SKC_HAPPYHOUR", GetType(System.Int16))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("SKC_HAPPYHOUR") = 0
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("SKC_ATRAKTIVANOD") Then
                            DT.Columns.Add("SKC_ATRAKTIVANOD", GetType(System.DateTime))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("SKC_ATRAKTIVANOD") = System.DBNull.Value
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("SKC_ATRAKTIVANDO") Then
                            DT.Columns.Add("SKC_ATRAKTIVANDO", GetType(System.DateTime))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("SKC_ATRAKTIVANDO") = System.DBNull.Value
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("SKC_VS") Then
                            DT.Columns.Add("SKC_VS", GetType(System.Int16))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("SKC_VS") = _VrstaSkladista
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("SKC_MINMARZA") Then
                            DT.Columns.Add("SKC_MINMARZA", GetType(System.Decimal))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("SKC_MINMARZA") = System.Decimal.Zero
                            Next
                            DT.AcceptChanges()
                        End If
                        If Not DT.Columns.Contains("SKC_ROKDATUM") Then
                            DT.Columns.Add("SKC_ROKDATUM", GetType(System.DateTime))
                            For i = 0 To DT.Rows.Count - 1
                                DT.Rows(i)("SKC_ROKDATUM") = System.DBNull.Value
                            Next
                            DT.AcceptChanges()
                        End If
                    End If

                    ' In any mode other than 0, rows whose SKC_SIFRA is not found in the cached
                    ' article table are dropped. Rows.Find depends on that cache having a primary
                    ' key.
                    If Nacin <> "0" Then
                        ' The loop walks backwards so that RemoveAt never shifts a row that has
                        ' not been checked yet. With rows 0 to 2, removing row 1 at i = 1 leaves
                        ' row 0 where it was for the next pass.
                        i = DT.Rows.Count - 1
                        Do While i >= 0
                            If classArtikal.cacheArtikli.Rows.Find(DT.Rows(i)("SKC_SIFRA")) Is Nothing Then
                                DT.Rows.RemoveAt(i)
                            End If
                            i = i - 1
                        Loop
                        DT.AcceptChanges()
                    End If

                    ' The table itself is placed in the DataSet, so the defaults and removals
                    ' above are exactly what the service receives.
                    XDS = New DataSet("ExportSimple") : XDS.Tables.Add(DT)

                    XSQL = ""

                    XSvc = New CloudSifrarnici2.CloudSifrarnici2Client
                    XSvc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                    XSvc.ClientCredentials.UserName.Password = gAutoLoginPassword
                    XSvc.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))

                    Try
                        ' A non-empty return string is a message from the service. It is shown,
                        ' and the cache refresh and grid reload are skipped.
                        XSQL = XSvc.Cjenovnik_ImportExcel_Novi(gFirmaGUID, XDS, CShort(Nacin), _VrstaSkladista)
                        XSvc.Close()
                        If XSQL <> "" Then
                            WarningMessage(XSQL)
                            SetHourGlass(False)
                            Exit Sub
                        End If
                    Catch ex As Exception
                        SetHourGlass(False)
                        ' Abort is used rather than Close because a WCF channel that has failed
                        ' can throw again when it is closed.
                        XSvc.Abort()
                        GlobalServiceMessage("ExcellCallBack_ImportExcel_Novi", ex.ToString)
                        Exit Sub
                    End Try

                    ' ok, refresh cache
                    classCjenovnik.QueueSkladCijene_Stream(1)

                    ' The cache refresh above runs on this thread before the grid is repopulated,
                    ' so the grid shows the imported prices.
                    PopulateGrid()

                End If
            Catch ex As Exception
                SetHourGlass(False)
                WarningMessage(ex.Message)
                Exit Sub
            End Try
        End If
        SetHourGlass(False)
    End Sub
    ''' <summary>
    ''' Builds a report table with one row for each barcode of each visible grid row. A grid row
    ''' with three barcodes adds three rows, and a row with none adds nothing. IsBarCode is passed
    ''' through to the report.
    ''' </summary>
    Private Sub KnjigaBarKodova(IsBarCode As Boolean)
        Dim tblShop As New DataTable
        Dim tblRowShop As DataRow
        Dim i As Int32
        Dim SifRoba As String = ""
        Dim rowsFIND() As DataRow
        Dim k As Int32 = 0

        tblShop.Columns.Add("SIFRA", GetType(String))
        tblShop.Columns.Add("NAZIV", GetType(String))
        tblShop.Columns.Add("JM", GetType(String))
        tblShop.Columns.Add("BARKOD", GetType(String))

        For i = 0 To GView.RowCount - 1
            SifRoba = GView.GetRowCellValue(i, colSKC_SIFRA)
            ' Single quotes are doubled for the DataTable filter syntax. For example, the code O'B
            ' becomes 'O''B'.
            rowsFIND = classArtikal.cacheArtikalBarkodovi.Select("ART_SIFRA='" & Replace(SifRoba, "'", "''") & "'")

            If rowsFIND IsNot Nothing AndAlso rowsFIND.Length > 0 Then
                For k = 0 To rowsFIND.Length - 1
                    tblRowShop = tblShop.NewRow
                    tblRowShop("SIFRA") = SifRoba
                    tblRowShop("NAZIV") = GView.GetRowCellValue(i, colART_NAZIV)
                    tblRowShop("JM") = GView.GetRowCellValue(i, colART_JM)
                    tblRowShop("BARKOD") = rowsFIND(k)("ART_BARKOD")
                    tblShop.Rows.Add(tblRowShop)
                Next
            End If

        Next
        tblShop.AcceptChanges()

        Dim frmKB As New KnjigaBarkodovaReport(tblShop, IsBarCode, False)
        Dim printTool As DevExpress.XtraReports.UI.ReportPrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(frmKB)
        ' The preview is shown without a modal wait, and it is brought to the front so it does not
        ' open behind this form.
        printTool.ShowRibbonPreview()
        printTool.PreviewRibbonForm.BringToFront()
    End Sub
    Private Sub Import_XML() 'XML to DataSet
        Dim xDS As New DataSet

        ' Reads a fixed file path and reports the row count of the first table. A file that yields
        ' no tables makes Tables(0) throw.
        xDS.ReadXml("c:\temp\Cijene.xml")
        MsgBox("Done " & xDS.Tables(0).Rows.Count)
        xDS.Dispose()
    End Sub
    Private Sub Import_CSV()
        Dim myDT As New DataTable

        ' The table read from the fixed CSV path is bound to the grid directly, and its row count
        ' is shown in the form title.
        myDT = Import_CSV_DT("c:\temp\Cijene.csv")
        GControl.DataSource = myDT
        Me.Text = "Done: " & myDT.Rows.Count

        myDT.Dispose()
    End Sub
    ''' <summary>The colour markers of the two colouring actions, 250 or 251, per grid data row; GView_RowStyle paints by them.</summary>
    Private bojeRedova As New Dictionary(Of DataRow, Int16)
    ''' <summary>
    ''' Marks with 250 the grid rows whose code is absent from the service's result for the focused
    ''' warehouse. All other rows are reset to 0, so the rows from an earlier colouring run are
    ''' cleared as well.
    ''' </summary>
    Private Sub Oboji_BezPrometa()


        ' The warehouse ID is read from the display text of the focused tree node, not from the
        ' grid.
        Dim KorisnikIdx As Int32 = TLV.FocusedNode.GetDisplayText(tlvSKL_ID)
        Dim CloudService As New CloudRMServisi3.CloudRMServisi3Client
        Dim DT As New DataTable
        Dim i As Int32


        CloudService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudService.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudService.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

        Try
            DT = CloudService.Oboji_BezPrometa(gFirmaGUID, KorisnikIdx).Tables(0)

            CloudService.Close()
        Catch ex As Exception
            CloudService.Abort()
            GlobalServiceMessage("CjenovnikForm_ObojiBezPrometa", ex.ToString)
            Exit Sub
        End Try

        ' RMS_SIFRA is made the primary key so that Rows.Find can look up each grid row's code.
        Dim keyColumnsH(0) As DataColumn
        keyColumnsH(0) = DT.Columns("RMS_SIFRA")
        DT.PrimaryKey = keyColumnsH

        For i = 0 To GView.RowCount - 1
            If DT.Rows.Find(GView.GetRowCellValue(i, colSKC_SIFRA)) Is Nothing Then
                ' The colour markers are kept in bojeRedova, so the rows' happy-hour values stay as
                ' they are. Only 250 and 251 have a colour in GView_RowStyle; 0 paints white.
                bojeRedova(GView.GetDataRow(i)) = 250
            Else
                bojeRedova(GView.GetDataRow(i)) = 0
            End If
        Next
        ' RefreshData repaints the grid, which fires GView_RowStyle for the new markers.
        GView.RefreshData()
        DT.Dispose()
    End Sub
    ''' <summary>
    ''' Strips every asterisk from the article names, then marks a row with 251 when its purchase
    ''' price is zero, when its price without tax is zero, or when that price is below the purchase
    ''' price. For example, a purchase price of 10 with a price of 8 is marked 251, and a price of
    ''' 12 is reset to 0.
    ''' </summary>
    Private Sub Oboji_Sumljive()
        Dim i As Int32
        For i = 0 To GView.RowCount - 1
            ' SetRowCellValue writes through to the bound data row, so the asterisks are removed
            ' from the data and not only from what is shown.
            GView.SetRowCellValue(i, colART_NAZIV, GView.GetRowCellValue(i, colART_NAZIV).ToString.Replace("*", ""))

            If GView.GetRowCellValue(i, colSKC_NC) = 0D Or GView.GetRowCellValue(i, colSKC_CIJENABEZ) = 0D Or GView.GetRowCellValue(i, colSKC_CIJENABEZ) < GView.GetRowCellValue(i, colSKC_NC) Then
                bojeRedova(GView.GetDataRow(i)) = 251
            Else
                bojeRedova(GView.GetDataRow(i)) = 0
            End If
        Next
        GView.RefreshData()
    End Sub
    ''' <summary>
    ''' Paints each data row from its marker in bojeRedova. Painting is skipped entirely while
    ''' isLoadingBoje is set.
    ''' </summary>
    Private Sub GView_RowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GView.RowStyle
        If Not isLoadingBoje Then
            Dim myHour As Int16 = 0

            ' Group rows and other special rows have negative handles, so only data rows are
            ' coloured.
            If e.RowHandle >= 0 Then
                ' A row with no entry leaves myHour at 0 and is painted white.
                bojeRedova.TryGetValue(GView.GetDataRow(e.RowHandle), myHour)

                If myHour = 250 Then
                    e.Appearance.BackColor = Color.LightSalmon
                    e.Appearance.BackColor2 = Color.LightSalmon
                ElseIf myHour = 251 Then
                    e.Appearance.BackColor = Color.Gold
                    e.Appearance.BackColor2 = Color.Gold
                Else
                    e.Appearance.BackColor = Color.White
                    e.Appearance.BackColor2 = Color.White
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Queues the cache stream on a thread pool thread, so PopulateGrid runs straight away without
    ''' waiting for the stream to finish. The import callback, by contrast, makes the same call
    ''' synchronously.
    ''' </summary>
    Private Sub FullRefreshCallBack()
        Threading.ThreadPool.QueueUserWorkItem(New Threading.WaitCallback(AddressOf classCjenovnik.QueueSkladCijene_Stream), 1)
        PopulateGrid()
    End Sub
#Region "SAVE LOAD USER SETTINGS"
    Private Sub LoadUserSettings()
        ' Nothing is restored unless the saved grid layout file exists, and that includes the size
        ' and position. This is why DeleteUserSettings only needs to remove that file.
        If System.IO.File.Exists(putDoXML) Then

            GControl.ForceInitialize() 'dodao sam ovo jer se gube podesavanja izmjena columna.
            GView.RestoreLayoutFromXml(putDoXML)

            Try
                ' The settings keys take the form "userID|formName|setting", the same form that
                ' SaveUserSettings writes. If any lookup fails, the empty Catch skips the lines
                ' after it. A missing Size therefore means Location is not applied either.
                Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1)
                Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New System.Drawing.Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub SaveUserSettings()
        Dim uss As classUserSettings

        ' The column filter is cleared before the layout is saved, so a filter is never carried
        ' into the next session.
        GView.ClearColumnsFilter()
        GView.SaveLayoutToXml(putDoXML)

        uss = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        uss.SettingName = "Size"
        uss.Value1 = Me.ClientSize.Width
        uss.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(uss, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        uss = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        uss.SettingName = "Location"
        uss.Value1 = Me.Location.X
        uss.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(uss, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        uss = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        uss.SettingName = "StartUp"
        ' StartUp is always saved as 0, which is FormStartPosition.Manual. On load this lets the
        ' saved Location take effect.
        uss.Value1 = 0
        uss.Value2 = 0
        GetUser.UserSettings.Save(uss, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub
    ''' <summary>
    ''' Deletes the layout file and closes the form. When there is no file, nothing happens, and the
    ''' form stays open.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If System.IO.File.Exists(putDoXML) Then
            System.IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub
#End Region
    ''' <summary>
    ''' True switches to article entry mode. The entry panel GCStavka is shown, the tree and grid
    ''' are disabled, the other actions are hidden and the print button becomes Save. False restores
    ''' the normal state.
    ''' </summary>
    Private Sub LockBasicWindow(ulaz As Boolean)
        If ulaz Then 'UNOS ARTIKALA NA CIJENOVNIK
            isLockedWindow = True
            GCStavka.Visible = True
            TLV.Enabled = False
            GControl.Enabled = False
            btnServisi.Visible = False
            btnVrati.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            btnPrintaj.Enabled = True
            btnPrintaj.Text = LR(162, 0) 'Spremi
            btnIzlaz.Text = LR(15, 0) 'Izlaz
            cboOpcije.Visible = False
            btnNovi.Visible = False
        Else 'NORMALNO STANJE FORME
            ' Only the normal-state branch hides PanelVrati and clears isVrati. Entering entry
            ' mode leaves both as they were.
            PanelVrati.Visible = False
            isVrati = False
            isLockedWindow = False
            GCStavka.Visible = False
            GControl.Enabled = True
            TLV.Enabled = True
            btnServisi.Visible = True
            btnVrati.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            btnPrintaj.Text = LR(160, 0) 'Printaj
            btnIzlaz.Text = LR(56, 1) 'Zatvori
            cboOpcije.Visible = True
            ' In the AzuriranjeCjenovnika call mode the New button stays hidden, even in the
            ' normal state.
            If VrstaPoziva = VrstaPozivaEnum.AzuriranjeCjenovnika Then
                btnNovi.Visible = False
            Else
                btnNovi.Visible = True
            End If

            GControl.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Resets every entry editor for a new item. The decimal places come from gNC, gZ and gK, with
    ''' offsets of +1 for the POS margin and +3 for tax. The price with tax and the POS tax are
    ''' fixed at 2 places.
    ''' </summary>
    Private Sub ClearFields()
        txtRabbit.Visible = True
        ceNC.EditValue = FMDec(Decimal.Zero, gNC)
        ceMarzaPos.EditValue = FMDec(Decimal.Zero, gZ + 1)
        ceMarza.EditValue = FMDec(Decimal.Zero, gZ)
        ceCijenaBez.EditValue = FMDec(Decimal.Zero, gZ)
        ceCijenaSa.EditValue = FMDec(Decimal.Zero, 2)
        cePorez.EditValue = FMDec(Decimal.Zero, gZ + 3)
        cePorezPos.EditValue = FMDec(Decimal.Zero, 2)
        ceMinKol.EditValue = FMDec(Decimal.Zero, gK)
        ceMaxKol.EditValue = FMDec(Decimal.Zero, gK)
        deAtraktivanOd.EditValue = Nothing
        deAtraktivanDo.EditValue = Nothing
        txtOpis.Text = ""
        ceHappyHour.Checked = False
        ' New entries start active, which matches the default of 1 that the Excel import gives
        ' SKC_AKTIVNO.
        ceAktivno.Checked = True
        ceApotekaCijenaBez.EditValue = FMDec(Decimal.Zero, gZ)
        ceudioZavoda.EditValue = FMDec(Decimal.Zero, gZ)
        ceMinMarza.EditValue = FMDec(Decimal.Zero, gZ)
        deRok.EditValue = Nothing
    End Sub
End Class
