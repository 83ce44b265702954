' Imports partner rows from a spreadsheet-derived DataTable into the cloud service, opens employee
' reports and a contract-template window for grid rows, and persists the grid layout and window
' geometry per user. The import checks the required columns and, when Nacin is 0, adds any missing
' optional columns with defaults. It then wraps the table in a DataSet, sends it to
' CloudSifrarnici2, and on success refreshes the partner cache through classPartneri.QueuePartneri
' before repopulating the grid. LoadUserSettings and SaveUserSettings share the layout file
' putDoXML and the setting keys "UserID|FormName|Setting", and they apply the ribbon-height offset
' in opposite directions.
Imports System.Data.SqlClient
Imports System.IO
Imports LineWin.CloudSifrarnici1
Imports LineWin.CloudSifrarnici2
Imports LineWin.CloudSifrarnici3
Imports LineWin.CloudSifrarnici4
Imports DevExpress.Printing.Core
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports LineWin.CloudPartners1
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class PartneriForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs the whole import on the UI thread. A table that is Nothing, has no rows or has at most
    ''' one column is skipped silently, apart from the hourglass toggle. Each validation failure
    ''' shows a message naming the first missing column and returns without contacting the service.
    ''' </summary>
    Private Sub Import_Excel_Novi_CallBack(ByVal DT As System.Data.DataTable, ByVal Nacin As String)
        Dim i As Integer = 0

        ' Every early Exit Sub below turns the hourglass off first, so the cursor is never left
        ' busy.
        SetHourGlass(True)


        If DT Is Nothing = False AndAlso DT.Rows.Count > 0 AndAlso DT.Columns.Count > 1 Then
            Try

                'datatable je uvijek u format 254 ali nece uvijek biti puno kolona
                If DT.Columns.Contains("P_SIFRA") = False Then
                    SetHourGlass(False)
                    MsgBox("Ne postoji kolona P_SIFRA", MsgBoxStyle.Exclamation, "UPOZORENJE")
                    Exit Sub
                End If

                ' In mode 0 the identity and address columns must all be present, checked in this
                ' order. Other modes only require P_SIFRA.
                If Nacin = 0 Then
                    If DT.Columns.Contains("P_NAZIV") = False Then
                        SetHourGlass(False)
                        MsgBox("Ne postoji kolona P_NAZIV", MsgBoxStyle.Exclamation, "UPOZORENJE")
                        Exit Sub
                    End If

                    If DT.Columns.Contains("P_JIB") = False Then
                        SetHourGlass(False)
                        MsgBox("Ne postoji kolona P_JIB", MsgBoxStyle.Exclamation, "UPOZORENJE")
                        Exit Sub
                    End If

                    If DT.Columns.Contains("P_PIB_LK") = False Then
                        SetHourGlass(False)
                        MsgBox("Ne postoji kolona P_PIB_LK", MsgBoxStyle.Exclamation, "UPOZORENJE")
                        Exit Sub
                    End If

                    If DT.Columns.Contains("P_ULICA") = False Then
                        SetHourGlass(False)
                        MsgBox("Ne postoji kolona P_ULICA", MsgBoxStyle.Exclamation, "UPOZORENJE")
                        Exit Sub
                    End If

                    If DT.Columns.Contains("P_ZIP") = False Then
                        SetHourGlass(False)
                        MsgBox("Ne postoji kolona P_ZIP", MsgBoxStyle.Exclamation, "UPOZORENJE")
                        Exit Sub
                    End If

                    If DT.Columns.Contains("P_GRADID") = False Then
                        SetHourGlass(False)
                        MsgBox("Ne postoji kolona P_GRADID", MsgBoxStyle.Exclamation, "UPOZORENJE")
                        Exit Sub
                    End If


                End If

                If Nacin = 0 Then

                    ' P_TIP is normalised so that every row carries 254, 255 or 256. A missing
                    ' column is created filled with "254". In an existing column, any other value,
                    ' including null or empty through NullToPrazno, becomes "254"; for example
                    ' "257" becomes "254" while "255" is kept.
                    If DT.Columns.Contains("P_TIP") = False Then
                        DT.Columns.Add("P_TIP", GetType(String))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_TIP") = "254"
                        Next
                        ' AcceptChanges marks the filled-in defaults as unchanged, so the rows
                        ' reach the service in Unchanged state rather than Modified.
                        DT.AcceptChanges()
                    Else
                        For i = 0 To DT.Rows.Count - 1
                            If NullToPrazno(DT.Rows(i)("P_TIP")) <> "254" AndAlso NullToPrazno(DT.Rows(i)("P_TIP")) <> "255" AndAlso NullToPrazno(DT.Rows(i)("P_TIP")) <> "256" Then
                                DT.Rows(i)("P_TIP") = "254"
                            End If
                        Next
                    End If

                    If DT.Columns.Contains("P_GRADID") = False Then
                        DT.Columns.Add("P_GRADID", GetType(Short))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_GRADID") = 150
                        Next
                        DT.AcceptChanges()
                    End If

                    ' This block and the ones that follow share one pattern. A missing optional
                    ' column is added with a fixed type and default so the service always receives
                    ' the full column set. Columns that already exist are left untouched,
                    ' including any null cells in them.
                    If DT.Columns.Contains("P_TEL") = False Then
                        DT.Columns.Add("P_TEL", GetType(String))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_TEL") = ""
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_FAX") = False Then
                        DT.Columns.Add("P_FAX", GetType(String))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_FAX") = ""
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_MOB") = False Then
                        DT.Columns.Add("P_MOB", GetType(String))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_MOB") = ""
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_EMAIL") = False Then
                        DT.Columns.Add("P_EMAIL", GetType(String))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_EMAIL") = ""
                        Next
                        DT.AcceptChanges()
                    End If

                    ' The non-empty numeric defaults are P_USISTEMUPDV 1, P_DOGOVORENIDPO 30,
                    ' P_LICNI_KOEF_ODBITKA 300 and P_SATIRADA 8. The coefficient columns default
                    ' to 0.
                    If DT.Columns.Contains("P_USISTEMUPDV") = False Then
                        DT.Columns.Add("P_USISTEMUPDV", GetType(Short))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_USISTEMUPDV") = 1
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_KOEFPLATE") = False Then
                        DT.Columns.Add("P_KOEFPLATE", GetType(Decimal))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_KOEFPLATE") = 0D
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_BANKANAZIV") = False Then
                        DT.Columns.Add("P_BANKANAZIV", GetType(String))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_BANKANAZIV") = ""
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_BANKARACUN") = False Then
                        DT.Columns.Add("P_BANKARACUN", GetType(String))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_BANKARACUN") = ""
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_NAPOMENA") = False Then
                        DT.Columns.Add("P_NAPOMENA", GetType(String))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_NAPOMENA") = ""
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_MR_GOD") = False Then
                        DT.Columns.Add("P_MR_GOD", GetType(Integer))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_MR_GOD") = 0
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_TIPPARTNERA") = False Then
                        DT.Columns.Add("P_TIPPARTNERA", GetType(String))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_TIPPARTNERA") = ""
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_OBRJED") = False Then
                        DT.Columns.Add("P_OBRJED", GetType(String))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_OBRJED") = ""
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_DOGOVORENIDPO") = False Then
                        DT.Columns.Add("P_DOGOVORENIDPO", GetType(Short))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_DOGOVORENIDPO") = 30
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_LICNI_KOEF_ODBITKA") = False Then
                        DT.Columns.Add("P_LICNI_KOEF_ODBITKA", GetType(Decimal))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_LICNI_KOEF_ODBITKA") = 300D
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_MR_KOEF") = False Then
                        DT.Columns.Add("P_MR_KOEF", GetType(Decimal))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_MR_KOEF") = 0D
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_RADNOMJESTO") = False Then
                        DT.Columns.Add("P_RADNOMJESTO", GetType(String))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_RADNOMJESTO") = ""
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_STRUCNASPREMA") = False Then
                        DT.Columns.Add("P_STRUCNASPREMA", GetType(String))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_STRUCNASPREMA") = ""
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_SPOL") = False Then
                        DT.Columns.Add("P_SPOL", GetType(String))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_SPOL") = ""
                        Next
                        DT.AcceptChanges()
                    End If

                    ' The date columns are filled with DBNull, so missing dates travel as nulls
                    ' rather than as DateTime.MinValue.
                    If DT.Columns.Contains("P_DOSAO") = False Then
                        DT.Columns.Add("P_DOSAO", GetType(DateTime))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_DOSAO") = DBNull.Value
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_OTISAO") = False Then
                        DT.Columns.Add("P_OTISAO", GetType(DateTime))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_OTISAO") = DBNull.Value
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_MR_AZUR") = False Then
                        DT.Columns.Add("P_MR_AZUR", GetType(DateTime))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_MR_AZUR") = DBNull.Value
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_BANKA2NAZIV") = False Then
                        DT.Columns.Add("P_BANKA2NAZIV", GetType(String))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_BANKA2NAZIV") = ""
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_BANKA2RACUN") = False Then
                        DT.Columns.Add("P_BANKA2RACUN", GetType(String))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_BANKA2RACUN") = ""
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_ODJEL") = False Then
                        DT.Columns.Add("P_ODJEL", GetType(String))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_ODJEL") = ""
                        Next
                        DT.AcceptChanges()
                    End If

                    If DT.Columns.Contains("P_SATIRADA") = False Then
                        DT.Columns.Add("P_SATIRADA", GetType(Decimal))
                        For i = 0 To DT.Rows.Count - 1
                            DT.Rows(i)("P_SATIRADA") = 8
                        Next
                        DT.AcceptChanges()
                    End If

                End If


                ' A DataTable can belong to only one DataSet. If DT is already in another DataSet,
                ' Add throws, and the outer Catch shows the error as a warning.
                Dim ds As New DataSet("ExportSimple")
                ds.Tables.Add(DT)


                Dim error_msg As String = ""
                ' A new service client is created for each import, authenticated with the global
                ' auto-login credentials and pointed at the endpoint resolved by
                ' Get_BL_Service_URI.
                Dim WS_CloudSifrarnici2 = New CloudSifrarnici2Client

                WS_CloudSifrarnici2.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                WS_CloudSifrarnici2.ClientCredentials.UserName.Password = gAutoLoginPassword
                WS_CloudSifrarnici2.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))

                Try
                    ' A non-empty return string means the service rejected the import. The message
                    ' is shown and the cache refresh and grid reload are skipped.
                    error_msg = WS_CloudSifrarnici2.Partneri_ImportExcel_Novi(gFirmaGUID, ds, Nacin)
                    If error_msg <> "" Then
                        WarningMessage(error_msg)
                        SetHourGlass(False)
                        Exit Sub
                    End If

                Catch ex As Exception
                    ' Service call failures go through GlobalServiceMessage with the full
                    ' exception text, unlike the outer handler, which shows only ex.Message.
                    SetHourGlass(False)
                    GlobalServiceMessage("ExcellCallBack_Partneri_ImportExcel_Novi", ex.ToString)
                    Exit Sub
                Finally
                    ' The Finally block also runs on the Exit Sub paths above. Close can throw on
                    ' a faulted channel, and Abort then releases it.
                    Try
                        WS_CloudSifrarnici2.Close()
                    Catch
                        WS_CloudSifrarnici2.Abort()
                    End Try
                End Try


                ' This is reached only after a successful import. QueuePartneri is called
                ' synchronously here, so PopulateGrid sees the refreshed cache;
                ' FullRefreshCallBack instead queues it on the thread pool.
                classPartneri.QueuePartneri(1)


                PopulateGrid()

            Catch ex As Exception
                ' Errors from column manipulation or from building the DataSet end up here and are
                ' shown as a plain warning.
                SetHourGlass(False)
                WarningMessage(ex.Message)
                Exit Sub

            End Try

        End If

        ' This is the exit for both a completed import and skipped input.
        SetHourGlass(False)
    End Sub
    ''' <summary>
    ''' Opens the employee record report for the focused row's P_SIFRA. Nothing happens when no row
    ''' is focused or the code is empty.
    ''' </summary>
    Private Sub KartonZaposlenog()
        Dim SifraPartnera As String = NullToPrazno(GView.GetFocusedRowCellValue(colP_SIFRA))

        If SifraPartnera <> "" Then
            Dim _Report As New PLKartonZaposlenog(SifraPartnera)
            Dim _ReportSettings As New DevExpress.XtraReports.UI.ReportPrintTool(_Report, False)
            _ReportSettings.ShowRibbonPreview()
        End If
    End Sub
    ''' <summary>
    ''' QueuePartneri runs on a thread-pool thread with state 1, and PopulateGrid does not wait for
    ''' it. The grid is therefore filled from whatever the cache holds at that moment.
    ''' </summary>
    Private Sub FullRefreshCallBack()
        System.Threading.ThreadPool.QueueUserWorkItem(AddressOf classPartneri.QueuePartneri, 1)
        PopulateGrid()
    End Sub
    ''' <summary>
    ''' Same flow as KartonZaposlenog. isKnjiga is passed straight to PLMaticnaEvidencija, which
    ''' decides how it changes the report.
    ''' </summary>
    Private Sub MaticnaEvidencija(ByVal isKnjiga As Boolean)
        Dim SifraPartnera As String = NullToPrazno(GView.GetFocusedRowCellValue(colP_SIFRA))

        If SifraPartnera <> "" Then
            Dim Report As New PLMaticnaEvidencija(SifraPartnera, isKnjiga)
            Dim ReportSettings As New DevExpress.XtraReports.UI.ReportPrintTool(Report, False)
            ReportSettings.ShowRibbonPreview()
        End If
    End Sub
    ''' <summary>
    ''' Collects the P_PLUKASE values of the chosen grid rows into a comma-separated list and opens
    ''' the contract template window with it. The method returns early on an empty grid or when the
    ''' focus is on a non-data row (negative handle).
    ''' </summary>
    Private Sub Ugovori_Template()

        If GView.RowCount = 0 Then
            Exit Sub
        End If

        If GView.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        Dim PLUKaseSingle As Integer = 0
        Dim SelektovanihRedova As Integer = GView.SelectedRowsCount
        Dim PLUKaseList As String = ""

        ' No selection shows the localised warning LR(175, -1) and opens nothing.
        If SelektovanihRedova = 0 Then

            WarningMessage(LR(175, -1))
            Exit Sub

        ElseIf SelektovanihRedova > 1 Then

            ' With several selected rows, values are joined in the order GetSelectedRows returns
            ' them; for example, rows holding 12, 7 and 30 give "12,7,30". SelektovanihRedova is
            ' reused inside the loop as the current row handle.
            Dim Zags() As Integer = GView.GetSelectedRows()
            For Each RedniBroj As Integer In Zags

                SelektovanihRedova = RedniBroj
                PLUKaseSingle = CInt(GView.GetRowCellValue(SelektovanihRedova, colP_PLUKASE))
                If String.IsNullOrWhiteSpace(PLUKaseList) Then
                    PLUKaseList = PLUKaseSingle
                Else
                    PLUKaseList = PLUKaseList & "," & PLUKaseSingle
                End If

            Next

        Else

            ' Exactly one selected row takes its value from the focused row. CInt throws if that
            ' cell is null or not numeric.
            PLUKaseSingle = CInt(GView.GetFocusedRowCellValue(colP_PLUKASE))
            PLUKaseList = PLUKaseSingle

        End If


        ' The window is owned by this form and shown modeless, so this method returns at once.
        ' myPrint_Zags carries the list built above.
        Dim UgovorTemplate As New UgovoriTempleMedju
        UgovorTemplate.Owner = Me
        UgovorTemplate.myPrint_Tip = 1 'Prazan template nije potreban
        UgovorTemplate.myPrint_Zags = PLUKaseList
        UgovorTemplate.Show()
        UgovorTemplate.BringToFront()

    End Sub
    ''' <summary>
    ''' Restores state only when the layout file exists. ForceInitialize makes sure the grid's
    ''' columns exist before the XML layout is applied to them.
    ''' </summary>
    Private Sub LoadUserSettings()
        If File.Exists(putDoXML) Then

            GCC.ForceInitialize()

            GView.RestoreLayoutFromXml(putDoXML)
            ' Any missing setting key or failed conversion is swallowed, so the form keeps its
            ' designer geometry. The grid layout has already been restored by this point.
            Try

                Me.StartPosition = GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New Size(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)

                If VrstaPoziva = VrstaPozivaEnum.Standalone Then
                    Me.Location = New Point(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
                Else
                    ' The saved Y excludes the ribbon height for non-standalone forms, so it is
                    ' added back here. For example, a stored Y of 40 with a 120-pixel ribbon
                    ' places the form at 160.
                    Me.Location = New Point(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2 + fmain.RibonAplikacije.Height)
                End If

            Catch ex As Exception

            End Try

        End If
    End Sub
    ''' <summary>
    ''' Saves the grid layout and three geometry entries, each under its own
    ''' "UserID|FormName|Setting" key. LoadUserSettings reads these entries back by the same keys.
    ''' </summary>
    Private Sub SaveUserSettings()

        ' Clearing the column filter before saving keeps the active filter out of the stored
        ' layout. It also removes the filter from the live view.
        GView.ClearColumnsFilter()
        GView.SaveLayoutToXml(putDoXML)

        Dim u As New classUserSettings(GetUser.UserID, Me.Name.ToString)

        u.SettingName = "Size"
        u.Value1 = Me.ClientSize.Width
        u.Value2 = Me.ClientSize.Height

        GetUser.UserSettings.Save(u, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        u = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        u.SettingName = "Location"
        ' Location.Y is saved without the ribbon height when the form is not standalone.
        ' LoadUserSettings adds the ribbon height back in that case.
        u.Value1 = Me.Location.X
        u.Value2 = If(VrstaPoziva = VrstaPozivaEnum.Standalone, Me.Location.Y, Me.Location.Y - fmain.RibonAplikacije.Height)

        GetUser.UserSettings.Save(u, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        ' A StartUp value of 0 is FormStartPosition.Manual. When LoadUserSettings assigns it, the
        ' restored Location takes effect instead of being overridden by automatic placement.
        u = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        u.SettingName = "StartUp"
        u.Value1 = 0
        u.Value2 = 0

        GetUser.UserSettings.Save(u, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub
    ''' <summary>
    ''' Removes only the layout file and closes the form; the stored geometry entries stay. Because
    ''' LoadUserSettings checks that file first, the next opening ignores the geometry as well.
    ''' Nothing happens when the file is absent.
    ''' </summary>
    Private Sub DeleteUserSettings()

        If File.Exists(putDoXML) Then
            File.Delete(putDoXML)
            Me.Close()

        End If

    End Sub
End Class
