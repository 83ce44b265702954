' Manages the add, edit and delete workflow for contract headers and their items, using two grids
' (GVZag for headers, GVSta for items) and two edit panels. LockBasicWindow switches the form
' between browse mode and the header or item editor. The Novo/Izmjeni methods prepare that switch
' by setting the shared fields zagid, staid and isNew and the saved focus indexes myFazRowIndex
' and myFasRowIndex. The Load methods then fill the editors from classServisiRM. An item save
' writes a row into dtSta and hands it to a background thread, whose outcome comes back through
' SnimiStaEnd. Deletes go to the service first and then remove the rows from the local tables.
Imports LineWin
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Threading
Imports System.Timers
Imports DevExpress.Data
Imports DevExpress.Export
Imports DevExpress.PivotGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.Data
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraSpreadsheet.Model
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports LineWin.modPomocneFunkcije
Imports LineWin.modConstants


Partial Public Class UgovoriTenderiForm
    Inherits DevExpress.XtraEditors.XtraForm





    ''' <summary>
    ''' Returns True once the background save has been started, not when it has succeeded; the real
    ''' outcome arrives later in SnimiStaEnd. A validation failure leaves through Exit Function,
    ''' which returns False, the Boolean default.
    ''' </summary>
    Private Function SnimiStavku() As Boolean
        Dim myRow As DataRow
        Dim mySnimiAsync As classServisiRMSnimiAsync
        Dim uspjesno As Boolean = True

        ' When no header id is set yet, the id of the focused header row is used instead; if that
        ' is also negative, the user is warned and nothing is written.
        If zagid < 0 Then
            zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colUG_ID)
            If zagid < 0 Then
                WarningMessage(LR(2843)) : Return False
            End If
        End If

        Dim myMsg As String = ""
        Dim myWhere As Control = Nothing
        ' Only the code field is required. This single-line If runs all three colon-separated
        ' statements: it builds the message, adds the field's label and remembers the control to
        ' focus.
        If txtSifra.Text = "" Then _
            myMsg = LR(176) + vbCrLf : myMsg += " - " + lblSifra.Text + vbCrLf : myWhere = txtSifra

        If myMsg <> "" Then
            WarningMessage(myMsg + vbCrLf + LR(352))
            myWhere.Focus()
            Exit Function
        End If

        ' A new row takes the dtSta schema. An existing row is found by its primary key, so staid
        ' must already be a key in dtSta. AcceptChanges makes its current values the original
        ' version, so the assignments below become its only pending change.
        If isNew Then
            myRow = dtSta.NewRow
        Else
            myRow = dtSta.Rows.Find(staid)
            myRow.AcceptChanges()
        End If

        With myRow
            .Item("UGS_ID") = staid
            .Item("UG_ID") = zagid
            .Item("UGS_SIFRA") = txtSifra.Text
            .Item("UGS_TRAZENAKOLICINA") = ceKolicina.EditValue
            .Item("UGS_UGOVORENAVPC") = ceVPC.EditValue
            .Item("UGS_UGOVORENAMPC") = ceMPC.EditValue
            ' The delivered quantity is reset to 0 on every save, including edits of an existing
            ' item.
            .Item("UGS_ISPORUCENO") = 0
            .Item("UGS_POPUSTPOS_IZNOS") = cePopustPos.EditValue
            ' The discount type is stored as the zero-based index of the selected radio button.
            .Item("UGS_TIPPOPUSTA") = rgVrstaPopusta.SelectedIndex
            ' These article columns come from myArtikalStruktura, which LoadStavku fills from the
            ' entered code.
            .Item("ART_NAZIV") = myArtikalStruktura.Naziv
            .Item("ART_CARINSKATARIFA") = myArtikalStruktura.CarinskaTarifa
            .Item("ART_JM") = myArtikalStruktura.JM
            .Item("UGS_NAPOMENA") = txtNapomenaSta.Text
        End With

        ' New rows get their temporary staid and are focused so SnimiStaEnd can find them by that
        ' id. Edited rows are already in dtSta. A new row is added before the save starts: the
        ' background thread reads it, and a row read while it is being added has no values.
        If isNew Then
            dtSta.Rows.Add(myRow)
            GCSta.RefreshDataSource()
            ' The search starts at row handle 0 and finds the row just added by its id; that
            ' handle becomes both the saved item index and the focused row.
            myFasRowIndex = GVSta.LocateByValue(0, colUGS_ID, staid)
            GVSta.FocusedRowHandle = myFasRowIndex
        End If

        ' The lambda reads the field isNew when the thread runs, not when it is created, so isNew
        ' should stay unchanged until the thread has read it.
        mySnimiAsync = New classServisiRMSnimiAsync(Me, 1, Me.Name)
        SnimiStaThread = New Threading.Thread(Sub() mySnimiAsync.Tenderi_SnimiSta(myRow, isNew))
        SnimiStaThread.Name = "Tenderi_SnimiSta"
        SnimiStaThread.IsBackground = True
        SnimiStaThread.Start()

        Return uspjesno
    End Function

    ''' <summary>
    ''' Called when the save finishes, with the row's previous id, the id it now has and an error
    ''' text. A non-empty message means failure: the row is removed from the grid and the message is
    ''' shown. A numeric message is treated as a resource number for LR; any other text is shown
    ''' with a "CallBack: " prefix. On success, a row saved under id T that comes back as id N has
    ''' its UGS_ID changed from T to N.
    ''' </summary>
    Friend Sub SnimiStaEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        ' When no row matches, LocateByValue returns Integer.MinValue; both conditions below also
        ' exclude other negative handles such as group rows.
        Dim myIndexRow As Integer = GVSta.LocateByValue(0, colUGS_ID, OldID)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If myIndexRow <> Integer.MinValue AndAlso myIndexRow >= 0 Then GVSta.DeleteRow(myIndexRow)
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(sMessage))
            Else
                ErrorMessage("CallBack: " + sMessage)
            End If
        Else
            If myIndexRow <> Integer.MinValue AndAlso myIndexRow >= 0 Then
                ' A grid handle matches the dtSta index only while the view is unsorted and
                ' unfiltered, so the handle is mapped to its data source index before the table is
                ' written.
                Dim myIndexDataRow As Integer = GVSta.GetDataSourceRowIndex(myIndexRow)
                dtSta.Rows(myIndexDataRow).Item("UGS_ID") = newID
                GVSta.SetRowCellValue(myIndexRow, colUGS_ID, newID)
            End If
        End If

    End Sub

    Private Sub ClearZaglavlje()
        txtBroj.Text = String.Empty
        deDatum.EditValue = Nothing
        txtPartner.Text = String.Empty
        lbnPartner.Text = String.Empty
        ' The total is reset as formatted zero text; ceAktivno below defaults to checked for a new
        ' header.
        ceUkupnaVrijednost.Text = FMDec(0)
        txtAnexUgovora.Text = String.Empty
        txtNapomena.Text = String.Empty

        ceAktivno.Checked = True
        deDatumVrijediDo.EditValue = Nothing
        txtKonto.Text = ""
        lbnKonto.Text = ""

        MRUNaslov.Text = ""
    End Sub

    ''' <summary>
    ''' Numeric editors are reset with FMDec using the same second arguments that LoadStavku uses
    ''' for those fields.
    ''' </summary>
    Private Sub ClearStavke()
        txtSifra.Text = String.Empty
        lbnNaziv.Text = String.Empty
        ceKolicina.EditValue = FMDec(0, gK)
        ceVPC.EditValue = FMDec(0, gZ)
        ceMPC.EditValue = FMDec(0)
        cePopustPos.EditValue = FMDec(0, gZ)
        rgVrstaPopusta.SelectedIndex = 0
        txtNapomenaSta.Text = String.Empty
    End Sub

    ''' <summary>
    ''' iNacin 0 is browse mode: both edit panels are hidden and undocked, and Escape is mapped to
    ''' btnIzlaz. iNacin 1 fills the form with the header panel and iNacin 2 with the item panel,
    ''' each mapping Escape to its own cancel button. Any other value changes nothing.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal iNacin As Short)

        Select Case iNacin
            Case 0              ' zakljucen
                pnlSta.Visible = False
                pnlZag.Visible = False

                pnlZag.Dock = DockStyle.None
                pnlSta.Dock = DockStyle.None

                SCC.Visible = True
                cboGodinaOd.Visible = True

                Me.CancelButton = btnIzlaz

                ' Item editing turns off GCSta.TabStop; this is where browse mode turns it back
                ' on.
                GCSta.TabStop = True

            Case 1                    ' zaglavlje
                SCC.Visible = False
                cboGodinaOd.Visible = False
                Me.CancelButton = btnOtkaziZag

                pnlZag.Dock = DockStyle.Fill
                pnlZag.Visible = True

            Case 2                    ' stavke
                SCC.Visible = False
                cboGodinaOd.Visible = False
                Me.CancelButton = btnOtkaziSta

                GCSta.TabStop = False
                pnlSta.Dock = DockStyle.Fill
                pnlSta.Visible = True
        End Select

    End Sub

    ''' <summary>
    ''' Creating a header needs the button to be enabled and a right level of at least 2. Editing a
    ''' header, by contrast, needs level 3 or 5.
    ''' </summary>
    Private Sub NovoZagljavlje()

        If btnNovoZaglavlje.Enabled = False Then Exit Sub

        If trenutnoPravo < 2 Then
            WarningMessage(LR(2179)) : Exit Sub
        End If

        ClearZaglavlje()
        isNew = True
        ' The new header gets its id from NewInt, and its saved focus index starts at 0.
        zagid = NewInt()
        myFazRowIndex = 0

        LockBasicWindow(1)

        txtBroj.Focus() : txtBroj.Select()
        isLoading = False
    End Sub

    ''' <summary>
    ''' When pritisnutoJeDugme is False, neither the button's enabled state nor the panel layout is
    ''' touched. The editors are still cleared and a new staid is taken, so another item can be
    ''' entered in a panel that is already open.
    ''' </summary>
    Private Sub NovaStavka(ByVal pritisnutoJeDugme As Boolean)
        If pritisnutoJeDugme AndAlso btnNovaStavka.Enabled = False Then Exit Sub

        If trenutnoPravo < 2 Then
            WarningMessage(LR(2180))
            Exit Sub
        End If

        ' A real header row must be focused; the method stops when nothing is focused or the
        ' auto-filter row is focused.
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub

        zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colUG_ID)

        ClearStavke()

        If pritisnutoJeDugme Then
            SwitchControls(True)
            LockBasicWindow(2)
            myFasRowIndex = 0
        End If

        isNew = True
        ' NewInt supplies the id the row carries until SnimiStaEnd replaces it with the id
        ' returned by the save.
        staid = NewInt()

        txtSifra.Focus() : txtSifra.Select()

    End Sub

    ''' <summary>
    ''' Only right levels 3 and 5 may edit a header. The focused handle is saved in myFazRowIndex
    ''' before LoadZaglavlje, because LoadZaglavlje reads that field.
    ''' </summary>
    Private Sub IzmjeniZaglavlje()
        If btnIzmjeniZaglavlje.Enabled = False Then Exit Sub

        If trenutnoPravo = 3 Or trenutnoPravo = 5 Then
            If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub
            myFazRowIndex = GVZag.FocusedRowHandle

            SetHourGlass(True)

            ClearZaglavlje()
            LoadZaglavlje()

            LockBasicWindow(1)

            isNew = False

            txtBroj.Focus() : txtBroj.Select()
            SetHourGlass(False)

            isLoading = False
        Else
            WarningMessage(LR(2169))
        End If
    End Sub

    ''' <summary>
    ''' Editing an item needs right level 3 or 5, a focused header row and a focused item row. A
    ''' non-negative handle excludes group rows and special rows.
    ''' </summary>
    Private Sub IzmjeniStavku(ByVal pritisnutoJeDugme As Boolean)
        If pritisnutoJeDugme AndAlso btnNovaStavka.Enabled = False Then Exit Sub

        If trenutnoPravo <> 3 And trenutnoPravo <> 5 Then
            WarningMessage(LR(2180))
            Exit Sub
        End If

        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub

        zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colUG_ID)

        If GVSta.FocusedRowHandle < 0 Then Exit Sub

        ClearStavke()
        ' The editors are cleared first so that any field missing from the loaded row shows its
        ' reset value.
        LoadStavku()

        If pritisnutoJeDugme Then
            SwitchControls(True)
            LockBasicWindow(2)
            myFasRowIndex = GVSta.FocusedRowHandle
        End If

        isNew = False
        txtSifra.Focus() : txtSifra.Select()

    End Sub

    ''' <summary>
    ''' When the saved handle points at a group row, the header id is taken from a data row in that
    ''' group; otherwise it comes from the focused row.
    ''' </summary>
    Private Sub LoadZaglavlje()
        If GVZag.IsGroupRow(myFazRowIndex) Then
            zagid = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colUG_ID)
        Else
            zagid = GVZag.GetFocusedRowCellValue(colUG_ID)
        End If

        Dim dt As New DataTable
        dt = classServisiRM.Tenderi_LoadZag(zagid)

        ' When no row comes back, the editors keep the values set by ClearZaglavlje. Nullable
        ' columns go through the Null helpers, while number, date, partner and status are assigned
        ' directly.
        If dt.Rows.Count > 0 Then
            txtBroj.Text = dt.Rows(0).Item("UG_BROJUGOVORA")
            deDatum.EditValue = dt.Rows(0).Item("UG_DATUMUGOVORA")
            deDatumVrijediDo.EditValue = MinDatumToNothing(NullToDatumPrazan(dt.Rows(0).Item("UG_ZAVRSETKA")))
            txtPartner.Text = dt.Rows(0).Item("UG_ZAKUPACID")
            txtNapomena.Text = NullToPrazno(dt.Rows(0).Item("UG_NAPOMENA"))
            MRUNaslov.Text = NullToPrazno(dt.Rows(0).Item("UG_NASLOV"))

            ceUkupnaVrijednost.EditValue = FMDec(NullToNula(dt.Rows(0).Item("UG_TOTALVRIJEDNOST")), 2)
            txtAnexUgovora.Text = NullToPrazno(dt.Rows(0).Item("UG_ANEXUGOVORA"))

            ' The status id is converted to Boolean, so 0 leaves the box unchecked and any other
            ' number checks it.
            ceAktivno.Checked = dt.Rows(0).Item("UG_STATUSUGOVORAID")
            txtKonto.Text = NullToPrazno(dt.Rows(0).Item("UG_BUDZKONTO"))
        End If
        dt.Dispose()

        ' The partner and account names are looked up from their codes to fill the labels, and
        ' each lookup object is disposed right after use.
        If Not String.IsNullOrEmpty(txtPartner.Text) Then
            cPartner = New classPartneri(txtPartner.Text)
            lbnPartner.Text = cPartner.Naziv
            cPartner.Dispose()
        End If

        If Not String.IsNullOrEmpty(txtKonto.Text) Then
            cKonto = New classKonta(txtKonto.Text)
            lbnKonto.Text = cKonto.NazivKonta
            cKonto.Dispose()
        End If

    End Sub

    Private Sub LoadStavku()
        ' staid is taken from the focused item; that row is then located again by id, focused and
        ' selected.
        staid = GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colUGS_ID)
        Dim myIndexRow As Integer = GVSta.LocateByValue(0, colUGS_ID, staid)
        If myIndexRow <> Integer.MinValue Then
            GVSta.FocusedRowHandle = myIndexRow
            GVSta.SelectRow(myIndexRow)
        End If

        Dim dt As New DataTable
        dt = classServisiRM.Tenderi_LoadSta(staid)

        If dt.Rows.Count > 0 Then
            txtSifra.Text = dt.Rows(0).Item("UGS_SIFRA")
            ceKolicina.Text = FMDec(dt.Rows(0).Item("UGS_TRAZENAKOLICINA"), gK)
            ceVPC.EditValue = FMDec(dt.Rows(0).Item("UGS_UGOVORENAVPC"), gZ)
            ceMPC.EditValue = FMDec(dt.Rows(0).Item("UGS_UGOVORENAMPC"))
            cePopustPos.EditValue = FMDec(dt.Rows(0).Item("UGS_POPUSTPOS_IZNOS"), gZ)
            rgVrstaPopusta.SelectedIndex = CInt(dt.Rows(0).Item("UGS_TIPPOPUSTA"))
            txtNapomenaSta.Text = NullToPrazno(dt.Rows(0).Item("UGS_NAPOMENA"))
        End If

        dt.Dispose()

        ' The article lookup fills myArtikalStruktura, which SnimiStavku later copies into the
        ' ART_ columns.
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(txtSifra.Text, 0, False)
        lbnNaziv.Text = myArtikalStruktura.NazivZaLablu

    End Sub

    ''' <summary>
    ''' The confirmation shows the focused header's number, date and title.
    ''' </summary>
    Private Sub BrisiZaglavlje()
        Dim myPitanje As String = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colUG_BROJUGOVORA) _
                                & " - " & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colUG_DATUMUGOVORA) _
                                & " - " & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colUG_NASLOV)

        ShowYesNo(LR(2362), myPitanje, LR(21), False)
        If gYesNo = ENUM_YES_NO.NO Then Exit Sub

        Dim myIndexRow As Integer
        Dim DaLiJeIzBusinessRazvoja As Boolean = False
        ' The flag passed to the service is True when the focused row has a non-empty UG_DDC
        ' value.
        If NullToPrazno(GVZag.GetFocusedRowCellValue(colUG_DDC)) <> String.Empty Then _
            DaLiJeIzBusinessRazvoja = True

        zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colUG_ID)
        myFazRowIndex = GVZag.FocusedRowHandle

        ' The service receives the focused header's id; after that, each selected grid row is
        ' removed from dtZag.
        classServisiRM.Tenderi_DeleteZag(zagid, DaLiJeIzBusinessRazvoja)

        For Each myIndexRow In GVZag.GetSelectedRows()
            dtZag.Rows.Remove(GVZag.GetDataRow(myIndexRow))
        Next

        GCZag.RefreshDataSource()

        ' When the deleted row was the last one, focus moves up by one. For example, with five
        ' rows and handle 4 deleted, the count becomes 4, which equals 4, so focus moves to handle
        ' 3.
        If myFazRowIndex > 0 AndAlso myFazRowIndex = dtZag.Rows.Count Then _
            GVZag.FocusedRowHandle = myFazRowIndex - 1

        ButtonsEnabled()
    End Sub

    Private Sub BrisiStavku()
        Dim myIndexRow As Integer = 0

        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        If GVSta.FocusedRowHandle < 0 Then Exit Sub

        Dim j As Integer = 0
        Dim sPitanje As String

        ' j counts the selected rows. One row gets a question with its code and name, several rows
        ' get a general question, and no selection ends the method.
        For Each myIndexRow In GVSta.GetSelectedRows()
            j += 1
        Next

        If j = 1 Then
            sPitanje = GVSta.GetFocusedRowCellValue(colUGS_SIFRA) _
                                    & " - " & GVSta.GetFocusedRowCellValue(colART_NAZIV)
            ShowYesNo(LR(2362), sPitanje, LR(21), False)
        ElseIf j > 1 Then
            sPitanje = LR(1469)
            ShowYesNo(sPitanje, "", LR(21), False)
        Else
            Exit Sub
        End If


        If gYesNo = ENUM_YES_NO.NO Then Exit Sub

        staid = GVSta.GetFocusedRowCellValue(colUGS_ID)
        myFasRowIndex = GVSta.FocusedRowHandle

        ' Each selected item is deleted in the service by its own UGS_ID.
        For Each myIndexRow In GVSta.GetSelectedRows()
            classServisiRM.Tenderi_DeleteSta(GVSta.GetRowCellValue(myIndexRow, colUGS_ID))
        Next

        ' All selected handles are turned into DataRows before any row is removed, so removing
        ' rows cannot shift the handles that are still to be processed.
        For Each drSta As DataRow In Array.ConvertAll(GVSta.GetSelectedRows(), Function(h As Integer) GVSta.GetDataRow(h))
            dtSta.Rows.Remove(drSta)
        Next

        GCSta.RefreshDataSource()

        ' The same focus rule as for headers applies: when the last item is deleted, focus moves
        ' to the row above it.
        If myFasRowIndex > 0 AndAlso myFasRowIndex = dtSta.Rows.Count Then _
            GVSta.FocusedRowHandle = myFasRowIndex - 1

        ButtonsEnabled()
    End Sub

    Private Sub sveKontrole_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles deDatum.GotFocus, txtBroj.GotFocus, txtPartner.GotFocus, txtNapomena.GotFocus, txtAnexUgovora.GotFocus, ceUkupnaVrijednost.GotFocus, ceKolicina.GotFocus, cePopustPos.GotFocus, txtNapomenaSta.GotFocus
        ' SelectAll is called late-bound on the sender, so every handled editor must provide that
        ' method.
        sender.SelectAll()
    End Sub
    ''' <summary>
    ''' A code with a known partner only fills the label. An unknown code opens the partner search
    ''' with the typed text, searching by name when the text starts with "-". A chosen partner comes
    ''' back through PartnerCallBack, and any result other than OK clears both fields. Validation is
    ''' never cancelled.
    ''' </summary>
    Private Sub txtPartner_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPartner.Validating
        Dim MyEdit As TextEdit = CType(sender, TextEdit)
        If MyEdit.Text <> "" Then
            cPartner = New classPartneri(MyEdit.Text)

            If cPartner.Naziv <> "" Then
                lbnPartner.Text = cPartner.Naziv
            Else
                Dim PartneriForm As New PartneriForm(1)

                If MyEdit.Text.StartsWith("-") Then
                    PartneriForm.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If

                PartneriForm.SetPartnerCallBack = AddressOf PartnerCallBack
                PartneriForm.PosiljalacVrijednost = MyEdit.Text

                If PartneriForm.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then
                    MyEdit.Text = "" : lbnPartner.Text = ""
                End If

                PartneriForm.Close()
            End If

            cPartner.Dispose()
        Else
            lbnPartner.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Fills the code and name together after a partner is picked in PartneriForm.
    ''' </summary>
    Private Sub PartnerCallBack(ByVal PartnerSifra As String, ByVal partnerNaziv As String)
        txtPartner.Text = PartnerSifra
        lbnPartner.Text = partnerNaziv
    End Sub

    Private Sub txtSifra_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtSifra.EditValueChanged
        ' Only the first typed character sets the label: "/", "*", "-" and any other character
        ' each choose a different LR text, which then stays while typing continues. Emptying the
        ' field resets the label and clears the article name.
        If txtSifra.Text.Length = 1 Then
            Select Case txtSifra.Text.Substring(0, 1)
                Case "/"
                    lblSifra.Text = LR(340)
                Case "*"
                    lblSifra.Text = LR(339)
                Case "-"
                    lblSifra.Text = LR(1118)
                Case Else
                    lblSifra.Text = LR(181)
            End Select
        ElseIf txtSifra.Text.Length = 0 Then
            lblSifra.Text = LR(181)
            lbnNaziv.Text = String.Empty
        End If
    End Sub

    Private Sub txtSifra_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtSifra.GotFocus
        ' Stores the code the field held when it gained focus.
        myOldSifra = NullToPrazno(CType(sender, TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    Private Sub txtSifra_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtSifra.Validated
        If CType(sender, TextEdit).EditValue <> String.Empty Then
        End If
    End Sub

End Class

