' Drives the browsing side of the levelling-document form: a year selector, a warehouse tree, a
' header grid and an item grid, plus a context menu that attaches, opens and deletes a scanned
' document for the focused header. Picking a tree node or year starts a background load of
' headers. The result comes back through PopulateGridZagPrekoKlaseCallBack and is bound on the UI
' thread via BeginInvoke. Focusing a header row then loads its items synchronously. The shared
' isLoading flag is set when a load starts and cleared in the callback, so focus events fired
' mid-load are ignored.
Imports LineWin
Imports System.Threading
Imports DevExpress.XtraTreeList
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports System.Reflection
Imports DevExpress.XtraEditors
Imports LineWin.inis

Partial Public Class NivelacijaForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub PopulateCboGodina()
        ' The table is rebuilt from scratch each call, so the combo always starts with the single
        ' "Dnevnik" row before any years arrive.
        xDTGodine.Columns.Clear()
        xDTGodine.Rows.Clear()
        xDTGodine.Columns.Add("DD", GetType(String))
        xDTGodine.Columns.Add("Naziv", GetType(String))

        Dim newRow As DataRow = xDTGodine.NewRow
        newRow("DD") = "Dnevnik"
        newRow("Naziv") = LR(2098, -1)
        xDTGodine.Rows.Add(newRow)

        ' Years are fetched only when online; the worker fills them in later through
        ' DisplayDataGodine, so the combo is bound to the partly filled table right away.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim ClGodine As New classRMZag
            ClGodine.ClientForm = Me
            ClGodine.P09_RMZ_VD = _vrstaDokumenta
            ClGodine.CallClientCallback = AddressOf DisplayDataGodine
            GodineThread = New Thread(AddressOf ClGodine.PopulateCBOGodina)
            GodineThread.Name = "Godine"
            GodineThread.IsBackground = True
            GodineThread.Start()
        End If

        cboGodina.Properties.DataSource = xDTGodine
        cboGodina.Properties.ValueMember = "DD"
        cboGodina.Properties.DisplayMember = "Naziv"
        ' The flag stops the display column from being added again when this method runs more than
        ' once.
        If bDodaoGodineKol = False Then
            Dim col1 As New LookUpColumnInfo("Naziv", "Naziv", 70)
            cboGodina.Properties.Columns.Add(col1)
            bDodaoGodineKol = True
        End If
        cboGodina.EditValue = CStr("Dnevnik")
    End Sub

    ''' <summary>
    ''' Callback target for the year loader; Merge appends the fetched rows to the table the combo
    ''' is already bound to.
    ''' </summary>
    Friend Sub DisplayDataGodine(ByVal myDT As DataTable)
        xDTGodine.Merge(myDT)
    End Sub

    Private Sub PopulateTLV()
        ' Retail warehouses pass 9 as the last argument and all other kinds pass 0.
        If _vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
            dtTLV = classSklad.PopulateSkladistaTLV(_vrstaSkladista, True, 9)
        Else
            dtTLV = classSklad.PopulateSkladistaTLV(_vrstaSkladista, True, 0)
        End If

        ' With no warehouses there is nothing to browse, so every editing and printing button and
        ' the year combo are disabled and nothing is bound.
        If dtTLV Is Nothing OrElse (dtTLV IsNot Nothing AndAlso dtTLV.Rows.Count() = 0) Then
            WarningMessage(LR(1395, -1))
            btnNovaStavka.Enabled = False
            btnNovoZaglavlje.Enabled = False
            btnPrint.Enabled = False
            btnServisi.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnKnjizi.Enabled = False
            cboGodina.Enabled = False
            Exit Sub
        End If

        dvTLV = dtTLV.DefaultView
        dvTLV.Sort = "ID"

        ' Binding is posted through BeginInvoke so it runs on the thread that owns the tree.
        TLV.BeginInvoke(New MethodInvoker(AddressOf UpdateTLVThreadSafe))
    End Sub

    Private Sub UpdateTLVThreadSafe()
        TLV.DataSource = dvTLV
        TLV.ExpandAll()

        ' With more than one node, focus moves off the first node to the next one, which then
        ' drives rights, the current account (_Konto) and the first header load. A single node
        ' leaves _Konto at -1 and rights at 0.
        If TLV.AllNodesCount > 1 Then
            TLV.MoveNext()
            PostaviPravo(TLV.FocusedNode.GetValue(tlvSKL_ID))
            _Konto = TLV.FocusedNode.GetDisplayText(tlvSKL_ID)
            PopulateGridZagPrekoKlaseAsync()
        Else
            _Konto = -1
            trenutnoPravo = 0
        End If
    End Sub

    Private Sub TLV_FocusedNodeChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TLV.FocusedNodeChanged
        ' A header load is already in flight; isLoading is cleared only in
        ' PopulateGridZagPrekoKlaseCallBack, so further node changes are dropped until it returns.
        If isLoading = True Then
            Exit Sub
        End If
        isLoading = True
        _Konto = TLV.FocusedNode.GetDisplayText(tlvSKL_ID)
        PostaviPravo(TLV.FocusedNode.GetValue(tlvSKL_ID))
        ' Editing buttons stay off until ButtonsEnabled re-evaluates them after the new headers
        ' are bound.
        btnNovoZaglavlje.Enabled = False
        btnIzmjeniZaglavlje.Enabled = False
        btnNovaStavka.Enabled = False
        btnIzmjeniStavku.Enabled = False

        PopulateGridZagPrekoKlaseAsync()
    End Sub

    Private Sub TLV_CustomDrawNodeCell(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.CustomDrawNodeCellEventArgs) Handles TLV.CustomDrawNodeCell
        ' Draws the focused node with system highlight colours whether or not the tree has focus;
        ' other nodes keep default painting.
        If e.Node Is TLV.FocusedNode Then
            e.Cache.FillRectangle(SystemBrushes.Highlight, e.Bounds)
            e.Cache.DrawString(e.CellText, e.Appearance.Font, SystemBrushes.HighlightText, e.Bounds, e.Appearance.GetStringFormat())
            e.Handled = True
        End If
    End Sub
    Private Sub TLV_GetSelectImage(ByVal sender As Object, ByVal e As GetSelectImageEventArgs) Handles TLV.GetSelectImage
        ' Image index 0 for root nodes, 2 for the focused child node and 1 for every other child.
        If (e.Node.ParentNode Is Nothing) Then
            e.NodeImageIndex = 0
        Else
            If e.FocusedNode Then
                e.NodeImageIndex = 2
            Else

                e.NodeImageIndex = 1
            End If
        End If
    End Sub

    Private Sub PopulateGridZagPrekoKlaseAsync()
        Dim kx As Int16
        Dim kz, ky As Int16

        SetHourGlass(True)
        ' The combo value picks the query mode. "Dnevnik" gives kx=0 with both years 0. A
        ' non-numeric value such as "15-16" gives kx=1, kz=15, ky=16. A plain number such as 7
        ' gives kx=2, kz=0, ky=7.
        If cboGodina.EditValue = "Dnevnik" Then
            kx = 0
            kz = 0
            ky = 0
        ElseIf Not IsNumeric(cboGodina.EditValue) Then
            kx = 1
            ' A non-numeric value without "-" yields a one-element array, so godina(1) throws;
            ' parts after a second "-" are ignored.
            Dim godina() As String = cboGodina.EditValue.ToString.Split("-")
            kz = CShort(godina(0).ToString)
            ky = CShort(godina(1).ToString)
        Else
            kx = 2
            kz = 0
            ky = CShort(cboGodina.EditValue)
        End If

        ' A fresh async helper is created per load and disposed in UpdateGridZagThreadSafe once
        ' the results are bound.
        clAsync = New classRMAsync(Me, Me.Name, "Zag")
        ' The lambda captures the three mode values so the worker uses the values read here on the
        ' UI thread.
        populateThread = New Thread(Sub() PopulateGridZagPrekoKlaseAsync(kx, kz, ky))
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridZag"
        populateThread.Start()
    End Sub

    Friend Sub PopulateGridZagPrekoKlaseCallBack(ByVal myDT As DataTable, msg As String)
        ' Clearing the flag here re-enables the tree and grid focus handlers before the new data
        ' is bound.
        isLoading = False
        dtZag = myDT
        ' Runs on the worker thread, so binding is posted to the grid's owning thread.
        GCZag.BeginInvoke(New MethodInvoker(AddressOf UpdateGridZagThreadSafe))
    End Sub

    Private Sub UpdateGridZagThreadSafe()
        GCZag.DataSource = dtZag
        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            ' Focusing row 0 can raise GVZag_FocusedRowChanged, which now passes the isLoading
            ' check and loads that header's items.
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If

        ' Rights follow the warehouse stored on the focused header row, which may differ from the
        ' tree node's.
        If GVZag.FocusedRowHandle >= 0 Then
            PostaviPravo(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_SKLADISTE))
        End If

        If clAsync IsNot Nothing Then clAsync.Dispose()
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Synchronous version of the header load, run entirely on the calling thread with the same
    ''' combo-to-mode mapping. The years go to the query in ky, kz order.
    ''' </summary>
    Private Sub PopulateGridZaglavlja()
        Dim kx As Int16
        Dim kz, ky As Int16
        SetHourGlass(True)
        If cboGodina.EditValue = "Dnevnik" Then
            kx = 0
            kz = 0
            ky = 0
        ElseIf Not IsNumeric(cboGodina.EditValue) Then
            kx = 1
            Dim godina() As String = cboGodina.EditValue.ToString.Split("-")
            kz = CShort(godina(0).ToString)
            ky = CShort(godina(1).ToString)
        Else
            kx = 2
            kz = 0
            ky = CShort(cboGodina.EditValue)
        End If
        dtZag = classRMZag.PopulateGridZagNivInv(_Konto, _vrstaDokumenta, kx, ky, kz)
        GCZag.DataSource = dtZag
        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub

    Private Sub PopulateGridStavke(ByVal zaZagID As Integer)
        ' Integer.MinValue is the grid's invalid row handle, so items load only for a real focused
        ' header. Otherwise the item grid is emptied.
        If GVZag.RowCount > 0 AndAlso GVZag.FocusedRowHandle <> Integer.MinValue Then
            dtSta = classRMSta.PopulateGridStaNivelacije(zaZagID)
            GCSta.DataSource = dtSta
            GVSta.ClearSelection()
            If dtSta.Rows.Count > 0 Then
                GVSta.SelectRow(0)
                GVSta.FocusedRowHandle = 0
            End If
        Else
            GCSta.DataSource = Nothing
        End If
        ButtonsEnabled()
    End Sub

    Private Sub GVZag_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        ' The indicator cell drawn with the invalid handle is the one beside the column headers.
        ' It is painted normally first and then overlaid with semi-transparent red (alpha 100).
        If e.RowHandle = GridControl.InvalidRowHandle Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim r As Rectangle = e.Bounds
            Using b As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(b, r)
            End Using
            ' Shrinking by one pixel keeps the right and bottom border edges inside the cell
            ' bounds.
            r.Height = r.Height - 1
            r.Width = r.Width - 1
            e.Cache.DrawRectangle(Pens.Red, r)
        End If
    End Sub
    Private Sub GVZag_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        ' Focus changes during a header load are ignored so items are not queried against a grid
        ' being rebound.
        If isLoading = True Then
            Exit Sub
        End If
        If GVZag.FocusedRowHandle >= 0 Then
            PostaviPravo(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_SKLADISTE))
            PopulateGridStavke(CInt(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_ID)))
        Else
            GCSta.DataSource = Nothing
        End If
    End Sub

    Private Sub GVZag_KeyDown(sender As Object, e As KeyEventArgs) Handles GVZag.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniZaglavlje()
            Case Keys.Delete
                BrisiZaglavlje()
        End Select
    End Sub

    Private Sub GVSta_CustomDrawRowIndicator(sender As Object, e As RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator
        If e.RowHandle = GridControl.InvalidRowHandle Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim r As Rectangle = e.Bounds
            Using b As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(b, r)
            End Using
            r.Height = r.Height - 1
            r.Width = r.Width - 1
            e.Cache.DrawRectangle(Pens.Red, r)
        End If

        ' Shows one-based row numbers in the item indicator; row handle 0 displays "1".
        If e.RowHandle >= 0 Then
            e.Info.DisplayText = (e.RowHandle + 1).ToString
        End If
    End Sub

    Private Sub GVSta_KeyDown(sender As Object, e As KeyEventArgs) Handles GVSta.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniStavku(True)
            Case Keys.Delete
                BrisiStavku()
        End Select
    End Sub

    Private Sub GCSta_DoubleClick(sender As Object, e As EventArgs) Handles GCSta.DoubleClick
        ' Control.MousePosition is in screen coordinates and must be converted to the grid's
        ' client space before hit testing.
        Dim hi As GridHitInfo = GVSta.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))
        ' Only data rows have non-negative handles; the extra DataRow check skips rows with no
        ' backing data row.
        If hi.RowHandle >= 0 Then
            If GVSta.GetDataRow(hi.RowHandle) Is Nothing Then
                Exit Sub
            End If
            IzmjeniStavku(True)
        End If
    End Sub

    Private Sub GCZag_DoubleClick(sender As Object, e As EventArgs) Handles GCZag.DoubleClick
        Dim hi As GridHitInfo = GVZag.CalcHitInfo(TryCast(sender, Control).PointToClient(Control.MousePosition))
        If hi.RowHandle >= 0 Then
            If GVZag.GetDataRow(hi.RowHandle) Is Nothing Then
                Exit Sub
            End If

            IzmjeniZaglavlje()
        End If
    End Sub

    Private Sub GVZag_MouseDown(sender As Object, e As MouseEventArgs) Handles GVZag.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim hi As GridHitInfo = GVZag.CalcHitInfo(New Point(e.X, e.Y))

            gvZagPokaziMenuGoreLijevo(hi)
        End If
    End Sub
    Private Sub GVSta_MouseDown(sender As Object, e As MouseEventArgs) Handles GVSta.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim hi As GridHitInfo = GVSta.CalcHitInfo(New Point(e.X, e.Y))

            gvStaPokaziMenuGoreLijevo(hi)
        End If
    End Sub

    Private Sub gvZagPokaziMenuGoreLijevo(ByVal hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo)
        ' The custom column menu opens only when the right-click lands on a column header; other
        ' areas keep default behaviour.
        If hi.HitTest = GridHitTest.Column Then
            Dim gridMenu As BaseEditorContainerMenu(Of DevExpress.XtraGrid.Localization.GridStringId) = New GridViewGoreLijevoMenu(GVZag)
            gridMenu.Init(hi)
            gridMenu.Show(hi.HitPoint)
        End If
    End Sub
    Private Sub gvStaPokaziMenuGoreLijevo(ByVal hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo)
        If hi.HitTest = GridHitTest.Column Then
            Dim gridMenu As BaseEditorContainerMenu(Of DevExpress.XtraGrid.Localization.GridStringId) = New GridViewGoreLijevoMenu(GVSta)
            gridMenu.Init(hi)
            gridMenu.Show(hi.HitPoint)
        End If
    End Sub


    Private Sub cm_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cm.Opening
        ' An empty document path means nothing is attached yet. Only adding (by browse or temp
        ' upload) is offered then, and view and delete only once a path exists.
        If NullToPrazno(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DDC)) = "" Then
            cm_new.Enabled = True
            cm_view.Enabled = False
            cm_NewTemp.Enabled = True
            cm_Brisi.Enabled = False
        Else
            cm_new.Enabled = False
            cm_view.Enabled = True
            cm_NewTemp.Enabled = False
            cm_Brisi.Enabled = True
        End If
    End Sub

    Private Sub cm_view_Click(sender As Object, e As EventArgs) Handles cm_view.Click
        Dim currView As ColumnView = GCZag.FocusedView
        ' The stored document path is handed to the document manager as-is, and empty or
        ' whitespace paths are ignored.
        Dim pomocniRelPath As String = CStr(currView.GetRowCellValue(currView.FocusedRowHandle, colRMZ_DDC))
        If String.IsNullOrWhiteSpace(pomocniRelPath) = False Then
            classDocumentManager.Open(pomocniRelPath)
        End If
    End Sub

    Private Sub cm_new_Click(sender As Object, e As EventArgs) Handles cm_new.Click
        Dim currView As ColumnView = GCZag.FocusedView
        Dim ID As Integer = CInt(currView.GetRowCellValue(currView.FocusedRowHandle, colRMZ_ID))
        Dim tempFileName As String = String.Empty
        Dim naslov As String = String.Empty

        ' Header ID 0 is skipped, so no document is attached to a row without an ID.
        If ID <> 0 Then
            naslov = LR(80, -1) & ": " & currView.GetRowCellValue(currView.FocusedRowHandle, colRMZ_DOK) & " (" & currView.GetRowCellValue(currView.FocusedRowHandle, colRMZ_DATDOK) & ")"

            tempFileName = classDocumentManager.Browse(2, ID, naslov)
            ' Browse signals cancel with an empty string and failure with an "ERROR:" prefix.
            ' Either leaves the row untouched.
            If Not String.IsNullOrWhiteSpace(tempFileName) AndAlso tempFileName.StartsWith("ERROR:") = False Then
                Dim Docs() As String
                ' The result may hold several "|"-separated paths; only the first is stored.
                Docs = tempFileName.Split("|")

                ' The lower-cased extension sets the document-type flag, e.g. "abc/scan.PDF" gives
                ' ".pdf" and flag 4. Unlisted extensions get 5.
                Select Case LCase(System.IO.Path.GetExtension(Docs(0).ToString))
                    Case ".doc", ".docx"
                        currView.SetFocusedRowCellValue(col_DOCFLAG, 6)
                    Case ".xls", ".xlsx"
                        currView.SetFocusedRowCellValue(col_DOCFLAG, 2)
                    Case ".pdf"
                        currView.SetFocusedRowCellValue(col_DOCFLAG, 4)
                    Case ".jpg", ".png"
                        currView.SetFocusedRowCellValue(col_DOCFLAG, 3)
                    Case ".zip", ".rar"
                        currView.SetFocusedRowCellValue(col_DOCFLAG, 7)
                    Case Else
                        currView.SetFocusedRowCellValue(col_DOCFLAG, 5)
                End Select

                ' The path is written after the flag, so both cells change together on the focused
                ' row.
                currView.SetFocusedRowCellValue(colRMZ_DDC, Docs(0).ToString)

            End If

        End If

    End Sub

    Private Sub cm_newTemp_Click(sender As Object, e As EventArgs) Handles cm_NewTemp.Click
        Dim currView As ColumnView = GCZag.FocusedView
        Dim ID As Integer = CInt(currView.GetRowCellValue(currView.FocusedRowHandle, colRMZ_ID))
        Dim naslov As String = "D:" + " " & currView.GetRowCellValue(currView.FocusedRowHandle, colRMZ_DOK) & " " & currView.GetRowCellValue(currView.FocusedRowHandle, colRMZ_DATDOK)
        Dim tempFileName As String = String.Empty

        If ID <> 0 Then
            SetHourGlass(True)
            ' The dialog reports an uploaded file through UploadIztempCallback rather than a
            ' return value; the rows are updated from there while the dialog is modal.
            Dim dokTemp As New DocManUploadTempForm With {
                .NoviOpis = naslov,
                .Vrsta = 2,
                .DocID = ID,
                .SetDocCallback = AddressOf UploadIztempCallback
            }
            dokTemp.ShowDialog()
            dokTemp.Dispose()
        End If

    End Sub

    Friend Sub UploadIztempCallback(ByVal zaID As String, ByVal NoviDoc As String)
        Dim row As Integer
        ' Finds the header by ID starting from row 0. A negative result means the row is not in
        ' the current grid, and nothing is changed.
        row = GVZag.LocateByValue(0, colRMZ_ID, CInt(zaID))   ' ID
        Dim ekst As String = System.IO.Path.GetExtension(NoviDoc)
        If row >= 0 Then
            ' Same extension-to-flag mapping as cm_new_Click; both must be changed together to
            ' stay consistent.
            Select Case LCase(ekst)
                Case ".doc", ".docx"
                    GVZag.SetRowCellValue(row, col_DOCFLAG, 6)
                Case ".xls", ".xlsx"
                    GVZag.SetRowCellValue(row, col_DOCFLAG, 2)
                Case ".pdf"
                    GVZag.SetRowCellValue(row, col_DOCFLAG, 4)
                Case ".jpg", ".png"
                    GVZag.SetRowCellValue(row, col_DOCFLAG, 3)
                Case ".zip", ".rar"
                    GVZag.SetRowCellValue(row, col_DOCFLAG, 7)
                Case Else
                    GVZag.SetRowCellValue(row, col_DOCFLAG, 5)
            End Select

            GVZag.SetRowCellValue(row, colRMZ_DDC, NoviDoc)
        End If

    End Sub

    Private Sub cm_brisi_Click(sender As Object, e As EventArgs) Handles cm_Brisi.Click
        Dim currView As ColumnView = GCZag.FocusedView
        Dim fName As String = currView.GetRowCellValue(currView.FocusedRowHandle, colRMZ_DDC)
        If String.IsNullOrWhiteSpace(fName) = False Then
            Dim pos As Integer
            Dim relPath As String
            Dim scanName As String

            ' The stored path is split at its first "/", e.g. "abc/scan1.pdf" gives folder "abc"
            ' and name "scan1.pdf". A path with no "/" gives pos -1, and Substring then throws.
            pos = fName.IndexOf("/")
            relPath = fName.Substring(0, pos)
            scanName = fName.Substring(pos + 1)

            fName = String.Empty
            fName = classDocumentManager.DeleteDocument(relPath, scanName)

            ' An empty return from DeleteDocument is treated as success. Only then are the path
            ' cleared and the flag reset to 0, so a failed delete leaves the row showing the
            ' document.
            If String.IsNullOrWhiteSpace(fName) = True Then
                currView.SetRowCellValue(currView.FocusedRowHandle, colRMZ_DDC, String.Empty)
                currView.SetRowCellValue(currView.FocusedRowHandle, col_DOCFLAG, 0)
            End If
        End If

    End Sub

End Class
