' Loads the norm list's detail grids for work (GCRad), material (GCMaterijal) and machines (GCMas)
' from the CloudBuild service, and edits or deletes norms through a centered panel that sits over
' the grids. When the focus moves in GVVrste or GVNorme, the detail loaders run. Each loader reads
' the id of the focused norm and binds the first table the service returns. The New and Modify
' handlers set the shared fields IsNew and MyRowIndex and then open a panel through LockPanel;
' btnSaveNorma_Click reads both fields to decide whether to append or update the row. IsLoading
' stops the event handlers while the form is filling, MyReadOnly blocks every edit path, and the
' form keeps its grid layout and window placement per user.
Imports System.ServiceModel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid

Partial Public Class BuildNormeForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The id is read from whichever view in GCNorme has focus. An empty id clears GCRad without
    ''' calling the service. Otherwise a fresh client is built with the auto-login credentials and
    ''' the configured endpoint, and the hourglass is cleared on every exit after it is set.
    ''' </summary>
    Private Sub PopulateGridRad()

        Dim cv As ColumnView = CType(GCNorme.FocusedView, ColumnView)
        Dim NormaID As String = CStr(cv.GetRowCellValue(cv.FocusedRowHandle, col_NormaID))
        ' The empty test below works on the value returned by NullToPrazno, so a focused row with
        ' no id counts the same as no row at all.
        NormaID = NullToPrazno(NormaID)
        If NormaID = "" Then
            GCRad.DataSource = Nothing
            Exit Sub
        End If

        SetHourGlass(True)
        Dim DS As DataSet = New DataSet
        Dim Client As New CloudBuild.CloudBuildClient()
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudBuild"))

        Dim sMsgError As String = String.Empty
        Try
            ' The service fills sMsgError by reference. A non-empty message is shown as a warning,
            ' yet the returned data is still bound below.
            DS = Client.Norme_PopulateGridRad(gFirmaGUID, NormaID, sMsgError)

            Client.Close()
            If Not String.IsNullOrWhiteSpace(sMsgError) Then
                WarningMessage(sMsgError)
            End If

        Catch ex1 As Net.WebException
            ' A faulted channel is aborted rather than closed, since Close on a faulted WCF
            ' channel throws again. The grid keeps its previous data.
            Client.Abort()
            SetHourGlass(False)
            GlobalServiceMessage("BuildNormeForm-PopulateGridRad", ex1.ToString)
            Exit Sub
        Catch ex2 As Exception
            Client.Abort()
            SetHourGlass(False)
            WarningMessage(sMsgError & " " & ex2.ToString)
            Exit Sub
        End Try

        ' Only the first table of the returned set is bound. The set object is disposed after the
        ' table has been handed to the grid.
        GCRad.DataSource = DS.Tables(0)
        DS.Dispose()
        SetHourGlass(False)

    End Sub
    ''' <summary>
    ''' Follows the same sequence as PopulateGridRad, but fills GCMaterijal through
    ''' Norme_PopulateGridMaterijal. An empty norm id clears that grid.
    ''' </summary>
    Private Sub PopulateGridMaterijal()

        Dim cv As ColumnView = CType(GCNorme.FocusedView, ColumnView)
        Dim NormaID As String = CStr(cv.GetRowCellValue(cv.FocusedRowHandle, col_NormaID))
        NormaID = NullToPrazno(NormaID)
        If NormaID = "" Then
            GCMaterijal.DataSource = Nothing
            Exit Sub
        End If

        SetHourGlass(True)
        Dim DS As DataSet = New DataSet
        Dim Client As New CloudBuild.CloudBuildClient()
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudBuild"))

        Dim sMsgError As String = String.Empty
        Try
            DS = Client.Norme_PopulateGridMaterijal(gFirmaGUID, NormaID, sMsgError)

            Client.Close()
            If Not String.IsNullOrWhiteSpace(sMsgError) Then
                WarningMessage(sMsgError)
            End If

        Catch ex1 As Net.WebException
            Client.Abort()
            SetHourGlass(False)
            GlobalServiceMessage("BuildNormeForm-PopulateGridMaterijal", ex1.ToString)
            Exit Sub
        Catch ex2 As Exception
            Client.Abort()
            SetHourGlass(False)
            WarningMessage(sMsgError & " " & ex2.ToString)
            Exit Sub
        End Try

        GCMaterijal.DataSource = DS.Tables(0)
        DS.Dispose()
        SetHourGlass(False)

    End Sub
    ''' <summary>
    ''' Follows the same sequence as PopulateGridRad, but fills GCMas through
    ''' Norme_PopulateGridMasine. An empty norm id clears that grid.
    ''' </summary>
    Private Sub PopulateGridMasine()

        Dim cv As ColumnView = CType(GCNorme.FocusedView, ColumnView)
        Dim NormaID As String = CStr(cv.GetRowCellValue(cv.FocusedRowHandle, col_NormaID))
        NormaID = NullToPrazno(NormaID)
        If NormaID = "" Then
            GCMas.DataSource = Nothing
            Exit Sub
        End If

        SetHourGlass(True)
        Dim DS As DataSet = New DataSet
        Dim Client As New CloudBuild.CloudBuildClient()
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudBuild"))

        Dim sMsgError As String = String.Empty
        Try
            DS = Client.Norme_PopulateGridMasine(gFirmaGUID, NormaID, sMsgError)

            Client.Close()
            If Not String.IsNullOrWhiteSpace(sMsgError) Then
                WarningMessage(sMsgError)
            End If

        Catch ex1 As Net.WebException
            Client.Abort()
            SetHourGlass(False)
            GlobalServiceMessage("BuildNormeForm-PopulateGridMasine", ex1.ToString)
            Exit Sub
        Catch ex2 As Exception
            Client.Abort()
            SetHourGlass(False)
            WarningMessage(sMsgError & " " & ex2.ToString)
            Exit Sub
        End Try

        GCMas.DataSource = DS.Tables(0)
        DS.Dispose()
        SetHourGlass(False)

    End Sub
    Private Sub PopulateCijene()
    End Sub

    ''' <summary>
    ''' Builds a two-row lookup that works as a command menu: ID 0 saves the user settings and ID 1
    ''' deletes them, with captions from LR(61) and LR(62). The cboOpcije_EditValueChanged handler
    ''' reacts to these ID values, so the two must stay in step.
    ''' </summary>
    Private Sub PopulateComboOpcije()

        Dim DT As DataTable = New DataTable("Opcije")

        DT.Columns.Add("ID", Type.GetType("System.Int16"))
        DT.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim DR As DataRow = DT.NewRow()
        DR("ID") = 0
        DR("Naziv") = LR(61, -1)
        DT.Rows.Add(DR)

        DR = DT.NewRow()
        DR("ID") = 1
        DR("Naziv") = LR(62, -1)
        DT.Rows.Add(DR)

        With cboOpcije.Properties
            .DataSource = DT
            .DisplayMember = "Naziv"
            .ValueMember = "ID"
        End With

        Dim li1 As LookUpColumnInfo = New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(li1)

    End Sub
    ''' <summary>
    ''' After a choice runs, EditValue is reset to Nothing so the same item can be picked again.
    ''' That reset raises this event once more, and the Nothing check ends that second call.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If IsLoading Then Exit Sub
        Dim value As Object = cboOpcije.EditValue
        If value Is Nothing Then Exit Sub
        Select Case value.ToString
            Case "0"
                SaveUserSettings()
            Case "1"
                DeleteUserSettings()
        End Select
        cboOpcije.EditValue = Nothing
    End Sub
    ''' <summary>
    ''' Window placement is restored only when the layout file exists, because the method returns
    ''' before the Try otherwise. ForceInitialize creates the grid's view before the XML layout is
    ''' applied to it. Keys have the form "UserID|FormName|Setting". A missing setting or a failed
    ''' cast ends the whole Try silently, so a failure on Size also skips Location.
    ''' </summary>
    Private Sub LoadUserSettings()

        If Not IO.File.Exists(putDoXML) Then Exit Sub
        GCNorme.ForceInitialize()
        Me.GVNorme.RestoreLayoutFromXml(putDoXML)

        Try
            ' SaveUserSettings stores StartUp as 0, which as a FormStartPosition is Manual, so the
            ' Location set below is honored.
            Me.StartPosition = CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1, Integer)
            Me.ClientSize = New Size(CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, Integer), _
                                     CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2, Integer))
            Me.Location = New Point(CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, Integer), _
                                    CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2, Integer))
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Writes the grid layout to putDoXML and then three setting records. For user 7 on this form
    ''' the keys are "7|BuildNormeForm|Size", "...|Location" and "...|StartUp". ClientSize is stored
    ''' because LoadUserSettings restores into ClientSize.
    ''' </summary>
    Private Sub SaveUserSettings()

        Me.GVNorme.SaveLayoutToXml(putDoXML)

        Dim CS As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        CS.SettingName = "Size"
        CS.Value1 = CStr(Me.ClientSize.Width)
        CS.Value2 = CStr(Me.ClientSize.Height)
        GetUser.UserSettings.Save(CS, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        CS = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        CS.SettingName = "Location"
        CS.Value1 = CStr(Me.Location.X)
        CS.Value2 = CStr(Me.Location.Y)
        GetUser.UserSettings.Save(CS, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        CS = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        CS.SettingName = "StartUp"
        CS.Value1 = CStr(0)
        CS.Value2 = CStr(0)
        GetUser.UserSettings.Save(CS, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

    End Sub
    ''' <summary>
    ''' When no layout file exists, nothing happens and the form stays open. Removing the file also
    ''' stops LoadUserSettings from restoring the window placement the next time the form opens.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML)
            Me.Close()
        End If


    End Sub

    ''' <summary>
    ''' The norm list is reloaded before the detail grids, because each detail loader reads the
    ''' focused norm of GCNorme.
    ''' </summary>
    Private Sub GVVrste_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVVrste.FocusedRowChanged

        If IsLoading Then Exit Sub
        PopulateGridNorme()
        PopulateGridRad()
        PopulateGridMaterijal()
        PopulateGridMasine()
        PopulateCijene()

    End Sub
    Private Sub GVNormeFocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVNorme.FocusedRowChanged
        If IsLoading Then Exit Sub
        PopulateGridRad()
        PopulateGridMaterijal()
        PopulateGridMasine()
        PopulateCijene()
    End Sub

    ''' <summary>
    ''' Each New button follows the same pattern. IsNew = True and MyRowIndex = 0 tell the save
    ''' handler to append a row, and the number given to LockPanel picks the panel. The norm code is
    ''' editable only here, because ModifyNorma locks it as the key.
    ''' </summary>
    Private Sub btnNewNorma_Click(sender As Object, e As EventArgs) Handles btnNewNorma.Click
        If MyReadOnly Then Exit Sub
        IsNew = True
        MyRowIndex = 0
        LockPanel(1)
        ClearNorma()
        txtNormaSifra.Enabled = True
        txtNormaSifra.Focus()
    End Sub
    Private Sub btnModifyNorma_Click(sender As Object, e As EventArgs) Handles btnModifyNorma.Click
        ModifyNorma()
    End Sub
    Private Sub btnNewRad_Click(sender As Object, e As EventArgs) Handles btnNewRad.Click
        If MyReadOnly Then Exit Sub
        IsNew = True
        MyRowIndex = 0
        LockPanel(2)
        ClearRad()
        seRBR.Focus()
    End Sub
    Private Sub btnModifyRad_Click(sender As Object, e As EventArgs) Handles btnModifyRad.Click
        ModifyRad()
    End Sub
    Private Sub btnNewMaterijal_Click(sender As Object, e As EventArgs) Handles btnNewMaterijal.Click
        If MyReadOnly Then Exit Sub
        IsNew = True
        MyRowIndex = 0
        LockPanel(3)
        ClearMat()
        txtMat.Focus()
    End Sub
    Private Sub btnModifyMat_Click(sender As Object, e As EventArgs) Handles btnModifyMat.Click
        ModifyMat()
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub
    Private Sub btnNewMas_Click(sender As Object, e As EventArgs) Handles btnNewMas.Click
        If MyReadOnly Then Exit Sub
        IsNew = True
        MyRowIndex = 0
        LockPanel(4)
        ClearMas()
        txtMas.Focus()
    End Sub
    Private Sub btnModifyMas_Click(sender As Object, e As EventArgs) Handles btnModifyMas.Click
        ModifyMas()
    End Sub

    ''' <summary>
    ''' 0 hides every panel and gives Esc back to btnIzlaz. Values 1 to 4 center the matching panel
    ''' on the form and make a cancel button the form's CancelButton, so Esc goes to that button.
    ''' Any other value changes nothing.
    ''' </summary>
    Private Sub LockPanel(ByVal Ulaz As Integer)
        Dim x As Integer = 0
        Dim y As Integer = 0
        Select Case Ulaz
            Case 0
                Me.PNLNorma.Visible = False
                Me.PNLRad.Visible = False
                Me.PNLMat.Visible = False
                Me.PNLMas.Visible = False
                Me.CancelButton = Me.btnIzlaz
            Case 1
                Me.CancelButton = Me.btnCancelNorma
                ' Form width 801 and panel width 400 give 400.5 − 200 = 200.5, which CInt rounds
                ' to even as 200. The norm panel is then moved a further 2 pixels up and left.
                x = CInt((Me.Width / 2) - (Me.PNLNorma.Width / 2))
                y = CInt((Me.Height / 2) - (Me.PNLNorma.Height / 2))
                Me.PNLNorma.Location = New Point(x - 2, y - 2)
                Me.PNLNorma.Visible = True
                Me.PNLNorma.BringToFront()
            Case 2
                Me.CancelButton = Me.btnCancelRad
                x = CInt((Me.Width / 2) - (Me.PNLRad.Width / 2))
                y = CInt((Me.Height / 2) - (Me.PNLRad.Height / 2))
                Me.PNLRad.Location = New Point(x, y)
                Me.PNLRad.Visible = True
                Me.PNLRad.BringToFront()
            Case 3
                Me.CancelButton = Me.btnCancelMat
                x = CInt((Me.Width / 2) - (Me.PNLMat.Width / 2))
                y = CInt((Me.Height / 2) - (Me.PNLMat.Height / 2))
                Me.PNLMat.Location = New Point(x, y)
                Me.PNLMat.Visible = True
                Me.PNLMat.BringToFront()
            Case 4
                Me.CancelButton = Me.btnCancelMat
                x = CInt((Me.Width / 2) - (Me.PNLMas.Width / 2))
                y = CInt((Me.Height / 2) - (Me.PNLMas.Height / 2))
                Me.PNLMas.Location = New Point(x, y)
                Me.PNLMas.Visible = True
                Me.PNLMas.BringToFront()
        End Select
    End Sub
    ''' <summary>
    ''' Used in picker mode. It passes the focused norm's id, description and unit to the callback,
    ''' and setting DialogResult to OK closes the modally shown form. With no focused data row, no
    ''' callback or an empty id, nothing happens.
    ''' </summary>
    Private Sub Prenesi()

        If Me.GVNorme.FocusedRowHandle < 0 Then Exit Sub
        If _SetNormeCallBack Is Nothing Then Exit Sub

        Dim NormaID As String = NullToPrazno(Me.GVNorme.GetRowCellValue(Me.GVNorme.FocusedRowHandle, col_NormaID))
        If NormaID = "" Then Exit Sub

        Dim Opis As String = Me.GVNorme.GetRowCellValue(Me.GVNorme.FocusedRowHandle, col_Opis).ToString
        Dim JM As String = Me.GVNorme.GetRowCellValue(Me.GVNorme.FocusedRowHandle, col_JM).ToString

        _SetNormeCallBack.Invoke(NormaID, Opis, JM)

        Me.DialogResult = DialogResult.OK

    End Sub

    Private Sub ClearNorma()
        Me.txtNormaSifra.Text = ""
        Me.txtNormaOpis.Text = ""
        Me.txtNormaJM.Text = ""
    End Sub
    ''' <summary>
    ''' KupacID holds the norm id here. MyRowIndex records the focused row handle so that the save
    ''' handler edits that same row. The panel is filled from the row's current values.
    ''' </summary>
    Private Sub ModifyNorma()
        If MyReadOnly Then Exit Sub
        Dim KupacID As String = ""
        KupacID = Me.GVNorme.GetRowCellValue(Me.GVNorme.FocusedRowHandle, col_NormaID)
        If NullToPrazno(KupacID) = "" Then
            Exit Sub
        End If
        IsNew = False
        MyRowIndex = Me.GVNorme.FocusedRowHandle
        LockPanel(1)
        ClearNorma()
        Me.txtNormaSifra.Text = KupacID
        Me.txtNormaOpis.Text = CType(Me.GVNorme.GetRowCellValue(Me.GVNorme.FocusedRowHandle, col_Opis), String)
        Me.txtNormaJM.Text = CType(Me.GVNorme.GetRowCellValue(Me.GVNorme.FocusedRowHandle, col_JM), String)
        Me.txtNormaSifra.Enabled = False
        Me.txtNormaOpis.Focus()
    End Sub
    ''' <summary>
    ''' The answer to the confirmation is read from gYesNo after ShowYesNo returns. Norme_Brisi
    ''' returns a text, and any non-empty text is treated as a refusal: it is shown and the local
    ''' row is kept.
    ''' </summary>
    Private Sub BrisiNormu()
        If MyReadOnly Then Exit Sub
        Dim KupacID As String = ""
        KupacID = Me.GVNorme.GetRowCellValue(Me.GVNorme.FocusedRowHandle, col_NormaID)
        If NullToPrazno(KupacID) = "" Then Exit Sub
        MyRowIndex = Me.GVNorme.FocusedRowHandle
        ShowYesNo(LR(2362, -1) & " " & KupacID, "", LR(21, -1), False)
        If gYesNo = ENUM_YES_NO.NO Then Exit Sub

        Dim sMsg As String = String.Empty
        Dim Client As New CloudBuild.CloudBuildClient()
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudBuild"))

        Dim sMsgError As String = String.Empty
        Try
            sMsg = Client.Norme_Brisi(gFirmaGUID, KupacID)

            Client.Close()
            If Not String.IsNullOrWhiteSpace(sMsg) Then
                WarningMessage(sMsg)
                Exit Sub
            End If

        Catch ex1 As Net.WebException
            Client.Abort()
            GlobalServiceMessage("BuildNormeForm-BrisiNorma", ex1.ToString)
            Exit Sub
        Catch ex2 As Exception
            Client.Abort()
            WarningMessage(sMsgError & " " & ex2.ToString)
            Exit Sub
        End Try

        ' MyRowIndex is a view row handle, and GetDataRow maps it to the bound row even when the
        ' view is sorted. Deleting handle 3 then selects handle 2, while deleting handle 0 selects
        ' nothing.
        Me.GCNorme.DataSource.Rows.Remove(Me.GVNorme.GetDataRow(MyRowIndex))
        If MyRowIndex > 0 And CType(Me.GCNorme.DataSource, DataTable).Rows.Count > 0 Then Me.GVNorme.SelectRow(MyRowIndex - 1)

    End Sub
    ''' <summary>
    ''' Enter edits the norm in form mode and returns it to the caller in any other mode. Delete
    ''' asks to remove it.
    ''' </summary>
    Private Sub GVNorme_KeyDown(sender As Object, e As KeyEventArgs) Handles GVNorme.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If VrstaPoziva = PozivEnum.Forma Then
                    ModifyNorma()
                Else
                    Prenesi()
                End If
            Case Keys.Delete
                BrisiNormu()
        End Select
    End Sub

    ''' <summary>
    ''' Only a left double click on a data row counts. Negative handles, which are not data rows,
    ''' are ignored.
    ''' </summary>
    Private Sub GVNorme_RowClick(sender As Object, e As RowClickEventArgs) Handles GVNorme.RowClick
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                If VrstaPoziva = PozivEnum.Forma Then
                    ModifyNorma()
                Else
                    Prenesi()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Every empty required field is gathered into one warning. The LR(176) header is added once,
    ''' and focus goes to the first empty field. For example, with the code filled and description
    ''' and unit empty, the warning lists both labels and focus lands on txtNormaOpis.
    ''' </summary>
    Private Sub btnSaveNorma_Click(sender As Object, e As EventArgs) Handles btnSaveNorma.Click
        Dim sMsgError As String = String.Empty
        Dim ctrlError As Control = Nothing
        If Me.txtNormaSifra.Text = "" Then
            sMsgError = LR(176, -1) & vbCrLf
            sMsgError = sMsgError & " - " & Me.lblNormaSifra.Text & vbCrLf
            ctrlError = Me.txtNormaSifra
        End If
        If Me.txtNormaOpis.Text = "" Then
            If sMsgError = "" Then
                sMsgError = LR(176, -1) & vbCrLf
                ctrlError = Me.txtNormaOpis
            End If
            sMsgError = sMsgError & " - " & Me.lblNormaOpis.Text & vbCrLf
        End If
        If Me.txtNormaJM.Text = "" Then
            If sMsgError = "" Then
                sMsgError = LR(176, -1) & vbCrLf
                ctrlError = Me.txtNormaJM
            End If
            sMsgError = sMsgError & " - " & Me.lblNormaJM.Text & vbCrLf
        End If

        If sMsgError <> "" Then
            WarningMessage(sMsgError & vbCrLf & LR(352, -1))
            ctrlError.Focus()
            Exit Sub
        End If

        Dim DR As DataRow
        If IsNew Then
            ' A new row is created from the bound table but is only added after the service
            ' accepts it.
            DR = Me.GCNorme.DataSource.NewRow
        Else
            ' An existing row is edited in place before the call; a rejected or failed save rolls
            ' the edit back below.
            DR = Me.GVNorme.GetDataRow(MyRowIndex)
            ' AcceptChanges commits any pending edits on the row, so a later RejectChanges undoes
            ' only the four fields written below.
            DR.AcceptChanges()
        End If

        DR("NOR_ID") = Me.txtNormaSifra.Text
        ' NOR_VRSTARADAID holds the first two characters of the code, so "0512" gives "05". A code
        ' shorter than two characters is stored whole.
        DR("NOR_VRSTARADAID") = Strings.Left(Me.txtNormaSifra.Text, 2)
        DR("NOR_OPIS") = Me.txtNormaOpis.Text
        DR("NOR_JM") = Me.txtNormaJM.Text

        Dim sMsg As String = String.Empty
        Dim Client As New CloudBuild.CloudBuildClient()
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudBuild"))

        Dim sMsgNo As String = String.Empty
        Try
            ' An empty reply means the save succeeded.
            sMsg = Client.Norme_Snimi(gFirmaGUID, IsNew, Drow_DS(DR, True))
            Client.Close()
            ' Any non-empty reply is treated as a rejection, and the panel stays open for
            ' correction. A numeric reply is a message code, shown translated below.
            If Not String.IsNullOrWhiteSpace(sMsg) AndAlso Not IsNumeric(sMsg) Then
                If Not IsNew Then DR.RejectChanges()
                WarningMessage(sMsg)
                Exit Sub
            End If
        Catch ex1 As Net.WebException
            Client.Abort()
            If Not IsNew Then DR.RejectChanges()
            GlobalServiceMessage("BuildNormeForm-SnimiNorme", ex1.ToString)
            Exit Sub
        Catch ex2 As Exception
            Client.Abort()
            If Not IsNew Then DR.RejectChanges()
            WarningMessage(sMsgNo & " " & ex2.ToString)
            Exit Sub
        End Try

        ' A numeric reply such as "2400" is shown as LR(2400, -1). The panel stays open and an
        ' edited row is rolled back.
        If sMsg <> String.Empty Then
            If Not IsNew Then DR.RejectChanges()
            If IsNumeric(sMsg) Then
                WarningMessage(LR(CInt(sMsg), -1))
            Else
                WarningMessage(sMsg)
            End If
            Exit Sub
        End If
        ' A sort can place the new row anywhere, so its handle is found by searching for the code
        ' from handle 0. Any failure while selecting or focusing the row is ignored.
        If IsNew Then
            Me.GCNorme.DataSource.Rows.Add(DR)
            MyRowIndex = Me.GVNorme.LocateByValue(0, col_NormaID, Me.txtNormaSifra.Text)
        End If

        Try
            Me.GVNorme.SelectRow(MyRowIndex)
            Me.GVNorme.FocusedRowHandle = MyRowIndex
        Catch ex As Exception

        End Try

        Sviraj("STAVKA")
        ' The panel closes only after a successful save.
        LockPanel(0)

    End Sub

    ''' <summary>
    ''' Cancel needs no rollback, because row fields are written only inside the save handler.
    ''' </summary>
    Private Sub btnCancelNorma_Click(sender As Object, e As EventArgs) Handles btnCancelNorma.Click
        Sviraj("OTKAZ")
        LockPanel(0)
    End Sub
    ''' <summary>
    ''' Resets the work panel for a new entry: the order number goes to 1, and every NS amount and
    ''' txtNST go to zero through FMDec(0, 3).
    ''' </summary>
    Private Sub ClearRad()
        seRBR.EditValue = 1
        Me.txtOpisRad.Text = ""
        ceNS2.EditValue = FMDec(0, 3)
        ceNS3.EditValue = FMDec(0, 3)
        ceNS4.EditValue = FMDec(0, 3)
        ceNS5.EditValue = FMDec(0, 3)
        ceNS6.EditValue = FMDec(0, 3)
        ceNS7.EditValue = FMDec(0, 3)
        ceNS8.EditValue = FMDec(0, 3)
        txtNST.EditValue = FMDec(0, 3)
    End Sub

End Class
