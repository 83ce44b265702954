' Loads, deletes and prints the records shown in the header grid GVZag and its item grid GVSta,
' and keeps each user's grid layouts and window placement. LoadZaglavlje and LoadStavku read the
' focused row's ID, fetch that record through classServisiRM and fill the edit controls.
' BrisiZaglavlje and BrisiStavku delete the selected rows through the same service and then drop
' them from the local tables dtZag and dtSta. The fields zagId, staId, myFazRowIndex and
' myFasRowIndex are shared with the rest of the class. ProvjeraArtikala and DodajPostojecemArtiklu
' attach an article code to items that hold only a barcode, and the print handlers take their text
' from the focused header row.
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting

Partial Public Class PomocniDokumentiForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Functions&Subs"
    Private Sub LoadZaglavlje()
        ' The handle comes from myFazRowIndex, not from the focused row, so callers must set it
        ' first. For a group row, the ID is read from a data row that belongs to that group.
        If GVZag.IsGroupRow(myFazRowIndex) Then
            zagId = CInt(GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colPZ_ID))
        Else
            zagId = CInt(GVZag.GetFocusedRowCellValue(colPZ_ID))
        End If
        Dim dt As New DataTable
        dt = classServisiRM.LoadZagPomDok(zagId)
        If dt.Rows.Count > 0 Then
            ' Number and date are assigned without NullToPrazno, unlike the text fields below.
            txtBroj.Text = dt.Rows(0)("PZ_DOK")
            deDatum.EditValue = dt.Rows(0)("PZ_DATDOK")
            txtNaslov.Text = NullToPrazno(dt.Rows(0)("PZ_NASLOV"))
            txtNapomena.Text = NullToPrazno(dt.Rows(0)("PZ_NAPOMENA"))
            txtPartner.Text = NullToPrazno(dt.Rows(0)("PZ_PARTNER"))

            ' DBNull and 0 both leave the box unchecked, and any other value checks it; for
            ' example, 2 gives True.
            If IsDBNull(dt.Rows(0)("PZ_STATUS")) Then
                ceStatus.Checked = False
            ElseIf dt.Rows(0)("PZ_STATUS") = 0 Then
                ceStatus.Checked = False
            Else
                ceStatus.Checked = True
            End If

        End If
        dt.Dispose()

        ' If no header row was returned, the controls keep their earlier values, so this lookup
        ' runs on whatever partner text remains.
        If Not String.IsNullOrEmpty(txtPartner.Text) Then
            Dim kupac As New classPartneri(txtPartner.Text)
            lbnPartner.Text = kupac.Naziv
            kupac.Dispose()
        End If

    End Sub
    Private Sub LoadStavku()
        staId = CInt(GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colPS_ID))
        ' Searches from handle 0 for the first row with this ID, then focuses and selects it so
        ' that the grid's selection matches the loaded record.
        Dim rowhandle As Integer = GVSta.LocateByValue(0, colPS_ID, staId)
        If rowhandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            GVSta.FocusedRowHandle = rowhandle
            GVSta.SelectRow(rowhandle)
        End If

        Dim dt As New DataTable
        dt = classServisiRM.LoadStaPomDok(staId)
        If dt.Rows.Count > 0 Then
            txtSifra.Text = NullToPrazno(dt.Rows(0)("PS_SIFRA"))
            txtBarKod.Text = NullToPrazno(dt.Rows(0)("PS_UNESENIBARKOD"))
            ' The quantity is shown as text formatted by FMDec with gK.
            ceKolicina.Text = FMDec(dt.Rows(0)("PS_KOLICINA"), gK)
            txtCode128.Text = NullToPrazno(dt.Rows(0)("PS_CODE128"))
        End If
        dt.Dispose()

        ' The article name is refreshed only when a code is present; otherwise lbnNaziv keeps its
        ' previous text.
        If Not String.IsNullOrEmpty(txtSifra.Text) Then
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(txtSifra.Text, 0, False)
            lbnNaziv.Text = myArtikalStruktura.NazivZaLablu
        End If
    End Sub
    Private Sub BrisiZaglavlje()
        ' Nothing is deleted when no data row is focused or when the auto-filter row has focus.
        If GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then
            Exit Sub
        End If

        ' NullToNula turns a missing status into 0, so only a stored nonzero status blocks the
        ' delete and shows the warning.
        If NullToNula(GVZag.GetFocusedRowCellValue(colPZ_STATUS)) <> 0 Then
            WarningMessage(LR(3112, -1))
            Exit Sub
        End If

        Dim rowHandle As Integer = 0
        Dim msg As String
        Dim cnt As Integer = 0

        ' Counts the selected rows to choose the confirmation text: one row shows its number and
        ' date, several show a general message, and none ends the method.
        For Each rowHandle In GVZag.GetSelectedRows
            cnt += 1
        Next

        If cnt = 1 Then
            msg = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colPZ_DOK) & " - " & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colPZ_DATDOK)
            ShowYesNo(LR(2362, -1), msg, LR(21, -1), False)

        ElseIf cnt > 1 Then
            msg = LR(1469, -1)
            ShowYesNo(msg, "", LR(21, -1), False)
        Else
            Exit Sub
        End If

        ' gYesNo holds the answer set by ShowYesNo above.
        If gYesNo = ENUM_YES_NO.NO Then
            Exit Sub
        Else
            ' The focused handle is remembered so focus can be restored after rows are removed.
            myFazRowIndex = GVZag.FocusedRowHandle
            Dim zagIds As New List(Of Integer)
            Dim zagRedovi As New List(Of DataRow)
            ' IDs and DataRow objects are collected before any delete because removing rows from
            ' dtZag shifts the row handles, and handles read later could point at other rows.
            For Each rowHandle In GVZag.GetSelectedRows
                zagIds.Add(CInt(GVZag.GetRowCellValue(rowHandle, colPZ_ID)))
                zagRedovi.Add(GVZag.GetDataRow(rowHandle))
            Next
            ' An empty result means the service call succeeded, and only then is that selected
            ' row removed from the local table.
            For i As Integer = 0 To zagIds.Count - 1
                zagId = zagIds(i)
                Dim rezult As String = classServisiRM.PomDok_DeleteZag(zagId)
                If String.IsNullOrEmpty(rezult) Then dtZag.Rows.Remove(zagRedovi(i))
            Next
            ' Resets zagId so it no longer names a deleted header.
            zagId = -1

        End If

        GCZag.RefreshDataSource()

        ' If the remembered handle now equals the row count, the last row was removed, so focus
        ' steps back one row. For example, with 5 rows and handle 4 deleted, the count becomes 4
        ' and focus moves to 3. A handle of 0 is left as is.
        If myFazRowIndex > 0 Then
            If myFazRowIndex = dtZag.Rows.Count Then
                GVZag.FocusedRowHandle = myFazRowIndex - 1
            End If
        End If
        ButtonsEnabled()
    End Sub
    Private Sub BrisiStavku()
        ' An item can be deleted only while a real header row is focused as well.
        If GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then
            Exit Sub
        End If

        If GVSta.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVSta.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then
            Exit Sub
        End If

        Dim rowHandle As Integer = 0
        Dim msg As String
        Dim cnt As Integer = 0

        For Each rowHandle In GVSta.GetSelectedRows
            cnt += 1
        Next

        If cnt = 1 Then
            ' The single-row prompt shows code, entered barcode and article name; the barcode is
            ' not passed through NullToPrazno.
            msg = NullToPrazno(GVSta.GetFocusedRowCellValue(colPS_SIFRA)) & " (" & GVSta.GetFocusedRowCellValue(colPS_UNESENIBARKOD) & ") - " & NullToPrazno(GVSta.GetFocusedRowCellValue(colART_NAZIV))
            ShowYesNo(LR(2362, -1), msg, LR(21, -1), False)

        ElseIf cnt > 1 Then
            msg = LR(1469, -1)
            ShowYesNo(msg, "", LR(21, -1), False)
        Else
            Exit Sub
        End If

        If gYesNo = ENUM_YES_NO.NO Then
            Exit Sub
        Else
            ' Stores the handle used by the refocus step at the end, which works the same way as
            ' in BrisiZaglavlje.
            myFasRowIndex = GVSta.FocusedRowHandle
            Dim staIds As New List(Of Integer)
            Dim staRedovi As New List(Of DataRow)
            ' Collects IDs and rows before deleting, for the same reason as for headers: handles
            ' shift as rows leave dtSta.
            For Each rowHandle In GVSta.GetSelectedRows
                staIds.Add(CInt(GVSta.GetRowCellValue(rowHandle, colPS_ID)))
                staRedovi.Add(GVSta.GetDataRow(rowHandle))
            Next
            For i As Integer = 0 To staIds.Count - 1
                staId = staIds(i)
                Dim rezult As String = classServisiRM.PomDok_DeleteSta(staId)
                If String.IsNullOrEmpty(rezult) Then dtSta.Rows.Remove(staRedovi(i))
            Next
            staId = -1

        End If

        GCSta.RefreshDataSource()

        If myFasRowIndex > 0 Then
            If myFasRowIndex = dtSta.Rows.Count Then
                GVSta.FocusedRowHandle = myFasRowIndex - 1
            End If
        End If
        ButtonsEnabled()
    End Sub
    ''' <summary>
    ''' Moves the item grid GCSta between SCC.Panel2 and pnlSta.Panel1; True moves it into pnlSta. A
    ''' negative focused handle is clamped to 0, so the first row is reselected after the move.
    ''' </summary>
    Private Sub SwitchControls(ByVal Ulaz As Boolean)
        Dim rowIndex As Integer = GVSta.FocusedRowHandle
        If rowIndex < 0 Then rowIndex = 0

        If Ulaz Then
            SCC.Panel2.Controls.Remove(GCSta)
            pnlSta.Panel1.Controls.Add(GCSta)
            GCSta.Anchor = AnchorStyles.None
            ' Dock Fill makes the grid fill the new panel; the Anchor value is then not used.
            GCSta.Dock = DockStyle.Fill
            GVSta.SelectRow(rowIndex)
            GVSta.FocusedRowHandle = rowIndex
        Else
            pnlSta.Panel1.Controls.Remove(GCSta)
            SCC.Panel2.Controls.Add(GCSta)
            GCSta.Anchor = AnchorStyles.None
            GCSta.Dock = DockStyle.Fill
            GVSta.SelectRow(rowIndex)
            GVSta.FocusedRowHandle = rowIndex
        End If
    End Sub
    Private Sub ServisRaspodjeleArtikala()
        ' Opens the form without a modal dialog, as a child of the same MDI parent.
        Dim frm As New PomocniDokumentiRasporedPRI
        frm.MdiParent = Me.MdiParent
        frm.Show()
    End Sub
    Private Sub ProvjeraArtikala()
        Dim dtArtikli As New DataTable("Stavke")
        ' Clone copies only the schema of dtSta, so dtArtikli starts with no rows but has the same
        ' columns.
        dtArtikli = dtSta.Clone

        Dim dr As DataRow
        Dim Ima As Boolean

        Dim i As Integer = 0
        For i = 0 To dtSta.Rows.Count - 1
            Ima = False
            ' Only items whose PS_SIFRA is DBNull or empty are looked up by their entered barcode.
            ' Ima keeps a result from an earlier row from being reused.
            If IsDBNull(dtSta.Rows(i)("PS_SIFRA")) Then
                myArtikalStruktura = ProvjeriArtikalPoSvemu(dtSta.Rows(i)("PS_UNESENIBARKOD"))
                Ima = True
            Else
                If String.IsNullOrEmpty(dtSta.Rows(i)("PS_SIFRA")) Then
                    myArtikalStruktura = ProvjeriArtikalPoSvemu(dtSta.Rows(i)("PS_UNESENIBARKOD"))
                    Ima = True
                End If
            End If

            ' A match counts only when the lookup returned a non-blank label name.
            If Ima AndAlso Not String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
                dr = dtArtikli.NewRow
                dr("PS_SIFRA") = myArtikalStruktura.Sifra
                dr("ART_JM") = myArtikalStruktura.JM
                dr("ART_NAZIV") = myArtikalStruktura.Naziv
                dr("ART_GRUPA") = myArtikalStruktura.GrupaID
                dr("AGP_NAZIV") = myArtikalStruktura.GrupaNaziv
                dr("PS_ID") = dtSta.Rows(i)("PS_ID")
                dr("PZ_ID") = dtSta.Rows(i)("PZ_ID")
                dr("PS_UNESENIBARKOD") = dtSta.Rows(i)("PS_UNESENIBARKOD")
                dr("PS_KOLICINA") = dtSta.Rows(i)("PS_KOLICINA")
                dtArtikli.Rows.Add(dr)
            End If

        Next
        ' Only matched rows are sent. An empty service reply means success, and then the items of
        ' the focused header are reloaded.
        If dtArtikli.Rows.Count > 0 Then
            Dim odg As String = classServisiRM.PomDok_OsvjezavanjeArtikala(dtArtikli)
            If String.IsNullOrEmpty(odg) Then
                PopulateGridStavke(CInt(GVZag.GetFocusedRowCellValue(colPZ_ID)))
            End If
        End If
    End Sub
    Private Function ProvjeriArtikalPoSvemu(ByVal Ulaz As String) As ArtikalStruktura
        Dim ars As ArtikalStruktura
        ' Tries the barcode with a leading "*" first and falls back to the plain value only when
        ' the first lookup returns no label name.
        ars = classCjenovnik.GetArtikalNameEx("*" & Ulaz, 0, False)
        If String.IsNullOrEmpty(ars.NazivZaLablu) Then
            ars = classCjenovnik.GetArtikalNameEx(Ulaz, 0, False)
        End If
        Return ars
    End Function
    Private Sub DodajPostojecemArtiklu()
        ' Runs only for an item that has a barcode but no code. The barcode is kept in _tmpBarKod
        ' because the callback reads it after the dialog closes.
        Dim tmpSifra As String = NullToPrazno(GVSta.GetFocusedRowCellValue(colPS_SIFRA))
        _tmpBarKod = NullToPrazno(GVSta.GetFocusedRowCellValue(colPS_UNESENIBARKOD))

        If tmpSifra = "" AndAlso _tmpBarKod <> "" Then
            Dim Forma As New ArtikliForm
            Forma.SetArtikalCallBack = AddressOf DodajPostojecemArtikluCallback
            Forma.Owner = Me
            Forma.VrstaPoziva = VrstaPozivaEnum.Sifra

            ' The article picked in the dialog arrives through DodajPostojecemArtikluCallback, not
            ' through a return value.
            Forma.ShowDialog()
        End If
    End Sub
    Private Sub DodajPostojecemArtikluCallback(Sifra As String, Naziv As String, Tip As Short)
        ' When isNew is set, a barcode already present in the cached barcode table stops the link
        ' with a warning naming the article that owns it. The filter doubles single quotes, so O'K
        ' becomes 'O''K'.
        If isNew Then
            Dim tmpArtikal As String = ""
            Dim dv As DataView = New DataView(classArtikal.cacheArtikalBarkodovi)
            dv.RowFilter = "ART_BARKOD='" & _tmpBarKod.Replace("'", "''") & "'"
            If dv IsNot Nothing AndAlso dv.Count > 0 Then
                tmpArtikal = dv.Item(0)("ART_SIFRA")
            End If
            dv.Dispose()
            If Not String.IsNullOrEmpty(tmpArtikal) Then
                WarningMessage(LR(173, -1) & " (" & tmpArtikal & ")")
                Return
            End If
        End If

        ' Builds a one-row table with multiplier 1, zero discount and an empty description; its
        ' row is passed to Snimi together with the barcode object.
        Dim ds As New DataSet("DS")
        Dim dt As New DataTable("DT")
        dt.Columns.Add("ART_BARKOD", GetType(String))
        dt.Columns.Add("ART_MULTIPLIKATOR", GetType(Short))
        dt.Columns.Add("ART_POPUST", GetType(Decimal))
        dt.Columns.Add("ART_SIFRA", GetType(String))
        dt.Columns.Add("ART_BARKODOPIS", GetType(String))

        Dim dr As DataRow
        dr = dt.NewRow
        dr("ART_BARKOD") = _tmpBarKod
        dr("ART_MULTIPLIKATOR") = 1
        dr("ART_POPUST") = 0D
        dr("ART_SIFRA") = Sifra
        dr("ART_BARKODOPIS") = ""
        dt.Rows.Add(dr)

        ds.Tables.Add(dt)

        Dim newArtBK As New classArtikalBarkodovi

        ' The barcode object takes its barcode from txtBarKod, while the row above uses
        ' _tmpBarKod.
        newArtBK.BarKod = txtBarKod.Text
        newArtBK.ArtSifra = Sifra
        newArtBK.Multiplikator = 1
        newArtBK.PopustPos = 0
        newArtBK.BarKodOpis = ""

        newArtBK.Snimi(True, dr)

        ' Adds the new barcode to the article's collection, keyed by the barcode, and assigns the
        ' collection back to the article.
        Dim ART As New classArtikal(Sifra)
        _SviBarKodovi = ART.BarKodovi
        _SviBarKodovi.Add(newArtBK, newArtBK.BarKod)
        ART.BarKodovi = _SviBarKodovi

        newArtBK.Dispose()
        _SviBarKodovi.Dispose()
        ART.Dispose()

        ' IzmjeniStavku(False) prepares the edit, and SnimiStavku saves the item with the chosen
        ' code; myFasRowIndex is set first so SnimiStavku can use the current handle.
        IzmjeniStavku(False)

        myFasRowIndex = GVSta.FocusedRowHandle
        txtSifra.Text = Sifra
        SnimiStavku()

        ' Queues the barcode cache refresh on the thread pool with state 1, so it does not block
        ' the form.
        Threading.ThreadPool.QueueUserWorkItem(AddressOf classArtikal.QueueArtikalBarkodovi, 1)

        Dim Artikal As New classArtikal(Sifra)

        ' Updates the focused grid row in place with the article's name, unit and group, so the
        ' grid shows them without a reload.
        GVSta.SetFocusedRowCellValue(colPS_SIFRA, Sifra)
        GVSta.SetFocusedRowCellValue(colART_NAZIV, Naziv)
        GVSta.SetFocusedRowCellValue(colART_JM, Artikal.JM)
        GVSta.SetFocusedRowCellValue(colART_GRUPA, Artikal.Grupa)
        GVSta.SetFocusedRowCellValue(colAGP_NAZIV, Artikal.GrupaNaziv)

        Artikal.Dispose()
    End Sub
    Private Sub Printaj()
        Dim sSystemName As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim sFooter As String = LR(109, -1) 'Footer 
        Dim sCopyRight As String = My.Application.Info.Copyright
        Dim sCurrentPage As String = "[Page # of Pages #]"
        Dim sUser As String = GetUser.Ime & " " & Mid(GetUser.Prezime, 1, 1) & ". "
        ' When DatumNaDokumentima is set, the footer user text also carries the current date and
        ' time after the first name and surname initial.
        If GetFirma.DatumNaDokumentima Then
            sUser = String.Format("{0} {1}. {2}", GetUser.Ime, Mid(GetUser.Prezime, 1, 1), Now)
        Else
            sUser = String.Format("{0} {1}. ", GetUser.Ime, Mid(GetUser.Prezime, 1, 1))
        End If
        Dim phf As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
        phf.Header.Content.Clear()
        phf.Footer.Content.Clear()
        phf.Footer.Content.AddRange(New String() {sCopyRight, sCurrentPage, sUser})

        ' CreateDocument raises the header and footer area events below before the ribbon preview
        ' opens.
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub
#End Region

    Private Sub PrintableComponentLink1_CreateReportFooterArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink1.CreateReportFooterArea
        ' Draws the focused header's note, centered and in italics, in a band 20 units high across
        ' the page, then a bold left-aligned label in the next band at y = 20.
        Dim newTextBrick As TextBrick = e.Graph.DrawString(NullToPrazno(GVZag.GetFocusedRowCellValue(colPZ_NAPOMENA)), Color.Black, New RectangleF(0, 0, e.Graph.ClientPageSize.Width, 20), BorderSide.None)
        newTextBrick.Font = New Font("Tahoma", 8.25!, FontStyle.Italic)
        newTextBrick.StringFormat = New BrickStringFormat(StringAlignment.Center, StringAlignment.Center)

        Dim textBrick As TextBrick = e.Graph.DrawString(LR(864, -1) & ": ", Color.Black, New RectangleF(0, 20, e.Graph.ClientPageSize.Width, 20), BorderSide.None)
        textBrick.Font = New Font("Tahoma", 8.25!, FontStyle.Bold)
        textBrick.StringFormat = New BrickStringFormat(StringAlignment.Near)
    End Sub

    Private Sub PrintableComponent11_CreateReportHeaderArea(sender As Object, e As CreateAreaEventArgs) Handles PrintableComponentLink1.CreateReportHeaderArea
        Dim NazivErp As String = LR(2921, -1)
        ' Uses the document's own title when one exists; otherwise it uses the default text.
        If NullToPrazno(GVZag.GetFocusedRowCellValue(colPZ_NASLOV)) <> "" Then
            NazivErp = GVZag.GetFocusedRowCellValue(colPZ_NASLOV)
        End If
        Dim textBrick1 As TextBrick

        ' The title box starts at a quarter of the page width plus 30 and is 220 units narrower
        ' than the page. For an 800-unit page, that is x = 230 and width 580. The company name
        ' goes in a 150 by 25 box at the top left.
        textBrick1 = e.Graph.DrawString(NazivErp & " - " & GVZag.GetFocusedRowCellValue(colPZ_DOK) & " (" & GVZag.GetFocusedRowCellValue(colPZ_DATDOK) & ")", Color.Navy, New RectangleF(e.Graph.ClientPageSize.Width \ 4 + 30, 0, e.Graph.ClientPageSize.Width - 220, 40), BorderSide.None)
        textBrick1.Font = New Font("Tahoma", 10.0!, FontStyle.Bold)
        textBrick1.StringFormat = New BrickStringFormat(StringAlignment.Center)

        e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), BorderSide.None).Font = New Font("Tahoma", 8.25!, FontStyle.Regular)
    End Sub

    Private Sub LoadUserSettings()
        ' Nothing is restored unless the header layout file exists. The item layout is restored
        ' only when its own file also exists.
        If IO.File.Exists(putDoXMLFaz) Then
            ' ForceInitialize creates the grid's columns before the saved layout is applied to
            ' them.
            GCZag.ForceInitialize()
            GVZag.RestoreLayoutFromXml(putDoXMLFaz)

            ' Settings are read by the key "UserID|FormName|Setting". Any failure is swallowed, so
            ' a missing entry leaves the remaining properties at their designer values.
            Try
                StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString() & "|StartUp").Value1
                ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString() & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString() & "|Size").Value2)
                Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString() & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString() & "|Location").Value2)
                SCC.SplitterPosition = GetUser.UserSettings(GetUser.UserID & "|" & Name.ToString() & "|SplitterPosition").Value1
            Catch ex As Exception

            End Try

            If IO.File.Exists(putDoXMLFas) Then
                GCSta.ForceInitialize()
                GVSta.RestoreLayoutFromXml(putDoXMLFas)
            End If

        End If
    End Sub
    Private Sub SaveUserSettings()
        ' Column filters are cleared before saving, so the layout files never store an active
        ' filter.
        GVZag.ClearColumnsFilter()
        GVSta.ClearColumnsFilter()
        GVZag.SaveLayoutToXml(putDoXMLFaz)
        GVSta.SaveLayoutToXml(putDoXMLFas)

        Dim aSNPos As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        aSNPos.SettingName = "Size"
        aSNPos.Value1 = Me.ClientSize.Width
        aSNPos.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(aSNPos, GetUser.UserID & "|" & Me.Name.ToString() & "|Size")

        aSNPos = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        aSNPos.SettingName = "Location"
        aSNPos.Value1 = Me.Location.X
        aSNPos.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(aSNPos, GetUser.UserID & "|" & Me.Name.ToString() & "|Location")

        aSNPos = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        aSNPos.SettingName = "StartUp"
        ' StartUp is saved as 0, which is FormStartPosition.Manual; when it is restored, the saved
        ' Location takes effect.
        aSNPos.Value1 = 0
        aSNPos.Value2 = 0
        GetUser.UserSettings.Save(aSNPos, GetUser.UserID & "|" & Me.Name.ToString() & "|StartUp")

        aSNPos = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        aSNPos.SettingName = "SplitterPosition"
        aSNPos.Value1 = SCC.SplitterPosition
        aSNPos.Value2 = 0
        GetUser.UserSettings.Save(aSNPos, GetUser.UserID & "|" & Me.Name.ToString() & "|SplitterPosition")
    End Sub
    Private Sub DeleteUserSettings()
        Try

            ' Deletes only the two layout files and ignores errors. The window settings stay
            ' stored, and the form then closes.
            If IO.File.Exists(putDoXMLFaz) Then IO.File.Delete(putDoXMLFaz)
            If IO.File.Exists(putDoXMLFas) Then IO.File.Delete(putDoXMLFas)
        Catch ex As Exception

        End Try

        Me.Close()
    End Sub
End Class
