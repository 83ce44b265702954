' Lists named norms in a DevExpress master grid and edits the item lines of one norm in a panel
' that replaces the grid. Editing (Izmjeni) or creating (btnNovi) loads lines into GCSta through
' PopulateGridSta, then LockPanel(True) shows PNL. While PNL is visible, the print button saves
' through Snimi and the exit button cancels. Lines are added by the ArtikliForm callback and
' removed with the Delete key, and the grid layout and window geometry persist per user.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting


Public Class SVNormativiForm

  ''' <summary>
  ''' Layout file in the user's Documents folder; LoadUserSettings restores anything only if it
  ''' exists, and DeleteUserSettings removes it.
  ''' </summary>
  Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_SVNormativiForm_GV.xml"
  ''' <summary>
  ''' True while the form is being built, so filling cboOpcije cannot trigger the save, reset or
  ''' customize actions in its EditValueChanged handler.
  ''' </summary>
  Private isLoading As Boolean


  ''' <summary>
  ''' Button states depend on the row count, so ButtonsEnabled must run after PopulateGrid; the
  ''' combo is filled last while still guarded by isLoading.
  ''' </summary>
  Private Sub SVNormativiForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    isLoading = True

    Resursi()
    PopulateGrid()
    ButtonsEnabled()
    PopulateComboOpcije()

    isLoading = False
  End Sub

  Private Sub SVNormativiForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
    Call modMain.HelpPoziv(2307)
    ' Cancelling stops the default help-cursor mode after the help call.
    e.Cancel = True
  End Sub

  Public Sub New()
    ' Set before InitializeComponent so events raised during designer setup are ignored until Load
    ' clears the flag.
    isLoading = True
    InitializeComponent()
    LoadUserSettings() 'i veličina forme
  End Sub


  ''' <summary>
  ''' LockPanel swaps the btnPrintaj and btnIzlaz captions while the panel is open and restores them
  ''' with the same numbers used here, so both places must change together.
  ''' </summary>
  Private Sub Resursi()

    Text = LR(2883, -1)

    lblTIP.Text = LR(500, -1) & " - " & LR(2883, -1)

    btnNovi.Text = LR(157, 0)
    btnNovaSta.Text = LR(157, 0)
    btnIzmjeni.Text = LR(158, 0)
    btnPrintaj.Text = LR(160, 0)
    btnBrisi.Text = LR(159, 0)
    btnIzlaz.Text = LR(56, 1)

    colNaziv.Caption = LR(336, -1)

    lblNaziv.Text = LR(336, -1) & ":"

    colSta_Sifra.Caption = LR(181, -1)
    colSta_Naziv.Caption = LR(336, -1)
    colSta_Kol.Caption = LR(929, -1)

    PNL.Text = LR(1365, -1)

  End Sub


  ''' <summary>
  ''' Builds a three-row lookup whose IDs 0, 1 and 2 match the text cases in
  ''' cboOpcije_EditValueChanged: save layout, reset layout, column chooser.
  ''' </summary>
  Private Sub PopulateComboOpcije()
    Dim itbl As New DataTable("Opcije")
    Dim irow As DataRow
    Dim lookUpColumnInfo As DevExpress.XtraEditors.Controls.LookUpColumnInfo

    itbl.Columns.Add("ID", Type.GetType("System.Int16"))
    itbl.Columns.Add("Naziv", Type.GetType("System.String"))

    irow = itbl.NewRow
    irow.Item("ID") = 0
    irow.Item("Naziv") = LR(61, -1)
    itbl.Rows.Add(irow)

    irow = itbl.NewRow
    irow.Item("ID") = 1
    irow.Item("Naziv") = LR(62, -1)
    itbl.Rows.Add(irow)

    irow = itbl.NewRow
    irow.Item("ID") = 2
    irow.Item("Naziv") = LR(138, -1)
    itbl.Rows.Add(irow)

    cboOpcije.Properties.DataSource = itbl
    cboOpcije.Properties.DisplayMember = "Naziv"
    cboOpcije.Properties.ValueMember = "ID"
    lookUpColumnInfo = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
    cboOpcije.Properties.Columns.Add(lookUpColumnInfo)
  End Sub


  Private Sub cboOpcije_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged
    Dim s As Object
    Dim ss As String

    If Not isLoading Then
      s = cboOpcije.EditValue
      If s IsNot Nothing Then
        ss = s.ToString
        ' EditValue is the Int16 ID, so it is compared through its text form, e.g. 1 becomes "1".
        Select Case ss
          Case "0"
            Call SaveUserSettings()
          Case "1"
            Call DeleteUserSettings()
          Case "2"
            ' Places the column chooser right of the grid; with grid width 600 and form left 100
            ' it opens at x = 700, and y is form top plus grid top plus 300.
            Call GView.ColumnsCustomization(New Point(Me.GControl.Width + Me.Left, Me.Top + Me.GControl.Top + 300))
        End Select
        ' Clearing lets the same option be picked again; the event this raises carries Nothing and
        ' is skipped by the null check.
        cboOpcije.EditValue = Nothing
      End If
    End If
  End Sub


  ''' <summary>
  ''' Window settings are read only when the layout file exists. A missing key or bad value falls
  ''' into the empty Catch and keeps whatever was set before the failure.
  ''' </summary>
  Private Sub LoadUserSettings()
    If IO.File.Exists(putDoXML) Then
      ' Columns must exist before an XML layout can be applied to them.
      GControl.ForceInitialize()
      GView.RestoreLayoutFromXml(putDoXML)
      Try
        ' Keys follow UserID|FormName|Setting, exactly as SaveUserSettings writes them.
        Me.StartPosition = CType(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1, FormStartPosition)
        Me.ClientSize = New Size(CType(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1, Integer), CType(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2, Integer))
        Me.Location = New Point(CType(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1, Integer), CType(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2, Integer))
      Catch ex As Exception

      End Try
    End If
  End Sub


  Private Sub SaveUserSettings() 'snima velicinu kolona i poziciju i velicinu forme
    GView.SaveLayoutToXml(putDoXML)
    Dim Save As New classUserSettings(GetUser.UserID, Me.Name.ToString)
    Save.SettingName = "Size"
    Save.Value1 = Me.ClientSize.Width
    Save.Value2 = Me.ClientSize.Height
    GetUser.UserSettings.Save(Save, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")
    Save = New classUserSettings(GetUser.UserID, Me.Name.ToString)
    Save.SettingName = "Location"
    Save.Value1 = Me.Location.X
    Save.Value2 = Me.Location.Y
    GetUser.UserSettings.Save(Save, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")
    Save = New classUserSettings(GetUser.UserID, Me.Name.ToString)
    Save.SettingName = "StartUp"
    ' 0 casts to FormStartPosition.Manual, so the saved Location is honoured on the next load.
    Save.Value1 = 0
    Save.Value2 = 0
    GetUser.UserSettings.Save(Save, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")
  End Sub


  ''' <summary>
  ''' Closes only when a layout file existed. Without the file, the next load skips both the layout
  ''' and the saved size and position.
  ''' </summary>
  Private Sub DeleteUserSettings()

    If IO.File.Exists(putDoXML) Then
      IO.File.Delete(putDoXML)
      Me.Close()
    End If

  End Sub


  ''' <summary>
  ''' Edit, delete and print need at least one row. Offline mode also blocks edit, delete and new
  ''' whatever the row count, but leaves print enabled.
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

#Region "Grid"

  Private Sub GView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown


    Select Case e.KeyCode
      ' Both keys reach the same offline checks as the buttons, inside Izmjeni and Brisi.
      Case Keys.Enter
        Call Izmjeni()
      Case Keys.Delete
        Call Brisi()
    End Select
  End Sub

  Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick

    ' RowHandle >= 0 excludes group and special rows, so only a data row opens the editor.
    If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then
      Call Izmjeni()
      Return
    End If

  End Sub

  ''' <summary>
  ''' Removes the line only from the bound table; nothing reaches storage until Snimi.
  ''' </summary>
  Private Sub GVStaKeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GVSta.KeyDown

    Dim iRed As Integer
    Dim Red As Integer

    Select Case e.KeyCode
      Case Keys.Delete

        iRed = GVSta.FocusedRowHandle
        ' Handles differ from table positions once the view is sorted or filtered, so the handle
        ' is mapped first; a negative index means no data row.
        Red = GVSta.GetDataSourceRowIndex(iRed)

        If Red >= 0 Then
          CType(GCSta.DataSource, DataTable).Rows.RemoveAt(Red)
        End If

    End Select

  End Sub


#End Region


#Region "populate"

  Private Sub PopulateGrid()

    Dim itbl As DataTable

    SetHourGlass(True)

    ' Each row carries the norm name in colNaziv, which the other methods use as the norm's key.
    itbl = classServisiVozila.Normativi_PopulateGrid()

    GControl.DataSource = itbl

    itbl.Dispose()

    ButtonsEnabled()

    SetHourGlass(False)

  End Sub

  ''' <summary>
  ''' A new norm uses the fixed key "-1-" instead of a row name. An empty name loads nothing and
  ''' leaves GCSta as it was.
  ''' </summary>
  Private Sub PopulateGridSta(Optional ByVal IsNew As Boolean = False)

    Dim itbl As DataTable
    Dim s As String = ""

    If Not IsNew Then
      Try
        ' With no focused row or a DBNull name, the conversion to String throws, and the Catch
        ' turns that into an empty name.
        s = GView.GetFocusedRowCellValue(colNaziv)
      Catch
        s = ""
      End Try
    Else
      s = "-1-"
    End If

    If s <> "" Then
      SetHourGlass(True)

      itbl = classServisiVozila.Normativi_PopulateGridSta(s)

      GCSta.DataSource = itbl

      itbl.Dispose()

      ButtonsEnabled()

      SetHourGlass(False)
    End If

  End Sub

  ''' <summary>
  ''' True hides the list controls and shows PNL at a fixed spot over the grid. btnPrintaj_Click and
  ''' btnIzlaz_Click branch on PNL.Visible to act as save and cancel; False reverses every change.
  ''' </summary>
  Private Sub LockPanel(ByVal Ulaz As Boolean)

    If Ulaz Then

      PNL.Location = New Point(12, 78)
      PNL.Visible = True
      GControl.Visible = False
      btnNovi.Visible = False
      btnIzmjeni.Visible = False
      btnBrisi.Visible = False
      ' Enabled even for an empty list, because in the panel this button triggers Snimi.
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

#End Region


#Region "buttons"

  Private Sub btnNovi_Click(sender As System.Object, e As System.EventArgs) Handles btnNovi.Click

    If btnNovi.Enabled Then
      ClearFields()
      ' Loads the line table before the panel opens so Sifra_CallBack and Snimi have a bound table
      ' to use.
      PopulateGridSta(True)
      LockPanel(True)
      txtNaziv.Focus()
    End If

  End Sub


  Private Sub btnIzmjeni_Click(sender As System.Object, e As System.EventArgs) Handles btnIzmjeni.Click

    Call Izmjeni()

  End Sub


  Private Sub btnBrisi_Click(sender As System.Object, e As System.EventArgs) Handles btnBrisi.Click

    Call Brisi()

  End Sub


  Private Sub btnPrintaj_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintaj.Click

    If PNL.Visible Then
      Snimi()
    Else
      Printaj()
    End If


  End Sub

  Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click

    If PNL.Visible Then
      Sviraj("OTKAZ")
      LockPanel(False)
      ButtonsEnabled()
    Else
      Sviraj("IZLAZ")
      Me.Close()
    End If

  End Sub

  Private Sub btnNovaSta_Click(sender As System.Object, e As System.EventArgs) Handles btnNovaSta.Click

    Dim f As New ArtikliForm
    f.Owner = Me
    ' Sifra_CallBack is handed to the dialog so the chosen article becomes a line in GCSta.
    f.VrstaPoziva = VrstaPozivaEnum.Sifra
    f.SetArtikalCallBack = AddressOf Sifra_CallBack
    f.ShowDialog()
    f.Close()

  End Sub

  ''' <summary>
  ''' Adds a line with quantity 1. Vrsta is not used, and nothing checks for an existing line with
  ''' the same Sifra.
  ''' </summary>
  Private Sub Sifra_CallBack(ByVal Sifra As String, ByVal Naziv As String, ByVal Vrsta As Short)
    Dim irow As DataRow

    irow = CType(GCSta.DataSource, DataTable).NewRow
    irow.Item("TEM_SIFRA") = Sifra
    irow.Item("TEM_KOL") = 1
    irow.Item("ART_NAZIV") = Naziv
    CType(GCSta.DataSource, DataTable).Rows.Add(irow)

  End Sub

#End Region


  Private Sub ClearFields()

    txtNaziv.Text = ""

  End Sub

  ''' <summary>
  ''' Copies the focused norm's name into txtNaziv and its lines into GCSta, then opens the panel.
  ''' An empty or failed name read changes nothing except clearing txtNaziv.
  ''' </summary>
  Private Sub Izmjeni()
    If gOnlineOffLine = OnlineOffLine.OffLine Then Return

    Dim s As String = ""

    ClearFields()

    Try
      s = GView.GetFocusedRowCellValue(colNaziv)
    Catch
    End Try

    If s <> "" Then

      txtNaziv.Text = s
      PopulateGridSta()
      LockPanel(True)
      txtNaziv.SelectAll()
      txtNaziv.Focus()

    End If

  End Sub

  Private Sub Brisi()
    If gOnlineOffLine = OnlineOffLine.OffLine Then Return

    Dim s As String = ""
    Dim rez As String = ""

    Try
      s = GView.GetFocusedRowCellValue(colNaziv)
    Catch
    End Try

    If s <> "" Then

      ShowYesNo(LR(2362, -1) & " " & s & "?", "", LR(21, -1), False)
      ' The dialog's answer is read from gYesNo afterwards.
      If gYesNo Then
        rez = classServisiVozila.Normativi_Brisi(s)
        ' A non-empty result is an error text; the list is reloaded only on success.
        If rez <> "" Then
          WarningMessage(rez)
          Return
        End If

        PopulateGrid()
      End If

    End If

  End Sub

  ''' <summary>
  ''' Refreshes GCSta with the focused norm's lines, then fills a three-part header and footer and
  ''' shows a ribbon preview. Nothing happens without a focused name.
  ''' </summary>
  Private Sub Printaj()

    Dim s As String = ""
    Dim Header As String
    Dim Header2 As String
    Dim Header3 As String
    Dim ReportFooter As String
    Dim PageFooter As String
    Dim Info As String
    Dim PgeHdrFtr As PageHeaderFooter
    Dim itbl As DataTable

    Try
      s = GView.GetFocusedRowCellValue(colNaziv)
    Catch
    End Try

    If s <> "" Then

      itbl = classServisiVozila.Normativi_PopulateGridSta(s)

      GCSta.DataSource = itbl

      itbl.Dispose()

      Header = "Example EDI - " & GetFirma.FirmaIme
      Header2 = s
      Header3 = ""
      ReportFooter = My.Application.Info.Copyright
      ' DevExpress replaces this bracketed field with the current page and page count when
      ' rendering.
      PageFooter = "[Page # of Pages #]"
      Info = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
      ' Adds the current time after the user's initials only when the company setting asks for
      ' dates on documents.
      If GetFirma.DatumNaDokumentima Then
        Info = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
      Else
        Info = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
      End If

      PgeHdrFtr = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
      PgeHdrFtr.Header.Content.Clear()
      PgeHdrFtr.Footer.Content.Clear()
      PgeHdrFtr.Header.Content.AddRange(New String() {Header, Header2, Header3})
      PgeHdrFtr.Footer.Content.AddRange(New String() {ReportFooter, PageFooter, Info})
      PrintableComponentLink1.CreateDocument()
      PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)
    End If

  End Sub

  ''' <summary>
  ''' An empty name saves nothing and keeps the panel open. Otherwise the panel closes after both
  ''' success and failure, and only success reloads the list.
  ''' </summary>
  Private Sub Snimi()

    Dim ds As DataSet
    Dim rez As String = ""

    If txtNaziv.Text <> "" Then

      ds = New DataSet("DS")
      ' A copy is sent because a DataTable can belong to one DataSet only; this keeps the bound
      ' table out of ds, so disposing ds leaves GCSta's table usable.
      ds.Tables.Add(CType(GCSta.DataSource, DataTable).Copy)

      rez = classServisiVozila.Normativi_Snimi(txtNaziv.Text, ds)

      ds.Dispose()

      If rez <> "" Then WarningMessage(rez) Else PopulateGrid()

      LockPanel(False)

    End If

  End Sub

End Class
