' Backs a ledger grid form whose behaviour branches on MyPosiljalac being "KUF" or "KIF". The
' focused row at MyIndex is copied into edit controls by LoadFields, and Snimi writes the edited
' values back into the same DataRow before handing it to classGKServisi.SnimiKufKif. Printaj
' builds one of two report classes from the print panel's filters. The context menu attaches,
' opens and deletes documents tied to a row; their reference lives in colGKM_DDC and their type
' icon in colDOCFLAG. ObojiSumnjive stores a flag in colBoja, and GView_RowStyle reads that flag
' to paint rows, so the colours only change after ObojiSumnjive has run.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI

Partial Public Class GKKUFKIFForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub LoadFields()
        ' A row whose ID is 0 returns at once, and the controls keep whatever values they held
        ' before.
        If CInt(GView.GetRowCellValue(MyIndex, colID)) = 0 Then
            Exit Sub
        End If
        txtDOK.Text = CStr(GView.GetRowCellValue(MyIndex, colDOK))
        txtDatum.Text = CStr(GView.GetRowCellValue(MyIndex, colDATDOK))
        txtIznos.Text = CStr(GView.GetRowCellValue(MyIndex, colIZNOS))
        cePDV1.EditValue = GView.GetRowCellValue(MyIndex, colPDV1)
        cePDV2.EditValue = GView.GetRowCellValue(MyIndex, colPDV2)
        cePDV3.EditValue = GView.GetRowCellValue(MyIndex, colPDV3)
        cboKnjiga.EditValue = GView.GetRowCellValue(MyIndex, colKNJIGA)

        ' For KUF the stored D_PDV is offset by 10 from the combo index and is clamped at 0. For
        ' example, a stored 12 selects index 2, and a stored 0 becomes -10 and then 0. Snimi
        ' applies the inverse shift.
        Dim MyD_PDV As Short = CShort(GView.GetRowCellValue(MyIndex, colD_PDV))
        If MyPosiljalac = "KUF" Then
            MyD_PDV = CShort(MyD_PDV - 10)
            If MyD_PDV < 0 Then MyD_PDV = 0
        End If
        ComboDPDV.SelectedIndex = MyD_PDV

        txtOpis.Text = CStr(GView.GetRowCellValue(MyIndex, colOPIS))
        ' Nullable columns go through NullToPrazno because CStr on DBNull throws an
        ' InvalidCastException.
        txtGalrania.Text = NullToPrazno(GView.GetRowCellValue(MyIndex, colGKM_GALRANIA))

        If MyPosiljalac = "KIF" Then
            txtGalrania2.Text = NullToPrazno(GView.GetRowCellValue(MyIndex, colGKM_GALRANIA2))
            ' An empty second reminder date shows as a blank box; any other value is parsed as a
            ' date and shown in short date format.
            If NullToPrazno(GView.GetRowCellValue(MyIndex, colGKM_OPOMENA2)) = "" Then
                txtOPOMENA2.Text = ""
            Else
                txtOPOMENA2.Text = FormatDateTime(CDate(GView.GetRowCellValue(MyIndex, colGKM_OPOMENA2)), DateFormat.ShortDate)
            End If
        Else
            txtGalrania2.Text = ""
        End If

        ' The city lookup is filled only in KIF mode; in KUF mode it keeps its previous value.
        If MyPosiljalac = "KIF" Then
            LookUpGrad.EditValue = GView.GetRowCellValue(MyIndex, colGRADID)
        End If
    End Sub

    Private Sub PrintajUpitna()
        ' Only switches the panel into its print state; the report itself is produced later by
        ' Printaj.
        LockPanel(PrintREZ)
    End Sub
    Private Sub Printaj()
        Dim MyKnjiga As String = String.Empty
        ' A book value of 0 means every book and is passed on as "%" instead of an ID.
        If cboKnjigaPrint.EditValue = 0 Then
            MyKnjiga = "%"
        Else
            MyKnjiga = CStr(cboKnjigaPrint.EditValue)
        End If

        If MyPosiljalac = "KUF" Then
            ' The KUF report always receives 2 as its last argument and the VN lookup as its fifth
            ' argument.
            Dim MyReport As New GKKUFKIFReport(MyPosiljalac, CDate(deOdDatuma.EditValue), CDate(deDoDatuma.EditValue), MyKnjiga, CStr(LookUpVN.EditValue), cboKnjigaPrint.Text, ceBezRekap.Checked, 2)
            Dim MyPrintTool As New ReportPrintTool(MyReport, False)
            MyPrintTool.ShowRibbonPreview()
            MyPrintTool.PreviewRibbonForm.BringToFront()
        Else

            If ceProsireni.Checked = False Then
                'Kif
                Dim strIzvan As Short = 0
                If ceIzvan.Checked And ceUPDV.Checked Then
                    strIzvan = 0
                ElseIf (Not ceIzvan.Checked) And (Not ceUPDV.Checked) Then
                    strIzvan = 0
                ElseIf ceIzvan.Checked And (Not ceUPDV.Checked) Then
                    strIzvan = 1
                Else
                    strIzvan = 2
                End If

                ' The fifth argument here is ceIzvan's state as the string "True" or "False",
                ' where the KUF branch passes the VN lookup value.
                Dim MyReport As New GKKUFKIFReport(MyPosiljalac, CDate(deOdDatuma.EditValue), CDate(deDoDatuma.EditValue), MyKnjiga, ceIzvan.Checked.ToString, cboKnjigaPrint.Text, ceBezRekap.Checked, strIzvan)
                Dim MyPrintTool As New ReportPrintTool(MyReport, False)
                MyPrintTool.ShowRibbonPreview()
                MyPrintTool.PreviewRibbonForm.BringToFront()
            Else
                ' Uses the same check box mapping as the simple KIF branch.
                Dim strIzvan As Short = 0
                If ceIzvan.Checked And ceUPDV.Checked Then
                    strIzvan = 0
                ElseIf (Not ceIzvan.Checked) And (Not ceUPDV.Checked) Then
                    strIzvan = 0
                ElseIf ceIzvan.Checked And (Not ceUPDV.Checked) Then
                    strIzvan = 1
                Else
                    strIzvan = 2
                End If

                ' The extended report also takes cboVrsta, converted to Short, and its argument
                ' order differs from GKKUFKIFReport.
                Dim MyReport As New GKKIFProsireniReport(CDate(deOdDatuma.EditValue), CDate(deDoDatuma.EditValue), MyKnjiga, strIzvan, cboKnjigaPrint.Text, CShort(cboVrsta.EditValue), ceBezRekap.Checked)
                Dim MyPrintTool As New ReportPrintTool(MyReport, False)
                MyPrintTool.ShowRibbonPreview()
                MyPrintTool.PreviewRibbonForm.BringToFront()
            End If

        End If
    End Sub
    Private Sub Snimi()
        ' An empty document number defaults to "DP" before it is written to the row in KIF mode.
        If txtDOK.Text = "" Then txtDOK.Text = "DP"

        Dim dtAktivni As DataRow
        ' The edits go straight into the grid's bound DataRow, so the grid shows them even if the
        ' save below fails.
        dtAktivni = GView.GetDataRow(MyIndex)

        dtAktivni.Item("KNJIGA") = cboKnjiga.EditValue
        dtAktivni.Item("KnjigaNaziv") = cboKnjiga.Text

        dtAktivni.Item("PDV1") = cePDV1.EditValue
        dtAktivni.Item("PDV2") = cePDV2.EditValue
        dtAktivni.Item("PDV3") = cePDV3.EditValue

        If MyPosiljalac = "KIF" Then
            dtAktivni.Item("GRADID") = LookUpGrad.EditValue
        Else
            ' KUF rows always store GRADID 0.
            dtAktivni.Item("GRADID") = 0
        End If

        ' Reverses the LoadFields shift. In KUF mode index 2 is stored as 12, while index 0 stays
        ' 0.
        Dim MyD_PDV As Short = CShort(ComboDPDV.SelectedIndex)
        If MyPosiljalac = "KUF" Then
            If MyD_PDV > 0 Then
                MyD_PDV = CShort(MyD_PDV + 10)
            End If
        End If

        dtAktivni.Item("D_PDV") = MyD_PDV

        dtAktivni.Item("GKM_GALRANIA") = txtGalrania.Text
        dtAktivni.Item("OPIS") = txtOpis.Text
        If MyPosiljalac = "KUF" Then
            ' OSN2 is derived from the VAT values just written from the editors. For example,
            ' IZNOS 117, PDV1 0, PDV2 17 and PDV3 0 give 100. KIF subtracts only PDV1 and PDV2.
            dtAktivni.Item("OSN2") = dtAktivni.Item("IZNOS") - dtAktivni.Item("PDV1") - dtAktivni.Item("PDV2") - dtAktivni.Item("PDV3")
        Else
            dtAktivni.Item("OSN2") = dtAktivni.Item("IZNOS") - dtAktivni.Item("PDV1") - dtAktivni.Item("PDV2")
            dtAktivni.Item("GKM_GALRANIA2") = txtGalrania2.Text
            ' The reminder text is stored as typed, and an empty box stores DBNull.
            If Not txtOPOMENA2.Text = "" Then
                dtAktivni.Item("GKM_OPOMENA2") = txtOPOMENA2.Text
            Else
                dtAktivni.Item("GKM_OPOMENA2") = System.DBNull.Value
            End If
        End If

        If MyPosiljalac = "KIF" Then
            dtAktivni.Item("DOK") = txtDOK.Text
        End If

        ' The row is marked unchanged before the service call, so its state no longer shows these
        ' edits whatever the save returns.
        dtAktivni.AcceptChanges()


        ' The display-name columns are refreshed and the panel is locked only when the service
        ' reports success.
        If classGKServisi.SnimiKufKif(MyPosiljalac, dtAktivni) Then
            GView.SetRowCellValue(MyIndex, colKnjigaNaziv, cboKnjiga.Text)
            GView.SetRowCellValue(MyIndex, colDPDVNaziv, ComboDPDV.Text)
            Sviraj("STAVKA")
            LockPanel(EditLock.LOCK_NG)
        End If

        ' Recolours every row while highlight mode is on, so the edited row's flag reflects its
        ' new amounts.
        If isBojaMode Then ObojiSumnjive()
    End Sub


    Private Sub cboGodine_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboGodine.SelectedIndexChanged
        ' Skips reloading while the form sets the filter combos during loading.
        If isLoading Then Exit Sub
        PopulateGW()
    End Sub

    Private Sub cboMjesec_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboMjesec.SelectedIndexChanged
        If isLoading Then Exit Sub
        PopulateGW()
    End Sub

    Private Sub cboVrsta_EditValueChanged(sender As Object, e As EventArgs) Handles cboVrsta.EditValueChanged
        If isLoading Then Exit Sub
        PopulateGW()
    End Sub


    Private Sub PopulateRepository()
        ' Adds two image items with values 0 and 1, mapped to image indices 0 and 1, and both with
        ' empty descriptions.
        Dim Item1 As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
        Item1.Description = ""
        Item1.Value = 0
        Item1.ImageIndex = 0
        REP_ImageCombo.Items.Add(Item1)

        Item1 = New DevExpress.XtraEditors.Controls.ImageComboBoxItem
        Item1.Description = ""
        Item1.Value = 1
        Item1.ImageIndex = 1
        REP_ImageCombo.Items.Add(Item1)
    End Sub

    Private Sub cm_Opening(sender As Object, e As CancelEventArgs) Handles cm.Opening
        ' With no rows, the menu items keep whatever enabled states they had last time.
        If GView.RowCount > 0 Then
            Dim view As ColumnView = CType(GCC.FocusedView, ColumnView)
            Dim MyDocName = NullToPrazno(CType(view.GetRowCellValue(view.FocusedRowHandle, colGKM_DDC), Object).ToString)
            ' When online, a row without a document enables new, temp upload and multi upload and
            ' disables view and delete; a row with a document reverses this. When offline, every
            ' item is disabled.
            If gOnlineOffLine = OnlineOffLine.OnLine Then
                If MyDocName = "" Then
                    cm_new.Enabled = True
                    cm_view.Enabled = False
                    cm_new_temp.Enabled = True
                    cm_New_Multi.Enabled = True
                    cm_brisi.Enabled = False
                Else
                    cm_new.Enabled = False
                    cm_view.Enabled = True
                    cm_new_temp.Enabled = False
                    cm_New_Multi.Enabled = False
                    cm_brisi.Enabled = True
                End If
            Else
                cm_new.Enabled = False
                cm_view.Enabled = False
                cm_new_temp.Enabled = False
                cm_New_Multi.Enabled = False
                cm_brisi.Enabled = False

            End If
        End If
    End Sub

    Private Sub cm_view_Click(sender As Object, e As EventArgs) Handles cm_view.Click
        Dim view As ColumnView = CType(GCC.FocusedView, ColumnView)
        Dim MyDocRef As String = CStr(view.GetRowCellValue(view.FocusedRowHandle, colGKM_DDC))
        ' Opens a document only when the focused row holds a reference.
        If Not String.IsNullOrWhiteSpace(MyDocRef) Then
            classDocumentManager.Open(MyDocRef)
        End If
    End Sub

    Private Sub cm_new_Click(sender As Object, e As EventArgs) Handles cm_new.Click
        Dim view As ColumnView = CType(GCC.FocusedView, ColumnView)
        Dim MyID As Integer = CInt(view.GetRowCellValue(view.FocusedRowHandle, colID))
        ' The description sent with the file reads "D: ", then the document number, its date and
        ' the description, each separated by a space.
        Dim MyOpis As String = CStr("D: " & view.GetRowCellValue(view.FocusedRowHandle, colDOK) & " " & view.GetRowCellValue(view.FocusedRowHandle, colDATDOK) & " " & view.GetRowCellValue(view.FocusedRowHandle, colOPIS))
        Dim MyName As String = String.Empty

        If MyID <> 0 Then
            ' Browse returns an empty string when nothing is chosen, or a string starting with
            ' "ERROR:", which this handler ignores. Any other result is split on "|", and the
            ' first part becomes the stored reference.
            MyName = classDocumentManager.Browse(1, MyID, MyOpis)
            If Not String.IsNullOrWhiteSpace(MyName) Then
                If MyName.StartsWith("ERROR:") Then

                Else
                    Dim s As String() = MyName.Split(New [Char]() {"|"c})

                    ' Extensions are lower-cased before matching, so ".PDF" maps to PDF as well.
                    ' Unlisted extensions map to OTHER.
                    Select Case LCase(IO.Path.GetExtension(s(0).ToString))

                        Case ".doc", ".docx"
                            view.SetFocusedRowCellValue(colDOCFLAG, DOCFLAGS.WORD)
                        Case ".xls", ".xlsx"
                            view.SetFocusedRowCellValue(colDOCFLAG, DOCFLAGS.EXCEL)
                        Case ".pdf"
                            view.SetFocusedRowCellValue(colDOCFLAG, DOCFLAGS.PDF)
                        Case ".jpg", ".png"
                            view.SetFocusedRowCellValue(colDOCFLAG, DOCFLAGS.IMAGE)
                        Case ".zip", ".rar"
                            view.SetFocusedRowCellValue(colDOCFLAG, DOCFLAGS.ZIP)
                        Case Else
                            view.SetFocusedRowCellValue(colDOCFLAG, DOCFLAGS.OTHER)
                    End Select
                    view.SetFocusedRowCellValue(colGKM_DDC, s(0).ToString)

                End If


            End If
        End If
    End Sub

    Private Sub cm_new_temp_Click(sender As Object, e As EventArgs) Handles cm_new_temp.Click
        Dim view As ColumnView = CType(GCC.FocusedView, ColumnView)
        Dim MyID As Integer = CInt(view.GetRowCellValue(view.FocusedRowHandle, colID))
        Dim MyOpis As String = CStr("D: " & view.GetRowCellValue(view.FocusedRowHandle, colDOK) & " " & view.GetRowCellValue(view.FocusedRowHandle, colDATDOK) & " " & view.GetRowCellValue(view.FocusedRowHandle, colOPIS))

        Dim MyName As String = String.Empty

        If MyID <> 0 Then

            SetHourGlass(True)
            ' The upload dialog always uses the KIF document parent and reports back through
            ' UploadIztempCallback with the row ID and the new document.
            Dim frm As New DocManUploadTempForm With {.NoviOpis = MyOpis, .Vrsta = DOCPARENT.KIF, .DocID = MyID, .SetDocCallback = New SetPartnerDelegat(AddressOf UploadIztempCallback)}
            frm.ShowDialog()
            frm.Dispose()
        End If
    End Sub
    Friend Sub UploadIztempCallback(ByVal zaID As String, NoviDoc As String)
        ' Searches the grid for the row with this ID, starting at row 0. When no row matches, R is
        ' negative and nothing is updated.
        Dim R As Integer = GView.LocateByValue(0, colID, CInt(zaID))
        Dim strNoviExt As String = IO.Path.GetExtension(NoviDoc)

        If R >= 0 Then

            Select Case LCase(strNoviExt)
                Case ".doc", ".docx"
                    GView.SetRowCellValue(R, colDOCFLAG, DOCFLAGS.WORD)
                Case ".xls", ".xlsx"
                    GView.SetRowCellValue(R, colDOCFLAG, DOCFLAGS.EXCEL)
                Case ".pdf"
                    GView.SetRowCellValue(R, colDOCFLAG, DOCFLAGS.PDF)
                Case ".jpg", ".png"
                    GView.SetRowCellValue(R, colDOCFLAG, DOCFLAGS.IMAGE)
                Case ".zip", ".rar"
                    GView.SetRowCellValue(R, colDOCFLAG, DOCFLAGS.ZIP)
                Case Else
                    GView.SetRowCellValue(R, colDOCFLAG, DOCFLAGS.OTHER)
            End Select


            GView.SetRowCellValue(R, colGKM_DDC, NoviDoc)

        End If

    End Sub
    Private Sub cm_New_Multi_Click(sender As Object, e As EventArgs) Handles cm_New_Multi.Click
        Dim view As ColumnView = CType(GCC.FocusedView, ColumnView)
        Dim MyName As String = ""
        If view.RowCount > 0 Then
            ' Hands the whole bound table to BrowseMulti. An error result is shown with its
            ' six-character "ERROR:" prefix removed and no reload; any other result reloads the
            ' grid.
            MyName = classDocumentManager.BrowseMulti(1, CType(GCC.DataSource, DataTable))

            If Not String.IsNullOrWhiteSpace(MyName) Then
                If MyName.StartsWith("ERROR:") Then
                    WarningMessage(MyName.Substring(6))
                    Exit Sub
                Else
                    PopulateGW()
                End If
            Else
                PopulateGW()

            End If


        End If
    End Sub

    Private Sub cm_brisi_Click(sender As Object, e As EventArgs) Handles cm_brisi.Click
        Dim view As ColumnView = CType(GCC.FocusedView, ColumnView)
        Dim MyDocRef As String = CStr(view.GetRowCellValue(view.FocusedRowHandle, colGKM_DDC))
        If Not String.IsNullOrWhiteSpace(MyDocRef) Then
            Dim strOwnerType As String

            ' The reference is split at its first "/" into an owner type and the remaining
            ' document reference.
            Dim Position As Integer = MyDocRef.IndexOf("/")
            strOwnerType = MyDocRef.Substring(0, Position)

            Dim strNewDocRef As String = MyDocRef.Substring(Position + 1)
            MyDocRef = String.Empty

            MyDocRef = classDocumentManager.DeleteDocument(strOwnerType, strNewDocRef)
            ' An empty return from DeleteDocument counts as success, and the row's reference and
            ' icon are then cleared.
            If String.IsNullOrWhiteSpace(MyDocRef) Then
                view.SetRowCellValue(view.FocusedRowHandle, colGKM_DDC, String.Empty)

                view.SetRowCellValue(view.FocusedRowHandle, colDOCFLAG, DOCFLAGS.EMPTY)
            End If
        End If
    End Sub

    Private Sub cm_sumnjivi_Click(sender As Object, e As EventArgs) Handles cm_sumnjivi.Click
        ' The mode stays on, so every later Snimi also recolours the grid.
        isBojaMode = True

        ObojiSumnjive()


    End Sub

    Private Sub ObojiSumnjive()

        Dim i As Integer
        Dim Iznos As Decimal = 0
        Dim PDV1 As Decimal = 0
        Dim PDV2 As Decimal = 0
        Dim PDV3 As Decimal = 0
        Dim MyBoja As Integer = 0

        ' Walks every visible row handle, so rows hidden by a filter keep their old flag.
        For i = 0 To GView.RowCount - 1
            Iznos = CDec(GView.GetRowCellValue(i, colIZNOS))
            PDV1 = CDec(GView.GetRowCellValue(i, colPDV1))
            PDV2 = CDec(GView.GetRowCellValue(i, colPDV2))

            If MyPosiljalac = "KIF" Then
                PDV3 = 0
            Else
                PDV3 = CDec(GView.GetRowCellValue(i, colPDV3))
            End If

            MyBoja = 0

            ' For KIF, a row whose IZNOS equals PDV1 is flagged if PDV2 is non-zero. Otherwise
            ' PDV2 must be within 0.02 of 17% of PDV1. For example, PDV1 100 with PDV2 17.05
            ' differs by 0.05 and is flagged.
            If MyPosiljalac = "KIF" Then
                If Iznos = PDV1 Then
                    If Not PDV2 = 0 Then
                        MyBoja = 1
                    End If
                Else
                    If Math.Abs((PDV1 * 17 / 100) - PDV2) > 0.02D Then
                        MyBoja = 1
                    End If
                End If

            Else
                ' For KUF the amounts must sum: IZNOS 117, PDV1 100, PDV2 16.97 and PDV3 0 leave
                ' 0.03, which exceeds 0.02 and flags the row.
                If Iznos = PDV1 Then
                    If Not (PDV2 + PDV3) = 0 Then
                        MyBoja = 1
                    End If
                Else
                    If Math.Abs((Iznos - PDV1 - (PDV2 + PDV3))) > 0.02D Then
                        MyBoja = 1
                    End If
                End If

            End If


            ' Only rows that passed the amount checks can get flag 2, which marks a book name
            ' starting with "-".
            If MyBoja = 0 AndAlso GView.GetRowCellValue(i, colKnjigaNaziv).ToString.StartsWith("-") Then
                MyBoja = 2
            End If

            GView.SetRowCellValue(i, colBoja, MyBoja)

        Next


    End Sub

    Private Sub GView_RowStyle(sender As Object, e As RowStyleEventArgs) Handles GView.RowStyle
        ' Leaves the default appearance untouched while isLoadingBoje is set.
        If isLoadingBoje Then Exit Sub

        Dim S As Short = 0


        ' Negative row handles are skipped because they do not point to data rows that carry a
        ' colBoja value.
        If e.RowHandle >= 0 Then

            S = CShort(GView.GetRowCellValue(e.RowHandle, colBoja))

            ' Flag 1 paints the row salmon, flag 2 gold, and any other value white.
            If S = 1 Then
                e.Appearance.BackColor = Color.LightSalmon
                e.Appearance.BackColor2 = Color.LightSalmon

            ElseIf S = 2 Then
                e.Appearance.BackColor = Color.Gold
                e.Appearance.BackColor2 = Color.Gold
            Else

                e.Appearance.BackColor = Color.White
                e.Appearance.BackColor2 = Color.White
            End If
        End If

    End Sub
End Class
