' Shows fixed-asset journal orders in a tree grid (GViewTree) filtered by the year combo, and the
' items of the focused order in a second grid (GView), loading both through classSSDnevni. Load
' fills the year combo first, because PopulateTLV reads its EditValue, then the tree, then the
' items grid, because PopulateGrid reads the tree's focused row. The shared flag isLoading
' silences the focus and edit-value handlers during these bulk refreshes, and myPRIKAZ (0 for the
' journal view, 1 for a year view) decides which actions ButtonsEnabled allows. Editing, services
' and posting open other forms that call back into PopulateTLV_GRID, PopulateTLV_GRID_Callback or
' RepopulateNakonKnjizenja to refresh the grids and put the focus back on the affected order and
' item.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports System.Threading
Imports System.ServiceModel
Imports System.IO

Public Class SSDnevniForm

    Dim myRowIndex As Integer
    ''' <summary>
    ''' Grid layout file in the user's Documents folder. LoadUserSettings restores it only if it
    ''' exists, SaveUserSettings writes it, and DeleteUserSettings removes it.
    ''' </summary>
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_SSDnevni_GV.xml"
    ''' <summary>
    ''' Items of the focused order as returned by classSSDnevni.PopulateGrid. It is replaced on
    ''' every item reload and disposed when the form closes.
    ''' </summary>
    Dim dtStavke As New DataTable
    ''' <summary>
    ''' View mode: 0 while the year combo shows "Dnevnik", 1 for any other value. Mode 1 blocks new,
    ''' edit, delete, posting and services, and it is passed as a byte when the items are fetched.
    ''' </summary>
    Dim myPRIKAZ As Short = 0
    ''' <summary>
    ''' Starts True so the FocusedRowChanged, EditValueChanged and SplitterMoved handlers ignore
    ''' events raised while Load fills the controls; it is raised again around later bulk refreshes.
    ''' </summary>
    Dim isLoading As Boolean = True

    Dim DefColor As System.Drawing.Color = Nothing          'Boja filtriranog stabla

    ''' <summary>
    ''' Data source of the year combo: one fixed "Dnevnik" row, plus the rows DisplayDataGodine
    ''' merges in from the background thread.
    ''' </summary>
    Dim xDTGodine As New DataTable("Godine")
    ''' <summary>
    ''' Worker that loads the list of years; it is started as a background thread so it does not
    ''' keep the process alive on exit.
    ''' </summary>
    Dim GodineThread As Thread
    ''' <summary>
    ''' Guards the lookup column, so it is added only once even though PopulateCboGodina runs again
    ''' after posting.
    ''' </summary>
    Dim bDodaoGodineKol As Boolean = False

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadUserSettings()

    End Sub

    Private Sub SSDnevniForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(1501)
        ' Cancelling the event stops the default help-cursor mode once the help topic has been
        ' opened.
        e.Cancel = True
    End Sub

    Private Sub SSDnevniForm_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Drops the module-level reference to this instance, so it is not reused after the form
        ' has closed.
        fSSDnevni = Nothing
    End Sub

    Private Sub SSDnevniForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        OnRequestSifrarnici("tblStalnaSredstva")
        Check_Available("tblKonta,tblVrsteNaloga")

        ' Offline, the master cache is given its structure and then filled from the cached
        ' tblSSMaster XML. A missing or unreadable cache is swallowed, so the form still opens
        ' with an empty master table.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            classSSDnevni.cachoSSMaster_CreateStructure()

            Try
                classSSDnevni.cachoSSMaster.Merge(XML_Cache("tblSSMaster").Tables(0).Copy())
            Catch ex As Exception
            End Try
        End If

        Resursi()

        'uzmi početnu boju stabla
        DefColor = GViewTree.Appearance.Empty.BackColor

        ' Order matters: the combo must be set to "Dnevnik" before PopulateTLV maps it to a
        ' filter, and the tree must be filled before PopulateGrid reads its focus. All of this
        ' runs while isLoading is True, so no handler triggers an extra reload.
        myPRIKAZ = 0
        PopulateCboGodina()
        PopulateTLV()
        PopulateRepository()
        PopulateGrid()
        PopulateComboOpcije()

        ' myDTPosto ends up Nothing, so Knjizi passes no cost distribution until PostoCallBack
        ' stores one from option 6.
        myDTPosto = New DataTable("DT")
        myDTPosto = Nothing

        isLoading = False

        SetHourGlass(False)
    End Sub

    Private Sub SSDnevniForm_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' The flag is raised while closing so that focus or edit events fired during teardown do
        ' not reload data.
        isLoading = True

        If Not (dtStavke Is Nothing) Then dtStavke.Dispose()

        ' The editor's refresh callback points at this form's PopulateTLV_GRID, so the editor is
        ' closed together with the form.
        If Not (fSSSingle Is Nothing) Then fSSSingle.Close()

        isLoading = False
    End Sub

    Private Sub SSDnevniForm_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' -- CTRL + P
        If e.Control AndAlso e.KeyCode = Keys.P Then
            ' Ctrl+P sends the report straight to the printer (mode 1), while the Print button
            ' opens a preview (mode 0).
            Printaj(1)
        End If
    End Sub
    '
    '
    Private Sub Resursi()
        Me.Text = LR(102, -1) & " - " & LR(59, -1)

        btnIzlaz.Text = LR(56, 1)

        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrint.Text = LR(160, 0)
        btnServisi.Text = LR(214, 0)
        btnKnjizi.Text = LR(457, 0)

        btnAmortizacija.Caption = LR(880, 0)
        btnRashod.Caption = LR(882, 0)
        btnAmortizacijaDnevna.Caption = LR(3087, 0)

        btnNastavakKnjizenja.Caption = LR(1751, 0)

        GroupControl2.Text = LR(462, -1)

        collSSM_VN.Caption = LR(450, -1)
        collSSM_NALOG.Caption = LR(489, -1)
        collSSM_DATNALOG.Caption = LR(443, -1)
        colSSM_SIFRA.Caption = LR(181, -1)
        colSSM_PARTNER.Caption = LR(452, -1)
        colSSM_DOK.Caption = LR(451, -1)
        colSSM_DATDOK.Caption = LR(261, -1)
        colSSM_DUGUJE.Caption = LR(1036, -1)
        colSSM_POTRAZUJE.Caption = LR(919, -1)
        colSSM_PROTUKONTO.Caption = LR(459, -1)
        colSSM_OPIS.Caption = LR(182, -1)
        colSSM_DPO.Caption = LR(933, -1)
        colSSM_PDVIznos.Caption = LR(1970, -1)

        colK_OPIS.Caption = LR(336, -1)
        colProtukonto.Caption = LR(336, -1) & " " & LR(459, -1)
        colPARTNER.Caption = LR(251, -1) 'Partner fulltext

        cm_new.Text = LR(2333, -1)
        cm_new_temp.Text = LR(409, -1)
        cm_view.Text = LR(1189, -1)
        cm_brisi.Text = LR(159, -1)
    End Sub

    Private Sub btnIzmjeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzmjeni.Click

        Izmjeni()

    End Sub

    Private Sub btnNovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovi.Click

        ' Mode 0 falls to Case Else in Novi and starts a brand-new order with a temporary id.
        Novi(0)

    End Sub

    Private Sub btnNastavakKnjizenja_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNastavakKnjizenja.ItemClick

        ' Mode 3 continues the focused order and needs at least one item in the grid.
        Novi(3)

    End Sub

    Private Sub btnServisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServisi.Click

    End Sub

    Private Sub btnAmortizacija_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAmortizacija.ItemClick

        ' The service modes are 0 Amortizacija, 1 Rashod and 2 AmortizacijaDnevna. Each passes its
        ' name to StalnaServisiForm as MyPosliljalac.
        Servisi(0)

    End Sub

    Private Sub btnRashod_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRashod.ItemClick

        Servisi(1)

    End Sub

    Private Sub btnAmortizacijaDnevna_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAmortizacijaDnevna.ItemClick

        Servisi(2)

    End Sub

    Private Sub btnKnjizi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKnjizi.Click

        Knjizi()

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Printaj(0)

    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        ' Closing raises FormClosing, which also closes any open single-entry editor.
        Me.Close()
    End Sub
    '
    '
    Private Sub ButtonsEnabled()

        ' In the journal view, new and services are always allowed, while edit, print and post
        ' need at least one item in the grid.
        If myPRIKAZ = 0 Then

            btnNovi.Enabled = True
            btnServisi.Enabled = True

            If GView.RowCount > 0 Then      'ima stavki

                btnIzmjeni.Enabled = True
                btnPrint.Enabled = True
                btnKnjizi.Enabled = True
            Else                                'nema stavki

                btnIzmjeni.Enabled = False
                btnPrint.Enabled = False
                btnKnjizi.Enabled = False

            End If

        Else                            'nije dozvoljeno još mijenjati ništa

            ' In a year view everything except print is off, and print still needs items.
            btnNovi.Enabled = False
            btnIzmjeni.Enabled = False
            btnKnjizi.Enabled = False
            btnServisi.Enabled = False

            If GView.RowCount > 0 Then      'ima stavki

                btnPrint.Enabled = True
            Else                                'nema stavki

                btnPrint.Enabled = False
            End If
        End If

        ' The rights check runs last, so it overrides both branches: with mnuSS below 1, new,
        ' edit, post and services are off, and print keeps the state set above.
        If GetUser.UserRights(gFirmaGUID).mnuSS < 1 Then

            btnNovi.Enabled = False
            btnIzmjeni.Enabled = False
            btnKnjizi.Enabled = False
            btnServisi.Enabled = False

        End If

    End Sub
    '
    Private Sub PopulateCboGodina()

        ' Both the columns and the rows are cleared, so a repeated call after posting rebuilds the
        ' table instead of adding duplicate columns.
        xDTGodine.Columns.Clear()
        xDTGodine.Rows.Clear()

        xDTGodine.Columns.Add("DD", GetType(System.String))
        xDTGodine.Columns.Add("Naziv", GetType(System.String))

        Dim myDRow As DataRow = xDTGodine.NewRow

        ' The fixed first entry selects the journal view, which PopulateTLV maps to filter type 0.
        myDRow("DD") = "Dnevnik"
        myDRow("Naziv") = LR(2098, -1)

        xDTGodine.Rows.Add(myDRow)

        'Update DataSource
        If gOnlineOffLine = OnlineOffLine.OnLine Then

            Dim Cdoc2 As New classGKDnevni
            Cdoc2.CallClientCallback = New PravilaIzvodaDelegat(AddressOf DisplayDataGodine)
            GodineThread = New Thread(AddressOf Cdoc2.PopulateCBOGodinaSS)
            GodineThread.Name = "Godine"
            GodineThread.IsBackground = True
            GodineThread.Start()

        End If

        ' The combo is bound at once, so it shows "Dnevnik" while the years are still loading; the
        ' later merge into this same table extends the list.
        cboGodina.Properties.DataSource = xDTGodine
        cboGodina.Properties.ValueMember = "DD"
        cboGodina.Properties.DisplayMember = "Naziv"
        If Not bDodaoGodineKol Then
            Dim ColVrstaNaloga As New LookUpColumnInfo("Naziv", "Naziv", 70)
            cboGodina.Properties.Columns.Add(ColVrstaNaloga)
            bDodaoGodineKol = True
        End If

        ' Setting EditValue raises cboGodina_EditValueChanged. In Load and in
        ' RepopulateNakonKnjizenja isLoading is True at this point, so the handler does nothing.
        cboGodina.EditValue = "Dnevnik"

    End Sub

    ''' <summary>
    ''' Entry point for the worker thread. It re-posts itself through BeginInvoke, and on that
    ''' second pass, on the UI thread with InvokeRequired False, it performs the merge.
    ''' </summary>
    Private Sub DisplayDataGodine(ByVal myDT As DataTable)
        ' A form whose window is gone (closed before the years came) takes them here, as before.
        If Me.InvokeRequired AndAlso Me.IsHandleCreated Then
            Try
                Me.BeginInvoke(New PravilaIzvodaDelegat(AddressOf DisplayDataGodine), myDT)
                Return
            Catch ex As InvalidOperationException
            End Try
        End If
        ' xDTGodine has no primary key, so Merge appends the incoming rows after the fixed
        ' "Dnevnik" row.
        xDTGodine.Merge(myDT)
    End Sub

    Private Sub SplitContainer_SplitterMoved(sender As Object, e As System.EventArgs) Handles SplitContainer.SplitterMoved
        If isLoading = False Then
            GroupControl2.Width = SplitContainer.SplitterPosition
        End If
    End Sub
    '
    Friend Sub PopulateGrid()
        ' With no focused order (a negative handle, including Integer.MinValue), the grid is bound
        ' to Clone, which copies the schema only: the columns appear with no rows.
        If GViewTree.FocusedRowHandle = Integer.MinValue OrElse GViewTree.FocusedRowHandle < 0 Then
            GCC.DataSource = classSSDnevni.cachoSSMaster.Clone
        Else
            'Neki uslovi nepravilnog stanja
            Dim xView As ColumnView = CType(GCCTree.FocusedView, ColumnView)
            ' An invalid handle on the tree's focused view binds an empty schema-only clone of
            ' classGKDnevni.cachoGKMaster and returns before ButtonsEnabled runs.
            If xView.FocusedRowHandle = Integer.MinValue Then
                GCC.DataSource = classGKDnevni.cachoGKMaster.Clone
                Return
            End If

            ' A focused handle past the last row (for example handle 5 with 5 rows) is moved to 4.
            ' Moving the focus raises FocusedRowChanged, which reloads the items when isLoading is
            ' False.
            If xView.RowCount <= xView.FocusedRowHandle Then    'ovo se nekad desi pa da vidimo
                xView.FocusedRowHandle = xView.RowCount - 1
                Return
            End If

            SetHourGlass(True)

            Dim myVN As String = ""
            Dim myNalog As String = ""
            Dim myGodina As Short = 2010

            myVN = xView.GetRowCellValue(xView.FocusedRowHandle, collSSM_VN).ToString
            myNalog = xView.GetRowCellValue(xView.FocusedRowHandle, collSSM_NALOG).ToString
            ' The year cell is read as text and converted with CShort, so an empty or non-numeric
            ' value raises an exception here.
            myGodina = CShort(xView.GetRowCellValue(xView.FocusedRowHandle, collSSM_GODINA).ToString)

            If Not (dtStavke Is Nothing) Then
                dtStavke = Nothing
            End If

            ' Items are fetched by order type, order number and year, together with the current
            ' view mode.
            dtStavke = classSSDnevni.PopulateGrid(myVN, myNalog, myGodina, CByte(myPRIKAZ))

            ' The key on SSM_ID lets rows be found by item id; duplicate ids in the result would
            ' raise an exception here.
            dtStavke.PrimaryKey = New DataColumn() {dtStavke.Columns("SSM_ID")}

            GCC.DataSource = dtStavke

            SetHourGlass(False)
        End If

        ' Buttons are re-evaluated after each reload because edit, print and post depend on
        ' GView.RowCount.
        ButtonsEnabled()
    End Sub
    '
    Private Sub GView_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GView.CustomDrawCell

        If e.Column Is colSSM_SIFRA Then                            'Crvenilo
            ' Negative handles are group or filter rows without data, so they are skipped before
            ' the id is read.
            If e.RowHandle < 0 Then Exit Sub

            If CInt(GView.GetRowCellDisplayText(e.RowHandle, colSSM_ID)) < 0 Then e.Appearance.ForeColor = Color.Red        'Nije snimljeno na server
        End If
    End Sub
    '
    Private Sub GView_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick

        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            ' Only data rows (handle 0 or above) open the editor on a double left click.
            If e.RowHandle >= 0 Then
                Izmjeni()
            End If
        End If

    End Sub
    '
    Private Sub GView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown

        ' Enter edits the focused item; Delete removes the selected items after a confirmation.
        Select Case e.KeyCode

            Case Keys.Enter     'edit selected record
                Izmjeni()

            Case Keys.Delete    'brisanje stavki
                BrisiStavku()

        End Select
    End Sub

    Friend Sub PopulateTLV()
        Dim myTV As DataTable
        Dim TipFiltera As Int16
        Dim myFilter1 As Short
        Dim myFilter2 As Short

        SetHourGlass(True)

        ' Filter mapping: "Dnevnik" gives type 0 with filters 0,0. A non-numeric value is split on
        ' '-', so "2019-2021" gives type 1 with 2019 and 2021. A numeric value such as "2020"
        ' gives type 2 with 0 and 2020. A non-numeric value without '-' has no index 1, so it
        ' raises an exception.
        If CType(cboGodina.EditValue, String) = "Dnevnik" Then
            TipFiltera = 0
            myFilter1 = 0
            myFilter2 = 0
        ElseIf Not IsNumeric(cboGodina.EditValue) Then
            TipFiltera = 1
            Dim myString As String = cboGodina.EditValue.ToString
            Dim xNizGodina As String()
            xNizGodina = myString.Split("-"c)
            myFilter1 = CType(xNizGodina(0).ToString, Short)
            myFilter2 = CType(xNizGodina(1).ToString, Short)
        Else
            TipFiltera = 2
            myFilter1 = 0
            myFilter2 = CType(cboGodina.EditValue, Short)
        End If

        myTV = classSSDnevni.PopulateTreeListView(TipFiltera, myFilter1, myFilter2)
        ' The table stays bound after Dispose, because DataTable.Dispose does not remove its rows.
        GCCTree.DataSource = myTV
        myTV.Dispose()

        SetHourGlass(False)

    End Sub

    Private Sub GViewTree_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GViewTree.KeyDown

        Select Case e.KeyCode

            Case Keys.Delete
                ' Delete in the tree removes the selected orders, after the same rights and view
                ' checks as item deletion.
                BrisiNalog()

        End Select
    End Sub

    Private Sub GViewTree_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GViewTree.FocusedRowChanged

        ' Skipped while loading, so bulk refreshes do not fetch the items for every intermediate
        ' focus change.
        If isLoading Then Exit Sub
        PopulateGrid()

    End Sub
    '
    Private Sub PopulateComboOpcije()
        ' Option IDs 0 to 7 are matched in cboOpcije_EditValueChanged by their string form.
        Dim OptionsTable As New DataTable("Opcije")
        Dim dRow As DataRow

        OptionsTable.Columns.Add("ID", System.Type.GetType("System.Int16"))
        OptionsTable.Columns.Add("Naziv", System.Type.GetType("System.String"))

        dRow = OptionsTable.NewRow()
        dRow("ID") = 0
        dRow("Naziv") = LR(61, -1)
        OptionsTable.Rows.Add(dRow) 'snimi postavke

        dRow = OptionsTable.NewRow()
        dRow("ID") = 1
        dRow("Naziv") = LR(62, -1)
        OptionsTable.Rows.Add(dRow) 'obriši postavke

        dRow = OptionsTable.NewRow()
        dRow("ID") = 2
        dRow("Naziv") = LR(138, -1)
        OptionsTable.Rows.Add(dRow)

        dRow = OptionsTable.NewRow()
        dRow("ID") = 3
        dRow("Naziv") = LR(480, -1)
        OptionsTable.Rows.Add(dRow)

        dRow = OptionsTable.NewRow()
        dRow("ID") = 4
        dRow("Naziv") = LR(3019, -1)
        OptionsTable.Rows.Add(dRow) 'storniraj nalog

        dRow = OptionsTable.NewRow()
        dRow("ID") = 5
        dRow("Naziv") = "Auto Filter"
        OptionsTable.Rows.Add(dRow)

        dRow = OptionsTable.NewRow()
        dRow("ID") = 6
        dRow("Naziv") = LR(2232, -1) & " (" & LR(320, -1) & ")"
        OptionsTable.Rows.Add(dRow)

        dRow = OptionsTable.NewRow()
        dRow("ID") = 7
        dRow("Naziv") = "Import Excel..." 'Import Excel... -Novi
        OptionsTable.Rows.Add(dRow)

        cboOpcije.Properties.DataSource = OptionsTable
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim VrsteNalogaColInfo As New LookUpColumnInfo("Naziv", "Naziv", 60)

        cboOpcije.Properties.Columns.Add(VrsteNalogaColInfo)
    End Sub

    Private Sub cboOpcije_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOpcije.EditValueChanged

        If isLoading Then Exit Sub

        Dim currentValue = cboOpcije.EditValue

        ' EditValue holds the Int16 ID, and CType turns it into "0" to "7" for the cases below.
        Select Case CType(currentValue, String)
            Case "0"
                SaveUserSettings()
            Case "1"
                DeleteUserSettings()
            Case "2"
                ' The column chooser opens to the right of the grid and 300 pixels below the
                ' grid's top.
                GView.ColumnsCustomization(New Point(GCC.Width + Me.Left, Me.Top + GCC.Top + 300))
            Case "3"
                GView.OptionsView.ColumnAutoWidth = Not GView.OptionsView.ColumnAutoWidth
            Case "4"                'Storniraj nalog
                StornirajNalog()
            Case "5"
                If GView.OptionsView.ShowAutoFilterRow = True Then
                    GView.OptionsView.ShowAutoFilterRow = False
                Else
                    GView.OptionsView.ShowAutoFilterRow = True
                End If
            Case "6"
                ' Option 6 needs a focused order. Its VN, number and date go to the
                ' cost-distribution dialog, which reports back through PostoCallBack; Knjizi later
                ' hands that table on.
                If GViewTree.FocusedRowHandle < 0 Then Exit Select
                Dim MyF As New SSRasporedTroskova
                MyF.Owner = Me
                MyF.myVN = CType(GViewTree.GetFocusedRowCellValue(collSSM_VN), String)
                MyF.myNalog = CType(GViewTree.GetFocusedRowCellValue(collSSM_NALOG), String)
                MyF.myDatNalog = CType(GViewTree.GetFocusedRowCellValue(collSSM_DATNALOG), Date)

                MyF.myCallBack = New PravilaIzvodaDelegat(AddressOf PostoCallBack)
                MyF.ShowDialog()
                MyF.Dispose()

            Case "7"
                Import_Excel_Novi()
        End Select

        ' The reset lets the same option be picked again. It raises EditValueChanged once more
        ' with Nothing, which matches no case, so nothing runs.
        cboOpcije.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' Cost distribution from option 6. Knjizi passes it to the posting form and then clears it, so
    ''' it applies to one posting only.
    ''' </summary>
    Dim myDTPosto As DataTable

    Private Sub PostoCallBack(ByVal DT As DataTable)
        If Not (DT Is Nothing) Then
            ' An independent copy is stored, so the dialog's own table can be disposed without
            ' affecting it.
            myDTPosto = DT.Copy
        Else
            myDTPosto = Nothing
        End If
    End Sub


    Private Sub Import_Excel_Novi()
        ' Modal Excel import with sender "tblSSMaster" and warehouse, VS and header id all 0. The
        ' parsed table arrives in Import_Excel_Novi_CallBack, and Using disposes the dialog after
        ' it closes.
        Dim CFOpen As New RMUpitnaImportExcel()

        Using CFOpen

            CFOpen.mySkladiste = 0
            CFOpen.myVS = 0
            CFOpen.myZagID = 0

            CFOpen.CallBackExcel = New ExcelDelegat(AddressOf Import_Excel_Novi_CallBack)
            CFOpen.myKonvencija = "Za definiciju kolona kliknite na ?"
            CFOpen.myPosiljalac = "tblSSMaster"

            CFOpen.ShowDialog(Me)

        End Using
    End Sub

    Private Sub Import_Excel_Novi_CallBack(ByVal DT As DataTable, ByVal Nacin As String)
        Dim myCount As Integer = 0
        Dim myError As String = ""
        SetHourGlass(True)

        ' The import runs only for a table with at least one row and more than one column;
        ' anything else just clears the hourglass.
        If Not (DT Is Nothing) AndAlso DT.Rows.Count > 0 AndAlso DT.Columns.Count > 1 Then

            Try

                ' Nine columns are required, and the first missing one stops the import with its
                ' name. Every Exit Sub inside this Try still runs the Finally, so the hourglass is
                ' reset.
                If DT.Columns.Contains("SSM_SIFRA") = False Then
                    MsgBox("Ne postoji kolona SSM_SIFRA", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "UPOZORENJE")
                    Exit Sub
                End If

                If DT.Columns.Contains("SSM_VN") = False Then
                    MsgBox("Ne postoji kolona SSM_VN", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "UPOZORENJE")
                    Exit Sub
                End If

                If DT.Columns.Contains("SSM_NALOG") = False Then
                    MsgBox("Ne postoji kolona SSM_NALOG", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "UPOZORENJE")
                    Exit Sub
                End If

                If DT.Columns.Contains("SSM_DATNALOG") = False Then
                    MsgBox("Ne postoji kolona SSM_DATNALOG", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "UPOZORENJE")
                    Exit Sub
                End If

                If DT.Columns.Contains("SSM_DOK") = False Then
                    MsgBox("Ne postoji kolona SSM_DOK", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "UPOZORENJE")
                    Exit Sub
                End If

                If DT.Columns.Contains("SSM_DATDOK") = False Then
                    MsgBox("Ne postoji kolona SSM_DATDOK", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "UPOZORENJE")
                    Exit Sub
                End If

                If DT.Columns.Contains("SSM_DUGUJE") = False Then
                    MsgBox("Ne postoji kolona SSM_DUGUJE", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "UPOZORENJE")
                    Exit Sub
                End If

                If DT.Columns.Contains("SSM_POTRAZUJE") = False Then
                    MsgBox("Ne postoji kolona SSM_POTRAZUJE", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "UPOZORENJE")
                    Exit Sub
                End If

                If DT.Columns.Contains("SSM_OPIS") = False Then
                    MsgBox("Ne postoji kolona SSM_OPIS", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "UPOZORENJE")
                    Exit Sub
                End If

                ' Every SSM_SIFRA must be found in the fixed-asset cache and every SSM_VN in the
                ' order-type cache. All misses are gathered into one message, one line each, so
                ' two unknown codes give two lines.
                For myCount = 0 To DT.Rows.Count - 1
                    If classSSSifrarnik.cacheStalna.Rows.Find(DT.Rows(myCount)("SSM_SIFRA")) Is Nothing Then
                        myError = myError & "Nedostaje stalno sredstvo: " & DT.Rows(myCount)("SSM_SIFRA") & vbNewLine
                    End If
                Next

                For myCount = 0 To DT.Rows.Count - 1
                    If classVrsteNaloga.cacheVrsteNaloga.Rows.Find(DT.Rows(myCount)("SSM_VN")) Is Nothing Then
                        myError = myError & "Nedostaje vrsta naloga: " & DT.Rows(myCount)("SSM_VN") & vbNewLine
                    End If
                Next

                If myError <> "" Then
                    MsgBox(myError)
                    Exit Sub
                End If

                'Pozovimo metodu na servisu

                Dim dsSameData As New DataSet("ExportSimple")
                ' A DataTable can belong to only one DataSet, so a table already owned by another
                ' set raises an exception here, and the outer Catch shows its message.
                dsSameData.Tables.Add(DT)

                Dim ServisMessage As String = ""

                ' The service client logs in with the stored auto-login user name and password,
                ' and its endpoint is resolved by service name.
                Dim ExcelProxy As New CloudSifrarnici2.CloudSifrarnici2Client

                ExcelProxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                ExcelProxy.ClientCredentials.UserName.Password = gAutoLoginPassword
                ExcelProxy.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))

                Try

                    ' A non-empty reply is a warning from the service and stops before the reload;
                    ' an empty reply means the rows were imported.
                    ServisMessage = ExcelProxy.SSMaster_ImportExcel_Novi(gFirmaGUID, dsSameData)
                    If ServisMessage <> "" Then
                        WarningMessage(ServisMessage)
                        SetHourGlass(False)
                        Exit Sub
                    End If
                Catch ex2 As Exception
                    SetHourGlass(False)
                    GlobalServiceMessage("SSMaster_ImportExcel_Novi", ex2.ToString)
                    Exit Sub
                Finally
                    ' Close can raise an exception on a faulted channel; Abort then releases it
                    ' without a graceful shutdown.
                    Try
                        ExcelProxy.Close()
                    Catch
                        ExcelProxy.Abort()
                    End Try
                End Try

                ' The tree is reloaded before the items, because PopulateGrid reads the tree's
                ' focus.
                PopulateTLV()
                PopulateGrid()
            Catch ex As Exception
                SetHourGlass(False)
                WarningMessage(ex.Message)
                Exit Sub
            Finally
                SetHourGlass(False)
            End Try

        End If

        SetHourGlass(False)
    End Sub

    Private Sub StornirajNalog()

        Dim myVN As String = NullToPrazno(GViewTree.GetFocusedRowCellValue(collSSM_VN))
        Dim myNalog As String
        Dim myGodina As Date

        ' NullToPrazno turns a missing focused row into "", which exits before the service call.
        If myVN = "" Then Exit Sub

        myNalog = CType(GViewTree.GetFocusedRowCellValue(collSSM_NALOG), String)
        myGodina = CType(GViewTree.GetFocusedRowCellValue(collSSM_DATNALOG), Date)

        classSSDnevni.SS_StorniranjeNaloga(myVN, myNalog, myGodina)

        ' If the combo was on a year, this raises EditValueChanged, which already reloads the tree
        ' and items. If it was already "Dnevnik", no event fires, so the explicit PopulateTLV
        ' below does the refresh.
        cboGodina.EditValue = "Dnevnik"

        PopulateTLV()
    End Sub
    '
    ' User Settings
    Private Sub LoadUserSettings()
        ' Without the layout file nothing is restored, not even the form bounds. ForceInitialize
        ' builds the grid's views so the layout can be applied to them. Settings are read under
        ' keys of the form UserID|FormName|Size; a missing or unparsable one leaves the designer
        ' values.
        If File.Exists(putDoXML) Then
            Me.GCC.ForceInitialize()
            Me.GView.RestoreLayoutFromXml(putDoXML)
            Try
                Me.StartPosition = CType(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1), System.Windows.Forms.FormStartPosition)
                Me.ClientSize = New Size(CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, Integer), CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2, Integer))
                Me.Location = New System.Drawing.Point(CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, Integer), CType(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2, Integer))
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub SaveUserSettings()

        ' Saves the layout file plus three settings. StartUp is stored as 0, which as a
        ' FormStartPosition is Manual, so the saved Location is honoured on the next open.
        Me.GView.SaveLayoutToXml(putDoXML)

        Dim gmyUserSettings As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        gmyUserSettings.SettingName = "Size"
        gmyUserSettings.Value1 = Me.ClientSize.Width
        gmyUserSettings.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(gmyUserSettings, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        gmyUserSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        gmyUserSettings.SettingName = "Location"
        gmyUserSettings.Value1 = Me.Location.X
        gmyUserSettings.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(gmyUserSettings, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        gmyUserSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        gmyUserSettings.SettingName = "StartUp"
        gmyUserSettings.Value1 = 0
        gmyUserSettings.Value2 = 0
        GetUser.UserSettings.Save(gmyUserSettings, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")

    End Sub

    Private Sub DeleteUserSettings()

        ' After the file is deleted and the form closed, the next open uses the designer layout
        ' and position, because LoadUserSettings only restores when the file exists. Without a
        ' file, nothing happens.
        If File.Exists(putDoXML) Then

            File.Delete(putDoXML)

            Me.Close()

        End If

    End Sub
    '
    ' -- Kreiranje, izmjena, brisanje ili print
    Private Sub Novi(Nacin As Short)

        ' Only one single-entry editor is open at a time; any existing one is closed before a new
        ' one opens.
        If Not (fSSSingle Is Nothing) Then fSSSingle.Close()

        Select Case Nacin

            Case 3      'novi nastavak knjiženja
                ' A continuation opens on the focused item's id, with BrojStavki set to the
                ' current item count and NastavakNaloga True.
                If GView.RowCount = 0 Then Exit Sub
                fSSSingle = New SSSingleForm
                ' The callback lets the editor rebuild both grids and refocus the order and item
                ' it saved.
                fSSSingle.PopulateSSDnevniCallback = New PopulateSSDnevniDelegat(AddressOf PopulateTLV_GRID)

                fSSSingle.BrojStavki = GView.RowCount

                fSSSingle.Mojid = CInt(GView.GetRowCellValue(GView.FocusedRowHandle, colSSM_ID))
                fSSSingle.IsNew = False
                fSSSingle.NastavakNaloga = True
                fSSSingle.MdiParent = Me.MdiParent
                fSSSingle.Show()

            Case 1

            Case 2

            Case Else

                ' Every mode other than 1, 2 and 3 starts an empty entry with BrojStavki 0 and
                ' IsNew True.
                fSSSingle = New SSSingleForm
                fSSSingle.PopulateSSDnevniCallback = New PopulateSSDnevniDelegat(AddressOf PopulateTLV_GRID)

                fSSSingle.BrojStavki = 0

                fSSSingle.NastavakNaloga = False

                fSSSingle.Mojid = NewInt()  'Vrati temp Id

                fSSSingle.IsNew = True
                fSSSingle.MdiParent = Me.MdiParent
                fSSSingle.Show()
        End Select
    End Sub

    Private Sub Izmjeni()

        ' Editing leaves silently in a year view or without mnuSS rights, the same conditions that
        ' disable the Edit button.
        If myPRIKAZ = 1 Then Exit Sub       'Nije dozvoljeno

        If GetUser.UserRights(gFirmaGUID).mnuSS < 1 Then Exit Sub

        If Not (fSSSingle Is Nothing) Then fSSSingle.Close()

        fSSSingle = New SSSingleForm        'singleForm is Dim'd in modMain.vb
        fSSSingle.PopulateSSDnevniCallback = New PopulateSSDnevniDelegat(AddressOf PopulateTLV_GRID)

        fSSSingle.BrojStavki = GView.RowCount
        fSSSingle.Mojid = CInt(GView.GetRowCellValue(GView.FocusedRowHandle, colSSM_ID))

        fSSSingle.IsNew = False
        fSSSingle.NastavakNaloga = False
        fSSSingle.MdiParent = Me.MdiParent
        fSSSingle.Show()

    End Sub

    Private Sub Printaj(Nacin As Short)


        ' Modes 0 and 1 build the same report, 0 as a ribbon preview and 1 as a direct print; any
        ' other value does nothing.
        Select Case Nacin

            Case 0 To 1 'preview report

                SetHourGlass(True)

                Dim myreport As DevExpress.XtraReports.UI.XtraReport
                Dim myR As DevExpress.XtraReports.UI.ReportPrintTool

                Dim intelem As Integer
                Dim ListaTemp As String = ""

                ' Builds a quoted, comma-separated list of LokalniID values from the selected tree
                ' rows; rows A and B give 'A','B'. With no selection the list stays empty.
                For Each intelem In GViewTree.GetSelectedRows

                    If ListaTemp = "" Then
                        ListaTemp = "'" & GViewTree.GetRowCellValue(intelem, collLokalniID).ToString() & "'"
                    Else
                        ListaTemp = ListaTemp & ",'" & GViewTree.GetRowCellValue(intelem, collLokalniID).ToString() & "'"
                    End If
                Next

                ' The second report argument, 5, matches the value Knjizi passes as myPosiljalac.
                myreport = New GKNaloziReport(ListaTemp, 5)
                myR = New DevExpress.XtraReports.UI.ReportPrintTool(myreport, False)

                If Nacin = 0 Then
                    myR.ShowRibbonPreview()
                Else
                    myR.Print()
                End If

                SetHourGlass(False)
        End Select
    End Sub

    Private Sub BrisiNalog()
        If myPRIKAZ = 1 Then Exit Sub       'Nije dozvoljeno

        If GetUser.UserRights(gFirmaGUID).mnuSS < 1 Then
            WarningMessage(LR(2404, -1))
            Exit Sub
        End If

        Dim intelem As Integer
        Dim brojac As Integer
        Dim MyPitanje As String

        brojac = 0
        MyPitanje = ""

        For Each intelem In GViewTree.GetSelectedRows
            brojac = brojac + 1
        Next

        ' With exactly one selected row, intelem still holds that row's handle after the loop, so
        ' the question names its VN and number. More rows get a generic question, and none exits.
        If brojac = 1 Then
            MyPitanje = LR(2362, -1) & " " & GViewTree.GetRowCellValue(intelem, collSSM_VN).ToString & " - " & GViewTree.GetRowCellValue(intelem, collSSM_NALOG).ToString
        ElseIf brojac > 1 Then
            MyPitanje = LR(1580, -1)
        Else
            Exit Sub
        End If

        ShowYesNo(MyPitanje, "", LR(21, -1), False)

        ' The answer is read from gYesNo right after ShowYesNo.
        If gYesNo = False Then Exit Sub

        ' Error_Renamed is passed to every delete and checked once after the loop. Any non-empty
        ' value skips the refresh and is shown instead.
        Dim Error_Renamed As String = ""

        For Each intelem In GViewTree.GetSelectedRows

            Dim myVN As String = GViewTree.GetRowCellValue(intelem, collSSM_VN).ToString
            Dim myNalog As String = GViewTree.GetRowCellValue(intelem, collSSM_NALOG).ToString
            ' The year comes from the order date, so an order dated in March 2021 is deleted under
            ' year 2021.
            Dim myGodina As Short = CShort(Year(CType(GViewTree.GetRowCellValue(intelem, collSSM_DATNALOG), Date)))

            classSSDnevni.BrisiNalog(myVN, myNalog, myGodina, Error_Renamed)

        Next

        If Error_Renamed = "" Then
            PopulateTLV()
            PopulateGrid()
        Else

            WarningMessage(Error_Renamed)

        End If
    End Sub
    Private Sub BrisiStavku()

        If myPRIKAZ = 1 Then Exit Sub       'Nije dozvoljeno

        If GetUser.UserRights(gFirmaGUID).mnuSS < 1 Then
            WarningMessage(LR(2404, -1))
            Exit Sub
        End If

        Dim intelem As Integer
        Dim ListaTemp As String = ""
        Dim MyPitanje As String = ""
        Dim brojac As Integer = 0

        For Each intelem In GView.GetSelectedRows
            brojac = brojac + 1
        Next

        If brojac = 1 Then
            MyPitanje = LR(2362, -1) & " " & GView.GetRowCellValue(intelem, colSSM_SIFRA).ToString & " - " & GView.GetRowCellValue(intelem, colK_OPIS).ToString
        ElseIf brojac > 1 Then
            MyPitanje = LR(1469, -1) '"Izbrisati odabrane stavke ?"
        Else
            Exit Sub
        End If

        ShowYesNo(MyPitanje, "", LR(21, -1), False)

        If gYesNo = False Then Exit Sub

        Dim Error_Renamed As String = ""

        Dim isFirmaDeleted As Boolean = False

        ' Builds a comma-separated list of SSM_ID values, so ids 12 and 15 give "12,15".
        ' isFirmaDeleted becomes True if any selected item has a document reference in SSM_DDC.
        For Each intelem In GView.GetSelectedRows

            If ListaTemp = "" Then
                ListaTemp = GView.GetRowCellValue(intelem, colSSM_ID).ToString()
            Else
                ListaTemp += "," & GView.GetRowCellValue(intelem, colSSM_ID).ToString()
            End If

            If NullToPrazno(GView.GetRowCellValue(intelem, colSSM_DDC)) <> String.Empty Then
                isFirmaDeleted = True
            End If

        Next

        classSSDnevni.BrisiStavku(ListaTemp, isFirmaDeleted, Error_Renamed)

        ' After a successful delete the items are reloaded, and if the order has none left, the
        ' tree is reloaded too.
        If String.IsNullOrWhiteSpace(Error_Renamed) Then
            PopulateGrid()
            If GView.RowCount = 0 Then PopulateTLV()
        Else
            WarningMessage(Error_Renamed)
        End If

    End Sub
    '
    '
    Private Sub Servisi(Nacin As Short)

        ' Each mode opens a non-modal MDI child that reports changes through
        ' PopulateTLV_GRID_Callback.
        Select Case Nacin

            Case 0
                Dim MyF As New StalnaServisiForm
                MyF.MdiParent = Me.MdiParent
                MyF.MyPosliljalac = "Amortizacija"
                MyF.PopulateSSDnevniCallback = New PopulateGKDnevniDelegat(AddressOf PopulateTLV_GRID_Callback)
                MyF.Show()
                Exit Sub

            Case 1
                Dim MyF As New StalnaServisiForm
                MyF.MdiParent = Me.MdiParent
                MyF.MyPosliljalac = "Rashod"
                MyF.PopulateSSDnevniCallback = New PopulateGKDnevniDelegat(AddressOf PopulateTLV_GRID_Callback)
                MyF.Show()
                Exit Sub

            Case 2
                Dim MyF As New StalnaServisiForm
                MyF.MdiParent = Me.MdiParent
                MyF.MyPosliljalac = "AmortizacijaDnevna"
                MyF.PopulateSSDnevniCallback = New PopulateGKDnevniDelegat(AddressOf PopulateTLV_GRID_Callback)
                MyF.Show()

        End Select

    End Sub
    '
    '
    Private Sub Knjizi()

        If gOnlineOffLine = OnlineOffLine.OffLine Then
            WarningMessage(LR(2746, -1))       'Knjiženje nije moguće u Offline režimu!
            Exit Sub
        End If

        ' Checking btnKnjizi.Enabled applies the rights and view-mode rules from ButtonsEnabled to
        ' posting as well.
        If GView.RowCount = 0 Then Exit Sub

        If Not btnKnjizi.Enabled Then Exit Sub

        ' The order to post is passed as three strings: VN, number and date, with the date
        ' converted by CType.
        Dim listaNalogaZaKnjiziti As New List(Of String)

        listaNalogaZaKnjiziti.Add(CType(GViewTree.GetRowCellValue(GViewTree.FocusedRowHandle, colSSM_VN), String))
        listaNalogaZaKnjiziti.Add(CType(GViewTree.GetRowCellValue(GViewTree.FocusedRowHandle, colSSM_NALOG), String))
        listaNalogaZaKnjiziti.Add(CType(GViewTree.GetRowCellValue(GViewTree.FocusedRowHandle, colSSM_DATNALOG), String))

        Using MyF As New KnjizenjeGKForm
            MyF.myPosiljalac = 5 'za SSDnevnik
            MyF.myDTPosto = myDTPosto
            MyF.nizKnjizi = listaNalogaZaKnjiziti.ToArray
            MyF.SetProknjizenoCallBack = New KnjizenjeDelegat(AddressOf RepopulateNakonKnjizenja)
            ' Posted orders come back through RepopulateNakonKnjizenja while this modal form is
            ' open.
            MyF.ShowDialog(Me)
        End Using

        ' Cleared so a cost distribution applies to one posting only.
        myDTPosto = Nothing

        Dim OsvjeziToDo As New ToDoDelegat(AddressOf Me.OsvjeziToDo)
        ' Delegate BeginInvoke runs OsvjeziToDo on a thread-pool thread, so the form does not wait
        ' for the to-do list to reload.
        OsvjeziToDo.BeginInvoke(Nothing, Nothing)

    End Sub

    Private Sub OsvjeziToDo()
        If Not (fToDo Is Nothing) Then
            ' The to-do list reloads only when that form is open.
            fToDo.PopulateList()
        End If
    End Sub

    Public Delegate Sub ToDoDelegat()

    '		
    Private Sub PopulateTLV_GRID(ByVal idStavke As Integer, ByVal VN_Nalog_Godina As String)

        PopulateTLV()

        Dim myiRow As Integer = GViewTree.LocateByValue(0, collLokalniID, VN_Nalog_Godina)
        GViewTree.ClearSelection()
        GViewTree.SelectRow(myiRow)                 'Selektiraj focusused row
        GViewTree.FocusedRowHandle = myiRow

        PopulateGrid()

        myiRow = GView.LocateByValue(0, colSSM_ID, idStavke)
        GView.ClearSelection()
        GView.SelectRow(myiRow)                 'Selektiraj focusused row
        GView.FocusedRowHandle = myiRow
    End Sub
    '
    Private Sub RepopulateNakonKnjizenja(ByVal xDT As DataTable)
        Dim KnjiziRowCount As Integer
        Dim TelerikRowCount As Integer
        Dim FRH As Integer

        ' An empty result from posting leaves the grids unchanged.
        If xDT.Rows.Count = 0 Then Exit Sub

        ' With isLoading raised, neither the combo rebuild nor the row deletions trigger item
        ' reloads.
        isLoading = True
        PopulateCboGodina()
        For KnjiziRowCount = 0 To xDT.Rows.Count - 1
            ' Tree rows whose VN, number and date match FIELD1, FIELD2 and FIELD3 are deleted. The
            ' loop runs backwards so each deletion shifts only rows already checked. FRH keeps the
            ' last deleted handle and stays 0 if nothing matched.
            For TelerikRowCount = GViewTree.RowCount - 1 To 0 Step -1
                If xDT.Rows(KnjiziRowCount)("FIELD1") = GViewTree.GetRowCellValue(TelerikRowCount, colSSM_VN) AndAlso
                    xDT.Rows(KnjiziRowCount)("FIELD2") = GViewTree.GetRowCellValue(TelerikRowCount, colSSM_NALOG) _
                    AndAlso xDT.Rows(KnjiziRowCount)("FIELD3") = GViewTree.GetRowCellValue(TelerikRowCount, colSSM_DATNALOG) Then
                    FRH = TelerikRowCount
                    GViewTree.DeleteRow(TelerikRowCount)
                End If
            Next
        Next
        isLoading = False

        If xDT IsNot Nothing Then
            xDT.Clear()
            xDT.Dispose()
        End If

        ' With five rows and the focus on 2: deleting row 2 leaves the focus on 2, now the next
        ' order, which is selected and loaded. Deleting row 4 keeps the current focus. Deleting
        ' row 0 moves the focus to 0.
        GViewTree.ClearSelection()
        If FRH = GViewTree.FocusedRowHandle Then
            GViewTree.SelectRow(FRH)
            PopulateGrid()
        ElseIf FRH > GViewTree.FocusedRowHandle Then
            GViewTree.SelectRow(GViewTree.FocusedRowHandle)
        Else
            GViewTree.SelectRow(FRH)
            GViewTree.FocusedRowHandle = FRH
        End If

        ' Once every order has been posted, the items grid is unbound.
        If GViewTree.RowCount = 0 Then GCC.DataSource = Nothing
    End Sub
    '
    Private Sub PopulateRepository()
        ' Two text-less image-combo entries: value 0 shows image 0 and value 1 shows image 1.
        Dim ImageItem As New DevExpress.XtraEditors.Controls.ImageComboBoxItem

        ImageItem.Description = ""
        ImageItem.Value = 0
        ImageItem.ImageIndex = 0
        Rep_ImageCombo.Items.Add(ImageItem)

        ImageItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem
        ImageItem.Description = ""
        ImageItem.Value = 1
        ImageItem.ImageIndex = 1
        Rep_ImageCombo.Items.Add(ImageItem)
    End Sub

    Private Sub cm_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cm.Opening
        Dim myView As ColumnView = CType(GCC.FocusedView, ColumnView)
        ' NullToPrazno turns a missing document reference into "", which drives the menu state
        ' below.
        Dim cm_Postoji As String = NullToPrazno(myView.GetRowCellValue(myView.FocusedRowHandle, colSSM_DDC))

        ' Online, an item without a document enables the two upload items, and one with a document
        ' enables view and delete. Offline, all four are disabled.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If cm_Postoji = "" Then
                cm_new.Enabled = True
                cm_view.Enabled = False
                cm_new_temp.Enabled = True
                cm_brisi.Enabled = False
            Else
                cm_new.Enabled = False
                cm_view.Enabled = True
                cm_new_temp.Enabled = False
                cm_brisi.Enabled = True
            End If
        Else
            cm_new.Enabled = False
            cm_view.Enabled = False
            cm_new_temp.Enabled = False
            cm_brisi.Enabled = False
        End If
    End Sub

    Private Sub cm_view_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cm_view.Click

        Dim myView As ColumnView = CType(GCC.FocusedView, ColumnView)
        Dim myID As String = CType(myView.GetRowCellValue(myView.FocusedRowHandle, colSSM_DDC), String)

        ' For a String, VB treats Nothing and "" as equal, so both an empty and a missing
        ' reference skip opening.
        If myID <> Nothing Then

            classDocumentManager.Open(myID)
        End If

    End Sub

    Private Sub cm_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cm_new.Click

        Dim myView As ColumnView = CType(GCC.FocusedView, ColumnView)
        Dim DocId As Integer = CType(myView.GetRowCellValue(myView.FocusedRowHandle, colSSM_ID), Integer)
        Dim NewOpis As String = "D: " & myView.GetRowCellValue(myView.FocusedRowHandle, colSSM_DOK) & " " & myView.GetRowCellValue(myView.FocusedRowHandle, colSSM_DATDOK) & " " & myView.GetRowCellValue(myView.FocusedRowHandle, colSSM_OPIS)

        Dim myResult As String = String.Empty

        ' For an Integer, Nothing means 0, so an item id of 0 skips the upload; negative ids of
        ' unsaved items still pass.
        If DocId <> Nothing Then

            myResult = classDocumentManager.Browse(5, DocId, NewOpis)        '--Novi klijent dokument 5-stalna sredstva

            '--Upload novog dokumenta
            If Not String.IsNullOrWhiteSpace(myResult) AndAlso Not (myResult.StartsWith("ERROR:")) Then

                Dim myArray(3) As String

                myArray = myResult.Split("|"c)

                ' The extension selects the imlDoc index: 2 Excel, 3 image, 4 PDF, 6 Word, 7
                ' archive, and 5 for anything else. The match ignores case, so ".PDF" gets 4.
                Select Case LCase(IO.Path.GetExtension(myArray(0).ToString))
                    Case ".doc", ".docx"
                        myView.SetFocusedRowCellValue(col_DOCFLAG, 6)
                    Case ".xls", ".xlsx"
                        myView.SetFocusedRowCellValue(col_DOCFLAG, 2)
                    Case ".pdf"
                        myView.SetFocusedRowCellValue(col_DOCFLAG, 4)
                    Case ".jpg", ".png"
                        myView.SetFocusedRowCellValue(col_DOCFLAG, 3)
                    Case ".zip", ".rar"
                        myView.SetFocusedRowCellValue(col_DOCFLAG, 7)
                    Case Else
                        myView.SetFocusedRowCellValue(col_DOCFLAG, 5)
                End Select

                ' Once SSM_DDC is filled, cm_Opening enables view and delete for this item.
                myView.SetFocusedRowCellValue(colSSM_DDC, myArray(0).ToString)
            End If

        End If

    End Sub

    Private Sub cm_new_temp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cm_new_temp.Click

        Dim myView As ColumnView = CType(GCC.FocusedView, ColumnView)
        Dim DocID As Integer = CType(myView.GetRowCellValue(myView.FocusedRowHandle, colSSM_ID), Integer)
        Dim NewOpis As String = "D: " & myView.GetRowCellValue(myView.FocusedRowHandle, colSSM_DOK) & " " & myView.GetRowCellValue(myView.FocusedRowHandle, colSSM_DATDOK) & " " & myView.GetRowCellValue(myView.FocusedRowHandle, colSSM_OPIS)

        Dim myResult As String = String.Empty

        If DocID <> Nothing Then
            SetHourGlass(True)
            ' A modal temporary upload. The result comes back through UploadIztempCallback with
            ' the item id and the new document.
            Dim myF As New DocManUploadTempForm
            myF.NoviOpis = NewOpis
            myF.Vrsta = 5       '--Stalna sredstva
            myF.DocID = DocID
            myF.SetDocCallback = New SetPartnerDelegat(AddressOf UploadIztempCallback)
            myF.ShowDialog()
            myF.Dispose()
            SetHourGlass(False)

        End If

    End Sub

    '--Dobijamo id stavke i id dokumenta koji je upravo uploadovan
    Friend Sub UploadIztempCallback(ByVal zaID As String, ByVal NoviDoc As String)
        ' zaID is converted to Integer with CType, so a non-numeric id raises an exception before
        ' the lookup.
        Dim zaRow As Integer = GView.LocateByValue(0, colSSM_ID, CType(zaID, Integer))
        Dim myExtension As String = IO.Path.GetExtension(NoviDoc)

        If zaRow < 0 Then Exit Sub  '--Ovo se desi kad iz netemp-a provjerimo status stavke i da to pozove ovaj callback, svejedno okidamo get status proceduru

        ' Uses the same extension-to-index mapping as cm_new_Click.
        Select Case LCase(myExtension)
            Case ".doc", ".docx"
                GView.SetRowCellValue(zaRow, col_DOCFLAG, 6)
            Case ".xls", ".xlsx"
                GView.SetRowCellValue(zaRow, col_DOCFLAG, 2)
            Case ".pdf"
                GView.SetRowCellValue(zaRow, col_DOCFLAG, 4)
            Case ".jpg", ".png"
                GView.SetRowCellValue(zaRow, col_DOCFLAG, 3)
            Case ".zip", ".rar"
                GView.SetRowCellValue(zaRow, col_DOCFLAG, 7)
            Case Else
                GView.SetRowCellValue(zaRow, col_DOCFLAG, 5)
        End Select

        GView.SetRowCellValue(zaRow, colSSM_DDC, NoviDoc)

    End Sub

    Private Sub cm_brisi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cm_brisi.Click

        Dim myView As ColumnView = CType(GCC.FocusedView, ColumnView)
        Dim myID As String = CType(myView.GetRowCellValue(myView.FocusedRowHandle, colSSM_DDC), String)
        Dim myResult As String

        If String.IsNullOrWhiteSpace(myID) Then Exit Sub

        'Parsiraj za Classification / ID
        Dim myMark As Integer = myID.IndexOf("/")
        ' The reference is split at the first '/', so "C1/77" gives "C1" and "77". A reference
        ' without '/' gives IndexOf -1, and Substring then raises an exception.
        Dim myC As String = myID.Substring(0, myMark)
        myID = myID.Substring(myMark + 1)

        myResult = String.Empty
        myResult = classDocumentManager.DeleteDocument(myC, myID)
        ' An empty result means the document was deleted, so the reference is cleared and the flag
        ' is set to 0.
        If String.IsNullOrWhiteSpace(myResult) Then
            myView.SetRowCellValue(myView.FocusedRowHandle, colSSM_DDC, String.Empty)
            myView.SetRowCellValue(myView.FocusedRowHandle, col_DOCFLAG, 0)
        End If

    End Sub

    Private Sub cboGodina_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboGodina.EditValueChanged

        If isLoading = False Then
            ' The journal view uses the default colours and mode 0; any year value turns the tree
            ' LemonChiffon and sets read-only mode 1.
            If CType(cboGodina.EditValue, String) = "Dnevnik" Then
                GViewTree.Appearance.Empty.BackColor = DefColor
                GViewTree.Appearance.Row.BackColor = DefColor
                myPRIKAZ = 0
            Else
                GViewTree.Appearance.Empty.BackColor = Color.LemonChiffon
                GViewTree.Appearance.Row.BackColor = Color.LemonChiffon
                myPRIKAZ = 1
            End If

            ' The flag stays up during both reloads so that tree focus changes do not load the
            ' items twice; the buttons are re-evaluated afterwards.
            isLoading = True
            PopulateTLV()
            PopulateGrid()
            isLoading = False
            ButtonsEnabled()
        End If
    End Sub

    ''' <summary>
    ''' Services callback. If the order is already focused, nothing is reloaded. If it is in the
    ''' tree but not focused, it is focused and its items are loaded. If it is missing or nothing is
    ''' focused, a new row is added to the tree table and focused. In the first two cases the item
    ''' with idStavke is focused afterwards.
    ''' </summary>
    Private Sub PopulateTLV_GRID_Callback(ByVal idStavke As Integer, ByVal VN_Nalog_Godina As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Godina As Integer)
        Dim myiRow As Integer = GViewTree.LocateByValue(0, collLokalniID, VN_Nalog_Godina)
        Dim myFocusedira As Integer = GViewTree.FocusedRowHandle
        Dim Dodajnovired As Boolean = False

        If myiRow <> Integer.MinValue AndAlso myiRow >= 0 Then
            If myFocusedira <> Integer.MinValue AndAlso myFocusedira >= 0 Then
                If myiRow = myFocusedira Then
                    Dodajnovired = False
                Else
                    GViewTree.UnselectRow(GViewTree.FocusedRowHandle)
                    GViewTree.SelectRow(myiRow)                 'Selektiraj focusused row
                    GViewTree.FocusedRowHandle = myiRow
                    PopulateGrid()
                    Dodajnovired = False
                End If
            Else
                Dodajnovired = True
            End If
        Else
            Dodajnovired = True
        End If

        If Dodajnovired Then
            ' The row is added straight to the bound DataTable without a server reload. LokalniID
            ' is set to VN_Nalog_Godina so later lookups can find it.
            Dim newRow As DataRow = CType(GCCTree.DataSource, DataTable).NewRow

            newRow("SSM_VN") = VN
            newRow("SSM_NALOG") = Nalog
            newRow("SSM_DATNALOG") = DatNalog
            newRow("SSM_GODINA") = Godina
            newRow("LokalniID") = VN_Nalog_Godina

            CType(GCCTree.DataSource, DataTable).Rows.Add(newRow)

            myiRow = GViewTree.LocateByValue(0, collLokalniID, VN_Nalog_Godina)
            GViewTree.UnselectRow(GViewTree.FocusedRowHandle)
            GViewTree.SelectRow(myiRow)                 'Selektiraj focusused row
            GViewTree.FocusedRowHandle = myiRow
            PopulateGrid()
            Exit Sub
        End If

        ' This point is reached only for an order that already existed, so the item focus is
        ' restored within the current item list.
        myiRow = GView.LocateByValue(0, colSSM_ID, idStavke)

        If myiRow <> Integer.MinValue AndAlso myiRow >= 0 Then
            GView.UnselectRow(GView.FocusedRowHandle)
            GView.SelectRow(myiRow)                 'Selektiraj focusused row
            GView.FocusedRowHandle = myiRow
        End If
    End Sub
End Class
