' A work-order dialog that runs in one of three modes, chosen by the constructor argument and kept
' in myPosiljalac. The constructor sets column visibility and number formats. Load then sets
' captions and fills the grid. The create button either validates and passes the grid's data
' source to a service, or collects the IDs of checked rows. Results reach the caller only through
' the SetCallBack delegate. myZag1 and myZag2 must be set before Load, because PopulateGrid reads
' them.
Imports LineWin
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
#Disable Warning IDE1006 ' Naming Styles
Public Class RadniNalogRascjepForm
#Enable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' Passed to every grid-loading call: as the second argument in modes 0 and 1, and with the
    ''' chosen date in mode 2.
    ''' </summary>
    Friend myZag1 As Integer
    Friend myZag2 As Integer

    ''' <summary>
    ''' Mode selector read by every handler: 0 and 1 load the editable quantity grid, 2 loads a
    ''' date-filtered list with check-mark selection.
    ''' </summary>
    Private myPosiljalac As Short

    ''' <summary>
    ''' Created once, on the first mode-2 grid load; it stays Nothing in modes 0 and 1.
    ''' </summary>
    Private selektiranO As GridCheckMarkSelection
    ''' <summary>
    ''' Guards against adding a second check-mark column when the date changes and the grid is
    ''' reloaded.
    ''' </summary>
    Private bDodaoSelekt As Boolean = False

    ''' <summary>
    ''' Receives the comma-joined IDs in mode 2, or a fixed non-empty string after a successful
    ''' service call in modes 0 and 1.
    ''' </summary>
    Private _SetCallBack As SetNapomeneDelegat
    Friend WriteOnly Property SetCallBack() As SetNapomeneDelegat
        Set(ByVal value As SetNapomeneDelegat)
            _SetCallBack = value
        End Set
    End Property

    Private Sub RadniNalogRascjepForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call Resursi()
        Call PopulateGrid()
    End Sub


    Public Sub New(ByVal Posiljalac As Short)
        InitializeComponent()
        myPosiljalac = Posiljalac
        ' Mode 2 swaps the quantity and article columns for the document columns.
        If Posiljalac = 2 Then
            colKOL1.Visible = False
            colKOL1.VisibleIndex = -1
            colKOL2.Visible = False
            colKOL2.VisibleIndex = -1
            colKOL3.Visible = False
            colKOL3.VisibleIndex = -1
            colART_NAZIV.Visible = False
            colART_NAZIV.VisibleIndex = -1
            colRMZ_DATDOK.Visible = True
            colRMZ_DOKPRATECI.Visible = True
            colProizvodi.Visible = True
            colRMZ_POS_SIFRAOSIGURANJA.Visible = True
        End If
        ' gK sets the decimal places, so a gK of 2 gives the format string "n2" for display,
        ' editing and mask alike.
        colKOL1.DisplayFormat.FormatString = "n" & gK
        colKOL2.DisplayFormat.FormatString = "n" & gK
        colKOL3.DisplayFormat.FormatString = "n" & gK
        REP_Kolicina2.DisplayFormat.FormatString = "n" & gK
        REP_Kolicina2.EditFormat.FormatString = "n" & gK
        REP_Kolicina2.Mask.EditMask = "n" & gK
        REP_Kolicina2.Precision = gK
    End Sub
    Private Sub Resursi()
        ' Any value other than 0 or 1 falls through to the mode-2 captions and turns on the date
        ' picker.
        If myPosiljalac = 0 Then
            Me.Text = LR(1806)
            lblTIP.Text = LR(2847)
            colKOL2.Caption = LR(1830)
            colKOL3.Caption = LR(2829)
            ' Mode 0 hides the footer, while mode 1 keeps it because the KOL2 sum is checked on
            ' save.
            GView.OptionsView.ShowFooter = False
            colRMS_SIFRA.Caption = LR(181)
        ElseIf myPosiljalac = 1 Then
            Text = LR(2845)
            lblTIP.Text = LR(2846)
            colKOL2.Caption = LR(202)
            colKOL3.VisibleIndex = 0
            colKOL3.VisibleIndex = -1
            colRMS_SIFRA.Caption = LR(181)
        Else
            Text = LR(381)
            lblTIP.Text = LR(381)
            lblZaDan.Text = LR(2901)
            lblZaDan.Visible = True
            deZaDan.Visible = True
            colRMS_SIFRA.Caption = LR(369)
            colRMZ_DATDOK.Caption = LR(261)
            colRMZ_DOKPRATECI.Caption = LR(579) & " " & LR(451)
            colProizvodi.Caption = LR(2050)
            colRMZ_POS_SIFRAOSIGURANJA.Caption = LR(526)
        End If
        colART_NAZIV.Caption = LR(1118)
        colKOL1.Caption = LR(929)

        btnIzlaz.Text = LR(56, 0)
        btnKreiraj.Text = LR(508, 0)
        GView.ViewCaption = LR(1711)

    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
    Private Sub btnKreiraj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKreiraj.Click
        Dim Odgovor As String = ""
        If myPosiljalac = 1 Then
            ' The KOL2 column's footer summary must equal exactly 100, for example 60 and 40; 60
            ' and 30 stops the save.
            If CDec(colKOL2.SummaryItem.SummaryValue.ToString) <> 100 Then
                ' 0 is DialogResult.None, so the form stays open.
                Me.DialogResult = 0
                WarningMessage("Ukupan raspored mora biti 100%.")
                Exit Sub
            End If

        End If
        If myPosiljalac = 2 Then

            Dim strZap As New System.Text.StringBuilder
            Dim br As Integer = 0
            Dim drZ As DataRow
            If selektiranO IsNot Nothing Then
                br = selektiranO.SelectedCount
            End If
            ' Saving is refused when nothing is checked or no date was ever chosen.
            If br = 0 Then
                WarningMessage(LR(175))
                Me.DialogResult = 0
                Exit Sub
            End If
            Dim vS As Object
            ' Walks visible row handles and reads the unbound check-mark field, so the IDs follow
            ' grid order; checked rows with RMZ_ID 5 and 9 give "5,9".
            For br = 0 To GView.RowCount - 1
                drZ = GView.GetDataRow(br)
                vS = GView.GetRowCellValue(br, "CheckMarkSelection")
                If vS IsNot Nothing AndAlso CBool(vS) Then
                    If strZap.Length = 0 Then
                        strZap.Append(drZ("RMZ_ID"))
                    Else
                        strZap.Append("," & drZ("RMZ_ID"))
                    End If
                End If
            Next
            Odgovor = strZap.ToString()

            If _SetCallBack IsNot Nothing Then
                _SetCallBack.Invoke(Odgovor)
            End If
            ' 1 is DialogResult.OK; it is set even when no callback is assigned.
            Me.DialogResult = 1
            Exit Sub
        End If
        If myPosiljalac = 0 Then
            Odgovor = classServisiRM.RadniNalog_CijepanjeServis(GCC.DataSource)
        Else
            Odgovor = classServisiRM.RadniNalog_RasporedMaterijalaServis(GCC.DataSource)
        End If

        ' An empty string from the service means success; any other text leaves the dialog open
        ' with DialogResult None.
        If Odgovor = "" Then
            If _SetCallBack IsNot Nothing Then
                _SetCallBack.Invoke("Vratia se Marin")
                Me.DialogResult = 1
            End If
        Else
            Me.DialogResult = 0
        End If

    End Sub
    Private Sub PopulateGrid()
        If myPosiljalac = 2 Then
            ' With no date chosen, the grid stays empty.
            If deZaDan.EditValue IsNot Nothing Then
                GCC.DataSource = classServisiRM.PopulateGridRN_zaPrijenosnicu(myZag1, CType(deZaDan.EditValue, Date))
                If Not bDodaoSelekt Then
                    bDodaoSelekt = True
                    selektiranO = New GridCheckMarkSelection(GView, False)
                    selektiranO.CheckMarkColumn.VisibleIndex = 0
                    selektiranO.CheckMarkColumn.Width = 30
                    selektiranO.CheckMarkColumn.OptionsColumn.FixedWidth = True
                    selektiranO.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
                    selektiranO.CheckMarkColumn.OptionsFilter.AllowFilter = False
                End If
            End If
        Else
            GCC.DataSource = classServisiRM.RadniNalog_GridCjepanje(myZag2, myZag1, myPosiljalac)
        End If

    End Sub
    Private Sub GView_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GView.CellValueChanged
        If e.Column.FieldName = "KOL2" Then
            ' KOL1 holds the remaining amount. In mode 0, with KOL1 = 10, entering 4 sets KOL3 to
            ' 6, and entering 12 clamps KOL2 to 10 and KOL3 to 0.
            Dim Preostalo As Decimal = CDec(GView.GetRowCellValue(e.RowHandle, colKOL1))
            If myPosiljalac = 0 Then
                If e.Value > Preostalo Then
                    GView.SetRowCellValue(e.RowHandle, colKOL2, Preostalo)
                    GView.SetRowCellValue(e.RowHandle, colKOL3, 0D)
                Else
                    GView.SetRowCellValue(e.RowHandle, colKOL3, Preostalo - e.Value)
                End If
            Else
                ' In the percentage mode, only values above 100 are corrected.
                If e.Value > 100 Then
                    GView.SetRowCellValue(e.RowHandle, colKOL2, 100)
                    GView.SetRowCellValue(e.RowHandle, colKOL3, Preostalo)
                End If
            End If
        End If
    End Sub

    Private Sub deZaDan_Validated(sender As Object, e As EventArgs) Handles deZaDan.Validated
        ' Reloads only when a date is present, so clearing the editor keeps the previous rows.
        If deZaDan.EditValue IsNot Nothing Then
            Call PopulateGrid()
        End If
    End Sub
End Class
