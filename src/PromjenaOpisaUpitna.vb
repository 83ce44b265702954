''' <summary>
''' A form that sets one new description on every record in myPairs through the CloudGK service. For
''' each pair, the key is the record ID and the entered text may be followed by Item1, Item2 or
''' both. The first non-empty reply or exception is shown and stops the loop. Only after all updates
''' succeed does the form close and invoke the refresh callback.
''' </summary>
Public Class PromjenaOpisaUpitna
    ''' <summary>
    ''' Must be filled before saving; Item1 is appended when cePartner is checked, Item2 when
    ''' ceConcat is checked.
    ''' </summary>
    Friend myPairs As Dictionary(Of Integer, System.Tuple(Of String, String))
    Friend PromjenaOpisaUpitnaCallBack As RefreshDelegat = Nothing

    Private Sub PromjenaOpisaUpitna_Load(sender As Object, e As EventArgs) Handles Me.Load
        Resursi()
    End Sub

    Private Sub Resursi()
        Text = LR(1193, -1) + " " + LR(182, -1)
        lblOpis.Text = LR(182, -1)
        cePartner.Text = LR(2224, -1) + " " + LR(251, -1)
        ceConcat.Text = LR(2224, -1) + " " + LR(182, -1)

        btnIzlaz.Text = LR(15, 0)
        btnSnimi.Text = LR(162, 0)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If txtOpis.Text = "" Then
            WarningMessage("Upišite novi opis za naloge")
            ' Resetting DialogResult keeps the form open so the user can type a description.
            DialogResult = DialogResult.None
            Return
        End If

        Dim myOBRT_ID As Integer
        Dim myOPIS As String
        Dim myPARTNER As Boolean
        Dim myCONCAT As Boolean
        Dim myMessage As String

        myPARTNER = cePartner.Checked
        myCONCAT = ceConcat.Checked
        myMessage = String.Empty

        Dim xWs As New CloudGK.CloudGKClient
        xWs.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xWs.ClientCredentials.UserName.Password = gAutoLoginPassword
        xWs.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        For i As Integer = 0 To myPairs.Count() - 1
            myOBRT_ID = myPairs.ElementAt(i).Key
            ' Example: "Novi" with "ABC" and "X" gives "Novi ABC X"; with only the partner box
            ' checked, "Novi ABC " trims to "Novi ABC".
            myOPIS = txtOpis.Text.Trim() + " "
            If myPARTNER Then
                myOPIS = myOPIS + myPairs.ElementAt(i).Value.Item1.Trim() + " "
            End If
            If myCONCAT Then
                myOPIS = myOPIS + myPairs.ElementAt(i).Value.Item2.Trim()
            End If
            myOPIS = myOPIS.Trim()

            Try
                ' An empty reply means success; any other text is treated as an error.
                myMessage = xWs.Obrt_Update(gFirmaGUID, myOBRT_ID, myOPIS)
            Catch ex As Exception
                myMessage = ex.Message
                xWs.Abort()
            End Try

            ' Records updated before the failure stay changed, later ones are skipped, and the
            ' callback does not run.
            If myMessage <> "" Then
                WarningMessage(myMessage)
                xWs.Close()
                Return
            End If
        Next
        xWs.Close()
        Close()
        If PromjenaOpisaUpitnaCallBack IsNot Nothing Then
            PromjenaOpisaUpitnaCallBack.Invoke()
        End If
    End Sub
End Class
