' Part of the price-list form: it sets the captions, builds a tree of warehouses, and filters a
' grid of prices for the warehouse the user focuses in that tree. PopulateTLV_Ext loads and
' filters the warehouse table, then hands binding to UpdateTLVThreadSafe on the tree's thread;
' that method sets curSklad and calls PopulateGrid, which re-filters the shared DataView dvMain
' over classCjenovnik.cacheSkladCijene. InicijalizacijaDVzaGRID must create dvMain before any
' PopulateGrid call. btnVrati switches the form into a locked restore mode that lists deleted
' items in GCVrati; isLockedWindow and isVrati then decide what btnPrintaj and btnIzlaz do.
' isLoading lets focus changes in the tree be ignored while loading or closing.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports LineWin.modMain
Imports DevExpress.LookAndFeel
Partial Public Class CjenovnikForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sets the text of the form, buttons, grid columns and edit labels. Only _VrstaSkladista
    ''' values 1, 2 and 3 set the title, the lblNC text and the warehouse column caption; any other
    ''' value leaves those three unchanged.
    ''' </summary>
    Private Sub Resursi()
        Select Case _VrstaSkladista
            Case 1
                Me.Text = LR(1084, -1) 'Cjenovnik
                lblNC.Text = LR(1081, -1) '"Nabavna"
                colSKC_SKLADISTE.Caption = LR(1040, -1)
            Case 2
                Me.Text = LR(1085, -1) 'Cjenovnik Usluga
                lblNC.Text = LR(1081, -1) '"Nabavna"
                colSKC_SKLADISTE.Caption = LR(1041, -1)
            Case 3
                Me.Text = LR(1547, -1) 'Cjenovnik Ugostiteljstva
                lblNC.Text = LR(1940, -1) ' "Cij. Turopr."
                colSKC_SKLADISTE.Caption = LR(1040, -1)
        End Select

        btnNovi.Text = LR(157, 0) 'nov
        btnServisi.Text = LR(214, 0) 'servisi (kopija u druga skladišta)
        btnVrati.Text = LR(519, 0) 'Vrati
        btnIzmjeni.Text = LR(158, 0) 'izmjeni
        btnBrisi.Text = LR(159, 0) 'Brisi
        btnPrintaj.Text = LR(160, 0) 'printaj
        btnIzlaz.Text = LR(56, 1) 'izlaz

        GView.GroupPanelText = LR(491, -1) '"Prevucite zaglavlje kolone......"
        lblIznos.Text = LR(709, -1) '"Iznos:" 
        colSKC_SIFRA.Caption = LR(181, -1) '"Sifra"
        colART_KATBR.Caption = LR(340, -1) '"Katalog.br."
        colART_NAZIV.Caption = LR(336, -1) '"Naziv"
        colART_JM.Caption = LR(1073, -1) 'jed.mj.
        colTAR_POSTO.Caption = LR(823, -1) & " %"
        colSKC_NC.Caption = LR(1081, -1) 'Nabavna cijena"
        colSKC_CIJENABEZ.Caption = LR(1995, -1) '"Bez poreza"
        colSKC_CIJENASA.Caption = LR(1998, -1) '"Sa porezom"
        colSKC_AKTIVNO.Caption = LR(1920, -1) '"Aktivno"
        colSKC_MINKOL.Caption = LR(1082, -1) '"Min. kol."
        colSKC_MAXKOL.Caption = LR(1083, -1) '"Maks. kol."
        colSKC_ATRAKTIVANOD.Caption = LR(1079, -1) '"Atraktivan od"
        colSKC_ATRAKTIVANDO.Caption = LR(1080, -1) '"Atraktivan do"
        ' This column caption is a fixed literal, while the matching check box on the edit panel
        ' takes its text from LR(2123, -1).
        colSKC_HAPPYHOUR.Caption = "Happy Hour"

        colSKC_POS_UDIOZAVODA.Caption = LR(2142, -1) '"Udio zavoda"
        colSKC_POS_APOTEKACIJENABEZ.Caption = LR(1394, -1) & "/" & LR(1415, -1) '"Apoteka cijena bez"
        colSKC_OPIS.Caption = LR(337, -1) '"Opis"
        colGRUPA.Caption = LR(341, -1) & " (F9)" '"Grupa"
        colKategorija.Caption = LR(1125, -1) '"Podgrupa"
        colProizvodjac.Caption = LR(344, -1) '"Proizvođač"
        colUvoznik.Caption = LR(1908, -1) '"Uvoznik"
        colZemljaPorijekla.Caption = LR(2306, -1) '"Zemlja porij."
        colART_VRSTA.Caption = LR(350, -1) '"Vrsta artikla"
        colART_PAKOVANJE.Caption = LR(2037, -1) '"Pakovanje"
        colSKC_MINMARZA.Caption = LR(1235, -1) '"Min. marža"
        colART_MARKA.Caption = LR(436, -1) & " (F10)" '"Marka"
        colART_RANG.Caption = LR(437, -1) & " (F11)" '"Rang."
        colART_ZAMJENSKI.Caption = LR(2636, -1) & " (F12)" '"Zamjenski"
        colART_CARINSKATARIFA.Caption = LR(1649, -1) '"Car. tarifa"
        colSKC_ROKDATUM.Caption = LR(1663, -1) '"Rok"
        colART_DATUMPRIJAVE.Caption = LR(3083, -1) '"Prijava"
        colSKC_WEB_IDE.Caption = LR(3248, -1) '"DozvUlazi"


        lblMarza.Text = LR(1035, -1) '"Marza" 
        lblCijenaBez.Text = LR(1995, -1) '"Bez poreza"
        lblPorez.Text = LR(823, -1) '"Porez"
        lblCijenaSa.Text = LR(1998, -1) '"Sa porezom"
        lblMinKol.Text = LR(1082, -1) '"Min. kol."
        lblMaxKol.Text = LR(1083, -1) '"Maks. kol."
        lblAtraktivanOd.Text = LR(1079, -1) '"Atraktivan od"
        lblAtraktivanDo.Text = LR(1080, -1) '"Atraktivan do"
        lblOpis.Text = LR(337, -1) & "/" & LR(2237, -1) 'Opis/Info
        ceAktivno.Text = LR(1920, -1) '"Aktivno"
        ceHappyHour.Text = LR(2123, -1) '"Happy Hour"
        ' GetFirma().DomVal is appended after a space, so the label shows the amount's unit next
        ' to its name.
        lblUdioZavoda.Text = LR(2142, -1) & " " & GetFirma().DomVal
        lblApotekaCijenaBez.Text = LR(1394, -1) & "/" & LR(1415, -1) & " " & GetFirma().DomVal
        lblMinMarza.Text = LR(1235, -1) & " %"
        lblRok.Text = LR(1663, -1)

        ceDozvoljeniUlazi.Text = LR(3248, -1) & " (šperovanje)"

        colVratiART_KATBR.Caption = LR(340, -1) '"Katalog.br."
        colVratiART_NAZIV.Caption = LR(336, -1) '"Naziv"
        colVratiART_SIFRA.Caption = LR(181, -1) '"Sifra"

    End Sub
    ''' <summary>
    ''' Opens ArtikliForm modally with PozvanIzCjenovnika set and ArtikliCallback attached; Using
    ''' disposes that form once ShowDialog returns.
    ''' </summary>
    Private Sub btnNovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovi.Click
        Using f As New ArtikliForm
            f.PozvanIzCjenovnika = True
            f.SetCjenovnikCallBack = AddressOf Me.ArtikliCallback
            f.ShowDialog(Me)
        End Using
    End Sub
    ''' <summary>
    ''' Passes the item chosen in ArtikliForm on to _SetArtikalPuniCallBack. When that delegate is
    ''' Nothing, nothing happens. Otherwise DialogResult becomes OK, which closes this form if it
    ''' was opened with ShowDialog.
    ''' </summary>
    Private Sub ArtikliCallback(ByVal Sifra As String, ByVal KatBr As String, ByVal Naziv As String, ByVal JM As String, ByVal Vrsta As Short, ByVal NazivZaLablu As String, ByVal LokacijaOpis As String)

        If _SetArtikalPuniCallBack IsNot Nothing Then
            _SetArtikalPuniCallBack(Sifra, KatBr, Naziv, JM, Vrsta, NazivZaLablu, LokacijaOpis)
            Me.DialogResult = DialogResult.OK
        End If

    End Sub
    ''' <summary>
    ''' Opens CjenovnikServisiForm as a non-modal MDI child for the warehouse of the focused row. It
    ''' does nothing on an empty grid, when no row is focused (Int32.MinValue) or when the
    ''' auto-filter row is focused.
    ''' </summary>
    Private Sub btnServisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServisi.Click
        Dim mojeSkladisteFiltera As Integer = -1
        Dim rowHandle As Integer

        If GView.RowCount = 0 Then
            Exit Sub
        End If

        rowHandle = CType(GView, DevExpress.XtraGrid.Views.Base.ColumnView).FocusedRowHandle
        If rowHandle = Int32.MinValue Or rowHandle = GridControl.AutoFilterRowHandle Then
            Exit Sub
        End If

        ' A group row has no cell values of its own, so the warehouse is read from its first child
        ' row (child index 0).
        If GView.IsGroupRow(rowHandle) Then
            mojeSkladisteFiltera = CInt(GView.GetRowCellValue(GView.GetChildRowHandle(rowHandle, 0), colSKC_SKLADISTE).ToString)
        Else
            mojeSkladisteFiltera = CInt(GView.GetRowCellValue(rowHandle, colSKC_SKLADISTE).ToString)
        End If

        ' The stale-price warning only informs the user. The copy form still opens afterwards. And
        ' evaluates both operands, which is harmless here because both are plain values.
        If (SkladisteCijena <> 0) And gCIJENENISUOSVJEZENE Then
            If (SkladisteCijena = mojeSkladisteFiltera) Then
                WarningMessage("Mijenjali ste cijene kroz 'Cjenovnike dobavljača' ovdje sada prvo pokrenite REFRESH opciju jer vam prikazani cjenovnik nije ažuriran i sve akcije kopiranja sa ovog skladišta mogu kopirati pogrešne cijene na ostala skladišta!")
            End If
        End If

        Dim cj As New CjenovnikServisiForm With {.MdiParent = Me.MdiParent, .mySkladiste = CShort(mojeSkladisteFiltera), .myVS = CType(_VrstaSkladista, VrsteSkladista)}
        cj.Show()
    End Sub
    ''' <summary>
    ''' Enters restore mode for deleted items. It first finds the warehouse, then reads the access
    ''' level (tlvVrstaPrava) from that warehouse's tree node, and only proceeds when that level is
    ''' 2 or more.
    ''' </summary>
    Private Sub btnVrati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVrati.Click
        Dim mojeSkladisteFiltera As Short = -1
        Dim focNode As DevExpress.XtraTreeList.Nodes.TreeListNode = Nothing
        Dim vp As Short = 0 '0=vlasnik, 2=lager, 4=general manager, 6=saradnik

        ' With an empty grid, the warehouse comes from the tree, but only when the focused node is
        ' a selected leaf. Otherwise mojeSkladisteFiltera stays -1 and vp stays 0.
        If GView.RowCount = 0 Then
            If TLV.FocusedNode IsNot Nothing Then
                focNode = TLV.FocusedNode
            End If
            If focNode IsNot Nothing AndAlso focNode.HasChildren = False Then
                If focNode.Selected = True Then
                    mojeSkladisteFiltera = CShort(focNode.GetValue(tlvSKL_ID))
                    vp = CShort(focNode.GetValue(tlvVrstaPrava))
                End If
            End If
        Else
            Dim rowHandle As Integer
            rowHandle = CType(GView, DevExpress.XtraGrid.Views.Base.ColumnView).FocusedRowHandle
            If rowHandle = Int32.MinValue Then
                Exit Sub
            End If
            If GView.IsGroupRow(rowHandle) Then
                mojeSkladisteFiltera = CShort(GView.GetRowCellValue(GView.GetChildRowHandle(rowHandle, 0), colSKC_SKLADISTE))
            ElseIf rowHandle = GridControl.AutoFilterRowHandle Then
                mojeSkladisteFiltera = CShort(GView.GetRowCellValue(0, colSKC_SKLADISTE))
            Else
                mojeSkladisteFiltera = CShort(GView.GetRowCellValue(rowHandle, colSKC_SKLADISTE))
            End If
            ' If no tree node has this SKL_ID, vp keeps its initial value of 0 and the access
            ' check below rejects the request.
            focNode = TLV.FindNodeByFieldValue("SKL_ID", mojeSkladisteFiltera)
            If focNode IsNot Nothing Then
                vp = CShort(focNode.GetValue(tlvVrstaPrava))
            End If
        End If
        ' For example, vp = 2 continues, while vp = 0 (also the result when no node was found)
        ' shows LR(2169, -1) and exits.
        If vp < 2 Then
            WarningMessage(LR(2169, -1))
            Exit Sub
        End If
        SetHourGlass(True)
        clCjenovnik = New classCjenovnik
        clCjenovnik.Skladiste = mojeSkladisteFiltera
        dsVrati = clCjenovnik.PopulateGridObrisanih()
        If dsVrati IsNot Nothing Then
            ' CHK is cleared in every row so that no item starts out marked for restore. Clicking
            ' the CHK column header later flips all rows together.
            For Each row As DataRow In dsVrati.Tables(0).Rows
                row("CHK") = False
            Next
            Me.GCVrati.DataSource = dsVrati.Tables(0).DefaultView
            clCjenovnik.Dispose()
            curSklad = mojeSkladisteFiltera
            ' Locked restore mode: the main grid, tree and edit panel are disabled or hidden, and
            ' btnPrintaj is relabelled so that it runs Vrati through btnPrintaj_Click.
            isLockedWindow = True
            isVrati = True
            Me.GCStavka.Visible = False
            Me.TLV.Enabled = False
            Me.GControl.Enabled = False
            Me.btnServisi.Visible = False
            Me.btnVrati.Visible = False
            Me.btnIzmjeni.Visible = False
            Me.btnBrisi.Visible = False
            Me.btnPrintaj.Enabled = True
            btnPrintaj.Text = LR(519, 0) 'Vrati
            btnIzlaz.Text = LR(15, 0)
            Me.cboOpcije.Visible = False
            ' PanelVrati is moved to (12, 12) and shown over the hidden edit area.
            Me.PanelVrati.Location = New Point(12, 12)
            Me.PanelVrati.Visible = True
            SetHourGlass(False)
        Else
            clCjenovnik.Dispose()
            SetHourGlass(False)
            WarningMessage("Ne postoje artikli za vraćanje u Cjenovnik")
        End If

    End Sub
    Private Sub btnIzmjeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub
    Private Sub btnBrisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub
    ''' <summary>
    ''' Routes one button to three actions. Locked with isVrati True runs Vrati, locked otherwise
    ''' runs Snimi, and unlocked runs Printaj.
    ''' </summary>
    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        If isLockedWindow = True Then
            'Button "VRATI U CJENOVNIK" ili "Snimi promjenu cjene" ili "KREIRAJ CJENOVNIK"
            If isVrati = True Then
                Vrati()
            Else
                Snimi()
            End If
        Else
            Printaj()
        End If
    End Sub
    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        ' In locked mode this button cancels: it disposes clCjenovnik, plays the cancel sound,
        ' unlocks the window and refreshes the button states instead of closing.
        If isLockedWindow = True Then
            clCjenovnik.Dispose()
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            ButtonsEnabled()
        Else
            ' isLoading is set before Close, so focus changes raised in the tree while closing
            ' leave TLV_FocusedNodeChanged without repopulating the grid.
            isLoading = True
            Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Loads the warehouse table for the current storage type. A Nothing or empty table returns
    ''' without binding anything, so UpdateTLVThreadSafe does not run and isLoading stays as it was.
    ''' </summary>
    Private Sub PopulateTLV_Ext()
        dtTLV = classSklad.PopulateSkladistaTLV_Cjenovnik(_VrstaSkladista, True, -1)
        If dtTLV IsNot Nothing Then
            If dtTLV.Rows.Count = 0 Then
                Exit Sub
            End If
            dvTLV = dtTLV.DefaultView
            If _FilterSkladista <> 0 Then
                ' A nonzero _FilterSkladista narrows the tree to one warehouse, e.g. 5 gives the
                ' filter "SKL_ID=5".
                dvTLV.RowFilter = "SKL_ID=" & _FilterSkladista
            Else
                dvTLV.RowFilter = ""
            End If
            dvTLV.Sort = "ID"
            ' BeginInvoke queues the binding on the thread that owns TLV and returns immediately,
            ' so the tree and grid are filled after this method ends.
            TLV.BeginInvoke(New MethodInvoker(AddressOf UpdateTLVThreadSafe))
        End If
    End Sub
    ''' <summary>
    ''' Binds the filtered warehouse view and expands every node. With more than one node it moves
    ''' focus one node forward from the default focus and takes that node's SKL_ID as curSklad. A
    ''' curSklad of 0 hides btnVrati.
    ''' </summary>
    Private Sub UpdateTLVThreadSafe()

        TLV.DataSource = dvTLV
        TLV.ExpandAll()
        If TLV.AllNodesCount > 1 Then
            TLV.MoveNext()
            Dim v As Object = TLV.FocusedNode.GetDisplayText(tlvSKL_ID)
            If v IsNot Nothing Then
                curSklad = v.ToString
            End If
            If curSklad = 0 Then
                btnVrati.Visible = False
            Else
                btnVrati.Visible = True
            End If
        Else
            ' With a single node, that node's SKL_ID is used as it is.
            curSklad = TLV.FocusedNode.GetDisplayText(tlvSKL_ID)
        End If
        ' PopulateGrid is called here directly. isLoading is cleared only afterwards, so focus
        ' changes caused by the binding and MoveNext do not trigger a second grid refresh.
        PopulateGrid()
        isLoading = False
    End Sub
    Private Sub PopulateTLV()

    End Sub
    ''' <summary>
    ''' Paints the focused node's cells in the system highlight colours even when the tree is not
    ''' the active control. e.Handled suppresses the default drawing for that node only.
    ''' </summary>
    Private Sub TLV_CustomDrawNodeCell(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.CustomDrawNodeCellEventArgs) Handles TLV.CustomDrawNodeCell
        If e.Node Is TLV.FocusedNode Then
            e.Cache.FillRectangle(SystemBrushes.Highlight, e.Bounds)
            e.Cache.DrawString(e.CellText, e.Appearance.Font, SystemBrushes.HighlightText, e.Bounds, e.Appearance.GetStringFormat)
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Skipped while isLoading is True. Otherwise it makes the new node's SKL_ID the current
    ''' warehouse, shows btnVrati only for a nonzero SKL_ID, and re-filters the grid.
    ''' </summary>
    Private Sub TLV_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TLV.FocusedNodeChanged
        If isLoading Then
            Exit Sub
        End If
        curSklad = TLV.FocusedNode.GetDisplayText(tlvSKL_ID)
        If curSklad = 0 Then
            btnVrati.Visible = False
        Else
            btnVrati.Visible = True
        End If
        PopulateGrid()
    End Sub
    ''' <summary>
    ''' Root nodes (no parent) get image 0. Child nodes get 2 when focused and 1 otherwise.
    ''' </summary>
    Private Sub TLV_GetSelectImage(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.GetSelectImageEventArgs) Handles TLV.GetSelectImage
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
    ''' Creates dvMain over the shared classCjenovnik.cacheSkladCijene table. This must run before
    ''' PopulateGrid, which only changes dvMain's RowFilter.
    ''' </summary>
    Private Sub InicijalizacijaDVzaGRID()
        SetHourGlass(True)
        dvMain = New DataView(classCjenovnik.cacheSkladCijene)
        SetHourGlass(False)
    End Sub
    ''' <summary>
    ''' Combines myFilter with the current warehouse. For example, myFilter "ART_VRSTA=1" and
    ''' curSklad 3 give "ART_VRSTA=1 AND SKC_SKLADISTE=3". curSklad 0 applies myFilter alone across
    ''' all warehouses, and an empty cache clears the filter.
    ''' </summary>
    Private Sub PopulateGrid()
        SetHourGlass(True)
        Try
            If classCjenovnik.cacheSkladCijene.Rows.Count > 0 Then
                If curSklad <> 0 Then
                    If String.IsNullOrEmpty(myFilter) Then
                        dvMain.RowFilter = "SKC_SKLADISTE=" & curSklad
                    Else
                        dvMain.RowFilter = myFilter & " AND SKC_SKLADISTE=" & curSklad
                    End If
                    If (SkladisteCijena <> 0) And gCIJENENISUOSVJEZENE Then
                        If (SkladisteCijena = curSklad) Then
                            WarningMessage("Mijenjali ste cijene kroz 'Cjenovnike dobavljača' ovdje sada prvo pokrenite REFRESH opciju jer vam prikazani cjenovnik nije ažuriran!")
                        End If
                    End If
                Else
                    dvMain.RowFilter = myFilter
                End If
            Else
                dvMain.RowFilter = ""
            End If
            GControl.DataSource = dvMain
            ' lblCount shows the number of rows that pass the filter.
            lblCount.Text = dvMain.Count
        Catch ex As Exception
            ' An exception, for example from a malformed filter expression, is shown together with
            ' myFilter. The button update and hourglass reset after the Try still run.
            MsgBox(ex.ToString & vbCrLf & myFilter)
        End Try
        ButtonsEnabled()
        SetHourGlass(False)

    End Sub
    ''' <summary>
    ''' Enter edits the focused item when VrstaPoziva is 0 and otherwise calls Prenesi. Delete calls
    ''' Brisi.
    ''' </summary>
    Private Sub GView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If VrstaPoziva = 0 Then
                    Izmjeni()
                Else
                    Prenesi()
                End If
            Case Keys.Delete
                Brisi()
        End Select
    End Sub
    Private Sub GView_RowClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If e.Button = System.Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            ' Only data rows have handles of 0 or more, so double-clicks on group rows or the
            ' auto-filter row are ignored.
            If e.RowHandle >= 0 Then
                If VrstaPoziva = 0 Then
                    Izmjeni()
                Else
                    Prenesi()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Toggles the CHK column for all rows at once. It acts only when the click hits a column but
    ''' no row, as on a header, and that column's text is "CHK". The new state is the inverse of row
    ''' 0's value; for example, row 0 False sets every row to True, whatever the other rows held.
    ''' </summary>
    Private Sub KlikKolone_ili_RowIndikatora(ByVal hi As GridHitInfo)
        Dim colName As String
        Dim currentRowHandle As Integer = hi.RowHandle
        Dim anyRowHandle As Integer = GridControl.InvalidRowHandle

        If hi.Column Is Nothing Then
            colName = "Nothing"
        Else
            colName = hi.Column.ToString
        End If
        Dim state As Boolean
        Dim gV As ColumnView = GCVrati.FocusedView
        ' InvalidRowHandle marks a hit outside any row. A click on empty space below the rows also
        ' lands here, but it has no column and falls through.
        If currentRowHandle = anyRowHandle Then
            If (colName <> "Nothing") Then
                Try

                    If colName = "CHK" Then
                        state = CType(gV.GetRowCellValue(0, hi.Column), Boolean)
                        state = Not state
                        For i = 0 To gV.RowCount - 1
                            gV.SetRowCellValue(i, hi.Column, state)
                        Next i
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            End If
        End If
    End Sub
    ''' <summary>
    ''' Converts the click point in the restore grid into hit information for the header check-all
    ''' logic.
    ''' </summary>
    Private Sub GCVrati_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GCVrati.MouseClick
        Dim vi As GridHitInfo = GVVrati.CalcHitInfo(New Point(e.X, e.Y))
        KlikKolone_ili_RowIndikatora(vi)
    End Sub
    ''' <summary>
    ''' Fills cboOpcije from an in-memory ID/Naziv table. The combo's value is the ID, not the row
    ''' position. IDs 6 to 10 and 30 exist only when GL_PRO is nonzero, so otherwise the IDs have
    ''' gaps.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim dt As New DataTable("Opcije")
        dt.Columns.Add("ID", GetType(Short))
        dt.Columns.Add("Naziv", GetType(String))
        Dim row As DataRow = dt.NewRow
        row("ID") = 0
        row("Naziv") = LR(61, -1) '"Ispis cjenovnika"
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 1
        row("Naziv") = LR(62, -1) '"Ispis etiketa za cjenovnik"
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 2
        row("Naziv") = LR(138, -1) '"Generator podataka"
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 3
        row("Naziv") = LR(161, -1) '"Ispis kataloga"
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 4
        row("Naziv") = LR(480, -1) '"Ispis inventure"
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 5
        row("Naziv") = LR(2579, -1)  'Export
        dt.Rows.Add(row)

        If GL_PRO <> 0 Then
            row = dt.NewRow
            row("ID") = 6
            row("Naziv") = "Export Symbol"
            dt.Rows.Add(row)

            row = dt.NewRow
            row("ID") = 7
            row("Naziv") = "Export Info-Kod (3)"
            dt.Rows.Add(row)

            row = dt.NewRow
            row("ID") = 8
            row("Naziv") = "Export Info-Kod (6)"
            dt.Rows.Add(row)

            row = dt.NewRow
            row("ID") = 9
            row("Naziv") = LR(2579, -1) & " (Mettler-Toledo)"
            dt.Rows.Add(row)

            row = dt.NewRow
            row("ID") = 10
            row("Naziv") = LR(2579, -1) & " (CAS-5)"
            dt.Rows.Add(row)
        End If


        row = dt.NewRow
        row("ID") = 11
        row("Naziv") = LR(2886, -1) 'Export Cijene (Cjenovnik)
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 12
        row("Naziv") = LR(2887, -1) 'Import Cijene (Cjenovnik)
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 13
        row("Naziv") = LR(1459, -1) 'Od-hidriranje cijena
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 14
        row("Naziv") = "Sync"
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 15
        row("Naziv") = "Refresh"
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 16
        row("Naziv") = LR(1458, -1) 'Hidriranje cijena
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 17
        row("Naziv") = "Full Export CSV" 'Full export CIJENA u UTF-8 "Export Cijene (Cjenovnik)
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 18
        row("Naziv") = "Full Export XML" 'Full export CIJENA u UTF-8 "Export Cijene (Cjenovnik)
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 19
        row("Naziv") = "Code 128 Wizard"
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 20
        row("Naziv") = LR(3110, -1) 'KLASIFIKACIJA ARTIKALA
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 21
        row("Naziv") = "Export Info-Kod (4)"
        dt.Rows.Add(row)

        ' The separator line is an ordinary row with its own ID 22, so it can be selected like any
        ' other option.
        row = dt.NewRow
        row("ID") = 22
        row("Naziv") = "──────────────────────────"
        dt.Rows.Add(row)


        row = dt.NewRow
        row("ID") = 23
        row("Naziv") = "Knjiga Barkodova (EAN 13)"
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 24
        row("Naziv") = "Knjiga Barkodova (CODE 128)"
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 25
        row("Naziv") = LR(1458, -1) & " (NC)" 'Hidriranje cijena 
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 26
        row("Naziv") = LR(3223, -1)  'Kupi.Ba artikli
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 27
        row("Naziv") = LR(3237, -1)  'kopiraj id koda kod usporedba
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 28
        row("Naziv") = "Barcode Manager" 'import/export
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 29
        row("Naziv") = "Web Excel Export (SIK)"
        dt.Rows.Add(row)

        If GL_PRO <> 0 Then
            row = dt.NewRow
            row("ID") = 30
            row("Naziv") = LR(2579, -1) & " (CAS-6)"
            dt.Rows.Add(row)
        End If

        row = dt.NewRow
        row("ID") = 31
        row("Naziv") = "Import Excel (Append/Update)" 'Import excel 
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 32
        row("Naziv") = "Export Excel..." 'Direct export EXCEL
        dt.Rows.Add(row)

        row = dt.NewRow
        row("ID") = 33
        row("Naziv") = LR(2579, -1) & " (Mettler-Toledo) XML"
        dt.Rows.Add(row)

        ' Display text comes from Naziv and the returned value from ID. A single lookup column of
        ' width 60 shows the names.
        Me.cboOpcije.Properties.DataSource = dt
        Me.cboOpcije.Properties.DisplayMember = "Naziv"
        Me.cboOpcije.Properties.ValueMember = "ID"

        Dim lookUPinfo As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        Me.cboOpcije.Properties.Columns.Add(lookUPinfo)
    End Sub
End Class
