' Shows a grid of items with their revers state (flag, partner, date and note), and lets the user
' edit one row, filter the list and print. The constructor restores the saved grid layout and
' window placement; Load then sets captions, fills the grid and the options combo, and sets button
' states. Enter, a double-click or the edit button runs Izmjeni, which copies the focused row into
' the editors and calls LockBasicWindow(True). While xTC is visible, the print and exit buttons
' act as save (Snimi) and cancel. myFilter holds the active row filter so a reload keeps it.
Imports DevExpress.XtraGrid

Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Menu
Imports System.ComponentModel
Imports System.IO

Public Class ReversiSitniForm

#Region "Deklaracije"


    ''' <summary>
    ''' NormalPrint previews a ReversReport for the focused item; BrickPrint prints the grid itself
    ''' through PrintableComponentLink1.
    ''' </summary>
    Public Enum VrstaPrinta
        NormalPrint = 1
        BrickPrint = 2
    End Enum

    ' Varijable.  
    Private MyLoading As Boolean = True
    ''' <summary>
    ''' Must be set before the form loads, because Resursi and PopulateGrid read it in Load. A value
    ''' of 6 selects one set of captions and data set 6. Any other value selects the other captions,
    ''' and PopulateGrid loads data set 5.
    ''' </summary>
    Friend MyPosiljalac As Short
    ''' <summary>
    ''' One layout file per Windows user; LoadUserSettings, SaveUserSettings and DeleteUserSettings
    ''' all share this path.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Line_ReversiSitFrm_GV.xml"
    Private cPartner As classPartneri
    ''' <summary>
    ''' Every filter option changes RowFilter on this view, so no reload from classSSDnevni is
    ''' needed.
    ''' </summary>
    Private dvMain As DataView
    ''' <summary>
    ''' Empty means no filter. The value is stored so PopulateGrid applies the same filter to a
    ''' freshly loaded view.
    ''' </summary>
    Private myFilter As String = ""
#End Region
    ''' <summary>
    ''' Setting Cancel stops the default help-cursor mode after the help topic opens.
    ''' </summary>
    Private Sub ReversiSitniForm_HelpButtonClicked(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.HelpButtonClicked
        Call HelpPoziv(1512)
        e.Cancel = True
    End Sub

    Private Sub ReversiSitniForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The flag keeps cboOpcije_EditValueChanged from acting while the combo is being filled.
        MyLoading = True
        Call Resursi()
        ' Prikaz Grida.
        Call PopulateGrid()
        Call PopulateComboOpcije()
        'Dugmad aktivna ili ne..
        Call ButtonsEnabled()
        MyLoading = False
    End Sub

    Sub New()
        MyLoading = True
        ' This call is required by the designer.

        InitializeComponent()

        ' Runs here, not in Load, so the form size and location are set before the form is first
        ' shown.
        LoadUserSettings()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub Resursi()
        ' The form title and type label come from different resources, depending on the caller's
        ' MyPosiljalac.
        If MyPosiljalac = 6 Then
            Me.Text = LR(107)
            lblTIP.Text = LR(928)
        Else
            Me.Text = LR(94)
            lblTIP.Text = LR(913)
        End If

        colSS_REV_PARTNER.Caption = LR(256)
        colSS_REV_DATUM.Caption = LR(261)
        colSS_SIFRA.Caption = LR(181)
        colSS_NAZIV.Caption = LR(909)
        colSS_REV.Caption = LR(1022)
        colSS_REV_NAPOMENA.Caption = LR(290)
        ' Labele.
        lblSS_SIFRA.Text = LR(181)
        lblSS_OPIS.Text = LR(909)
        cbRevers.Text = LR(1022)
        lblZaposleni.Text = LR(256)
        lblRevDatum.Text = LR(261)
        lblRevNapomena.Text = LR(290)
        ' Dugmad.
        btnIzmjeni.Text = LR(158, 1)
        btnIzlaz.Text = LR(56, 0)
        btnPrint.Text = LR(160, 0)
        ' Tabs
        xTP1.Text = LR(1212)
    End Sub
    ' Dugmad aktivna ili ne.
    Private Sub ButtonsEnabled()
        ' Edit mora imati minimalno 1 slog.
        If GView.RowCount > 0 Then
            btnIzmjeni.Enabled = True
            btnPrint.Enabled = True
        Else
            btnIzmjeni.Enabled = False
            btnPrint.Enabled = False
        End If
        ' Provjera Usera.
        If GetUser.UserRights.Item(gFirmaGUID).mnuSS < 1 Or gOnlineOffLine = OnlineOffLine.OffLine Then
            btnIzmjeni.Enabled = False
        End If
    End Sub
    'Popuni Grid
    Private Sub PopulateGrid()
        ' The two branches differ only in the data set number passed to PopulateGridReversi.
        If MyPosiljalac = 5 Then
            dvMain = New Data.DataView(classSSDnevni.PopulateGridReversi(5).Tables(0))
            dvMain.RowFilter = myFilter
            GCC.DataSource = dvMain
        Else
            dvMain = New Data.DataView(classSSDnevni.PopulateGridReversi(6).Tables(0))
            dvMain.RowFilter = myFilter
            GCC.DataSource = dvMain
        End If
        ' Dugmad aktivna ili ne.
        Call ButtonsEnabled()

    End Sub

    Private Sub btnIzmjeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeni.Click
        Call Izmjeni()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        ' When the edit panel is visible, this button cancels the edit and returns to the grid
        ' without saving. Otherwise it closes the form.
        If xTC.Visible Then
            Call Sviraj("OTKAZ")
            Call LockBasicWindow(False)
        Else
            Call Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' In edit mode this button saves; otherwise it prints the focused row's revers document.
        If xTC.Visible Then
            ' Snimi podatke.
            Call Snimi()
        Else
            Call Printaj(VrstaPrinta.NormalPrint)
        End If
    End Sub

    Private Sub Izmjeni()
        ' This check makes Enter and double-click obey the same row-count and rights rules as the
        ' edit button.
        If btnIzmjeni.Enabled Then
            ClearFields()
            Dim GViewUtil As Views.Base.ColumnView = GCC.FocusedView
            Dim GSifra As String = GViewUtil.GetRowCellValue(GViewUtil.FocusedRowHandle, colSS_SIFRA)
            ' An empty or missing code in the focused row leaves the form in grid mode.
            If GSifra <> vbNullString Then
                txtSS_SIFRA.Text = GSifra
                txtSS_OPIS.Text = GViewUtil.GetRowCellValue(GViewUtil.FocusedRowHandle, colSS_NAZIV)
                cbRevers.Checked = GViewUtil.GetRowCellValue(GViewUtil.FocusedRowHandle, colSS_REV)
                If cbRevers.Checked Then
                    txtZaposleni.Text = GViewUtil.GetRowCellValue(GViewUtil.FocusedRowHandle, colSS_REV_PARTNER)
                    deRevDatum.EditValue = GViewUtil.GetRowCellValue(GViewUtil.FocusedRowHandle, colSS_REV_DATUM)
                    txtNapomena.Text = GViewUtil.GetRowCellValue(GViewUtil.FocusedRowHandle, colSS_REV_NAPOMENA)

                    ' Calling the LostFocus handler directly fills the partner name label for the
                    ' stored partner code. If the lookup finds no name, the partner picker opens.
                    If Not String.IsNullOrEmpty(txtZaposleni.Text) Then
                        txtZaposleni_LostFocus(txtZaposleni, Nothing)
                    End If

                    txtZaposleni.Enabled = True
                    deRevDatum.Enabled = True
                    txtNapomena.Enabled = True
                Else
                    txtZaposleni.Enabled = False
                    deRevDatum.Enabled = False
                    txtNapomena.Enabled = False
                End If
                ' readonly
                txtSS_OPIS.Enabled = False
                txtSS_SIFRA.Enabled = False

                ' Edit mode starts only after every editor is filled.
                Call LockBasicWindow(True)
            End If
        End If
    End Sub


    Private Sub Snimi()
        ' Provjera unosa.
        Dim sMsg As String = ""
        Dim cntrl As Control = Nothing
        ' Only the item code is required; the partner, date and note may stay empty even when the
        ' revers flag is set.
        If txtSS_SIFRA.Text = "" Then
            sMsg = LR(176) & vbNewLine
            sMsg += " - " & lblSS_SIFRA.Text & vbNewLine
            cntrl = txtSS_SIFRA

        End If


        If sMsg <> "" Then
            Call WarningMessage(sMsg & vbNewLine & LR(352))
            ' cntrl is only set together with sMsg, so it is never Nothing here.
            cntrl.Focus()
            Exit Sub
        End If

        Dim GViewUtil As Views.Base.ColumnView = GCC.FocusedView
        Dim arrayRowHandle As Integer = GView.FocusedRowHandle

        Dim r As System.Data.DataRow = GView.GetDataRow(GView.FocusedRowHandle)

        ' The row is edited in place, so the grid shows the new values right away, whatever
        ' SnimiRevers returns.
        r.AcceptChanges()
        r.Item("SS_SIFRA") = txtSS_SIFRA.Text

        r.Item("SS_REV") = cbRevers.Checked


        ' Clearing the flag also clears the partner and note to empty strings and the date to
        ' DBNull, so no old loan data stays on the row.
        If cbRevers.Checked Then
            r.Item("SS_REV_PARTNER") = txtZaposleni.Text
            ' An empty date editor gives Nothing, which is written as DBNull.Value.
            r.Item("SS_REV_DATUM") = If(deRevDatum.EditValue, DBNull.Value)
            r.Item("SS_REV_NAPOMENA") = txtNapomena.Text
        Else
            r.Item("SS_REV_PARTNER") = String.Empty
            r.Item("SS_REV_DATUM") = DBNull.Value
            r.Item("SS_REV_NAPOMENA") = String.Empty
        End If

        ' Focus returns to the saved row only when the save succeeds. The sound, unlock and button
        ' refresh below run in either case.
        If classSSDnevni.SnimiRevers(r) Then
            GView.SelectRow(arrayRowHandle)
            GView.FocusedRowHandle = arrayRowHandle
        End If

        Call Sviraj("STAVKA")
        Call LockBasicWindow(False)
        Call ButtonsEnabled()
    End Sub

    Private Sub Printaj(ByVal vPrint As VrstaPrinta)

        Select Case vPrint
            Case VrstaPrinta.NormalPrint
                Dim s_sifra As String = GView.GetRowCellValue(GView.FocusedRowHandle, colSS_SIFRA)

                ' The report is built only for a row that is on revers and has a code; otherwise
                ' nothing happens.
                If CBool(GView.GetRowCellValue(GView.FocusedRowHandle, colSS_REV)) AndAlso s_sifra <> vbNullString Then
                    ' Create an instance of the report.
                    Dim report As DevExpress.XtraReports.UI.XtraReport = New ReversReport(s_sifra, MyPosiljalac)
                    ' Show a report preview.
                    Dim tool As New DevExpress.XtraReports.UI.ReportPrintTool(report)
                    tool.ShowRibbonPreview()
                End If
            Case VrstaPrinta.BrickPrint

                Dim FirmaInfo As String = "Line.System - " + GetFirma.FirmaIme
                Dim RepHeader As String = Me.Text
                Dim LinkInfo As String = My.Application.Info.Copyright
                Dim PageInfo As String = "[Page # of Pages #]"
                ' The result is the first name, the surname initial, ". " and a trailing space.
                Dim UserName As String = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "

                ' Both branches assign UserName again, so the firm setting alone decides whether
                ' the current date and time follow the initial.
                If GetFirma.DatumNaDokumentima Then
                    UserName = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " + Now
                Else
                    UserName = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
                End If

                Dim PageHF As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
                PageHF.Header.Content.Clear()
                PageHF.Footer.Content.Clear()

                PageHF.Footer.Content.AddRange(New String() {LinkInfo, PageInfo, UserName})

                ' CreateDocument raises CreateReportHeaderArea, which draws the title and firm
                ' name.
                PrintableComponentLink1.CreateDocument()
                PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)

        End Select

    End Sub

    ''' <summary>
    ''' True shows the edit tabs over the grid and turns the print and exit buttons into save and
    ''' cancel. False restores the grid and the original captions. Callers and button handlers test
    ''' xTC.Visible to learn the current mode.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz = True Then
            xTC.Location = New Point(12, 86)
            xTC.Visible = True
            GCC.Enabled = False
            btnIzmjeni.Visible = False
            btnPrint.Text = LR(162, 0)
            btnIzlaz.Text = LR(15, 0)
        Else
            xTC.Visible = False
            GCC.Enabled = True
            btnIzmjeni.Visible = True
            btnPrint.Text = LR(160, 1)
            btnIzlaz.Text = LR(56, 0)
        End If
    End Sub
    Private Sub ClearFields()
        txtSS_SIFRA.Text = String.Empty
        ' The partner name label is cleared too, so a name from the last edited row is not shown
        ' next to a new code.
        lbnZaposleni.Text = String.Empty
        txtZaposleni.Text = String.Empty
        deRevDatum.EditValue = Nothing
        txtNapomena.Text = String.Empty
    End Sub

    Private Sub TEXTKontrole_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZaposleni.GotFocus, txtNapomena.GotFocus
        ' The text is selected on entry so typing replaces the old partner code or note.
        sender.SelectAll()
    End Sub

    Private Sub GView_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Return
                Call Izmjeni()
        End Select

    End Sub

    Private Sub GView_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick

        ' Negative row handles are not data rows, so double-clicks on group or header rows are
        ' ignored.
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                Call Izmjeni()
            End If
        End If
    End Sub

    Private Sub txtZaposleni_LostFocus(sender As Object, e As EventArgs) Handles txtZaposleni.LostFocus
        Dim myText As DevExpress.XtraEditors.TextEdit = sender
        ' A non-empty code is looked up first. If no partner name is found, PartneriForm opens
        ' with the typed text, and a leading "-" makes it search by name.
        If myText.Text <> "" Then
            cPartner = New classPartneri(myText.Text)

            If cPartner.Naziv <> "" Then
                lbnZaposleni.Text = cPartner.Naziv
            Else
                Dim frm As New PartneriForm(VrstaPozivaEnum.NemaPoziva)
                If myText.Text.StartsWith("-") Then
                    frm.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                ' On a pick, the dialog sets the code and name through PartnerCallback. If it
                ' closes without OK, the code and label are cleared so no unknown code stays.
                frm.SetPartnerCallBack = New SetPartnerDelegat(AddressOf PartnerCallback)
                frm.PosiljalacVrijednost = myText.Text
                If frm.ShowDialog(Me) <> DialogResult.OK Then
                    myText.Text = ""
                    lbnZaposleni.Text = String.Empty
                End If
                frm.Close()
            End If
            cPartner.Dispose()
        Else
            lbnZaposleni.Text = String.Empty
        End If

    End Sub

    Private Sub PartnerCallback(novaSifra As String, noviNaziv As String)
        txtZaposleni.Text = novaSifra
        lbnZaposleni.Text = noviNaziv
    End Sub

    Private Sub cbRevers_CheckedChanged(sender As Object, e As EventArgs) Handles cbRevers.CheckedChanged
        ' The partner, date and note editors and their labels follow the flag, both on user clicks
        ' and when Izmjeni sets the value.
        txtZaposleni.Enabled = cbRevers.Checked
        txtNapomena.Enabled = cbRevers.Checked
        deRevDatum.Enabled = cbRevers.Checked

        lbnZaposleni.Enabled = cbRevers.Checked
        lblRevDatum.Enabled = cbRevers.Checked
        lblZaposleni.Enabled = cbRevers.Checked
        lblRevNapomena.Enabled = cbRevers.Checked

    End Sub

#Region "Layout"
    Private Sub LoadUserSettings()

        ' With no saved grid layout, the window settings are skipped too, so a first run keeps the
        ' designer defaults.
        If File.Exists(putDoXML) Then
            GCC.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)

            ' StartPosition.
            Try
                ' Keys take the form "UserID|FormName|Setting". Any missing or unreadable setting
                ' ends restoring at that point, leaving the rest at their defaults.
                Me.StartPosition = GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1

                ' Size.
                Me.ClientSize = New Size(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, _
                                         GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)

                ' Location.
                Me.Location = New Point(GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, _
                                         GetUser.UserSettings.Item(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)

            Catch ex As Exception

            End Try

        End If

    End Sub

    Private Sub SaveUserSettings()
        ' Save Layout.
        GView.SaveLayoutToXml(putDoXML)

        ' Save Size.
        Dim myUS As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myUS.SettingName = "Size"
        myUS.Value1 = Me.ClientSize.Width
        myUS.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(myUS, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        ' Save Location.
        myUS = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myUS.SettingName = "Location"
        myUS.Value1 = Me.Location.X
        myUS.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(myUS, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        ' Save StartPosition.
        myUS = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        myUS.SettingName = "StartUp"
        ' StartUp is stored as 0, which is FormStartPosition.Manual. This makes the restored
        ' Location take effect on the next open.
        myUS.Value1 = 0
        myUS.Value2 = 0

        GetUser.UserSettings.Save(myUS, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

    End Sub

    Private Sub DeleteUserSettings()
        If File.Exists(putDoXML) Then
            File.Delete(putDoXML)
            ' The form closes straight after the layout file is deleted.
            Me.Close()
        End If
    End Sub
#End Region

    Private Sub PopulateComboOpcije()
        ' Each row's ID is the value that cboOpcije_EditValueChanged switches on, and Naziv is the
        ' text shown.
        Dim tabOpcije As DataTable = New DataTable("Opcije")
        tabOpcije.Columns.Add("ID", Type.GetType("System.Int16"))
        tabOpcije.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim rowID As DataRow = tabOpcije.NewRow
        rowID("ID") = 0
        rowID("Naziv") = LR(61)
        tabOpcije.Rows.Add(rowID)

        rowID = tabOpcije.NewRow
        rowID("ID") = 1
        rowID("Naziv") = LR(62)
        tabOpcije.Rows.Add(rowID)

        rowID = tabOpcije.NewRow
        rowID("ID") = 2
        rowID("Naziv") = LR(138)
        tabOpcije.Rows.Add(rowID)

        rowID = tabOpcije.NewRow
        rowID("ID") = 3
        rowID("Naziv") = LR(2424)
        tabOpcije.Rows.Add(rowID)

        rowID = tabOpcije.NewRow
        rowID("ID") = 4
        rowID("Naziv") = LR(44)
        tabOpcije.Rows.Add(rowID)

        rowID = tabOpcije.NewRow
        rowID("ID") = 5
        ' Options 5 and 6 use fixed text, not resource text.
        rowID("Naziv") = "Prikaži one koji nisu na reversu"
        tabOpcije.Rows.Add(rowID)

        rowID = tabOpcije.NewRow
        rowID("ID") = 6
        rowID("Naziv") = "Printaj listu"
        tabOpcije.Rows.Add(rowID)


        cboOpcije.Properties.DataSource = tabOpcije
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim lookupColumn As DevExpress.XtraEditors.Controls.LookUpColumnInfo = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(lookupColumn)
    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If MyLoading = False Then
            Dim Izaberi As Object = cboOpcije.EditValue
            If Not Izaberi Is Nothing Then
                ' Options 0 and 1 do nothing here. Option 2 opens the column chooser to the right
                ' of the grid. Options 3 to 5 set the row filter to all, on revers or not on
                ' revers. Option 6 prints the list.
                Select Case Izaberi.ToString
                    Case "0"

                    Case "1"

                    Case "2"

                        GView.ColumnsCustomization(New Point(Me.GCC.Width + Me.Left, Me.Top + Me.GCC.Top + 300))

                    Case "3"
                        ' Sve
                        myFilter = String.Empty
                        dvMain.RowFilter = myFilter
                        ButtonsEnabled()
                    Case "4"
                        ' The filter string uses DataView syntax on the SS_REV column: 1 means on
                        ' revers and 0 means not on revers.
                        myFilter = "SS_REV=1"
                        dvMain.RowFilter = myFilter
                        ButtonsEnabled()
                    Case "5"
                        ' Nisu na reversu
                        myFilter = "SS_REV=0"
                        dvMain.RowFilter = myFilter
                        ButtonsEnabled()

                    Case "6"
                        Call Printaj(VrstaPrinta.BrickPrint)

                End Select

                ' Resetting the combo lets the same option be picked again. The change this raises
                ' has a Nothing value and is ignored by the check above.
                cboOpcije.EditValue = Nothing
            End If
        End If
    End Sub

    Private Sub PrintableComponentLink1_CreateReportHeaderArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponentLink1.CreateReportHeaderArea

        ' The title is centred over the middle half of the page, starting a quarter of the width
        ' in plus 40 units. For a page 800 wide, the box starts at 240 and is 400 wide. The firm
        ' name is drawn at the top left in a 150 by 25 box.
        Dim reportHeader As DevExpress.XtraPrinting.TextBrick = e.Graph.DrawString(Text, Color.Navy, New RectangleF(e.Graph.ClientPageSize.Width \ 4 + 40, 0, e.Graph.ClientPageSize.Width \ 2, 40), DevExpress.XtraPrinting.BorderSide.None)
        reportHeader.Font = New Font("Tahoma", 14, FontStyle.Bold)
        reportHeader.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Center)
        Dim TTExport As DevExpress.XtraPrinting.TextBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), DevExpress.XtraPrinting.BorderSide.None)
        TTExport.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
        TTExport.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Near)

    End Sub
End Class
