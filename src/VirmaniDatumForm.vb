''' <summary>
''' Lets the user pick a date and sends it, with the myNizVirmana string and the company GUID, to
''' the CloudAlati service's Virmani_UpdateDatum call. On success it runs the caller's callback and
''' closes; otherwise it stays open and shows the error. Callers set both Friend fields before the
''' user saves.
''' </summary>
Public Class VirmaniDatumForm


    Friend myNizVirmana As String = ""
    ''' <summary>
    ''' Left as Nothing, the success path simply closes the form without notifying anyone.
    ''' </summary>
    Friend myCallBack As RefreshDelegat = Nothing

    Private Sub VirmaniDatumForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Resursi()
    End Sub


    Private Sub Resursi()
        Me.Text = LR(129, -1) & " - " & LR(261, -1)

        btnOtkazi.Text = LR(15, 0)
        btnSnimi.Text = LR(162, 0)

        GCDatum.Text = LR(261, -1)

        lblDatum.Text = LR(157, -1) & " " & LR(261, -1) & ":"
    End Sub

    Private Sub btnOtkazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtkazi.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    Private Sub Snimi()
        Dim s As String = ""
        ' With no date chosen, nothing is sent; focus returns to the date editor.
        If deDatum.EditValue Is Nothing Then
            deDatum.Focus()
            Exit Sub
        End If
        ' A fresh client per save, using the auto-login credentials and the endpoint looked up by
        ' service name.
        Dim cwsAlati As New LineWin.CloudAlati.CloudAlatiClient
        cwsAlati.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cwsAlati.ClientCredentials.UserName.Password = gAutoLoginPassword
        cwsAlati.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))


        Try
            s = cwsAlati.Virmani_UpdateDatum(gFirmaGUID, CDate(deDatum.EditValue), myNizVirmana)
            cwsAlati.Close()
            ' A non-empty reply is treated as an error message, so the form stays open for another
            ' try.
            If s <> "" Then
                System.Windows.Forms.Cursor.Current = Cursors.Default
                WarningMessage(s)
                Exit Sub
            End If
        Catch ex As Exception
            ' Abort rather than Close, since a failed call may leave the channel faulted.
            cwsAlati.Abort()
            System.Windows.Forms.Cursor.Current = Cursors.Default
            GlobalServiceMessage("VirmaniDatumForm-Snimi", ex.ToString)
            Exit Sub
        End Try


        If Not myCallBack Is Nothing Then
            myCallBack()
        End If

        Me.Close()
    End Sub


End Class
