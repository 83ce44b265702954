''' <summary>
''' Dialog editing the four OLAP connection settings kept in FirmaSettings; MyCallBack, when the
''' caller sets it, runs after saving.
''' </summary>
Public Class StatistikaRMPostavke
    Friend MyCallBack As RefreshDelegat = Nothing
    Private Sub StatistikaRMPostavke_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        Ucitaj()
    End Sub
    Private Sub Resursi()
        btnIzlaz.Text = LR(56, -1)                'Izlaz
        btnPrihvati.Text = LR(162, -1)            'Prihvati
    End Sub
    Private Sub Ucitaj()
        ' A setting missing from FirmaSettings is skipped, so its field keeps its designer value.
        Try
            ' The empty Catch stops at the first exception, so that field and every later one keep
            ' their designer values and no message is shown. This differs from the save path,
            ' which continues setting by setting.
            If FirmaSettings.Contains(FirmaSettingsEnum.OLAP_SQLServer.ToString) Then txtSQLServer.Text = FirmaSettings(FirmaSettingsEnum.OLAP_SQLServer.ToString).Value1
            If FirmaSettings.Contains(FirmaSettingsEnum.OLAP_UID.ToString) Then txtUserID.Text = FirmaSettings(FirmaSettingsEnum.OLAP_UID.ToString).Value1
            If FirmaSettings.Contains(FirmaSettingsEnum.OLAP_PASS.ToString) Then txtPassword.Text = FirmaSettings(FirmaSettingsEnum.OLAP_PASS.ToString).Value1
            If FirmaSettings.Contains(FirmaSettingsEnum.OLAP_DATABASE.ToString) Then txtBaza.Text = FirmaSettings(FirmaSettingsEnum.OLAP_DATABASE.ToString).Value1
        Catch
        End Try
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
    Private Sub btnPrihvati_Click(sender As Object, e As EventArgs) Handles btnPrihvati.Click
        ' Each setting is saved in its own Try so that a failure on one still lets the following
        ' ones be stored.
        Dim sGreske As String = ""
        Try
            ' The key is the enum member's name, as produced by Enum.ToString, for example
            ' "OLAP_SQLServer". The same string is used for the Contains check, the indexer,
            ' Naziv, the Add key and the save call.
            If FirmaSettings.Contains(FirmaSettingsEnum.OLAP_SQLServer.ToString) = True Then
                ' An existing entry only has its Value1 replaced. Value2 and the entry's other
                ' fields keep what they held.
                FirmaSettings(FirmaSettingsEnum.OLAP_SQLServer.ToString).Value1 = txtSQLServer.Text
            Else
                ' A missing entry is created with Value2 empty and uBazi 0.
                Dim A As New classFirmaSettings
                A.Naziv = FirmaSettingsEnum.OLAP_SQLServer.ToString
                A.Value1 = txtSQLServer.Text
                A.Value2 = ""
                A.uBazi = 0
                ' Added with the enum name as key, so the Contains check finds it on the next
                ' save.
                FirmaSettings.Add(A, FirmaSettingsEnum.OLAP_SQLServer.ToString)
            End If
            ' The save runs after the in-memory update in both branches. If it throws,
            ' FirmaSettings still holds the new text while the message is collected.
            SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.OLAP_SQLServer.ToString)
        Catch ex As Exception
            ' Messages are joined one per line. For example, if the UID and database saves both
            ' fail, the warning shows two lines.
            sGreske &= ex.Message & vbCrLf
        End Try
        Try
            If FirmaSettings.Contains(FirmaSettingsEnum.OLAP_UID.ToString) = True Then
                FirmaSettings(FirmaSettingsEnum.OLAP_UID.ToString).Value1 = txtUserID.Text
            Else
                Dim A As New classFirmaSettings
                A.Naziv = FirmaSettingsEnum.OLAP_UID.ToString
                A.Value1 = txtUserID.Text
                A.Value2 = ""
                A.uBazi = 0
                FirmaSettings.Add(A, FirmaSettingsEnum.OLAP_UID.ToString)
            End If
            SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.OLAP_UID.ToString)
        Catch ex As Exception
            sGreske &= ex.Message & vbCrLf
        End Try
        Try
            If FirmaSettings.Contains(FirmaSettingsEnum.OLAP_PASS.ToString) = True Then
                FirmaSettings(FirmaSettingsEnum.OLAP_PASS.ToString).Value1 = txtPassword.Text
            Else
                Dim A As New classFirmaSettings
                A.Naziv = FirmaSettingsEnum.OLAP_PASS.ToString
                A.Value1 = txtPassword.Text
                A.Value2 = ""
                A.uBazi = 0
                FirmaSettings.Add(A, FirmaSettingsEnum.OLAP_PASS.ToString)
            End If
            SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.OLAP_PASS.ToString)
        Catch ex As Exception
            sGreske &= ex.Message & vbCrLf
        End Try
        Try
            If FirmaSettings.Contains(FirmaSettingsEnum.OLAP_DATABASE.ToString) = True Then
                FirmaSettings(FirmaSettingsEnum.OLAP_DATABASE.ToString).Value1 = txtBaza.Text
            Else
                Dim A As New classFirmaSettings
                A.Naziv = FirmaSettingsEnum.OLAP_DATABASE.ToString
                A.Value1 = txtBaza.Text
                A.Value2 = ""
                A.uBazi = 0
                FirmaSettings.Add(A, FirmaSettingsEnum.OLAP_DATABASE.ToString)
            End If
            SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.OLAP_DATABASE.ToString)
        Catch ex As Exception
            sGreske &= ex.Message & vbCrLf
        End Try
        ' After any failure the form stays open and the callback is skipped. Settings that saved
        ' stay saved, and pressing the button again stores all four again.
        If sGreske <> "" Then
            WarningMessage(sGreske)
            Exit Sub
        End If
        ' Runs only when every save succeeded; the caller is notified before the form closes.
        If Not MyCallBack Is Nothing Then
            MyCallBack.Invoke()
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' Unlike the OLAP saves, this passes the caller's iNacin through instead of 0. It targets the
    ''' KnjizenjeKalkulacijaPrijedlog setting, which is not one of the four fields shown on this
    ''' form.
    ''' </summary>
    Private Sub SnimiIzmjene(iNacin As Int16)
        SnimiPromjeneFirmaSettings(iNacin, FirmaSettingsEnum.KnjizenjeKalkulacijaPrijedlog.ToString)
    End Sub
End Class
