' Members of PutniInoForm that its other pieces use but none declares.

Partial Public Class PutniInoForm

    ''' <summary>Edit and delete need a row in the grid.</summary>
    Private Sub ButtonsEnabled()
        If GView.RowCount = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
        End If
    End Sub

    ''' <summary>True shows the editor tabs over the grid while a row is entered (Printaj saves, Izlaz cancels); False shows the grid again.</summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz Then
            isLockedWindow = True
            xTC.Location = GControl.Location
            GControl.Visible = False
            xTC.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            btnPrintaj.Text = LR(162, 0)
            btnIzlaz.Text = LR(15, 0)
            txtPI_BROJ.Focus()
        Else
            isLockedWindow = False
            GControl.Visible = True
            xTC.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)
            GControl.Focus()
        End If
    End Sub

    ''' <summary>The foreign travel orders (classPutniIno, table 0), as the freight travel orders fill their grid.</summary>
    Private Sub PopulateGrid()
        GControl.DataSource = classPutniIno.PopulateGrid.Tables(0)
        ButtonsEnabled()
    End Sub

    ''' <summary>The captions, as the other travel-order screens set theirs.</summary>
    Private Sub Resursi()
        Me.Text = myTip
        lblTIP.Text = myTip
        xTP1.Text = LR(281, -1)
        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)
        btnPrintajPutniNalog.Caption = LR(2555, -1)
    End Sub

    ''' <summary>
    ''' The options of comboOpcije, as on the freight travel orders: 0 save the layout, 1 reset it,
    ''' 2 choose the columns (images: floppy, restore, autofit of imgList).
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim opcije() As String = {LR(61, -1), LR(62, -1), LR(138, -1)}
        Dim slike() As Integer = {3, 4, 2}
        For i As Integer = 0 To opcije.Length - 1
            comboOpcije.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(opcije(i), i, slike(i)))
        Next
    End Sub

    ''' <summary>The editors of the order's text fields, in the order of their grid columns (TekstKolone).</summary>
    Private Function TekstPolja() As DevExpress.XtraEditors.TextEdit()
        Return {txtPI_GOSP, txtPI_KOJI, txtPI_IMA, txtPI_POSLU, txtPI_TRAJATI, txtPI_PRAVAC, txtPI_PREVOZ, txtPI_OBEZBJEDENI, txtPI_DNEVNICA, txtPI_DNEVNICA2,
                txtPI_VAL1, txtPI_IZNOS1, txtPI_VAL2, txtPI_IZNOS2, txtPI_VAL3, txtPI_IZNOS3, txtPI_VAL4, txtPI_IZNOS4, txtPI_DANA}
    End Function

    Private Function TekstKolone() As DevExpress.XtraGrid.Columns.GridColumn()
        Return {colPI_GOSP, colPI_KOJI, colPI_IMA, colPI_POSLU, colPI_TRAJATI, colPI_PRAVAC, colPI_PREVOZ, colPI_OBEZBJEDENI, colPI_DNEVNICA, colPI_DNEVNICA2,
                colPI_VAL1, colPI_IZNOS1, colPI_VAL2, colPI_IZNOS2, colPI_VAL3, colPI_IZNOS3, colPI_VAL4, colPI_IZNOS4, colPI_DANA}
    End Function

    Private Sub ClearFields()
        txtPI_BROJ.Text = ""
        txtPI_NAPUTDAN.EditValue = Today
        txtPI_NAPUTSATI.EditValue = Nothing
        For Each t As DevExpress.XtraEditors.TextEdit In TekstPolja()
            t.Text = ""
        Next
    End Sub

    ''' <summary>A new order with the next number of the service, as the freight travel orders start theirs.</summary>
    Private Sub Novi()
        If Not btnNovi.Enabled Then Exit Sub
        LockBasicWindow(True)
        ClearFields()
        txtPI_BROJ.Enabled = True
        txtPI_BROJ.Text = classPutniIno.GetNextBroj
        txtPI_BROJ.Focus()
        isNew = True
        myRowIndex = 0
    End Sub

    ''' <summary>The focused order in the editor; its number stays fixed.</summary>
    Private Sub Izmjeni()
        If Not btnIzmjeni.Enabled OrElse GView.FocusedRowHandle < 0 Then Exit Sub
        ClearFields()
        LockBasicWindow(True)
        txtPI_BROJ.Text = NullToPrazno(GView.GetFocusedRowCellValue(colPI_BROJ))
        txtPI_NAPUTDAN.EditValue = GView.GetFocusedRowCellValue(colPI_NAPUTDAN)
        txtPI_NAPUTSATI.EditValue = GView.GetFocusedRowCellValue(colPI_NAPUTSATI)
        Dim polja() As DevExpress.XtraEditors.TextEdit = TekstPolja()
        Dim kolone() As DevExpress.XtraGrid.Columns.GridColumn = TekstKolone()
        For i As Integer = 0 To polja.Length - 1
            polja(i).Text = NullToPrazno(GView.GetFocusedRowCellValue(kolone(i)))
        Next
        myRowIndex = GView.FocusedRowHandle
        txtPI_BROJ.Enabled = False
        txtPI_GOSP.Focus()
        isNew = False
    End Sub

    ''' <summary>Deletes the focused order on the service (classPutniIno.Brisi) and drops its row.</summary>
    Private Sub Brisi()
        If Not btnBrisi.Enabled OrElse GView.FocusedRowHandle < 0 Then Exit Sub
        Dim myBroj As String = NullToPrazno(GView.GetFocusedRowCellValue(colPI_BROJ))
        If myBroj = "" Then Exit Sub
        ShowYesNo(LR(2362, -1) & " " & myBroj, "", LR(21, -1), False)
        If gYesNo = ENUM_YES_NO.NO Then Exit Sub
        myRowIndex = GView.FocusedRowHandle
        Dim myError As String = classPutniIno.Brisi(myBroj, CDate(GView.GetFocusedRowCellValue(colPI_NAPUTDAN)))
        If myError <> "" Then
            WarningMessage(myError)
            Exit Sub
        End If
        CType(GControl.DataSource, DataTable).Rows.Remove(GView.GetDataRow(myRowIndex))
        If myRowIndex > 0 AndAlso GView.RowCount > 0 Then GView.SelectRow(myRowIndex - 1)
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    ''' <summary>While an order is entered the button carries LR(162) and saves; otherwise it prints the grid.</summary>
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        If isLockedWindow Then
            Snimi()
        Else
            PrintajLink(PrintableComponent1, LookAndFeel)
        End If
    End Sub

    ''' <summary>The travel order of the focused row (ALPutniInoReport by its number).</summary>
    Private Sub btnPrintajPutniNalog_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintajPutniNalog.ItemClick
        If GView.FocusedRowHandle < 0 Then Exit Sub
        Dim alat As New DevExpress.XtraReports.UI.ReportPrintTool(New ALPutniInoReport(NullToPrazno(GView.GetFocusedRowCellValue(colPI_BROJ))), False)
        alat.ShowRibbonPreview()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        If isLockedWindow Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            ButtonsEnabled()
        Else
            Sviraj("IZLAZ")
            Close()
        End If
    End Sub

    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Izmjeni()
            Case Keys.Delete
                Brisi()
        End Select
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If e.Button = MouseButtons.Left AndAlso e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then Izmjeni()
    End Sub

    Private Sub GView_RowCountChanged(sender As Object, e As EventArgs) Handles GView.RowCountChanged
        ButtonsEnabled()
    End Sub

    Private Sub comboOpcije_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboOpcije.SelectedIndexChanged
        If isLoading Then Exit Sub
        Select Case comboOpcije.SelectedIndex
            Case 0
                SaveUserSettings()
            Case 1
                DeleteUserSettings()
            Case 2
                GView.ColumnsCustomization(New Point(GControl.Width + Left, Top + GControl.Top + 300))
        End Select
        isLoading = True
        comboOpcije.SelectedIndex = -1
        isLoading = False
    End Sub

End Class
