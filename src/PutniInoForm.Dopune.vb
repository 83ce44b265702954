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

    ''' <summary>True shows the editor tabs over the grid while a row is entered; False shows the grid again.</summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz Then
            isLockedWindow = True
            xTC.Location = GControl.Location
            GControl.Visible = False
            xTC.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            txtPI_BROJ.Focus()
        Else
            isLockedWindow = False
            GControl.Visible = True
            xTC.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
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

End Class
