''' <summary>
''' Shows the minimum and maximum quantities for one item in each warehouse, in an editable grid,
''' and sends the whole table to a remote service on save. The caller sets mySifra and myNaziv
''' before the form loads. Load fills the label, the localized texts and the grid, then clears
''' isLoading so the edit handlers start acting. Grid cell edits and the two calculator editors
''' write into the shared dtMinMax table and commit each change with AcceptChanges. The editors'
''' GotFocus handlers store the prior value in myOldVrijednost, and the Validated handlers compare
''' against it before overwriting every row.
''' </summary>
Public Class CjenDobavMinMax

    ''' <summary>
    ''' Item code shown in the label and passed to the loader, so it must be set before Load runs.
    ''' </summary>
    Friend mySifra As String
    Friend myNaziv As String
    ''' <summary>
    ''' Stays True until PopulateGrid has bound the grid, so CellValueChanged ignores changes raised
    ''' while the grid loads.
    ''' </summary>
    Private isLoading As Boolean = True

    ''' <summary>
    ''' PopulateGrid replaces this empty table with the one returned for the item, and every later
    ''' handler works on that replacement.
    ''' </summary>
    Private dtMinMax As New DataTable("MinMax")
    ''' <summary>
    ''' One slot shared by both editors; it keeps its previous value when the focused editor's value
    ''' is not numeric.
    ''' </summary>
    Private myOldVrijednost As Decimal = 0

    ''' <summary>
    ''' The grid's table is cleared and disposed when the dialog goes (disposed by its caller's Using): under Mono the
    ''' save button's DialogResult closes the form (FormClosing) before its Click runs, so a clear on closing sent an empty table.
    ''' </summary>
    Private Sub CjenDobavMinMax_FormClosing(sender As Object, e As EventArgs) Handles MyBase.Disposed
        If dtMinMax IsNot Nothing Then
            dtMinMax.Clear()
            dtMinMax.Dispose()
        End If
    End Sub

    Private Sub CjenDobavMinMax_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblNaziv.Text = myNaziv & " (" & mySifra & ")"
        Resursi()
        PopulateGrid()
        isLoading = False
    End Sub

    Private Sub Resursi()
        Text = LR(1386, -1)
        btnOtkazi.Text = LR(15, 0)
        btnSnimi.Text = LR(162, 0)
        colSKLADISTE.Caption = LR(1040, -1)
        colSKLADISTENAZIV.Caption = LR(1040, -1) & "/" & LR(1041, -1)
        colMINIMUM.Caption = LR(1082, -1)
        colMAXIMUM.Caption = LR(1083, -1)
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click

        Dim CRMS = New CloudRMServisi6.CloudRMServisi6Client()
        CRMS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CRMS.ClientCredentials.UserName.Password = gAutoLoginPassword
        CRMS.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi6"))

        Dim strMessage As String = ""

        Try
            ' Sends the whole table, unchanged rows included, as a single batch.
            CRMS.CD_PostavljanjeMinMax(gFirmaGUID, dtMinMax, strMessage)
            CRMS.Close()
            OKMessage("Snimljeno!!!" & vbCrLf &
            "Ovo je batch snimanje u bazu tako da vaši lokalni cache cjenovnici nakon ovoga nisu ažurni.")
        Catch ex As Exception
            ' Abort rather than Close, because a faulted WCF channel cannot be closed cleanly.
            CRMS.Abort()
            GlobalServiceMessage("cjendobav_snimiMinMax", ex.ToString)
        End Try
    End Sub

    Private Sub PopulateGrid()
        dtMinMax = classCjenovnik.PopulateMinMaxGrid_Linq(Me.mySifra)
        ' The composite key lets Rows.Find locate an edited row; duplicate warehouse and item
        ' pairs in the loaded data would make this assignment throw.
        dtMinMax.PrimaryKey = {dtMinMax.Columns("SKLADISTE"), dtMinMax.Columns("SIFRA")}
        dtMinMax.AcceptChanges()
        GCC.DataSource = dtMinMax
    End Sub

    Private Sub gView_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gView.CellValueChanged
        If isLoading Then Exit Sub
        Dim key(1) As Object
        ' The key order must match the PrimaryKey column order: warehouse first, then item.
        key(0) = gView.GetFocusedRowCellValue(Me.colSKLADISTE)
        key(1) = gView.GetFocusedRowCellValue(Me.colSIFRA)

        Dim dr As DataRow = dtMinMax.Rows.Find(key)
        If dr IsNot Nothing Then
            ' Any edited column other than MINIMUM is written as MAXIMUM.
            If e.Column.FieldName = "MINIMUM" Then
                dr.Item("MINIMUM") = e.Value
            Else
                dr.Item("MAXIMUM") = e.Value
            End If
            dr.AcceptChanges()
        End If
        dtMinMax.AcceptChanges()
    End Sub

    Private Sub ceMinimum_EditValueChanged(sender As Object, e As EventArgs) Handles ceMinimum.EditValueChanged
    End Sub

    Private Sub ceMaximum_EditValueChanged(sender As Object, e As EventArgs) Handles ceMaximum.EditValueChanged
    End Sub

    Private Sub ceMinimum_GotFocus(sender As Object, e As EventArgs) Handles ceMinimum.GotFocus
        ' For example, focusing an editor that holds 5 stores 5, so a later Validated with 5
        ' leaves the rows untouched.
        If IsNumeric(CType(sender, DevExpress.XtraEditors.CalcEdit).EditValue) Then myOldVrijednost = CType(sender, DevExpress.XtraEditors.CalcEdit).EditValue
        sender.selectAll()
    End Sub

    Private Sub ceMaximum_GotFocus(sender As Object, e As EventArgs) Handles ceMaximum.GotFocus
        If IsNumeric(CType(sender, DevExpress.XtraEditors.CalcEdit).EditValue) Then myOldVrijednost = CType(sender, DevExpress.XtraEditors.CalcEdit).EditValue
        sender.selectAll()
    End Sub

    Private Sub ceMinimum_Validated(sender As Object, e As EventArgs) Handles ceMinimum.Validated
        Dim sndr As DevExpress.XtraEditors.CalcEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)
        ' Only a changed value is spread: old 5 and new 8 sets MINIMUM to 8 on every row, whatever
        ' its warehouse.
        If myOldVrijednost <> sndr.EditValue Then
            For i = 0 To dtMinMax.Rows.Count - 1
                dtMinMax.Rows(i).Item("MINIMUM") = sndr.EditValue
            Next
            dtMinMax.AcceptChanges()
        End If
    End Sub

    Private Sub ceMaximum_Validated(sender As Object, e As EventArgs) Handles ceMaximum.Validated
        Dim sndr As DevExpress.XtraEditors.CalcEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)
        If myOldVrijednost <> sndr.EditValue AndAlso myOldVrijednost <> sndr.EditValue Then
            ' Same spreading as for the minimum, applied to the MAXIMUM column of every row.
            For i = 0 To dtMinMax.Rows.Count - 1
                dtMinMax.Rows(i).Item("MAXIMUM") = sndr.EditValue
            Next
            dtMinMax.AcceptChanges()
        End If

    End Sub
End Class
