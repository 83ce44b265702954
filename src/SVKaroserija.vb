' A WinForms form that lists the rows returned by classServisiVozila.Karoserija_PopulateGrid in a
' DevExpress grid and lets the user add, edit, delete and print them. The grid and the edit panel
' PNL take turns on screen through LockPanel. While PNL is visible, btnPrintaj saves and btnIzlaz
' cancels; otherwise they print and close the form. myID and isNew carry the edit mode from
' btnNovi_Click or Izmjeni to Snimi. Grid layout is kept in an XML file, and window size, position
' and start mode are kept in GetUser.UserSettings; the constructor restores both before Load runs.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Preview
Public Class SVKaroserija

#Region "Forma Globals"
    ''' <summary>
    ''' The layout file sits in the Windows profile's Documents folder, so it is shared by every
    ''' application user on that profile, while the window settings are keyed by GetUser.UserID.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_SVKaroserija_GV.xml"
    ''' <summary>
    ''' Starts True so that EditValueChanged events raised while Load fills the combo are ignored;
    ''' Load sets it False only at its end.
    ''' </summary>
    Private isLoading As Boolean = True
    Private isNew As Boolean = False
    ''' <summary>
    ''' Holds -1 for a new record, otherwise the ID of the row being edited; Snimi passes it to
    ''' Karoserija_Snimi together with isNew.
    ''' </summary>
    Private myID As Integer = 0
#End Region

#Region "Forma Load / HelpButtonClicked"
    Private Sub SVKaroserija_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        Resursi()
        PopulateGrid()
        ButtonsEnabled()
        PopulateComboOpcije()
        isLoading = False
    End Sub

    Private Sub SVKaroserija_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(2306)
        ' Cancelling stops the default context-help cursor mode after HelpPoziv has handled the
        ' request.
        e.Cancel = True
    End Sub
#End Region

#Region "Sub New"
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Must follow InitializeComponent because it uses GView and GControl, which the designer
        ' code creates.
        LoadUserSettings()
    End Sub
#End Region

#Region "Resursi"
    Private Sub Resursi()
        Me.Text = LR(2882, -1)

        lblTIP.Text = LR(500, -1) & " - " & LR(2882, -1)

        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)

        colOB_NAZIV.Caption = LR(336, -1)

        lblNaziv.Text = LR(336, -1) & ":"

        PNL.Text = LR(1365, -1)
    End Sub
#End Region

#Region "Combo"
    ''' <summary>
    ''' The combo holds three action IDs: 0 saves layout and window settings, 1 deletes the layout
    ''' file and closes the form, 2 opens the column chooser.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim dt As New DataTable("Opcije")
        dt.Columns.Add("ID", Type.GetType("System.Int16"))
        dt.Columns.Add("Naziv", Type.GetType("System.String"))
        Dim r As DataRow

        r = dt.NewRow()
        r("ID") = 0
        r("Naziv") = LR(61, -1)
        dt.Rows.Add(r)

        r = dt.NewRow()
        r("ID") = 1
        r("Naziv") = LR(62, -1)
        dt.Rows.Add(r)

        r = dt.NewRow()
        r("ID") = 2
        r("Naziv") = LR(138, -1)
        dt.Rows.Add(r)

        cboOpcije.Properties.DataSource = dt
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim Col1 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)

        cboOpcije.Properties.Columns.Add(Col1)
    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If Not isLoading Then
            Dim var As Object
            var = cboOpcije.EditValue
            If var Is Nothing Then Exit Sub
            Dim EditValue As String = var.ToString
            Select Case EditValue
                Case "0"
                    SaveUserSettings()
                    Exit Select
                Case "1"
                    DeleteUserSettings()
                Case "2"
                    ' Places the chooser at the grid's right edge and 300 px below its top, offset
                    ' by the form's position. For example, Left 100 and grid width 600 give X =
                    ' 700.
                    GView.ColumnsCustomization(New Point(GControl.Width + Me.Left, Me.Top + GControl.Top + 300))
                Case Else
                    Exit Select
            End Select
            ' Clearing the value lets the same option be picked again; the event this raises exits
            ' early because the value is Nothing.
            cboOpcije.EditValue = Nothing
        End If
    End Sub
#End Region

#Region "LoadUserSettings / SaveUserSettings / DeleteUserSettings"
    Private Sub LoadUserSettings()
        If IO.File.Exists(putDoXML) Then
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)

            ' Any failure reading the three settings is swallowed, which leaves the designer size
            ' and position. These settings are read only when the layout file exists. StartUp is
            ' saved as 0, which is FormStartPosition.Manual, so the stored Location takes effect.
            Try
                Me.StartPosition = CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1, FormStartPosition)
                ' Value1 is the width and Value2 the height, matching the order SaveUserSettings
                ' writes them in.
                Me.ClientSize = New Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2))
                Me.Location = New Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2))
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub SaveUserSettings()
        GView.SaveLayoutToXml(putDoXML)

        Dim uID As classUserSettings
        uID = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        uID.SettingName = "Size"
        uID.Value1 = Me.ClientSize.Width
        uID.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(uID, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        uID = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        uID.SettingName = "Location"
        uID.Value1 = Me.Location.X
        uID.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(uID, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        uID = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        uID.SettingName = "StartUp"
        uID.Value1 = 0
        uID.Value2 = 0
        GetUser.UserSettings.Save(uID, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub

    ''' <summary>
    ''' With no layout file nothing happens and the form stays open. After deletion, the next
    ''' opening finds no file, so it uses the default layout and the designer's window size and
    ''' position.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If IO.File.Exists(putDoXML) Then
            IO.File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub
#End Region

#Region "Grid"
    ''' <summary>
    ''' Edit, delete and print need at least one row. Offline mode then disables New, Edit and
    ''' Delete but leaves Print as the row count set it.
    ''' </summary>
    Private Sub ButtonsEnabled()
        If GView.RowCount = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnPrintaj.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
            btnPrintaj.Enabled = True
        End If

        If gOnlineOffLine = OnlineOffLine.OffLine Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnNovi.Enabled = False
        End If
    End Sub

    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        If gOnlineOffLine = OnlineOffLine.OffLine Then Exit Sub
        Select Case e.KeyCode
            Case Keys.Enter
                Izmjeni()
                Exit Select
            Case Keys.Delete
                Brisi()
                Exit Select
            Case Else
                Exit Select
        End Select
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If gOnlineOffLine = OnlineOffLine.OffLine Then Exit Sub
        ' A double left-click on a data row opens it for editing; negative row handles are
        ' skipped.
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then If e.RowHandle >= 0 Then Izmjeni()
    End Sub

    Private Sub PopulateGrid()
        SetHourGlass(True)
        Dim ret As DataTable
        ret = classServisiVozila.Karoserija_PopulateGrid
        GControl.DataSource = ret
        ret.Dispose()
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub
#End Region

#Region "ButtonsClick"
    ''' <summary>
    ''' True shows the panel at a fixed spot, hides the grid and the New, Edit and Delete buttons,
    ''' and relabels Print and Exit. Print is forced enabled because an empty grid may have disabled
    ''' it. False reverses this, except for button Enabled states, which callers reset with
    ''' ButtonsEnabled or PopulateGrid.
    ''' </summary>
    Private Sub LockPanel(Ulaz As Boolean)
        If Ulaz = True Then
            PNL.Location = New Point(12, 78)
            PNL.Visible = True
            GControl.Visible = False
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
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
        If btnNovi.Enabled Then
            ClearFields()
            LockPanel(True)
            ' isNew, not the -1, is what tells Karoserija_Snimi that this is an insert.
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
        If PNL.Visible = True Then
            Snimi()
        Else
            Printaj()
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        If PNL.Visible = True Then
            Sviraj("OTKAZ")
            LockPanel(False)
            ' LockPanel(True) forced Print enabled, so the row-count and offline rules must be
            ' applied again.
            ButtonsEnabled()
        Else
            Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub
#End Region

#Region "Forma"
    Private Sub ClearFields()
        txtNaziv.Text = ""
    End Sub

    Private Sub Izmjeni()
        ClearFields()

        Dim Naziv As String = ""

        ' Any failure reading the cell, such as having no focused row, is swallowed and leaves
        ' Naziv empty.
        Try
            Naziv = GView.GetFocusedRowCellValue(colOB_NAZIV)
        Catch
        End Try

        ' An empty name is treated as no editable row, so the panel is not opened.
        If Not Naziv = "" Then
            myID = CInt(GView.GetFocusedRowCellValue(colOB_ID))
            isNew = False

            txtNaziv.Text = Naziv

            LockPanel(True)
            txtNaziv.SelectAll()
            txtNaziv.Focus()
        End If
    End Sub

    Private Sub Brisi()
        Dim ID As Integer = 0
        Dim Rez As String = ""

        Try
            ID = CInt(GView.GetFocusedRowCellValue(colOB_ID))
        Catch
        End Try

        ' An ID of 0, whether read from the row or left by a failed read, skips deletion without
        ' asking.
        If Not ID = 0 Then
            ShowYesNo(LR(2362, -1) & " " & GView.GetFocusedRowCellValue(colOB_NAZIV) & "?", "", LR(21, -1), False)
            ' Only an explicit NO cancels. Karoserija_Brisi returns an empty string on success;
            ' any other text is shown as a warning and the grid is not reloaded.
            If gYesNo <> ENUM_YES_NO.NO Then
                Rez = classServisiVozila.Karoserija_Brisi(ID)
                If Not Rez = "" Then
                    WarningMessage(Rez)
                Else
                    PopulateGrid()
                End If
            End If
        End If
    End Sub

    Private Sub Printaj()
        Dim t1 As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim t2 As String = Me.Text
        Dim t3 As String = ""
        Dim t4 As String = My.Application.Info.Copyright
        Dim t5 As String = "[Page # of Pages #]"
        Dim t6 As String

        ' Only the first letter of Prezime is taken; an empty Prezime gives none.
        t6 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        ' The current date and time are appended to the footer signature only when
        ' GetFirma.DatumNaDokumentima is set.
        If GetFirma.DatumNaDokumentima Then
            t6 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            t6 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        With TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
            .Header.Content.Clear()
            .Footer.Content.Clear()
            .Header.Content.AddRange(New String() {t1, t2, t3})
            .Footer.Content.AddRange(New String() {t4, t5, t6})
        End With

        ' The document is rebuilt from the grid's current rows and layout on each call, before the
        ' preview is shown.
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

    ''' <summary>
    ''' An empty name is not saved and the panel stays open. After saving, the grid is reloaded
    ''' before the panel is hidden, and the save call's result is not checked.
    ''' </summary>
    Private Sub Snimi()
        If Not txtNaziv.Text = "" Then
            classServisiVozila.Karoserija_Snimi(myID, txtNaziv.Text, isNew)
            PopulateGrid()
            LockPanel(False)
        End If
    End Sub
#End Region
End Class
