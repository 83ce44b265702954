' Members of Obrazac1450Form that its buttons and list call for but none of its pieces declares:
' the list and the editor of the 1450 forms through the CloudAlati service (Obrazac1450_Grid,
' _Load, _Snimi, _Brisi).

Partial Public Class Obrazac1450Form

    ''' <summary>The editor's fields: each text box tXX holds the form's column XX, the name the list's columns bear.</summary>
    Private Function Polja() As IEnumerable(Of DevExpress.XtraEditors.TextEdit)
        Return xTP1.Controls.OfType(Of DevExpress.XtraEditors.TextEdit)().Where(Function(t) t.Name.StartsWith("t"))
    End Function

    Private Shared Function Servis() As CloudAlati.CloudAlatiClient
        Return Prijavi(New CloudAlati.CloudAlatiClient, "CloudAlati")
    End Function

    Private Sub Obrazac1450Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LockBasicWindow(False)
        PopulateGrid()
    End Sub

    ''' <summary>The firm's 1450 forms, newest number (04BR) first.</summary>
    Private Sub PopulateGrid()
        Dim ds As DataSet = Nothing
        Pozovi(Servis(), Function(ws)
                             Dim poruka As String = String.Empty
                             ds = ws.Obrazac1450_Grid(gFirmaGUID, String.Empty, poruka)
                             Return poruka
                         End Function, "Obrazac1450Form-PopulateGrid")
        GControl.DataSource = If(ds IsNot Nothing AndAlso ds.Tables.Count > 0, ds.Tables(0), Nothing)
        btnIzmjeni.Enabled = GView.RowCount > 0
        btnBrisi.Enabled = GView.RowCount > 0
    End Sub

    ''' <summary>True shows the editor over the list, with Printaj saving and Izlaz cancelling; False shows the list again.</summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        isLockedWindow = ulaz
        If ulaz Then xTC.Location = GControl.Location
        GControl.Visible = Not ulaz
        xTC.Visible = ulaz
        For Each c As Control In New Control() {btnNovi, btnIzmjeni, btnBrisi, cboOpcije}
            c.Visible = Not ulaz
        Next
        btnPrintaj.Text = If(ulaz, LR(162, 0), LR(160, 0))
        btnIzlaz.Text = If(ulaz, LR(15, 0), LR(56, 1))
    End Sub

    Private Sub Novi()
        isNew = True
        myID = String.Empty
        For Each t As DevExpress.XtraEditors.TextEdit In Polja()
            t.Text = String.Empty
        Next
        LockBasicWindow(True)
        t01A.Focus()
    End Sub

    ''' <summary>The focused form, read by its number (04BR), in the editor.</summary>
    Private Sub Izmjeni()
        If Not btnIzmjeni.Enabled OrElse GView.FocusedRowHandle < 0 Then Return
        myID = NullToPrazno(GView.GetFocusedRowCellValue("04BR"))
        myRowIndex = GView.FocusedRowHandle
        Dim ds As DataSet = Nothing
        If Not Pozovi(Servis(), Function(ws)
                                    ds = ws.Obrazac1450_Load(gFirmaGUID, myID)
                                    Return String.Empty
                                End Function, "Obrazac1450Form-Izmjeni") OrElse ds Is Nothing OrElse ds.Tables.Count = 0 OrElse ds.Tables(0).Rows.Count = 0 Then Return
        Dim red As DataRow = ds.Tables(0).Rows(0)
        For Each t As DevExpress.XtraEditors.TextEdit In Polja()
            If red.Table.Columns.Contains(t.Name.Substring(1)) Then t.Text = NullToPrazno(red(t.Name.Substring(1)))
        Next
        isNew = False
        LockBasicWindow(True)
        t01A.Focus()
    End Sub

    ''' <summary>Sends the editor's fields as one row (04BR first, the form's number) and shows the list again.</summary>
    Private Sub Snimi()
        Dim dt As New DataTable("Obrazac1450")
        dt.Columns.Add("04BR", GetType(String))
        For Each t As DevExpress.XtraEditors.TextEdit In Polja()
            If Not dt.Columns.Contains(t.Name.Substring(1)) Then dt.Columns.Add(t.Name.Substring(1), GetType(String))
        Next
        Dim red As DataRow = dt.NewRow
        For Each t As DevExpress.XtraEditors.TextEdit In Polja()
            red(t.Name.Substring(1)) = t.Text
        Next
        dt.Rows.Add(red)
        Dim ds As New DataSet("Obrazac1450")
        ds.Tables.Add(dt)
        If Pozovi(Servis(), Function(ws) ws.Obrazac1450_Snimi(gFirmaGUID, ds, isNew), "Obrazac1450Form-Snimi") Then
            Sviraj("STAVKA")
            LockBasicWindow(False)
            PopulateGrid()
        End If
    End Sub

    Private Sub Brisi()
        If Not btnBrisi.Enabled OrElse GView.FocusedRowHandle < 0 Then Return
        Dim br As String = NullToPrazno(GView.GetFocusedRowCellValue("04BR"))
        ShowYesNo(LR(2362) & " " & br, "", LR(21), False)
        If gYesNo = ENUM_YES_NO.NO Then Return
        If Pozovi(Servis(), Function(ws) If(ws.Obrazac1450_Brisi(gFirmaGUID, br), String.Empty, LR(21) & ": " & br), "Obrazac1450Form-Brisi") Then PopulateGrid()
    End Sub

    Private Sub btnNoviIzmjeniBrisi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click, btnIzmjeni.Click, btnBrisi.Click
        If sender Is btnNovi Then Novi() Else If sender Is btnIzmjeni Then Izmjeni() Else Brisi()
    End Sub

    ''' <summary>In the editor the button saves (LockBasicWindow relabels it); on the list it prints the focused form
    ''' (AL1450Report, whose table Obrazac1450_DT has the columns Obrazac1450_Load gives, the editor's field names).</summary>
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        If isLockedWindow Then Snimi() : Return
        If GView.FocusedRowHandle < 0 Then Return
        Dim ds As DataSet = Nothing
        If Not Pozovi(Servis(), Function(ws)
                                    ds = ws.Obrazac1450_Load(gFirmaGUID, NullToPrazno(GView.GetFocusedRowCellValue("04BR")))
                                    Return String.Empty
                                End Function, "Obrazac1450Form-Printaj") OrElse ds Is Nothing OrElse ds.Tables.Count = 0 Then Return
        Dim rpt As New AL1450Report
        rpt.Izvjestaji1.Tables("Obrazac1450_DT").Merge(ds.Tables(0), False, MissingSchemaAction.Ignore)
        Dim pt As New DevExpress.XtraReports.UI.ReportPrintTool(rpt)
        pt.ShowRibbonPreview()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        ' In the editor this cancels the entry and returns to the list instead of closing the form.
        Sviraj(If(isLockedWindow, "OTKAZ", "IZLAZ"))
        If isLockedWindow Then LockBasicWindow(False) Else Me.Close()
    End Sub

    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        If e.KeyCode = Keys.Enter Then Izmjeni() Else If e.KeyCode = Keys.Delete Then Brisi()
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If e.Button = MouseButtons.Left AndAlso e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then Izmjeni()
    End Sub

End Class
