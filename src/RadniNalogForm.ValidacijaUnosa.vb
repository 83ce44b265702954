' Handles entry and checks for the work-order form's item code, customer and unit fields, moves
' the items grid between two panels, and deletes header and item rows. A field's Validating
' handler looks up the typed value. If nothing is found, it opens a selection form whose callback
' writes the picked code back into the field. For the item code, the Validated handler then
' applies the accepted item. The handlers share form state: myArtikalStruktura carries the lookup
' result from Validating to Validated, and myOLDSifra, staId, isNew and oldKupac decide when a
' lookup or duplicate check runs. Both delete routines confirm with the user, send a
' comma-separated ID list to the data class, then remove the rows locally and adjust focus.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class RadniNalogForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Stavke"

    ''' <summary>
    ''' Turns the typed code into an item using GetArtikalNameEx with _Konto. Unknown codes go to
    ''' the selection form. Known codes are checked against the existing item rows for duplicates,
    ''' and the result stays in myArtikalStruktura for txtSifra_Validated.
    ''' </summary>
    Private Sub txtSifra_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating
        Dim ctl = DirectCast(sender, TextEdit)
        ' Empty text clears the name label and is accepted without any lookup.
        If ctl.Text = "" Then
            lbnSifra.Text = String.Empty
            Exit Sub
        End If
        ' A code equal to myOLDSifra skips the lookup, so leaving an unchanged field does not
        ' prompt again.
        If myOLDSifra = ctl.EditValue Then Exit Sub

        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(ctl.Text, _Konto, True)

        ' A blank NazivZaLablu counts as not found. The selection form is then seeded with the
        ' typed text and with the Sifra and bar-code flag that the lookup returned.
        If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
            Dim frm As New CjenovnikForm
            frm.FilterSkladista = _Konto
            frm.VrstaSkladista = 3
            frm.SifraAkoJeIma = myArtikalStruktura.Sifra
            frm.JeNeaktivnaUCjenovniku = myArtikalStruktura.NadjenPoBarKodu
            frm.PosiljalacVrijednost = ctl.Text
            ' The first character picks the search mode: "/" KatBr, "*" BarKod, "-" Naziv,
            ' anything else Sifra. For example, "*4005" opens a bar-code search. The text cannot
            ' be empty here because of the earlier check.
            Select Case ctl.Text.Substring(0, 1)
                Case "/"
                    frm.VrstaPoziva = VrstaPozivaEnum.KatBr
                Case "*"
                    frm.VrstaPoziva = VrstaPozivaEnum.BarKod
                Case "-"
                    frm.VrstaPoziva = VrstaPozivaEnum.Naziv
                Case Else
                    frm.VrstaPoziva = VrstaPozivaEnum.Sifra
            End Select

            ' On a pick, the form calls ArtikalPuniCallBack, which writes the code and refreshes
            ' myArtikalStruktura.
            frm.SetArtikalPuniCallBack = New SetArtikalPuniDelegat(AddressOf ArtikalPuniCallBack)
            ' Any result other than OK clears the code and labels. The event is not cancelled, so
            ' focus can still leave the field.
            If frm.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                txtSifra.Text = String.Empty
                lblSifra.Text = LR(181)
                lbnSifra.Text = String.Empty
            End If
            frm.Close()
            frm.Dispose()
            ' Leaving here skips the duplicate check for codes chosen in the form.
            Exit Sub
        Else
            Dim chVr As Boolean = False
            Dim stavkaId As Integer = 0
            ' Searches the focused items view for a row whose RMS_SIFRA equals the entered value.
            With CType(GCSta.FocusedView, ColumnView)
                .BeginUpdate()
                Dim r As Integer = -1
                Dim col As GridColumn = .Columns("RMS_SIFRA")
                Try
                    r = .LocateByValue(r, col, ctl.EditValue)
                    ' Integer.MinValue is turned into -1, meaning no such row. Otherwise that
                    ' row's RMS_ID is kept in stavkaId.
                    If r = Integer.MinValue Then
                        r = -1
                    Else
                        stavkaId = .GetRowCellValue(r, Me.colRMS_ID)
                    End If
                Catch ex As Exception

                End Try
                .EndUpdate()
                ' A match is a duplicate when adding a new item, or when editing and the match is
                ' a row other than staId. A row that holds its own code is not flagged.
                If r <> -1 Then
                    If isNew Then
                        chVr = True
                    Else
                        'provjeravamo samo vrijednosti
                        If staId <> stavkaId Then
                            chVr = True
                        End If
                    End If
                End If

                If chVr Then
                    ShowYesNo(LR(1502), LR(1503), LR(21), False)
                    ' Answering No clears the code and cancels validation, so focus stays in the
                    ' field.
                    If gYesNo = ENUM_YES_NO.NO Then
                        ctl.EditValue = String.Empty
                        lbnSifra.Text = String.Empty
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            End With
            ' The accepted path replaces what was typed with the Sifra returned by the lookup.
            lblSifra.Text = LR(181)
            ctl.EditValue = myArtikalStruktura.Sifra
            lbnSifra.Text = myArtikalStruktura.NazivZaLablu
        End If
    End Sub

    ''' <summary>
    ''' Runs only after validation succeeds; an empty value does nothing. For a new item,
    ''' PostaviStvariZaArtikal always gets True. When editing, it gets True only if the code differs
    ''' from myOLDSifra. Per-warehouse stock is reloaded only when the code changed.
    ''' </summary>
    Private Sub txtSifra_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSifra.Validated
        Dim ctl As TextEdit = CType(sender, TextEdit)
        If ctl.EditValue = String.Empty Then Exit Sub
        If isNew Then
            PostaviStvariZaArtikal(ctl.EditValue, True)
        Else
            PostaviStvariZaArtikal(ctl.EditValue, myOLDSifra <> ctl.EditValue)
        End If
        If myOLDSifra <> ctl.EditValue Then
            PopulateStanjaArtiklaPoSkladistima(ctl.EditValue)
        End If
    End Sub

    ''' <summary>
    ''' Only Sifra is taken from the arguments. The item is fetched again so that myArtikalStruktura
    ''' matches what Validated will use.
    ''' </summary>
    Private Sub ArtikalPuniCallBack(ByVal Sifra As String, ByVal KatBr As String, ByVal Naziv As String, ByVal JM As String, _
                                    ByVal Vrsta As Short, ByVal NazivZaLablu As String, ByVal LokacijaOpis As String)
        txtSifra.Text = Sifra
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, _Konto, True)
        lbnSifra.Text = myArtikalStruktura.NazivZaLablu
    End Sub
    ''' <summary>
    ''' Keeps the pre-edit value in myOldVrijednost and selects the content so typing replaces it.
    ''' </summary>
    Private Sub ceStavke_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ceNC.GotFocus, ceMPC.GotFocus
        myOldVrijednost = DirectCast(sender, CalcEdit).EditValue
        sender.SelectAll()
    End Sub
#End Region

#Region "RasporedContrls"
    ''' <summary>
    ''' A control has only one parent, so GCSta is removed from one panel before being added to the
    ''' other. True moves it into pnlSta.Panel1. The focused handle is read first and restored
    ''' afterwards, and a negative handle becomes 0.
    ''' </summary>
    Private Sub SwitchControls(ByVal Ulaz As Boolean)
        Dim rH As Integer = GVSta.FocusedRowHandle
        If rH < 0 Then rH = 0

        If Ulaz Then
            SCC.Panel2.Controls.Remove(GCSta)
            'stvari koje se odnose na panel
            pnlSta.Panel1.Controls.Add(GCSta)

            GVSta.SelectRow(rH)
            GVSta.FocusedRowHandle = rH
        Else
            pnlSta.Panel1.Controls.Remove(GCSta)
            SCC.Panel2.Controls.Add(GCSta)

            GVSta.SelectRow(rH)
            GVSta.FocusedRowHandle = rH
        End If
    End Sub
#End Region

#Region "Brisanje"
    ''' <summary>
    ''' The guards run in order: display mode, a right below 4, no real focused row or the
    ''' auto-filter row, then offline mode. Each one exits before anything is deleted.
    ''' </summary>
    Private Sub BrisiZaglavlje()
        If myPRIKAZ = 1 Then Exit Sub   'kod prikaza nema moguænosti brisanja

        If trenutnoPravo < 4 Then
            WarningMessage(LR(2181))
            Exit Sub
        End If

        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub

        If gOnlineOffLine = OnlineOffLine.OffLine Then
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If

        Dim i As Integer = 0
        Dim s As String = ""

        Dim mes As String
        Dim cnt As Integer = 0
        Dim r As Integer
        ' This first pass only counts the selected rows to choose the prompt. One row shows its
        ' RMZ_DOK and date, several rows show a general message, and none exits.
        For Each r In CType(GVZag, ColumnView).GetSelectedRows
            i = r
            cnt += 1
        Next

        If cnt = 1 Then
            mes = GVZag.GetRowCellValue(Me.GVZag.FocusedRowHandle, colRMZ_DOK) & " - " & GVZag.GetRowCellValue(Me.GVZag.FocusedRowHandle, colRMZ_DATDOK)
            ShowYesNo(LR(2362), mes, LR(21))
        ElseIf cnt > 1 Then
            mes = LR(1469)
            ShowYesNo(mes, "", LR(21))
        Else
            Exit Sub
        End If
        If gYesNo = ENUM_YES_NO.NO Then Exit Sub

        Dim c As Boolean = False

        ' Pairs each RMZ_ID with its RMZ_OTAC_ID, so rows (10,0) and (11,10) give "10,0,11,10". c
        ' becomes True if any selected row has a non-empty RMZ_DDC.
        For Each r In CType(GVZag, ColumnView).GetSelectedRows
            i = r
            If s = "" Then
                s = GVZag.GetRowCellValue(i, colRMZ_ID).ToString & "," & GVZag.GetRowCellValue(i, colRMZ_OTAC_ID).ToString
            Else
                s = s & "," & GVZag.GetRowCellValue(i, colRMZ_ID).ToString & "," & GVZag.GetRowCellValue(i, colRMZ_OTAC_ID).ToString
            End If
            If NullToPrazno(GVZag.GetRowCellValue(i, colRMZ_DDC)) <> String.Empty Then
                c = True
            End If
        Next
        zagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
        myFazRowIndex = GVZag.FocusedRowHandle
        classRMZag.Delete(s, c, VrsteDokumenata.RadniNalog)

        ' Array.ConvertAll gathers every DataRow before the first removal, so removing rows cannot
        ' shift the handles still to be read.
        For Each dRow As DataRow In Array.ConvertAll(CType(GVZag, ColumnView).GetSelectedRows, Function(h As Integer) CType(GVZag, ColumnView).GetDataRow(h))
            dtZag.Rows.Remove(dRow)
        Next
        GCZag.RefreshDataSource()

        ' If the old focused index now equals the row count, focus moves up one row. For example,
        ' with 5 rows and index 4 deleted, 4 rows remain and focus goes to index 3.
        If myFazRowIndex > 0 Then
            If myFazRowIndex = dtZag.Rows.Count Then
                GVZag.FocusedRowHandle = myFazRowIndex - 1
            End If
        End If

        ' OsvjeziToDo starts asynchronously through BeginInvoke and is not awaited.
        Dim del As New ToDoDelegat(AddressOf OsvjeziToDo)
        del.BeginInvoke(Nothing, Nothing)

        ButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Follows the same flow as BrisiZaglavlje for items. Both the header grid and the item grid
    ''' must be focused on real rows.
    ''' </summary>
    Private Sub BrisiStavku()
        If myPRIKAZ = 1 Then Exit Sub   'kod prikaza nema moguænosti brisanja

        If trenutnoPravo < 4 Then
            WarningMessage(LR(2181))
            Exit Sub
        End If

        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub
        If GVSta.FocusedRowHandle = Integer.MinValue Or GVSta.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub

        If gOnlineOffLine = OnlineOffLine.OffLine Then
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If

        Dim i As Integer = 0
        Dim s As String = ""

        Dim mes As String

        Dim cnt As Integer = 0
        Dim r As Integer
        For Each r In CType(GVSta, ColumnView).GetSelectedRows
            i = r
            cnt += 1
        Next

        If cnt = 1 Then
            mes = CType(GVSta, ColumnView).GetFocusedRowCellValue(colRMS_SIFRA) & " - " & CType(GVSta, ColumnView).GetFocusedRowCellValue(colART_NAZIV)
            ShowYesNo(LR(2362), mes, LR(21))
        ElseIf cnt > 1 Then
            mes = LR(1469)
            ShowYesNo(mes, "", LR(21))
        Else
            Exit Sub
        End If
        If gYesNo = ENUM_YES_NO.NO Then Exit Sub

        For Each r In CType(GVSta, ColumnView).GetSelectedRows
            i = r
            If s = "" Then
                ' Builds a plain list of RMS_IDs, for example "5,7".
                s = GVSta.GetRowCellValue(i, colRMS_ID).ToString
            Else
                s = s & "," & GVSta.GetRowCellValue(i, colRMS_ID).ToString
            End If
        Next
        ' Records the focused item and its index before deletion; the index is used to move focus
        ' afterwards.
        staId = CType(GVSta, ColumnView).GetFocusedRowCellValue(colRMS_ID)
        myFasRowIndex = GVSta.FocusedRowHandle
        classRMSta.Delete(s, 3)

        For Each dRow As DataRow In Array.ConvertAll(CType(GVSta, ColumnView).GetSelectedRows, Function(h As Integer) CType(GVSta, ColumnView).GetDataRow(h))
            dtSta.Rows.Remove(dRow)
        Next
        GCSta.RefreshDataSource()

        If myFasRowIndex > 0 Then
            If myFasRowIndex = dtSta.Rows.Count Then
                GVSta.FocusedRowHandle = myFasRowIndex - 1
            End If
        End If

        ButtonsEnabled()
    End Sub
#End Region

#Region "TextEditGotFocus"
    ''' <summary>
    ''' Selects the whole text so typing replaces it.
    ''' </summary>
    Private Sub txtNaZaglavlju_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBroj.GotFocus, txtObrJed.GotFocus, txtTKM.GotFocus, txtPrateciDok.GotFocus
        sender.SelectAll()
    End Sub
#End Region

#Region "Naruèitelj"
    ''' <summary>
    ''' Stores the text at focus so Validating checks the customer again only if the text changed.
    ''' </summary>
    Private Sub txtZaKupca_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtZaKupca.GotFocus
        oldKupac = CType(sender, TextEdit).Text
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Empty text clears the name label. Changed text is checked, and a failed check cancels
    ''' leaving the field.
    ''' </summary>
    Private Sub txtZaKupca_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtZaKupca.Validating
        Dim ctl = DirectCast(sender, TextEdit)
        If ctl.Text = "" Then
            Me.lbnZaKupca.Text = ""
        Else
            If ctl.Text <> oldKupac Then
                If Not ZaKupcaValidacija(ctl) Then
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' A non-empty Naziv from classPartneri means the partner was found. Otherwise PartneriForm
    ''' opens, with a name search for a "-" prefix. A cancelled form clears the field and returns
    ''' False. On success, tenders are reloaded for deDatum and the code.
    ''' </summary>
    Private Function ZaKupcaValidacija(ByVal ctl As TextEdit) As Boolean
        ZaKupcaValidacija = True
        cPartner = New classPartneri(ctl.Text)
        If cPartner.Naziv <> "" Then
            Me.lbnZaKupca.Text = cPartner.Naziv
        Else
            Dim p As New PartneriForm(1)
            If ctl.Text.StartsWith("-") Then
                p.VrstaPoziva = VrstaPozivaEnum.Naziv
            End If
            p.SetPartnerCallBack = New SetPartnerDelegat(AddressOf PartnerCallBack)
            p.PosiljalacVrijednost = ctl.Text
            If p.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                ctl.Text = ""
                Me.lbnZaKupca.Text = ""
                ZaKupcaValidacija = False
            End If
            p.Close()
            p.Dispose()
        End If
        ' cPartner is disposed on both paths.
        cPartner.Dispose()
        If ZaKupcaValidacija Then
            PopulateLookupTenderi(Me.deDatum.EditValue, Me.txtZaKupca.Text)
        End If
    End Function
    Private Sub PartnerCallBack(ByVal PartnerSifra As String, ByVal partnerNaziv As String)
        txtZaKupca.Text = PartnerSifra
        Me.lbnZaKupca.Text = partnerNaziv
    End Sub
#End Region

#Region "ObrJed"
    ''' <summary>
    ''' A non-empty OJ_NAZIV shows the name. Otherwise ObrJedForm opens, searching by name for a "-"
    ''' prefix and by code otherwise. A cancelled form clears the field, but e.Cancel is never set.
    ''' </summary>
    Private Sub txtObrJed_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtObrJed.Validating
        Dim ctl = DirectCast(sender, TextEdit)
        If ctl.Text = "" Then
            lbnObrJed.Text = ""
            Exit Sub
        End If

        Dim dr As DataRow = classObrJed.GetObrJed(ctl.Text)
        If dr("OJ_NAZIV") <> "" Then
            lbnObrJed.Text = dr("OJ_NAZIV")
        Else
            Dim frm As New ObrJedForm
            frm.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)
            If ctl.Text.StartsWith("-") Then
                frm.VrstaPoziva = VrstaPozivaEnum.Naziv
            Else
                frm.VrstaPoziva = VrstaPozivaEnum.Sifra
            End If
            frm.PosiljalacVrijednost = ctl.Text
            If frm.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                ctl.Text = ""
                lbnObrJed.Text = ""
            End If
            frm.Close()
            frm.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Writes the chosen unit code and name back into the field and its label.
    ''' </summary>
    Private Sub ObrJedCallBack(ByVal id As String, ByVal naziv As String)
        txtObrJed.Text = id
        lbnObrJed.Text = naziv
    End Sub
#End Region

End Class
