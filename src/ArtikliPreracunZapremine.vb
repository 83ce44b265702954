''' <summary>
''' Computes a volume from three dimension editors and can pass it back to a caller. Validating
''' swaps any non-numeric entry for zero, then Validated multiplies the three values and shows the
''' product in a label. The transfer button reads that label and hands the number to the callback.
''' </summary>
Public Class ArtikliPreracunZapremine
    ''' <summary>
    ''' Stays Nothing unless the write-only property is set, and then the transfer button does
    ''' nothing.
    ''' </summary>
    Dim _DecimalCallback As SetDecimalDelegat

    Public WriteOnly Property DecimalCallback() As SetDecimalDelegat
        Set(value As SetDecimalDelegat)
            _DecimalCallback = value
        End Set
    End Property

    Private Sub ceDimenzije_Validated(sender As Object, e As EventArgs) Handles ceVisina.Validated, ceSirina.Validated, ceDuzina.Validated
        Dim decVisina As Decimal
        Dim decSirina As Decimal
        Dim decDuzina As Decimal

        ' Each editor value is divided by 100 before multiplying, so 50, 40 and 20 become 0.5 ×
        ' 0.4 × 0.2 = 0.04.
        decVisina = ceVisina.EditValue / 100
        decSirina = ceSirina.EditValue / 100
        decDuzina = ceDuzina.EditValue / 100


        lbnZapremina.Text = FMDec((((decDuzina * decSirina) * decVisina)), 3)

    End Sub

    ''' <summary>
    ''' Runs before Validated for the same editor, so the division there always receives a numeric
    ''' value.
    ''' </summary>
    Private Sub ceDimenzije_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ceVisina.Validating, ceSirina.Validating, ceDuzina.Validating

        Dim cee As DevExpress.XtraEditors.CalcEdit

        cee = sender

        If IsNumeric(cee.EditValue) = False Then
            cee.EditValue = FMDec(0, 2)
        End If
    End Sub

    Private Sub ArtikliPreracunZapremine_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = LR(1779, -1) & " Calc"


        Me.lblZapremina.Text = LR(1779, -1)

        Me.lbnZapremina.Text = FormatNumber(0, 2)

        btnPrenesi.Text = LR(2224, 0)

        Me.ceDuzina.EditValue = FMDec(0, 2)
        Me.ceSirina.EditValue = FMDec(0, 2)
        Me.ceVisina.EditValue = FMDec(0, 2)

    End Sub

    Private Sub btnPrenesi_Click(sender As Object, e As EventArgs) Handles btnPrenesi.Click
        If Not _DecimalCallback Is Nothing Then
            ' The value is read back from the label text, so it is whatever the last Validated
            ' step displayed.
            _DecimalCallback.Invoke(FMDec(CDec(Me.lbnZapremina.Text), 3))
        End If
    End Sub
End Class
