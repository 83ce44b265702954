' Shows a list of parent rows from classRealObjekti in GCObjekti and, for the focused parent, the
' child rows from classPoslovniProstori in GCPoslovni, which the user can add, edit, copy, delete
' and print. Load fills GCObjekti first, because PopulateGridPoslovni reads the parent ID from
' GCObjekti's focused row. A focus change in GridView1 then refreshes the child grid.
' LockBasicWindow(True) swaps the child grid for the xTC edit panel, and isLockedWindow makes
' btnPrintaj save and btnIzlaz cancel. isNew, MyID and myRowIndex carry the target row from Novi,
' Izmjeni or btnCopy into Snimi, which saves through classPoslovniProstori and then updates
' dsPoslovni in place instead of reloading it. The grid layout goes to an XML file and the window
' size and position go to GetUser.UserSettings, both driven from cboOpcije.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports System.IO

Public Class PoslovniProstoriForm
    ''' <summary>
    ''' isLockedWindow is True while the edit panel is shown and decides what btnPrintaj and
    ''' btnIzlaz do. isNew picks between insert and update in Snimi. isLoading mutes the
    ''' focus-change and cboOpcije handlers during Load and FormClosing.
    ''' </summary>
    Private isLockedWindow As Boolean, isNew As Boolean, isLoading As Boolean
    ''' <summary>
    ''' Row handle in GView of the row being edited or deleted. It is 0 for a new row until Snimi
    ''' locates the inserted row.
    ''' </summary>
    Private myRowIndex As Integer
    ''' <summary>
    ''' One layout file under the Windows user's MyDocuments folder, shared by LoadUserSettings,
    ''' SaveUserSettings and DeleteUserSettings.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_PoslovniProstoriForm_GV.xml"

    ''' <summary>
    ''' Assigned from outside the form. When it is non-empty, Enter and double-click do not open the
    ''' editor, and LoadUserSettings is skipped if the value is set before Load.
    ''' </summary>
    Friend myPosiljalac As String = "" 'NOVO
    Friend myPosiljalacGuid As Guid 'NOVO

    ''' <summary>
    ''' MyID is the PP_ID of the record in the edit panel, and 0 means Snimi inserts. MyDDC is the
    ''' linked document ID, with 0 meaning none, and it is written to PP_DDC_ID.
    ''' </summary>
    Private MyID As Integer = 0, MyDDC As Integer = 0
    Private dsObjekti As New DataSet
    Private dvManagerObjekti As DataViewManager
    Private dvObjekti As DataView

    ''' <summary>
    ''' Snimi and Brisi add, change and remove rows of this DataSet's first table directly, so
    ''' GCPoslovni reflects a save or delete without a new query.
    ''' </summary>
    Private dsPoslovni As New DataSet
    Private dvManagerPoslovni As DataViewManager
    Private dvPoslovni As DataView

    Private myFilterPoslovni As String = ""

    ''' <summary>
    ''' LockBasicWindow puts MyTip2 on lblTIP in edit mode and MyTip otherwise. Both come from the
    ''' same LR call, so the label text is the same in both modes.
    ''' </summary>
    Dim MyTip As String = LR(2243, -1)
    Dim MyTip2 As String = LR(2243, -1)
    Dim cPoslovni As classPoslovniProstori


    Private Sub PoslovniProstoriForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set before any grid is bound, so the FocusedRowChanged raised while GCObjekti binds does
        ' not reload the child grid a second time.
        isLoading = True

        Resursi()

        ' Must run before PopulateGridPoslovni, which takes the parent ID from GCObjekti's focused
        ' row.
        PopulateGridObjekti()
        PopulateGridPoslovni()

        PopulateLookUpObrJed()

        isLockedWindow = False

        If myPosiljalac = "" Then LoadUserSettings() 'NOVO
        PopulateComboOpcije()

        ButtonsEnabled()

        isLoading = False
    End Sub

    Private Sub PoslovniProstoriForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Set first so that grid events raised while the views are disposed do not try to
        ' repopulate from disposed data.
        isLoading = True

        If dvObjekti IsNot Nothing Then dvObjekti.Dispose()
        If dsObjekti IsNot Nothing Then dsObjekti.Dispose()

        If dvPoslovni IsNot Nothing Then dvPoslovni.Dispose()
        If dsPoslovni IsNot Nothing Then dsPoslovni.Dispose()


    End Sub

    ''' <summary>
    ''' dvPoslovni.Count counts only rows that pass its RowFilter. A filter that hides every row
    ''' therefore disables editing, deleting and printing just as an empty table does.
    ''' </summary>
    Private Sub ButtonsEnabled()
        If dvPoslovni.Count = 0 Then
            btnIzmjeni.Enabled = False
            btnBrisi.Enabled = False
            btnPrintaj.Enabled = False
        Else
            btnIzmjeni.Enabled = True
            btnBrisi.Enabled = True
            btnPrintaj.Enabled = True
        End If
    End Sub

    Private Sub Resursi()
        Text = LR(2243, -1)
        ' Escape triggers btnIzlaz_Click, which cancels the edit panel in edit mode and closes the
        ' form otherwise.
        Me.CancelButton = btnIzlaz
        'TEXT:

        lblTIP.Text = LR(2243, -1)
        v.Text = LR(628, -1)

        'DUGMICI
        btnNovi.Text = LR(157, 0)
        btnIzmjeni.Text = LR(158, 0)
        btnPrintaj.Text = LR(160, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)

        col_ID.Caption = LR(369, -1)
        col_Naziv.Caption = LR(2693, -1)

        col_PPID.Caption = "ID"
        col_BROJ.Caption = LR(369, -1)
        col_NAZIVPROSTORA.Caption = LR(336, -1)
        col_POVRSINA.Caption = "m2"
        col_Etaza.Caption = LR(2697, -1)
        col_Partner.Caption = LR(2850, -1)
        col_ObrJed.Caption = LR(1003, -1)
        col_Struja.Caption = LR(549, -1) & " " & LR(542, -1)
        col_Voda.Caption = LR(548, -1) & " " & LR(542, -1)
        col_Plin.Caption = LR(550, -1) & " " & LR(542, -1)
        col_VodaTopla.Caption = LR(551, -1) & " " & LR(542, -1)
        col_Grijanje.Caption = LR(1245, -1) & " " & LR(542, -1)
        col_Hladjenje.Caption = LR(1246, -1) & " " & LR(542, -1)

        colPP_OZNAKA.Caption = LR(526, -1)

        lblBroj.Text = LR(369, -1)
        lblNaziv.Text = LR(336, -1)
        lblEtaza.Text = LR(2697, -1)
        lblPovrsina.Text = LR(250, -1)
        lblBrojiloStruja.Text = LR(542, -1) & "-" & LR(549, -1)
        lblBrojiloVoda.Text = LR(542, -1) & "-" & LR(548, -1)
        lblBrojiloPlin.Text = LR(542, -1) & "-" & LR(550, -1)
        lblBrojiloVodaTopla.Text = LR(542, -1) & "-" & LR(551, -1)
        lblBrojiloGrijanje.Text = LR(542, -1) & "-" & LR(1245, -1)
        lblBrojiloHladjenje.Text = LR(542, -1) & "-" & LR(1246, -1)
        lblDokument.Text = LR(451, -1)
        lblObrJed.Text = LR(934, -1)

        lblOznaka.Text = LR(526, -1)

        ceAktivno.Text = LR(1920, -1)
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

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        ' btnPrintaj doubles as the save button while the edit panel is shown. LockBasicWindow
        ' swaps its caption.
        If isLockedWindow Then
            Snimi()
        Else
            Printaj()
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        ' Cancelling only leaves edit mode and nothing is saved. ClearFields or LoadFields
        ' overwrite the panel's leftover values the next time it opens.
        If isLockedWindow Then
            Sviraj("OTKAZ")
            LockBasicWindow(False)
        Else
            Sviraj("IZLAZ")
            Me.Close()
        End If
    End Sub

    Private Sub PopulateGridObjekti()
        ' Passes an empty string, and the first table of the returned DataSet is bound through a
        ' DataViewManager view.
        dsObjekti = classRealObjekti.PopulateGrid("")
        dvManagerObjekti = New DataViewManager(dsObjekti)

        dvObjekti = dvManagerObjekti.CreateDataView(dsObjekti.Tables(0))
        GCObjekti.DataSource = dvObjekti

    End Sub

    Private Sub PopulateGridPoslovni()
        ' The parent ID is the col_ID cell of GCObjekti's focused row, and the child DataSet is
        ' replaced on every call.
        Dim view As ColumnView = DirectCast(GCObjekti.FocusedView, ColumnView)
        Dim ObjekatID As String = CStr(view.GetRowCellValue(view.FocusedRowHandle, col_ID))

        dsPoslovni = classPoslovniProstori.PopulateGrid(ObjekatID)
        dvManagerPoslovni = New DataViewManager(dsPoslovni)

        dvPoslovni = dvManagerPoslovni.CreateDataView(dsPoslovni.Tables(0))
        GCPoslovni.DataSource = dvPoslovni

        ' Refreshed here because the new parent may have no child rows.
        ButtonsEnabled()

    End Sub

    ''' <summary>
    ''' Binds the VM/DM columns of the table from classObrJed as value and display members. The
    ''' display column is added on every call, so this runs once, from Load.
    ''' </summary>
    Private Sub PopulateLookUpObrJed()
        Dim dt As New DataTable("ObrJed")

        dt = classObrJed.PopulateLookupObrJed(False)
        cboObrJed.Properties.DataSource = dt
        cboObrJed.Properties.ValueMember = "VM"
        cboObrJed.Properties.DisplayMember = "DM"

        Dim DM As New LookUpColumnInfo("DM", "Obr. Jedinica", 100)
        cboObrJed.Properties.Columns.Add(DM)

        dt.Dispose()
    End Sub

    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        ' Enter opens the editor only when myPosiljalac is empty. Delete goes to Brisi, which
        ' checks btnBrisi.Enabled and asks for confirmation itself.
        Select Case e.KeyCode
            Case Keys.Enter
                If myPosiljalac = "" Then Izmjeni() 'NOVO
            Case Keys.Delete
                Brisi()
        End Select
    End Sub

    Private Sub GView_RowClick(sender As Object, e As RowClickEventArgs) Handles GView.RowClick
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            ' Negative handles are group or special rows, so only a double-click on a data row
            ' opens the editor.
            If e.RowHandle >= 0 Then
                If myPosiljalac = "" Then Izmjeni() 'NOVO
            End If
        End If
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Ignored while isLoading, because Load calls PopulateGridPoslovni itself once GCObjekti
        ' is bound.
        If Not isLoading Then PopulateGridPoslovni()
    End Sub

    ''' <summary>
    ''' With True, enters edit mode. GCObjekti is disabled so the parent row cannot change, because
    ''' Snimi reads the parent ID from that grid's focused row. With False, restores the browse
    ''' layout, but button Enabled states are left to ButtonsEnabled in the callers.
    ''' </summary>
    Private Sub LockBasicWindow(ulaz As Boolean)
        If ulaz Then 'ulazi u edit pa zakljuca
            isLockedWindow = True
            lblTIP.Text = MyTip2
            GCObjekti.Enabled = False

            ' Places the edit panel at fixed client coordinates each time it is shown.
            xTC.Location = New System.Drawing.Point(191, 106)
            GCPoslovni.Visible = False
            xTC.Visible = True

            btnNovi.Visible = False
            btnIzmjeni.Visible = False
            btnBrisi.Visible = False
            ' Enabled explicitly because ButtonsEnabled may have disabled it on an empty list, and
            ' in edit mode it is the save button.
            btnPrintaj.Enabled = True

            btnPrintaj.Text = LR(162, 0)
            btnIzlaz.Text = LR(15, 0)

            cboOpcije.Visible = False
        Else
            isLockedWindow = False
            GCObjekti.Enabled = True

            lblTIP.Text = MyTip

            GCPoslovni.Visible = True
            xTC.Visible = False

            btnNovi.Visible = True
            btnIzmjeni.Visible = True
            btnBrisi.Visible = True

            btnPrintaj.Text = LR(160, 0)
            btnIzlaz.Text = LR(56, 1)

            cboOpcije.Visible = True

            ' After adding, focus returns to btnNovi for the next new row. After editing, it
            ' returns to the grid.
            If isNew Then
                btnNovi.Focus()
            Else
                GCPoslovni.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Puts the panel in new-record defaults: sbEtaza at 1, area 0 formatted to two decimals,
    ''' ceAktivno checked, no document (MyDDC 0) and no cboObrJed value. The meter boxes are
    ''' re-enabled because LoadFields disables the filled ones.
    ''' </summary>
    Private Sub ClearFields()
        txtBroj.Text = ""
        txtNaziv.Text = ""
        sbEtaza.EditValue = 1
        cePovrsina.EditValue = FormatNumber(0, 2)
        txtBrojiloStruja.Text = ""
        txtBrojiloVoda.Text = ""
        txtBrojiloPlin.Text = ""
        txtBrojiloVodaTopla.Text = ""
        txtBrojiloGrijanje.Text = ""
        txtBrojiloHladjenje.Text = ""
        ceAktivno.Checked = True
        txtDokument.Text = ""
        MyDDC = 0

        cboObrJed.EditValue = Nothing

        txtBrojiloStruja.Enabled = True
        txtBrojiloVoda.Enabled = True
        txtBrojiloPlin.Enabled = True
        txtBrojiloVodaTopla.Enabled = True
        txtBrojiloGrijanje.Enabled = True
        txtBrojiloHladjenje.Enabled = True

        txtOznaka.Text = ""

    End Sub

    Private Sub Novi()
        ' The btnNovi.Enabled guard keeps behaviour consistent however Novi is reached.
        If btnNovi.Enabled Then
            LockBasicWindow(True)
            ClearFields()
            txtBroj.Enabled = True
            txtBroj.Select()
            txtBroj.Focus()

            ' isNew and MyID = 0 together make Snimi insert a row and then append it to dsPoslovni
            ' instead of overwriting a grid row.
            isNew = True
            myRowIndex = 0
            ' btnCopy is shown only for new records. It fills the panel from the focused grid row
            ' as a template.
            btnCopy.Visible = True

            MyID = 0
            MyDDC = 0

            cPoslovni = New classPoslovniProstori
        End If
    End Sub

    Private Sub Izmjeni()
        If btnIzmjeni.Enabled Then
            ' Cleared before loading, so fields whose column is null keep the defaults instead of
            ' values from an earlier record.
            ClearFields()
            btnCopy.Visible = False
            LockBasicWindow(True)
            Dim PPID As Object = GView.GetRowCellValue(GView.FocusedRowHandle, col_PPID)
            LoadFields(PPID)
            ' Remembers the focused handle so Snimi can update the same DataRow through
            ' GView.GetDataRow.
            myRowIndex = GView.FocusedRowHandle
            isNew = False

            txtBroj.Focus()
        End If
    End Sub

    Private Sub Printaj()
        Dim PrintHeaderCompany As String = "EDI - " & GetFirma.FirmaIme
        Dim PrintHeader1 As String
        Dim PrintHeader2 As String = ""
        Dim PrintHeader3 As String = My.Application.Info.Copyright
        ' "[Page # of Pages #]" is the DevExpress page-info placeholder that becomes page numbers
        ' in the document.
        Dim PrintHeader4 As String = "[Page # of Pages #]"
        Dim PrintHeader5 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        Dim view As ColumnView = DirectCast(GCObjekti.FocusedView, ColumnView)
        Dim ObjekatID As String = CStr(view.GetRowCellValue(view.FocusedRowHandle, col_ID))

        PrintHeader1 = Me.Text & " - " & ObjekatID

        If GetFirma.DatumNaDokumentima Then
            PrintHeader5 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            PrintHeader5 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim compositeLink As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)
        ' Header and footer contents are cleared before each print, so repeated prints do not add
        ' up entries.
        compositeLink.Header.Content.Clear()
        compositeLink.Footer.Content.Clear()
        compositeLink.Header.Content.AddRange(New String() {PrintHeaderCompany, PrintHeader1, PrintHeader2})
        compositeLink.Footer.Content.AddRange(New String() {PrintHeader3, PrintHeader4, PrintHeader5})
        ' The document is built after the header and footer are set, so the ribbon preview shows
        ' them.
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

    Private Sub Brisi()
        If btnBrisi.Enabled Then
            Dim ppID As Integer
            Dim OK As Boolean = False

            ' The PP_ID of the focused row is read before the confirmation dialog.
            ppID = Convert.ToInt32(NullToNula(GView.GetRowCellValue(GView.FocusedRowHandle, col_PPID)))

            myRowIndex = 0
            ShowYesNo(LR(1469, -1), "", LR(21, -1), False)
            ' gYesNo holds the answer from ShowYesNo. The server delete runs only for a non-zero
            ' ppID, and OK stays False otherwise.
            If gYesNo Then
                If ppID Then
                    myRowIndex = GView.FocusedRowHandle
                    OK = classPoslovniProstori.Brisi(ppID)
                End If

                If OK Then
                    ' The row is removed from the local table only after
                    ' classPoslovniProstori.Brisi succeeds. myRowIndex is the grid handle, mapped
                    ' to its DataRow through GView.
                    dsPoslovni.Tables(0).Rows.Remove(GView.GetDataRow(myRowIndex))
                    ' Moves the selection to the previous row. For example, deleting handle 3
                    ' selects handle 2, while deleting handle 0 leaves the selection as it is.
                    If myRowIndex > 0 And dvPoslovni.Count > 0 Then GView.SelectRow(myRowIndex - 1)
                    ButtonsEnabled()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the fixed option list with IDs 0 to 3, which cboOpcije_EditValueChanged dispatches
    ''' on.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        Dim dt As New DataTable("Opcije")
        dt.Columns.Add("ID", Type.GetType("System.Int16"))
        dt.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim dr As DataRow

        dr = dt.NewRow
        dr("ID") = 0
        dr("Naziv") = LR(61, -1)
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("ID") = 1
        dr("Naziv") = LR(62, -1)
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("ID") = 2
        dr("Naziv") = LR(138, -1)
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("ID") = 3
        dr("Naziv") = LR(161, -1)
        dt.Rows.Add(dr)

        cboOpcije.Properties.DataSource = dt
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim ROOpcije As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(ROOpcije)

    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If Not isLoading Then
            Dim i As Object = cboOpcije.EditValue

            ' Setting EditValue back to Nothing at the end raises this event again. That second
            ' pass is ignored here, so the combo behaves like a menu that runs one command per
            ' pick.
            If i IsNot Nothing Then
                Select Case i.ToString
                    Case "0" 'SNIMI
                        SaveUserSettings()
                    Case "1" 'OBRIŠI
                        DeleteUserSettings()
                    Case "2"
                        ' Opens the column customization window at the grid's right edge, at a
                        ' height taken from the grid top plus the form top.
                        GView.ColumnsCustomization(New System.Drawing.Point(GCPoslovni.Width, GCPoslovni.Top + Me.Top))
                    Case "3" 'FILTER
                        ' Option 3 clears the row filter on dvPoslovni and rechecks the buttons,
                        ' since more rows may now be visible.
                        myFilterPoslovni = ""
                        dvPoslovni.RowFilter = myFilterPoslovni
                        ButtonsEnabled()
                End Select

                cboOpcije.EditValue = Nothing
            End If
        End If
    End Sub

    Private Sub LoadUserSettings()
        ' The stored size and position are applied only when the layout file exists. Deleting that
        ' file through option 1 therefore also drops them on the next open.
        If File.Exists(putDoXML) Then
            ' ForceInitialize makes the grid create its columns first, so RestoreLayoutFromXml has
            ' columns to map the saved layout onto.
            GCPoslovni.ForceInitialize()
            GView.RestoreLayoutFromXml(putDoXML)

            ' Settings are read under the keys "UserID|FormName|StartUp", "|Size" and "|Location".
            ' Any missing key or failed conversion ends the block quietly, and values already
            ' applied stay in effect.
            Try
                Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1)
                Me.ClientSize = New System.Drawing.Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2))


                Me.Location = New System.Drawing.Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2))
            Catch ex As Exception
            End Try

        End If
    End Sub

    Private Sub SaveUserSettings()
        ' Writes the grid layout plus three settings under the same key pattern LoadUserSettings
        ' reads.
        GView.SaveLayoutToXml(putDoXML)

        'Snimi size i location
        Dim pUserSettings As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        pUserSettings.SettingName = "Size"
        pUserSettings.Value1 = Me.ClientSize.Width
        pUserSettings.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(pUserSettings, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        pUserSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        pUserSettings.SettingName = "Location"
        pUserSettings.Value1 = Me.Location.X
        pUserSettings.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(pUserSettings, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        pUserSettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        pUserSettings.SettingName = "StartUp"
        ' FormWindowState.Normal is 0. LoadUserSettings assigns it to StartPosition, where 0 is
        ' FormStartPosition.Manual, so the restored Location is honoured.
        pUserSettings.Value1 = FormWindowState.Normal
        pUserSettings.Value2 = 0
        GetUser.UserSettings.Save(pUserSettings, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub

    Private Sub DeleteUserSettings()
        If File.Exists(putDoXML) Then
            ' Only the layout file is deleted, and the form closes so the default layout appears
            ' on the next open.
            File.Delete(putDoXML)
            Me.Close()
        End If
    End Sub

    Private Sub LoadFields(ID As Integer)
        Dim dt As New DataTable
        Dim Proba As String = ""

        ' Expects at least one row in the first table of the result. Only Rows(0) is read.
        dt = classPoslovniProstori.LoadFields(ID).Tables(0)

        MyID = dt.Rows(0)("PP_ID")
        txtBroj.Text = dt.Rows(0)("PP_BROJ")
        txtNaziv.Text = dt.Rows(0)("PP_NAZIV")
        sbEtaza.EditValue = dt.Rows(0)("PP_ETAZA")
        cePovrsina.EditValue = dt.Rows(0)("PP_POVRSINA")

        ' An empty or null PP_DDC_ID means no linked document, which gives MyDDC 0 and a blank
        ' link text.
        If NullToPrazno(dt.Rows(0)("PP_DDC_ID")) = "" Then
            MyDDC = 0
            txtDokument.Text = ""
        Else
            MyDDC = dt.Rows(0)("PP_DDC_ID")
            txtDokument.Text = MyDDC.ToString
        End If

        ceAktivno.Checked = dt.Rows(0)("PP_AKTIVNO")

        ' A null PP_OBRJED leaves cboObrJed at the Nothing set by ClearFields.
        If NullToPrazno(dt.Rows(0)("PP_OBRJED")) <> "" Then
            cboObrJed.EditValue = dt.Rows(0)("PP_OBRJED")
        End If

        txtOznaka.Text = NullToPrazno(dt.Rows(0)("PP_OZNAKA"))

        ' A stored meter value fills its box and disables it, so it cannot be changed here. An
        ' empty one stays editable. For example, an empty PP_BROJILOSTRUJA leaves txtBrojiloStruja
        ' blank and enabled. The same pattern repeats for the five meter fields below.
        Proba = NullToPrazno(dt.Rows(0)("PP_BROJILOSTRUJA"))
        If Proba = "" Then
            txtBrojiloStruja.Text = ""
            txtBrojiloStruja.Enabled = True
        Else
            txtBrojiloStruja.Text = Proba
            txtBrojiloStruja.Enabled = False
        End If

        Proba = NullToPrazno(dt.Rows(0)("PP_BROJILOVODA"))
        If Proba = "" Then
            txtBrojiloVoda.Text = ""
            txtBrojiloVoda.Enabled = True
        Else
            txtBrojiloVoda.Text = Proba
            txtBrojiloVoda.Enabled = False
        End If

        Proba = NullToPrazno(dt.Rows(0)("PP_BROJILOPLIN"))
        If Proba = "" Then
            txtBrojiloPlin.Text = ""
            txtBrojiloPlin.Enabled = True
        Else
            txtBrojiloPlin.Text = Proba
            txtBrojiloPlin.Enabled = False
        End If

        Proba = NullToPrazno(dt.Rows(0)("PP_BROJILOVODATOPLA"))
        If Proba = "" Then
            txtBrojiloVodaTopla.Text = ""
            txtBrojiloVodaTopla.Enabled = True
        Else
            txtBrojiloVodaTopla.Text = Proba
            txtBrojiloVodaTopla.Enabled = False
        End If

        Proba = NullToPrazno(dt.Rows(0)("PP_BROJILOGRIJANJE"))
        If Proba = "" Then
            txtBrojiloGrijanje.Text = ""
            txtBrojiloGrijanje.Enabled = True
        Else
            txtBrojiloGrijanje.Text = Proba
            txtBrojiloGrijanje.Enabled = False
        End If

        Proba = NullToPrazno(dt.Rows(0)("PP_BROJILOHLADJENJE"))
        If Proba = "" Then
            txtBrojiloHladjenje.Text = ""
            txtBrojiloHladjenje.Enabled = True
        Else
            txtBrojiloHladjenje.Text = Proba
            txtBrojiloHladjenje.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Copies the focused grid row into the panel and then clears txtBroj and MyID, so Snimi
    ''' inserts a new record. The linked document (MyDDC) and any disabled meter values are carried
    ''' over.
    ''' </summary>
    Private Sub btnCopy_Click(sender As Object, e As EventArgs) Handles btnCopy.Click
        Dim PPID As Object = GView.GetRowCellValue(GView.FocusedRowHandle, col_PPID)
        LoadFields(PPID)
        txtBroj.Text = ""
        MyID = 0
        isNew = True
        txtBroj.Focus()
    End Sub

    Private Sub ceAktivno_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ceAktivno.KeyPress
        ' Enter (code 13) in the checkbox is turned into Tab, moving focus to the next control
        ' instead of toggling it.
        If CShort(Asc(e.KeyChar)) = 13 Then
            SendKeys.Send("{tab}")
            e.Handled = True
        End If
    End Sub

    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles txtNaziv.GotFocus, txtBroj.GotFocus, sbEtaza.GotFocus, txtBrojiloPlin.GotFocus, txtBrojiloStruja.GotFocus, txtBrojiloVoda.GotFocus, txtBrojiloVodaTopla.GotFocus
        ' sender is late-bound Object, so SelectAll is resolved at run time on whichever editor
        ' got focus.
        sender.SelectAll()
    End Sub

    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        Dim dokID As String = String.Empty
        ' An empty result leaves the current document link unchanged. Otherwise the returned ID is
        ' shown and converted into MyDDC.
        dokID = classDocumentManager.Browse(98, MyID, "Poslovni BUILD OPIS")
        If dokID <> "" Then
            txtDokument.Text = dokID
            MyDDC = dokID
        End If
    End Sub

    Private Sub txtDokument_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles txtDokument.OpenLink
        ' Opens the document by MyDDC, not by the link text, so the two must be kept in step, as
        ' btnBrowse_Click and LoadFields do.
        If txtDokument.Text <> "" Then
            classDocumentManager.Open(MyDDC)
        End If
    End Sub

    ''' <summary>
    ''' Fills defaults, checks required fields and sends one PP_ row to classPoslovniProstori.Snimi.
    ''' A non-zero returned ID counts as success, and the same values are then written into
    ''' dsPoslovni so the grid updates without a reload.
    ''' </summary>
    Private Sub Snimi()
        Dim NewID As Integer = 0

        If cePovrsina.Text = "" Then
            cePovrsina.Text = 0
        End If

        If sbEtaza.Text = "" Then
            sbEtaza.Text = 0
        End If

        ' A missing name is taken from txtBroj. For example, txtBroj "12" with an empty name saves
        ' the name "12", so the name is reported missing only when txtBroj is empty too.
        If txtNaziv.Text = "" AndAlso txtBroj.Text <> "" Then
            txtNaziv.Text = txtBroj.Text
        End If

        ' Poruka collects every missing field. The first one adds the LR(176) heading and sets
        ' pKontrola, and each one adds " - label". For example, empty txtBroj and cboObrJed give
        ' the heading plus txtBroj's, txtNaziv's and cboObrJed's labels, with focus on txtBroj.
        Dim Poruka As String = ""
        Dim pKontrola As Control = Nothing

        If txtBroj.Text = "" Then
            Poruka = LR(176, -1) & vbNewLine
            Poruka = Poruka & " - " & lblBroj.Text & vbNewLine
            pKontrola = txtBroj
        End If

        If cePovrsina.Text = "" Then
            If Poruka = "" Then
                Poruka = LR(176, -1) & vbNewLine
                pKontrola = cePovrsina
            End If

            Poruka = Poruka & " - " & lblPovrsina.Text & vbNewLine
        End If

        If txtNaziv.Text = "" Then
            If Poruka = "" Then
                Poruka = LR(176, -1) & vbNewLine
                pKontrola = txtNaziv
            End If

            Poruka = Poruka & " - " & lblNaziv.Text & vbNewLine
        End If

        If cboObrJed.Text = "" Then
            If Poruka = "" Then
                Poruka = LR(176, -1) & vbNewLine
                pKontrola = cboObrJed
            End If

            Poruka = Poruka & " - " & lblObrJed.Text & vbNewLine
        End If

        If Poruka <> "" Then
            WarningMessage(Poruka & vbNewLine & LR(352, -1))
            pKontrola.Focus()
            ' Leaves the panel in edit mode so the user can complete the fields.
            Exit Sub
        End If

        Dim view As ColumnView = DirectCast(GCObjekti.FocusedView, ColumnView)
        ' GCObjekti is disabled during editing, so this is still the parent that was focused when
        ' the edit began.
        Dim ObjekatID As String = CStr(view.GetRowCellValue(view.FocusedRowHandle, col_ID))

        ' The columns mirror the PP_ fields LoadFields reads, in a one-table DataSet handed to
        ' classPoslovniProstori.Snimi.
        Dim dt As New DataTable("DT")

        dt.Columns.Add("PP_ID", GetType(Integer))
        dt.Columns.Add("PP_BROJ", GetType(String))
        dt.Columns.Add("PP_OBJEKATID", GetType(String))
        dt.Columns.Add("PP_OBRJED", GetType(String))
        dt.Columns.Add("PP_NAZIV", GetType(String))
        dt.Columns.Add("PP_ETAZA", GetType(String))
        dt.Columns.Add("PP_POVRSINA", GetType(Decimal))
        dt.Columns.Add("PP_BROJILOSTRUJA", GetType(String))
        dt.Columns.Add("PP_BROJILOVODA", GetType(String))
        dt.Columns.Add("PP_BROJILOPLIN", GetType(String))
        dt.Columns.Add("PP_BROJILOVODATOPLA", GetType(String))
        dt.Columns.Add("PP_BROJILOGRIJANJE", GetType(String))
        dt.Columns.Add("PP_BROJILOHLADJENJE", GetType(String))
        dt.Columns.Add("PP_DDC_ID", GetType(Integer))
        dt.Columns.Add("PP_AKTIVNO", GetType(Boolean))
        dt.Columns.Add("PP_OZNAKA", GetType(String))


        Dim dr As DataRow
        dr = dt.NewRow

        ' 0 for new and copied records, otherwise the loaded PP_ID.
        dr("PP_ID") = MyID
        dr("PP_BROJ") = txtBroj.Text
        dr("PP_OBJEKATID") = ObjekatID
        dr("PP_OBRJED") = cboObrJed.EditValue
        dr("PP_NAZIV") = txtNaziv.Text
        dr("PP_ETAZA") = sbEtaza.EditValue
        dr("PP_POVRSINA") = cePovrsina.EditValue

        dr("PP_BROJILOSTRUJA") = txtBrojiloStruja.Text
        dr("PP_BROJILOVODA") = txtBrojiloVoda.Text
        dr("PP_BROJILOPLIN") = txtBrojiloPlin.Text
        dr("PP_BROJILOVODATOPLA") = txtBrojiloVodaTopla.Text
        dr("PP_BROJILOGRIJANJE") = txtBrojiloGrijanje.Text
        dr("PP_BROJILOHLADJENJE") = txtBrojiloHladjenje.Text

        dr("PP_DDC_ID") = MyDDC
        dr("PP_AKTIVNO") = ceAktivno.Checked

        dr("PP_OZNAKA") = txtOznaka.Text

        dt.Rows.Add(dr)

        Dim ds As New DataSet("DS")
        ds.Tables.Add(dt)

        NewID = classPoslovniProstori.Snimi(isNew, ds)

        ' A returned ID of 0 skips the local update, but the code below still closes the edit
        ' panel.
        If NewID Then
            Dim dr2 As DataRow

            ' A new row is created from the local table's schema. An edit reuses the DataRow
            ' behind the handle stored by Izmjeni.
            If isNew Then
                dr2 = dsPoslovni.Tables(0).NewRow
            Else
                dr2 = GView.GetDataRow(myRowIndex)
            End If

            ' PP_ID takes the returned ID, so an inserted row carries the key the store assigned.
            dr2("PP_ID") = NewID
            dr2("PP_BROJ") = txtBroj.Text
            dr2("PP_OBJEKATID") = ObjekatID
            dr2("PP_OBRJED") = cboObrJed.EditValue
            dr2("PP_NAZIV") = txtNaziv.Text
            dr2("PP_ETAZA") = sbEtaza.EditValue
            dr2("PP_POVRSINA") = cePovrsina.EditValue

            dr2("PP_BROJILOSTRUJA") = txtBrojiloStruja.Text
            dr2("PP_BROJILOVODA") = txtBrojiloVoda.Text
            dr2("PP_BROJILOPLIN") = txtBrojiloPlin.Text
            dr2("PP_BROJILOVODATOPLA") = txtBrojiloVodaTopla.Text
            dr2("PP_BROJILOGRIJANJE") = txtBrojiloGrijanje.Text
            dr2("PP_BROJILOHLADJENJE") = txtBrojiloHladjenje.Text

            dr2("PP_DDC_ID") = MyDDC
            dr2("PP_AKTIVNO") = ceAktivno.Checked

            dr2("PP_OZNAKA") = txtOznaka.Text

            If isNew Then
                dsPoslovni.Tables(0).Rows.Add(dr2)
            End If


            ' Makes the grid show values written straight into the DataRow.
            GCPoslovni.RefreshDataSource()

            If isNew Then
                Try
                    ' Finds the new row's handle by PP_ID starting from handle 0. Integer.MinValue
                    ' is the grid's invalid-handle result and falls back to handle 0, as does any
                    ' exception.
                    myRowIndex = GView.LocateByValue(0, col_PPID, NewID)
                    If myRowIndex = Integer.MinValue Then myRowIndex = 0
                Catch
                    myRowIndex = 0
                End Try

            End If
            GView.SelectRow(myRowIndex)
        End If

        Sviraj("STAVKA")

        ' Leaves edit mode and rechecks the buttons, since an insert may have made the list
        ' non-empty.
        LockBasicWindow(False)
        ButtonsEnabled()

    End Sub
End Class
