' Builds, copies and edits invoice documents from the rows selected in the GView grid, and keeps
' the invoice date, due-date and customer fields consistent. The document-building functions each
' join the selected rows' RMZ_ID values into a comma-separated list and pass it to one
' classServisiRM call, together with the header fields the user filled in.
' KopirajViseFakturaOdjednom works row by row instead: it saves a new header, then copies that
' header's items. The Validating handlers recompute either the due date or the day count whenever
' the other one changes.
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Menu

Partial Public Class FaktureServisiForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Properties"

    '폚em퀌 prozivaju푲i formu
#End Region

#Region "Fakture iz RN"
    ''' <summary>
    ''' Returns True with VraceniZagID set to the new header ID. Returns False if a required field
    ''' is missing or the service returns ID 0. Service messages go to MyNotePad whether or not the
    ''' call succeeded.
    ''' </summary>
    Private Function NapraviFakturuOdRNVozila(ByRef VraceniZagID As Integer) As Boolean
        NapraviFakturuOdRNVozila = True

        Dim strTitle As String = String.Empty
        Dim sb As New System.Text.StringBuilder
        Dim ControlToFocus As Control = Nothing
        Dim iTmp As Integer = 0

        Dim sMess As String = ""

        ' Index 0 appends to the invoice picked in LookUFakture. For a new invoice, iTmp stays 0
        ' and the header fields must be filled.
        If rgVrstaFakture.SelectedIndex = 0 Then ' tra퇺 se postoje넖 faktura
            If LookUFakture.EditValue = Nothing Then
                WarningMessage(LR(175) & vbCrLf & LR(352))
                Return False
            End If
            iTmp = LookUFakture.EditValue
        Else ' Nova faktura
            ' ControlToFocus is set only when the heading line is first appended, so focus goes to
            ' the first empty field. For example, if only the date and processing unit are empty,
            ' both are listed and deDatum gets focus.
            If String.IsNullOrWhiteSpace(txtKupac.Text) Then
                sb.AppendLine(LR(176))
                sb.AppendLine(" - " & lblKupac.Text)
                ControlToFocus = txtKupac
            End If
            If deDatum.EditValue = Nothing Then
                If sb.Length = 0 Then
                    sb.AppendLine(LR(176))
                    ControlToFocus = deDatum
                End If
                sb.AppendLine(" - " & lblDatum.Text)
            End If
            If LookUpObrJed.EditValue = Nothing Then
                If sb.Length = 0 Then
                    sb.AppendLine(LR(176))
                    ControlToFocus = LookUpObrJed
                End If
                sb.AppendLine(" - " & lblObrJed.Text)
            End If
            If sb.Length > 0 Then
                strTitle = sb.ToString
            End If
            If Not String.IsNullOrWhiteSpace(strTitle) Then
                WarningMessage(strTitle & vbCrLf & LR(352))
                ControlToFocus.Focus()
                Return False
            End If
            ' An empty currency defaults to the company's domestic currency before the call.
            If LookUpValuta.EditValue Is Nothing Then
                LookUpValuta.EditValue = GetFirma.DomVal
            End If
        End If

        Dim row As DataRow
        Dim sRMZ_IDs As String = String.Empty

        ' Selected rows with RMZ_ID 12 and 15 give "12,15". With no selection the list is empty.
        For i As Integer = 0 To GView.SelectedRowsCount - 1
            row = GView.GetDataRow(GView.GetSelectedRows(i))
            If String.IsNullOrEmpty(sRMZ_IDs) Then
                sRMZ_IDs = CStr(row("RMZ_ID"))
            Else
                sRMZ_IDs = sRMZ_IDs & "," & row("RMZ_ID")
            End If
        Next i

        sMess = ""
        VraceniZagID = classServisiRM.Fakture_IzRadnihNalogaVozila(sRMZ_IDs, _
                                                                   txtKupac.Text, _
                                                                   iTmp, _
                                                                   deDatum.EditValue, _
                                                                   LookUpNacinPlacanja.EditValue, _
                                                                   LookUpObrJed.EditValue, _
                                                                   deDPO.Text, _
                                                                   LookUpValuta.EditValue, _
                                                                   ceSpojiKolicine.Checked, _
                                                                   myVrstaSkladista, _
                                                                   sMess)
        If Not String.IsNullOrEmpty(sMess) Then
            MyNotePad(sMess)
        End If
        If VraceniZagID = 0 Then NapraviFakturuOdRNVozila = False

    End Function
#End Region

#Region "Fakture - Stavke kalkulacije"
    ''' <summary>
    ''' Uses the same ID list as the invoice builder to add calculation items to myUZagID. Any
    ''' non-empty string returned by the service counts as failure and is shown as a warning.
    ''' </summary>
    Private Function NapraviStavkeKalkulacije() As Boolean
        NapraviStavkeKalkulacije = True

        Dim row As DataRow
        Dim sb As New System.Text.StringBuilder

        For i As Integer = 0 To GView.SelectedRowsCount - 1
            row = GView.GetDataRow(GView.GetSelectedRows(i))

            If sb.Length = 0 Then
                sb.Append(row("RMZ_ID"))
            Else
                sb.Append("," & row("RMZ_ID"))
            End If
        Next i

        Dim sMess As String = ""

        sMess = classServisiRM.Kalkulacije_StavkeIzNarudzbi(sb.ToString, myUZagID, mySkladiste, myVrstaSkladista, False, 0)

        If Not String.IsNullOrEmpty(sMess) Then
            WarningMessage(sMess)
            NapraviStavkeKalkulacije = False
        End If

    End Function

#End Region

#Region "KopirajVi큄eFakturaOdjednom"
    ''' <summary>
    ''' The result is assigned only after the loop finishes. An empty selection, or any early Exit
    ''' Function, therefore returns False. Headers copied in earlier iterations remain saved.
    ''' </summary>
    Private Function KopirajViseFakturaOdjednom() As Boolean
        Dim bRet As Boolean = True
        Dim row As DataRow
        Dim sMess As String = String.Empty
        Dim iOldID As Integer = 0

        Dim i As Integer = GView.SelectedRowsCount

        If i = 0 Then
            WarningMessage(LR(175) & vbCrLf & LR(1040))

        Else
            Dim StartDate As DateTime
            Dim EndDate As DateTime
            Dim iNewID As Integer

            For i = 0 To GView.SelectedRowsCount - 1
                row = GView.GetDataRow(GView.GetSelectedRows(i))
                '****************** KOPIRAJ ZAGLAVLJE ******************
                clZag = New classRMZag(CInt(row("RMZ_ID")))
                With clZag
                    ' The gap between the document date and the due date is kept. A source whose
                    ' due date was 30 days after its document date gets a copy due 30 days after
                    ' the new document date.
                    StartDate = .P04_RMZ_DATDOK
                    EndDate = .P17_RMZ_DPO
                    Dim iDel As Long = DateDiff(DateInterval.Day, StartDate, EndDate)
                    .P04_RMZ_DATDOK = FMDT(Now)
                    .P17_RMZ_DPO = DateAdd(DateInterval.Day, iDel, .P04_RMZ_DATDOK)
                    .P02_RMZ_SKLADISTE = mySkladiste
                    iOldID = row("RMZ_ID")
                    ' The copy gets a fresh number for the current year, warehouse and document
                    ' type.
                    .P03_RMZ_DOK = .DajMiNoviBrojFakture(mySkladiste, _
                                 CShort(Year(Now)), _
                                 myVrstaDokumenta, _
                               isFU, "")
                    .P09_RMZ_VD = CShort(myVrstaDokumenta)
                    ' The three pre-invoice document types get sub-type 0; every other type gets
                    ' the text sub-type.
                    If myVrstaDokumenta = VrsteDokumenata.MaloprodajniPredracuni Or myVrstaDokumenta = VrsteDokumenata.ProizvodniPredracuni Or myVrstaDokumenta = VrsteDokumenata.VeleprodajniPredracuni Then
                        .P10_RMZ_PodVD = 0
                    Else
                        .P10_RMZ_PodVD = "Normalna faktura"
                    End If
                    ' The parent link, order/voucher fields and the two reference fields are
                    ' cleared. The accompanying-document number and date mirror the new number and
                    ' date. The copy is assigned to the current user and is not posted.
                    .P11_RMZ_OTAC_ID = 0
                    .P05_RMZ_VN = String.Empty
                    .P06_RMZ_NALOG = String.Empty
                    .P07_RMZ_DATNALOG = Nothing
                    .P24_RMZ_DOKPRATECI = .P03_RMZ_DOK
                    .P25_RMZ_DATDOKPRATECI = .P04_RMZ_DATDOK
                    .P26_RMZ_BF = String.Empty
                    .P27_RMZ_RF = String.Empty
                    .P41_RMZ_USERID = New Guid(GetUser.UserID)
                    .P37_RMZ_KNJIZENO = False
                End With
                iNewID = NewInt()
                Dim RAsync As New classRMSnimiZagAsync(True, clZag, "", "")
                RAsync.oldID = iNewID
                RAsync.iTip = 1
                'SKINI PODATKE O NACINU PLACANJA ZA DOKUMENT
                Dim dt As New DataTable("NP")

                ' Payment-method rows are read from the source header and handed to the saver
                ' through pomocniDT, so they are stored with the new header.
                dt = clZag.PopulateGridNacinaPlacanja(iOldID)

                'SAMO A AKO TRE巐 DODATI NU콯NE PODATKE
                RAsync.pomocniDT = dt
                ' The saver returns the new header ID. A non-empty sMess stops the whole loop at
                ' this row.
                iNewID = RAsync.SnimiZagSync(sMess)
                clZag.P01_RMZ_ID = iNewID
                If Not String.IsNullOrWhiteSpace(sMess) Then
                    WarningMessage(sMess)
                    Exit Function
                End If
                '****************** KOPIRAJ STAVKE ******************
                Dim RSAsync As New classRMSnimiStaAsync
                ' Items are copied from the source header ID to the newly saved one.
                sMess = RSAsync.SnimiStaPrekoCopy(iOldID, iNewID, 1)
                If Not String.IsNullOrWhiteSpace(sMess) Then
                    WarningMessage(sMess)
                    Exit Function
                End If
                '****************** SRE퀎VANJE ******************
                clZag.Dispose()
                If Not dt Is Nothing Then
                    dt.Clear()
                    dt.Dispose()
                End If
            Next i
            KopirajViseFakturaOdjednom = bRet
        End If
    End Function
#End Region


#Region "PromjeniPartnera"

    ''' <summary>
    ''' Applies the customer code in txtKupac to every selected invoice. cePromjeniPrimaoca decides
    ''' whether the recipient changes as well. The service's Boolean is returned unchanged.
    ''' </summary>
    Private Function PromjeniPartnera() As Boolean

        Dim row As DataRow
        Dim sb As New System.Text.StringBuilder

        For i As Integer = 0 To GView.SelectedRowsCount - 1
            row = GView.GetDataRow(GView.GetSelectedRows(i))

            If sb.Length = 0 Then
                sb.Append(row("RMZ_ID"))
            Else
                sb.Append("," & row("RMZ_ID"))
            End If
        Next i
        PromjeniPartnera = classServisiRM.PromjeniPartneraNaFakturama(txtKupac.Text, sb.ToString, cePromjeniPrimaoca.Checked)
    End Function
#End Region

    ''' <summary>
    ''' Only when the form was opened for a calculation, data rows (non-negative handles) with a
    ''' non-zero colRMS_IZLAZVPV get a gradient background.
    ''' </summary>
    Private Sub GView_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GView.RowStyle
        If myPosiljalac = "Kalkulacija" Then
            Dim view As GridView = DirectCast(sender, GridView)
            If e.RowHandle >= 0 Then
                If NullToNula(view.GetRowCellValue(e.RowHandle, colRMS_IZLAZVPV)) <> 0 Then
                    e.Appearance.BackColor = Color.WhiteSmoke
                    e.Appearance.BackColor2 = Color.YellowGreen
                End If
            End If
        End If
    End Sub

    Private Delegate Sub ComboDelegat()
    Private Delegate Sub DataDelegat(myDT As DataTable)

    ''' <summary>
    ''' Keeps date, due date and day count in step. Editing deDatum moves deDPO by the day count;
    ''' editing deDPO recomputes the day count. For example, with 15 days, a date moved to day 1
    ''' puts the due date on day 16. Setting the due date 20 days after the date writes "20".
    ''' </summary>
    Private Sub deDatum_i_deDPO_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles deDPO.Validating, deDatum.Validating
        Dim ctl As DevExpress.XtraEditors.DateEdit = CType(sender, DevExpress.XtraEditors.DateEdit)
        If ctl.EditValue <> Nothing Then
            ' A blank day count is treated as 0 so that CDbl has a number to convert.
            If String.IsNullOrWhiteSpace(txtDpoDani.Text) Then
                txtDpoDani.Text = "0"
            End If
            If ctl.Name = "deDatum" Then
                ProvjeriTekucuGodinu(ctl.EditValue)
                deDPO.EditValue = DateAdd(DateInterval.Day, CDbl(txtDpoDani.Text), CDate(deDatum.EditValue))

            ElseIf ctl.Name = "deDPO" Then

                txtDpoDani.Text = DateDiff(DateInterval.Day, deDatum.EditValue, deDPO.EditValue)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Changing the day count moves the due date, but only once a document date exists.
    ''' </summary>
    Private Sub txtDpoDani_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDpoDani.Validating
        Dim ctl As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)

        If String.IsNullOrWhiteSpace(ctl.Text) Then
            ctl.Text = "0"
        End If
        If Me.deDatum.EditValue <> Nothing Then
            deDPO.EditValue = DateAdd(DateInterval.Day, CDbl(txtDpoDani.Text), CDate(deDatum.EditValue))
        End If
    End Sub

    Private Sub txtKupac_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKupac.GotFocus
        ' The customer code is remembered on entry, before any edit.
        oldKupac = NullToPrazno(CType(sender, DevExpress.XtraEditors.TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) _
        Handles deDPO.GotFocus, deDatum.GotFocus, txtDPODani.GotFocus
        sender.SelectAll()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' An empty code clears the name label. A code that resolves to a partner shows its name.
    ''' Otherwise PartneriForm opens as a picker; a leading "-" switches it to name search. If the
    ''' picker is not confirmed, the field is cleared and e.Cancel keeps focus here.
    ''' </summary>
    Private Sub txtKupac_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtKupac.Validating
        Dim txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If txt.Text = "" Then
            Me.lbnKupac.Text = ""
        Else
            Me.cPartner = New classPartneri(txt.Text)
            If Me.cPartner.Naziv <> "" Then
                Me.lbnKupac.Text = Me.cPartner.Naziv
            Else
                Dim fPar As New PartneriForm(1)
                If txt.Text.StartsWith("-") Then
                    fPar.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                ' On a confirmed pick, KupacCallback writes the chosen code and name back into
                ' this form.
                fPar.SetPartnerCallBack = New SetPartnerDelegat(AddressOf KupacCallback)
                fPar.PosiljalacVrijednost = txt.Text
                If fPar.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    txt.Text = ""
                    Me.lbnKupac.Text = ""
                    e.Cancel = True
                End If
                fPar.Close()
            End If
            Me.cPartner.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Called by PartneriForm with the selected partner's code and name.
    ''' </summary>
    Private Sub KupacCallback(ByVal sifra As String, ByVal Naziv As String)
        txtKupac.Text = sifra
        lbnKupac.Text = Naziv
    End Sub
End Class
