' Saves a real-estate contract and edits its two child lists, business premises and other
' services, on this form. Snimi checks the required header fields, fills a row of dsMain's first
' table, adds comma-joined summaries of both child grids, passes the row to classRealUgovor.Snimi
' and refocuses the saved row in GView. Each child list is edited in a panel (GPPoslovni or
' GPOstale) that its Lock routine shows or hides. While the panel is hidden, the New and Edit
' buttons open it; while it is shown, the same buttons save or close it. Premises are saved,
' loaded and deleted through a CloudRealClient created for each call with the global credentials
' and endpoint. The routines share form state: MyID, isNew and myRowIndex for the contract,
' IsNewPoslovni and MyPosID for premises, isNewOstale and MyOstaleID for other services.
Imports LineWin.modConstants
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraScheduler.Backend
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository

Partial Public Class RealUgovoriForm
    Inherits XtraForm

    ''' <summary>
    ''' Returns False when a required field is empty, otherwise True once the row is saved and the
    ''' grid refocused. Passing BezIzlaza as True skips unlocking the basic window and refreshing
    ''' the buttons.
    ''' </summary>
    Private Function Snimi(Optional BezIzlaza As Boolean = False) As Boolean
        Dim x As Integer = 0
        Dim msg As String = ""
        Dim mCtl As Control = Nothing ' prvi prazni koji će primiti Focus()
        '
        ' Upit
        If txtBroj.Text = "" Then
            ' The LR(176) header is written only when the first empty field is found, and only
            ' that field becomes mCtl. Each further empty field adds just a " - label" line. For
            ' example, empty Broj and Datum give the header, " - Broj", " - Datum", and focus goes
            ' to txtBroj.
            If msg = "" Then
                msg = LR(176, -1) + vbNewLine
                mCtl = txtBroj
            End If
            msg = msg + " - " + lblBroj.Text + vbNewLine
        End If
        '
        If deDatum.Text = "" Then
            If msg = "" Then
                msg = LR(176, -1) + vbNewLine
                mCtl = deDatum
            End If
            msg = msg + " - " + lblDatum.Text + vbNewLine
        End If
        '
        If txtPartner.Text = "" Then
            If msg = "" Then
                msg = LR(176, -1) + vbNewLine
                mCtl = txtPartner
            End If
            msg = msg + " - " + lblPartner.Text + vbNewLine
        End If
        '
        If deDatumPocetka.Text = "" Then
            If msg = "" Then
                msg = LR(176, -1) + vbNewLine
                mCtl = deDatumPocetka
            End If
            msg = msg + " - " + lblDatumPocetka.Text + vbNewLine
        End If
        '
        If cboVrstaDjelatnosti.EditValue = Nothing Then
            If msg = "" Then
                msg = LR(176, -1) + vbNewLine
                mCtl = cboVrstaDjelatnosti
            End If
            msg = msg + " - " + lblVrstaDjelatnosti.Text + vbNewLine
        End If
        '
        If cboVrstaFakturisanja.Text = "" Then
            If msg = "" Then
                msg = LR(176, -1) + vbNewLine
                mCtl = cboVrstaFakturisanja
            End If
            msg = msg + " - " + lblVrstaFakturisanja.Text + vbNewLine
        End If
        '
        If cboStatus.Text = "" Then
            If msg = "" Then
                msg = LR(176, -1) + vbNewLine
                mCtl = cboStatus
            End If
            msg = msg + " - " + lblStatus.Text + vbNewLine
        End If
        '
        If msg <> "" Then
            ' Returns before any DataRow is touched, so a failed check leaves dsMain unchanged.
            WarningMessage(msg + vbNewLine + LR(352, -1))
            mCtl.Focus()
            Return False
        End If
        '
        Dim objView As ColumnView = GCObjekti.FocusedView()
        Dim objID As String = objView.GetRowCellValue(objView.FocusedRowHandle, col_ObjekatID)
        Dim nRow As DataRow
        ' A new row is only created from the table schema here; it is added to the table after
        ' every column is filled. An existing row is edited in place through GView at myRowIndex.
        If isNew Then
            nRow = dsMain.Tables(0).NewRow()
        Else
            nRow = GView.GetDataRow(myRowIndex)
            x = MyID   ' spasiti ID
        End If
        ' For a new contract this value is replaced below by the ID that classRealUgovor.Snimi
        ' returns.
        nRow("UG_ID") = MyID
        nRow("UG_OBJEKATID") = objID
        nRow("UG_BROJUGOVORA") = txtBroj.Text
        nRow("UG_DATUMUGOVORA") = deDatum.EditValue
        nRow("UG_STATUSUGOVORAID") = cboStatus.EditValue
        nRow("UG_VRSTAFAKTURISANJAID") = cboVrstaFakturisanja.EditValue
        nRow("UG_ZAKUPACID") = txtPartner.Text
        nRow("UG_NAPOMENA") = txtNapomena.Text
        '
        If deDatumPredaje.EditValue = Nothing Then
            nRow("UG_DATUMPREDAJE") = DBNull.Value
        Else
            nRow("UG_DATUMPREDAJE") = deDatumPredaje.EditValue
        End If

        nRow("UG_DATUMPOCETKA") = deDatumPocetka.EditValue

        If deDatumZavrsetka.EditValue = Nothing Then
            nRow("UG_ZAVRSETKA") = DBNull.Value
        Else
            nRow("UG_ZAVRSETKA") = deDatumZavrsetka.EditValue
        End If

        If deDatumPrekida.EditValue = Nothing Then
            nRow("UG_PREKIDA") = DBNull.Value
        Else
            nRow("UG_PREKIDA") = deDatumPrekida.EditValue
        End If
        '
        If deDatumGarancije.EditValue = Nothing Then
            nRow("UG_DATUMGARANCIJE") = DBNull.Value
        Else
            nRow("UG_DATUMGARANCIJE") = deDatumGarancije.EditValue
        End If

        nRow("UG_VRSTADJELATNOSTIID") = cboVrstaDjelatnosti.EditValue
        nRow("UG_DATUM_VRIJEME") = Now
        nRow("UG_TIP") = 2   ' RealUgovor
        nRow("UG_NASLOV") = txtNaslov.Text
        ' Total value and annex are always stored as zero from this form.
        nRow("UG_TOTALVRIJEDNOST") = 0D
        nRow("UG_ANEXUGOVORA") = 0D
        ' These descriptive columns take the editors' displayed texts rather than IDs, so the main
        ' grid row shows names.
        nRow("P_NAZIV") = lbnPartner.Text
        nRow("UG_PUNOMOCENIK1") = txtPunomocenik1.Text
        nRow("UG_PUNOMOCENIK2") = txtPunomocenik2.Text
        nRow("UG_DOKAZ1") = txtDokaz1.Text
        nRow("UG_DOKAZ2") = txtDokaz2.Text
        nRow("UG_OZNAKA") = txtOznaka.Text
        '
        ' poslovni prostori
        Dim i As Integer = 0
        Dim s As String = ""
        '
        s = ""
        ' Joins the Broj cell of each row the premises view reports, for example "A1" and "B2"
        ' give "A1,B2". An empty grid gives "".
        For i = 0 To GWPoslovni.RowCount - 1
            If s = "" Then
                s = GWPoslovni.GetRowCellValue(i, col_Broj)
            Else
                s = s + "," & GWPoslovni.GetRowCellValue(i, col_Broj)
            End If
        Next
        nRow("PoslovniOpis") = s
        '
        s = ""
        ' Builds the same comma list from the article codes in the other-services grid.
        For i = 0 To GWOstale.RowCount - 1
            If s = "" Then
                s = GWOstale.GetRowCellValue(i, cou_ART_SIFRA)
            Else
                s = s + "," & GWOstale.GetRowCellValue(i, cou_ART_SIFRA)
            End If
        Next
        nRow("OstaleUsluge") = s
        nRow("StatusOpis") = cboStatus.Text
        nRow("VD_NAZIV") = cboVrstaDjelatnosti.Text
        '
        If isNew Then dsMain.Tables(0).Rows.Add(nRow)
        x = classRealUgovor.Snimi(isNew, Drow_DS(nRow, True))
        '
        If isNew Then
            ' Writes the returned ID into the new row, then AcceptChanges marks the whole dataset
            ' as unchanged.
            nRow("UG_ID") = x
            dsMain.AcceptChanges()
        End If
        '
        GControl.RefreshDataSource()
        If isNew Then
            Try
                ' Finds the new contract by its ID after the refresh. If it is not found
                ' (Integer.MinValue) or the lookup throws, the first row is used. An edited
                ' contract keeps its existing myRowIndex.
                myRowIndex = GView.LocateByValue(0, col_UgovorID, x)
                If myRowIndex = Integer.MinValue Then myRowIndex = 0
            Catch
                myRowIndex = 0
            End Try
        End If
        '
        GView.FocusedRowHandle = myRowIndex
        GView.SelectRow(myRowIndex)
        Sviraj("STAVKA")
        Text = MyTitle
        ' Closes the premises panel in case it was left open.
        LockPoslovni(False)
        If Not BezIzlaza Then
            LockBasicWindow(False)
            ButtonsEnabled()
        End If
        Return True
        '
    End Function
    ''' <summary>
    ''' With the panel hidden this starts a new premises entry. With it shown, this button saves the
    ''' entry.
    ''' </summary>
    Private Sub btnNoviPos_Click(sender As Object, e As EventArgs) Handles btnNoviPos.Click
        If GPPoslovni.Visible = False Then
            ClearPoslovni()
            LockPoslovni(True)
            IsNewPoslovni = True
            ' Zero in MyPosID marks a new premises record; it is sent as UPP_ID.
            MyPosID = 0
            cboPoslovni.Focus()
        Else
            SnimiPoslovni()
        End If
    End Sub
    Private Sub btnIzmjeniPos_Click(sender As Object, e As EventArgs) Handles btnIzmjeniPos.Click
        If GPPoslovni.Visible = False Then
            IzmjeniPoslovni()
        Else
            LockPoslovni(False)
        End If
    End Sub
    ''' <summary>
    ''' True shows the editing panel and disables print and exit until it is closed. False restores
    ''' both.
    ''' </summary>
    Private Sub LockPoslovni(Ulaz As Boolean)
        If Ulaz Then
            GPPoslovni.Visible = True
            btnNoviPos.Text = LR(162, 0)    ' odustani
            btnIzmjeniPos.Text = LR(15, 0)  ' snimi
            btnPrintaj.Enabled = False
            btnIzlaz.Enabled = False

        Else
            GPPoslovni.Visible = False
            btnNoviPos.Text = LR(157, 0)    ' novi
            btnIzmjeniPos.Text = LR(158, 0) ' izmjeni
            btnPrintaj.Enabled = True
            btnIzlaz.Enabled = True
        End If
    End Sub
    Private Sub ClearPoslovni()
        cboPoslovni.EditValue = Nothing
        cboVrstaIzvedbe.EditValue = Nothing
        ' Area and percent are formatted to 2 decimals, prices to gZ decimals.
        ceFakturnaPovrsina.EditValue = FormatNumber(0, 2)
        ceCijena.EditValue = FormatNumber(0, gZ)
        ceCijenaRez.EditValue = FormatNumber(0, gZ)
        cePrihodPosto.EditValue = FormatNumber(0, 2)
    End Sub
    Private Sub IzmjeniPoslovni()
        ' nId is an Integer, so comparing it with Nothing compares it with 0. A zero or missing ID
        ' stops the edit.
        Dim nId As Integer = GWPoslovni.GetRowCellValue(GWPoslovni.FocusedRowHandle, col_ID)
        If nId = Nothing Then Exit Sub
        ClearPoslovni()
        LockPoslovni(True)
        IsNewPoslovni = False
        MyPosID = nId
        ' Must run after MyPosID is set, because LoadPoslovni fetches by MyPosID.
        LoadPoslovni()
        cboPoslovni.Focus()
    End Sub
    Private Sub SnimiPoslovni()
        '
        ' Popuni sa zerama prazne
        If ceFakturnaPovrsina.Text = "" Then ceFakturnaPovrsina.EditValue = FormatNumber(0, 2)
        If ceCijena.Text = "" Then ceCijena.EditValue = FormatNumber(0, gZ)
        If ceCijenaRez.Text = "" Then ceCijenaRez.EditValue = FormatNumber(0, gZ)
        If cePrihodPosto.Text = "" Then cePrihodPosto.EditValue = FormatNumber(0, 2)
        '
        ' Upit
        Dim msg As String = ""
        Dim mCtl As Control = Nothing ' prvi prazni koji će primiti Focus()
        '
        If cboPoslovni.Text = "" Then
            If msg = "" Then
                msg = LR(176, -1) + vbNewLine
                mCtl = cboPoslovni
            End If
            msg = msg + " - " + lblPoslovni.Text + vbNewLine
        End If

        If cboVrstaIzvedbe.Text = "" Then
            If msg = "" Then
                msg = LR(176, -1) + vbNewLine
                mCtl = cboVrstaIzvedbe
            End If
            msg = msg + " - " + lblVrstaIzvedbe.Text + vbNewLine
        End If


        If msg <> "" Then
            WarningMessage(msg + vbNewLine + LR(352, -1))
            mCtl.Focus()
            Exit Sub
        End If
        '
        ' Priprema tabela
        Dim dt As New DataTable("DT")
        dt.Columns.Add("UPP_ID", GetType(Integer))
        dt.Columns.Add("UPP_UG_ID", GetType(Integer))
        '
        dt.Columns.Add("UPP_PP_ID", GetType(Integer))
        dt.Columns.Add("UPP_VRSTAIZVEDBEID", GetType(Integer))
        dt.Columns.Add("UPP_FAKTURNAPOVRSINA", GetType(Decimal))
        dt.Columns.Add("UPP_CIJENA", GetType(Decimal))
        dt.Columns.Add("UPP_CIJENAREZ", GetType(Decimal))
        dt.Columns.Add("UPP_PRIHODPOSTO", GetType(Decimal))
        '
        Dim row As DataRow
        row = dt.NewRow()
        row("UPP_ID") = MyPosID
        row("UPP_UG_ID") = MyID
        row("UPP_PP_ID") = cboPoslovni.EditValue
        row("UPP_VRSTAIZVEDBEID") = cboVrstaIzvedbe.EditValue
        ' FormatNumber rounds through a string that the Decimal column converts back. For example,
        ' 12.3456 at 2 decimals is stored as 12.35.
        row("UPP_FAKTURNAPOVRSINA") = FormatNumber(ceFakturnaPovrsina.EditValue, 2)
        row("UPP_CIJENA") = FormatNumber(ceCijena.EditValue, gZ)
        row("UPP_CIJENAREZ") = FormatNumber(ceCijenaRez.EditValue, gZ)
        row("UPP_PRIHODPOSTO") = FormatNumber(cePrihodPosto.EditValue, 2)
        '
        dt.Rows.Add(row)
        '
        Dim DS As New DataSet("DS")
        DS.Tables.Add(dt)
        Dim retStr As String = ""
        ' A new client is created for each call and configured with the global user, password and
        ' CloudReal service address.
        Dim ws As New CloudRealEstate.CloudRealClient()
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))
        Dim uspjesno As Boolean = False
        ' uspjesno becomes True only after Close succeeds, so the Finally block aborts the channel
        ' on any exception. A non-empty retStr is reported, but the grid still reloads and the
        ' panel still closes.
        Try
            ws.Ugovori_Snimi_Poslovni(gFirmaGUID, DS, IsNewPoslovni, retStr)
            ws.Close()
            uspjesno = True
            If retStr <> "" Then
                GlobalServiceMessage("RealUgovor_Snimi_Poslovni", retStr)
            End If
        Catch ex As Exception
            GlobalServiceMessage("RealUgovor_Snimi_Poslovni", ex.ToString)
        Finally
            If uspjesno = False Then ws.Abort()
        End Try
        '
        Sviraj("STAVKA")
        PopulateGridPoslovni()
        LockPoslovni(False)
        DS.Dispose()
        '
    End Sub
    Private Sub LoadPoslovni()
        Dim tbl As New DataTable
        Dim i As Integer = 0
        Dim retStr As String = ""
        Dim uspjesno As Boolean = False
        Dim ws As New CloudRealEstate.CloudRealClient()
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))
        Try
            ' Fetches the record with ID MyPosID. If the call fails, tbl stays an empty table, the
            ' loop does nothing and the cleared values remain. If several rows come back, the last
            ' one wins.
            tbl = ws.Ugovori_Load_Prostori(gFirmaGUID, MyPosID, retStr).Tables(0)
            ws.Close()
            uspjesno = True
            If retStr <> "" Then
                GlobalServiceMessage("LoadPoslovni", retStr)
            End If
        Catch ex As Exception
            GlobalServiceMessage("LoadPoslovni", ex.ToString)
        Finally
            If uspjesno = False Then ws.Abort()
        End Try
        '
        For i = 0 To tbl.Rows.Count - 1
            cboPoslovni.EditValue = tbl.Rows(i)("UPP_PP_ID")
            cboVrstaIzvedbe.EditValue = tbl.Rows(i)("UPP_VRSTAIZVEDBEID")
            ceFakturnaPovrsina.EditValue = FormatNumber(NullToNula(tbl.Rows(i)("UPP_FAKTURNAPOVRSINA")), 2)
            ceCijena.EditValue = FormatNumber(NullToNula(tbl.Rows(i)("UPP_CIJENA")), gZ)
            ceCijenaRez.EditValue = FormatNumber(NullToNula(tbl.Rows(i)("UPP_CIJENAREZ")), gZ)
            cePrihodPosto.EditValue = FormatNumber(NullToNula(tbl.Rows(i)("UPP_PRIHODPOSTO")), 2)
        Next
        '
        tbl.Dispose()
    End Sub
    Private Sub BrisiPoslovni()
        Dim nId As Integer = GWPoslovni.GetRowCellValue(GWPoslovni.FocusedRowHandle, col_ID)
        If nId = Nothing Then Exit Sub
        '
        Dim retStr As String = ""
        '
        Dim ws As New CloudRealEstate.CloudRealClient()
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))
        Dim uspjesno As Boolean = False
        Try
            ' A non-empty result is shown as an error. An exception message is also kept in
            ' retStr, so the grid row is removed only when the service returned an empty string.
            retStr = ws.Ugovori_Brisi_Prostori(gFirmaGUID, nId)
            If retStr <> "" Then ErrorMessage(retStr)
            ws.Close()
            uspjesno = True
        Catch ex As Exception
            retStr = ex.Message
            GlobalServiceMessage("classUgovori_Brisi", retStr)
        Finally
            If uspjesno = False Then ws.Abort()
        End Try
        '
        If retStr = "" Then
            ' The premises grid row is held in a local index.
            Dim nRowIndex As Integer = GWPoslovni.FocusedRowHandle
            ' Deletes the row from the view without reloading it, then selects the previous row
            ' unless the first row was deleted.
            GWPoslovni.DeleteRow(nRowIndex)
            If nRowIndex > 0 And GWPoslovni.RowCount > 0 Then GWPoslovni.SelectRow(nRowIndex - 1)
        End If
    End Sub
    ''' <summary>
    ''' Enter opens the focused premises row for editing, and Delete removes it through the service.
    ''' </summary>
    Private Sub GWPoslovni_KeyDown(sender As Object, e As KeyEventArgs) Handles GWPoslovni.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniPoslovni()
            Case Keys.Delete
                BrisiPoslovni()
        End Select
    End Sub
    Private Sub GWPoslovni_RowClick(sender As Object, e As RowClickEventArgs) Handles GWPoslovni.RowClick
        ' Reacts only to a left double click. The RowHandle check leaves out negative handles,
        ' which are not data rows.
        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                IzmjeniPoslovni()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Follows the premises toggle: with the panel hidden it edits the focused row, and with it
    ''' shown it closes the panel.
    ''' </summary>
    Private Sub btnIzmjeniOstale_Click(sender As Object, e As EventArgs) Handles btnIzmjeniOstale.Click
        If GPOstale.Visible = False Then
            IzmjeniOstale()
        Else
            LockOstale(False)
        End If
    End Sub
    Private Sub btnNoviOstale_Click(sender As Object, e As EventArgs) Handles btnNoviOstale.Click
        If GPOstale.Visible = False Then
            ClearOstale()
            LockOstale(True)
            isNewOstale = True
            ' A new other-services entry is marked with -1, while a new premises entry uses 0.
            MyOstaleID = -1
        Else
            ' With the panel shown, this button saves the other-services entry.
            SnimiOstale()
        End If
    End Sub
    Private Sub LockOstale(Ulaz As Boolean)
        If Ulaz Then
            GPOstale.Visible = True
            btnNoviOstale.Text = LR(162, 0)    ' odustani
            btnIzmjeniOstale.Text = LR(15, 0)  ' snimi
            btnPrintaj.Enabled = False
            btnIzlaz.Enabled = False

        Else
            GPOstale.Visible = False
            btnNoviOstale.Text = LR(157, 0)    ' novi
            btnIzmjeniOstale.Text = LR(158, 0) ' izmjeni
            btnPrintaj.Enabled = True
            btnIzlaz.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Resets the code, its name label, the amount at 2 decimals and the invoicing type to 0.
    ''' </summary>
    Private Sub ClearOstale()
        txtSifra.Text = ""
        lbnSifra.Text = ""
        ceIznos.EditValue = FormatNumber(0, 2)
        cboVrstaFakturisanja2.EditValue = 0
    End Sub

    Private Sub GWOstale_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GWOstale.KeyDown
        ' Only Enter is handled here; this grid has no Delete key action.
        If e.KeyCode = Keys.Enter Then IzmjeniOstale()
    End Sub

    Private Sub GWOstale_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GWOstale.RowClick
        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                IzmjeniOstale()
            End If
        End If
    End Sub
End Class
