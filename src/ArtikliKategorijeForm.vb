' Lists article groups from the shared cached table classArtikliKategorije.cacheGrupeArtikala in a
' DevExpress grid through a filtered DataView, and switches between a browse mode and an edit mode
' in which the grid is hidden and the xTC2 editor fields are shown. NovaGrupa or IzmjeniGrupu fill
' the fields and set isNew, myGrupa and myRowIndex; while the window is locked, the Print button
' saves through SnimiGrupu, which writes a DataRow and hands it to
' classArtikliKategorije.Snimi_Grupu. When a caller assigns _SetGrupaCallBack, Enter or a
' double-click returns the focused group's ID and name through it and closes the form instead of
' editing. An options lookup offers layout save and reset, a column chooser, filter removal,
' background refresh, a tree view and an Excel import through a web service. Grid layout is kept
' in an XML file in My Documents and window geometry in the user's settings.
Imports System.ComponentModel
Imports System.IO
Imports System.Threading
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.XtraPrinting
Imports LineWin.CloudSifrarnici2

Public Class ArtikliKategorijeForm
    ''' <summary>
    ''' True while the editor panel is shown; btnPrintaj then saves and btnIzlaz cancels instead of
    ''' printing and closing.
    ''' </summary>
    Private isLockedWindow As Boolean
    ''' <summary>
    ''' Set by NovaGrupa (True) or IzmjeniGrupu (False); SnimiGrupu uses it to create a new row or
    ''' find the existing one, and LockBasicWindow uses it to pick which control gets focus
    ''' afterwards.
    ''' </summary>
    Private isNew As Boolean
    Private isLoading As Boolean
    ''' <summary>
    ''' Grid row handle to reselect after a save or delete; for a new group it stays 0 until
    ''' SnimiGrupu locates the saved row.
    ''' </summary>
    Private myRowIndex As Integer

    ''' <summary>
    ''' Single layout file shared by LoadUserSettings, SaveUserSettings and DeleteUserSettings.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_ArtikliGrupeForm_GV.xml"
    Private dvGrupe As DataView
    ''' <summary>
    ''' Starts by hiding rows whose AGP_AKTIVNO is zero; option 3 clears it, and PopulateGridGrupe
    ''' reapplies whatever value it holds.
    ''' </summary>
    Private myFilterGrupe As String = "AGP_AKTIVNO <> 0"
    Private myTip As String = LR(185, -1)
    ''' <summary>
    ''' AGP_ID of the group being edited; for a new group it comes from NewInt and is written into
    ''' AGP_ID before saving.
    ''' </summary>
    Private myGrupa As Integer

    ''' <summary>
    ''' Left Nothing for normal use; when assigned, the form acts as a picker and prenesiGrupu calls
    ''' it with the focused ID and name.
    ''' </summary>
    Friend _SetGrupaCallBack As SetGrupeArtikalaDelegat = Nothing

    Sub New()

        ' This call is required by the designer.
        'Prin ovom komandom se inicijaliziraju svi objekti definirani u dizajneru, za FORMU
        InitializeComponent()

        ' Runs right after InitializeComponent because LoadUserSettings restores the grid layout
        ' and needs the designer columns to exist.
        LoadUserSettings()

        ' The grid column, editor display, edit format and input mask all use the "n" format with
        ' gZ digits, so the margin looks the same when shown and when typed.
        colAGP_MARZA.DisplayFormat.FormatString = ("n" & gZ)
        ceAGP_MARZA.Properties.DisplayFormat.FormatString = ("n" & gZ)
        ceAGP_MARZA.Properties.EditFormat.FormatString = ("n" & gZ)
        ceAGP_MARZA.Properties.Mask.EditMask = ("n" & gZ)
        ceAGP_MARZA.Properties.Precision = gZ

    End Sub

#Region "Window events"
    Private Sub ArtikliKategorijeForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' dvGrupe stays Nothing until PopulateGridGrupe runs, hence the check.
        If dvGrupe IsNot Nothing Then dvGrupe.Dispose()
    End Sub

    Private Sub ArtikliKategorijeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Raised for the whole load so that filling cboOpcijeGrupe cannot fire an option through
        ' EditValueChanged.
        Me.isLoading = True

        ' The grid is populated first so that ButtonsEnabled, called inside it, can see the row
        ' count.
        PopulateGridGrupe()
        isLockedWindow = False
        Resursi()
        PopulateComboOpcijeGrupe()
        PopulateMRUKategorije()

        Me.isLoading = False
    End Sub
#End Region

#Region "Buttons"
    ''' <summary>
    ''' Three layers run in order, and each can only disable: no rows, offline mode, then the
    ''' Sifrarnici rights level. Below 2 all three buttons are off, 2 leaves only New, 3 removes
    ''' Delete, 4 removes Edit, and higher values keep the earlier state. Example: online with rows
    ''' and rights 3 gives New and Edit enabled and Delete disabled.
    ''' </summary>
    Private Sub ButtonsEnabled()

        If dvGrupe IsNot Nothing Then
            If dvGrupe.Count = 0 Then
                btnIzmjeni.Enabled = False
                btnBrisi.Enabled = False
            Else
                btnIzmjeni.Enabled = True
                btnBrisi.Enabled = True
            End If
        Else
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
        End If

        If gOnlineOffLine = OnlineOffLine.OffLine Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnNovi.Enabled = False
        End If

        If GetUser().UserRights(gFirmaGUID).Sifrarnici < 2 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnNovi.Enabled = False
        ElseIf GetUser().UserRights(gFirmaGUID).Sifrarnici = 2 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
        ElseIf GetUser().UserRights(gFirmaGUID).Sifrarnici = 3 Then
            btnBrisi.Enabled = False
        ElseIf GetUser().UserRights(gFirmaGUID).Sifrarnici = 4 Then
            btnIzmjeni.Enabled = False
        End If

    End Sub

    Private Sub Resursi()

        ' Texts set here are the browse-mode texts; LockBasicWindow swaps the btnPrintaj and
        ' btnIzlaz captions when editing starts and sets these same ones again when it ends.
        Text = LR(148, -1) & " - " & LR(114, -1)
        lblTIP.Text = myTip

        xTP2.Text = LR(281, -1)

        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)


        colAGP_ID.Caption = LR(181, -1)
        colAGP_NAZIV.Caption = LR(336, -1)
        colAGP_NAZIV2.Caption = LR(60, -1)
        colAGP_Boja.Caption = LR(72, -1)
        colAGP_Aktivno.Caption = LR(1920, -1)
        colAGP_KATEGORIJA.Caption = LR(1125, -1)
        colAGP_LYONESS.Caption = LR(3254, -1)
        colAGP_MARZA.Caption = LR(3024, -1)
        colAGP_GRANICAKOLICINE.Caption = LR(3302, -1)

        lblAGP_NAZIV.Text = LR(336, -1)
        lblAGP_NAZIV2.Text = LR(60, -1)
        lblAGP_KATEGORIJA.Text = LR(1125, -1)
        lblAGP_Boja.Text = LR(72, -1)
        ceAGP_Aktivno.Text = LR(1920, -1)
        lblAGP_MARZA.Text = LR(3024, -1)
        lblAGP_LYONESS.Text = LR(3254, -1)
        lblAGP_GRANICAKOLICINE.Text = LR(3302, -1)

    End Sub

    Private Sub btnNovaGrupa_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        NovaGrupa()
    End Sub

    Private Sub btnIzmjeniGrupu_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        IzmjeniGrupu()
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        BrisiGrupu()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        ' The same button prints in browse mode and saves in edit mode.
        If isLockedWindow = True Then
            SnimiGrupu()
        Else
            Printaj()
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        ' In edit mode Exit cancels without saving and rights are re-evaluated; otherwise it
        ' closes the form.
        If isLockedWindow = True Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
            ButtonsEnabled()
        Else
            Sviraj("IZLAZ")
            Close()
        End If
    End Sub

    Private Sub PopulateMRUKategorije()
        classArtikliKategorije.PopulateMRUKategorije(MruKategorije)
    End Sub
#End Region

#Region "Grid"
    Private Sub PopulateGridGrupe()
        SetHourGlass(True)
        ' A new view over the shared cache is built on each call, so the grid shows the cache's
        ' current rows after a refresh or import.
        dvGrupe = New DataView(classArtikliKategorije.cacheGrupeArtikala)
        dvGrupe.RowFilter = myFilterGrupe

        GCGrupe.DataSource = dvGrupe

        ButtonsEnabled()

        SetHourGlass(False)
    End Sub


    Private Sub GViewGrupe_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles GViewGrupe.CustomDrawCell
        ' Group names whose AGP_ID is negative are painted red, the same rows IzmjeniGrupu and
        ' BrisiGrupu refuse while online. Display text that isn't numeric throws inside the Try
        ' and is ignored, leaving the default colour.
        If e.Column Is Me.colAGP_NAZIV AndAlso e.RowHandle >= 0 Then
            Try

                If CInt(GViewGrupe.GetRowCellDisplayText(e.RowHandle, Me.colAGP_ID)) < 0 Then
                    e.Appearance.ForeColor = Color.Red

                End If

            Catch ex As Exception
            End Try
        End If

    End Sub
    Private Sub GViewGrupe_KeyDown(sender As Object, e As KeyEventArgs) Handles GViewGrupe.KeyDown
        ' Enter edits, or returns the group in picker mode; Delete goes through BrisiGrupu's own
        ' guards.
        Select Case e.KeyCode

            Case Keys.Enter
                If _SetGrupaCallBack Is Nothing Then
                    IzmjeniGrupu()
                Else
                    prenesiGrupu()
                End If
            Case Keys.Delete
                BrisiGrupu()
        End Select
    End Sub

    Private Sub GViewGrupe_RowClick(sender As Object, e As RowClickEventArgs) Handles GViewGrupe.RowClick
        ' Only a left double-click on a data row counts; a negative handle marks group or other
        ' non-data rows in the grid.
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                If _SetGrupaCallBack Is Nothing Then
                    IzmjeniGrupu()
                Else
                    prenesiGrupu()
                End If
            End If
        End If
    End Sub
#End Region
#Region "Support Functions"
    ''' <summary>
    ''' True hides the grid, list buttons and options combo, and shows lblTIP and xTC2 at fixed
    ''' positions; False reverses this and returns focus to New after an insert or to the grid after
    ''' an edit.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal ulaz As Boolean)

        If ulaz = True Then
            Me.isLockedWindow = True

            lblTIP.Visible = True
            lblTIP.Location = New Point(0, 0)
            xTC2.Location = New Point(10, 90)
            xTC2.Visible = True

            GCGrupe.Visible = False
            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False

            btnPrintaj.Enabled = True
            btnPrintaj.Text = LR(162, 0)
            btnIzlaz.Text = LR(15, 0)


            cboOpcijeGrupe.Visible = False
        Else
            Me.isLockedWindow = False

            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True
            GCGrupe.Visible = True

            xTC2.Visible = False
            GCGrupe.Visible = True

            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)

            cboOpcijeGrupe.Visible = True

            If isNew Then
                btnNovi.Focus()
            Else
                GCGrupe.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Defaults for a new group: active is checked, margin is zero at gZ digits, quantity limit is
    ''' 0, and Lyoness is blank, which SnimiGrupu turns into 0.
    ''' </summary>
    Private Sub ClearFields()
        txtAGP_NAZIV.Text = String.Empty
        txtAGP_NAZIV2.Text = String.Empty
        ceAGP_Boja.EditValue = 0

        Me.MruKategorije.Text = ""

        ceAGP_Aktivno.Checked = True
        Me.ceAGP_MARZA.EditValue = FMDec(0, gZ)
        Me.ceAGP_GRANICAKOLICINE.EditValue = 0
        Me.txtAGP_LYONESS.Text = String.Empty
        Me.ceAGP_Web.Checked = False

    End Sub

    Private Sub NovaGrupa()
        ' The check on btnNovi.Enabled applies the rights and offline rules from ButtonsEnabled.
        If btnNovi.Enabled = True Then
            Me.isNew = True
            LockBasicWindow(True)

            ClearFields()

            txtAGP_NAZIV.SelectAll()
            txtAGP_NAZIV.Focus()

            ' Placeholder ID so the row can be added to the cache; SnimiGrupu later finds the
            ' saved row by this value.
            myGrupa = NewInt()
            myRowIndex = 0
        End If
    End Sub

    Private Sub prenesiGrupu()
        ' Needs a focused data row; the raw cell values of AGP_ID and AGP_NAZIV go to the caller
        ' and the form closes.
        If GViewGrupe.FocusedRowHandle >= 0 AndAlso GViewGrupe.RowCount <> 0 Then
            If _SetGrupaCallBack IsNot Nothing Then

                _SetGrupaCallBack(GViewGrupe.GetFocusedRowCellValue(Me.colAGP_ID), GViewGrupe.GetFocusedRowCellValue(Me.colAGP_NAZIV))
                Close()

            End If
        End If
    End Sub

    Private Sub IzmjeniGrupu()
        ' Checking btnIzmjeni.Enabled makes Enter and double-click obey the same rights as the
        ' button. A row whose AGP_ID display text is negative is skipped while online.
        If btnIzmjeni.Enabled = True Then
            If GViewGrupe.FocusedRowHandle >= 0 Then
                If Not (GViewGrupe.GetRowCellDisplayText(GViewGrupe.FocusedRowHandle, Me.colAGP_ID) < 0 And gOnlineOffLine = OnlineOffLine.OnLine) Then

                    ClearFields()
                    isNew = False
                    LockBasicWindow(True)

                    ' SnimiGrupu uses this key with Rows.Find to find the cache row to update.
                    myGrupa = GViewGrupe.GetFocusedRowCellValue(Me.colAGP_ID)

                    txtAGP_NAZIV.Text = GViewGrupe.GetFocusedRowCellValue(Me.colAGP_NAZIV)
                    txtAGP_NAZIV2.Text = GViewGrupe.GetFocusedRowCellValue(Me.colAGP_NAZIV2)
                    ' Colour, margin and quantity limit pass through the NullTo helpers before
                    ' conversion; the other cells are assigned directly.
                    ceAGP_Boja.EditValue = Convert.ToInt32(NullToNula(GViewGrupe.GetFocusedRowCellValue(colAGP_Boja)))
                    ceAGP_Aktivno.Checked = GViewGrupe.GetFocusedRowCellValue(Me.colAGP_Aktivno)

                    MruKategorije.Text = GViewGrupe.GetFocusedRowCellValue(colAGP_KATEGORIJA)
                    Me.ceAGP_MARZA.EditValue = FMDec(NullToNula(GViewGrupe.GetFocusedRowCellValue(Me.colAGP_MARZA)), gZ)
                    Me.ceAGP_Web.Checked = GViewGrupe.GetFocusedRowCellValue(Me.colAGP_Web)

                    Me.txtAGP_LYONESS.Text = GViewGrupe.GetFocusedRowCellValue(Me.colAGP_LYONESS)
                    Me.ceAGP_GRANICAKOLICINE.EditValue = NullToInt16(GViewGrupe.GetFocusedRowCellValue(Me.colAGP_GRANICAKOLICINE))

                    ' Kept so SnimiGrupu can reselect the same row after saving.
                    myRowIndex = GViewGrupe.FocusedRowHandle

                    txtAGP_NAZIV.Select()
                    txtAGP_NAZIV.Focus()


                End If
            End If
        End If
    End Sub

    Private Sub BrisiGrupu()
        ' Asks for confirmation showing ID and name, then calls classArtikliKategorije.BrisiGrupu.
        ' An empty result counts as success and moves focus to the row above. Example: deleting
        ' handle 5 focuses 4, while deleting handle 0 leaves focus alone.
        If btnBrisi.Enabled = True Then
            If Not (GViewGrupe.GetRowCellDisplayText(GViewGrupe.FocusedRowHandle, Me.colAGP_ID) < 0 And gOnlineOffLine = OnlineOffLine.OnLine) Then
                Dim myRezultat As String = ""
                myRowIndex = 0

                Dim myGrupaID As Integer = GViewGrupe.GetFocusedRowCellValue(colAGP_ID)
                If Not String.IsNullOrEmpty(myGrupaID) Then
                    ShowYesNo(LR(2362, -1) & " " & myGrupaID & " - " & GViewGrupe.GetFocusedRowCellValue(Me.colAGP_NAZIV), "", LR(21, -1), False)


                    ' Answering No leaves the grid untouched.
                    If gYesNo = ENUM_YES_NO.NO Then Exit Sub
                    myRowIndex = GViewGrupe.FocusedRowHandle

                    myRezultat = classArtikliKategorije.BrisiGrupu(myGrupaID)
                End If

                If myRezultat = "" Then
                    If myRowIndex > 0 And dvGrupe.Count > 0 Then
                        GViewGrupe.SelectRow(myRowIndex - 1)
                        GViewGrupe.FocusedRowHandle = myRowIndex - 1
                    End If
                End If

            End If
        End If
    End Sub

    Private Sub Printaj()
        Dim nazivFirme As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim nazivFormeDavatelja As String = Me.Text
        Dim nazivProgramera As String = My.Application.Info.Copyright
        Dim myNumeracija As String = "[Page # of Pages #]"
        Dim myIspisnaLinija As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima = True Then
            myIspisnaLinija = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            myIspisnaLinija = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim pageHeaderFooter = TryCast(PrintableComponent1.PageHeaderFooter, PageHeaderFooter)
        pageHeaderFooter.Header.Content.Clear()
        pageHeaderFooter.Footer.Content.Clear()
        pageHeaderFooter.Footer.Content.AddRange({nazivProgramera, myNumeracija, myIspisnaLinija})

        PrintableComponent1.CreateDocument()
        PrintableComponent1.ShowRibbonPreview(LookAndFeel)
    End Sub

    Private Sub PrintableComponent1_CreateReportHeaderArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponent1.CreateReportHeaderArea
        Dim textBrick As TextBrick

        ' The title is centred in navy bold inside a band starting at a quarter of the page width
        ' plus 40 and half a page wide. Example: a client width of 800 gives x = 240 and width
        ' 400. The firm name goes top-left in a 150 by 25 box.
        textBrick = e.Graph.DrawString(Me.Text, Color.Navy, (New RectangleF(e.Graph.ClientPageSize.Width \ 4 + 40, 0, e.Graph.ClientPageSize.Width \ 2, 40)), 0)
        textBrick.Font = New Font("Tahoma", 14, FontStyle.Bold)
        textBrick.StringFormat = New BrickStringFormat(StringAlignment.Center)

        Dim textBrick2 As TextBrick
        textBrick2 = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, (New RectangleF(0, 0, 150, 25)), 0)
        textBrick2.Font = New Font("Tahoma", 8.25, FontStyle.Regular)

        textBrick2.StringFormat = New BrickStringFormat(StringAlignment.Near)
    End Sub

    Private Sub SnimiGrupu()

        Dim myError As String = ""
        Dim myControl As Control = Nothing

        ' Errors build one heading line, then one " - label" line per missing field; myControl
        ' keeps the first offending control for focus. Only the name is required.
        If txtAGP_NAZIV.Text = "" Then
            If myError = "" Then
                myError = LR(176, -1) & vbNewLine
                myControl = txtAGP_NAZIV
            End If

            myError = myError & " - " & lblAGP_NAZIV.Text & vbNewLine
        End If

        If myError <> "" Then
            WarningMessage(myError & vbNewLine & LR(352, -1))
            myControl.Focus()
            Exit Sub
        End If

        ' A blank Lyoness code is stored as 0.
        If String.IsNullOrWhiteSpace(txtAGP_LYONESS.Text) Then
            txtAGP_LYONESS.Text = 0
        End If
        Dim myDR As DataRow


        If isNew Then
            myDR = classArtikliKategorije.cacheGrupeArtikala.NewRow
        Else
            ' In edit mode the cached row is found by myGrupa, and AcceptChanges commits its
            ' pending state before the new values are written.
            myDR = classArtikliKategorije.cacheGrupeArtikala.Rows.Find(myGrupa)
            myDR.AcceptChanges()
        End If

        myDR("AGP_ID") = myGrupa 'bilo koja vrijednost da se može uraditi Add
        myDR("AGP_NAZIV") = txtAGP_NAZIV.Text.Trim
        myDR("AGP_NAZIV2") = txtAGP_NAZIV2.Text.Trim
        myDR("AGP_BOJA") = CInt(ceAGP_Boja.EditValue)
        myDR("AGP_Aktivno") = ceAGP_Aktivno.Checked


        myDR("AGP_KATEGORIJA") = MruKategorije.Text.Trim
        myDR("AGP_MARZA") = Me.ceAGP_MARZA.EditValue
        myDR("AGP_Web") = Me.ceAGP_Web.Checked
        myDR("AGP_LYONESS") = NullToInt16(txtAGP_LYONESS.Text)
        myDR("AGP_GRANICAKOLICINE") = NullToInt16(Me.ceAGP_GRANICAKOLICINE.EditValue)

        ' On success a new group's handle is found by searching AGP_ID from handle 0, and that row
        ' is selected. Edit mode is left whether or not the save succeeded.
        If classArtikliKategorije.Snimi_Grupu(isNew, myDR) Then


            If isNew Then
                myRowIndex = GViewGrupe.LocateByValue(0, Me.colAGP_ID, myGrupa)
            End If

            GViewGrupe.SelectRow(myRowIndex)
            Me.GViewGrupe.FocusedRowHandle = myRowIndex
        End If

        Sviraj("STAVKA")
        LockBasicWindow(False)
        ButtonsEnabled()
    End Sub
#End Region

#Region "Comboboxevi"
    ''' <summary>
    ''' Option IDs 0 to 7 must match the string cases in cboOpcijeGrupe_EditValueChanged.
    ''' </summary>
    Private Sub PopulateComboOpcijeGrupe()
        Dim dtOpcije As New DataTable("Opcije")
        dtOpcije.Columns.Add("ID", Type.GetType("System.Int16"))
        dtOpcije.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim drOpcije As DataRow = dtOpcije.NewRow()
        drOpcije("ID") = 0
        drOpcije("Naziv") = LR(61, -1)
        dtOpcije.Rows.Add(drOpcije)

        drOpcije = dtOpcije.NewRow()
        drOpcije("ID") = 1
        drOpcije("Naziv") = LR(62, -1)
        dtOpcije.Rows.Add(drOpcije)

        drOpcije = dtOpcije.NewRow()
        drOpcije("ID") = 2
        drOpcije("Naziv") = LR(138, -1)
        dtOpcije.Rows.Add(drOpcije)

        drOpcije = dtOpcije.NewRow()
        drOpcije("ID") = 3
        drOpcije("Naziv") = LR(161, -1)
        dtOpcije.Rows.Add(drOpcije)

        drOpcije = dtOpcije.NewRow()
        drOpcije("ID") = 4
        drOpcije("Naziv") = "Sync"
        dtOpcije.Rows.Add(drOpcije)

        drOpcije = dtOpcije.NewRow()
        drOpcije("ID") = 5
        drOpcije("Naziv") = "Refresh"
        dtOpcije.Rows.Add(drOpcije)

        drOpcije = dtOpcije.NewRow()
        drOpcije("ID") = 6
        drOpcije("Naziv") = "Stablo"
        dtOpcije.Rows.Add(drOpcije)

        drOpcije = dtOpcije.NewRow()
        drOpcije("ID") = 7
        drOpcije("Naziv") = "Import Excel..."
        dtOpcije.Rows.Add(drOpcije)


        cboOpcijeGrupe.Properties.DataSource = dtOpcije
        cboOpcijeGrupe.Properties.DisplayMember = "Naziv"
        cboOpcijeGrupe.Properties.ValueMember = "ID"

        Dim colNaziv As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcijeGrupe.Properties.Columns.Add(colNaziv)


    End Sub

    Private Sub cboOpcijeGrupe_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcijeGrupe.EditValueChanged

        ' Ignores changes made while the form loads.
        If Me.isLoading = True Then Exit Sub

        Dim MyCombo As Object = cboOpcijeGrupe.EditValue
        If Not MyCombo Is Nothing Then
            Dim myStavka As String = MyCombo.ToString

            Select Case myStavka
                Case "0"
                    SaveUserSettings()
                Case "1"
                    DeleteUserSettings()
                Case "2"
                    ' Opens the column chooser to the right of the grid.
                    GViewGrupe.ColumnsCustomization(New Point(GCGrupe.Width + Left, Top + GCGrupe.Top + 300))
                Case "3"
                    ' Clears the active-only filter so inactive groups are listed too.
                    myFilterGrupe = ""
                    dvGrupe.RowFilter = myFilterGrupe
                    ButtonsEnabled()
                Case "4"
                    ' Sync and Refresh queue QueueGrupeArtikala on the thread pool with states 2
                    ' and 1; the Excel callback calls it with 1 synchronously.
                    ThreadPool.QueueUserWorkItem(Sub(myThreadObject) classArtikliKategorije.QueueGrupeArtikala(myThreadObject), 2)
                Case "5"
                    ThreadPool.QueueUserWorkItem(Sub(myThreadObject) classArtikliKategorije.QueueGrupeArtikala(myThreadObject), 1)
                Case "6"
                    ' Closing the default tree form first, ignoring any error, before reshowing it
                    ' owned by this form.
                    Try
                        KategorijeDrvoForm.Close()
                    Catch

                    End Try
                    KategorijeDrvoForm.Owner = Me
                    KategorijeDrvoForm.Show()
                Case "7"
                    Import_Excel()

            End Select
            ' Resetting the value lets the same option be picked again; the event this raises is
            ' ignored by the Nothing check.
            cboOpcijeGrupe.EditValue = Nothing
        End If

    End Sub

    Private Sub Import_Excel()
        ' The import dialog gets zero warehouse and header values, the column convention text and
        ' the sender table name; results come back through Import_Excel_Novi_CallBack.
        Using RMUpitnaImportExcel = New RMUpitnaImportExcel
            RMUpitnaImportExcel.mySkladiste = 0
            RMUpitnaImportExcel.myVS = 0
            RMUpitnaImportExcel.myZagID = 0

            RMUpitnaImportExcel.CallBackExcel = AddressOf Import_Excel_Novi_CallBack
            RMUpitnaImportExcel.myKonvencija = "Kolone: A-AGP_NAZIV, B-AGP_KATEGORIJA"
            RMUpitnaImportExcel.myPosiljalac = "tblArtGrupe"
            RMUpitnaImportExcel.ShowDialog(Me)
        End Using

    End Sub

    Private Sub Import_Excel_Novi_CallBack(DT As DataTable, ByVal Nacin As String)
        SetHourGlass(True)
        ' Needs at least one row and two columns. AGP_NAZIV is always required, and AGP_KATEGORIJA
        ' only when Nacin compares equal to 0.
        If DT IsNot Nothing AndAlso DT.Rows.Count > 0 AndAlso DT.Columns.Count > 1 Then
            Try
                If DT.Columns.Contains("AGP_NAZIV") = False Then
                    MsgBox("Ne postoji kolona AGP_NAZIV", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "UPOZORENJE")
                    SetHourGlass(False)
                    Exit Sub
                End If
                If Nacin = 0 Then
                    If DT.Columns.Contains("AGP_KATEGORIJA") = False Then
                        MsgBox("Ne postoji kolona AGP_KATEGORIJA", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "UPOZORENJE")
                        SetHourGlass(False)
                        Exit Sub
                    End If
                End If
                Dim DS As DataSet = New DataSet("ExportSimple")
                ' Adding DT throws if it already belongs to another DataSet; the outer Catch
                ' reports that.
                DS.Tables.Add(DT)

                Dim MyResponse As String = ""

                Dim ws As New CloudSifrarnici2Client
                ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                ws.ClientCredentials.UserName.Password = gAutoLoginPassword
                ' The client uses the auto-login credentials and the address resolved for
                ' CloudSifrarnici2.
                ws.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))

                Try
                    MyResponse = ws.ArtikliGrupe_ImportExcel_Novi(gFirmaGUID, DS, Nacin)
                    ' A non-empty reply is shown as a warning and stops the import before the
                    ' cache is refreshed.
                    If MyResponse <> "" Then
                        WarningMessage(MyResponse)
                        SetHourGlass(False)
                        Exit Sub
                    End If
                Catch ex As Exception
                    SetHourGlass(False)
                    GlobalServiceMessage("ExcellCallBack_ArtikliGrupe_ImportExcel_Novi", ex.ToString)
                    Exit Sub
                Finally
                    ' A faulted channel must be aborted, since Close would throw on it.
                    If ws.State = ServiceModel.CommunicationState.Faulted Then
                        ws.Abort()
                    Else
                        ws.Close()
                    End If
                End Try


                ' The cache is reloaded synchronously so the rebuilt view shows the imported
                ' groups.
                classArtikliKategorije.QueueGrupeArtikala(1)
                PopulateGridGrupe()
            Catch ex As Exception
                SetHourGlass(False)
                WarningMessage(ex.Message)
                Exit Sub
            End Try
        End If
        ' Every exit path above resets the hourglass too.
        SetHourGlass(False)
    End Sub

#End Region

#Region "save and load user_setings"

    Private Sub LoadUserSettings()
        ' Window settings are restored only when the layout file exists, because SaveUserSettings
        ' writes both together. Any missing or bad setting silently skips the remaining ones, in
        ' the order StartUp, Size, Location.
        If System.IO.File.Exists(putDoXML) Then
            GCGrupe.ForceInitialize()
            GViewGrupe.RestoreLayoutFromXml(putDoXML)
            Try
                Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString() & "|StartUp").Value1)
                Me.ClientSize = New Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString() & "|Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString() & "|Size").Value2))
                Me.Location = New Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString() & "|Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString() & "|Location").Value2))
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' StartUp is saved as Manual, because WinForms honours a restored Location only with that
    ''' start position.
    ''' </summary>
    Private Sub SaveUserSettings()
        GViewGrupe.SaveLayoutToXml(putDoXML)

        Dim us As New classUserSettings(GetUser.UserID, Me.Name.ToString())
        us.SettingName = "Size"
        us.Value1 = Me.ClientSize.Width
        us.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString() & "|Size")

        us = New classUserSettings(GetUser.UserID, Me.Name.ToString())
        us.SettingName = "Location"
        us.Value1 = Me.Location.X
        us.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString() & "|Location")

        us = New classUserSettings(GetUser.UserID, Me.Name.ToString())
        us.SettingName = "StartUp"
        us.Value1 = FormStartPosition.Manual
        us.Value2 = 0
        GetUser.UserSettings.Save(us, GetUser.UserID & "|" & Me.Name.ToString() & "|StartUp")

    End Sub

    ''' <summary>
    ''' Only the layout file is removed; the form closes so it reopens with the designer layout, and
    ''' LoadUserSettings then skips the stored size and location.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If System.IO.File.Exists(putDoXML) Then
            System.IO.File.Delete(putDoXML)
            Close()
        End If
    End Sub
#End Region
    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles txtAGP_NAZIV.GotFocus, txtAGP_NAZIV2.GotFocus, ceAGP_Boja.GotFocus, MruKategorije.GotFocus, ceAGP_MARZA.GotFocus, ceAGP_GRANICAKOLICINE.GotFocus
        ' Selects the whole text on focus so typing replaces the old value; sender is used
        ' late-bound.
        sender.SelectAll()
    End Sub


End Class
