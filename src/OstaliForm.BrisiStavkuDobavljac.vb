' Handles the item grid of a document form: deleting selected items, checking the unit and
' supplier fields, recalculating values when a numeric editor changes, and printing. The unit and
' supplier checks first look the typed value up. If the name comes back empty, they open a picker
' dialog that writes its choice back through a callback into the text box and its label. Deletion
' and printing read the focused header row in GVZag and the rows of GVSta, which are backed by
' dtSta. Both refuse to run when the focused handle is Integer.MinValue or the other special
' handle value.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Partial Public Class OstaliForm
    Inherits DevExpress.XtraEditors.XtraForm


#Region " Windows glavne proceduri "

#End Region

#Region " Funkcije za manipulaciju s dokumentima "

    ''' <summary>
    ''' Deletes every selected item row, first from the database in one call with a comma-separated
    ''' ID list and then from dtSta. It keeps the grid focus on a real row afterwards and refreshes
    ''' the button states.
    ''' </summary>
    Private Sub BrisiStavku()

        ' myPRIKAZ = 1 blocks editing here before any rights or selection checks.
        If myPRIKAZ = 1 Then Exit Sub

        ' Users whose right is below Dodavanje get a warning and nothing is deleted.
        If trenutnoPravo < PravaKorisnika.Dodavanje Then
            WarningMessage(LR(2181))
            Exit Sub
        End If

        ' Both grids need a real focused row; a special handle on either one stops the delete.
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub
        If (GVSta.FocusedRowHandle = Integer.MinValue Or GVSta.FocusedRowHandle = -2147483646) Then Exit Sub
        ' Deleting needs the online connection, so offline mode only shows the unavailable-option
        ' notice.
        If gOnlineOffLine = OnlineOffLine.OffLine Then OpcijaNijeDostupnaUOffLine() : Exit Sub
        Dim nRowIndex As Integer = 0
        Dim IDStavkeZaBrisanje As String = ""
        Dim x As String
        Dim selectedCount As Integer = 0

        ' The count decides the confirmation text; zero selected rows exits without asking.
        Dim selektovaniZaBrojanje() As Integer = GVSta.GetSelectedRows()
        For Each nRowIndex In selektovaniZaBrojanje
            selectedCount += 1
        Next

        ' With one row, the prompt names it by code and article name; with several rows it uses a
        ' generic message.
        If selectedCount = 1 Then
            x = GVSta.GetFocusedRowCellValue(colRMS_SIFRA) & " - " & GVSta.GetFocusedRowCellValue(colART_NAZIV)
            ShowYesNo(LR(2362), x, LR(21))
        ElseIf selectedCount > 1 Then
            x = LR(1469)
            ShowYesNo(x, "", LR(21))
        Else
            Exit Sub
        End If

        ' gYesNo is read right after the dialog, so only a NO answer stops the delete here.
        If gYesNo = ENUM_YES_NO.NO Then Exit Sub

        ' Builds the ID list in selection order, e.g. selected rows with RMS_ID 12 and 15 give
        ' "12,15".
        Dim selektovaniZaBrisanje() As Integer = GVSta.GetSelectedRows()
        For Each nRowIndex In selektovaniZaBrisanje
            If IDStavkeZaBrisanje = "" Then
                IDStavkeZaBrisanje = GVSta.GetRowCellValue(nRowIndex, colRMS_ID).ToString
            Else
                IDStavkeZaBrisanje = IDStavkeZaBrisanje & "," & GVSta.GetRowCellValue(nRowIndex, colRMS_ID).ToString
            End If
        Next

        staId = GVSta.GetFocusedRowCellValue(colRMS_ID)

        'SELEKTOVANI ROW U GRIDU STAVKI NAKON BRISANJA REDA
        myFasRowIndex = GVSta.FocusedRowHandle

        ' The database delete runs before the grid rows are removed, so the grid only changes
        ' after this call returns.
        classRMSta.Delete(IDStavkeZaBrisanje, 0)

        ' DataRow objects are collected first because removing a row shifts the handles of later
        ' rows, which would make the remaining selected handles point at the wrong rows.
        Dim selektovaniZaUklanjanje() As Integer = GVSta.GetSelectedRows()
        Dim redoviZaBrisanje As New System.Collections.Generic.List(Of DataRow)
        For Each nRowIndex In selektovaniZaUklanjanje
            redoviZaBrisanje.Add(GVSta.GetDataRow(nRowIndex))
        Next
        For Each red As DataRow In redoviZaBrisanje
            dtSta.Rows.Remove(red)
        Next

        ' After the refresh, if the focused handle equals the new row count it points past the
        ' end. E.g. 3 rows with focus on handle 2: deleting it leaves 2 rows, and focus moves to
        ' handle 1.
        GCSta.RefreshDataSource()
        'Kod brisanja posljednjeg reda ručna korekcija nakon RefreshDataSource 
        'FocusedRowHandle pokazuje na prazan red barem po ovoj biblioteci 27.08.2014.
        If myFasRowIndex > 0 AndAlso myFasRowIndex = dtSta.Rows.Count Then GVSta.FocusedRowHandle = myFasRowIndex - 1

        ButtonsEnabled()

    End Sub

#End Region

#Region " Funkcije za upravljanje grida "

    ''' <summary>
    ''' A non-empty unit code is resolved to its name. An empty name opens ObrJedForm, and an empty
    ''' field clears the label.
    ''' </summary>
    Private Sub txtObrJed_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtObrJed.Validating

        Dim Ctl As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If Ctl.Text <> "" Then

            Dim Row As DataRow

            Row = classObrJed.GetObrJed(Ctl.Text)

            If Row("OJ_NAZIV") <> "" Then

                lbnObrJed.Text = Row("OJ_NAZIV")

            Else

                Dim frm As New ObrJedForm
                frm.SetObrJedCallBack = AddressOf ObrJedCallBack
                ' A leading "-" makes the picker search by name; otherwise it searches by code.
                If Ctl.Text.StartsWith("-") Then
                    frm.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    frm.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If
                frm.PosiljalacVrijednost = Ctl.Text

                ' If the dialog is not confirmed, the field and label are cleared; on OK,
                ' ObrJedCallBack has already filled them.
                If frm.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    Ctl.Text = ""
                    lbnObrJed.Text = ""
                End If

                frm.Close()

            End If

        Else
            lbnObrJed.Text = ""
        End If


    End Sub

    ''' <summary>
    ''' Called by ObrJedForm to put the chosen code and name into the unit field and its label.
    ''' </summary>
    Private Sub ObrJedCallBack(ByVal id As String, ByVal naziv As String)

        txtObrJed.Text = id
        lbnObrJed.Text = naziv

    End Sub

    ''' <summary>
    ''' Cancelling validation keeps focus in the supplier field whenever DobavljacLostFocus rejects
    ''' the value.
    ''' </summary>
    Private Sub txtDobavljac_Validating(sender As Object, e As CancelEventArgs) Handles txtDobavljac.Validating

        Dim Ctl As DevExpress.XtraEditors.TextEdit
        Ctl = CType(sender, DevExpress.XtraEditors.TextEdit)

        If Ctl.Text <> "" Then
            If DobavljacLostFocus(False, Ctl) = False Then
                e.Cancel = True
                Exit Sub
            End If
        Else

            lbnDobavljac.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Only the supplier code and name are used from the picker's result; the other arguments are
    ''' ignored here.
    ''' </summary>
    Private Sub PartnerPuniCallBack(ByVal PartnerSifra As String, ByVal partnerNaziv As String, ByVal knjigaKUF As Short, ByVal knjigaKIF As Short, ByVal isPDVObveznik As Boolean, ByVal isDomaci As Boolean, ByVal porukaUpozorenja As String, ByVal TipPartnera As String, ByVal isZabranjeneFakture As Boolean, DPO As Integer)

        txtDobavljac.Text = PartnerSifra
        lbnDobavljac.Text = partnerNaziv

    End Sub

    ''' <summary>
    ''' Returns True only when the partner is resolved, either directly or through PartneriForm, and
    ''' the firm's transit supplier account is not blank. The resolved account is shown in
    ''' lblKontoPar.
    ''' </summary>
    Private Function DobavljacLostFocus(pozvanPrekoPrimaoca As Boolean, ctl As DevExpress.XtraEditors.TextEdit) As Boolean

        DobavljacLostFocus = True

        ' cPartner is replaced on each call and disposed at the end whatever the outcome.
        cPartner = New classPartneri(ctl.Text)

        If cPartner.Naziv <> String.Empty Then
            lbnDobavljac.Text = cPartner.Naziv
        Else
            Dim frm As New PartneriForm(1)
            If ctl.Text.StartsWith("-") Then
                frm.VrstaPoziva = VrstaPozivaEnum.Naziv
            End If
            frm.SetPartnerPuniCallBack = AddressOf PartnerPuniCallBack
            frm.PosiljalacVrijednost = ctl.Text

            ' A cancelled picker clears the field and label and fails the check, which skips the
            ' account step.
            If frm.ShowDialog(Me) <> DialogResult.OK Then
                ctl.Text = ""
                lbnDobavljac.Text = ""
                DobavljacLostFocus = False
            Else
                ' The partner is reloaded from txtDobavljac, because the callback writes the
                ' chosen code there rather than into ctl.
                cPartner = New classPartneri(txtDobavljac.Text)
            End If

            frm.Close()

        End If

        ' A blank transit account fails the check even for a valid partner, so validation is
        ' cancelled.
        If DobavljacLostFocus = True Then
            lblKontoPar.Text = GetFirma.KontoDobavljacaPrelazni
            If String.IsNullOrWhiteSpace(lblKontoPar.Text) Then
                WarningMessage(LR(1445))
                DobavljacLostFocus = False
            End If
        End If
        cPartner.Dispose()

    End Function

    ''' <summary>
    ''' One handler serves all nine quantity and price editors. It recalculates only when the edited
    ''' value differs from myOldVrijednost, so leaving an unchanged editor does nothing.
    ''' </summary>
    Private Sub ceStavke_Validating(sender As Object, e As CancelEventArgs) _
                Handles ceUlaz.Validating, ceNC.Validating, ceUlazNV.Validating, ceMPC.Validating,
                        ceUlazMPV.Validating, ceVPC.Validating, ceIzlaz.Validating, ceIzlazNV.Validating, ceIzlazMPV.Validating


        If myOldVrijednost <> CType(sender, CalcEdit).EditValue Then
            PreracunStavki(sender)
        End If

    End Sub

    ''' <summary>
    ''' Opens a ribbon preview of the UCD_Skart report for the focused header, built from its RMZ_ID
    ''' and RMZ_OTAC_ID. It needs btnPrint enabled and rows in both grids.
    ''' </summary>
    Private Sub PrintajSkart()

        If Not btnPrint.Enabled Then Exit Sub

        If GVSta.RowCount = 0 Then Exit Sub
        If GVZag.RowCount = 0 Then Exit Sub
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub

        Dim report = New UCD_Skart(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), CInt(GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)))
        Dim pt As New ReportPrintTool(report)
        pt.ShowRibbonPreview()

    End Sub

    ''' <summary>
    ''' Prints the focused document with the grid's current sort. bDirekt sends it straight to the
    ''' printer; otherwise a ribbon preview opens.
    ''' </summary>
    Private Sub PrintajUlazIzlaz(bDirekt As Boolean)

        If Not btnPrint.Enabled Then Exit Sub

        If GVSta.RowCount = 0 Then Exit Sub
        If GVZag.RowCount = 0 Then Exit Sub
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub

        Dim sDokument As String = ""
        sDokument = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID).ToString

        Dim brojStavki As Integer
        Dim cijenaIzmedjuRigota As Decimal

        If gOnlineOffLine = OnlineOffLine.OnLine Then

            brojStavki = GCSta.DataSource.Rows.Count

            ' If the database's item count for the document differs from the rows in dtSta,
            ' printing stops and the items grid is reloaded from the database.
            If classRMZag.KontrolaPrinta(GVZag.GetFocusedRowCellValue(colRMZ_ID), cijenaIzmedjuRigota) <> brojStavki Then
                WarningMessage("Stavke na ekranu se razlikuju od stavki koje su zapisane u bazu!" & vbNewLine & "Ponovo prekontrolišite dokument prije printanja.")
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
                Exit Sub
            End If

            ' With PracenjeFEFO = 4 the supporting records must pass the service check. Any answer
            ' other than "OK" is shown in a notepad window and printing stops.
            If GetFirma.PracenjeFEFO = 4 Then
                Dim msg1 As String = classServisiRM.FEFO4_ProvjeraUnesenePomocneEvidencije_Kalk_PRI(CInt(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)), 0, _vrstaDokumenta)
                If msg1 <> "OK" Then
                    MyNotePad(ParsirajCloudOdgovor(msg1))
                    Exit Sub
                End If
            End If

        Else

            ' FEFO level 4 cannot be checked offline, so printing is refused.
            If GetFirma.PracenjeFEFO = 4 Then
                ' pracenjeFEFO veze samo za online verziju
                WarningMessage(LR(3344))
                Exit Sub
            End If


        End If

        ' SORT ciljani report , najprije odredjivanje sort-a , pa provjera sto je izmjenjeno
        Dim sSortStr As String = ""
        Dim sSortStr2 As String = ""
        ' If reading the first sorted column throws, the sort falls back to RMS_ID ascending.
        Try
            sSortStr = GVSta.SortedColumns(0).FieldName
            sSortStr2 = GVSta.SortedColumns(0).SortOrder.ToString
        Catch ex As Exception
            sSortStr = "dbo.tblRMSta.RMS_ID"
            sSortStr2 = "Ascending"
        End Try

        ' Any sort order other than "Ascending" becomes DESC, including a column with no order
        ' set.
        If sSortStr2 = "Ascending" Then sSortStr2 = "ASC" Else sSortStr2 = "DESC"
        ' Maps the grid field to the SQL column the report sorts by. E.g. ART_NAZIV sorted
        ' descending gives "dbo.tblArtikli.ART_NAZIV DESC".
        Select Case sSortStr
            Case ""
                sSortStr = "dbo.tblRMSta.RMS_ID ASC"
            Case "RMS_SIFRA"
                sSortStr = "dbo.tblArtikli.ART_SIFRA " & sSortStr2
            Case "ART_KATBR"
                sSortStr = "dbo.tblArtikli.ART_KATBR " & sSortStr2
            Case "ART_NAZIV"
                sSortStr = "dbo.tblArtikli.ART_NAZIV " & sSortStr2
            Case "ART_JM"
                sSortStr = "dbo.tblArtikli.ART_JM " & sSortStr2
            Case "ART_GRUPA"
                sSortStr = "dbo.tblArtikli.ART_GRUPA " & sSortStr2
            Case "AGP_NAZIV"
                sSortStr = "dbo.tblArtGrupe.AGP_NAZIV " & sSortStr2
            Case "RMS_ULAZ"
                sSortStr = "dbo.tblRMSta.RMS_ULAZ " & sSortStr2
            Case "RMS_IZLAZ"
                sSortStr = "dbo.tblRMSta.RMS_IZLAZ " & sSortStr2
            Case "RMS_NC"
                sSortStr = "dbo.tblRMSta.RMS_NC " & sSortStr2
            Case "RMS_MARZA"
                sSortStr = "dbo.tblRMSta.RMS_MARZA " & sSortStr2
            Case "RMS_VPC"
                sSortStr = "dbo.tblRMSta.RMS_VPC " & sSortStr2
            Case "RMS_MPC"
                sSortStr = "dbo.tblRMSta.RMS_MPC " & sSortStr2
            Case "RMS_POPUSTPOS"
                sSortStr = "dbo.tblRMSta.RMS_POPUSTPOS " & sSortStr2
            Case "RMS_POPUSTV"
                sSortStr = "dbo.tblRMSta.RMS_POPUSTV " & sSortStr2
            Case "RMS_IZLAZNV"
                sSortStr = "dbo.tblRMSta.RMS_IZLAZNV " & sSortStr2
            Case "RMS_IZLAZVPV"
                sSortStr = "dbo.tblRMSta.RMS_IZLAZVPV " & sSortStr2
            Case "RMS_IZLAZMPV"
                sSortStr = "dbo.tblRMSta.RMS_IZLAZMPV " & sSortStr2
            Case "RMS_ULAZNV"
                sSortStr = "dbo.tblRMSta.RMS_ULAZNV " & sSortStr2
            Case "RMS_ULAZVPV"
                sSortStr = "dbo.tblRMSta.RMS_ULAZVPV " & sSortStr2
            Case "RMS_ULAZMPV"
                sSortStr = "dbo.tblRMSta.RMS_ULAZMPV " & sSortStr2
            ' Unmapped fields, and the fallback value from the catch, both end up as RMS_ID
            ' ascending.
            Case Else
                sSortStr = "dbo.tblRMSta.RMS_ID ASC"
        End Select

        ' DOKUMENT prateci tekst
        Dim sPratecitTekst As String = GVZag.GetFocusedRowCellValue(colRMZ_DOKPRATECI)

        ' REPORT
        Dim report = New RMOstaliUlazIzlazReport(CInt(sDokument), sSortStr, _vrstaDokumenta, sPratecitTekst)
        Dim pt As New ReportPrintTool(report)
        If bDirekt Then
            pt.Print()
        Else
            pt.ShowRibbonPreview()
        End If


    End Sub

#End Region

End Class
