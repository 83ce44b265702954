''' <summary>
''' Administracija restoranske kase: pregled tekuce smjene sa narudzbama kroz
''' classPOSKasa.POS_PregledSmjeneTouch i zakljucenje smjene kroz classPOSKasa.POS_KrajSmjene (uz
''' provjeru POS_ProvjeraRacuna_KrajSmjene). Nakon zakljucenja pozivalac kroz
''' SetResponseZatvaranjeSmjeneCallback dobija 1 (zatvara kasu).
''' </summary>
Public Class TouchPOSAdminForm
    Friend myVS As VrsteSkladista
    ''' <summary>
    ''' The shift shown, previewed and checked; closing the shift uses SmjenaNaNivouProdavnice
    ''' instead.
    ''' </summary>
    Friend trenutnaSmjena As Integer
    Friend KrajSmjeneNa As Short
    Friend ImeKonobara As String = ""
    Friend drProdavnice As DataRow
    Friend konobarUserIDZaReklamiraniRN As Guid
    Friend SmjenaNaNivouProdavnice As Short
    Friend SetResponseZatvaranjeSmjeneCallback As Action(Of Integer)

    Private Sub TouchPOSAdminForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        lblKonobar.Text = ImeKonobara
        lblSmjena.Text = "Smjena: " & trenutnaSmjena
        ' Escape triggers the exit button.
        Me.CancelButton = btnIzlaz
    End Sub

    Friend Sub PregledSmjene()
        Dim ds As DataSet = classPOSKasa.POS_PregledSmjeneTouch(GetKasa.Skladiste, GetKasa.Kasa, CShort(trenutnaSmjena), True)
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
            GControl.DataSource = ds.Tables(0)
        Else
            GControl.DataSource = Nothing
        End If
    End Sub

    Friend Function KrajSmjene() As Boolean
        ' Any non-empty text from the check blocks the close and is shown.
        Dim Provjera As String = classPOSKasa.POS_ProvjeraRacuna_KrajSmjene(GetKasa.Skladiste, trenutnaSmjena)
        If Not String.IsNullOrEmpty(Provjera) Then
            WarningMessage(Provjera)
            Return False
        End If
        ShowYesNo(btnKrajSmjene.Text & " " & trenutnaSmjena & "?", "", Me.Text, True)
        ' Only NO stops here; any other answer goes on to close the shift.
        If gYesNo = ENUM_YES_NO.NO Then Return False
        classPOSKasa.POS_KrajSmjene(GetKasa.Skladiste, GetKasa.Kasa, SmjenaNaNivouProdavnice)
        ' The caller gets 1 right after the shift is closed, before the form ends.
        If SetResponseZatvaranjeSmjeneCallback IsNot Nothing Then SetResponseZatvaranjeSmjeneCallback.Invoke(1)
        ' The OK result closes a modal dialog; the button handler also calls Close for a form
        ' shown modelessly.
        Me.DialogResult = DialogResult.OK
        Return True
    End Function

    Private Sub btnPregled_Click(sender As Object, e As EventArgs) Handles btnPregled.Click
        PregledSmjene()
    End Sub

    Private Sub btnKrajSmjene_Click(sender As Object, e As EventArgs) Handles btnKrajSmjene.Click
        If KrajSmjene() Then Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
End Class
