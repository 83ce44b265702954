' Edits and deletes the header rows shown in GVZag and the item rows shown in GVSta, and resolves
' the article codes typed for both. Edit actions check the user's right and the header's
' NOZ_SKLADISTE lock. They then reload the chosen record from classServisiRM into the editor
' controls and lock the rest of the window. Delete actions ask through ShowYesNo, read the shared
' gYesNo answer, delete on the service side, then remove the same rows from dtZag or dtSta and
' refresh the grid. Typed codes are resolved through classCjenovnik; when no name is found,
' ArtikliForm opens and its callback fills whichever editor trenutniSifraDelegat names, with
' myArtikalStruktura, zagid, staid and the saved row indexes shared as form-level state.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Menu
Imports LineWin.My.Resources
Imports Microsoft.Win32
Imports System.Drawing

Partial Public Class NormativiForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "buttons"
    ''' <summary>
    ''' Puts the focused header into edit mode: it checks the button state, the user's right and the
    ''' focused handle, then clears and refills the header editors and locks the window with mode 1.
    ''' myFazRowIndex is set before LoadZaglavlje because that method reads it to find the header
    ''' id.
    ''' </summary>
    Private Sub IzmjeniZaglavlje()

        If Not btnIzmjeniZaglavlje.Enabled Then
            Exit Sub
        End If

        ' Only the two rights that include editing pass; any other value of trenutnoPravo shows a
        ' warning and stops.
        If trenutnoPravo = PravaKorisnika.Novi_Izmjena Or trenutnoPravo = PravaKorisnika.Novi_Izmjena_Brisanje Then
            ' OK
        Else
            WarningMessage(LR(2169, -1)) ' Nemate dovoljno prava! 
            Exit Sub
        End If

        ' Integer.MinValue and the fixed handle -2147483646 are rejected, so no grid row is read
        ' through them.
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then
            Exit Sub
        End If

        myFazRowIndex = GVZag.FocusedRowHandle
        SetHourGlass(True)
        ClearZaglavlje()
        LoadZaglavlje()
        LockBasicWindow(1)

        ' isNew is read elsewhere, for example by the duplicate check in txtSifra_Validating,
        ' where False means an existing record is being changed.
        isNew = False

        txtSifra2.Focus()
        txtSifra2.Select()

        SetHourGlass(False)
        isLoading = False

    End Sub
    ''' <summary>
    ''' Loads the focused item of the focused header into the item editors. With pritisnutoJeDugme
    ''' False, both the button-state check and the switch into edit mode are skipped, so only the
    ''' editors are refilled.
    ''' </summary>
    Private Sub IzmjeniStavku(ByVal pritisnutoJeDugme As Boolean)
        ' pritisnutoJeDugme = true, ako je rucno kliknuto na dugme "Izmjeni stavku"
        '                        false, ako se poziva iz drugog dogadjaja, recimo iz doupke na grid...


        If pritisnutoJeDugme Then
            If Not btnIzmjeniStavku.Enabled Then
                Exit Sub
            End If
        End If

        If trenutnoPravo = PravaKorisnika.Novi_Izmjena Or trenutnoPravo = PravaKorisnika.Novi_Izmjena_Brisanje Then
            ' OK
        Else
            WarningMessage(LR(2180, -1)) ' Nemate dovoljno prava! 
            Exit Sub
        End If

        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then
            Exit Sub
        End If

        zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colNOZ_ID)
        ' A nonzero NOZ_SKLADISTE on the header blocks item edits; BrisiStavku uses the same test.
        If CShort(GVZag.GetFocusedRowCellValue(colNOZ_SKLADISTE)) <> 0 Then
            WarningMessage(LR(3178, -1)) ' Nemate pravo mijenjati zapis!
            Exit Sub
        End If

        ' Group rows and the special handles are negative, so only a data row passes.
        If GVSta.FocusedRowHandle >= 0 Then

            ClearStavke()
            LoadStavku()

            If pritisnutoJeDugme Then
                ' Column filters are cleared and the window is locked with mode 2 only for a real
                ' button press, and only then is the focused item handle saved in myFasRowIndex.
                GVSta.ClearColumnsFilter()
                SwitchControls(True)
                LockBasicWindow(2)
                myFasRowIndex = GVSta.FocusedRowHandle
            End If

            ' A "proc" header type, compared case-insensitively, shows the percent editor and
            ' drops the quantity editor from the tab order. Any other non-blank type reverses
            ' that, and a blank type leaves both as they were.
            Dim tip As String = NullToPrazno(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colNOZ_TIP))
            If Not String.IsNullOrWhiteSpace(tip) Then
                If tip.ToLower() = "proc" Then
                    ceKolicinaPosto.Visible = True
                    ceKolicina.TabStop = False
                Else
                    ceKolicina.TabStop = True
                    ceKolicinaPosto.Visible = False
                End If
            End If

            isNew = False
            txtSifra.Focus()
            txtSifra.Select()
        End If

    End Sub
#End Region

#Region "Load"
    ''' <summary>
    ''' Fills the header editors from the service row for zagid. When myFazRowIndex is a group row,
    ''' the id comes from the first data row under that group through
    ''' GetDataRowHandleByGroupRowHandle; otherwise it comes from the focused row.
    ''' </summary>
    Private Sub LoadZaglavlje()
        'LW 1.0.2
        If GVZag.IsGroupRow(myFazRowIndex) Then
            zagid = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colNOZ_ID)
        Else
            zagid = GVZag.GetFocusedRowCellValue(colNOZ_ID)
        End If
        Dim dat = New DataTable
        dat = classServisiRM.LoadZagNormativi(zagid)

        ' Only the first returned row is used, and with no rows the editors keep what they had.
        ' ceZakljucaj is only ever set to True here, never cleared, so clearing it is left to code
        ' run before this method.
        If dat.Rows.Count > 0 Then
            txtSifra2.Text = dat.Rows(0)("NOZ_SIFRA")
            ceKolicina2.Text = FMDec(dat.Rows(0)("NOZ_KOLICINA"), gK)
            ceAktivno.Checked = dat.Rows(0)("NOZ_AKTIVNO")
            mruTipNormativa.Text = NullToPrazno(dat.Rows(0)("NOZ_TIP"))
            If NullToInt16(dat.Rows(0)("NOZ_SKLADISTE")) <> 0 Then
                ceZakljucaj.Checked = True
            End If
        End If
        dat.Dispose()

        ' The name label is looked up from whatever txtSifra2 now holds, so after an empty result
        ' it shows the name for the earlier text.
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(txtSifra2.Text, 0, False)
        lbnSifra2.Text = myArtikalStruktura.NazivZaLablu

    End Sub
    ''' <summary>
    ''' Reads staid from the focused item, then refocuses and selects the first row carrying that
    ''' id. LocateByValue returns Integer.MinValue when no row matches, which skips the refocus. The
    ''' item editors are then filled from the service.
    ''' </summary>
    Private Sub LoadStavku()

        staid = GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colNOS_ID)
        Dim rowindex As Integer = GVSta.LocateByValue(0, colNOS_ID, staid)
        If rowindex <> Integer.MinValue Then
            GVSta.FocusedRowHandle = rowindex
            GVSta.SelectRow(rowindex)
        End If

        Dim dat = New DataTable
        dat = classServisiRM.LoadStaNormativi(staid)

        If dat.Rows.Count > 0 Then
            txtSifra.Text = dat.Rows(0)("NOS_SIFRA")
            ceKolicina.Text = FMDec(dat.Rows(0)("NOS_KOL"), gK)
            ' NOS_VRSTASTAVKE is used directly as the radio-group index, so its stored values have
            ' to match the item order of rgVrstaTroska.
            rgVrstaTroska.SelectedIndex = dat.Rows(0)("NOS_VRSTASTAVKE")
        End If
        dat.Dispose()

        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(txtSifra.Text, 0, False)
        lbnNaziv.Text = myArtikalStruktura.NazivZaLablu

        ' For a "proc" header, the percent field is derived from the item quantity and the header
        ' article's gross mass. For example, quantity 2.5 with mass 50 gives 2.5 / 50 * 100 = 5. A
        ' zero mass gives 0 instead of dividing by zero.
        Dim tip As String = NullToPrazno(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colNOZ_TIP))
        If Not String.IsNullOrWhiteSpace(tip) Then
            If tip.ToLower() = "proc" Then
                Dim artikal = New classArtikal(GVZag.GetFocusedRowCellValue(colNOZ_SIFRA))
                Dim masa = artikal.MasaBruto
                artikal.Dispose()
                If masa <> 0 Then
                    ceKolicinaPosto.EditValue = FMDec(ceKolicina.EditValue / masa * 100, 3)
                Else
                    ceKolicinaPosto.EditValue = FMDec(0, 3)
                End If
            End If
        End If

    End Sub
#End Region

#Region "Delete"
    ''' <summary>
    ''' Deletes every selected header after confirmation. Deletion needs a right at or above
    ''' Novi_Brisanje, so the order of the PravaKorisnika values matters here; only the focused
    ''' header's lock is tested.
    ''' </summary>
    Private Sub BrisiZaglavlje()

        If trenutnoPravo < PravaKorisnika.Novi_Brisanje Then
            WarningMessage(LR(2181, -1)) ' Nemate dovoljno prava! 
            Exit Sub
        End If

        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then
            Exit Sub
        End If

        If CShort(GVZag.GetFocusedRowCellValue(colNOZ_SKLADISTE)) <> 0 Then
            WarningMessage(LR(3112, -1)) ' Dokument je zaključan, nije moguce obrisati dokument !!!
            Exit Sub
        End If

        Dim RowIndex As Integer = 0
        Dim idoviZaBrisanje As String = ""
        Dim porukaBrisanja As String

        Dim br As Integer = 0
        ' br counts the selected rows. With one row, the question shows the code and name of the
        ' focused header; with more, it shows a general message; with none, the method ends
        ' without asking.
        For Each RowIndex In GVZag.GetSelectedRows()
            br += 1
        Next

        If br = 1 Then
            porukaBrisanja = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colNOZ_SIFRA) & " - " & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colART_NAZIV2)
            ShowYesNo(LR(2362, -1), porukaBrisanja, LR(21, -1), False)
        ElseIf br > 1 Then
            porukaBrisanja = LR(1469, -1)
            ShowYesNo(porukaBrisanja, "", LR(21, -1), False)
        Else
            Exit Sub
        End If

        ' ShowYesNo leaves the user's answer in the shared gYesNo, which is read right after the
        ' call.
        If gYesNo = ENUM_YES_NO.NO Then
            Exit Sub
        End If

        For Each RowIndex In GVZag.GetSelectedRows()
            If idoviZaBrisanje = "" Then
                idoviZaBrisanje = GVZag.GetRowCellValue(RowIndex, colNOZ_ID).ToString
            Else
                idoviZaBrisanje = idoviZaBrisanje & "," & GVZag.GetRowCellValue(RowIndex, colNOZ_ID).ToString
            End If
        Next
        zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colNOZ_ID)
        myFazRowIndex = GVZag.FocusedRowHandle

        ' Headers are deleted on the service one id per call, each taken from a selected row.
        For Each RowIndex In GVZag.GetSelectedRows()
            classServisiRM.DeleteZagNorm(GVZag.GetRowCellValue(RowIndex, colNOZ_ID))
        Next
        ' Selected handles are turned into DataRow objects before any removal, because removing a
        ' row from dtZag can shift the handles of the rows after it. The ConvertAll array is built
        ' once, when the loop starts.
        For Each drZag As DataRow In Array.ConvertAll(GVZag.GetSelectedRows(), Function(h As Integer) GVZag.GetDataRow(h))
            dtZag.Rows.Remove(drZag)
        Next

        GCZag.RefreshDataSource()
        ' If the saved focused handle now equals the row count, it points past the end, so focus
        ' moves to the new last row. For example, with 5 rows and handle 4 deleted, the count
        ' becomes 4 and focus goes to 3. Handle 0 is left to the grid.
        If myFazRowIndex > 0 Then
            If myFazRowIndex = dtZag.Rows.Count Then
                GVZag.FocusedRowHandle = myFazRowIndex - 1
            End If
        End If
        ButtonsEnabled()

    End Sub
    ''' <summary>
    ''' Follows the same flow as BrisiZaglavlje for items, adding a check of the item grid's focused
    ''' handle. The header lock test runs before the user is asked anything.
    ''' </summary>
    Private Sub BrisiStavku()

        If trenutnoPravo < PravaKorisnika.Novi_Brisanje Then
            WarningMessage(LR(2181, -1)) ' Nemate dovoljno prava! 
            Exit Sub
        End If

        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then
            Exit Sub
        End If

        If GVSta.FocusedRowHandle = Integer.MinValue Or GVSta.FocusedRowHandle = -2147483646 Then
            Exit Sub
        End If

        If CShort(GVZag.GetFocusedRowCellValue(colNOZ_SKLADISTE)) <> 0 Then
            WarningMessage(LR(3178, -1)) ' Nemate pravo mijenjati zapis!
            Exit Sub
        End If

        Dim RowIndex As Integer = 0
        Dim idoviZaBrisanje As String = ""
        Dim porukaBrisanja As String

        Dim br As Integer = 0
        For Each RowIndex In GVSta.GetSelectedRows()
            br += 1
        Next

        If br = 1 Then
            porukaBrisanja = GVSta.GetFocusedRowCellValue(colNOS_SIFRA) & " - " & GVSta.GetFocusedRowCellValue(colART_NAZIV)
            ShowYesNo(LR(2362, -1), porukaBrisanja, LR(21, -1), False)
        ElseIf br > 1 Then
            porukaBrisanja = LR(1469, -1)
            ShowYesNo(porukaBrisanja, "", LR(21, -1), False)
        Else
            Exit Sub
        End If

        If gYesNo = ENUM_YES_NO.NO Then
            Exit Sub
        End If

        ' Selected item ids are joined with commas, for example 12,15,20, and sent to
        ' DeleteStaNorm in a single call.
        For Each RowIndex In GVSta.GetSelectedRows()
            If idoviZaBrisanje = "" Then
                idoviZaBrisanje = GVSta.GetRowCellValue(RowIndex, colNOS_ID).ToString
            Else
                idoviZaBrisanje = idoviZaBrisanje & "," & GVSta.GetRowCellValue(RowIndex, colNOS_ID).ToString
            End If
        Next
        staid = GVSta.GetFocusedRowCellValue(colNOS_ID)
        myFasRowIndex = GVSta.FocusedRowHandle

        classServisiRM.DeleteStaNorm(idoviZaBrisanje)

        ' As with headers, the DataRow objects are collected before removal so that shifting
        ' handles do not affect which rows leave dtSta.
        For Each drSta As DataRow In Array.ConvertAll(GVSta.GetSelectedRows(), Function(h As Integer) GVSta.GetDataRow(h))
            dtSta.Rows.Remove(drSta)
        Next

        GCSta.RefreshDataSource()
        ' Moves focus the same way as after a header delete, using myFasRowIndex and the dtSta row
        ' count.
        If myFasRowIndex > 0 Then
            If myFasRowIndex = dtSta.Rows.Count Then
                GVSta.FocusedRowHandle = myFasRowIndex - 1
            End If
        End If
        ButtonsEnabled()

    End Sub
#End Region

#Region "Other"
    ''' <summary>
    ''' Fills mruTipNormativa with the entries the service returns for nozVrsta.
    ''' </summary>
    Private Sub PopulateMRURadnoMjesto()
        classServisiRM.PopulateMRUTipoviNormativa(nozVrsta, mruTipNormativa)
    End Sub
#End Region

#Region "ceKontrole"

    ''' <summary>
    ''' One handler serves three editors. SelectAll is reached through the untyped sender, which
    ''' relies on late binding.
    ''' </summary>
    Private Sub ceKontrole_GotFocus(sender As Object, e As EventArgs) Handles ceKolicina.GotFocus, ceKolicina2.GotFocus, mruTipNormativa.GotFocus
        sender.SelectAll()
    End Sub
#End Region

#Region "txtSifra"

    ''' <summary>
    ''' While exactly one character is typed, the label shows a hint chosen by that character.
    ''' Clearing the text resets the hint and the name label, and longer text leaves both unchanged.
    ''' </summary>
    Private Sub txtSifra2_EditValueChanged(sender As Object, e As EventArgs) Handles txtSifra2.EditValueChanged
        If txtSifra2.Text.Length = 1 Then

            Dim Prvi As String
            Prvi = txtSifra2.Text.Substring(0, 1)
            Select Case Prvi
                Case "/"
                    lblSifra2.Text = LR(340, -1) 'otvaranje liste artikala"
                    Exit Sub
                Case "*"
                    lblSifra2.Text = LR(339, -1) 'parcijalni filter artikala"
                    Exit Sub
                Case "-"
                    lblSifra2.Text = LR(1118, -1)
                    Exit Sub
                Case "."
                    lblSifra2.Text = LR(2636, -1) 'automatski predlog šifre
                    Exit Sub
                Case Else
                    lblSifra2.Text = LR(181, -1) 'unos nove šifre'
                    Exit Sub
            End Select

        ElseIf txtSifra2.Text.Length = 0 Then
            lblSifra2.Text = LR(181, -1) ' unos nove sifre
            lbnSifra2.Text = String.Empty
        End If
    End Sub
    ''' <summary>
    ''' myOldSifra keeps the value present on entry so that Validating can skip the lookup when the
    ''' code is unchanged.
    ''' </summary>
    Private Sub txtSifra2_GotFocus(sender As Object, e As EventArgs) Handles txtSifra2.GotFocus
        myOldSifra = NullToPrazno(CType(sender, DevExpress.XtraEditors.TextEdit).EditValue)
        sender.SelectAll()

    End Sub
    Private Sub txtSifra2_Validated(sender As Object, e As EventArgs) Handles txtSifra2.Validated
        Dim txt As DevExpress.XtraEditors.TextEdit
        txt = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.EditValue <> String.Empty Then
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Resolves the typed header code. Empty text is allowed and an unchanged value is skipped. A
    ''' code starting with "." or "," skips the direct lookup by blanking the name, which forces the
    ''' article picker to open.
    ''' </summary>
    Private Sub txtSifra2_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtSifra2.Validating
        Dim txt As DevExpress.XtraEditors.TextEdit
        txt = CType(sender, DevExpress.XtraEditors.TextEdit)

        If txt.Text = "" Then
            ' dozvoljava se prazno
            lbnSifra2.Text = String.Empty
            Exit Sub
        End If

        If myOldSifra = txt.EditValue Then
            Exit Sub
        End If

        'prvobitna provjera u StavkeMaloprodaje.LostFocus
        If txt.Text.StartsWith(".") Or txt.Text.StartsWith(",") Then
            myArtikalStruktura.NazivZaLablu = ""
        Else
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(txt.Text, 0, True)
        End If

        If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then

            ' trenutniSifraDelegat tells ArtikalCallBack to fill the header editors. The picker's
            ' search mode comes from the first character, and the typed text is passed as the
            ' search value.
            trenutniSifraDelegat = "zaglavlje"
            Dim frmArtikli As New ArtikliForm
            frmArtikli.PosiljalacVrijednost = txt.Text

            Select Case txt.Text.Substring(0, 1)
                Case "/"
                    frmArtikli.VrstaPoziva = VrstaPozivaEnum.KatBr
                Case "*"
                    frmArtikli.VrstaPoziva = VrstaPozivaEnum.BarKod
                Case "-"
                    frmArtikli.VrstaPoziva = VrstaPozivaEnum.Naziv
                Case "."
                    frmArtikli.VrstaPoziva = VrstaPozivaEnum.Zamjenski
                Case ","
                    frmArtikli.VrstaPoziva = VrstaPozivaEnum.Zamjenski
                Case Else
                    frmArtikli.VrstaPoziva = VrstaPozivaEnum.Sifra
            End Select

            frmArtikli.SetArtikalCallBack = AddressOf ArtikalCallBack
            ' Any result other than OK clears the code and both labels, but focus may still leave,
            ' unlike the item editor, which cancels.
            If frmArtikli.ShowDialog() <> DialogResult.OK Then
                txtSifra2.Text = String.Empty
                lblSifra2.Text = LR(181, -1) ' unos nove sifre
                lbnSifra2.Text = String.Empty
            End If
            frmArtikli.Close()
            frmArtikli.Dispose()

        Else
            lblSifra2.Text = LR(181, -1) ' unos nove sifre
            ' A found article replaces the typed text with the code returned by the lookup.
            txt.EditValue = myArtikalStruktura.Sifra
            lbnSifra2.Text = myArtikalStruktura.NazivZaLablu
        End If

    End Sub

    ''' <summary>
    ''' Applies the same hint logic as txtSifra2_EditValueChanged to the item code and its labels.
    ''' </summary>
    Private Sub txtSifra_EditValueChanged(sender As Object, e As EventArgs) Handles txtSifra.EditValueChanged
        If txtSifra.Text.Length = 1 Then

            Dim Prvi As String
            Prvi = txtSifra.Text.Substring(0, 1)
            Select Case Prvi
                Case "/"
                    lblSifra.Text = LR(340, -1) 'otvaranje liste artikala"
                    Exit Sub
                Case "*"
                    lblSifra.Text = LR(339, -1) 'parcijalni filter artikala"
                    Exit Sub
                Case "-"
                    lblSifra.Text = LR(1118, -1)
                    Exit Sub
                Case "."
                    lblSifra.Text = LR(2636, -1) 'automatski predlog šifre
                    Exit Sub
                Case Else
                    lblSifra.Text = LR(181, -1) 'unos nove šifre'
                    Exit Sub
            End Select

        ElseIf txtSifra.Text.Length = 0 Then
            lblSifra.Text = LR(181, -1) ' unos nove sifre
            lbnNaziv.Text = String.Empty
        End If
    End Sub
    ''' <summary>
    ''' Both code editors share myOldSifra, which works because only one of them holds focus at a
    ''' time.
    ''' </summary>
    Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus
        myOldSifra = NullToPrazno(CType(sender, DevExpress.XtraEditors.TextEdit).EditValue)
        sender.SelectAll()
    End Sub
    Private Sub txtSifra_Validated(sender As Object, e As EventArgs) Handles txtSifra.Validated
        Dim txt As DevExpress.XtraEditors.TextEdit
        txt = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.EditValue <> String.Empty Then
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Resolves the item code like txtSifra2_Validating, with two differences: a cancelled picker
    ''' sets e.Cancel so focus stays, and a found code is checked for duplicates among the items
    ''' shown.
    ''' </summary>
    Private Sub txtSifra_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating
        Dim txt As DevExpress.XtraEditors.TextEdit
        txt = CType(sender, DevExpress.XtraEditors.TextEdit)

        If txt.Text = "" Then
            ' dozvoljava se prazno
            lbnNaziv.Text = String.Empty
            Exit Sub
        End If

        If myOldSifra = txt.EditValue Then
            Exit Sub
        End If

        'prvobitna provjera u StavkeMaloprodaje.LostFocus
        If txt.Text.StartsWith(".") Or txt.Text.StartsWith(",") Then
            myArtikalStruktura.NazivZaLablu = ""
        Else
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(txt.Text, 0, True)
        End If


        If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then

            trenutniSifraDelegat = "stavke"
            Dim frmArtikli As New ArtikliForm
            frmArtikli.PosiljalacVrijednost = txt.Text

            Select Case txt.Text.Substring(0, 1)
                Case "/"
                    frmArtikli.VrstaPoziva = VrstaPozivaEnum.KatBr
                Case "*"
                    frmArtikli.VrstaPoziva = VrstaPozivaEnum.BarKod
                Case "-"
                    frmArtikli.VrstaPoziva = VrstaPozivaEnum.Naziv
                Case "."
                    frmArtikli.VrstaPoziva = VrstaPozivaEnum.Zamjenski
                Case ","
                    frmArtikli.VrstaPoziva = VrstaPozivaEnum.Zamjenski
                Case Else
                    frmArtikli.VrstaPoziva = VrstaPozivaEnum.Sifra
            End Select

            frmArtikli.SetArtikalCallBack = AddressOf ArtikalCallBack
            If frmArtikli.ShowDialog() <> DialogResult.OK Then
                txtSifra.Text = String.Empty
                lblSifra.Text = LR(181, -1) ' unos nove sifre
                lbnNaziv.Text = String.Empty
                e.Cancel = True
            End If
            frmArtikli.Close()
            frmArtikli.Dispose()

        Else

            Dim pronadjen = False
            Dim idStavke As Integer = 0
            ' The duplicate search runs on the grid's focused view and looks for a row whose
            ' NOS_SIFRA equals the found code. A result of Integer.MinValue is turned back into
            ' -1, and exceptions from the search are ignored.
            Dim artikalslave As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GCSta.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
            artikalslave.BeginUpdate()
            Dim index As Integer = -1
            Dim col As DevExpress.XtraGrid.Columns.GridColumn
            col = artikalslave.Columns("NOS_SIFRA")
            Try
                index = artikalslave.LocateByValue(index, col, myArtikalStruktura.Sifra)
                If index = Integer.MinValue Then
                    index = -1
                Else
                    idStavke = artikalslave.GetRowCellValue(index, colNOS_ID)
                End If
            Catch ex As Exception
            End Try
            artikalslave.EndUpdate()

            ' A match counts as a duplicate when entering a new item, or when editing an item
            ' whose staid differs from the matching row's id. Changing an item to its own code is
            ' not a duplicate. Answering No clears the code and keeps focus.
            If index <> -1 Then
                ' pronadjen artikal
                ' ali , moze biti nova stavka i izmijenjena (dupla) stavka

                If isNew Then
                    ' nova stavka
                    ' zabilježi da postoji dupla ih
                    pronadjen = True
                ElseIf staid <> idStavke Then
                    ' stara stavka, ali ima dupla pronadjena...
                    ' zabilježi da postoji dupla ih
                    pronadjen = True
                End If

                If pronadjen Then
                    ShowYesNo(LR(1502, -1), LR(1503, -1), LR(21, -1), False)
                    If gYesNo = ENUM_YES_NO.NO Then
                        txt.EditValue = String.Empty            '11.03.2020
                        lbnNaziv.Text = String.Empty
                        e.Cancel = True
                        Exit Sub
                    End If
                End If

            End If


            ' Reached when no other row matches or when the user accepts the duplicate.
            lblSifra.Text = LR(181, -1) ' unos nove sifre
            txt.EditValue = myArtikalStruktura.Sifra
            lbnNaziv.Text = myArtikalStruktura.NazivZaLablu
        End If
    End Sub

#End Region

#Region "callback"
    ''' <summary>
    ''' Called by ArtikliForm with the chosen article, with trenutniSifraDelegat choosing the
    ''' editor: any value other than "zaglavlje" goes to the item editors. The name label comes from
    ''' a fresh GetArtikalNameEx lookup of Sifra rather than from the Naziv argument, and Vrsta is
    ''' not used.
    ''' </summary>
    Private Sub ArtikalCallBack(Sifra As String, Naziv As String, Vrsta As Int16)
        If trenutniSifraDelegat = "zaglavlje" Then
            txtSifra2.Text = Sifra
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, 0, True)
            lbnSifra2.Text = myArtikalStruktura.NazivZaLablu
            lblSifra2.Text = LR(181, -1) ' unos nove sifre
        Else
            txtSifra.Text = Sifra
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, 0, True)
            lbnNaziv.Text = myArtikalStruktura.NazivZaLablu
            lblSifra.Text = LR(181, -1) ' unos nove sifre
        End If
    End Sub

#End Region

End Class
