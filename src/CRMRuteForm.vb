' Keeps sales routes, where each route header pairs a salesperson code with a day and a week, and
' its item rows list partners in visiting order. Route headers (Zaglavlja) and items (Stavke) come
' from the CloudRMServisi8 service into dsSource, are linked on RutaID, and the headers fill the
' main grid. The full partner list goes into dtPartneri, with added SelectID and OrderID columns
' that mark which partners belong to the edited route. New, edit and copy swap the grid for an
' editing tab and fill those marks; the print button then saves through the service and reloads
' the headers. isLockedWindow tracks which mode is shown, and lblCode carries the edited RutaID,
' or "-1" for a new or copied route.
Imports LineWin
Public Class CRMRuteForm

    ''' <summary>
    ''' PopulateGrid replaces this instance with the dataset the service returns on every successful
    ''' reload, and the form disposes whichever instance is current when it closes.
    ''' </summary>
    Private dsSource As New DataSet("RuteDS")
    ''' <summary>
    ''' Every partner, with two added columns: SelectID holds the text "True" or "False" for
    ''' membership in the edited route, and OrderID holds the visiting position, or DBNull when the
    ''' partner is not selected.
    ''' </summary>
    Private dtPartneri As DataTable

    ''' <summary>
    ''' True while the editing tab replaces the route grid; the print and exit buttons branch on it.
    ''' </summary>
    Dim isLockedWindow As Boolean
    ''' <summary>
    ''' Set by NovaRuta, Izmjeni and Kopiraj; here it only decides which control gets focus when
    ''' editing ends.
    ''' </summary>
    Dim isNew As Boolean
    Dim isLoading As Boolean
    ''' <summary>
    ''' Header-to-item relation on RutaID, rebuilt on each PopulateGrid and used by Izmjeni to fetch
    ''' a route's partner rows.
    ''' </summary>
    Dim RelacijA As DataRelation

    Private Sub CRMRuteForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isLoading = True
        isLockedWindow = False

        Resursi()
        PopulateGrid()
        PopulateGridPartnera()
    End Sub

    Private Sub CRMRuteForm_FormClosing(sender As Object, e As Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Clears and disposes the dataset from the last successful reload, or the initial empty
        ' one if no load succeeded.
        If dsSource IsNot Nothing Then
            dsSource.Clear()
            dsSource.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Fills every caption from LR resource numbers; only the Lat and Long captions are literal
    ''' text.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(3371, -1)
        Me.lblTIP.Text = LR(3376, -1)

        Me.xTP1.Text = LR(281, -1)
        Me.btnNovi.Text = LR(157, 0)
        Me.btnIzmjeni.Text = LR(158, 0)
        Me.btnPrintaj.Text = LR(160, 0)
        Me.btnBrisi.Text = LR(159, 0)
        Me.btnIzlaz.Text = LR(56, 1)
        Me.btnKopiraj.Caption = LR(1943, 0)

        Me.colDan.Caption = LR(3103, -1)
        Me.colSedmica.Caption = LR(3102, -1)
        Me.colKomercijalistaID.Caption = LR(1848, -1) & " #"
        Me.colKomercijalistIme.Caption = LR(1848, -1)
        Me.colPartnerID.Caption = LR(181, -1)
        Me.colPartnerNaziv.Caption = LR(251, -1)
        Me.colP_TIPPARTNERA.Caption = LR(257, -1)
        Me.colP_CENTRALAKUPCA.Caption = LR(2655, -1)
        Me.colP_RANG.Caption = LR(437, -1)
        Me.colP_POVRSINA.Caption = LR(250, -1)
        Me.colP_LATITUDE.Caption = "Lat"
        Me.colP_LONGITUDE.Caption = "Long"

        Me.lblObrJed.Text = LR(1848, -1)
        Me.lblDani.Text = LR(3103, -1)
        Me.lblSedmica.Text = LR(3102, -1)


        Me.colP_SIFRA.Caption = LR(181, -1)
        Me.colP_JMB.Caption = LR(271, -1)
        Me.colP_NAZIV.Caption = LR(251, -1)
        Me.colP_ULICA.Caption = LR(272, -1)
        Me.colP_GRADID.Caption = LR(252, -1) & "_ID"
        Me.colG_GRADIME.Caption = LR(252, -1)
        Me.colP_ZIP.Caption = LR(273, -1)
        Me.colK_KANTON.Caption = LR(219, -1)
        Me.colP_TIPNAZIV.Caption = LR(257, -1)
        Me.colP_DIREKTOR.Caption = LR(288, -1)
        Me.colP_KONTAKTOSOBA.Caption = LR(289, -1)
        Me.colP_PORESKI.Caption = LR(1780, -1)
        Me.colP_OBRJED.Caption = LR(934, -1)
        Me.colP_UPOZORENJE.Caption = LR(20, -1)
        Me.colP_TIPPARTNERA2.Caption = LR(2637, -1)
        Me.colOJ_NAZIV.Caption = LR(932, -1)
        Me.colP_CENTRALA.Caption = LR(2655, -1)
        Me.colP_RANG2.Caption = LR(437, -1)

    End Sub

    Private Sub PopulateGrid()
        SetHourGlass(True)
        Dim ws As CloudRMServisi8.CloudRMServisi8Client = New CloudRMServisi8.CloudRMServisi8Client()

        ' Service credentials come from the global auto-login values, and the endpoint address is
        ' resolved from the service name each time a client is built.
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi8"))
        Try
            ' If the call fails, the previous dsSource stays bound and the client is aborted
            ' rather than closed. The method then leaves after restoring the buttons and the
            ' cursor.
            dsSource = ws.ListaSvihRuta(gFirmaGUID)
            ws.Close()
        Catch exg As Exception
            ws.Abort()
            WarningMessage(exg.ToString)
            ButtonsEnabled()
            SetHourGlass(False)
            Exit Sub
        End Try

        Try
            ' These primary keys let Brisi find a header by RutaID with Rows.Find; RS_ID
            ' identifies each item row.
            dsSource.Tables("Zaglavlja").PrimaryKey = New DataColumn() {dsSource.Tables("Zaglavlja").Columns("RutaID")}
            dsSource.Tables("Stavke").PrimaryKey = New DataColumn() {dsSource.Tables("Stavke").Columns("RS_ID")}

            Dim ParentCol As DataColumn = dsSource.Tables("Zaglavlja").Columns("RutaID")
            Dim ChildCol As DataColumn = dsSource.Tables("Stavke").Columns("RutaID")
            ' The final False creates the relation without constraints, so item rows need no
            ' matching header and deleting a header does not cascade to its items in the dataset.
            RelacijA = New DataRelation("ZagSta", ParentCol, ChildCol, False)
            dsSource.Relations.Add(RelacijA)
            ' Binding sits in the same Try, so a missing table or column only shows a warning and
            ' leaves the grid on its previous source.
            GCC.DataSource = dsSource.Tables("Zaglavlja")
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try

        ButtonsEnabled()

        SetHourGlass(False)
    End Sub

    Private Sub PopulateGridPartnera()
        SetHourGlass(True)
        ' The new table is replaced at once by the one PopulateGridLINQ returns, and the two extra
        ' columns are added to that returned table.
        dtPartneri = New DataTable("PartneriRute")
        dtPartneri = classPartneri.PopulateGridLINQ()
        dtPartneri.Columns.Add("OrderID", GetType(Int32))
        dtPartneri.Columns.Add("SelectID", GetType(String))
        ' Rows that already exist when the column is added keep DBNull here; only later rows get
        ' "False", so ClearFields must run before any comparison with "True" is meaningful.
        dtPartneri.Columns("SelectID").DefaultValue = "False"
        GCPartneri.DataSource = dtPartneri
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' With ulaz True the tab control takes the grid's place, new, edit and delete are hidden,
    ''' print becomes save (LR 162) and exit becomes cancel; with False the list mode and its
    ''' captions return.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz Then
            isLockedWindow = True
            xTC.Location = New System.Drawing.Point(GCC.Left, GCC.Top)
            GCC.Visible = False
            xTC.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            btnPrintaj.Enabled = True
            btnPrintaj.Text = LR(162, 0)
            btnIzlaz.Text = LR(15, 0)
        Else
            isLockedWindow = False
            GCC.Visible = True
            xTC.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)
            ' After editing, focus goes back to the New button for a new or copied route and to
            ' the grid otherwise.
            If isNew Then
                btnNovi.Focus()
            Else
                GCC.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets the editor and sets lblCode to "-1", which marks a new route. Every partner is
    ''' unselected and its order cleared.
    ''' </summary>
    Private Sub ClearFields()
        txtObrJed.Text = String.Empty
        lbnObrJed.Text = String.Empty


        lblCode.Text = "-1"
        cboDani.Text = String.Empty
        cboSedmica.Text = String.Empty

        cboSedmica.SelectedIndex = -1
        cboDani.SelectedIndex = -1

        For r = 0 To dtPartneri.Rows.Count - 1
            dtPartneri.Rows(r).Item("SelectID") = "False"
            dtPartneri.Rows(r).Item("OrderID") = DBNull.Value
        Next
        Try
            ' Selected partners sort first, because "True" sorts after "False" and the order is
            ' descending. They are followed by visiting order, then by name.
            GView.ClearSorting()
            GView.Columns.Item("SelectID").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            GView.Columns.Item("OrderID").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            GView.Columns.Item("P_NAZIV").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        Catch ex As Exception
            ' If setting a sort order fails, any pending sort is ended and the cleared fields stay
            ' as they are.
            GView.EndSort()
        End Try

        GView.FocusedRowHandle = -1

    End Sub

    ''' <summary>
    ''' Edit, delete and print need at least one route row. Offline mode also disables new, edit and
    ''' delete, but print keeps the state the row count gave it.
    ''' </summary>
    Private Sub ButtonsEnabled()

        If gvZag.RowCount = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnPrintaj.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
            btnPrintaj.Enabled = True
        End If

        If gOnlineOffLine = OnlineOffLine.OffLine Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnNovi.Enabled = False
        End If

    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        ' In editing mode exit acts as cancel and returns to the list without saving; otherwise it
        ' closes the form.
        If isLockedWindow Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            ButtonsEnabled()
        Else
            Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub

    Private Sub btnPrintaj_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        ' The same button saves in editing mode and prints the route list otherwise.
        If isLockedWindow Then
            Me.Snimi()
        Else
            Me.Print()
        End If
    End Sub

    Private Sub btnBrisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrisi.Click
        Me.Brisi()

    End Sub

    Private Sub btnIzmjeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeni.Click
        Izmjeni()

    End Sub

    Private Sub btnNovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovi.Click
        NovaRuta()
    End Sub

    Private Sub btnKopiraj_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKopiraj.ItemClick
        Kopiraj()
    End Sub

    Private Sub gvZag_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles gvZag.RowClick
        ' A left double click on a data row (handle 0 or above) opens that route for editing.
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then Izmjeni()
        End If
    End Sub

    Private Sub gvZag_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gvZag.KeyDown
        ' Ctrl+V copies the focused route, Enter opens it for editing and Delete removes it.
        If e.Control Then
            If e.KeyCode = Keys.V Then Kopiraj()
        Else
            Select Case e.KeyCode
                Case Keys.Enter : Izmjeni()
                Case Keys.Delete : Brisi()
            End Select
        End If
    End Sub

    Private Sub gvZag_RowCountChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles gvZag.RowCountChanged
        ButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Runs only while New is enabled, so offline mode blocks it. The editing mode is shown before
    ''' the fields are cleared.
    ''' </summary>
    Private Sub NovaRuta()
        If btnNovi.Enabled = True Then
            isNew = True
            LockBasicWindow(True)
            ClearFields()
        End If
    End Sub

    ''' <summary>
    ''' Loads the focused route as Izmjeni does, then sets lblCode to "-1" so the save creates a new
    ''' route with the same partners. The duplicate check in Snimi rejects the copy unless the day,
    ''' week or salesperson is changed.
    ''' </summary>
    Private Sub Kopiraj()
        Izmjeni()
        isNew = True
        lblCode.Text = "-1"
    End Sub

    ''' <summary>
    ''' Needs an enabled edit button and a focused data row. ClearFields runs first, so only this
    ''' route's partners end up selected.
    ''' </summary>
    Private Sub Izmjeni()
        If btnIzmjeni.Enabled = True Then
            If gvZag.FocusedRowHandle >= 0 Then
                isNew = False
                Dim SedmicaID As Short = 0
                ClearFields()
                LockBasicWindow(True)
                lblCode.Text = CStr(gvZag.GetFocusedRowCellValue(Me.colRutaID))
                txtObrJed.Text = CStr(gvZag.GetFocusedRowCellValue(Me.colKomercijalistaID))
                lbnObrJed.Text = CStr(gvZag.GetFocusedRowCellValue(Me.colKomercijalistIme))
                ' Dan and Sedmica are stored from 1, while combo indices start at 0: Dan 3 selects
                ' index 2.
                SedmicaID = CShort(CInt(gvZag.GetFocusedRowCellValue(Me.colDan)) - 1)

                cboDani.SelectedIndex = SedmicaID
                SedmicaID = CShort(CInt(gvZag.GetFocusedRowCellValue(Me.colSedmica)) - 1)
                cboSedmica.SelectedIndex = SedmicaID

                ' GetDataSourceRowIndex turns the view's row handle into the index of the bound
                ' row, and that index is then read from dsSource.Tables(0).
                Dim RowIndex As Integer = Me.gvZag.GetDataSourceRowIndex(gvZag.FocusedRowHandle)
                Dim RowChild() As DataRow
                RowChild = dsSource.Tables(0).Rows(RowIndex).GetChildRows(Me.RelacijA)

                Dim rw As DataRow

                ' For each item row, the first partner whose P_SIFRA equals its PartnerID is
                ' marked selected and gets the stored OrderID. Item rows with no matching partner
                ' mark nothing.
                For ChilRow As Integer = 0 To RowChild.Length - 1
                    rw = RowChild(ChilRow)
                    For r = 0 To dtPartneri.Rows.Count - 1

                        If dtPartneri.Rows(r).Item("P_SIFRA") = rw.Item("PartnerID") Then
                            dtPartneri.Rows(r).Item("SelectID") = "True"
                            dtPartneri.Rows(r).Item("OrderID") = rw.Item("OrderID")
                            Exit For
                        End If

                    Next
                Next
                If GView.RowCount > 0 Then GView.FocusedRowHandle = 0

            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates the editor, rejects a second route for the same salesperson, day and week, sends
    ''' the selected partners to the service and reloads the headers on success.
    ''' </summary>
    Private Sub Snimi()

        Dim i As Integer = 0
        Dim DV As New DataView
        Dim PopupMsg As String = ""
        Dim PopupFocus As Control = Nothing


        ' Each failing check overwrites PopupMsg and PopupFocus, so only the last missing field is
        ' reported and focused; a missing week is reported instead of a missing day.
        If txtObrJed.Text = "" Then
            PopupMsg = LR(176, -1) & vbCrLf
            PopupMsg = PopupMsg & " - " & LR(932, -1) & vbCrLf
            PopupFocus = txtObrJed
        End If

        If cboDani.EditValue = Nothing OrElse cboDani.SelectedIndex = -1 Then
            PopupMsg = LR(176, -1) & vbCrLf
            PopupMsg = PopupMsg & " - " & lblDani.Text & vbCrLf
            PopupFocus = cboDani
        End If


        If cboSedmica.EditValue = Nothing Then
            PopupMsg = LR(176, -1) & vbCrLf
            PopupMsg = PopupMsg & " - " & lblSedmica.Text & vbCrLf
            PopupFocus = cboSedmica
        End If

        If PopupMsg = "" Then
            ' The duplicate check runs on a copy of Zaglavlja, and only when that table has rows.
            If dsSource.Tables("Zaglavlja") IsNot Nothing AndAlso dsSource.Tables("Zaglavlja").Rows.Count > 0 Then
                DV = dsSource.Tables("Zaglavlja").Copy.DefaultView
                ' The day is the combo index plus one, and single quotes in the salesperson code
                ' are doubled for the filter expression. For example, index 1, week 2 and code 05
                ' give Dan=2 AND Sedmica=2 AND KomercijalistaID='05'.
                DV.RowFilter = String.Format("Dan={0} AND Sedmica={1} AND KomercijalistaID='{2}'", cboDani.SelectedIndex + 1, cboSedmica.EditValue, txtObrJed.Text.Replace("'", "''"))
                If DV.Count > 0 Then
                    ' A new route must match no row, and an edited route may match only itself.
                    ' When editing RutaID 12, a first match of 12 passes and a first match of 15
                    ' is reported as a duplicate.
                    If lblCode.Text = "-1" Then
                        PopupMsg = LR(176, -1) & vbCrLf
                        PopupMsg = PopupMsg & " - " & LR(173, -1) & vbCrLf
                        PopupFocus = txtObrJed
                    Else
                        If DV.ToTable.Rows(0)("RutaID").ToString <> lblCode.Text Then
                            PopupMsg = LR(176, -1) & vbCrLf
                            PopupMsg = PopupMsg & " - " & LR(173, -1) & vbCrLf
                            PopupFocus = txtObrJed
                        End If
                    End If
                End If
                DV.Dispose()

            End If
        End If

        If PopupMsg <> "" Then
            WarningMessage(PopupMsg & vbCrLf & LR(352, -1))
            PopupFocus.Focus()
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        Dim greska As String = String.Empty
        Dim dsStave As New DataSet("tblRuteSta")
        Dim ws As CloudRMServisi8.CloudRMServisi8Client = New CloudRMServisi8.CloudRMServisi8Client()

        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi8"))

        Try
            ' Only P_SIFRA and OrderID of the selected partners are sent, with P_SIFRA renamed
            ' PartnerID to match the item rows Izmjeni reads back.
            Dim izlistaj() As String = {"P_SIFRA", "OrderID"}

            DV = Me.dtPartneri.Copy.DefaultView
            DV.RowFilter = "SelectID = 'True'"
            dsStave.Tables.Add(DV.ToTable)

            Dim brisiKolonu As String = ""
            ' Columns are removed from the last index down, so each removal cannot shift a column
            ' that has not been checked yet.
            i = dsStave.Tables(0).Columns.Count - 1
            While i >= 0
                brisiKolonu = dsStave.Tables(0).Columns(i).ColumnName
                If Array.IndexOf(izlistaj, brisiKolonu) < 0 Then
                    dsStave.Tables(0).Columns.Remove(brisiKolonu)
                End If
                i -= 1
            End While
            dsStave.Tables(0).AcceptChanges()
            dsStave.Tables(0).Columns("P_SIFRA").ColumnName = "PartnerID"
            dsStave.Tables(0).AcceptChanges()

            ' lblCode gives -1 for new and copied routes. The day comes from the combo's index
            ' plus one, and the week from the combo's value.
            ws.Ruta_Snimi(gFirmaGUID, greska, CInt(lblCode.Text), CShort(cboDani.SelectedIndex + 1), CShort(cboSedmica.EditValue), txtObrJed.Text, dsStave, 0)

            ' If greska is not empty after the call, it is shown and the editing mode stays open.
            If greska <> "" Then
                Cursor.Current = Cursors.Default
                WarningMessage(greska)
                Exit Sub
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            ' The finally block releases DV, dsStave and the service client on every path,
            ' including the early exits above.
            DV.Dispose()
            dsStave.Dispose()
            ws.Close()
        End Try

        Cursor.Current = Cursors.Default

        Sviraj("STAVKA")

        ' The headers and items are reloaded so the list and the RutaID relation show the saved
        ' route before the list mode returns.
        PopulateGrid()
        LockBasicWindow(False)

    End Sub

    ''' <summary>
    ''' Deletes the focused route through the service after a confirmation, removes it locally and
    ''' moves focus to the previous row.
    ''' </summary>
    Private Sub Brisi()
        If btnBrisi.Enabled = True Then
            ' The two special handle values tested here are skipped, and so are negative RutaIDs
            ' while online.
            If Not (gvZag.FocusedRowHandle = Int32.MinValue Or gvZag.FocusedRowHandle = -2147483646) Then

                If CInt(gvZag.GetRowCellDisplayText(gvZag.FocusedRowHandle, colRutaID)) < 0 And gOnlineOffLine = OnlineOffLine.OnLine Then
                    Exit Sub
                End If

                Dim greska As String = ""

                Dim FC As Integer = 0
                Dim FR As Integer = 0

                FC = CInt(Me.gvZag.GetRowCellValue(gvZag.FocusedRowHandle, colRutaID))


                If FC <> 0 Then
                    ' The answer is read from gYesNo once the dialog returns.
                    ShowYesNo(LR(2362, -1) & " " & CStr(FC) & " - " & Me.gvZag.GetRowCellValue(gvZag.FocusedRowHandle, colKomercijalistIme), "", LR(21, -1), False)

                    If gYesNo = ENUM_YES_NO.NO Then
                        Exit Sub
                    End If

                    FR = gvZag.FocusedRowHandle

                    Dim ws As CloudRMServisi8.CloudRMServisi8Client = New CloudRMServisi8.CloudRMServisi8Client()

                    ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                    ws.ClientCredentials.UserName.Password = gAutoLoginPassword

                    ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi8"))
                    Try
                        greska = ws.Ruta_Brisi(gFirmaGUID, FC)
                        If greska <> "" Then
                            WarningMessage(greska)
                            Exit Sub
                        End If
                        Me.gvZag.DeleteRow(FR)

                        ' Rows.Find uses the RutaID primary key set in PopulateGrid, and a Nothing
                        ' result is tolerated.
                        Dim dr As DataRow = dsSource.Tables("Zaglavlja").Rows.Find(FC)
                        If dr IsNot Nothing Then
                            dsSource.Tables("Zaglavlja").Rows.Remove(dr)
                        End If

                        ' AcceptChanges commits the local removal, so the dataset keeps no pending
                        ' deletes.
                        dsSource.AcceptChanges()
                    Catch exg As Exception
                        WarningMessage(exg.ToString)
                        Exit Sub
                    Finally
                        ws.Close()
                    End Try

                End If

                ' After a delete, focus moves one row up; when handle 0 is deleted, nothing is
                ' refocused.
                If greska = "" AndAlso FR > 0 Then

                    Me.gvZag.SelectRow(FR - 1)
                    Me.gvZag.FocusedRowHandle = FR - 1

                End If
            End If
        End If
    End Sub

    Private Sub Print()
        Dim Firma As String = "Line.System - " & GetFirma.FirmaIme
        Dim NazivForme As String = Me.Text
        Dim CopyRight As String = My.Application.Info.Copyright
        Dim Page As String = "[Page # of Pages #]"
        Dim Detail As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima Then
            Detail = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            Detail = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim pHeaderFooter As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponent.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)

        pHeaderFooter.Header.Content.Clear()
        pHeaderFooter.Footer.Content.Clear()
        pHeaderFooter.Footer.Content.AddRange(New String() {CopyRight, Page, Detail})
        PrintableComponent.CreateDocument()
        PrintableComponent.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

    ''' <summary>
    ''' The form title is centred in the middle half of the page, shifted 40 units right; a page
    ''' width of 800 gives a box at x 240 that is 400 wide. The company name sits in a 150 by 25 box
    ''' at the top left.
    ''' </summary>
    Private Sub PrintableComponent_CreateReportHeaderArea(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponent.CreateReportHeaderArea

        Dim NazivForme As String = Me.Text
        Dim textBrick As DevExpress.XtraPrinting.TextBrick
        'Centralni Naslov - Naziv forme 
        textBrick = e.Graph.DrawString(NazivForme, Color.Navy, New RectangleF(e.Graph.ClientPageSize.Width \ 4 + 40, 0, e.Graph.ClientPageSize.Width \ 2, 40), DevExpress.XtraPrinting.BorderSide.None)
        textBrick.Font = New Font("Tahoma", 14, FontStyle.Bold)
        textBrick.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Center)

        'Mali naslov - Naziv firme 
        textBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), DevExpress.XtraPrinting.BorderSide.None)
        textBrick.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
        textBrick.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Near)


    End Sub

    Private Sub txtObrJed_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtObrJed.GotFocus
        ' sender is late-bound here, so SelectAll is resolved at run time on the editor.
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' A code with a known name fills the name label. Otherwise ObrJedForm opens and searches by
    ''' name when the text starts with "-", or by code otherwise; closing the dialog without OK
    ''' clears both fields.
    ''' </summary>
    Private Sub txtObrJed_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtObrJed.Validating
        Dim control As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If control.Text <> "" Then

            Dim drOJ As DataRow = classObrJed.GetObrJed(control.Text)
            If drOJ("OJ_NAZIV") <> "" Then
                Me.lbnObrJed.Text = CStr(drOJ("OJ_NAZIV"))
            Else


                Dim OrgJedForma As ObrJedForm = New ObrJedForm
                ' The dialog reports the chosen unit through ObrJedCallBack, which writes its code
                ' and name back into the editor.
                OrgJedForma.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)
                If control.Text.StartsWith("-") Then
                    OrgJedForma.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    OrgJedForma.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                OrgJedForma.PosiljalacVrijednost = control.Text

                If OrgJedForma.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    control.Text = ""
                    Me.lbnObrJed.Text = ""
                End If

                OrgJedForma.Close()
                OrgJedForma.Dispose()
            End If
        Else
            Me.lbnObrJed.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Receives the unit chosen in ObrJedForm and shows its code and name.
    ''' </summary>
    Private Sub ObrJedCallBack(ByVal id As String, ByVal naziv As String)
        Me.txtObrJed.Text = id
        Me.lbnObrJed.Text = naziv
    End Sub

    ''' <summary>
    ''' Keeps OrderID in step with SelectID. Newly selected partners get the next numbers after the
    ''' current maximum, in table order, and unselected ones lose their number. Existing numbers are
    ''' kept, so gaps can remain.
    ''' </summary>
    Private Sub GView_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GView.SelectionChanged
        Dim maxOrder As Int16 = 0
        ' With no OrderID set, Compute returns DBNull, whose text is empty, so TryParse fails and
        ' numbering starts at 1. With a maximum of 3, two newly selected rows get 4 and 5.
        Int16.TryParse(dtPartneri.Compute("max([OrderID])", String.Empty).ToString, maxOrder)

        For rw = 0 To Me.dtPartneri.Rows.Count - 1
            If Me.dtPartneri.Rows(rw).Item("SelectID") = "True" Then
                If Me.dtPartneri.Rows(rw).Item("OrderID") Is DBNull.Value Then
                    maxOrder += 1S
                    Me.dtPartneri.Rows(rw).Item("OrderID") = maxOrder
                End If
            Else
                Me.dtPartneri.Rows(rw).Item("OrderID") = DBNull.Value
            End If

        Next

        ' AcceptChanges commits these edits, so the table holds no pending changes.
        Me.dtPartneri.AcceptChanges()

    End Sub

End Class
