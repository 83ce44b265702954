''' <summary>
''' Prijava poslovodje u POS kasi: korisnik i lozinka se provjeravaju na cloudu kroz
''' classUser.ValidateUser_POS_UpLogin; pozivalac kroz SetLogonCallback dobija prijavljenog
''' korisnika i praznu poruku, ili poruku o neuspjehu.
''' </summary>
Public Class POSFormAdminLogin
    Private _logonCallback As POSAdminLogonDelegat

    Friend WriteOnly Property SetLogonCallback As POSAdminLogonDelegat
        Set(value As POSAdminLogonDelegat)
            _logonCallback = value
        End Set
    End Property

    Private Sub POSFormAdminLogin_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        txtLozinka.Properties.PasswordChar = "*"c
        Me.AcceptButton = btnPrijava
        Me.CancelButton = btnIzlaz
    End Sub

    ''' <summary>ValidateUser_POS_UpLogin gives 2 when the user and password are right; it shows its own error otherwise.</summary>
    Friend Function Prijava() As Boolean
        If txtKorisnik.Text.Trim = "" Then
            txtKorisnik.Focus()
            Return False
        End If
        Dim Korisnik As New classUser
        Dim rez As Short = Korisnik.ValidateUser_POS_UpLogin(txtKorisnik.Text.Trim, txtLozinka.Text)
        If rez = 2 Then
            If _logonCallback IsNot Nothing Then _logonCallback.Invoke(Korisnik, "")
            Me.DialogResult = DialogResult.OK
            Return True
        End If
        If _logonCallback IsNot Nothing Then _logonCallback.Invoke(Korisnik, LR(17, -1))
        txtLozinka.Text = ""
        txtLozinka.Focus()
        Return False
    End Function

    Private Sub btnPrijava_Click(sender As Object, e As EventArgs) Handles btnPrijava.Click
        Prijava()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
