''' <summary>
''' A form where the user picks a destination warehouse and then asks a service to create a new
''' calculation from the header in myZagID. The caller must set myVS and myPolaznoSkladiste before
''' Load, because Load uses them to fill the lookup. The save button passes myZagID, myVS, myVD and
''' the chosen warehouse id to classServisiRM, and only does so when online.
''' </summary>
Public Class RMUpitnaImportKalk
    Friend myPolaznoSkladiste As Integer
    Friend myZagID As Integer
    Friend myVD As VrsteDokumenata
    Friend myVS As VrsteSkladista
    Private Sub RMUpitnaImportKalk_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Resursi()
        PopulateLookupNaSkladista()

    End Sub
    Private Sub Resursi()
        Me.Text = "Odabir skladišta"
        btnSnimi.Text = LR(357, 0)
        lblSkladiste.Text = LR(2108, -1)
        btnIzlaz.Text = LR(56, 0)

    End Sub
    Private Sub PopulateLookupNaSkladista()
        ' The list depends on myVS and myPolaznoSkladiste, so setting these after Load has no
        ' effect on the choices shown.
        LookUpSkladistaNa.Properties.DataSource = classSklad.PopulateLookupSklad(myVS, myPolaznoSkladiste)
        LookUpSkladistaNa.Properties.ValueMember = "SKL_ID"
        LookUpSkladistaNa.Properties.DisplayMember = "SKL_NAZIV"
        Dim colNazivSklad As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 200)
        LookUpSkladistaNa.Properties.Columns.Add(colNazivSklad)
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If Not LookUpSkladistaNa.EditValue Is Nothing Then
                ' The selected SKL_ID is narrowed with CShort, and a null or empty result means
                ' the service succeeded.
                Dim errMSG As String = classServisiRM.Kalkulacije_KreiranjePoCarinskimTarifama(myZagID, myVS, myVD, CShort(LookUpSkladistaNa.EditValue))
                If Not String.IsNullOrEmpty(errMSG) Then
                    WarningMessage(errMSG)
                Else
                    OKMessage("Kreirana je nova kalkulacija po carinskim tarifama.")
                End If
            Else
                WarningMessage("Molimo odaberite novo skladište!")
            End If
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Closes the form without calling the service.
    ''' </summary>
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub
End Class
