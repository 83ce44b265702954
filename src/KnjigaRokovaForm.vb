' Shows, for a chosen warehouse, year and month, a grid of documents (GCFAZ) and, under it, the
' item rows of the focused document (GCSTA) with their date column. Load fills the lookups first
' and then the two grids. Each filter change refetches both grids, and a change of document focus
' refetches only the items. Editing opens KnjigaRokovaSingle for the focused item, and RokCallBack
' writes the date it returns back into the item grid. The isLoading flag is shared by all handlers
' so that changes made by code don't start nested reloads.
Imports System.IO
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraSpreadsheet.Model
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Filtering
Imports System.Data.SqlClient
Imports System.Linq
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports DevExpress.XtraPrintingLinks

Public Class KnjigaRokovaForm

    ''' <summary>
    ''' Starts True so that events raised during construction and Load are ignored. Each handler
    ''' that reloads sets it while it works, so the EditValue changes and focus changes caused by
    ''' rebinding return at once.
    ''' </summary>
    Private isLoading As Boolean = True
    ''' <summary>
    ''' Used only by DeleteUserSettings, which deletes this file from the user's Documents folder.
    ''' </summary>
    Private putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "Line_KnjigaRokova.xml"

    ''' <summary>
    ''' LoadUserSettings runs in the constructor, before Load, so the saved start position, size and
    ''' location apply before the form first appears.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        'Postavke forme
        LoadUserSettings()

    End Sub

    Private Sub KnjigaRokovaForm_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The lookup fills below assign EditValue, which raises the EditValueChanged handlers.
        ' Without the flag, each would reload the grids while the other combos are still empty.
        isLoading = True
        'Resursi forme
        Resursi()

        ' Order matters: year, month and warehouse must hold values before PopulateFAZ reads them,
        ' and PopulateSTA reads the document row that the first fill focuses.
        PopulateComboOpcije()

        PopulateCBOGodina()
        PopulateCBOMjesec()

        PopulateCBOSkladista()
        PopulateFAZ()
        PopulateSTA()
        isLoading = False

    End Sub

    Private Sub Resursi()

        'Strings forme
        Me.Text = LR(3064, -1)

        cmdModify.Text = LR(158, 0)
        btnIzlaz.Text = LR(56, 1)
        btnKretanje.Text = LR(3073, 1)
        btnPrint.Text = LR(160, 0)

        colFAZVD.Caption = LR(938, -1)
        colFAZDOK.Caption = LR(451, -1)
        colFAZDATDOK.Caption = LR(261, -1)
        colFAZPARTNER.Caption = LR(452, -1)
        colSTASIFRA.Caption = LR(181, -1)
        colSTANAZIV.Caption = LR(336, -1)
        colSTAJM.Caption = LR(1073, -1)
        colSTAULAZ.Caption = LR(209, -1)
        colStAIZLAZ.Caption = LR(56, -1)
        colSTAROK.Caption = LR(1663, -1)

    End Sub

#Region "Popunjavanje lookup polja"

    Private Sub PopulateCBOGodina()

        Dim dtLookup As New DataTable
        Dim newRowLOOKUP As DataRow
        dtLookup.Columns.Add("DD", Type.GetType("System.String"))
        dtLookup.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim ID As Integer

        ' Year range is fixed at 2010 to 2030. Keys are strings because the preselected EditValue
        ' is Year(Now).ToString, and PopulateFAZ turns them back with CInt, for example "2024" to
        ' 2024.
        For ID = 2010 To 2030

            newRowLOOKUP = dtLookup.NewRow
            newRowLOOKUP("DD") = ID.ToString
            newRowLOOKUP("Naziv") = ID.ToString
            dtLookup.Rows.Add(newRowLOOKUP)

        Next

        cboGodina.Properties.DataSource = dtLookup
        cboGodina.Properties.ValueMember = "DD"
        cboGodina.Properties.DisplayMember = "Naziv"
        Dim col1 As New LookUpColumnInfo("Naziv", "", 160)
        cboGodina.Properties.Columns.Add(col1)
        cboGodina.EditValue = Year(Now).ToString

        dtLookup.Dispose()

    End Sub

    Private Sub PopulateCBOMjesec()

        Dim dtLookup As New DataTable
        Dim newRowLOOKUP As DataRow
        dtLookup.Columns.Add("DD", Type.GetType("System.String"))
        dtLookup.Columns.Add("Naziv", Type.GetType("System.String"))

        Dim ID As Integer

        For ID = 1 To 12

            newRowLOOKUP = dtLookup.NewRow
            newRowLOOKUP("DD") = ID.ToString
            newRowLOOKUP("Naziv") = ID.ToString
            dtLookup.Rows.Add(newRowLOOKUP)

        Next

        cboMjesec.Properties.DataSource = dtLookup
        cboMjesec.Properties.ValueMember = "DD"
        cboMjesec.Properties.DisplayMember = "Naziv"
        Dim col1 As New LookUpColumnInfo("Naziv", "", 160)
        cboMjesec.Properties.Columns.Add(col1)
        cboMjesec.EditValue = Month(Now).ToString

        dtLookup.Dispose()

    End Sub

    Private Sub PopulateCBOSkladista()

        Dim DtLookup As New DataTable

        ' When the returned table has rows, the first row's SKL_ID is preselected below. When it
        ' has none, EditValue stays empty and PopulateFAZ stops without querying.
        DtLookup = classSklad.PopulateLookupSklad(0, -1)

        cboSkladiste.Properties.DataSource = DtLookup.DefaultView
        cboSkladiste.Properties.DisplayMember = "SKL_NAZIV"
        cboSkladiste.Properties.ValueMember = "SKL_ID"
        Dim colSKLAID As New LookUpColumnInfo("SKL_ID", "", 60)
        cboSkladiste.Properties.Columns.Add(colSKLAID)
        Dim colSKLANAZ As New LookUpColumnInfo("SKL_NAZIV", "", 160)
        cboSkladiste.Properties.Columns.Add(colSKLANAZ)

        If DtLookup.Rows.Count > 0 Then
            cboSkladiste.EditValue = DtLookup.Rows(0).Item("SKL_ID")
        End If

        DtLookup.Dispose()

    End Sub

#End Region

#Region "PopulateGrid"

    Private Sub PopulateFAZ()

        Dim tblFAZ As New DataTable
        Dim idSKLAD As Integer = 0
        Dim idGodina As Integer = CInt(cboGodina.EditValue)
        Dim idMjesec As Integer = CInt(cboMjesec.EditValue)
        ' A failed conversion of an empty or non-numeric warehouse value becomes 0. The method
        ' then exits and leaves the document grid with whatever it held before.
        Try
            idSKLAD = CInt(cboSkladiste.EditValue)
        Catch
            idSKLAD = 0
        End Try

        If idSKLAD = 0 Then Exit Sub

        ' Documents are fetched for the warehouse, year and month chosen in the three combos.
        tblFAZ = classROK.PopulateFAZ(idSKLAD, idGodina, idMjesec)

        ' Rebinding can move the focused row and raise FocusedRowChanged. Callers hold isLoading
        ' and call PopulateSTA themselves afterwards.
        GCFAZ.DataSource = tblFAZ
        tblFAZ.Dispose()

    End Sub

    Private Sub PopulateSTA()

        Dim tblSTA As New DataTable
        Dim idFAZ As Integer = 0

        Try
            ' An empty or non-numeric document id becomes 0 here, which clears the item grid
            ' below.
            idFAZ = CInt(GVFAZ.GetFocusedRowCellValue(colFAZID))
        Catch
            idFAZ = 0
        End Try

        ' No focused document, including an empty document grid, clears the item grid.
        If idFAZ <= 0 Then GCSTA.DataSource = Nothing : Exit Sub

        ' Items are fetched only for the focused document's id.
        tblSTA = classROK.PopulateSTA(idFAZ)

        GCSTA.DataSource = tblSTA
        tblSTA.Dispose()

    End Sub

#End Region

#Region "Opcije Comboboxa"

    Private Sub PopulateComboOpcije()

        Dim dtOpcije As New DataTable("Opcije")
        Dim newRowOPC As DataRow

        ' The handler compares EditValue.ToString with "0", "1" and "2", so the Int16 key type
        ' plays no part in the choice.
        dtOpcije.Columns.Add("ID", Type.GetType("System.Int16"))
        dtOpcije.Columns.Add("Naziv", Type.GetType("System.String"))

        newRowOPC = dtOpcije.NewRow
        newRowOPC("ID") = 0
        newRowOPC("Naziv") = LR(61, -1) '"Sacuvaj Postavke"
        dtOpcije.Rows.Add(newRowOPC)

        newRowOPC = dtOpcije.NewRow
        newRowOPC("ID") = 1
        newRowOPC("Naziv") = LR(62, -1) '"Resetuj Postavke"
        dtOpcije.Rows.Add(newRowOPC)

        newRowOPC = dtOpcije.NewRow
        newRowOPC("ID") = 2
        newRowOPC("Naziv") = "Globalna promjena Rokova..."
        dtOpcije.Rows.Add(newRowOPC)

        cboOpcije.Properties.DataSource = dtOpcije
        cboOpcije.Properties.DisplayMember = "Naziv"
        cboOpcije.Properties.ValueMember = "ID"

        Dim col1 As New LookUpColumnInfo("Naziv", "Naziv", 60)
        cboOpcije.Properties.Columns.Add(col1)

    End Sub

    Private Sub cboOpcije_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboOpcije.EditValueChanged
        If isLoading = True Then Exit Sub
        If cboOpcije.EditValue Is Nothing Then Exit Sub

        ' "0" saves the window settings, "1" deletes putDoXML and closes the form, and "2" opens
        ' the bulk change form.
        Select Case cboOpcije.EditValue.ToString
        Case "0"
            SaveUserSettings()
        Case "1"
            DeleteUserSettings()
        Case "2"
            GlobalnaPromjenaRokova()
        End Select

        ' Clearing the value fires this handler again, where it exits on the Nothing check. This
        ' lets the same option be picked twice in a row.
        cboOpcije.EditValue = Nothing

    End Sub

    Private Sub GlobalnaPromjenaRokova()

        Try
            ' Any open KnjigaRokovaProjena is closed first, with errors ignored, before it gets
            ' the refresh callback and this form as owner.
            KnjigaRokovaProjena.Close()
        Catch
        End Try

        KnjigaRokovaProjena.myCallback = New RefreshDelegat(AddressOf RefreshCallBack)
        KnjigaRokovaProjena.Owner = Me
        KnjigaRokovaProjena.Show()

    End Sub

    ''' <summary>
    ''' Only the item grid is reloaded after the bulk change; the document grid and its focus stay
    ''' as they are.
    ''' </summary>
    Private Sub RefreshCallBack()
        PopulateSTA()
    End Sub

    Private Sub LoadUserSettings()

        Try
            ' Keys have the form "UserID|FormName|Setting". A missing or invalid entry throws, and
            ' the empty Catch keeps whatever was applied before the failure, so a bad Size entry
            ' still leaves StartPosition set.
            Me.StartPosition = CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1)
            Me.ClientSize = New System.Drawing.Size(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2))
            Me.Location = New System.Drawing.Point(CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1), CInt(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2))
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Writes the three entries under the same keys that LoadUserSettings reads. Size uses Value1
    ''' for width and Value2 for height.
    ''' </summary>
    Private Sub SaveUserSettings()

        Dim aSetting As classUserSettings

        aSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        aSetting.SettingName = "Size"
        aSetting.Value1 = Me.ClientSize.Width
        aSetting.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(aSetting, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        aSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        aSetting.SettingName = "Location"
        aSetting.Value1 = Me.Location.X
        aSetting.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(aSetting, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        aSetting = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        aSetting.SettingName = "StartUp"
        ' StartUp is saved as 0, which is FormStartPosition.Manual, so the saved Location is used
        ' on the next load.
        aSetting.Value1 = 0
        aSetting.Value2 = 0
        GetUser.UserSettings.Save(aSetting, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")


    End Sub

    Private Sub DeleteUserSettings()
        ' Does nothing when the file is absent. It deletes the file and closes the form only when
        ' the file exists, and it does not touch GetUser.UserSettings.
        If System.IO.File.Exists(putDoXML) Then System.IO.File.Delete(putDoXML) : Me.Close()
    End Sub

#End Region

#Region "Eventi CBO polja"

    ''' <summary>
    ''' Changing warehouse, year or month refills the documents and then the items for the newly
    ''' focused document, with isLoading held so focus changes made by the rebind are ignored.
    ''' </summary>
    Private Sub cboSkladiste_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboSkladiste.EditValueChanged
        If isLoading = True Then Exit Sub
        isLoading = True
        PopulateFAZ()
        PopulateSTA()
        isLoading = False
    End Sub

    Private Sub cboGodina_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboGodina.EditValueChanged
        If isLoading = True Then Exit Sub
        isLoading = True
        PopulateFAZ()
        PopulateSTA()
        isLoading = False
    End Sub

    Private Sub cboMjesec_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cboMjesec.EditValueChanged
        If isLoading = True Then Exit Sub
        isLoading = True
        PopulateFAZ()
        PopulateSTA()
        isLoading = False
    End Sub

    ''' <summary>
    ''' A document focus change by the user reloads only the items; focus changes during other
    ''' reloads are skipped through isLoading.
    ''' </summary>
    Private Sub GVFAZ_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVFAZ.FocusedRowChanged
        If isLoading = True Then Exit Sub
        isLoading = True
        PopulateSTA()
        isLoading = False
    End Sub

#End Region

#Region "Opcije Dugmadi"

    Private Sub cmdModify_Click(sender As Object, e As EventArgs) Handles cmdModify.Click
        Izmjeni()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnKretanje_Click(sender As System.Object, e As System.EventArgs) Handles btnKretanje.Click
        KretanjeRokova()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Printaj()
    End Sub

#End Region

#Region "Opcije GridovaStavki"

#Region "GVItems"
    Private Sub GVSTA_KeyDown(sender As Object, e As KeyEventArgs) Handles GVSTA.KeyDown

        Select Case e.KeyCode

            Case Keys.Enter
                'Otvaram ponovo dokument. Popunjava GridZagLager

                Izmjeni()

        End Select

    End Sub

    Private Sub GVSTA_RowClick(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GVSTA.RowClick

        ' Only a left double-click, or more clicks, on a data row opens the editor.
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            'Ovo include i Header area, jer moze i tu biti azuriran jedan red - kad je DataEntry
            If e.RowHandle < 0 Then Exit Sub
            Izmjeni()

        End If

    End Sub

    Private Sub Izmjeni()

        ' Editing goes ahead only when the focused item has an id above 0. Otherwise, such as with
        ' an empty item grid, nothing opens.
        Dim idSTA As Integer = 0
        Dim rok As String = ""

        Try
            idSTA = CInt(GVSTA.GetFocusedRowCellValue(colSTAID))
        Catch
            idSTA = 0
        End Try

        If idSTA > 0 Then

            Dim Tip As String = ""
            ' The caption joins document, date, item code and name. For example, document "15",
            ' code "A1" and name "Milk" give "15 (date) A1 - Milk".
            Tip = Tip & GVFAZ.GetFocusedRowCellValue(colFAZDOK) & " (" _
                  & GVFAZ.GetFocusedRowCellValue(colFAZDATDOK) _
                  & ") " & GVSTA.GetFocusedRowCellValue(colSTASIFRA) & " - "
            Tip = Tip & GVSTA.GetFocusedRowCellValue(colSTANAZIV)

            Dim KnjigaRokovaSingleForm As New KnjigaRokovaSingle

            KnjigaRokovaSingleForm.myID = idSTA
            KnjigaRokovaSingleForm.myZagID = CInt(GVFAZ.GetFocusedRowCellValue(colFAZID))
            KnjigaRokovaSingleForm.myVD = CShort(GVFAZ.GetFocusedRowCellValue(colFAZVDID))
            KnjigaRokovaSingleForm.mySifra = CStr(GVSTA.GetFocusedRowCellValue(colSTASIFRA))
            KnjigaRokovaSingleForm.mySerBr = ""
            KnjigaRokovaSingleForm.mySklad = CShort(cboSkladiste.EditValue)
            KnjigaRokovaSingleForm.myDok = CStr(GVFAZ.GetFocusedRowCellValue(colFAZDOK))
            KnjigaRokovaSingleForm.myDatDok = CDate(GVFAZ.GetFocusedRowCellValue(colFAZDATDOK))
            KnjigaRokovaSingleForm.MyUlaz = CDec(GVSTA.GetFocusedRowCellValue(colSTAULAZ))
            KnjigaRokovaSingleForm.MyIzlaz = CDec(GVSTA.GetFocusedRowCellValue(colStAIZLAZ))

            ' Only a value that parses as a date is passed to the editor. An empty value, or one
            ' such as "abc", is sent as "".
            rok = NullToPrazno(GVSTA.GetFocusedRowCellValue(colSTAROK))

            If rok = "" Then
                KnjigaRokovaSingleForm.MyROK = ""
            Else
                If Not IsDate(rok) Then
                    KnjigaRokovaSingleForm.MyROK = ""
                Else
                    KnjigaRokovaSingleForm.MyROK = rok
                End If
            End If
            KnjigaRokovaSingleForm.myTip = Tip

            ' The editor is shown without blocking. When it reports a new date, it calls
            ' RokCallBack with the item id.
            KnjigaRokovaSingleForm.SetRokCallBack = New RokSingleDelegat(AddressOf RokCallBack)
            KnjigaRokovaSingleForm.Owner = Me
            KnjigaRokovaSingleForm.Show()

        End If

    End Sub

    ''' <summary>
    ''' The date goes into the item row whose id matches STAID.
    ''' </summary>
    Private Sub RokCallBack(ByVal STAID As Integer, ByVal ROK As String)
        ' Searches the rows of the view in order, updates the first one whose id matches and
        ' stops. If no row matches, nothing changes, and errors are ignored.
        Try
            For i = 0 To GVSTA.RowCount - 1
                If NullToNula(GVSTA.GetRowCellValue(i, colSTAID)) = STAID Then GVSTA.SetRowCellValue(i, colSTAROK, ROK) : Exit For
            Next
        Catch
        End Try

    End Sub

    Private Sub Printaj()

        ' The header gets three strings: the program title with the firm name, the form title with
        ' the focused document, and the document type.
        Dim logo As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim izvj As String = Me.Text & " " & GVFAZ.GetFocusedRowCellValue(colFAZDOK)
        Dim dokum As String = CStr(GVFAZ.GetFocusedRowCellValue(colFAZVD))

        Dim link As String = My.Application.Info.Copyright
        ' "[Page # of Pages #]" is the DevExpress page-number placeholder, filled in when the
        ' document is built.
        Dim strana As String = "[Page # of Pages #]"
        ' Shows first name plus surname initial; for example Ime "Ana" and Prezime "Kovac" give
        ' "Ana K. ". The current date and time are added when the firm's DatumNaDokumentima is
        ' set.
        Dim USER As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima Then
            USER = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            USER = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim phf As DevExpress.XtraPrinting.PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)

        ' Both areas are cleared first so that printing again doesn't add a second set of strings
        ' to the ones kept from the last print.
        phf.Header.Content.Clear()
        phf.Footer.Content.Clear()

        'Header
        phf.Header.Content.AddRange(New String() {logo, izvj, dokum})

        phf.Footer.Content.AddRange(New String() {link, strana, USER})

        ' The document is built again on each print, so the preview shows the grids as they are
        ' now.
        PrintableComponentLink1.CreateDocument()

        Me.PrintableComponentLink1.ShowRibbonPreview(LookAndFeel)

    End Sub

#End Region

    Private Sub KretanjeRokova()

        Dim sifra As String = ""

        Try
            ' Uses the focused item's code, or "" when no item is focused, and opens
            ' KnjigaRokovaKretanje with it.
            sifra = CStr(GVSTA.GetFocusedRowCellValue(colSTASIFRA))
        Catch
            sifra = ""
        End Try

        Dim frm As New KnjigaRokovaKretanje
        frm.mySifra = sifra
        frm.Owner = Me
        frm.Show()

    End Sub

#End Region

    Private Sub cmdDnevnaKontrola_Click(sender As System.Object, e As System.EventArgs) Handles cmdDnevnaKontrola.Click

        ' Opens DnevnaKontrolaRokova without blocking, owned by this form, with nothing passed to
        ' it.
        Dim frmDK As New DnevnaKontrolaRokova
        frmDK.Owner = Me
        frmDK.Show()

    End Sub
End Class
