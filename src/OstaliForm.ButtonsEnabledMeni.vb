' Fills the year/period picker, sets which toolbar buttons and menu items are enabled, handles
' documents attached to header rows, and loads the header grid in the background for this form.
' PopulateCboGodina and PopulateGridZagPrekoKlaseAsync each start a worker thread and give it a
' callback. The grid callback hands its table to UpdateGridZagThreadSafe through BeginInvoke. That
' method binds the data and then calls ButtonsEnabled. ButtonsEnabled sets states from the view
' mode and row counts, then from user rights, then through ProvjeriProVerziju. The last two passes
' only disable, so each one can only narrow what the earlier ones allowed.
Imports LineWin.modConstants
Imports LineWin.modPomocneFunkcije
Imports DevExpress.XtraSplashScreen
Imports System.Threading

Partial Public Class OstaliForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rebuilds the picker's table schema on every call, then adds the fixed "Dnevnik" row first.
    ''' When online, a worker fills in the other rows through DisplayDataGodine. Offline, the picker
    ''' holds only the "Dnevnik" row. The combo is bound to this same table object, so rows merged
    ''' in later appear in the list without binding it again.
    ''' </summary>
    Private Sub PopulateCboGodina()
        xDTGodine.Columns.Clear()
        xDTGodine.Rows.Clear()
        xDTGodine.Columns.Add("DD", GetType(System.String))
        xDTGodine.Columns.Add("Naziv", GetType(System.String))

        Dim xRowDnevnik = xDTGodine.NewRow
        xRowDnevnik("DD") = "Dnevnik"
        xRowDnevnik("Naziv") = LR(2098)
        xDTGodine.Rows.Add(xRowDnevnik)

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim xClass = New classRMZag
            xClass.ClientForm = Me
            xClass.P09_RMZ_VD = _vrstaDokumenta
            xClass.CallClientCallback = New PravilaIzvodaDelegat(AddressOf DisplayDataGodine)

            ' GodineThread is a form field and is replaced on each call; the class instance
            ' carries the form, the document type and the callback to the worker.
            GodineThread = New Thread(AddressOf xClass.PopulateCBOGodina)
            GodineThread.Name = "Godine"
            GodineThread.IsBackground = True
            GodineThread.Start()
        End If

        cboGodina.Properties.DataSource = xDTGodine
        cboGodina.Properties.ValueMember = "DD"
        cboGodina.Properties.DisplayMember = "Naziv"
        ' The lookup column list lives on the control and is not cleared above, so this flag keeps
        ' repeated calls from adding a second "Naziv" column.
        If bDodaoGodineKol = False Then
            Dim column = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 70)
            cboGodina.Properties.Columns.Add(column)
            bDodaoGodineKol = True
        End If
        ' Starting on "Dnevnik" makes PopulateGridZagPrekoKlaseAsync take its journal branch with
        ' both filter numbers at zero.
        cboGodina.EditValue = "Dnevnik"
    End Sub

    ''' <summary>
    ''' Passed as the callback to the worker started in PopulateCboGodina. xDTGodine has no primary
    ''' key set in this file, so Merge appends the incoming rows after "Dnevnik" rather than
    ''' matching them.
    ''' </summary>
    Friend Sub DisplayDataGodine(myDT As DataTable)
        xDTGodine.Merge(myDT)
    End Sub

    ''' <summary>
    ''' The first pass depends on the view mode. In S01_PrikazBezStavki, header actions follow the
    ''' header row count and item actions follow the item row count. In any other mode, creating,
    ''' editing and service actions are off, and only print, export and price check follow the item
    ''' rows.
    ''' </summary>
    Private Sub ButtonsEnabled()

        If myPRIKAZ = myPRIKAZTypes.S01_PrikazBezStavki Then

            btnNovoZaglavlje.Enabled = True
            btnServisTransformacija.Enabled = True

            ' Every button that works on a selected header, including adding an item, needs at
            ' least one header row.
            If GVZag.RowCount > 0 Then
                btnIzmjeniZaglavlje.Enabled = True
                btnServisKopiranjeDokumenta.Enabled = True

                btnNovaStavka.Enabled = True
                btnRevalorizacija.Enabled = True
                btnServisRascjepaDefinicija.Enabled = True
                btnUskladjenjeRokova.Enabled = True
                btnOdLagera.Enabled = True
            Else
                btnIzmjeniZaglavlje.Enabled = False
                btnServisKopiranjeDokumenta.Enabled = False

                btnNovaStavka.Enabled = False
                btnRevalorizacija.Enabled = False
                btnServisRascjepaDefinicija.Enabled = False
                btnUskladjenjeRokova.Enabled = False
                btnOdLagera.Enabled = False
            End If

            ' Print, posting, the declaration exports and price check work on items, so they need
            ' item rows.
            If GVSta.RowCount > 0 Then
                btnIzmjeniStavku.Enabled = True
                btnPrint.Enabled = True
                btnKnjizi.Enabled = True
                btnExportJedinicneDeklaracije.Enabled = True
                btnExportKolicinskeDeklaracije.Enabled = True
                btnKontrolaCijena.Enabled = True
                cm_KontrolaCijena.Enabled = True
            Else
                btnIzmjeniStavku.Enabled = False
                btnPrint.Enabled = False
                btnKnjizi.Enabled = False
                btnExportJedinicneDeklaracije.Enabled = False
                btnExportKolicinskeDeklaracije.Enabled = False
                btnKontrolaCijena.Enabled = False
                cm_KontrolaCijena.Enabled = False
            End If

        Else

            ' In this branch btnServisKopiranjeDokumenta is not set, so it keeps whatever state it
            ' had before this call.
            btnKnjizi.Enabled = False
            btnNovoZaglavlje.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False

            btnNovaStavka.Enabled = False
            btnIzmjeniStavku.Enabled = False

            btnServisRascjepaDefinicija.Enabled = False
            btnServisTransformacija.Enabled = False
            btnRevalorizacija.Enabled = False
            btnUskladjenjeRokova.Enabled = False
            btnOdLagera.Enabled = False

            If GVSta.RowCount > 0 Then
                btnPrint.Enabled = True
                btnExportJedinicneDeklaracije.Enabled = True
                btnExportKolicinskeDeklaracije.Enabled = True
                btnKontrolaCijena.Enabled = True
                cm_KontrolaCijena.Enabled = True
            Else
                btnPrint.Enabled = False
                btnExportJedinicneDeklaracije.Enabled = False
                btnExportKolicinskeDeklaracije.Enabled = False
                btnKontrolaCijena.Enabled = False
                cm_KontrolaCijena.Enabled = False
            End If

        End If

        ' The rights are PravaKorisnika's. Below Novi (read only), every editing and service action
        ' is off. Novi and Novi_Brisanje turn off the same three buttons. Novi_Izmjena leaves the
        ' first pass unchanged.
        If GetUser.UserRights(gFirmaGUID).OstaliDokumenti < PravaKorisnika.Novi Then
            btnNovoZaglavlje.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False

            btnNovaStavka.Enabled = False
            btnIzmjeniStavku.Enabled = False

            btnServisKopiranjeDokumenta.Enabled = False
            btnServisRascjepaDefinicija.Enabled = False

            btnServisTransformacija.Enabled = False
            btnRevalorizacija.Enabled = False
            btnOdLagera.Enabled = False
        ElseIf GetUser.UserRights(gFirmaGUID).OstaliDokumenti = PravaKorisnika.Novi Then
            btnIzmjeniZaglavlje.Enabled = False
            btnIzmjeniStavku.Enabled = False

            btnServisRascjepaDefinicija.Enabled = False
        ElseIf GetUser.UserRights(gFirmaGUID).OstaliDokumenti = PravaKorisnika.Novi_Izmjena Then

        ElseIf GetUser.UserRights(gFirmaGUID).OstaliDokumenti = PravaKorisnika.Novi_Brisanje Then
            btnIzmjeniZaglavlje.Enabled = False
            btnIzmjeniStavku.Enabled = False

            btnServisRascjepaDefinicija.Enabled = False
        End If

        ' Runs last, so the edition check can turn off buttons that the view-mode or rights passes
        ' left on.
        ProvjeriProVerziju()

    End Sub

    ''' <summary>
    ''' Only disables and never re-enables, so it relies on ButtonsEnabled having set states first.
    ''' btnServisRascjepaProdaja and btnPrintSkartPoUCD are set only here in this file.
    ''' </summary>
    Private Sub ProvjeriProVerziju()

        If GL_PRO = GL_PRO_Values.Basic_Minimal_0 Then
            cm_KontrolaCijena.Enabled = False
            btnKontrolaCijena.Enabled = False

            btnServisRascjepaDefinicija.Enabled = False
            btnServisRascjepaProdaja.Enabled = False
            btnServisTransformacija.Enabled = False

            btnPrintSkartPoUCD.Enabled = False
            btnOdLagera.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Does nothing when fToDo has not been set.
    ''' </summary>
    Private Sub OsvjeziToDo()
        If Not fToDo Is Nothing Then
            fToDo.PopulateList()
        End If
    End Sub

    ''' <summary>
    ''' Opens the picker modally. The chosen value comes back through ObrJedCallBack while the
    ''' dialog is still open, and Using disposes the form afterwards.
    ''' </summary>
    Private Sub lblObrJed_Click(sender As Object, e As EventArgs) Handles lblObrJed.Click
        Using xForm = New ObrJedForm
            xForm.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)
            xForm.VrstaPoziva = VrstaPozivaEnum.Sifra
            xForm.PosiljalacVrijednost = ""
            xForm.ShowDialog(Me)
            xForm.Close()
        End Using
    End Sub

    Private Sub lblNapomena_Click(sender As Object, e As EventArgs) Handles lblNapomena.Click
        Using xForm = New NapomeneForm
            xForm.SetNapomeneCallBack = New SetNapomeneDelegat(AddressOf NapomeneCallBack)
            xForm.VrstaPoziva = VrstaPozivaEnum.Sifra
            xForm.ShowDialog(Me)
            xForm.Close()
        End Using
    End Sub

    ''' <summary>
    ''' An empty or whitespace-only note box is replaced. Otherwise the new note goes on a new line,
    ''' so "A" plus "B" gives "A", CRLF, "B".
    ''' </summary>
    Private Sub NapomeneCallBack(donesenaNapomena As String)
        If String.IsNullOrWhiteSpace(txtNapomena.Text) Then
            txtNapomena.Text = donesenaNapomena
        Else
            txtNapomena.Text = txtNapomena.Text & vbCrLf & donesenaNapomena
        End If
    End Sub
    ''' <summary>
    ''' sender is typed Object, so SelectAll is resolved at run time, and each control in the
    ''' Handles list must expose it.
    ''' </summary>
    Private Sub txtZaglavlje_GotFocus(sender As Object, e As EventArgs) Handles deDatum.GotFocus, txtDobavljac.GotFocus, txtObrJed.GotFocus, txtTipDok.GotFocus, txtPodVD.GotFocus, txtBroj.GotFocus, txtNapomena.GotFocus
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' A header whose colRMZ_DDC value comes back as "" from NullToPrazno has no attachment. Then
    ''' only new and new-from-temp are offered. Otherwise only view and delete are offered, so a row
    ''' holds at most one document through this menu.
    ''' </summary>
    Private Sub cm_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cm.Opening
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
        Dim View As DevExpress.XtraGrid.Views.Base.ColumnView = GCZag.FocusedView
        ' colRMZ_DDC holds the document ID written by cm_new_Click or UploadIztempCallback.
        Dim xDocID As String = View.GetRowCellValue(View.FocusedRowHandle, colRMZ_DDC)
        If Not String.IsNullOrWhiteSpace(xDocID) Then
            classDocumentManager.Open(xDocID)
        End If
    End Sub

    ''' <summary>
    ''' Uploads a document for the focused header and records the result in that row. The
    ''' description prefix depends on _vrstaDokumenta. Any other type leaves it empty.
    ''' </summary>
    Private Sub cm_new_Click(sender As Object, e As EventArgs) Handles cm_new.Click
        Dim View As DevExpress.XtraGrid.Views.Base.ColumnView = GCZag.FocusedView
        Dim xID As Integer = View.GetRowCellValue(View.FocusedRowHandle, colRMZ_ID)
        Dim xDocID As String = String.Empty
        Dim xOpisDoc As String = String.Empty

        ' A zero ID, such as an empty or unsaved row, skips the upload entirely.
        If xID <> 0 Then
            Select Case _vrstaDokumenta
                Case VrsteDokumenata.OstaliDokumentiVeleprodaje
                    xOpisDoc = LR(464) & ": " & View.GetRowCellValue(View.FocusedRowHandle, colRMZ_DOK) & " (" & View.GetRowCellValue(View.FocusedRowHandle, colRMZ_DATDOK) & ")"
                Case VrsteDokumenata.OstaliDokumentiMaloprodaje
                    xOpisDoc = LR(467) & ": " & View.GetRowCellValue(View.FocusedRowHandle, colRMZ_DOK) & " (" & View.GetRowCellValue(View.FocusedRowHandle, colRMZ_DATDOK) & ")"
                Case VrsteDokumenata.OstaliDokumentiProizvodnje
                    xOpisDoc = LR(1211) & ": " & View.GetRowCellValue(View.FocusedRowHandle, colRMZ_DOK) & " (" & View.GetRowCellValue(View.FocusedRowHandle, colRMZ_DATDOK) & ")"
            End Select
            Dim retVal As String = classDocumentManager.Browse(DOCPARENT.RobnoMaterijalno, xID, xOpisDoc)
            ' Browse returns either text starting with "ERROR:" or pipe-separated fields. The flag
            ' comes from the extension of the first field, so "a/b.pdf|x" gives PDF. The
            ' comparison ignores case, so ".PDF" gives PDF too.
            If Not String.IsNullOrWhiteSpace(retVal) AndAlso Not retVal.StartsWith("ERROR:") Then
                Dim vec As String() = retVal.Split("|")
                Select Case LCase(System.IO.Path.GetExtension(vec(0).ToString()))
                    Case ".doc", ".docx"
                        View.SetFocusedRowCellValue(colDOCFLAG, DOCFLAGS.WORD)
                    Case ".xls", ".xlsx"
                        View.SetFocusedRowCellValue(colDOCFLAG, DOCFLAGS.EXCEL)
                    Case ".pdf"
                        View.SetFocusedRowCellValue(colDOCFLAG, DOCFLAGS.PDF)
                    Case ".jpg", ".png"
                        View.SetFocusedRowCellValue(colDOCFLAG, DOCFLAGS.IMAGE)
                    Case ".zip", ".rar"
                        View.SetFocusedRowCellValue(colDOCFLAG, DOCFLAGS.ZIP)
                    Case Else
                        View.SetFocusedRowCellValue(colDOCFLAG, DOCFLAGS.OTHER)
                End Select
                ' The first field is stored as the row's document ID. cm_view_Click opens this
                ' value and cm_brisi_Click splits it at "/".
                View.SetFocusedRowCellValue(colRMZ_DDC, vec(0).ToString())
            End If
        End If
    End Sub

    ''' <summary>
    ''' Upload from a temporary location. The description is built as "D: ", the document number,
    ''' the date, and the accompanying document in parentheses. The result arrives later through
    ''' UploadIztempCallback, keyed by the header ID.
    ''' </summary>
    Private Sub cm_newTemp_Click(sender As Object, e As EventArgs) Handles cm_NewTemp.Click
        Dim View As DevExpress.XtraGrid.Views.Base.ColumnView = GCZag.FocusedView
        Dim xID As Integer = View.GetRowCellValue(View.FocusedRowHandle, colRMZ_ID)
        Dim xDescription As String = "D: " & View.GetRowCellValue(View.FocusedRowHandle, colRMZ_DOK) & " " &
                    View.GetRowCellValue(View.FocusedRowHandle, colRMZ_DATDOK) & " (" &
                    View.GetRowCellValue(View.FocusedRowHandle, colRMZ_DOKPRATECI) & ")"
        Dim xDocID As String = String.Empty

        If xID <> 0 Then
            SetHourGlass(True)
            Dim xForm = New DocManUploadTempForm()
            xForm.NoviOpis = xDescription
            xForm.Vrsta = DOCPARENT.RobnoMaterijalno
            xForm.DocID = xID
            xForm.SetDocCallback = New SetPartnerDelegat(AddressOf UploadIztempCallback)
            xForm.ShowDialog()
            xForm.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Finds the header row by ID, because focus may have moved by the time the upload reports
    ''' back. zaID "15" becomes 15 through CInt, and non-numeric text makes CInt throw. A negative
    ''' result from LocateByValue means no such row, and nothing changes. The extension-to-flag
    ''' mapping matches cm_new_Click.
    ''' </summary>
    Friend Sub UploadIztempCallback(zaID As String, NoviDoc As String)
        Dim xRed As Int32 = GVZag.LocateByValue(0, colRMZ_ID, CInt(zaID))
        Dim xType As String = System.IO.Path.GetExtension(NoviDoc)
        If xRed >= 0 Then
            Select Case LCase(xType)
                Case ".doc", ".docx"
                    GVZag.SetRowCellValue(xRed, colDOCFLAG, DOCFLAGS.WORD)
                Case ".xls", ".xlsx"
                    GVZag.SetRowCellValue(xRed, colDOCFLAG, DOCFLAGS.EXCEL)
                Case ".pdf"
                    GVZag.SetRowCellValue(xRed, colDOCFLAG, DOCFLAGS.PDF)
                Case ".jpg", ".png"
                    GVZag.SetRowCellValue(xRed, colDOCFLAG, DOCFLAGS.IMAGE)
                Case ".zip", ".rar"
                    GVZag.SetRowCellValue(xRed, colDOCFLAG, DOCFLAGS.ZIP)
                Case Else
                    GVZag.SetRowCellValue(xRed, colDOCFLAG, DOCFLAGS.OTHER)
            End Select

            GVZag.SetRowCellValue(xRed, colRMZ_DDC, NoviDoc)
        End If
    End Sub

    ''' <summary>
    ''' The stored ID is split at the first "/", so "X/42" gives source "X" and ID "42". The row's
    ''' document ID and flag are cleared only when DeleteDocument returns empty or whitespace, so
    ''' any returned text leaves the row unchanged.
    ''' </summary>
    Private Sub cm_brisi_Click(sender As Object, e As EventArgs) Handles cm_Brisi.Click
        Dim View As DevExpress.XtraGrid.Views.Base.ColumnView = GCZag.FocusedView
        Dim xDocID As String = View.GetRowCellValue(View.FocusedRowHandle, colRMZ_DDC)
        If Not String.IsNullOrWhiteSpace(xDocID) Then
            Dim xRetVal As String = String.Empty
            Dim xIdx As Integer = xDocID.IndexOf("/")
            Dim xSource As String = xDocID.Substring(0, xIdx)
            Dim xDDC_ID As String = xDocID.Substring(xIdx + 1)
            xRetVal = String.Empty
            xRetVal = classDocumentManager.DeleteDocument(xSource, xDDC_ID)
            If String.IsNullOrWhiteSpace(xRetVal) Then
                View.SetRowCellValue(View.FocusedRowHandle, colRMZ_DDC, String.Empty)
                View.SetRowCellValue(View.FocusedRowHandle, colDOCFLAG, DOCFLAGS.EMPTY)
            End If
        End If
    End Sub

    Private Sub cm_kopiranje_Click(sender As Object, e As EventArgs) Handles cm_Kopiranje.Click
        KopiranjeDokumentaServis()
    End Sub

    Private Sub cm_SerBr_Click(sender As Object, e As EventArgs) Handles cm_SerBr.Click
        ' Looks up one fixed partner key in the partner cache and shows its name and PLU only when
        ' the row exists.
        Dim xRow As DataRow = classPartneri.cachePartneri.Rows.Find("118008")
        If Not xRow Is Nothing Then
            OKMessage("Partner: " & xRow("P_NAZIV") & " PLU: " & xRow("P_PLUKASE"))
        End If
    End Sub
    Private Sub cm_Lokacije_Click(sender As Object, e As EventArgs) Handles cm_Lokacije.Click
        ' Each of these menu handlers passes its own code to Servisi. Codes 2 to 8 are used here,
        ' with cm_Rokovi taking 7 and cm_RokoviStavke taking 8.
        Servisi(2)
    End Sub
    Private Sub cm_UCD_Click(sender As Object, e As EventArgs) Handles cm_UCD.Click
        Servisi(3)
    End Sub
    Private Sub cm_SerBrStavke_Click(sender As Object, e As EventArgs) Handles cm_SerBrStavke.Click
        Servisi(4)
    End Sub
    Private Sub cm_LokacijeStavke_Click(sender As Object, e As EventArgs) Handles cm_LokacijeStavke.Click
        Servisi(5)
    End Sub
    Private Sub cm_UCDStavke_Click(sender As Object, e As EventArgs) Handles cm_UCDStavke.Click
        Servisi(6)
    End Sub
    Private Sub cm_RokoviStavke_Click(sender As Object, e As EventArgs) Handles cm_RokoviStavke.Click
        Servisi(8)
    End Sub
    Private Sub cm_Rokovi_Click(sender As Object, e As EventArgs) Handles cm_Rokovi.Click
        Servisi(7)
    End Sub

    ''' <summary>
    ''' Prompts for the number and pre-fills any existing value. InputBox returns an empty string on
    ''' cancel, so cancelling or clearing the box writes nothing. This handler does not update the
    ''' colRMZ_TKM cell itself.
    ''' </summary>
    Private Sub cm_TKM_Click(sender As Object, e As EventArgs) Handles cm_TKM.Click
        Dim xTKM As String
        Dim xPostojeci As String = ""
        xPostojeci = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_TKM))
        If String.IsNullOrEmpty(xPostojeci) Then
            xTKM = InputBox("Unesite broj TKM/TKV", "lorneTra-EDI")
        Else
            xTKM = InputBox("Izmjenite postojeći broj TKM/TKV", "lorneTra-EDI", xPostojeci)
        End If
        If Not String.IsNullOrEmpty(xTKM) Then
            classServisiRM.TKM_UpisNaPostojeciDokument(GVZag.GetFocusedRowCellValue(colRMZ_ID), xTKM)
        End If
    End Sub

    Private Sub cm_KontrolaCijena_Click(sender As Object, e As EventArgs) Handles cm_KontrolaCijena.Click
        KontrolaCijenaIzvjestaj()
    End Sub

    ''' <summary>
    ''' Offline, no form opens and OpcijaNijeDostupnaUOffLine is called instead.
    ''' </summary>
    Private Sub cm_provjeraPomocneEvidencije_Click(sender As Object, e As EventArgs) Handles cm_provjeraPomocneEvidencije.Click
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim xShowForm As ProvjeraPomEvidencijeForm = New ProvjeraPomEvidencijeForm()
            xShowForm.MdiParent = MdiParent
            xShowForm.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID)
            xShowForm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub
    ''' <summary>
    ''' Turns the picker value into a data-access mode and two Int16 numbers, then loads headers on
    ''' a worker. "Dnevnik" gives the journal with 0 and 0. Non-numeric text such as "12-3" gives
    ''' GodinaIzBRD_1 with year 12 and number 3. A numeric value such as 7 gives Arhiva_2 with the
    ''' number 7. CShort throws when a part exceeds 32767 or is not a number.
    ''' </summary>
    Private Sub PopulateGridZagPrekoKlaseAsync()

        Dim xGodinaInt, xDatumInt As Int16
        Dim xStatusDataAccess As StatusDataAccessEnum

        SetHourGlass(True)

        'Provjera vezana za dodatni filter po datumu
        If cboGodina.EditValue = "Dnevnik" Then
            xStatusDataAccess = StatusDataAccessEnum.Dnevnik_0
            xGodinaInt = 0
            xDatumInt = 0
        ElseIf Not IsNumeric(cboGodina.EditValue) Then
            xStatusDataAccess = StatusDataAccessEnum.GodinaIzBRD_1
            xGodinaInt = CShort(cboGodina.EditValue.ToString().Split("-")(0))
            xDatumInt = CShort(cboGodina.EditValue.ToString().Split("-")(1))
        Else
            xStatusDataAccess = StatusDataAccessEnum.Arhiva_2
            xGodinaInt = 0
            xDatumInt = cboGodina.EditValue
        End If

        ' The helper from an earlier load is disposed, and an earlier worker still running is
        ' asked to stop, before new ones are created.
        If Not clAsync Is Nothing Then
            clAsync.Dispose()
        End If

        If Not populateThread Is Nothing Then
            If populateThread.IsAlive Then
                populateThread.Abort()
            End If
        End If

        clAsync = New classRMAsync(Me, Name, "Zag")

        ' The lambda captures the local filter values, so later picker changes do not affect this
        ' load. xDatumInt feeds P10 and xGodinaInt feeds P13, and the callback always receives an
        ' empty message.
        populateThread = New Threading.Thread(Sub()
                                                  Dim xClassRez = New classRMZag With {.ClientForm = Me,
                                                                                       .CallClientCallback = New PravilaIzvodaDelegat(Sub(dt) PopulateGridZagPrekoKlaseCallBack(dt, "")),
                                                                                       .P01_RMS_VD = _vrstaDokumenta,
                                                                                       .P02_RMZ_SKLADISTE = _Konto,
                                                                                       .P06_RMS_DDC = xStatusDataAccess,
                                                                                       .P10_RMZ_DAT_Datum = xDatumInt,
                                                                                       .P13_RMZ_DDC = xGodinaInt}
                                                  xClassRez.PopulateGridZagPrekoKlaseThread()
                                              End Sub)
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridZag"

        populateThread.Start()
    End Sub

    ''' <summary>
    ''' Invoked by classRMZag when loading finishes. It keeps the table in dtZag and uses
    ''' BeginInvoke because WinForms controls must be changed on the thread that created them.
    ''' </summary>
    Friend Sub PopulateGridZagPrekoKlaseCallBack(myDT As DataTable, msg As String)
        isLoading = False
        dtZag = myDT
        GCZag.BeginInvoke(New MethodInvoker(AddressOf UpdateGridZagThreadSafe))
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. Binding comes first so that focusing, rights and button states all
    ''' see the new rows.
    ''' </summary>
    Private Sub UpdateGridZagThreadSafe()
        GCZag.DataSource = dtZag
        GVZag.ClearSelection()

        ' After a load, the first header row is focused and selected.
        If dtZag.Rows.Count > 0 Then
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If

        ' With no rows the focused handle is not zero or above, so PostaviPravo is skipped and the
        ' rights from the previous row remain.
        If GVZag.FocusedRowHandle >= 0 Then
            PostaviPravo(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_SKLADISTE))
        End If

        If Not clAsync Is Nothing Then
            clAsync.Dispose()
        End If

        ' Called after binding, so GVZag.RowCount reflects the freshly loaded headers, and only
        ' then is the hourglass cleared.
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub

End Class
