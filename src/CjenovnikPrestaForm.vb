''' <summary>
''' A form for the five MySQL connection settings: server, port, user name, password and database.
''' On load it copies them from the shared FirmaSettings collection into text boxes. Clicking
''' cmdMySQLTest trims the boxes and writes them back into the collection, creating the entries if
''' they are missing. It then hands each key to SnimiPromjeneFirmaSettings. Both reading and writing
''' check only the MySQLServer key and treat the other four as present whenever it is, because they
''' are always created together.
''' </summary>
Public Class CjenovnikPrestaForm
    Friend MySklad As String = ""
    ''' <summary>
    ''' Filling the boxes here means the user sees the stored values before editing anything.
    ''' </summary>
    Private Sub CjenovnikPrestaForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadMySQLSettings()
    End Sub

    ''' <summary>
    ''' Without a MySQLServer entry the boxes keep their designer text, so nothing is read on a
    ''' first run.
    ''' </summary>
    Private Sub LoadMySQLSettings()
        If FirmaSettings.Contains(FirmaSettingsEnum.MySQLServer.ToString) Then
            txtMySQLServer.Text = NullToPrazno(FirmaSettings(FirmaSettingsEnum.MySQLServer.ToString).Value1)
            txtMySQLPort.Text = NullToPrazno(FirmaSettings(FirmaSettingsEnum.MySQLPort.ToString).Value1)
            txtMySQLUserName.Text = NullToPrazno(FirmaSettings(FirmaSettingsEnum.MySQLUserName.ToString).Value1)
            txtMySQLPassword.Text = NullToPrazno(FirmaSettings(FirmaSettingsEnum.MySQLPassword.ToString).Value1)
            txtMySQLDatabase.Text = NullToPrazno(FirmaSettings(FirmaSettingsEnum.MySQLDatabase.ToString).Value1)
        End If
    End Sub

    Private Sub SaveMySQLSettings()
        ' Trimming in place lets the boxes show exactly what gets stored, so " localhost " is
        ' saved and redisplayed as "localhost".
        txtMySQLServer.Text = txtMySQLServer.Text.Trim
        txtMySQLPort.Text = txtMySQLPort.Text.Trim
        txtMySQLUserName.Text = txtMySQLUserName.Text.Trim
        txtMySQLPassword.Text = txtMySQLPassword.Text.Trim
        txtMySQLDatabase.Text = txtMySQLDatabase.Text.Trim
        ' This chooses between updating all five existing entries in place or creating all five
        ' from scratch.
        If FirmaSettings.Contains(FirmaSettingsEnum.MySQLServer.ToString) Then
            FirmaSettings(FirmaSettingsEnum.MySQLServer.ToString).Value1 = txtMySQLServer.Text
            FirmaSettings(FirmaSettingsEnum.MySQLPort.ToString).Value1 = txtMySQLPort.Text
            FirmaSettings(FirmaSettingsEnum.MySQLUserName.ToString).Value1 = txtMySQLUserName.Text
            FirmaSettings(FirmaSettingsEnum.MySQLPassword.ToString).Value1 = txtMySQLPassword.Text
            FirmaSettings(FirmaSettingsEnum.MySQLDatabase.ToString).Value1 = txtMySQLDatabase.Text
        Else
            ' Each new entry gets its collection key as Naziv, an empty Value2 and uBazi set to 0.
            Dim oFS As New classFirmaSettings
            With oFS
                .Naziv = FirmaSettingsEnum.MySQLServer.ToString
                .Value1 = txtMySQLServer.Text
                .Value2 = ""
                .uBazi = 0
            End With
            ' The enum name is the Add key, so the later Contains check and the indexer lookups in
            ' LoadMySQLSettings find the entry.
            FirmaSettings.Add(oFS, FirmaSettingsEnum.MySQLServer.ToString)

            oFS = New classFirmaSettings
            With oFS
                .Naziv = FirmaSettingsEnum.MySQLPort.ToString
                .Value1 = txtMySQLPort.Text
                .Value2 = ""
                .uBazi = 0
            End With
            FirmaSettings.Add(oFS, FirmaSettingsEnum.MySQLPort.ToString)

            oFS = New classFirmaSettings
            With oFS
                .Naziv = FirmaSettingsEnum.MySQLUserName.ToString
                .Value1 = txtMySQLUserName.Text
                .Value2 = ""
                .uBazi = 0
            End With
            FirmaSettings.Add(oFS, FirmaSettingsEnum.MySQLUserName.ToString)

            oFS = New classFirmaSettings
            With oFS
                .Naziv = FirmaSettingsEnum.MySQLPassword.ToString
                .Value1 = txtMySQLPassword.Text
                .Value2 = ""
                .uBazi = 0
            End With
            FirmaSettings.Add(oFS, FirmaSettingsEnum.MySQLPassword.ToString)

            oFS = New classFirmaSettings
            With oFS
                .Naziv = FirmaSettingsEnum.MySQLDatabase.ToString
                .Value1 = txtMySQLDatabase.Text
                .Value2 = ""
                .uBazi = 0
            End With
            FirmaSettings.Add(oFS, FirmaSettingsEnum.MySQLDatabase.ToString)
        End If
        ' These calls run after both branches, so updated and newly added entries reach
        ' SnimiPromjeneFirmaSettings the same way.
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.MySQLServer.ToString)
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.MySQLPort.ToString)
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.MySQLUserName.ToString)
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.MySQLPassword.ToString)
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.MySQLDatabase.ToString)
    End Sub

    Private Sub cmdMySQLTest_Click(sender As Object, e As EventArgs) Handles cmdMySQLTest.Click
        ' The click handler's only work is to run the save path.
        SaveMySQLSettings()
    End Sub

End Class
