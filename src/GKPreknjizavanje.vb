' Lets a user maintain a list of konto pairs (SaKonta to NaKonto, with an active flag) in a grid,
' and then run a single Preknjizi action over that list. The form switches between two modes
' through LockBasicWindow: a browse mode showing the grid and an edit mode showing the xTC panel.
' Novi and Izmjeni fill the panel and enter edit mode. Snimi validates the panel, writes the row
' straight into the grid's DataTable, and starts a background thread that runs
' classGKDnevni.Preknjizavanje_Snimi. SnimiEnd then either rolls that row back or writes the
' returned ID into it. The fields isNew, myID and myRowIndex carry the current edit from the
' opening method to Snimi.
Imports System.Threading
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns

Public Class GKPreknjizavanje
    Inherits DevExpress.XtraEditors.XtraForm

    Private SnimiStavkuThread As Thread

    ''' <summary>
    ''' True while the edit panel is shown; btnPreknjizi and btnIzlaz check it to decide whether
    ''' they save/cancel or preknjizi/close.
    ''' </summary>
    Private isLockedWindow As Boolean                           ' slouzi za resursni prikaz
    Private isNew As Boolean                                    ' da li je novi zapis ili ne !
    ''' <summary>
    ''' Set only during Load so that the LostFocus lookups and the combo handler do nothing while
    ''' the form is being built.
    ''' </summary>
    Private isLoading As Boolean                                 ' DA LI JE FORMA u init Rezimu 

    Private myRowIndex As Integer                               ' indeks aktivnog reda
    ''' <summary>
    ''' Only whether this is blank matters, because PopulateGrid sends 0 or 1 and never the text
    ''' itself. It starts non-blank, so the first load sends 1.
    ''' </summary>
    Private myFilter As String = "PRE_AKTIVNO<>0"
    Private myTip As String = LR(13, -1)
    Private myTip2 As String = LR(13, -1)
    Private MyTitle As String = LR(148, -1) & " - " & LR(109, -1)
    Private myID As Integer

    Private cKonto As classKonta

    ''' <summary>
    ''' Holds "SA" or "NA" while the search dialog is open, so that KontoCallback knows which field
    ''' to fill.
    ''' </summary>
    Private trenutniDelegatKonta As String = ""

    Private Sub GKPreknjizavanje_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv("11010303")
        ' Cancelling the event stops the standard WinForms question-mark cursor mode after the
        ' help call has been made.
        e.Cancel = True
    End Sub


    Private Sub GKPreknjizavanje_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Check_Available("tblKonta")
        isLoading = True
        Call PopulateGrid()
        isLockedWindow = False
        Call Resursi()
        ' The first row is focused only when the grid has rows, so an empty result leaves nothing
        ' selected.
        If GView.RowCount > 0 Then
            GView.FocusedRowHandle = 0
            GView.SelectRow(0)
        End If

        Call PopulateComboOpcije()

        ' Cleared only after the combo is filled, so filling it cannot trigger
        ' cboOpcije_EditValueChanged.
        isLoading = False

        Call SetHourGlass(False)
    End Sub

    Private Sub Resursi()
        Me.Text = LR(2249, -1)
        Me.lblTIP.Text = myTip
        Me.xTP1.Text = LR(281, -1)
        Me.btnNovi.Text = LR(157, 0)
        Me.btnIzmjeni.Text = LR(158, 0)
        Me.btnPreknjizi.Text = LR(12, 0)
        Me.btnBrisi.Text = LR(159, 0)
        Me.btnIzlaz.Text = LR(56, 1)

        Me.colPRE_ID.Caption = LR(145, -1)
        Me.colPRE_SAKONTA.Caption = LR(1279, -1)
        Me.colPRE_NAKONTO.Caption = LR(1280, -1)
        Me.colPRE_AKTIVNO.Caption = LR(1920, -1)

        Me.lblSaKonta.Text = LR(1279, -1)
        Me.lblNaKonto.Text = LR(1280, -1)

        Me.ceAktivno.Text = LR(1920, -1)

    End Sub


    Private Sub btnNovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovi.Click
        Call Novi()
    End Sub
    Private Sub btnIzmjeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeni.Click
        Call Izmjeni()
    End Sub
    Private Sub btnBrisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrisi.Click
        Call Brisi()
    End Sub
    ''' <summary>
    ''' One button has two roles: in edit mode its caption is switched and it saves; in browse mode
    ''' it runs the whole Preknjizi.
    ''' </summary>
    Private Sub btnPreknjizi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreknjizi.Click
        If isLockedWindow Then
            Call Snimi()
            Exit Sub
        End If

        Call Preknjizi()

    End Sub
    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        ' In edit mode this cancels back to the grid and discards the panel without saving. In
        ' browse mode it closes the form.
        If isLockedWindow Then
            Call Sviraj("OTKAZ")
            Call LockBasicWindow(False)
        Else
            Call Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub

    Private Sub PopulateGrid()
        Call SetHourGlass(True)

        ' Maps the filter to the argument: blank sends 0, non-blank sends 1. For example, after
        ' option 0 is picked myFilter is String.Empty, so 0 is sent.
        If String.IsNullOrWhiteSpace(myFilter) Then
            Me.GCC.DataSource = classGKDnevni.Preknjizavanje_PopulateGrid(0)
        Else
            Me.GCC.DataSource = classGKDnevni.Preknjizavanje_PopulateGrid(1)
        End If

        Call SetHourGlass(False)
    End Sub
    Private Sub GView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Call Izmjeni()
            Case Keys.Delete
                Call Brisi()
        End Select
    End Sub
    Private Sub GView_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' The edit opens only for the left button with two or more clicks on a real data row.
        ' Negative handles, such as group or header rows, are ignored.
        Dim isRight As Boolean = (e.Button = Windows.Forms.MouseButtons.Left)
        Dim isDoubleClick As Boolean = (e.Clicks >= 2)
        If isRight And isDoubleClick Then
            If e.RowHandle >= 0 Then Call Izmjeni()
        End If
    End Sub

    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz Then
            isLockedWindow = True
            Me.lblTIP.Text = myTip2
            ' The panel is moved to a fixed spot before it is shown, so it takes the place of the
            ' hidden grid.
            Me.xTC.Location = New System.Drawing.Point(12, 95)
            Me.GCC.Visible = False
            Me.xTC.Visible = True
            Me.btnNovi.Visible = False
            Me.btnIzmjeni.Visible = False
            Me.btnBrisi.Visible = False
            Me.btnPreknjizi.Enabled = True
            Me.btnPreknjizi.Text = LR(162, 0)
            Me.btnIzlaz.Text = LR(15, 0)
            Me.cboOpcije.Visible = False
        Else
            isLockedWindow = False
            Me.lblTIP.Text = myTip
            Me.GCC.Visible = True
            Me.xTC.Visible = False
            Me.btnNovi.Visible = True
            Me.btnIzmjeni.Visible = True
            Me.btnBrisi.Visible = True
            Me.btnPreknjizi.Text = LR(12, 0)
            Me.btnIzlaz.Text = LR(56, 1)
            Me.cboOpcije.Visible = True

            ' After a new entry focus goes back to btnNovi, ready for the next one; after an edit
            ' it goes back to the grid.
            If isNew Then
                Me.btnNovi.Focus()
            Else
                Me.GCC.Focus()
            End If
        End If
    End Sub
    Private Sub ClearFields()
        Me.txtSaKonta.Text = String.Empty
        Me.txtNaKonto.Text = String.Empty
        Me.ceAktivno.Checked = True

        Me.lbnSaKonta.Text = String.Empty
        Me.lbnNaKonto.Text = String.Empty
    End Sub

    Private Sub Novi()

        ' Checking Enabled lets keyboard and button paths share the same gate, so a disabled
        ' button also blocks the action.
        If Not Me.btnNovi.Enabled Then Exit Sub
        Call LockBasicWindow(True)
        Call ClearFields()
        Me.txtSaKonta.Focus()
        Call Me.txtSaKonta.Select()
        isNew = True
        myRowIndex = 0
        ' This ID goes into the row that Snimi adds. SnimiEnd later finds the row by the ID it
        ' receives as stariID and puts NoviID into PRE_ID.
        myID = NewInt()

    End Sub
    Private Sub Izmjeni()

        If Not Me.btnIzmjeni.Enabled Then Exit Sub
        ' With no focused data row the handle is negative, and reading the cells below would have
        ' nothing to read.
        If GView.FocusedRowHandle < 0 Then Exit Sub
        Call ClearFields()

        myID = CInt(GView.GetRowCellValue(GView.FocusedRowHandle, colPRE_ID))
        Me.txtSaKonta.Text = CStr(GView.GetRowCellValue(GView.FocusedRowHandle, colPRE_SAKONTA))
        Me.txtNaKonto.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPRE_NAKONTO))

        ' Each konto code is resolved to its name with a short-lived classKonta that is disposed
        ' right away, so cKonto never holds a live instance between calls.
        Me.ceAktivno.Checked = CBool(GView.GetRowCellValue(GView.FocusedRowHandle, colPRE_AKTIVNO))

        cKonto = New classKonta(Me.txtSaKonta.Text)
        Me.lbnSaKonta.Text = cKonto.NazivKonta
        cKonto.Dispose()

        cKonto = New classKonta(Me.txtNaKonto.Text)
        Me.lbnNaKonto.Text = cKonto.NazivKonta
        cKonto.Dispose()

        Call LockBasicWindow(True)

        ' Stores the grid position being edited so that selection can return to it after saving.
        myRowIndex = GView.FocusedRowHandle
        Call Me.txtSaKonta.Select()
        Me.txtSaKonta.Focus()

        isNew = False

    End Sub
    Private Sub Preknjizi()

        ShowYesNo(LR(14, -1), "", "lorneTra EDI", False)
        If gYesNo Then
            ' Runs only after the user confirms. The form closes afterwards, so the grid is never
            ' refreshed here.
            Call classGKDnevni.Preknjizavanje_Preknjizi()
            Me.Close()
        End If
    End Sub
    Private Sub Brisi()

        If Not Me.btnBrisi.Enabled Then Exit Sub

        Dim myID As Integer = CInt(GView.GetRowCellValue(GView.FocusedRowHandle, colPRE_ID))
        myRowIndex = 0
        Dim isDeleted As Boolean = False

        If Not String.IsNullOrWhiteSpace(CStr(myID)) Then
            ShowYesNo(LR(2362, -1) & " " & GView.GetRowCellValue(GView.FocusedRowHandle, colPRE_SAKONTA) & " - " & GView.GetRowCellValue(GView.FocusedRowHandle, colPRE_NAKONTO), "", LR(21, -1), False)
            ' Declining leaves both the grid and the data untouched.
            If gYesNo = ENUM_YES_NO.NO Then Exit Sub
            myRowIndex = GView.FocusedRowHandle
            isDeleted = classGKDnevni.Preknjizavanje_Brisi(myID)
        End If

        ' The grid row is removed only after the backend delete reports success. Focus then moves
        ' up one row. For example, deleting row 3 focuses row 2, while deleting row 0 changes no
        ' focus.
        If isDeleted Then
            GView.DeleteRow(myRowIndex)
            If (myRowIndex > 0) And (GView.RowCount > 0) Then
                GView.SelectRow(myRowIndex - 1)
                GView.FocusedRowHandle = myRowIndex - 1
            End If
        End If

    End Sub

    ''' <summary>
    ''' Builds a one-row lookup source in memory. Option 0 is the only entry, and the handler below
    ''' treats it as "clear filter and reload".
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim tblOpcije As New DataTable("Opcije")
        tblOpcije.Columns.Add("ID", System.Type.GetType("System.Int16"))
        tblOpcije.Columns.Add("Naziv", System.Type.GetType("System.String"))

        Dim myRow As DataRow

        myRow = tblOpcije.NewRow
        myRow("ID") = 0
        myRow("Naziv") = LR(161, -1)
        tblOpcije.Rows.Add(myRow)

        Me.cboOpcije.Properties.DataSource = tblOpcije
        Me.cboOpcije.Properties.DisplayMember = "Naziv"
        Me.cboOpcije.Properties.ValueMember = "ID"

        Dim kolonaNaziv As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        Me.cboOpcije.Properties.Columns.Add(kolonaNaziv)

    End Sub
    Private Sub cboOpcije_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading Then Exit Sub
        Dim CurrentValue As Object = Me.cboOpcije.EditValue
        If CurrentValue Is Nothing Then Exit Sub
        Select Case CurrentValue.ToString

            Case "0"
                myFilter = String.Empty
                Call PopulateGrid()

        End Select
        ' Resetting the value lets the same option be chosen again. The change event this causes
        ' leaves at once, because the value is Nothing.
        Me.cboOpcije.EditValue = Nothing
    End Sub

    Private Sub Snimi()

        Dim myKonto As New classKonta

        Dim Poruka As String = ""
        Dim kontrola As Control = Nothing

        ' Collects every empty required field under one heading and focuses the first one. For
        ' example, if both fields are empty, the message has the heading plus two lines and focus
        ' goes to txtSaKonta.
        If Me.txtSaKonta.Text = "" Then
            Poruka = LR(176, -1) & vbCrLf
            kontrola = Me.txtSaKonta
            Poruka = Poruka & " - " & Me.lblSaKonta.Text & vbCrLf
        End If

        If Me.txtNaKonto.Text = "" Then
            If Poruka = "" Then
                Poruka = LR(176, -1) & vbCrLf
                kontrola = Me.txtNaKonto
            End If
            Poruka = Poruka & " - " & Me.lblNaKonto.Text & vbCrLf
        End If


        If Not Poruka = "" Then
            WarningMessage(Poruka & vbCrLf & LR(352, -1))
            kontrola.Focus()
            Exit Sub
        End If

        Dim myRow As DataRow
        If isNew Then
            myRow = CType(Me.GCC.DataSource, DataTable).NewRow
        Else
            ' Rows.Find needs the table to have a primary key. AcceptChanges first makes sure the
            ' edits below leave the row Modified, so SnimiEnd can undo them with RejectChanges.
            myRow = CType(Me.GCC.DataSource, DataTable).Rows.Find(myID)
            myRow.AcceptChanges()
        End If

        myRow("PRE_ID") = myID
        myRow("PRE_SAKONTA") = Me.txtSaKonta.Text
        myRow("PRE_NAKONTO") = Me.txtNaKonto.Text
        myRow("PRE_AKTIVNO") = Me.ceAktivno.Checked

        ' The row appears in the grid at once, before the background save finishes. A new row
        ' stays Added, so a failed save deletes it in SnimiEnd.
        If isNew Then CType(Me.GCC.DataSource, DataTable).Rows.Add(myRow)

        ' The worker gets the form, the mode, the ID and the row itself, so it can report back
        ' through SnimiEnd.
        Dim myThreadClass As New classGKDnevni(Me, isNew, myID, myRow)

        SnimiStavkuThread = New Thread(New ThreadStart(AddressOf myThreadClass.Preknjizavanje_Snimi))
        SnimiStavkuThread.Name = "Preknjizavanje"
        SnimiStavkuThread.IsBackground = True
        SnimiStavkuThread.Start()

        Call Sviraj("STAVKA")
        ' The form returns to browse mode without waiting for the thread; the result comes back
        ' only through SnimiEnd.
        Call LockBasicWindow(False)

    End Sub
    Friend Sub SnimiEnd(ByVal stariID As Integer, ByVal NoviID As Integer, ByVal Poruka As String)
        ' DevExpress returns Integer.MinValue as the invalid handle when no row has PRE_ID equal
        ' to stariID. The checks below skip row changes in that case and for any negative handle.
        Dim myRowNum As Integer = Me.GView.LocateByValue(0, colPRE_ID, stariID)

        If Not String.IsNullOrWhiteSpace(Poruka) Then
            If Not myRowNum = Integer.MinValue Then
                If Not myRowNum < 0 Then
                    ' A failed save removes a row that Snimi added and restores a row that it changed.
                    Dim myDataRow As DataRow = Me.GView.GetDataRow(myRowNum)
                    If myDataRow IsNot Nothing AndAlso myDataRow.RowState = DataRowState.Modified Then
                        myDataRow.RejectChanges()
                    Else
                        Me.GView.DeleteRow(myRowNum)
                    End If
                End If
            End If

            ' A numeric Poruka is used as an LR number, and any other text is shown as-is with a
            ' "Call Back: " prefix.
            If IsNumeric(Poruka) Then
                Call ErrorMessage(LR(CInt(Poruka), -1))
            Else
                Call ErrorMessage("Call Back: " & Poruka)
            End If
        Else
            If Not myRowNum = Integer.MinValue Then
                If Not myRowNum < 0 Then
                    ' On success the row gets its final ID and becomes the only selected and
                    ' focused row.
                    Me.GView.SetRowCellValue(myRowNum, colPRE_ID, NoviID)
                    Me.GView.ClearSelection()
                    Me.GView.SelectRow(myRowNum)
                    GView.FocusedRowHandle = myRowNum
                End If
            End If
        End If
    End Sub
    Private Sub TEXTKontrole_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNaKonto.GotFocus, txtSaKonta.GotFocus
        ' Selecting the whole text on focus lets a typed code replace the old one.
        CType(sender, DevExpress.XtraEditors.TextEdit).SelectAll()
    End Sub

    Private Sub txtSaKonta_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSaKonta.LostFocus
        ' Only a non-blank code is looked up. Clearing the field also clears the name label.
        If isLoading Then Exit Sub

        Dim myTextBox As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)

        If Not String.IsNullOrWhiteSpace(myTextBox.Text) Then

            cKonto = New classKonta(myTextBox.Text)
            If Not String.IsNullOrWhiteSpace(cKonto.NazivKonta) Then
                Me.lbnSaKonta.Text = cKonto.NazivKonta
            Else
                ' When no name is found, the search dialog opens. Text starting with "-" is
                ' searched by Naziv, and anything else by Sifra.
                Dim _frmSearch = New KontniPlanForm
                trenutniDelegatKonta = "SA"
                _frmSearch.SetKontaCallBack = AddressOf KontoCallback ' povratna funkcija
                If myTextBox.Text.StartsWith("-") Then
                    _frmSearch.VrstaPoziva = VrstaPozivaEnum.Naziv ' postavka u zavisnosti od vrijednosti txt-a
                Else
                    _frmSearch.VrstaPoziva = VrstaPozivaEnum.Sifra ' postavka u zavisnosti od vrijednosti txt-a
                End If

                _frmSearch.PosiljalacVrijednost = myTextBox.Text ' vrijednost koja se salje sa forme sa koje se zove prozor za proveru
                If _frmSearch.ShowDialog(Me) = DialogResult.OK Then
                    ' OK
                Else
                    ' Cancelling the dialog clears both the code and its name, so no unresolved
                    ' code stays in the field.
                    myTextBox.Text = ""
                    Me.lbnSaKonta.Text = ""
                End If

                _frmSearch.Close()
                _frmSearch.Dispose()
            End If
            cKonto.Dispose()
        Else
            Me.lbnSaKonta.Text = ""
        End If
    End Sub
    Private Sub txtNaKonto_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNaKonto.LostFocus
        ' Same steps as txtSaKonta_LostFocus, but for the NaKonto field and its label, marked with
        ' "NA" for the callback.
        If isLoading Then Exit Sub

        Dim myTextBox As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)

        If Not String.IsNullOrWhiteSpace(myTextBox.Text) Then

            cKonto = New classKonta(myTextBox.Text)
            If Not String.IsNullOrWhiteSpace(cKonto.NazivKonta) Then
                Me.lbnNaKonto.Text = cKonto.NazivKonta
            Else
                Dim _frmSearch = New KontniPlanForm
                trenutniDelegatKonta = "NA"
                _frmSearch.SetKontaCallBack = AddressOf KontoCallback ' povratna funkcija
                If myTextBox.Text.StartsWith("-") Then
                    _frmSearch.VrstaPoziva = VrstaPozivaEnum.Naziv ' postavka u zavisnosti od vrijednosti txt-a
                Else
                    _frmSearch.VrstaPoziva = VrstaPozivaEnum.Sifra ' postavka u zavisnosti od vrijednosti txt-a
                End If

                _frmSearch.PosiljalacVrijednost = myTextBox.Text ' vrijednost koja se salje sa forme sa koje se zove prozor za proveru
                If _frmSearch.ShowDialog(Me) = DialogResult.OK Then
                    ' OK
                Else
                    myTextBox.Text = ""
                    Me.lbnNaKonto.Text = ""
                End If

                _frmSearch.Close()
                _frmSearch.Dispose()
            End If
            cKonto.Dispose()
        Else
            Me.lbnNaKonto.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Writes the chosen code and name into the field pair marked by trenutniDelegatKonta. Any
    ''' other value of that field changes nothing.
    ''' </summary>
    Private Sub KontoCallback(ByVal konto As String, ByVal naziv As String, ByVal naziv2 As String, ByVal tipKonta As String)

        Select Case trenutniDelegatKonta
            Case "SA"
                Me.txtSaKonta.Text = konto
                Me.lbnSaKonta.Text = naziv
                Exit Sub
            Case "NA"
                Me.txtNaKonto.Text = konto
                Me.lbnNaKonto.Text = naziv
                Exit Sub
        End Select

    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
