Imports System.ServiceModel

''' <summary>
''' Prenos podataka iz izvoznog fajla drugog programa (AdminManagerForm, Ctrl+Alt+F12): izabrani
''' fajl se salje servisu (CloudPrenos.PrenosElviLin) s oznacenim dijelovima (sifrarnici, artikli,
''' glavna knjiga, stalna sredstva, krediti, polog pazara, KUF blagajne, robno) i opcijama, a
''' odgovor servisa se pokaze.
''' </summary>
Public Class PrenosElviLinForm

    Private Sub PrenosElviLinForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(56, 1)
        seTrunc.EditValue = 0
        seNacinRobno.EditValue = 0
    End Sub

    Private Sub btnFajl_Click(sender As Object, e As EventArgs) Handles btnFajl.Click
        Using dlg As New OpenFileDialog
            If dlg.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then txtFajl.Text = dlg.FileName
        End Using
    End Sub

    ''' <summary>Sends the file with the ticked parts; returns what the service answered (its message appended).</summary>
    Friend Function Prenesi(ByVal data As Byte()) As String
        Dim ws As New CloudPrenos.CloudPrenosClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudPrenos"))
        Dim sMessage As String = ""
        Dim rez As String = ""
        Try
            rez = ws.PrenosElviLin(gFirmaGUID, data, ceSif.Checked, ceGK.Checked, ceSS.Checked, ceArtikli.Checked, CShort(seTrunc.EditValue),
                                   ceKrediti.Checked, cePologPazara.Checked, ceKUFBlagajna.Checked, txtPartnerBlagajna.Text,
                                   ceRobno.Checked, ceRobnoOstalo.Checked, CShort(seNacinRobno.EditValue), sMessage)
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("PrenosElviLinForm-Prenesi", ex.ToString)
            Return ""
        End Try
        Return (NullToPrazno(rez) & vbCrLf & NullToPrazno(sMessage)).Trim
    End Function

    Private Sub btnPokreni_Click(sender As Object, e As EventArgs) Handles btnPokreni.Click
        If Not IO.File.Exists(txtFajl.Text) Then
            WarningMessage(LR(176, -1) & vbNewLine & " - " & lblFajl.Text)
            Exit Sub
        End If
        SetHourGlass(True)
        Dim odgovor As String = Prenesi(IO.File.ReadAllBytes(txtFajl.Text))
        SetHourGlass(False)
        If odgovor <> "" Then MyNotePad(odgovor)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

End Class
