' Manages the header fields and per-row attached documents of an entry form, and loads a partner's
' items into the item grid. The org-unit and supplier boxes resolve a typed code on their own.
' When the code does not resolve, they open a lookup dialog, and that dialog writes its choice
' back through a callback. Supplier resolution stores the agreed payment days in dpoDani, which
' the date handler reuses for the due date. Amount handlers split a gross amount into VAT and
' cost. The grid's context menu attaches, opens or deletes a row's document and keeps colRMZ_DDC
' and colDOCFLAG in step, and a button pulls partner items from the CloudGK service into dtSta.
Imports System.IO
Imports System.Reflection.MethodBase
Imports System.ServiceModel
Imports DevExpress.XtraPivotGrid
Imports LineWin.CloudGK

Partial Public Class UlazneFaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"
    ''' <summary>
    ''' Backing table of GCSta. It is built by PripremiGridStavki only when the grid has no data
    ''' source yet, and fetched partner items are then appended to it.
    ''' </summary>
    Private dtSta As DataTable

    ''' <summary>
    ''' trenutni prihvaceni dobavljac
    ''' </summary>
    Private cPartner As classPartneri
    ''' <summary>
    ''' Day offset added to deDatum to get deDPO. DobavljacLostFocus sets it from the partner's
    ''' agreed DPO, or to 0 when there is none, and deDatum_Validating reuses it so a later date
    ''' change keeps the same offset.
    ''' </summary>
    Private dpoDani As Int32

    ''' <summary>
    ''' delegat preko koga se poziva LWB-Klijent da izvrsi potrebnu akciju i da defisnise potrebne postupke
    ''' </summary>
    Public Delegate Sub ToDoDelegat()

#End Region

#Region "privatne funkcije"

#Region "LostFocus, Delegati i klik na labele"

    ''' <summary>
    ''' A code whose lookup gives a non-empty OJ_NAZIV is accepted at once. Otherwise ObrJedForm
    ''' opens prefilled with the typed text: a leading "-" searches by name, anything else by code.
    ''' A pick arrives through ObrJedCallBack, and a cancel clears both box and label. An empty box
    ''' just clears the label.
    ''' </summary>
    Private Sub txtObrJed_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtObrJed.Validating
        Dim ctl As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If ctl.Text <> "" Then
            Dim oj As DataRow = classObrJed.GetObrJed(ctl.Text)
            If oj("OJ_NAZIV") <> "" Then
                lbnObrJed.Text = oj("OJ_NAZIV")
                Exit Sub
            End If

            Dim frmSearch As ObrJedForm = New ObrJedForm
            frmSearch.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)
            If ctl.Text.StartsWith("-") Then frmSearch.VrstaPoziva = VrstaPozivaEnum.Naziv Else frmSearch.VrstaPoziva = VrstaPozivaEnum.Sifra

            frmSearch.PosiljalacVrijednost = ctl.Text

            If frmSearch.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                ctl.Text = ""
                lbnObrJed.Text = ""
            End If
            frmSearch.Close()
        Else
            lbnObrJed.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' callback u slucaju da neko bira obrj.jedinice iz koje forme
    ''' </summary>
    ''' <param name="id">id obrj.jedinice</param>
    ''' <param name="naziv">naziv obrj.jedinice</param>
    Private Sub ObrJedCallBack(ByVal id As String, ByVal naziv As String)
        ' Called by the lookup dialogs opened from txtObrJed_Validating and lblObrJed_Click; it
        ' sets code and name together so they stay matched.
        txtObrJed.Text = id
        lbnObrJed.Text = naziv
    End Sub

    ''' <summary>
    ''' Returns True when the supplier is accepted. It is False when the lookup is cancelled or no
    ''' partner konto can be chosen. After an OK lookup the partner is reloaded from
    ''' txtDobavljac.Text, not from ctl, so the selection is read from the supplier box.
    ''' </summary>
    Private Function DobavljacLostFocus(pozvanPrekoPrimaoca As Boolean, ctl As DevExpress.XtraEditors.TextEdit) As Boolean
        DobavljacLostFocus = True
        cPartner = New classPartneri(ctl.Text)
        If cPartner.Naziv <> String.Empty Then
            lbnDobavljac.Text = cPartner.Naziv
        Else
            'lookup forma
            Dim frmSearch As New PartneriForm(1)
            If ctl.Text.StartsWith("-") Then frmSearch.VrstaPoziva = VrstaPozivaEnum.Naziv
            frmSearch.SetPartnerCallBack = New SetPartnerDelegat(AddressOf PartnerCallBack)
            frmSearch.PosiljalacVrijednost = ctl.Text
            If frmSearch.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                cPartner = New classPartneri(txtDobavljac.Text)
            Else
                ctl.Text = ""
                lbnDobavljac.Text = ""
                DobavljacLostFocus = False
            End If
            frmSearch.Close()
        End If

        If DobavljacLostFocus = True Then
            ' A non-zero agreed DPO becomes dpoDani and, if a date is already set, gives the due
            ' date at once. For example, 30 days yields deDatum plus 30 days in deDPO. Otherwise
            ' dpoDani is reset to 0 so an earlier supplier's offset does not linger.
            If cPartner.DogovoreniDPO <> 0 Then
                dpoDani = cPartner.DogovoreniDPO
                If deDatum.EditValue IsNot Nothing Then
                    Dim dat As Date = DateAdd(DateInterval.Day, cPartner.DogovoreniDPO, deDatum.EditValue)
                    deDPO.EditValue = FMDT(dat, DateFormat.ShortDate)
                End If
            Else
                dpoDani = 0
            End If

            ' A partner in the firm's own country gets the domestic supplier konto; any other
            ' country gets the foreign one.
            If cPartner.DrzavaPartnera = GetFirma.DrzavaID Then
                lblKontoPartnera.Text = GetFirma.KontoDobavljacBHPravno
            Else
                lblKontoPartnera.Text = GetFirma.KontoDobavljacSTPravno
            End If

            ' A firm without the needed konto configured rejects the supplier even though the
            ' partner itself was found.
            If String.IsNullOrWhiteSpace(lblKontoPartnera.Text) Then
                WarningMessage(LR(1445))
                DobavljacLostFocus = False
            End If
        End If

        ' Runs on every path, accepted or rejected, after all partner fields have been read.
        cPartner.Dispose()
    End Function

    ''' <summary>
    '''  klikom na naziv partnera se dobija standardna lookup forma... u slucaju malog ekrana proporcije 16:10 i 
    '''  ako je fokus bio u velikoj rezoluciji vece visine zna da se forma preklopi.
    ''' </summary>
    Private Sub lblDobavljac_Click(sender As Object, e As EventArgs) Handles lblDobavljac.Click
        ' The dialog's result is ignored; a selection reaches the form only through
        ' PartnerCallBack.
        Using frmSearchPartner As New PartneriForm(1)
            frmSearchPartner.SetPartnerCallBack = New SetPartnerDelegat(AddressOf PartnerCallBack)
            frmSearchPartner.StartPosition = FormStartPosition.WindowsDefaultLocation
            frmSearchPartner.ShowDialog(Me)
            frmSearchPartner.Close()
        End Using
    End Sub

    Private Sub lblObrJed_Click(sender As Object, e As EventArgs) Handles lblObrJed.Click
        ' Opens the full org-unit list in code mode with no prefilled value; the choice comes back
        ' through ObrJedCallBack.
        Using frmSearchObrJed As New ObrJedForm
            frmSearchObrJed.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)
            frmSearchObrJed.VrstaPoziva = VrstaPozivaEnum.Sifra
            frmSearchObrJed.PosiljalacVrijednost = ""
            frmSearchObrJed.ShowDialog(Me)
            frmSearchObrJed.Close()
        End Using
    End Sub

    ''' <summary>
    ''' The year check runs before the due date is recomputed. With dpoDani at 0 the due date equals
    ''' the document date.
    ''' </summary>
    Private Sub deDatum_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles deDatum.Validating
        If deDatum.EditValue IsNot Nothing Then
            ProvjeriTekucuGodinu(deDatum.EditValue)
            deDPO.EditValue = FMDT(DateAdd(DateInterval.Day, dpoDani, deDatum.EditValue), DateFormat.ShortDate)
        End If
    End Sub

    ''' <summary>
    ''' In the VAT system, 17/117 extracts the VAT contained in a gross amount. For example, 117.00
    ''' gives VAT 17.00 and cost 100.00. Both fields are filled only while they are 0, so values the
    ''' user typed are kept. Outside the system, VAT is forced to 0 and cost defaults to the gross
    ''' amount.
    ''' </summary>
    Private Sub ceIznosSaPDV_Validated(sender As Object, e As EventArgs) Handles ceIznosSaPDV.Validated
        If GetFirma.USistemuPDV Then
            If cePDVDa.EditValue = 0 Then
                cePDVDa.EditValue = FMDec(ceIznosSaPDV.EditValue * 17D / 117D, 2)
            End If
            If ceIznosTroska.EditValue = 0 Then ceIznosTroska.EditValue = ceIznosSaPDV.EditValue - cePDVDa.EditValue
        Else
            cePDVDa.EditValue = FMDec(0, 2)
            If ceIznosTroska.EditValue = 0 Then ceIznosTroska.EditValue = ceIznosSaPDV.EditValue
        End If
    End Sub

#End Region

#Region "Context-menu"

    ''' <summary>
    ''' Menu state follows colRMZ_DDC of the focused row. An empty reference offers only the two
    ''' attach actions, and a filled one offers only view and delete.
    ''' </summary>
    Private Sub cm_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cm.Opening
        If NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colRMZ_DDC)) = "" Then
            'doc-man nije ucitavan: 'doc', 'delete'-> nisu dostupni; 
            cm_New.Enabled = True
            cm_view.Enabled = False
            cm_newTemp.Enabled = True
            cm_Brisi.Enabled = False
        Else
            'doc-man je ucitavan
            cm_New.Enabled = False
            cm_view.Enabled = True
            cm_newTemp.Enabled = False
            cm_Brisi.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The stored reference is passed unchanged to classDocumentManager.Open; a blank reference
    ''' does nothing.
    ''' </summary>
    Private Sub cm_view_Click(sender As Object, e As EventArgs) Handles cm_view.Click
        Dim gv As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GControl.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim docPath As String = gv.GetRowCellValue(gv.FocusedRowHandle, colRMZ_DDC)
        If String.IsNullOrWhiteSpace(docPath) = False Then
            classDocumentManager.Open(docPath)
        End If
    End Sub

    Private Sub cm_new_Click(sender As Object, e As EventArgs) Handles cm_New.Click
        Dim gv As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GControl.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
        ' Rows with RMZ_ID 0 are skipped. Browse returns an empty string or one prefixed "ERROR:"
        ' on failure. On success, the part before the first "|" is kept as the row's document
        ' reference.
        Dim DocId As Integer = gv.GetRowCellValue(gv.FocusedRowHandle, colRMZ_ID)
        Dim docPat As String = String.Empty
        Dim opis As String = String.Empty

        If DocId <> 0 Then
            opis = LR(2713) & ": " & gv.GetRowCellValue(gv.FocusedRowHandle, colRMZ_DOKPRATECI) & " (" & gv.GetRowCellValue(gv.FocusedRowHandle, colRMZ_DATDOK) & ")"
            docPat = classDocumentManager.Browse(2, DocId, opis)

            If Not String.IsNullOrWhiteSpace(docPat) AndAlso Not docPat.StartsWith("ERROR:") Then
                Dim arr() As String = docPat.Split(CChar("|"))

                'u gridu macem tip dokumenta
                Select Case LCase(Path.GetExtension(arr(0).ToString))
                    ' The extension is compared in lower case, so ".PDF" maps like ".pdf". Flags
                    ' are 6 for Word, 2 for Excel, 4 for PDF, 3 for jpg/png, 7 for zip/rar and 5
                    ' otherwise, the same mapping UploadIztempCallback uses.
                    Case ".doc", ".docx"
                        gv.SetFocusedRowCellValue(colDOCFLAG, 6)
                    Case ".xls", ".xlsx"
                        gv.SetFocusedRowCellValue(colDOCFLAG, 2)
                    Case ".pdf"
                        gv.SetFocusedRowCellValue(colDOCFLAG, 4)
                    Case ".jpg", ".png"
                        gv.SetFocusedRowCellValue(colDOCFLAG, 3)
                    Case ".zip", ".rar"
                        gv.SetFocusedRowCellValue(colDOCFLAG, 7)
                    Case Else
                        gv.SetFocusedRowCellValue(colDOCFLAG, 5)
                End Select

                ' Writing the reference makes the row count as having a document, so cm_Opening
                ' then offers view and delete.
                gv.SetFocusedRowCellValue(colRMZ_DDC, arr(0).ToString)

            End If
        End If
    End Sub

    ''' <summary>
    ''' The description combines document number, date and partner. The upload dialog gets type 2
    ''' and the row's RMZ_ID and reports back through UploadIztempCallback. Rows with RMZ_ID 0 are
    ''' skipped.
    ''' </summary>
    Private Sub cm_newTemp_Click(sender As Object, e As EventArgs) Handles cm_newTemp.Click
        Dim gv As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GControl.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim DocId As Integer = gv.GetRowCellValue(gv.FocusedRowHandle, colRMZ_ID)
        Dim docPat As String = String.Empty
        Dim opis As String = "D: " & gv.GetRowCellValue(gv.FocusedRowHandle, colRMZ_DOKPRATECI) & " " & gv.GetRowCellValue(gv.FocusedRowHandle, colRMZ_DATDOK) & " (" & gv.GetRowCellValue(gv.FocusedRowHandle, colRMZ_PARTNER) & ")"

        If DocId <> 0 Then
            SetHourGlass(True)
            Dim frmDocUpload As DocManUploadTempForm = New DocManUploadTempForm
            frmDocUpload.NoviOpis = opis
            frmDocUpload.Vrsta = 2  '2 - ulazna faktura
            frmDocUpload.DocID = DocId
            frmDocUpload.SetDocCallback = New SetPartnerDelegat(AddressOf UploadIztempCallback)
            Call frmDocUpload.ShowDialog()
            frmDocUpload.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' The row is found by RMZ_ID rather than by focus, since focus may have moved while the dialog
    ''' was open. If no row matches (FRH below 0), nothing changes.
    ''' </summary>
    Friend Sub UploadIztempCallback(ByVal zaID As String, ByVal NoviDoc As String)
        'u gridu selekt red i update
        Dim FRH As Integer = GView.LocateByValue(0, colRMZ_ID, CInt(zaID))
        Dim ext As String = Path.GetExtension(NoviDoc)

        If FRH >= 0 Then
            'u gridu macem tip dokumenta
            Select Case LCase(ext)
                Case ".doc", ".docx"
                    GView.SetRowCellValue(FRH, colDOCFLAG, 6)
                Case ".xls", ".xlsx"
                    GView.SetRowCellValue(FRH, colDOCFLAG, 2)
                Case ".pdf"
                    GView.SetRowCellValue(FRH, colDOCFLAG, 4)
                Case ".jpg", ".png"
                    GView.SetRowCellValue(FRH, colDOCFLAG, 3)
                Case ".zip", ".rar"
                    GView.SetRowCellValue(FRH, colDOCFLAG, 7)
                Case Else
                    GView.SetRowCellValue(FRH, colDOCFLAG, 5)
            End Select

            GView.SetRowCellValue(FRH, colRMZ_DDC, NoviDoc)

        End If
    End Sub

    ''' <summary>
    ''' The reference is split at its first "/" into the document guid and the key. An empty result
    ''' from DeleteDocument counts as success and clears the reference and sets the flag to 0, which
    ''' re-enables the attach actions. A non-empty result leaves the row unchanged.
    ''' </summary>
    Private Sub cm_brisi_Click(sender As Object, e As EventArgs) Handles cm_Brisi.Click
        Dim gv As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GControl.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim docPath As String = gv.GetRowCellValue(gv.FocusedRowHandle, colRMZ_DDC)
        Dim guidaDokumenta As String
        Dim kljuc As String

        If String.IsNullOrWhiteSpace(docPath) = False Then
            Dim index As Integer = docPath.IndexOf("/")
            guidaDokumenta = docPath.Substring(0, index)
            kljuc = docPath.Substring(index + 1)

            'brisi
            docPath = String.Empty
            docPath = classDocumentManager.DeleteDocument(guidaDokumenta, kljuc)
            If String.IsNullOrWhiteSpace(docPath) Then
                gv.SetRowCellValue(gv.FocusedRowHandle, colRMZ_DDC, String.Empty)
                gv.SetRowCellValue(gv.FocusedRowHandle, colDOCFLAG, 0)
            End If

        End If
    End Sub

#End Region

#Region "Stavke"
    Private Sub btnGetStavkePartner_Click(sender As Object, e As EventArgs) Handles btnGetStavkePartner.Click
        _GetStavkePartner()
    End Sub
    ''' <summary>
    ''' Runs only with a supplier code entered. The service fills Err_Msg by reference, and a
    ''' non-empty message stops processing. On an exception the channel is aborted instead of closed
    ''' and the error is reported.
    ''' </summary>
    Private Sub _GetStavkePartner()
        'preko potpunog zaglavlja dohvatam detalje
        If txtDobavljac.Text <> "" Then
            Dim clAsync As New CloudGKClient
            clAsync.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            clAsync.ClientCredentials.UserName.Password = gAutoLoginPassword
            clAsync.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))
            Dim Err_Msg As String = ""
            Dim ds As New DataSet("DS")

            Try
                ds = clAsync.UlazneFakture_GetStavkePartnera(gFirmaGUID, txtDobavljac.Text, Err_Msg)
                clAsync.Close()

                'lookup forma ne moze vratiti DS sa svojstvom .HasError
                If Not Err_Msg = "" Then
                    WarningMessage(Err_Msg)
                    Exit Sub
                End If

            Catch ex As Exception
                clAsync.Abort()
                GlobalServiceMessage(Me.GetType().Name & "-" & GetCurrentMethod.Name, ex.ToString)
                Exit Sub
            End Try

            ' Each returned row is appended with a fresh RMS_ID from NewInt. With exactly one row,
            ' the item takes gross minus VAT and its RMS_ULAZ quantity; for example, 117 gross
            ' with 17 VAT gives 100. With several rows, amount and quantity start at 0 for the
            ' user to split.
            If ds.Tables.Count > 0 Then
                If ds.Tables(0).Rows.Count > 0 Then
                    'ukoliko GC nema inicijalizovan grid-source
                    If GCSta.DataSource Is Nothing Then
                        PripremiGridStavki()
                        GCSta.DataSource = dtSta
                    End If
                    Dim i, ni As Integer
                    Dim dr As DataRow
                    ni = ds.Tables(0).Rows.Count

                    For i = 0 To ni - 1
                        dr = CType(GCSta.DataSource, DataTable).NewRow
                        dr("RMS_ID") = NewInt()
                        dr("SIFRA") = ds.Tables(0).Rows(i)("RMS_SIFRA")
                        dr("NAZIV") = ds.Tables(0).Rows(i)("ART_NAZIV")
                        'sigurno nema vise pdv-stopa!
                        If (ni = 1) Then
                            dr("IZNOS") = ceIznosSaPDV.EditValue - cePDVDa.EditValue
                            dr("KOL") = ds.Tables(0).Rows(i)("RMS_ULAZ")
                        Else
                            dr("IZNOS") = 0D
                            dr("KOL") = 0D
                        End If
                        CType(GCSta.DataSource, DataTable).Rows.Add(dr)
                    Next
                    GCSta.RefreshDataSource()
                End If
            End If


        End If
    End Sub
#End Region

#Region "Klik na PDV Ne"
    ''' <summary>
    ''' Moves VAT into the non-deductible field, zeroes VAT and sets cost to the full gross. The
    ''' copy happens only when VAT is non-zero, so a second click does not wipe the value already
    ''' moved.
    ''' </summary>
    Private Sub lblPDVNe_Click(sender As Object, e As EventArgs) Handles lblPDVNe.Click
        If cePDVDa.EditValue <> 0 Then cePDVNe.EditValue = cePDVDa.EditValue
        cePDVDa.EditValue = FMDec(0, 2)
        ceIznosTroska.EditValue = ceIznosSaPDV.EditValue
        txtSifra.Focus()
    End Sub
#End Region

#End Region

End Class
