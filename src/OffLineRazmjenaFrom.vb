''' <summary>
''' Shows the client's online or offline state from gOnlineOffLine and lets the user switch it. The
''' labels are filled only once, on Load, so the form does not show a change made elsewhere while it
''' is open. SimpleButton1 and SimpleButton2 set the global mode to online or offline and then close
''' the form.
''' </summary>
Public Class OffLineRazmjenaFrom

    Private Sub OffLineRazmjenaFrom_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Resursi()
    End Sub

    Private Sub Resursi()
        Me.Text = "Cloud Status"

        If gOnlineOffLine = OnlineOffLine.OffLine Then
            lblStatus.Text = "Client Status: OffLine"
        Else
            lblStatus.Text = "Client Status: OnLine"
        End If

        ' The server line is fixed text and is not read from any state.
        lblStatusSer.Text = "Server Status: Online"

        btnIzlaz.Text = LR(56, 1)
        btnRazmjena.Text = LR(2149, -1)
    End Sub

    Private Sub btnRazmjena_Click(sender As System.Object, e As System.EventArgs) Handles btnRazmjena.Click

    End Sub

    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        gOnlineOffLine = OnlineOffLine.OnLine

        Me.Close()
    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        gOnlineOffLine = OnlineOffLine.OffLine

        Me.Close()
    End Sub
End Class
