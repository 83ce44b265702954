' Holds the settings window for the fiscal printer drivers and sends each operator command to
' whichever driver the rgPrinteri radio group selects. LoadFields reads a single settings row from
' FiskalnePostavke.xml in the company folder, and btnSnimi_Click writes it back. Each button
' handler switches on the driver number: daily (Z) report, state snapshot (X), periodic report,
' test print, cash entry and duplicates. The handler then calls a per-driver method, which creates
' the matching helper object, runs one command and disposes it. txtOUT and txtIN hold either
' folders or a server and port, depending on the driver, and every command reads them live from
' the form.
Imports System.IO
Public Class FiskalnePostavkeForm
    ''' <summary>
    ''' Text printed by every Test_* method and by Test_RsApi, so one test page looks the same
    ''' across drivers.
    ''' </summary>
    Private Const NEFISKALNITEST As String = "lorneTra TEST"
    ''' <summary>
    ''' Holds the saved settings; only row 0 is ever read or written, and btnSnimi_Click clears the
    ''' table before adding its one row.
    ''' </summary>
    Private fiskDT As New DataTable("Fiskalni")
    ''' <summary>
    ''' Amount typed in btnUnosNovca_Click, read by the UnosNovca_* methods and set back to 0 after
    ''' each command is sent.
    ''' </summary>
    Private unosNovca As Integer = 0
    ''' <summary>
    ''' The driver helper fields are created fresh and disposed inside each operation, so none of
    ''' them keeps a live instance between button clicks.
    ''' </summary>
    Private cTring As classTringXML
    Private cPeldetix As classPeldetixXML
    Private cNSC As classNSCtxt
    Private cERP As classERPTXT
    Private cHCP As classHCPxml
    Private cConfig As classConfig

#Region "Forma"
    ''' <summary>
    ''' Releases the settings table when the window closes; every other helper is disposed per
    ''' operation.
    ''' </summary>
    Private Sub FiskalnePostavkeForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If fiskDT IsNot Nothing Then
            fiskDT.Dispose()
        End If
    End Sub
    Private Sub FiskalnePostavkeForm_HelpButtonClicked(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(1814)
        ' Cancelling the event stops the form's default help-cursor mode after the program's own
        ' help page opens.
        e.Cancel = True
    End Sub

    Private Sub FiskalnePostavkeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        LoadFields()
        ' Users without the Sistemski right cannot save once a driver value other than -1 has been
        ' loaded from the settings file.
        If GetUser.UserRights(gFirmaGUID).Sistemski = 0 AndAlso rgPrinteri.EditValue <> -1 Then
            btnSnimi.Enabled = False
        End If
        ' The periodic range defaults to now through one day later, so it spans at least one
        ' calendar day.
        dePeriodicniOd.EditValue = FMDT(Now, DateFormat.GeneralDate)
        dePeriodicniDo.EditValue = FMDT(DateAdd(DateInterval.Day, 1, Now), DateFormat.GeneralDate)
        unosNovca = 0
        ' Sets the layout for the loaded driver, because LoadFields assigns rgPrinteri before this
        ' point. For driver 0, the device is initialised once per session while gTRINGSign is
        ' still empty.
        If rgPrinteri.EditValue = 0 Then
            If gTRINGSign = "" Then
                InicijalizacijaTringUredjaja()
            End If
        ElseIf rgPrinteri.EditValue = 2 Then
            lblModel.Visible = False
            cboPeldetixModel.Size = New Size(107, 20)
            cboPeldetixModel.Location = New Point(385, 75)
            btnBrowseServer.Visible = True
            btnBrowsePort.Visible = True
        ElseIf rgPrinteri.SelectedIndex = 7 Then
            lblServer.Text = "Port"
            lblPort.Text = "Parametri"
            btnBrowseServer.Visible = False
            btnBrowsePort.Visible = False
            cboPeldetixModel.Size = New Size(173, 20)
            cboPeldetixModel.Location = New Point(206, 49)
        ElseIf rgPrinteri.EditValue = 8 Then
            lblModel.Visible = False
            cboPeldetixModel.Size = New Size(107, 20)
            cboPeldetixModel.Location = New Point(385, 75)
            btnBrowseServer.Visible = True
            btnBrowsePort.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Sets captions from LR resource lookups, so the window follows the program's language
    ''' setting.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(2675, -1)
        Me.gcPrinteri.Text = LR(2674, -1)
        Me.lblTIP.Text = LR(2673, -1)
        Me.gcPostavke.Text = LR(2675, -1)
        Me.btnSnimi.Text = LR(162, 0)
        Me.btnIzlaz.Text = LR(56, 1)
    End Sub
    Private Sub LoadFields()
        ' The file path is gMyDocFolder, then gFirmaGUID, then a backslash and the file name, so
        ' each company keeps its own settings file.
        Dim sPath As String = String.Format("{0}{1}\", gMyDocFolder, gFirmaGUID) & "FiskalnePostavke.xml"
        If File.Exists(sPath) Then
            ' The file is written with its schema, so ReadXml rebuilds the columns itself; they
            ' are only added by hand when no file exists yet.
            fiskDT.ReadXml(sPath)
        Else
            fiskDT.Columns.Add("driver", GetType(System.Int16))
            fiskDT.Columns.Add("model", GetType(System.String))
            fiskDT.Columns.Add("iosa", GetType(System.String))
            fiskDT.Columns.Add("outfolder", GetType(System.String))
            fiskDT.Columns.Add("infolder", GetType(System.String))
        End If
        ' rgPrinteri is set before the text boxes. If its SelectedIndexChanged handler runs, it
        ' blanks txtNSCIOSA and can fill default server and port values, so assigning the saved
        ' texts afterwards keeps them. An empty table leaves the controls as they are.
        If fiskDT.Rows.Count > 0 Then
            rgPrinteri.EditValue = NullToInt16(fiskDT.Rows(0).Item("driver"))
            ' An empty model is skipped, so the combo keeps its designer default instead of being
            ' cleared.
            If NullToPrazno(fiskDT.Rows(0).Item("model")) <> "" Then
                cboPeldetixModel.EditValue = NullToPrazno(fiskDT.Rows(0).Item("model"))
            End If
            txtNSCIOSA.Text = NullToPrazno(fiskDT.Rows(0).Item("iosa"))
            txtOUT.Text = NullToPrazno(fiskDT.Rows(0).Item("outfolder"))
            txtIN.Text = NullToPrazno(fiskDT.Rows(0).Item("infolder"))
        End If
    End Sub

#End Region

#Region "Dugmad"
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub
    Private Sub btnBrowseServer_Click(sender As Object, e As EventArgs) Handles btnBrowseServer.Click
        Dim atmp As String = ""

        ' Picks the output folder. The path always gets a trailing backslash so file names can be
        ' appended directly, and it is cut to 220 characters.
        If FBD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            atmp = FBD.SelectedPath
            If Not atmp.EndsWith("\") Then atmp &= "\"
            If atmp.Length > 220 Then atmp = atmp.Substring(0, 220)
            txtOUT.Text = atmp
        End If
        FBD.Dispose()
    End Sub
    Private Sub btnBrowsePort_Click(sender As Object, e As EventArgs) Handles btnBrowsePort.Click
        Dim atmp As String = ""

        ' Picks the input folder with the same trailing-backslash and 220-character rules as the
        ' output folder.
        If FBD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            atmp = FBD.SelectedPath
            If Not atmp.EndsWith("\") Then atmp &= "\"
            If atmp.Length > 220 Then atmp = atmp.Substring(0, 220)
            txtIN.Text = atmp
        End If
        FBD.Dispose()
    End Sub
    Private Sub btnUnosNovca_Click(sender As Object, e As EventArgs) Handles btnUnosNovca.Click
        ' ShowInputForm returns the typed text through the global gInputFormOdogovor, which is
        ' read on the next line.
        ShowInputForm("Upišite iznos pologa, a zatim kliknite dugme 'OK'" & vbNewLine &
                                   "Iznos zaokružite na cijeli broj" & vbNewLine &
                                   "npr. Ako je iznos 12,40 upišite 13 " & vbNewLine &
                                   "Bez decimala, tačke, zareza", False, "lorneTra EDI")
        Dim s As String = gInputFormOdogovor
        If String.IsNullOrWhiteSpace(s) Then
            Exit Sub
        Else
            ' Only whole numbers pass. A value such as "12,40" is rejected with a warning, while a
            ' leading minus is accepted, and several drivers treat a negative amount as a cash
            ' withdrawal.
            If Not Integer.TryParse(s, unosNovca) Then
                WarningMessage(String.Format("{0}{1} - {2}{1}{3}", LR(176, -1), vbNewLine, btnUnosNovca.Text, "Iznos zaokružite na cijeli broj"))
                Exit Sub
            Else    'uzmi broj
                ' A blank or zero amount does nothing, so every UnosNovca_* method can rely on a
                ' non-zero unosNovca.
                If unosNovca = 0 Then
                    Exit Sub
                Else
                    ' Drivers 7 and 9 have no case here, so the button does nothing for them.
                    Select Case rgPrinteri.EditValue
                        Case 0  'Tring
                            UnosNovca_TRING()
                        Case 1  'Peldetix
                            UnosNovca_PELDETIX()
                        Case 2  'NSC
                            UnosNovca_NSC()
                        Case 3  'ERP Consulting
                            UnosNovca_ERP()
                        Case 4  'FIS-Link RS
                            UnosNovca_FIS()
                        Case 5  'F-Link RS
                            UnosNovca_FLINK()
                        Case 6  'PeldetixHCP
                            UnosNovca_HCP()
                        Case 8  'Config 
                            UnosNovca_Config()
                    End Select
                End If
            End If
        End If

    End Sub
    Private Sub btnPeriodicni_Click(sender As Object, e As EventArgs) Handles btnPeriodicni.Click
        ' DateDiff counts whole days, so an end before the start exits silently, while an equal
        ' start and end day still runs.
        If DateDiff(DateInterval.Day, dePeriodicniOd.EditValue, dePeriodicniDo.EditValue) < 0 Then Exit Sub
        Select Case rgPrinteri.EditValue
            Case 0  'Tring
                PeriodicniIzvjestaj_TRING()
            Case 1  'Peldetix
                PeriodicniIzvjestaj_PELDETIX(dePeriodicniOd.EditValue, dePeriodicniDo.EditValue)
            Case 2  'NSC
                PeriodicniIzvjestaj_NSC(dePeriodicniOd.EditValue, dePeriodicniDo.EditValue)
            Case 3  'ERP Consulting
                PeriodicniIzvjestaj_ERP(dePeriodicniOd.EditValue, dePeriodicniDo.EditValue)
            Case 4  'FIS-Link RS
                PeriodicniIzvjestaj_FIS()
            Case 5  'F-Link RS
                PeriodicniIzvjestaj_FLINK()
            Case 6  'Peldetix HCP
                PeriodicniIzvjestaj_HCP(dePeriodicniOd.EditValue, dePeriodicniDo.EditValue)
            Case 8  'Config
                PeriodicniIzvjestaj_Config(dePeriodicniOd.EditValue, dePeriodicniDo.EditValue)
        End Select
    End Sub
    Private Sub btnDnevni_Click(sender As Object, e As EventArgs) Handles btnDnevni.Click
        ShowYesNo("Da li ste sigurni da želite odštampati dnevni izvještaj i zaključiti fiskalni uređaj", "", "lorneTra EDI", False)
        ' Any answer except NO goes ahead, because the Z report closes the fiscal day on the
        ' device.
        If gYesNo <> ENUM_YES_NO.NO Then
            Select Case rgPrinteri.EditValue
                Case 0  'Tring
                    DnevniIzvjestaj_TRING()
                Case 1  'Peldetix
                    DnevniIzvjestaj_PELDETIX()
                Case 2  'NSC
                    DnevniIzvjestaj_NSC()
                Case 3  'ERP Consulting
                    DnevniIzvjestaj_ERP()
                Case 4  'FIS-Link RS
                    DnevniIzvjestaj_FIS()
                Case 5  'F-Link RS
                    DnevniIzvjestaj_FLINK()
                Case 6  'Peldetix HCP
                    DnevniIzvjestaj_HCP()
                Case 8  'Config
                    DnevniIzvjestaj_Config()
            End Select
        End If
    End Sub
    Private Sub btnPresjekStanja_Click(sender As Object, e As EventArgs) Handles btnPresjekStanja.Click
        Select Case rgPrinteri.EditValue
            Case 0  'Tring
                PresjekStanja_TRING()
            Case 1  'Peldetix
                PresjekStanja_PELDETIX()
            Case 2  'NSC
                PresjekStanja_NSC()
            Case 3  'ERP Consulting
                PresjekStanja_ERP()
            Case 4  'FIS-Link RS
                PresjekStanja_FIS()
            Case 5  'F-Link RS
                PresjekStanja_FLINK()
            Case 6  'Peldetix Tremol HCP
                PresjekStanja_HCP()
            Case 8  'Config
                PresjekStanja_Config()
        End Select
    End Sub
    Private Sub btnTest_Click(sender As Object, e As EventArgs) Handles btnTest.Click
        ' This is the only command switch that handles driver 9; that case builds its own
        ' connection from global settings.
        Select Case rgPrinteri.EditValue
            Case 0  'Tring
                Test_TRING()
            Case 1  'Peldetix
                Test_PELDETIX()
            Case 2  'NSC
                Test_NSC()
            Case 3  'ERP Consulting
                Test_ERP()
            Case 4  'FIS-Link RS
                Test_FIS()
            Case 5  'F-Link RS
                Test_FLINK()
            Case 6  'Peldetix HCP
                Test_HCP()
            Case 8  'Config
                Test_Config()
            Case 9  'RS API
                Test_RsApi()
        End Select
    End Sub
    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        ' The table is cleared first so the file always holds exactly one row.
        If fiskDT.Rows.Count > 0 Then fiskDT.Clear()
        ' These checks only warn; the save carries on with the empty field.
        If String.IsNullOrEmpty(txtOUT.Text) Then WarningMessage(String.Format("{0} - {1}", LR(176, -1), lblServer.Text))
        If String.IsNullOrEmpty(txtIN.Text) Then WarningMessage(String.Format("{0} - {1}", LR(176, -1), lblPort.Text))
        SetHourGlass(True)
        ' Drivers 0, 7 and 9 hold a server, a port or parameters in these boxes rather than
        ' folders, so only the other drivers get a trailing separator. For example, C:\fisk
        ' becomes C:\fisk\, and the command files are then written as txtOUT.Text plus a file
        ' name.
        If rgPrinteri.SelectedIndex <> 0 AndAlso rgPrinteri.SelectedIndex <> 7 AndAlso rgPrinteri.SelectedIndex <> 9 Then
            If Not txtOUT.Text.EndsWith(Path.DirectorySeparatorChar) Then txtOUT.Text += Path.DirectorySeparatorChar
            If Not txtIN.Text.EndsWith(Path.DirectorySeparatorChar) Then txtIN.Text += Path.DirectorySeparatorChar
        End If

        Dim newRow As System.Data.DataRow = fiskDT.NewRow()
        newRow("driver") = CType(rgPrinteri.EditValue, Short)
        newRow("model") = cboPeldetixModel.EditValue
        newRow("iosa") = txtNSCIOSA.Text
        newRow("outfolder") = txtOUT.Text
        newRow("infolder") = txtIN.Text
        fiskDT.Rows.Add(newRow)  ' Dodajemo red u tabelu

        Dim sPath As String = String.Format("{0}{1}\", gMyDocFolder, gFirmaGUID) & "FiskalnePostavke.xml"
        ' WriteSchema stores the column types with the data, which lets LoadFields read the file
        ' back without defining the columns.
        fiskDT.WriteXml(sPath, XmlWriteMode.WriteSchema)
        InicijalizacijaFiskalnihUredjaja()
        SetHourGlass(False)
        OKMessage("SNIMLJENO!")
    End Sub
#End Region

#Region "Drajver"
    ''' <summary>
    ''' Resets the fields shared by all drivers first, so switching away from driver 9 removes the
    ''' Token label and the masking. txtNSCIOSA is cleared on every switch.
    ''' </summary>
    Private Sub rgPrinteri_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgPrinteri.SelectedIndexChanged
        lblIOSA.Text = "IOSA:"
        lblModel.Text = "Model (F/M):"
        txtNSCIOSA.Properties.UseSystemPasswordChar = False
        txtNSCIOSA.Text = ""
        ' For driver 0 the boxes hold a server and port, defaulting to localhost and 8085. A
        ' trailing separator left over from a folder driver is stripped, so "8085\" becomes
        ' "8085".
        If rgPrinteri.SelectedIndex = 0 Then
            lblServer.Text = "Server"
            lblPort.Text = "Port"
            lblModel.Visible = True
            cboPeldetixModel.Size = New Size(173, 20)
            cboPeldetixModel.Location = New Point(206, 49)
            btnBrowseServer.Visible = False
            btnBrowsePort.Visible = False
            If String.IsNullOrWhiteSpace(txtOUT.Text) Then txtOUT.Text = "localhost"
            If String.IsNullOrWhiteSpace(txtIN.Text) Then txtIN.Text = "8085"
            If txtOUT.Text.EndsWith(Path.DirectorySeparatorChar) Then txtOUT.Text = txtOUT.Text.Substring(0, txtOUT.Text.Length - 1)
            If txtIN.Text.EndsWith(Path.DirectorySeparatorChar) Then txtIN.Text = txtIN.Text.Substring(0, txtIN.Text.Length - 1)
        ElseIf rgPrinteri.SelectedIndex = 2 Then
            lblModel.Visible = False
            cboPeldetixModel.Size = New Size(107, 20)
            cboPeldetixModel.Location = New Point(385, 75)
            lblServer.Text = "Out Folder"
            lblPort.Text = "In Folder"
            btnBrowseServer.Visible = True
            btnBrowsePort.Visible = True
        ElseIf rgPrinteri.SelectedIndex = 7 Then
            lblServer.Text = "Printer port"
            lblPort.Text = "Parametri"
            btnBrowseServer.Visible = False
            btnBrowsePort.Visible = False
            cboPeldetixModel.Size = New Size(173, 20)
            cboPeldetixModel.Location = New Point(206, 49)
        ElseIf rgPrinteri.SelectedIndex = 8 Then
            lblModel.Visible = False
            cboPeldetixModel.Size = New Size(107, 20)
            cboPeldetixModel.Location = New Point(385, 75)
            lblServer.Text = "Out Folder"
            lblPort.Text = "In Folder"
            btnBrowseServer.Visible = True
            btnBrowsePort.Visible = True
        ElseIf rgPrinteri.SelectedIndex = 9 Then
            lblServer.Text = "Server"
            lblPort.Text = "Port"
            lblModel.Text = "Pin:"
            lblModel.Visible = True
            cboPeldetixModel.Visible = True
            cboPeldetixModel.Size = New Size(173, 20)
            cboPeldetixModel.Location = New Point(206, 49)
            btnBrowseServer.Visible = False
            btnBrowsePort.Visible = False
            lblIOSA.Text = "Token"
            txtNSCIOSA.Properties.UseSystemPasswordChar = True
            If String.IsNullOrWhiteSpace(txtOUT.Text) Then txtOUT.Text = "localhost"
            If String.IsNullOrWhiteSpace(txtIN.Text) Then txtIN.Text = "3566"
            If txtOUT.Text.EndsWith(Path.DirectorySeparatorChar) Then txtOUT.Text = txtOUT.Text.Substring(0, txtOUT.Text.Length - 1)
            If txtIN.Text.EndsWith(Path.DirectorySeparatorChar) Then txtIN.Text = txtIN.Text.Substring(0, txtIN.Text.Length - 1)
        Else
            lblModel.Visible = True
            cboPeldetixModel.Size = New Size(173, 20)
            cboPeldetixModel.Location = New Point(206, 49)
            lblServer.Text = "Out Folder"
            lblPort.Text = "In Folder"
            btnBrowseServer.Visible = True
            btnBrowsePort.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Sends the start-up command. If PosaljiServeru reports an error, it retries once with
    ''' Inicijalizacija2, and if that also fails it warns, disposes everything and stops. On success
    ''' it also sends the osnovneinformacije command. The stream from each step is disposed before
    ''' the next one is built.
    ''' </summary>
    Private Sub InicijalizacijaTringUredjaja()
        Dim ms As Stream = Nothing, sErr As String = ""
        ' The server and port come straight from the text boxes, so values that have been typed
        ' but not saved are used.
        cTring = New classTringXML(txtOUT.Text, txtIN.Text)
        If gTRINGSign = "" Then
            ms = cTring.Inicijalizacija()
            cTring.PosaljiServeru(ms, sErr)
            If Not String.IsNullOrEmpty(sErr) Then
                If ms IsNot Nothing Then ms.Dispose()
                ms = cTring.Inicijalizacija2()
                cTring.PosaljiServeru(ms, sErr)
                If Not String.IsNullOrEmpty(sErr) Then
                    WarningMessage("Došlo je do greške prilikom inicijalizacije Tring uređaja!" & vbNewLine & sErr)
                    If ms IsNot Nothing Then ms.Dispose()
                    cTring.Dispose()
                    Exit Sub
                End If
            End If
            If ms IsNot Nothing Then ms.Dispose()
            ms = cTring.osnovneinformacije()
            cTring.PosaljiServeru(ms, sErr)
            If ms IsNot Nothing Then ms.Dispose()
        End If
        cTring.Dispose()
    End Sub

    ''' <summary>
    ''' Builds the periodic report from the date editors on the form. All _TRING commands follow the
    ''' same order: check gTRINGSign, build the command stream, send it with PosaljiServeru, report
    ''' sErr, then dispose the stream and the helper.
    ''' </summary>
    Private Sub PeriodicniIzvjestaj_TRING()
        'Ako nema inicijalizacija onda moramo da obustavimo proceduru
        If gTRINGSign = "" Then
            WarningMessage("Prvo snimite postavke uređaja!")
            Exit Sub
        End If
        Dim ms As Stream = Nothing, sErr As String = ""
        cTring = New classTringXML(txtOUT.Text, txtIN.Text)
        ms = cTring.stampatiperiodicniizvjestaj(dePeriodicniOd.EditValue, dePeriodicniDo.EditValue)
        cTring.PosaljiServeru(ms, sErr)
        If Not String.IsNullOrEmpty(sErr) Then
            ErrorMessage("Došlo je do greške prilikom štampanja periodičnog izvještaja." & vbNewLine & sErr)
        End If
        If ms IsNot Nothing Then
            ms.Dispose()
        End If
        cTring.Dispose()

    End Sub
    ''' <summary>
    ''' Sends the X (state snapshot) command, which does not close the fiscal day.
    ''' </summary>
    Private Sub PresjekStanja_TRING()
        'Ako nema inicijalizacija onda moramo da obustavimo proceduru
        If gTRINGSign = "" Then
            WarningMessage("Prvo snimite postavke uređaja!")
            Exit Sub
        End If
        Dim ms As Stream = Nothing, sErr As String = ""
        cTring = New classTringXML(txtOUT.Text, txtIN.Text)
        ms = cTring.stampatipresjekstanja
        cTring.PosaljiServeru(ms, sErr)
        If Not String.IsNullOrEmpty(sErr) Then
            ErrorMessage("Došlo je do greške prilikom štampanja presjeka stanja (X)." & vbNewLine & sErr)
        End If
        If ms IsNot Nothing Then
            ms.Dispose()
        End If
        cTring.Dispose()

    End Sub
    ''' <summary>
    ''' Sends the Z command; btnDnevni_Click has already asked for confirmation before this runs.
    ''' </summary>
    Private Sub DnevniIzvjestaj_TRING()
        'Ako nema inicijalizacija onda moramo da obustavimo proceduru
        If gTRINGSign = "" Then
            WarningMessage("Prvo snimite postavke uređaja!")
            Exit Sub
        End If
        Dim ms As Stream = Nothing, sErr As String = ""
        cTring = New classTringXML(txtOUT.Text, txtIN.Text)
        ms = cTring.stampatidnevniizvjestaj
        cTring.PosaljiServeru(ms, sErr)
        If Not String.IsNullOrEmpty(sErr) Then
            ErrorMessage("Došlo je do greške prilikom štampanja dnevnog izvještaja (Z)." & vbNewLine & sErr)
        End If
        If ms IsNot Nothing Then
            ms.Dispose()
        End If
        cTring.Dispose()


    End Sub
    ''' <summary>
    ''' Prints NEFISKALNITEST as a non-fiscal document to check the connection.
    ''' </summary>
    Private Sub Test_TRING()
        'Ako nema inicijalizacija onda moramo da obustavimo proceduru
        If gTRINGSign = "" Then
            WarningMessage("Prvo snimite postavke uređaja!")
            Exit Sub
        End If
        Dim ms As Stream = Nothing, sErr As String = ""
        cTring = New classTringXML(txtOUT.Text, txtIN.Text)
        ms = cTring.stampatinefiskalnidokument(NEFISKALNITEST)
        cTring.PosaljiServeru(ms, sErr)
        If Not String.IsNullOrEmpty(sErr) Then
            ErrorMessage("Došlo je do greške prilikom štampanja nefiskalnog teksta." & vbNewLine & sErr)
        End If
        If ms IsNot Nothing Then
            ms.Dispose()
        End If
        cTring.Dispose()
    End Sub
    Private Sub UnosNovca_TRING()
        'Ako nema inicijalizacija onda moramo da obustavimo proceduru
        If gTRINGSign = "" Then
            WarningMessage("Prvo snimite postavke uređaja!")
            Exit Sub
        End If

        Dim ms As Stream = Nothing, sErr As String = ""
        cTring = New classTringXML(txtOUT.Text, txtIN.Text)
        ' The sign chooses the command: a positive amount goes to unosnovca, and a negative one
        ' goes to povratnovca as its absolute value. For example, -13 becomes a 13.0 withdrawal.
        Dim dx As Double = -1, onCommand As Boolean = True
        Try
            dx = Double.Parse(unosNovca)
        Catch ex As Exception
            dx = 0
        End Try
        If dx <> 0 Then
            If dx < 0 Then onCommand = False
            If onCommand Then
                ms = cTring.unosnovca(dx)
            Else
                ms = cTring.povratnovca(Math.Abs(dx))
            End If
            cTring.PosaljiServeru(ms, sErr)
            If Not String.IsNullOrEmpty(sErr) Then
                ErrorMessage("Došlo je do greške prilikom procedure unosa/povrata novca." & vbNewLine & sErr)
            End If
            If ms IsNot Nothing Then
                ms.Dispose()
            End If
            cTring.Dispose()
            ' Resetting the amount after sending makes sure a later click cannot resend the old
            ' value.
            unosNovca = 0
        End If
    End Sub
    Private Sub btnStampatiDuplikat_Click(sender As Object, e As EventArgs) Handles btnStampatiDuplikat.Click
        Dim ms As Stream = Nothing, sErr As String = ""
        ' One Tring helper is made up front for driver 0 and shared by every duplicate branch,
        ' then disposed at the end of the method.
        If rgPrinteri.EditValue = 0 Then
            cTring = New classTringXML(txtOUT.Text, txtIN.Text)
        End If
        ' rgDuplikati picks the document type: 0 is a fiscal receipt (BF), 1 a daily report (DI)
        ' and 2 a returned receipt (RF). The number is taken from txtBroj.
        Select Case rgDuplikati.SelectedIndex
            Case 0  'Fiskalni racun
                If String.IsNullOrEmpty(txtBroj.Text) Then
                    WarningMessage("Unesite broj Fiskalnog računa (BF) za koji želite štampati duplikat!")
                    ' Exit Select leaves only the innermost Select, so control still reaches the
                    ' stream and helper cleanup at the end.
                    Exit Select
                Else    'provjeri da li je komanda online
                    Select Case rgPrinteri.EditValue
                        Case 0  'Tring
                            If gTRINGSign = "" Then
                                WarningMessage("Prvo snimite postavke printera. Zatvorite ovaj prozor pa pokušajte ponovo.")
                                ' The warning asks the user to save the settings, because a saved
                                ' driver 0 is what starts the device initialisation.
                                Exit Select
                            End If
                            ms = cTring.StampatiDuplikatFiskalnogRacuna30(txtBroj.Text)
                            cTring.PosaljiServeru(ms, sErr)
                            If Not String.IsNullOrEmpty(sErr) Then
                                WarningMessage(sErr)
                                Exit Select
                            End If
                        Case 1  'Peldetix
                            cPeldetix = New classPeldetixXML(txtOUT.Text)
                            cPeldetix.DuplikatRacun(txtBroj.Text)
                            cPeldetix.Dispose()
                        Case 2  'NSC
                            ' CInt throws on non-numeric text, and the Catch turns that into a
                            ' warning instead of sending a command.
                            Dim nBrojBF As Integer
                            Try
                                nBrojBF = CInt(txtBroj.Text)
                            Catch ex As Exception
                                WarningMessage("Unesite broj Fiskalnog računa (BF) za koji želite štampati duplikat!")
                                Exit Select
                            End Try
                            cNSC = New classNSCtxt
                            ' CInt needs txtBroj to hold numeric text. The Tring, Peldetix and ERP
                            ' paths pass the text unchanged.
                            cNSC.PrintajDuplikatRacuna_Firmware314(nBrojBF, sErr)
                            cNSC.Dispose()
                            If sErr <> "" Then ErrorMessage(sErr)
                        Case 3  'ERP Consulting
                            cERP = New classERPTXT()
                            cERP.PrintDuplikataRaznih("P", txtBroj.Text, sErr)
                            If Not String.IsNullOrEmpty(sErr) Then
                                WarningMessage(sErr)
                            End If
                            cERP.Dispose()
                        Case 4  'FIS-Link RS
                        Case 5  'F-Link RS
                        Case 6  'Peldetix HCP
                        Case 8  'Config
                            ' Driver 8 checks the number in the same way as driver 2 before
                            ' calling classConfig.
                            Dim nBrojBF As Integer
                            Try
                                nBrojBF = CInt(txtBroj.Text)
                            Catch ex As Exception
                                WarningMessage("Unesite broj Fiskalnog računa (BF) za koji želite štampati duplikat!")
                                Exit Select
                            End Try
                            cConfig = New classConfig
                            cConfig.PrintajDuplikatRacuna(nBrojBF, sErr)
                            cConfig.Dispose()
                            If sErr <> "" Then ErrorMessage(sErr)
                    End Select
                End If
            ' Duplicates of daily reports are handled only for drivers 0, 1, 3 and 8.
            Case 1  'Dnevni Izvjestaj
                Select Case rgPrinteri.EditValue
                    Case 0  'Tring
                        If gTRINGSign = "" Then
                            WarningMessage("Prvo snimite postavke printera. Zatvorite ovaj prozor pa pokušajte ponovo.")
                            Exit Select
                        End If
                        If String.IsNullOrEmpty(txtBroj.Text) Then
                            WarningMessage("Unesite broj Dnevnog Izvještaja za koji želite štampati duplikat!")
                            Exit Select
                        Else
                            ms = cTring.StampatiDuplikatDnevnogIzvjestaja30(txtBroj.Text)
                            cTring.PosaljiServeru(ms, sErr)
                            If Not String.IsNullOrEmpty(sErr) Then
                                WarningMessage(sErr)
                            End If
                        End If
                    Case 1  'Peldetix
                        If String.IsNullOrEmpty(txtBroj.Text) Then
                            WarningMessage("Unesite broj Dnevnog Izvještaja za koji želite štampati duplikat!")
                            ' Exit Sub skips the cleanup at the end, which is harmless here
                            ' because with driver 1 no stream or Tring helper was created.
                            Exit Sub
                        Else
                            cPeldetix = New classPeldetixXML(txtOUT.Text)
                            cPeldetix.DuplikatIzvjesca(txtBroj.Text)
                            cPeldetix.Dispose()
                        End If
                    Case 2  'NSC
                    Case 3  'ERP Consulting
                        If String.IsNullOrEmpty(txtBroj.Text) Then
                            WarningMessage("Unesite broj Dnevnog Izvještaja za koji želite štampati duplikat!")
                            Exit Sub
                        Else
                            cERP = New classERPTXT()
                            cERP.PrintDuplikataRaznih("Z", txtBroj.Text, sErr)
                            If Not String.IsNullOrEmpty(sErr) Then
                                WarningMessage(sErr)
                            End If
                            cERP.Dispose()
                        End If
                    Case 4  'FIS-Link RS
                    Case 5  'F-Link RS
                    Case 6  'Peldetix HCP
                    Case 8  'Config
                        Dim nBrojDI As Integer
                        Try
                            nBrojDI = CInt(txtBroj.Text)
                        Catch ex As Exception
                            WarningMessage("Unesite broj Dnevnog Izvještaja za koji želite štampati duplikat!")
                            Exit Select
                        End Try
                        cConfig = New classConfig
                        cConfig.PrintajDuplikatDnevnogIzvjestaja(nBrojDI, sErr)
                        cConfig.Dispose()
                        If sErr <> "" Then ErrorMessage(sErr)
                End Select
            ' Returned receipts follow the fiscal-receipt branch, using the RF-specific commands
            ' and "R" for classERPTXT.
            Case 2  'Reklamirani fiskalni racun
                If String.IsNullOrEmpty(txtBroj.Text) Then
                    WarningMessage("Unesite broj reklamiranog fiskalnog računa (RF) za koji želite štampati duplikat!")
                    Exit Select
                Else    'provjeri da li je komanda online
                    Select Case rgPrinteri.EditValue
                        Case 0  'Tring
                            If gTRINGSign = "" Then
                                WarningMessage("Prvo snimite postavke printera. Zatvorite ovaj prozor pa pokušajte ponovo.")
                                Exit Select
                            End If
                            ms = cTring.StampatiDuplikatReklamiranogRacuna30(txtBroj.Text)
                            cTring.PosaljiServeru(ms, sErr)
                            If Not String.IsNullOrEmpty(sErr) Then
                                WarningMessage(sErr)
                                Exit Select
                            End If
                        Case 1  'Peldetix
                            cPeldetix = New classPeldetixXML(txtOUT.Text)
                            cPeldetix.DuplicatReklamiranog(txtBroj.Text)
                            cPeldetix.Dispose()
                        Case 2  'NSC
                            Dim nBrojRF As Integer
                            Try
                                nBrojRF = CInt(txtBroj.Text)
                            Catch ex As Exception
                                WarningMessage("Unesite broj reklamiranog fiskalnog računa (RF) za koji želite štampati duplikat!")
                                Exit Select
                            End Try
                            cNSC = New classNSCtxt
                            cNSC.PrintajDuplikatReklamiranogRacuna_Firmware314(nBrojRF, sErr)
                            cNSC.Dispose()
                            If sErr <> "" Then ErrorMessage(sErr)
                        Case 3  'ERP Consulting
                            cERP = New classERPTXT()
                            cERP.PrintDuplikataRaznih("R", txtBroj.Text, sErr)
                            If Not String.IsNullOrEmpty(sErr) Then
                                WarningMessage(sErr)
                            End If
                            cERP.Dispose()
                        Case 4  'FIS-Link RS
                        Case 5  'F-Link RS
                        Case 6  'Peldetix HCP
                        Case 8  'Config
                            Dim nBrojRF As Integer
                            Try
                                nBrojRF = CInt(txtBroj.Text)
                            Catch ex As Exception
                                WarningMessage("Unesite broj reklamiranog fiskalnog računa (RF) za koji želite štampati duplikat!")
                                Exit Select
                            End Try
                            cConfig = New classConfig
                            cConfig.PrintajDuplikatReklamiranogRacuna(nBrojRF, sErr)
                            cConfig.Dispose()
                            If sErr <> "" Then ErrorMessage(sErr)
                    End Select
                End If

        End Select
        ' Cleanup runs after every branch that ends with Exit Select. Only driver 0 creates either
        ' a stream or the shared helper.
        If ms IsNot Nothing Then
            ms.Dispose()
        End If
        If rgPrinteri.EditValue = 0 Then
            ' The Tring object created for driver 0 is disposed here.
            cTring.Dispose()
        End If

    End Sub

#End Region

#Region "Peldetix"
    ''' <summary>
    ''' Each _PELDETIX method builds classPeldetixXML on the output folder, runs one command and
    ''' disposes it.
    ''' </summary>
    Private Sub PeriodicniIzvjestaj_PELDETIX(ByVal odDat As DateTime, ByVal doDat As DateTime)
        cPeldetix = New classPeldetixXML(txtOUT.Text)
        cPeldetix.Periodicni(odDat, doDat)
        cPeldetix.Dispose()
    End Sub
    ''' <summary>
    ''' The state snapshot calls Dnevni, while the daily Z report below calls NulDnevni.
    ''' </summary>
    Private Sub PresjekStanja_PELDETIX()
        cPeldetix = New classPeldetixXML(txtOUT.Text)
        cPeldetix.Dnevni()
        cPeldetix.Dispose()
    End Sub
    Private Sub DnevniIzvjestaj_PELDETIX()
        cPeldetix = New classPeldetixXML(txtOUT.Text)
        cPeldetix.NulDnevni()
        cPeldetix.Dispose()
    End Sub
    Private Sub Test_PELDETIX()
        cPeldetix = New classPeldetixXML(txtOUT.Text)
        cPeldetix.NefiskalniTekst(NEFISKALNITEST)
        cPeldetix.Dispose()
    End Sub
    ''' <summary>
    ''' CashIn gets positive amounts, and CashOut gets negative ones with their sign kept.
    ''' </summary>
    Private Sub UnosNovca_PELDETIX()
        Dim dx As Double = -1, onCommand As Boolean = True
        Try
            dx = Double.Parse(unosNovca)
        Catch ex As Exception
            dx = 0
        End Try
        If dx <> 0 Then
            If dx < 0 Then onCommand = False
            cPeldetix = New classPeldetixXML(txtOUT.Text)
            If onCommand Then
                cPeldetix.CashIn(dx)
            Else
                cPeldetix.CashOut(dx)
            End If
            cPeldetix.Dispose()
            unosNovca = 0
        End If

    End Sub
#End Region

#Region "NSC"

    ''' <summary>
    ''' Converts both dates to six-character ddMMyy strings. A one-digit day or month gets a leading
    ''' zero, and a four-digit year keeps its last two digits.
    ''' </summary>
    Private Sub PeriodicniIzvjestaj_NSC(ByVal odDat As DateTime, ByVal doDat As DateTime)
        cNSC = New classNSCtxt
        Dim sErr As String = String.Empty

        'Konvertuj OD u format ddMMyy
        Dim odStr As String, doStr As String, dDD As String, mMM As String, yYY As String
        dDD = DateAndTime.Day(odDat).ToString
        If dDD.Length = 1 Then dDD = "0" & dDD
        mMM = Month(odDat).ToString
        If mMM.Length = 1 Then mMM = "0" & mMM
        yYY = Year(odDat).ToString
        If yYY.Length = 4 Then yYY = yYY.Substring(2)
        odStr = dDD & mMM & yYY

        dDD = DateAndTime.Day(doDat).ToString
        If dDD.Length = 1 Then dDD = "0" & dDD
        mMM = Month(doDat).ToString
        If mMM.Length = 1 Then mMM = "0" & mMM
        yYY = Year(doDat).ToString
        If yYY.Length = 4 Then yYY = yYY.Substring(2)
        doStr = dDD & mMM & yYY

        cNSC.PeriodicniIzvjestaj(txtOUT.Text, odStr, doStr, sErr)
        cNSC.Dispose()
        If sErr <> "" Then ErrorMessage(sErr)
    End Sub

    ''' <summary>
    ''' Dnevni_ili_PresjekStanja takes the mode as a number: 2 for this state snapshot and 0 for the
    ''' daily report below.
    ''' </summary>
    Private Sub PresjekStanja_NSC()
        cNSC = New classNSCtxt
        Dim sErr As String = String.Empty
        cNSC.Dnevni_ili_PresjekStanja(txtOUT.Text, 2, sErr)
        cNSC.Dispose()
        If sErr <> "" Then ErrorMessage(sErr)
    End Sub
    Private Sub DnevniIzvjestaj_NSC()
        cNSC = New classNSCtxt
        Dim sErr As String = String.Empty
        cNSC.Dnevni_ili_PresjekStanja(txtOUT.Text, 0, sErr)
        If sErr <> "" Then ErrorMessage(sErr)
        cNSC.Dispose()
    End Sub
    Private Sub Test_NSC()
        cNSC = New classNSCtxt
        Dim sErr As String = ""
        cNSC.NefiskalniTekst(txtOUT.Text, NEFISKALNITEST, sErr)
        cNSC.Dispose()
        If sErr <> "" Then ErrorMessage(sErr)

    End Sub
    ''' <summary>
    ''' The signed amount goes to CashIn unchanged, so any handling of a negative value belongs to
    ''' classNSCtxt.
    ''' </summary>
    Private Sub UnosNovca_NSC()
        Dim dx As Double = -1, sErr As String
        Try
            dx = Double.Parse(unosNovca)
        Catch ex As Exception
            dx = 0
        End Try
        If dx <> 0 Then
            cNSC = New classNSCtxt
            sErr = ""
            cNSC.CashIn(txtOUT.Text, dx, sErr)
            cNSC.Dispose()
            If sErr <> "" Then ErrorMessage(sErr)
            unosNovca = 0
        End If
    End Sub
#End Region

#Region "ERP Consulting"

    ''' <summary>
    ''' Each _ERP method creates classERPTXT, passes it the output folder and shows any error
    ''' written to sErr.
    ''' </summary>
    Private Sub PeriodicniIzvjestaj_ERP(ByVal odDat As DateTime, ByVal doDat As DateTime)
        cERP = New classERPTXT()
        Dim sErr As String = String.Empty
        cERP.PeriodinoIzvjesce(txtOUT.Text, odDat, doDat, sErr)
        If sErr <> "" Then ErrorMessage(sErr)
        cERP.Dispose()
    End Sub
    Private Sub PresjekStanja_ERP()
        cERP = New classERPTXT()
        Dim sErr As String = String.Empty
        cERP.PresjekStanja(txtOUT.Text, sErr)
        cERP.Dispose()
        If sErr <> "" Then ErrorMessage(sErr)
    End Sub
    Private Sub DnevniIzvjestaj_ERP()
        cERP = New classERPTXT()
        Dim sErr As String = String.Empty
        cERP.DnevniIzvjestaj(txtOUT.Text, sErr)
        cERP.Dispose()
        If sErr <> "" Then ErrorMessage(sErr)
    End Sub
    Private Sub Test_ERP()
        cERP = New classERPTXT()
        Dim sErr As String = String.Empty
        ' The last argument is passed as False to NefiskalniTekst.
        cERP.NefiskalniTekst(txtOUT.Text, NEFISKALNITEST, sErr, False)
        cERP.Dispose()
        If sErr <> "" Then ErrorMessage(sErr)

    End Sub
    ''' <summary>
    ''' CashIn_Out gets the signed amount, and classERPTXT chooses between deposit and withdrawal.
    ''' </summary>
    Private Sub UnosNovca_ERP()
        Dim dx As Double = -1, sErr As String
        Try
            dx = Double.Parse(unosNovca)
        Catch ex As Exception
            dx = 0
        End Try
        If dx <> 0 Then
            cERP = New classERPTXT()
            sErr = String.Empty
            cERP.CashIn_Out(txtOUT.Text, dx, sErr)
            cERP.Dispose()
            If sErr <> "" Then ErrorMessage(sErr)
            unosNovca = 0
        End If
    End Sub
#End Region

#Region "FIS-Link"
    Private Sub PeriodicniIzvjestaj_FIS()

    End Sub
    ''' <summary>
    ''' Sends the command line "80" as a CSV file through SlanjeKomande_Metalink.
    ''' </summary>
    Private Sub PresjekStanja_FIS()
        Dim par1 As String = "80", par2 As String = ""
        Dim sErr As String = String.Empty
        SlanjeKomande_Metalink(par1, par2, sErr)
    End Sub
    ''' <summary>
    ''' Sends two command lines, "90" and "140", in one CSV file.
    ''' </summary>
    Private Sub DnevniIzvjestaj_FIS()
        Dim par1 As String = "90", par2 As String = "140"
        Dim sErr As String = String.Empty
        SlanjeKomande_Metalink(par1, par2, sErr)
    End Sub
    Private Sub Test_FIS()

    End Sub

    Private Sub UnosNovca_FIS()

    End Sub

    ''' <summary>
    ''' Writes up to two command lines to CMD_1.csv in the temp folder, then moves that file into
    ''' txtOUT.Text, which must end with a separator. An empty parameter writes no line.
    ''' </summary>
    Friend Sub SlanjeKomande_Metalink(ByVal par1 As String, ByVal par2 As String, Optional ByRef OdgovorFajl As String = "")

        Dim cmdFile As String = Path.GetTempPath & "CMD_1.csv"
        'Ako postoji fajl kojeg je u temp folderu ostavila neka aplikacija, obrisati ga
        If File.Exists(cmdFile) Then File.Delete(cmdFile)
        Dim sw As StreamWriter, nFile As FileStream

        Try
            nFile = New FileStream(cmdFile, FileMode.Create, FileAccess.ReadWrite, FileShare.ReadWrite)
            sw = New StreamWriter(nFile, System.Text.Encoding.Default)
        Catch ex As Exception
            ErrorMessage("Imate problem sa pisanjem u TEMP Folder na vašem računaru. " &
                         "Pitajte sistem administratora da vam omogući pisanje u TEMP folder na računaru." & vbNewLine &
                         "Dalje štampanje računa iz programa nije moguće po odabranom sistemu.")
            Exit Sub
        End Try
        If par1 <> "" Then
            ' A line starting "10," has the rest of its text wrapped in quotes, so "10,abc"
            ' becomes 10,"abc". A line starting "20," is treated the same way below.
            If par1.StartsWith("10,") Then par1 = "10,""" & par1.Substring(3) & """"
            sw.WriteLine(par1)
            sw.Flush()
        End If
        If par2 <> "" Then
            If par2.StartsWith("20,") Then par2 = "20,""" & par2.Substring(3) & """"
            sw.WriteLine(par2)
            sw.Flush()
        End If
        ' Both the writer and the stream are closed before the move, because File.Move needs the
        ' file to be released.
        If sw IsNot Nothing Then sw.Close()
        If nFile IsNot Nothing Then
            nFile.Close()
            nFile.Dispose()
        End If
        Dim cmdFileOnDrive As String = txtOUT.Text & "CMD_1.csv"
        Dim strProdavnica As String = "CMD_"
        ' If CMD_1.csv is still waiting in the output folder, the loop tries CMD_2.csv up to
        ' CMD_500.csv and stops at the first free name. OdgovorFajl gets that name, but is left as
        ' passed when CMD_1.csv is free.
        If File.Exists(cmdFileOnDrive) Then
            For i As Integer = 2 To 500
                cmdFileOnDrive = txtOUT.Text & strProdavnica & i & ".csv"
                OdgovorFajl = cmdFileOnDrive
                If Not File.Exists(cmdFileOnDrive) Then Exit For
            Next
        End If
        File.Move(cmdFile, cmdFileOnDrive)

    End Sub

#End Region

#Region "F-Link"
    ''' <summary>
    ''' Builds the from and to dates as ddMMyy strings. The year string from Year is cut after its
    ''' first two characters, which assumes a four-digit year. The first line sets a header text,
    ''' and the second sends the "6" periodic-report command with both dates.
    ''' </summary>
    Private Sub PeriodicniIzvjestaj_FLINK()
        Dim dan As String = DateAndTime.Day(dePeriodicniOd.EditValue).ToString
        If dan.Length = 1 Then dan = "0" & dan
        Dim mjesec As String = Month(dePeriodicniOd.EditValue).ToString
        If mjesec.Length = 1 Then mjesec = "0" & mjesec
        Dim godina As String = Year(dePeriodicniOd.EditValue).ToString
        godina = godina.Substring(2)
        Dim par As String = dan & mjesec & godina

        dan = DateAndTime.Day(dePeriodicniDo.EditValue).ToString
        If dan.Length = 1 Then dan = "0" & dan
        mjesec = Month(dePeriodicniDo.EditValue).ToString
        If mjesec.Length = 1 Then mjesec = "0" & mjesec
        godina = Year(dePeriodicniDo.EditValue).ToString
        godina = godina.Substring(2)
        Dim par1 = dan & mjesec & godina
        Dim par2 = "E,1,______,_,__;" & "Štampa periodični;" & "F-Link lorneTra doo.;"
        Dim par3 As String = "R,1,______,_,__;" & "6;" & par & ";" & par1 & ";"
        Dim sErr As String = String.Empty
        SlanjeKomande_FLink(par2, par3, sErr)

    End Sub
    ''' <summary>
    ''' Sends a header line followed by the X state-snapshot command line.
    ''' </summary>
    Private Sub PresjekStanja_FLINK()
        Dim par1 = "E,1,______,_,__;" & "PRESJEK STANJA;" & "F-Link lorneTra doo.;"
        Dim par2 As String = "X,1,______,_,__;"
        Dim sErr As String = String.Empty
        SlanjeKomande_FLink(par1, par2, sErr)


    End Sub
    ''' <summary>
    ''' Sends a header line followed by the Z daily-report line.
    ''' </summary>
    Private Sub DnevniIzvjestaj_FLINK()
        Dim par1 = "E,1,______,_,__;" & "Dnevni izvjestaj;" & "F-Link lorneTra doo.;"
        Dim par2 As String = "Z,1,______,_,__;"
        Dim sErr As String = String.Empty
        SlanjeKomande_FLink(par1, par2, sErr)

    End Sub
    Private Sub Test_FLINK()

    End Sub

    ''' <summary>
    ''' Formats the amount as whole units, a dot and a two-digit fraction. If PripremiBroj returns
    ''' 13 and 0, iznos is "13.00"; a fraction of 5 would be padded to "05". The sign of the
    ''' original amount, kept in db, picks the command: "0;" for a deposit and "1;" for a
    ''' withdrawal.
    ''' </summary>
    Private Sub UnosNovca_FLINK()
        Dim dx As Double = -1, novacA As Integer = 0, aFraction As Integer = 0, decimale As String = "", iznos As String = ""
        Try
            dx = Double.Parse(unosNovca)
        Catch ex As Exception
            dx = 0
        End Try
        If dx <> 0 Then
            Dim db As Decimal = dx
            dx = Math.Abs(dx)
            ' FormatNumber rounds to two decimals before the amount is split into whole and
            ' fractional parts.
            dx = FormatNumber(dx, 2)
            PripremiBroj(dx, novacA, aFraction, 100)

            decimale = "00"
            If aFraction <> 0 Then
                decimale = aFraction.ToString
                If decimale.Length < 2 Then
                    decimale = Strings.Left("00", 2 - decimale.Length) & decimale
                End If
            End If
            iznos = novacA & "." & decimale

            Dim par1 As String, par2 As String, ss As String
            If db < 0 Then  'Povrat
                par1 = "I,1,______,_,__;" & "1;" & iznos & ";"
                par2 = ""
                ss = ""
                SlanjeKomande_FLink(par1, par2, ss)
            Else
                par1 = "I,1,______,_,__;" & "0;" & iznos & ";"
                par2 = ""
                ss = ""
                SlanjeKomande_FLink(par1, par2, ss)
            End If
            unosNovca = 0
        End If

    End Sub

    ''' <summary>
    ''' Writes up to two lines to Komande.INP in the temp folder, copies it over any existing
    ''' Komande.INP in txtOUT.Text, then deletes the temp copy. OdgovorFajl always gets the
    ''' destination path.
    ''' </summary>
    Friend Sub SlanjeKomande_FLink(ByVal par1 As String, ByVal par2 As String, Optional ByRef OdgovorFajl As String = "")

        Dim cmdFile As String = Path.GetTempPath & "Komande.INP"
        'Ako postoji fajl kojeg je u temp folderu ostavila neka aplikacija, obrisati ga
        If File.Exists(cmdFile) Then File.Delete(cmdFile)
        Dim sw As StreamWriter, nFile As FileStream

        Try
            nFile = New FileStream(cmdFile, FileMode.Create, FileAccess.ReadWrite, FileShare.ReadWrite)
            sw = New StreamWriter(nFile, System.Text.Encoding.Default)
        Catch ex As Exception
            ErrorMessage("Imate problem sa pisanjem u TEMP Folder na vašem računaru. " &
                         "Pitajte sistem administratora da vam omogući pisanje u TEMP folder na računaru." & vbNewLine &
                         "Dalje štampanje računa iz programa nije moguće po odabranom sistemu.")
            Exit Sub
        End Try
        If par1 <> "" Then
            sw.WriteLine(par1)
            sw.Flush()
        End If
        If par2 <> "" Then
            sw.WriteLine(par2)
            sw.Flush()
        End If
        If sw IsNot Nothing Then sw.Close()
        If nFile IsNot Nothing Then
            nFile.Close()
            nFile.Dispose()
        End If
        Dim cmdFileOnDrive As String = txtOUT.Text & "Komande.INP"
        OdgovorFajl = cmdFileOnDrive
        ' Overwrite is set to true, so an unread command file in the output folder is replaced
        ' rather than kept.
        File.Copy(cmdFile, cmdFileOnDrive, True)
        File.Delete(cmdFile)

    End Sub

#End Region

#Region "HCP"
    ''' <summary>
    ''' Builds ddMMyy strings the same way as the _NSC version and passes them to
    ''' classHCPxml.PeriodicniIzvjestaj.
    ''' </summary>
    Private Sub PeriodicniIzvjestaj_HCP(ByVal odDat As DateTime, ByVal doDat As DateTime)
        'Konvertuj OD u format ddMMyy
        Dim odStr As String, doStr As String, dDD As String, mMM As String, yYY As String
        dDD = DateAndTime.Day(odDat).ToString
        If dDD.Length = 1 Then dDD = "0" & dDD
        mMM = Month(odDat).ToString
        If mMM.Length = 1 Then mMM = "0" & mMM
        yYY = Year(odDat).ToString
        If yYY.Length = 4 Then yYY = yYY.Substring(2)
        odStr = dDD & mMM & yYY

        dDD = DateAndTime.Day(doDat).ToString
        If dDD.Length = 1 Then dDD = "0" & dDD
        mMM = Month(doDat).ToString
        If mMM.Length = 1 Then mMM = "0" & mMM
        yYY = Year(doDat).ToString
        If yYY.Length = 4 Then yYY = yYY.Substring(2)
        doStr = dDD & mMM & yYY

        cHCP = New classHCPxml(txtOUT.Text)
        cHCP.PeriodicniIzvjestaj(odStr, doStr)
        cHCP.Dispose()
    End Sub
    Private Sub PresjekStanja_HCP()
        ' The classHCPxml constructor that takes a command name, an amount and a folder runs the
        ' command itself, so the object is only disposed afterwards.
        cHCP = New classHCPxml("X", Nothing, txtOUT.Text)
        cHCP.Dispose()
    End Sub
    Private Sub DnevniIzvjestaj_HCP()
        cHCP = New classHCPxml("Z", Nothing, txtOUT.Text)
        cHCP.Dispose()
    End Sub
    Private Sub Test_HCP()
        cHCP = New classHCPxml("TEST", Nothing, txtOUT.Text)
        cHCP.Dispose()
    End Sub

    ''' <summary>
    ''' A positive amount is sent as CASH_IN, and a negative one as CASH_OUT with its absolute
    ''' value, so -20 is sent as CASH_OUT 20.
    ''' </summary>
    Private Sub UnosNovca_HCP()
        Dim dx As Double = -1, onCommand As Boolean = True
        Try
            dx = Double.Parse(unosNovca)
        Catch ex As Exception
            dx = 0
        End Try
        If dx <> 0 Then
            If dx < 0 Then onCommand = False
            If onCommand Then
                cHCP = New classHCPxml("CASH_IN", dx, txtOUT.Text)
            Else
                cHCP = New classHCPxml("CASH_OUT", Math.Abs(dx), txtOUT.Text)
            End If
            cHCP.Dispose()
            unosNovca = 0
        End If

    End Sub
#End Region

#Region "Config"

    ''' <summary>
    ''' Sends a range of start date and time to end date and time. The start time is always 000000.
    ''' If the end date is now or later, the end becomes the current moment; otherwise it is 235959
    ''' of the chosen day. For example, a run at 14:05:09 with an end date still ahead sends
    ''' "000000;140509".
    ''' </summary>
    Private Sub PeriodicniIzvjestaj_Config(ByVal odDat As DateTime, ByVal doDat As DateTime)
        cConfig = New classConfig
        Dim sErr As String = String.Empty

        'Konvertuj OD u format ddMMyy
        Dim odStr As String, doStr As String, dDD As String, mMM As String, yYY As String
        dDD = DateAndTime.Day(odDat).ToString
        If dDD.Length = 1 Then dDD = "0" & dDD
        mMM = Month(odDat).ToString
        If mMM.Length = 1 Then mMM = "0" & mMM
        yYY = Year(odDat).ToString
        If yYY.Length = 4 Then yYY = yYY.Substring(2)
        odStr = dDD & mMM & yYY

        Dim vrijemeOD As String
        If Now <= doDat Then
            ' doDat is moved to now before its ddMMyy string is built, so the end date and the end
            ' time describe the same moment.
            doDat = Now
            vrijemeOD = doDat.ToString("HH:mm:ss")
            vrijemeOD = vrijemeOD.Replace(":", "")
        Else
            vrijemeOD = "235959"
        End If
        vrijemeOD = "000000;" & vrijemeOD


        dDD = DateAndTime.Day(doDat).ToString
        If dDD.Length = 1 Then dDD = "0" & dDD
        mMM = Month(doDat).ToString
        If mMM.Length = 1 Then mMM = "0" & mMM
        yYY = Year(doDat).ToString
        If yYY.Length = 4 Then yYY = yYY.Substring(2)
        doStr = dDD & mMM & yYY

        cConfig.PeriodicniIzvjestaj(txtOUT.Text, odStr, doStr, vrijemeOD, sErr)
        cConfig.Dispose()
        If sErr <> "" Then ErrorMessage(sErr)
    End Sub

    ''' <summary>
    ''' Uses the same mode numbers as the NSC driver: 2 for the state snapshot and 0 for the daily
    ''' report.
    ''' </summary>
    Private Sub PresjekStanja_Config()
        cConfig = New classConfig
        Dim sErr As String = String.Empty
        cConfig.Dnevni_ili_PresjekStanja(txtOUT.Text, 2, sErr)
        cConfig.Dispose()
        If sErr <> "" Then ErrorMessage(sErr)
    End Sub
    Private Sub DnevniIzvjestaj_Config()
        cConfig = New classConfig
        Dim sErr As String = String.Empty
        cConfig.Dnevni_ili_PresjekStanja(txtOUT.Text, 0, sErr)
        If sErr <> "" Then ErrorMessage(sErr)
        cConfig.Dispose()
    End Sub
    Private Sub Test_Config()
        cConfig = New classConfig
        Dim sErr As String = ""
        cConfig.NefiskalniTekst(txtOUT.Text, NEFISKALNITEST, sErr)
        cConfig.Dispose()
        If sErr <> "" Then ErrorMessage(sErr)

    End Sub
    ''' <summary>
    ''' The signed amount goes to classConfig.CashIn, which handles the direction.
    ''' </summary>
    Private Sub UnosNovca_Config()
        Dim dx As Double = -1, sErr As String
        Try
            dx = Double.Parse(unosNovca)
        Catch ex As Exception
            dx = 0
        End Try
        If dx <> 0 Then
            cConfig = New classConfig
            sErr = ""
            cConfig.CashIn(txtOUT.Text, dx, sErr)
            cConfig.Dispose()
            If sErr <> "" Then ErrorMessage(sErr)
            unosNovca = 0
        End If
    End Sub

#End Region

#Region "RS-API"


    ''' <summary>
    ''' Connects with the global settings FiskOutG, FiskInG, apiRSToken and FiskPeldetixModelG
    ''' rather than the form fields, so unsaved edits are not used. It prints four lines of
    ''' NEFISKALNITEST in one direct print.
    ''' </summary>
    Private Sub Test_RsApi()
        Dim cRs As classRSAPI = New classRSAPI(FiskOutG, FiskInG, apiRSToken, FiskPeldetixModelG)
        Dim sErr As String = ""
        Dim ll As List(Of String) = New List(Of String)
        ll.Add(NEFISKALNITEST)
        ll.Add(NEFISKALNITEST)
        ll.Add(NEFISKALNITEST)
        ll.Add(NEFISKALNITEST)
        cRs.DirektnaStampa(ll, sErr)
        If sErr <> "" Then ErrorMessage(sErr)

    End Sub

#End Region

#Region "Duplikati"
    ''' <summary>
    ''' Every duplicate type enables the number field and changes only its label. The label names
    ''' the number btnStampatiDuplikat_Click expects: BF, DI or RF.
    ''' </summary>
    Private Sub rgDuplikati_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgDuplikati.SelectedIndexChanged
        Select Case rgDuplikati.SelectedIndex
            Case 0  'Fiskalni racun
                lblBroj.Enabled = True
                txtBroj.Enabled = True
                lblBroj.Text = "Broj BF:"
            Case 1  'Dnevni Izvjestaj
                lblBroj.Enabled = True
                txtBroj.Enabled = True
                lblBroj.Text = "Broj DI:"
            Case 2  'Reklamirani fiskalni racun
                lblBroj.Enabled = True
                txtBroj.Enabled = True
                lblBroj.Text = "Broj RF:"
        End Select
    End Sub

#End Region
    

End Class
