' Runs a three-level browse-and-edit screen over the cached Drzave, Kantoni and Gradovi tables,
' with one grid per level. Changing focus in the Drzave grid refilters the Kantoni grid by
' DRZAVA_ID, and the focused canton then refilters the Gradovi grid by KANTON_ID. The New and
' Izmjeni routines switch the form into edit mode through LockBasicWindow, which shows one shared
' set of edit fields and configures it for the level held in isDKO (0, 1 or 2). In edit mode
' btnPrintaj saves that level and btnIzlaz cancels. isDKO, isNew and isLockedWindow must be set
' before LockBasicWindow and the save routines read them.
Imports System.Data.SqlClient
Imports LineWin.modPomocneFunkcije

Partial Public Class DrzaveKantoniOpcineForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills every caption through LR. The txtG_* labels get the Gradovi-level captions here, and
    ''' these are the same values LockBasicWindow sets for isDKO = 2, so the form starts out
    ''' captioned for that level.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(148, -1) & " - " & LR(117, -1)
        Me.lblTIP.Text = myTip1

        'grupe na levom tabu
        Me.xTP2.Text = LR(281, -1)

        'buttons
        Me.btnNovaDrzava.Text = LR(588, 0)
        Me.btnNoviKanton.Text = LR(589, 0)
        Me.btnNoviGrad.Text = LR(591, 0)
        ' All three edit buttons share one LR caption, because the grid each one sits next to
        ' tells the levels apart.
        Me.btnIzmjeniDrzavu.Text = LR(158, 0)
        Me.btnIzmjeniKanton.Text = LR(158, 0)
        Me.btnIzmjeniGrad.Text = LR(158, 0)
        ' The captions for btnPrintaj and btnIzlaz are swapped by LockBasicWindow in edit mode and
        ' restored to these values when the window is unlocked.
        Me.btnPrintaj.Text = LR(160, 0)
        Me.btnIzlaz.Text = LR(56, 1)

        'grid
        Me.colG_GRADIME.Caption = LR(221, -1)
        Me.colK_KANTON.Caption = LR(226, -1)
        Me.colDRZAVAIME.Caption = LR(225, -1)

        'edit fields
        Me.lblG_GRADIME.Text = LR(221, -1)
        Me.lblG_POR_BANKA.Text = LR(222, -1)
        Me.lblG_POR_RACUN.Text = LR(223, -1)
        Me.lblG_SIFOPCINA.Text = LR(224, -1)
        Me.lblG_DPSIFRA.Text = LR(2435, -1)
        Me.lblPozBroj.Text = LR(2633, -1)
        Me.lblPosBroj.Text = LR(273, -1)
        Me.ceG_Aktivno.Text = LR(1920, -1)
        Me.lblEntitet.Text = LR(2755, -1)

        ' The K_* bank and account fields are shown in full only for isDKO = 1. For isDKO = 0,
        ' LockBasicWindow reuses lblK_INVAL_BANKA with a different caption.
        Me.lblK_INVAL_BANKA.Text = LR(1446, -1)
        Me.lblK_INVAL_RACUN.Text = LR(1622, -1)

        Me.lblK_KOM_BANKA.Text = LR(1623, -1)
        Me.lblK_KOM_RACUN.Text = LR(1946, -1)
    End Sub


    ''' <summary>
    ''' The New* routines check their own button's Enabled state, so none of these handlers adds a
    ''' check of its own.
    ''' </summary>
    Private Sub btnNovaDrzava_Click(sender As Object, e As EventArgs) Handles btnNovaDrzava.Click
        NovaDrzava()
    End Sub

    Private Sub btnNoviKanton_Click(sender As Object, e As EventArgs) Handles btnNoviKanton.Click
        NoviKanton()
    End Sub

    Private Sub btnNoviGrad_Click(sender As Object, e As EventArgs) Handles btnNoviGrad.Click
        NoviGrad()
    End Sub

    Private Sub btnIzmjeniDrzavu_Click(sender As Object, e As EventArgs) Handles btnIzmjeniDrzavu.Click
        IzmjeniDrzavu()
    End Sub

    Private Sub btnIzmjeniKanton_Click(sender As Object, e As EventArgs) Handles btnIzmjeniKanton.Click
        IzmjeniKanton()
    End Sub

    Private Sub btnIzmjeniGrad_Click(sender As Object, e As EventArgs) Handles btnIzmjeniGrad.Click
        IzmjeniGrad()
    End Sub

    ''' <summary>
    ''' The button does double duty. In edit mode it saves the level picked by isDKO; in browse mode
    ''' it only shows a placeholder message.
    ''' </summary>
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        If isLockedWindow Then
            If isDKO = 0 Then
                SnimiDrzavu()
            ElseIf isDKO = 1 Then
                SnimiKanton()
            Else
                ' Any isDKO other than 0 or 1 falls through to SnimiGrad, not only the value 2.
                SnimiGrad()
            End If
        Else
            MsgBox("under construction")
        End If

    End Sub

    ''' <summary>
    ''' In edit mode this cancels: it calls Sviraj with OTKAZ, restores the grids and recomputes the
    ''' button states. The edit-field contents are left as they are until the next New call runs
    ''' ClearFields. In browse mode it closes the form.
    ''' </summary>
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        If isLockedWindow Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            ButtonsEnabled()
        Else
            Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Builds a fresh DataView over the cached table on every call and rebinds the grid to it. The
    ''' myFilterDrzave filter is applied only when the cache has rows; an empty table gets an empty
    ''' filter.
    ''' </summary>
    Private Sub PopulateGridDrzava()
        SetHourGlass(True)
        dvDrzave = New DataView(classDrzaveKantoniOpcine.cacheDrzave)
        If classDrzaveKantoniOpcine.cacheDrzave.Rows.Count > 0 Then
            dvDrzave.RowFilter = myFilterDrzave
        Else
            dvDrzave.RowFilter = ""
        End If
        Me.GCDrzave.DataSource = dvDrzave


        ' ButtonsEnabled runs after the rebinding, so it sees the newly bound view.
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Combines myFilterKantoni with the parent key. For example, a base filter X with state 5
    ''' gives "X AND DRZAVA_ID=5", and an empty cache gives just "DRZAVA_ID=5". Unlike the Drzave
    ''' grid, the ID condition is applied even when the cache is empty.
    ''' </summary>
    Private Sub PopulateGridKantona(ByVal odabranaDrzava As Integer)
        SetHourGlass(True)
        dvKantoni = New DataView(classDrzaveKantoniOpcine.cacheKantoni)
        Dim filter As String = ""
        If classDrzaveKantoniOpcine.cacheKantoni.Rows.Count > 0 Then
            filter = myFilterKantoni
        Else
            filter = ""
        End If
        ' " AND " is added only when a base filter exists, so an empty myFilterKantoni leaves a
        ' valid single-term filter.
        If filter <> "" Then filter = filter & " AND "
        filter = filter & "DRZAVA_ID=" & odabranaDrzava
        dvKantoni.RowFilter = filter
        Me.GCKantoni.DataSource = dvKantoni

        ButtonsEnabled()
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Same scheme as the Kantoni grid, keyed on KANTON_ID. For example, an empty base filter with
    ''' canton 7 gives "KANTON_ID=7".
    ''' </summary>
    Private Sub PopulateGridOpcina(ByVal odabraniKanton As Integer)
        SetHourGlass(True)
        dvOpcine = New DataView(classDrzaveKantoniOpcine.cacheGradovi)
        Dim filter As String = ""
        If classDrzaveKantoniOpcine.cacheGradovi.Rows.Count > 0 Then
            filter = myFilterOpcine
        Else
            filter = ""
        End If
        If filter <> "" Then filter = filter & " AND "
        filter = filter & "KANTON_ID=" & odabraniKanton
        dvOpcine.RowFilter = filter
        Me.GCGradovi.DataSource = dvOpcine

        ButtonsEnabled()
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Paints the name red when the row's DRZAVA_ID display text converts to a negative integer. A
    ''' conversion failure, such as empty or non-numeric text, is swallowed so the cell keeps its
    ''' default colour. Only data rows (handle &gt;= 0) are checked.
    ''' </summary>
    Private Sub GViewDrzave_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GViewDrzave.CustomDrawCell
        If e.Column Is colDRZAVAIME Then
            If e.RowHandle >= 0 Then
                Try
                    If CInt(Me.GViewDrzave.GetRowCellDisplayText(e.RowHandle, Me.colDRZAVA_ID)) < 0 Then
                        e.Appearance.ForeColor = Color.Red
                    End If
                Catch ex As Exception

                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same red-name rule for cantons, using KANTON_ID.
    ''' </summary>
    Private Sub GViewKantoni_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GViewKantoni.CustomDrawCell
        If e.Column Is colK_KANTON Then
            If e.RowHandle >= 0 Then
                Try
                    If CInt(Me.GViewKantoni.GetRowCellDisplayText(e.RowHandle, Me.colKANTON_ID)) < 0 Then
                        e.Appearance.ForeColor = Color.Red
                    End If
                Catch ex As Exception

                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same red-name rule for the Gradovi grid, using GRAD_ID.
    ''' </summary>
    Private Sub GViewOpcine_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GViewOpcine.CustomDrawCell
        If e.Column Is colG_GRADIME Then
            If e.RowHandle >= 0 Then
                Try
                    If CInt(Me.GViewOpcine.GetRowCellDisplayText(e.RowHandle, Me.colGRAD_ID)) < 0 Then
                        e.Appearance.ForeColor = Color.Red
                    End If
                Catch ex As Exception

                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ignored while isLoading is set. Otherwise it cascades down two levels.
    ''' </summary>
    Private Sub GViewDrzave_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GViewDrzave.FocusedRowChanged
        If isLoading Then Exit Sub

        myDrzava = GViewDrzave.GetRowCellValue(GViewDrzave.FocusedRowHandle, colDRZAVA_ID)
        PopulateGridKantona(myDrzava)

        ' This must run after PopulateGridKantona, so the focused canton is read from the list
        ' that has just been refiltered for the new state rather than the previous one.
        myKanton = GViewKantoni.GetRowCellValue(GViewKantoni.FocusedRowHandle, colKANTON_ID)
        PopulateGridOpcina(myKanton)

    End Sub

    ''' <summary>
    ''' A canton change refreshes only the Gradovi grid; myDrzava and the Kantoni list stay as they
    ''' are.
    ''' </summary>
    Private Sub GViewKantoni_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GViewKantoni.FocusedRowChanged
        If isLoading Then Exit Sub
        myKanton = GViewKantoni.GetRowCellValue(GViewKantoni.FocusedRowHandle, colKANTON_ID)
        PopulateGridOpcina(myKanton)

    End Sub

    ''' <summary>
    ''' Enter edits and Delete removes the record at this grid's level. The Kantoni and Gradovi
    ''' grids follow the same pattern.
    ''' </summary>
    Private Sub GViewDrzave_KeyDown(sender As Object, e As KeyEventArgs) Handles GViewDrzave.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniDrzavu()
            Case Keys.Delete
                BrisiDrzavu()
        End Select
    End Sub

    Private Sub GViewKantoni_KeyDown(sender As Object, e As KeyEventArgs) Handles GViewKantoni.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniKanton()
            Case Keys.Delete
                BrisiKanton()
        End Select
    End Sub

    Private Sub GViewOpcine_KeyDown(sender As Object, e As KeyEventArgs) Handles GViewOpcine.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniGrad()
            Case Keys.Delete
                BrisiGrad()
        End Select
    End Sub

    ''' <summary>
    ''' Opens the edit only on a left double (or more) click on a data row. Single clicks and rows
    ''' with negative handles are ignored.
    ''' </summary>
    Private Sub GViewDrzave_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GViewDrzave.RowClick
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If (e.RowHandle >= 0) Then
                IzmjeniDrzavu()
            End If
        End If
    End Sub

    Private Sub GViewKantoni_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GViewKantoni.RowClick
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If (e.RowHandle >= 0) Then
                IzmjeniKanton()
            End If
        End If
    End Sub

    Private Sub GViewOpcine_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GViewOpcine.RowClick
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If (e.RowHandle >= 0) Then
                IzmjeniGrad()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Switches between edit mode (ulaz = True) and browse mode. The edit panel's x position is the
    ''' form width minus the panel width minus a quarter of the panel width; for example, a width of
    ''' 1000 with a 400-wide pe1 gives 1000 - 400 - 100 = 500. Its y position is BiH.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        Dim TLPWidth As Integer = Me.Width - pe1.Width
        Dim temp As Integer = pe1.Width \ 4
        TLPWidth = TLPWidth - temp

        If ulaz Then
            isLockedWindow = True
            pe1.Location = New Point(TLPWidth, BiH)
            pe1.Visible = True
            Me.tlp1.Visible = False
            Me.btnPrintaj.Enabled = True
            Me.btnPrintaj.Text = LR(162, 0)
            Me.btnIzlaz.Text = LR(15, 0)
            Me.cboOpcije.Visible = False
            ' For isDKO = 0 the shared txtG_* boxes are recaptioned for state data and given
            ' state-specific lengths. Only lblK_INVAL_BANKA of the K_* group stays visible,
            ' limited to 4 characters.
            If isDKO = 0 Then
                Me.lblEntitet.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.txtG_GRADIME.Properties.MaxLength = 50
                Me.txtG_POR_BANKA.Properties.MaxLength = 40
                Me.txtG_POR_RACUN.Properties.MaxLength = 20
                Me.txtG_SIFOPCINA.Properties.MaxLength = 40
                Me.txtG_DPSIFRA.Properties.MaxLength = 20
                Me.txtPozBroj.Properties.MaxLength = 40
                Me.txtPosBroj.Properties.MaxLength = 20
                Me.lblK_INVAL_BANKA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.txtK_INVAL_BANKA.Properties.MaxLength = 4
                Me.lblG_GRADIME.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblG_POR_BANKA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblG_POR_RACUN.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblG_SIFOPCINA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblG_DPSIFRA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblPozBroj.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblPosBroj.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblG_GRADIME.Text = LR(225, -1)
                Me.lblG_POR_BANKA.Text = LR(981, -1)
                Me.lblG_POR_RACUN.Text = LR(982, -1)
                Me.lblG_SIFOPCINA.Text = LR(983, -1)
                Me.lblG_DPSIFRA.Text = LR(984, -1)
                Me.lblPozBroj.Text = LR(985, -1)
                Me.lblPosBroj.Text = LR(986, -1)
                Me.lblK_INVAL_BANKA.Text = LR(526, -1)
                Me.lblK_INVAL_RACUN.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.lblK_KOM_BANKA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.lblK_KOM_RACUN.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.lblK_KOM_BANKA2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.lblK_KOM_RACUN2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            ElseIf isDKO = 1 Then
                Me.lblEntitet.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.txtG_GRADIME.Properties.MaxLength = 40
                Me.txtG_POR_BANKA.Properties.MaxLength = 40
                Me.txtG_POR_RACUN.Properties.MaxLength = 20
                Me.txtG_SIFOPCINA.Properties.MaxLength = 40
                Me.txtG_DPSIFRA.Properties.MaxLength = 20
                Me.txtPozBroj.Properties.MaxLength = 8
                Me.lblG_GRADIME.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblG_POR_BANKA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblG_POR_RACUN.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblG_SIFOPCINA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblG_DPSIFRA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblPozBroj.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.lblPosBroj.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.lblG_GRADIME.Text = LR(226, -1)
                Me.lblG_POR_BANKA.Text = LR(227, -1)
                Me.lblG_POR_RACUN.Text = LR(228, -1)
                Me.lblG_SIFOPCINA.Text = LR(229, -1)
                Me.lblG_DPSIFRA.Text = LR(230, -1)
                Me.lblPozBroj.Text = LR(2435, -1)
                Me.lblK_INVAL_BANKA.Text = LR(1446, -1)
                Me.lblK_INVAL_BANKA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblK_INVAL_RACUN.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblK_KOM_BANKA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblK_KOM_RACUN.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblK_KOM_BANKA2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblK_KOM_RACUN2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            ElseIf isDKO = 2 Then
                Me.lblEntitet.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.txtG_GRADIME.Properties.MaxLength = 40
                Me.txtG_POR_BANKA.Properties.MaxLength = 40
                Me.txtG_POR_RACUN.Properties.MaxLength = 20
                Me.txtG_SIFOPCINA.Properties.MaxLength = 3
                Me.txtPozBroj.Properties.MaxLength = 16
                Me.txtPosBroj.Properties.MaxLength = 16

                Me.lblG_GRADIME.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblG_POR_BANKA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblG_POR_RACUN.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblG_SIFOPCINA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblG_DPSIFRA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.lblPozBroj.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblPosBroj.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                Me.lblG_GRADIME.Text = LR(221, -1)
                Me.lblG_POR_BANKA.Text = LR(222, -1)
                Me.lblG_POR_RACUN.Text = LR(223, -1)
                Me.lblG_SIFOPCINA.Text = LR(224, -1)
                Me.lblPozBroj.Text = LR(2633, -1)
                Me.lblPosBroj.Text = LR(273, -1)
                Me.lblK_INVAL_BANKA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.lblK_INVAL_RACUN.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.lblK_KOM_BANKA.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.lblK_KOM_RACUN.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.lblK_KOM_BANKA2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.lblK_KOM_RACUN2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            End If
            ' lblTIP always gets myTip1 here. NoviKanton and NoviGrad overwrite it with their own
            ' text after this call returns, so that order must be kept.
            Me.lblTIP.Visible = True
            Me.lblTIP.Text = myTip1
            Me.xTC2.Visible = True
            ' xTC2 is placed at x 8, directly below the edit panel's height.
            Me.xTC2.Location = New Point(8, pe1.Height)

        Else
            ' Browse mode shows the three grids and tlp1 again and restores the btnPrintaj and
            ' btnIzlaz captions set in Resursi.
            isLockedWindow = False
            Me.pe1.Visible = False
            Me.lblTIP.Visible = False

            Me.GCDrzave.Visible = True
            Me.GCKantoni.Visible = True
            Me.GCGradovi.Visible = True
            Me.xTC2.Visible = False
            Me.tlp1.Visible = True
            Me.btnPrintaj.Text = LR(160, 0)
            Me.btnIzlaz.Text = LR(56, 1)
            Me.cboOpcije.Visible = True

        End If

        ' isNew is not reset on unlock. After a cancelled New, focus therefore goes to
        ' btnNovaDrzava rather than the Drzave grid. In edit mode the New routines move focus to
        ' the name box afterwards.
        If isNew Then
            btnNovaDrzava.Focus()
        Else
            GCDrzave.Focus()
        End If


    End Sub

    ''' <summary>
    ''' Blanks every shared edit field for a fresh entry. Aktivno defaults to checked and cboEntitet
    ''' to its fourth entry (index 3).
    ''' </summary>
    Private Sub ClearFields()
        Me.txtG_GRADIME.Text = String.Empty
        Me.txtG_POR_BANKA.Text = String.Empty
        Me.txtG_POR_RACUN.Text = String.Empty
        Me.txtG_SIFOPCINA.Text = String.Empty
        Me.txtG_DPSIFRA.Text = String.Empty
        Me.txtG_DPSIFRA.Text = String.Empty
        Me.txtPozBroj.Text = String.Empty
        Me.txtPosBroj.Text = String.Empty
        Me.ceG_Aktivno.Checked = True
        Me.cboEntitet.SelectedIndex = 3
        Me.txtK_INVAL_BANKA.Text = String.Empty
        Me.txtK_INVAL_RACUN.Text = String.Empty
        Me.txtK_KOM_BANKA.Text = String.Empty
        Me.txtK_KOM_RACUN.Text = String.Empty
        Me.txtK_KOM_BANKA2.Text = String.Empty
        Me.txtK_KOM_RACUN2.Text = String.Empty
    End Sub

    ''' <summary>
    ''' isNew and isDKO are set before LockBasicWindow because it reads isDKO to lay out the fields.
    ''' ClearFields runs after the layout, and the name box gets focus last. myDrzava receives the
    ''' value from NewInt for the pending record, and myRowIndex is reset to 0.
    ''' </summary>
    Private Sub NovaDrzava()
        If btnNovaDrzava.Enabled Then
            isNew = True
            isDKO = 0
            LockBasicWindow(True)
            ClearFields()
            lblTIP.Text = myTip1
            txtG_GRADIME.Select()
            txtG_GRADIME.Focus()
            myDrzava = modPomocneFunkcije.NewInt()
            myRowIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Same sequence for the canton level. Only myKanton gets a new value, so myDrzava still holds
    ''' the state focused in the Drzave grid.
    ''' </summary>
    Private Sub NoviKanton()
        If btnNoviKanton.Enabled Then
            isNew = True
            isDKO = 1
            LockBasicWindow(True)
            ClearFields()
            lblTIP.Text = myTip2
            txtG_GRADIME.Select()
            txtG_GRADIME.Focus()
            myKanton = modPomocneFunkcije.NewInt()
            myRowIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Same sequence for the Gradovi level. Only myOpcina gets a new value; myDrzava and myKanton
    ''' keep the current grid selections.
    ''' </summary>
    Private Sub NoviGrad()
        If btnNoviGrad.Enabled Then
            isNew = True
            isDKO = 2
            LockBasicWindow(True)
            ClearFields()
            lblTIP.Text = myTip3
            txtG_GRADIME.Select()
            txtG_GRADIME.Focus()
            myOpcina = modPomocneFunkcije.NewInt()
            myRowIndex = 0
        End If
    End Sub

End Class
