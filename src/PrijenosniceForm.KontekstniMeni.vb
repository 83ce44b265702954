' Manages the context menu of the GVZag header grid and the document and service actions it
' starts, and loads the cboKonto2 lookup on a background thread. PopulateComboBoxova runs the load
' asynchronously; PopulateLookupSkladistaNa fetches the data off the UI thread and marshals it
' back through Invoke for binding. The attached-document handlers keep colRMZ_DDC and colDOCFLAG
' of the row in step: attaching sets both, and deleting clears the id and resets the flag to 0.
' Other items edit TKM numbers, delete and repost a posting through the CloudGK service and
' Knjizi_Robno/Knjizi_Single, and refresh prices through CloudRMServisi4 before reloading the item
' grid.
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports LineWin.CloudRMServisi4

Partial Public Class PrijenosniceForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Multithreading delegati"

    Private Sub PopulateComboBoxova()

        ' BeginInvoke runs PopulateInicijalnoSviCombo on a thread-pool thread and passes the
        ' delegate itself as AsyncState, so the callback can recover it and call EndInvoke.
        Dim theDel As New ComboDelegat(AddressOf PopulateInicijalnoSviCombo)
        theDel.BeginInvoke(AddressOf HandleCallBackComboi, theDel)

    End Sub

    Private Sub PopulateInicijalnoSviCombo()

        PopulateLookupSkladistaNa()

    End Sub

    ''' <summary>
    ''' Runs on the worker thread when the load finishes; EndInvoke rethrows any exception from the
    ''' load, which is only written to Trace, so a failed load leaves the lookup unbound without
    ''' showing an error.
    ''' </summary>
    Private Sub HandleCallBackComboi(rezult As IAsyncResult)
        Dim theDel As ComboDelegat = CType(rezult.AsyncState, ComboDelegat)
        Try
            theDel.EndInvoke(rezult)
        Catch ex As Exception
            System.Diagnostics.Trace.WriteLine(ex.ToString)
        End Try
    End Sub


#End Region

#Region "Pomoćne procedure i funkcije"

    'DISPLAY DATA Delegat
    Private Sub DisplayDataDelegatComboSkladista(myDT As DataTable)

        ''popunjavanje naziva pored šifre zbog looupa-eventualna traženja
        Dim i As Integer
        ' Prefixes each name with its id so the lookup can also be searched by id, e.g. SKL_ID 3
        ' with SKL_NAZIV "Centralno" becomes "3-Centralno"; the value member stays the plain
        ' SKL_ID.
        For i = 0 To myDT.Rows.Count - 1
            myDT.Rows.Item(i).Item("SKL_NAZIV") = myDT.Rows.Item(i).Item("SKL_ID") & "-" & myDT.Rows.Item(i).Item("SKL_NAZIV")
        Next
        ' Marks the rewritten names as unchanged, so the table does not report these display edits
        ' as pending changes.
        myDT.AcceptChanges()

        ' Columns are cleared before the single display column is added, so calling this again
        ' does not stack duplicate columns.
        cboKonto2.Properties.Columns.Clear()
        cboKonto2.Properties.DataSource = myDT
        cboKonto2.Properties.ValueMember = "SKL_ID"
        cboKonto2.Properties.DisplayMember = "SKL_NAZIV"

        Dim colList As LookUpColumnInfo = New LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 200)
        cboKonto2.Properties.Columns.Add(colList)

        myDT.Dispose()

    End Sub
    Private Sub PopulateLookupSkladistaNa()
        Dim myDT As DataTable
        Dim theData As New DataDelegat(AddressOf DisplayDataDelegatComboSkladista)
        ' Runs on the background thread; Invoke then blocks until DisplayDataDelegatComboSkladista
        ' has bound the table on the UI thread, because the control may only be touched there.
        myDT = classSklad.PopulateLookupSklad(0, _Konto)
        Invoke(theData, New Object() {myDT})

    End Sub
#End Region

#Region "Upis preko Context Menu-a i ImageButtona"

    ''' <summary>
    ''' An empty colRMZ_DDC means the row has no attached document, so only the two attach items are
    ''' enabled; once a document exists only view and delete are, which keeps a second document from
    ''' being attached over the first.
    ''' </summary>
    Private Sub cm_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cm.Opening
        'da ne može upisati novi dokument na već postojeći
        If NullToPrazno(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DDC)) = "" Then
            cm_new.Enabled = True
            cm_view.Enabled = False
            cm_NewTemp.Enabled = True
            cm_Brisi.Enabled = False
        Else
            cm_new.Enabled = False
            cm_view.Enabled = True
            cm_NewTemp.Enabled = False
            cm_Brisi.Enabled = True
        End If
    End Sub

    Private Sub cm_view_Click(sender As Object, e As EventArgs) Handles cm_view.Click
        Dim myView As ColumnView
        myView = CType(GCZag.FocusedView, ColumnView)
        Dim docid As String = CStr(myView.GetRowCellValue(myView.FocusedRowHandle, colRMZ_DDC))

        ' A blank id means there is nothing to open, so the click is ignored.
        If Not String.IsNullOrWhiteSpace(docid) Then
            classDocumentManager.Open(docid)
        Else
            Exit Sub
        End If

    End Sub

    Private Sub cm_new_Click(sender As Object, e As EventArgs) Handles cm_new.Click

        Dim myView As ColumnView
        myView = CType(GCZag.FocusedView, ColumnView)

        ' A row whose RMZ_ID is 0 has no saved header yet and cannot own a document, so the
        ' handler leaves before any dialog is shown.
        Dim MatID As Integer = CInt(myView.GetRowCellValue(myView.FocusedRowHandle, colRMZ_ID))
        Dim DocID As String = String.Empty
        Dim Opis As String = String.Empty

        'da ne ide na dupli enter  
        If MatID = 0 Then
            Exit Sub
        End If

        Opis = LR(81) & ": " & myView.GetRowCellValue(myView.FocusedRowHandle, colRMZ_DOK) & " (" & myView.GetRowCellValue(myView.FocusedRowHandle, colRMZ_DATDOK) & ")"
        Select Case _vrstaDokumenta

            Case VrsteDokumenata.VeleprodajnePrijenosnice
            Case VrsteDokumenata.MaloprodajnePrijenosnice
            Case VrsteDokumenata.ProizvodnePrijenosnice
        End Select

        ' Browse returns an empty string when nothing was chosen, a string starting with "ERROR:"
        ' on failure, or a "|"-separated result whose first part is the stored document id.
        DocID = classDocumentManager.Browse(2, MatID, Opis) 'šalje djelomicni opis a sifra dokumenta je sifra materijala
        If String.IsNullOrWhiteSpace(DocID) Then                                                             'no document selected
            Exit Sub
        End If

        If DocID.StartsWith("ERROR:") Then
            Exit Sub
        End If

        Dim dijeloviDocID As String()
        dijeloviDocID = DocID.Split("|")
        ' The flag comes from the extension of the first part, compared in lower case: .doc/.docx
        ' 6, .xls/.xlsx 2, .pdf 4, .jpg/.png 3, .zip/.rar 7, anything else 5. For "scan.PDF|x",
        ' LCase gives ".pdf" and the flag is 4.
        Dim doctype As String = System.IO.Path.GetExtension(dijeloviDocID(0).ToString)
        Select Case LCase(doctype)


            Case ".doc", ".docx"
                myView.SetFocusedRowCellValue(colDOCFLAG, 6)
            Case ".xls", ".xlsx"
                myView.SetFocusedRowCellValue(colDOCFLAG, 2)
            Case ".pdf"
                myView.SetFocusedRowCellValue(colDOCFLAG, 4)
            Case ".jpg", ".png"
                myView.SetFocusedRowCellValue(colDOCFLAG, 3)
            Case ".zip", ".rar"
                myView.SetFocusedRowCellValue(colDOCFLAG, 7)
            Case Else
                myView.SetFocusedRowCellValue(colDOCFLAG, 5) 'other
        End Select
        ' The id is written after the flag, and once it is set cm_Opening switches the menu to
        ' view/delete for this row.
        myView.SetFocusedRowCellValue(colRMZ_DDC, dijeloviDocID(0).ToString)

    End Sub

    Private Sub cm_newTemp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cm_NewTemp.Click

        Dim myView As ColumnView
        myView = CType(GCZag.FocusedView, ColumnView)

        Dim MatID As Integer = CInt(myView.GetRowCellValue(myView.FocusedRowHandle, colRMZ_ID))


        Dim Opis As String = ""
        ' Builds the description from the row's document number, date and type name; for any type
        ' not listed here Opis stays empty.
        Select Case _vrstaDokumenta
            Case VrsteDokumenata.MaloprodajnePrijenosnice
                Opis = "D: " & myView.GetRowCellValue(myView.FocusedRowHandle, colRMZ_DOK) & " " &
                            myView.GetRowCellValue(myView.FocusedRowHandle, colRMZ_DATDOK) & " (" & VrstaDokumentaRes.MaloprodajnePrijenosnice & ")"
            Case VrsteDokumenata.ProizvodnePrijenosnice
                Opis = "D: " & myView.GetRowCellValue(myView.FocusedRowHandle, colRMZ_DOK) & " " &
                            myView.GetRowCellValue(myView.FocusedRowHandle, colRMZ_DATDOK) & " (" & VrstaDokumentaRes.ProizvodnePrijenosnice & ")"
            Case VrsteDokumenata.VeleprodajnePrijenosnice
                Opis = "D: " & myView.GetRowCellValue(myView.FocusedRowHandle, colRMZ_DOK) & " " &
                            myView.GetRowCellValue(myView.FocusedRowHandle, colRMZ_DATDOK) & " (" & VrstaDokumentaRes.VeleprodajnePrijenosnice & ")"
        End Select

        Dim DocID As String = String.Empty

        If MatID = 0 Then
            Exit Sub
        End If

        ' The Finally block disposes the dialog and restores the cursor even if ShowDialog throws,
        ' so the hourglass cannot stay on.
        SetHourGlass(True)

        Dim DocFrm As New DocManUploadTempForm
        DocFrm.NoviOpis = Opis
        DocFrm.Vrsta = 2
        DocFrm.DocID = MatID
        ' The dialog reports the uploaded document back through this callback, passing the RMZ_ID
        ' it was given in DocID.
        DocFrm.SetDocCallback = AddressOf UploadIztempCallback
        Try
            DocFrm.ShowDialog()
        Finally
            DocFrm.Dispose()
            SetHourGlass(False)
        End Try


    End Sub

    ''' <summary>
    ''' Called by DocManUploadTempForm after an upload; the target row is found again by its RMZ_ID
    ''' value because the grid may have been re-sorted or refreshed while the dialog was open.
    ''' </summary>
    Friend Sub UploadIztempCallback(zaID As String, NoviDoc As String)

        'ponovo se nađe u Gridu, indexi nisu nužno jednaki!
        Dim rFoc As Integer = GVZag.LocateByValue(0, colRMZ_ID, CInt(zaID))
        Dim doctype As String = System.IO.Path.GetExtension(NoviDoc)
        ' LocateByValue returns a negative handle when no row carries that RMZ_ID, and then
        ' nothing is written. The flag uses the same extension mapping as cm_new_Click.
        If rFoc >= 0 Then

            Select Case LCase(doctype)


                Case ".doc", ".docx"
                    GVZag.SetRowCellValue(rFoc, colDOCFLAG, 6)
                Case ".xls", ".xlsx"
                    GVZag.SetRowCellValue(rFoc, colDOCFLAG, 2)
                Case ".pdf"
                    GVZag.SetRowCellValue(rFoc, colDOCFLAG, 4)
                Case ".jpg", ".png"
                    GVZag.SetRowCellValue(rFoc, colDOCFLAG, 3)
                Case ".zip", ".rar"
                    GVZag.SetRowCellValue(rFoc, colDOCFLAG, 7)
                Case Else
                    GVZag.SetRowCellValue(rFoc, colDOCFLAG, 5) 'other
            End Select

            GVZag.SetRowCellValue(rFoc, colRMZ_DDC, NoviDoc)

        End If

    End Sub

    Private Sub cm_brisi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cm_Brisi.Click
        Dim myView As ColumnView = CType(GCZag.FocusedView, ColumnView)
        ' colRMZ_DDC holds "type/number", and it is split at the first slash: "2/123" gives vrsta
        ' "2" and docnum "123".
        Dim doc = CStr(myView.GetRowCellValue(myView.FocusedRowHandle, colRMZ_DDC))

        If Not String.IsNullOrWhiteSpace(doc) Then
            Dim docnum As String
            Dim vrsta As String

            Dim index As Integer = doc.IndexOf("/")

            vrsta = doc.Substring(0, index)
            docnum = doc.Substring(index + 1)
            doc = String.Empty
            doc = classDocumentManager.DeleteDocument(vrsta, docnum)
            ' DeleteDocument returns an empty string on success; only then are the id and the flag
            ' (0) cleared, so a failed delete leaves the row still showing its document.
            If String.IsNullOrWhiteSpace(doc) Then
                myView.SetRowCellValue(myView.FocusedRowHandle, colRMZ_DDC, String.Empty)
                myView.SetRowCellValue(myView.FocusedRowHandle, colDOCFLAG, 0)
            End If
        Else
            Exit Sub
        End If
    End Sub

#Region "Servisi"

    ''' <summary>
    ''' Each menu item calls Servisi with its own fixed index, 0 to 6.
    ''' </summary>
    Private Sub cm_SerBrStavke_Click(sender As Object, e As EventArgs) Handles cm_SerBrStavke.Click
        Servisi(0)
    End Sub

    Private Sub cm_Lokacije_Click(sender As Object, e As EventArgs)
        Servisi(1)
    End Sub

    Private Sub cm_lokacijeStavke_Click(sender As Object, e As EventArgs) Handles cm_LokacijeStavke.Click
        Servisi(2)
    End Sub

    Private Sub cm_UCDStavke_Click(sender As Object, e As EventArgs) Handles cm_UCDStavke.Click
        Servisi(3)
    End Sub
    Private Sub cm_RokoviStavke_Click(sender As Object, e As EventArgs) Handles cm_RokoviStavke.Click
        Servisi(4)
    End Sub
    Private Sub cm_RokoviFEFO_Click(sender As Object, e As EventArgs) Handles cm_RokoviFEFO.Click
        Servisi(5)
    End Sub
    Private Sub cm_RokoviNedostajuci_Click(sender As Object, e As EventArgs) Handles cm_RokoviNedostajuci.Click
        Servisi(6)
    End Sub

    Private Sub cm_TKMPolazno_Click(sender As Object, e As EventArgs) Handles cm_TKMPolazno.Click

        Dim tmpTKM As String
        Dim txtTKMPolazno As String = ""

        ' The current TKM number, if any, becomes the default text of the prompt so the user can
        ' edit it rather than retype it.
        txtTKMPolazno = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_TKM))
        If String.IsNullOrEmpty(txtTKMPolazno) Then
            tmpTKM = InputBox("Unesite broj TKM/TKV", "lorneTra-EDI", "") 'prvi je prompt drugi title!!!!!!
        Else
            tmpTKM = InputBox("Izmjenite postojeći broj TKM/TKV", "lorneTra-EDI", txtTKMPolazno) 'prvi je prompt drugi title!!!!!!
        End If

        ' InputBox returns an empty string on Cancel as well as on empty input, so both leave the
        ' stored number unchanged.
        If String.IsNullOrEmpty(tmpTKM) Then
            Exit Sub
        Else
            ' The number is saved on the server for this header's RMZ_ID first, and the grid cell
            ' is updated only after that call returns without throwing.
            classServisiRM.TKM_UpisNaPostojeciDokument(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), tmpTKM)
            GVZag.SetFocusedRowCellValue(colRMZ_TKM, tmpTKM)
        End If

    End Sub
    ''' <summary>
    ''' This number is stored on the parent document (RMZ_OTAC_ID) and shown in RMZ_TKM2, from
    ''' which the prompt's starting value is read.
    ''' </summary>
    Private Sub cm_TKM_Click(sender As Object, e As EventArgs) Handles cm_TKM.Click

        Dim tmpTKM As String
        Dim txtTKMPolazno As String = ""

        txtTKMPolazno = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_TKM2))

        If String.IsNullOrEmpty(txtTKMPolazno) Then
            tmpTKM = InputBox("Unesite broj TKM/TKV", "lorneTra-EDI", "") 'prvi je prompt drugi title!!!!!!
        Else
            tmpTKM = InputBox("Izmjenite postojeći broj TKM/TKV", "lorneTra-EDI", txtTKMPolazno) 'prvi je prompt drugi title!!!!!!
        End If

        ' As in cm_TKMPolazno_Click, Cancel or empty input stops here, before the server is
        ' called.
        If String.IsNullOrEmpty(tmpTKM) Then
            Exit Sub
        Else
            classServisiRM.TKM_UpisNaPostojeciDokument(CInt(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)), tmpTKM)
            GVZag.SetFocusedRowCellValue(colRMZ_TKM2, tmpTKM)
        End If

    End Sub


    Private Sub cm_KontrolaCijena_Click(sender As Object, e As EventArgs) Handles cm_KontrolaCijena.Click
        KontrolaCijenaIzvjestaj()
    End Sub


#End Region

#End Region

    Private Sub cm_Reknjizenje_Click(sender As Object, e As EventArgs) Handles cm_Reknjizenje.Click
        Dim mydate As Date
        Dim tmpNalog As String = ""
        Dim tmpVN As String = ""


        ' Any value that fails to convert, including a missing posting date, resets tmpVN, so the
        ' check below stops the reposting.
        Try
            tmpVN = GVZag.GetFocusedRowCellValue(colRMZ_VN)
            tmpNalog = GVZag.GetFocusedRowCellValue(colRMZ_NALOG)
            mydate = CDate(GVZag.GetFocusedRowCellValue(colPRZ_DATNALOG))
        Catch
            tmpVN = ""
        End Try

        If tmpVN = "" Then
            MsgBox("Nema Naloga")
            Exit Sub
        End If

        Dim tmpStatus As Integer = -1
        Try
            ' Only status 0 may be reposted; a null or non-numeric value becomes -1 and is
            ' rejected along with every other non-zero status.
            tmpStatus = CInt(GVZag.GetFocusedRowCellValue(colX))
        Catch
            tmpStatus = -1
        End Try

        If tmpStatus <> 0 Then
            MsgBox("Niste u pravom skladištu/prodavnici")
            Exit Sub
        End If

        Dim tmpOpis As String = String.Empty
        Dim tmp2 As String = String.Empty


        ' One-row table of the fields Knjizi_Robno reads: header id, document date, an empty
        ' partner and the warehouse.
        Dim dt As New DataTable("Knjzenje")
        dt.Columns.Add("ID", GetType(Integer))
        dt.Columns.Add("DATUM", GetType(Date))
        dt.Columns.Add("PARTNER", GetType(String)) 'dodano partner zbog kalkulacije
        dt.Columns.Add("SKLADISTE", GetType(Short)) 'dodano skladiste zbog mpc
        Dim dr As DataRow
        dr = dt.NewRow
        dr.Item("ID") = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        dr.Item("DATUM") = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
        dr.Item("PARTNER") = ""
        dr.Item("SKLADISTE") = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
        dt.Rows.Add(dr)

        Dim n As VrstaDokumentaRes
        Dim s As String = System.Enum.GetName(GetType(VrsteDokumenata), _vrstaDokumenta)
        ' Finds the VrstaDokumentaRes member whose name matches the current VrsteDokumenata name
        ' and uses its numeric value as the LR key for the posting text; with no match tmpOpis
        ' stays empty.
        For Each n In System.Enum.GetValues(GetType(VrstaDokumentaRes))
            If s = n.ToString Then
                tmpOpis = LR(CShort(n)) & " -"
                Exit For
            End If
        Next

        Dim client As New LineWin.CloudGK.CloudGKClient()
        client.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(
                Get_BL_Service_URI("CloudGK"))

        Dim stringResult As String = ""
        Try
            ' The existing posting is deleted first, for the year of the posting date; a non-empty
            ' stringResult is the service's error, and then nothing is reposted.
            Call client.BrisiNalog(gFirmaGUID, tmpVN, tmpNalog, CType(Year(mydate), Short), False, stringResult)
            client.Close()
            If stringResult <> "" Then
                WarningMessage(stringResult)
                Exit Sub
            End If
        Catch ex As Exception
            ' Abort rather than Close in the catch, because Close on a faulted WCF channel can
            ' throw again.
            client.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try


        'replace logic
        Dim OverwirteNalog As Boolean = True
        'reknjižavaj DokID, StatusFilter, ProknjiziFilter
        Dim NoviNalog As Boolean = False
        Dim Predracun As Boolean = False
        tmp2 = ""
        ' Reposts the goods posting over the same journal and number (OverwirteNalog True,
        ' NoviNalog False); any text returned in tmp2 is an error and stops before the general
        ' ledger step.
        classRMZag.Knjizi_Robno(dt, _vrstaDokumenta, tmpVN, tmpNalog, mydate, tmpOpis, OverwirteNalog, NoviNalog, Predracun, 0, tmp2)
        If Not String.IsNullOrEmpty(tmp2) Then
            MyNotePad(ParsirajCloudOdgovor(tmp2))
            Exit Sub
        Else
            ' ''zaglavlje 
            Dim dtZag As New DataTable
            Dim dczag As DataRow = dtZag.NewRow 'samo tip dokumenta je bitan u ovom slucaju
            dtZag.ImportRow(dczag)
            tmp2 = ""
            ' The general ledger posting runs only after the goods posting succeeded, again with
            ' an empty tmp2 meaning success.
            classGKDnevni.Knjizi_Single(tmpVN, tmpNalog, mydate, True, tmp2)
            If Not String.IsNullOrWhiteSpace(tmp2) Then
                ErrorMessage(tmp2) 'doesn't need any translation...
                Exit Sub
            Else
                MsgBox("Gotovo:" & tmpVN & " - " & tmpNalog & " (" & FormatDateTime(mydate, DateFormat.ShortDate) & ")")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Osvježenje cijena na maloprodaji ako je pogrešan datum napunjen
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub cm_osvjeziNC_Click(sender As Object, e As System.EventArgs) Handles cm_osvjeziNC.Click


        ' Int32.MinValue is the grid's invalid row handle; it and the auto-filter row both mean no
        ' real document is focused.
        If GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then
            WarningMessage(LR(175)) '"Niste odabrali niti jedno zaduženje")
            Exit Sub
        End If

        ' Prices may be refreshed only while cboGodina shows "Dnevnik" and the row's colX status
        ' is 0.
        If cboGodina.EditValue <> "Dnevnik" Then
            WarningMessage(LR(3159)) '"Možete ažurirati samo dnevnik")
            Exit Sub
        End If

        If GVZag.GetFocusedRowCellValue(colX) <> 0 Then
            WarningMessage(LR(1060)) '"Možete ažurirati samo dokumente u pravoj prodavnici")
            Exit Sub
        End If

        Dim MatID As Integer = 0

        Dim DokID As Integer = 0
        Dim sklID As Integer = 0

        MatID = CType(GVZag.GetFocusedRowCellValue(colRMZ_ID), Integer)
        ' The service receives the header id, its RMZ_OTAC_ID and the warehouse; the same two ids
        ' are used afterwards to reload the items grid.
        DokID = CType(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID), Integer)
        sklID = CType(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE), Integer)

        Dim strResultCloud As String = ""
        Dim client As New CloudRMServisi4Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))

        Try


            strResultCloud = client.Prijenosnice_OsvjeziNC(gFirmaGUID, MatID, DokID, sklID)
            client.Close()
            ' An empty reply means success; any text is shown and the grid is not reloaded.
            If strResultCloud <> "" Then
                MsgBox(strResultCloud)
                Exit Sub
            End If
        Catch ex As Exception
            client.Abort()
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        ' Reloads the items so the prices recalculated on the server become visible.
        PopulateGridStavke(MatID, DokID)

    End Sub

    Private Sub txtBroj_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtBroj.GotFocus, txtSoba.GotFocus, txtTKM.GotFocus, txtPrevoznik.GotFocus, txtDodatniOpis.GotFocus, deDatum.GotFocus
        ' Late-bound call that selects the whole text of whichever listed editor got focus, so
        ' typing replaces the old value.
        sender.SelectAll()
    End Sub


End Class
