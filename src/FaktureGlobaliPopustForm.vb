' A dialog that asks for a name, a percentage and an option from RG. It applies them as a global
' discount to one invoice header through the Fakture_GlobalniPopust cloud service, then calls the
' caller's refresh callback and closes.
Imports System.Net
Imports System.ServiceModel
Imports LineWin.CloudRMServisi2

Public Class FaktureGlobaliPopustForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The header ID sent to the service; the caller sets it before showing the form.
    ''' </summary>
    Friend myZagID As Integer = -1
    ''' <summary>
    ''' Invoked only after the service reports no error.
    ''' </summary>
    Friend MyCallBack As RefreshDelegat = Nothing
    Private Sub FaktureGlobaliPopustForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()

    End Sub

    Private Sub Resursi()
        Me.Text = LR(3005, -1) 'global popust
        Me.btnIzlaz.Text = LR(15, 0)
        Me.btnSnimi.Text = LR(508, -1)
        Me.GB.Text = LR(1077, -1)
        Me.lblNaziv.Text = LR(336, -1) & " " & LR(1077, -1)
        Me.lblPosto.Text = LR(1077, -1) & " %"
        Me.RG.Properties.Items(0).Description = LR(3007, -1)
        Me.RG.Properties.Items(1).Description = LR(3006, -1)
        Me.txtNaziv.Text = "Cassa sconto"
        Me.cePosto.EditValue = 0
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Kreiraj()

    End Sub


    ''' <summary>
    ''' A blank name falls back to "Cassa sconto". A zero percentage does nothing and leaves the
    ''' dialog open.
    ''' </summary>
    Private Sub Kreiraj()
        If Me.txtNaziv.Text = "" Then
            txtNaziv.Text = "Cassa sconto"
        End If

        If Me.cePosto.EditValue = 0D Then
        Else
            Dim CloudServiceRM = New CloudRMServisi2Client
            CloudServiceRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            CloudServiceRM.ClientCredentials.UserName.Password = gAutoLoginPassword
            CloudServiceRM.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))

            Dim zaNazivGreske As String = ""
            Try
                ' A non-empty return is an error text, which is shown to the user while the dialog
                ' stays open.
                zaNazivGreske = CloudServiceRM.Fakture_GlobalniPopust(gFirmaGUID, myZagID, txtNaziv.Text, CDec(Me.cePosto.EditValue), CShort(Me.RG.EditValue))
                CloudServiceRM.Close()
                If Not String.IsNullOrEmpty(zaNazivGreske) Then
                    WarningMessage(zaNazivGreske)
                    Exit Sub
                End If
            Catch ex As WebException
                ' After a failure the client is aborted rather than closed, and the form stays
                ' open.
                CloudServiceRM.Abort()
                GlobalWebServiceMessage()
                Exit Sub
            Catch ex As Exception
                CloudServiceRM.Abort()
                GlobalServiceMessage("FaktureGlobaliPopustForm_Kreiraj", ex.ToString)
                Exit Sub
            End Try

            If MyCallBack IsNot Nothing Then MyCallBack()
            Sviraj("SNIMI")
            Me.Close()
        End If


    End Sub
End Class
