' Maintains the cached list of entries in classOpisiKnjizenja.cacheOpisi (ID, text, active flag,
' timestamp) through a grid bound to a DataView, and lets the user add, edit, delete and print
' them. The form has two states switched by LockBasicWindow: the grid state, and a locked edit
' panel in which the print button saves through Snimi and the exit button cancels. When
' VrstaPoziva is anything other than Prikaz, the form also works as a picker: it pre-filters the
' grid with PosiljalacVrijednost and hands the chosen row back through the
' SetOpisKnjizenjaCallBack delegate. Grid layout and window placement are saved per user and
' restored in the constructor.
Option Explicit On

Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPrinting
Imports System.IO
Imports System.ComponentModel
Imports System.Threading
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls

Public Class OpisiKnjizenjaForm
    ''' <summary>
    ''' True while the edit panel is shown. btnPrintaj and btnIzlaz check it to choose between
    ''' save/print and cancel/close.
    ''' </summary>
    Private isLockedWindow As Boolean
    ''' <summary>
    ''' Set by Novi (True) and Izmjeni (False). Snimi reads it to choose between a new cache row and
    ''' an existing one, and LockBasicWindow reads it to choose where focus returns.
    ''' </summary>
    Private isNew As Boolean
    Private isLoading As Boolean
    ''' <summary>
    ''' Grid row handle to focus again after Snimi or Brisi. It is 0 when there is nothing to
    ''' restore.
    ''' </summary>
    Private myRowIndex As Integer
    ''' <summary>
    ''' Layout file in the user's Documents folder. Whether it exists also decides whether the saved
    ''' window placement is applied at all.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_OpisiKnjizenjaForm_GV.xml"
    Private dvMain As DataView
    ''' <summary>
    ''' Default view shows only active rows. Option 3 of cboOpcije clears it for the rest of the
    ''' form's life.
    ''' </summary>
    Private myFilter As String = "OP_Aktivno <> 0"
    ''' <summary>
    ''' myTip labels the grid state and myTip2 labels the edit state. LockBasicWindow swaps between
    ''' them.
    ''' </summary>
    Private myTip As String = LR(179, -1)
    Private myTip2 As String = LR(180, -1)
    ''' <summary>
    ''' ID of the row being created, edited or deleted. Snimi writes it to OP_ID and looks the
    ''' cached row up by it.
    ''' </summary>
    Private myID As Integer

    ''' <summary>
    ''' Prikaz means plain browsing, where Enter or a double-click edits a row. Any other value
    ''' makes those actions pick the row instead.
    ''' </summary>
    Friend VrstaPoziva As VrstaPozivaEnum
    ''' <summary>
    ''' Value supplied by the caller. In picker mode it is passed through OcistiPrenos into the
    ''' auto-filter row on load.
    ''' </summary>
    Private _PosiljalacVrijednost As String = String.Empty
    Public Property PosiljalacVrijednost() As String
        Get
            Return _PosiljalacVrijednost
        End Get
        Set(ByVal value As String)
            _PosiljalacVrijednost = value
        End Set
    End Property

    ''' <summary>
    ''' Receives (ID text, description text) from Prenesi. Picking does nothing while this is unset.
    ''' </summary>
    Private _SetOpisKnjizenjaCallBack As SetOpisKnjizenjaDelegat
    Public WriteOnly Property SetOpisKnjizenjaCallBack() As SetOpisKnjizenjaDelegat
        Set(ByVal value As SetOpisKnjizenjaDelegat)
            _SetOpisKnjizenjaCallBack = value
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
        ' Runs right after InitializeComponent so the saved layout and placement apply before the
        ' form is first shown.
        LoadUserSettings()
    End Sub

    Private Sub OpisiKnjizenjaForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The DataView is created in PopulateGrid and is released here together with the form.
        If dvMain IsNot Nothing Then dvMain.Dispose()
    End Sub

    Private Sub OpisiKnjizenjaForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(1705)
        ' Cancelling the event suppresses the default help cursor mode, so only HelpPoziv runs.
        e.Cancel = True
    End Sub

    Private Sub OpisiKnjizenjaForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Check_Available("tblOpisi")
        ' isLoading stays True until the end of Load so that filling cboOpcije does not trigger
        ' any of its actions.
        isLoading = True
        PopulateGrid()
        isLockedWindow = False
        Resursi()

        ' In picker mode, typing into the auto-filter row narrows the grid to the caller's value.
        ' In Naziv mode it filters on the text column, sorted A to Z; otherwise it filters on the
        ' ID column. The first remaining row is then focused so Enter picks it at once.
        If VrstaPoziva <> VrstaPozivaEnum.Prikaz Then
            lblTIP.BackColor = SystemColors.Info
            PictureEdit1.BackColor = SystemColors.Info
            If VrstaPoziva = VrstaPozivaEnum.Naziv Then
                GView.SortInfo.AddRange(New GridColumnSortInfo() {New GridColumnSortInfo(colOP_OPIS, ColumnSortOrder.Ascending)})
                GView.SetRowCellValue(GridControl.AutoFilterRowHandle, colOP_OPIS, OcistiPrenos(PosiljalacVrijednost))
            Else
                GView.SetRowCellValue(GridControl.AutoFilterRowHandle, colOP_ID, OcistiPrenos(PosiljalacVrijednost))
            End If

            If GView.RowCount > 0 Then
                GView.FocusedRowHandle = 0
                GView.SelectRow(0)
            End If
        End If
        PopulateComboOpcije()
        isLoading = False
    End Sub

    ''' <summary>
    ''' Enables buttons in layers. The first step sets them from the row count, and each later check
    ''' can only disable more. For example, with rows present and Sifrarnici = 3, only delete is
    ''' turned off. With 2, edit and delete are off. With 4, only edit is off. Below 2, new, edit
    ''' and delete are all off. Print depends only on the row count.
    ''' </summary>
    Private Sub ButtonsEnabled()
        If dvMain.Count = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnPrintaj.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
            btnPrintaj.Enabled = True
        End If

        ' When gOnlineOffline is 0, no changes are allowed regardless of the user's rights.
        If gOnlineOffline = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnNovi.Enabled = False
        End If

      If GetUser.UserRights(gFirmaGUID).mnuSIF = 0 Then
          btnIzmjeni.Enabled = False
          btnBrisi.Enabled = False
          btnNovi.Enabled = False
      End If

      If GetUser.UserRights(gFirmaGUID).Sifrarnici < 2 Then
          btnIzmjeni.Enabled = False
          btnBrisi.Enabled = False
          btnNovi.Enabled = False
      Else
          If GetUser.UserRights(gFirmaGUID).Sifrarnici = 2 Then
              btnIzmjeni.Enabled = False
              btnBrisi.Enabled = False
          Else
              If GetUser.UserRights(gFirmaGUID).Sifrarnici = 3 Then
                  btnBrisi.Enabled = False
              Else
                  If GetUser.UserRights(gFirmaGUID).Sifrarnici = 4 Then btnIzmjeni.Enabled = False
              End If
          End If
      End If
    End Sub

    Private Sub Resursi()
        Text = LR(148, -1) & " - " & LR(112, -1)
        lblTIP.Text = myTip
        xTP1.Text = LR(281, -1)

        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)

        colOP_ID.Caption = LR(181, -1)

        colOP_OPIS.Caption = LR(182, -1)
        colOP_Aktivno.Caption = LR(1920, -1)
        lblOP_OPIS.Text = LR(182, -1)

        ceOP_Aktivno.Text = LR(1920, -1)
    End Sub

    Private Sub btnNovi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    Private Sub btnIzmjeni_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub

    Private Sub btnBrisi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    ''' <summary>
    ''' This button prints in grid mode and saves in edit mode. LockBasicWindow swaps its caption to
    ''' match.
    ''' </summary>
    Private Sub btnPrintaj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrintaj.Click
        If isLockedWindow Then
            Snimi()
        Else
            Printaj()
        End If
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        ' In edit mode this button cancels: it leaves edit mode without saving and re-applies the
        ' button rights. Otherwise it closes the form.
        If isLockedWindow Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            ButtonsEnabled()
        Else
            Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub

    Private Sub PopulateGrid()
        SetHourGlass(True)
        ' The view is rebuilt over the shared cache, so rows that Snimi or Brisi change in the
        ' cache show up in the grid without reloading.
        dvMain = New DataView(classOpisiKnjizenja.cacheOpisi)
        If classOpisiKnjizenja.cacheOpisi IsNot Nothing AndAlso classOpisiKnjizenja.cacheOpisi.Rows.Count > 0 Then
            dvMain.RowFilter = myFilter
        Else
            dvMain.RowFilter = ""
        End If
        GControl.DataSource = dvMain
        Call ButtonsEnabled()
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Paints the text red for rows whose ID is negative. These are the same rows that Izmjeni and
    ''' Brisi refuse to touch while gOnlineOffline is 1.
    ''' </summary>
    Private Sub GView_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles GView.CustomDrawCell
        If e.Column Is colOP_OPIS AndAlso e.RowHandle >= 0 Then
            Try
                ' The display text is converted implicitly. Text that cannot be converted throws,
                ' is ignored, and the cell keeps its normal colour.
                Dim provjera As Integer = GView.GetRowCellDisplayText(e.RowHandle, colOP_ID)

                If provjera < 0 Then
                    e.Appearance.ForeColor = Color.Red
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete : Brisi()
            Case Keys.Return
                If VrstaPoziva = VrstaPozivaEnum.Prikaz Then
                    Izmjeni()
                Else
                    Prenesi()
                End If
        End Select
    End Sub

    Private Sub GView_RowClick(sender As Object, e As RowClickEventArgs) Handles GView.RowClick
        ' Reacts only to a left double-click on a data row. Negative handles, such as the
        ' auto-filter row, are skipped.
        If e.Button = System.Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                If VrstaPoziva = VrstaPozivaEnum.Prikaz Then
                    Izmjeni()
                Else
                    Prenesi()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Re-applies the button rules whenever filtering, deleting or adding changes the visible row
    ''' count.
    ''' </summary>
    Private Sub GView_RowCountChanged(sender As Object, e As EventArgs) Handles GView.RowCountChanged
        ButtonsEnabled()
    End Sub

    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz Then
            isLockedWindow = True
            lblTIP.Text = myTip2
            ' The edit tab control is moved onto the grid's position and shown in its place. The
            ' new/edit/delete buttons and the options combo are hidden so nothing can change the
            ' grid while a row is being edited.
            xTC.Location = New Point(GControl.Left, GControl.Top)
            GControl.Visible = False
            xTC.Visible = True
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            btnPrintaj.Enabled = True
            btnPrintaj.Text = LR(162, 0)
            btnIzlaz.Text = LR(15, 0)
            cboOpcije.Visible = False
        Else
            isLockedWindow = False
            lblTIP.Text = myTip
            GControl.Visible = True
            xTC.Visible = False
            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)
            cboOpcije.Visible = True
            ' After saving or cancelling, focus returns to the new button if a new row was being
            ' added, otherwise to the grid.
            If isNew Then
                btnNovi.Focus()
            Else
                GControl.Focus()
            End If
        End If
    End Sub

    Private Sub ClearFields()
      txtOpisKnjizenja.Text = ""
        ' New entries start out active.
        ceOP_Aktivno.Checked = True
    End Sub

    Private Sub Prenesi()
        If GView.FocusedRowHandle >= 0 AndAlso GView.RowCount <> 0 Then
            If _SetOpisKnjizenjaCallBack IsNot Nothing Then
                Dim myDisplayText As String = GView.GetRowCellValue(GView.FocusedRowHandle, colOP_OPIS).ToString()
                Dim myData As String = GView.GetRowCellValue(GView.FocusedRowHandle, colOP_ID).ToString()
                _SetOpisKnjizenjaCallBack.Invoke(myData, myDisplayText)
                ' Setting DialogResult on a form shown as a dialog closes it, so a successful pick
                ' also ends the dialog.
                Me.DialogResult = DialogResult.OK
            End If
        End If
    End Sub

    Private Sub Novi()
        If btnNovi.Enabled = True Then
            Call LockBasicWindow(True)
            Call ClearFields()
            txtOpisKnjizenja.Select()
            txtOpisKnjizenja.Focus()
            ' The ID comes from NewInt before anything is saved. Snimi uses it both for the new
            ' row and to find it in the grid afterwards.
            myID = NewInt()
            isNew = True
            myRowIndex = 0
        End If
    End Sub

    Private Sub Izmjeni()
        ' Editing needs the edit right, a real data row, and must not be a negative-ID row while
        ' gOnlineOffline is 1.
        If btnIzmjeni.Enabled AndAlso GView.FocusedRowHandle >= 0 AndAlso Not (CInt(GView.GetRowCellDisplayText(GView.FocusedRowHandle, colOP_ID)) < 0 And gOnlineOffline = 1) Then
            Dim specID As String = GView.GetRowCellValue(GView.FocusedRowHandle, colOP_ID).ToString
            Call ClearFields()
            ' ClearFields runs before the fields are filled, so a null cell value cannot leave
            ' text from an earlier edit behind.
            Call LockBasicWindow(True)
            txtOpisKnjizenja.Text = CType(GView.GetRowCellValue(GView.FocusedRowHandle, colOP_OPIS), String)
            ceOP_Aktivno.Checked = CType(GView.GetRowCellValue(GView.FocusedRowHandle, colOP_Aktivno), Boolean)
            myRowIndex = GView.FocusedRowHandle
            myID = specID
            txtOpisKnjizenja.Select()
            txtOpisKnjizenja.Focus()
            isNew = False
        End If
    End Sub

    Private Sub Printaj()
        Dim footer1 As String = "Line.System - " & GetFirma.FirmaIme
        Dim footer2 As String = Me.Text
        Dim footer3 As String = My.Application.Info.Copyright
        Dim footer4 As String = "[Page # of Pages #]"

        ' The user footer is the first name, a space, the first letter of the surname and a
        ' period. The current date and time are appended only when the company's
        ' DatumNaDokumentima setting is on.
        Dim footer5 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima Then
            footer5 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            footer5 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim phfPageFooter As PageHeaderFooter = TryCast(Me.PrintableComponent1.PageHeaderFooter, PageHeaderFooter)
        phfPageFooter.Header.Content.Clear()
        phfPageFooter.Footer.Content.Clear()
        ' The three strings fill the left, centre and right footer cells, with the page-number
        ' placeholder in the middle.
        phfPageFooter.Footer.Content.AddRange(New String() {footer3, footer4, footer5})

        PrintableComponent1.CreateDocument()
        PrintableComponent1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

    Private Sub PrintableComponent1_CreateReportHeaderArea(ByVal sender As Object, ByVal e As CreateAreaEventArgs) Handles PrintableComponent1.CreateReportHeaderArea
        ' The title spans the middle half of the page, shifted right by 40. For a client width of
        ' 800, that is a box at x = 240 and 400 wide, with centred text. The company name goes in
        ' a small box at the top-left corner.
        Dim textBrick As TextBrick = e.Graph.DrawString(Me.Text, Color.Navy, New RectangleF(((e.Graph.ClientPageSize.Width \ 4) + 40), 0, (e.Graph.ClientPageSize.Width \ 2), 40), BorderSide.None)
        textBrick.Font = New Font("Tahoma", 14, FontStyle.Bold)
        textBrick.StringFormat = New BrickStringFormat(StringAlignment.Center)

        textBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), BorderSide.None)

        textBrick.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
        textBrick.StringFormat = New BrickStringFormat(StringAlignment.Near)
    End Sub

    Private Sub Brisi()
        ' Rejects the two row-handle values tested here, as well as negative-ID rows while
        ' gOnlineOffline is 1.
        If btnBrisi.Enabled AndAlso Not (GView.FocusedRowHandle = Int32.MinValue Or GView.FocusedRowHandle = -2147483646) _
        AndAlso Not (CInt(GView.GetRowCellDisplayText(GView.FocusedRowHandle, colOP_ID)) < 0 And gOnlineOffline = 1) Then
            Dim vratio As String = ""

            myID = GView.GetRowCellValue(GView.FocusedRowHandle, colOP_ID)
            myRowIndex = 0
            If myID.ToString <> Nothing Then
                Call ShowYesNo(LR(2362, -1) & " " & GView.GetRowCellValue(GView.FocusedRowHandle, colOP_OPIS), "", LR(21, -1), False)
                ' The answer comes back through the global gYesNo, which ShowYesNo sets. Answering
                ' No leaves everything unchanged.
                If gYesNo = ENUM_YES_NO.NO Then Exit Sub

                myRowIndex = GView.FocusedRowHandle
                ' An empty string returned from classOpisiKnjizenja.Brisi counts as success. Any
                ' other text stops the cache from being touched.
                vratio = classOpisiKnjizenja.Brisi(myID)
            End If

            If vratio = "" Then
                ' Removing the row from the cache also drops it from dvMain and the grid.
                ' AcceptChanges then commits the removal so it is not left pending.
                Dim row As DataRow = classOpisiKnjizenja.cacheOpisi.Rows.Find(myID)
                If row IsNot Nothing Then classOpisiKnjizenja.cacheOpisi.Rows.Remove(row)
                classOpisiKnjizenja.cacheOpisi.AcceptChanges()
                ' The cache file is rewritten, even when the last entry is deleted.
                WriteCacheXML_Async(classOpisiKnjizenja.cacheOpisi, "tblOpisi", Now)

                ' Focus moves to the row above the deleted one. For example, deleting the row at
                ' handle 3 focuses handle 2. Deleting the row at handle 0 leaves focus where the
                ' grid puts it.
                If myRowIndex > 0 And GView.RowCount > 0 Then
                    GView.SelectRow(myRowIndex - 1)
                    GView.FocusedRowHandle = myRowIndex - 1
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the fixed action list for cboOpcije. The ID values 0 to 5 are the cases handled in
    ''' cboOpcije_EditValueChanged.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim dt As New DataTable("Opcije")
        dt.Columns.Add("ID", Type.GetType("System.Int16"))
        dt.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim newRow As DataRow = dt.NewRow()
        newRow("ID") = 0
        newRow("Naziv") = LR(61, -1)
        dt.Rows.Add(newRow)

        newRow = dt.NewRow()
        newRow("ID") = 1
        newRow("Naziv") = LR(62, -1)
        dt.Rows.Add(newRow)

        newRow = dt.NewRow()
        newRow("ID") = 2
        newRow("Naziv") = LR(138, -1)
        dt.Rows.Add(newRow)

        newRow = dt.NewRow()
        newRow("ID") = 3
        newRow("Naziv") = LR(161, -1)
        dt.Rows.Add(newRow)

        newRow = dt.NewRow()
        newRow("ID") = 4
        newRow("Naziv") = "Sync"
        dt.Rows.Add(newRow)

        newRow = dt.NewRow()
        newRow("ID") = 5
        newRow("Naziv") = "Full Refresh"
        dt.Rows.Add(newRow)

        cboOpcije.Properties.DataSource = dt
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim col0 As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(col0)
    End Sub

    ''' <summary>
    ''' Each choice runs once, and the combo is then reset. Resetting it to Nothing raises this
    ''' event again, and the null check ignores that second call.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If Not isLoading Then
            Dim selectedComboID = cboOpcije.EditValue
            If selectedComboID IsNot Nothing Then
                Select Case selectedComboID.ToString
                    Case "0" : SaveUserSettings()
                    Case "1" : DeleteUserSettings()
                    Case "2" : GView.ColumnsCustomization(New Point(GControl.Width + Me.Left, Me.Top + GControl.Top + 300))
                    Case "3"
                        myFilter = ""
                        dvMain.RowFilter = myFilter
                        ButtonsEnabled()
                    ' Options 4 and 5 both run classOpisiKnjizenja.QueueOpisi on a thread-pool
                    ' thread, passing 2 and 1 respectively. The form does not wait for them.
                    Case "4" : ThreadPool.QueueUserWorkItem(AddressOf classOpisiKnjizenja.QueueOpisi, 2)
                    Case "5" : ThreadPool.QueueUserWorkItem(AddressOf classOpisiKnjizenja.QueueOpisi, 1)
                End Select
                cboOpcije.EditValue = Nothing
            End If
        End If
    End Sub

    Private Sub LoadUserSettings()
      If File.Exists(putDoXML) Then
          GControl.ForceInitialize()
          GView.RestoreLayoutFromXml(putDoXML)

          Try
              ' Keys have the form UserID|FormName|SettingName. A missing or invalid setting
              ' throws, and the error is swallowed, so whatever was applied before it stays in
              ' place.
              Me.StartPosition = CType(GetUser.UserSettings(GetUser.UserID & "|" & MyBase.Name.ToString & "|StartUp").Value1, FormStartPosition)
              Me.ClientSize = New Size(CType(GetUser.UserSettings(GetUser.UserID & "|" & MyBase.Name.ToString & "|Size").Value1, Integer), CType(GetUser.UserSettings(GetUser.UserID & "|" & MyBase.Name.ToString & "|Size").Value2, Integer))
              Me.Location = New Point(CType(GetUser.UserSettings(GetUser.UserID & "|" & MyBase.Name.ToString & "|Location").Value1, Integer), CType(GetUser.UserSettings(GetUser.UserID & "|" & MyBase.Name.ToString & "|Location").Value2, Integer))
          Catch ex As Exception
          End Try
      End If
    End Sub

    Private Sub SaveUserSettings()
        ' Column filters are cleared first so a typed filter is not saved into the layout.
        GView.ClearColumnsFilter()
        GView.SaveLayoutToXml(putDoXML)
        Dim size As New classUserSettings(GetUser.UserID, MyBase.Name.ToString)
        size.SettingName = "Size"
        size.Value1 = Me.ClientSize.Width
        size.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(size, GetUser.UserID & "|" & MyBase.Name.ToString & "|" & size.SettingName)

        Dim location As New classUserSettings(GetUser.UserID, MyBase.Name.ToString)
        location.SettingName = "Location"
        location.Value1 = Me.Location.X
        location.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(location, GetUser.UserID & "|" & MyBase.Name.ToString & "|" & location.SettingName)

        Dim primary As New classUserSettings(GetUser.UserID, MyBase.Name.ToString)
        primary.SettingName = "StartUp"
        ' StartUp is stored as 0, which is FormStartPosition.Manual. This lets the restored
        ' Location take effect on the next open.
        primary.Value1 = 0
        primary.Value2 = 0
        GetUser.UserSettings.Save(primary, GetUser.UserID & "|" & MyBase.Name.ToString & "|" & primary.SettingName)
    End Sub

    ''' <summary>
    ''' Only the layout file is deleted, but LoadUserSettings applies the saved size and location
    ''' only when that file exists, so the next open uses the defaults. If there is no file, nothing
    ''' happens and the form stays open.
    ''' </summary>
    Private Sub DeleteUserSettings()
      If File.Exists(putDoXML) Then
          File.Delete(putDoXML)
          Me.Close()
      End If
    End Sub

    Private Sub Snimi()
        Dim poruka As String = ""
        Dim focusID As Control = Nothing

        ' The description is the only required field. An empty one shows the warning, focuses the
        ' text box and leaves the edit open.
        If txtOpisKnjizenja.Text = "" Then
            If poruka = "" Then poruka = LR(176, -1) & vbNewLine : focusID = Me.txtOpisKnjizenja
            poruka &= " - " & Me.lblOP_OPIS.Text & vbNewLine
        End If

        If poruka <> "" Then
            Call WarningMessage(poruka & vbNewLine & LR(352, -1))
            focusID.Focus()
            Exit Sub
        End If

        Dim row As DataRow
        If isNew Then
            row = classOpisiKnjizenja.cacheOpisi.NewRow
        Else
            row = classOpisiKnjizenja.cacheOpisi.Rows.Find(myID)
            ' For an existing row, AcceptChanges first makes its current values the row's original
            ' version, so the edits below are tracked as changes against what was shown.
            row.AcceptChanges()
        End If

      row("OP_ID") = myID
      row("OP_OPIS") = txtOpisKnjizenja.Text
      row("OP_Aktivno") = ceOP_Aktivno.Checked
      row("OP_datum_vrijeme") = Now

        If classOpisiKnjizenja.Snimi(isNew, row) Then
            ' A new row's grid position is unknown until it is saved, so it is found by its ID.
            ' For edits, the handle recorded in Izmjeni is reused. Any error while refocusing is
            ' ignored.
            If isNew Then myRowIndex = GView.LocateByValue(0, colOP_ID, myID)
            Try
                GView.SelectRow(myRowIndex)
                GView.FocusedRowHandle = myRowIndex
            Catch ex As Exception
            End Try
        Else
            ' classOpisiKnjizenja.Snimi has put the cached row back; the edit stays open.
            Exit Sub
        End If

        Sviraj("STAVKA")
        LockBasicWindow(False)
        ButtonsEnabled()
    End Sub

    Private Sub ceOP_Aktivno_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ceOP_Aktivno.KeyPress
        Select Case Asc(e.KeyChar)
            ' Enter on the checkbox acts like Tab and moves to the next control.
            Case 13 : SendKeys.Send("{tab}") : e.Handled = True
        End Select
    End Sub

    Private Sub TEXTKontrole_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtOpisKnjizenja.GotFocus
        ' Selecting all the text on focus means typing replaces the whole description. The call on
        ' sender is late-bound.
        sender.SelectAll()
    End Sub
End Class
