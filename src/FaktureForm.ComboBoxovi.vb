' Fills the form's lookup and combo editors, binds a loaded data table to two grids while ending
' the loading state, and opens an article info window for the entered code when online.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend Sub PopulateGridStaPrekoKlaseCallBack(myDT As DataTable, msg As String)
        dtSta = myDT
        GCSta.DataSource = dtSta
        GCSta2.DataSource = dtSta
        GVSta.ClearSelection()
        ' Both grids share one table, so on an empty table nothing is selected and no row is
        ' focused.
        If dtSta.Rows.Count > 0 Then
            GVSta.SelectRow(0)
            GVSta.FocusedRowHandle = 0
        End If
        ' Buttons, the hourglass and isLoading are reset only after binding, so the form becomes
        ' usable once the grids hold the data.
        ButtonsEnabled("PopulateGridStaPrekoKlaseCallBack")
        SetHourGlass(False)
        isLoading = False
    End Sub


    Private Sub PopulateSvihComboBoxova()

        PopulateLookUpTarife()

        PopulateRepositoryNacinPlacanja()

        PopulateLookUpValuta()

        PopulateComboInfoArtikla()

        PopulateCboNacinIsporuke()
        PopulateCboStatusIsporuke()
        PopulatecboRMZ_POS_STATUS()

    End Sub





    Private Sub lblSifra_Click(sender As Object, e As EventArgs) Handles lblSifra.Click

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If String.IsNullOrWhiteSpace(txtSifra.Text) Then ''ujedno ovdje puštam readonly pa mogu i read only polje iskoristiti
                Exit Sub
            End If

            SetHourGlass(True)
            ' The info window is non-modal and shares this form's MDI parent, so this handler
            ' returns at once.
            Dim artikl As New RMArtikalInfoForm With {.VrstaPoziva = VrstaPozivaEnum.BezOznake, .prosljedjenaSifra = txtSifra.Text, .MdiParent = Me.MdiParent}
            artikl.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    Private Sub LayoutStavki_ShowCustomization(sender As Object, e As EventArgs) Handles LayoutStavki.ShowCustomization
        ' Only records that the items layout customization was opened.
        bMijenjaoLayoutStavki = True
    End Sub
End Class
