' Commands for the volunteer form, built around a header grid (GVZag) and an item grid (GVSta).
' Loading a header fills its amount editors and, for each non-empty account code, looks up the
' account name through classKonta. Loading an item copies the focused GVSta row into the second
' set of editors. Each delete command asks for confirmation, removes the record through classVOL
' and the row from its grid, then refocuses a neighbouring row; deleting a header also clears or
' reloads the item grid. Printing builds the page header and footer from the focused header row
' and opens a ribbon preview.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports System.ServiceModel
Imports System.Data.SqlClient
Imports LineWin.CloudRealEstate
Imports System.Security.Cryptography
Imports DevExpress.XtraBars
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports System.Data.OleDb
Imports DevExpress.XtraCharts
Imports clsFirma.classFirma
Imports System.Drawing.Printing
Imports DevExpress.Spreadsheet

Partial Public Class VolonteriForm
    Inherits XtraForm

#Region "Commands"

    ''' <summary>
    ''' Fills the header editors from the table classVOL.LoadZAG returns. When the table has no
    ''' rows, every editor and label keeps its previous value.
    ''' </summary>
    Private Sub LoadZAG(ZagID As Integer)
        Dim dt As New DataTable
        dt = classVOL.LoadZAG(ZagID)

        ' Each row overwrites the same editors, so if the table ever holds several rows, the
        ' values from the last one are the ones left showing.
        For i As Integer = 0 To dt.Rows.Count - 1
            cboGodina.EditValue = dt.Rows(i).Item("VZ_GODINA")
            cboMjesec.EditValue = dt.Rows(i).Item("VZ_MJESEC")

            ' Only the TO and PR amounts pass through NullToNula. The base, percentage and PIO
            ' amounts are assigned exactly as stored, including a database null.
            ceOSNOV.EditValue = dt.Rows(i).Item("VZ_OSNOVICA")
            ceNezPosto.EditValue = dt.Rows(i).Item("VZ_NEZ_POSTO")
            cePIOIznos.EditValue = dt.Rows(i).Item("VZ_PIO_IZNOS")
            ceTOIznos.EditValue = NullToNula(dt.Rows(i).Item("VZ_TO"))
            cePRIznos.EditValue = NullToNula(dt.Rows(i).Item("VZ_PR"))

            txtKontoObPIO.Text = NullToPrazno(dt.Rows(i).Item("VZ_OB_PIO"))
            txtKontoTrPIO.Text = NullToPrazno(dt.Rows(i).Item("VZ_TR_PIO"))
            txtKontoObNEZ.Text = NullToPrazno(dt.Rows(i).Item("VZ_OB_NEZ"))
            txtKontoTrNEZ.Text = NullToPrazno(dt.Rows(i).Item("VZ_TR_NEZ"))
            txtKontoObTO.Text = NullToPrazno(dt.Rows(i).Item("VZ_OB_TO"))
            txtKontoTrTO.Text = NullToPrazno(dt.Rows(i).Item("VZ_TR_TO"))
            txtKontoObPR.Text = NullToPrazno(dt.Rows(i).Item("VZ_OB_PR"))
            txtKontoTrPR.Text = NullToPrazno(dt.Rows(i).Item("VZ_TR_PR"))

            ' A single classKonta variable is reused for each lookup, and each instance is
            ' disposed right after its NazivKonta is read.
            Dim _konto As classKonta

            ' Each of the eight account codes is handled the same way: a non-empty code shows the
            ' account name in the matching label, and an empty code clears the label so a name
            ' from a previous record does not remain.
            If txtKontoObPIO.Text <> "" Then
                _konto = New classKonta(txtKontoObPIO.Text)
                lbnKontoObPIO.Text = _konto.NazivKonta
                _konto.Dispose()
            Else
                lbnKontoObPIO.Text = ""
            End If

            If txtKontoTrPIO.Text <> "" Then
                _konto = New classKonta(txtKontoTrPIO.Text)
                lbnKontoTrPIO.Text = _konto.NazivKonta
                _konto.Dispose()
            Else
                lbnKontoTrPIO.Text = ""
            End If

            If txtKontoObNEZ.Text <> "" Then
                _konto = New classKonta(txtKontoObNEZ.Text)
                lbnKontoObNEZ.Text = _konto.NazivKonta
                _konto.Dispose()
            Else
                lbnKontoObNEZ.Text = ""
            End If

            If txtKontoTrNEZ.Text <> "" Then
                _konto = New classKonta(txtKontoTrNEZ.Text)
                lbnKontoTrNEZ.Text = _konto.NazivKonta
                _konto.Dispose()
            Else
                lbnKontoTrNEZ.Text = ""
            End If

            If txtKontoObTO.Text <> "" Then
                _konto = New classKonta(txtKontoObTO.Text)
                lbnKontoObTO.Text = _konto.NazivKonta
                _konto.Dispose()
            Else
                lbnKontoObTO.Text = ""
            End If

            If txtKontoTrTO.Text <> "" Then
                _konto = New classKonta(txtKontoTrTO.Text)
                lbnKontoTrTO.Text = _konto.NazivKonta
                _konto.Dispose()
            Else
                lbnKontoTrTO.Text = ""
            End If

            If txtKontoObPR.Text <> "" Then
                _konto = New classKonta(txtKontoObPR.Text)
                lbnKontoObPR.Text = _konto.NazivKonta
                _konto.Dispose()
            Else
                lbnKontoObPR.Text = ""
            End If

            If txtKontoTrPR.Text <> "" Then
                _konto = New classKonta(txtKontoTrPR.Text)
                lbnKontoTrPR.Text = _konto.NazivKonta
                _konto.Dispose()
            Else
                lbnKontoTrPR.Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills the item editors straight from the focused GVSta row, with no service lookup.
    ''' </summary>
    Private Sub LoadSTA(StaID As Integer)
        ceOsnovica2.EditValue = GVSta.GetFocusedRowCellValue(colVS_OSNOVICA)
        ceNezStopa2.EditValue = GVSta.GetFocusedRowCellValue(colVS_NEZ_POSTO)
        ceNezIznos2.EditValue = GVSta.GetFocusedRowCellValue(colVS_NEZ_IZNOS)
        cePIOIznos2.EditValue = GVSta.GetFocusedRowCellValue(colVS_PIO_IZNOS)
        ceTOIznos2.EditValue = NullToNula(GVSta.GetFocusedRowCellValue(colVS_TO_IZNOS))
        cePRIznos2.EditValue = NullToNula(GVSta.GetFocusedRowCellValue(colVS_PR_IZNOS))
        ' The panel caption shows the focused row's colRADNIK value.
        pnlSta.Text = GVSta.GetFocusedRowCellValue(colRADNIK)
    End Sub

    ''' <summary>
    ''' Deletes the focused header after confirmation and moves focus to the row that now sits at
    ''' the same position, or to the new last row.
    ''' </summary>
    Private Sub BrisiZAG()
        ' Deletion is allowed only while the header edit button is enabled, which ties it to the
        ' same state that allows editing.
        If btnIzmjeniZaglavlje.Enabled = False Then
            Exit Sub
        Else
            Dim nRedniBroj As Integer = GVZag.GetFocusedRowCellValue(colVZ_ID)
            ' A record ID of zero or below stops the delete before any prompt is shown.
            If nRedniBroj <= 0 Then Exit Sub

            ' The row handle is captured before DeleteRow because the refocus steps below need the
            ' position the deleted row occupied.
            Dim RedniBroj As Integer = GVZag.FocusedRowHandle
            ShowYesNo(LR(2362) + " " + GVZag.GetFocusedRowCellValue(colVZ_GODINA).ToString + " - " + GVZag.GetFocusedRowCellValue(colMJESEC).ToString, , "lorneTra EDI")

            ' Any answer other than NO proceeds with the delete.
            If gYesNo <> ENUM_YES_NO.NO Then
                classVOL.BrisiZAG(nRedniBroj)
                GVZag.DeleteRow(RedniBroj)
                GVZag.ClearSelection()

                ' For example, with three rows, deleting handle 2 leaves RowCount 2, so focus goes
                ' to handle 1. Deleting handle 0 focuses the row now at handle 0 and reloads its
                ' items through PopulateGridSta. When no rows remain, the item grid is emptied.
                If GVZag.RowCount = 0 Then
                    GCSta.DataSource = Nothing
                    Exit Sub
                ElseIf RedniBroj >= GVZag.RowCount Then
                    GVZag.SelectRow(RedniBroj - 1)
                    GVZag.FocusedRowHandle = RedniBroj - 1
                    Exit Sub
                Else
                    GVZag.SelectRow(RedniBroj)
                    GVZag.FocusedRowHandle = RedniBroj
                    PopulateGridSta()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the focused item after confirmation, using the same guard, prompt and refocus rules
    ''' as the header delete, but without touching any other grid.
    ''' </summary>
    Private Sub BrisiSTA()
        If btnIzmjeniStavku.Enabled = False Then
            Exit Sub
        Else
            Dim nRedniBroj As Integer = GVSta.GetFocusedRowCellValue(colVS_ID)
            If nRedniBroj <= 0 Then Exit Sub

            Dim RedniBroj As Integer = GVSta.FocusedRowHandle

            ShowYesNo(LR(2362) + " " + GVSta.GetFocusedRowCellValue(colRADNIK).ToString, , "lorneTra EDI")
            If gYesNo <> ENUM_YES_NO.NO Then
                classVOL.BrisiSTA(nRedniBroj)
                GVSta.DeleteRow(RedniBroj)
                GVSta.ClearSelection()

                ' When the last item has been removed there is nothing left to focus, so the
                ' method ends.
                If GVSta.RowCount = 0 Then Exit Sub

                If RedniBroj >= GVSta.RowCount Then
                    GVSta.SelectRow(RedniBroj - 1)
                    GVSta.FocusedRowHandle = RedniBroj - 1
                Else
                    GVSta.SelectRow(RedniBroj)
                    GVSta.FocusedRowHandle = RedniBroj
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Prints only when the focused header has a positive ID.
    ''' </summary>
    Private Sub Printaj()
        If CInt(GVZag.GetFocusedRowCellValue(colVZ_ID)) > 0 Then
            Dim lin1 As String = "lorneTra EDI - " + GetFirma().FirmaIme
            Dim lin2 As String = GVZag.GetFocusedRowCellValue(colMJESEC) & "/" & GVZag.GetFocusedRowCellValue(colVZ_GODINA)
            Dim lin3 As String = LR(3001)
            Dim lin4 As String = My.Application.Info.Copyright
            Dim lin5 As String = "[Page # of Pages #]"
            ' The first letter of the surname is taken as the initial; an empty surname gives none.
            Dim lin6 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

            ' The firm's DatumNaDokumentima setting decides whether the current date and time from
            ' Now are appended to the user's name in the footer.
            If GetFirma.DatumNaDokumentima = True Then
                lin6 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
            Else
                lin6 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
            End If

            Dim objPHF As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
            ' Both sections are cleared first so that repeated prints replace, rather than add to,
            ' the previous header and footer text.
            objPHF.Header.Content.Clear()
            objPHF.Footer.Content.Clear()
            objPHF.Header.Content.AddRange(New String() {lin1, lin2, lin3})
            objPHF.Footer.Content.AddRange(New String() {lin4, lin5, lin6})
            ' CreateDocument rebuilds the document with the new header and footer before the
            ' preview opens; without it, the preview could show the previous contents.
            PrintableComponentLink1.CreateDocument()

            PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)
        End If
    End Sub

#End Region
End Class
