' Loads partner records into a grid and, for the partner holding focus, fills the journal,
' contacts and task grids from classCRM queries. Load keeps myLoading set, so the focus-change and
' options handlers ignore events until every grid has been filled; after that, each change of
' partner focus reloads the three dependent grids. When a caller sets MyPartnerProsljedjeni before
' the form loads, the partner grid is narrowed to that code and its row is selected and focused.
' Escape closes the form, and the options lookup saves or resets the layout, opens a type editor,
' or detaches the form from its MDI parent.
Partial Public Class CRMForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Stays True until CRMForm_Load finishes, so binding and focusing rows during load neither
    ''' triggers reloads in GVPartneri_FocusedRowChanged nor runs an action in
    ''' cboOpcije_EditValueChanged.
    ''' </summary>
    Private myLoading As Boolean = True
    Private MyZvBackColor As Color = Color.LemonChiffon
    Private MyDfBackColor As Color = Color.White
    Private putDoXML1 As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_CRM_GV1.xml"
    Private putDoXML2 As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_CRM_GV2.xml"
    Private putDoXML3 As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_CRM_GV3.xml"
    Private putDoXML4 As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_CRM_GV4.xml"
    Private MySlobodni As Int16 = 0
    ''' <summary>
    ''' Partner code set by the caller before the form loads; an empty string means all partners are
    ''' listed and none is preselected.
    ''' </summary>
    Public MyPartnerProsljedjeni As String = ""

    ''' <summary>
    ''' Order matters: captions and the options lookup come first, then partners, then the passed
    ''' partner is focused and its contacts are loaded, and only then are the journal and tasks
    ''' loaded for whatever row holds focus.
    ''' </summary>
    Private Sub CRMForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        myLoading = True

        Resursi()
        PopulateComboOpcije()

        ' Starts focus on the auto-filter row, whose handle is negative; PopulateGVTasks treats a
        ' negative focused handle as "no partner".
        GVPartneri.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle
        PopulateGVPartneri()

        'aktiviraj partnera
        If MyPartnerProsljedjeni <> "" Then
            Dim i As Integer
            ' The grid is already filtered to this code, so any visible row matches and the loop
            ' stops at the first one.
            For i = 0 To GVPartneri.RowCount - 1
                Dim sifraPartnera As Object = GVPartneri.GetRowCellValue(i, colP_SIFRA)
                If sifraPartnera = MyPartnerProsljedjeni Then

                    ' Negative handles other than InvalidRowHandle belong to special rows such as
                    ' the filter row, so only a real data row is selected.
                    Dim RowHandle As Integer = GVPartneri.LocateByValue(0, colP_SIFRA, MyPartnerProsljedjeni)
                    If RowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                        If RowHandle < 0 Then
                            'Minimum filter row selected
                        Else
                            'reset selekciju redova
                            GVPartneri.ClearSelection()

                            'selektuj novi red
                            GVPartneri.SelectRow(RowHandle)

                            'reset focus na redak
                            GVPartneri.FocusedRowHandle = RowHandle

                            ' Called directly because FocusedRowChanged is muted while myLoading
                            ' is True; with no passed partner, the contacts grid is not filled
                            ' during load.
                            PopulateGVKontakti()
                        End If
                    End If

                    Exit For
                End If
            Next i
        End If


        PopulateGVJournal()
        PopulateGVTasks()

        myLoading = False
    End Sub

    ''' <summary>
    ''' LoadUserSettings runs after InitializeComponent so the controls it touches already exist.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadUserSettings()

    End Sub

    ''' <summary>
    ''' This handler and the grid's KeyDown handler both route Escape to _Izlaz.
    ''' </summary>
    Private Sub CRMForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Escape Then _Izlaz()

    End Sub

    Private Sub GCPartneri_KeyDown(sender As Object, e As KeyEventArgs) Handles GCPartneri.KeyDown
        If e.KeyCode = Keys.Escape Then _Izlaz()
    End Sub

    ''' <summary>
    ''' Plays the cancel sound before closing.
    ''' </summary>
    Private Sub _Izlaz()
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets every visible caption from LR resource ids; composite labels join two resources, e.g.
    ''' 158 plus 2999 for "edit task", and the same id is reused wherever the meaning repeats.
    ''' </summary>
    Private Sub Resursi()
        'zaglavlje
        Me.Text = "CRM (Beta)"

        'partneri
        colP_SIFRA.Caption = LR(452, -1)
        colP_NAZIV.Caption = LR(251, -1)

        colSAL_KUP.Caption = LR(1938, -1)
        colSAL_DOB.Caption = LR(1939, -1)

        colP_TEL.Caption = LR(274, -1)
        colP_FAX.Caption = LR(275, -1)
        colP_EMAIL.Caption = LR(277, -1)
        colP_ULICA.Caption = LR(272, -1)
        colG_GRADIME.Caption = LR(252, -1)
        colP_JIB.Caption = LR(633, -1)
        colP_WEB.Caption = LR(278, -1)
        colP_BANKARACUN.Caption = LR(1522, -1)
        colP_TIPNAZIV.Caption = LR(2637, -1)
        colP_ZIP.Caption = LR(273, -1)
        colP_MOB.Caption = LR(276, -1)
        colP_DIREKTOR.Caption = LR(288, -1)
        colP_KONTAKTOSOBA.Caption = LR(289, -1)
        colP_NAPOMENA.Caption = LR(290, -1)

        colOJ_NAZIV.Caption = LR(320, -1)
        colP_TIPPARTNERA.Caption = LR(257, -1)

        cm_Partneri_UlazDob.Text = LR(1388, -1)
        cm_Partneri_ProdKup.Text = LR(1387, -1)

        cm_Partneri_Kartica_Dobavljaca.Text = LR(496, -1)
        cm_Partneri_Kartica_Kupaca.Text = LR(494, -1)
        cm_Partneri_Email_Kartica_Dobavljaca.Text = "Email " & LR(496, -1)
        cm_Partneri_Email_Kartica_Kupca.Text = "Email " & LR(494, -1)


        cm_Partneri_Kolone.Text = LR(1181, -1) & "..."
        cm_Partneri_Novi.Text = LR(499, -1)
        cm_Partneri_Izmjeni.Text = LR(158, -1)
        cm_Partneri_Printaj_Listu.Text = LR(2814, -1)

        'taskovi
        cm_Tasks_Novi.Text = LR(157, -1) & " " & LR(2999, -1)
        ' Task category menu items are shown in upper case.
        cm_Tasks_Korespodencija.Text = LR(2992, -1).ToUpper
        cm_Tasks_Sastanci.Text = LR(2993, -1).ToUpper
        cm_Tasks_Zadaci.Text = LR(2994, -1).ToUpper
        cm_Tasks_Dokumenti.Text = LR(2995, -1).ToUpper
        cm_Tasks_Kampanje.Text = LR(2996, -1).ToUpper
        cm_Tasks_Proizvodi.Text = LR(2997, -1).ToUpper
        cm_Tasks_Zabiljeske.Text = LR(2998, -1).ToUpper
        cm_Tasks_Izmjeni.Text = LR(158, -1) & " " & LR(2999, -1)
        cm_Tasks_Brisi.Text = LR(159, -1) & " " & LR(2999, -1)
        CmTaskCopyToolStripMenuItem.Text = LR(1943, -1)


        cm_Tasks_Print.Text = LR(2814, -1)
        cm_Tasks_EMail.Text = LR(2815, -1)
        cm_Tasks_UlaziDob.Text = LR(1388, -1)
        cm_Tasks_ProdajaKup.Text = LR(1387, -1)

        cm_Tasks_DM_Prikazi.Text = LR(1189, -1) & " " & LR(451, -1)
        cm_Tasks_DM_Brisi.Text = LR(159, -1) & " " & LR(451, -1)

        'dnevnik
        cm_journal_printaj.Text = LR(160, -1) & " " & LR(451, -1)
        cm_journal_email.Text = LR(277, -1) & " " & LR(451, -1)
        cm_journal_printajlistu.Text = LR(2814, -1)

        'kontakti
        cm_kontakti_Dodaj.Text = LR(2817, -1)
        cm_konkatki_razduzi.Text = LR(2818, -1)
        cm_kontakti_kolone.Text = LR(1181, -1)
        cm_kontakti_novi.Text = LR(157, -1)
        cm_kontakti_izmjeni.Text = LR(158, -1)
        cm_kontakti_printaj.Text = LR(2814, -1)
        cm_kontakti_slobodni.Text = LR(3008, -1)

        'vezano dosije grid
        cojRMZ_ID.Caption = ""
        cojRMZ_DOK.Caption = LR(451, -1)
        cojRMZ_DATDOK.Caption = LR(261, -1)
        cojVDNAZIV.Caption = LR(938, -1)
        cojFV.Caption = LR(1204, -1)
        cojVPV.Caption = LR(1209, -1)
        cojMPV.Caption = LR(1210, -1)

        'kontakti
        cokP_SIFRA.Caption = LR(289, -1)
        cokP_NAZIV.Caption = LR(336, -1)
        cokP_TEL.Caption = LR(274, -1)
        cokP_FAX.Caption = LR(275, -1)
        cokP_EMAIL.Caption = LR(277, -1)
        cokP_MOB.Caption = LR(276, -1)
        cokCENTRALA.Caption = LR(2655, -1)
        cokP_RADNOMJESTO.Caption = LR(296, -1)
        cokP_ODJEL.Caption = LR(297, -1)


        'taskovi/tipovi
        cotCRM_ID.Caption = ""
        cotTIPNAZIV.Caption = LR(2637, -1)
        cotVR_NAZIV.Caption = LR(350, -1)
        cotCRM_SIFRA.Caption = LR(346, -1)
        cotCRM_SERBR.Caption = LR(1273, -1)
        cotCRM_DATUM.Caption = LR(261, -1)
        cotCRM_NAPOMENA.Caption = LR(290, -1) & "/" & LR(678, -1)
        cotUSERNAME.Caption = LR(1226, -1)
        cotSTATUSNAZIV.Caption = LR(462, -1)
        cotCRM_OTACID.Caption = ""
        cotCRM_DDC.Caption = ""
        cotP_NAZIV.Caption = LR(452, -1)
    End Sub

    ''' <summary>
    ''' Fetches all partners; when a code was passed, a DataView filter narrows them, with single
    ''' quotes doubled so a code like O'K becomes 'O''K' in the filter expression, and ToTable
    ''' copies the matching rows into a new table.
    ''' </summary>
    Private Sub PopulateGVPartneri()
        Dim dtPartneri As New DataTable

        'get data
        dtPartneri = classCRM.CRM_PopulateGridPartneri


        If MyPartnerProsljedjeni <> "" Then
            Dim dtV As DataView = New DataView(dtPartneri) With {.RowFilter = "P_SIFRA='" & MyPartnerProsljedjeni.Replace("'", "''") & "' "}
            dtPartneri.Dispose()
            dtPartneri = dtV.ToTable
            dtV.Dispose()
        End If

        'aktiviraj grid
        GCPartneri.DataSource = dtPartneri

        dtPartneri.Dispose()
    End Sub

    ''' <summary>
    ''' Reads the focused partner's code; an exception or Nothing becomes an empty string, and an
    ''' empty string is replaced by "---" before querying the journal.
    ''' </summary>
    Private Sub PopulateGVJournal()
        Dim dtJournal As New DataTable

        Dim mpartner As String = ""
        Try
            mpartner = GVPartneri.GetFocusedRowCellValue(colP_SIFRA)
        Catch
            mpartner = ""
        End Try
        If mpartner Is Nothing Then mpartner = ""

        If mpartner = "" Then mpartner = "---"

        dtJournal = classCRM.CRM_PopulateGridJournal(mpartner)

        GCJournal.DataSource = dtJournal

        dtJournal.Dispose()
    End Sub

    ''' <summary>
    ''' Same partner lookup as the journal; Slobodni is passed through to the contacts query, and
    ''' the focus-change handler always passes 0.
    ''' </summary>
    Private Sub PopulateGVKontakti(Optional Slobodni As Int16 = 0)
        Dim dtKontakti As New DataTable

        Dim mpartner As String = ""
        Try
            mpartner = GVPartneri.GetFocusedRowCellValue(colP_SIFRA)
        Catch
            mpartner = ""
        End Try
        If mpartner Is Nothing Then mpartner = ""

        If mpartner = "" Then mpartner = "---"

        dtKontakti = classCRM.CRM_PopulateGridKonakti(mpartner, Slobodni)

        GCKontakti.DataSource = dtKontakti

        dtKontakti.Dispose()
    End Sub

    ''' <summary>
    ''' Unlike the journal and contacts, an empty code is passed as "" rather than "---", and a
    ''' negative focused handle (filter or group row) also forces "".
    ''' </summary>
    Private Sub PopulateGVTasks()
        Dim dtTasks As New DataTable

        Dim mpartner As String = ""
        Try
            mpartner = GVPartneri.GetFocusedRowCellValue(colP_SIFRA)
        Catch
            mpartner = ""
        End Try
        If mpartner Is Nothing Then mpartner = ""

        If GVPartneri.FocusedRowHandle < 0 Then mpartner = ""

        dtTasks = classCRM.CRM_PopulateGridTasks(mpartner)

        GCTasks.DataSource = dtTasks

        If dtTasks IsNot Nothing Then dtTasks.Dispose()
        ' Runs after the new task data is bound to GCTasks.
        ProcessImages()
    End Sub

    ''' <summary>
    ''' Reloads all three dependent grids for the newly focused partner once loading has finished;
    ''' contacts are reset to Slobodni 0.
    ''' </summary>
    Private Sub GVPartneri_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVPartneri.FocusedRowChanged
        If myLoading = False Then
            PopulateGVJournal()
            PopulateGVKontakti(0)
            PopulateGVTasks()
        End If
    End Sub

    Private Sub GVTasks_KeyDown(sender As Object, e As KeyEventArgs) Handles GVTasks.KeyDown
        ' 13 is Enter, which edits the task, and 46 is Delete, which removes it.
        Select Case e.KeyCode
            Case 13
                _IzmjeniTask()
            Case 46
                _BrisiTask()
        End Select
    End Sub

    Private Sub GVTasks_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GVTasks.RowClick
        ' A left double click edits the task unless the click lands on the filter row, whose
        ' handle is negative.
        If (e.Button = System.Windows.Forms.MouseButtons.Left And e.Clicks >= 2) Then
            If e.RowHandle < 0 Then
                'tu radimo nista jer smo na filter redu!


            Else
                _IzmjeniTask()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds an in-memory lookup of options whose Int16 ID values 0 to 3 are matched as strings in
    ''' cboOpcije_EditValueChanged.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        'lookup
        Dim dtV As New DataTable("Opcije")
        dtV.Columns.Add("ID", Type.GetType("System.Int16"))
        dtV.Columns.Add("Naziv", Type.GetType("System.String"))


        Dim drv As DataRow
        drv = dtV.NewRow
        drv("ID") = 0 : drv("Naziv") = LR(61, -1) ' "Spasi podešavanja" 
        dtV.Rows.Add(drv)


        drv = dtV.NewRow
        drv("ID") = 1 : drv("Naziv") = LR(62, -1) ' "Vrati originalni layout"  
        dtV.Rows.Add(drv)

        drv = dtV.NewRow
        drv("ID") = 2 : drv("Naziv") = LR(2816, -1) ' "Sifrarnici"
        dtV.Rows.Add(drv)

        drv = dtV.NewRow
        drv("ID") = 3 : drv("Naziv") = "Detach"
        dtV.Rows.Add(drv)



        cboOpcije.Properties.DataSource = dtV
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"
        Dim col As DevExpress.XtraEditors.Controls.LookUpColumnInfo
        col = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(col)
    End Sub

    ''' <summary>
    ''' Each choice runs once and the editor is then cleared; the change event raised by that reset
    ''' falls into the Nothing branch, and clearing lets the same option be chosen again.
    ''' </summary>
    Private Sub cboOpcije_EditValueChanged(sender As Object, e As EventArgs) Handles cboOpcije.EditValueChanged
        If myLoading = True Then
            Exit Sub
        Else
            Dim vv As Object = cboOpcije.EditValue

            If vv Is Nothing Then
                'ništa
            Else
                Select Case vv.ToString
                    Case "0"
                        'save 
                        SaveUserSettings()
                    Case "1"
                        'delete all / default location and size
                        DeleteUserSettings()
                    Case "2"
                        'sifrarnici
                        TipoviVrsteZapisa()
                    Case "3"
                        ' Detaching makes the form top-level; setting its Owner to the main form
                        ' keeps it above that form and lets it minimize and close with it.
                        Me.MdiParent = Nothing
                        Me.Owner = modMain.fmain

                End Select

                cboOpcije.EditValue = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the record type editor modelessly, owned by this form.
    ''' </summary>
    Private Sub TipoviVrsteZapisa()
        Dim tf = New CRMTipoviVrste

        tf.Owner = Me
        tf.Show()
    End Sub


End Class
