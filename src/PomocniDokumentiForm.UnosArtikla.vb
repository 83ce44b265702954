' Handles article and partner code entry on the auxiliary-document form, along with the item-grid
' commands for stock lookups and CSV/Excel import. On focus, a code field saves its current value
' in myOldSifra or myOldPartner, so validation can skip lookups when nothing changed. Validating
' resolves the typed text, opens a picker dialog when it cannot, and stores the article in
' myArtikalStruktura. Validated then starts a background load of per-warehouse stock, whose result
' reaches PopulateStanjaArtiklaCallBack. The isLoading flag stops header reloads from nesting, and
' the unosBezProvjere toggle lets unresolved text go to the barcode field instead.
Imports System.IO
Imports System.Text
Imports System.ServiceModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports LineWin.modPomocneFunkcije
Imports LineWin.modConstants
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.Utils

Partial Public Class PomocniDokumentiForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' sender is typed as Object, so SelectAll is bound late and resolved on the actual editor at
    ''' run time.
    ''' </summary>
    Private Sub textBoxovi_GotFocus(sender As Object, e As System.EventArgs) Handles ceKolicina.GotFocus, txtBroj.GotFocus, deDatum.GotFocus, txtNaslov.GotFocus, txtBarKod.GotFocus
        sender.SelectAll()
    End Sub

#Region "Artikal"
    ''' <summary>
    ''' Only the first character matters, and only when it is the sole character. For example,
    ''' typing "*123" sets the label once "*" is entered, and the label stays while the rest is
    ''' typed. Clearing the field resets both labels.
    ''' </summary>
    Private Sub txtSifra_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtSifra.EditValueChanged
        Dim SifraTip As String
        If txtSifra.Text.Length = 1 Then
            SifraTip = txtSifra.Text.Substring(0, 1)
            Select Case SifraTip
                Case "/" : lblSifra.Text = LR(340, -1)
                Case "*" : lblSifra.Text = LR(339, -1)
                Case "-" : lblSifra.Text = LR(1118, -1)
                Case Else : lblSifra.Text = LR(181, -1)
            End Select
        ElseIf txtSifra.Text.Length = 0 Then
            lblSifra.Text = LR(181, -1)
            lbnNaziv.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' The saved value lets Validating and Validated tell a real change from simply tabbing through
    ''' the field.
    ''' </summary>
    Private Sub txtSifra_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtSifra.GotFocus
        myOldSifra = NullToPrazno(DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Runs only after Validating succeeded, by which time EditValue holds the resolved code.
    ''' Comparing it with the value saved on focus therefore starts the stock lookup only when the
    ''' article really changed.
    ''' </summary>
    Private Sub txtSifra_Validated(sender As System.Object, e As System.EventArgs) Handles txtSifra.Validated
        Dim TE As TextEdit = DirectCast(sender, TextEdit)
        If TE.EditValue <> String.Empty Then
            If myOldSifra <> TE.EditValue Then
                PrikaziStvariZaArtikalASYNC(CStr(TE.EditValue))
            End If
        End If
    End Sub

    Private Sub txtSifra_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating
        Dim TE As TextEdit = DirectCast(sender, TextEdit)
        If TE.Text <> "" Then
            If myOldSifra = TE.EditValue Then Exit Sub
            ' The result is kept in the form-level field because Validated's background work later
            ' reads its Vrsta on the UI thread.
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(TE.Text, 0, True)
            If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
                ' In this mode an unresolved entry is treated as a barcode: it moves to txtBarKod
                ' and the code field is emptied, with no picker shown.
                If unosBezProvjere Then
                    txtBarKod.Text = TE.Text
                    TE.Text = ""
                    Exit Sub
                End If
                Dim FA As New ArtikliForm
                FA.PosiljalacVrijednost = TE.Text
                ' The prefix picks the picker's search mode the same way txtSifra_EditValueChanged
                ' picks the label: "/", "*", "-" or a plain code.
                Select Case TE.Text.Substring(0, 1)
                    Case "/" : FA.VrstaPoziva = VrstaPozivaEnum.KatBr
                    Case "*" : FA.VrstaPoziva = VrstaPozivaEnum.BarKod
                    Case "-" : FA.VrstaPoziva = VrstaPozivaEnum.Naziv
                    Case Else : FA.VrstaPoziva = VrstaPozivaEnum.Sifra
                End Select
                ' The picker can fill txtSifra, the name label and myArtikalStruktura through
                ' ArtikalCallBack before ShowDialog returns.
                FA.SetArtikalCallBack = AddressOf ArtikalCallBack
                ' Any result other than OK clears the entry and cancels validation, so focus stays
                ' in the code field.
                If FA.ShowDialog() <> DialogResult.OK Then
                    txtSifra.Text = String.Empty
                    lblSifra.Text = LR(181, -1)
                    lbnNaziv.Text = String.Empty
                    e.Cancel = True
                End If
                FA.Close()
                FA.Dispose()
            Else
                Dim dupli As Boolean = False
                Dim stId As Integer = 0
                With DirectCast(GCSta.FocusedView, ColumnView)
                    .BeginUpdate()
                    Dim dokId As Integer = -1
                    Dim mCol As GridColumn = .Columns("PS_SIFRA")
                    Try
                        ' Starting from row handle -1 searches the whole view. A miss returns
                        ' Integer.MinValue, which is mapped back to -1, and any exception also
                        ' leaves dokId at -1, counting as not found.
                        dokId = .LocateByValue(dokId, mCol, myArtikalStruktura.Sifra)
                        If dokId = Integer.MinValue Then dokId = -1 Else stId = CInt(.GetRowCellValue(dokId, colPS_ID))
                    Catch ex As Exception

                    End Try
                    .EndUpdate()
                    If dokId <> -1 Then
                        ' For a new item, any row with this code is a duplicate. When editing,
                        ' only a row whose PS_ID differs from staId counts. For example, while
                        ' editing item 15, a match only in the row with PS_ID 15 raises no prompt.
                        If isNew Then dupli = True Else If staId <> stId Then dupli = True
                        If dupli Then
                            ShowYesNo(LR(1502, -1), LR(1503, -1), LR(21, -1), False)
                            ' Answering No clears the code and keeps focus; answering Yes accepts
                            ' the duplicate and continues below.
                            If gYesNo = ENUM_YES_NO.NO Then
                                TE.EditValue = String.Empty
                                lbnNaziv.Text = String.Empty
                                e.Cancel = True
                                Exit Sub
                            End If
                        End If
                    End If
                End With
                lblSifra.Text = LR(181, -1)
                ' Replaces what was typed, for example a "*"-prefixed barcode, with the resolved
                ' article code.
                TE.EditValue = myArtikalStruktura.Sifra
                lbnNaziv.Text = myArtikalStruktura.NazivZaLablu
                ' The matched barcode fills txtBarKod only when that field is empty, so a barcode
                ' the user already typed is kept.
                If myArtikalStruktura.NadjenPoBarKodu AndAlso String.IsNullOrEmpty(txtBarKod.Text) Then
                    txtBarKod.Text = myArtikalStruktura.BarKodPronadjeni
                End If
            End If
        Else
            lbnNaziv.Text = String.Empty
        End If
    End Sub

    Private Sub ArtikalCallBack(Sifra As String, Naziv As String, Vrsta As Short)
        txtSifra.Text = Sifra
        ' Looking the code up again keeps myArtikalStruktura in step with the article chosen in
        ' the picker.
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, 0, True)
        lbnNaziv.Text = myArtikalStruktura.NazivZaLablu
        txtBarKod.Text = String.Empty
    End Sub
#End Region

#Region "Partner"
    Private Sub txtPartner_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtPartner.GotFocus
        myOldPartner = NullToPrazno(DirectCast(sender, DevExpress.XtraEditors.TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    Private Sub txtPartner_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtPartner.Validating
        Dim TE As TextEdit = DirectCast(sender, TextEdit)
        If TE.Text <> "" Then
            ' The partner is looked up only when the text differs from the value saved on focus.
            If TE.Text <> myOldPartner Then
                If Not PartnerValidacija(TE) Then e.Cancel = True : Exit Sub
            End If
        Else
            lbnPartner.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Returns False only when the partner is unknown and the picker is not confirmed; the caller
    ''' then cancels validation. cPartner is disposed on both paths before returning.
    ''' </summary>
    Private Function PartnerValidacija(ctl As TextEdit) As Boolean
        Dim iReturn As Boolean = True
        cPartner = New classPartneri(ctl.Text)
        If cPartner.Naziv <> "" Then
            lbnPartner.Text = cPartner.Naziv
        Else
            Dim fp As New PartneriForm(1)
            ' A leading "-" makes the picker search by name; any other text uses the picker's
            ' default search mode.
            If ctl.Text.StartsWith("-") Then fp.VrstaPoziva = VrstaPozivaEnum.Naziv
            fp.SetPartnerCallBack = AddressOf PartnerCallBack
            fp.PosiljalacVrijednost = ctl.Text
            If fp.ShowDialog(Me) <> DialogResult.OK Then
                ctl.Text = ""
                lbnPartner.Text = ""
                iReturn = False
            End If
            fp.Close()
            fp.Dispose()
        End If
        cPartner.Dispose()
        Return iReturn
    End Function
    Private Sub PartnerCallBack(PartnerSifra As String, partnerNaziv As String)
        txtPartner.Text = PartnerSifra
        lbnPartner.Text = partnerNaziv
    End Sub
#End Region

    ''' <summary>
    ''' Setting isLoading blocks re-entry and makes chkSamoNeRealizirani ignore changes during the
    ''' reload. After the headers reload, the items of the focused header are shown; with no
    ''' headers, the item grid is cleared and the buttons are refreshed.
    ''' </summary>
    Private Sub cboGodina_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboGodina.EditValueChanged
        If isLoading Then Exit Sub
        isLoading = True
        PopulateGridZagSync()
        If GVZag.RowCount > 0 Then
            PopulateGridStavke(CInt(GVZag.GetFocusedRowCellValue(colPZ_ID)))
        Else
            GCSta.DataSource = Nothing
            ButtonsEnabled()
        End If
        isLoading = False
    End Sub


    Private Sub cm_RaspolozivostArtikla_Click(sender As Object, e As EventArgs) Handles cm_RaspolozivostArtikla.Click
        ' Needs at least one item row and a real focused header; the auto-filter row does not
        ' count.
        If GVSta.RowCount = 0 OrElse GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub
        SetHourGlass(True)
        Dim RI As New RMArtikalInfoForm
        RI.VrstaPoziva = VrstaPozivaEnum.BezOznake
        RI.prosljedjenaSifra = CStr(GVSta.GetFocusedRowCellValue(colPS_SIFRA))
        RI.MdiParent = Me.MdiParent
        RI.Show()
    End Sub

    Private Sub cm_RaspolozivostSvih_Click(sender As Object, e As EventArgs) Handles cm_RaspolozivostSvih.Click
        If GVSta.RowCount = 0 OrElse GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub
        SetHourGlass(True)
        Dim sbOut As New StringBuilder
        Dim sArt As String = String.Empty

        ' Collects ART_POS_PLUKASE for each item whose code exists in the cached article table,
        ' skipping null or empty codes and codes not in the cache. For example, items A and B with
        ' PLU values 12 and 40 give "12,40".
        For i As Int32 = 0 To dtSta.Rows.Count - 1
            If Not IsDBNull(dtSta.Rows(i).Item("PS_SIFRA")) AndAlso Not String.IsNullOrEmpty(CStr(dtSta.Rows(i).Item("PS_SIFRA"))) Then
                Dim drArt As DataRow = classArtikal.cacheArtikli.Rows.Find(dtSta.Rows(i).Item("PS_SIFRA"))
                If drArt IsNot Nothing Then
                    If sbOut.Length = 0 Then sbOut.Append(drArt("ART_POS_PLUKASE")) Else sbOut.Append("," & drArt("ART_POS_PLUKASE"))
                End If
            End If
        Next
        sArt = sbOut.ToString()
        ' The info form opens only when at least one PLU was found.
        If Not String.IsNullOrWhiteSpace(sArt) Then
            Dim RI As New RMArtikalInfoForm
            RI.VrstaPoziva = VrstaPozivaEnum.BezOznake
            RI.prosljedjenaSifra = String.Empty
            RI.ProsljedjeniNizPLUizDokumenta = sArt
            RI.MdiParent = Me.MdiParent
            RI.Show()
        End If
    End Sub

#Region "Unos bez provjere Sifre"
    Private Sub btnUnosBezProvjereSifre_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUnosBezProvjereSifre.ItemClick
        ' The toolbar image shows the mode: index 8 when on, 0 when off.
        unosBezProvjere = Not unosBezProvjere
        If unosBezProvjere Then btnUnosBezProvjereSifre.ImageIndex = 8 Else btnUnosBezProvjereSifre.ImageIndex = 0
    End Sub
#End Region

    Private Sub btnImportCSV_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportCSV.ItemClick
        Try
            ' Closing first discards any form already open; errors from this step are ignored.
            RMImportCSV.Close()
        Catch ex As Exception

        End Try
        RMImportCSV._SetCallback = AddressOf _CallBack
        RMImportCSV.MdiParent = MdiParent
        RMImportCSV.myZagID = CType(GVZag.GetFocusedRowCellValue(colPZ_ID), Integer)
        RMImportCSV.Show()
    End Sub

    ''' <summary>
    ''' Reloads the focused header's items and re-runs ProvjeraArtikala after the CSV import reports
    ''' back.
    ''' </summary>
    Private Sub _CallBack(Vrsta As String, isNew As Boolean)
        PopulateGridStavke(CType(GVZag.GetFocusedRowCellValue(colPZ_ID), Integer))
        ProvjeraArtikala()
    End Sub

    Private Sub btnImportExcel_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportExcel.ItemClick
        ' Excel import works only online and only with a real header row focused.
        If gOnlineOffLine <> OnlineOffLine.OnLine Then OpcijaNijeDostupnaUOffLine() : Exit Sub
        If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
            Using F As New RMUpitnaImportExcel
                F.mySkladiste = 0
                F.myVS = CByte(vrstaSkladista)
                F.myZagID = CType(GVZag.GetFocusedRowCellValue(colPZ_ID), Integer)
                F.CallBackExcel = AddressOf ExcellCallBack_Simple
                F.myKonvencija = "Kolone: A-Šifra ili BarKod, B-Količina"
                F.myPosiljalac = "PomocniDokumenti"
                F.ShowDialog(Me)
            End Using
        End If
    End Sub
    Private Sub ExcellCallBack_Simple(DT As DataTable, Nacin As String)
        If DT.Columns.Count < 2 Then
            MsgBox("Neipravan Excel file. Excel mora sadrzavati kolonu Sifra/BarKod i Kolicina")
            Exit Sub
        End If
        ' The first two columns are renamed whatever their headers were, and any further columns
        ' are sent unchanged.
        DT.Columns(0).ColumnName = "sifra"
        DT.Columns(1).ColumnName = "kolicina"
        DT.AcceptChanges()
        If DT.Rows.Count > 0 Then
            Dim DS As New DataSet("dataset")
            DS.Tables.Add(DT)
            Dim S As New CloudRMServisi3.CloudRMServisi3Client
            Dim retVal As String = String.Empty
            S.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            S.ClientCredentials.UserName.Password = gAutoLoginPassword
            S.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
            Dim success As Boolean = False
            Try
                ' Nacin must convert to Short; a failed conversion, like a service error, is
                ' caught below and reported through GlobalServiceMessage. A non-empty reply is a
                ' message: it is shown, and the grid is not refreshed.
                retVal = S.PomDok_ImportCSV(gFirmaGUID, CInt(GVZag.GetFocusedRowCellValue(colPZ_ID)), CShort(Nacin), DS)
                S.Close()
                If retVal <> String.Empty Then
                    WarningMessage(retVal) : Exit Sub
                End If
                success = True
            Catch ex As Exception
                GlobalServiceMessage(Me.GetType().Name & "-" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
                Exit Sub
            Finally
                ' success is set only after a clean close with an empty reply, so every other exit
                ' aborts the client.
                If Not success Then
                    S.Abort()
                End If
            End Try
        Else
            WarningMessage("Nema podataka") : Exit Sub
        End If
        PopulateGridStavke(CType(GVZag.GetFocusedRowCellValue(colPZ_ID), Integer))
        ProvjeraArtikala()
    End Sub

    Public Delegate Sub ExecuteDelegat(zaSifru As String)
    Private Sub PrikaziStvariZaArtikalASYNC(zaSifru As String)
        Dim d As New ExecuteDelegat(AddressOf PrikaziStvariZaArtikalOkidanjeDrugiThread)
        ' BeginInvoke on a delegate runs PrikaziStvariZaArtikalOkidanjeDrugiThread on a
        ' thread-pool thread, and the completion callback does nothing.
        d.BeginInvoke(zaSifru, AddressOf PrikaziStvariZaArtikalCallBack, d) 'ovaj thread cuva handle na d, tako da GC() ne moze pokupiti delegata
    End Sub

    Private Sub PrikaziStvariZaArtikalOkidanjeDrugiThread(zaSifru As String)
        PopulateStanjaArtiklaPoSkladistima(zaSifru)
    End Sub
    Private Sub PrikaziStvariZaArtikalCallBack(rezultat As IAsyncResult)
    End Sub

    ''' <summary>
    ''' Runs off the UI thread, so the article type, header date and current item ID are read
    ''' through Invoke. Articles of type "347" are skipped, and the stock query itself runs on
    ''' another background thread.
    ''' </summary>
    Private Sub PopulateStanjaArtiklaPoSkladistima(ZaSifru As String)
        If gOnlineOffLine <> OnlineOffLine.OnLine Then Exit Sub
        Dim vrsta As String = Nothing
        Dim datDok As Object = Nothing
        Dim stavkaId As Integer
        Me.Invoke(New MethodInvoker(Sub()
                                        vrsta = myArtikalStruktura.Vrsta
                                        datDok = GVZag.GetFocusedRowCellValue(colPZ_DATDOK)
                                        stavkaId = staId
                                    End Sub))
        If vrsta = "347" Then Exit Sub
        Dim csaStanje As New classRMSta(Me, "StanjaPoSkladistima", Me.Name)
        stanjeArtiklaThread = New Threading.Thread(Sub() csaStanje.StanjeArtiklaPoSkladistimaAsync(0, ZaSifru, CDate(datDok), stavkaId))
        stanjeArtiklaThread.IsBackground = True
        stanjeArtiklaThread.Name = "StanjeArtikla"
        stanjeArtiklaThread.Start()
    End Sub
    Friend Sub PopulateStanjaArtiklaCallBack(xDT As DataTable, msg As String)
        ' The grid is cleared first, so an error message never leaves the previous article's stock
        ' on screen.
        GCSkladista.DataSource = Nothing
        If Not String.IsNullOrEmpty(msg) Then
            WarningMessage(msg)
            Exit Sub
        End If
        GCSkladista.DataSource = xDT
        xDT.Dispose()
    End Sub

    Private Sub chkSamoNeRealizirani_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkSamoNeRealizirani.CheckedChanged
        ' Ignored while a reload holds isLoading; otherwise only the header grid is reloaded.
        If isLoading Then Exit Sub
        PopulateGridZagSync()
    End Sub
End Class
