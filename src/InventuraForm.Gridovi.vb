' Drives the header and line grids and the side tree on an inventory form, together with the
' document-attachment context menu for header rows. Header rows load either synchronously or on a
' background thread. The background path ends in a callback that marshals back to the UI thread
' before binding. Focusing a header row sets rights from its warehouse column and reloads the line
' grid for that header's ID. The menu actions open, attach or delete a file linked to the focused
' header, and they keep the DDC and DOCFLAG cells of that row in step.
Imports System.ComponentModel
Imports System.IO
Imports System.Threading
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Base.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraTreeList
Imports LineWin.modPomocneFunkcije
Imports LineWin.modVrDokumenata

Partial Public Class InventuraForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Paints the focused node's cell in the system highlight colours. Setting Handled suppresses
    ''' the default drawing for that cell only, so unfocused nodes keep their normal look.
    ''' </summary>
    Private Sub TLV_CustomDrawNodeCell(sender As Object, e As CustomDrawNodeCellEventArgs) Handles TLV.CustomDrawNodeCell
        If e.Node Is TLV.FocusedNode Then
            e.Cache.FillRectangle(SystemBrushes.Highlight, e.Bounds)
            e.Cache.DrawString(e.CellText, e.Appearance.Font, SystemBrushes.HighlightText, e.Bounds, e.Appearance.GetStringFormat())
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Picks the node image: root nodes always get index 0, and child nodes get 2 when focused and
    ''' 1 otherwise.
    ''' </summary>
    Private Sub TLV_GetSelectImage(sender As Object, e As GetSelectImageEventArgs) Handles TLV.GetSelectImage
        If e.Node.ParentNode Is Nothing Then
            e.NodeImageIndex = 0
        Else
            If e.FocusedNode Then
                e.NodeImageIndex = 2
            Else
                e.NodeImageIndex = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Decodes the period combo into vrGodMjes, Mjesec and Godina, then loads headers on a
    ''' background thread; for example a numeric value "7" gives vrGodMjes 2, Godina 0, Mjesec 7.
    ''' The hourglass set here is cleared only in UpdateGridZagThreadSafe.
    ''' </summary>
    Private Sub PopulateGridZagPrekoKlaseAsync()
        SetHourGlass(True)
        Dim Godina As Short
        Dim Mjesec As Short
        Dim vrGodMjes As Integer
        If cboGodina.EditValue = "Dnevnik" Then
            vrGodMjes = 0
            Godina = 0
            Mjesec = 0
        ElseIf Not IsNumeric(cboGodina.EditValue) Then
            vrGodMjes = 1
            ' An empty EditValue fails on ToString, a value without a hyphen fails on godinaMjesec(1), and
            ' parts above 32767 overflow Short.
            Dim godinaMjesec = cboGodina.EditValue.ToString.Split("-")
            Godina = godinaMjesec(0).ToString
            Mjesec = godinaMjesec(1).ToString
        Else
            vrGodMjes = 2
            Godina = 0
            Mjesec = cboGodina.EditValue
        End If

        ' The new classRMAsync is stored in clAsync so UpdateGridZagThreadSafe can dispose it once
        ' the data is bound.
        clAsync = New classRMAsync(Me, Name, "Zag")
        populateThread = New Thread(Sub()
                                        clAsync.PopulateGridZaglavlja(6, CStr(_Konto), _vrstaDokumenta, vrGodMjes, Mjesec, Godina)
                                    End Sub)
        ' As a background thread it does not keep the process alive if the form closes while
        ' loading.
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridZag"
        populateThread.Start()
    End Sub

    ''' <summary>
    ''' Receives the loaded table and message; msg is not used here. Because the load ran on a
    ''' worker thread, grid access is deferred to the UI thread through BeginInvoke.
    ''' </summary>
    Friend Sub PopulateGridZagPrekoKlaseCallBack(myDT As DataTable, msg As String)
        ' isLoading is cleared before binding, so the focus change made in UpdateGridZagThreadSafe
        ' reaches GVZag_FocusedRowChanged and loads the lines.
        isLoading = False
        dtZag = myDT
        GCZag.BeginInvoke(New MethodInvoker(AddressOf UpdateGridZagThreadSafe))
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. It binds dtZag, focuses and selects the first row when there is one,
    ''' and then disposes the async helper.
    ''' </summary>
    Private Sub UpdateGridZagThreadSafe()
        GCZag.DataSource = dtZag
        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If
        ' Repeats PostaviPravo directly so rights are set even when the handle was already 0 and
        ' no FocusedRowChanged is raised.
        If GVZag.FocusedRowHandle >= 0 Then
            PostaviPravo(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_SKLADISTE))
        End If
        If Not clAsync Is Nothing Then
            clAsync.Dispose()
        End If
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub


    ''' <summary>
    ''' Synchronous counterpart of PopulateGridZagPrekoKlaseAsync, with the same period decoding. It
    ''' loads through classRMZag on the calling thread and neither touches isLoading nor calls
    ''' PostaviPravo itself.
    ''' </summary>
    Private Sub PopulateGridZaglavlja()
        SetHourGlass(True)

        Dim vrGodMjes As Int16
        Dim Godina As Int16
        Dim Mjesec As Int16
        If cboGodina.EditValue = "Dnevnik" Then
            vrGodMjes = 0
            Godina = 0
            Mjesec = 0
        ElseIf Not IsNumeric(cboGodina.EditValue) Then
            vrGodMjes = 1
            Dim godinaMjesec = cboGodina.EditValue.ToString.Split("-")
            Godina = godinaMjesec(0).ToString
            Mjesec = godinaMjesec(1).ToString
        Else
            vrGodMjes = 2
            Godina = 0
            Mjesec = cboGodina.EditValue
        End If

        dtZag = classRMZag.PopulateGridZagNivInv(_Konto, _vrstaDokumenta, vrGodMjes, Mjesec, Godina)


        GCZag.DataSource = dtZag
        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Loads the lines for one header ID and warehouse kind and focuses the first line. Any
    ''' exception is shown in a message box instead of propagating, and ButtonsEnabled runs on every
    ''' path except an exception.
    ''' </summary>
    Private Sub PopulateGridStavke(ByVal zaZagID As Integer, VS As Byte)


        Try
            ' Integer.MinValue is DevExpress's GridControl.InvalidRowHandle, so lines load only
            ' when the header grid has rows and a real focus.
            If GVZag.RowCount > 0 AndAlso GVZag.FocusedRowHandle <> Integer.MinValue Then
                dtSta = classRMSta.PopulateGridStaInventure(zaZagID, VS)
                GCSta.DataSource = dtSta
                GVSta.ClearSelection()
                If dtSta.Rows.Count > 0 Then
                    GVSta.SelectRow(0)
                    GVSta.FocusedRowHandle = 0

                End If
            Else 'setujem prazan datasource inače crapa kod brisanja
                GCSta.DataSource = Nothing
            End If

            ButtonsEnabled()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Only the indicator cell with handle Integer.MinValue (GridControl.InvalidRowHandle), which
    ''' belongs to no data row, gets custom painting. The default painter draws it first, then a
    ''' translucent red fill and a red outline go on top.
    ''' </summary>
    Private Sub GVZag_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        If (e.RowHandle = -2147483648) Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim rect As Rectangle = e.Bounds
            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(br, rect)
            End Using
            ' Shrinking by one pixel keeps the outline's right and bottom edges inside the bounds.
            rect.Height -= 1
            rect.Width -= 1
            e.Cache.DrawRectangle(Pens.Red, rect)
        End If
    End Sub

    ''' <summary>
    ''' Ignored while isLoading is set. A focus moving to a non-data handle (negative) empties the
    ''' line grid instead of querying it.
    ''' </summary>
    Private Sub GVZag_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        If Not isLoading Then
            If GVZag.FocusedRowHandle >= 0 Then
                PostaviPravo(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_SKLADISTE))
                PopulateGridStavke(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_ID), _vrstaSkladista)
            Else
                GCSta.DataSource = Nothing
            End If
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

    ''' <summary>
    ''' Same red marking as the header grid. After it comes row numbering: data row handle 0 shows
    ''' "1", handle 4 shows "5"; negative handles such as group rows keep their default text.
    ''' </summary>
    Private Sub GVSta_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator
        If (e.RowHandle = -2147483648) Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim rect As Rectangle = e.Bounds
            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(br, rect)
            End Using
            rect.Height -= 1
            rect.Width -= 1
            e.Cache.DrawRectangle(Pens.Red, rect)
            Return
        End If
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

    ''' <summary>
    ''' Opens the line editor only when the double-click lands on a data row. Clicks on headers,
    ''' empty space or group rows have no data row and are skipped.
    ''' </summary>
    Private Sub GCSta_DoubleClick(sender As Object, e As EventArgs) Handles GCSta.DoubleClick
        ' MousePosition is in screen coordinates, so it is converted to the grid control's client
        ' space before hit-testing.
        Dim _info As GridHitInfo = GVSta.CalcHitInfo((TryCast(sender, Control)).PointToClient(MousePosition))
        If _info.RowHandle >= 0 AndAlso GVSta.GetDataRow(_info.RowHandle) IsNot Nothing Then
            IzmjeniStavku(True)
        End If
    End Sub

    Private Sub GCZag_DoubleClick(sender As Object, e As EventArgs) Handles GCZag.DoubleClick
        Dim _info As GridHitInfo = GVZag.CalcHitInfo((TryCast(sender, Control)).PointToClient(MousePosition))
        If _info.RowHandle >= 0 AndAlso GVZag.GetDataRow(_info.RowHandle) IsNot Nothing Then
            IzmjeniZaglavlje()
        End If
    End Sub

    ''' <summary>
    ''' Handles only the right button. Left clicks fall through to the grid's normal handling.
    ''' </summary>
    Private Sub GVZag_MouseDown(sender As Object, e As MouseEventArgs) Handles GVZag.MouseDown
        If Not e.Button = MouseButtons.Right Then
            Return
        End If
        gvZagPokaziMenuGoreLijevo(GVZag.CalcHitInfo(New Point(e.X, e.Y)))
    End Sub

    Private Sub GVSta_MouseDown(sender As Object, e As MouseEventArgs) Handles GVSta.MouseDown
        If Not e.Button = MouseButtons.Right Then
            Return
        End If
        gvStaPokaziMenuGoreLijevo(GVSta.CalcHitInfo(New Point(e.X, e.Y)))
    End Sub

#Region " Standard custom menu "
    ''' <summary>
    ''' Shows the custom menu only when the click hit a column header; right-clicks elsewhere show
    ''' nothing here.
    ''' </summary>
    Private Sub gvZagPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        If hi.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.Column Then
            Dim show_menu As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVZag)
            show_menu.Init(hi)
            show_menu.Show(hi.HitPoint)
        End If
    End Sub

    Private Sub gvStaPokaziMenuGoreLijevo(ByVal hi As GridHitInfo)
        If hi.HitTest = DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.Column Then
            Dim show_menu As BaseEditorContainerMenu(Of GridStringId) = New GridViewGoreLijevoMenu(GVSta)
            show_menu.Init(hi)
            show_menu.Show(hi.HitPoint)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' An empty DDC on the focused header offers only new and new-temp; a filled one offers only
    ''' view and delete. Each row therefore carries at most one linked document.
    ''' </summary>
    Private Sub cm_Opening(ByVal sender As Object, ByVal e As CancelEventArgs) Handles cm.Opening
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
        Dim myview = CType(GCZag.FocusedView, ColumnView)
        Dim myDDC As String = myview.GetRowCellValue(myview.FocusedRowHandle, colRMZ_DDC)
        If Not String.IsNullOrWhiteSpace(myDDC) Then
            classDocumentManager.Open(myDDC)
        End If

    End Sub

    ''' <summary>
    ''' Attaches a document to the focused header through the document manager. On success it sets
    ''' DOCFLAG from the file extension and stores the path in DDC.
    ''' </summary>
    Private Sub cm_new_Click(sender As Object, e As EventArgs) Handles cm_new.Click
        Dim myview = CType(GCZag.FocusedView, ColumnView)

        Dim ZaID As Integer = myview.GetRowCellValue(myview.FocusedRowHandle, colRMZ_ID)
        Dim NewDocument As String = String.Empty
        Dim KorisnickiOpis As String = String.Empty
        ' A zero ID (also what a null cell converts to) means no usable header row, so nothing is
        ' browsed.
        If ZaID = 0 Then Return
        ' The description is built the same way for all three inventory kinds; any other kind
        ' leaves it empty.
        Select Case _vrstaDokumenta
            Case VrsteDokumenata.MaloprodajnaInventura
                KorisnickiOpis = LR(79, -1) & ": " & myview.GetRowCellValue(myview.FocusedRowHandle, colRMZ_DOK) & " (" & myview.GetRowCellValue(myview.FocusedRowHandle, colRMZ_DATDOK) & ")"
            Case VrsteDokumenata.ProizvodnaInvetura
                KorisnickiOpis = LR(79, -1) & ": " & myview.GetRowCellValue(myview.FocusedRowHandle, colRMZ_DOK) & " (" & myview.GetRowCellValue(myview.FocusedRowHandle, colRMZ_DATDOK) & ")"
            Case VrsteDokumenata.VeleprodajnaInventura
                KorisnickiOpis = LR(79, -1) & ": " & myview.GetRowCellValue(myview.FocusedRowHandle, colRMZ_DOK) & " (" & myview.GetRowCellValue(myview.FocusedRowHandle, colRMZ_DATDOK) & ")"
        End Select

        NewDocument = classDocumentManager.Browse(2, ZaID, KorisnickiOpis)


        ' A blank result or one prefixed "ERROR:" leaves the row unchanged.
        If Not String.IsNullOrWhiteSpace(NewDocument) AndAlso Not NewDocument.StartsWith("ERROR:") Then
            ' Only the part before the first "|" is used as the file path, so "x.pdf|y" stores
            ' "x.pdf" with flag 4.
            Dim myfile As String() = NewDocument.Split("|")
            Dim fileExt = Path.GetExtension(myfile(0).ToString)

            ' The extension is matched in lower case, so ".PDF" counts as ".pdf"; ".jpeg" gets the
            ' default flag 5. The same mapping appears in UploadIztempCallback, and the two must
            ' stay in step.
            Select Case LCase(fileExt)
                Case ".doc", ".docx"
                    myview.SetFocusedRowCellValue(col_DOCFLAG, 6)
                Case ".xls", ".xlsx"
                    myview.SetFocusedRowCellValue(col_DOCFLAG, 2)
                Case ".pdf"
                    myview.SetFocusedRowCellValue(col_DOCFLAG, 4)
                Case ".jpg", ".png"
                    myview.SetFocusedRowCellValue(col_DOCFLAG, 3)
                Case ".zip", ".rar"
                    myview.SetFocusedRowCellValue(col_DOCFLAG, 7)
                Case Else
                    myview.SetFocusedRowCellValue(col_DOCFLAG, 5)
            End Select
            myview.SetFocusedRowCellValue(colRMZ_DDC, myfile(0).ToString)
        End If

    End Sub
    ''' <summary>
    ''' Opens the upload dialog modally for the focused header. The row itself is updated later
    ''' through UploadIztempCallback, which the dialog receives as SetDocCallback.
    ''' </summary>
    Private Sub cm_newTemp_Click(sender As Object, e As EventArgs) Handles cm_NewTemp.Click
        Dim myview = CType(GCZag.FocusedView, ColumnView)

        Dim ZaID As Integer = myview.GetRowCellValue(myview.FocusedRowHandle, colRMZ_ID)
        'obvezno
        Dim korisnickiOpis As String = "D: " & myview.GetRowCellValue(myview.FocusedRowHandle, colRMZ_DOK) & " " & myview.GetRowCellValue(myview.FocusedRowHandle, colRMZ_DATDOK)
        Dim newDoc As String = String.Empty
        If ZaID = 0 Then Return


        SetHourGlass(True)

        Dim setDocCallback As SetPartnerDelegat = AddressOf UploadIztempCallback
        Dim OpenForm As Form = New DocManUploadTempForm With {.NoviOpis = korisnickiOpis, .Vrsta = 2, .DocID = ZaID, .SetDocCallback = setDocCallback}
        OpenForm.ShowDialog()
        OpenForm.Dispose()
        SetHourGlass(False)

    End Sub
    ''' <summary>
    ''' Finds the header row by ID and applies the same extension-to-flag mapping as cm_new_Click
    ''' before storing the document path.
    ''' </summary>
    Friend Sub UploadIztempCallback(zaID As String, NoviDoc As String)
        Dim I As Integer = 0
        ' The search starts at row 0. A negative result means the ID is not in the current grid,
        ' and the row is left untouched.
        I = GVZag.LocateByValue(0, colRMZ_ID, CInt(zaID))
        Dim fileExt = Path.GetExtension(NoviDoc)
        If I >= 0 Then

            Select Case LCase(fileExt)
                Case ".doc", ".docx"
                    GVZag.SetRowCellValue(I, col_DOCFLAG, 6)
                Case ".xls", ".xlsx"
                    GVZag.SetRowCellValue(I, col_DOCFLAG, 2)
                Case ".pdf"
                    GVZag.SetRowCellValue(I, col_DOCFLAG, 4)
                Case ".jpg", ".png"
                    GVZag.SetRowCellValue(I, col_DOCFLAG, 3)
                Case ".zip", ".rar"
                    GVZag.SetRowCellValue(I, col_DOCFLAG, 7)
                Case Else
                    GVZag.SetRowCellValue(I, col_DOCFLAG, 5)
            End Select
            GVZag.SetRowCellValue(I, colRMZ_DDC, NoviDoc)
        End If

    End Sub
    ''' <summary>
    ''' DDC holds "archive/position" and is split at the first slash, so "A/b/c" gives archive "A"
    ''' and position "b/c".
    ''' </summary>
    Private Sub cm_brisi_Click(sender As Object, e As EventArgs) Handles cm_Brisi.Click
        Dim myview = CType(GCZag.FocusedView, ColumnView)
        Dim myDDC As String = myview.GetRowCellValue(myview.FocusedRowHandle, colRMZ_DDC)
        If Not String.IsNullOrWhiteSpace(myDDC) Then
            Dim idx = myDDC.IndexOf("/")
            Dim arhiva = myDDC.Substring(0, idx)
            Dim positionDdc As String = myDDC.Substring(idx + 1)
            myDDC = String.Empty
            ' An empty return is taken as success and clears DDC and DOCFLAG. Any other return
            ' leaves both cells as they were.
            myDDC = classDocumentManager.DeleteDocument(arhiva, positionDdc) 'brise document iz arhive
            If String.IsNullOrWhiteSpace(myDDC) Then
                myview.SetRowCellValue(myview.FocusedRowHandle, colRMZ_DDC, String.Empty)
                myview.SetRowCellValue(myview.FocusedRowHandle, col_DOCFLAG, 0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Asks for a TKM number, pre-filling the prompt with the current value when there is one, and
    ''' writes it to the focused header by ID.
    ''' </summary>
    Private Sub cm_TKM_Click(sender As Object, e As EventArgs) Handles cm_TKM.Click
        Dim TKM As String
        Dim TKMtmp As String = ""

        TKMtmp = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_TKM))

        If String.IsNullOrEmpty(TKMtmp) Then
            TKM = InputBox("Unesite broj TKM/TKV", "lorneTra-EDI")
        Else
            TKM = InputBox("Izmjenite postojeći broj TKM/TKV", "lorneTra-EDI", TKMtmp)
        End If

        ' InputBox returns an empty string on Cancel, so cancelling and clearing the field both
        ' skip the write, and an existing number cannot be erased here.
        If Not String.IsNullOrEmpty(TKM) Then
            classServisiRM.TKM_UpisNaPostojeciDokument(GVZag.GetFocusedRowCellValue(colRMZ_ID), TKM)
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the to-do list only when fToDo holds a form.
    ''' </summary>
    Private Sub OsvjeziToDo()
        If Not fToDo Is Nothing Then fToDo.PopulateList()
    End Sub
End Class
