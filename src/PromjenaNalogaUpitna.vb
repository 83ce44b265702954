''' <summary>
''' Dialog for changing an order's number: the caller sets myVN, myNalog, myDatNalog and optionally
''' RefreshCallBack before showing it. Load shows those values and clears the new-number box. Save
''' passes the old values and the new number to classGKDnevni.PromjenaBrojaNaloga, and on success
''' sends a filter string to the callback.
''' </summary>
Public Class PromjenaNalogaUpitna

    Friend myVN As String
    Friend myNalog As String
    Friend myDatNalog As Date
    Private _RefreshCallBack As SetJedanStringDelegat
    Public WriteOnly Property RefreshCallBack() As SetJedanStringDelegat
        Set(ByVal value As SetJedanStringDelegat)
            _RefreshCallBack = value
        End Set
    End Property

    Private Sub PromjenaNalogaUpitna_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Resursi()
        txtVN.Text = myVN
        txtBrojNaloga.Text = myNalog
        ' CStr formats the date with the current culture's settings.
        deDatumNaloga.Text = CStr(myDatNalog)
        txtBrojNalogaNovi.Text = ""

    End Sub


    Private Sub Resursi()

        Me.Text = LR(3075, -1)
        lblTIP.Text = LR(3076, -1)
        lblVN.Text = LR(171, -1)
        lblBrojNaloga.Text = LR(455, -1)
        lblDatumNaloga.Text = LR(443, -1)
        btnIzlaz.Text = LR(15, 0)
        btnSnimi.Text = LR(162, 0)
        lblNoviNalog.Text = LR(455, -1)

    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnimi.Click

        If txtBrojNalogaNovi.Text = "" Then
            WarningMessage("Upišite novi broj naloga!")
            ' Resetting DialogResult to None keeps a modal dialog open when the new number is
            ' empty.
            Me.DialogResult = Windows.Forms.DialogResult.None
        Else
            If classGKDnevni.PromjenaBrojaNaloga(myVN, myNalog, myDatNalog, txtBrojNalogaNovi.Text) Then
                ' The callback is optional; when it is unset, a successful change refreshes
                ' nothing.
                If _RefreshCallBack IsNot Nothing Then
                    ' For example, VN "K" and new number "7" give "K-7-" followed by the order
                    ' date's year.
                    Dim strNewFilter As String = myVN & "-" & txtBrojNalogaNovi.Text & "-" & Year(myDatNalog).ToString
                    _RefreshCallBack.Invoke(strNewFilter)
                End If
            End If
        End If

    End Sub
End Class
