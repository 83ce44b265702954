' A form that reads a card number from its text field, turns it into a key and passes it to the
' callback assigned through KarticaCallback, then closes. The key depends on a license check: it
' is either the lowercased, trimmed text prefixed with "user:", or the text parsed as a Long and
' passed to dec2Hex. Input of five characters or fewer, or non-numeric input in the numeric
' branch, clears the field and leaves the form open.
Imports DevExpress.XtraEditors

Public Class PotrosackaKarticaUnos
    ''' <summary>
    ''' While this is Nothing, input that passes validation is ignored and the form stays open.
    ''' </summary>
    Private _karticaCallback As SetNapomeneDelegat

    Public WriteOnly Property KarticaCallback() As SetNapomeneDelegat
        Set
            _karticaCallback = Value
        End Set
    End Property

    Sub New()
        InitializeComponent()

        If Not ImaLicencuEvsazaKartice() Then
            BackgroundImage = My.Resources.lornetra_card_min
        End If
    End Sub

    Private Sub PotrosackaKarticaUnos_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        btnOtkazi.Text = LR(15, 0)
        potrosackaKartica.Select()
        potrosackaKartica.Focus()
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Me.Close()
    End Sub

    Private Sub potrosackaKartica_Validated(sender As Object, e As EventArgs) Handles potrosackaKartica.Validated

        ' Length counts the raw text, spaces included; for example, "12345" is cleared.
        If potrosackaKartica.Text.Length > 5 Then

            If _karticaCallback IsNot Nothing Then
                If ImaLicencuLoyaltyTabCO() Then
                    ' For example, " AbC123" becomes "user:abc123".
                    Dim friendlyLoyKartica As String = "user:" & potrosackaKartica.Text.ToLower.Trim
                    _karticaCallback(friendlyLoyKartica)
                    Me.Close()

                Else
                    ' CLng must parse the whole text as a number; other input is cleared here.
                    Dim brojKartice As Long
                    Try
                        brojKartice = CLng(potrosackaKartica.Text)
                    Catch ex As InvalidCastException
                        potrosackaKartica.Text = String.Empty
                        Return
                    Catch ex As OverflowException
                        potrosackaKartica.Text = String.Empty
                        Return
                    End Try
                    ' The callback receives dec2Hex's result, not the typed text.
                    Dim decremetovanaKartica As String = dec2Hex(brojKartice)
                    _karticaCallback(decremetovanaKartica)
                    Me.Close()
                End If
            End If
        Else
            potrosackaKartica.Text = String.Empty
        End If
    End Sub

End Class
