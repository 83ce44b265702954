' Members of GKDnevniForm that its other pieces use but none declares.
Imports System.IO

Partial Public Class GKDnevniForm

    ''' <summary>
    ''' Restores the grid layout saved in putDoXML and the window's size, place and start position
    ''' (keys "UserID|FormName|Setting"); a missing setting leaves the designer values.
    ''' </summary>
    Private Sub LoadUserSettings()
        If Not File.Exists(putDoXML) Then Exit Sub
        GCC.ForceInitialize()
        GView.RestoreLayoutFromXml(putDoXML)
        Try
            Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
            Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
            Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the entry screen for a new posting: 0 the journal entry (Prosireni: the extended
    ''' entry), 1 a cash-desk order, 2 an entry by a posting scheme, 3 continuing the current
    ''' order, 4 a real-estate entry, 5 the Galrania entry. Nothing is opened while an archived
    ''' year is shown.
    ''' </summary>
    Private Sub Novi(ByVal Vrsta As Short, ByVal Prosireni As Boolean)
        If myPRIKAZ = 1 Then
            Return
        End If

        Select Case Vrsta
            Case 1
                Dim fBL As New GKSingleBLForm
                fBL.MdiParent = Me.MdiParent
                fBL.Show()
            Case 2
                Dim fShema As New GKSingleShemaForm
                fShema.PopulateGKDnevniCallback = New PopulateGKDnevniDelegat(AddressOf PopulateTLV_GRID_Callback)
                fShema.BrojStavki = GView.RowCount
                fShema.IsNew = True
                fShema.NastavakNaloga = False
                fShema.MdiParent = Me.MdiParent
                fShema.Show()
            Case 4
                Dim fReal As New GKSingleReal
                fReal.PopulateGKDnevniCallback = New PopulateGKDnevniDelegat(AddressOf PopulateTLV_GRID_Callback)
                fReal.BrojStavki = GView.RowCount
                fReal.IsNew = True
                fReal.NastavakNaloga = False
                fReal.MdiParent = Me.MdiParent
                fReal.Show()
            Case 5
                Dim fGalrania As New GKSingleGalrania
                fGalrania.PopulateGKDnevniCallback = New PopulateGKDnevniDelegat(AddressOf PopulateTLV_GRID_Callback)
                fGalrania.BrojStavki = GView.RowCount
                fGalrania.IsNew = True
                fGalrania.NastavakNaloga = False
                fGalrania.MdiParent = Me.MdiParent
                fGalrania.Show()
            Case Else
                fGKSingle = New GKSingleForm
                fGKSingle.PopulateGKDnevniCallback = New PopulateGKDnevniDelegat(AddressOf PopulateTLV_GRID_Callback)
                fGKSingle.BrojStavki = GView.RowCount
                fGKSingle.IsNew = True
                fGKSingle.NastavakNaloga = (Vrsta = 3)
                fGKSingle.isGalraniaFlex = Prosireni
                fGKSingle.MdiParent = Me.MdiParent
                fGKSingle.Show()
        End Select
    End Sub

    ''' <summary>Opens the focused posting in the entry screen; nothing while an archived year is shown.</summary>
    Private Sub Izmjeni()
        If myPRIKAZ = 1 Then
            Return
        End If
        If GView.FocusedRowHandle < 0 Then Exit Sub

        fGKSingle = New GKSingleForm
        fGKSingle.PopulateGKDnevniCallback = New PopulateGKDnevniDelegat(AddressOf PopulateTLV_GRID_Callback)
        fGKSingle.BrojStavki = GView.RowCount
        fGKSingle.MojID = GView.GetRowCellValue(GView.FocusedRowHandle, colGKM_ID)
        fGKSingle.IsNew = False
        fGKSingle.NastavakNaloga = False
        fGKSingle.MdiParent = Me.MdiParent
        fGKSingle.Show()
    End Sub

    ''' <summary>
    ''' The services of the journal: 0 creating a posting scheme, 1 closing entries, 2 reposting,
    ''' 3 importing bank statements; each opens its own screen beside this one.
    ''' </summary>
    Private Sub Servisi(ByVal Vrsta As Short)
        Select Case Vrsta
            Case 0
                Dim fShema As New GKSchemeKnjizenjaForm
                fShema.MdiParent = Me.MdiParent
                fShema.Show()
            Case 1
                ' The closing-entries screen is not known (no screen of that name in the tree).
            Case 2
                Dim fPreknjizavanje As New GKPreknjizavanje
                fPreknjizavanje.MdiParent = Me.MdiParent
                fPreknjizavanje.Show()
            Case 3
                Dim fImport As New GKImportIzvoda
                fImport.MdiParent = Me.MdiParent
                fImport.Show()
        End Select
    End Sub

    ''' <summary>
    ''' The options of comboOpcije, in the order its SelectedIndexChanged handler is to follow: 0 the
    ''' CSV import (Import_CSV), 1 the mapped XLS import (Import_XLS), 2 the Excel import
    ''' (Import_XLSX), 3 the Diners import (ImportExportDiners), 4 the cash-desk XLS import
    ''' (Import_XLS_Blagajna); the imports this form has and no button reaches.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        For Each opcija As String In New String() {"Import CSV...", "Import XLS...", "Import Excel...", "Import Diners...", "Import XLS Blagajna..."}
            comboOpcije.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(opcija, comboOpcije.Properties.Items.Count, -1))
        Next
    End Sub

    ''' <summary>Runs the import chosen in comboOpcije (order as in PopulateComboOpcije); the index is reset under isLoading so the same one can be chosen again.</summary>
    Private Sub comboOpcije_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboOpcije.SelectedIndexChanged
        If isLoading Then Exit Sub
        Select Case comboOpcije.SelectedIndex
            Case 0
                Import_CSV()
            Case 1
                Import_XLS()
            Case 2
                Import_XLSX()
            Case 3
                ImportExportDiners()
            Case 4
                Import_XLS_Blagajna()
        End Select
        isLoading = True
        comboOpcije.SelectedIndex = -1
        isLoading = False
    End Sub

    ''' <summary>The selected orders of the tree as the reports take them: "'VN-NALOG-GODINA','...'".</summary>
    Private Function OdabraniNalozi() As String
        Dim lista As New List(Of String)
        For Each red As Integer In GViewTree.GetSelectedRows
            lista.Add("'" & NullToPrazno(GViewTree.GetRowCellValue(red, collLokalniID)) & "'")
        Next
        Return String.Join(",", lista)
    End Function

    Private Shared Sub Prikazi(ByVal Izvjestaj As DevExpress.XtraReports.UI.XtraReport, ByVal Direktno As Boolean)
        Dim rpt As New DevExpress.XtraReports.UI.ReportPrintTool(Izvjestaj, False)
        If Direktno Then
            rpt.Print()
        Else
            rpt.ShowRibbonPreview()
            rpt.PreviewRibbonForm.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' The prints of the journal: 0 (Print) and 1 (Obrasci, Detalji knjizenja) preview the selected
    ''' orders with their postings (GKNaloziReport, kind 1, as the order views print them), 6 (Ctrl+P)
    ''' prints them directly; 2 and 4 the cash-desk report of the focused order in the firm's
    ''' currency, without and with the contra accounts (GKBlagIzvjestaj); 3, 5, 7, 8 and 9, the
    ''' payment slips, preview the slip of the focused line (NalogBlagajne).
    ''' </summary>
    Private Sub Printaj(ByVal Nacin As Short)
        Select Case Nacin
            Case 0, 1, 6
                If GViewTree.SelectedRowsCount = 0 Then Exit Sub
                Prikazi(New GKNaloziReport(OdabraniNalozi(), 1), Nacin = 6)
            Case 2, 4
                If GViewTree.FocusedRowHandle < 0 Then Exit Sub
                Prikazi(New GKBlagIzvjestaj(NullToPrazno(GViewTree.GetFocusedRowCellValue(collGKM_VN)), NullToPrazno(GViewTree.GetFocusedRowCellValue(collGKM_NALOG)),
                                            CDate(GViewTree.GetFocusedRowCellValue(collGKM_DATNALOG)), GetFirma.DomVal, Nacin = 4), False)
            Case 3, 5, 7, 8, 9
                NalogBlagajne(False)
        End Select
    End Sub

    ''' <summary>The payment slip of the focused line; True prints it at once, False previews it.</summary>
    Private Sub Printaj_nalog_blagajni_Tekuci(ByVal Direktno As Boolean)
        NalogBlagajne(Direktno)
    End Sub

    ''' <summary>
    ''' The payment slip (RMPOSUplateReport, as Uplata kredita prints it from this grid) of the
    ''' focused line: its document, partner, description, date and the amount of whichever side it
    ''' is on.
    ''' </summary>
    Private Sub NalogBlagajne(ByVal Direktno As Boolean)
        If GView.FocusedRowHandle < 0 Then Exit Sub
        Dim iznos As Decimal = NullToNula(GView.GetFocusedRowCellValue(colGKM_DUGUJE)) + NullToNula(GView.GetFocusedRowCellValue(colGKM_POTRAZUJE))
        Dim datum As Date = CDate(GView.GetFocusedRowCellValue(colGKM_DATDOK))
        Dim partner As String = NullToPrazno(GView.GetFocusedRowCellValue(colPARTNER))
        Prikazi(New RMPOSUplateReport(NullToPrazno(GView.GetFocusedRowCellValue(colGKM_DOK)), datum, iznos, NullToPrazno(GView.GetFocusedRowCellValue(colGKM_PARTNER)), partner, partner,
                                      iznos, NullToPrazno(GView.GetFocusedRowCellValue(colGKM_OPIS)), datum, 0, True), Direktno)
    End Sub

    ''' <summary>
    ''' Posts the focused order through CloudGK Knjizi (the order as FIELD1 VN, FIELD2 number, FIELD3
    ''' date, as the posting form hands an order over), then reloads the tree and the lines and
    ''' refreshes the to-do list in the background. Refused offline, as in the fixed-assets journal.
    ''' </summary>
    Private Sub Knjizi()
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            WarningMessage(LR(2746, -1))
            Exit Sub
        End If
        If GView.RowCount = 0 OrElse Not btnKnjizi.Enabled OrElse GViewTree.FocusedRowHandle < 0 Then Exit Sub

        Dim poruka As String = String.Empty
        classGKDnevni.Knjizi_Single(CStr(GViewTree.GetFocusedRowCellValue(collGKM_VN)), CStr(GViewTree.GetFocusedRowCellValue(collGKM_NALOG)), CDate(GViewTree.GetFocusedRowCellValue(collGKM_DATNALOG)), True, poruka)
        If poruka <> "" Then
            ErrorMessage(poruka)
            Exit Sub
        End If
        PopulateTLV()
        PopulateGrid()
        Dim d As New ToDoDelegat(AddressOf OsvjeziToDo)
        d.BeginInvoke(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Deleting is refused in the archive view and, with a message, without journal rights (as the
    ''' editing buttons); otherwise the question names the single item (Opis) or asks about the
    ''' selection (resource PitanjeZaVise).
    ''' </summary>
    Private Function PotvrdiBrisanje(ByVal Broj As Integer, ByVal Opis As String, ByVal PitanjeZaVise As Integer) As Boolean
        If myPRIKAZ = 1 OrElse Broj = 0 Then Return False
        If GetUser.UserRights(gFirmaGUID).GK < 5 Then
            WarningMessage(LR(2404, -1))
            Return False
        End If
        ShowYesNo(If(Broj = 1, LR(2362, -1) & " " & Opis, LR(PitanjeZaVise, -1)), "", LR(21, -1), False)
        Return gYesNo <> ENUM_YES_NO.NO
    End Function

    ''' <summary>Deletes the selected orders of the tree (CloudGK BrisiNalog, from the journal) and reloads the tree and the lines.</summary>
    Private Sub BrisiNalog()
        Dim redovi() As Integer = GViewTree.GetSelectedRows
        If redovi.Length = 0 OrElse Not PotvrdiBrisanje(redovi.Length, NullToPrazno(GViewTree.GetRowCellValue(redovi(0), collGKM_VN)) & " - " & NullToPrazno(GViewTree.GetRowCellValue(redovi(0), collGKM_NALOG)), 1580) Then Exit Sub
        Pozovi(Prijavi(New CloudGK.CloudGKClient, "CloudGK"), Function(ws)
                                                                 Dim poruka As String = String.Empty
                                                                 For Each red As Integer In redovi
                                                                     ws.BrisiNalog(gFirmaGUID, NullToPrazno(GViewTree.GetRowCellValue(red, collGKM_VN)), NullToPrazno(GViewTree.GetRowCellValue(red, collGKM_NALOG)),
                                                                                   CShort(GViewTree.GetRowCellValue(red, collGKM_GODINA)), True, poruka)
                                                                     If Not String.IsNullOrWhiteSpace(poruka) Then Exit For
                                                                 Next
                                                                 Return poruka
                                                             End Function, "GKDnevniForm-BrisiNalog")
        PopulateTLV()
        PopulateGrid()
    End Sub

    ''' <summary>
    ''' Deletes the selected lines (CloudGK BrisiStavku, ids joined by commas; isDDC when one of them
    ''' has a document attached); the tree is reloaded when the order is left empty.
    ''' </summary>
    Private Sub BrisiStavku()
        Dim redovi() As Integer = GView.GetSelectedRows
        If redovi.Length = 0 OrElse Not PotvrdiBrisanje(redovi.Length, NullToPrazno(GView.GetRowCellValue(redovi(0), colGKM_KONTO)) & " - " & NullToPrazno(GView.GetRowCellValue(redovi(0), colGKM_OPIS)), 1469) Then Exit Sub
        Dim idovi As String = String.Join(",", redovi.Select(Function(red) NullToPrazno(GView.GetRowCellValue(red, colGKM_ID))))
        Dim saDokumentom As Boolean = redovi.Any(Function(red) NullToPrazno(GView.GetRowCellValue(red, colGKM_DDC)) <> String.Empty)
        If Not Pozovi(Prijavi(New CloudGK.CloudGKClient, "CloudGK"), Function(ws)
                                                                         Dim poruka As String = String.Empty
                                                                         ws.BrisiStavku(gFirmaGUID, idovi, saDokumentom, False, poruka)
                                                                         Return poruka
                                                                     End Function, "GKDnevniForm-BrisiStavku") Then Exit Sub
        PopulateGrid()
        If GView.RowCount = 0 Then PopulateTLV()
    End Sub

    ''' <summary>
    ''' Splits the focused line over the cost units (GKRasporedTroskovaForm): its id, the side its
    ''' amount is on, the amount, unit and account; the lines are reloaded when the split is saved.
    ''' </summary>
    Private Sub RasporedTroskova()
        If myPRIKAZ = 1 OrElse GView.FocusedRowHandle < 0 Then Exit Sub
        Dim duguje As Decimal = NullToNula(GView.GetFocusedRowCellValue(colGKM_DUGUJE))
        Using f As New GKRasporedTroskovaForm
            f.myID = CInt(GView.GetFocusedRowCellValue(colGKM_ID))
            f.myDP = If(duguje <> 0D, "D", "P")
            f.myIznos = If(duguje <> 0D, duguje, NullToNula(GView.GetFocusedRowCellValue(colGKM_POTRAZUJE)))
            f.myOBRJED = NullToPrazno(GView.GetFocusedRowCellValue(colGKM_OBRJED))
            f.myKonto = NullToPrazno(GView.GetFocusedRowCellValue(colGKM_KONTO))
            f.myCallBack = New RefreshDelegat(AddressOf PopulateGrid)
            f.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>The descriptions were changed on the service: the lines are reloaded.</summary>
    Private Sub PromjenaOpisaUpitnaCallBack()
        PopulateGrid()
    End Sub

    ''' <summary>
    ''' Moves an imported file into the OBRADJENO folder beside it, as the Syvoza import files its
    ''' documents; an older copy there is replaced, and a failed move leaves the file where it was.
    ''' </summary>
    Private Sub ObradiProcesiraniFajl(ByVal Fajl As String)
        Dim mapa As String = Path.Combine(Path.GetDirectoryName(Fajl), "OBRADJENO")
        Dim cilj As String = Path.Combine(mapa, Path.GetFileName(Fajl))
        Try
            Directory.CreateDirectory(mapa)
            If File.Exists(cilj) Then File.Delete(cilj)
            File.Move(Fajl, cilj)
        Catch
        End Try
    End Sub

End Class
