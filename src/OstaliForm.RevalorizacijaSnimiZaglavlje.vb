' Runs the service menu actions and the header save for the other-documents form. Most service
' actions read the header ID, warehouse and date from the focused GVZag row. They then call
' classServisiRM, a cloud service client, or a child form whose callback reloads either the header
' grid or the focused header's items. Header saving validates the editors, fills clZag, and then
' writes either through a background thread (online) or into the offline cache with an XML sync.
' SnimiZagEnd later matches the grid row by its old ID and either applies the new ID or removes
' the row. The shared state is _Konto, zagId, isNew, clZag and myFazRowIndex.
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class OstaliForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "SERVIS DROP DOWN BUTTON"

    Private Sub btnServisRascjepaDefinicija_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisRascjepaDefinicija.ItemClick
        ' Stops when no real data row is focused (no row, or the auto-filter row), because the
        ' service needs the ID, warehouse and date of a real header.
        If GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then
            Return
        End If

        Dim status As String = ""
        ' The status string is checked right after the call, and any non-empty text counts as
        ' failure.
        classServisiRM.Ostali_RascjepPoDefiniciji(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), status)
        If Not String.IsNullOrEmpty(status) Then
            WarningMessage(status)
            Return
        Else
            ' The focused header's items are reloaded only when the split reported no status text.
            PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        End If
    End Sub

    Private Sub btnServisTransformacija_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisTransformacija.ItemClick
        Dim frm As TransformacijaForm
        frm = New TransformacijaForm()
        frm.MdiParent = Me.MdiParent
        frm.mySkladiste = _Konto
        frm.myVS = _vrstaSkladista
        frm.myVD = _vrstaDokumenta
        frm.myVrsta = 0  ''transformacija
        ' The transformation form calls back when it is done; the callback ignores its message and
        ' reloads the whole header grid.
        frm.TransformCallback = New SetNapomeneDelegat(AddressOf TransformacijaCallBack)
        frm.Show()
    End Sub

    Private Sub TransformacijaCallBack(ByVal Poruka As String)
        PopulateGridZagPrekoKlaseAsync()
    End Sub

#End Region

    Private Sub btnServisRascjepaProdaja_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnServisRascjepaProdaja.ItemClick
        Dim frm As RascjepiProdajaForm
        frm = New RascjepiProdajaForm()
        frm.MdiParent = Me.MdiParent
        frm.MyPosiljalac = "Rascjep"
        frm.mySkladiste = _Konto
        frm.SetDatumCallback = New SetDatumDelegat(AddressOf RascjepProdajaCallback)

        frm.Show()
    End Sub

    ''' <summary>
    ''' Receives the date chosen in RascjepiProdajaForm and runs the split by sales for the form's
    ''' warehouse on that date. The hourglass is cleared before any message appears, and a non-empty
    ''' result is shown in the notepad window instead of reloading headers.
    ''' </summary>
    Private Sub RascjepProdajaCallback(ByVal datum As Date)
        SetHourGlass(True)

        Dim myMsg As String = ""
        classServisiRM.Ostali_RascjepPoProdaji(_Konto, datum, myMsg)
        SetHourGlass(False)
        If Not String.IsNullOrEmpty(myMsg) Then
            MyNotePad(myMsg)
            Return
        Else
            PopulateGridZagPrekoKlaseAsync()
        End If
    End Sub

    Private Sub btnRevalorizacija_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRevalorizacija.ItemClick
        Dim frm As RevalorizacijaForm
        frm = New RevalorizacijaForm()
        frm.MdiParent = Me.MdiParent
        frm.MyZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        frm.MySklad = _Konto
        frm.MyDatum = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)

        frm.SetRefreshCallback = New RefreshDelegat(AddressOf RevalorizacijaCallBack)

        frm.Show()
    End Sub

    ''' <summary>
    ''' Reloads items for whichever header is focused when the revaluation form calls back, which is
    ''' not necessarily the header it was opened for.
    ''' </summary>
    Private Sub RevalorizacijaCallBack()
        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
    End Sub

    Private Sub btnKontrolaCijena_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKontrolaCijena.ItemClick
        KontrolaCijenaIzvjestaj()
    End Sub

    Private Sub btnIzPomocnih_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnIzPomocnih.ItemClick
        Dim nMySklad As Short = 0
        Dim nId As Integer = 0
        ' With _Konto at 0 the warehouse comes from the focused row; otherwise the form's own
        ' _Konto is used. For example, _Konto 0 and a focused row with warehouse 5 give nMySklad 5
        ' and nId 0.
        If _Konto = 0 Then
            nMySklad = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
        Else
            nMySklad = _Konto
        End If

        If nMySklad = 0 Then Return

        If _Konto <> 0 Then
            nId = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        Else
            nId = 0    ''da čita cijeli sklad ili sve skladista
        End If

        ' The dialog is modal and is disposed when it closes. It receives the header grid's data
        ' source as myDT and a callback that reloads the focused header's items.
        Using frm As New PomDokServis()
            frm.myVD = _vrstaDokumenta
            frm.myVS = _vrstaSkladista
            frm.mySklad = nMySklad
            frm.myCallBack = New PopulateRMDelegat(AddressOf PopulateCallbackPuni)
            frm.myZagID = nId
            frm.myDT = GCZag.DataSource
            frm.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>
    ''' ZagID is ignored, and the items of the currently focused header are reloaded instead.
    ''' </summary>
    Private Sub PopulateCallbackPuni(ByVal ZagID As Integer)
        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
    End Sub

    Private Sub btnUskladjenjeRokova_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUskladjenjeRokova.ItemClick
        Dim myID As Integer = 0
        Dim podVD As String = ""
        ' The ID and PodVD are read only when _Konto is non-zero. With _Konto 0, myID stays 0 and
        ' the guard below returns, so the service never runs in that case.
        If _Konto <> 0 Then
            myID = NullToNula(GVZag.GetFocusedRowCellValue(colRMZ_ID))
            podVD = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_PodVD)).Trim
        Else
            myID = 0    ''da čita cijeli sklad ili sve skladista
        End If
        If myID <= 0 Then Return
        Dim myFlag As Boolean = False
        Dim myMsg As String = ""
        ' The proxy logs in with the global auto-login credentials, and its endpoint is resolved
        ' by service name through Get_BL_Service_URI.
        Dim _proxy As New CloudRMServisi5.CloudRMServisi5Client
        _proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        _proxy.ClientCredentials.UserName.Password = gAutoLoginPassword

        _proxy.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))
        Try
            ' myFlag becomes True only after Close succeeds. The Finally block therefore aborts
            ' the proxy when either the call or Close throws. A non-empty reply is shown as a
            ' warning and skips the item reload.
            myMsg = _proxy.Symerex_Uskladjivanje_Rokova(gFirmaGUID, myID, podVD)
            _proxy.Close()
            myFlag = True
            If myMsg <> "" Then
                WarningMessage(myMsg)
                SetHourGlass(False)
                Return
            End If

        Catch ex As Exception
            WarningMessage("ex:" & ex.Message)
            SetHourGlass(False)
            Return
        Finally
            If Not myFlag Then
                _proxy.Abort()
            End If
        End Try

        ' Reached only after a successful call with an empty reply.
        PopulateGridStavke(myID)
    End Sub

    Private Sub btnZamjeniUlazIzlaz_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnZamjeniUlazIzlaz.ItemClick
        Dim myID As Integer = 0
        Dim myMsg As String = ""
        myID = GVZag.GetFocusedRowCellValue(colRMZ_ID)

        Dim _proxy As New CloudRMServisi2.CloudRMServisi2Client
        _proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        _proxy.ClientCredentials.UserName.Password = gAutoLoginPassword

        _proxy.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))
        Try
            ' Same client pattern as above, except that Abort runs inside the Catch. A non-empty
            ' reply is treated as the error text.
            myMsg = _proxy.Ostali_ZamjeniUlazIzlaz(gFirmaGUID, myID)
            _proxy.Close()
            If myMsg <> "" Then
                WarningMessage(myMsg)
                SetHourGlass(False)
                Return
            End If

        Catch ex As Exception
            _proxy.Abort()
            WarningMessage("ex:" & ex.Message)
            SetHourGlass(False)
            Return
        End Try

        PopulateGridStavke(myID)

    End Sub

    Private Sub btnOdLagera_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOdLagera.ItemClick
        ' ShowYesNo stores the answer in the global gYesNo, and NO cancels before any service call
        ' is made.
        ShowYesNo("Ova opcija će kreirati stavke (šifra/količina) od lagera (stanje) na dan sa zaglavlja.", LR(2154), LR(21), False)
        If gYesNo = ENUM_YES_NO.NO Then Return

        Dim myID As Integer = 0
        Dim myMsg As String = ""
        Dim myDatum As Date
        Dim myMySklad As Integer = 0
        myID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        myDatum = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
        myMySklad = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
        Dim _proxy As New CloudRMServisi2.CloudRMServisi2Client
        _proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        _proxy.ClientCredentials.UserName.Password = gAutoLoginPassword

        _proxy.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))
        Try
            ' Sends the focused header's ID, date and warehouse so the service can build items
            ' from the stock on that date.
            myMsg = _proxy.Ostali_OdLagera(gFirmaGUID, myID, myDatum, myMySklad)
            _proxy.Close()
            If myMsg <> "" Then
                WarningMessage(myMsg)
                SetHourGlass(False)
                Return
            End If

        Catch ex As Exception
            _proxy.Abort()
            WarningMessage("ex:" & ex.Message)
            SetHourGlass(False)
            Return
        End Try

        PopulateGridStavke(myID)

    End Sub
#Region " ZAGLAVLJE "

    Private Sub btnKnjizi_Click(sender As Object, e As EventArgs) Handles btnKnjizi.Click
        Knjizi()
    End Sub

    Private Sub btnSnimiZag_Click(sender As Object, e As EventArgs) Handles btnSnimiZag.Click
        ' After a successful save of a new header, OsvjeziToDo is started asynchronously through
        ' BeginInvoke. The items table is cleared because a fresh header has no items yet, and
        ' focus then moves to the new-item button.
        If SnimiZaglavlje() Then
            Sviraj("STAVKA")
            If isNew Then
                Dim delegat As New ToDoDelegat(AddressOf OsvjeziToDo)
                delegat.BeginInvoke(Nothing, Nothing)
                ButtonsEnabled()
                If Not dtSta Is Nothing Then
                    dtSta.Rows.Clear()
                End If
            End If

            LockBasicWindow(0)

            If isNew Then
                SCC.Focus()
                btnNovaStavka.Focus()
            End If
        End If
    End Sub

    Private Sub btnOtkaziZag_Click(sender As Object, e As EventArgs) Handles btnOtkaziZag.Click
        ' Cancelling disposes the pending header object and unlocks the window without writing
        ' anything.
        clZag.Dispose()
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub

    Private Function SnimiZaglavlje() As Boolean
        ' Users below the Novi right can neither add nor edit; only the warning text differs
        ' between the two cases.
        If trenutnoPravo < PravaKorisnika.Novi Then
            If isNew Then
                WarningMessage(LR(2179))
            Else
                WarningMessage(LR(2169))
            End If
            Return False
        End If
        Dim myFlag As Boolean = True
        Dim myMsg As String = ""
        Dim myControl As Control = Nothing

        ' Each missing required field adds a line under a single LR(176) heading, and myControl
        ' keeps the first missing editor so it can be focused.
        If txtBroj.Text = "" Then
            myMsg = LR(176) & vbCrLf
            myMsg = myMsg & " - " & lblBroj.Text & vbCrLf
            myControl = txtBroj
        End If

        If deDatum.Text = "" Then
            If myMsg = "" Then
                myMsg = LR(176) & vbCrLf
                myControl = deDatum
            End If
            myMsg = myMsg & " - " & lblDatum.Text & vbCrLf
        End If

        If txtTipDok.Text = "" Then
            If myMsg = "" Then
                myMsg = LR(176) & vbCrLf
                myControl = txtTipDok
            End If
            myMsg = myMsg & " - " & lblTipDok.Text & vbCrLf
        End If

        ' A unit code that has been typed while its name label is still empty is reported under
        ' the LR(177) heading.
        If String.IsNullOrWhiteSpace(lbnObrJed.Text) And Not String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            myMsg = myMsg & LR(177) & vbCrLf
            myMsg = myMsg & " - " & lblObrJed.Text & vbCrLf
            If myControl Is Nothing Then myControl = txtObrJed
        End If

        ' The supplier is required only for the sub-kind "du", in any letter case.
        If (txtPodVD.Text.ToLower = "du") AndAlso (txtDobavljac.Text = "") Then
            If myMsg = "" Then
                myMsg = LR(176) & vbCrLf
                myControl = txtDobavljac
            End If
            myMsg = myMsg & " - " & lblDobavljac.Text & vbCrLf

        End If
        ' An unset warehouse replaces the whole collected message with LR(3174).
        If _Konto < 1 Then
            myMsg = LR(3174)
        End If

        If myMsg <> "" Then
            WarningMessage(myMsg & vbCrLf & LR(352))
            If myControl IsNot Nothing Then myControl.Focus()
            Return False
        End If

        ' The duplicate-number check uses the warehouse, the header ID, the number, the year of
        ' the date and the document kind.
        If clZag.DaLiFakturaSaOvimBrojemVecPostoji(_Konto, zagId, txtBroj.Text, Year(deDatum.EditValue), _vrstaDokumenta) Then
            WarningMessage(LR(1577))
            txtBroj.Focus()
            Return False
        End If

        ' An empty unit is filled from the warehouse's default, and if that is still empty, from
        ' GetObrJedPrvuNasilno.
        If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            Dim mySklad As New classSklad(_Konto)
            txtObrJed.Text = mySklad.SKH_ObrJedID
            mySklad.Dispose()
        End If
        If String.IsNullOrWhiteSpace(txtObrJed.Text) Then
            txtObrJed.Text = classObrJed.GetObrJedPrvuNasilno(lbnObrJed.Text)
        End If

        ' PodVD is stored in upper case; the "du" check above lowercases it, so either case
        ' passes.
        txtPodVD.Text = txtPodVD.Text.ToUpper

        ' Clearing the supplier also clears its name and account labels, so no stale partner
        ' account is copied into P14.
        If String.IsNullOrWhiteSpace(txtDobavljac.Text) Then
            lbnDobavljac.Text = ""
            lblKontoPar.Text = ""
        End If

        Cursor.Current = Cursors.WaitCursor

        myMsg = String.Empty

        ' The posting date and the accompanying-document date both take the document date. New and
        ' edited headers are always saved as unposted, in the firm's domestic currency, with the
        ' driver and order fields blank.
        With clZag
            .P01_RMZ_ID = zagId
            .P02_RMZ_SKLADISTE = _Konto
            .P03_RMZ_DOK = txtBroj.Text
            .P04_RMZ_DATDOK = deDatum.EditValue
            .P08_RMZ_OBRJED = txtObrJed.Text
            .P09_RMZ_VD = _vrstaDokumenta
            .P10_RMZ_PodVD = txtPodVD.Text
            .P12_RMZ_NAPOMENA = txtNapomena.Text
            .P17_RMZ_DPO = deDatum.EditValue
            .P24_RMZ_DOKPRATECI = txtTipDok.Text
            .P25_RMZ_DATDOKPRATECI = deDatum.EditValue
            .P37_RMZ_KNJIZENO = False
            .P40_RMZ_VALUTA = GetFirma.DomVal
            .P41_RMZ_USERID = New Guid(GetUser.UserID)
            .P46_RMZ_TKM = txtTKM.Text

            .P47_RMZ_VOZAC = ""
            .P48_RMZ_NARUDZBA = ""
            .P49_RMZ_DATNARUDZBE = DateTime.MinValue
            .P13_RMZ_PARTNER = txtDobavljac.Text
            .P14_RMZ_KONTOPAR = lblKontoPar.Text
            ' - privremeno -- za servis TransformacijaNapomene
            .F02_SKL_NAZIV = TLV.FocusedNode.GetDisplayText(tlvSKL_NAZIV)
            .F08_OBRJEDNAZIV = lbnObrJed.Text
            .F13_PARTNERNAZIV = lbnDobavljac.Text
        End With '' clZag

        ' Online saving runs on a background thread that will not keep the process alive. oldID
        ' carries zagId so the reply can locate the grid row.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' OnLine
            Dim myAsyncClass As New classRMSnimiZagAsync(Me, isNew, clZag, Me.Name.ToLower, "", "")
            ' dodam vars koje mi nedostaju
            myAsyncClass.iTip = 0
            myAsyncClass.pomocniDT = Nothing
            myAsyncClass.oldID = zagId

            SnimiZagThread = New Threading.Thread(AddressOf myAsyncClass.SnimiZag)
            SnimiZagThread.Name = "SnimiRMZag"
            SnimiZagThread.IsBackground = True
            SnimiZagThread.Start()
        Else
            ' OffLine
            ' Snimi staru ili Dodaj novu Zaglavlje
            If isNew Then
                ' Offline, a new header is appended to the cached tblRMZag, or the existing row is
                ' found by its key zagId and updated, before the RM data is synced to XML.
                classRMOffLine.cachoRM.Tables("tblRMZag").Rows.Add(clZag.DodajDataRow(clZag, classRMOffLine.cachoRM.Tables("tblRMZag").NewRow()))
            Else
                clZag.IzmjeniDataRow(clZag, classRMOffLine.cachoRM.Tables("tblRMZag").Rows.Find(zagId))
            End If
            XML_Sync("RM")
        End If

        Cursor.Current = Cursors.Default

        ' myFlag is never changed after it is initialised, so this grid update runs in both online
        ' and offline mode.
        If myFlag Then
            ''-- u slucaju OnLine ovaj dio ide na CallBack
            If isNew Then
                isLoading = True
                ' The new row is added while isLoading is set. The grid is then refreshed and
                ' focus moves to the row whose RMZ_ID equals zagId, and myFazRowIndex keeps that
                ' handle.
                dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow()))
                isLoading = False

                GCZag.RefreshDataSource()
                myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, zagId)
                GVZag.FocusedRowHandle = myFazRowIndex
            Else
                ' Editing relies on myFazRowIndex still pointing at this header's row.
                clZag.IzmjeniDataRow(clZag, GVZag.GetDataRow(myFazRowIndex))
            End If
        End If

        ' The header object is disposed after every save that gets past validation.
        clZag.Dispose()
        Return myFlag
    End Function

    ''' <summary>
    ''' Iskoris se samo prilikom OnLine snimanja
    ''' </summary>
    Friend Sub SnimiZagEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        ' The row is looked up by the ID it had before saving; the checks below skip the grid work
        ' when no row was found.
        Dim RowIndex As Integer = GVZag.LocateByValue(0, colRMZ_ID, OldID)

        ' A non-empty message means the save failed, and the row is removed. A numeric message is
        ' a resource number, so "1577" shows LR(1577); other text is shown as-is.
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If RowIndex <> Integer.MinValue AndAlso RowIndex >= 0 Then
                GVZag.DeleteRow(RowIndex)
            End If
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CInt(sMessage)))
            Else
                ErrorMessage("CallBack: " & sMessage)
            End If
        Else
            If RowIndex <> Integer.MinValue AndAlso RowIndex >= 0 Then
                ' On success the row takes the ID assigned by the save, and adding items is
                ' enabled.
                GVZag.SetRowCellValue(RowIndex, colRMZ_ID, newID)
                btnNovaStavka.Enabled = True
            End If

        End If
    End Sub

#End Region '' ZAGLAVLJE

End Class
