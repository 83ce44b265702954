' A dialog that asks the CloudSifrarnici2 web service to change a value on articles, from the
' "from" text to the "to" text. The caller sets Vrsta and Prijenos before showing it. On load,
' Vrsta picks the window caption; on save, both are sent to the service with the two texts.
Imports DevExpress.XtraEditors
Imports LineWin.modPomocneFunkcije
Imports LineWin.modConstants


Public Class PrijevodForm

    Friend Vrsta As Short = 0
    Friend Prijenos As String = ""
    Private Sub PrijevodForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
    End Sub

    Private Sub Resursi()
        ' Only the listed Vrsta values set a caption; any other, such as 6, keeps the current
        ' Text.
        If Vrsta = 0 Then
            Me.Text = "Promjena - Naziv"
        ElseIf Vrsta = 1 Then
            Me.Text = "Promjena - Opis"
        ElseIf Vrsta = 2 Then
            Me.Text = "Promjena - OPIS_1"
        ElseIf Vrsta = 3 Then
            Me.Text = "Promjena - OPIS_2"
        ElseIf Vrsta = 4 Then
            Me.Text = "Promjena - OPIS_3"
        ElseIf Vrsta = 5 Then
            Me.Text = "Promjena - SVRHA"
        ElseIf Vrsta = 7 Then
            Me.Text = "Promjena - KONTO"
        End If
        Me.GC.Text = "Promjena..."

        Me.lblPrevediIz.Text = "Promjeni iz:"
        Me.lblPrevediU.Text = "Promjeni u:"

        Me.btnOtkazi.Text = LR(15, 0)
        Me.btnSnimi.Text = LR(162, 0)
    End Sub
    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If txtPrevediIz.Text <> "" Then
            ' For Vrsta 1 through 6 an empty "to" text is still sent; for 0 or 7 it makes the
            ' click do nothing.
            If (Vrsta >= 1 And Vrsta <= 6) OrElse txtPrevediU.Text <> "" Then
                Dim wcfSifrarnici As New CloudSifrarnici2.CloudSifrarnici2Client
                Dim vMsg As String = ""
                wcfSifrarnici.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                wcfSifrarnici.ClientCredentials.UserName.Password = gAutoLoginPassword
                wcfSifrarnici.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))
                Try
                    ' A non-empty returned string is shown as a warning; in every case the form
                    ' stays open.
                    vMsg = wcfSifrarnici.Artikli_PromjeniNaziv(gFirmaGUID, txtPrevediIz.Text, txtPrevediU.Text, Me.Vrsta, Me.Prijenos)
                    wcfSifrarnici.Close()
                    If Not String.IsNullOrEmpty(vMsg) Then
                        WarningMessage(vMsg)
                        Return
                    End If
                Catch ex As Exception
                    ' Abort, not Close, tears down a channel that may have faulted.
                    wcfSifrarnici.Abort()
                    GlobalServiceMessage("PrijevodForm-Snimi", ex.ToString)
                End Try
            End If
        End If

    End Sub

End Class
