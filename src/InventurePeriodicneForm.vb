' A Windows Forms screen for periodic inventory documents, in three linked levels. A tree of
' storage locations picks the location. The header grid GVZag lists that location's documents for
' the year chosen in cboGodina, and the item grid GVSta shows the focused document's counted and
' booked quantities with computed differences. The form keeps the focused location in _Konto and
' the effective right level in trenutnoPravo, and that level gates creating and deleting. The
' constructor formats the columns and restores the saved layout, Load fills the year combo before
' the tree, and the tree's deferred bind picks a location and loads the headers. The isLoading
' flag mutes cascading focus and edit events while grids are refilled.
Imports System.IO
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting

Public Class InventurePeriodicneForm
  '****************** Lokalne varijable *****************

  Private isLoading As Boolean
  ''' <summary>
  ''' Set by the caller before the form loads. It decides which locations PopulateTLV asks for and
  ''' which caption Resursi gives the storage column.
  ''' </summary>
  Friend _vrstaSkladista As VrsteSkladista

  ''' <summary>
  ''' Location rows from classSklad; dvTLV is its default view sorted by ID and is what the tree
  ''' binds to.
  ''' </summary>
  Dim dtTLV As New DataTable
  Dim dvTLV As New DataView

  ''' <summary>
  ''' ID of the focused location, parsed from the tree's display text. It stays 0 until a location
  ''' is chosen and is -1 when the tree has a single node; NovoZaglavlje refuses to run while it is
  ''' 0.
  ''' </summary>
  Dim _Konto As Short = 0
  ''' <summary>
  ''' Effective right level for the current location, worked out by PostaviPravo. NovoZaglavlje
  ''' needs at least 2 and both delete routines need 4.
  ''' </summary>
  Dim trenutnoPravo As Short = 2

  ''' <summary>
  ''' Row handle used to put the header focus back after a new document is added or rows are
  ''' deleted.
  ''' </summary>
  Dim myFazRowIndex As Integer

  ''' <summary>
  ''' Tables bound to the header and item grids. Deletes remove rows from them directly, and
  ''' SnimiSve sends a copy of dtSta to the server.
  ''' </summary>
  Dim dtZag As New DataTable
  Dim dtSta As New DataTable

  ''' <summary>
  ''' Data source of the year combo: DD holds the value and Naziv the displayed text.
  ''' </summary>
  Dim xDTGodine As New DataTable

  ''' <summary>
  ''' Grid layout files, one per grid, placed in the user's Documents folder by the constructor.
  ''' </summary>
  Dim putDoXMLFaz As String = ""
  Dim putDoXMLFas As String = ""

  '******************************************************
  '******************************************************
  Private Sub InventurePeriodicneForm_Load(sender As Object, e As EventArgs) Handles Me.Load
    ' Set first so that events raised while the combo and tree are being bound do not start loads
    ' early.
    isLoading = True

    ' Offline mode works from a local cache; any failure while merging is swallowed so the form
    ' still opens.
    If gOnlineOffLine = OnlineOffLine.OffLine Then
      Try
        classRMOffLine.cachoRM.Merge(XML_Cache("RM").Copy)
      Catch ex As Exception
      End Try
    End If

    ' Order matters: the year combo must hold a value before the tree bind runs
    ' PopulateGridZaglavlja, which reads cboGodina.EditValue.
    Resursi()

    PopulateCboGodina()

    PopulateTLV()

  End Sub

  '******************************************************************
  '******************************************************************
  Public Sub New()
    ' This call is required by the designer.
    InitializeComponent()

    ' The paths depend only on the Windows user's Documents folder, so every instance of this form
    ' for that Windows user shares the same two layout files.
    putDoXMLFaz = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Line_PerInvFaz" + ".xml"
    putDoXMLFas = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Line_PerInvFas" + ".xml"

    ' Add any initialization after the InitializeComponent() call.
    If Not classRMOffLine.cachoRM_Created Then classRMOffLine.CreateStructure()

    ' The table layout fills the whole client area.
    TableLayout.Dock = DockStyle.Fill

    ' "n" & gK is a standard numeric format with gK decimals; for example, if gK is 3 the format
    ' is "n3" and 1234.5 shows as 1,234.500.
    colINV_KNJIGSTANJE.DisplayFormat.FormatString = "n" & gK
    colINV_STANJE.DisplayFormat.FormatString = "n" & gK

    colINV_PRETHODNOSTANJE.DisplayFormat.FormatString = "n" & gK
    colINV_ULAZ.DisplayFormat.FormatString = "n" & gK
    colINV_IZLAZ.DisplayFormat.FormatString = "n" & gK
    colINV_OSTALIULAZ.DisplayFormat.FormatString = "n" & gK
    colINV_OSTALIIZLAZ.DisplayFormat.FormatString = "n" & gK

    ' Footer sums for the quantity columns, formatted with the same gK decimals as the cells.
    colINV_PRETHODNOSTANJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "INV_PRETHODNOSTANJE", "{0:n" & gK & "}", New Decimal(0))})
    colINV_ULAZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "INV_ULAZ", "{0:n" & gK & "}", New Decimal(0))})
    colINV_IZLAZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "INV_IZLAZ", "{0:n" & gK & "}", New Decimal(0))})
    colINV_KNJIGSTANJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "INV_KNJIGSTANJE", "{0:n" & gK & "}", New Decimal(0))})
    colINV_STANJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "INV_STANJE", "{0:n" & gK & "}", New Decimal(0))})

    colINV_OSTALIULAZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "INV_OSTALIULAZ", "{0:n" & gK & "}", New Decimal(0))})
    colINV_OSTALIIZLAZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "INV_OSTALIIZLAZ", "{0:n" & gK & "}", New Decimal(0))})

    ' Runs last, after the columns and summaries are configured, so a restored layout applies to
    ' the finished grids.
    LoadUserSettings()
  End Sub

  '***************************************************************
  '***************************************************************
  Private Sub Resursi()

    Me.Text = LR(2873)   ' "Inventure" '

    GroupControl2.Text = LR(462)



    btnNovoZaglavlje.Text = LR(2335, 5)
    btnPrint.Text = LR(160, 0)
    btnServisi.Text = LR(214, 0)

    btnSnimiSve.Text = LR(2827, 0)

    btnIzlaz.Text = LR(56, 0)

    colINV_DOK.Caption = LR(369)
    colINV_DATDOK.Caption = LR(261)

    ' Retail locations and warehouses get different captions for the same storage column.
    If _vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
      colINV_SKLADISTE.Caption = LR(1041)            ' PJ
    Else
      colINV_SKLADISTE.Caption = LR(1040)            ' Skladiste
    End If

    colINV_SIFRA.Caption = LR(181)
    colART_KATBR.Caption = LR(340)
    colART_NAZIV.Caption = LR(1118)
    colART_JM.Caption = LR(338)
    colART_GRUPA.Caption = LR(341) + " #"

    colINV_KNJIGSTANJE.Caption = LR(2274)
    colINV_STANJE.Caption = LR(1344)
    colINV_PRETHODNOSTANJE.Caption = LR(617)
    colINV_ULAZ.Caption = LR(1309)

    ' These two captions are fixed text rather than LR lookups, so they do not change with the
    ' interface language.
    colINV_OSTALIULAZ.Caption = "Ostali Ulazi"
    colINV_IZLAZ.Caption = LR(1310)

    colINV_OSTALIIZLAZ.Caption = "Ostali Izlazi"

    colMPC.Caption = LR(1216)

    colINV_SALDO.Caption = LR(1346)

    btnSnimiIzgled.Caption = LR(61)
    btnDefaultIzgled.Caption = LR(62)
  End Sub

  '***********************************************************
  '***********************************************************
  Private Sub ButtonsEnabled()
    ' Enables New first, then lets the item count and the user's company-wide Inventure right
    ' switch buttons off. Print and Save need at least one item row. A right below 2 disables New
    ' and Save, 2 or 4 disables Save, and 3 leaves everything as set. For example, with right 3
    ' and 5 item rows all three buttons are on; with right 4, Save is off. Note that this checks
    ' the global right, not trenutnoPravo.
    btnNovoZaglavlje.Enabled = True

    If GVSta.RowCount > 0 Then
      btnPrint.Enabled = True
      btnSnimiSve.Enabled = True
    Else
      btnPrint.Enabled = False
      btnSnimiSve.Enabled = False
    End If

    If GetUser().UserRights(gFirmaGUID).Inventure < 2 Then
      btnNovoZaglavlje.Enabled = False
      btnSnimiSve.Enabled = False
    ElseIf GetUser().UserRights(gFirmaGUID).Inventure = 2 Then
      btnSnimiSve.Enabled = False
    ElseIf GetUser().UserRights(gFirmaGUID).Inventure = 3 Then

    ElseIf GetUser().UserRights(gFirmaGUID).Inventure = 4 Then
      btnSnimiSve.Enabled = False
    End If

  End Sub

  '*************************************************************
  '*************************************************************
  Private Sub PopulateTLV()

    dtTLV = classSklad.PopulateSkladistaTLV(_vrstaSkladista, True, -1)

    ' With no locations every action is disabled and isLoading stays set, so tree and year events
    ' are ignored for the life of the form.
    If dtTLV Is Nothing OrElse dtTLV.Rows.Count = 0 Then
      WarningMessage(LR(1395))
      btnNovoZaglavlje.Enabled = False
      btnPrint.Enabled = False
      btnServisi.Enabled = False
      btnSnimiSve.Enabled = False
      cboGodina.Enabled = False

    Else

      dvTLV = dtTLV.DefaultView
      dvTLV.Sort = "ID"

      ' BeginInvoke queues the bind on the tree's message loop, so it runs after the Load handler
      ' has returned.
      TLV.BeginInvoke(New MethodInvoker(AddressOf UpdateTLVThreadSafe))
    End If

  End Sub
  '---------------------------------------------
  Private Sub UpdateTLVThreadSafe()
    TLV.DataSource = dvTLV
    TLV.ExpandAll()

    ' From here on, focus changes in the tree reload headers through TLV_FocusedNodeChanged.
    isLoading = False
    'ako ima vise nodova, preskoci prvi
    If TLV.AllNodesCount > 1 Then
      TLV.MoveNext()
      PostaviPravo(TLV.FocusedNode.GetValue(TLVSKL_ID))
      ' CShort of the display text throws if that text is not a number that fits in a Short.
      _Konto = CShort(TLV.FocusedNode.GetDisplayText(TLVSKL_ID))
      PopulateGridZaglavlja()
    Else
      ' With a single node no headers are loaded, and the right is set to 0 so NovoZaglavlje's
      ' check rejects new documents.
      _Konto = -1
      trenutnoPravo = 0

    End If

  End Sub

  '********************************************************
  '.* ovaj dogadjaj se poziva i kad je TLV prazan
  '********************************************************
  Private Sub TLV_FocusedNodeChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TLV.FocusedNodeChanged
    If isLoading Then
      Exit Sub
    End If

    ' Same sequence as the initial bind: location ID, then the effective right, then the headers
    ' for the selected year.
    _Konto = CShort(TLV.FocusedNode.GetDisplayText(TLVSKL_ID))
    PostaviPravo(TLV.FocusedNode.GetValue(TLVSKL_ID))
    PopulateGridZaglavlja()
  End Sub

  '*********************************************************

  Private Sub TLV_CustomDrawNodeCell(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.CustomDrawNodeCellEventArgs) Handles TLV.CustomDrawNodeCell
    'color only focused row
    If e.Node Is TLV.FocusedNode Then
      ' The focused node is painted with highlight colours even when the tree has lost focus;
      ' Handled stops the default painting over it.
      e.Cache.FillRectangle(System.Drawing.SystemBrushes.Highlight, e.Bounds)
      e.Cache.DrawString(e.CellText, e.Appearance.Font, System.Drawing.SystemBrushes.HighlightText, e.Bounds, e.Appearance.GetStringFormat)
      e.Handled = True
    End If
  End Sub
  '*********************************************************

  Private Sub TLV_GetSelectImage(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.GetSelectImageEventArgs) Handles TLV.GetSelectImage
    ' Image 0 is for nodes without a parent, 2 for a focused child and 1 for any other child.
    If e.Node.ParentNode Is Nothing Then
      e.NodeImageIndex = 0
      Exit Sub
    End If
    If e.FocusedNode Then
      e.NodeImageIndex = 2
    Else
      e.NodeImageIndex = 1
    End If
  End Sub

  '****************************************************************************
  Private Sub GVZag_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
    ' The indicator cell with InvalidRowHandle is the grid's top-left corner. It is drawn
    ' normally, then covered with a translucent red fill (alpha 100) and a red frame.
    If (e.RowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle) Then
      e.Handled = True
      e.Painter.DrawObject(e.Info)
      Dim rect As Rectangle = e.Bounds
      Using xBrush As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
        e.Cache.FillRectangle(xBrush, rect)
      End Using

      ' The rectangle is shrunk by one pixel so the frame's right and bottom edges fall inside the
      ' cell bounds.
      rect.Height -= 1
      rect.Width -= 1
      e.Cache.DrawRectangle(System.Drawing.Pens.Red, rect)
    End If
  End Sub

  Private Sub GVZag_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
    If isLoading = True Then
      Exit Sub
    End If

    ' The right is recomputed from the header's own storage column before its items load. Negative
    ' handles, such as no row, clear the item grid.
    If GVZag.FocusedRowHandle >= 0 Then
      PostaviPravo(GVZag.GetRowCellValue(e.FocusedRowHandle, colINV_SKLADISTE))
      PopulateGridStavke(GVZag.GetFocusedRowCellValue(colINV_DOK), GVZag.GetFocusedRowCellValue(colINV_DATDOK), GVZag.GetFocusedRowCellValue(colINV_SKLADISTE))
    Else
      GCSta.DataSource = Nothing
    End If
  End Sub

  Private Sub GVSta_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator
    If (e.RowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle) Then
      e.Handled = True
      e.Painter.DrawObject(e.Info)
      Dim rect As Rectangle = e.Bounds

      Using xBrush As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
        e.Cache.FillRectangle(xBrush, rect)
      End Using

      rect.Height -= 1
      rect.Width -= 1
      e.Cache.DrawRectangle(System.Drawing.Pens.Red, rect)
    End If

    ' Row numbers are 1-based: handle 0 shows "1" and handle 9 shows "10".
    If e.RowHandle >= 0 Then
      e.Info.DisplayText = (e.RowHandle + 1).ToString
    End If
  End Sub

  Private Sub GVZag_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GVZag.MouseDown
    ' Only a right click on a column header opens the custom column menu; any other hit is
    ' ignored.
    If e.Button <> MouseButtons.Right Then
      Exit Sub
    End If

    gvZagPokaziMenuGoreLijevo(GVZag.CalcHitInfo(New Point(e.X, e.Y)))

  End Sub
  '----------------------------------------------
  Private Sub GVSta_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles GVSta.MouseDown
    If e.Button <> MouseButtons.Right Then
      Exit Sub
    End If
    gvStaPokaziMenuGoreLijevo(GVSta.CalcHitInfo(New Point(e.X, e.Y)))
  End Sub

  '---------------------------------------
  Private Sub gvZagPokaziMenuGoreLijevo(hi As GridHitInfo)
    If hi.HitTest = GridHitTest.Column Then

      ' The menu is bound to the view it was opened from, and Init with the hit info ties it to
      ' the clicked column.
      Dim menu As DevExpress.Utils.Menu.BaseEditorContainerMenu(Of DevExpress.XtraGrid.Localization.GridStringId) = New GridViewGoreLijevoMenu(GVZag)
      menu.Init(hi)
      menu.Show(hi.HitPoint)    'iscrtaj ga tamo gdje mu je i mjesto
    Else
      Return
    End If
  End Sub

  Private Sub gvStaPokaziMenuGoreLijevo(hi As GridHitInfo)
    If hi.HitTest = GridHitTest.Column Then

      Dim menu As DevExpress.Utils.Menu.BaseEditorContainerMenu(Of DevExpress.XtraGrid.Localization.GridStringId) = New GridViewGoreLijevoMenu(GVSta)
      menu.Init(hi)
      menu.Show(hi.HitPoint)    'iscrtaj ga tamo gdje mu je i mjesto
    Else
      Return
    End If
  End Sub

  Private Sub GVZag_KeyDown(sender As Object, e As KeyEventArgs) Handles GVZag.KeyDown
    Select Case e.KeyCode
      ' Delete removes the selected headers after confirmation and the rights check in
      ' BrisiZaglavlje.
      Case Keys.Delete
        BrisiZaglavlje()
    End Select
  End Sub

  Private Sub GVSta_KeyDown(sender As Object, e As KeyEventArgs) Handles GVSta.KeyDown
    Select Case e.KeyCode

      Case Keys.Delete
        BrisiStavku()
    End Select

  End Sub

  '********************************************************************
  Private Sub btnNovoZaglavlje_Click(sender As Object, e As EventArgs) Handles btnNovoZaglavlje.Click
    NovoZaglavlje()
  End Sub

  Private Sub btnSnimiSve_Click(sender As Object, e As EventArgs) Handles btnSnimiSve.Click
    SnimiSve()
  End Sub

  Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
    Sviraj("IZLAZ")
    Me.Close()
  End Sub

  Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
    Printaj()
  End Sub
  '---------------------------------------------------------------
  Private Sub btnSnimiIzgled_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSnimiIzgled.ItemClick
    ' Saves both grid layouts and the window geometry.
    SaveUserSettings()
  End Sub
  '--------------------------------------------------------------
  Private Sub btnDefaultIzgled_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDefaultIzgled.ItemClick
    ' Removes only the two layout files and closes the form. The saved geometry stays in user
    ' settings, but LoadUserSettings applies it only when the header layout file exists, so the
    ' next opening uses designer defaults.
    DeleteUserSettings()
  End Sub
  '***********************************************************************
  Private Sub PostaviPravo(ByVal Skladiste As Short)
    ' Starts from the user's company-wide Inventure right and lowers it to the location's right
    ' only when that right is below 2. For example, user 4 with location 1 gives 1, and user 4
    ' with location 3 stays 4. If the location is not in the tree its right counts as 0, so any
    ' positive user right becomes 0.
    Dim row As DevExpress.XtraTreeList.Nodes.TreeListNode
    Dim tempPravoNaSklade As Short = 0

    row = TLV.FindNodeByFieldValue("SKL_ID", Skladiste)
    If row IsNot Nothing Then
      tempPravoNaSklade = row.GetValue(tlvVrstaPrava)
    End If

    trenutnoPravo = GetUser().UserRights(gFirmaGUID).Inventure
    If tempPravoNaSklade < 2 AndAlso trenutnoPravo > tempPravoNaSklade Then
      trenutnoPravo = tempPravoNaSklade
    End If

  End Sub

  '*************************************************************************************
  '* 2) PopulateCboGodina - citanje godina iz DB i punjene combo-a
  '*************************************************************************************
  Private Sub PopulateCboGodina()
    ' Columns and rows are cleared so the table is rebuilt from scratch.
    xDTGodine.Columns.Clear()
    xDTGodine.Rows.Clear()

    xDTGodine.Columns.Add("DD", GetType(String))
    xDTGodine.Columns.Add("Naziv", GetType(String))

    ' Fallback row holding the user's current year, kept only when the server returns no years.
    Dim _sljedeciRed = xDTGodine.NewRow
    _sljedeciRed("DD") = gUserGodina
    _sljedeciRed("Naziv") = LR(1004) & " " & gUserGodina
    xDTGodine.Rows.Add(_sljedeciRed)

    ' citanje godina koje imaju podatke
    Dim xDTGodiinePodaci As New DataTable
    xDTGodiinePodaci = classServisiRM.InventurePeriodicnePOpulateCboGodina()
    ' When the server returns years, the fallback row is dropped and the returned rows are merged
    ' in their returned order.
    If xDTGodiinePodaci.Rows.Count > 0 Then
      xDTGodine.Rows.Clear()
      xDTGodine.Merge(xDTGodiinePodaci)
    End If
    xDTGodiinePodaci.Dispose()


    With cboGodina.Properties
      .DataSource = xDTGodine
      .ValueMember = "DD"
      .DisplayMember = "Naziv"

      Dim col1 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 70)
      cboGodina.Properties.Columns.Add(col1)
    End With

    ' Selects the first row. While isLoading is set, cboGodina_EditValueChanged exits, so no load
    ' starts here.
    cboGodina.EditValue = xDTGodine.Rows(0).Item("DD")
  End Sub

  '*******************************************************
  Private Sub PopulateGridZaglavlja()
    SetHourGlass(True)

    ' CShort of the combo value throws if it is not numeric; the headers are fetched for this year
    ' and the current _Konto.
    Dim xGodina As Short = CShort(cboGodina.EditValue)
    dtZag = classServisiRM.InventurePeriodicnePopulateGridZag(xGodina, _Konto)

    GCZag.DataSource = dtZag
    GVZag.ClearSelection()

    If dtZag IsNot Nothing AndAlso dtZag.Rows.Count > 0 Then

      ' Focusing row 0 lets GVZag_FocusedRowChanged load that header's items when isLoading is
      ' clear.
      GVZag.FocusedRowHandle = 0
      GVZag.SelectRow(0)
    End If

    ButtonsEnabled()
    SetHourGlass(False)
    ' Clears the flag even when the caller set it, as cboGodina_EditValueChanged does.
    isLoading = False
  End Sub
  '---------------------------------------------------
  Private Sub PopulateGridStavke(ByVal Dok As String, ByVal DatDok As Date, ByVal Skladiste As Short)
    SetHourGlass(True)

    ' Items are fetched only while the header grid has a valid focused row.
    If GVZag.RowCount > 0 AndAlso GVZag.FocusedRowHandle <> GridControl.InvalidRowHandle Then
      dtSta = classServisiRM.InventurePeriodicnePopulateGridSta(Dok, DatDok, Skladiste)

      Dim i As Integer = 0
      Dim iRazlike As Decimal
      ' Difference is counted minus booked, and its value is the difference times MPC. For
      ' example, counted 12, booked 10 and MPC 5.50 give a difference of 2 and a value of 11.00,
      ' passed through FMDec with gK and 2 decimals.
      For i = 0 To dtSta.Rows.Count - 1
        iRazlike = dtSta.Rows(i).Item("INV_STANJE") - dtSta.Rows(i).Item("INV_KNJIGSTANJE")
        dtSta.Rows(i).Item("INV_Razlike") = FMDec(iRazlike, gK)
        dtSta.Rows(i).Item("INV_RazlikeSaldo") = FMDec(iRazlike * dtSta.Rows(i).Item("MPC"), 2)
      Next i

      ' Marks the filled-in difference columns as unchanged, so the rows carry no pending edits.
      dtSta.AcceptChanges()

      GCSta.DataSource = dtSta
      GVSta.ClearSelection()

      If dtSta IsNot Nothing Then
        If dtSta.Rows.Count > 0 Then
          GVSta.SelectRow(0)
          GVSta.FocusedRowHandle = 0
        End If
      Else
        GCSta.DataSource = Nothing
      End If
    Else
      GCSta.DataSource = Nothing
    End If

    ButtonsEnabled()
    SetHourGlass(False)

    isLoading = False
  End Sub
  '*************************************************************
  '*************************************************************
  Private Sub NovoZaglavlje()
    ' Repeats the button's enabled state so the method honours the same rules however it is
    ' reached.
    If btnNovoZaglavlje.Enabled = False Then
      Exit Sub
    End If

    If trenutnoPravo < 2 Then
      WarningMessage(LR(2179)) '   "Nemate pravo unosa novog zaglavlja (dokumenta) !'
      Exit Sub
    End If

    ' 0 means no location has been taken from the tree yet.
    If _Konto = 0 Then Exit Sub

    ' The document is created in a modal NivelacijaServisiForm, told its sender, location and
    ' storage type. It reports the new ID through PopulateCallBack and is disposed when the dialog
    ' closes.
    Using f As New NivelacijaServisiForm
      f.MyPosiljalac = "InventuraPeriodicna"

      f.mySkladiste = _Konto
      f.MyVS = _vrstaSkladista
      f.Owner = Me
      f.PopulateRobnoCallback = New PopulateRMDelegat(AddressOf PopulateCallBack)
      f.ShowDialog()
    End Using
  End Sub
  '----------------------------------------------------
  Private Sub PopulateCallBack(newID As Integer)
    ' Reloads the headers and focuses the row whose INV_ID equals the new ID, falling back to row
    ' 0 if it is not found.
    PopulateGridZaglavlja()
    myFazRowIndex = GVZag.LocateByValue(0, colINV_ID, newID)
    If myFazRowIndex = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then myFazRowIndex = 0
    GVZag.FocusedRowHandle = myFazRowIndex
    GVZag.SelectRow(myFazRowIndex)
    Sviraj("STAVKA")
  End Sub
  '***************************************************************
  Private Sub cboGodina_EditValueChanged(sender As Object, e As EventArgs) Handles cboGodina.EditValueChanged
    ' Re-entrancy guard. The flag is then set so header focus changes during the reload do not
    ' load items; the items are loaded explicitly below instead.
    If isLoading Then
      Exit Sub
    End If
    isLoading = True
    PopulateGridZaglavlja()

    If GVZag.RowCount > 0 Then
      PopulateGridStavke(GVZag.GetFocusedRowCellValue(colINV_DOK), GVZag.GetFocusedRowCellValue(colINV_DATDOK), GVZag.GetFocusedRowCellValue(colINV_SKLADISTE))
    Else
      GCSta.DataSource = Nothing
    End If
    isLoading = False
  End Sub

  '*****************************************************************
  Private Sub SnimiSve()
    Dim dTempTbl As New DataTable("IzMemorije")
    Dim dsStavke As New DataSet("Memorijski")

    ' Copy replaces the table created above, so the DataSet carries dtSta's name, columns and
    ' rows.
    dTempTbl = dtSta.Copy
    dsStavke.Tables.Add(dTempTbl)

    Dim myErrorSta As String = ""

    ' An empty or null result means the save succeeded; any other text is shown as a warning.
    myErrorSta = classServisiRM.InventurePeriodicneSnimiSve(dsStavke)
    If Not String.IsNullOrEmpty(myErrorSta) Then
      WarningMessage(myErrorSta)
    Else
      OKMessage("Snimljeno!")
    End If


  End Sub
  '*****************************************************************
  Private Sub BrisiZaglavlje()
    ' Deleting needs effective right 4.
    If trenutnoPravo < 4 Then
      WarningMessage(LR(2181)) '   "Nemate pravo brisanja stavki !" 
      Exit Sub
    End If

    Dim xSelection As Integer = 0
    Dim i As Integer = 0
    Dim xSelRedova As Integer = 0

    Dim xPitanje As String
    Dim xSelRows = GVZag.GetSelectedRows

    For Each xSelection In xSelRows
      xSelRedova += 1
    Next


    ' One selected row is confirmed with the focused document's number and date, several with a
    ' generic question, and none returns at once. ShowYesNo leaves the answer in gYesNo.
    Select Case xSelRedova
      Case Is = 1
        xPitanje = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colINV_DOK) & " - " & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colINV_DATDOK)
        ShowYesNo(LR(2362), xPitanje, LR(21), False)
      Case Is > 1
        xPitanje = LR(1469) 'Jeste li sigurni da zelite obrisati selektirane redove ?
        ShowYesNo(xPitanje, "", LR(21), False)
      Case Else
        Return
    End Select

    If gYesNo = ENUM_YES_NO.NO Then
      Return
    End If

    myFazRowIndex = GVZag.FocusedRowHandle

    Dim myError As String = ""


    Dim xRedovi As New System.Collections.Generic.List(Of DataRow)
    ' Server deletes run one by one and stop at the first error. For example, with 3 rows selected
    ' and the second failing, only the first is removed locally, and the warning shows the error.
    For Each xSelection In xSelRows
      myError = classServisiRM.InventurePeriodicneBrisiZag(GVZag.GetRowCellValue(xSelection, colINV_DOK), GVZag.GetRowCellValue(xSelection, colINV_DATDOK), GVZag.GetRowCellValue(xSelection, colINV_SKLADISTE))
      If Not String.IsNullOrEmpty(myError) Then Exit For
      xRedovi.Add(GVZag.GetDataRow(xSelection))
    Next
    If Not String.IsNullOrEmpty(myError) Then
      WarningMessage(myError)
    End If
    If xRedovi.Count > 0 Then

      ' Rows are removed after the loop, because removing them inside it would shift the row
      ' handles still being read.
      For Each xRed As DataRow In xRedovi
        dtZag.Rows.Remove(xRed)
      Next

      GCZag.RefreshDataSource()

      ' If the focused row was the last one, focus steps back one row. For example, with 5 rows
      ' and handle 4 deleted, the count becomes 4 and focus moves to handle 3.
      If (myFazRowIndex > 0 AndAlso myFazRowIndex = dtZag.Rows.Count) Then
        GVZag.FocusedRowHandle = myFazRowIndex - 1
      End If
    End If

    ButtonsEnabled()

  End Sub
  ' ******************************************************************
  Private Sub BrisiStavku()
    If trenutnoPravo < 4 Then
      WarningMessage(LR(2181)) '   "Nemate pravo brisanja stavki !" 
      Exit Sub
    End If

    ' Needs both a focused header and a focused item.
    If GVZag.FocusedRowHandle < 0 Then Return
    If GVSta.FocusedRowHandle < 0 Then Return

    Dim xSelection As Integer = 0
    Dim i As Integer = 0
    Dim xSelRedova As Integer = 0

    Dim xPitanje As String
    Dim xSelRows = GVSta.GetSelectedRows

    For Each xSelection In xSelRows
      xSelRedova += 1
    Next

    Select Case xSelRedova
      Case Is = 1
        ' For a single row the confirmation names the focused item's code and name.
        xPitanje = GVSta.GetFocusedRowCellValue(colINV_SIFRA) & " - " & GVSta.GetFocusedRowCellValue(colART_NAZIV)
        ShowYesNo(LR(2362), xPitanje, LR(21), False)

      Case Is > 1

        xPitanje = LR(1469) 'Jeste li sigurni da zelite obrisati selektirane redove ?
        ShowYesNo(xPitanje, "", LR(21), False)

      Case Else
        Return
    End Select

    If gYesNo = ENUM_YES_NO.NO Then
      Return
    End If

    Dim myError As String = ""

    Dim xRedovi As New System.Collections.Generic.List(Of DataRow)
    For Each xSelection In xSelRows
      ' Items are deleted on the server by INV_ID, with the same stop-at-first-error and
      ' remove-afterwards pattern as the headers.
      myError = classServisiRM.InventurePeriodicneBrisiSta(GVSta.GetRowCellValue(xSelection, colINV_ID))
      If Not String.IsNullOrEmpty(myError) Then Exit For
      xRedovi.Add(GVSta.GetDataRow(xSelection))
    Next
    If Not String.IsNullOrEmpty(myError) Then
      WarningMessage(myError)
    End If
    If xRedovi.Count > 0 Then
      For Each xRed As DataRow In xRedovi
        dtSta.Rows.Remove(xRed)
      Next

      GCSta.RefreshDataSource()
    End If

    ButtonsEnabled()
  End Sub

#Region "User Settings"
  Private Sub LoadUserSettings()

    ' Everything is restored only when the header layout file exists; ForceInitialize builds the
    ' grid's columns before the layout is applied.
    If File.Exists(putDoXMLFaz) Then

      GCZag.ForceInitialize()
      GVZag.RestoreLayoutFromXml(putDoXMLFaz)

      Try
        ' Keys have the form UserID|FormName|Setting. A missing key throws, and the rest of the
        ' block is skipped, keeping designer values. StartUp is saved as 0, which is
        ' FormStartPosition.Manual, so the restored Location is honoured.
        Me.StartPosition = CInt(GetUser().UserSettings(GetUser().UserID + "|" & Me.Name.ToString & "|StartUp").Value1)
        Me.ClientSize = New Size(CInt(GetUser().UserSettings(GetUser().UserID + "|" & Me.Name.ToString & "|Size").Value1), CInt(GetUser().UserSettings(GetUser().UserID + "|" & Me.Name.ToString & "|Size").Value2))
        Me.Location = New Point(CInt(GetUser().UserSettings(GetUser().UserID + "|" & Me.Name.ToString & "|Location").Value1), CInt(GetUser().UserSettings(GetUser().UserID + "|" & Me.Name.ToString & "|Location").Value2))

        SCC.SplitterPosition = CInt(GetUser().UserSettings(GetUser().UserID + "|" & Me.Name.ToString & "|SplitterPosition").Value1)


      Catch ex As Exception
        '// Nema nikakvih setinga za ovu formu i usera
      End Try

      ' The item layout is restored only inside the header-file branch.
      If File.Exists(putDoXMLFas) Then
        GCSta.ForceInitialize()
        GVSta.RestoreLayoutFromXml(putDoXMLFas)
      End If
    End If

  End Sub
  '-----------------------------------------
  Private Sub SaveUserSettings()

    GVZag.SaveLayoutToXml(putDoXMLFaz)
    GVSta.SaveLayoutToXml(putDoXMLFas)

    Dim myUserSettings As classUserSettings

    ' Four settings follow: size, location, a fixed Manual start position and the splitter
    ' position. Each is saved under its own UserID|FormName|Setting key.
    myUserSettings = New classUserSettings(GetUser().UserID, Me.Name.ToString)
    myUserSettings.SettingName = "Size"
    myUserSettings.Value1 = Me.ClientSize.Width
    myUserSettings.Value2 = Me.ClientSize.Height
    GetUser().UserSettings.Save(myUserSettings, GetUser().UserID + "|" & Me.Name.ToString & "|Size")

    myUserSettings = New classUserSettings(GetUser().UserID, Me.Name.ToString)
    myUserSettings.SettingName = "Location"
    myUserSettings.Value1 = Me.Location.X
    myUserSettings.Value2 = Me.Location.Y
    GetUser().UserSettings.Save(myUserSettings, GetUser().UserID + "|" & Me.Name.ToString & "|Location")

    myUserSettings = New classUserSettings(GetUser().UserID, Me.Name.ToString)
    myUserSettings.SettingName = "StartUp"
    myUserSettings.Value1 = 0
    myUserSettings.Value2 = 0
    GetUser().UserSettings.Save(myUserSettings, GetUser().UserID + "|" & Me.Name.ToString & "|StartUp")

    myUserSettings = New classUserSettings(GetUser().UserID, Me.Name.ToString)
    myUserSettings.SettingName = "SplitterPosition"
    myUserSettings.Value1 = SCC.SplitterPosition
    myUserSettings.Value2 = 0
    GetUser().UserSettings.Save(myUserSettings, GetUser().UserID + "|" & Me.Name.ToString & "|SplitterPosition")

  End Sub
  '-----------------------------------------
  Private Sub DeleteUserSettings()
    If File.Exists(putDoXMLFaz) Then File.Delete(putDoXMLFaz)
    If File.Exists(putDoXMLFas) Then File.Delete(putDoXMLFas)

    Me.Close()

  End Sub

#End Region

#Region "Printanje"
  '*****************************************************************************
  Private Sub Printaj()
    Dim tmpSellerFirma As String = "lorneTra EDI - " & GetFirma().FirmaIme
    Dim tmpSellerAdresa As String = LR(109)

    Dim tmpHeaderLeft As String = My.Application.Info.Copyright
    Dim tmpHeaderRight As String = "[Page # of Pages #]"
    ' The signature is the first name plus the surname's first letter and a period. The current
    ' date and time are added when the company setting asks for dates on documents.
    Dim tmpFooterLeft As String = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
    If GetFirma().DatumNaDokumentima = True Then
      tmpFooterLeft = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". " & Now
    Else
      tmpFooterLeft = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
    End If

    Dim pageHeaderFooter1 As PageHeaderFooter = TryCast(PrintableComponent.PageHeaderFooter, PageHeaderFooter)

    pageHeaderFooter1.Header.Content.Clear()
    pageHeaderFooter1.Footer.Content.Clear()
    pageHeaderFooter1.Footer.Content.AddRange(New String() {tmpHeaderLeft, tmpHeaderRight, tmpFooterLeft})

    ' Builds the document, which raises CreateReportHeaderArea, then shows a ribbon preview in the
    ' form's look and feel.
    PrintableComponent.CreateDocument()
    PrintableComponent.ShowRibbonPreview(Me.LookAndFeel)

  End Sub

  Private Sub PrintableComponent_CreateReportHeaderArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) Handles PrintableComponent.CreateReportHeaderArea
    ' The title is centred in a box starting at a quarter of the page width plus 40, half a page
    ' wide and 40 high. For example, an 800-wide page gives x = 240 and width 400. The company
    ' name sits top left in a 150 by 25 box.
    Dim rowBrick As TextBrick = e.Graph.DrawString(LR(2873), Color.Navy, New RectangleF((e.Graph.ClientPageSize.Width \ 4) + 40, 0, e.Graph.ClientPageSize.Width \ 2, 40), BorderSide.None)
    rowBrick.Font = New Font("Tahoma", 14, FontStyle.Bold)
    rowBrick.StringFormat = New BrickStringFormat(StringAlignment.Center)

    Dim tbrImeFirme As TextBrick = e.Graph.DrawString(GetFirma().FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), BorderSide.None)
    tbrImeFirme.Font = New Font("Tahoma", 8.25, FontStyle.Regular)

    tbrImeFirme.StringFormat = New BrickStringFormat(StringAlignment.Near)

  End Sub
#End Region

End Class
