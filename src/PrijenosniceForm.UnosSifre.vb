' Shows one item of the focused document in the edit controls and lets the user enter and check an
' article code. The item's second data row fills a second set of price and value controls. The
' code field keeps shared state between its handlers. GotFocus saves the old code in myOLDSifra.
' Validating fills myArtikalStruktura, either by direct lookup or through the CjenovnikForm picker
' and its callback. Validated then applies the article and recalculates only when the code has
' changed. Two further routines move the item grid between panels and delete the selected header
' rows after permission and confirmation checks.
Imports LineWin.modPomocneFunkcije
Imports LineWin.modConstants

Partial Public Class PrijenosniceForm
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Puni stavku"


    ''' <summary>
    ''' The focused grid row's ids drive LoadDva. The clSta properties read after that call fill the
    ''' "1" controls, and the first row of the returned table fills the "2" controls.
    ''' </summary>
    Private Sub LoadStavku()
        staid = GVSta.GetFocusedRowCellValue(colRMS_ID)
        otacStaID = GVSta.GetFocusedRowCellValue(colRMS_OTACID)

        clSta = New classRMSta()

        Dim dtSta As New DataTable("Stavke")
        dtSta = clSta.LoadDva(staid, otacStaID)

        Dim oZAG As DevExpress.XtraTreeList.Nodes.TreeListNode

        With clSta
            txtSifra.EditValue = .P03_RMS_SIFRA
            myUneseniBarKod = .P06_RMS_UNESENIBARKOD
            ' The article lookup here uses _Konto as the warehouse and passes False as the third
            ' argument, unlike the True used when the code is validated. Only the label text is
            ' used.
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(.P03_RMS_SIFRA, _Konto, False)
            lbnSifra.Text = myArtikalStruktura.NazivZaLablu


            ceKolicina.EditValue = FMDec(.P05_RMS_IZLAZ, gK)
            txtDodatniOpis.Text = .P33_RMS_DODATNIOPIS

            txtTarifa.Text = .P17_RMS_TARIFA
            txtPorezPos.Text = .P18_RMS_POREZPOS
            txtSoba.Text = ""

            txtNC1.Text = FormatNumber(.P09_RMS_NC, gNC)
            txtMarza1.Text = FormatNumber(.P10_RMS_MARZA, gZ)
            txtVPC1.Text = FormatNumber(.P11_RMS_VPC, gZ)
            txtMPC1.Text = FormatNumber(.P12_RMS_MPC, 2)
            txtPorez1.EditValue = FMDec(.P19_RMS_POREZ, 2)
            ' Tag keeps the tax at 10 decimals while the editor shows 2, so the unrounded figure
            ' stays alongside the rounded display.
            txtPorez1.Tag = FormatNumber(.P19_RMS_POREZ, 10)

            txtNV1.Text = FormatNumber(.P25_RMS_IZLAZNV, 2)
            txtMV1.Text = FormatNumber(.P26_RMS_IZLAZMARZAV, 2)
            txtVPV1.Text = FormatNumber(.P27_RMS_IZLAZVPV, 2)
            txtPorV1.Text = FormatNumber(.P28_RMS_IZLAZPOREZV, 2)
            txtMPV1.Text = FormatNumber(.P29_RMS_IZLAZMPV, 2)
            ' An empty expiry date leaves deRokTrajanja holding whatever value it had before.
            If NullToPrazno(.P32_RMS_ROK) <> "" Then
                deRokTrajanja.EditValue = FMDT(.P32_RMS_ROK, DateFormat.ShortDate)
            End If
        End With

        ' When LoadDva returns no rows, every "2" control keeps its previous content.
        If dtSta.Rows.Count > 0 Then
            txtFC2.Text = FormatNumber(dtSta.Rows(0)("RMS_FC"), gNC)
            txtZavisni2.Text = FormatNumber(dtSta.Rows(0)("RMS_ZAVISNI_NIV"), gZ)
            txtNC2.Text = FormatNumber(dtSta.Rows(0)("RMS_NC"), gNC)
            txtMarza2.Text = FormatNumber(dtSta.Rows(0)("RMS_MARZA"), gZ)
            txtVPC2.Text = FormatNumber(dtSta.Rows(0)("RMS_VPC"), gZ)
            txtMPC2.Text = FormatNumber(dtSta.Rows(0)("RMS_MPC"), 2)
            txtPorez2.EditValue = FMDec(dtSta.Rows(0)("RMS_POREZ"), 2)
            txtPorez2.Tag = FormatNumber(dtSta.Rows(0)("RMS_POREZ"), 10)

            ' Both derived values are computed from already formatted text. For example, FC2 1.50
            ' times quantity 4 gives FV2 6.00, and NV2 10.00 then gives ZavisniV2 10.00 - 6.00 =
            ' 4.00.
            txtFV2.Text = FormatNumber(CDec(txtFC2.Text) * ceKolicina.EditValue, 2)
            txtNV2.Text = FormatNumber(dtSta.Rows(0)("RMS_ULAZNV"), 2)
            txtZavisniV2.Text = FormatNumber(CDec(txtNV2.Text) - CDec(txtFV2.Text), 2)
            txtMV2.Text = FormatNumber(dtSta.Rows(0)("RMS_ULAZMARZAV"), 2)
            txtVPV2.Text = FormatNumber(dtSta.Rows(0)("RMS_ULAZVPV"), 2)
            txtPorV2.Text = FormatNumber(dtSta.Rows(0)("RMS_ULAZPOREZV"), 2)
            txtMPV2.Text = FormatNumber(dtSta.Rows(0)("RMS_ULAZMPV"), 2)
        End If

        ' The destination label comes from the header grid's second warehouse columns. The source
        ' label comes from the tree node whose SKL_ID equals _Konto.
        lblNaSklad.Text = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2) & "-" & GVZag.GetFocusedRowCellValue(colSkladisteNaziv2)
        oZAG = TLV.FindNodeByFieldValue("SKL_ID", _Konto)
        lblSaSklad.Text = oZAG.GetValue(tlvSKL_NAZIV)
        dtSta.Dispose()
    End Sub


    ''' <summary>
    ''' The saved value lets Validating skip an unchanged code and lets Validated decide whether to
    ''' recalculate.
    ''' </summary>
    Private Sub txtSifra_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSifra.GotFocus
        myOLDSifra = NullToPrazno(CType(sender, DevExpress.XtraEditors.TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Only a one-character entry changes the caption: "/", "*" and "-" match the catalogue number,
    ''' bar code and name searches chosen in Validating. Longer text keeps the caption already
    ''' shown.
    ''' </summary>
    Private Sub txtSifra_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSifra.EditValueChanged
        If txtSifra.Text.Length = 1 Then
            Select Case txtSifra.Text.Substring(0, 1)
                Case "/"
                    lblSifra.Text = LR(340)
                Case "*"
                    lblSifra.Text = LR(339)
                Case "-"
                    lblSifra.Text = LR(1118)
                Case Else
                    lblSifra.Text = LR(181)
            End Select
        ElseIf txtSifra.Text.Length = 0 Then
            lblSifra.Text = LR(181)
            lbnSifra.Text = String.Empty
        End If
    End Sub

    Private Sub txtSifra_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating
        Dim txt As DevExpress.XtraEditors.TextEdit
        txt = CType(sender, DevExpress.XtraEditors.TextEdit)
        Dim filterSkladista As String


        ' A focused warehouse of "0" becomes the "%" wildcard for the picker and 0 for the lookup.
        filterSkladista = TLV.FocusedNode.GetDisplayText(tlvSKL_ID)
        If filterSkladista = "0" Then filterSkladista = "%"
        If txt.Text = "" Then
            lbnSifra.Text = String.Empty
            Exit Sub
        End If
        ' An unchanged code skips the lookup and the duplicate check entirely.
        If myOLDSifra = txt.EditValue Then Exit Sub
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(txt.Text, If(filterSkladista = "%", 0, CInt(filterSkladista)), True)


        Dim FormZaPrikaz As CjenovnikForm
        ' An empty label name means the code did not resolve, so the picker opens with the typed
        ' text. Exit Sub then leaves without the duplicate check and without cancelling
        ' validation.
        If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
            FormZaPrikaz = New CjenovnikForm()
            FormZaPrikaz.FilterSkladista = filterSkladista

            FormZaPrikaz.VrstaSkladista = _vrstaSkladista
            FormZaPrikaz.SifraAkoJeIma = myArtikalStruktura.Sifra
            FormZaPrikaz.JeNeaktivnaUCjenovniku = myArtikalStruktura.NadjenPoBarKodu
            FormZaPrikaz.PosiljalacVrijednost = txt.Text
            ' The text is non-empty here, because an empty field already left the method.
            Select Case txt.Text.Substring(0, 1)
                Case "/"
                    FormZaPrikaz.VrstaPoziva = VrstaPozivaEnum.KatBr
                Case "*"
                    FormZaPrikaz.VrstaPoziva = VrstaPozivaEnum.BarKod
                Case "-"
                    FormZaPrikaz.VrstaPoziva = VrstaPozivaEnum.Naziv
                Case Else
                    FormZaPrikaz.VrstaPoziva = VrstaPozivaEnum.Sifra
            End Select

            ' The picker calls ArtikalPuniCallBack to push the chosen article back into this form.
            FormZaPrikaz.SetArtikalPuniCallBack = AddressOf ArtikalPuniCallBack

            ' Closing the picker with anything other than OK clears the code and resets both
            ' labels.
            If Not FormZaPrikaz.ShowDialog() = Windows.Forms.DialogResult.OK Then


                txtSifra.Text = String.Empty

                lblSifra.Text = LR(181)
                lbnSifra.Text = String.Empty

            End If
            FormZaPrikaz.Close()
            FormZaPrikaz.Dispose()
            Exit Sub
        End If

        Dim JeDodan As Boolean = False

        Dim Rv As Integer = 0

        ' LocateByValue searches from handle -1 for the first row with this code. Integer.MinValue
        ' means not found, and a swallowed exception leaves RowH at -1.
        With CType(GCSta.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
            .BeginUpdate()
            Dim RowH As Integer = -1
            Dim Col As DevExpress.XtraGrid.Columns.GridColumn
            Col = .Columns("RMS_SIFRA")
            Try
                RowH = .LocateByValue(RowH, Col, myArtikalStruktura.Sifra)
                If RowH = Integer.MinValue Then
                    RowH = -1
                Else
                    Rv = .GetRowCellValue(RowH, colRMS_ID)
                End If
            Catch ex As Exception

            End Try
            .EndUpdate()

            ' A match counts as a duplicate for a new item, or when the matching row's id differs
            ' from staid. For example, editing item 7 and finding row id 7 shows no prompt, but
            ' finding id 9 does.
            If RowH <> -1 Then
                If isNew Then
                    JeDodan = True
                ElseIf Not staid = Rv Then
                    JeDodan = True
                End If


                If JeDodan Then
                    ShowYesNo(LR(1502), LR(1503), LR(21), False)
                    ' Answering No clears the code and sets e.Cancel, so focus stays in the field.
                    ' Yes accepts the duplicate.
                    If gYesNo = ENUM_YES_NO.NO Then
                        txt.EditValue = String.Empty
                        lbnSifra.Text = String.Empty

                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            End If
        End With


        lblSifra.Text = LR(181)


        ' The typed text, for example a bar code, is replaced by the resolved article code, and
        ' the bar code actually found is recorded.
        txt.EditValue = myArtikalStruktura.Sifra
        lbnSifra.Text = myArtikalStruktura.NazivZaLablu
        myUneseniBarKod = myArtikalStruktura.BarKodPronadjeni


        ' Only FEFO mode 2 copies the article's expiry date.
        If getFirma.PracenjeFEFO = 2 Then
            deRokTrajanja.EditValue = myArtikalStruktura.RokTrajanja
        End If

    End Sub

    ''' <summary>
    ''' For an existing item, articles are reapplied only when the code changed. Stock per warehouse
    ''' and the recalculation run only on a change in either case.
    ''' </summary>
    Private Sub txtSifra_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSifra.Validated
        Dim txt As DevExpress.XtraEditors.TextEdit
        txt = CType(sender, DevExpress.XtraEditors.TextEdit)

        If txt.EditValue <> String.Empty Then

            If isNew Then
                PostaviStvariZaArtikal(txt.EditValue, True)
            Else
                PostaviStvariZaArtikal(txt.EditValue, myOLDSifra <> txt.EditValue)
            End If

            If myOLDSifra <> txt.EditValue Then
                PopulateStanjaArtiklaPoSkladistima(CStr(txt.EditValue))
                PreracunStavki()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The lookup uses _Konto rather than the picker's warehouse filter. The bar code is cleared
    ''' because the article was picked from a list.
    ''' </summary>
    Private Sub ArtikalPuniCallBack(ByVal Sifra As String, ByVal KatBr As String, ByVal Naziv As String,
                                    ByVal JM As String, ByVal Vrsta As Short, ByVal NazivZaLablu As String,
                                    ByVal LokacijaOpis As String)
        txtSifra.Text = Sifra
        myUneseniBarKod = ""
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, _Konto, True)
        lbnSifra.Text = myArtikalStruktura.NazivZaLablu

        ' #12:00:00 AM# is the default Date, so an article without an expiry date leaves the field
        ' untouched.
        If myArtikalStruktura.RokTrajanja <> #12:00:00 AM# Then
            If getFirma.PracenjeFEFO = 2 Then
                deRokTrajanja.EditValue = myArtikalStruktura.RokTrajanja
            End If
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Moves GCSta between SCC.Panel2 and pnlSta.Panel1. It remembers the focused row, using 0 when
    ''' the handle is negative, and refocuses it after the move.
    ''' </summary>
    Private Sub SwitchControls(ByVal Ulaz As Boolean)
        Dim tRow = GVSta.FocusedRowHandle
        If tRow < 0 Then tRow = 0
        If Ulaz Then
            SCC.Panel2.Controls.Remove(GCSta)
            pnlSta.Panel1.Controls.Add(GCSta)
            GVSta.SelectRow(tRow)
            GVSta.FocusedRowHandle = tRow
        Else
            pnlSta.Panel1.Controls.Remove(GCSta)
            SCC.Panel2.Controls.Add(GCSta)
            GVSta.SelectRow(tRow)
            GVSta.FocusedRowHandle = tRow
        End If
    End Sub

    ''' <summary>
    ''' Exits silently in display mode 1, on the auto-filter row or an invalid row, or when no rows
    ''' are selected. It warns and exits when the right is below 4, when colX is non-zero, or when
    ''' offline.
    ''' </summary>
    Private Sub BrisiZaglavlje()
        Dim cInd As Integer
        Dim Poruka, IsprvnaVrijednost As String
        Dim CheckDDC As Boolean
        Dim cbr As Integer

        If myPRIKAZ = 1 Then Exit Sub
        If trenutnoPravo < 4 Then
            WarningMessage(LR(2181))
            Exit Sub
        End If
        If GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub
        If GVZag.GetFocusedRowCellValue(colX) <> 0 Then
            WarningMessage(LR(1060))
            Exit Sub
        End If

        If gOnlineOffLine = OnlineOffLine.OffLine Then
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If


        IsprvnaVrijednost = ""
        cbr = 0

        ' Zero selected rows leads to the Else branch and leaves without a prompt. One row shows
        ' its document and date; several rows show a generic question.
        For Each cInd In GVZag.GetSelectedRows
            cbr = cbr + 1
        Next

        If cbr = 1 Then
            Poruka = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DOK) & " - " & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DATDOK)
            ShowYesNo(LR(2362), Poruka, LR(21), False)
        ElseIf cbr > 1 Then
            Poruka = LR(1469)
            ShowYesNo(Poruka, "", LR(21), False)
        Else
            Exit Sub
        End If
        If gYesNo = ENUM_YES_NO.NO Then Exit Sub
        CheckDDC = False
        For Each cInd In GVZag.GetSelectedRows
            'Provjera Jel svi imaju prazno DDC
            If IsprvnaVrijednost = "" Then
                IsprvnaVrijednost = GVZag.GetRowCellValue(cInd, colRMZ_ID).ToString & "," & GVZag.GetRowCellValue(cInd, colRMZ_OTAC_ID).ToString
            Else
                IsprvnaVrijednost = IsprvnaVrijednost & "," & GVZag.GetRowCellValue(cInd, colRMZ_ID).ToString & "," & GVZag.GetRowCellValue(cInd, colRMZ_OTAC_ID).ToString
            End If
            ' A single non-empty DDC in any selected row sets the flag, and that one flag is then
            ' passed to every delete call.
            If NullToPrazno(GVZag.GetRowCellValue(cInd, colRMZ_DDC)) <> String.Empty Then
                CheckDDC = True
            End If
        Next
        zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
        otacZagID = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_OTAC_ID)

        myFazRowIndex = GVZag.FocusedRowHandle
        Dim zaBrisanje As New List(Of DataRow)
        ' Rows are collected first and removed after the loop, so removing rows from dtZag cannot
        ' shift the selected handles still being read.
        For Each cInd In GVZag.GetSelectedRows
            classRMZag.DeletePrijenosnicu(GVZag.GetRowCellValue(cInd, colRMZ_ID), CheckDDC)
            zaBrisanje.Add(GVZag.GetDataRow(cInd))
        Next

        ' After the delete calls, every selected row is removed from the local table without
        ' reloading.
        For Each red As DataRow In zaBrisanje
            dtZag.Rows.Remove(red)
        Next

        GCZag.RefreshDataSource()

        ' Focus moves up one only when the old index equals the new row count. For example, 5 rows
        ' with focus at 4, minus one deleted row, leaves 4 rows, so focus moves to 3.
        If myFazRowIndex > 0 Then
            If myFazRowIndex = dtZag.Rows.Count Then
                GVZag.FocusedRowHandle = myFazRowIndex - 1
            End If
        End If

        ' The to-do refresh starts asynchronously through BeginInvoke and is not awaited before
        ' the buttons are updated.
        Dim mt = New ToDoDelegat(AddressOf OsvjeziToDo)
        mt.BeginInvoke(Nothing, Nothing)
        ButtonsEnabled()
        Exit Sub
    End Sub

End Class
