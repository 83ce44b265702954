' Edits one line item of the form: it loads the focused item row into the editors, resolves a
' typed article code, fills prices and tax for that article, recalculates dependent amounts, and
' deletes selected header rows. The code field works in three steps: GotFocus remembers the old
' code in myOLDSifra, Validating resolves the code and blocks duplicates, and Validated fills
' prices and recalculates only when the code really changed. Recalculation copies every editor
' value into the shared clSta object, lets its PreracunOstaliSta do the arithmetic, and writes the
' results back. The same item grid can also be moved between two panels.
Partial Public Class OstaliForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds clSta from the RMS_ID of the focused row and copies its fields into the editors,
    ''' using gK decimals for ceUlaz/ceIzlaz, gNC for cost, gZ for margin and VPC, and 2 for the
    ''' value amounts.
    ''' </summary>
    Private Sub LoadStavku()
        staId = GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colRMS_ID)
        clSta = New classRMSta(staId)
        ' LocateByValue returns Integer.MinValue when no row holds staId, so focus and selection
        ' are changed only when the row is found.
        Dim Found As Integer = GVSta.LocateByValue(0, colRMS_ID, staId)
        If Found <> Integer.MinValue Then
            GVSta.FocusedRowHandle = Found
            GVSta.SelectRow(Found)
        End If

        With clSta
            txtSifra.EditValue = .P03_RMS_SIFRA
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(.P03_RMS_SIFRA, _Konto, False)
            lblNaziv.Text = myArtikalStruktura.NazivZaLablu
            txtTarifa.Text = .P17_RMS_TARIFA
            txtPorezPos.EditValue = FMDec(.P18_RMS_POREZPOS, 2)
            ceUlaz.EditValue = FMDec(.P04_RMS_ULAZ, gK)
            ceNC.EditValue = FMDec(.P09_RMS_NC, gNC)
            ceUlazNV.EditValue = FMDec(.P20_RMS_ULAZNV, 2)
            txtMarza.Text = FMDec(.P10_RMS_MARZA, gZ)
            txtUlazMarza.Text = FMDec(.P21_RMS_ULAZMARZAV, 2)
            ceVPC.EditValue = FMDec(.P11_RMS_VPC, gZ)
            txtUlazVPV.Text = FMDec(.P22_RMS_ULAZVPV, 2)
            txtPorez.Text = FMDec(.P19_RMS_POREZ, 2)
            ' Tag keeps the tax rounded to 10 decimals while Text shows 2, so code that reads Tag
            ' gets the less rounded figure.
            txtPorez.Tag = FMDec(.P19_RMS_POREZ, 10)

            txtUlazPorez.Text = FMDec(.P23_RMS_ULAZPOREZV, 2)
            ceMPC.EditValue = FMDec(.P12_RMS_MPC, 2)
            ceUlazMPV.EditValue = FMDec(.P24_RMS_ULAZMPV, 2)

            ' When the stored expiry is empty the date editor keeps whatever it already showed;
            ' when it is filled but CDate cannot parse it, the editor is cleared.
            If NullToPrazno(.P32_RMS_ROK) <> "" Then
                Try
                    deRokTrajanja.EditValue = FMDT(CDate(.P32_RMS_ROK), DateFormat.ShortDate)
                Catch ex As Exception
                    deRokTrajanja.EditValue = Nothing
                End Try

            End If
            ceIzlaz.EditValue = FMDec(.P05_RMS_IZLAZ, gK)
            ceIzlazNV.EditValue = FMDec(.P25_RMS_IZLAZNV, 2)
            txtIzlazMarza.Text = FMDec(.P26_RMS_IZLAZMARZAV, 2)
            txtIzlazVPV.Text = FMDec(.P27_RMS_IZLAZVPV, 2)
            txtIzlazPorez.Text = FMDec(.P28_RMS_IZLAZPOREZV, 2)
            ceIzlazMPV.EditValue = FMDec(.P29_RMS_IZLAZMPV, 2)
        End With

    End Sub

    ''' <summary>
    ''' Reads the article's price-list row for Sifra in the current _Konto and, only when
    ''' bKompletIzmjene is set, overwrites cost, tariff, tax rate, VPC, MPC, margin and tax;
    ''' otherwise the lookup has no visible effect.
    ''' </summary>
    Private Sub PostaviStvariZaArtikal(ByVal Sifra As String, ByVal bKompletIzmjene As Boolean)
        ' These defaults mean a missing price-list row yields zero prices and an empty tariff,
        ' while a row with a null tariff yields "E".
        Dim Troskarina As Decimal = 0
        Dim ProizvodjacId As Integer = 0
        Dim Proizvodjac As String = String.Empty
        Dim Garancija As String = String.Empty
        Dim NazivCijeli As String = String.Empty
        Dim Marka As String = String.Empty
        Dim Rang As String = String.Empty
        Dim SKC_NC As Decimal = 0
        Dim TARIFA As String = String.Empty
        Dim SKC_CIJENABEZ As Decimal = 0
        Dim SKC_CIJENASA As Decimal = 0
        Dim TAR_POSTO As Decimal = 0

        Dim dr As DataRow = classCjenovnik.ArtikalInfoPoCjenovniku_LINQ(Sifra, _Konto)
        If Not dr Is Nothing Then
            Troskarina = modPomocneFunkcije.NullToNula(dr.Item("ART_TROSARINA"))
            ProizvodjacId = CInt(modPomocneFunkcije.NullToNula(dr.Item("ART_GRUPA")))
            Proizvodjac = modPomocneFunkcije.NullToPrazno(dr.Item("ART_PROIZVID"))
            Garancija = modPomocneFunkcije.NullToPrazno(dr.Item("ART_GARANCIJA"))
            NazivCijeli = modPomocneFunkcije.NullToPrazno(dr.Item("ART_NAZIV2"))
            Marka = modPomocneFunkcije.NullToPrazno(dr.Item("ART_MARKA"))
            Rang = modPomocneFunkcije.NullToPrazno(dr.Item("ART_RANG"))
            TARIFA = modPomocneFunkcije.NullToNesto(dr.Item("ART_TARIFA"), "E")
            SKC_NC = dr.Item("SKC_NC")
            SKC_CIJENABEZ = dr.Item("SKC_CIJENABEZ")
            SKC_CIJENASA = dr.Item("SKC_CIJENASA")
            TAR_POSTO = modPomocneFunkcije.NullToNula(dr.Item("TAR_POSTO"))
        End If
        dr = Nothing

        If bKompletIzmjene Then
            ceNC.EditValue = FMDec(SKC_NC, gNC)
            txtTarifa.EditValue = TARIFA
            txtPorezPos.EditValue = TAR_POSTO
            ceVPC.EditValue = FMDec(SKC_CIJENABEZ, gZ)
            ' MPC is the price with tax minus excise, clamped at zero on the next line; for
            ' example CIJENASA 10 and excise 12 give -2, shown as 0.00.
            ceMPC.EditValue = FMDec(SKC_CIJENASA - Troskarina, 2)
            If CDec(ceMPC.EditValue) < 0 Then ceMPC.EditValue = FMDec(0D, 2)
            ' Margin is simply VPC minus cost; for example VPC 12.50 and NC 10.00 give 2.50.
            txtMarza.Text = FMDec(ceVPC.EditValue - ceNC.EditValue, gZ)

            Dim Porez As Decimal = 0
            If _vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
                ' For a retail warehouse the tax is taken out of a price that already contains it:
                ' MPC 117 at 17 percent gives 117 * 17 / 117 = 17.
                Porez = ceMPC.EditValue * CDec(txtPorezPos.Text) / (CDec(txtPorezPos.Text) + 100)
            Else
                '17.10.2018. -> Porez se mora računati od VPC a ne od NC
                Porez = ceVPC.EditValue * CDec(txtPorezPos.Text) / 100
            End If
            ' Same two-precision storage as in LoadStavku, so Tag and Text stay consistent with
            ' loaded items.
            txtPorez.Tag = FMDec(Porez, 10)
            txtPorez.Text = FMDec(Porez, 2)
        End If
    End Sub

    ''' <summary>
    ''' Does nothing without a tariff or when free entry is checked, so manually typed amounts are
    ''' then left alone.
    ''' </summary>
    Private Sub PreracunStavki(ByVal sender As Object)
        If String.IsNullOrEmpty(txtTarifa.Text) Then Exit Sub
        If ceSlobodanUnos.Checked = True Then Exit Sub

        With clSta
            ' Every editor value is pushed into clSta before recalculating, so the class works
            ' from what is currently on screen, not from the loaded values.
            .P04_RMS_ULAZ = ceUlaz.EditValue
            .P05_RMS_IZLAZ = ceIzlaz.EditValue
            .P09_RMS_NC = ceNC.EditValue
            .P10_RMS_MARZA = txtMarza.Text
            .P11_RMS_VPC = ceVPC.EditValue
            .P12_RMS_MPC = ceMPC.EditValue
            .P17_RMS_TARIFA = txtTarifa.Text
            .P18_RMS_POREZPOS = txtPorezPos.Text
            .P20_RMS_ULAZNV = ceUlazNV.EditValue
            .P21_RMS_ULAZMARZAV = txtUlazMarza.Text
            .P22_RMS_ULAZVPV = txtUlazVPV.Text
            .P23_RMS_ULAZPOREZV = txtUlazPorez.Text
            .P24_RMS_ULAZMPV = ceUlazMPV.EditValue
            .P25_RMS_IZLAZNV = ceIzlazNV.EditValue
            .P26_RMS_IZLAZMARZAV = txtIzlazMarza.Text
            .P27_RMS_IZLAZVPV = txtIzlazVPV.Text
            .P28_RMS_IZLAZPOREZV = txtIzlazPorez.Text
            .P29_RMS_IZLAZMPV = ceIzlazMPV.EditValue

            ' The name of the control passed as sender tells PreracunOstaliSta which value was
            ' entered and which ones to derive; sender must therefore expose a Name.
            .PreracunOstaliSta(sender.Name, _vrstaSkladista)

            ' Only derived values are read back; quantities, cost and tariff are left as the user
            ' entered them.
            txtMarza.Text = .P10_RMS_MARZA
            ceVPC.EditValue = .P11_RMS_VPC
            txtPorez.Text = FMDec(.P19_RMS_POREZ, 2)
            txtPorez.Tag = FMDec(.P19_RMS_POREZ, 10)
            ceMPC.EditValue = .P12_RMS_MPC
            ceUlazNV.EditValue = .P20_RMS_ULAZNV
            txtUlazMarza.Text = .P21_RMS_ULAZMARZAV
            txtUlazVPV.Text = .P22_RMS_ULAZVPV
            txtUlazPorez.Text = .P23_RMS_ULAZPOREZV
            ceUlazMPV.EditValue = .P24_RMS_ULAZMPV
            ceIzlazNV.EditValue = .P25_RMS_IZLAZNV
            txtIzlazMarza.Text = .P26_RMS_IZLAZMARZAV
            txtIzlazVPV.Text = .P27_RMS_IZLAZVPV
            txtIzlazPorez.Text = .P28_RMS_IZLAZPOREZV
            ceIzlazMPV.EditValue = .P29_RMS_IZLAZMPV
        End With
    End Sub

    Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus
        ' Stored so that Validating and Validated can tell whether the code actually changed while
        ' the field had focus.
        myOLDSifra = modPomocneFunkcije.NullToPrazno(CType(sender, DevExpress.XtraEditors.TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    Private Sub txtSifra_EditValueChanged(sender As Object, e As EventArgs) Handles txtSifra.EditValueChanged
        ' A single leading character picks the search mode later used in Validating, and the label
        ' hints which one is active: "/" catalogue number, "*" barcode, "-" name, anything else
        ' code.
        If txtSifra.Text.Length = 1 Then
            Select Case txtSifra.Text.Substring(0, 1)
                Case "/"
                    lblSifra.Text = LR(340, -1)
                    Exit Sub
                Case "*"
                    lblSifra.Text = LR(339, -1)
                    Exit Sub
                Case "-"
                    lblSifra.Text = LR(1118, -1)
                    Exit Sub
                Case Else
                    lblSifra.Text = LR(181, -1)
                    Exit Sub
            End Select
        ElseIf txtSifra.Text.Length = 0 Then
            lblSifra.Text = LR(181, -1)
            lblNaziv.Text = String.Empty
        End If
    End Sub

    Private Sub txtSifra_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating
        Dim tePosiljalac As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If tePosiljalac.Text = "" Then
            lblNaziv.Text = String.Empty
            Exit Sub
        End If

        'Nastavi samo ako se odista nesto promijenilo...
        If myOLDSifra = tePosiljalac.EditValue Then Exit Sub

        ' An empty label name means no article was found, which opens the price-list picker in the
        ' search mode given by the first character.
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(tePosiljalac.Text, _Konto, True)
        If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
            Dim o As New CjenovnikForm
            o.FilterSkladista = _Konto
            o.VrstaSkladista = _vrstaSkladista
            o.SifraAkoJeIma = myArtikalStruktura.Sifra
            o.JeNeaktivnaUCjenovniku = myArtikalStruktura.NadjenPoBarKodu
            o.PosiljalacVrijednost = tePosiljalac.Text

            ' Substring is safe here because empty text has already returned above.
            Select Case tePosiljalac.Text.Substring(0, 1)
                Case "/"
                    o.VrstaPoziva = VrstaPozivaEnum.KatBr
                Case "*"
                    o.VrstaPoziva = VrstaPozivaEnum.BarKod
                Case "-"
                    o.VrstaPoziva = VrstaPozivaEnum.Naziv
                Case Else
                    o.VrstaPoziva = VrstaPozivaEnum.Sifra
            End Select
            ' A pick in the dialog comes back through ArtikalPuniCallBack, which fills txtSifra
            ' and the name label.
            o.SetArtikalPuniCallBack = New SetArtikalPuniDelegat(AddressOf ArtikalPuniCallBack)
            ' Cancelling the picker clears the code and restores the default label.
            If o.ShowDialog <> Windows.Forms.DialogResult.OK Then
                txtSifra.Text = String.Empty
                lblSifra.Text = LR(181, -1)
                lblNaziv.Text = String.Empty
            End If

            o.Close()
            o.Dispose()
            ' Returns after the dialog, so the duplicate check and code normalisation below run
            ' only for codes resolved directly.
            Exit Sub
        End If

        'Provjere pri promjeni artikla...
        'NeSmiju se praviti dvostruke stavke sa istom sifrom... (Napr. 2 x Lauinxo dinamin 21)
        Dim bProvjeriPostojanjeIsteStavke As Boolean = False
        Dim ExistStavkaId As Integer = 0

        ' Searches the RMS_SIFRA column of the focused item view for the resolved code; an
        ' exception during the search leaves currentRH at -1 and is treated as no duplicate.
        With CType(GCSta.FocusedView, DevExpress.XtraGrid.Views.Base.ColumnView)
            .BeginUpdate()
            Dim currentRH As Integer = -1
            Dim myCol As DevExpress.XtraGrid.Columns.GridColumn = .Columns("RMS_SIFRA")

            Try
                currentRH = .LocateByValue(currentRH, myCol, myArtikalStruktura.Sifra)
                If currentRH = Integer.MinValue Then
                    ' Integer.MinValue means no matching row; -1 marks that no duplicate exists.
                    currentRH = -1  'dodaj novi
                Else
                    ExistStavkaId = .GetRowCellValue(currentRH, colRMS_ID)
                End If
            Catch ex As Exception

            End Try
            .EndUpdate()

            ' For a new item any match is a duplicate; for an existing item only a match with a
            ' different RMS_ID counts, so re-entering the item's own code passes.
            If currentRH <> -1 Then
                If isNew Then
                    bProvjeriPostojanjeIsteStavke = True
                Else
                    If staId <> ExistStavkaId Then 'ako je promjena, al promjena u istu stavku onda samo swap...
                        bProvjeriPostojanjeIsteStavke = True
                    End If
                End If
                If bProvjeriPostojanjeIsteStavke Then
                    ShowYesNo(LR(1502, -1), LR(1503, -1), LR(21, -1), False)
                    If gYesNo = ENUM_YES_NO.NO Then
                        tePosiljalac.EditValue = String.Empty
                        lblNaziv.Text = String.Empty
                        ' Answering No clears the code and cancels validation, so focus stays in
                        ' the code field.
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            End If
        End With

        lblSifra.Text = LR(181, -1)
        ' Replaces the typed text, which may have been a barcode or catalogue number, with the
        ' resolved article code.
        tePosiljalac.EditValue = myArtikalStruktura.Sifra
        lblNaziv.Text = myArtikalStruktura.NazivZaLablu
        ' The article's expiry date is copied only when PracenjeFEFO equals 2.
        If GetFirma.PracenjeFEFO = 2 Then
            deRokTrajanja.EditValue = myArtikalStruktura.RokTrajanja
        End If
    End Sub

    ''' <summary>
    ''' A new item always gets prices from the price list; an existing item gets them only when its
    ''' code changed, and only a changed code triggers stock refresh and recalculation.
    ''' </summary>
    Private Sub txtSifra_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtSifra.Validated
        Dim tePosiljalac As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)
        If tePosiljalac.EditValue <> String.Empty Then
            If isNew Then
                PostaviStvariZaArtikal(tePosiljalac.EditValue, True)
            Else
                PostaviStvariZaArtikal(tePosiljalac.EditValue, (myOLDSifra <> tePosiljalac.EditValue))
            End If

            If myOLDSifra <> tePosiljalac.EditValue Then
                PopulateStanjaArtiklaNaSkladistu(tePosiljalac.EditValue)
                If _vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
                    ' Retail items are recalculated as if MPC was entered, other warehouses as if
                    ' cost was entered.
                    PreracunStavki(ceMPC)
                Else
                    PreracunStavki(ceNC)
                End If
            End If
        End If
    End Sub

    Private Sub ArtikalPuniCallBack(ByVal Sifra As String, ByVal KatBr As String, ByVal Naziv As String, ByVal JM As String, ByVal Vrsta As Short, ByVal NazivZaLablu As String, ByVal LokacijaOpis As String)
        txtSifra.Text = Sifra
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, _Konto, True)
        lblNaziv.Text = myArtikalStruktura.NazivZaLablu
        ' The expiry editor keeps its current value unless the article supplies an expiry date.
        If myArtikalStruktura.RokTrajanja <> Nothing Then
            deRokTrajanja.EditValue = myArtikalStruktura.RokTrajanja
        End If
    End Sub

    Private Sub ceStavke_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles ceUlaz.GotFocus, ceNC.GotFocus, ceUlazNV.GotFocus, ceMPC.GotFocus, ceUlazMPV.GotFocus
        ' Keeps the value each amount editor had on focus in myOldVrijednost and selects its text
        ' for overtyping.
        myOldVrijednost = CType(sender, DevExpress.XtraEditors.CalcEdit).EditValue
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Moves the same GCSta grid between SCC.Panel2 and pnlSta.Panel1, then re-selects and
    ''' refocuses the previous row; a negative focused handle is clamped to 0.
    ''' </summary>
    Private Sub SwitchControls(ByVal Ulaz As Boolean)
        Dim pRMH As Integer = GVSta.FocusedRowHandle
        If pRMH < 0 Then pRMH = 0

        If Ulaz Then
            SCC.Panel2.Controls.Remove(GCSta)
            pnlSta.Panel1.Controls.Add(GCSta)
            GVSta.SelectRow(pRMH)
            GVSta.FocusedRowHandle = pRMH
        Else
            pnlSta.Panel1.Controls.Remove(GCSta)
            SCC.Panel2.Controls.Add(GCSta)
            GVSta.SelectRow(pRMH)
            GVSta.FocusedRowHandle = pRMH
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected header rows after checks for view mode, user rights, focused row handle
    ''' and online mode, then a confirmation whose text depends on whether one or several rows are
    ''' selected.
    ''' </summary>
    Private Sub BrisiZaglavlje()
        If myPRIKAZ = 1 Then Exit Sub
        If trenutnoPravo < PravaKorisnika.Novi_Brisanje Then WarningMessage(LR(2181, -1)) : Exit Sub
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        If gOnlineOffLine = OnlineOffLine.OffLine Then OpcijaNijeDostupnaUOffLine() : Exit Sub

        Dim X As Integer = 0
        Dim sIDs As String = ""
        Dim sTitle As String
        Dim odgovor As Boolean

        Dim rows As Integer = 0
        For Each X In GVZag.GetSelectedRows
            rows += 1
        Next

        If rows = 1 Then
            sTitle = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DOK) & " - " & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DOKPRATECI)
            ShowYesNo(LR(2362, -1), sTitle, LR(21, -1), False)
        ElseIf rows > 1 Then
            sTitle = LR(1469, -1)
            ShowYesNo(sTitle, "", LR(21, -1), False)
        Else
            Exit Sub
        End If

        If gYesNo = ENUM_YES_NO.NO Then Exit Sub

        odgovor = False
        ' Builds a comma-separated RMZ_ID list such as "12,15,20"; odgovor becomes True if any
        ' selected row has a non-empty RMZ_DDC, and both are passed to classRMZag.Delete.
        For Each X In GVZag.GetSelectedRows
            If sIDs = "" Then
                sIDs = GVZag.GetRowCellValue(X, colRMZ_ID).ToString
            Else
                sIDs = sIDs & "," & GVZag.GetRowCellValue(X, colRMZ_ID).ToString
            End If
            If NullToPrazno(GVZag.GetRowCellValue(X, colRMZ_DDC)) <> String.Empty Then
                odgovor = True
            End If
        Next

        zagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
        myFazRowIndex = GVZag.FocusedRowHandle

        classRMZag.Delete(sIDs, odgovor, _vrstaDokumenta)

        ' The DataRows are collected before any removal, because removing rows from dtZag shifts
        ' the handles of the remaining selected rows.
        Dim zaBrisanje As New System.Collections.Generic.List(Of DataRow)
        For Each X In GVZag.GetSelectedRows
            zaBrisanje.Add(GVZag.GetDataRow(X))
        Next
        For Each dRow As DataRow In zaBrisanje
            dtZag.Rows.Remove(dRow)
        Next
        GCZag.RefreshDataSource()

        ' Example: with five rows and the last one (index 4) focused, after deletion the count is
        ' 4, so focus moves to index 3.
        If myFazRowIndex > 0 AndAlso myFazRowIndex = dtZag.Rows.Count Then
            'Brisali smo zadnju stavku na listi, pa fokus stavi na "novu" zadnju stavku
            GVZag.FocusedRowHandle = myFazRowIndex - 1
        End If
        Dim dOsvjeziToDo As ToDoDelegat = AddressOf OsvjeziToDo
        ' BeginInvoke runs OsvjeziToDo asynchronously, so the form does not wait for it before
        ' re-enabling buttons.
        dOsvjeziToDo.BeginInvoke(Nothing, Nothing)
        ButtonsEnabled()
    End Sub

End Class
