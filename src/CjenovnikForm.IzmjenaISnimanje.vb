' Holds the price-list form's actions on the focused or checked grid rows. Prenesi passes the
' focused article to one of two callbacks, and Vrati sends every checked row of GCVrati back
' through classCjenovnik. Izmjeni loads one price record into the editors and locks the window,
' and Snimi later writes those editors into the shared classCjenovnik.cacheSkladCijene row. The
' two calls share clCjenovnik and myRowIndex, so Snimi needs a prior Izmjeni. Brisi deletes the
' selected rows on the server and then from the cache, and the CalcEdit focus and validation
' handlers recompute related price fields whenever one of them changes.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList.Nodes
Partial Public Class CjenovnikForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Vracanje artikla u skladiste "
    ''' <summary>
    ''' Does nothing without a focused data row. Both callbacks may fire, and each one that is set
    ''' closes the dialog with OK.
    ''' </summary>
    Private Sub Prenesi()
        If GView.FocusedRowHandle >= 0 Then
            Dim SKCIFRA As String, ARTNAZ As String, ARTJM As String, ARTKATBR As String, iVrstaArtikla As Short
            Dim ARTNAZVJM As String, sVrstaArtikla As String
            ARTNAZ = GView.GetRowCellValue(GView.FocusedRowHandle, colART_NAZIV).ToString
            sVrstaArtikla = GView.GetRowCellValue(GView.FocusedRowHandle, colART_VRSTA).ToString
            ARTKATBR = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colART_KATBR).ToString)
            ARTJM = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colART_JM).ToString)
            Dim ARTPak As Decimal = NullToNula(GView.GetRowCellValue(GView.FocusedRowHandle, colART_PAKOVANJE).ToString)
            Dim SKCOPIS As String = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colSKC_OPIS).ToString)
            ARTNAZVJM = String.Empty
            ' The kind text is matched against LR results for 346, 347 and 348, and any other text
            ' falls back to 346.
            Select Case sVrstaArtikla
                Case LR(346, -1)
                    iVrstaArtikla = 346
                Case LR(347, -1)
                    iVrstaArtikla = 347
                Case LR(348, -1)
                    iVrstaArtikla = 348
                Case Else
                    iVrstaArtikla = 346
            End Select
            SKCIFRA = GView.GetRowCellValue(GView.FocusedRowHandle, colSKC_SIFRA).ToString

            If _SetArtikalCallBack IsNot Nothing Then
                _SetArtikalCallBack.Invoke(SKCIFRA, ARTNAZ, 0)
                DialogResult = DialogResult.OK
            End If
            ' The display text is built in steps. For name "Vijak", unit "kom", catalogue "A1",
            ' package 10 formatted with gK = 0 and description "x", it becomes "Vijak (kom) - A1
            ' #10# ..:x:..". Empty unit, catalogue or description parts are left out, but the
            ' #package# part is always added.
            If _SetArtikalPuniCallBack IsNot Nothing Then
                ARTNAZVJM = ARTNAZ
                If Not String.IsNullOrWhiteSpace(ARTJM) Then
                    ARTNAZVJM = ARTNAZ & " (" & ARTJM & ")"
                End If
                If Not String.IsNullOrWhiteSpace(ARTKATBR) Then
                    ARTNAZVJM = ARTNAZVJM & " - " & ARTKATBR
                End If
                ARTNAZVJM = ARTNAZVJM & " #" & FormatNumber(ARTPak, gK) & "#"
                If Not String.IsNullOrWhiteSpace(SKCOPIS) Then
                    ARTNAZVJM = ARTNAZVJM & " ..:" & SKCOPIS & ":.."
                End If
                _SetArtikalPuniCallBack.Invoke(SKCIFRA, ARTKATBR, ARTNAZ, ARTJM, iVrstaArtikla, ARTNAZVJM, SKCOPIS)
                DialogResult = DialogResult.OK

            End If
        End If

    End Sub

    ''' <summary>
    ''' Collects every row of GCVrati whose CHK column is True into a table of warehouse, code and
    ''' warehouse kind. It sends that table to VratiArtikalCjenovniku, queues a refresh of the
    ''' active prices and reloads the grid.
    ''' </summary>
    Private Sub Vrati()
        Dim sifPred As String
        Dim redVrati As Integer = 0
        Dim gridGlavni As DevExpress.XtraGrid.Views.Base.ColumnView
        gridGlavni = GCVrati.FocusedView
        Dim colChkCijenovnici As DevExpress.XtraGrid.Columns.GridColumn
        colChkCijenovnici = gridGlavni.Columns("CHK")
        Dim tblSkladCijene As New DataTable("tblSkladCijene")
        With tblSkladCijene
            .Columns.Add("SKC_SKLADISTE", GetType(Int16))
            .Columns.Add("SKC_SIFRA", GetType(String))
            .Columns.Add("SKC_VS", GetType(Int16))
        End With
        SetHourGlass(True)
        gridGlavni.BeginUpdate()
        Do
            ' LocateByValue searches from the given handle onward and returns Integer.MinValue
            ' when nothing more matches. With checked rows 2 and 5, the searches start at 0, 3 and
            ' 6 and find 2, 5, then MinValue, which ends the loop.
            redVrati = gridGlavni.LocateByValue(redVrati, colChkCijenovnici, True)
            If redVrati = Integer.MinValue Then
                redVrati = 0
                Exit Do
            End If
            sifPred = gridGlavni.GetRowCellValue(redVrati, "ART_SIFRA")
            Dim newRow As DataRow = tblSkladCijene.NewRow
            newRow("SKC_SKLADISTE") = curSklad
            newRow("SKC_SIFRA") = sifPred
            newRow("SKC_VS") = _VrstaSkladista
            tblSkladCijene.Rows.Add(newRow)
            redVrati += 1
        Loop
        ' A failure here is only shown as a warning. The refresh and the grid reload below still
        ' run.
        Try
            clCjenovnik = New classCjenovnik
            clCjenovnik.VratiArtikalCjenovniku(tblSkladCijene, 0)
            clCjenovnik.Dispose()
        Catch ex As Exception
            WarningMessage(ex.Message)
        End Try
        Try
            SetHourGlass(True)
            classCjenovnik.QueueSkladCijene_Stream_AktivniRefresh(curSklad)
            tblSkladCijene.Dispose()
        Catch ex As Exception
            WarningMessage(ex.ToString)
        End Try
        gridGlavni.EndUpdate()
        PopulateGrid()
        LockBasicWindow(False)
        SetHourGlass(False)
    End Sub

#End Region

#Region " Izmjena Pregleda "
    ''' <summary>
    ''' Fills the edit panel from the focused row's price record and locks the rest of the window
    ''' until Snimi succeeds.
    ''' </summary>
    Private Sub Izmjeni()
        If btnIzmjeni.Enabled = False Then
            Exit Sub
        End If
        Dim strSifra As String
        If GView.FocusedRowHandle >= 0 Then
            ClearFields()
            strSifra = GView.GetRowCellValue(GView.FocusedRowHandle, colSKC_SIFRA).ToString
            Dim sngSKLID As Short = GView.GetRowCellValue(GView.FocusedRowHandle, colSKC_SKLADISTE)
            Dim curNode As TreeListNode
            ' The warehouse's tree node gives the rights level. A missing node leaves the level at
            ' 0, so editing is refused just as for any level below 2.
            curNode = TLV.FindNodeByFieldValue("SKL_ID", sngSKLID)
            Dim sngVrstapravaMaterijal As Short = 0
            If curNode IsNot Nothing Then
                sngVrstapravaMaterijal = curNode.GetValue(tlvVrstaPrava)
            End If
            If sngVrstapravaMaterijal < 2 Then
                WarningMessage(LR(2169, -1))
                Exit Sub
            End If
            LockBasicWindow(True)
            ' Remembered so Snimi can re-select this row after saving.
            myRowIndex = GView.FocusedRowHandle
            clCjenovnik = New classCjenovnik(strSifra, sngSKLID, _VrstaSkladista)
            With clCjenovnik
                ceNC.EditValue = FMDec(.NC, gNC)
                ceCijenaBez.EditValue = FMDec(.CijenaBez, gZ)
                ceCijenaSa.EditValue = FMDec(.CijenaSa, 2)
                cePorezPos.EditValue = FMDec(.TAR_POSTO, 2)
                ceMinKol.EditValue = FMDec(.MinKol, gK)
                ceMaxKol.EditValue = FMDec(.MaxKol, gK)
                deAtraktivanOd.EditValue = MinDatumToNothing(.AtraktivanOd)
                deAtraktivanDo.EditValue = MinDatumToNothing(.AtraktivanDo)
                txtOpis.Text = .Opis
                ceAktivno.Checked = .Aktivno
                ' Kept so Snimi can tell whether Aktivno was switched on during this edit.
                _OldAktivno = .Aktivno
                ceHappyHour.Checked = BitUBoolean(.HappyHour)
                ceApotekaCijenaBez.EditValue = FMDec(.POS_APOTEKACIJENABEZ, gZ)
                ceudioZavoda.EditValue = FMDec(.POS_UDIOZAVODA, gZ)
                ceMarza.EditValue = FMDec(.MarzaIzracunata, gZ)
                ceMarzaPos.EditValue = FMDec(.MarzaPosizracunata, gZ)
                cePorez.EditValue = FMDec(.PorezIzracunat, gZ)
                ceMinMarza.EditValue = FMDec(NullToNula(.MinMarza), gZ)
                deRok.EditValue = MinDatumToNothing(.SKC_ROKDATUM)
                ceDozvoljeniUlazi.Checked = .Web_IDE
                GCStavka.Text = .Naziv
            End With
            ceNC.Focus()
            txtRabbit.Visible = False
        End If
    End Sub
#End Region

#Region " Printanje "
    ''' <summary>
    ''' The footer text is the user's first name and surname initial, plus the current time when the
    ''' firm prints dates on documents.
    ''' </summary>
    Private Sub Printaj()
        Dim FirmaNaslov As String = "Line.System - " & GetFirma.FirmaIme
        Dim NaslovForme As String = Text
        Dim DesnoFooter As String = My.Application.Info.Copyright
        Dim LijevoFooter As String = "[Page # of Pages #]"
        Dim SredinaFooter As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima = True Then
            SredinaFooter = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            SredinaFooter = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
        Dim hf As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponent1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        hf.Header.Content.Clear()
        hf.Footer.Content.Clear()
        ' "[Page # of Pages #]" is a DevExpress page-info placeholder that is filled in at render
        ' time.
        hf.Footer.Content.AddRange(New String() {DesnoFooter, LijevoFooter, SredinaFooter})
        ' The document must be created before the preview, so the new footer content is used.
        PrintableComponent1.CreateDocument()
        PrintableComponent1.ShowRibbonPreview(LookAndFeel)

    End Sub

    ''' <summary>
    ''' Saves the printable component as an XLS file at a path the user picks. Cancelling the dialog
    ''' exports nothing.
    ''' </summary>
    Private Sub Printaj_Excel()
        Dim FAJLime As String = System.IO.Path.GetTempPath & "\Export.xls"
        Dim Temppath As String = ""
        Dim dlg As New SaveFileDialog
        dlg.DefaultExt = "XLS"
        dlg.Filter = "XLS Files (*.XLS)|*.XLS"
        dlg.Title = "Save Excel File"
        dlg.AddExtension = True
        dlg.OverwritePrompt = True
        dlg.FileName = System.IO.Path.GetFileName(FAJLime)

        Cursor.Current = Cursors.Default
        If dlg.ShowDialog = DialogResult.OK Then
            Temppath = dlg.FileName
            PrintableComponent1.CreateDocument()
            Dim options As New DevExpress.XtraPrinting.XlsExportOptions()
            ' RawDataMode exports cell data rather than the printed layout.
            options.RawDataMode = True
            PrintableComponent1.ExportToXls(Temppath, options)
        End If
    End Sub

    ''' <summary>
    ''' The title is centred in a box that starts a quarter of the page width plus 40 in and is half
    ''' the page wide. On an 800-unit page that box runs from 240 to 640. The firm name sits
    ''' top-left in a 150×25 box.
    ''' </summary>
    Private Sub PrintableComponent1_CreateReportHeaderArea(ByVal sender As Object, ByVal e As CreateAreaEventArgs) Handles PrintableComponent1.CreateReportHeaderArea
        Dim tb As TextBrick = e.Graph.DrawString(Text, Color.Navy, New RectangleF((CLng(e.Graph.ClientPageSize.Width) \ 4) + 40, 0, CLng(e.Graph.ClientPageSize.Width) \ 2, 40), BorderSide.None)
        tb.Font = New Font("Tahoma", 14, FontStyle.Bold)
        tb.StringFormat = New BrickStringFormat(StringAlignment.Center)
        Dim tb2 As TextBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), BorderSide.None)
        tb2.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
        tb2.StringFormat = New BrickStringFormat(StringAlignment.Near)
    End Sub

#End Region

#Region " Brisi "
    ''' <summary>
    ''' Uses the same rights check as Izmjeni, with the warehouse taken from the focused row. Every
    ''' selected row is then deleted under that single warehouse ID.
    ''' </summary>
    Private Sub Brisi()
        If btnBrisi.Enabled = False Then
            Exit Sub
        End If
        If GView.FocusedRowHandle >= 0 Then
            Dim strSifra As String
            strSifra = GView.GetRowCellValue(GView.FocusedRowHandle, colSKC_SIFRA).ToString
            Dim sngSKLID As Short = GView.GetRowCellValue(GView.FocusedRowHandle, colSKC_SKLADISTE)
            Dim sngVrstapravaMaterijal As Short = 0
            Dim curNode As TreeListNode
            curNode = TLV.FindNodeByFieldValue("SKL_ID", sngSKLID)
            If curNode IsNot Nothing Then
                sngVrstapravaMaterijal = curNode.GetValue(tlvVrstaPrava)
            End If
            If sngVrstapravaMaterijal < 2 Then
                WarningMessage(LR(2169, -1))
                Exit Sub
            End If
            myRowIndex = GView.FocusedRowHandle

            Dim brojac As Integer = GView.SelectedRowsCount
            ' One selected row gets a prompt naming its code and article, several rows get a
            ' generic prompt, and a No answer stops the delete.
            If strSifra <> "" Then
                If brojac = 1 Then
                    ShowYesNo(LR(2362, -1) & " " & strSifra & " - " & GView.GetFocusedRowCellValue(colART_NAZIV), "", LR(21, -1), False)
                ElseIf brojac > 1 Then
                    ShowYesNo(LR(1469, -1), "", LR(21, -1), False)
                End If
                If gYesNo = ENUM_YES_NO.NO Then Exit Sub
            End If
            strSifra = String.Empty
            'Build a list of ID's.
            Dim nl As Integer
            ' Joins the codes of all selected rows into one comma-separated string for a single
            ' Brisi call, for example "A1,B7,C3".
            For Each rhandle As Integer In GView.GetSelectedRows
                nl = rhandle
                If String.IsNullOrEmpty(strSifra) Then
                    strSifra = GView.GetRowCellValue(nl, colSKC_SIFRA)
                Else
                    strSifra = strSifra & "," & GView.GetRowCellValue(nl, colSKC_SIFRA)
                End If
            Next

            Dim strError As String = String.Empty
            Dim strErrorLocal As String = String.Empty
            ' An empty returned string means success. Only then are the cache rows removed.
            strError = classCjenovnik.Brisi(strSifra, sngSKLID)
            'za obrisane redove ge grida obrisi datarow iz rows .remove
            strSifra = GView.GetRowCellValue(GView.FocusedRowHandle, colSKC_SIFRA).ToString
            If String.IsNullOrEmpty(strError) Then
                ' The selection is walked from the last index to the first. Each handle is mapped
                ' to its DataRow and removed from the shared cache table.
                For index As Integer = GView.SelectedRowsCount - 1 To 0 Step -1
                    Dim rowHandle As Integer = GView.GetSelectedRows()(index)
                    Dim rowDataRow As DataRow = GView.GetDataRow(rowHandle)
                    classCjenovnik.cacheSkladCijene.Rows.Remove(rowDataRow)
                Next

                classCjenovnik.cacheSkladCijene.AcceptChanges()

                ' The XML cache is rewritten after every successful delete, even when no rows
                ' remain.
                WriteCacheXML_Async(classCjenovnik.cacheSkladCijene, "tblSkladCijene", Now)
            End If

            ' After a delete the same index is re-selected when no row filter is set, and the
            ' previous index when a filter is set. Index 0 is skipped.
            If myRowIndex > 0 And dvMain.Count > 0 Then
                If dvMain.RowFilter = "" Then
                    GView.SelectRow(myRowIndex)
                Else
                    GView.SelectRow(myRowIndex - 1)
                End If
            End If
        End If

    End Sub

#End Region

#Region " Snimi "
    ''' <summary>
    ''' Relies on Izmjeni having set clCjenovnik and myRowIndex. The cache row is found by its key
    ''' of warehouse then code.
    ''' </summary>
    Private Sub Snimi()
        Dim redCijene As DataRow
        redCijene = classCjenovnik.cacheSkladCijene.Rows.Find(New Object() {clCjenovnik.Skladiste, clCjenovnik.Sifra})
        ' Committing first leaves the row Unchanged, so after the assignments below its state
        ' reflects only this edit.
        redCijene.AcceptChanges()
        redCijene("SKC_NC") = ceNC.EditValue
        redCijene("SKC_CIJENABEZ") = ceCijenaBez.EditValue
        redCijene("SKC_CIJENASA") = ceCijenaSa.EditValue
        redCijene("SKC_MINKOL") = ceMinKol.EditValue
        redCijene("SKC_MAXKOL") = ceMaxKol.EditValue
        ' Empty date editors are stored as DBNull rather than a date value.
        If deAtraktivanOd.EditValue = Nothing Then
            redCijene("SKC_ATRAKTIVANOD") = DBNull.Value
        Else
            redCijene("SKC_ATRAKTIVANOD") = PraznoToNothing(deAtraktivanOd.EditValue)
        End If
        If deAtraktivanDo.EditValue = Nothing Then
            redCijene("SKC_ATRAKTIVANDO") = DBNull.Value
        Else
            redCijene("SKC_ATRAKTIVANDO") = PraznoToNothing(deAtraktivanDo.EditValue)
        End If
        redCijene("SKC_OPIS") = txtOpis.Text
        redCijene("SKC_AKTIVNO") = ceAktivno.Checked
        redCijene("SKC_HAPPYHOUR") = BooleanUBit(ceHappyHour.Checked)
        redCijene("SKC_WEB_IDE") = ceDozvoljeniUlazi.Checked
        redCijene("SKC_POS_APOTEKACIJENABEZ") = ceApotekaCijenaBez.EditValue
        redCijene("SKC_POS_UDIOZAVODA") = ceudioZavoda.EditValue
        redCijene("SKC_MINMARZA") = ceMinMarza.EditValue
        If deRok.Text = "" Then
            redCijene("SKC_ROKDATUM") = DBNull.Value
        Else
            redCijene("SKC_ROKDATUM") = deRok.EditValue
        End If
        ' The row is saved without rewriting the XML cache. Only on success are the row
        ' re-focused, clCjenovnik disposed and the window unlocked. On failure the panel stays
        ' locked for another try.
        If classCjenovnik.SnimiBezWriteXML(redCijene) Then
            GView.SelectRow(myRowIndex)
            GView.FocusedRowHandle = myRowIndex
            ' The article's active status is refreshed only when Aktivno changes from off to on,
            ' not when it is switched off.
            If _OldAktivno <> ceAktivno.Checked AndAlso ceAktivno.Checked = True Then
                classArtikal.OsvjeziStatusAktivnoUArtiklu(clCjenovnik.Sifra)
            End If
            clCjenovnik.Dispose()
            Sviraj("STAVKA")
            LockBasicWindow(False)
        End If
    End Sub
#End Region

#Region "TEXTKontrole_GOTFocus"
    Private Sub TEXTKontrole_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cePorez.GotFocus, cePorezPos.GotFocus, ceMaxKol.GotFocus, ceMinKol.GotFocus, deAtraktivanDo.GotFocus, deAtraktivanOd.GotFocus, txtOpis.GotFocus, ceudioZavoda.GotFocus, ceApotekaCijenaBez.GotFocus, deRok.GotFocus
        'ovo je selektiralo sve tekstove , EditValue jer selectallnije definirano za odredjena editva (doublesmanira itd)
        sender.SelectAll()
    End Sub
    ''' <summary>
    ''' Stores the value the field had on entry. Textovi_Validating compares against it, so
    ''' recalculation runs only when the user actually changed the number.
    ''' </summary>
    Private Sub TextKontrolePreracunske_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ceMarza.GotFocus, ceMarzaPos.GotFocus, ceCijenaBez.GotFocus, ceCijenaSa.GotFocus, ceNC.GotFocus
        sender.SelectAll()
        oldValue = CType(sender, CalcEdit).EditValue
    End Sub

    ''' <summary>
    ''' Turns Enter into Tab on these check boxes so focus moves to the next field. Handled stops
    ''' the key from toggling or beeping.
    ''' </summary>
    Private Sub CheckEdits_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ceHappyHour.KeyPress, ceAktivno.KeyPress
        If CShort(Asc(e.KeyChar)) = Keys.Enter Then
            SendKeys.Send("{tab}")
            e.Handled = True
        End If
    End Sub
#End Region

#Region "ovo je potrebno za preracunski dio gore da se ispravno izracuna NC"
    ''' <summary>
    ''' A leading "+" raises jesamPlusNC. The next validation of a price field reads the flag and
    ''' then clears it.
    ''' </summary>
    Private Sub ceNC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ceNC.TextChanged
        If CType(sender, CalcEdit).Text.StartsWith("+") = True Then jesamPlusNC = True
    End Sub
#End Region

#Region "Energetska"
    ''' <summary>
    ''' When one price field changed, all six values are read into the shared decimals and Preracun
    ''' recomputes them from the changed field. The results are written back rounded, with the gross
    ''' price at 2 decimals.
    ''' </summary>
    Private Sub Textovi_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ceMarza.Validating, ceMarzaPos.Validating, ceCijenaBez.Validating, ceCijenaSa.Validating, ceNC.Validating
        Dim ce As CalcEdit = CType(sender, CalcEdit)
        If oldValue <> ce.EditValue Then
            'validiram da ne valida kad mu je stara ista kao nova, pa nikad nevalida
            'dodao jesam PlusNC da sccc radi plusove
            decNC = ceNC.EditValue
            ' When NC was typed with a leading "+", NC is multiplied by 1.95583 and rounded with
            ' gNC before the recalculation. For example, "+10" becomes 19.5583 before rounding.
            If jesamPlusNC = True Then decNC = FMDec(decNC * 1.95583D, gNC)
            decMarzaPos = ceMarzaPos.EditValue : decMarza = ceMarza.EditValue : decCijenaBez = ceCijenaBez.EditValue : decPorezPos = cePorezPos.EditValue : decPorez = cePorez.EditValue : decCijenaSa = ceCijenaSa.EditValue
            Preracun(CType(sender, CalcEdit))
            ceNC.EditValue = CDec(FormatNumber(decNC, gNC))
            ceMarzaPos.EditValue = CDec(FormatNumber(decMarzaPos, gZ))
            ceMarza.EditValue = CDec(FormatNumber(decMarza, gZ))
            ceCijenaBez.EditValue = CDec(FormatNumber(decCijenaBez, gZ))
            cePorez.EditValue = CDec(FormatNumber(decPorez, gZ))
            ceCijenaSa.EditValue = CDec(FormatNumber(decCijenaSa, 2))
            jesamPlusNC = False
        End If
    End Sub
#End Region


End Class
