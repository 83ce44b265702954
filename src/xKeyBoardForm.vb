''' <summary>
''' Tastatura na ekranu za POS kasu: svaka tipka salje svoj znak pozivaocu kroz SetTipkuCallBack;
''' "BRISI" brise zadnji znak, "RAZMAK" je razmak, "ENTER" potvrda. Prozor ostaje otvoren dok se ne
''' zatvori.
''' </summary>
Public Class xKeyBoardForm
    Private _tipkaCallBack As SetNapomeneDelegat

    Friend WriteOnly Property SetTipkuCallBack As SetNapomeneDelegat
        Set(value As SetNapomeneDelegat)
            _tipkaCallBack = value
        End Set
    End Property

    Private Shared ReadOnly Redovi As String() = {"1234567890", "QWERTZUIOPŠĐ", "ASDFGHJKLČĆŽ", "YXCVBNM,.-"}

    Private Sub xKeyBoardForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        For Each Red As String In Redovi
            For Each Znak As Char In Red
                DodajTipku(Znak.ToString, Znak.ToString, 56)
            Next
            pnlTipke.SetFlowBreak(pnlTipke.Controls(pnlTipke.Controls.Count - 1), True)
        Next
        DodajTipku("RAZMAK", " ", 300)
        DodajTipku("BRISI", "BRISI", 120)
        DodajTipku("ENTER", "ENTER", 120)
    End Sub

    Private Sub DodajTipku(ByVal Natpis As String, ByVal Vrijednost As String, ByVal Sirina As Integer)
        Dim b As New DevExpress.XtraEditors.SimpleButton
        b.Text = Natpis
        b.Tag = Vrijednost
        b.Size = New Size(Sirina, 56)
        b.Font = New Font(Me.Font.FontFamily, 14, FontStyle.Bold)
        AddHandler b.Click, AddressOf Tipka_Click
        pnlTipke.Controls.Add(b)
    End Sub

    ''' <summary>Salje vrijednost pritisnute tipke pozivaocu.</summary>
    Friend Sub Pritisni(ByVal Vrijednost As String)
        If _tipkaCallBack IsNot Nothing Then _tipkaCallBack.Invoke(Vrijednost)
    End Sub

    Private Sub Tipka_Click(sender As Object, e As EventArgs)
        Pritisni(CStr(CType(sender, Control).Tag))
    End Sub
End Class
