' Shows a grid of rows loaded by classCjenovnik.PopulateGridCjenDobav and lets the user import a
' spreadsheet or dBase file for a partner picked from a lookup. The grid layout is kept in an XML
' file, and the window size, position and start mode are kept in per-user settings. The
' constructor restores these before Load binds the data. An options combo saves or resets the
' layout, opens column customization, shows the import panel or shows a sample picture. The import
' panel hands the chosen file and partner to CjenDobavImportForm, whose callback reloads the grid.
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO
Public Class CjenovniciDobavljaciForm

    ''' <summary>
    ''' Shared by LoadUserSettings, SaveUserSettings and DeleteUserSettings; whether this file
    ''' exists also decides whether saved window settings are applied at all.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_CjenDobav_GV.xml"
    ''' <summary>
    ''' True only while Load fills the controls, so option changes made then do not run any action.
    ''' </summary>
    Dim isLoading As Boolean
    ''' <summary>
    ''' Runs LoadUserSettings after InitializeComponent, so the grid columns already exist when the
    ''' saved layout is applied, before Load binds any data.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadUserSettings()
    End Sub
    Private Sub CjenovniciDobavljaciForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(1816)
        ' Cancelling the event stops the form's default help-button behaviour after the topic is
        ' opened.
        e.Cancel = True
    End Sub

    Private Sub CjenovniciDobavljaciForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        isLoading = True
        Resursi()
        PopulateLookupDobavljaca()
        PopulateGrid()
        PopulateComboOpcije()
        ' Set after the lookup is bound, so the empty-selection text shows until a partner is
        ' picked.
        GLEDobav.Properties.NullText = LR(1960, -1)
        isLoading = False


        SetHourGlass(False)

    End Sub
    Private Sub Resursi()
        Me.Text = LR(1456, -1)
        lblTIP.Text = LR(1140, -1)


        colCD_KATBR.Caption = LR(340, -1)
        colCD_TARIFA.Caption = LR(200, -1)
        colCD_FC.Caption = LR(1206, -1)
        colCD_ZT.Caption = LR(1221, -1) & " %"
        colCD_NC.Caption = LR(1081, -1)
        colCD_CIJENABEZ.Caption = LR(1995, -1)
        colCD_CIJENASA.Caption = LR(1998, -1)
        colCD_DOBAVLJAC.Caption = LR(497, -1) & " #"
        colDobavljac.Caption = LR(497, -1)
        colCD_DATUM.Caption = LR(261, -1)

        colCD_MARZAPOS.Caption = LR(1035, -1) & " %"
        colCD_EAN13.Caption = LR(339, -1)
        colCD_MASABRUTO.Caption = LR(778, -1) & " " & LR(342, -1)
        colCD_MASANETO.Caption = LR(824, -1) & " " & LR(342, -1)
        colCD_ZAPREMINA.Caption = LR(1779, -1)
        colCD_PAKOVANJE.Caption = LR(2037, -1)
        colCD_SIFRA.Caption = LR(181, -1)
        colCD_NAZIV.Caption = LR(336, -1)
        colCD_MARKA.Caption = LR(436, -1)
        colCD_BREND.Caption = LR(137, -1)
        colCD_ORGBROJ.Caption = LR(478, -1)

        'gcImport
        lblOdabirDatoteke.Text = LR(2078, -1)
        lblDobavljac.Text = LR(497, -1)
        btnOtkazImport.Text = LR(15, 0)
        btnPregled.Text = LR(1189, 0)

    End Sub
    Private Sub PopulateGrid()
        GControl.DataSource = classCjenovnik.PopulateGridCjenDobav()
    End Sub
    Private Sub PopulateComboOpcije()

        ' The ID values 0 to 4 must match the Case branches in cboOpcije_EditValueChanged, which
        ' turn the chosen ID into an action.
        Dim dtOpcije As New System.Data.DataTable("Opcije")
        dtOpcije.Columns.Add("ID", System.Type.GetType("System.Int16"))
        dtOpcije.Columns.Add("Naziv", System.Type.GetType("System.String"))
        Dim newRow As System.Data.DataRow
        newRow = dtOpcije.NewRow
        newRow("ID") = 0
        newRow("Naziv") = LR(61, -1)
        dtOpcije.Rows.Add(newRow)

        newRow = dtOpcije.NewRow
        newRow("ID") = 1
        newRow("Naziv") = LR(62, -1)
        dtOpcije.Rows.Add(newRow)

        newRow = dtOpcije.NewRow
        newRow("ID") = 2
        newRow("Naziv") = LR(138, -1)
        dtOpcije.Rows.Add(newRow)

        newRow = dtOpcije.NewRow
        newRow("ID") = 3
        ' These two entries use fixed text rather than LR lookups.
        newRow("Naziv") = "Import"
        dtOpcije.Rows.Add(newRow)

        newRow = dtOpcije.NewRow
        newRow("ID") = 4
        newRow("Naziv") = "Excel Primjer"
        dtOpcije.Rows.Add(newRow)

        cboOpcije.Properties.DataSource = dtOpcije
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim column1 As DevExpress.XtraEditors.Controls.LookUpColumnInfo = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(column1)

    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading = True Then Exit Sub
        Dim editValue As Object = cboOpcije.EditValue
        If editValue Is Nothing Then
            Return
        End If

        ' The ID is compared as a string against integer cases, which VB converts numerically; an
        ' EditValue of Int16 3 becomes "3" and matches Case 3.
        Dim stringValue As String = editValue.ToString()
        Select Case stringValue
            Case 0
                SaveUserSettings()
            Case 1
                DeleteUserSettings()
            Case 2
                ' Opens the column chooser to the right of the grid and 300 pixels below its top
                ' edge, in screen terms.
                GView.ColumnsCustomization(New System.Drawing.Point(GControl.Width + Me.Left, Me.Top + GControl.Top + 300))
            Case 3
                ' Centres the import panel over the grid; for a grid at top 10 with height 400 and
                ' a panel of height 200, the top is 10 + 200 - 100 = 110.
                Dim importTop As Integer = GControl.Top + (GControl.Height \ 2) - (gcImport.Height \ 2)
                Dim importLeft As Integer = GControl.Left + (GControl.Width \ 2) - (gcImport.Width \ 2)
                gcImport.Location = New Point(importLeft, importTop)
                gcImport.Visible = True
            Case 4
                SlikaExcel.Visible = True
        End Select
        ' Clearing the value lets the same option be picked again; the change event this raises
        ' sees Nothing and returns early.
        cboOpcije.EditValue = Nothing
    End Sub
    Private Sub LoadUserSettings()
        If System.IO.File.Exists(putDoXML) Then
            ' Forces the grid to create its view and columns so that RestoreLayoutFromXml has
            ' something to apply to.
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)
            Try
                ' Keys take the form "UserID|form name|setting"; any missing or invalid entry
                ' throws, and the Catch keeps the designer's defaults for the rest.
                Me.StartPosition = GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New System.Drawing.Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub SaveUserSettings()
        ' The layout file and the three settings are written together, so LoadUserSettings later
        ' finds both.
        GView.SaveLayoutToXml(putDoXML)
        Dim c As classUserSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)

        c.SettingName = "Size"
        c.Value1 = Me.ClientSize.Width
        c.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(c, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        c = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        c.SettingName = "Location"
        c.Value1 = Me.Location.X
        c.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(c, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        c = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        c.SettingName = "StartUp"
        ' StartUp is stored as Manual, because the form only uses the saved Location when
        ' StartPosition is Manual.
        c.Value1 = FormStartPosition.Manual
        c.Value2 = 0
        GetUser.UserSettings.Save(c, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

    End Sub
    Private Sub DeleteUserSettings()

        If System.IO.File.Exists(putDoXML) Then
            ' Closing the form right after deleting means the next opening uses the designer
            ' layout; if no file exists, nothing happens and the form stays open.
            File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub
    Private Sub SlikaExcel_Click(sender As Object, e As EventArgs) Handles SlikaExcel.Click
        SlikaExcel.Visible = False
    End Sub

    Private Sub PopulateLookupDobavljaca()
        GLEDobav.Properties.DataSource = classPartneri.PopulateLookupLINQ()
        GLEDobav.Properties.DisplayMember = "Naziv"
        GLEDobav.Properties.ValueMember = "Sifra"

    End Sub
    Private Sub btnBrowse_Click(sender As System.Object, e As System.EventArgs) Handles btnBrowse.Click

        OpenFD.DefaultExt = "xls"
        ' Offers combined and separate Excel filters plus dBase; the file name box is cleared
        ' first so no earlier choice is offered again.
        OpenFD.Filter = "Excel Files (*.xls;*.xlsx)|*.xls;*.xlsx|Excel 97 - 2003 files (*.xls)|*.xls|Excel Workbook (*.xlsx)|*.xlsx|dBase IV Files (*.dbf)|*.dbf"
        OpenFD.Title = "Import Excel"
        OpenFD.AddExtension = True
        OpenFD.FileName = ""
        If OpenFD.ShowDialog = DialogResult.OK Then
            txtDatoteka.Text = OpenFD.FileName
        End If

    End Sub

    Private Sub btnOtkazImport_Click(sender As System.Object, e As System.EventArgs) Handles btnOtkazImport.Click
        ' Resets the panel to its starting state: no file, header option checked and no partner.
        gcImport.Visible = False
        txtDatoteka.Text = String.Empty
        chkHeader.Checked = True
        Me.GLEDobav.EditValue = Nothing
    End Sub

    Private Sub btnPregled_Click(sender As System.Object, e As System.EventArgs) Handles btnPregled.Click

        ' Needs both a file path and a partner; if either is missing it returns without any
        ' message and leaves the panel open.
        If (String.IsNullOrEmpty(txtDatoteka.Text)) OrElse GLEDobav.EditValue Is Nothing Then
            Return
        End If
        SetHourGlass(True)
        ' Using disposes the import dialog once ShowDialog returns; any grid refresh happens
        ' earlier, through ImportCallback.
        Using ImportFrm As CjenDobavImportForm = New CjenDobavImportForm()


            ImportFrm.myPosiljalac = "CjenovniciDobavljaca"
            ImportFrm.imeFajla = txtDatoteka.Text
            ImportFrm.imaHeaders = chkHeader.Checked
            ImportFrm.DobavljacSifra = Me.GLEDobav.EditValue
            ' The radio group's selected index is passed as the file type, so its item order must
            ' match what the import form expects.
            ImportFrm.VrstaFajla = RadioGroup1.SelectedIndex
            ImportFrm.SetCallBackDelegat = New PopulateRMDelegat(AddressOf ImportCallback)

            ImportFrm.ShowDialog(Me)
        End Using
        gcImport.Visible = False
    End Sub
    ''' <summary>
    ''' The ID argument is ignored; each callback reloads the whole grid from classCjenovnik.
    ''' </summary>
    Private Sub ImportCallback(ByVal ID As Integer)
        Me.PopulateGrid()
    End Sub

    Private Sub GView_RowStyle(sender As Object, e As RowStyleEventArgs) Handles GView.RowStyle
        Dim View As GridView = CType(sender, GridView)
        ' Negative handles belong to group rows and other special rows, which keep their default
        ' look.
        If (e.RowHandle >= 0) Then
            ' The value goes through NullToPrazno before the emptiness check; rows with a value in
            ' the CD_SIFRA column get a WhiteSmoke to LightGreen gradient.
            Dim links As String = NullToPrazno(View.GetRowCellValue(e.RowHandle, Me.colCD_SIFRA))
            If (Not String.IsNullOrEmpty(links)) Then
                e.Appearance.BackColor = Color.WhiteSmoke
                e.Appearance.BackColor2 = Color.LightGreen
            End If
        End If
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' Index 1 unchecks the header option, but picking another index later does not check it
        ' again.
        If RadioGroup1.SelectedIndex = 1 Then
            chkHeader.Checked = False
        End If
    End Sub
End Class
