' Runs the price-list form's options menu and its grid export. Each choice in the options editor
' fires one event handler, which dispatches on the selected value. The choices save or clear grid
' settings, filter or reload prices for the current warehouse `curSklad`, or write export bytes
' through the shared save dialog `SFD`. Others open helper forms, queue price-cache refreshes on
' the thread pool, or call the cloud service to activate or deactivate prices and then reload the
' cache. Most paths end with a common reset that clears the editor and the hourglass. Some early
' exits skip it and do their own cleanup. `Export_Excel_Novi` builds a table from the grid's
' current view, trims columns and passes it to an export form.
Imports System.Threading

Partial Public Class CjenovnikForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Menu"

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        Dim BytesAL As Byte() = Nothing
        Dim str As String = Nothing

        ' While `isLoading` is set, value changes are ignored, so no menu action runs from values
        ' set in code at that time.
        If isLoading Then Return

        ' The reset at the end of this handler sets EditValue back to Nothing, which raises this
        ' event again. That second call ends here instead of dispatching.
        If cboOpcije.EditValue Is Nothing Then
            Exit Sub
        Else
            str = cboOpcije.EditValue.ToString
        End If

        ' `str` is the text of EditValue. The later numeric Case labels (4, 5, …) match through
        ' VB's implicit string-to-number comparison, so the text "4" selects Case 4.
        Select Case str
            Case "0"
                SaveUserSettings()
            Case "1"
                DeleteUserSettings()
            Case "2"
                ' Places the column chooser beside the grid. X is the grid width plus the form's
                ' left edge, and Y is the form top plus the grid top plus 300. For example, a form
                ' at (100, 50) with a grid 800 wide whose top is 40 gives (900, 390).
                GView.ColumnsCustomization(New Point(GControl.Width + Me.Left, Me.Top + GControl.Top + 300))
            Case "3"
                ' With the check true and a warehouse selected, prices are reloaded and then
                ' filtered. With the check false, only the filter changes. For example, `curSklad`
                ' = 3 gives RowFilter "SKC_SKLADISTE=3". In the first branch `curSklad` = 0
                ' changes nothing; in the second it clears the filter to the empty `myFilter`.
                If ImaLicencuCjenovnikaSamoAktivni() Then
                    If curSklad <> 0 Then
                        myFilter = ""
                        SetHourGlass(True)
                        ' This reload runs synchronously on the UI thread, so the filter on the
                        ' next line applies to the reloaded data. Cases 14 and 15 queue their
                        ' reloads instead.
                        Call classCjenovnik.QueueSkladCijene_Stream_Neaktivni(curSklad)
                        dvMain.RowFilter = "SKC_SKLADISTE=" & CStr(curSklad)
                    End If
                Else
                    myFilter = ""
                    If curSklad <> 0 Then
                        dvMain.RowFilter = "SKC_SKLADISTE=" & CStr(curSklad)
                    Else
                        dvMain.RowFilter = myFilter
                    End If
                End If
                ' Runs for both branches. The hourglass is cleared here and again by the common
                ' reset.
                ButtonsEnabled()
                SetHourGlass(False)
            Case 4
                GView.OptionsView.ColumnAutoWidth = Not GView.OptionsView.ColumnAutoWidth
            Case 5
                ' Scale exports need a selected warehouse. With `curSklad` = 0 nothing is written
                ' and no message appears.
                If curSklad <> 0 Then
                    ' A Nothing result is the only signal that there is no data. Non-empty bytes
                    ' are written unchanged, and WriteAllBytes replaces any existing file at the
                    ' chosen path.
                    BytesAL = classCjenovnik.PripremaZaVage(curSklad)
                    If BytesAL IsNot Nothing Then
                        ' `SFD` is one dialog shared by every export case, so each case sets its
                        ' extension, name and filter first. OverwritePrompt, once set True by a
                        ' later case, stays True for later uses.
                        SFD.DefaultExt = "csv"
                        SFD.FileName = "Vage.csv"
                        SFD.Filter = "CSV Datoteke (*.csv)|*.csv"
                        If SFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            System.IO.File.WriteAllBytes(SFD.FileName, BytesAL)
                            OKMessage("OK")
                        End If
                    Else
                        WarningMessage("Nema artikala za vagu!")
                    End If
                End If
            Case 6
                ' This export has no warehouse check, so `curSklad` is passed even when it is 0.
                BytesAL = classCjenovnik.ExportSymbol(curSklad)
                If BytesAL IsNot Nothing Then
                    SFD.DefaultExt = "dat"
                    SFD.FileName = "ARTIKLI.DAT"
                    SFD.Filter = "DAT Datoteke (*.dat)|*.dat"
                    If SFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        System.IO.File.WriteAllBytes(SFD.FileName, BytesAL)
                        OKMessage("OK")
                    Else
                        WarningMessage("Greška prilikom exporta podataka za Symbol!")
                    End If
                End If
            Case 7
                BytesAL = classCjenovnik.ExportInfoKod_3Polja(curSklad)
                If BytesAL IsNot Nothing Then
                    SFD.DefaultExt = "txt"
                    SFD.FileName = "Artikli.txt"
                    SFD.Filter = "TXT Datoteke (*.txt)|*.txt"
                    If SFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        System.IO.File.WriteAllBytes(SFD.FileName, BytesAL)
                        OKMessage("OK")
                    Else
                        WarningMessage("Greška prilikom exporta podataka za Info-Kod čitače!")
                    End If
                End If
            Case 8
                ' Same flow as case 7. Only the export method that builds the bytes differs.
                BytesAL = classCjenovnik.ExportInfoKod_6polja(curSklad)
                If BytesAL IsNot Nothing Then
                    SFD.DefaultExt = "txt"
                    SFD.FileName = "Artikli.txt"
                    SFD.Filter = "TXT Datoteke (*.txt)|*.txt"
                    If SFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        System.IO.File.WriteAllBytes(SFD.FileName, BytesAL)
                        OKMessage("OK")
                    Else
                        WarningMessage("Greška prilikom exporta podataka za Info-Kod čitače!")
                    End If
                End If
#Region "Prehrambeni proizvodi Mettler-Toledo"
            Case 9
                If curSklad <> 0 Then
                    ' Same flow as case 5, but it writes a text file and shows no confirmation
                    ' after saving.
                    BytesAL = classCjenovnik.PripremaZaVageMettlerToledo(curSklad)
                    If BytesAL IsNot Nothing Then
                        SFD.DefaultExt = "txt"
                        SFD.FileName = "Vage.txt"
                        SFD.OverwritePrompt = True
                        SFD.Filter = "TXT Datoteke (*.txt)|*.txt"
                        If SFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            System.IO.File.WriteAllBytes(SFD.FileName, BytesAL)
                        End If
                    Else
                        WarningMessage("Nema artikala za vagu!")
                    End If
                End If
            Case 10
                If curSklad <> 0 Then
                    ' Same flow as case 9. Its warning adds a second line with the data
                    ' requirements, and case 30 repeats this flow with the 6 variant.
                    BytesAL = classCjenovnik.PripremaZaVageCAS5(curSklad)
                    If BytesAL IsNot Nothing Then
                        SFD.DefaultExt = "txt"
                        SFD.FileName = "BA.txt"
                        SFD.OverwritePrompt = True
                        SFD.Filter = "TXT Datoteke (*.txt)|*.txt"
                        If SFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            System.IO.File.WriteAllBytes(SFD.FileName, BytesAL)
                        End If
                    Else
                        WarningMessage("Nema artikala za vagu!" & vbCrLf & "Dužina šifre 5 i u polju rang upisan PLU za vagu.")
                    End If
                End If
#End Region
            Case 11
                Oboji_BezPrometa()
            Case 12
                Oboji_Sumljive()
            Case 13
                ' Opened modeless with Owner set, so it stays above this form. It receives the
                ' current warehouse through `MySklad`.
                Dim ff As New CjenovnikLabeleForm
                ff.MySklad = curSklad
                ff.Owner = Me
                ff.Show()
            Case 14
                ' QueueUserWorkItem runs the reload on a thread-pool thread with state 2 (case 15
                ' passes 1). The handler does not wait, so the common reset clears the hourglass
                ' while the reload may still be running.
                ThreadPool.QueueUserWorkItem(AddressOf classCjenovnik.QueueSkladCijene_Stream, 2)
            Case 15
                ThreadPool.QueueUserWorkItem(AddressOf classCjenovnik.QueueSkladCijene_Stream, 1)
                ' The global flag is cleared as soon as the reload is queued, before it has
                ' finished.
                gCIJENENISUOSVJEZENE = False
            Case 16 'preview kataloga
                Try
                    ' The report gets the grid's current contents from `Export_GV_Excel_DT`, plus
                    ' the key column and two price column names. Case 25 passes SKC_NC and 1
                    ' instead, and has no Try around it.
                    Dim rp As New RMKatalogReport(Export_GV_Excel_DT(GView, "Export"), "SKC_SIFRA", "SKC_CIJENABEZ", "SKC_CIJENASA", "", True, "", 0, False, True)
                    Dim PT As New DevExpress.XtraReports.UI.ReportPrintTool(rp)
                    ' BringToFront keeps the newly shown preview from opening behind this form.
                    PT.ShowRibbonPreview()
                    PT.PreviewRibbonForm.BringToFront()

                Catch ex As Exception
                    MsgBox("Local error:" & ex.ToString)
                End Try

            Case 17 'rentevia export cijena
                ' Exports the cached price table directly, so the grid's filter and sort do not
                ' apply.
                Export_DT_CSV_SB(classCjenovnik.cacheSkladCijene, "Cijene")
            Case 18
                Dim dtTmp As New DataTable("SkladCijene")
                Dim dt As New DataTable("Cijene")
                Dim i As Integer
                Dim k As Integer
                Dim newDataRowSoDT As DataRow

                ' Copies the grid as displayed: one column per grid column by FieldName and
                ' ColumnType, and one row per row handle from 0 to RowCount-1. The rows follow the
                ' grid's filter and sort order.
                For i = 0 To GView.Columns.Count - 1
                    dtTmp.Columns.Add(GView.Columns(i).FieldName, GView.Columns(i).ColumnType)
                Next

                For i = 0 To GView.RowCount - 1
                    newDataRowSoDT = dtTmp.NewRow
                    For k = 0 To GView.Columns.Count - 1
                        newDataRowSoDT(GView.Columns(k).FieldName) = GView.GetRowCellValue(i, GView.Columns(k))
                    Next
                    dtTmp.Rows.Add(newDataRowSoDT)
                Next
                ' Marks the copied rows unchanged before `PuniExportCjenovnika_LINQ` builds the
                ' export table from them.
                dtTmp.AcceptChanges()
                dt = classCjenovnik.PuniExportCjenovnika_LINQ(curSklad, dtTmp)

                Dim dtStanje As New DataTable
                dtStanje = classServisiRM.StanjeArtikalaSvihNaSkladistu(curSklad, Now, 1)
                If dtStanje IsNot Nothing Then
                    dt.Columns.Add("STANJE", GetType(System.Decimal))
                    ' Setting this key requires SIFRA values in `dtStanje` to be unique, and a
                    ' duplicate makes the assignment throw. Rows.Find then matches each SKC_SIFRA.
                    ' For example, an article with no stock row gets `FMDec(0, gK)` in STANJE.
                    dtStanje.PrimaryKey = New DataColumn() {dtStanje.Columns("SIFRA")}
                    Dim redStanja As DataRow
                    For i = 0 To dt.Rows.Count - 1
                        redStanja = dtStanje.Rows.Find(dt.Rows(i)("SKC_SIFRA"))
                        If redStanja IsNot Nothing Then
                            dt.Rows(i)("STANJE") = FMDec(CDec(redStanja("STANJE")), gK)
                        Else
                            dt.Rows(i)("STANJE") = FMDec(0, gK)

                        End If
                    Next
                    dt.AcceptChanges()
                    dtStanje.Dispose()
                End If

                ' The file name carries the warehouse number; for example, `curSklad` 3 gives
                ' "Cijene_3".
                Export_DT_XML(dt, "Cijene_" & CStr(curSklad))
                If dt IsNot Nothing Then
                    dt.Dispose()
                End If

            Case 19
                Dim bk As New BarKod128
                bk.Owner = Me
                bk.Show()
            Case 20
                ' `ShowYesNo` reports through the global `gYesNo`, and only NO aborts. Leaving
                ' here skips the common reset at the end of the handler.
                ShowYesNo("Ova opcija će AKTIVIRATI sve cijene u svim skladištima za koje postoji stanje.", "Da li ste sigurni da želite nastaviti?", "UPOZORENJE", False)
                If gYesNo = ENUM_YES_NO.NO Then
                    Exit Sub
                End If

                SetHourGlass(True)
                Dim cloudSet As New DataSet("ZaAktivaciju")
                ' Each call builds its own client from the global login values and the service
                ' address from `Get_BL_Service_URI`. A failed call is Aborted rather than Closed,
                ' because Close on a faulted channel throws again.
                Dim cfClient As New CloudRMServisi3.CloudRMServisi3Client()
                cfClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                cfClient.ClientCredentials.UserName.Password = gAutoLoginPassword
                cfClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi3"))

                Try
                    ' The return value is not used. After a successful call the price cache is
                    ' reloaded synchronously with state 1, so the grid shows the activated prices.
                    cfClient.Cjenovnik_Aktiviraj_VratiKoImaNaStanju(gFirmaGUID)
                    cfClient.Close()
                Catch ex As Exception
                    cfClient.Abort()
                    ' Clears the editor and the hourglass here, because Exit Sub skips the common
                    ' reset.
                    GlobalServiceMessage("CjenovnikForm_Servis19", ex.ToString)
                    cboOpcije.EditValue = Nothing
                    SetHourGlass(False)
                    Exit Sub
                End Try

                Call classCjenovnik.QueueSkladCijene_Stream(1)
                MsgBox("Završeno")

            Case 21 'puni za info kod 4 polja
                BytesAL = classCjenovnik.ExportInfoKod_4Polja(curSklad)
                If BytesAL IsNot Nothing Then
                    SFD.DefaultExt = "txt"
                    SFD.FileName = "Artikli.txt"
                    SFD.Filter = "TXT Datoteke (*.txt)|*.txt"
                    If SFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        System.IO.File.WriteAllBytes(SFD.FileName, BytesAL)
                        OKMessage("OK")
                    Else
                        WarningMessage("Greška prilikom exporta podataka za Info-Kod čitače!")
                    End If
                End If
            Case 22
                'OVDJE RESERVED

            Case 23 'prikaži knjigu bar kodova
                KnjigaBarKodova(True)
            Case 24 'exportuj knjigu bar kodova
                KnjigaBarKodova(False)
            Case 25 'preview bez konkurentske
                Dim rp As New RMKatalogReport(Export_GV_Excel_DT(GView, "Export"), "SKC_SIFRA", "SKC_CIJENABEZ", "SKC_NC", "", True, "", 1, False, True)
                Dim PT As New DevExpress.XtraReports.UI.ReportPrintTool(rp)
                PT.ShowRibbonPreview()
                PT.PreviewRibbonForm.BringToFront()
            Case 26
                ' Takes the warehouse from the focused grid row, not from `curSklad`, and narrows
                ' it to Short.
                Dim sklad As Short = GView.GetRowCellValue(GView.FocusedRowHandle, colSKC_SKLADISTE)
                ShowYesNo("Uva opcija će DEAKTIVIRATI sve cijene u tekućem za koje ne postoji promet i cijena.", "Cijene se mogu naknadno ponovo aktivirati ako za to postoji potreba. Da li ste sigurni da želite nastaviti?", "UPOZORENJE", False)
                If gYesNo = ENUM_YES_NO.NO Then
                    Exit Sub
                End If

                SetHourGlass(True)
                Dim status As String = ""
                Dim cfClient As New CloudRMServisi3.CloudRMServisi3Client()
                cfClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                cfClient.ClientCredentials.UserName.Password = gAutoLoginPassword
                cfClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi3"))
                Try
                    ' A non-empty status is shown as a warning and ends the action without
                    ' reloading prices. An empty status leads on to the reload.
                    status = cfClient.Cjenovnik_DeAktiviraj_BezPrometa(gFirmaGUID, sklad)
                    cfClient.Close()
                    If status <> "" Then
                        WarningMessage(status)
                        cboOpcije.EditValue = Nothing
                        SetHourGlass(False)
                        Exit Sub
                    End If
                Catch ex As Exception
                    cfClient.Abort()
                    GlobalServiceMessage("CjenovnikForm_Servis25_DeaktivacijaCijena", ex.ToString)
                    cboOpcije.EditValue = Nothing
                    Exit Sub
                End Try

                Call classCjenovnik.QueueSkladCijene_Stream(1)
                MsgBox("Završeno za Skladiste: " & CStr(sklad))

            Case 27
                Dim sklad As Short = GView.GetRowCellValue(GView.FocusedRowHandle, colSKC_SKLADISTE)
                ' Same flow as case 26, calling the deactivation for prices without stock instead.
                ShowYesNo("Uva opcija će DEAKTIVIRATI sve cijene u tekućem za koje ne postoji stanje.", "Cijene se mogu naknadno ponovo aktivirati ako za to postoji potreba. Da li ste sigurni da želite nastaviti?", "UPOZORENJE", False)
                If gYesNo = ENUM_YES_NO.NO Then
                    Exit Sub
                End If

                SetHourGlass(True)
                Dim status As String = ""
                Dim cfClient As New CloudRMServisi3.CloudRMServisi3Client()
                cfClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                cfClient.ClientCredentials.UserName.Password = gAutoLoginPassword
                cfClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi3"))
                Try
                    status = cfClient.Cjenovnik_DeAktiviraj_BezStanja(gFirmaGUID, sklad)
                    cfClient.Close()
                    If status <> "" Then
                        WarningMessage(status)
                        cboOpcije.EditValue = Nothing
                        SetHourGlass(False)
                        Exit Sub
                    End If
                Catch ex As Exception
                    cfClient.Abort()
                    GlobalServiceMessage("CjenovnikForm_Servis25_DeaktivacijaCijenaStanja", ex.ToString)
                    cboOpcije.EditValue = Nothing
                    Exit Sub
                End Try

                Call classCjenovnik.QueueSkladCijene_Stream(1)
                MsgBox("Završeno za Skladiste: " & CStr(sklad))
            Case 28
                ' Opens the manager modeless for the focused row's warehouse.
                Dim sklad As Short = GView.GetRowCellValue(GView.FocusedRowHandle, colSKC_SKLADISTE)
                Dim bcm As New BarCodeManager
                bcm.Owner = Me
                bcm.mySkladID = sklad
                bcm.Show()
            Case 29 'lorneTra EDI
                Dim dtLornetraEDI As New DataTable("Export")
                Dim saLagerom As Boolean = True
                ' Only NO chooses the article-only export and sender "SIK2". Any other answer
                ' exports with stock and sets "SIK1".
                ShowYesNo("Da li želite export lagera?", "Ukoliko ne radite export lagera exportovat će se samo artikli.", "lorneTra EDI", False)
                If gYesNo = ENUM_YES_NO.NO Then
                    saLagerom = False
                    dtLornetraEDI = classCjenovnik.ExportArtikalIzCjenovnikaZaSIKComputers(GView.GetRowCellValue(GView.FocusedRowHandle, colSKC_SKLADISTE))
                Else
                    dtLornetraEDI = classCjenovnik.ExportCjenovnikZaSIKComputers(GView.GetRowCellValue(GView.FocusedRowHandle, colSKC_SKLADISTE))
                End If
                Dim f As New ValtatraExcelForm
                If saLagerom Then
                    f.myPosiljalac = "SIK1"
                Else
                    f.myPosiljalac = "SIK2"
                End If

                f.dtSource = dtLornetraEDI
                ' Uses this form's MDI parent, so the new form opens as a sibling window.
                f.MdiParent = Me.MdiParent
                f.Show()

            Case 30  'prehrambeni proizvodi 6
                If curSklad <> 0 Then
                    ' Same flow as case 10, using the 6 variant and its warning text.
                    BytesAL = classCjenovnik.PripremaZaVageCAS6(curSklad)
                    If BytesAL IsNot Nothing Then
                        SFD.DefaultExt = "txt"
                        SFD.FileName = "BA.txt"
                        SFD.OverwritePrompt = True
                        SFD.Filter = "TXT Datoteke (*.txt)|*.txt"
                        If SFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            System.IO.File.WriteAllBytes(SFD.FileName, BytesAL)
                        End If
                    Else
                        WarningMessage("Nema artikala za vagu!" & vbCrLf & "Dužina šifre 6 i u polju rang upisan PLU za vagu.")
                    End If
                End If

            Case 31 'IMPORT EXCELA
                Import_Excel_Novi()
            Case 32 'EXPORT EXCELA
                Export_Excel_Novi()
            Case 33 'XML za Metlera
                ' Unlike the other scale exports, this one has no warehouse check, no warning when
                ' there is no data and no confirmation.
                BytesAL = classCjenovnik.PripremaZaVageMetlerXML(curSklad)
                If BytesAL IsNot Nothing Then
                    SFD.DefaultExt = "xml"
                    SFD.FileName = "Vage.xml"
                    SFD.OverwritePrompt = True
                    SFD.Filter = "XML Datoteke (*.xml)|*.xml"
                    If SFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        System.IO.File.WriteAllBytes(SFD.FileName, BytesAL)
                    End If
                End If
        End Select
        ' Common reset for every case that does not exit early. Clearing the value lets the same
        ' option be chosen again and still fire this event.
        cboOpcije.EditValue = Nothing
        SetHourGlass(False)
    End Sub


#End Region

#Region "Export"
    ''' <summary>
    ''' Builds the Excel export from the grid's DataView. ToTable keeps only rows that pass its
    ''' RowFilter, in its sort order. Fixed columns and then hidden grid columns are removed, and
    ''' the table is passed to `ExportToExcelForm`.
    ''' </summary>
    Private Sub Export_Excel_Novi()
        Dim dt As New DataTable


        ' The cast needs DataSource to be a DataView; any other type throws InvalidCastException.
        ' ToTable already returns a new table, and Copy makes a further one.
        dt = CType(GControl.DataSource, System.Data.DataView).ToTable().Copy
        ' All Remove calls share one Try, so the first missing column stops the rest. For example,
        ' if SKC_STANJE is absent, SKC_DATUM_VRIJEME, TAR_BROJ and SKL_VRSTA_SKLADISTA remain.
        Try
            dt.Columns.Remove("SKC_EXPORT_DEKLARACIJE")
            dt.Columns.Remove("SKC_STANJE")
            dt.Columns.Remove("SKC_DATUM_VRIJEME")
            dt.Columns.Remove("TAR_BROJ")
            dt.Columns.Remove("SKL_VRSTA_SKLADISTA")
        Catch
        End Try
        Dim i As Integer = 0
        ' This loop is outside the Try. A hidden grid column is removed only when its FieldName
        ' is still in dt here.
        For i = 0 To GView.Columns.Count - 1
            ' A VisibleIndex below 0 marks a hidden grid column. Table columns with no matching
            ' grid column are kept.
            If GView.Columns(i).VisibleIndex < 0 AndAlso dt.Columns.Contains(GView.Columns(i).FieldName) Then
                dt.Columns.Remove(GView.Columns(i).FieldName)
            End If
        Next

        dt.AcceptChanges()
        Dim f As New ExportToExcelForm
        f.myFileName = "Export_Cijene"
        ' The table is handed to a modeless form and is not disposed here.
        f.inDT = dt
        f.Show()
    End Sub


#End Region


End Class
