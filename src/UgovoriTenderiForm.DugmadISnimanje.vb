' Handles mouse input, the document context menu and the save and cancel buttons for contract
' headers (GVZag) and their items (GVSta). The document actions all work on the header row's
' UG_DDC cell, which holds the attached document's path. Attaching a document writes that path
' together with a numeric DOCFLAG chosen from the file extension, and deleting one clears both. A
' header save checks the inputs, writes a DataRow into dtZag, then persists it on a background
' thread, and SnimiZagEnd applies the outcome by dropping the row or replacing its ID. An item
' save goes through SnimiStavku and then either moves to the next item or leaves edit mode.
Imports DevExpress.Data.Browsing
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports Microsoft
Imports Microsoft.Win32
Imports System.ComponentModel
Imports System.IO
Imports System.Threading
Partial Public Class UgovoriTenderiForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub GCZag_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GCZag.DoubleClick
        ' DoubleClick carries no point, so the current screen mouse position is converted to grid
        ' coordinates for the hit test. Negative handles, such as headers or group rows, do not
        ' open the editor.
        Dim hi As GridHitInfo = GVZag.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))
        If hi.RowHandle >= 0 AndAlso GVZag.GetDataRow(hi.RowHandle) IsNot Nothing Then
            IzmjeniZaglavlje()
        End If
    End Sub

    ''' <summary>
    ''' A right press opens the column menu. A left press only stores its hit info in the form-level
    ''' dragHitInfo field.
    ''' </summary>
    Private Sub GVZag_MouseDown(sender As Object, e As MouseEventArgs) Handles GVZag.MouseDown
        If e.Button = MouseButtons.Right Then
            gvZagPokaziMenuGoreLijevo(GVZag.CalcHitInfo(New Point(e.X, e.Y)))
        ElseIf e.Button = MouseButtons.Left Then
            dragHitInfo = GVZag.CalcHitInfo(New Point(e.X, e.Y))
        End If
    End Sub

    Private Sub GVSta_MouseDown(sender As Object, e As MouseEventArgs) Handles GVSta.MouseDown
        If e.Button = MouseButtons.Right Then
            gvStaPokaziMenuGoreLijevo(GVSta.CalcHitInfo(New Point(e.X, e.Y)))
        End If
    End Sub

    Private Sub gvZagPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        ' The menu appears only when a column header is hit, and any other hit is ignored.
        ' gvStaPokaziMenuGoreLijevo below does the same for the item grid.
        If hi.HitTest = GridHitTest.Column Then
            Dim MyMenu As BaseEditorContainerMenu(Of DevExpress.XtraGrid.Localization.GridStringId) = New GridViewGoreLijevoMenu(GVZag)
            MyMenu.Init(hi)
            MyMenu.Show(hi.HitPoint)
        End If
    End Sub

    Private Sub gvStaPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        If hi.HitTest = GridHitTest.Column Then
            Dim MyMenu As BaseEditorContainerMenu(Of DevExpress.XtraGrid.Localization.GridStringId) = New GridViewGoreLijevoMenu(GVSta)
            MyMenu.Init(hi)
            MyMenu.Show(hi.HitPoint)
        End If
    End Sub

    Private Sub cm_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cm.Opening

        ' The menu state depends only on whether the focused header already has a document path.
        ' With no path, the row can be attached to directly or from a temp upload. With a path, it
        ' can be viewed or deleted.
        Select Case modPomocneFunkcije.NullToPrazno(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colUG_DDC))

            Case ""
                cm_new.Enabled = True
                cm_view.Enabled = False
                cm_NewTemp.Enabled = True
                cm_Brisi.Enabled = False

            Case Else
                cm_new.Enabled = False
                cm_view.Enabled = True
                cm_NewTemp.Enabled = False
                cm_Brisi.Enabled = True

        End Select

    End Sub
    Private Sub cm_view_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_view.Click

        Dim CName As String
        Dim MyView As ColumnView
        ' The values come from the grid's focused view, which may not be GVZag itself, and from
        ' that view's focused row.
        MyView = GCZag.FocusedView
        CName = MyView.GetRowCellValue(MyView.FocusedRowHandle, colUG_DDC)
        If Not String.IsNullOrWhiteSpace(CName) Then
            ' pozovi connector
            classDocumentManager.Open(CName)
        End If

    End Sub

    Private Sub cm_new_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_new.Click

        Dim MyID As Integer

        Dim MyView As ColumnView
        MyView = GCZag.FocusedView
        ' An ID of 0 makes the whole handler do nothing.
        MyID = MyView.GetRowCellValue(MyView.FocusedRowHandle, colUG_ID)

        Dim _sDocUrl As String = String.Empty
        Dim _sDocDesc As String = String.Empty

        If MyID <> 0 Then
            ' myTip selects which localized text (152 or 153) goes into the description. An
            ' example result is "<523> <152>: 14/2020 (date)".
            If myTip = 0 Then
                _sDocDesc = LR(523, -1) + " " + LR(152, -1) + ": " & MyView.GetRowCellValue(MyView.FocusedRowHandle, colUG_BROJUGOVORA) & " (" & MyView.GetRowCellValue(MyView.FocusedRowHandle, colUG_DATUMUGOVORA) & ")"
            Else
                _sDocDesc = LR(523, -1) + " " + LR(153, -1) + ": " & MyView.GetRowCellValue(MyView.FocusedRowHandle, colUG_BROJUGOVORA) & " (" & MyView.GetRowCellValue(MyView.FocusedRowHandle, colUG_DATUMUGOVORA) & ")"
            End If
            ' Browse is called with document kind 99 and the header ID. A blank result, or one
            ' starting with "ERROR:", leaves the row unchanged.
            _sDocUrl = classDocumentManager.Browse(99, MyID, _sDocDesc)
            If Not String.IsNullOrWhiteSpace(_sDocUrl) AndAlso Not _sDocUrl.StartsWith("ERROR:") Then
                ' The result can hold several entries separated by "|", and only the first is
                ' used. For example, "Ugovori/ponuda.PDF|x" gives the extension ".pdf", so DOCFLAG
                ' becomes 4 and UG_DDC becomes "Ugovori/ponuda.PDF".
                Dim _sDocs As String() = _sDocUrl.Split(New Char() {"|"c})
                ' The extension is matched in lower case, so ".PDF" gets flag 4. This
                ' mapping is repeated in UploadIztempCallback and both must stay the same.
                Select Case LCase(IO.Path.GetExtension(_sDocs(0).ToString()))
                    Case ".doc", ".docx"
                        MyView.SetFocusedRowCellValue(colDOCFLAG, 6)
                    Case ".xls", ".xlsx"
                        MyView.SetFocusedRowCellValue(colDOCFLAG, 2)
                    Case ".pdf"
                        MyView.SetFocusedRowCellValue(colDOCFLAG, 4)
                    Case ".jpg", ".png"
                        MyView.SetFocusedRowCellValue(colDOCFLAG, 3)
                    Case ".zip", ".rar"
                        MyView.SetFocusedRowCellValue(colDOCFLAG, 7)
                    Case Else
                        MyView.SetFocusedRowCellValue(colDOCFLAG, 5)
                End Select
                MyView.SetFocusedRowCellValue(colUG_DDC, _sDocs(0).ToString())
            End If
        End If

    End Sub

    Private Sub cm_newTemp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_NewTemp.Click

        Dim MyID As Integer

        Dim MyView As ColumnView
        MyView = GCZag.FocusedView
        MyID = MyView.GetRowCellValue(MyView.FocusedRowHandle, colUG_ID)
        ' The description reads "D: number date (partner ID)" and is handed to the upload form as
        ' its proposed text.
        Dim _noviOpis As String = "D: " & MyView.GetRowCellValue(MyView.FocusedRowHandle, colUG_BROJUGOVORA) & " " & MyView.GetRowCellValue(MyView.FocusedRowHandle, colUG_DATUMUGOVORA) & " (" & MyView.GetRowCellValue(MyView.FocusedRowHandle, colUG_ZAKUPACID) & ")"
        Dim _noviDoc As String = String.Empty

        If MyID <> 0 Then
            modPomocneFunkcije.SetHourGlass(True)
            ' The upload form opens modally with kind 99 and the header ID. UploadIztempCallback
            ' is passed to it as the delegate, and the form is disposed once ShowDialog returns.
            With New DocManUploadTempForm()
                .NoviOpis = _noviOpis
                .Vrsta = 99
                .DocID = MyID
                .SetDocCallback = New SetPartnerDelegat(AddressOf UploadIztempCallback)
                .ShowDialog()
                .Dispose()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Receives the ID as a string, and CInt fails if the string is not numeric. The row is located
    ''' by ID rather than by focus, so the update lands on the header the upload was for. If no row
    ''' has that ID, the locate returns a negative handle and nothing is written.
    ''' </summary>
    Friend Sub UploadIztempCallback(zaID As String, NoviDoc As String)
        Dim RetVal As Integer

        RetVal = GVZag.LocateByValue(0, colUG_ID, CInt(zaID))

        Dim _ext As String = Path.GetExtension(NoviDoc)
        If RetVal >= 0 Then
            ' This is the same extension-to-flag mapping as in cm_new_Click. For example,
            ' "plan.xlsx" gives DOCFLAG 2 and "arhiva.7z" falls through to 5.
            Select Case LCase(_ext)
                Case ".doc", ".docx"
                    GVZag.SetRowCellValue(RetVal, colDOCFLAG, 6)
                Case ".xls", ".xlsx"
                    GVZag.SetRowCellValue(RetVal, colDOCFLAG, 2)
                Case ".pdf"
                    GVZag.SetRowCellValue(RetVal, colDOCFLAG, 4)
                Case ".jpg", ".png"
                    GVZag.SetRowCellValue(RetVal, colDOCFLAG, 3)
                Case ".zip", ".rar"
                    GVZag.SetRowCellValue(RetVal, colDOCFLAG, 7)
                Case Else
                    GVZag.SetRowCellValue(RetVal, colDOCFLAG, 5)
            End Select
            GVZag.SetRowCellValue(RetVal, colUG_DDC, NoviDoc)
        End If
    End Sub

    Private Sub cm_brisi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cm_Brisi.Click

        Dim _sStatus As String
        Dim MyView As ColumnView
        MyView = GCZag.FocusedView
        ' UG_DDC is expected to look like "collection/name".
        Dim _sDocUrl As String = MyView.GetRowCellValue(MyView.FocusedRowHandle, colUG_DDC)

        If Not String.IsNullOrWhiteSpace(_sDocUrl) Then
            Dim _sDesc As String
            Dim _sKolekcija As String
            ' The split happens at the first "/" only, so "Ugovori/2020/a.pdf" gives collection
            ' "Ugovori" and name "2020/a.pdf".
            Dim _pozicija As Integer = _sDocUrl.IndexOf("/")
            _sKolekcija = _sDocUrl.Substring(0, _pozicija)
            _sDesc = _sDocUrl.Substring(_pozicija + 1)
            _sStatus = String.Empty
            _sStatus = classDocumentManager.DeleteDocument(_sKolekcija, _sDesc)
            ' An empty status from DeleteDocument counts as success, and only then are the path
            ' and DOCFLAG 0 cleared. Any other status leaves the row as it was.
            If String.IsNullOrWhiteSpace(_sStatus) Then
                MyView.SetRowCellValue(MyView.FocusedRowHandle, colUG_DDC, String.Empty)
                MyView.SetRowCellValue(MyView.FocusedRowHandle, colDOCFLAG, 0)
            End If
        End If
    End Sub
    Private Sub btnSnimiSta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSnimiSta.Click

        If SnimiStavku() Then

            modPomocneFunkcije.Sviraj("STAVKA")

            ' After a new item is saved, dtSta is attached if the grid has no source yet. Focus
            ' returns to myFasRowIndex and the form goes straight into another new item.
            If isNew Then
                If GCSta.DataSource Is Nothing Then
                    GCSta.DataSource = dtSta
                End If
                GVSta.ClearSelection()
                GVSta.FocusedRowHandle = myFasRowIndex
                NovaStavka(False)
            Else

                Dim stariFokusiraniRed As Integer
                stariFokusiraniRed = GVSta.FocusedRowHandle

                ' In edit mode, the save advances to the next item. If MoveNext leaves the handle
                ' unchanged, the last row was just saved and edit mode ends. For example, with 5
                ' rows, saving row 3 opens row 4 for editing, but saving row 5 closes the editor.
                GVSta.MoveNext()

                If stariFokusiraniRed = GVSta.FocusedRowHandle Then
                    SwitchControls(False)
                    LockBasicWindow(0)
                Else
                    myFasRowIndex = GVSta.FocusedRowHandle
                    IzmjeniStavku(False)
                End If
            End If
        End If

    End Sub

    Private Sub btnSnimiStaZatvori_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiStaZatvori.ItemClick

        If SnimiStavku() Then

            modPomocneFunkcije.Sviraj("STAVKA")

            ' The new item's grid handle is found by its staid after the refresh and then
            ' selected. Edit mode ends after any successful save, new or not.
            If isNew Then
                If GCSta.DataSource Is Nothing Then
                    GCSta.DataSource = dtSta
                End If
                GCSta.RefreshDataSource()
                myFasRowIndex = GVSta.LocateByValue(0, colUGS_ID, staid)
                GVSta.SelectRow(myFasRowIndex)
            End If

            SwitchControls(False)
            LockBasicWindow(0)
        End If

    End Sub

    Private Sub btnOtkaziSta_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOtkaziSta.Click
        ' The item inputs are cleared and edit mode ends without writing to dtSta.
        ClearStavke()
        SwitchControls(False)
        LockBasicWindow(0)
        modPomocneFunkcije.Sviraj("OTKAZ")
    End Sub

    Private Sub btnNovoZaglavlje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovoZaglavlje.Click
        NovoZagljavlje()
    End Sub

    Private Sub btnIzmjeniZaglavlje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeniZaglavlje.Click
        IzmjeniZaglavlje()
    End Sub

    Private Sub btnNovaStavka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovaStavka.Click
        NovaStavka(True)
    End Sub

    Private Sub btnIzmjeniStavku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeniStavku.Click
        IzmjeniStavku(True)
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        modPomocneFunkcije.Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnPrintMNU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintMNU.Click
        Printaj()
    End Sub

    Private Sub btnServisi_Click(sender As Object, e As EventArgs) Handles btnServisi.Click
    End Sub

    Private Sub btnSnimiIzgled_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) _
Handles btnSnimiIzgled.ItemClick
        SaveUserSettings()
    End Sub

    Private Sub btnDefaultIzgled_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) _
        Handles btnVratiDefaultIzgled.ItemClick
        DeleteUserSettings()
    End Sub

    Private Sub btnSnimiZag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimiZag.Click

        ' A true result means the row is in dtZag and the background save has started, not that
        ' the database write has finished. The buttons are re-enabled only after a new header,
        ' since an edit leaves them as they were.
        If SnimiZaglavlje() Then

            modPomocneFunkcije.Sviraj("STAVKA")

            LockBasicWindow(0)
            If isNew Then
                ButtonsEnabled()
            End If

        End If

    End Sub

    Private Sub btnOzkaziZag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtkaziZag.Click
        ' Only the window lock and sound are reset, and dtZag is not touched.
        LockBasicWindow(0)
        modPomocneFunkcije.Sviraj("OTKAZ")
    End Sub

    Private Sub btnPrint_Ugovor_Standard_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrint_Ugovor_Standard.ItemClick

        ' Integer.MinValue is the grid's invalid row handle and -2147483646 is its auto-filter row
        ' handle, so neither starts a report.
        If GVZag.FocusedRowHandle = Integer.MinValue OrElse GVZag.FocusedRowHandle = -2147483646 Then Exit Sub
        ' The report gets the focused header's UG_ID, 0 and myTip, and opens in a non-modal ribbon
        ' preview.
        Dim report As New ALUgovorPrint(GVZag.GetFocusedRowCellValue(colUG_ID), 0, myTip)
        Dim printTool As New ReportPrintTool(report, False)
        printTool.ShowRibbonPreview()

    End Sub

    Private Sub btnPrint_Ugovor_Template_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrint_Ugovor_Template.ItemClick

        If GVZag.RowCount = 0 Then Exit Sub
        If GVZag.FocusedRowHandle < 0 Then Return

        Dim _id As Integer = 0
        ' The selection count decides which IDs go into the comma list. With none selected a
        ' warning is shown. With several selected, their IDs are joined: rows with IDs 12, 15 and
        ' 20 give "12,15,20". With exactly one selected, the focused row's ID is used.
        Dim _iSelectedRows As Integer = GVZag.SelectedRowsCount
        Dim _sString As String = ""

        If _iSelectedRows = 0 Then
            modPomocneFunkcije.WarningMessage(LR(175, -1))
            Exit Sub
        ElseIf _iSelectedRows > 1 Then
            For Each _row As Integer In GVZag.GetSelectedRows
                _iSelectedRows = _row
                _id = GVZag.GetRowCellValue(_iSelectedRows, colUG_ID)
                If String.IsNullOrWhiteSpace(_sString) Then
                    _sString = _id
                Else
                    _sString = _sString & "," & _id
                End If
            Next
        Else
            _id = GVZag.GetFocusedRowCellValue(colUG_ID)
            _sString = _id
        End If

        Dim myNoviProzor As UgovoriTempleMedju = New UgovoriTempleMedju()
        myNoviProzor.Owner = Me
        ' The print type follows myTip: 0 maps to 3 and any other value to 4. The window is shown
        ' non-modally and owned by this form.
        If myTip = 0 Then
            myNoviProzor.myPrint_Tip = 3
        Else
            myNoviProzor.myPrint_Tip = 4
        End If
        myNoviProzor.myPrint_Zags = _sString
        myNoviProzor.Show()
        myNoviProzor.BringToFront()
    End Sub

    Private Function SnimiZaglavlje() As Boolean
        ' Every missing required field is collected into one message, with the LR(176) heading
        ' added once. Focus goes to the first missing field. For example, with the number and the
        ' partner empty, the message has the heading plus " - " and the number and partner labels,
        ' and focus goes to txtBroj.
        Dim bIspravnost As Boolean = True
        Dim MS As String = ""
        Dim fokusControl As Control = Nothing

        If txtBroj.Text = "" Then
            MS = LR(176, -1) & vbNewLine
            MS = MS & " - " & lblBroj.Text & vbNewLine
            fokusControl = txtBroj
        End If
        If (deDatum.EditValue = Nothing) Then
            If MS = "" Then
                MS = LR(176, -1) & vbNewLine
                fokusControl = deDatum
            End If
            MS = MS & " - " & lblDatum.Text & vbNewLine
        End If
        If txtPartner.Text = "" Then
            If MS = "" Then
                MS = LR(176, -1) & vbNewLine
                fokusControl = txtPartner
            End If
            MS = MS & " - " & lblPartner.Text & vbNewLine
        End If
        If MRUNaslov.Text = "" Then
            If MS = "" Then
                MS = LR(176, -1) & vbNewLine
                fokusControl = MRUNaslov
            End If
            MS = MS & " - " & lblNaslov.Text & vbNewLine
        End If
        ' A partner code was typed but the partner label is empty. This is added to any message
        ' built above. Focus stays on the first missing field, if there is one.
        If String.IsNullOrWhiteSpace(lbnPartner.Text) And Not String.IsNullOrWhiteSpace(txtPartner.Text) Then
            MS = MS & LR(177, -1) & vbNewLine
            MS = MS & " - " & lblPartner.Text & vbNewLine
            If fokusControl Is Nothing Then fokusControl = txtPartner
        End If


        ' Any message blocks the save and adds the LR(352) line. The label-mismatch check above
        ' guarantees fokusControl is set whenever MS is not empty.
        If MS <> "" Then
            modPomocneFunkcije.WarningMessage(MS & vbNewLine & LR(352, -1))
            fokusControl.Focus()
            SnimiZaglavlje = False
            Exit Function
        End If
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        MS = String.Empty 'Makni neki od prethodnih checkova

        Dim dRowZag As DataRow
        ' An existing row is found by dtZag's primary key, zagid. AcceptChanges marks it Unchanged
        ' before the fields are overwritten, so the writes below make it Modified relative to its
        ' current values.
        If isNew Then
            dRowZag = dtZag.NewRow
        Else
            dRowZag = dtZag.Rows.Find(zagid)
            dRowZag.AcceptChanges()
        End If
        ' For a new header, zagid is the value SnimiZagEnd later uses to find the row and replace
        ' it with the ID it receives.
        dRowZag("UG_ID") = zagid
        dRowZag("UG_OBJEKATID") = 0
        dRowZag("UG_BROJUGOVORA") = txtBroj.Text
        dRowZag("UG_DATUMUGOVORA") = deDatum.EditValue
        If ceAktivno.Checked = True Then
            ' The active checkbox maps to status 1 and unchecked to 0, both stored as Short.
            dRowZag("UG_STATUSUGOVORAID") = 1S
        Else
            dRowZag("UG_STATUSUGOVORAID") = 0S
        End If
        dRowZag("UG_VRSTAFAKTURISANJAID") = 0
        dRowZag("UG_ZAKUPACID") = txtPartner.Text
        dRowZag("UG_NAPOMENA") = txtNapomena.Text
        dRowZag("UG_DATUMPREDAJE") = DBNull.Value
        dRowZag("UG_DATUMPOCETKA") = DBNull.Value
        ' An empty valid-to date is stored as DBNull instead of Nothing.
        If (deDatumVrijediDo.EditValue = Nothing) Then
            dRowZag("UG_ZAVRSETKA") = DBNull.Value
        Else
            dRowZag("UG_ZAVRSETKA") = deDatumVrijediDo.EditValue
        End If

        dRowZag("UG_PREKIDA") = DBNull.Value
        dRowZag("UG_VRSTADJELATNOSTIID") = 0S
        dRowZag("UG_NASLOV") = MRUNaslov.Text
        dRowZag("UG_TOTALVRIJEDNOST") = ceUkupnaVrijednost.EditValue
        dRowZag("UG_ANEXUGOVORA") = txtAnexUgovora.Text
        dRowZag("UG_TIP") = myTip
        dRowZag("UG_BUDZKONTO") = txtKonto.Text

        If isNew Then
            'promjenio vrijednost varijable isLoading na TRUE
            isLoading = True
            dtZag.Rows.Add(dRowZag)
            'promjenio vrijednost varijable isLoading na FALSE
            isLoading = False
            GCZag.RefreshDataSource()
            ' After the refresh, the new header's grid handle is found by zagid and focused. This
            ' uses myFazRowIndex, which is separate from the item index myFasRowIndex.
            myFazRowIndex = GVZag.LocateByValue(0, colUG_ID, zagid)
            GVZag.FocusedRowHandle = myFazRowIndex
        End If

        ' zove se servis na kraju ovog posla
        Dim Sr As New classServisiRMSnimiAsync(Me, 0, Name)

        'Snimi u bazu
        SnimiZagThread = New Thread(Sub() Sr.SnimiZaglavljeASYNC(dRowZag)) With {
            .Name = "TenderiSnimiZag",
            .IsBackground = True
        }
        ' The same DataRow instance is handed to the background thread, and this method returns
        ' without waiting for the save to finish.
        SnimiZagThread.Start()
        System.Windows.Forms.Cursor.Current = Cursors.Default

        ' This runs only when the new header is the table's only row, or there are no rows at all.
        If isNew AndAlso dtZag.Rows.Count < 2 Then
            PopulateGridStavke(-432) 'force empty dtSta
        End If

        ' Reaching this point always returns True, because failed validation has already exited
        ' with False.
        Return bIspravnost

    End Function

    ''' <summary>
    ''' A non-empty sMessage means the save failed. The row with OldID is then removed from the
    ''' grid, and the message is shown either as a localized resource (when it is numeric, e.g.
    ''' "412" shows LR(412)) or as raw text after "CallBack: ".
    ''' </summary>
    Friend Sub SnimiZagEnd(OldID As Integer, newID As Integer, sMessage As String)
        Dim RetVal As Integer
        RetVal = GVZag.LocateByValue(0, colUG_ID, OldID)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            ' LocateByValue gives a negative handle when OldID is not in the grid, and then the
            ' row is neither deleted nor updated.
            If RetVal <> Integer.MinValue AndAlso RetVal >= 0 Then
                GVZag.DeleteRow(RetVal)
            End If
            If IsNumeric(sMessage) Then
                modPomocneFunkcije.ErrorMessage(LR(CInt(sMessage), -1))
            Else
                modPomocneFunkcije.ErrorMessage("CallBack: " & sMessage)
            End If
        Else
            If RetVal <> Integer.MinValue AndAlso RetVal >= 0 Then
                ' On success, the new ID is written both to the grid cell and to the dtZag row
                ' behind that handle, which is found via GetDataSourceRowIndex. Items become
                ' available, and AcceptChanges commits all pending changes in dtZag.
                GVZag.SetRowCellValue(RetVal, colUG_ID, newID)
                dtZag.Rows(GVZag.GetDataSourceRowIndex(RetVal))("UG_ID") = newID
                btnNovaStavka.Enabled = True
                dtZag.AcceptChanges()
            End If
        End If

    End Sub

End Class
