' Lets the user choose a folder of invoice XML files, shows one grid row per file with vendor,
' invoice number, dates and amounts, and posts the selected rows as general-ledger journal lines.
' Load reads the stored folder and record format for the current direction in myPosiljalac (KUF or
' KIF), fills the lookups and puts the file count in the title. The Browse button runs
' Procesiraj_Pravila, which parses each file in the e-Slog or x-Slog layout chosen by rgVrsta and
' matches its vendor name against the cached posting schemes. Izmjeni and btnSnimiSta_Click let
' the user correct one row in the GCSingle panel. Snimi checks the header and the selection,
' builds up to four ledger lines per invoice from the matched scheme, imports them through
' classGKDnevni.ImportNaloga, passes the posted rows to myCallBack and closes the form.
Imports System.IO
Imports DevExpress.XtraEditors.Controls
Public Class GKImportSyvoza
    ''' <summary>
    ''' Set by the code that opens the form. Snimi invokes it once, after the import, with the
    ''' journal type, number and date, the table of posted invoices, the scanned folder and the
    ''' direction.
    ''' </summary>
    Friend myCallBack As SyvozaDelegat = Nothing

    ''' <summary>
    ''' Callers must set this before the form loads, because the title and the stored folder both
    ''' depend on it.
    ''' </summary>
    Friend myPosiljalac As String = "KUF"
    ''' <summary>
    ''' Starts as True, so option events raised while the constructor and Load set up controls are
    ''' ignored. Load sets it to False as its last step.
    ''' </summary>
    Private isLoading As Boolean = True
    ''' <summary>
    ''' The layout file has a fixed name in the user's Documents folder, so KUF and KIF instances
    ''' share one grid layout. Whether it exists also decides whether LoadUserSettings restores size
    ''' and position.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_GKImportSyvoza_GV.xml"
    ''' <summary>
    ''' Starts empty and is set only when the folder dialog is confirmed. myLocalFolder can also
    ''' come from stored settings. The scan and the callback both use this value.
    ''' </summary>
    Private myPath As String = ""
    ''' <summary>
    ''' Stored folder for the current direction. It preselects the folder dialog and is the folder
    ''' Broj_Datoteka counts files in.
    ''' </summary>
    Private myLocalFolder As String = ""
    ''' <summary>
    ''' Base caption chosen by Resursi. Broj_Datoteka adds the file count to it.
    ''' </summary>
    Private myTitle As String = ""

    ''' <summary>
    ''' The order matters. Broj_Datoteka runs last because it needs myLocalFolder from
    ''' FirSettings_Load and myTitle from Resursi, and both of those read myPosiljalac, which must
    ''' already hold its final value.
    ''' </summary>
    Private Sub GKImportSyvoza_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The guard keeps cboOpcije from acting on values set while the form loads.
        isLoading = True
        '
        FirSettings_Load()
        '
        Resursi()
        '
        PopulateComboOpcije()
        ' Passes True as the first argument of PopulateLookUpVN. The lookup's VM value later
        ' becomes GKM_VN and the journal-type argument of the callback.
        PopulateVN(True)
        PopulateLookUpShema()
        ' The journal date starts as today. Picking a journal type replaces it in
        ' LookUpVN_Validating, and for a past working year it becomes 31 December.
        deDatumNaloga.EditValue = FMDT(Now, DateFormat.ShortDate)
        '
        Broj_Datoteka()
        '
        isLoading = False
        '
    End Sub

    ''' <summary>
    ''' LoadUserSettings runs in the constructor, before Load and before the form is shown, so a
    ''' restored StartPosition can still take effect.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadUserSettings()
    End Sub
    ''' <summary>
    ''' Any value of myPosiljalac other than "KUF" gets the KIF caption. FirSettings_Load,
    ''' FirSettings_Snimi and cm_newShema_Click use the same two-way test.
    ''' </summary>
    Private Sub Resursi()
        '
        'Messages-LR 
        '
        If myPosiljalac = "KUF" Then
            myTitle = "Import e-SLOG KUF"
        Else
            myTitle = "Import e-SLOG KIF"
        End If
        ' Broj_Datoteka overwrites this caption at the end of Load, so the plain title only stays
        ' when no count can be added.
        Me.Text = myTitle
        btnSnimi.Text = LR(16, 0)
        btnIzlaz.Text = LR(15, 0)
        btnSnimiSta.Text = LR(162, 0)     'Snimi
        btnOtkaziSta.Text = LR(15, 0)     'Otkazi
        '
        GCNalog.Text = LR(489, -1)
        lblVN.Text = LR(171, -1) & ":"
        lblBrojNaloga.Text = LR(455, -1) & ":"
        lblDatumNaloga.Text = LR(443, -1) & ":"
        '
        cm_Copy.Text = "Copy Vendor"
        cm_newShema.Text = "Nova Shema"
        '

    End Sub
    ''' <summary>
    ''' Binds the journal-type lookup to the VM and DM columns of the table from classVrsteNaloga.
    ''' VM is the stored value and DM is the text shown.
    ''' </summary>
    Private Sub PopulateVN(ByVal bSamoAktivne As Boolean)
        '
        LookUpVN.Properties.DataSource = classVrsteNaloga.PopulateLookUpVN(bSamoAktivne, False)
        LookUpVN.Properties.ValueMember = "VM"
        LookUpVN.Properties.DisplayMember = "DM"
        ' Each call adds another display column. Load calls this once.
        Dim col As New LookUpColumnInfo("DM", LR(489, -1), 200)
        LookUpVN.Properties.Columns.Add(col)
        '
    End Sub
    ''' <summary>
    ''' The scheme lookup's ValueMember VM is what btnSnimiSta_Click writes back into PRAVILO_ID.
    ''' Snimi then finds the scheme in classGKDnevni.cacheSchema by that value.
    ''' </summary>
    Private Sub PopulateLookUpShema()
        '
        cboPravilo.Properties.DataSource = classGKDnevni.PopulateLookUpShemaAll(True, 1)
        cboPravilo.Properties.ValueMember = "VM"
        cboPravilo.Properties.DisplayMember = "DM"
        Dim col As New LookUpColumnInfo("DM", "", 200)
        cboPravilo.Properties.Columns.Add(col)
        '
    End Sub
    ''' <summary>
    ''' Runs when the journal-type lookup loses focus. Clearing the type blanks both the number and
    ''' the date, while choosing one proposes the next journal number and a date. Any number or date
    ''' typed earlier is overwritten each time.
    ''' </summary>
    Private Sub LookUpVN_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles LookUpVN.Validating
        '
        If LookUpVN.EditValue Is Nothing Then
            txtBrojNaloga.Text = ""
            deDatumNaloga.Text = ""
        Else
            ' The next journal number comes from the chosen journal type.
            txtBrojNaloga.Text = classGKSingle.GetZadnjiNalog(LookUpVN.EditValue)
            ' For a past working year, the date is pinned to 31 December of that year. For 2023
            ' that is "31/12/2023". CDate parses by the current culture, so the month-first form
            ' is tried when day-first fails.
            If gUserGodina < Year(Now) Then
                Try
                    deDatumNaloga.EditValue = FMDT(CDate("31/12/" & CStr(gUserGodina)), DateFormat.ShortDate)
                Catch ex As Exception
                    deDatumNaloga.EditValue = FMDT(CDate("12/31/" & CStr(gUserGodina)), DateFormat.ShortDate)
                End Try
            Else
                ' For the current or a later working year the date is today. Here it is set
                ' through Text, not EditValue.
                deDatumNaloga.Text = FormatDateTime(Now, DateFormat.ShortDate)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Builds an in-memory table of three options for cboOpcije. Its ID values 0, 1 and 2 are what
    ''' cboOpcije_EditValueChanged switches on as text.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        '
        Dim myTable As New DataTable("Opcije")
        '
        myTable.Columns.Add("ID", Type.GetType("System.Int16"))
        ' ID is an Int16 column, and the rows below assign CInt values that the column converts on
        ' assignment.
        myTable.Columns.Add("Naziv", Type.GetType("System.String"))
        '
        Dim myNewRow As DataRow = myTable.NewRow
        '
        myNewRow("ID") = CInt(0)
        myNewRow("Naziv") = LR(61, -1)
        myTable.Rows.Add(myNewRow)
        '
        myNewRow = myTable.NewRow
        myNewRow("ID") = CInt(1)
        myNewRow("Naziv") = LR(62, -1)
        myTable.Rows.Add(myNewRow)
        '
        myNewRow = myTable.NewRow
        myNewRow("ID") = CInt(2)
        myNewRow("Naziv") = "Čitač Strukture XML"
        myTable.Rows.Add(myNewRow)
        '
        cboOpcije.Properties.DataSource = myTable
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"
        Dim col As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(col)
        '
    End Sub

    ''' <summary>
    ''' The combo works as a command menu, not a stored choice. Each pick runs one action and then
    ''' the choice is cleared.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As System.EventArgs) Handles cboOpcije.EditValueChanged
        '
        If isLoading Then Exit Sub
        If cboOpcije.EditValue Is Nothing Then Exit Sub
        '
        Select Case cboOpcije.EditValue.ToString
            ' EditValue is compared as text, so the Int16 ID 0 matches "0".
            Case "0"    'Save
                SaveUserSettings()
            Case "1"    'Reset
                ' Reset may close the form (see DeleteUserSettings), after which only the clearing
                ' of EditValue below still runs.
                DeleteUserSettings()
            Case "2"
                CitacStructure()
        End Select

        ' Clearing the choice lets the same option raise EditValueChanged again. The event this
        ' raises stops at the Nothing check.
        cboOpcije.EditValue = Nothing

    End Sub
    '
    Private Sub LoadUserSettings()
        ' Without the layout file, size and location are not restored either. Deleting the file
        ' therefore resets both.
        If Not System.IO.File.Exists(putDoXML) Then Exit Sub
        ' Try to reload and reset layout
        GControl.ForceInitialize()
        ' ForceInitialize above has to come first so the view and its columns exist before the
        ' saved layout is applied to them.
        GView.RestoreLayoutFromXml(putDoXML)
        '
        Try
            ' Any missing or unreadable setting is swallowed, and the form keeps its designer size
            ' and position.
            Me.StartPosition = CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1, System.Int32)
            '
            Me.ClientSize = New System.Drawing.Size(CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1, System.Int32), CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2, System.Int32))
            '
            Me.Location = New System.Drawing.Point(CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1, Int32), CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2, Int32))
        Catch ex As Exception
        End Try
        '
    End Sub

    ''' <summary>
    ''' Writes the grid layout to putDoXML and three per-user settings whose keys have the form
    ''' UserID|FormName|SettingName. These are the same keys LoadUserSettings reads. Size holds the
    ''' client width and height, and Location holds the X and Y of the window.
    ''' </summary>
    Private Sub SaveUserSettings()
        '
        GView.SaveLayoutToXml(putDoXML)
        '
        Dim us As classUserSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "Size"
        us.Value1 = CType(Me.ClientSize.Width, String)
        us.Value2 = CType(Me.ClientSize.Height, String)
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")
        '
        us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "Location"
        us.Value1 = CType(Me.Location.X, String)
        us.Value2 = CType(Me.Location.Y, String)
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")
        '
        us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "StartUp"
        ' StartUp is always stored as 0. On load it is cast to FormStartPosition, where 0 is
        ' Manual, so the saved Location is used as the window position.
        us.Value1 = CType(0, String)
        us.Value2 = CType(0, String)
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")
        '
    End Sub
    ''' <summary>
    ''' Only the layout file is deleted. The stored size, location and start-up rows stay in the
    ''' user settings but are not read while the file is missing.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If System.IO.File.Exists(putDoXML) Then
            System.IO.File.Delete(putDoXML)
            ' Closing right after deletion makes the next opening start from the designer layout.
            ' If no file exists, the form stays open.
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Lets the user pick any XML file and shows its contents as plain text through MyNotePad, so
    ''' the shape of an unfamiliar file can be inspected before the parsing in Procesiraj_Pravila is
    ''' changed.
    ''' </summary>
    Private Sub CitacStructure()
        '
        Dim myFile As String = ""
        OpenFD.DefaultExt = "xml"
        OpenFD.Filter = "XML Files (*.xml)|*.xml"
        '
        'Fill tu podatke iz XML
        If OpenFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            myFile = OpenFD.FileName
            '
            Dim dsStructure As New System.Data.DataSet
            Dim myItem As String = ""
            ' Every table, column and row value of the chosen file is listed as padded text. This
            ' shows which table and column names ReadXml produces for a new layout.
            dsStructure.ReadXml(myFile)
            Dim myLoop As Integer = 0
            Dim myLoop2 As Integer = 0
            Dim myLoop3 As Integer = 0
            For myLoop = 0 To dsStructure.Tables.Count - 1
                For myLoop3 = 0 To dsStructure.Tables(myLoop).Rows.Count - 1
                    For myLoop2 = 0 To dsStructure.Tables(myLoop).Columns.Count - 1
                        ' Each cell adds one line, so a table with 2 rows and 3 columns gives 6
                        ' lines. Table and column names are padded to 40 characters, row numbers
                        ' to 20 and values to 40, which keeps the fields in columns in a
                        ' fixed-width font.
                        myItem = myItem & "Table: " & (dsStructure.Tables(myLoop).TableName.PadRight(40, CType(" ", Char))) & "Column: " & (dsStructure.Tables(myLoop).Columns(myLoop2).ColumnName.PadRight(40, CType(" ", Char))) & "Row: " & (myLoop3.ToString.PadRight(20)) & "Value: " & (dsStructure.Tables(myLoop).Rows(myLoop3).Item(myLoop2).ToString.PadRight(40)) & vbCrLf
                    Next
                Next
            Next
            MyNotePad(myItem)
        End If
        '
    End Sub

    ''' <summary>
    ''' Browse always shows the folder dialog, because BezPopUp keeps its default of False here.
    ''' </summary>
    Private Sub btnBrowse_Click(sender As System.Object, e As System.EventArgs) Handles btnBrowse.Click
        '
        Procesiraj_Pravila()

    End Sub
    ''' <summary>
    ''' Stores the chosen folder under the KUF or KIF path key and the rgVrsta choice under the
    ''' shared format key. A missing entry is created in FirmaSettings first, then
    ''' SnimiPromjeneFirmaSettings is called for each key.
    ''' </summary>
    Private Sub FirSettings_Snimi()
        '
        If myPosiljalac = "KUF" Then
            If FirmaSettings.Contains(FirmaSettingsEnum.SyvozaPathKUF.ToString) Then
                FirmaSettings(FirmaSettingsEnum.SyvozaPathKUF.ToString).Value1 = myPath
            Else
                ' A new entry gets an empty Value2 and uBazi 0, and its collection key is the same
                ' text as its Naziv, which is what Contains and the indexer look up.
                Dim m As New classFirmaSettings
                m.Naziv = FirmaSettingsEnum.SyvozaPathKUF.ToString
                m.Value1 = myPath
                m.Value2 = ""
                m.uBazi = 0
                FirmaSettings.Add(m, FirmaSettingsEnum.SyvozaPathKUF.ToString)
            End If
            Call SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.SyvozaPathKUF.ToString)
        Else
            If FirmaSettings.Contains(FirmaSettingsEnum.SyvozaPathKIF.ToString) Then
                FirmaSettings(FirmaSettingsEnum.SyvozaPathKIF.ToString).Value1 = myPath
            Else
                Dim m As New classFirmaSettings
                m.Naziv = FirmaSettingsEnum.SyvozaPathKIF.ToString
                m.Value1 = myPath
                m.Value2 = ""
                m.uBazi = 0
                FirmaSettings.Add(m, FirmaSettingsEnum.SyvozaPathKIF.ToString)
            End If
            Call SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.SyvozaPathKIF.ToString)
        End If
        '
        '
        If FirmaSettings.Contains(FirmaSettingsEnum.SyvozaFormatSloga.ToString) Then
            ' The record format is one setting shared by KUF and KIF. The folders are stored
            ' separately per direction.
            FirmaSettings(FirmaSettingsEnum.SyvozaFormatSloga.ToString).Value1 = rgVrsta.EditValue.ToString
        Else
            Dim m As New classFirmaSettings
            m.Naziv = FirmaSettingsEnum.SyvozaFormatSloga.ToString
            ' The radio value is stored as the text "0" or "1", which FirSettings_Load reads back.
            m.Value1 = rgVrsta.EditValue.ToString
            m.Value2 = ""
            m.uBazi = 0
            FirmaSettings.Add(m, FirmaSettingsEnum.SyvozaFormatSloga.ToString)
        End If
        Call SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.SyvozaFormatSloga.ToString)
        '
    End Sub
    ''' <summary>
    ''' Does the reverse of FirSettings_Snimi. A missing path gives an empty folder. A missing
    ''' format gives 0, and any stored format other than "0" selects 1, so an unexpected value gives
    ''' x-Slog.
    ''' </summary>
    Private Sub FirSettings_Load()
        '
        If myPosiljalac = "KUF" Then
            If FirmaSettings.Contains(FirmaSettingsEnum.SyvozaPathKUF.ToString) Then
                myLocalFolder = FirmaSettings(FirmaSettingsEnum.SyvozaPathKUF.ToString).Value1
            Else
                myLocalFolder = ""
            End If
        Else
            If FirmaSettings.Contains(FirmaSettingsEnum.SyvozaPathKIF.ToString) Then
                myLocalFolder = FirmaSettings(FirmaSettingsEnum.SyvozaPathKIF.ToString).Value1
            Else
                myLocalFolder = ""
            End If
        End If
        '
        '
        Dim sFormatSloga As String = "0"
        If FirmaSettings.Contains(FirmaSettingsEnum.SyvozaFormatSloga.ToString) Then
            sFormatSloga = FirmaSettings(FirmaSettingsEnum.SyvozaFormatSloga.ToString).Value1
        Else
            sFormatSloga = "0"
        End If
        If sFormatSloga = "0" Then
            ' Set as a Short. Procesiraj_Pravila compares EditValue with 0 to choose the parser.
            rgVrsta.EditValue = CShort(0)
        Else
            rgVrsta.EditValue = CShort(1)
        End If
        '
    End Sub
    ''' <summary>
    ''' Called only at the end of Load. A later browse to another folder does not change the count
    ''' in the title.
    ''' </summary>
    Private Sub Broj_Datoteka()
        '
        If myLocalFolder <> "" Then
            Try
                Dim myCount As Integer = 0
                ' The title counts only .xml files directly in the folder. A missing or unreadable
                ' folder falls back to the plain title.
                myCount = Directory.GetFiles(myLocalFolder, "*.xml", SearchOption.TopDirectoryOnly).Length
                ' For example, a folder with twelve .xml files gives "Import e-SLOG KUF (12)".
                Me.Text = myTitle & " (" & myCount & ")"
            Catch ex As Exception
                Me.Text = myTitle
            End Try
        Else
            Me.Text = myTitle
        End If
        '
    End Sub
    ''' <summary>
    ''' With BezPopUp, the folder dialog is skipped and the last chosen myPath is rescanned. The
    ''' new-scheme callback uses this so fresh schemes are matched.
    ''' </summary>
    Private Sub Procesiraj_Pravila(Optional ByVal BezPopUp As Boolean = False)
        ' When BezPopUp is True, neither the dialog nor the stored folder setting is touched. Only
        ' the grid is rebuilt from myPath.
        If BezPopUp = False Then
            Try
                ' Any exception from setting the start folder is swallowed, so the dialog still
                ' opens.
                FBD.SelectedPath = myLocalFolder
            Catch
            End Try
            If FBD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                myPath = FBD.SelectedPath
                myLocalFolder = myPath
                ' The folder is stored only after the user confirms the dialog. Cancelling leaves
                ' both the grid and the saved path untouched.
                FirSettings_Snimi()
            Else
                Exit Sub
            End If
        End If
        ' From here on the scan reads only myPath. myLocalFolder only seeds the dialog and the
        ' title count.
        lblPath.Text = myPath
        '
        Dim myFolderInfo As FileSystemInfo
        '
        Dim myTable As New System.Data.DataTable
        myTable.Columns.Add("DATOTEKA", GetType(String))
        myTable.Columns.Add("VENDOR", GetType(String))
        myTable.Columns.Add("RACUN", GetType(String))
        myTable.Columns.Add("DATUM", GetType(Date))
        myTable.Columns.Add("DPO", GetType(Date))
        myTable.Columns.Add("IZNOS", GetType(Decimal))
        myTable.Columns.Add("OSNOVICA", GetType(Decimal))
        myTable.Columns.Add("PDV", GetType(Decimal))
        myTable.Columns.Add("PRAVILO", GetType(String))
        myTable.Columns.Add("PRAVILO_ID", GetType(Integer))
        myTable.Columns.Add("NAPOMENA", GetType(String))
        '
        Dim myNewRow As DataRow
        '
        Dim sVENDOR As String = ""
        Dim sRACUN As String = ""
        ' A Date set to Nothing holds DateTime.MinValue, not DBNull, so a missing date reaches the
        ' grid as that minimum date and not as an empty cell.
        Dim dDATUM As Date
        Dim dDPO As Date
        Dim dIznos As Decimal = 0
        Dim dPDV As Decimal = 0
        Dim dOsnovica As Decimal = 0
        Dim sPravilo As String = ""
        Dim sPravilo_ID As Integer = 0
        '
        Dim myDataSet As New System.Data.DataSet
        Dim myLoop As Integer = 0
        '
        Dim sNapomena As String = ""
        Dim sPutanjaCOM As String
        '
        Dim myFolderName As New System.IO.DirectoryInfo(myPath)
        ' Only the top level of myPath is listed, and subfolders are not searched.
        Dim myFileSystemInfo As FileSystemInfo() = myFolderName.GetFileSystemInfos()
        '
        For Each myFolderInfo In myFileSystemInfo
            ' Files named Thumbs are skipped whatever their extension. Only the .xml extension is
            ' read, in any letter case.
            If System.IO.Path.GetFileNameWithoutExtension(myFolderInfo.Name) <> "Thumbs" Then
                If System.IO.Path.GetExtension(myFolderInfo.Name).ToUpper = ".XML" Then
                    ' 0 is e-Slog and 1 is x-Slog, matching the radio items.
                    If rgVrsta.EditValue = 0 Then
                        myNewRow = myTable.NewRow
                        ' DATOTEKA keeps just the file name. The callback table carries it next to
                        ' myPath, so the full path can be rebuilt from the two.
                        myNewRow("DATOTEKA") = myFolderInfo.Name
                        ' A new DataSet for each file keeps tables inferred from one file from
                        ' mixing with those of the next.
                        myDataSet = New System.Data.DataSet
                        ' ReadXml is outside the Try blocks. A file that is not readable XML ends
                        ' the whole scan with an exception, and no grid is shown.
                        myDataSet.ReadXml(myPath & "\" & myFolderInfo.Name)
                        Try
                            sVENDOR = ""
                            ' ReadXml turns each complex element into a table named after it. The
                            ' lookups by table names such as NazivPartnerja and GlavaRacuna depend
                            ' on that inference. Any missing table or row falls to the Catch and
                            ' leaves the field empty.
                            sVENDOR = myDataSet.Tables("NazivPartnerja").Rows(0)("NazivPartnerja1").ToString.ToUpper
                        Catch
                            sVENDOR = ""
                        End Try
                        '
                        '
                        If myPosiljalac = "KUF" Then
                            Try
                                sPravilo = ""
                                sPravilo_ID = 0
                                For myLoop = 0 To classGKDnevni.cacheSchema.Rows.Count - 1
                                    ' KUF matching only considers schemes whose SH_AKTIVNO is
                                    ' True; the other branch only considers those where it is
                                    ' False. The first scheme whose uppercased SH_TEMPLATE occurs
                                    ' in the vendor name wins, so the row order of cacheSchema
                                    ' decides ties.
                                    If classGKDnevni.cacheSchema.Rows(myLoop)("SH_AKTIVNO") = True Then
                                        ' Matching is a case-insensitive substring test. A vendor
                                        ' "NOVA TRGOVINA D.O.O." matches the template "trgovina",
                                        ' and because Contains with an empty string is True, an
                                        ' active scheme with an empty template matches every
                                        ' vendor it reaches.
                                        If sVENDOR.Contains(CType(classGKDnevni.cacheSchema.Rows(myLoop)("SH_TEMPLATE").ToString.ToUpper, String)) Then
                                            ' PRAVILO keeps the template as stored in the cache,
                                            ' not the uppercased form used for matching.
                                            sPravilo = CType(classGKDnevni.cacheSchema.Rows(myLoop)("SH_TEMPLATE"), String)
                                            sPravilo_ID = CType(classGKDnevni.cacheSchema.Rows(myLoop)("SH_ID"), Integer)
                                            Exit For
                                        End If
                                    End If
                                Next
                            Catch
                                ' Any exception during matching leaves the row without a scheme
                                ' instead of stopping the scan. Such a row is not selected after
                                ' the scan and cannot be saved until a scheme is chosen in the
                                ' edit panel.
                                sPravilo = ""
                                sPravilo_ID = 0
                            End Try
                        Else
                            Try
                                sPravilo = ""
                                sPravilo_ID = 0
                                ' Same search as the KUF branch, run over the schemes with
                                ' SH_AKTIVNO False.
                                For myLoop = 0 To classGKDnevni.cacheSchema.Rows.Count - 1
                                    If classGKDnevni.cacheSchema.Rows(myLoop)("SH_AKTIVNO") = False Then
                                        If sVENDOR.Contains(CType(classGKDnevni.cacheSchema.Rows(myLoop)("SH_TEMPLATE").ToString.ToUpper, String)) Then
                                            sPravilo = CType(classGKDnevni.cacheSchema.Rows(myLoop)("SH_TEMPLATE"), String)
                                            sPravilo_ID = CType(classGKDnevni.cacheSchema.Rows(myLoop)("SH_ID"), Integer)
                                            Exit For
                                        End If
                                    End If
                                Next
                            Catch
                                sPravilo = ""
                                sPravilo_ID = 0
                            End Try
                        End If
                        '
                        Try
                            sRACUN = ""
                            ' Only the first GlavaRacuna row is read. A DBNull value makes CType
                            ' throw, and the Catch leaves RACUN empty.
                            sRACUN = CType(myDataSet.Tables("GlavaRacuna").Rows(0)("StevilkaRacuna"), String)
                        Catch
                            sRACUN = ""
                        End Try
                        '
                        Try
                            dDATUM = Nothing
                            For myLoop = 0 To (myDataSet.Tables("DatumiRacuna").Rows.Count - 1)
                                ' The first DatumiRacuna row with VrstaDatuma 137 supplies DATUM.
                                ' If the table is missing, the Catch clears the date.
                                If myDataSet.Tables("DatumiRacuna").Rows(myLoop)("VrstaDatuma") = 137 Then
                                    ' CDate reads the stored text by the current culture. A value
                                    ' it cannot read goes to the Catch, which clears the date.
                                    dDATUM = FMDT(CDate(myDataSet.Tables("DatumiRacuna").Rows(myLoop)("DatumRacuna")), DateFormat.ShortDate)
                                    Exit For
                                End If
                            Next
                        Catch
                            dDATUM = Nothing
                        End Try
                        '
                        Try
                            ' DPO starts as DATUM, so the invoice date is also kept when the table
                            ' exists but no row carries the code 13.
                            dDPO = dDATUM
                            For myLoop = 0 To (myDataSet.Tables("PlacilniRoki").Rows.Count - 1)
                                ' The first PlacilniRoki row with code 13 supplies DPO. If the
                                ' table is missing, DPO falls back to the invoice date.
                                If myDataSet.Tables("PlacilniRoki").Rows(myLoop)("VrstaDatumaPlacilnegaRoka") = 13 Then
                                    dDPO = FMDT(CDate(myDataSet.Tables("PlacilniRoki").Rows(myLoop)("Datum")), DateFormat.ShortDate)
                                    Exit For
                                End If
                            Next
                        Catch
                            dDPO = dDATUM
                        End Try
                        '
                        dIznos = 0
                        dPDV = 0
                        dOsnovica = 0
                        '
                        Try
                            '
                            Dim myVrstaZneska As Object
                            '
                            For myLoop = 0 To (myDataSet.Tables("ZneskiRacuna").Rows.Count - 1)
                                ' Each row of the amounts table is inspected in order. Only the
                                ' code and its amount column are read.
                                myVrstaZneska = myDataSet.Tables("ZneskiRacuna").Rows(myLoop)("VrstaZneska")
                                ' Amount rows with VrstaZneska 9 or any code other than 86, 125
                                ' and 176 are ignored. If a code repeats, its last row wins.
                                If myVrstaZneska <> "9" Then
                                    If myVrstaZneska = "86" Then
                                        ' e-SLOG amounts are read as text with a point as the
                                        ' decimal mark. Commas are removed and the point becomes a
                                        ' comma, so "1,234.56" becomes "1234,56". CDec reads that
                                        ' as 1234.56 only where the current culture uses a comma
                                        ' for decimals.
                                        dIznos = CDec(CType(myDataSet.Tables("ZneskiRacuna").Rows(myLoop)("ZnesekRacuna"), String).Replace(",", "").Replace(".", ","))
                                    ElseIf myVrstaZneska = "125" Then
                                        dOsnovica = CDec(CType(myDataSet.Tables("ZneskiRacuna").Rows(myLoop)("ZnesekRacuna"), String).Replace(",", "").Replace(".", ","))
                                    ElseIf myVrstaZneska = "176" Then
                                        dPDV = CDec(CType(myDataSet.Tables("ZneskiRacuna").Rows(myLoop)("ZnesekRacuna"), String).Replace(",", "").Replace(".", ","))
                                    End If
                                End If
                            Next
                            '
                        Catch

                        End Try
                        '
                        '
                        sPutanjaCOM = myFolderInfo.Name
                        ' A sidecar file with the same name and a .nap extension can carry a
                        ' remark. Only the first row of its "error" table is used.
                        sPutanjaCOM = sPutanjaCOM.Replace(".XML", ".nap")
                        ' Only the exact spellings ".XML" and ".xml" are replaced. For "a.Xml"
                        ' neither applies, so the path points back at the invoice file itself,
                        ' which is then searched for an "error" table.
                        sPutanjaCOM = sPutanjaCOM.Replace(".xml", ".nap")
                        sPutanjaCOM = myPath & "\" & sPutanjaCOM
                        '
                        sNapomena = ""
                        '
                        If System.IO.File.Exists(sPutanjaCOM) Then
                            '
                            Dim dsNap As New System.Data.DataSet
                            ' This ReadXml is also outside any Try, so a sidecar that cannot be
                            ' read as XML ends the whole scan.
                            dsNap.ReadXml(sPutanjaCOM)
                            '
                            For myLoop = 0 To dsNap.Tables.Count - 1
                                If dsNap.Tables.Item(myLoop).TableName = "error" Then
                                    If dsNap.Tables.Item(myLoop).Rows.Count > 0 Then
                                        sNapomena = NullToPrazno(dsNap.Tables.Item(myLoop).Rows(0)("comment"))
                                        Exit For
                                    End If
                                End If
                            Next
                            '
                            dsNap.Dispose()
                            '
                        End If
                        '
                        myNewRow("VENDOR") = sVENDOR
                        myNewRow("RACUN") = sRACUN
                        myNewRow("DATUM") = dDATUM
                        myNewRow("DPO") = dDPO
                        myNewRow("IZNOS") = dIznos
                        myNewRow("OSNOVICA") = dOsnovica
                        myNewRow("PDV") = dPDV
                        myNewRow("PRAVILO") = sPravilo
                        myNewRow("PRAVILO_ID") = sPravilo_ID
                        myNewRow("NAPOMENA") = sNapomena
                        myTable.Rows.Add(myNewRow)
                        '
                        myDataSet.Dispose()
                        '
                    Else
                        ' The x-Slog branch builds the same grid row from flat columns of the
                        ' first table: VENDOR, NUMBER, DATE, DUE, TOTAL, VAT, BASE and REMARK.
                        ' Scheme matching is the same as for e-Slog.
                        myNewRow = myTable.NewRow
                        myNewRow("DATOTEKA") = myFolderInfo.Name
                        myDataSet = New System.Data.DataSet
                        myDataSet.ReadXml(myPath & "\" & myFolderInfo.Name)
                        Try
                            sVENDOR = ""
                            ' x-Slog is a flat layout. Every field comes from the first row of the
                            ' first table, and the vendor name is trimmed as well as uppercased.
                            sVENDOR = myDataSet.Tables(0).Rows(0)("VENDOR").ToString.ToUpper.Trim
                        Catch
                            sVENDOR = ""
                        End Try
                        '
                        If myPosiljalac = "KUF" Then
                            Try
                                sPravilo = ""
                                sPravilo_ID = 0
                                For myLoop = 0 To classGKDnevni.cacheSchema.Rows.Count - 1
                                    If classGKDnevni.cacheSchema.Rows(myLoop)("SH_AKTIVNO") = True Then
                                        If sVENDOR.Contains(CType(classGKDnevni.cacheSchema.Rows(myLoop)("SH_TEMPLATE").ToString.ToUpper, String)) Then
                                            sPravilo = CType(classGKDnevni.cacheSchema.Rows(myLoop)("SH_TEMPLATE"), String)
                                            sPravilo_ID = CType(classGKDnevni.cacheSchema.Rows(myLoop)("SH_ID"), Integer)
                                            Exit For
                                        End If
                                    End If
                                Next
                            Catch
                                sPravilo = ""
                                sPravilo_ID = 0
                            End Try
                        Else
                            Try
                                sPravilo = ""
                                sPravilo_ID = 0
                                For myLoop = 0 To classGKDnevni.cacheSchema.Rows.Count - 1
                                    If classGKDnevni.cacheSchema.Rows(myLoop)("SH_AKTIVNO") = False Then
                                        If sVENDOR.Contains(CType(classGKDnevni.cacheSchema.Rows(myLoop)("SH_TEMPLATE").ToString.ToUpper, String)) Then
                                            sPravilo = CType(classGKDnevni.cacheSchema.Rows(myLoop)("SH_TEMPLATE"), String)
                                            sPravilo_ID = CType(classGKDnevni.cacheSchema.Rows(myLoop)("SH_ID"), Integer)
                                            Exit For
                                        End If
                                    End If
                                Next
                            Catch
                                sPravilo = ""
                                sPravilo_ID = 0
                            End Try
                        End If
                        '
                        '
                        Try
                            sRACUN = ""
                            ' The invoice number is uppercased and trimmed, while the e-Slog
                            ' number is kept as written.
                            sRACUN = myDataSet.Tables(0).Rows(0)("NUMBER").ToString.ToUpper.Trim
                        Catch
                            sRACUN = ""
                        End Try
                        '
                        Try
                            ' A missing or unreadable DATE leaves DATUM at Nothing, and the DUE
                            ' block below then falls back to that value.
                            dDATUM = FMDT(CDate(myDataSet.Tables(0).Rows(0)("DATE")), DateFormat.ShortDate)
                        Catch
                            dDATUM = Nothing
                        End Try
                        '
                        Try
                            dDPO = FMDT(CDate(myDataSet.Tables(0).Rows(0)("DUE")), DateFormat.ShortDate)
                        Catch
                            dDPO = dDATUM
                        End Try
                        '
                        '
                        dIznos = 0
                        dPDV = 0
                        dOsnovica = 0
                        ' All three amounts share one Try. If TOTAL parses but VAT does not, BASE
                        ' is never read and stays 0. These values are not separator-swapped, so
                        ' they must already be in current-culture format.
                        Try
                            dIznos = CDec(myDataSet.Tables(0).Rows(0)("TOTAL").ToString.ToUpper.Trim)
                            dPDV = CDec(myDataSet.Tables(0).Rows(0)("VAT").ToString.ToUpper.Trim)
                            dOsnovica = CDec(myDataSet.Tables(0).Rows(0)("BASE").ToString.ToUpper.Trim)
                        Catch

                        End Try
                        '
                        sNapomena = ""
                        Try
                            ' REMARK is uppercased and trimmed, while the e-Slog sidecar comment
                            ' is kept as written. A missing column leaves NAPOMENA empty.
                            sNapomena = myDataSet.Tables(0).Rows(0)("REMARK").ToString.ToUpper.Trim
                        Catch

                        End Try
                        '
                        myNewRow("VENDOR") = sVENDOR
                        myNewRow("RACUN") = sRACUN
                        myNewRow("DATUM") = dDATUM
                        myNewRow("DPO") = dDPO
                        myNewRow("IZNOS") = dIznos
                        myNewRow("OSNOVICA") = dOsnovica
                        myNewRow("PDV") = dPDV
                        myNewRow("PRAVILO") = sPravilo
                        myNewRow("PRAVILO_ID") = sPravilo_ID
                        myNewRow("NAPOMENA") = sNapomena
                        myTable.Rows.Add(myNewRow)
                        '
                        myDataSet.Dispose()
                        '
                    End If
                End If
            End If
        Next
        '
        GControl.DataSource = myTable.Copy
        ' The grid was given a copy, so disposing the built table leaves the grid's data intact.
        ' Grid edits go into that copy, which Snimi later reads through GetDataRow and clones for
        ' the callback.
        myTable.Dispose()
        '
        For myLoop = 0 To GView.RowCount - 1
            ' Rows that matched a scheme start out selected, so saving without changes posts every
            ' matched invoice.
            If NullToPrazno(GView.GetRowCellValue(myLoop, colPRAVILO)) <> "" Then
                GView.SelectRow(myLoop)
            End If
        Next
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
    Private Sub btnSnimi_Click(sender As Object, e As System.EventArgs) Handles btnSnimi.Click
        '
        Snimi()
        '
    End Sub
    ''' <summary>
    ''' Copies the focused vendor name to the clipboard. An empty or null vendor leaves the
    ''' clipboard unchanged.
    ''' </summary>
    Private Sub cm_Copy_Click(sender As Object, e As System.EventArgs) Handles cm_Copy.Click
        '
        Dim myVendor As String = ""
        myVendor = NullToPrazno(GView.GetFocusedRowCellValue(colVENDOR))
        If myVendor <> "" Then Clipboard.SetText(myVendor)
        '
    End Sub
    ''' <summary>
    ''' Opens the scheme form in new-entry mode. isKUF is 1 for KUF and 0 for any other direction,
    ''' the same two-way test Resursi uses.
    ''' </summary>
    Private Sub cm_newShema_Click(sender As Object, e As System.EventArgs) Handles cm_newShema.Click
        Dim myForm As New GKSchemeKnjizenjaForm
        '
        myForm.isOdmahNew = True
        If myPosiljalac = "KUF" Then
            myForm.isKUF = 1
        Else
            myForm.isKUF = 0
        End If
        ' The new scheme form opens prefilled with the focused vendor. Its callback rescans the
        ' folder.
        myForm.isOdmahVendor = CType(GView.GetFocusedRowCellValue(colVENDOR), String)
        myForm.isOdmahCallBack = New RefreshDelegat(AddressOf ShemaCallBack)
        ' The scheme form opens modeless in the same MDI parent, so this form stays open until
        ' that form calls ShemaCallBack.
        myForm.MdiParent = Me.MdiParent
        myForm.Show()
        '
    End Sub
    ''' <summary>
    ''' The rescan rebuilds the grid from the files, so edits made in the panel and the current
    ''' selection are replaced by freshly parsed rows, with matched rows selected again.
    ''' </summary>
    Private Sub ShemaCallBack()
        Procesiraj_Pravila(True)
    End Sub
    '
    Private Sub GView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        '
        Select Case e.KeyCode
            ' Enter opens the edit panel for the focused row. A double-click does the same through
            ' GView_RowClick.
            Case Keys.Enter
                Izmjeni()
        End Select
    End Sub
    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        '
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then Izmjeni()
        End If

    End Sub
    ''' <summary>
    ''' Copies the focused grid row into the GCSingle panel. Nothing returns to the grid until
    ''' btnSnimiSta_Click, and Cancel just hides the panel.
    ''' </summary>
    Private Sub Izmjeni()

        ' A negative handle means no data row is focused, so nothing is edited.
        If GView.FocusedRowHandle < 0 Then Exit Sub
        '
        txtDatoteka.Text = ""
        txtVendor.Text = ""
        txtRacun.Text = ""
        deDatum.EditValue = Nothing
        '
        txtDatoteka.Text = CType(GView.GetFocusedRowCellValue(colDATOTEKA), String)
        txtVendor.Text = NullToPrazno(GView.GetFocusedRowCellValue(colVENDOR))
        txtRacun.Text = NullToPrazno(GView.GetFocusedRowCellValue(colRACUN))
        If NullToPrazno(GView.GetFocusedRowCellValue(colDATUM)) <> "" Then deDatum.EditValue = CType(GView.GetFocusedRowCellValue(colDATUM), Date)
        If NullToPrazno(GView.GetFocusedRowCellValue(colDPO)) <> "" Then deDPO.EditValue = CType(GView.GetFocusedRowCellValue(colDPO), Date)
        ceIZNOS.Text = FMDec(NullToNula(GView.GetFocusedRowCellValue(colIZNOS)), 2)
        ceOsnovica.Text = FMDec(NullToNula(GView.GetFocusedRowCellValue(colOSNOVICA)), 2)
        cePDV.Text = FMDec(NullToNula(GView.GetFocusedRowCellValue(colPDV)), 2)
        '
        If NullToPrazno(GView.GetFocusedRowCellValue(ColPRAVILO_ID)) <> "" Then
            Try
                ' The stored scheme ID may be absent from the lookup. A failed assignment leaves
                ' the previous choice.
                cboPravilo.EditValue = GView.GetFocusedRowCellValue(ColPRAVILO_ID)
            Catch
            End Try
        End If
        txtComment.Text = NullToPrazno(GView.GetFocusedRowCellValue(colNAPOMENA))
        '
        GCSingle.Location = New Point(17, 12)
        ' The panel is placed at a fixed point over the grid and brought to the front. The vendor
        ' text is then focused and fully selected so it can be retyped at once.
        GCSingle.Visible = True
        GCSingle.BringToFront()
        txtVendor.Focus()
        txtVendor.SelectAll()
    End Sub
    Private Sub btnSnimiSta_Click(sender As System.Object, e As System.EventArgs) Handles btnSnimiSta.Click
        Dim myError As String = ""
        ' Vendor, invoice number and date are required before the edit is written back to the grid
        ' row.
        If txtVendor.Text = "" Then myError = myError & "Niste upisali Vendor" & vbCrLf
        If txtRacun.Text = "" Then myError = myError & "Niste upisali Račun" & vbCrLf
        If deDatum.Text = "" Then myError = myError & "Niste upisali Datum" & vbCrLf
        If myError <> "" Then
            WarningMessage(myError)
            Exit Sub
        End If
        '
        GView.SetFocusedRowCellValue(colVENDOR, txtVendor.Text)
        GView.SetFocusedRowCellValue(colRACUN, txtRacun.Text)
        ' Dates go back as short-date strings and amounts through FMDec, and the grid's underlying
        ' table columns convert them to Date and Decimal.
        GView.SetFocusedRowCellValue(colDATUM, FormatDateTime(CDate(deDatum.EditValue), DateFormat.ShortDate))
        GView.SetFocusedRowCellValue(colDPO, FormatDateTime(CDate(deDPO.EditValue), DateFormat.ShortDate))
        GView.SetFocusedRowCellValue(colIZNOS, FMDec(CDec(ceIZNOS.EditValue), 2))
        GView.SetFocusedRowCellValue(colOSNOVICA, FMDec(CDec(ceOsnovica.EditValue), 2))
        GView.SetFocusedRowCellValue(colPDV, FMDec(CDec(cePDV.EditValue), 2))
        ' Both the scheme name and its ID are written back. Saving requires PRAVILO to be
        ' non-empty, and posting finds the scheme by PRAVILO_ID.
        GView.SetFocusedRowCellValue(colPRAVILO, cboPravilo.Text)
        GView.SetFocusedRowCellValue(ColPRAVILO_ID, cboPravilo.EditValue)
        GView.SetFocusedRowCellValue(colNAPOMENA, txtComment.Text)
        GView.RefreshData()
        '
        GCSingle.Visible = False
    End Sub
    Private Sub btnOtkaziSta_Click(sender As System.Object, e As System.EventArgs) Handles btnOtkaziSta.Click
        GCSingle.Visible = False
    End Sub
    ''' <summary>
    ''' Posts the selection as one journal. It runs in four steps: check the header and every
    ''' selected row, build table DT with up to four lines per invoice, import it, then pass the
    ''' posted invoices to myCallBack and close.
    ''' </summary>
    Private Sub Snimi()
        '
        Dim myLoop As Integer = 0
        Dim myRow As DataRow
        Dim myRow_SH As DataRow
        Dim myRow_COM As DataRow
        Dim myNewRow As DataRow
        '
        Dim dRazlika As Decimal = 0
        '
        Dim myError As String = ""
        If txtBrojNaloga.Text = "" Then
            myError = myError & "Nedostaje Broj Naloga" & vbCrLf
        End If
        If LookUpVN.Text = "" Then
            myError = myError & "Nedostaje Vrsta Naloga" & vbCrLf
        End If
        If deDatumNaloga.EditValue Is Nothing Then
            myError = myError & "Nedostaje Datum Naloga" & vbCrLf
        End If
        If GView.RowCount = 0 Then
            myError = myError & "Ne postoje XML datateke" & vbCrLf
        End If
        ' Validation collects every problem and shows them together. Nothing is posted unless all
        ' checks pass.
        If GView.SelectedRowsCount = 0 Then
            myError = myError & "Niste ništa selektirali" & vbCrLf
        End If
        '
        Dim mySelectedRows As Integer() = GView.GetSelectedRows
        ' GetSelectedRows returns row handles, and each loop below skips group rows among them.
        Dim iH As Integer
        For myLoop = 0 To (mySelectedRows.Length - 1)
            iH = mySelectedRows(myLoop)
            If Not GView.IsGroupRow(iH) Then
                myRow = GView.GetDataRow(GView.GetSelectedRows(myLoop))
                If NullToPrazno(myRow("PRAVILO")) = "" Then
                    myError = myError & "Selektirana Faktura nema Shemu" & vbCrLf
                End If
                ' A zero total is rejected here, so every selected invoice yields at least the
                ' KONTO1 line below.
                If CDec(myRow("IZNOS")) = 0 Then
                    myError = myError & "Selektirali ste fakturu kojoj je IZNOS 0,00" & vbCrLf
                End If
            End If
        Next
        If myError <> "" Then
            WarningMessage(myError)
            Exit Sub
        End If
        '
        Dim tabela As New DataTable("DT")
        ' Every line added to DT assigns all of these columns, so ImportNaloga receives complete
        ' rows.
        tabela.Columns.Add("GKM_ID", GetType(Integer))
        tabela.Columns.Add("GKM_KONTO", GetType(String))
        tabela.Columns.Add("GKM_PARTNER", GetType(String))
        tabela.Columns.Add("GKM_VN", GetType(String))
        tabela.Columns.Add("GKM_NALOG", GetType(String))
        tabela.Columns.Add("GKM_DATNALOG", GetType(Date))
        tabela.Columns.Add("GKM_DOK", GetType(String))
        tabela.Columns.Add("GKM_DATDOK", GetType(Date))
        tabela.Columns.Add("GKM_DUGUJE", GetType(Decimal))
        tabela.Columns.Add("GKM_POTRAZUJE", GetType(Decimal))
        tabela.Columns.Add("GKM_OPIS", GetType(String))
        tabela.Columns.Add("GKM_DPO", GetType(Date))
        tabela.Columns.Add("GKM_OBRJED", GetType(String))
        tabela.Columns.Add("GKM_PROTUKONTO", GetType(String))
        tabela.Columns.Add("GKM_PDVOSNOVICAIZLAZ", GetType(Decimal))
        tabela.Columns.Add("GKM_PDVOSNOVICAULAZ", GetType(Decimal))
        tabela.Columns.Add("GKM_PDVIZNOS", GetType(Decimal))
        tabela.Columns.Add("GKM_PDVKNJIGA", GetType(Decimal))
        tabela.Columns.Add("GKM_GRADID", GetType(Decimal))
        tabela.Columns.Add("GKM_GALRANIA", GetType(String))
        tabela.Columns.Add("GKM_GALRANIA2", GetType(String))
        tabela.Columns.Add("GKM_VRSTAUNOSA", GetType(Integer))
        '
        For myLoop = 0 To (mySelectedRows.Length - 1)
            iH = mySelectedRows(myLoop)
            If Not GView.IsGroupRow(iH) Then
                myRow = GView.GetDataRow(GView.GetSelectedRows(myLoop))
                ' The scheme is looked up by PRAVILO_ID with Rows.Find. This needs a primary key
                ' on cacheSchema.
                myRow_SH = classGKDnevni.cacheSchema.Rows.Find(myRow("PRAVILO_ID"))
                '
                If FMDec(CDec(myRow("IZNOS")), 2) <> 0 Then
                    myNewRow = tabela.NewRow
                    ' Each posting line gets its ID from its type band plus the selection index.
                    ' The third selected invoice gets 1002, 2002, 3002 and 4002. IDs stay distinct
                    ' only while fewer than 1000 rows are selected.
                    myNewRow("GKM_ID") = 1000 + myLoop
                    myNewRow("GKM_KONTO") = myRow_SH("SH_KONTO1")
                    If myPosiljalac = "KIF" Then
                        myNewRow("GKM_PARTNER") = myRow_SH("SH_PARTNER")
                    Else
                        myNewRow("GKM_PARTNER") = myRow_SH("SH_PARTNER")
                    End If
                    myNewRow("GKM_VN") = LookUpVN.EditValue
                    myNewRow("GKM_NALOG") = txtBrojNaloga.Text
                    myNewRow("GKM_DATNALOG") = deDatumNaloga.EditValue
                    myNewRow("GKM_DOK") = myRow("RACUN")
                    myNewRow("GKM_DATDOK") = myRow("DATUM")
                    If myPosiljalac = "KIF" Then
                        myNewRow("GKM_DUGUJE") = FMDec(CDec(myRow("IZNOS")), 2)
                        myNewRow("GKM_POTRAZUJE") = 0D
                    Else
                        myNewRow("GKM_DUGUJE") = 0D
                        myNewRow("GKM_POTRAZUJE") = FMDec(CDec(myRow("IZNOS")), 2)
                    End If
                    myNewRow("GKM_OPIS") = myRow_SH("SH_SHEMA")
                    myNewRow("GKM_DPO") = myRow("DPO")
                    If NullToPrazno(myRow_SH("SH_OBRJED")) <> "" Then
                        myNewRow("GKM_OBRJED") = myRow_SH("SH_OBRJED")
                    Else
                        myNewRow("GKM_OBRJED") = classObrJed.GetObrJedPrvuNasilno("")
                    End If
                    myNewRow("GKM_PROTUKONTO") = ""
                    If myPosiljalac = "KIF" Then
                        ' Only the first line of each invoice carries the VAT base, VAT amount,
                        ' VAT book and GradID. The other lines send zeros for these.
                        myNewRow("GKM_PDVOSNOVICAIZLAZ") = FMDec(CDec(myRow("OSNOVICA")), 2)
                        myNewRow("GKM_PDVOSNOVICAULAZ") = 0D
                        myNewRow("GKM_PDVIZNOS") = FMDec(CDec(myRow("PDV")), 2)
                    Else
                        myNewRow("GKM_PDVOSNOVICAIZLAZ") = FMDec(0, 2)
                        myNewRow("GKM_PDVOSNOVICAULAZ") = FMDec(CDec(myRow("OSNOVICA")), 2)
                        myNewRow("GKM_PDVIZNOS") = FMDec(CDec(myRow("PDV")), 2)
                    End If
                    If myPosiljalac = "KIF" Then
                        ' The VAT book comes from the scheme's partner, using the KIF or KUF
                        ' column to match the direction.
                        myRow_COM = classPartneri.cachePartneri.Rows.Find(myRow_SH("SH_PARTNER"))
                        myNewRow("GKM_PDVKNJIGA") = myRow_COM("P_PDVKNJIGAKIF")
                    Else
                        myRow_COM = classPartneri.cachePartneri.Rows.Find(myRow_SH("SH_PARTNER"))
                        myNewRow("GKM_PDVKNJIGA") = myRow_COM("P_PDVKNJIGAKUF")
                    End If
                    myNewRow("GKM_GRADID") = GetFirma.GradID
                    myNewRow("GKM_GALRANIA") = ""
                    myNewRow("GKM_GALRANIA2") = ""
                    myNewRow("GKM_VRSTAUNOSA") = 0
                    tabela.Rows.Add(myNewRow)
                End If
                '
                If FMDec(CDec(myRow("IZNOS")) - CDec(myRow("PDV")), 2) <> 0 Then
                    myNewRow = tabela.NewRow
                    myNewRow("GKM_ID") = 2000 + myLoop
                    myNewRow("GKM_KONTO") = myRow_SH("SH_KONTO2")
                    If myPosiljalac = "KIF" Then
                        myNewRow("GKM_PARTNER") = myRow_SH("SH_PARTNER")
                    Else
                        myNewRow("GKM_PARTNER") = myRow_SH("SH_PARTNER")
                    End If
                    myNewRow("GKM_VN") = LookUpVN.EditValue
                    myNewRow("GKM_NALOG") = txtBrojNaloga.Text
                    myNewRow("GKM_DATNALOG") = deDatumNaloga.EditValue
                    myNewRow("GKM_DOK") = myRow("RACUN")
                    myNewRow("GKM_DATDOK") = myRow("DATUM")
                    If myPosiljalac = "KIF" Then
                        myNewRow("GKM_DUGUJE") = 0D
                        ' Only a VAT-registered firm with a deductible scheme (SH_ODBITNIPDV = 1)
                        ' posts the base here and the VAT on its own line. Otherwise the full
                        ' total lands here and no VAT line is made.
                        If GetFirma.USistemuPDV = True And myRow_SH("SH_ODBITNIPDV") = 1 Then
                            myNewRow("GKM_POTRAZUJE") = FMDec(CDec(myRow("OSNOVICA")), 2)
                        Else
                            myNewRow("GKM_POTRAZUJE") = FMDec(CDec(myRow("IZNOS")), 2)
                        End If
                    Else
                        If GetFirma.USistemuPDV = True And myRow_SH("SH_ODBITNIPDV") = 1 Then
                            myNewRow("GKM_DUGUJE") = FMDec(CDec(myRow("OSNOVICA")), 2)
                        Else
                            myNewRow("GKM_DUGUJE") = FMDec(CDec(myRow("IZNOS")), 2)
                        End If
                        myNewRow("GKM_POTRAZUJE") = 0D
                    End If
                    myNewRow("GKM_OPIS") = myRow_SH("SH_SHEMA")
                    myNewRow("GKM_DPO") = myRow("DPO")
                    If NullToPrazno(myRow_SH("SH_OBRJED")) <> "" Then
                        myNewRow("GKM_OBRJED") = myRow_SH("SH_OBRJED")
                    Else
                        myNewRow("GKM_OBRJED") = classObrJed.GetObrJedPrvuNasilno("")
                    End If
                    myNewRow("GKM_PROTUKONTO") = ""
                    myNewRow("GKM_PDVOSNOVICAIZLAZ") = 0D
                    myNewRow("GKM_PDVOSNOVICAULAZ") = 0D
                    myNewRow("GKM_PDVIZNOS") = 0D
                    myNewRow("GKM_PDVKNJIGA") = 1976
                    myNewRow("GKM_GRADID") = 0
                    myNewRow("GKM_GALRANIA") = ""
                    myNewRow("GKM_GALRANIA2") = ""
                    myNewRow("GKM_VRSTAUNOSA") = 0
                    ' A line is added only if one side is non-zero.
                    If myNewRow("GKM_DUGUJE") <> 0D OrElse myNewRow("GKM_POTRAZUJE") <> 0D Then
                        tabela.Rows.Add(myNewRow)
                    End If
                End If
                '
                If FMDec(CDec(myRow("PDV")), 2) <> 0 AndAlso GetFirma.USistemuPDV = True And myRow_SH("SH_ODBITNIPDV") = 1 Then
                    myNewRow = tabela.NewRow
                    myNewRow("GKM_ID") = 3000 + myLoop
                    myNewRow("GKM_KONTO") = myRow_SH("SH_KONTO3")
                    If myPosiljalac = "KIF" Then
                        myNewRow("GKM_PARTNER") = myRow_SH("SH_PARTNER")
                    Else
                        myNewRow("GKM_PARTNER") = myRow_SH("SH_PARTNER")
                    End If
                    myNewRow("GKM_VN") = LookUpVN.EditValue
                    myNewRow("GKM_NALOG") = txtBrojNaloga.Text
                    myNewRow("GKM_DATNALOG") = deDatumNaloga.EditValue
                    myNewRow("GKM_DOK") = myRow("RACUN")
                    myNewRow("GKM_DATDOK") = myRow("DATUM")
                    If myPosiljalac = "KIF" Then
                        myNewRow("GKM_DUGUJE") = 0D
                        myNewRow("GKM_POTRAZUJE") = FMDec(CDec(myRow("PDV")), 2)
                    Else
                        myNewRow("GKM_DUGUJE") = FMDec(CDec(myRow("PDV")), 2)
                        myNewRow("GKM_POTRAZUJE") = 0D
                    End If
                    myNewRow("GKM_OPIS") = myRow_SH("SH_SHEMA")
                    myNewRow("GKM_DPO") = myRow("DPO")
                    If NullToPrazno(myRow_SH("SH_OBRJED")) <> "" Then
                        myNewRow("GKM_OBRJED") = myRow_SH("SH_OBRJED")
                    Else
                        myNewRow("GKM_OBRJED") = classObrJed.GetObrJedPrvuNasilno("")
                    End If
                    myNewRow("GKM_PROTUKONTO") = ""
                    myNewRow("GKM_PDVOSNOVICAIZLAZ") = 0D
                    myNewRow("GKM_PDVOSNOVICAULAZ") = 0D
                    myNewRow("GKM_PDVIZNOS") = 0D
                    myNewRow("GKM_PDVKNJIGA") = 1976
                    myNewRow("GKM_GRADID") = 0
                    myNewRow("GKM_GALRANIA") = ""
                    myNewRow("GKM_GALRANIA2") = ""
                    myNewRow("GKM_VRSTAUNOSA") = 0
                    If myNewRow("GKM_DUGUJE") <> 0D OrElse myNewRow("GKM_POTRAZUJE") <> 0D Then
                        tabela.Rows.Add(myNewRow)
                    End If
                End If
                ' Whatever the total does not cover by base plus VAT goes to SH_TROSAK2. For
                ' example, IZNOS 123.00, OSNOVICA 100.00 and PDV 22.00 leave 1.00. A gap of
                ' exactly 0.01 is not posted.
                dRazlika = FMDec(CDec(myRow("IZNOS")) - CDec(myRow("OSNOVICA")) - CDec(myRow("PDV")), 2)
                ' Math.Abs lets a negative gap through as well, and it is posted as a negative
                ' amount on the same side. The line also needs a non-empty SH_TROSAK2 and the
                ' deductible case; otherwise the gap gets no line of its own.
                If Math.Abs(dRazlika) > 0.01D Then
                    If NullToPrazno(myRow_SH("SH_TROSAK2")) <> "" Then
                        If GetFirma.USistemuPDV AndAlso myRow_SH("SH_ODBITNIPDV") = 1 Then
                            myNewRow = tabela.NewRow
                            myNewRow("GKM_ID") = 4000 + myLoop
                            myNewRow("GKM_KONTO") = myRow_SH("SH_TROSAK2")
                            If myPosiljalac = "KIF" Then
                                myNewRow("GKM_PARTNER") = myRow_SH("SH_PARTNER")
                            Else
                                myNewRow("GKM_PARTNER") = myRow_SH("SH_PARTNER")
                            End If
                            myNewRow("GKM_VN") = LookUpVN.EditValue
                            myNewRow("GKM_NALOG") = txtBrojNaloga.Text
                            myNewRow("GKM_DATNALOG") = deDatumNaloga.EditValue
                            myNewRow("GKM_DOK") = myRow("RACUN")
                            myNewRow("GKM_DATDOK") = myRow("DATUM")
                            If myPosiljalac = "KIF" Then
                                myNewRow("GKM_DUGUJE") = 0D
                                myNewRow("GKM_POTRAZUJE") = FMDec(dRazlika, 2)
                            Else
                                myNewRow("GKM_DUGUJE") = FMDec(dRazlika, 2)
                                myNewRow("GKM_POTRAZUJE") = 0D
                            End If
                            myNewRow("GKM_OPIS") = myRow_SH("SH_SHEMA")
                            myNewRow("GKM_DPO") = myRow("DPO")
                            If NullToPrazno(myRow_SH("SH_OBRJED")) <> "" Then
                                myNewRow("GKM_OBRJED") = myRow_SH("SH_OBRJED")
                            Else
                                myNewRow("GKM_OBRJED") = classObrJed.GetObrJedPrvuNasilno("")
                            End If
                            myNewRow("GKM_PROTUKONTO") = ""
                            myNewRow("GKM_PDVOSNOVICAIZLAZ") = 0D
                            myNewRow("GKM_PDVOSNOVICAULAZ") = 0D
                            myNewRow("GKM_PDVIZNOS") = 0D
                            myNewRow("GKM_PDVKNJIGA") = 1976
                            myNewRow("GKM_GRADID") = 0
                            myNewRow("GKM_GALRANIA") = ""
                            myNewRow("GKM_GALRANIA2") = ""
                            myNewRow("GKM_VRSTAUNOSA") = 0
                            If myNewRow("GKM_DUGUJE") <> 0D OrElse myNewRow("GKM_POTRAZUJE") <> 0D Then
                                tabela.Rows.Add(myNewRow)
                            End If
                        End If
                    End If
                End If
            End If
        Next
        '
        tabela.AcceptChanges()
        ' AcceptChanges above leaves every DT row Unchanged. The table is wrapped in the dataset
        ' DS, which is what ImportNaloga is given.
        Dim myDataSet As New System.Data.DataSet("DS")
        myDataSet.Tables.Add(tabela)
        ' The journal entries are imported before the callback runs. A missing callback still
        ' leaves them imported.
        classGKDnevni.ImportNaloga(myDataSet, False, True)
        '
        'Pripreki Pa Dodaj u Modul sto nije overan u Syvoza GV
        '
        Dim myDT_MODUL_KT As New DataTable
        Dim myRow_MODUL_KT As DataRow
        ' Clone copies only the grid's columns, not its rows, so the table sent to the callback
        ' holds just the rows added below.
        myDT_MODUL_KT = CType(GControl.DataSource, DataTable).Clone
        '
        For myLoop = 0 To (mySelectedRows.Length - 1)
            iH = mySelectedRows(myLoop)
            If Not GView.IsGroupRow(iH) Then
                myRow = GView.GetDataRow(GView.GetSelectedRows(myLoop))
                ' Validation already refused selected rows without PRAVILO, so this test keeps the
                ' same non-group rows that the posting loop went through.
                If NullToPrazno(myRow("PRAVILO")) <> "" Then
                    myRow_MODUL_KT = myDT_MODUL_KT.NewRow
                    ' NAPOMENA is not copied, so that column stays DBNull in the table passed to
                    ' the callback.
                    myRow_MODUL_KT("DATOTEKA") = myRow("DATOTEKA")
                    myRow_MODUL_KT("VENDOR") = myRow("VENDOR")
                    myRow_MODUL_KT("RACUN") = myRow("RACUN")
                    myRow_MODUL_KT("DATUM") = myRow("DATUM")
                    myRow_MODUL_KT("DPO") = myRow("DPO")
                    myRow_MODUL_KT("IZNOS") = myRow("IZNOS")
                    myRow_MODUL_KT("OSNOVICA") = myRow("OSNOVICA")
                    myRow_MODUL_KT("PDV") = myRow("PDV")
                    myRow_MODUL_KT("PRAVILO") = myRow("PRAVILO")
                    myRow_MODUL_KT("PRAVILO_ID") = myRow("PRAVILO_ID")
                    myDT_MODUL_KT.Rows.Add(myRow_MODUL_KT)
                End If
            End If
        Next
        ' The rows are accepted before the table is handed over, so the receiver sees them as
        ' Unchanged, not Added.
        myDT_MODUL_KT.AcceptChanges()
        '
        If myCallBack IsNot Nothing Then
            ' The callback receives the journal type, number and date, the posted invoices, the
            ' folder and the KUF/KIF direction. The form closes whether or not a callback is set.
            myCallBack.Invoke(LookUpVN.EditValue, txtBrojNaloga.Text, deDatumNaloga.EditValue, myDT_MODUL_KT, myPath, myPosiljalac)
        End If
        '
        Me.Close()
        '
    End Sub
End Class
