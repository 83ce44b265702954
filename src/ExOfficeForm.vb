''' <summary>
''' A form with two linked grids: header rows (GVZag) filtered by the ceNeproknjizeno check box, and
''' the item rows (GVSta) of the focused header. Editing happens in overlay panels, pnlZag for
''' headers and pnlSta for items. LockBasicWindow opens a panel, disables the grid area and moves
''' the splitter; mode 0 restores the splitter from spPos. The isLoading flag keeps focus events
''' from reloading items while the header grid is being rebound. After every grid load,
''' ButtonsEnabled recomputes the buttons from the view mode, row counts and user rights, and grid
''' layouts and window geometry are saved per user.
''' </summary>
Public Class ExOfficeForm

    Private isLockedWindow As Boolean
    Private isNew As Boolean

    ''' <summary>
    ''' Starts True so that focus-change events raised before Load finishes do not load items. While
    ''' True, GVZag_FocusedRowChanged does nothing.
    ''' </summary>
    Private isLoading As Boolean = True
    ''' <summary>
    ''' Row handle of the header being edited: 0 for a new header, the focused GVZag handle for an
    ''' edit.
    ''' </summary>
    Private myFazRowIndex As Integer
    ''' <summary>
    ''' Row handle of the item being edited: 0 for a new item, the focused GVSta handle for an edit.
    ''' </summary>
    Private myFasRowIndex As Integer
    ''' <summary>
    ''' Path of the XML layout file for the header grid; the item grid uses putDoXMLFas. Load, save
    ''' and delete all use these two paths.
    ''' </summary>
    Private putDoXMLFaz As String = ""
    Private putDoXMLFas As String = ""
    ''' <summary>
    ''' View mode: 0 while ceNeproknjizeno is checked, 1 otherwise. ButtonsEnabled reads it, so it
    ''' must be set before a grid is repopulated.
    ''' </summary>
    Private myPRIKAZ As Int16 = 0
    Private isPrintano As Boolean = False

    ''' <summary>
    ''' ID of the header being edited, or GUIDPRAZAN for a new one. IzmjeniStavku also refreshes it
    ''' from the focused header, so an item edit refers to that header.
    ''' </summary>
    Private zagGuid As Guid
    Private staGuid As Guid
    Private pologGuid As Guid

    Private _DefBGColor As Color

    ''' <summary>
    ''' Record objects behind the open panels. A new one is created for each new or loaded header or
    ''' item.
    ''' </summary>
    Private clZag As classExOfficeZag
    Private clSta As classExOfficeSta
    Private clPolog As classExOfficePolog


    ''' <summary>
    ''' The splitter position from before a panel was opened. LockBasicWindow(0) puts it back;
    ''' the methods that open a panel store it.
    ''' </summary>
    Private spPos As Int32
    ''' <summary>
    ''' isLoading stays True through binding and settings restore, so focus changes during that time
    ''' do not load items. The item grid stays empty until the focus or the filter changes.
    ''' </summary>
    Private Sub FaktureForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        isLoading = True
        Resursi()
        myPRIKAZ = 0
        PopulateGridZaglavlja()
        LoadUserSettings()
        isLoading = False
    End Sub
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub Resursi()
        Text = LR(2720, -1) + " - " + gHotel_ObjekatNaziv

        colEXZ_VN.Caption = LR(171, -1)
        colEXZ_NALOG.Caption = LR(455, -1)
        colEXZ_DATNALOG.Caption = LR(443, -1)

        colEXS_BROJDOK.Caption = LR(444, -1)
        colEXS_DATUM.Caption = LR(261, -1)
        colEXS_DOK.Caption = LR(451, -1)
        colEXS_IMEPREZIME.Caption = LR(359, -1)
        colEXS_IZNOS1.Caption = LR(709, -1) + " 1"
        colEXS_IZNOS2.Caption = LR(709, -1) + " 2"
        colEXS_NAPOMENA.Caption = LR(290, -1)
        colEXS_PARTNER.Caption = LR(452, -1)
        colEXS_PROVIZIJA.Caption = LR(2245, -1)
        colEXS_PROVIZIJAPOSTO.Caption = LR(2245, -1) + " %"
        colEXS_VALUTA1.Caption = LR(710, -1) + " 1"
        colEXS_VALUTA2.Caption = LR(710, -1) + " 2"

        colEXP_IZNOS.Caption = LR(709, -1)
        colEXP_VALUTA.Caption = LR(710, -1)

        btnNovoZaglavlje.Text = LR(2335, 5)
        btnIzmjeniZaglavlje.Text = LR(2353, 9)

        btnNovaStavka.Text = LR(430, 5)
        btnIzmjeniStavku.Text = LR(2377, 9)

        btnPrint.Text = LR(160, 0)
        btnServisi.Text = LR(214, 0)
        btnPopis.Caption = LR(2555, 1)

        btnIzlaz.Text = LR(56, 0)
        btnKnjizi.Text = LR(457, 0)

        btnSnimiIzgled.Caption = LR(61, 0)

        ceNeproknjizeno.Text() = LR(1222, -1)
        ceProknjizeno.Text() = LR(1004, -1)

        btnDefaultIzgled.Caption() = LR(62, 0)
        btnServisPredracuni.Caption() = LR(1519, -1)
        btnKopiranjeDokumenata.Caption() = LR(1849, -1)

        GroupControl2.Text = LR(462, -1)

        GVNacinPlacanja.NewItemRowText = LR(1240, -1)

        btnSnimiZag.Text() = LR(162, 0)
        btnOtkaziZag.Text() = LR(15, 0)
        lblNalog.Text() = LR(455, -1)
        lblDatNalog.Text() = LR(443, -1)
        lblVN.Text() = LR(171, -1)
        lblImePrezime.Text() = LR(359, -1)
        lblDatum.Text() = LR(445, -1)
        lblDok.Text() = LR(451, -1)
        lblBrojDok.Text() = LR(444, -1)
        lblIznos1.Text() = LR(709, -1) + " 1"
        lblIznos2.Text() = LR(709, -1) + " 2"
        lblNapomena.Text() = LR(290, -1)
        lblPartner.Text() = LR(452, -1)
        lblProvizija.Text() = LR(2245, -1)
        lblProvizijaPosto.Text() = LR(2245, -1) + " %"
        lblValuta1.Text() = LR(710, -1) + " 1"
        lblValuta2.Text() = LR(710, -1) + " 2"
        btnSnimiSta.Text = LR(162, 0)
        btnSnimiStaZatvori.Caption = LR(162, 0) + " && " + LR(244, -1)
        btnOtkaziSta.Text = LR(15, 0)
    End Sub

    ''' <summary>
    ''' Set myPRIKAZ before repopulating, because PopulateGridZaglavlja ends in ButtonsEnabled,
    ''' which depends on it. The Info background marks mode 1. Items are reloaded explicitly for the
    ''' newly focused header, because isLoading suppresses the focus event during the rebind.
    ''' </summary>
    Private Sub ceNeproknjizeno_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ceNeproknjizeno.CheckedChanged
        If ceNeproknjizeno.Checked = True Then
            myPRIKAZ = 0
            GVZag.Appearance.Empty.BackColor() = _DefBGColor
            GVZag.Appearance.Row.BackColor() = _DefBGColor
        Else
            myPRIKAZ = 1
            GVZag.Appearance.Empty.BackColor() = SystemColors.Info
            GVZag.Appearance.Row.BackColor() = SystemColors.Info
        End If
        isLoading = True
        PopulateGridZaglavlja()
        PopulateGridStavke(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colEXZ_ID))
        isLoading = False
    End Sub
    Private Sub ceCheckEditsa_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If CShort(Asc(e.KeyChar)) = Keys.Enter Then
            SendKeys.Send("{tab}")
            e.Handled() = True
        End If
    End Sub
    ''' <summary>
    ''' Rules: in mode 0, header actions need at least one header row, and item edit and print need
    ''' at least one item row. In mode 1, only print can be enabled, and only when items exist.
    ''' Example: mode 0 with 3 headers and 0 items enables new/edit header, services, new item and
    ''' book, and disables edit item and print. Without mnuHotel rights, every edit action is then
    ''' turned off, but print and exit are not.
    ''' </summary>
    Private Sub ButtonsEnabled()
        If myPRIKAZ = 0 Then
            btnNovoZaglavlje.Enabled = True
            If GVZag.RowCount > 0 Then
                btnIzmjeniZaglavlje.Enabled = True
                btnServisi.Enabled = True
                btnNovaStavka.Enabled = True
                btnKnjizi.Enabled = True

            Else
                btnIzmjeniZaglavlje.Enabled = False
                btnServisi.Enabled = False
                btnNovaStavka.Enabled = False
                btnKnjizi.Enabled = False

            End If
            If GVSta.RowCount > 0 Then
                btnIzmjeniStavku.Enabled = True
                btnPrint.Enabled = True
            Else
                btnIzmjeniStavku.Enabled = False
                btnPrint.Enabled = False
            End If
        Else
            btnKnjizi.Enabled = False
            btnNovoZaglavlje.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnNovaStavka.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnServisi.Enabled = False
            If GVSta.RowCount > 0 Then
                btnPrint.Enabled = True
            Else
                btnPrint.Enabled = False
            End If

        End If
        If GetUser().UserRights(gFirmaGUID).mnuHotel < 1 Then
            btnNovoZaglavlje.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnNovaStavka.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnServisi.Enabled = False
            btnKnjizi.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The filter string is "0" when ceNeproknjizeno is checked and "1" otherwise; the first table
    ''' of the returned set is bound to GCZag.
    ''' </summary>
    Private Sub PopulateGridZaglavlja()
        Dim filter As String
        If ceNeproknjizeno.Checked Then
            filter = "0"
        Else
            filter = "1"
        End If
        Dim dtContact As New DataTable

        dtContact = classExOfficeZag.PopulateGridZag(filter).Tables(0)

        GCZag.DataSource = dtContact
        dtContact.Dispose()
        ButtonsEnabled()
    End Sub
    ''' <summary>
    ''' Clears the item grid when there are no headers or the focused handle is Int32.MinValue;
    ''' otherwise loads the items for ZagID. It calls ButtonsEnabled afterwards, because the item
    ''' count decides edit item and print.
    ''' </summary>
    Private Sub PopulateGridStavke(ByVal ZagID As Integer)
        If GVZag.RowCount > 0 Then
            If GVZag.FocusedRowHandle = Int32.MinValue Then
                GCSta.DataSource = Nothing
            Else
                Dim dtSta As New DataTable
                dtSta = classExOfficeSta.PopulateGrid(ZagID)
                GCSta.DataSource = dtSta
                dtSta.Dispose()
            End If

        Else
            GCSta.DataSource = Nothing
        End If
        ButtonsEnabled()
    End Sub
    ''' <summary>
    ''' Only the indicator cell for handle Int32.MinValue is custom drawn: first the default
    ''' painting, then a translucent red fill and a red border. The bounds shrink by one pixel so
    ''' the border stays inside the cell.
    ''' </summary>
    Private Sub GVZag_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        If e.RowHandle = Int32.MinValue Then
            Dim bounds As Rectangle

            e.Handled = True
            e.Painter.DrawObject(e.Info)

            bounds = e.Bounds

            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(br, bounds)
            End Using

            bounds.Height -= 1
            bounds.Width -= 1

            e.Cache.DrawRectangle(Pens.Red, bounds)
        End If
    End Sub
    ''' <summary>
    ''' Ignored while isLoading. A negative handle (a non-data row) clears the items instead of
    ''' querying them.
    ''' </summary>
    Private Sub GVZag_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged
        If Not isLoading Then
            If GVZag.FocusedRowHandle >= 0 Then
                PopulateGridStavke(GVZag.GetRowCellValue(e.FocusedRowHandle, colEXZ_ID))
            Else
                GCSta.DataSource = Nothing
            End If

        End If
    End Sub
    Private Sub GRID_ShowCustomizationForm(ByVal sender As Object, ByVal e As EventArgs) Handles GVZag.ShowCustomizationForm
        GVZag.CustomizationForm.Text = LR(138, -1)
    End Sub
    ''' <summary>
    ''' Relabels the grid's built-in menu items by position, and only when gLanguage is not English.
    ''' The indexes follow the default menu order for three hit areas: a column header (9 items), a
    ''' group column in the group panel (11 items) and the empty group panel (4 items). Exit Sub
    ''' keeps a later branch from overwriting a menu that has already been relabeled.
    ''' </summary>
    Private Sub GRID_ShowGridMenu(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles GVZag.PopupMenuShowing
        If gLanguage.ToLower() <> "english" Then

            If e.HitInfo.InColumn = True Then
                'Column Region   
                ' Set the caption of the default menu items.   
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(0).Caption = LR(612, -1) 'sortiraj uzlazno
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(1).Caption = LR(616, -1) 'sortiraj silazno
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(2).Caption = LR(621, -1) 'nagrupiraj
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(3).Caption = LR(641, -1) 'sakrij grupe
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(4).Caption = LR(642, -1) 'prikazi grupe
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(5).Caption = LR(643, -1) 'ukloni grupe
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(6).Caption = LR(138, -1) 'napredni filter
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(7).Caption = LR(646, -1) 'prikazi automatski filter
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(8).Caption = LR(650, -1) 'ukloni filter      
                Exit Sub
            End If
            If e.HitInfo.InGroupColumn = True AndAlso e.HitInfo.InGroupPanel = True Then
                'Column   
                ' Set the caption of the default menu items.   
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(0).Caption = LR(683, -1) 'ukloni grupu
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(1).Caption = LR(684, -1) 'ukloni sve grupe
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(2).Caption = LR(612, -1) 'sortiraj uzlazno
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(3).Caption = LR(616, -1) 'sortiraj silazno
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(4).Caption = LR(621, -1) 'nagrupiraj
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(5).Caption = LR(654, -1)
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(6).Caption = LR(712, -1)
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(7).Caption = LR(642, -1) 'prikazi grupe
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(8).Caption = LR(643, -1) 'ukloni grupe
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(9).Caption = LR(138, -1) 'napredni filter
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(10).Caption = LR(650, -1) 'ukoni filter
                Exit Sub
            End If
            If e.HitInfo.InGroupColumn = False AndAlso e.HitInfo.InGroupPanel = True Then
                'Column   
                ' Set the caption of the default menu items.   
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(0).Caption = LR(683, -1) 'ukloni grupu
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(1).Caption = LR(684, -1) 'ukloni sve grupe
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(2).Caption = LR(712, -1) 'sort Legenda
                CType(e.Menu, DevExpress.Utils.Menu.DXSubMenuItem).Items(3).Caption = LR(642, -1) 'prikazi grupe
            End If
        End If
    End Sub
    Private Sub btnOtkaziSta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtkaziSta.Click
        LockBasicWindow(0)
    End Sub
    Private Sub btnNovoZaglavlje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovoZaglavlje.Click
        NovoZaglavlje()
    End Sub

    Private Sub btnNovaStavka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovaStavka.Click
        NovaStavka(True)
    End Sub
    Private Sub btnOzkaziZag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtkaziZag.Click
        LockBasicWindow(0)
        modPomocneFunkcije.Sviraj("OTKAZ")
    End Sub
    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the header panel fields are cleared; the record object and the ID are reset by the
    ''' caller.
    ''' </summary>
    Private Sub ClearZaglavlje()
        txtVN.Text = String.Empty
        txtNalog.Text = String.Empty
        deDatNalog.EditValue = Nothing
    End Sub
    ''' <summary>
    ''' Amounts are reset to zero passed through FMDec, not to Nothing, so the numeric editors show
    ''' a zero value.
    ''' </summary>
    Private Sub ClearStavke()
        txtPartner.Text = String.Empty
        txtBrojDok.Text = String.Empty
        txtDok.Text = String.Empty
        txtBrojDok.Text = String.Empty
        txtImePrezime.Text = String.Empty
        txtNapomena.Text = String.Empty
        deDatum.EditValue = Nothing
        ceProvizija.EditValue = modPomocneFunkcije.FMDec(0, gZ)
        ceProvizijaPosto.EditValue = modPomocneFunkcije.FMDec(0, gZ)
        ceIznos1.EditValue = modPomocneFunkcije.FMDec(0, gZ)
        ceIznos2.EditValue = modPomocneFunkcije.FMDec(0, gZ)
        LookUpValuta1.EditValue = Nothing
        LookUpValuta2.EditValue = Nothing
    End Sub
    ''' <summary>
    ''' Mode 0 closes both panels and re-enables the grid area; Esc then maps to btnIzlaz. Mode 1
    ''' opens the header panel and mode 2 the item panel: each moves to (0,0), sets the splitter to
    ''' 238, disables TableLayout so the grids cannot change underneath, and maps Esc to that
    ''' panel's cancel button. Any other value does nothing. Callers must store spPos before mode 1
    ''' or 2, or mode 0 restores a stale position.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal iNacin As Int16)
        Select Case iNacin
            Case 0
                SCC.SplitterPosition = spPos
                TableLayout.Dock = DockStyle.Fill
                pnlZag.Visible = False
                pnlSta.Visible = False
                TableLayout.Enabled = True
                Me.CancelButton = btnIzlaz
            Case 1
                pnlZag.BringToFront()
                SCC.SplitterPosition() = 238
                pnlZag.Location = New Point(0, 0)
                pnlZag.Visible = True
                TableLayout.Enabled = False
                pnlZag.BringToFront()
                Me.CancelButton = btnOtkaziZag
            Case 2
                pnlSta.BringToFront()
                SCC.SplitterPosition() = 238
                pnlSta.Location = New Point(0, 0)
                pnlSta.Visible = True
                TableLayout.Enabled = False
                pnlSta.BringToFront()
                Me.CancelButton = btnOtkaziSta
        End Select
    End Sub
    ''' <summary>
    ''' spPos is taken before LockBasicWindow(1) moves the splitter to 238; reversing the order
    ''' would make cancel restore 238. The date field defaults to today, formatted as a short date.
    ''' </summary>
    Private Sub NovoZaglavlje()
        spPos = SCC.SplitterPosition
        ClearZaglavlje()
        isNew = True
        clZag = New classExOfficeZag
        zagGuid = GUIDPRAZAN
        deDatNalog.EditValue = modPomocneFunkcije.FMDT(Now(), DateFormat.ShortDate)
        myFazRowIndex = 0
        LockBasicWindow(1)
        txtVN.Focus()
        txtVN.Select()
        PopulateGridPolog()
    End Sub
    ''' <summary>
    ''' The Enabled check makes every caller respect ButtonsEnabled and user rights, not just the
    ''' button click. Nothing happens unless a data row (handle &gt;= 0) is focused.
    ''' </summary>
    Private Sub IzmjeniZaglavlje()
        If btnIzmjeniZaglavlje.Enabled Then
            spPos = SCC.SplitterPosition
            If GVZag.FocusedRowHandle >= 0 Then
                ClearZaglavlje()
                LoadZaglavlje()
                LockBasicWindow(1)
                myFazRowIndex = GVZag.FocusedRowHandle
                isNew = False
                txtVN.Focus()
                txtVN.Select()
            End If
        End If
    End Sub
    ''' <summary>
    ''' When pritisnutoJeDugme is False, the panel, the splitter and spPos stay as they are; only
    ''' the fields, isNew, clSta and staGuid are reset for a new item. isNew is shared with the
    ''' header editor, so whichever panel opened last decides its value.
    ''' </summary>
    Private Sub NovaStavka(ByVal pritisnutoJeDugme As Boolean)
        If btnNovaStavka.Enabled Then
            ClearStavke()
            If pritisnutoJeDugme Then
                spPos = SCC.SplitterPosition
                LockBasicWindow(2)
                myFasRowIndex = 0
            End If
            isNew = True
            clSta = New classExOfficeSta
            staGuid = GUIDPRAZAN
            txtPartner.Focus()
            txtPartner.Select()
        End If
    End Sub
    ''' <summary>
    ''' Needs data rows focused in both grids. The record is loaded before the panel opens, and
    ''' spPos is captured just before LockBasicWindow(2) changes the splitter.
    ''' </summary>
    Private Sub IzmjeniStavku(ByVal pritisnutoJeDugme As Boolean)
        If btnIzmjeniStavku.Enabled Then
            If GVZag.FocusedRowHandle >= 0 Then
                zagGuid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colEXZ_ID)
                If GVSta.FocusedRowHandle >= 0 Then
                    ClearStavke()
                    LoadStavku()
                    spPos = SCC.SplitterPosition
                    LockBasicWindow(2)
                    myFasRowIndex = GVSta.FocusedRowHandle
                    isNew = False
                    txtPartner.Focus()
                    txtPartner.Select()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reads the focused header's ID and builds classExOfficeZag from it. The date goes through
    ''' MinDatumToNothing before it reaches the date editor.
    ''' </summary>
    Private Sub LoadZaglavlje()
        zagGuid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colEXZ_ID)
        clZag = New classExOfficeZag(zagGuid)
        With clZag
            txtVN.Text = .P03EXZ_VN
            txtNalog.Text = .P04EXZ_NALOG
            deDatNalog.EditValue = modPomocneFunkcije.MinDatumToNothing(.P05EXZ_DATNALOG)
        End With
        PopulateGridPolog()
    End Sub
    Private Sub LoadStavku()
        staGuid = GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colEXS_ID)
        clSta = New classExOfficeSta(staGuid)
        With clSta
            txtBrojDok.Text = .P13EXS_BROJDOK
            txtPartner.Text = .P11EXS_PARTNER
            txtDok.Text = .P03EXS_DOK
            deDatum.EditValue = .P04EXS_DATUM
            txtImePrezime.Text = .P12EXS_IMEPREZIME
            txtNapomena.Text = .P14EXS_NAPOMENA
            LookUpValuta1.EditValue = .P05EXS_VALUTA1
            LookUpValuta2.EditValue = .P07EXS_VALUTA2
            ceIznos1.EditValue = .P06EXS_IZNOS1
            ceIznos2.EditValue = .P08EXS_IZNOS2
            ceProvizija.EditValue = .P10EXS_PROVIZIJA
            ceProvizijaPosto.EditValue = .P09EXS_PROVIZIJAPOSTO
        End With
    End Sub
    ''' <summary>
    ''' Everything here is gated on the header layout file existing: the grid layout, window
    ''' position, size, splitter and item layout. ForceInitialize runs before each
    ''' RestoreLayoutFromXml. Settings keys have the form "UserID|FormName|Setting". Any exception
    ''' while reading them, such as a missing key, is swallowed, and the form keeps its current
    ''' geometry.
    ''' </summary>
    Private Sub LoadUserSettings()
        If IO.File.Exists(putDoXMLFaz) Then

            GCZag.ForceInitialize()
            GVZag.RestoreLayoutFromXml(putDoXMLFaz)

            Try
                Me.StartPosition = CType(GetUser().UserSettings(GetUser().UserID & "|" & Name.ToString & "|" & "StartUp").Value1, Int32)
                Me.ClientSize = New Size(GetUser().UserSettings(GetUser().UserID & "|" & Name.ToString & "|" & "Size").Value1, GetUser().UserSettings(GetUser().UserID & "|" & Name.ToString & "|" & "Size").Value2)
                Me.Location = New Point(GetUser().UserSettings(GetUser().UserID & "|" & Name.ToString & "|" & "Location").Value1, GetUser().UserSettings(GetUser().UserID & "|" & Name.ToString & "|" & "Location").Value2)
                SCC.SplitterPosition = GetUser().UserSettings(GetUser().UserID & "|" & Name.ToString & "|" & "SplitterPosition").Value1
            Catch ex As Exception

            End Try
            If IO.File.Exists(putDoXMLFas) Then

                GCSta.ForceInitialize()
                GVSta.RestoreLayoutFromXml(putDoXMLFas)

            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes the same four keys that LoadUserSettings reads. StartUp is stored as Manual so that
    ''' the saved Location is used on the next open. Value2 of SplitterPosition is not read back.
    ''' </summary>
    Private Sub SaveUserSettings()
        GVZag.SaveLayoutToXml(putDoXMLFaz)
        GVSta.SaveLayoutToXml(putDoXMLFas)

        Dim us As New classUserSettings(GetUser().UserID, Name.ToString)
        us.SettingName = "Size"
        us.Value1 = Me.ClientSize.Width
        us.Value2 = Me.ClientSize.Height
        GetUser().UserSettings.Save(us, GetUser().UserID & "|" & Name.ToString & "|" & "Size")
        us = New classUserSettings(GetUser().UserID, Name.ToString)
        us.SettingName = "Location"
        us.Value1 = Me.Location.X
        us.Value2 = Me.Location.Y
        GetUser().UserSettings.Save(us, GetUser().UserID & "|" & Name.ToString & "|" & "Location")
        us = New classUserSettings(GetUser().UserID, Name.ToString)
        us.SettingName = "StartUp"
        us.Value1 = Windows.Forms.FormStartPosition.Manual
        us.Value2 = Windows.Forms.FormStartPosition.Manual
        GetUser().UserSettings.Save(us, GetUser().UserID & "|" & Name.ToString & "|" & "StartUp")
        us = New classUserSettings(GetUser().UserID, Name.ToString)
        us.SettingName = "SplitterPosition"
        us.Value1 = SCC.SplitterPosition
        us.Value2 = Windows.Forms.FormStartPosition.Manual
        GetUser().UserSettings.Save(us, GetUser().UserID & "|" & Name.ToString & "|" & "SplitterPosition")

    End Sub
    ''' <summary>
    ''' Deletes only the layout files; the stored settings entries stay. Because LoadUserSettings
    ''' checks the header file first, the size, location and splitter are no longer restored on the
    ''' next open either.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If IO.File.Exists(putDoXMLFaz) Then
            IO.File.Delete(putDoXMLFaz)
        End If
        If IO.File.Exists(putDoXMLFas) Then
            IO.File.Delete(putDoXMLFas)
        End If
        Me.Close()
    End Sub

    Private Sub PopulateGridPolog()
    End Sub

End Class
