' Runs the lookup filters, option menu, printing, export and row-transfer logic of an article
' information form built around a stock grid (GView in GControl) and a purchase grid (GCNabavka).
' PopulateComboBoxove builds the group, customer and manufacturer lookup tables, each with a "%"
' row that means no filter, binds them, and then loads the real rows on a background thread. Each
' loader marshals its result back with Me.Invoke and merges it into the already bound table.
' Focusing a stock row refreshes the purchase grid. Enter or a double click hands the focused
' article to whichever callback the caller supplied.
Imports DevExpress.XtraPrinting
Imports DevExpress.Spreadsheet
Imports System.IO
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils

Partial Public Class RMArtikalInfoForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The column schemas must exist before the background load starts, because DisplayDataGrupe,
    ''' DisplayDataKupci and DisplayDataProizvodjaci merge fetched rows into these same bound
    ''' tables. The tables have no primary key, so Merge appends rows after the "%" row, and the
    ''' lookups show them without being rebound.
    ''' </summary>
    Private Sub PopulateComboBoxove()
        DTGrupe.Columns.Add("VM", GetType(String))
        DTGrupe.Columns.Add("DM", GetType(String))
        DTGrupe.Columns.Add("AGP_ID", GetType(Integer))
        DTGrupe.Columns.Add("AGP_NAZIV", GetType(String))

        Dim trDT As DataRow = DTGrupe.NewRow
        trDT("VM") = "%"
        trDT("DM") = "<" & LR(253) & ">"
        trDT("AGP_ID") = 0
        trDT("AGP_NAZIV") = "<" & LR(253) & ">"
        DTGrupe.Rows.Add(trDT)
        LookUpGrupa.Properties.DataSource = DTGrupe
        LookUpGrupa.Properties.ValueMember = "VM"
        LookUpGrupa.Properties.DisplayMember = "DM"

        Dim ColNaziv As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 200)
        LookUpGrupa.Properties.Columns.Add(ColNaziv)
        ' "%" matches the seeded row, so the editor starts on the no-filter entry. The
        ' Delete-button handlers below return to this same value.
        LookUpGrupa.EditValue = "%"
        '---------------------------------------------------------------------
        DTKupci.Columns.Add("Sifra", GetType(String))
        DTKupci.Columns.Add("Naziv", GetType(String))

        trDT = DTKupci.NewRow
        trDT("Sifra") = "%"
        trDT("Naziv") = "<" & LR(253) & ">"
        DTKupci.Rows.Add(trDT)
        GridLookUpKupac.Properties.DataSource = DTKupci
        GridLookUpKupac.Properties.DisplayMember = "Naziv"
        GridLookUpKupac.Properties.ValueMember = "Sifra"

        GridLookUpKupac.EditValue = "%"
        '----------------------------------------------------------------
        DTProizvodjaci.Columns.Add("P_SIFRA", GetType(String))
        DTProizvodjaci.Columns.Add("P_NAZIV", GetType(String))
        DTProizvodjaci.Columns.Add("P_PLUKASE", GetType(Integer))

        trDT = DTProizvodjaci.NewRow
        trDT("P_SIFRA") = "%"
        trDT("P_NAZIV") = "<" & LR(253) & ">"
        trDT("P_PLUKASE") = -1
        DTProizvodjaci.Rows.Add(trDT)
        LookUpProizvodjac.Properties.DataSource = DTProizvodjaci
        LookUpProizvodjac.Properties.DisplayMember = "P_NAZIV"
        LookUpProizvodjac.Properties.ValueMember = "P_SIFRA"
        LookUpProizvodjac.EditValue = "%"
        ' Delegate BeginInvoke runs PopulateComboBoxoveNoviThread on a thread-pool thread, so the
        ' form can appear before the queries finish. No completion callback or state is passed.
        Dim PopulateComboBoxoveAsinc As New ComboDelegat(AddressOf PopulateComboBoxoveNoviThread)
        PopulateComboBoxoveAsinc.BeginInvoke(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Runs off the UI thread. Customers and manufacturers are fetched only when
    ''' imasPravoKupceVidjeti is true; otherwise those two lookups keep just their "%" row.
    ''' </summary>
    Private Sub PopulateComboBoxoveNoviThread()
        '------------------------------------------------------------------------
        PopulateLookUpGrupe()
        If imasPravoKupceVidjeti Then
            PopulateLookupKupci()
            PopulateLookupProizvodjaci()
        End If
    End Sub
    ''' <summary>
    ''' Runs on the UI thread through Me.Invoke, so the bound DataTable is only changed on the
    ''' thread that owns the control.
    ''' </summary>
    Private Sub DisplayDataGrupe(ByVal myDT As DataTable)
        DTGrupe.Merge(myDT)
    End Sub
    Private Sub PopulateLookUpGrupe()
        Dim DT As New DataTable("Grupe")
        ' The empty table created on the previous line is replaced by the returned one. Me.Invoke
        ' blocks the background thread until the merge completes, so groups, then customers, then
        ' manufacturers are merged in that order.
        DT = classArtikliKategorije.PopulateLookUpGrupe(False)
        Dim DTZaDisplay As New DataDelegat(AddressOf DisplayDataGrupe)
        Me.Invoke(DTZaDisplay, New Object() {DT})
    End Sub
    Private Sub DisplayDataKupci(ByVal myDT As DataTable)
        DTKupci.Merge(myDT)
    End Sub
    Private Sub PopulateLookupKupci()
        Dim DT As New DataTable("Kupci")
        DT = classPartneri.PopulateLookupLINQ_KratkiBezZaposlenih
        Dim DTZaDisplay As New DataDelegat(AddressOf DisplayDataKupci)
        Me.Invoke(DTZaDisplay, New Object() {DT})
    End Sub
    Private Sub PopulateLookupProizvodjaci()
        Dim DT As New DataTable("Proizv")
        DT = classArtikal.PopulateProizvodjaceLINQ
        Dim DTZaDisplay As New DataDelegat(AddressOf DisplayDataProizvodjaci)
        Me.Invoke(DTZaDisplay, New Object() {DT})

    End Sub

    Private Sub DisplayDataProizvodjaci(ByVal myDT As DataTable)
        DTProizvodjaci.Merge(myDT)
    End Sub
    ''' <summary>
    ''' Purchase data is shown only when the user's Profit right for gFirmaGUID is non-zero. Without
    ''' that right, or for a blank or whitespace code, the grid is cleared instead of queried.
    ''' </summary>
    Private Sub PopulateGridNabavke(ByVal ZaSifru As String)
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            GCNabavka.DataSource = Nothing
            Exit Sub
        End If
        If Not String.IsNullOrWhiteSpace(ZaSifru) Then
            GCNabavka.DataSource = classServisiRM.ArtikalInfoNabavka(ZaSifru)
        Else
            GCNabavka.DataSource = Nothing
        End If
    End Sub

    Private Sub GView_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GView.FocusedRowChanged
        ' Negative handles, such as group rows or no focused row, clear the purchase grid rather
        ' than look up an article code.
        If GView.FocusedRowHandle >= 0 Then
            PopulateGridNabavke(GView.GetFocusedRowCellValue(colART_SIFRA))
        Else
            GCNabavka.DataSource = Nothing
        End If
    End Sub

    ''' <summary>
    ''' A non-zero VrstaPoziva takes priority: Enter calls Prenesi, and the handler then exits
    ''' whatever the key was. Only when VrstaPoziva is 0 and myCallBack is set does Enter call
    ''' PrenesiSingle.
    ''' </summary>
    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        If Not (VrstaPoziva = 0) Then
            Select Case e.KeyCode
                Case Keys.Enter
                    Prenesi()
            End Select
            Exit Sub
        End If
        If myCallBack IsNot Nothing Then
            Select Case e.KeyCode
                Case Keys.Enter
                    PrenesiSingle()
            End Select

        End If
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' A left double click on a data row follows the same priority as Enter in GView_KeyDown:
        ' Prenesi for a non-zero VrstaPoziva, otherwise PrenesiSingle when myCallBack exists.
        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                If Not (VrstaPoziva = 0) Then
                    Prenesi()
                    Exit Sub
                End If
                If myCallBack IsNot Nothing Then
                    PrenesiSingle()
                End If

            End If
        End If

    End Sub
    ''' <summary>
    ''' IDs 0 to 9 are the keys that cboOpcije_EditValueChanged switches on through their string
    ''' form. Among the print and export pairs, 4, 6 and 8 pass True (stock grid) and 5, 7 and 9
    ''' pass False (purchase grid); the False entries add LR(47) to their caption.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim DTOpcije As New DataTable("Opcije")
        DTOpcije.Columns.Add("ID", Type.GetType("System.Int16"))
        DTOpcije.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim trDT As DataRow = DTOpcije.NewRow()
        trDT("ID") = 0
        trDT("Naziv") = LR(61)
        DTOpcije.Rows.Add(trDT)

        trDT = DTOpcije.NewRow()
        trDT("ID") = 1
        trDT("Naziv") = LR(62)
        DTOpcije.Rows.Add(trDT)

        trDT = DTOpcije.NewRow()
        trDT("ID") = 2
        trDT("Naziv") = LR(138)
        DTOpcije.Rows.Add(trDT)

        trDT = DTOpcije.NewRow()
        trDT("ID") = 3
        trDT("Naziv") = LR(480)
        DTOpcije.Rows.Add(trDT)

        trDT = DTOpcije.NewRow()
        trDT("ID") = 4
        trDT("Naziv") = LR(2814)
        DTOpcije.Rows.Add(trDT)

        trDT = DTOpcije.NewRow()
        trDT("ID") = 5
        trDT("Naziv") = LR(2814) & " " & LR(47).ToLower
        DTOpcije.Rows.Add(trDT)

        trDT = DTOpcije.NewRow()
        trDT("ID") = 6
        trDT("Naziv") = LR(1673) & " " & "XLS"
        DTOpcije.Rows.Add(trDT)

        trDT = DTOpcije.NewRow()
        trDT("ID") = 7
        trDT("Naziv") = LR(1673) & " " & LR(47).ToLower & " " & "XLS"
        DTOpcije.Rows.Add(trDT)

        trDT = DTOpcije.NewRow()
        trDT("ID") = 8
        trDT("Naziv") = LR(1673) & " " & "CSV"
        DTOpcije.Rows.Add(trDT)

        trDT = DTOpcije.NewRow()
        trDT("ID") = 9
        trDT("Naziv") = LR(1673) & " " & LR(47).ToLower & " " & "CSV"
        DTOpcije.Rows.Add(trDT)

        cboOpcije.Properties.DataSource = DTOpcije
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"
        Dim ColNaziv As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(ColNaziv)

    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        ' Setting EditValue back to Nothing at the end raises this event again. The Nothing check
        ' stops that second pass, and the reset lets the same option be picked twice in a row.
        If isLoading Then Exit Sub
        Dim EditValue = cboOpcije.EditValue
        If EditValue Is Nothing Then Exit Sub

        Select Case EditValue.ToString
            Case "0"
                SaveUserSettings()
            Case "1"
                DeleteUserSettings()
            Case "2"
                ' The column chooser is placed to the right of the grid, at X = form Left + grid
                ' Width and Y = form Top + grid Top + 300. For a form at (100, 50) with an
                ' 800-wide grid at Top 40, that gives (900, 390).
                GView.ColumnsCustomization(New Point(GControl.Width + Me.Left, Me.Top + GControl.Top + 300))
            Case "3"
                GView.OptionsView.ColumnAutoWidth = Not GView.OptionsView.ColumnAutoWidth
            Case "4"
                Printaj(True)
            Case "5"
                Printaj(False)
            Case "6"
                ExportGrida_Excel(True)
            Case "7"
                ExportGrida_Excel(False)
            Case "8"
                ExportGrida_CSV(True)
            Case "9"
                ExportGrida_CSV(False)
        End Select
        cboOpcije.EditValue = Nothing
    End Sub
    ''' <summary>
    ''' True prints the stock grid through PrintableComponent1, and False prints the purchase grid
    ''' through PrintableComponent2. "[Page # of Pages #]" is filled in by XtraPrinting when the
    ''' page is drawn.
    ''' </summary>
    Private Sub Printaj(ByVal JeLiGornji As Boolean)
        Dim rptNaziv As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim opis As String = Me.Text
        Dim copyright As String = My.Application.Info.Copyright

        Dim stranica As String = "[Page # of Pages #]"
        ' Builds the first name, a space, the first character of the surname, a period and a
        ' space. The branch below appends the current date and time when
        ' GetFirma.DatumNaDokumentima is set.
        Dim user As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima Then
            user = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            user = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
        ' The header is cleared so that only the CreateReportHeaderArea handler draws a title. The
        ' three footer strings fill the left, centre and right slots in that order. CreateDocument
        ' has to run after the footer is set, or the preview would show the old footer.
        If JeLiGornji Then
            Dim myPageFooter As PageHeaderFooter
            myPageFooter = TryCast(PrintableComponent1.PageHeaderFooter, PageHeaderFooter)
            myPageFooter.Header.Content.Clear()
            myPageFooter.Footer.Content.Clear()
            myPageFooter.Footer.Content.AddRange(New String() {copyright, stranica, user})
            PrintableComponent1.CreateDocument()
            PrintableComponent1.ShowRibbonPreview(Me.LookAndFeel)
            Exit Sub
        End If
        ' Same footer setup as the stock branch, applied to PrintableComponent2.
        Dim myPageFooter1 As PageHeaderFooter
        myPageFooter1 = TryCast(PrintableComponent2.PageHeaderFooter, PageHeaderFooter)
        myPageFooter1.Header.Content.Clear()
        myPageFooter1.Footer.Content.Clear()
        myPageFooter1.Footer.Content.AddRange(New String() {copyright, stranica, user})
        PrintableComponent2.CreateDocument()
        PrintableComponent2.ShowRibbonPreview(Me.LookAndFeel)

    End Sub
    ''' <summary>
    ''' The stock grid's DataSource is exported directly and is assumed to be a DataTable. The
    ''' purchase branch returns without exporting when that grid is empty. Export_DT_CSV gets only a
    ''' base file name that tells the two grids apart.
    ''' </summary>
    Private Sub ExportGrida_CSV(ByVal JeLiGornji As Boolean)
        Dim DT As New DataTable
        Dim imeFajla As String = ""
        If JeLiGornji Then
            DT = DirectCast(GControl.DataSource, DataTable)
            imeFajla = "StanjeSkladista"
        Else
            If GCNabavka.DataSource Is Nothing Then Exit Sub
            DT = DirectCast(GCNabavka.DataSource, DataTable)
            imeFajla = "Nabavka"
        End If
        Export_DT_CSV(DT, imeFajla)
        DT.Dispose()
    End Sub

    Private Sub ExportGrida_Excel(ByVal JeLiGornji As Boolean)
        Dim DT As New DataTable
        If JeLiGornji Then
            ' Copy gives ExportToExcelForm its own table, independent of the one the grid is still
            ' showing. The form opens non-modally, and both grids use the same file name.
            DT = DirectCast(GControl.DataSource, DataTable).Copy
        Else
            If GCNabavka.DataSource Is Nothing Then Exit Sub
            DT = DirectCast(GCNabavka.DataSource, DataTable).Copy
        End If
        Dim XL As New ExportToExcelForm
        XL.myFileName = "Export_ArtiklInfo"
        XL.inDT = DT
        XL.Show()
    End Sub
    Private Sub PrintableComponent1_CreateReportHeaderArea(ByVal sender As Object, ByVal e As CreateAreaEventArgs) Handles PrintableComponent1.CreateReportHeaderArea

        ' The title is the form's Text in a 40-high box that starts at a quarter of the page width
        ' plus 140 and is half the page wide; integer division is used. For a 1000-wide page the
        ' box runs from x = 390 and is 500 wide, with the text centred. The company name sits
        ' top-left in a fixed 150 by 25 box.
        Dim tb1 As TextBrick = e.Graph.DrawString(Text, Color.Navy, New RectangleF(e.Graph.ClientPageSize.Width \ 4 + 140, 0, e.Graph.ClientPageSize.Width \ 2, 40), BorderSide.None)
        tb1.Font = New Font("Tahoma", 14, FontStyle.Bold)
        tb1.StringFormat = New BrickStringFormat(StringAlignment.Center)
        Dim headerInfo As TextBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), BorderSide.None)
        headerInfo.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
        headerInfo.StringFormat = New BrickStringFormat(StringAlignment.Near)

    End Sub
    Private Sub PrintableComponent2_CreateReportHeaderArea(ByVal sender As Object, ByVal e As CreateAreaEventArgs) Handles PrintableComponent2.CreateReportHeaderArea
        ' Same layout as the stock report header, but with a fixed title instead of the form's
        ' Text.
        Dim tb1 As TextBrick = e.Graph.DrawString("Artikal nabavka", Color.Navy, New RectangleF(e.Graph.ClientPageSize.Width \ 4 + 140, 0, e.Graph.ClientPageSize.Width \ 2, 40), BorderSide.None)
        tb1.Font = New Font("Tahoma", 14, FontStyle.Bold)
        tb1.StringFormat = New BrickStringFormat(StringAlignment.Center)
        Dim headerInfo As TextBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), BorderSide.None)
        headerInfo.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
        headerInfo.StringFormat = New BrickStringFormat(StringAlignment.Near)
    End Sub

    Private Sub LoadUserSettings()
        If File.Exists(putDoXML) Then
            ' ForceInitialize makes the grid create its view and columns before the saved XML
            ' layout is applied to them. The layout file is also the gate for restoring window
            ' settings.
            GControl.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)
            Try
                ' Keys take the form UserID|FormName|Setting, matching SaveUserSettings. A missing
                ' or non-numeric entry throws, and the empty Catch skips every later assignment.
                ' For example, a missing StartUp entry leaves Size and Location untouched. StartUp
                ' is saved as 0, which as a FormStartPosition is Manual, so the restored Location
                ' is the one used.
                Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1)
                Me.ClientSize = New Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2))
                Me.Location = New Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2))
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub SaveUserSettings()
        ' Writes the grid layout and three settings under the same key pattern that
        ' LoadUserSettings reads. Size and Location store width/height and X/Y as Value1/Value2,
        ' and StartUp is always 0.
        GView.SaveLayoutToXml(putDoXML)
        Dim UsSet As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UsSet.SettingName = "Size"
        UsSet.Value1 = Me.ClientSize.Width
        UsSet.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(UsSet, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")

        UsSet = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UsSet.SettingName = "Location"
        UsSet.Value1 = Me.Location.X
        UsSet.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(UsSet, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")

        UsSet = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UsSet.SettingName = "StartUp"
        UsSet.Value1 = 0
        UsSet.Value2 = 0
        GetUser.UserSettings.Save(UsSet, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")

    End Sub
    Private Sub DeleteUserSettings()
        ' Removing the layout file and closing the form means the next opening uses the designer
        ' layout. If no file exists, nothing happens and the form stays open.
        If File.Exists(putDoXML) Then
            File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub
    Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus, txtNaziv.GotFocus, txtKataloski.GotFocus, txtZamjenski.GotFocus, mruBrend.GotFocus
        ' sender is typed Object, so SelectAll is a late-bound call resolved on whichever of the
        ' five editors raised GotFocus.
        sender.SelectAll()
    End Sub
    Private Sub Prenesi()

        If GView.FocusedRowHandle >= 0 Then
            Dim SetArtikal As String
            Dim Artikal As String = GView.GetRowCellValue(GView.FocusedRowHandle, colART_NAZIV).ToString
            Dim VrstaArtikla As String = GView.GetRowCellValue(GView.FocusedRowHandle, colART_VRSTA).ToString
            Dim KatBr As String = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colART_KATBR).ToString)
            Dim JM As String = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colART_JM).ToString)
            Dim ArtikalINaziv As String = String.Empty
            Dim LRVrstaArtikla As Int16
            ' Maps the displayed type text back to its LR number by comparing it with LR(346),
            ' LR(347) and LR(348). Any other text falls back to 346.
            Select Case VrstaArtikla
                Case LR(346)
                    LRVrstaArtikla = 346
                Case LR(347)
                    LRVrstaArtikla = 347
                Case LR(348)
                    LRVrstaArtikla = 348
                Case Else
                    LRVrstaArtikla = 346
            End Select
            SetArtikal = GView.GetRowCellValue(GView.FocusedRowHandle, colART_SIFRA).ToString
            ' The combined text is name, then " (JM)" if JM is present, then " - KatBr" if KatBr
            ' is present. For name "Bolt", JM "kom" and KatBr "A1" it gives "Bolt (kom) - A1";
            ' with no JM it gives "Bolt - A1". DialogResult is set only after the callback runs,
            ' and for a modal form setting it also closes the form.
            If _SetArtikalPuniCallBack IsNot Nothing Then
                ArtikalINaziv = Artikal
                If Not String.IsNullOrWhiteSpace(JM) Then
                    ArtikalINaziv = Artikal & " (" & JM & ")"
                End If
                If Not String.IsNullOrWhiteSpace(KatBr) Then
                    ArtikalINaziv = ArtikalINaziv & " - " & KatBr
                End If
                _SetArtikalPuniCallBack.Invoke(SetArtikal, KatBr, Artikal, JM, LRVrstaArtikla, ArtikalINaziv, "")

                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hands the focused row's code and name to myCallBack with 0 as the third argument, then marks
    ''' the dialog OK and closes. Nothing happens without a callback or a focused data row.
    ''' </summary>
    Private Sub PrenesiSingle()
        If myCallBack IsNot Nothing Then
            If GView.FocusedRowHandle >= 0 Then
                Dim SetArtikal As String = ""
                SetArtikal = GView.GetRowCellValue(GView.FocusedRowHandle, colART_SIFRA).ToString
                Dim ArtiklNaziv As String = GView.GetRowCellValue(GView.FocusedRowHandle, colART_NAZIV).ToString
                myCallBack.Invoke(SetArtikal, ArtiklNaziv, 0)
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        End If
    End Sub
    ''' <summary>
    ''' classArtikal fills the mruBrend editor directly.
    ''' </summary>
    Private Sub PopulateMRUBrend()
        classArtikal.PopulateMRUBrend(mruBrend)
    End Sub
    Private Sub LookUpGrupa_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles LookUpGrupa.ButtonClick
        ' The Delete button returns the filter to the "%" no-filter row instead of leaving it
        ' empty.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            LookUpGrupa.EditValue = "%"
        End If
    End Sub
    Private Sub LookUpProizvodjac_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles LookUpProizvodjac.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            LookUpProizvodjac.EditValue = "%"
        End If
    End Sub
    Private Sub GridLookUpKupac_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles GridLookUpKupac.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            ' Besides resetting to "%", this clears the code and name cells of the popup view's
            ' new-item row.
            GridLookUpKupac.EditValue = "%"
            GridLookUpEdit1View.SetRowCellValue(DevExpress.XtraGrid.GridControl.NewItemRowHandle, gridLookupSifra, String.Empty)
            GridLookUpEdit1View.SetRowCellValue(DevExpress.XtraGrid.GridControl.NewItemRowHandle, gridLookupNaziv, String.Empty)

        End If
    End Sub
    Private Sub cm_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cm.Opening
        ' NullToNula turns missing cell values into zero. Each menu item is enabled only when its
        ' quantity for the focused row is above zero: reservations, daily output and output
        ' respectively.
        Dim iznosRezervacija As Decimal = NullToNula(GView.GetRowCellValue(GView.FocusedRowHandle, colREZERVACIJA))
        Dim iznosDnevniIzlaz As Decimal = NullToNula(GView.GetRowCellValue(GView.FocusedRowHandle, colDNEVNIIZLAZ))
        Dim iznosIzlaz As Decimal = NullToNula(GView.GetRowCellValue(GView.FocusedRowHandle, colIZLAZ))
        If iznosRezervacija > 0 Then
            cm_pregledRezervacija.Enabled = True
        Else
            cm_pregledRezervacija.Enabled = False
        End If
        If iznosDnevniIzlaz > 0 Then
            cm_NeproknjizeneFakture.Enabled = True
        Else
            cm_NeproknjizeneFakture.Enabled = False

        End If
        If iznosIzlaz > 0 Then
            cm_pregledprodajeartikla.Enabled = True
        Else
            cm_pregledprodajeartikla.Enabled = False
        End If


    End Sub
    ''' <summary>
    ''' Opens RMProdajaArtiklaForm for the focused article code as a child of the same MDI parent,
    ''' with no status or document preset.
    ''' </summary>
    Private Sub cm_pregledprodajeartikla_Click(sender As Object, e As EventArgs) Handles cm_pregledprodajeartikla.Click
        SetHourGlass(True)
        Dim newFrm As New RMProdajaArtiklaForm
        newFrm.prosljedjenaSifra = GView.GetFocusedRowCellValue(colART_SIFRA)
        newFrm.MdiParent = Me.MdiParent
        newFrm.Show()
    End Sub

    ''' <summary>
    ''' Same form as the sales overview, preset with myZadaniStatusKnjizeno 0 and myZadaniDok 3. The
    ''' unposted-invoices item differs only in passing myZadaniDok 2.
    ''' </summary>
    Private Sub cm_pregledRezervacija_Click(sender As Object, e As EventArgs) Handles cm_pregledRezervacija.Click
        SetHourGlass(True)
        Dim newFrm As New RMProdajaArtiklaForm
        newFrm.prosljedjenaSifra = GView.GetFocusedRowCellValue(colART_SIFRA)
        newFrm.myZadaniStatusKnjizeno = 0
        newFrm.myZadaniDok = 3
        newFrm.MdiParent = Me.MdiParent
        newFrm.Show()
    End Sub

    Private Sub cm_NeproknjizeneFakture_Click(sender As Object, e As EventArgs) Handles cm_NeproknjizeneFakture.Click

        SetHourGlass(True)
        Dim newFrm As New RMProdajaArtiklaForm
        newFrm.prosljedjenaSifra = GView.GetFocusedRowCellValue(colART_SIFRA)
        newFrm.myZadaniStatusKnjizeno = 0
        newFrm.myZadaniDok = 2
        newFrm.MdiParent = Me.MdiParent
        newFrm.Show()
    End Sub


    ''' <summary>
    ''' Opens CRMArtikalForm for the focused article's code in the same MDI parent.
    ''' </summary>
    Private Sub CmArtikalZurnalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CmArtikalZurnalToolStripMenuItem.Click
        SetHourGlass(True)
        Dim newFrm As New CRMArtikalForm
        newFrm.mySifra = GView.GetFocusedRowCellValue(colART_SIFRA)
        newFrm.MdiParent = Me.MdiParent
        newFrm.Show()
    End Sub

    Private Sub btnZatvori_Click(sender As Object, e As EventArgs) Handles btnZatvori.Click
        ' Sviraj("OTKAZ") runs before the form closes.
        Sviraj("OTKAZ")
        Me.Close()
    End Sub
End Class
