''' <summary>
''' A numeric keypad form that builds a code in txtSifra from digit buttons and returns it to its
''' caller through one of two callbacks. Callers set the Friend fields and a callback before the
''' form loads, and Load reads them to set the title, the masking and which buttons are shown.
''' Accept passes the text to every callback that is set, while Cancel passes empty strings only to
''' the first one set. Outside table mode, a text change that starts and ends with particular
''' character codes also fires the three-string callback at once, without waiting for Accept.
''' </summary>
Public Class Digitron
    Friend myNaslov As String
    Friend myStolovi As Boolean
    Friend myUserID As String
    Friend mySaStola As String
    Friend myUnosKolicine As Boolean = False
    Private _SetPrenosStolaCallback As SetDvaStringaDelegat
    Private _SetUnesenoCallback As SetTriStringaDelegat
    Friend WriteOnly Property SetPrenosStolaCallback() As SetDvaStringaDelegat 'poziva frmStolovi
        Set(ByVal value As SetDvaStringaDelegat)
            _SetPrenosStolaCallback = value
        End Set
    End Property
    Friend WriteOnly Property SetUnesenoCallBack() As SetTriStringaDelegat 'poziv fmNovaNarudzba, praćenje šifre zaposlenog
        Set(ByVal value As SetTriStringaDelegat)
            _SetUnesenoCallback = value
        End Set
    End Property
    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        If _SetUnesenoCallback IsNot Nothing Then
            _SetUnesenoCallback.Invoke("", "", "")
        ElseIf _SetPrenosStolaCallback IsNot Nothing Then
            _SetPrenosStolaCallback.Invoke("", "")
        End If
    End Sub
    Private Sub btnPrihvati_Click(sender As Object, e As EventArgs) Handles btnPrihvati.Click
        If _SetUnesenoCallback IsNot Nothing Then
            ' The checkbox state is sent as the text "True" or "False", and myUserID is passed as
            ' the caller set it.
            _SetUnesenoCallback.Invoke(txtSifra.Text, chkBtnKoristiSifru.Checked.ToString, myUserID)
        End If
        ' This is a separate If rather than ElseIf, so when both callbacks are set, both receive
        ' the typed text, unlike Cancel.
        If _SetPrenosStolaCallback IsNot Nothing Then
            _SetPrenosStolaCallback.Invoke(txtSifra.Text, mySaStola)
        End If
    End Sub
    Private Sub bDigitron_Click(sender As Object, e As EventArgs) Handles b0.Click, b1.Click, b2.Click, b3.Click,
        b4.Click, b5.Click, b6.Click, b7.Click, b8.Click, b9.Click
        Dim bDig As DevExpress.XtraEditors.SimpleButton = DirectCast(sender, DevExpress.XtraEditors.SimpleButton)
        txtSifra.Text += bDig.Text
    End Sub
    Private Sub bDel_Click(sender As Object, e As EventArgs) Handles bDel.Click
        ' Removes the last character. Empty text is left alone, so Substring is never given a
        ' length of -1.
        If Not txtSifra.Text = "" Then txtSifra.Text = txtSifra.Text.Substring(0, txtSifra.Text.Length - 1)
    End Sub
    Private Sub bMinus_Click(sender As Object, e As EventArgs) Handles bMinus.Click
        ' Puts a minus in front of whatever is typed, so "12" becomes "-12". The button is visible
        ' only when myUnosKolicine is set.
        txtSifra.Text = "-" + txtSifra.Text
    End Sub
    Private Sub Digitron_Load(sender As Object, e As EventArgs) Handles Me.Load
        lblNaslov.Text = myNaslov
        txtSifra.Focus()
        txtSifra.Select()
        txtSifra.SelectAll()

        ' The checkbox starts checked when the till reports that cards are not used.
        chkBtnKoristiSifru.Checked = Not LineWin.modMain.GetKasa.KoristeSeKartice

        If myStolovi = True Then
            chkBtnKoristiSifru.Visible = False
        Else
            ' The code is masked only outside table mode. In table mode the checkbox is hidden
            ' instead.
            txtSifra.Properties.PasswordChar = "*"
        End If

        If myUnosKolicine = True Then
            bMinus.Visible = True
        Else
            bMinus.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Holds the latest text for the check below. It is updated only outside table mode.
    ''' </summary>
    Dim tekstDoSada As String = ""
    Private Sub txtSifra_TextChanged(sender As Object, e As EventArgs) Handles txtSifra.TextChanged
        'da se ne provjerava i kad je selektovan sto (za šifru)
        If Not myStolovi Then
            tekstDoSada = txtSifra.Text

            ' AndAlso stops at empty text, so Substring is never called on it. Both the first and
            ' the last character codes must match.
            If Not String.IsNullOrEmpty(tekstDoSada) AndAlso Asc(tekstDoSada.Substring(0, 1)) = 232 AndAlso Asc(tekstDoSada.Substring(tekstDoSada.Length - 1, 1)) = 95 Then
                If _SetUnesenoCallback IsNot Nothing Then    'poziv Digitron upravljač
                    'slanje podataka nazad
                    _SetUnesenoCallback.Invoke(txtSifra.Text, chkBtnKoristiSifru.Checked.ToString, myUserID)
                End If
            End If
        End If
    End Sub
End Class
