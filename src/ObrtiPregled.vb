''' <summary>
''' A form that loads ledger records for the current firm from the CloudGK service into a grid, lets
''' the user change a record's description, and keeps the grid layout and window geometry between
''' sessions. Load sets isLoading, fills captions, the options lookup and the grid, and then clears
''' the flag so that option changes are handled only after that. Descriptions are edited through an
''' input box (button) or by cycling a leading type digit 1→2→3→1 (Enter or double-click). Each
''' successful edit is sent to the service and then written into the focused grid cell. The layout
''' XML file also decides whether saved geometry is restored.
''' </summary>
Public Class ObrtiPregled

    ''' <summary>
    ''' Layout file in the Documents folder with a fixed name. Load, save and delete all use it, so
    ''' every form instance under the same Windows profile shares it.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_ObrtiPregled_GV.xml"
    ''' <summary>
    ''' Starts True so that EditValueChanged events raised during construction and loading are
    ''' ignored. Only the Load handler clears it.
    ''' </summary>
    Private isLoading As Boolean = True

    ''' <summary>
    ''' LoadUserSettings runs after InitializeComponent because it needs the grid controls. It runs
    ''' before Load so the size and position apply before the form is shown.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadUserSettings()

    End Sub

    Private Sub ObrtiPregled_Load(sender As Object, e As EventArgs) Handles Me.Load

        isLoading = True
        Resursi()

        PopulateComboOpcije()

        PopulateGrid()

        isLoading = False

    End Sub

    Private Sub Resursi()

        ' labels
        Me.Text = LR(1449, -1) & " - " & LR(1692, -1) ' jednostavne obrti - pregled

        ' buttons
        btnIzlaz.Text = LR(56, -1) ' Izlaz
        btnIzmjeni.Text = LR(158, -1) ' izmjeni

        ' grid
        colGKM_ID.Caption = "ID"
        colGKM_KONTO.Caption = LR(145, -1) ' konto
        colGKM_PARTNER.Caption = LR(452, -1) ' partner
        colGKM_VN.Caption = LR(450, -1) ' vn
        colGKM_NALOG.Caption = LR(489, -1) ' nalog
        colGKM_DATNALOG.Caption = LR(443, -1) ' datnalog
        colGKM_DOK.Caption = LR(451, -1) ' dok
        colGKM_DATDOK.Caption = LR(445, -1) ' datdok
        colGKM_DUGUJE.Caption = LR(453, -1) ' duguje
        colGKM_POTRAZUJE.Caption = LR(454, -1) ' potrazuje
        colGKM_OPIS.Caption = LR(182, -1) ' opis
        colGKM_OBRJED.Caption = LR(932, -1) ' obrjed

    End Sub

    ''' <summary>
    ''' A service failure is captured as a message instead of being thrown. The grid then keeps
    ''' whatever source it had before.
    ''' </summary>
    Private Sub PopulateGrid()

        Dim ErrorMessage As String = String.Empty

        Dim ds As New DataSet("PlateDataSet1")

        Dim client As New LineWin.CloudGK.CloudGKClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Try
            ds = client.Obrt_PopulateGrid(gFirmaGuid)
            If String.IsNullOrWhiteSpace(ErrorMessage) = False Then
                ' da ne bi otisao u catch 
            End If
        Catch ex As Exception
            ErrorMessage = ex.Message
        Finally
            ' A faulted WCF channel throws on Close, so it is aborted instead. Otherwise it is
            ' closed normally.
            If client.State = ServiceModel.CommunicationState.Faulted Then client.Abort() Else client.Close()
        End Try

        If ErrorMessage <> "" Then
            WarningMessage(ErrorMessage)
            Exit Sub
        End If

        ' Only the first table of the returned DataSet is bound.
        GCC.DataSource = ds.Tables(0)
        ds.Dispose()

    End Sub

    ''' <summary>
    ''' Builds a two-row lookup used as a command menu. Because ValueMember is the Int16 ID,
    ''' EditValue is 0 or 1, and the change handler compares its string form.
    ''' </summary>
    Private Sub PopulateComboOpcije()

        ' napravim tabelu
        Dim tblOpcije As New DataTable("Opcije")
        tblOpcije.Columns.Add("ID", Type.GetType("System.Int16"))
        tblOpcije.Columns.Add("Naziv", Type.GetType("System.String"))

        ' kreiram prvi red
        Dim tblRow As DataRow = tblOpcije.NewRow

        ' ispunim prvi red sa zapisima
        tblRow("ID") = 0
        tblRow("Naziv") = LR(61, -1) ' printanje

        ' dodam red u table
        tblOpcije.Rows.Add(tblRow)

        ' kreiram drugi red
        tblRow = tblOpcije.NewRow

        ' ispunim drugi red sa zapisima
        tblRow("ID") = 1
        tblRow("Naziv") = LR(62, -1) ' obrtna sredstva

        ' dodam red u table
        tblOpcije.Rows.Add(tblRow)

        cboOpcije.Properties.DataSource = tblOpcije
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim colNaziv As DevExpress.XtraEditors.Controls.LookUpColumnInfo
        ' Shows one column, Naziv, with width 60.
        colNaziv = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(colNaziv)


    End Sub

    ''' <summary>
    ''' Option 0 saves the current layout and geometry. Option 1 deletes the layout file and closes
    ''' the form.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged

        If Not isLoading Then
            Dim ODABRANA_OPCIJA As Object = cboOpcije.EditValue
            If Not ODABRANA_OPCIJA Is Nothing Then
                Select Case ODABRANA_OPCIJA.ToString

                    Case "0"

                        SaveUserSettings()

                    Case "1"

                        DeleteUserSettings()

                End Select
                ' Clearing the value lets the same option be picked again. The EditValueChanged
                ' event this raises stops at the Nothing check.
                cboOpcije.EditValue = Nothing
            End If
        
        End If

    End Sub


    ''' <summary>
    ''' Geometry is restored only when the layout file exists. Setting keys have the form
    ''' UserID|FormName|Setting, so user 7 on this form reads "7|ObrtiPregled|Size".
    ''' </summary>
    Private Sub LoadUserSettings()

        If IO.File.Exists(putDoXML) Then

            ' The grid must be initialised so the view has its columns before the layout is
            ' restored.
            GCC.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)

            ' Any failure here, such as a missing setting, is swallowed and the designer defaults
            ' are kept.
            Try
                Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1
                Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2)
                Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2)
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Writes the layout file and three settings. Value1/Value2 hold width/height for Size and X/Y
    ''' for Location.
    ''' </summary>
    Private Sub SaveUserSettings()

        GView.SaveLayoutToXml(putDoXML)

        Dim setting As New classUserSettings(GetUser.UserID, Me.Name.ToString)

        setting.SettingName = "Size"
        setting.Value1 = Me.ClientSize.Width
        setting.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(setting, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")

        setting = New classUserSettings(GetUser.UserID, Me.Name.ToString)

        setting.SettingName = "Location"
        setting.Value1 = Me.Location.X
        setting.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(setting, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")

        setting = New classUserSettings(GetUser.UserID, Me.Name.ToString)

        setting.SettingName = "StartUp"
        ' StartUp is stored as 0, which is FormStartPosition.Manual. When it is restored, the
        ' saved Location is therefore honoured instead of being recalculated.
        setting.Value1 = 0
        setting.Value2 = 0
        GetUser.UserSettings.Save(setting, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")

    End Sub

    ''' <summary>
    ''' Only the layout file is removed. The stored size and location records stay, but
    ''' LoadUserSettings ignores them while the file is absent. If there is no file, nothing happens
    ''' and the form stays open.
    ''' </summary>
    Private Sub DeleteUserSettings()

        If IO.File.Exists(putDoXML) Then

            ' izbrisem sva regovanja za user-a-formu
            IO.File.Delete(putDoXML)

            ' zatvorim formu
            Me.Close()
        End If

    End Sub

    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click

        Izmjeni()

    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click

        Me.Close()

    End Sub


    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown

        Select Case e.KeyCode

            Case Keys.Return

                IzmjeniQuick()

        End Select

    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick

        ' Reacts only to a left double-click on a data row. Negative row handles are not data
        ' rows.
        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then

                IzmjeniQuick()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Paints description cells salmon when the trimmed text starts with a non-digit, which is
    ''' exactly what IzmjeniQuick treats as a missing type prefix. Empty descriptions are left
    ''' unpainted.
    ''' </summary>
    Private Sub GView_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GView.CustomDrawCell

        If e.Column.FieldName = "GKM_OPIS" Then


            ' Select Case on a Boolean works as an If, so only data rows are painted.
            Select Case e.RowHandle >= 0

                Case True

                    Dim vrijednost As String = NullToPrazno(GView.GetRowCellDisplayText(e.RowHandle, colGKM_OPIS)).Trim
                    If vrijednost <> "" Then
                        vrijednost = vrijednost.Substring(0, 1)

                        If Not IsNumeric(vrijednost) Then
                            e.Appearance.BackColor = Color.Salmon
                        End If
                    End If


            End Select

        End If


    End Sub

    ''' <summary>
    ''' A null ID becomes 0, so nothing is edited unless the focused row has a positive ID.
    ''' </summary>
    Private Sub Izmjeni()

        Dim _Id As Integer = 0
        Dim _Opis As String = ""
        _Id = Convert.ToInt32(NullToNula(GView.GetRowCellValue(GView.FocusedRowHandle, colGKM_ID)))
        _Opis = Convert.ToString(GView.GetRowCellValue(GView.FocusedRowHandle, colGKM_OPIS))

        If _Id > 0 Then

            Dim newOpis As String = ""
            ' InputBox returns an empty string on Cancel. Cancel and a blank entry therefore both
            ' abort without calling the service.
            newOpis = InputBox("Opis Knjiženja", "Izmjeni", _Opis).ToString.Trim
            If newOpis <> "" Then

                Dim ErrorMessage As String = String.Empty

                ' begin
                Dim client As New LineWin.CloudGK.CloudGKClient
                client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                client.ClientCredentials.UserName.Password = gAutoLoginPassword
                client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
                Try

                    ' The service returns an error text, and an empty string on success.
                    ErrorMessage = client.Obrt_Update(gFirmaGuid, _Id, newOpis)

                Catch ex As Exception
                    ErrorMessage = ex.Message
                Finally
                    If client.State = ServiceModel.CommunicationState.Faulted Then client.Abort() Else client.Close()
                End Try

                If ErrorMessage <> "" Then
                    WarningMessage(ErrorMessage)
                    Exit Sub
                End If

                ' Only the grid cell is updated and no reload is done, so the focused row keeps
                ' its position.
                Me.GView.SetFocusedRowCellValue(Me.colGKM_OPIS, newOpis)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Cycles the leading type digit of the description. For example, "Najam" becomes "1Najam",
    ''' "1Najam" becomes "2Najam", and "3Najam" becomes "1Najam".
    ''' </summary>
    Private Sub IzmjeniQuick()

        Dim _Id As Integer = 0
        Dim _Opis As String = ""
        _Id = Convert.ToInt32(NullToNula(GView.GetRowCellValue(GView.FocusedRowHandle, colGKM_ID)))
        ' The value is trimmed here, so leading and trailing spaces are also dropped from the text
        ' that gets saved.
        _Opis = Convert.ToString(GView.GetRowCellValue(GView.FocusedRowHandle, colGKM_OPIS)).Trim

        Dim Tip As String = ""

        If _Id > 0 Then
            ' An empty description is left alone and the service is not called.
            If _Opis <> "" Then

                Tip = _Opis.Substring(0, 1)

                If Not IsNumeric(Tip) Then
                    ' nema tipa i treba da dodamo prvi
                    _Opis = "1" & _Opis


                Else
                    ' imam tip i treba da ga promenim

                    Select Case Tip

                        Case "1"

                            _Opis = "2" & _Opis.Substring(1)

                        Case "2"

                            _Opis = "3" & _Opis.Substring(1)

                        Case "3"

                            _Opis = "1" & _Opis.Substring(1)

                    End Select

                End If


                Dim ErrorMessage As String = String.Empty

                ' begin
                Dim client As New LineWin.CloudGK.CloudGKClient
                client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                client.ClientCredentials.UserName.Password = gAutoLoginPassword
                client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
                Try

                    ErrorMessage = client.Obrt_Update(gFirmaGuid, _Id, _Opis)

                Catch ex As Exception
                    ErrorMessage = ex.Message
                Finally
                    If client.State = ServiceModel.CommunicationState.Faulted Then client.Abort() Else client.Close()
                End Try

                If ErrorMessage <> "" Then
                    WarningMessage(ErrorMessage)
                    Exit Sub
                End If

                ' Writing into the cell also triggers a repaint, which clears the salmon highlight
                ' once a digit has been prefixed.
                Me.GView.SetFocusedRowCellValue(Me.colGKM_OPIS, _Opis)

            End If

        End If

    End Sub

End Class
