''' <summary>
''' Radni nalozi servisa vozila (CloudServisiVozila kroz classServisiVozila) za veliki (MyVS = 1)
''' ili mali servis (MyVS = 2): zaglavlja naloga po statusu (Nalozi_PopulateGrid_Zag) i stavke
''' izabranog naloga (Nalozi_PopulateGrid_Sta). Zaglavlje i stavka se unose u SVNaloziZag i
''' SVNaloziSta, stavke se dodaju iz normativa ili prijenosnice (SVNaloziIzNormi), brisu kroz
''' Nalozi_BrisiZag/Nalozi_BrisiSta, a radni nalog i prijemni list stampaju (VozilaRadniNalogReport).
''' </summary>
Public Class SVNaloziForm

    ''' <summary>
    ''' Use 1 or 2. It is passed to the header query, to each child dialog and to the report. The
    ''' value 2 also adds " (2)" to the window title.
    ''' </summary>
    Friend MyVS As Short = 1

    Private Sub SVNaloziForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(56, 1)
        If MyVS = 2 Then Me.Text = Me.Text & " (2)"
        PopulateGridZag()
        SetHourGlass(False)
    End Sub

    Private ReadOnly Property ZagID As Integer
        Get
            ' When no header row is focused, or the cell is empty, NullToNula gives 0. Everywhere
            ' in this form, 0 means that no order is selected.
            Return CInt(NullToNula(GVZag.GetFocusedRowCellValue(colSEZ_ID)))
        End Get
    End Property

    Friend Sub PopulateGridZag()
        ' The status radio group is the filter. An empty value becomes status 0.
        Dim ds As DataSet = classServisiVozila.Nalozi_PopulateGrid_Zag(MyVS, CShort(NullToNula(rgStatus.EditValue)))
        If ds.Tables.Count > 0 Then GCZag.DataSource = ds.Tables(0) Else GCZag.DataSource = Nothing
        ' The lines are reloaded after every header reload, because the focused order may have
        ' changed or the list may now be empty.
        PopulateGridSta()
    End Sub

    Friend Sub PopulateGridSta()
        ' With no order selected, the lines grid is emptied instead of being queried.
        If ZagID = 0 Then
            GCSta.DataSource = Nothing
        Else
            Dim ds As DataSet = classServisiVozila.Nalozi_PopulateGrid_Sta(ZagID)
            If ds.Tables.Count > 0 Then GCSta.DataSource = ds.Tables(0) Else GCSta.DataSource = Nothing
        End If
        ' The header buttons follow whether an order is selected. The edit and delete line buttons
        ' follow the row count of the rebound lines grid, so they are set only after rebinding.
        Dim imaZag As Boolean = (ZagID <> 0)
        btnIzmijeniNalog.Enabled = imaZag
        btnBrisiNalog.Enabled = imaZag
        btnIzNormativa.Enabled = imaZag
        btnIzPrijenosnice.Enabled = imaZag
        btnPrintaj.Enabled = imaZag
        btnPrijemni.Enabled = imaZag
        btnNovaStavka.Enabled = imaZag
        btnIzmijeniStavku.Enabled = (GVSta.RowCount > 0)
        btnBrisiStavku.Enabled = (GVSta.RowCount > 0)
    End Sub

    Private Sub GVZag_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        PopulateGridSta()
    End Sub

    Private Sub rgStatus_EditValueChanged(sender As Object, e As EventArgs) Handles rgStatus.EditValueChanged
        PopulateGridZag()
    End Sub

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        PopulateGridZag()
    End Sub

#Region "Zaglavlje"

    Private Sub OtvoriZaglavlje(ByVal id As Integer)
        Dim f As New SVNaloziZag
        f.MyZagID = id
        f.MyVS = MyVS
        ' SVNaloziZag reports a save through ZagCallBack, which reloads the list and refocuses the
        ' order.
        f.MyZagCallBack = New AutaZagDelegat(AddressOf ZagCallBack)
        f.ShowDialog(Me)
    End Sub

    ''' <summary>Called by SVNaloziZag after a save: reloads the list and focuses the saved order.</summary>
    Friend Sub ZagCallBack(ByVal IsNew As Boolean, ByVal SEZ_ID As Integer, ByVal SEZ_BROJ As String, ByVal SEZ_DATUM As Date, ByVal SEZ_PARTNERID As String, ByVal KUPAC As String,
                           ByVal AUTO As String, ByVal VOZAC As String, ByVal SERVISER As String)
        PopulateGridZag()
        ' LocateByValue returns a negative handle when the order is not in the reloaded list, for
        ' example when the status filter hides it. Focus then stays where the reload left it.
        ' Setting the focus raises FocusedRowChanged, which reloads the lines.
        Dim h As Integer = GVZag.LocateByValue(0, colSEZ_ID, SEZ_ID)
        If h >= 0 Then GVZag.FocusedRowHandle = h
    End Sub

    Private Sub btnNoviNalog_Click(sender As Object, e As EventArgs) Handles btnNoviNalog.Click
        ' An ID of -1 opens SVNaloziZag for a new order.
        OtvoriZaglavlje(-1)
    End Sub

    Private Sub btnIzmijeniNalog_Click(sender As Object, e As EventArgs) Handles btnIzmijeniNalog.Click
        If ZagID <> 0 Then OtvoriZaglavlje(ZagID)
    End Sub

    Private Sub GVZag_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GVZag.RowClick
        If e.Button = MouseButtons.Left AndAlso e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then OtvoriZaglavlje(ZagID)
    End Sub

    Private Sub btnBrisiNalog_Click(sender As Object, e As EventArgs) Handles btnBrisiNalog.Click
        If ZagID = 0 Then Exit Sub
        ' The order number is shown in the confirmation. Any answer other than YES cancels the
        ' delete.
        ShowYesNo(LR(2362, -1) & " " & NullToPrazno(GVZag.GetFocusedRowCellValue(colSEZ_BROJ)), "", LR(21, -1), False)
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        classServisiVozila.Nalozi_BrisiZag(ZagID)
        ' Reloading the headers also refreshes the lines and the button states for whatever row
        ' gets focus next.
        PopulateGridZag()
    End Sub

    ''' <summary>
    ''' The posiljalac text tells SVNaloziIzNormi where to take lines from, either "Norme" or
    ''' "Prijenosnice". The dialog refreshes this form's lines through PopulateGridSta.
    ''' </summary>
    Private Sub DodajIz(ByVal posiljalac As String)
        If ZagID = 0 Then Exit Sub
        Dim f As New SVNaloziIzNormi
        f.MyZagID = ZagID
        f.MyVS = MyVS
        f.MyPosiljalac = posiljalac
        f.MyCallBack = New RefreshDelegat(AddressOf PopulateGridSta)
        f.ShowDialog(Me)
    End Sub

    Private Sub btnIzNormativa_Click(sender As Object, e As EventArgs) Handles btnIzNormativa.Click
        DodajIz("Norme")
    End Sub

    Private Sub btnIzPrijenosnice_Click(sender As Object, e As EventArgs) Handles btnIzPrijenosnice.Click
        DodajIz("Prijenosnice")
    End Sub

    ''' <summary>0 prints the work order, -1 the intake form (VozilaRadniNalogReport).</summary>
    Private Sub Printaj(ByVal vrsta As Short)
        If ZagID = 0 Then Exit Sub
        ' The report gets the order ID, the service variant and the print kind.
        Dim myReport As DevExpress.XtraReports.UI.XtraReport = New VozilaRadniNalogReport(ZagID, MyVS, vrsta)
        Dim myPrintTool As New DevExpress.XtraReports.UI.ReportPrintTool(myReport)
        myPrintTool.ShowRibbonPreview()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Printaj(0)
    End Sub

    Private Sub btnPrijemni_Click(sender As Object, e As EventArgs) Handles btnPrijemni.Click
        Printaj(-1)
    End Sub

#End Region

#Region "Stavke"

    Private Sub OtvoriStavku(ByVal id As Integer)
        If ZagID = 0 Then Exit Sub
        Dim f As New SVNaloziSta
        f.MyStaID = id
        f.MyZagID = ZagID
        f.myVS = MyVS
        ' The order date of the focused header goes to the line form. CDate requires the cell to
        ' hold a date.
        f.myDatum = CDate(GVZag.GetFocusedRowCellValue(colSEZ_DATUM))
        ' SVNaloziSta reports a save through StaCallBack.
        f.MyStaCallBack = New AutaStaDelegat(AddressOf StaCallBack)
        f.ShowDialog(Me)
    End Sub

    ''' <summary>Called by SVNaloziSta after a save: reloads the lines of the order.</summary>
    Friend Sub StaCallBack(ByVal isNew As Boolean, ByVal SES_ID As Integer, ByVal SES_SIFRA As String, ByVal ART_NAZIV As String, ByVal ART_JM As String, ByVal SES_KOL As Decimal,
                           ByVal SES_SERBR As String, ByVal VRSTASERVISA As String, ByVal SES_IZDATNICA As String)
        PopulateGridSta()
        ' The saved line is refocused by its ID. A negative handle means the line was not found,
        ' and focus is left unchanged.
        Dim h As Integer = GVSta.LocateByValue(0, colSES_ID, SES_ID)
        If h >= 0 Then GVSta.FocusedRowHandle = h
    End Sub

    Private Sub btnNovaStavka_Click(sender As Object, e As EventArgs) Handles btnNovaStavka.Click
        OtvoriStavku(-1)
    End Sub

    Private Sub btnIzmijeniStavku_Click(sender As Object, e As EventArgs) Handles btnIzmijeniStavku.Click
        Dim id As Integer = CInt(NullToNula(GVSta.GetFocusedRowCellValue(colSES_ID)))
        If id <> 0 Then OtvoriStavku(id)
    End Sub

    Private Sub GVSta_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GVSta.RowClick
        ' Reuses the edit button's handler, so the same check on the line ID applies.
        If e.Button = MouseButtons.Left AndAlso e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then btnIzmijeniStavku.PerformClick()
    End Sub

    Private Sub btnBrisiStavku_Click(sender As Object, e As EventArgs) Handles btnBrisiStavku.Click
        Dim id As Integer = CInt(NullToNula(GVSta.GetFocusedRowCellValue(colSES_ID)))
        ' An ID of 0 means no line is focused.
        If id = 0 Then Exit Sub
        ShowYesNo(LR(2362, -1) & " " & NullToPrazno(GVSta.GetFocusedRowCellValue(colSES_SIFRA)), "", LR(21, -1), False)
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        classServisiVozila.Nalozi_BrisiSta(id)
        ' Only the lines are reloaded, so the focused order stays selected.
        PopulateGridSta()
    End Sub

#End Region

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

End Class
