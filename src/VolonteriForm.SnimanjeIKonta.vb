' Edits a header-and-items record through two grids, GVZag for headers and GVSta for the items of
' the focused header, plus konto code fields that are checked against classKonta. LockZAG and
' LockSta swap the grids for an edit panel, and whether pnlZag or pnlSta is visible decides what
' btnPrint and btnIzlaz do: save or cancel while a panel is open, print or close otherwise. ZagID
' and StaID carry the record being edited, with -1 meaning a new header, and SnimiZAG and SnimiSta
' read them. Saving goes through classVOL, and the returned ID is then written into the grid's
' bound DataTable. While myLoading is set, the validation and focus handlers do nothing.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.Utils.Frames
Imports DevExpress.Data
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid

Partial Public Class VolonteriForm
    Inherits XtraForm

#Region "KONTA"
    ''' <summary>
    ''' Looks the typed code up through classKonta; a non-empty NazivKonta means the code exists and
    ''' its name goes to the label. If the name is empty, KontniPlanForm opens modally with the
    ''' typed text: a leading "-" asks it to search by Naziv, anything else by Sifra. On OK this
    ''' handler changes nothing itself, because _KontoCallback is the route by which a chosen code
    ''' and name reach the box and label. An empty box clears the label without any lookup.
    ''' </summary>
    Private Sub txtKontoTrNEZ_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtKontoTrNEZ.Validating
        If myLoading Then Exit Sub
        Dim tmpx As TextEdit
        tmpx = sender
        If tmpx.Text <> "" Then


            Dim Konto As New classKonta(tmpx.Text)
            If Konto.NazivKonta = "" Then
                Dim SubModul As New KontniPlanForm
                ' This must be set before ShowDialog, because _KontoCallback picks which box and
                ' label to fill only by this string.
                _trenutniDelegatKonta = "txtKontoTrNEZ"
                SubModul.SetKontaCallBack = AddressOf Me._KontoCallback
                If tmpx.Text.StartsWith("-") Then
                    SubModul.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    SubModul.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                SubModul.PosiljalacVrijednost = tmpx.Text
                If SubModul.ShowDialog(Me) = DialogResult.OK Then

                Else
                    tmpx.Text = ""
                    lbnKontoTrNEZ.Text = ""
                    ' The text is already blank at this point, yet cancelling still keeps focus in
                    ' the box, so the user has to deal with it before moving on.
                    e.Cancel = True
                End If
                SubModul.Close()
                SubModul.Dispose()
            Else
                lbnKontoTrNEZ.Text = Konto.NazivKonta
            End If
            ' The disposal is reached in both branches, including after the dialog was shown.
            Konto.Dispose()
        Else
            lbnKontoTrNEZ.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same flow as txtKontoTrNEZ_Validating, applied to txtKontoObTO and lbnKontoObTO.
    ''' </summary>
    Private Sub txtKontoObTO_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtKontoObTO.Validating
        If myLoading Then Exit Sub
        Dim tmpx As TextEdit
        tmpx = sender
        If tmpx.Text <> "" Then


            Dim Konto As New classKonta(tmpx.Text)
            If Konto.NazivKonta = "" Then
                Dim SubModul As New KontniPlanForm
                _trenutniDelegatKonta = "txtKontoObTO"
                SubModul.SetKontaCallBack = AddressOf Me._KontoCallback
                If tmpx.Text.StartsWith("-") Then
                    SubModul.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    SubModul.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                SubModul.PosiljalacVrijednost = tmpx.Text
                If SubModul.ShowDialog(Me) = DialogResult.OK Then

                Else
                    tmpx.Text = ""
                    lbnKontoObTO.Text = ""
                    e.Cancel = True
                End If
                SubModul.Close()
                SubModul.Dispose()
            Else
                lbnKontoObTO.Text = Konto.NazivKonta
            End If
            Konto.Dispose()
        Else
            lbnKontoObTO.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same flow as txtKontoTrNEZ_Validating, applied to txtKontoTrTO and lbnKontoTrTO.
    ''' </summary>
    Private Sub txtKontoTrTO_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtKontoTrTO.Validating
        If myLoading Then Exit Sub
        Dim tmpx As TextEdit
        tmpx = sender
        If tmpx.Text <> "" Then


            Dim Konto As New classKonta(tmpx.Text)
            If Konto.NazivKonta = "" Then
                Dim SubModul As New KontniPlanForm
                _trenutniDelegatKonta = "txtKontoTrTO"
                SubModul.SetKontaCallBack = AddressOf Me._KontoCallback
                If tmpx.Text.StartsWith("-") Then
                    SubModul.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    SubModul.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                SubModul.PosiljalacVrijednost = tmpx.Text
                If SubModul.ShowDialog(Me) = DialogResult.OK Then

                Else
                    tmpx.Text = ""
                    lbnKontoTrTO.Text = ""
                    e.Cancel = True
                End If
                SubModul.Close()
                SubModul.Dispose()
            Else
                lbnKontoTrTO.Text = Konto.NazivKonta
            End If
            Konto.Dispose()
        Else
            lbnKontoTrTO.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same flow as txtKontoTrNEZ_Validating, applied to txtKontoObPR and lbnKontoObPR.
    ''' </summary>
    Private Sub txtKontoObPR_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtKontoObPR.Validating
        If myLoading Then Exit Sub
        Dim tmpx As TextEdit
        tmpx = sender
        If tmpx.Text <> "" Then


            Dim Konto As New classKonta(tmpx.Text)
            If Konto.NazivKonta = "" Then
                Dim SubModul As New KontniPlanForm
                _trenutniDelegatKonta = "txtKontoObPR"
                SubModul.SetKontaCallBack = AddressOf Me._KontoCallback
                If tmpx.Text.StartsWith("-") Then
                    SubModul.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    SubModul.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                SubModul.PosiljalacVrijednost = tmpx.Text
                If SubModul.ShowDialog(Me) = DialogResult.OK Then

                Else
                    tmpx.Text = ""
                    lbnKontoObPR.Text = ""
                    e.Cancel = True
                End If
                SubModul.Close()
                SubModul.Dispose()
            Else
                lbnKontoObPR.Text = Konto.NazivKonta
            End If
            Konto.Dispose()
        Else
            lbnKontoObPR.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same flow as txtKontoTrNEZ_Validating, applied to txtKontoTrPR and lbnKontoTrPR.
    ''' </summary>
    Private Sub txtKontoTrPR_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtKontoTrPR.Validating
        If myLoading Then Exit Sub
        Dim tmpx As TextEdit
        tmpx = sender
        If tmpx.Text <> "" Then


            Dim Konto As New classKonta(tmpx.Text)
            If Konto.NazivKonta = "" Then
                Dim SubModul As New KontniPlanForm
                _trenutniDelegatKonta = "txtKontoTrPR"
                SubModul.SetKontaCallBack = AddressOf Me._KontoCallback
                If tmpx.Text.StartsWith("-") Then
                    SubModul.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    SubModul.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                SubModul.PosiljalacVrijednost = tmpx.Text
                If SubModul.ShowDialog(Me) = DialogResult.OK Then

                Else
                    tmpx.Text = ""
                    lbnKontoTrPR.Text = ""
                    e.Cancel = True
                End If
                SubModul.Close()
                SubModul.Dispose()
            Else
                lbnKontoTrPR.Text = Konto.NazivKonta
            End If
            Konto.Dispose()
        Else
            lbnKontoTrPR.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Receives the chosen konto and naziv and writes them into the box and label named by
    ''' _trenutniDelegatKonta. The naziv2 and tipKonta arguments are never used, and any string not
    ''' listed in the cases writes nothing.
    ''' </summary>
    Private Sub _KontoCallback(ByVal konto As String, naziv As String, naziv2 As String, tipKonta As String)
        Select Case _trenutniDelegatKonta
            Case "txtKontoObPIO"
                txtKontoObPIO.Text = konto
                lbnKontoObPIO.Text = naziv
            Case "txtKontoTrPIO"
                txtKontoTrPIO.Text = konto
                lbnKontoTrPIO.Text = naziv
            Case "txtKontoObNEZ"
                txtKontoObNEZ.Text = konto
                lbnKontoObNEZ.Text = naziv
            Case "txtKontoTrNEZ"
                txtKontoTrNEZ.Text = konto
                lbnKontoTrNEZ.Text = naziv
            Case "txtKontoObTO"
                txtKontoObTO.Text = konto
                lbnKontoObTO.Text = naziv
            Case "txtKontoTrTO"
                txtKontoTrTO.Text = konto
                lbnKontoTrTO.Text = naziv
            Case "txtKontoObPR"
                txtKontoObPR.Text = konto
                lbnKontoObPR.Text = naziv
            Case "txtKontoTrPR"
                txtKontoTrPR.Text = konto
                lbnKontoTrPR.Text = naziv
        End Select
    End Sub

    ''' <summary>
    ''' Resets the header editors to their defaults before a new entry or a load. The month is
    ''' stored as 800 plus the month number, so March gives 803. Every amount goes through FMDec
    ''' with 2 decimals. The eight konto labels are cleared here but their text boxes are not; those
    ''' are refilled afterwards by PrijedlogKonta or LoadZAG.
    ''' </summary>
    Private Sub ClearZAG()
        cboGodina.EditValue = Year(Now)
        cboMjesec.EditValue = 800 + Month(Now)
        ceOSNOV.EditValue = FMDec(350D, 2)
        ceNezPosto.EditValue = FMDec(35D, 2)
        cePIOIznos.EditValue = FMDec(30D, 2)
        ceTOIznos.EditValue = FMDec(0D, 2)
        cePRIznos.EditValue = FMDec(0D, 2)

        lbnKontoObPIO.Text = ""
        lbnKontoTrPIO.Text = ""
        lbnKontoObNEZ.Text = ""
        lbnKontoTrNEZ.Text = ""
        lbnKontoObTO.Text = ""
        lbnKontoObPR.Text = ""
        lbnKontoTrTO.Text = ""
        lbnKontoTrPR.Text = ""
    End Sub

    ''' <summary>
    ''' Zeroes the six item amount editors before LoadSTA runs. pnlSta.Text is left alone, and
    ''' SnimiSta later copies it into the RADNIK column.
    ''' </summary>
    Private Sub ClearSTA()
        ceOsnovica2.EditValue = FMDec(0D, 2)
        ceNezStopa2.EditValue = FMDec(0D, 2)
        ceNezIznos2.EditValue = FMDec(0D, 2)
        cePIOIznos2.EditValue = FMDec(0D, 2)
        ceTOIznos2.EditValue = FMDec(0D, 2)
        cePRIznos2.EditValue = FMDec(0D, 2)
    End Sub


    ''' <summary>
    ''' True puts pnlZag at (8,8) in front of everything and hides both grids, the navigation
    ''' buttons and comboOpcije. It also swaps the captions of btnPrint and btnIzlaz to LR(162) and
    ''' LR(15). False undoes this and restores the LR(160) and LR(56) captions. The click handlers
    ''' treat pnlZag.Visible as the mode flag, so the panel's visibility must stay in step with
    ''' these calls.
    ''' </summary>
    Private Sub LockZAG(ByVal Ulaz As Boolean)
        If Ulaz Then
            pnlZag.BringToFront()
            pnlZag.Location = New System.Drawing.Point(8, 8)

            pnlZag.Visible = True
            btnNovoZaglavlje.Visible = False
            btnIzmjeniZaglavlje.Visible = False

            btnIzmjeniStavku.Visible = False

            GCZag.Visible = False
            GCSta.Visible = False


            comboOpcije.Visible = False

            btnPrint.Text = LR(162, -1)
            btnIzlaz.Text = LR(15, -1)
        Else
            pnlZag.Visible = False
            btnNovoZaglavlje.Visible = True
            btnIzmjeniZaglavlje.Visible = True

            btnIzmjeniStavku.Visible = True

            GCZag.Visible = True
            GCSta.Visible = True

            comboOpcije.Visible = True

            btnIzlaz.Text = LR(56, -1)
            btnPrint.Text = LR(160, -1)
        End If
    End Sub
    ''' <summary>
    ''' Same as LockZAG but for pnlSta. Both methods hide and restore the same controls, so calling
    ''' LockSta(False) while pnlZag is open would bring the grids back over the header panel.
    ''' </summary>
    Private Sub LockSta(ByVal Ulaz As Boolean)
        If Ulaz Then
            pnlSta.BringToFront()
            pnlSta.Location = New System.Drawing.Point(8, 8)

            pnlSta.Visible = True
            btnNovoZaglavlje.Visible = False
            btnIzmjeniZaglavlje.Visible = False

            btnIzmjeniStavku.Visible = False

            GCZag.Visible = False
            GCSta.Visible = False


            comboOpcije.Visible = False

            btnPrint.Text = LR(162, -1)
            btnIzlaz.Text = LR(15, -1)
        Else
            pnlSta.Visible = False
            btnNovoZaglavlje.Visible = True
            btnIzmjeniZaglavlje.Visible = True

            btnIzmjeniStavku.Visible = True

            GCZag.Visible = True
            GCSta.Visible = True

            comboOpcije.Visible = True

            btnIzlaz.Text = LR(56, -1)
            btnPrint.Text = LR(160, -1)
        End If
    End Sub

#End Region

#Region "Macro and Buttons"
    ''' <summary>
    ''' A negative handle means no data row is focused, so the item grid is emptied. Otherwise the
    ''' items of the newly focused header are reloaded.
    ''' </summary>
    Private Sub GVZag_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        If myLoading Then Exit Sub
        If GVZag.FocusedRowHandle < 0 Then
            GCSta.DataSource = Nothing
        Else
            PopulateGridSta()
        End If
    End Sub

    ''' <summary>
    ''' Enter edits the focused header and Delete removes it. IzmjeniZAG checks for itself whether
    ''' editing is allowed.
    ''' </summary>
    Private Sub GVZag_KeyDown(sender As System.Object, e As KeyEventArgs) Handles GVZag.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniZAG()
            Case Keys.Delete
                BrisiZAG()
        End Select
    End Sub

    Private Sub GVSta_KeyDown(sender As System.Object, e As KeyEventArgs) Handles GVSta.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniSTA()
            Case Keys.Delete
                BrisiSTA()
        End Select
    End Sub

    ''' <summary>
    ''' Reacts only to a left double-click on a data row; negative handles, such as group or header
    ''' rows, are ignored.
    ''' </summary>
    Private Sub GVZag_RowClick(sender As System.Object, e As RowClickEventArgs) Handles GVZag.RowClick
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle < 0 Then Exit Sub
            IzmjeniZAG()
        End If
    End Sub

    ''' <summary>
    ''' Item-grid counterpart of GVZag_RowClick, which opens IzmjeniSTA.
    ''' </summary>
    Private Sub GVGVSta_RowClick(sender As System.Object, e As RowClickEventArgs) Handles GVSta.RowClick
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle < 0 Then Exit Sub
            IzmjeniSTA()
        End If
    End Sub

    ''' <summary>
    ''' Setting ZagID to -1 tells SnimiZAG to insert rather than update. PrijedlogKonta must run
    ''' after ClearZAG, otherwise the cleared labels would wipe out the suggested names.
    ''' </summary>
    Private Sub btnNovoZaglavlje_Click(sender As System.Object, e As EventArgs) Handles btnNovoZaglavlje.Click
        ZagID = -1

        ClearZAG()
        PrijedlogKonta()
        LockZAG(True)

        cboGodina.Focus()
    End Sub
    Private Sub btnIzmjeniZaglavlje_Click(sender As System.Object, e As EventArgs) Handles btnIzmjeniZaglavlje.Click
        IzmjeniZAG()
    End Sub

    Private Sub btnIzmjeniStavku_Click(sender As System.Object, e As EventArgs) Handles btnIzmjeniStavku.Click
        IzmjeniSTA()
    End Sub

    ''' <summary>
    ''' While a panel is open this button saves, with pnlZag checked before pnlSta; only when
    ''' neither panel is visible does it print.
    ''' </summary>
    Private Sub btnPrint_Click(sender As System.Object, e As EventArgs) Handles btnPrint.Click
        If pnlZag.Visible Then
            SnimiZAG()
            Exit Sub
        End If
        If pnlSta.Visible Then
            SnimiSta()
            Exit Sub
        End If
        Printaj()
    End Sub

    ''' <summary>
    ''' While a panel is open this button closes it without saving, and the edits are simply
    ''' discarded. Only from the grid view does it play the exit sound and close the form.
    ''' </summary>
    Private Sub btnIzlaz_Click(sender As System.Object, e As EventArgs) Handles btnIzlaz.Click
        If pnlZag.Visible Then
            LockZAG(False)
            Exit Sub
        End If
        If pnlSta.Visible Then
            LockSta(False)
            Exit Sub
        End If
        Sviraj("IZLAZ")
        Me.Close()
    End Sub
#End Region

    ''' <summary>
    ''' Hands the eight konto Text properties to classVOL.PrijedlogKonta, then resolves each
    ''' non-empty code to its NazivKonta for the matching label. Unlike the Validating handlers, an
    ''' unknown code here only leaves an empty label and opens no dialog. An empty box clears its
    ''' label.
    ''' </summary>
    Private Sub PrijedlogKonta()
        classVOL.PrijedlogKonta(txtKontoObPIO.Text, txtKontoTrPIO.Text, txtKontoObNEZ.Text, txtKontoTrNEZ.Text, txtKontoObTO.Text, txtKontoTrTO.Text, txtKontoObPR.Text, txtKontoTrPR.Text)
        If txtKontoObPIO.Text <> "" Then
            Dim Konto As New classKonta(txtKontoObPIO.Text)
            lbnKontoObPIO.Text = Konto.NazivKonta
            Konto.Dispose()
        Else
            lbnKontoObPIO.Text = ""
        End If
        If txtKontoTrPIO.Text <> "" Then
            Dim Konto As New classKonta(txtKontoTrPIO.Text)
            lbnKontoTrPIO.Text = Konto.NazivKonta
            Konto.Dispose()
        Else
            lbnKontoTrPIO.Text = ""
        End If
        If txtKontoObNEZ.Text <> "" Then
            Dim Konto As New classKonta(txtKontoObNEZ.Text)
            lbnKontoObNEZ.Text = Konto.NazivKonta
            Konto.Dispose()
        Else
            lbnKontoObNEZ.Text = ""
        End If
        If txtKontoTrNEZ.Text <> "" Then
            Dim Konto As New classKonta(txtKontoTrNEZ.Text)
            lbnKontoTrNEZ.Text = Konto.NazivKonta
            Konto.Dispose()
        Else
            lbnKontoTrNEZ.Text = ""
        End If
        If txtKontoObTO.Text <> "" Then
            Dim Konto As New classKonta(txtKontoObTO.Text)
            lbnKontoObTO.Text = Konto.NazivKonta
            Konto.Dispose()
        Else
            lbnKontoObTO.Text = ""
        End If
        If txtKontoTrTO.Text <> "" Then
            Dim Konto As New classKonta(txtKontoTrTO.Text)
            lbnKontoTrTO.Text = Konto.NazivKonta
            Konto.Dispose()
        Else
            lbnKontoTrTO.Text = ""
        End If
        If txtKontoObPR.Text <> "" Then
            Dim Konto As New classKonta(txtKontoObPR.Text)
            lbnKontoObPR.Text = Konto.NazivKonta
            Konto.Dispose()
        Else
            lbnKontoObPR.Text = ""
        End If
        If txtKontoTrPR.Text <> "" Then
            Dim Konto As New classKonta(txtKontoTrPR.Text)
            lbnKontoTrPR.Text = Konto.NazivKonta
            Konto.Dispose()
        Else
            lbnKontoTrPR.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Saves the header through classVOL.SnimiZag, which returns the record ID, and then mirrors
    ''' the change into GVZag's DataTable so no reload is needed. A new header (ZagID -1) becomes a
    ''' new row holding the returned ID. An existing header is found through Rows.Find(ID), which
    ''' needs the table's primary key and a row with that ID. Items are then reloaded and the panel
    ''' is closed.
    ''' </summary>
    Private Sub SnimiZAG()
        Dim ID As Integer = 0
        ID = classVOL.SnimiZag(ZagID, cboGodina.EditValue, cboMjesec.EditValue, ceOSNOV.EditValue, ceNezPosto.EditValue, cePIOIznos.EditValue, txtKontoObPIO.Text, txtKontoTrPIO.Text, txtKontoObNEZ.Text, txtKontoTrNEZ.Text, ceTOIznos.EditValue, cePRIznos.EditValue, txtKontoObTO.Text, txtKontoTrTO.Text, txtKontoObPR.Text, txtKontoTrPR.Text)
        Dim novired As DataRow
        If ZagID = -1 Then
            novired = CType(GCZag.DataSource, DataTable).NewRow()

            novired.Item("VZ_ID") = ID
            novired.Item("VZ_GODINA") = cboGodina.EditValue
            novired.Item("VZ_MJESEC") = cboMjesec.EditValue
            novired.Item("MJESEC") = cboMjesec.Text
            CType(GCZag.DataSource, DataTable).Rows.Add(novired)
            ' The new row's handle is looked up by its VZ_ID and then selected and focused, so the
            ' grid lands on the header that was just saved.
            Dim nploc As Integer = GVZag.LocateByValue(0, colVZ_ID, ID)
            GVZag.ClearSelection()
            GVZag.SelectRow(nploc)
            GVZag.FocusedRowHandle = nploc
        Else

            novired = CType(GCZag.DataSource, DataTable).Rows.Find(ID)
            ' Calling AcceptChanges before and after the edits leaves the row unchanged in the
            ' DataTable, since the database write already went through classVOL.
            novired.AcceptChanges()
            novired.Item("VZ_ID") = ID
            novired.Item("VZ_GODINA") = cboGodina.EditValue
            novired.Item("VZ_MJESEC") = cboMjesec.EditValue
            novired.Item("MJESEC") = cboMjesec.Text
            novired.AcceptChanges()
        End If

        PopulateGridSta()

        Sviraj("SNIMI")
        LockZAG(False)

    End Sub

    ''' <summary>
    ''' The header ID comes from the focused GVZag row, and Radnik from the focused GVSta row, so
    ''' both grids must still have the record's rows focused when this runs. classVOL.SnimiSta
    ''' returns the item ID, and the StaID of -1 versus existing split then mirrors the saved values
    ''' into GVSta's DataTable in the same way SnimiZAG does.
    ''' </summary>
    Private Sub SnimiSta()
        Dim ID As Integer = 0
        Dim zag As Integer = GVZag.GetFocusedRowCellValue(colVZ_ID)
        Dim Radnik As String = GVSta.GetFocusedRowCellValue(colVS_RADNIKID)

        ID = classVOL.SnimiSta(StaID, zag, Radnik, ceOsnovica2.EditValue, ceNezStopa2.EditValue, ceNezIznos2.EditValue, cePIOIznos2.EditValue, ceTOIznos2.EditValue, cePRIznos2.EditValue)

        Dim novired As DataRow
        If StaID = -1 Then
            novired = CType(GCSta.DataSource, DataTable).NewRow()

            novired.Item("VS_ID") = ID
            novired.Item("VS_RADNIKID") = Radnik
            novired.Item("RADNIK") = pnlSta.Text
            novired.Item("VS_OSNOVICA") = ceOsnovica2.EditValue
            novired.Item("VS_NEZ_POSTO") = ceNezStopa2.EditValue
            novired.Item("VS_NEZ_IZNOS") = ceNezIznos2.EditValue
            novired.Item("VS_PIO_IZNOS") = cePIOIznos2.EditValue
            novired.Item("VS_TO_IZNOS") = ceTOIznos2.EditValue
            novired.Item("VS_PR_IZNOS") = cePRIznos2.EditValue

            CType(GCSta.DataSource, DataTable).Rows.Add(novired)

            ' Focuses the inserted item row by locating it through its VS_ID.
            Dim nploc As Integer = GVSta.LocateByValue(0, colVS_ID, ID)
            GVSta.ClearSelection()
            GVSta.SelectRow(nploc)
            GVSta.FocusedRowHandle = nploc
        Else

            novired = CType(GCSta.DataSource, DataTable).Rows.Find(ID)
            ' As in SnimiZAG, the row is left without pending changes after the values are copied
            ' in.
            novired.AcceptChanges()
            novired.Item("VS_ID") = ID
            novired.Item("VS_RADNIKID") = Radnik
            novired.Item("RADNIK") = pnlSta.Text
            novired.Item("VS_OSNOVICA") = ceOsnovica2.EditValue
            novired.Item("VS_NEZ_POSTO") = ceNezStopa2.EditValue
            novired.Item("VS_NEZ_IZNOS") = ceNezIznos2.EditValue
            novired.Item("VS_PIO_IZNOS") = cePIOIznos2.EditValue
            novired.Item("VS_TO_IZNOS") = ceTOIznos2.EditValue
            novired.Item("VS_PR_IZNOS") = cePRIznos2.EditValue
            novired.AcceptChanges()
        End If
        Sviraj("SNIMI")
        LockSta(False)

    End Sub


    ''' <summary>
    ''' The button's Enabled state is checked so that the Enter key and double-click follow the same
    ''' permission as the button. An ID of 0 or less, including a missing cell value that converts
    ''' to 0, means there is nothing to edit. ClearZAG runs before LoadZAG so that any field LoadZAG
    ''' leaves unset keeps its default.
    ''' </summary>
    Private Sub IzmjeniZAG()
        If btnIzmjeniZaglavlje.Enabled = False Then
            Exit Sub
        End If
        Dim ID As Integer = GVZag.GetFocusedRowCellValue(colVZ_ID)
        If ID <= 0 Then
            Exit Sub
        End If
        ZagID = ID

        ClearZAG()
        LoadZAG(ID)

        LockZAG(True)

        cboGodina.Focus()
    End Sub


    ''' <summary>
    ''' Item counterpart of IzmjeniZAG: it obeys btnIzmjeniStavku.Enabled, skips IDs of 0 or less,
    ''' stores StaID for SnimiSta, and opens pnlSta with focus on ceOsnovica2.
    ''' </summary>
    Private Sub IzmjeniSTA()
        If btnIzmjeniStavku.Enabled = False Then
            Exit Sub
        End If
        Dim ID As Integer = GVSta.GetFocusedRowCellValue(colVS_ID)
        If ID <= 0 Then
            Exit Sub
        End If
        StaID = ID

        ClearSTA()
        LoadSTA(ID)

        LockSta(True)

        ceOsnovica2.Focus()
    End Sub
End Class
