' Lets the user pick a warehouse and a day, loads a grid of matching rows with every row
' pre-checked, and on confirmation passes the comma-joined RMZ_ID values of the checked rows to
' classServisiRM.RadniNalozi_KreirajPoProdaji. Load fills the warehouse lookup and then the grid
' while isLoading is True, which keeps the change handlers from reloading. After that, any change
' to the warehouse, the date or cePoPredracunima reloads the grid. The grid query and the create
' call both use the same vrste rule, and a successful create notifies the caller through
' SetCallback before closing with OK.
Imports LineWin
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports System.Text


Public Class RadniNaloziServisi

    Private _SetCallback As SetNapomeneDelegat
    ''' <summary>
    ''' Starts True so change events raised during initialisation and Load do not trigger a grid
    ''' reload.
    ''' </summary>
    Private isLoading As Boolean = True
    Friend mySkladiste As Short
    ''' <summary>
    ''' Ensures the check-mark selection and its column are created and configured only on the first
    ''' grid fill.
    ''' </summary>
    Private bPostavioSelect As Boolean = False
    Private selektiranO As GridCheckMarkSelection
    Private Delegate Sub DataDelegat(ByVal myDT As DataTable)
    ''' <summary>
    ''' Holds the date shown when deZaDan gained focus, so Validated reloads only when the date
    ''' actually changed.
    ''' </summary>
    Private oldDatum As Date

    ''' <summary>
    ''' Must be assigned before the user confirms, because btnNext invokes the delegate on both
    ''' success paths.
    ''' </summary>
    WriteOnly Property SetCallback As SetNapomeneDelegat
        Set(value As SetNapomeneDelegat)
            _SetCallback = value
        End Set
    End Property


    Private Sub RadniNaloziServisi_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        isLoading = True

        modPomocneFunkcije.SetHourGlass(True)
        Resursi()
        PopulateLookupSkladistaNa()

        ' Setting the date here does not reload the grid, because isLoading is still True; the
        ' explicit call below does the first fill.
        deZaDan.EditValue = modPomocneFunkcije.FMDT(Now, DateFormat.ShortDate)
        PopulateGridDnevnihFaktura()
        modPomocneFunkcije.SetHourGlass(False)

        isLoading = False

    End Sub

    Private Sub RadniNaloziServisi_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.HelpButtonClicked

    End Sub

    Private Sub Resursi()
        Me.Text = LR(2573, -1)
        lblTIP.Text = LR(2573, -1)
        lblTip2.Text = LR(2574, -1) & " " & LR(2903, -1)

        btnNext.Text = LR(162, 0)
        btnCancel.Text = LR(15, 0)
        lblSkladiste.Text = LR(2107, -1)
        lblZaDan.Text = LR(2901, -1)
        cePoPredracunima.Text = LR(2902, -1)

        rgVrsta.Properties.Items(0).Description = LR(1404, -1) & " " & LR(2250, -1).ToLower
        rgVrsta.Properties.Items(1).Description = LR(1404, -1) & " " & LR(2787, -1).ToLower
        rgVrsta.Properties.Items(2).Description = LR(1404, -1) & " " & LR(1592, -1).ToLower

        colRMZ_PARTNER.Caption = LR(495, -1) & "#"
        colPARTNERNAZIV.Caption = LR(495, -1)
        colRMZ_DOK.Caption = LR(369, -1)
        colRMZ_DATDOK.Caption = LR(261, -1)
        colRMZ_OBRJED.Caption = LR(1003, -1)
        colRMZ_PodVD.Caption = LR(350, -1)

    End Sub
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Dim stb As New System.Text.StringBuilder
        Dim i As Integer

        ' i stays 0 when no selection object exists yet, so the user gets the warning rather than
        ' an empty ID list.
        If selektiranO IsNot Nothing Then i = selektiranO.SelectedCount
        If i = 0 Then
            modPomocneFunkcije.WarningMessage(LR(175, -1) & vbCrLf & LR(1040, -1))
            Exit Sub
        End If

        Dim oDataRow As DataRow
        ' Walks the visible rows and appends the RMZ_ID of each checked row; for example, checked
        ' rows with IDs 5 and 9 produce "5,9".
        For i = 0 To Me.GView.RowCount - 1
            oDataRow = Me.GView.GetDataRow(i)

            Dim oIsSelected As Object = Me.GView.GetRowCellValue(i, "CheckMarkSelection")
            If oIsSelected IsNot Nothing Then
                If CType(oIsSelected, Boolean) = True Then
                    If stb.Length = 0 Then
                        stb.Append(oDataRow("RMZ_ID"))
                    Else
                        stb.Append("," & oDataRow("RMZ_ID"))
                    End If
                End If
            End If
        Next

        Dim sID As String
        sID = stb.ToString




        Dim sErr As String
        sErr = ""

        ' Uses 2 by default or 3 when cePoPredracunima is checked, which matches the value used to
        ' fill the grid.
        Dim vrste As Short
        vrste = 2
        If cePoPredracunima.Checked = True Then
            vrste = 3
        End If

        sErr = classServisiRM.RadniNalozi_KreirajPoProdaji(sID, Me.mySkladiste, LookUpSkladistaNa.EditValue, deZaDan.EditValue, vrste, rgVrsta.EditValue)

        ' An empty reply means success. A reply starting with "ERROR" is shown as a warning and
        ' leaves the form open through DialogResult.None. Any other text is parsed and displayed,
        ' then treated as success.
        If String.IsNullOrEmpty(sErr) = False Then
            If sErr.StartsWith("ERROR") Then
                WarningMessage(sErr)
                Me.DialogResult = DialogResult.None
                Exit Sub
            Else

                MyNotePad(ParsirajCloudOdgovor(sErr))

                _SetCallback.Invoke("Vratia se šime!")
                Me.DialogResult = DialogResult.OK
            End If
        Else
            _SetCallback.Invoke("Vratia se šime!")
            Me.DialogResult = DialogResult.OK
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub PopulateGridDnevnihFaktura()

        ' Exits with no reload while either the date or the warehouse has no value.
        If Me.deZaDan.EditValue Is Nothing Then Exit Sub
        If Me.LookUpSkladistaNa.EditValue Is Nothing Then Exit Sub

        Dim vrste As Short
        vrste = 2
        If cePoPredracunima.Checked = True Then
            vrste = 3
        End If

        If bPostavioSelect = False Then
            bPostavioSelect = True
            Me.selektiranO = New GridCheckMarkSelection(GView, False)
            selektiranO.CheckMarkColumn.VisibleIndex = 0
            selektiranO.CheckMarkColumn.Width = 30
            selektiranO.CheckMarkColumn.OptionsColumn.FixedWidth = True
        End If


        ' Clears the old checks before the new data source is bound, so the previous selection
        ' does not carry over.
        Me.selektiranO.ClearSelection()



        GControl.DataSource = classServisiRM.RadniNalozi_ServisiPopulateGrid(LookUpSkladistaNa.EditValue, Me.deZaDan.EditValue, vrste)
        Dim i As Integer
        ' Pre-checks every loaded row, so by default the user confirms all of them.
        For i = 0 To CType(GControl.DataSource, DataTable).Rows.Count - 1
            selektiranO.SelectRow(i, True)
        Next

        modPomocneFunkcije.SetHourGlass(False)
    End Sub

    Private Sub PopulateLookupSkladistaNa()
        Dim dt As DataTable = classSklad.PopulateLookupSklad(0, -1)
        Dim mDelegate As New DataDelegat(AddressOf DisplayDataDelegatComboSkladista)
        ' Invoke runs the binding on the form's UI thread through the delegate.
        Me.Invoke(mDelegate, New Object() {dt})
    End Sub
    Private Sub DisplayDataDelegatComboSkladista(ByVal myDT As DataTable)
        Me.LookUpSkladistaNa.Properties.DataSource = myDT
        Me.LookUpSkladistaNa.Properties.ValueMember = "SKL_ID"
        Me.LookUpSkladistaNa.Properties.DisplayMember = "SKL_NAZIV"
        Dim secondCol As LookUpColumnInfo = New LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 200)
        Me.LookUpSkladistaNa.Properties.Columns.Add(secondCol)
        ' The table is disposed right after it is bound as the lookup's data source.
        myDT.Dispose()
    End Sub

    Private Sub LookUpSkladistaNa_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpSkladistaNa.EditValueChanged
        If isLoading Then Exit Sub
        PopulateGridDnevnihFaktura()
    End Sub

    Private Sub deZaDan_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles deZaDan.GotFocus
        If Me.deZaDan.EditValue IsNot Nothing Then
            Me.oldDatum = CDate(Me.deZaDan.EditValue)
        End If
    End Sub


    Private Sub deZaDan_Validated(sender As Object, e As EventArgs) Handles deZaDan.Validated
        If isLoading Then Exit Sub
        ' Compares against the value saved in GotFocus, so tabbing through the field without
        ' editing it does not requery.
        If Me.deZaDan.EditValue <> Me.oldDatum Then
            PopulateGridDnevnihFaktura()
        End If
    End Sub

    Private Sub cePoPredracunima_CheckedChanged(sender As Object, e As EventArgs) Handles cePoPredracunima.CheckedChanged
        If isLoading Then Exit Sub
        PopulateGridDnevnihFaktura()
    End Sub
End Class
