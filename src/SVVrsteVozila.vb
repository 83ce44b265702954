' Shows a DevExpress grid of records, each with an ID and a name, and lets the user add, rename,
' delete and print them. Data comes from classServisiVozila. One form switches between two modes:
' list mode shows the grid, and edit mode shows the PNL panel with a single name box. LockPanel
' switches modes and also changes what btnPrintaj and btnIzlaz do. The isNew and myID fields carry
' the add-or-rename choice from btnNovi_Click or Izmjeni through to Snimi. Grid layout, form size
' and form position are saved per user, and restored when the form is built.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.LookAndFeel
Partial Public Class SVVrsteVozila
    ''' <summary>
    ''' Layout file in the user's Documents folder; LoadUserSettings, SaveUserSettings and
    ''' DeleteUserSettings all use this one path.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_SVVrsteVozila_GV.xml"
    ''' <summary>
    ''' Cleared only at the end of the Load handler, after the options combo has been given its data
    ''' source.
    ''' </summary>
    Dim isLoading As Boolean = True '  to prevent combo event to occur in load routine
    ''' <summary>
    ''' Passed to VrsteVozila_Snimi; btnNovi_Click sets it True and Izmjeni sets it False.
    ''' </summary>
    Dim isNew As Boolean = False
    ''' <summary>
    ''' -1 while a new record is being entered, otherwise the ID of the focused grid row being
    ''' renamed.
    ''' </summary>
    Dim myID As Integer = 0

    ' ********************************************************************************************************
    Private Sub SVVrsteVozila_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        isLoading = True ' still loading so combo wont raise events

        ' PopulateGrid already calls ButtonsEnabled; the combo is filled last, so its data-source
        ' change still happens while isLoading is True.
        Resursi()
        PopulateGrid()
        ButtonsEnabled()
        PopulateComboOpcije()

        isLoading = False

    End Sub
    Private Sub SVVrsteVozila_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(2305)
        ' Cancelling stops the form's default help-cursor mode after the custom help call.
        e.Cancel = True
    End Sub
    ''' <summary>
    ''' LoadUserSettings needs the grid controls, so it must run after InitializeComponent.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadUserSettings()

    End Sub
    ' ********************************************************************************************************
    Private Sub Resursi()

        Me.Text = LR(2881, -1)

        lblTIP.Text = LR(500, -1) & " - " & LR(2881, -1)

        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)

        colVV_NAZIV.Caption = LR(336, -1)

        lblNaziv.Text = LR(336, -1) & ":" ' Naziv:

        PNL.Text = LR(1365, -1)

    End Sub
    ''' <summary>
    ''' The IDs 0, 1 and 2 here are the same values that cboOpcije_EditValueChanged matches as the
    ''' strings "0", "1" and "2".
    ''' </summary>
    Private Sub PopulateComboOpcije()

        Dim table As DataTable = New DataTable("Opcije")

        table.Columns.Add("ID", Type.GetType("System.Int16"))
        table.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim row As DataRow
        row = table.NewRow()
        row("ID") = 0
        row("Naziv") = LR(61, -1)  ' "Snimi izgled"
        table.Rows.Add(row)

        row = table.NewRow()
        row("ID") = 1
        row("Naziv") = LR(62, -1)  ' Resetuj izgled
        table.Rows.Add(row)

        row = table.NewRow()
        row("ID") = 2
        row("Naziv") = LR(138, -1)  ' Podesi kolone za grid
        table.Rows.Add(row)

        cboOpcije.Properties.DataSource = table
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim col As DevExpress.XtraEditors.Controls.LookUpColumnInfo
        col = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)

        ' Only the name column is listed in the dropdown; the ID stays hidden and serves as the
        ' value.
        cboOpcije.Properties.Columns.Add(col) ' dodaj tu jednu celiju na combobox

    End Sub  ' popunjava combo sa opcijama kao sto je Snimajne podesavanja itd.
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged

        If (isLoading = False) Then 'because when populating Rtype..that also raises this event..so we cancel that

            Dim vybrano As Object
            vybrano = cboOpcije.EditValue

            If vybrano Is Nothing Then
                ' do nothing
            Else

                ' The Int16 value is compared through ToString, so ID 0 matches Case "0".
                Select Case vybrano.ToString

                    Case "0"
                        SaveUserSettings()

                    Case "1"
                        DeleteUserSettings()

                    Case "2"

                        ' Opens the column chooser beside the grid. For example, with the form at
                        ' Left 100, Top 50, and the grid 600 wide at Top 40, it opens at (700,
                        ' 390).
                        GView.ColumnsCustomization(New Point(GControl.Width + Me.Left, Me.Top + GControl.Top + 300))

                End Select

                ' Resetting raises this event again; the Nothing branch ignores it, so the combo
                ' acts like a command menu and the same option can be picked again.
                cboOpcije.EditValue = Nothing

            End If

        End If

    End Sub


    ' ********************************************************************************************************
    ' Upravljanje Layout-om forme
    ' ********************************************************************************************************
    Private Sub LoadUserSettings()

        ' Size and position are restored only when the layout file exists, because
        ' SaveUserSettings writes all of them together.
        If System.IO.File.Exists(putDoXML) Then 'ako postoji odredjeni fajl sa config-om grida kako treba sloziti kol u view-u
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)

            ' Keys have the form UserID|FormName|Setting, for example "5|FormName|Size" for user
            ' 5; any exception here is swallowed, leaving the designer's size and position.
            Try
                ' za user settings uses UserSettings.vb
                Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
                Me.ClientSize = New System.Drawing.Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
                Me.Location = New System.Drawing.Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
            Catch ex As Exception

            End Try

        End If

    End Sub
    Private Sub SaveUserSettings()

        ' Overwrites the layout file with the grid's current columns, order and widths.
        GView.SaveLayoutToXml(putDoXML)

        ' size of form
        Dim us As classUserSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "Size"
        us.Value1 = Me.ClientSize.Width
        us.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        ' location of form
        us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "Location"
        us.Value1 = Me.Location.X
        us.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        ' FormStartupPosition
        us = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        us.SettingName = "StartUp"
        ' StartUp is stored as 0, which LoadUserSettings assigns to StartPosition; 0 is
        ' FormStartPosition.Manual, so the restored Location takes effect.
        us.Value1 = 0
        us.Value2 = 0
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

    End Sub
    Private Sub DeleteUserSettings()
        ' With no saved layout, nothing happens and the form stays open. Otherwise the file is
        ' removed and the form closes, so the next opening uses the designer layout.
        If System.IO.File.Exists(putDoXML) Then
            System.IO.File.Delete(putDoXML)
            Me.Close()
        End If

    End Sub

    ' ********************************************************************************************************
    Private Sub ButtonsEnabled()

        ' Rename, delete and print need at least one row.
        If GView.RowCount = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnPrintaj.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
            btnPrintaj.Enabled = True
        End If

        ' Checked after the row test, so offline mode always disables editing and adding; printing
        ' is left as the row count set it.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnNovi.Enabled = False
        End If


    End Sub
    ' ********************************************************************************************************
    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown

        ' Offline mode also blocks the Enter and Delete shortcuts, not just the buttons.
        If gOnlineOffLine = OnlineOffLine.OffLine Then Exit Sub

        Select Case e.KeyCode

            Case Keys.Enter
                Izmjeni()

            Case Keys.Delete
                Brisi()

        End Select

    End Sub
    Private Sub GView_RowClick(sender As Object, e As RowClickEventArgs) Handles GView.RowClick

        If e.Button = MouseButtons.Left And e.Clicks >= 2 And gOnlineOffLine <> OnlineOffLine.OffLine Then
            ' Negative row handles, such as group rows, are skipped, so only a double-click on a
            ' data row opens editing.
            If e.RowHandle >= 0 Then Izmjeni()
        End If

    End Sub
    Private Sub PopulateGrid()

        SetHourGlass(True)
        Dim tb As DataTable = classServisiVozila.VrsteVozila_PopulateGrid()

        GControl.DataSource = tb

        tb.Dispose()

        ButtonsEnabled()

        SetHourGlass(False)

    End Sub

    ' ********************************************************************************************************
    Private Sub LockPanel(Ulaz As Boolean)

        ' In edit mode btnPrintaj becomes the save button and btnIzlaz the cancel button; their
        ' click handlers use PNL.Visible to tell the modes apart.
        If Ulaz = True Then
            ' unosenje i editovanje
            PNL.Location = New System.Drawing.Point(12, 78)
            PNL.Visible = True

            GControl.Visible = False
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            ' Enabled even on an empty grid, because here it saves instead of printing.
            btnPrintaj.Enabled = True

            btnPrintaj.Text = LR(162, 0)
            btnIzlaz.Text = LR(15, 0)

            cboOpcije.Visible = False
        Else
            PNL.Visible = False
            GControl.Visible = True
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)

            cboOpcije.Visible = True

            btnNovi.Focus()
        End If


    End Sub
    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        ' Keeps offline mode from opening the edit panel.
        If btnNovi.Enabled = True Then
            ClearFields()
            LockPanel(True)
            ' -1 marks a record that is not yet in the store.
            myID = -1
            isNew = True
            txtNaziv.Focus()
        End If

    End Sub
    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub
    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        ' One button: save while the edit panel is visible, print the grid otherwise.
        If PNL.Visible = True Then Snimi() Else Printaj()
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        If PNL.Visible = True Then
            ' ako je otkljucan pejn i zelimo izac...dozvoli
            Sviraj("OTKAZ")
            ' Cancelling drops the typed name without saving; ButtonsEnabled then resets the
            ' enabled states that LockPanel changed.
            LockPanel(False)
            ButtonsEnabled()
        Else
            ' ako je zakljucan pejn i zelimo izac..ovo znaci kako korisnik u tom trenu nije u nekom unosu vec je samo izabrao kategoriju pa zeli ipak da ne napravi nista nego vrati se korake unazad i izadje
            Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub
    Private Sub ClearFields()
        txtNaziv.Text = ""
    End Sub
    Private Sub Izmjeni()

        ClearFields()

        Dim VV_NAZIV As String = ""

        Try
            ' If reading the focused cell throws, VV_NAZIV stays empty and is treated as if no row
            ' were focused.
            VV_NAZIV = GView.GetFocusedRowCellValue(colVV_NAZIV)
        Catch

        End Try

        If VV_NAZIV = "" Then
            ' there is no focused row..so we do nothing
        Else
            ' there is some info in the grid
            myID = GView.GetFocusedRowCellValue(colVV_ID)
            isNew = False
            txtNaziv.Text = VV_NAZIV

            LockPanel(True)

            txtNaziv.SelectAll()
            txtNaziv.Focus()

        End If

    End Sub
    Private Sub Brisi()
        Dim idGrida As Integer = 0
        Dim greska As String = ""

        Try
            ' A failed read leaves 0, which is treated as nothing to delete.
            idGrida = GView.GetFocusedRowCellValue(colVV_ID)
        Catch

        End Try

        If Not (idGrida = 0) Then
            ' ShowYesNo reports the user's answer through the global gYesNo, which is read on the
            ' next line.
            ShowYesNo(LR(2362, -1) & " " & GView.GetFocusedRowCellValue(colVV_NAZIV) & "?", "", LR(21, -1), False) ' Brisem
            If gYesNo Then
                greska = classServisiVozila.VrsteVozila_Brisi(idGrida)
                ' A non-empty return is an error text to show; the grid is reloaded only when the
                ' delete succeeds.
                If greska <> "" Then
                    WarningMessage(greska)
                Else
                    PopulateGrid()
                End If
            End If
        End If

    End Sub
    Private Sub Printaj()
        ' ********************************************************************************************************
        Dim firma As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim nazivIzvjestaja As String = Me.Text
        Dim stavke As String = ""
        Dim copyright As String = My.Application.Info.Copyright
        Dim pageNumber As String = "[Page # of Pages #]"
        Dim userIme As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        ' The footer shows the first name and the surname's first letter with a period; when the
        ' company setting is on, the current date and time are added.
        If GetFirma.DatumNaDokumentima = True Then
            userIme = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            userIme = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        ' ********************************************************************************************************
        Dim zag As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
        ' Cleared first so that repeated prints do not pile up header and footer text.
        zag.Header.Content.Clear()
        zag.Footer.Content.Clear()

        zag.Header.Content.AddRange(New String() {firma, nazivIzvjestaja, stavke})
        ' "[Page # of Pages #]" is the DevExpress printing placeholder that is replaced by the
        ' page number and page count when the document is built.
        zag.Footer.Content.AddRange(New String() {copyright, pageNumber, userIme})

        ' The document must be built before the preview so it shows the grid's current data and
        ' layout.
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)
        ' ********************************************************************************************************

    End Sub
    Private Sub Snimi()
        ' An empty name saves nothing and leaves the edit panel open.
        If txtNaziv.Text <> "" Then
            classServisiVozila.VrsteVozila_Snimi(myID, txtNaziv.Text, isNew)
            ' The grid is reloaded first, so the list shows the saved record when it comes back
            ' into view.
            PopulateGrid()
            LockPanel(False)
        End If

    End Sub

End Class
