''' <summary>
''' Form that shows the point transactions of one loyalty card, fetched from a cloud service, and
''' fills in store names from a cached store table before binding them to the grid. The constructor
''' restores the grid layout and window geometry before Load runs. Load sets isLoading while it
''' fills the options combo, so the combo's change handler ignores that setup. The options combo
''' works as a command menu: picking an entry runs an action, then the selection is cleared. The
''' transfer and entry buttons open child forms under the same MDI parent, and only when online.
''' </summary>
Public Class MALPotrosackeKartice

    ''' <summary>
    ''' True only while Load runs, so that binding the options combo does not trigger save, delete
    ''' or column chooser actions.
    ''' </summary>
    Private isLoading As Boolean = False
    ''' <summary>
    ''' One fixed path in My Documents, used by load, save and delete, so every instance of this
    ''' form shares the same layout file.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Line_KlubPotrosaca_GV.xml"

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        LoadUserSettings()
    End Sub

    Private Sub MALPotrosackeKartice_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        isLoading = True
        Resursi()
        PopulateComboOpcije()

        isLoading = False
    End Sub

    Private Sub Resursi()
        Me.Text = LR(3317, -1) 'Potrošačke kartice
        lblTip.Text = LR(3337, -1)
        lblBrojKartice.Text = LR(2460, -1) 'Broj kartice:


        btnIzlaz.Text = LR(56, 0)
        btnPrenosBodova.Text = LR(3335, 0) 'prenos bodova
        btnUpisBodova.Text = LR(3336, 0) 'upis bodova

        colMAL_KARTICA.Caption = LR(2460, -1) 'Broj kartice
        colMAL_DATUM_VRIJEME.Caption = LR(261, -1) & " " & LR(543, -1) 'Datum vrijeme
        colMAL_BROJBODOVA.Caption = "Broj Bodova" 'Broj bodova
        colPRODAVNICA.Caption = LR(1041, -1) 'Prodavnica
        colMAL_NAPOMENA.Caption = LR(290, -1) 'Napomena
        colMAL_VRSTATRANSAKCIJE.Caption = "Vrsta" 'Vrsta transakcije
        colJUZER.Caption = LR(6, -1) 'Korisnik
    End Sub

    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnPrenosBodova_Click(sender As System.Object, e As System.EventArgs) Handles btnPrenosBodova.Click
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim frm = New MALPrenosBodova
            frm.MdiParent = Me.MdiParent
            frm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub btnUpisBodova_Click(sender As System.Object, e As System.EventArgs) Handles btnUpisBodova.Click
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' Only administrators may open the point entry form, and only when online. Other users
            ' get a warning.
            If GetUser.UserRights(gFirmaGUID).IsAdmin Then
                Dim frm = New MALUpisBodova
                frm.MdiParent = Me.MdiParent
                frm.Show()
            Else
                WarningMessage("Ova opcija je dozvoljena samo Administratorima !")
            End If
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Builds a three-row list with IDs 0, 1 and 2 as the value member. The change handler matches
    ''' these IDs as the strings "0", "1" and "2".
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim dt As New DataTable("Opcije")
        dt.Columns.Add("ID", Type.GetType("System.Int16"))
        dt.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim dtr = dt.NewRow
        dtr("ID") = 0
        dtr("Naziv") = LR(61, -1)
        dt.Rows.Add(dtr)
        dtr = dt.NewRow
        dtr("ID") = 1
        dtr("Naziv") = LR(62, -1)
        dt.Rows.Add(dtr)
        dtr = dt.NewRow
        dtr("ID") = 2
        dtr("Naziv") = LR(138, -1)
        dt.Rows.Add(dtr)

        cboOpcije.Properties.DataSource = dt
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"
        Dim li As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(li)

    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading Then Exit Sub
        Dim opc = cboOpcije.EditValue
        If opc Is Nothing Then Exit Sub
        ' Option 0 saves the layout and window settings. Option 1 deletes the layout file and
        ' closes the form. Option 2 opens the column chooser to the right of the grid, 300 pixels
        ' below the grid's top.
        Select Case opc.ToString
            Case "0"
                SaveUserSettings()
            Case "1"
                DeleteUserSettings()
            Case "2"
                GView.ColumnsCustomization(New System.Drawing.Point(Me.GControl.Width + Me.Left, Me.Top + Me.GControl.Top + 300))
        End Select
        ' Clearing the value fires this handler again, where the Nothing check ends it. It also
        ' lets the same option be picked twice in a row.
        cboOpcije.EditValue = Nothing
    End Sub

    Private Sub LoadUserSettings()
        If IO.File.Exists(putDoXML) Then
            ' Forces the grid to create its columns so the saved layout has something to apply to.
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)
            ' Any exception while reading the window settings is ignored, so size and position
            ' keep their designer values.
            Try
                Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception

            End Try

        End If
    End Sub

    Private Sub SaveUserSettings()
        ' Clears the filter first so the saved layout never reopens with a filter applied.
        GView.ClearColumnsFilter()
        GView.SaveLayoutToXml(putDoXML)
        ' Saves under the same UserID|FormName|Setting keys that LoadUserSettings reads. StartUp
        ' is stored as 0, FormStartPosition.Manual, so the restored Location takes effect.
        Dim us As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "Size"
        us.Value1 = Me.ClientSize.Width
        us.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|Size")
        us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "Location"
        us.Value1 = Me.Location.X
        us.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|Location")
        us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "StartUp"
        us.Value1 = 0
        us.Value2 = 0
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub

    Private Sub DeleteUserSettings()
        ' Stored size and location stay saved, but LoadUserSettings reads them only when this file
        ' exists, so the next opening uses the defaults.
        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

    Private Sub btnOsvjezi_Click(sender As System.Object, e As System.EventArgs) Handles btnOsvjezi.Click
        Dim sc As New CloudKlubPotrosaca.CloudKlubPotrosacaClient
        sc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        sc.ClientCredentials.UserName.Password = gAutoLoginPassword
        sc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))

        Dim dt As DataTable = Nothing
        Try
            ' The card number comes from txtSifra, and only the first returned table is used.
            dt = sc.PregledBodovaJedneKartice(gFirmaGUID, txtSifra.Text).Tables(0)
            sc.Close()
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then 'dodavanje naziva prodavnice
                Dim i As Integer
                Dim drClient As DataRow
                For i = 0 To dt.Rows.Count - 1
                    ' Looks up the store by the primary key of the cached table. When no store
                    ' matches, the row's PRODAVNICA value is left as it was.
                    drClient = classSklad.cacheSklad.Rows.Find(dt.Rows(i)("MAL_PRODAVNICA"))
                    If drClient IsNot Nothing Then
                        dt.Rows(i)("PRODAVNICA") = drClient("SKL_NAZIV")
                    End If
                Next
                ' Marks the filled-in store names as unchanged, so the grid's data has no pending
                ' edits.
                dt.AcceptChanges()
            End If
        Catch ex As Exception
            ' If the service call itself throws, dt is still Nothing and the grid below is
            ' emptied.
            sc.Abort()
            WarningMessage(ex.Message)
        End Try
        GControl.DataSource = dt

    End Sub
End Class
