''' <summary>
''' Shows a cached price table in a grid and lets the user keep or discard their layout through an
''' options lookup. The constructor restores the grid layout from an XML file in My Documents, then
''' the window's start position, size and location from per-user settings keyed
''' "UserID|FormName|Setting". Load then fills the lookup and binds the grid while myLoading keeps
''' the lookup's change handler idle. Choosing option 0 saves the layout and window geometry, option
''' 1 deletes the XML file and closes the form, and the lookup is then cleared so the same option
''' can be picked again.
''' </summary>
Public Class ALKontrolaCijenaForm
    ''' <summary>
    ''' Starts True so that changes made while the lookup is being filled are ignored until Load
    ''' finishes.
    ''' </summary>
    Dim myLoading As Boolean = True
    ''' <summary>
    ''' The file name holds no user ID, unlike the settings keys, so one layout file serves everyone
    ''' using the same Windows profile.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments _
                        & "\Line_" & "ALKontrolaCijenaForm" & "_" & "PGC.xml"

    Private Sub ALKontrolaCijenaForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        myLoading = True

        PopulateComboOpcije()

        PopulatePGC()

        myLoading = False
    End Sub


    Public Sub New()
        InitializeComponent()

        LoadUserSettings()
    End Sub

#Region "SubsFunctions"
    Private Sub PopulatePGC()
        Try
            ' If the cache cannot be read, the user is warned and the grid stays unbound, but the
            ' form remains open.
            PGC.DataSource = classCjenovnik.cacheSkladCijene.Copy
        Catch
            WarningMessage("Nije dovršeno ažuriranje cijena. Zatvorite ovaj prozor i pokušajte ponovo.")
            Exit Sub
        End Try
    End Sub

    Private Sub PopulateComboOpcije()
        Dim dtTemp As New DataTable("Opcije")
        dtTemp.Columns.Add("ID", Type.GetType("System.Int16"))
        dtTemp.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim Red As DataRow = dtTemp.NewRow
        Red("ID") = 0
        Red("Naziv") = LR(61, -1)
        dtTemp.Rows.Add(Red)

        Red = dtTemp.NewRow
        Red("ID") = 1
        Red("Naziv") = LR(62, -1)
        dtTemp.Rows.Add(Red)

        Red = dtTemp.NewRow
        Red("ID") = 2
        Red("Naziv") = LR(2816, -1)
        dtTemp.Rows.Add(Red)

        cboOpcije.Properties.DataSource = dtTemp
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim column As DevExpress.XtraEditors.Controls.LookUpColumnInfo = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(column)

    End Sub
#End Region

    Private Sub cboOpcije_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged
        If myLoading Then Exit Sub
        Dim EditValue As Object = cboOpcije.EditValue
        If EditValue Is Nothing Then Exit Sub
        ' ID 2 falls through to Case Else, so it only clears the selection.
        Select Case EditValue.ToString
            Case "0"
                SaveUserSettings()
            Case "1"
                DeleteUserSettings()
            Case Else
        End Select
        ' Setting Nothing raises this handler again, which then exits at the Nothing check.
        cboOpcije.EditValue = Nothing
    End Sub

    Private Sub LoadUserSettings()

        'Check file
        If Not System.IO.File.Exists(putDoXML) Then Exit Sub

        Try
            'Vrati grid postavke
            PGC.RestoreLayoutFromXml(putDoXML)

            ' The three settings are applied in order, so a missing key or non-numeric value makes
            ' the catch skip only the steps after it. The grid layout above is already restored by
            ' then.
            Me.StartPosition = CType(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1), FormStartPosition)
            Me.ClientSize = New System.Drawing.Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1),
                                                    CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2))
            Me.Location = New Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1),
                                       CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2))
        Catch
            'NOP
        End Try

    End Sub

    Private Sub SaveUserSettings()

        'Spasi grid postavke
        PGC.SaveLayoutToXml(putDoXML)

        Dim USize As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        USize.SettingName = "Size"
        USize.Value1 = CStr(Me.ClientSize.Width)
        USize.Value2 = CStr(Me.ClientSize.Height)
        GetUser.UserSettings.Save(USize, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        Dim UPosition As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UPosition.SettingName = "Location"
        UPosition.Value1 = CStr(Me.Location.X)
        UPosition.Value2 = CStr(Me.Location.Y)
        GetUser.UserSettings.Save(UPosition, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        Dim UStart As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UStart.SettingName = "StartUp"
        ' Zero is FormStartPosition.Manual, so the next load places the form at the saved
        ' Location.
        UStart.Value1 = CStr(0)
        UStart.Value2 = CStr(0)
        GetUser.UserSettings.Save(UStart, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

    End Sub

    Private Sub DeleteUserSettings()
        'Check file
        If Not System.IO.File.Exists(putDoXML) Then Exit Sub
        ' Only the layout file is removed; the stored size, location and start-up entries remain.
        System.IO.File.Delete(putDoXML)
        Me.Close()
    End Sub

End Class
