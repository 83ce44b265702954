' Handles printing, copying, layout persistence and Excel import for the header grid GVZag and the
' item grid GVSta. The print routines build RMNormativReport instances from header IDs and show
' them in a preview or send them to the printer. Copying adds a header row under a temporary ID
' and saves it on a background thread. KopiranjeDokumentaEnd then takes the temporary and final
' IDs, copies the items from the header kept in stariZagIDZaKopiranje and reloads them. Grid
' layouts go to XML files, and window size, position and splitter position go to the per-user
' settings store.
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Threading
Imports System.IO

Partial Public Class NormativiForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Keeps the value held on entry so that Validating can skip recomputing when nothing changed.
    ''' SelectAll lets the user's typing replace the old number.
    ''' </summary>
    Private Sub ceKolicinaPosto_GotFocus(sender As Object, e As EventArgs) Handles ceKolicinaPosto.GotFocus
        oldValue = NullToNula(CType(sender, CalcEdit).EditValue)
        sender.SelectAll()
    End Sub

    Private Sub ceKolicinaPosto_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ceKolicinaPosto.Validating
        Dim cc As CalcEdit = sender

        ' Empty text and an unchanged value both return without touching ceKolicina.
        If cc.Text <> "" Then
            If cc.EditValue = oldValue Then Return
        Else
            Return
        End If

        Dim cA As classArtikal
        Dim decMasaBruto As Decimal
        ' The article code comes from the focused header row, and the article object is disposed
        ' as soon as its MasaBruto has been read.
        cA = New classArtikal(CStr(GVZag.GetFocusedRowCellValue(colNOZ_SIFRA)))
        decMasaBruto = cA.MasaBruto
        cA.Dispose()

        ' A zero mass gives a quantity of 0. Otherwise the entry is a percentage of the mass: 25
        ' with a mass of 8 gives 25 * 8 / 100 = 2, formatted through FMDec with gK.
        If decMasaBruto = 0 Then
            ceKolicina.EditValue = FMDec(0, gK)
        Else
            ceKolicina.EditValue = FMDec(CType(ceKolicinaPosto.EditValue * decMasaBruto / 100, Decimal), gK)
        End If
    End Sub


    ''' <summary>
    ''' Moves GCSta into pnlSta.Panel1 when Ulaz is True, or back into SCC.Panel2 together with
    ''' pnlDole when it is False. A negative focused handle is clamped to 0, and that row is
    ''' selected and refocused after the move so the user keeps their place.
    ''' </summary>
    Private Sub SwitchControls(ByVal Ulaz As Boolean)
        Dim myRowHandle As Integer
        myRowHandle = GVSta.FocusedRowHandle
        If myRowHandle < 0 Then myRowHandle = 0
        If Ulaz = True Then
            SCC.Panel2.Controls.Remove(GCSta)
            SCC.Panel2.Controls.Remove(pnlDole)
            pnlSta.Panel1.Controls.Add(GCSta)
            GCSta.Anchor = AnchorStyles.None
            GCSta.Dock = DockStyle.Fill
            GVSta.SelectRow(myRowHandle)
            GVSta.FocusedRowHandle = myRowHandle
        Else
            pnlSta.Panel1.Controls.Remove(GCSta)
            SCC.Panel2.Controls.Add(GCSta)
            SCC.Panel2.Controls.Add(pnlDole)
            GCSta.Anchor = AnchorStyles.None
            GCSta.Dock = DockStyle.Fill
            GVSta.SelectRow(myRowHandle)
            GVSta.FocusedRowHandle = myRowHandle
        End If
    End Sub

    Private Sub btnPrintKnjige_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintKnjige.ItemClick
        Print_Preview()
    End Sub

    ''' <summary>
    ''' Previews only the header in focus, and only while btnPrint is enabled, GVSta has rows and
    ''' the focused handle is neither Int32.MinValue nor -2147483646. isKalkulacija is passed
    ''' unchanged as the report's last argument.
    ''' </summary>
    Private Sub Printaj(Optional isKalkulacija As Short = 0)
        If btnPrint.Enabled Then
            If GVSta.RowCount = 0 Then Return
            If GVZag.FocusedRowHandle = System.Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Return
            ' When myFazRowIndex points at a group row, the ID is read from a data row of that
            ' group, because a group row has no NOZ_ID of its own.
            If GVZag.IsGroupRow(myFazRowIndex) Then
                zagid = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colNOZ_ID)
            Else
                zagid = GVZag.GetFocusedRowCellValue(colNOZ_ID)
            End If

            Dim VrstaStavki As Short
            ' nozVrsta 0 maps to item kind 3 and any other value maps to 4. Print_Direct and
            ' Print_Preview repeat this mapping.
            If nozVrsta = 0 Then
                VrstaStavki = 3
            Else
                VrstaStavki = 4
            End If

            Dim rep As New RMNormativReport(zagid, 0, "", Nothing, Nothing, Nothing, VrstaStavki, "", "", isKalkulacija)

            Dim tool As ReportPrintTool
            tool = New ReportPrintTool(rep)
            tool.ShowRibbonPreview()
        End If
    End Sub


    ''' <summary>
    ''' After a Yes in the confirmation dialog (read back through gYesNo), builds one report per
    ''' visible header row and prints each one straight away, with no preview.
    ''' </summary>
    Private Sub Print_Direct()

        If btnPrint.Enabled = False Then Return
        If GVZag.RowCount = 0 Then Return

        ShowYesNo("Ova opcija će printati direktno na printer sve normative sa gornje liste.", "Da li ste sigurni da želite nastaviti?", "POTVRDA")
        If gYesNo = ENUM_YES_NO.NO Then
            Exit Sub
        End If

        Dim i As Integer
        Dim myId As Integer = 0
        Dim VrstaStavki As Short
        If nozVrsta = 0 Then
            VrstaStavki = 3
        Else
            VrstaStavki = 4
        End If
        Dim de As Short = 0

        ' Row handles 0 to RowCount - 1 follow the grid's current visible order, so each print job
        ' uses the same filtering and sorting the user sees.
        For i = 0 To GVZag.RowCount - 1

            myId = GVZag.GetRowCellValue(i, colNOZ_ID)

            Dim rep As New RMNormativReport(myId, 0, "", Nothing, Nothing, Nothing, VrstaStavki, "", "", de)
            Dim tool As New ReportPrintTool(rep)
            tool.Print()
        Next
    End Sub


    ''' <summary>
    ''' Merges every visible header into one preview by appending the pages of each later report to
    ''' the first one. With 3 rows, row 0 builds rep, and rows 1 and 2 add their pages to it.
    ''' </summary>
    Private Sub Print_Preview()

        If btnPrint.Enabled = False Then Return
        If GVZag.RowCount = 0 Then Return

        Dim i As Integer
        Dim myId As Integer = 0
        Dim VrstaStavki As Short
        If nozVrsta = 0 Then
            VrstaStavki = 3
        Else
            VrstaStavki = 4
        End If
        Dim de As Short = 0
        myId = GVZag.GetRowCellValue(0, colNOZ_ID)

        Dim rep As New RMNormativReport(myId, 0, "", Nothing, Nothing, Nothing, VrstaStavki, "", "", de)

        ' The document has to be generated before its Pages exist; without CreateDocument there
        ' would be nothing to append to.
        rep.CreateDocument()

        Dim rep2 As RMNormativReport

        For i = 1 To GVZag.RowCount - 1

            myId = GVZag.GetRowCellValue(i, colNOZ_ID)

            rep2 = New RMNormativReport(myId, 0, "", Nothing, Nothing, Nothing, VrstaStavki, "", "", de)
            rep2.CreateDocument()
            rep.Pages.AddRange(rep2.Pages)

        Next

        Dim tool As ReportPrintTool
        tool = New ReportPrintTool(rep)
        tool.ShowRibbonPreview()


    End Sub


    ''' <summary>
    ''' Copies the focused header to a new product code entered by the user. The new code must
    ''' differ from the current one, must not exist in dtZag yet and must resolve to an article with
    ''' a label name.
    ''' </summary>
    Private Sub KopiranjeDokumenta()
        If GVZag.FocusedRowHandle = System.Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Return

        Dim myVrsta As String = String.Empty

        LoadZaglavlje()

        Dim myFilter As String
        Dim mySifraNormativa As String
        mySifraNormativa = InputBox("Unesite novu šifru proizvoda na koju ćete kopirati odabrani normativ!", "lorneTra Cloud")

        ' An empty InputBox result, which is also what Cancel returns, ends the copy without doing
        ' anything.
        If Not String.IsNullOrEmpty(mySifraNormativa) Then
            ' The comparison ignores case, so "ab1" and "AB1" count as the same code.
            If String.Compare(mySifraNormativa, txtSifra2.Text, True) = 0 Then
                WarningMessage("Ne možete unijeti istu šifru kao što je na normativu sa kojeg kopirate dokument!")
                Return
            End If

            ' Single quotes are doubled for the DataTable.Select expression, so O'K becomes
            ' NOZ_SIFRA='O''K'.
            myFilter = "NOZ_SIFRA='" & mySifraNormativa.Replace("'", "''") & "'"

            Dim dRows As DataRow() = dtZag.Select(myFilter)
            ' Any match stops the copy. The message is LR(2561) when nozVrsta is 1 and LR(1919)
            ' otherwise.
            For Each r As DataRow In dRows
                If nozVrsta = 0 Then
                    WarningMessage(LR(1919))
                    Return
                ElseIf nozVrsta = 1 Then
                    WarningMessage(LR(2561))
                    Return
                Else
                    WarningMessage(LR(1919))
                    Return
                End If
            Next

            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(mySifraNormativa, 0, False)
            If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
                WarningMessage("Neispravna šifra artikla!")
                Exit Sub
            End If

            isNew = True

            Dim dRow As DataRow = dtZag.NewRow

            ' The old ID is kept for KopiranjeDokumentaEnd, which copies the items from it. zagid
            ' becomes the temporary ID under which the new row is added below.
            stariZagIDZaKopiranje = zagid
            zagid = NewInt()
            dRow("NOZ_ID") = zagid
            dRow("NOZ_SKLADISTE") = 0
            dRow("NOZ_SIFRA") = mySifraNormativa

            dRow("NOZ_KOLICINA") = FMDec(ceKolicina2.EditValue, gK)
            dRow("NOZ_VRSTA") = nozVrsta
            dRow("NOZ_AKTIVNO") = ceAktivno.Checked
            dRow("ART_NAZIV") = myArtikalStruktura.Naziv
            dRow("ART_JM") = myArtikalStruktura.JM

            Dim mySaver As New classServisiRMSnimiAsync(Me, classServisiRMSnimiAsync.tStavka.Normativ, Me.Name)

            ' The header is saved off the UI thread. The grid row is added right away under the
            ' temporary ID, and KopiranjeDokumentaEnd later replaces that ID.
            SnimiZagThread = New Thread(Sub() mySaver.SnimiZagNormativi(isNew, dRow, zagid))
            SnimiZagThread.Name = "SnimiNormZag"
            SnimiZagThread.IsBackground = True
            SnimiZagThread.Start()

            ' isLoading is raised only around the row insert, so code that checks it can tell the
            ' insert apart from a user edit.
            isLoading = True
            dtZag.Rows.Add(dRow)
            isLoading = False


            GCZag.RefreshDataSource()
            ' The new row is found by the temporary ID and focused, so it becomes the current
            ' header.
            myFazRowIndex = GVZag.LocateByValue(0, colNOZ_ID, zagid)
            GVZag.FocusedRowHandle = myFazRowIndex
        End If
    End Sub


    ''' <summary>
    ''' With a non-empty sMessage, the row carrying OldID is deleted and the error is shown. A
    ''' numeric message is used as an LR key, and any other text is shown after a "CallBack: "
    ''' prefix.
    ''' </summary>
    Friend Sub KopiranjeDokumentaEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        Dim iRow As Integer = GVZag.LocateByValue(0, colNOZ_ID, OldID)
        Dim sGreska As String = ""
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If iRow <> System.Int32.MinValue AndAlso iRow >= 0 Then
                GVZag.DeleteRow(iRow)
            End If
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(sMessage))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If
            Exit Sub
        End If
        ' When saving succeeds, the grid row takes the final ID. Items are then copied from
        ' stariZagIDZaKopiranje to newID, and the item grid is reloaded only if that copy returns
        ' no error text.
        If iRow <> System.Int32.MinValue AndAlso iRow >= 0 Then
            GVZag.SetRowCellValue(iRow, colNOZ_ID, newID)
            btnNovaStavka.Enabled = True
            Dim clsSnimi2 As New classServisiRMSnimiAsync()
            sGreska = clsSnimi2.SnimiStaNormativaPrekoCopy(stariZagIDZaKopiranje, newID)
            If Not String.IsNullOrWhiteSpace(sGreska) Then
                WarningMessage(sGreska)
                Exit Sub
            End If
            PopulateGridStavke(newID)
        End If
    End Sub

    ''' <summary>
    ''' Settings are restored only when the header layout file exists, and the item layout only when
    ''' both files exist. Keys have the form UserID|FormName|Setting.
    ''' </summary>
    Private Sub LoadUserSettings()

        If File.Exists(putDoXMLFaz) Then

            ' The grid is forced to initialize so its columns exist before the saved layout is
            ' applied to them.
            GCZag.ForceInitialize()

            GVZag.RestoreLayoutFromXml(putDoXMLFaz)


            ' The assignments run in order and any failure is swallowed, so a missing or bad key
            ' skips that setting and every later one.
            Try

                Me.StartPosition = GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New Size(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New Point(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
                SCC.SplitterPosition = GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|SplitterPosition").Value1

            Catch ex As Exception

            End Try

            If File.Exists(putDoXMLFas) Then

                GCSta.ForceInitialize()
                GVSta.RestoreLayoutFromXml(putDoXMLFas)

            End If

        End If
    End Sub

    Private Sub SaveUserSettings()

        ' Column filters are cleared first so they are not written into the saved layouts.
        GVZag.ClearColumnsFilter()
        GVSta.ClearColumnsFilter()

        GVZag.SaveLayoutToXml(putDoXMLFaz)
        GVSta.SaveLayoutToXml(putDoXMLFas)


        Dim CLS As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        CLS.SettingName = "Size"
        CLS.Value1 = Me.ClientSize.Width
        CLS.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(CLS, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        CLS = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        CLS.SettingName = "Location"
        CLS.Value1 = Me.Location.X
        CLS.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(CLS, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        CLS = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        ' StartUp is always stored as 0, which is FormStartPosition.Manual, so the Location saved
        ' alongside it is applied on the next restore.
        CLS.SettingName = "StartUp"
        CLS.Value1 = 0
        CLS.Value2 = 0
        GetUser.UserSettings.Save(CLS, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

        CLS = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        CLS.SettingName = "SplitterPosition"
        CLS.Value1 = SCC.SplitterPosition
        CLS.Value2 = 0
        GetUser.UserSettings.Save(CLS, GetUser.UserID & "|" & Me.Name.ToString & "|SplitterPosition")

    End Sub

    ''' <summary>
    ''' Only the two layout files are deleted, and file errors are ignored. The size, position and
    ''' splitter entries stay in the settings store. The form then closes.
    ''' </summary>
    Private Sub DeleteUserSettings()
        Try
            If File.Exists(putDoXMLFaz) Then File.Delete(putDoXMLFaz)
            If File.Exists(putDoXMLFas) Then File.Delete(putDoXMLFas)
        Catch ex As Exception

        End Try

        Me.Close()
    End Sub

    Private Sub btnImportExcel_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportExcel.ItemClick
        If GVZag.FocusedRowHandle = System.Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Return
        ' The dialog gets zero for its warehouse, kind and header fields. The rows it reads come
        ' back through Import_Excel_Novi_CallBack.
        Using frmExcelImportNovi As New RMUpitnaImportExcel

            frmExcelImportNovi.mySkladiste = 0
            frmExcelImportNovi.myVS = 0
            frmExcelImportNovi.myZagID = 0
            frmExcelImportNovi.CallBackExcel = AddressOf Import_Excel_Novi_CallBack
            frmExcelImportNovi.myKonvencija = "Za definiciju kolona kliknite na ?"
            frmExcelImportNovi.myPosiljalac = "tblNormSta"
            frmExcelImportNovi.ShowDialog(Me)

        End Using
    End Sub


    ''' <summary>
    ''' The target header is whichever row is focused when the callback runs. A table with no rows
    ''' or only one column is ignored. NOS_SIFRA and NOS_KOL are required, and a missing
    ''' NOS_VRSTASTAVKE column is added and filled with 0.
    ''' </summary>
    Private Sub Import_Excel_Novi_CallBack(ByVal DT As DataTable, ByVal Nacin As String)
        Dim iCnt As Integer = 0
        Dim myNOZ_ID As Integer = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colNOZ_ID)
        SetHourGlass(True)
        If DT IsNot Nothing AndAlso DT.Rows.Count > 0 AndAlso DT.Columns.Count > 1 Then
            Try
                If Not DT.Columns.Contains("NOS_SIFRA") Then
                    SetHourGlass(False)
                    MsgBox("Ne postoji kolona NOS_SIFRA", vbExclamation + vbOKOnly, "UPOZORENJE")
                    Exit Sub
                End If
                If Not DT.Columns.Contains("NOS_KOL") Then
                    SetHourGlass(False)
                    MsgBox("Ne postoji kolona NOS_KOL", vbExclamation + vbOKOnly, "UPOZORENJE")
                    Exit Sub
                End If
                If Not DT.Columns.Contains("NOS_VRSTASTAVKE") Then
                    DT.Columns.Add("NOS_VRSTASTAVKE", GetType(Short))
                    For iCnt = 0 To DT.Rows.Count - 1
                        DT.Rows(iCnt).Item("NOS_VRSTASTAVKE") = 0
                    Next
                    DT.AcceptChanges()
                End If
                ' The table is sent inside a DataSet. If DT already belongs to another DataSet,
                ' Add throws, and the outer Catch shows that message.
                Dim myIzvoz As New DataSet("ExportSimple")
                myIzvoz.Tables.Add(DT)
                Dim GreskaMessage As String = ""

                Dim ClientWCF As New CloudSifrarnici2.CloudSifrarnici2Client()
                ClientWCF.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                ClientWCF.ClientCredentials.UserName.Password = gAutoLoginPassword
                ClientWCF.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))
                Try
                    GreskaMessage = ClientWCF.NormativStavke_ImportExcel_Novi(gFirmaGUID, myIzvoz, myNOZ_ID)

                    If GreskaMessage <> "" Then
                        WarningMessage(GreskaMessage)
                        SetHourGlass(False)
                        Exit Sub
                    End If
                Catch ex As Exception
                    SetHourGlass(False)
                    GlobalServiceMessage("NormativStavke_ImportExcel_Novi", ex.ToString)
                    Exit Sub
                Finally
                    Try
                        ClientWCF.Close()
                    Catch
                        ClientWCF.Abort()
                    End Try
                End Try
                ' Items are reloaded only after the service returns an empty error string.
                PopulateGridStavke(myNOZ_ID)

            Catch ex As Exception
                SetHourGlass(False)
                WarningMessage(ex.Message)
                Exit Sub
            End Try

        End If
        SetHourGlass(False)
    End Sub

    Private Sub cm_KreirajPomDok_Click(sender As System.Object, e As System.EventArgs) Handles cm_KreirajPomDok.Click
        If GVZag.FocusedRowHandle = System.Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Return
        Dim sMessage As String = ""

        ' An empty result means success, which is confirmed with a plain "OK" box. Any other text
        ' is shown as a warning.
        sMessage = classServisiRM.KreirajPomDokNorm(GVZag.GetFocusedRowCellValue(colNOZ_ID))
        If sMessage <> "" Then
            WarningMessage(sMessage)
            Exit Sub
        End If
        MsgBox("OK")

    End Sub

End Class
