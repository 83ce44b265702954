' Shows the shared notes table classNapomene.cacheNapomene in a grid through a DataView that by
' default lists only active notes, with buttons to add, edit, delete and print. Adding or editing
' swaps the grid for an editor panel (the locked mode), in which the print button saves and the
' exit button cancels. When VrstaPoziva is non-zero, Enter or a double-click hands the focused
' note's text to the SetNapomeneCallBack delegate and closes the form with OK. The grid layout is
' kept in an XML file under My Documents and the window size and position in the user settings,
' both managed from the options combo.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports System.IO
Imports System.Threading

Public Class NapomeneForm
    Inherits DevExpress.XtraEditors.XtraForm
    'callBack varijabla
    Private _SetNapomeneCallBack As SetNapomeneDelegat
    Sub New()
        MyBase.New()
        InitializeComponent()
        ' Runs in the constructor, so the saved grid layout is restored before Load binds the data
        ' in PopulateGrid.
        LoadUserSettings()
    End Sub
    Public WriteOnly Property SetNapomeneCallBack() As SetNapomeneDelegat
        Set(ByVal value As SetNapomeneDelegat)
            _SetNapomeneCallBack = value
        End Set
    End Property
    ''' <summary>
    ''' Written by SaveUserSettings, read by LoadUserSettings and removed by option 1 in the options
    ''' combo; the path is per Windows user, not per application user.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_NapomeneForm_GV.xml"
    ''' <summary>
    ''' While True the editor panel replaces the grid, btnPrintaj saves instead of printing and
    ''' btnIzlaz cancels instead of closing.
    ''' </summary>
    Private isLockedWindow As Boolean
    ''' <summary>
    ''' Tells Snimi whether to create a new cache row or update the row found by myID.
    ''' </summary>
    Private isNew As Boolean
    ''' <summary>
    ''' Keeps cboOpcije_EditValueChanged from acting while Load binds the combo's data source.
    ''' </summary>
    Private isLoading As Boolean
    ''' <summary>
    ''' Row handle to refocus after a save or delete.
    ''' </summary>
    Private myRowIndex As Integer
    Private dvMain As DataView
    ''' <summary>
    ''' Option 3 clears this filter, and it stays cleared until the form is reopened.
    ''' </summary>
    Private myFilter As String = "NAP_Aktivno <> 0"
    Private myTip As String = LR(1194, -1)
    Private myTip2 As String = LR(1195, -1)
    ''' <summary>
    ''' NAP_ID of the note being edited, or a fresh value from NewInt for a new note.
    ''' </summary>
    Private myID As Integer = 0
    Friend myEnum As PoglavljeHelpa
    ''' <summary>
    ''' 0 means plain browsing, where Enter and double-click edit a note; any other value makes them
    ''' pass the note on through Prenesi.
    ''' </summary>
    Friend VrstaPoziva As VrstaPozivaEnum
    Private Sub NapomeneForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not dvMain Is Nothing Then dvMain.Dispose()
    End Sub
    Private Sub NapomeneForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        ' Cancelling stops the title-bar help button from entering its default help-cursor mode
        ' after HelpPoziv has shown the chapter.
        HelpPoziv(CInt(myEnum))
        e.Cancel = True
    End Sub
    Private Sub NapomeneForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' isLoading must be True before PopulateComboOpcije, because binding the combo can raise
        ' EditValueChanged.
        isLoading = True
        PopulateGrid()
        isLockedWindow = False
        Resursi()
        If VrstaPoziva <> 0 Then
            Me.lblTIP.BackColor = System.Drawing.SystemColors.Info
            Me.PictureEdit1.BackColor = System.Drawing.SystemColors.Info
        End If
        PopulateComboOpcije()
        isLoading = False
        ' A help chapter set by the caller is kept; otherwise GL_ROBNO picks one of two defaults.
        If myEnum = 0 Then
            If GL_ROBNO = 0 Then
                myEnum = PoglavljeHelpa.FaktureUsluga_Napomene
            Else
                myEnum = PoglavljeHelpa.Sifrarnici_Napomene
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each check after the first only disables buttons, so the strictest rule wins; for example,
    ''' Sifrarnici level 3 with rows present leaves new and edit enabled and delete disabled, and
    ''' btnPrintaj depends only on the row count.
    ''' </summary>
    Private Sub ButtonsEnabled()
        'prvo provjerava da li uopšte postoje podaci
        If dvMain.Count = 0 Then
            Me.btnIzmjeni.Enabled = False : Me.btnBrisi.Enabled = False : Me.btnPrintaj.Enabled = False
        Else
            Me.btnIzmjeni.Enabled = True : Me.btnBrisi.Enabled = True : Me.btnPrintaj.Enabled = True
        End If
        If gOnlineOffLine = OnlineOffLine.OffLine Then ' nema prava mijenjanja u offline modu rada ..?!
            Me.btnIzmjeni.Enabled = False : Me.btnBrisi.Enabled = False : Me.btnNovi.Enabled = False
        End If
        If GetUser().UserRights(gFirmaGUID).mnuSIF = 0 Then
            Me.btnIzmjeni.Enabled = False : Me.btnBrisi.Enabled = False : Me.btnNovi.Enabled = False
        End If

        ' Levels 5 and above disable nothing here; level 4 keeps delete but blocks edit.
        If GetUser().UserRights(gFirmaGUID).Sifrarnici < 2 Then '0 - sve zabranjeno, 1 - vidi, 2 - dodaje, 3 - mijenja, 4 - briše, 5 - sve dozvoljeno, 6 snizenje- mijenja cijene
            Me.btnIzmjeni.Enabled = False : Me.btnBrisi.Enabled = False : Me.btnNovi.Enabled = False
        ElseIf GetUser().UserRights(gFirmaGUID).Sifrarnici = 2 Then
            Me.btnIzmjeni.Enabled = False : Me.btnBrisi.Enabled = False
        ElseIf GetUser().UserRights(gFirmaGUID).Sifrarnici = 3 Then
            Me.btnBrisi.Enabled = False
        ElseIf GetUser().UserRights(gFirmaGUID).Sifrarnici = 4 Then
            Me.btnIzmjeni.Enabled = False
        End If
    End Sub

    Private Sub Resursi()
        Me.Text = LR(148, -1) & " - " & LR(1192, -1)
        Me.lblTIP.Text = Me.myTip
        Me.xTP1.Text = LR(281, -1)
        Me.btnNovi.Text = LR(157, 0)
        Me.btnIzmjeni.Text = LR(158, 0)
        Me.btnPrintaj.Text = LR(160, 0)
        Me.btnBrisi.Text = LR(159, 0)
        Me.btnIzlaz.Text = LR(56, 1)
        Me.colNAP_ID.Caption = LR(181, -1)
        Me.colNAP_TEXT.Caption = LR(290, -1)
        Me.colNAP_PREDRN.Caption = LR(2167, -1)
        Me.colNAP_RN.Caption = LR(2166, -1)
        Me.colNAP_Aktivno.Caption = LR(1920, -1)
        Me.lblNAP_TEXT.Text = LR(290, -1)
        Me.ceNAPRN.Text = LR(2166, -1)
        Me.ceNAPPREDRN.Text = LR(2167, -1)
        Me.ceNAP_Aktivno.Text = LR(1920, -1)
    End Sub
    Private Sub btnNovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovi.Click
        Novi()
    End Sub
    Private Sub btnIzmjeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub
    Private Sub btnBrisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub
    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        'Printaj, Snimi
        If isLockedWindow Then
            Snimi()
        Else
            Printaj()
        End If
    End Sub
    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        ' In locked mode exit drops the editor values unsaved and returns to the grid.
        If isLockedWindow Then
            Sviraj("OTKAZ") : LockBasicWindow(False) : ButtonsEnabled()
        Else
            Sviraj("IZLAZ") : Me.Close()
        End If
    End Sub
    Private Sub PopulateGrid()
        SetHourGlass(True)
        ' The filter is applied only when the cache holds rows; otherwise the view gets an empty
        ' filter.
        dvMain = New DataView(classNapomene.cacheNapomene)
        If Not classNapomene.cacheNapomene Is Nothing AndAlso classNapomene.cacheNapomene.Rows.Count > 0 Then
            dvMain.RowFilter = myFilter
        Else : dvMain.RowFilter = ""
        End If
        Me.GControl.DataSource = dvMain
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub
    Private Sub GView_CustomDrawCell(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GView.CustomDrawCell
        If e.Column Is colNAP_TEXT Then
            If e.RowHandle < 0 Then Exit Sub
            Try
                ' Rows with a negative NAP_ID are drawn red, and these are the same rows Izmjeni
                ' and Brisi refuse while online; display text that is not numeric throws, and the
                ' row keeps its default color.
                If CInt(GView.GetRowCellDisplayText(e.RowHandle, colNAP_ID)) < 0 Then e.Appearance.ForeColor = Color.Red
            Catch ex As Exception
            End Try
        End If
    End Sub
    Private Sub GView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            ' 13 is the Enter key code.
            Case 13 'Enter 
                If VrstaPoziva = 0 Then Izmjeni() Else Prenesi()
            Case Keys.Delete
                Brisi()
        End Select
    End Sub
    Private Sub GView_RowClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Only a left double-click on a data row acts; negative handles, which are not data rows,
        ' are ignored.
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle < 0 Then Exit Sub
            If VrstaPoziva = 0 Then Izmjeni() Else Prenesi()
        End If
    End Sub
    ''' <summary>
    ''' Keeps button states in step when filtering or cache changes alter the visible row count.
    ''' </summary>
    Private Sub GView_RowCountChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GView.RowCountChanged
        ButtonsEnabled()
    End Sub
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)
        If ulaz Then
            Me.isLockedWindow = True
            Me.lblTIP.Text = Me.myTip2
            ' The editor tab control takes the grid's position and is shown in its place.
            Me.xTC.Location = New Point(GControl.Left, GControl.Top) : Me.GControl.Visible = False : Me.xTC.Visible = True
            ' btnPrintaj is enabled whatever the row count, because in this mode it saves.
            Me.btnNovi.Visible = False : Me.btnIzmjeni.Visible = False : Me.btnBrisi.Visible = False : Me.btnPrintaj.Enabled = True
            Me.btnPrintaj.Text = LR(162, 0) 'Snimi
            Me.btnIzlaz.Text = LR(15, 0)
            Me.cboOpcije.Visible = False
        Else
            Me.isLockedWindow = False
            Me.lblTIP.Text = Me.myTip : Me.GControl.Visible = True : Me.xTC.Visible = False
            Me.btnNovi.Visible = True : Me.btnIzmjeni.Visible = True : Me.btnBrisi.Visible = True
            Me.btnPrintaj.Text = LR(160, 0) 'Printaj
            Me.btnIzlaz.Text = LR(56, 1) 'Izlaz
            Me.cboOpcije.Visible = True
        End If
        If Me.isNew Then
            btnNovi.Focus()
        Else
            GControl.Focus()
        End If
    End Sub

    Private Sub ClearFields()
        ' A new note defaults to active and to neither document flag.
        Me.txtNAP_TEXT.Text = "" : Me.ceNAPRN.Checked = False : Me.ceNAPPREDRN.Checked = False : Me.ceNAP_Aktivno.Checked = True
    End Sub
    Private Sub Prenesi()
        If Me.GView.FocusedRowHandle < 0 Then Exit Sub
        If Me.GView.RowCount = 0 Then Exit Sub
        ' Setting DialogResult to OK closes the form when it was shown modally.
        If _SetNapomeneCallBack Is Nothing Then Exit Sub
        Dim index As Integer = 0 : Dim napomena As String
        index = GView.FocusedRowHandle
        napomena = (Me.GView.GetRowCellValue(index, colNAP_TEXT)).ToString
        _SetNapomeneCallBack.Invoke(napomena) : Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub Novi()
        If Not btnNovi.Enabled Then Exit Sub
        LockBasicWindow(True) : ClearFields() : txtNAP_TEXT.Select()
        ' Snimi later finds the new row's position by this ID, so myRowIndex is only a placeholder
        ' here.
        isNew = True : myID = NewInt()
        myRowIndex = 0
    End Sub
    Private Sub Izmjeni()
        If Not btnIzmjeni.Enabled Then Exit Sub
        If Me.GView.FocusedRowHandle < 0 Then Exit Sub
        ' Negative-ID rows cannot be edited while online.
        If CInt(Me.GView.GetRowCellDisplayText(Me.GView.FocusedRowHandle, colNAP_ID)) < 0 And gOnlineOffLine = OnlineOffLine.OnLine Then Exit Sub
        myID = CInt(Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, colNAP_ID))
        ClearFields() : LockBasicWindow(True)
        txtNAP_TEXT.Text = CStr(GView.GetRowCellValue(Me.GView.FocusedRowHandle, colNAP_TEXT))
        ceNAPRN.Checked = CBool(Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, colNAP_RN))
        ceNAPPREDRN.Checked = CBool(Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, colNAP_PREDRN))
        ceNAP_Aktivno.Checked = CBool(Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, colNAP_Aktivno))
        ' Remembered so Snimi can refocus the edited row.
        myRowIndex = Me.GView.FocusedRowHandle
        Me.txtNAP_TEXT.Select()
        Me.txtNAP_TEXT.Focus()
        isNew = False
    End Sub
    Private Sub Brisi()
        If Not btnBrisi.Enabled Then Exit Sub
        ' Exits when the focused handle is one of two special row handles instead of a data row.
        If Me.GView.FocusedRowHandle = System.Int32.MinValue Or Me.GView.FocusedRowHandle = -2147483646 Then Exit Sub
        If CInt(Me.GView.GetRowCellDisplayText(Me.GView.FocusedRowHandle, colNAP_ID)) < 0 And gOnlineOffLine = OnlineOffLine.OnLine Then Exit Sub
        Dim s As String = ""
        myRowIndex = 0 : myID = CInt(Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, colNAP_ID))
        ' A row with ID 0 is never deleted.
        If myID = 0 Then Exit Sub
        ShowYesNo(LR(2362, -1) & " " & Me.GView.GetRowCellValue(Me.GView.FocusedRowHandle, colNAP_TEXT), "", LR(21, -1), False)
        ' ShowYesNo reports the user's answer through the global gYesNo.
        If gYesNo = ENUM_YES_NO.NO Then Exit Sub
        myRowIndex = Me.GView.FocusedRowHandle
        s = classNapomene.Brisi(myID)
        ' An empty string from classNapomene.Brisi counts as success; focus then moves one row up,
        ' so deleting handle 3 focuses handle 2, while deleting handle 0 leaves focus where the
        ' grid puts it.
        If s = "" And myRowIndex > 0 And dvMain.Count > 0 Then GView.SelectRow(myRowIndex - 1) : GView.FocusedRowHandle = myRowIndex - 1
    End Sub
    Private Sub Printaj()
        Dim tv As String = "Line.System - " & GetFirma.FirmaIme
        tv = Me.Text
        Dim Copy As String = My.Application.Info.Copyright
        Dim CopyPage As String = "[Page # of Pages #]"
        Dim CopyReportedBy As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima = True Then
            CopyReportedBy = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else : CopyReportedBy = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
        ' Header and footer are cleared first so repeated prints do not pile up footer entries.
        Dim pageHF As PageHeaderFooter = TryCast(PrintableComponent1.PageHeaderFooter, PageHeaderFooter) : pageHF.Header.Content.Clear() : pageHF.Footer.Content.Clear()
        pageHF.Footer.Content.AddRange(New String() {Copy, CopyPage, CopyReportedBy})
        PrintableComponent1.CreateDocument()
        PrintableComponent1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub
    Private Sub PrintableComponent1_CreateReportHeaderArea(ByVal sender As System.Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponent1.CreateReportHeaderArea
        ' The title is centered in a box half the page wide, starting at a quarter width plus 40;
        ' with a client width of 800 the box runs from x=240 for 400 units, and the company name
        ' sits in a 150x25 box at the top left.
        Dim tb As TextBrick = e.Graph.DrawString(Me.Text, Color.Navy, New RectangleF(e.Graph.ClientPageSize.Width \ 4 + 40, 0, e.Graph.ClientPageSize.Width \ 2, 40), BorderSide.None)
        tb.Font = New Font("Tahoma", 14, FontStyle.Bold) : tb.StringFormat = New BrickStringFormat(StringAlignment.Center)
        e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), BorderSide.None).Font = New Font("Tahoma", 8.25, FontStyle.Regular)
    End Sub
    Private Sub Snimi()
        Dim s1 As String = ""
        Dim NextControl As Control = Nothing
        ' The only check is that the note text is not empty; the message gets a heading line plus
        ' the field label, and focus returns to the text box.
        If Me.txtNAP_TEXT.Text = "" Then
            If s1 = "" Then
                s1 = LR(176, -1) & vbCrLf : NextControl = Me.txtNAP_TEXT
            End If
            s1 = s1 & " - " & Me.lblNAP_TEXT.Text & vbCrLf
        End If
        If s1 <> "" Then
            WarningMessage(s1 & vbCrLf & LR(352, -1))
            NextControl.Focus() : Exit Sub
        End If
        Dim dr As DataRow
        If isNew = True Then
            dr = classNapomene.cacheNapomene.NewRow
        Else
            ' The existing row is found by primary key myID; AcceptChanges commits any pending
            ' changes on it before the new values are written.
            dr = classNapomene.cacheNapomene.Rows.Find(myID) : dr.AcceptChanges()
        End If
        dr.Item("NAP_ID") = myID : dr.Item("NAP_TEXT") = Me.txtNAP_TEXT.Text : dr.Item("NAP_RN") = Me.ceNAPRN.Checked
        dr.Item("NAP_PREDRN") = Me.ceNAPPREDRN.Checked : dr.Item("NAP_Aktivno") = Me.ceNAP_Aktivno.Checked
        If classNapomene.Snimi(isNew, dr) Then
            ' For a new note the row handle is located by ID in the grid; for an edit the handle
            ' stored by Izmjeni is reused, and errors while focusing are ignored.
            If isNew = True Then myRowIndex = Me.GView.LocateByValue(0, colNAP_ID, myID)
            'Position pozicionira Red- a ne ID
            Try
                Me.GView.SelectRow(myRowIndex) : Me.GView.FocusedRowHandle = myRowIndex
            Catch ex As Exception
            End Try
        End If
        ' The form returns to grid mode whether or not classNapomene.Snimi succeeded.
        Sviraj("STAVKA") : LockBasicWindow(False) : ButtonsEnabled()
    End Sub
    Private Sub PopulateComboOpcije()
        ' The IDs 0 to 6 are matched as strings in cboOpcije_EditValueChanged.
        Dim besides As New DataTable("Opcije")
        besides.Columns.Add("ID", Type.GetType("System.Int16"))
        besides.Columns.Add("Naziv", Type.GetType("System.String"))
        Dim novi As DataRow : novi = besides.NewRow : novi.Item("ID") = 0 : novi.Item("Naziv") = LR(61, -1) : besides.Rows.Add(novi)
        novi = besides.NewRow : novi.Item("ID") = 1 : novi.Item("Naziv") = LR(62, -1) : besides.Rows.Add(novi)
        novi = besides.NewRow : novi.Item("ID") = 2 : novi.Item("Naziv") = LR(138, -1) : besides.Rows.Add(novi)
        novi = besides.NewRow : novi.Item("ID") = 3 : novi.Item("Naziv") = LR(161, -1) : besides.Rows.Add(novi)
        novi = besides.NewRow : novi.Item("ID") = 4 : novi.Item("Naziv") = "Sync" : besides.Rows.Add(novi)
        novi = besides.NewRow : novi.Item("ID") = 5 : novi.Item("Naziv") = "Refresh" : besides.Rows.Add(novi)
        novi = besides.NewRow : novi.Item("ID") = 6 : novi.Item("Naziv") = "Full" : besides.Rows.Add(novi)
        With Me.cboOpcije.Properties
            .DataSource = besides : .DisplayMember = "Naziv" : .ValueMember = "ID"
        End With
        Dim zaglavlje As New LookUpColumnInfo("Naziv", "Naziv", 60)
        Me.cboOpcije.Properties.Columns.Add(zaglavlje)
    End Sub
    Private Sub cboOpcije_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading = True Then Exit Sub
        Dim tv As Object = Me.cboOpcije.EditValue
        If tv Is Nothing Then Exit Sub
        Select Case tv.ToString
            Case "0"
                SaveUserSettings()
            Case "1"
                DeleteUserSettings()
            Case "2"
                ' Opens the column chooser to the right of the grid.
                GView.ColumnsCustomization(New Point(Me.GControl.Width + Me.Left, Me.Top + Me.GControl.Top + 300))
            Case "3"
                myFilter = ""
                dvMain.RowFilter = myFilter
                ButtonsEnabled()
            Case "4"
                ' Options 4, 5 and 6 run classNapomene.QueueNapomene on a thread-pool thread with
                ' arguments 2, 1 and 0; the form does not wait for it to finish.
                ThreadPool.QueueUserWorkItem(Sub(parametar) classNapomene.QueueNapomene(CInt(parametar)), 2)
            Case "5"
                ThreadPool.QueueUserWorkItem(Sub(parametar) classNapomene.QueueNapomene(CInt(parametar)), 1)
            Case "6"
                ThreadPool.QueueUserWorkItem(Sub(parametar) classNapomene.QueueNapomene(CInt(parametar)), 0)
        End Select
        ' Resetting lets the same option be picked again; the change this raises arrives with
        ' Nothing and exits early.
        Me.cboOpcije.EditValue = Nothing
    End Sub
    Private Sub LoadUserSettings()
        ' Size and position are restored only when the layout file exists; a missing settings key
        ' throws, and the designer values stay.
        If Not File.Exists(putDoXML) Then Return
        Me.GControl.ForceInitialize()
        GView.RestoreLayoutFromXml(putDoXML)
        Try
            ' Settings keys have the form UserID|FormName|Suffix, the same keys SaveUserSettings
            ' writes.
            Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
            Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
            Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SaveUserSettings()
        ' The column filter is cleared so it is not stored in the saved layout.
        Me.GView.ClearColumnsFilter()
        GView.SaveLayoutToXml(putDoXML)
        Dim uS As New classUserSettings(GetUser.UserID, Me.Name.ToString) : uS.SettingName = "Size"
        uS.Value1 = Me.ClientSize.Width : uS.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(uS, GetUser.UserID & "|" & Me.Name.ToString & "|Size")
        uS = New classUserSettings(GetUser.UserID, Me.Name.ToString) : uS.SettingName = "Location"
        uS.Value1 = Me.Location.X : uS.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(uS, GetUser.UserID & "|" & Me.Name.ToString & "|Location")
        uS = New classUserSettings(GetUser.UserID, Me.Name.ToString) : uS.SettingName = "StartUp"
        ' A StartUp value of 0 is FormStartPosition.Manual, so the restored Location is honored on
        ' the next open.
        uS.Value1 = 0 : uS.Value2 = 0
        GetUser.UserSettings.Save(uS, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub
    Private Sub DeleteUserSettings()
        ' The form closes only if a layout file existed, and the next open uses the designer
        ' layout and default size and position.
        If File.Exists(putDoXML) Then File.Delete(putDoXML) : Me.Close()
    End Sub
    Private Sub ceNAP_Aktivno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ceNAP_Aktivno.KeyPress
        ' Enter moves on to the next control, and marking it handled stops further processing of
        ' the key.
        If CShort(Asc(e.KeyChar)) = 13 Then SendKeys.Send("{tab}") : e.Handled = True
    End Sub
    Private Sub ceNAPPREDRN_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ceNAPPREDRN.KeyPress
        If CShort(Asc(e.KeyChar)) = 13 Then SendKeys.Send("{tab}") : e.Handled = True
    End Sub
    Private Sub ceNAPRN_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ceNAPRN.KeyPress
        If CShort(Asc(e.KeyChar)) = 13 Then SendKeys.Send("{tab}") : e.Handled = True
    End Sub
    Private Sub TEXTKontrole_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtNAP_TEXT.GotFocus
        ' sender is late-bound, and selecting all its text on focus lets typing replace the
        ' existing note.
        sender.SelectAll()
    End Sub
End Class
