' Event handlers on the payroll form that keep the tax base, net, cash and tax fields in step with
' the first row of the PlateStavke table. Leaving the tax-base box stores its value in that row
' and calls Preracun(True) only when the value differs from oldOsnovicePoreza. Clicking the NETO
' label derives cash from net, and a right-click also derives the tax amount; both then hand focus
' to the cash box.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository


Partial Public Class ObracunPlataSingleForm
   Inherits DevExpress.XtraEditors.XtraForm

   Private Sub txtOsnovicePoreza_LostFocus(sender As Object, e As EventArgs) Handles txtOsnovicePoreza.LostFocus
      If IsNumeric(txtOsnovicePoreza.Text) = True Then
         DSPodataka.Tables("PlateStavke").Rows(0)("PLS_OPOREZIVI_DOHODAK") = txtOsnovicePoreza.Text
         ' A recalculation runs only on a real change, so tabbing through the box without editing
         ' it does not trigger one.
         If CDbl(oldOsnovicePoreza) <> CDbl(txtOsnovicePoreza.Text) Then
            Preracun(True)
         End If
      Else
         ' Empty or non-numeric input resets both the row and the box to zero.
         DSPodataka.Tables("PlateStavke").Rows(0)("PLS_OPOREZIVI_DOHODAK") = 0
         txtOsnovicePoreza.Text = 0
      End If
   End Sub

   Private Sub lblNETO_Click(sender As Object, e As EventArgs) Handles lblNETO.Click
      If String.IsNullOrEmpty(txtNeto.Text) Then
         txtNeto.Text = FMDec(0, 2)
      Else
         txtNeto.Text = FMDec(CDec(txtNeto.Text), 2)
      End If

      If CDec(txtNeto.Text) <> 0 Then
         ' Cash is net minus deductions plus additions, e.g. 900 - 50 + 20 = 870.
         DSPodataka.Tables("PlateStavke").Rows(0)("PLS_CASH") = CDec(txtNeto.Text) - DSPodataka.Tables("PlateStavke").Rows(0)("PLS_OBUSTAVE") + DSPodataka.Tables("PlateStavke").Rows(0)("PLS_DODACI")
         txtCash.Text = FMDec(CDec(DSPodataka.Tables("PlateStavke").Rows(0)("PLS_CASH")), 2)
      Else
         ' With zero net, cash is left as it was and only the tax is cleared.
         txtPorezIznos.Text = FMDec(0, 2)
         DSPodataka.Tables("PlateStavke").Rows(0)("PLS_POR_IZNOS") = 0D
      End If

      txtCash.Properties.ReadOnly = False
      txtCash.SelectAll()
      txtCash.Focus()
   End Sub

   Private Sub lblNETO_MouseClick(sender As Object, e As MouseEventArgs) Handles lblNETO.MouseClick
      If e.Button = Windows.Forms.MouseButtons.Right Then
         If String.IsNullOrEmpty(txtNeto.Text) Then
            txtNeto.Text = FMDec(0, 2)
         Else
            txtNeto.Text = FMDec(CDec(txtNeto.Text), 2)
         End If

         If CDec(txtNeto.Text) <> 0 Then
            DSPodataka.Tables("PlateStavke").Rows(0)("PLS_CASH") = CDec(txtNeto.Text) - DSPodataka.Tables("PlateStavke").Rows(0)("PLS_OBUSTAVE") + DSPodataka.Tables("PlateStavke").Rows(0)("PLS_DODACI")
            txtCash.Text = FMDec(CDec(DSPodataka.Tables("PlateStavke").Rows(0)("PLS_CASH")), 2)

            Dim GetStopaPoreza As Decimal

            If cePorezPosto.EditValue <> 0D Then
               ' This turns a rate on gross into a rate on net, e.g. 10 / (100 - 10) = 0.1111, so
               ' a net of 900 gives a tax of 100.00.
               GetStopaPoreza = cePorezPosto.EditValue / (100 - cePorezPosto.EditValue)
            Else
               GetStopaPoreza = 0
            End If

            txtPorezIznos.Text = FMDec(CDec(txtNeto.Text) * GetStopaPoreza, 2)
            DSPodataka.Tables("PlateStavke").Rows(0)("PLS_POR_IZNOS") = FMDec(CDec(txtPorezIznos.Text), 2)
         Else
            txtPorezIznos.Text = FMDec(0, 2)
            DSPodataka.Tables("PlateStavke").Rows(0)("PLS_POR_IZNOS") = 0D
         End If

         txtCash.Properties.ReadOnly = False
         txtCash.SelectAll()
         txtCash.Focus()

      End If
   End Sub


End Class
