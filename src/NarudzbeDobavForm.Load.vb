' Runs the form's lifecycle: loading fills the year and other combo boxes and the header grid with
' isLoading set, keys on the item panel reload item data and switch entry mode, and closing
' empties and disposes the data tables.
Imports System.ComponentModel

Partial Public Class NarudzbeDobavForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub NarudzbeDobavForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        Call Resursi()
        myPRIKAZ = 0
        Call PopulateCboGodina()
        Call PopulateComboBoxova()
        Call PopulateGridZagPrekoKlaseAsync()
        isLoading = False
    End Sub


    Private Sub NarudzbeDobavForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If pnlSta.Visible Then
            If e.KeyCode = Keys.F5 Then
                ' F5 acts only when a code is entered; existing records get item details reloaded,
                ' while barcodes are shown for new ones too.
                If txtSifra.EditValue <> String.Empty Then
                    If Not isNew Then
                        Call PostaviStvariZaArtikal(txtSifra.EditValue, True)
                    End If
                    Call PrikaziBarkodoveArtikla(txtSifra.EditValue)
                End If
            End If
            If unosKaoPrimka Then
                If e.KeyCode = Keys.F9 Then
                    ' F9 flips between entry by code and by barcode, only in receipt-style entry,
                    ' and the label and hint are swapped to match the new mode.
                    If bUnosPoBarkodu Then
                        lblSifra.Text = LR(181, -1) ''Šifra
                        bUnosPoBarkodu = False
                        lblPrebaciUnos.Text = "Prebaci unos po barkodu (F9)"
                    Else
                        lblSifra.Text = LR(339, -1)
                        bUnosPoBarkodu = True
                        lblPrebaciUnos.Text = "Prebaci unos po šifri (F9)"
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub NarudzbeDobavForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        isLoading = True
        If dtTenderi IsNot Nothing Then
            dtTenderi.Clear()
            dtTenderi.Dispose()
        End If
        If dtZag IsNot Nothing Then
            dtZag.Clear()
            dtZag.Dispose()
        End If
        If dtSta IsNot Nothing Then
            dtSta.Clear()
            dtSta.Dispose()
        End If
        If dtTLV IsNot Nothing Then
            dtTLV.Clear()
            dtTLV.Dispose()
        End If
    End Sub

    Private Sub NarudzbeDobavForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        Call HelpPoziv(1210)
        ' Cancelling stops Windows Forms from entering its help-cursor mode after the help call.
        e.Cancel = True
    End Sub

End Class
