' Validates item-code and unit entries on the work-order form, prints its reports, keeps the grid
' and window layout per user, and copies a whole order into a new one. When a typed code finds no
' item or unit, a picker dialog opens, and its choice comes back through a callback method that
' fills the text box and label. Printing and copying both read the RMZ_ID of a row in the header
' grid GVZag into the shared field zagid. Copying saves the header first to get the new id, then
' copies the item rows from the old id to the new one.
Imports DevExpress.Office.NumberConverters
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports System.IO
Imports Wreports.Wreports

Partial Public Class RadniNalogServisaForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Delegate Sub ComboDelegat()
    Private Delegate Sub DataDelegat(myDT As DataTable)

#Region "OneSifraControll_Events"

    ''' <summary>
    ''' An empty box clears the name label and is accepted. An unchanged value (myOldSifra) skips
    ''' the lookup.
    ''' </summary>
    Private Sub txtSifra_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating
        Dim mySender = DirectCast(sender, DevExpress.XtraEditors.TextEdit)
        If mySender.Text = "" Then
            lbnNaziv.Text = String.Empty
            Return
        End If
        If myOldSifra = mySender.EditValue Then
            Return
        End If

        ' A blank NazivZaLablu means the price list has no item for the typed text, so the picker
        ' dialog opens. Otherwise the code is checked against the rows already in the item grid.
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(mySender.Text, 0, True)

        If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
            Dim myForm = New ArtikliForm()
            myForm.PosiljalacVrijednost = mySender.Text

            ' The first character picks the search mode: "/" catalogue number, "*" barcode, "-"
            ' name, anything else the code itself. For example, "*3850" opens the picker in
            ' barcode mode.
            Select Case mySender.Text.Substring(0, 1)
                Case "/"
                    myForm.VrstaPoziva = VrstaPozivaEnum.KatBr
                Case "*"
                    myForm.VrstaPoziva = VrstaPozivaEnum.BarKod
                Case "-"
                    myForm.VrstaPoziva = VrstaPozivaEnum.Naziv
                Case Else
                    myForm.VrstaPoziva = VrstaPozivaEnum.Sifra
            End Select

            myForm.SetArtikalCallBack = AddressOf Me.ArtikalCallBack

            ' If the picker is not closed with OK, the box is cleared and e.Cancel keeps focus in
            ' it. On OK, ArtikalCallBack has already filled the box and label.
            If myForm.ShowDialog() <> DialogResult.OK Then
                txtSifra.Text = String.Empty
                lblSifra.Text = LR(181)
                lbnNaziv.Text = String.Empty
                e.Cancel = True
            End If
            myForm.Close()
            myForm.Dispose()
        Else
            Dim isExistsThisArtikl = False

            Dim newStaId As Integer = 0
            Dim myView = DirectCast(GCSta.FocusedView, ColumnView)

            ' BeginUpdate/EndUpdate stop the view from repainting during the search. EndUpdate
            ' runs after the Try block, so it runs even if the lookup throws.
            myView.BeginUpdate()

            Dim rowNumber As Integer = -1
            Dim myColumn As GridColumn = myView.Columns("NOS_SIFRA")
            Try
                ' Searching from handle -1 scans from the first row. LocateByValue returns
                ' Integer.MinValue when no row holds the code, and that is mapped to -1 so the
                ' check below treats it as not found.
                rowNumber = myView.LocateByValue(rowNumber, myColumn, myArtikalStruktura.Sifra)
                If rowNumber = Integer.MinValue Then
                    rowNumber = -1
                Else
                    newStaId = CType(myView.GetRowCellValue(rowNumber, colRMS_ID), Integer)
                End If
            Catch ex As Exception

            End Try

            myView.EndUpdate()

            ' A match counts as a duplicate when entering a new row, or when the match is a
            ' different row (its RMS_ID differs from staid) from the one being edited.
            ' Re-validating a row's own code is not a duplicate.
            If rowNumber <> -1 Then
                If isNew Then
                    isExistsThisArtikl = True
                ElseIf staid <> newStaId Then
                    isExistsThisArtikl = True
                End If

                If isExistsThisArtikl Then
                    ShowYesNo(LR(1502), LR(1503), LR(21), False)

                    ' Answering No clears the code and cancels validation. Yes keeps the duplicate
                    ' and falls through to accept it.
                    If gYesNo = ENUM_YES_NO.NO Then
                        mySender.EditValue = String.Empty
                        lbnNaziv.Text = String.Empty
                        e.Cancel = True
                        lblSifra.Text = LR(181)
                        Return
                    End If
                End If
            End If

            lblSifra.Text = LR(181)
            ' The box is overwritten with the canonical Sifra from the lookup, so a typed barcode
            ' or catalogue number is replaced by the item code.
            mySender.EditValue = myArtikalStruktura.Sifra
            lbnNaziv.Text = myArtikalStruktura.NazivZaLablu
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Called by ArtikliForm when the user picks an item. It re-reads the item so
    ''' myArtikalStruktura matches the picked code, not the earlier failed lookup.
    ''' </summary>
    Private Sub ArtikalCallBack(ByVal Sifra As String, ByVal Naziv As String, ByVal Vrsta As Short)
        txtSifra.Text = Sifra
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, 0, True)
        lbnNaziv.Text = myArtikalStruktura.NazivZaLablu
    End Sub

    ''' <summary>
    ''' Moves the item grid GCSta between the lower panel of SCC (together with pnlDole) and
    ''' pnlSta.Panel1 when Ulaz is True. The focused row is kept across the move, and a negative
    ''' handle is replaced by 0.
    ''' </summary>
    Private Sub SwitchControls(ByVal Ulaz As Boolean)
        Dim myCurRowHandle = GVSta.FocusedRowHandle
        If myCurRowHandle < 0 Then myCurRowHandle = 0
        If Ulaz Then
            SCC.Panel2.Controls.Remove(GCSta)
            SCC.Panel2.Controls.Remove(pnlDole)

            pnlSta.Panel1.Controls.Add(GCSta)
            GCSta.Anchor = AnchorStyles.None
            GCSta.Dock = DockStyle.Fill

            GVSta.SelectRow(myCurRowHandle)
            GVSta.FocusedRowHandle = myCurRowHandle
        Else
            pnlSta.Panel1.Controls.Remove(GCSta)

            SCC.Panel2.Controls.Add(GCSta)
            SCC.Panel2.Controls.Add(pnlDole)
            GCSta.Anchor = AnchorStyles.None
            GCSta.Dock = DockStyle.Fill

            GVSta.SelectRow(myCurRowHandle)
            GVSta.FocusedRowHandle = myCurRowHandle
        End If
    End Sub

#Region "Printanje"

    ''' <summary>
    ''' Two special handles, the invalid-row and the auto-filter row, are excluded so that no header
    ''' id is read from a row with no data. Group rows are resolved to their first data row, so
    ''' RMZ_ID can be read.
    ''' </summary>
    Private Sub Printaj(Optional isPoGaranciji As Boolean = False, Optional isSaOpisom As Boolean = False, Optional isSaTablicom As Boolean = False)
        If btnPrint.Enabled AndAlso Not ((GVZag.FocusedRowHandle = -2147483648) Or (GVZag.FocusedRowHandle = -2147483646)) Then
            ' This uses the stored myFazRowIndex rather than the current focus, unlike Print_PRT
            ' below.
            If GVZag.IsGroupRow(Me.myFazRowIndex) Then
                zagid = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(Me.myFazRowIndex), colRMZ_ID)
            Else
                zagid = GVZag.GetFocusedRowCellValue(colRMZ_ID)
            End If

            Dim myRpt As RMRadniNalogServisiranja
            If isSaTablicom = False Then
                myRpt = New RMRadniNalogServisiranja(zagid, isPoGaranciji, isSaOpisom)
                Dim tool = New ReportPrintTool(myRpt, False)
                tool.ShowRibbonPreview()
            Else
                Dim Report As XtraReport = Nothing
                Dim ReportTAB As XtraReport = Nothing

                Report = New RMRadniNalogServisiranja(zagid, isPoGaranciji, isSaOpisom)
                Report.CreateDocument()
                ReportTAB = New RMRadniNalogServisiranjaTAB(zagid, isPoGaranciji, isSaOpisom)
                ReportTAB.CreateDocument()
                Report.Pages.AddRange(ReportTAB.Pages)
                Report.PrintingSystem.ContinuousPageNumbering = True
                Dim tool As ReportPrintTool = New ReportPrintTool(Report, False)
                tool.ShowRibbonPreview()
            End If

        End If
    End Sub

    Private Sub prt_zahjevZaOvjeru_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles prt_zahjevZaOvjeru.ItemClick
        Print_PRT(0)
    End Sub

    Private Sub prt_zahtjevServisiranje_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles prt_zahtjevServisiranje.ItemClick
        Print_PRT(1)
    End Sub

    Private Sub prt_zahtjevKalibracija_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles prt_zahtjevKalibracija.ItemClick
        Print_PRT(2)
    End Sub

    Private Sub prt_pogaranciji_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles prt_pogaranciji.ItemClick
        Me.Printaj(True, False, False)
    End Sub

    Private Sub prt_saOpisom_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles prt_saOpisom.ItemClick
        Me.Printaj(False, True, False)
    End Sub

    ''' <summary>
    ''' VD is passed to ROL_ZahjevZaOvjeru unchanged. The three menu items above send 0, 1 and 2 to
    ''' get the three request prints.
    ''' </summary>
    Private Sub Print_PRT(ByVal VD As Int32)
        If btnPrint.Enabled AndAlso Not ((GVZag.FocusedRowHandle = -2147483648) Or (GVZag.FocusedRowHandle = -2147483646)) Then
            If GVZag.IsGroupRow(GVZag.FocusedRowHandle) Then
                zagid = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(GVZag.FocusedRowHandle), colRMZ_ID)
            Else
                zagid = GVZag.GetFocusedRowCellValue(colRMZ_ID)
            End If
            Dim myPRT As ROL_ZahjevZaOvjeru = New ROL_ZahjevZaOvjeru(zagid, VD)
            Dim tool = New ReportPrintTool(myPRT, False)
            tool.ShowRibbonPreview()
        End If
    End Sub

    Private Sub prt_saTablicom_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles prt_saTablicom.ItemClick
        Me.Printaj(False, True, True)
    End Sub

    ''' <summary>
    ''' Fills the description box with a fixed template of field headings, one per line, replacing
    ''' any text already there. It also sets the warranty box to "1" when that box is empty.
    ''' </summary>
    Private Sub lblOpis_Click(sender As Object, e As EventArgs) Handles lblOpis.Click
        Dim txtOpisS As String = ""
        txtOpisS &= "Naziv Mjerila:" & vbCrLf
        txtOpisS &= "Proizvođač:" & vbCrLf
        txtOpisS &= "Tip:" & vbCrLf
        txtOpisS &= "Klasa Točnosti:" & vbCrLf
        txtOpisS &= "Mjerno područje:" & vbCrLf
        txtOpisS &= "Mjesto neprenosivog mjerila:" & vbCrLf
        txtOpisS &= "Službena oznaka Mjerila:" & vbCrLf
        txtOpis.Text = txtOpisS

        If txtGarancija.Text = "" Then
            txtGarancija.Text = "1"
        End If
    End Sub

    ''' <summary>
    ''' Opens the item picker seeded with the warranty box text, using the same prefix rules as
    ''' txtSifra. The result comes back only through GarancijaCallBack, so closing the dialog
    ''' without a pick leaves the box unchanged.
    ''' </summary>
    Private Sub lblGarancija_Click(sender As Object, e As EventArgs) Handles lblGarancija.Click
        Dim myForm = New ArtikliForm()
        myForm.PosiljalacVrijednost = txtGarancija.Text
        myForm.VrstaPoziva = VrstaPozivaEnum.Sifra

        If txtGarancija.Text <> "" Then
            Select Case txtGarancija.Text.Substring(0, 1)
                Case "/"
                    myForm.VrstaPoziva = VrstaPozivaEnum.KatBr
                Case "*"
                    myForm.VrstaPoziva = VrstaPozivaEnum.BarKod
                Case "-"
                    myForm.VrstaPoziva = VrstaPozivaEnum.Naziv
                Case Else
                    myForm.VrstaPoziva = VrstaPozivaEnum.Sifra
            End Select
        End If

        myForm.SetArtikalCallBack = AddressOf Me.GarancijaCallBack

        myForm.ShowDialog()
        myForm.Close()
        myForm.Dispose()
    End Sub

    Private Sub GarancijaCallBack(ByVal Sifra As String, ByVal Naziv As String, ByVal Vrsta As Short)
        txtGarancija.Text = Sifra
    End Sub

#End Region

#Region "User Defined Settings"

    ''' <summary>
    ''' Everything is restored only when the header layout file exists, so DeleteUserSettings also
    ''' turns off the window size, location and splitter restore.
    ''' </summary>
    Private Sub LoadUserSettings()
        If System.IO.File.Exists(putDoXMLFaz) Then
            ' ForceInitialize makes the grid build its columns before the saved XML layout is
            ' applied to them.
            GCZag.ForceInitialize()
            GVZag.RestoreLayoutFromXml(putDoXMLFaz)

            Try
                ' Settings are keyed "UserID|FormName|SettingName". A missing or bad key throws,
                ' and the empty Catch then leaves the rest of the window settings at their
                ' defaults.
                Me.StartPosition = CType(GetUser().UserSettings(GetUser().UserID + "|" + Me.Name.ToString + "|StartUp").Value1, FormStartPosition)
                Me.ClientSize = New System.Drawing.Size(CType(GetUser().UserSettings(GetUser().UserID + "|" + Me.Name.ToString + "|Size").Value1, Integer), CType(GetUser().UserSettings(GetUser().UserID + "|" + Me.Name.ToString + "|Size").Value2, Integer))
                Me.Location = New System.Drawing.Point(CType(GetUser().UserSettings(GetUser().UserID + "|" + Me.Name.ToString + "|Location").Value1, Integer), CType(GetUser().UserSettings(GetUser().UserID + "|" + Me.Name.ToString + "|Location").Value2, Integer))
                SCC.SplitterPosition = CType(GetUser().UserSettings(GetUser().UserID + "|" + Me.Name.ToString + "|SplitterPosition").Value1, Integer)
            Catch ex As Exception

            End Try

            ' The item-grid layout is restored only when the header layout file also exists.
            If System.IO.File.Exists(putDoXMLFas) Then
                GCSta.ForceInitialize()
                GVSta.RestoreLayoutFromXml(putDoXMLFas)
            End If
        End If
    End Sub

    Private Sub SaveUserSettings()
        ' Filters are cleared before saving, so the saved layouts never reopen with a filter
        ' applied.
        GVZag.ClearColumnsFilter()
        GVSta.ClearColumnsFilter()

        GVZag.SaveLayoutToXml(putDoXMLFaz)
        GVSta.SaveLayoutToXml(putDoXMLFas)

        Dim myUS As classUserSettings = New classUserSettings(GetUser().UserID, Me.Name.ToString)
        myUS.SettingName = "Size"
        myUS.Value1 = Me.ClientSize.Width
        myUS.Value2 = Me.ClientSize.Height
        GetUser().UserSettings.Save(myUS, GetUser().UserID + "|" + Me.Name.ToString + "|Size")

        myUS = New classUserSettings(GetUser().UserID, Me.Name.ToString)
        myUS.SettingName = "Location"
        myUS.Value1 = Me.Location.X
        myUS.Value2 = Me.Location.Y
        GetUser().UserSettings.Save(myUS, GetUser().UserID + "|" + Me.Name.ToString + "|Location")

        myUS = New classUserSettings(GetUser().UserID, Me.Name.ToString)
        myUS.SettingName = "StartUp"
        ' 0 is FormStartPosition.Manual, so on the next load the saved Location is used instead of
        ' an automatic position.
        myUS.Value1 = 0
        myUS.Value2 = 0
        GetUser().UserSettings.Save(myUS, GetUser().UserID + "|" + Me.Name.ToString + "|StartUp")

        myUS = New classUserSettings(GetUser().UserID, Me.Name.ToString)
        myUS.SettingName = "SplitterPosition"
        myUS.Value1 = SCC.SplitterPosition
        myUS.Value2 = 0
        GetUser().UserSettings.Save(myUS, GetUser().UserID + "|" + Me.Name.ToString + "|SplitterPosition")

    End Sub

    ''' <summary>
    ''' Deletes both layout files, ignoring any file error, and closes the form. On the next open
    ''' LoadUserSettings finds no header layout and keeps the designer layout and default window
    ''' placement.
    ''' </summary>
    Private Sub DeleteUserSettings()
        Try
            If System.IO.File.Exists(putDoXMLFaz) Then
                System.IO.File.Delete(putDoXMLFaz)
            End If
            If System.IO.File.Exists(putDoXMLFas) Then
                System.IO.File.Delete(putDoXMLFas)
            End If
        Catch
        End Try

        Me.Close()
    End Sub

#End Region

#Region "Entry.SelectAll"

    ''' <summary>
    ''' Each listed editor selects its whole text on focus, so typing replaces the old value. sender
    ''' is Object, so SelectAll is resolved at run time.
    ''' </summary>
    Private Sub txtNapomena_GotFocus(sender As Object, e As EventArgs) Handles txtNapomena.GotFocus, txtBroj.GotFocus, deDatum.GotFocus, deDatumIzdatnice.GotFocus, txtBrojIzdatnice.GotFocus, txtObrJed.GotFocus
        sender.SelectAll()
    End Sub

    Private Sub txtOpis_GotFocus(sender As Object, e As EventArgs) Handles ceKolicina.GotFocus, txtSerBr.GotFocus
        sender.SelectAll()
    End Sub

#End Region

#Region "Izdatnica"

    Private Sub btnNovaIzdatnica_Click(sender As Object, e As EventArgs) Handles btnNovaIzdatnica.Click
        ' A new issue-note number needs a warehouse. It is drawn for that warehouse and the year
        ' of the document date, e.g. warehouse 2 and date 15.3.2024 give (2, 2024).
        If LookUpSkladistaNa.EditValue <> Nothing Then
            txtBrojIzdatnice.Text = clZag.DajMiNoviBrojIzdatnice(CType(LookUpSkladistaNa.EditValue, Short), CType(Year(deDatum.EditValue), Short))
        End If
    End Sub

    Private Sub cboGodina_EditValueChanged(sender As Object, e As EventArgs) Handles cboGodina.EditValueChanged
        ' isLoading blocks re-entry while the header grid reloads. Otherwise, setting focus or
        ' data sources during the reload could fire handlers that load again.
        If isLoading = False Then
            isLoading = True
            PopulateGridZagSinhrono()
            If GVZag.RowCount > 0 Then
                ' The items for the newly focused header are loaded. With no headers, the item
                ' grid is emptied and ButtonsEnabled updates the buttons for the empty state.
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
            Else
                GCSta.DataSource = Nothing
                ButtonsEnabled()
            End If

            isLoading = False
        End If
    End Sub

#End Region

#Region "ObrJed"

    Private Sub txtObrJed_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtObrJed.Validating

        Dim mySender = CType(sender, DevExpress.XtraEditors.TextEdit)
        If mySender.Text = "" Then
            lbnObrJed.Text = ""
            Return
        End If

        Dim myDR = classObrJed.GetObrJed(mySender.Text)

        ' A non-empty OJ_NAZIV means the unit code exists. It is shown, and the picker is skipped.
        If myDR.Item("OJ_NAZIV") <> "" Then
            lbnObrJed.Text = myDR.Item("OJ_NAZIV")

        Else

            Dim myForm = New ObrJedForm
            myForm.SetObrJedCallBack = AddressOf Me.ObrJedCallBack

            ' A leading "-" searches units by name, and any other text searches by code. A
            ' cancelled picker clears both the box and its label.
            If mySender.Text.StartsWith("-") Then
                myForm.VrstaPoziva = VrstaPozivaEnum.Naziv
            Else
                myForm.VrstaPoziva = VrstaPozivaEnum.Sifra
            End If

            myForm.PosiljalacVrijednost = mySender.Text

            If myForm.ShowDialog(Me) <> DialogResult.OK Then
                mySender.Text = ""
                lbnObrJed.Text = ""
            End If
            myForm.Close()
            myForm.Dispose()
        End If
    End Sub

    Private Sub ObrJedCallBack(ByVal id As String, ByVal naziv As String)
        txtObrJed.Text = id
        lbnObrJed.Text = naziv
    End Sub

#End Region

#Region "Kopiranje dokumenta"

    Private Sub cm_kopiranje_Click(sender As Object, e As EventArgs) Handles cm_kopiranje.Click
        ' Copying needs a focused data row, online mode and permission to create a new header. The
        ' rights check (trenutnoPravo of at least 2) then shows a warning when it fails.
        If GVZag.FocusedRowHandle < 0 OrElse gOnlineOffLine = OnlineOffLine.OffLine OrElse btnNovoZaglavlje.Enabled = False Then Return

        If trenutnoPravo < 2 Then
            WarningMessage(LR(2169))
            Return
        End If

        Dim OldID = 0
        Dim myGreska As String = String.Empty
        Dim iskoristenTK As Decimal = 1

        ' LoadZaglavlje fills the form fields from the focused order. The fields are then copied
        ' into clZag, with a fresh number, today's date and the booked flag reset.
        LoadZaglavlje()

        Cursor.Current = Cursors.WaitCursor

        ' The new document number is based on the current year and the document type, with no
        ' warehouse.
        txtBroj.Text = clZag.DajMiNoviBrojDokumentaBezSkladista(CType(Year(Now()), Short), VrsteDokumenata.RadniNalogServisa)
        deDatum.EditValue = FMDT(Now(), DateFormat.ShortDate)

        With clZag
            OldID = zagid
            .P02_RMZ_SKLADISTE = CType(LookUpSkladistaNa.EditValue, Short)
            .P03_RMZ_DOK = txtBroj.Text
            .P04_RMZ_DATDOK = CType(deDatum.EditValue, Date)
            .P08_RMZ_OBRJED = txtObrJed.Text
            .P09_RMZ_VD = VrsteDokumenata.RadniNalogServisa
            .P10_RMZ_PodVD = ""
            .P12_RMZ_NAPOMENA = txtNapomena.Text
            .P24_RMZ_DOKPRATECI = txtBrojIzdatnice.Text
            .P25_RMZ_DATDOKPRATECI = CType(deDatumIzdatnice.EditValue, Date)
            .P37_RMZ_KNJIZENO = False
            .P40_RMZ_VALUTA = GetFirma().DomVal
            .P41_RMZ_USERID = New Guid(GetUser().UserID)
            .P46_RMZ_TKM = ""
            .P47_RMZ_VOZAC = ""
            .P48_RMZ_NARUDZBA = ""
            .P49_RMZ_DATNARUDZBE = Nothing
            .P13_RMZ_PARTNER = txtNarucilac.Text
            .P15_RMZ_PRIMALAC = txtServiser.Text
            .P33_RMZ_POS_SIFRAOSIGURANJA = txtOznaka.Text
            .F13_PARTNERNAZIV = lbnNarucilac.Text

            ' NewInt gives a temporary id. SnimiZagSync saves the header and returns the id under
            ' which it was stored, and that id is written back into clZag and zagid.
            zagid = NewInt()
            If gOnlineOffLine = OnlineOffLine.OnLine Then
                Dim clasAsync As classRMSnimiZagAsync = New classRMSnimiZagAsync(True, clZag, "", "")
                clasAsync.iTip = 0
                clasAsync.pomocniDT = Nothing
                clasAsync.oldID = zagid
                zagid = clasAsync.SnimiZagSync(myGreska)
                clZag.P01_RMZ_ID = zagid
                If String.IsNullOrWhiteSpace(myGreska) = False Then
                    WarningMessage(myGreska)
                    Return
                End If

                Dim clAsyncSta As classRMSnimiStaAsync = New classRMSnimiStaAsync()
                ' The item rows of the source order (OldID) are copied to the new header id. Any
                ' error text stops the method before the new row is added to the grid.
                myGreska = clAsyncSta.SnimiStaPrekoCopy(OldID, zagid, iskoristenTK)

                If String.IsNullOrWhiteSpace(myGreska) = False Then
                    WarningMessage(myGreska)
                    Return
                End If
            Else
                OpcijaNijeDostupnaUOffLine()
            End If
        End With

        Cursor.Current = Cursors.Default

        ' The saved header is appended to the local header table instead of reloading the grid.
        ' The new row is then found by its id and focused.
        dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow))
        GCZag.RefreshDataSource()

        Me.myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, zagid)
        GVZag.ClearSelection()
        GVZag.FocusedRowHandle = Me.myFazRowIndex

        clZag.Dispose()
        Sviraj("STAVKA")


    End Sub

#End Region

End Class
