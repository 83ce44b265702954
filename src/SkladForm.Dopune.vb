' Members of SkladForm that its callers use but none of its pieces declares.

Partial Public Class SkladForm

    ''' <summary>The kind of warehouse the list shows (1 wholesale, 2 retail, 3 production), set by the menu before Show.</summary>
    Public Property VrstaSkladista() As Short
        Get
            Return _vrstaSkladista
        End Get
        Set(ByVal value As Short)
            _vrstaSkladista = value
        End Set
    End Property

    ''' <summary>The deposit amount is entered only when the warehouse uses deposits (the designer leaves it disabled).</summary>
    Private Sub cePologSeKoristi_CheckedChanged(sender As Object, e As EventArgs) Handles cePologSeKoristi.CheckedChanged
        ceIznosPologa.Enabled = cePologSeKoristi.Checked
    End Sub

    ''' <summary>The amount for promotions is entered only when coupons are given for promotions.</summary>
    Private Sub ceKuponZaAkcije_CheckedChanged(sender As Object, e As EventArgs) Handles ceKuponZaAkcije.CheckedChanged
        ceIznosZaAkcije.Enabled = ceKuponZaAkcije.Checked
    End Sub

    ''' <summary>The partner for points is entered only when coupons are given for points.</summary>
    Private Sub ceKuponZaBodove_CheckedChanged(sender As Object, e As EventArgs) Handles ceKuponZaBodove.CheckedChanged
        txtPartnerZaBodove.Enabled = ceKuponZaBodove.Checked
    End Sub

    ''' <summary>The list, with the title and firm that PrintableComponent1_CreateReportHeaderArea draws.</summary>
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        PrintableComponent1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    ''' <summary>
    ''' The warehouses of the kind the menu chose, active or not (this is where they are defined),
    ''' and the lookups the editor needs (PopulateComboBoxova).
    ''' </summary>
    Private Sub SkladForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GControl.DataSource = classSklad.PopulateGridSklad(False, CByte(VrstaSkladista))
        PopulateComboBoxova()
        isLoading = False
    End Sub

End Class
