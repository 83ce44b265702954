' A form that lists records (ID, name, unit, price) from the CloudBuild service and lets the user
' add, edit, delete and print them, or pass a chosen row back to a caller. It works in two states
' that LockBasicWindow switches between: the grid view, and an edit panel in which the print
' button saves and the exit button cancels. Each service call builds its own client with the
' auto-login credentials and aborts it if it was not closed. Novi, Izmjeni and Brisi set isNew and
' myRowIndex, and Snimi reads them to choose between insert and update and to know which grid row
' to refocus.
Imports LineWin
Imports LineWin.modPomocneFunkcije
Imports LineWin.modConstants
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports DevExpress.XtraPrinting

Public Class BuildMasineSifrarnnik

    ''' <summary>
    ''' True after Novi and False after Izmjeni; Snimi uses it to choose between a new DataRow and
    ''' the focused one, and LockBasicWindow(False) uses it to pick which control gets focus.
    ''' </summary>
    Private isNew As Boolean
    Private isLoading As Boolean
    ''' <summary>
    ''' Grid row handle of the row being edited or deleted; it is 0 for a new row until Snimi
    ''' replaces it with the handle located after the insert.
    ''' </summary>
    Private myRowIndex As Integer

    ''' <summary>
    ''' True while the edit panel is shown; btnPrintaj and btnIzlaz branch on it.
    ''' </summary>
    Private isLockedWindow As Boolean
    ''' <summary>
    ''' Caption captured in Resursi so that LockBasicWindow can restore lblTIP in both states.
    ''' </summary>
    Private MyTip2 As String
    ''' <summary>
    ''' BezOznake makes Enter and double-click open the editor; any other value makes them hand the
    ''' row to the callback through Prenesi.
    ''' </summary>
    Friend VrstaPoziva As VrstaPozivaEnum
    Private _SetMasineCallBack As SetMasineDelegat       'event

    ''' <summary>
    ''' When this is never set, Prenesi returns without doing anything.
    ''' </summary>
    Public WriteOnly Property SetMasineCallBack As SetMasineDelegat
        Set(value As SetMasineDelegat)
            _SetMasineCallBack = value
        End Set
    End Property

    ''' <summary>
    ''' Captions are loaded before the grid is filled, and ButtonsEnabled runs again here because
    ''' PopulateGrid exits early on a service exception and skips its own call.
    ''' </summary>
    Private Sub BuildMaterijalSifrarnnik_Load(sender As Object, e As EventArgs) Handles Me.Load
        SetHourGlass(True)
        Resursi()
        PopulateGrid()
        SetHourGlass(False)
        ButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Defaults are set before InitializeComponent. The price formats take their decimal count from
    ''' gZ; if gZ holds 2, the format string is "n2" and 1234.5 displays as 1,234.50 (the separators
    ''' depend on the culture).
    ''' </summary>
    Public Sub New()
        isLoading = True
        isLockedWindow = False
        MyTip2 = ""
        VrstaPoziva = VrstaPozivaEnum.BezOznake

        InitializeComponent()

        col_Cijena.DisplayFormat.FormatString = "n" & gZ
        ceCijena.Properties.EditFormat.FormatString = "n" & gZ
        ceCijena.Properties.DisplayFormat.FormatString = "n" & gZ

    End Sub

    ''' <summary>
    ''' Loads localized texts through LR and remembers the lblTIP caption in MyTip2.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(195, -1)
        lblTIP.Text = LR(2183, -1)
        MyTip2 = lblTIP.Text
        xTP1.Text = LR(281, -1)
        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)

        col_MasinaID.Caption = LR(181, -1)
        col_Naziv.Caption = LR(336, -1)
        col_JM.Caption = LR(1073, -1)

        col_Cijena.Caption = LR(922, -1)

        lblMasinaID.Text = LR(181, -1)
        lblNaziv.Text = LR(336, -1)
        lblJM.Text = LR(1073, -1)

        lblCijena.Text = LR(922, -1)

        col_Cijena.DisplayFormat.FormatString = "n" & gZ

    End Sub

    ''' <summary>
    ''' Edit, delete and print are enabled only when the grid has rows, so the Enabled guards in
    ''' Izmjeni and Brisi also block the keyboard and double-click paths on an empty grid.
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

        If GetUser.UserRights(gFirmaGUID).mnuBuild = 1 Or gOnlineOffLine = OnlineOffLine.OffLine Then
        End If

    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    ''' <summary>
    ''' In the locked state the print button acts as the save button.
    ''' </summary>
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        If isLockedWindow Then
            Snimi()
        Else
            Printaj()
        End If
    End Sub

    ''' <summary>
    ''' In the locked state exit means cancel: it returns to the grid without saving, and the
    ''' editors are refilled or cleared the next time Novi or Izmjeni runs.
    ''' </summary>
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        If isLockedWindow Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            ButtonsEnabled()
        Else
            Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub

    Private Sub GView_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If VrstaPoziva = VrstaPozivaEnum.BezOznake Then
                    Izmjeni()
                Else
                    Prenesi()
                End If
            Case Keys.Delete
                Brisi()
        End Select
    End Sub

    ''' <summary>
    ''' Only a left double-click on a data row counts; negative handles, such as group rows, are
    ''' ignored.
    ''' </summary>
    Private Sub GView_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                If VrstaPoziva = VrstaPozivaEnum.BezOznake Then
                    Izmjeni()
                Else
                    Prenesi()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the grid and shows the edit tab, or the reverse. Unlocking does not reset
    ''' btnPrintaj.Enabled, so callers follow it with ButtonsEnabled.
    ''' </summary>
    Private Sub LockBasicWindow(ulaz As Boolean)
        If ulaz Then
            isLockedWindow = True
            lblTIP.Text = MyTip2
            xTC.Location = New Point(12, 95)
            GControl.Visible = False
            xTC.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            btnPrintaj.Enabled = True
            btnPrintaj.Text = LR(162, 0)
            btnIzlaz.Text = LR(15, 0)
        Else
            isLockedWindow = False
            lblTIP.Text = MyTip2
            GControl.Visible = True
            xTC.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)
            If isNew Then
                btnNovi.Focus()
            Else
                GControl.Focus()
            End If
        End If

    End Sub

    Private Sub ClearFields()

        txtMasinaID.Text = ""
        txtNaziv.Text = ""
        txtJM.Text = ""
        ' The price editor is reset to zero, formatted with gZ decimals.
        ceCijena.EditValue = FMDec(0, gZ)


    End Sub

    ''' <summary>
    ''' Needs a focused data row, a callback and a non-empty ID. Setting DialogResult to OK closes
    ''' the form when it was shown modally.
    ''' </summary>
    Private Sub Prenesi()
        If (GView.FocusedRowHandle < 0 Or _SetMasineCallBack Is Nothing) Then Exit Sub   'event

        Dim sifra As String = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, col_MasinaID))
        If sifra = "" Then Exit Sub

        Dim naziv As String = GView.GetRowCellValue(GView.FocusedRowHandle, col_Naziv).ToString
        Dim jm As String = GView.GetRowCellValue(GView.FocusedRowHandle, col_JM).ToString
        Dim cijena As Decimal = CDec(GView.GetRowCellValue(GView.FocusedRowHandle, col_Cijena))

        _SetMasineCallBack.Invoke(sifra, naziv, jm, cijena)   'event
        DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub Novi()
        ' Returns early when the button is disabled.
        If Not btnNovi.Enabled Then Exit Sub

        LockBasicWindow(True)
        ClearFields()
        txtMasinaID.Focus()
        isNew = True
        ' This is a placeholder; Snimi replaces it once the new row has been added.
        myRowIndex = 0
    End Sub

    Private Sub Izmjeni()
        ' Also reached from Enter and double-click, so it checks the button state that
        ' ButtonsEnabled keeps.
        If Not btnIzmjeni.Enabled Then Exit Sub

        Dim sifra As String = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, col_MasinaID))
        If sifra = "" Or GView.FocusedRowHandle < 0 Then Exit Sub
        ClearFields()

        LockBasicWindow(True)
        isNew = False
        ' The row handle is kept so that Snimi updates this same DataRow.
        myRowIndex = GView.FocusedRowHandle

        'popuni controle
        txtMasinaID.Text = sifra
        txtNaziv.Text = GView.GetRowCellValue(GView.FocusedRowHandle, col_Naziv)
        txtJM.Text = GView.GetRowCellValue(GView.FocusedRowHandle, col_JM)
        ceCijena.EditValue = GView.GetRowCellValue(GView.FocusedRowHandle, col_Cijena)

        txtMasinaID.Select()
        txtMasinaID.Focus()
    End Sub

    Private Sub Printaj()

        Dim myTitle As String = "Line.System - " & GetFirma.FirmaIme
        Dim myReportHeaderText As String = LR(109, -1)
        Dim myFooterText1 As String = My.Application.Info.Copyright
        Dim myFooterText2 As String = "[Page # of Pages #]"
        Dim myFooterText3 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        If GetFirma.DatumNaDokumentima Then
            myFooterText3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            myFooterText3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim myPageHeaderFooter As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
        myPageHeaderFooter.Header.Content.Clear()
        myPageHeaderFooter.Footer.Content.Clear()
        myPageHeaderFooter.Footer.Content.AddRange(New String() {myFooterText1, myFooterText2, myFooterText3})
        ' CreateDocument must run before the preview so that the CreateReportHeaderArea handler
        ' below draws the header.
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)

    End Sub

    Private Sub PrintableComponentLink1_CreateReportHeaderArea(ByVal sender As Object, ByVal e As CreateAreaEventArgs) Handles PrintableComponentLink1.CreateReportHeaderArea
        ' The title is centered in a box half the page wide, starting 40 units right of the first
        ' quarter; for a width of 800 the box is x=240, width 400. The company name sits at the
        ' top left in a 150x25 box.
        Dim tb As TextBrick = e.Graph.DrawString(LR(148, -1) & " - " & LR(109, -1), Color.Navy, New RectangleF(e.Graph.ClientPageSize.Width \ 4 + 40, 0, e.Graph.ClientPageSize.Width \ 2, 40), BorderSide.None)
        tb.Font = New Font("Tahoma", 14, FontStyle.Bold)
        tb.StringFormat = New BrickStringFormat(StringAlignment.Center)

        Dim tb1 As TextBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), BorderSide.None)
        tb1.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
        tb1.StringFormat = New BrickStringFormat(StringAlignment.Near)
    End Sub

    Private Sub TEXTKontrole_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtMasinaID.GotFocus, txtNaziv.GotFocus, txtJM.GotFocus, txtNaziv.GotFocus
        ' Code below makes sure that the text in the control is selected each time it is clicked 
        'with the mouse. Note the use of late binding. 
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Fetches the record set for the current firm. A non-empty error text is shown as a warning
    ''' but the result is still bound, while an exception skips binding and keeps the previous data
    ''' source.
    ''' </summary>
    Private Sub PopulateGrid()
        Dim myDataSet As New DataSet
        Dim myServiceLine As New CloudBuild.CloudBuildClient

        myServiceLine.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myServiceLine.ClientCredentials.UserName.Password = gAutoLoginPassword      'zbog passworda
        myServiceLine.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudBuild"))

        Dim strError As String = String.Empty
        Try
            myDataSet = myServiceLine.Masine_PopulateGrid(gFirmaGUID, strError)
            myServiceLine.Close()
            If Not String.IsNullOrWhiteSpace(strError) Then
                WarningMessage(strError)
            End If
        Catch ex As System.Net.WebException
            GlobalServiceMessage("BuildMasineSifrarnik)-PopulateGrid", ex.ToString)
            Exit Sub
        Catch ex As Exception
            WarningMessage(strError & " " & ex.ToString)
            Exit Sub
        Finally
            ' If Close was not reached, for example after a fault, the client is aborted so the
            ' channel is not left open.
            If myServiceLine.State <> System.ServiceModel.CommunicationState.Closed Then myServiceLine.Abort()
        End Try
        GControl.DataSource = myDataSet.Tables(0)
        myDataSet.Dispose()

        ButtonsEnabled()
    End Sub

    ''' <summary>
    ''' The MAS_ID cell value is the key sent for deletion, and the user must confirm first through
    ''' ShowYesNo, which sets the global gYesNo.
    ''' </summary>
    Private Sub Brisi()
        If Not btnBrisi.Enabled Then Exit Sub

        Dim guid As String = ""
        guid = GView.GetRowCellValue(GView.FocusedRowHandle, col_MasinaID)
        If NullToPrazno(guid) = "" Then Exit Sub
        myRowIndex = GView.FocusedRowHandle

        ShowYesNo(LR(2362, -1) & " " & guid, "", LR(21, -1), False)
        If gYesNo = ENUM_YES_NO.NO Then Exit Sub

        Dim strError As String = String.Empty
        Dim myServiceLine As New CloudBuild.CloudBuildClient

        myServiceLine.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myServiceLine.ClientCredentials.UserName.Password = gAutoLoginPassword      'zbog passworda
        myServiceLine.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudBuild"))
        Dim strPoruka As String = String.Empty
        Try
            ' A non-empty returned text means the service refused, and the grid is left unchanged.
            strError = myServiceLine.Masine_Brisi(gFirmaGUID, guid)
            myServiceLine.Close()
            If Not String.IsNullOrWhiteSpace(strError) Then
                WarningMessage(strError)
                Exit Sub
            End If
        Catch ex As System.Net.WebException
            GlobalServiceMessage("BuildMasineSifrarnik-Brisi", ex.ToString)
            Exit Sub
        Catch ex As Exception
            WarningMessage(strPoruka & " " & ex.ToString)
            Exit Sub
        Finally
            If myServiceLine.State <> System.ServiceModel.CommunicationState.Closed Then myServiceLine.Abort()
        End Try

        ' The row is removed locally only after the service succeeds, and then the previous row is
        ' selected; deleting row 3 selects row 2, while deleting row 0 leaves the selection to the
        ' grid.
        GControl.DataSource.Rows.Remove(GView.GetDataRow(myRowIndex))
        If myRowIndex > 0 And CType(GControl.DataSource, DataTable).Rows.Count > 0 Then GView.SelectRow(myRowIndex - 1)

    End Sub

    ''' <summary>
    ''' Validation builds one message listing every empty required field and focuses the first empty
    ''' one; the price is not checked. With the ID and unit both empty, the message is the header
    ''' line, " - " with the ID label, and " - " with the unit label, and focus goes to txtMasinaID.
    ''' </summary>
    Private Sub Snimi()

        Dim st As String = ""
        Dim ctrl As Control = Nothing
        If txtMasinaID.Text = "" Then
            st = LR(176, -1) & vbNewLine
            st = st & " - " & lblMasinaID.Text & vbNewLine
            ctrl = txtMasinaID
        End If
        If txtNaziv.Text = "" Then
            If st = "" Then
                st = LR(176, -1) & vbNewLine
                ctrl = txtNaziv
            End If
            st = st & " - " & lblNaziv.Text & vbNewLine
        End If
        If txtJM.Text = "" Then
            If st = "" Then
                st = LR(176, -1) & vbNewLine
                ctrl = txtJM
            End If
            st = st & " - " & lblJM.Text & vbNewLine
        End If

        If st <> "" Then
            WarningMessage(st & vbNewLine & LR(352, -1))
            ctrl.Focus()
            Exit Sub
        End If

        Dim GridRows As DataRow
        ' A new row comes from NewRow and stays detached until the service accepts it. For an
        ' edit, AcceptChanges first makes the current values the baseline, so RejectChanges on
        ' failure restores them.
        If isNew Then
            GridRows = GControl.DataSource.NewRow
        Else
            GridRows = GView.GetDataRow(myRowIndex)
            GridRows.AcceptChanges()
        End If
        GridRows("MAS_ID") = txtMasinaID.Text
        GridRows("MAS_Naziv") = txtNaziv.Text
        GridRows("MAS_JM") = txtJM.Text
        GridRows("MAS_Cijena") = FMDec(CDec(ceCijena.EditValue), gZ)

        Dim strError As String = String.Empty
        Dim myServiceLine As New CloudBuild.CloudBuildClient

        myServiceLine.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myServiceLine.ClientCredentials.UserName.Password = gAutoLoginPassword      'zbog passworda
        myServiceLine.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudBuild"))
        Dim strPoruka As String = String.Empty
        Try
            ' The row is serialized through Drow_DS and sent with the isNew flag, so the service
            ' can tell an insert from an update.
            strError = myServiceLine.Masine_Snimi(gFirmaGUID, isNew, Drow_DS(GridRows, True))
            myServiceLine.Close()
            If Not String.IsNullOrWhiteSpace(strError) Then
                WarningMessage(strError)
                If Not isNew Then GridRows.RejectChanges()
                Exit Sub
            End If
        Catch ex As System.Net.WebException
            GlobalServiceMessage("BuildMasineSifrarnik-Snimi", ex.ToString)
            If Not isNew Then GridRows.RejectChanges()
            Exit Sub
        Catch ex As Exception
            WarningMessage(strPoruka & " " & ex.ToString)
            If Not isNew Then GridRows.RejectChanges()
            Exit Sub
        Finally
            If myServiceLine.State <> System.ServiceModel.CommunicationState.Closed Then myServiceLine.Abort()
        End Try

        ' LockBasicWindow's locate starts at row 0, so the handle found is the first row whose ID
        ' equals the saved one.
        If isNew Then
            GControl.DataSource.rows.Add(GridRows)
            myRowIndex = GView.LocateByValue(0, col_MasinaID, txtMasinaID.Text)
        End If

        ' The saved row is selected and focused, a sound is played, and the form goes back to the
        ' grid with the buttons refreshed.
        GView.SelectRow(myRowIndex)
        GView.FocusedRowHandle = myRowIndex
        Sviraj("STAVKA")

        LockBasicWindow(False)
        ButtonsEnabled()

    End Sub

End Class
