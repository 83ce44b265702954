' Handles the grid context-menu commands of the form. It acts on whatever rows are focused in the
' header grid (GCZag/GVZag) and the item grid (GVSta) at the moment of the click. The document
' commands attach or remove a file for the focused header row, writing the stored name to
' colRMZ_DDC and a file-type number to colDOCFLAG. Most other commands call Servisi with a numeric
' code, which opens an MDI child form or runs a server routine for that row. cm_newTemp passes
' UploadIztempCallback to an upload dialog, which later calls it back with the row ID and the new
' file name.
Imports System.IO
Imports DevExpress.XtraReports
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting

Partial Public Class RadniNalogForm
    Inherits DevExpress.XtraEditors.XtraForm

    'DOKUMENTI
    Private Sub cm_new_Click(sender As Object, e As EventArgs) Handles cm_new.Click
        ' The view is whichever view of GCZag has focus, so the row read and written below belongs
        ' to that view rather than necessarily to GVZag.
        Dim currView As DevExpress.XtraGrid.Views.Base.ColumnView = GCZag.FocusedView
        Dim ID As Integer = currView.GetRowCellValue(currView.FocusedRowHandle, colRMZ_ID)
        Dim NazivImportiranogDokumenta = String.Empty
        Dim Vezna As String = String.Empty

        ' An ID of 0 means the focused row has no saved identity to attach a document to, so
        ' nothing is browsed.
        If ID = 0 Then Exit Sub

        ' The link label combines the text from LR with the row's document number and its date in
        ' parentheses, and is passed to the document manager with the ID.
        Vezna = LR(381, -1) & ": " & currView.GetRowCellValue(currView.FocusedRowHandle, colRMZ_DOK) & " (" & currView.GetRowCellValue(currView.FocusedRowHandle, colRMZ_DATDOK) & ")"

        NazivImportiranogDokumenta = classDocumentManager.Browse(2, ID, Vezna)

        ' An empty or whitespace result ends the command, as does a result with the "ERROR:"
        ' prefix, so the row is left unchanged in both cases.
        If String.IsNullOrWhiteSpace(NazivImportiranogDokumenta) Then
            Exit Sub
        ElseIf NazivImportiranogDokumenta.StartsWith("ERROR:") Then
            Exit Sub
        End If

        ' The result may carry several "|"-separated parts, and only the first is used as the file
        ' name. For example, "a.pdf|x" gives "a.pdf", sets flag 4 and stores "a.pdf" in
        ' colRMZ_DDC.
        Dim namesImportiranogDokumenta() As String = NazivImportiranogDokumenta.Split(CChar("|"))

        ' The extension is matched in lower case, so ".PDF" gets flag 4; ".jpeg" falls through
        ' to flag 5.
        Select Case LCase(System.IO.Path.GetExtension(namesImportiranogDokumenta(0).ToString))
            ' This extension-to-flag table is repeated in UploadIztempCallback, so a change here
            ' must be made there too for both upload paths to agree.
            Case ".doc", ".docx" : currView.SetFocusedRowCellValue(colDOCFLAG, 6)
            Case ".xls", ".xlsx" : currView.SetFocusedRowCellValue(colDOCFLAG, 2)
            Case ".pdf" : currView.SetFocusedRowCellValue(colDOCFLAG, 4)
            Case ".jpg", ".png" : currView.SetFocusedRowCellValue(colDOCFLAG, 3)
            Case ".zip", ".rar" : currView.SetFocusedRowCellValue(colDOCFLAG, 7)
            Case Else : currView.SetFocusedRowCellValue(colDOCFLAG, 5)
        End Select

        ' The stored name is the first part only, without any text after "|".
        currView.SetFocusedRowCellValue(colRMZ_DDC, namesImportiranogDokumenta(0).ToString)
    End Sub
    Private Sub cm_newTemp_Click(sender As Object, e As EventArgs) Handles cm_NewTemp.Click
        Dim currView As DevExpress.XtraGrid.Views.Base.ColumnView = GCZag.FocusedView
        Dim ID As Integer = currView.GetRowCellValue(currView.FocusedRowHandle, colRMZ_ID)
        ' The description is built from the row's document number, its date and the document-kind
        ' label. It becomes the dialog's proposed description.
        Dim NazivImportiranogDokumenta As String = "D: " & currView.GetRowCellValue(currView.FocusedRowHandle, colRMZ_DOK) & " " & currView.GetRowCellValue(currView.FocusedRowHandle, colRMZ_DATDOK) & " (" & VrstaDokumentaRes.RadniNalog & ")"
        Dim Vezna As String = String.Empty

        If ID = 0 Then Exit Sub

        ' The hourglass is turned on before the modal dialog opens.
        SetHourGlass(True)

        Dim frm As New DocManUploadTempForm
        frm.NoviOpis = NazivImportiranogDokumenta
        frm.Vrsta = 2
        frm.DocID = ID
        ' The dialog does not write to the grid itself. It reports the uploaded file through this
        ' delegate, which finds the row again by ID.
        frm.SetDocCallback = New SetPartnerDelegat(AddressOf UploadIztempCallback)
        ' ShowDialog blocks until the dialog closes, so Dispose runs only after any callback has
        ' been made.
        frm.ShowDialog()
        frm.Dispose()

    End Sub
    ''' <summary>
    ''' Receives the row ID as text and the new file name from the upload dialog. It finds the
    ''' matching GVZag row by that ID and sets the same file-type flag that cm_new uses. Unlike
    ''' cm_new, it stores NoviDoc whole, without splitting on "|".
    ''' </summary>
    Friend Sub UploadIztempCallback(zaID As String, NoviDoc As String)

        ' LocateByValue searches from row 0 for the ID and returns a negative handle when no row
        ' matches. CInt throws if zaID is not numeric.
        Dim intID As Integer = Me.GVZag.LocateByValue(0, Me.colRMZ_ID, CInt(zaID))
        Dim Extension As String = System.IO.Path.GetExtension(NoviDoc)

        ' When the row is no longer in the grid, for example after a filter or reload, the
        ' callback changes nothing.
        If intID >= 0 Then
            Select Case LCase(Extension)
                Case ".doc", ".docx" : GVZag.SetRowCellValue(intID, Me.colDOCFLAG, 6)
                Case ".xls", ".xlsx" : GVZag.SetRowCellValue(intID, Me.colDOCFLAG, 2)
                Case ".pdf" : GVZag.SetRowCellValue(intID, Me.colDOCFLAG, 4)
                Case ".jpg", ".png" : GVZag.SetRowCellValue(intID, Me.colDOCFLAG, 3)
                Case ".zip", ".rar" : GVZag.SetRowCellValue(intID, Me.colDOCFLAG, 7)
                Case Else : GVZag.SetRowCellValue(intID, Me.colDOCFLAG, 5)
            End Select

            GVZag.SetRowCellValue(intID, Me.colRMZ_DDC, NoviDoc)
        End If

    End Sub
    Private Sub cm_brisi_Click(sender As Object, e As EventArgs) Handles cm_Brisi.Click
        Dim currView As DevExpress.XtraGrid.Views.Base.ColumnView = GCZag.FocusedView
        ' The stored name is expected to hold two parts separated by the first "/". Before "/" is
        ' the value passed as OBR, and after it is the value passed as Datum, so "7/x" gives OBR
        ' "7" and Datum "x".
        Dim nazivDokumenta As String = currView.GetRowCellValue(currView.FocusedRowHandle, colRMZ_DDC)
        Dim OBR As String
        Dim Datum As String
        Dim Indexer As Integer

        ' A row without a stored document has nothing to delete.
        If String.IsNullOrWhiteSpace(nazivDokumenta) Then Exit Sub

        Indexer = nazivDokumenta.IndexOf("/")
        OBR = nazivDokumenta.Substring(0, Indexer)
        Datum = nazivDokumenta.Substring(Indexer + 1)

        nazivDokumenta = String.Empty
        nazivDokumenta = classDocumentManager.DeleteDocument(OBR, Datum)
        ' An empty reply from DeleteDocument is treated as success. Only then are the name and the
        ' flag cleared to empty and 0. Any other reply leaves the row as it was.
        If String.IsNullOrWhiteSpace(nazivDokumenta) Then
            currView.SetRowCellValue(currView.FocusedRowHandle, colRMZ_DDC, String.Empty)
            currView.SetRowCellValue(currView.FocusedRowHandle, colDOCFLAG, 0)
        End If
    End Sub

    'POMOCNE TABELE
    Private Sub cm_SerBr_Click(sender As Object, e As EventArgs) Handles cm_SerBr.Click
        ' Each menu item maps to one Servisi code. The code selects the form type and whether
        ' header or item values are passed.
        Call Servisi(1)
    End Sub
    Private Sub cm_Lokacije_Click(sender As Object, e As EventArgs) Handles cm_Lokacije.Click
        Call Servisi(2)
    End Sub
    Private Sub cm_PregledPomocneEvidencije_Click(sender As Object, e As EventArgs) Handles cm_PregledPomocneEvidencije.Click
        Call Servisi(6)
    End Sub

    'STAVKE
    Private Sub cm_SerBrStavke_Click(sender As Object, e As EventArgs) Handles cm_SerBrStavke.Click
        Call Servisi(3)
    End Sub
    Private Sub cm_lokacijeStavke_Click(sender As Object, e As EventArgs) Handles cm_lokacijeStavke.Click
        Call Servisi(4)
    End Sub
    Private Sub cm_UCDStavke_Click(sender As Object, e As EventArgs) Handles cm_UCDStavke.Click
        Call Servisi(5)
    End Sub

    'ROKOVI
    Private Sub cm_Rokovi_Click(sender As Object, e As EventArgs) Handles cm_Rokovi.Click
        Call Servisi(10)
    End Sub
    Private Sub cm_RokoviStavke_Click(sender As Object, e As EventArgs) Handles cm_RokoviStavke.Click
        Call Servisi(11)
    End Sub

    ''' <summary>
    ''' Splitting, adding and discharging are handled by other members of the class. These handlers
    ''' only forward the click.
    ''' </summary>
    Private Sub cm_CijepanjeRN_Click(sender As Object, e As EventArgs) Handles cm_CijepanjeRN.Click
        CijepanjeNaloga()
    End Sub
    Private Sub cm_DodavanjeNaimenovanja_Click(sender As Object, e As EventArgs) Handles cm_DodavanjeNaimenovanja.Click
        DodavanjeNaimenovanjaNaNalog()
    End Sub
    Private Sub cm_RazduzivanjeNaimenovanja_Click(sender As Object, e As EventArgs) Handles cm_RazduzivanjeNaimenovanja.Click
        RazduzivanjeNaimenovanjaNaloga()
    End Sub


    Private Sub cm_TKM_Click(sender As Object, e As EventArgs) Handles cm_TKM.Click
        Dim Rezultat As String
        Dim pocetnaVrijednost As String = ""
        ' The current value is offered as the default text when one exists, so the user edits it
        ' instead of retyping it.
        pocetnaVrijednost = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_TKM))
        If String.IsNullOrEmpty(pocetnaVrijednost) Then
            Rezultat = InputBox("Unesite broj TKM/TKV", "lorneTra-EDI", "")
        Else
            Rezultat = InputBox("Izmjenite postojeći broj TKM/TKV", "lorneTra-EDI", pocetnaVrijednost)
        End If

        ' InputBox returns an empty string on Cancel as well as on an empty entry. Either way
        ' nothing is written, so this command cannot clear an existing value.
        If Not String.IsNullOrEmpty(Rezultat) Then
            ' The same value is written twice, first under the row's parent ID (colRMZ_OTAC_ID)
            ' and then under its own ID. After that the grid cell is updated to match.
            Call classServisiRM.TKM_UpisNaPostojeciDokument(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID), Rezultat)
            Call classServisiRM.TKM_UpisNaPostojeciDokument(GVZag.GetFocusedRowCellValue(colRMZ_ID), Rezultat)
            GVZag.SetFocusedRowCellValue(colRMZ_TKM, Rezultat)
        End If
    End Sub

    'NABAVNA CIJENA MATERIJALA
    Private Sub cm_updateNC_jedna_Click(sender As Object, e As EventArgs) Handles cm_updateNC_jedna.Click
        ' False and True choose between updating one material and updating all of them, as the
        ' menu item names indicate. The work itself is done in UpdateNCMaterijala.
        UpdateNCMaterijala(False)
    End Sub
    Private Sub cm_updateNC_sve_Click(sender As Object, e As EventArgs) Handles cm_updateNC_sve.Click
        UpdateNCMaterijala(True)
    End Sub

    Private Sub cm_PopisDokumenata_Click(sender As Object, e As EventArgs) Handles cm_PopisDokumenata.Click
        Dim PageHeaderProducer As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim PageHeaderTitle As String = Me.Text
        Dim PageHeaderDocID As String = CStr(GVZag.GetFocusedRowCellValue(colRMZ_DOK))
        Dim PageFooterFirma As String = My.Application.Info.Copyright
        ' This is a DevExpress page-info placeholder that the printing system replaces with the
        ' page number and page count when the document is built.
        Dim PageFooterPageXofY As String = "[Page # of Pages #]"
        ' The first letter of the surname is taken as an initial; an empty surname gives none.
        Dim PageFooterPrintedBY As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        ' The print date and time are appended only when the company setting asks for dates on
        ' documents. The otherwise branch repeats the initial value.
        If GetFirma.DatumNaDokumentima = True Then
            PageFooterPrintedBY = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & CStr(Now)
        Else
            PageFooterPrintedBY = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim headerFooter As PageHeaderFooter = TryCast(PrintableComponentLink2.PageHeaderFooter, PageHeaderFooter)
        ' Both sections are cleared before new text is added, so repeated clicks do not pile up
        ' header or footer entries.
        headerFooter.Header.Content.Clear()
        headerFooter.Footer.Content.Clear()

        ' Each array holds three strings, which fill the left, centre and right parts of the
        ' header and footer in order.
        headerFooter.Header.Content.AddRange(New String() {PageHeaderProducer, PageHeaderTitle, PageHeaderDocID})
        headerFooter.Footer.Content.AddRange(New String() {PageFooterFirma, PageFooterPageXofY, PageFooterPrintedBY})
        ' The document is rebuilt after the header and footer change so that the preview shows the
        ' current row's document number and user.
        PrintableComponentLink2.CreateDocument()

        PrintableComponentLink2.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

    ''' <summary>
    ''' Dispatches a numeric command code for the focused rows. Header-level codes 1, 2 and 10 pass
    ''' colRMZ_OTAC_ID and colRMZ_SKLADISTE2 with an item ID of -1. Item-level codes 3, 4, 5 and 11
    ''' pass colRMZ_ID, colRMZ_SKLADISTE and the focused GVSta item ID. myTIP is 0 for codes 1 and
    ''' 3, 1 for 2 and 4, 2 for 5, and 3 for 10 and 11. Every code except 7 and 8 first requires
    ''' online mode.
    ''' </summary>
    Private Sub Servisi(Ulaz As Short)
        Dim OBJ As Form

        Select Case Ulaz
            Case 1  'UPIS NA ZAGLAVLJU
                If Not gOnlineOffLine = OnlineOffLine.OnLine Then
                    OpcijaNijeDostupnaUOffLine()
                    Exit Sub
                End If

                SetHourGlass(True)

                OBJ = New EvidencijaSerBrForm
                OBJ.MdiParent = Me.MdiParent
                CType(OBJ, EvidencijaSerBrForm).myTIP = 0
                CType(OBJ, EvidencijaSerBrForm).myStaID = -1
                CType(OBJ, EvidencijaSerBrForm).myZagID = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
                CType(OBJ, EvidencijaSerBrForm).myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
                CType(OBJ, EvidencijaSerBrForm).myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                CType(OBJ, EvidencijaSerBrForm).myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                CType(OBJ, EvidencijaSerBrForm).myVD = VrsteDokumenata.RadniNalog
                ' Show is non-modal, so the form opens as an MDI child of this form's parent and
                ' Servisi returns at once.
                OBJ.Show()

            Case 2  'UPIS NA ZAGLAVLJU
                If Not gOnlineOffLine = OnlineOffLine.OnLine Then
                    OpcijaNijeDostupnaUOffLine()
                    Exit Sub
                End If

                SetHourGlass(True)

                OBJ = New EvidencijaSerBrForm
                OBJ.MdiParent = Me.MdiParent
                CType(OBJ, EvidencijaSerBrForm).myTIP = 1
                CType(OBJ, EvidencijaSerBrForm).myStaID = -1
                CType(OBJ, EvidencijaSerBrForm).myZagID = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
                CType(OBJ, EvidencijaSerBrForm).myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
                CType(OBJ, EvidencijaSerBrForm).myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                CType(OBJ, EvidencijaSerBrForm).myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                CType(OBJ, EvidencijaSerBrForm).myVD = VrsteDokumenata.RadniNalog
                OBJ.Show()

            Case 3  'UPIS NA ZAGLAVLJU && NA STAVKI dokumenta
                If Not gOnlineOffLine = OnlineOffLine.OnLine Then
                    OpcijaNijeDostupnaUOffLine()
                    Exit Sub
                End If

                SetHourGlass(True)

                OBJ = New EvidencijaSerBrForm
                OBJ.MdiParent = Me.MdiParent
                CType(OBJ, EvidencijaSerBrForm).myTIP = 0
                ' The item ID comes from GVSta, while the other values come from the focused GVZag
                ' row, so both grids must have the intended rows focused.
                CType(OBJ, EvidencijaSerBrForm).myStaID = GVSta.GetFocusedRowCellValue(colRMS_ID)
                CType(OBJ, EvidencijaSerBrForm).myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)    '23.12.2016
                CType(OBJ, EvidencijaSerBrForm).myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                CType(OBJ, EvidencijaSerBrForm).myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                CType(OBJ, EvidencijaSerBrForm).myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                CType(OBJ, EvidencijaSerBrForm).myVD = VrsteDokumenata.RadniNalog
                OBJ.Show()

            Case 4  'UPIS NA ZAGLAVLJU && NA STAVKI dokumenta
                If Not gOnlineOffLine = OnlineOffLine.OnLine Then
                    OpcijaNijeDostupnaUOffLine()
                    Exit Sub
                End If

                SetHourGlass(True)

                OBJ = New EvidencijaSerBrForm
                OBJ.MdiParent = Me.MdiParent
                CType(OBJ, EvidencijaSerBrForm).myTIP = 1
                CType(OBJ, EvidencijaSerBrForm).myStaID = GVSta.GetFocusedRowCellValue(colRMS_ID)
                CType(OBJ, EvidencijaSerBrForm).myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)    '23.12.2016
                CType(OBJ, EvidencijaSerBrForm).myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                CType(OBJ, EvidencijaSerBrForm).myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                CType(OBJ, EvidencijaSerBrForm).myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                CType(OBJ, EvidencijaSerBrForm).myVD = VrsteDokumenata.RadniNalog
                OBJ.Show()

            Case 5  'SAMO ZA UCD
                If Not gOnlineOffLine = OnlineOffLine.OnLine Then
                    OpcijaNijeDostupnaUOffLine()
                    Exit Sub
                End If

                SetHourGlass(True)

                Dim frmUCD As New EvidencijaSerBrForm
                frmUCD.MdiParent = Me.MdiParent
                frmUCD.myTIP = 2
                frmUCD.myStaID = GVSta.GetFocusedRowCellValue(colRMS_ID)
                frmUCD.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                frmUCD.myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                frmUCD.myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                frmUCD.myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                ' Only this code also passes the contract or approval ID. It opens the form
                ' read-only when myPRIKAZ is 1.
                frmUCD.myUgovorOdobrenjeID = GVZag.GetFocusedRowCellValue(colRMZ_REAL_UGOVORID)

                frmUCD.myVD = VrsteDokumenata.RadniNalog
                If myPRIKAZ = 1 Then frmUCD.isReadOnly = True Else frmUCD.isReadOnly = False
                frmUCD.Show()

            Case 6  'PREGLED POMOCNE EVIDENCIJE
                If Not gOnlineOffLine = OnlineOffLine.OnLine Then
                    OpcijaNijeDostupnaUOffLine()
                    Exit Sub
                End If

                ' This form needs only the header ID and is opened without the hourglass.
                Dim frmPomocnaEvidencija As New ProvjeraPomEvidencijeForm
                frmPomocnaEvidencija.MdiParent = Me.MdiParent
                frmPomocnaEvidencija.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                frmPomocnaEvidencija.Show()

            Case 7  'SE EXPORT    
                ' Codes 7 and 8 differ only in the Boolean argument. Neither checks online mode.
                Call classServisiRM.Servis_ExportDeklaracija(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID), False, VrsteDokumenata.RadniNalog, GVZag.GetFocusedRowCellValue(colRMZ_TKM))

            Case 8  'UCD EXPORT
                Call classServisiRM.Servis_ExportDeklaracija(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID), True, VrsteDokumenata.RadniNalog, GVZag.GetFocusedRowCellValue(colRMZ_TKM))

            Case 9  'GENERISANJE ŠKARTA 
                If Not gOnlineOffLine = OnlineOffLine.OnLine Then
                    OpcijaNijeDostupnaUOffLine()
                    Exit Sub
                End If

                Dim strMsg As String = String.Empty

                ' Integer.MinValue and Integer.MinValue + 2 are the DevExpress handles for no
                ' focused row and for the auto-filter row, and neither is a real order row.
                If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = Integer.MinValue + 2 Then Exit Sub

                ' A value of -40 in colRMZ_ISPORUKA_NACIN marks that scrap has already been
                ' generated for this row, which is how the one-time rule is enforced in the grid.
                If GVZag.GetFocusedRowCellValue(colRMZ_ISPORUKA_NACIN) = -40 Then
                    WarningMessage("Za ovaj radni nalog već je ranije generiran škart.")
                    Exit Sub
                End If

                ShowYesNo("Ovaj servis će smanjiti količine materijala za unesene vrijednosti u šifrarniku materijala i potom preračunati vrijednost cijelog radnog naloga.", "Ovu opciju možete koristiti samo jednom na radnom nalogu i nepovratna je." & vbNewLine & "Da li želite nastaviti?", "lorneTra EDI", False)
                ' ShowYesNo reports its answer through the shared gYesNo value, which must be read
                ' right after the call.
                If gYesNo = ENUM_YES_NO.NO Then Exit Sub

                ' An empty reply means success, so the row is marked -40. A reply starting with
                ' "classServisiRM_" is neither shown nor marked. Any other reply is shown parsed
                ' in the notepad window, and the row is then marked unless the reply starts with
                ' "ERROR:". For example, "ERROR: x" is displayed and the row stays unmarked.
                strMsg = classServisiRM.RadniNalozi_GenerisanjeSkarta(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID))
                If Not String.IsNullOrEmpty(strMsg) Then
                    If Not strMsg.StartsWith("classServisiRM_") Then
                        Call MyNotePad(ParsirajCloudOdgovor(strMsg))
                        If strMsg.StartsWith("ERROR:") Then
                            Exit Sub
                        End If
                        GVZag.SetFocusedRowCellValue(colRMZ_ISPORUKA_NACIN, -40)
                    End If
                Else
                    GVZag.SetFocusedRowCellValue(colRMZ_ISPORUKA_NACIN, -40)
                    OKMessage("Gotovo!")
                End If

            Case 10  'UNOS ROKOVA USTEDE
                If Not gOnlineOffLine = OnlineOffLine.OnLine Then
                    OpcijaNijeDostupnaUOffLine()
                    Exit Sub
                End If

                SetHourGlass(True)
                OBJ = New EvidencijaSerBrForm
                OBJ.MdiParent = Me.MdiParent
                CType(OBJ, EvidencijaSerBrForm).myTIP = 3
                CType(OBJ, EvidencijaSerBrForm).myStaID = -1
                CType(OBJ, EvidencijaSerBrForm).myZagID = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
                CType(OBJ, EvidencijaSerBrForm).myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)
                CType(OBJ, EvidencijaSerBrForm).myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                CType(OBJ, EvidencijaSerBrForm).myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                CType(OBJ, EvidencijaSerBrForm).myVD = VrsteDokumenata.RadniNalog
                OBJ.Show()

            Case 11  'UNOS ROKOVA USTEDE
                If Not gOnlineOffLine = OnlineOffLine.OnLine Then
                    OpcijaNijeDostupnaUOffLine()
                    Exit Sub
                End If

                SetHourGlass(True)
                OBJ = New EvidencijaSerBrForm
                OBJ.MdiParent = Me.MdiParent
                ' Codes 10 and 11 use the same myTIP of 3. Code 11 differs by passing the focused
                ' item and the row's own ID and warehouse instead of the parent's.
                CType(OBJ, EvidencijaSerBrForm).myTIP = 3
                CType(OBJ, EvidencijaSerBrForm).myStaID = GVSta.GetFocusedRowCellValue(colRMS_ID)
                CType(OBJ, EvidencijaSerBrForm).myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)    '23.12.2016
                CType(OBJ, EvidencijaSerBrForm).myKonto = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                CType(OBJ, EvidencijaSerBrForm).myDok = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
                CType(OBJ, EvidencijaSerBrForm).myDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
                CType(OBJ, EvidencijaSerBrForm).myVD = VrsteDokumenata.RadniNalog
                OBJ.Show()
        End Select

    End Sub

End Class
