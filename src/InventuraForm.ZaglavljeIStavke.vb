' Drives the header-and-item workflow of an inventory form: it clears and loads the entry fields,
' switches between the main grid layout and the header or item entry panels, and creates, edits or
' deletes header rows in GVZag and item rows in GVSta. Create and edit routines first check the
' user's permission level and the focused header row. They then reset the fields, set isNew and a
' fresh or loaded id, and show the matching panel through LockBasicWindow. New headers are entered
' in a separate NivelacijaServisiForm dialog, which hands the saved id back through
' PopulateCallBack. Deletes send a comma list of ids to the data classes, then remove the same
' rows from the local tables so the grids stay in step without a reload.
Partial Public Class InventuraForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Resets every item entry field to a formatted zero, each with its own decimal count taken
    ''' from gK, gNC, gZ or a fixed 2, so a blank form shows the same precision as each field's
    ''' formatting.
    ''' </summary>
    Private Sub ClearStavke()

        txtSifra.Text = ""
        lbnSifra.Text = ""

        ceInvStanje.EditValue = FMDec(0, gK)
        txtNC.Text = FMDec(0, gNC)
        txtMarza.Text = FMDec(0, gZ)
        txtMarzaPos.Text = FMDec(0, gZ + 1)
        txtVPC.Text = FMDec(0, gZ)
        txtPorezPos.Text = FMDec(0, 2)
        txtPorez.Text = FMDec(0, 2)
        ceMPC.EditValue = FMDec(0, 2)

        txtInvSaldo.Text = FMDec(0, 2)

        ' The book-price display format depends on SkladVPC, which holds whatever value was last
        ' read from the warehouse cache; NovaStavka calls this method before it refreshes
        ' SkladVPC. The first branch writes the text with 2 decimals but displays it with gNC
        ' decimals.
        If _vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste And SkladVPC = 0 Then
            txtKnjigCijena.Properties.DisplayFormat.FormatString = "n" & gNC
            txtKnjigCijena.Text = FMDec(0, 2)
        ElseIf SkladVPC = 1 Then
            txtKnjigCijena.Text = FMDec(0, gZ)
            txtKnjigCijena.Properties.DisplayFormat.FormatString = "n" & gZ
        Else
            txtKnjigCijena.Text = FMDec(0, gNC)
            txtKnjigCijena.Properties.DisplayFormat.FormatString = "n" & gNC
        End If

        txtKnjigSaldo.Text = FMDec(0, 2)
        txtKnjigStanje.Text = FMDec(0, gK)

        txtRazlikaV.Text = FMDec(0, 2)
        txtVisakKol.Text = FMDec(0, gK)
        txtVisakV.Text = FMDec(0, 2)
        txtManjakKol.Text = FMDec(0, gK)
        txtManjakV.Text = FMDec(0, 2)
        txtNivelacija.Text = FMDec(0, 2)

    End Sub
    ''' <summary>
    ''' Mode 0 restores the main layout, with the grid filling the form and both panels hidden.
    ''' Modes 1 and 2 overlay the header or item panel at the top-left and disable the underlying
    ''' layout so the grids cannot be used meanwhile. Each mode remaps the form's CancelButton, so
    ''' Escape triggers that mode's exit or cancel button. Any other value changes nothing.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal iNacin As Short)

        Select Case iNacin
            Case 0
                TableLayout.Dock = DockStyle.Fill
                pnlZag.Visible = False
                pnlSta.Visible = False
                TableLayout.Enabled = True
                CancelButton = btnIzlaz
                ' Restores the plain caption, dropping the document suffix that NovaStavka and
                ' IzmjeniStavku add.
                Me.Text = NaslovForme

            Case 1
                'ovo znaci da se unosi ili mjenja ZAGLAVLJE INVENTURE
                pnlZag.Location = New Point(0, 0)

                pnlZag.Visible = True
                TableLayout.Dock = DockStyle.None
                TableLayout.Enabled = False
                pnlZag.BringToFront()
                CancelButton = btnOtkaziZag

            Case 2
                'ovo znaci da se unosi ili mjenja STAVKA INVENTURE
                pnlSta.Location = New Point(0, 0)

                pnlSta.Visible = True
                TableLayout.Dock = DockStyle.None
                TableLayout.Enabled = False
                pnlSta.BringToFront()
                CancelButton = btnOtkaziSta

        End Select

    End Sub
    ''' <summary>
    ''' Reparents the single item grid GCSta between the split container's second panel and the item
    ''' entry panel, so the same grid stays visible while items are edited. pnlDole leaves with it
    ''' and comes back with it.
    ''' </summary>
    Private Sub SwitchControls(ByVal Ulaz As Boolean)
        ' The focused handle is captured before reparenting and reapplied afterwards; a negative
        ' handle (no row, group or special row) becomes 0.
        Dim aktivniRed As Integer = GVSta.FocusedRowHandle
        If aktivniRed < 0 Then
            aktivniRed = 0
        End If

        If Ulaz = True Then
            SCC.Panel2.Controls.Remove(GCSta)
            SCC.Panel2.Controls.Remove(pnlDole)
            pnlSta.Panel1.Controls.Add(GCSta)
            GCSta.Anchor = AnchorStyles.None
            GCSta.Dock = DockStyle.Fill
            GVSta.SelectRow(aktivniRed)
            GVSta.FocusedRowHandle = aktivniRed
        Else
            pnlSta.Panel1.Controls.Remove(GCSta)
            SCC.Panel2.Controls.Add(GCSta)
            SCC.Panel2.Controls.Add(pnlDole)
            GCSta.Anchor = AnchorStyles.None
            GCSta.Dock = DockStyle.Fill
            GVSta.SelectRow(aktivniRed)
            GVSta.FocusedRowHandle = aktivniRed
        End If

    End Sub
    ''' <summary>
    ''' Exits silently when the button is disabled or _Konto is 0, and warns when the user's right
    ''' is below Dodavanje. The dialog's outcome arrives through the callback delegate, not through
    ''' the return value of ShowDialog.
    ''' </summary>
    Private Sub NovoZagljavlje()
        If Not btnNovoZaglavlje.Enabled Then Return

        If trenutnoPravo < PravaKorisnika.Dodavanje Then
            WarningMessage(LR(2179, -1))
            Exit Sub
        End If

        ' ekstra provjera  da se ne poziva ovo, ako nema dozvole vec i prethodno ovdje gdje treba 
        If _Konto = 0 Then
            Exit Sub
        End If


        ClearZaglavlje()

        isNew = True

        clZag = New classRMZag
        zagId = NewInt()
        GVZag.ClearColumnsFilter()
        isLoading = False

        Using frmServ As New NivelacijaServisiForm
            frmServ.MyPosiljalac = "Inventura"
            frmServ.mySkladiste = _Konto
            frmServ.MyVS = _vrstaSkladista
            frmServ.MyVD = _vrstaDokumenta
            frmServ.Owner = Me
            ' The dialog calls this with the id of the saved header so the grid can reload and
            ' focus it.
            frmServ.PopulateRobnoCallback = New PopulateRMDelegat(AddressOf PopulateCallBack)
            frmServ.ShowDialog()
        End Using

    End Sub
    ''' <summary>
    ''' Reloads the header grid and focuses the row whose RMZ_ID equals newID. LocateByValue returns
    ''' Integer.MinValue (the grid's invalid handle) when nothing matches, and focus then falls back
    ''' to row 0.
    ''' </summary>
    Private Sub PopulateCallBack(ByVal newID As Int32)
        PopulateGridZaglavlja()
        myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, newID)
        If myFazRowIndex = Integer.MinValue Then
            myFazRowIndex = 0
        End If

        GVZag.FocusedRowHandle = myFazRowIndex
        GVZag.SelectRow(myFazRowIndex)

        Sviraj("STAVKA")
    End Sub
    ''' <summary>
    ''' Only the Novi_Izmjena and Novi_Izmjena_Brisanje rights may edit a header.
    ''' </summary>
    Private Sub IzmjeniZaglavlje()
        If btnIzmjeniZaglavlje.Enabled = False Then Exit Sub

        If trenutnoPravo = PravaKorisnika.Novi_Izmjena Or trenutnoPravo = PravaKorisnika.Novi_Izmjena_Brisanje Then
        Else
            WarningMessage(LR(2169, -1))
            Exit Sub
        End If

        ' Integer.MinValue is the grid's invalid-row handle and Integer.MinValue + 2 is its
        ' auto-filter row handle; neither is a real header.
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = Integer.MinValue + 2 Then Exit Sub

        ' LoadZaglavlje reads myFazRowIndex, so it must be set before the load.
        myFazRowIndex = GVZag.FocusedRowHandle

        SetHourGlass(True)
        ClearZaglavlje()
        LoadZaglavlje()
        LockBasicWindow(1)

        isNew = False

        txtBroj.Focus()
        txtBroj.Select()

        SetHourGlass(False)
        isLoading = False
    End Sub
    ''' <summary>
    ''' When pritisnutoJeDugme is False, the enabled-button check, column filter, panel switch and
    ''' caption are skipped. Only the fields, isNew and the new staId are reset.
    ''' </summary>
    Private Sub NovaStavka(pritisnutoJeDugme As Boolean)
        If pritisnutoJeDugme AndAlso Not btnNovaStavka.Enabled Then Return

        If trenutnoPravo < PravaKorisnika.Dodavanje Then
            WarningMessage(LR(2180, -1))
            Exit Sub
        End If

        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = Integer.MinValue + 2 Then Exit Sub

        ' New items belong to the header that is focused at this moment.
        zagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)

        ClearStavke() ' 2015-06-08 isprazni formu za unos 

        If pritisnutoJeDugme Then
            GVSta.ClearColumnsFilter()
            SwitchControls(True)
            LockBasicWindow(2)
            myFasRowIndex = 0
            Me.Text = NaslovForme & " (" & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DOK) & ")"
        End If

        isNew = True

        clSta = New classRMSta
        staId = NewInt()

        ' Refreshes SkladVPC from the cached warehouse row for _Konto. A null SKL_VPC counts as 0,
        ' and a missing row keeps the previous value. A value of 1 locks ceMPC and unlocks txtVPC;
        ' other values do not change either control here.
        Dim r As DataRow = classSklad.cacheSklad.Rows.Find(_Konto)
        If r IsNot Nothing Then SkladVPC = Convert.ToInt16(NullToNula(r.Item("SKL_VPC")))
        If SkladVPC = 1 Then ceMPC.Enabled = False : txtVPC.Enabled = True


        txtSifra.Focus()
        txtSifra.Select()

    End Sub
    ''' <summary>
    ''' Same checks as NovaStavka, plus an item row with a non-negative handle must be focused. The
    ''' fields are cleared first, then filled by LoadStavku.
    ''' </summary>
    Private Sub IzmjeniStavku(pritisnutoJeDugme As Boolean)
        If pritisnutoJeDugme AndAlso Not btnIzmjeniStavku.Enabled Then Return

        If trenutnoPravo = PravaKorisnika.Novi_Izmjena Or trenutnoPravo = PravaKorisnika.Novi_Izmjena_Brisanje Then
        Else
            WarningMessage(LR(2180, -1))
            Exit Sub
        End If

        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = Integer.MinValue + 2 Then Exit Sub

        zagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)

        If GVSta.FocusedRowHandle < 0 Then Exit Sub

        ClearStavke()
        LoadStavku()

        If pritisnutoJeDugme Then
            GVSta.ClearColumnsFilter()
            SwitchControls(True)
            LockBasicWindow(2)
            ' Remembers the edited item row in myFasRowIndex.
            myFasRowIndex = GVSta.FocusedRowHandle
            Me.Text = NaslovForme & " (" & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DOK) & ")"
        End If

        isNew = False

        txtSifra.Focus()
        txtSifra.Select()

        Dim r As DataRow = classSklad.cacheSklad.Rows.Find(_Konto)
        If r IsNot Nothing Then SkladVPC = Convert.ToInt16(NullToNula(r.Item("SKL_VPC")))
        If SkladVPC = 1 Then ceMPC.Enabled = False : txtVPC.Enabled = True
    End Sub

    ''' <summary>
    ''' Blocked when myPRIKAZ is 1, when the user's right is below Brisanje, with no valid focused
    ''' header, or while offline.
    ''' </summary>
    Private Sub BrisiZaglavlje()
        If myPRIKAZ = 1 Then Exit Sub

        If trenutnoPravo < PravaKorisnika.Brisanje Then
            WarningMessage(LR(2181, -1))
            Exit Sub
        End If

        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = Integer.MinValue + 2 Then Exit Sub

        If gOnlineOffLine = OnlineOffLine.OffLine Then
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If

        Dim aktivniRed As Integer = 0
        Dim listaZaBrisanje As String = ""

        Dim msg As String
        Dim cnt As Integer = 0
        ' The count of selected rows picks the confirmation. One row shows its document number and
        ' date, several rows show a generic question, and none exits.
        For Each aktivniRed In GVZag.GetSelectedRows
            cnt = cnt + 1
        Next
        If cnt = 1 Then
            msg = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DOK) & " - " & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DATDOK)
            ShowYesNo(LR(2362, -1), msg, LR(21, -1), False)
        ElseIf cnt > 1 Then
            msg = LR(1469, -1) '  "Želite li izbrisati izabrane stavke?"
            ShowYesNo(msg, "", LR(21, -1), False)
        Else
            Exit Sub
        End If
        If gYesNo Then

            ' sadrziDDC becomes True if any selected header has a non-empty RMZ_DDC. It is passed
            ' to Delete together with the ids, e.g. selected ids 15 and 22 give "15,22".
            Dim sadrziDDC As Boolean = False
            For Each aktivniRed In GVZag.GetSelectedRows
                If listaZaBrisanje = "" Then
                    listaZaBrisanje = GVZag.GetRowCellValue(aktivniRed, colRMZ_ID).ToString
                Else
                    listaZaBrisanje = listaZaBrisanje & "," & GVZag.GetRowCellValue(aktivniRed, colRMZ_ID).ToString
                End If
                If NullToPrazno(GVZag.GetRowCellValue(aktivniRed, colRMZ_DDC)) <> String.Empty Then sadrziDDC = True
            Next

            zagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)  'da bi se selektovao prethodni nakon brisanja
            myFazRowIndex = GVZag.FocusedRowHandle
            classRMZag.Delete(listaZaBrisanje, sadrziDDC, _vrstaDokumenta)

            ' DataRows are resolved from all selected handles before any removal, because removing
            ' rows from dtZag can shift the handles of the rows still to be read.
            Dim redoviZaBrisanje As New List(Of DataRow)
            For Each aktivniRed In GVZag.GetSelectedRows
                redoviZaBrisanje.Add(GVZag.GetDataRow(aktivniRed))
            Next
            For Each red As DataRow In redoviZaBrisanje
                dtZag.Rows.Remove(red)
            Next

            GCZag.RefreshDataSource()
            ' If the deleted focused row was the last one, focus moves up one. Example: 5 rows
            ' with handle 4 focused leaves 4 rows, so focus moves to 3.
            If myFazRowIndex > 0 AndAlso myFazRowIndex = dtZag.Rows.Count Then GVZag.FocusedRowHandle = myFazRowIndex - 1

            ' The to-do refresh runs through BeginInvoke, so the delete returns without waiting
            ' for it.
            Dim todoDelegat As New ToDoDelegat(AddressOf OsvjeziToDo)
            todoDelegat.BeginInvoke(Nothing, Nothing)
            ButtonsEnabled()
        End If
    End Sub
    ''' <summary>
    ''' Mirrors BrisiZaglavlje for items but also needs a valid focused item row. A single-row
    ''' confirmation shows the code and article name, and Delete receives 0 as its second argument.
    ''' </summary>
    Private Sub BrisiStavku()
        If myPRIKAZ = 1 Then Exit Sub

        If trenutnoPravo < PravaKorisnika.Brisanje Then
            WarningMessage(LR(2181, -1))
            Exit Sub
        End If

        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = Integer.MinValue + 2 Then Exit Sub
        If GVSta.FocusedRowHandle = Integer.MinValue Or GVSta.FocusedRowHandle = Integer.MinValue + 2 Then Exit Sub

        If gOnlineOffLine = OnlineOffLine.OffLine Then
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If

        Dim aktivniRed As Integer = 0
        Dim listaZaBrisanje As String = ""
        Dim msg As String
        Dim cnt As Integer = 0

        For Each aktivniRed In GVSta.GetSelectedRows
            cnt = cnt + 1
        Next
        If cnt = 1 Then
            msg = GVSta.GetFocusedRowCellValue(colRMS_SIFRA) & " - " & GVSta.GetFocusedRowCellValue(colART_NAZIV)
            ShowYesNo(LR(2362, -1), msg, LR(21, -1), False)
        ElseIf cnt > 1 Then
            msg = LR(1469, -1) '  "Želite li izbrisati izabrane stavke?"
            ShowYesNo(msg, "", LR(21, -1), False)
        Else
            Exit Sub
        End If

        If gYesNo Then

            For Each aktivniRed In GVSta.GetSelectedRows
                If listaZaBrisanje = "" Then
                    listaZaBrisanje = GVSta.GetRowCellValue(aktivniRed, colRMS_ID).ToString
                Else
                    listaZaBrisanje = listaZaBrisanje & "," & GVSta.GetRowCellValue(aktivniRed, colRMS_ID).ToString
                End If
            Next

            staId = GVSta.GetFocusedRowCellValue(colRMS_ID)  'da bi se selektovao prethodni nakon brisanja
            myFasRowIndex = GVSta.FocusedRowHandle
            classRMSta.Delete(listaZaBrisanje, 0)
            Dim redoviZaBrisanje As New List(Of DataRow)
            For Each aktivniRed In GVSta.GetSelectedRows
                redoviZaBrisanje.Add(GVSta.GetDataRow(aktivniRed))
            Next
            For Each red As DataRow In redoviZaBrisanje
                dtSta.Rows.Remove(red)
            Next

            GCSta.RefreshDataSource()
            If myFasRowIndex > 0 AndAlso myFasRowIndex = dtSta.Rows.Count Then GVSta.FocusedRowHandle = myFasRowIndex - 1
            ButtonsEnabled()
        End If
    End Sub
    Private Sub LoadZaglavlje()

        ' For a group row, the id comes from that group's first data row; otherwise it comes from
        ' the focused row.
        If GVZag.IsGroupRow(myFazRowIndex) Then
            zagId = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colRMZ_ID)
        Else
            zagId = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        End If

        ' Loads the header by id and copies its stored fields into the header panel.
        clZag = New classRMZag(zagId)

        With clZag
            txtBroj.Text = .P03_RMZ_DOK
            deDatum.EditValue = .P04_RMZ_DATDOK

            txtObrJed.Text = .P08_RMZ_OBRJED

            txtNapomena.Text = .P12_RMZ_NAPOMENA

            txtTKM.Text = .P46_RMZ_TKM

        End With

        Dim OJNAZIV As String = ""

        ' The unit name is looked up only for a non-empty code; otherwise the label is cleared to
        ' "".
        If Not String.IsNullOrEmpty(txtObrJed.Text) Then OJNAZIV = classObrJed.GetObrJed(txtObrJed.Text).Item("OJ_NAZIV")
        lbnObrJed.Text = OJNAZIV
    End Sub

End Class
