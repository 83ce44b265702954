' Handles entry and lookup of the customer, recipient and authorised-service partner fields on the
' form, plus printing of the focused document and several setup helpers. GotFocus handlers
' remember the field value, and Validating handlers run a lookup only when the text has changed. A
' lookup first tries classPartneri; when no name comes back it opens PartneriForm, which writes
' the chosen partner back through PartnerPuniCallBack or PrimalacOpisCallBack.
' trenutnidelegatPartner must be set before that dialog opens so the shared callback fills the
' right fields, and the shared cPartner field is disposed after each lookup.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting

Partial Public Class ReversiForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Prava korisnika



    Private Sub txtKupac_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtKupac.Validating
        Dim ctl As TextEdit = sender
        ' An empty customer skips the lookup and clears the name label.
        If ctl.Text <> "" Then
            ' The lookup runs only when the text differs from oldKupac, so leaving an unchanged
            ' field does not reopen the partner dialog.
            If oldKupac <> ctl.Text Then
                If Not KupacLostFocus(False, ctl) Then
                    ' KupacLostFocus returns False only when the dialog is dismissed without OK;
                    ' cancelling keeps focus in the field.
                    e.Cancel = True
                End If
            End If
        Else
            lbnKupac.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' PartneriForm invokes this callback. trenutnidelegatPartner, set by whichever lookup opened
    ''' the dialog, decides which field pair receives the chosen code and name.
    ''' </summary>
    Private Sub PartnerPuniCallBack(ByVal PartnerSifra As String, ByVal partnerNaziv As String, ByVal knjigaKUF As Short,
                                    ByVal knjigaKIF As Short, ByVal isPDVObveznik As Boolean, ByVal isDomaci As Boolean,
                                    ByVal porukaUpozorenja As String, ByVal TipPartnera As String, ByVal isZabranjeneFakture As Boolean, ByVal DPO As Integer)

        Select Case trenutnidelegatPartner
            Case "Kupac"
                ' A blocked customer is rejected: both fields are cleared and a warning is shown
                ' instead of filling them.
                If isZabranjeneFakture Then
                    txtKupac.Text = ""
                    lbnKupac.Text = ""
                    WarningMessage(LR(2551, -1)) 'Odabrani subjekt je blokiran ili nema dodjeljen VD
                    Exit Sub
                End If
                txtKupac.Text = PartnerSifra
                lbnKupac.Text = partnerNaziv
            ' The service branch does not check isZabranjeneFakture.
            Case "ovlasteniServis"
                txtOvlasteniServis.Text = PartnerSifra
                lbnOvlasteniServis.Text = partnerNaziv
        End Select
    End Sub
    Private Sub txtPrimalac_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtPrimalac.GotFocus
        ' Remembers the value on entry so Validating can detect a change; SelectAll lets typing
        ' replace the whole code.
        oldPrimalac = NullToPrazno(CType(sender, TextEdit).EditValue)
        sender.SelectAll()
    End Sub
    Private Sub txtPrimalac_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtPrimalac.Validating
        Dim ctl As TextEdit = sender
        ' Unlike the customer field, an emptied recipient leaves txtPrimalacOpis untouched.
        If ctl.Text <> "" Then
            If oldPrimalac <> ctl.Text Then
                If PrimalacLostFocus(ctl) Then
                Else
                    e.Cancel = True
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Registered through SetPrimalacCallBack in PrimalacLostFocus; fills the recipient code and
    ''' its full description.
    ''' </summary>
    Private Sub PrimalacOpisCallBack(PartnerSifra As String, opisPrimaocaPuni As String)
        txtPrimalac.Text = PartnerSifra
        txtPrimalacOpis.Text = opisPrimaocaPuni
    End Sub

    Private Sub txtOvlasteniServis_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtOvlasteniServis.GotFocus
        oldServis = NullToPrazno(CType(sender, TextEdit).EditValue)
        sender.SelectAll()
    End Sub
    Private Sub txtOvlasteniServis_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtOvlasteniServis.Validating
        Dim ctl As DevExpress.XtraEditors.TextEdit = sender
        If ctl.Text <> "" Then
            If oldServis <> ctl.Text Then
                cPartner = New classPartneri(ctl.Text)
                ' A known code only refreshes the label; an unknown one opens the partner search
                ' dialog.
                If cPartner.Naziv <> "" Then
                    lbnOvlasteniServis.Text = cPartner.Naziv
                Else
                    ' Set before the dialog so PartnerPuniCallBack fills the service fields rather
                    ' than the customer ones.
                    trenutnidelegatPartner = "ovlasteniServis"
                    Dim frm As New PartneriForm(modConstants.tablicaKonta.Partneri)
                    ' A leading "-" switches the dialog to search mode VrstaPozivaEnum.Naziv; the
                    ' typed text is passed as PosiljalacVrijednost.
                    If ctl.Text.StartsWith("-") Then
                        frm.VrstaPoziva = VrstaPozivaEnum.Naziv
                    End If
                    frm.SetPartnerPuniCallBack = AddressOf PartnerPuniCallBack
                    frm.PosiljalacVrijednost = ctl.Text
                    ' Without OK the field is cleared, but Validating is not cancelled, so focus
                    ' can leave with an empty service.
                    If frm.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then
                        ctl.Text = String.Empty
                        lbnOvlasteniServis.Text = String.Empty
                    End If
                    frm.Close()
                End If
                cPartner.Dispose()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Resolves the customer code and returns False only when the dialog is cancelled. When
    ''' pozvanPrekoPrimaoca is True, txtObrJed keeps its current value instead of taking the
    ''' partner's ObrJed.
    ''' </summary>
    Private Function KupacLostFocus(ByVal pozvanPrekoPrimaoca As Boolean, ByVal ctl As TextEdit) As Boolean
        KupacLostFocus = True
        cPartner = New classPartneri(ctl.Text)
        If cPartner.Naziv <> String.Empty Then
            lbnKupac.Text = cPartner.Naziv
        Else
            Dim frm As New PartneriForm(modConstants.tablicaKonta.Partneri)
            If ctl.Text.StartsWith("-") Then
                frm.VrstaPoziva = VrstaPozivaEnum.Naziv
            End If
            trenutnidelegatPartner = "Kupac"
            frm.SetPartnerPuniCallBack = AddressOf PartnerPuniCallBack
            frm.PosiljalacVrijednost = ctl.Text
            If frm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                ' After OK the callback has already written txtKupac, so cPartner is rebuilt from
                ' that code to read ObrJed.
                cPartner.Dispose()
                cPartner = New classPartneri(txtKupac.Text)
            Else
                ctl.Text = ""
                lbnKupac.Text = ""
                KupacLostFocus = False
            End If
            frm.Close()
        End If
        If KupacLostFocus Then
            If Not pozvanPrekoPrimaoca Then
                txtObrJed.Text = cPartner.ObrJed
            End If

            ' Calls the unit validation directly with Nothing as the event args whenever a unit is
            ' present.
            If Not String.IsNullOrWhiteSpace(txtObrJed.Text) Then
                txtObrJed_Validating(txtObrJed, Nothing)
            End If

        End If

        cPartner.Dispose()
    End Function

    Private Function PrimalacLostFocus(ByVal ctl As TextEdit) As Boolean

        PrimalacLostFocus = True

        ' A found partner fills the description from PuniOpisPrimaoca; otherwise the dialog fills
        ' it through PrimalacOpisCallBack.
        cPartner = New classPartneri(ctl.Text)
        If cPartner.Naziv <> "" Then
            txtPrimalacOpis.Text = cPartner.PuniOpisPrimaoca
        Else
            Dim frm As New PartneriForm(modConstants.tablicaKonta.Partneri)
            If ctl.Text.StartsWith("-") Then
                frm.VrstaPoziva = VrstaPozivaEnum.Naziv
            End If
            frm.SetPrimalacCallBack = AddressOf PrimalacOpisCallBack
            frm.PosiljalacVrijednost = ctl.Text
            If frm.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then
                ctl.Text = String.Empty
                txtPrimalacOpis.Text = String.Empty
                PrimalacLostFocus = False
            End If
            frm.Close()
        End If
        cPartner.Dispose()
    End Function
    ''' <summary>
    ''' Shared by the three price and quantity CalcEdits; recalculation runs only when the value
    ''' differs from myOldVrijednost.
    ''' </summary>
    Private Sub ceStavke_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles ceMPC.Validating, ceVPC.Validating, ceIzlaz.Validating
        If myOldVrijednost <> DirectCast(sender, DevExpress.XtraEditors.CalcEdit).EditValue Then
            PreracunStavki(sender)
        End If
    End Sub

    ''' <summary>
    ''' bDirekt prints straight to the printer; otherwise a ribbon preview opens.
    ''' </summary>
    Private Sub Printaj(ByVal bDirekt As Boolean, Optional ByVal bkaoIzlaz As Boolean = False)
        ' Requires printing enabled and at least one detail row; the report id comes from
        ' colREZ_ID of the focused header row, and CInt throws if it is not numeric.
        If (btnPrint.Enabled = True) AndAlso (GVSta.RowCount <> 0) Then
            Dim strId As String = ""
            strId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colREZ_ID).ToString()
            Dim rpt As New ReversiRpt(CInt(strId), 0)
            Dim pt As New DevExpress.XtraReports.UI.ReportPrintTool(rpt, False)
            If bDirekt Then
                pt.Print()
                rpt.Dispose()
            Else
                pt.ShowRibbonPreview()
                ' The report stays in use while the preview is open, so disposal waits for the
                ' preview form's FormClosed.
                AddHandler pt.PreviewRibbonForm.FormClosed, Sub(s As Object, a As System.Windows.Forms.FormClosedEventArgs)
                                                                rpt.Dispose()
                                                            End Sub
            End If

        End If
    End Sub

    Private Sub PrintajPopratneDokumente(ByVal Vrsta As Short)

        If (btnPrint.Enabled = True) AndAlso (GVSta.RowCount <> 0) Then
            Dim Id As String = ""
            Id = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colREZ_ID).ToString()
            ' Vrsta 0 and 2 build ReversiOtpremaRpt with mode 0 or 2, 1 builds ReversiDOARpt, and
            ' 3 builds ReversiRpt with mode 1; any other value shows nothing.
            Select Case Vrsta
                Case 0
                    Dim rpt As New ReversiOtpremaRpt(CInt(Id), 0)
                    Dim report As New DevExpress.XtraReports.UI.ReportPrintTool(rpt, False)
                    report.ShowRibbonPreview()
                Case 1
                    Dim rpt As New ReversiDOARpt(CInt(Id))
                    Dim report As New DevExpress.XtraReports.UI.ReportPrintTool(rpt, False)
                    report.ShowRibbonPreview()
                Case 2
                    Dim rpt As New ReversiOtpremaRpt(CInt(Id), 2)
                    Dim report As New DevExpress.XtraReports.UI.ReportPrintTool(rpt, False)
                    report.ShowRibbonPreview()
                Case 3
                    Dim rpt As New ReversiRpt(CInt(Id), 1)
                    Dim report As New DevExpress.XtraReports.UI.ReportPrintTool(rpt, False)
                    report.ShowRibbonPreview()
            End Select
        End If

    End Sub

    Private Sub KopiranjeDokumentaServis()
        ' Copying needs a focused data row and a non-offline state.
        If GVZag.FocusedRowHandle >= 0 Then
            If gOnlineOffLine <> OnlineOffLine.OffLine Then
                Dim sConn As String = String.Empty
                ' Reloads the header into the editors, then turns it into a new document: today's
                ' date, a fresh number from DajMiNoviBrojReversa for _Konto and the current year,
                ' isNew set and a new zagId.
                LoadZaglavlje()
                deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
                txtBroj.Text = clZag.DajMiNoviBrojReversa(_Konto, Year(Now))
                isNew = True
                zagId = NewInt()
                GVZag.ClearSelection()
                ' Restores grid focus to myFazRowIndex after clearing the selection.
                GVZag.FocusedRowHandle = myFazRowIndex
            End If
        End If
    End Sub

    ''' <summary>
    ''' trenutnoPravo starts as the user's Predracuni right, and a warehouse right below 2 caps it.
    ''' For example, user 3 and warehouse 1 give 1, and warehouse 2 keeps 3. A warehouse missing
    ''' from TLV counts as 0.
    ''' </summary>
    Private Sub PostaviPravo(ByVal Skladiste As Short)
        Dim trow As DevExpress.XtraTreeList.Nodes.TreeListNode
        trow = TLV.FindNodeByFieldValue("SKL_ID", Skladiste)
        Dim skladistePravo As Short = 0
        If Not trow Is Nothing Then
            skladistePravo = trow.GetValue(tlvVrstaPrava)
        End If
        'provjera prava za uredjivanje racuna


        trenutnoPravo = GetUser.UserRights(gFirmaGUID).Predracuni
        If skladistePravo < 2 Then
            If trenutnoPravo > skladistePravo Then trenutnoPravo = skladistePravo
        End If
    End Sub
    Private Sub deDatum_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles deDatum.Validating
        Dim deCtrl As DevExpress.XtraEditors.DateEdit = sender
        ' ProvjeriTekucuGodinu runs only when a date is entered.
        If deCtrl.EditValue <> Nothing Then
            ProvjeriTekucuGodinu(deCtrl.EditValue)
        End If
    End Sub
    Private Sub PopulateCboNacinIsporuke()
        For Each s As String In Get_nizIsporukeNacin()
            cboNacinIsporuke.Properties.Items.Add(s)
        Next
        ' Each populate helper appends its list and preselects the first entry.
        cboNacinIsporuke.SelectedIndex = 0
    End Sub
    Private Sub PopulateCboStatusIsporuke()
        For Each s As String In nizIsporukeStatus
            cboStatusIsporuke.Properties.Items.Add(s)
        Next
        cboStatusIsporuke.SelectedIndex = 0
    End Sub
    Private Sub PopulateCboVrsteReversa()
        For Each s As String In nizVrsteReversa
            cboVrstaReversa.Properties.Items.Add(s)
        Next
        cboVrstaReversa.SelectedIndex = 0
    End Sub
    Private Sub PopulateMRUPodVD()
        ' Delegates filling the MRUPodVD editor to classRMRevZag.
        classRMRevZag.PopulateMRUPodVD(MRUPodVD)
    End Sub
End Class
