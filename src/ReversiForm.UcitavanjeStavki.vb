' Loads a document header and its items from the grids into the edit controls, fills item prices
' and tax from article data, validates the article code and the organisational unit code (opening
' lookup dialogs when nothing is found), moves the item grid between two panels and deletes the
' selected headers or items. The handlers share form fields such as zagId, staId, clZag, clSta,
' myOLDSifra and myArtikalStruktura. For the article code the order matters: GotFocus records the
' old code, Validating resolves and checks the new one, and Validated applies prices and
' recalculates, but only when the code really changed.
Imports LineWin
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Spreadsheet

Partial Public Class ReversiForm
    Inherits XtraForm

    ''' <summary>
    ''' Gets REZ_ID from the focused header row, or from a data row of the group when myFazRowIndex
    ''' points at a group row. It then loads classRMRevZag and copies its properties into the
    ''' controls. Partner and unit names are looked up and also written back to clZag's F-fields, so
    ''' the header object carries display names as well as codes.
    ''' </summary>
    Private Sub LoadZaglavlje()
        If GVZag.IsGroupRow(myFazRowIndex) Then
            zagId = CInt(GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colREZ_ID))
        Else
            zagId = CInt(GVZag.GetFocusedRowCellValue(colREZ_ID))
        End If

        clZag = New classRMRevZag(zagId)
        With clZag
            Dim dRow As DataRow

            txtBroj.Text = .P03_REZ_DOK
            deDatum.EditValue = .P04_REZ_DATDOK
            txtKupac.Text = .P13_REZ_PARTNER
            txtObrJed.Text = .P08_REZ_OBRJED
            deDPO.EditValue = MinDatumToNothing(.P17_REZ_DPO)
            txtPrimalac.Text = .P15_REZ_PRIMALAC
            txtPrimalacOpis.Text = .P16_REZ_PRIMALACOPIS
            txtNapomena.Text = .P12_REZ_NAPOMENA
            txtNapomena2.Text = .P14_REZ_NAPOMENA2
            MRUPodVD.Text = .P10_REZ_PodVD
            txtOtpremnica.Text = .P24_REZ_DOKPRATECI
            deDatumOtpreme.EditValue = MinDatumToNothing(.P25_REZ_DATDOKPRATECI)
            ' The stored numbers are used directly as combo positions, so the item order in these
            ' combos must match the stored values.
            cboNacinIsporuke.SelectedIndex = .P42_REZ_ISPORUKA_NACIN
            cboStatusIsporuke.SelectedIndex = .P43_REZ_ISPORUKA_STATUS
            ceBesplatnaIsporuka.Checked = .P44_REZ_ISPORUKA_BESPLATNA
            txtBrojIsporuke.Text = .P45_REZ_ISPORUKA_BROJ

            txtOvlasteniServis.Text = NullToPrazno(.P18_REZ_OVLASTENISERVIS)

            cboVrstaReversa.SelectedIndex = .P09_REZ_VD
            ' The partner lookup runs only for a non-empty code, so lbnKupac keeps its previous
            ' text when the header has no partner. The same cPartner field is reused below for the
            ' service partner and disposed after each use.
            If Not String.IsNullOrEmpty(txtKupac.Text) Then

                cPartner = New classPartneri(txtKupac.Text)
                lbnKupac.Text = cPartner.Naziv
                clZag.F13_PARTNERNAZIV = cPartner.Naziv

                cPartner.Dispose()
            End If

            If Not String.IsNullOrEmpty(txtOvlasteniServis.Text) Then

                cPartner = New classPartneri(txtOvlasteniServis.Text)
                lbnOvlasteniServis.Text = cPartner.Naziv
                clZag.F18_OVLASTENISERVISNAZIV = cPartner.Naziv

                cPartner.Dispose()
            End If

            ' The unit name is looked up every time, with no empty check like the partner blocks
            ' have. The row's OJ_NAZIV is both shown and stored in clZag.
            dRow = classObrJed.GetObrJed(txtObrJed.Text)
            lbnObrJed.Text = dRow("OJ_NAZIV")
            clZag.F08_OBRJEDNAZIV = lbnObrJed.Text
        End With

    End Sub

    ''' <summary>
    ''' Reads RES_ID from the focused item row, loads classRMRevSta, then finds the row again by id
    ''' and focuses and selects it before filling the item controls.
    ''' </summary>
    Private Sub LoadStavku()

        staId = CInt(GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colRES_ID))

        clSta = New classRMRevSta(staId)
        Dim i As Integer

        ' LocateByValue returns Integer.MinValue when no row has this id, and in that case the
        ' focus is left unchanged.
        i = GVSta.LocateByValue(0, colRES_ID, staId)
        If i <> Integer.MinValue Then
            GVSta.FocusedRowHandle = i
            GVSta.SelectRow(i)
        End If
        With clSta
            txtSifra.EditValue = .P03_RES_SIFRA
            txtSifraOpis.Text = .P04_RES_SIFRAOPIS
            ' Tariff and special tax are refreshed only for a non-empty code; otherwise the two
            ' text boxes keep the values from the previously loaded item.
            If Not String.IsNullOrEmpty(.P03_RES_SIFRA) Then
                myArtikalStruktura = classCjenovnik.GetArtikalNameEx(.P03_RES_SIFRA, _Konto, False)
                txtTarifa.Text = myArtikalStruktura.Tarifa
                txtPorezPos.Text = myArtikalStruktura.PorezPos
            End If
            ceIzlaz.EditValue = FMDec(.P05_RES_KOLICINA, gK)
            ceVPC.EditValue = FMDec(.P11_RES_VPC, gZ)
            ceMPC.EditValue = FMDec(.P12_RES_MPC, 2)
            ' The expiry editor is set only when a date is stored, so an item without one shows
            ' whatever the editor held before.
            If NullToPrazno(.P32_RES_ROK) <> "" Then
                deRokTrajanja.EditValue = FMDT(CDate(.P32_RES_ROK), DateFormat.ShortDate)
            End If
            txtVPV.Text = CStr(FMDec(.P22_RES_VPV, 2))
            ceMPV.EditValue = FMDec(.P24_RES_MPV, 2)
            txtSerBr.Text = NullToPrazno(.P30_RES_SERBR)
            txtGarancija.Text = NullToPrazno(.P31_RES_GARANCIJA)
            memoDodatniOpis.EditValue = NullToPrazno(.P33_RES_DODATNIOPIS)

        End With

    End Sub

    ''' <summary>
    ''' Reads the article's price-list row for store _Konto into locals. When bKompletIzmjene is
    ''' True it pushes the tariff, the special tax rate, the prices and the computed tax into the
    ''' controls. When it is False it only performs the lookup and leaves the controls unchanged.
    ''' </summary>
    Private Sub PostaviStvariZaArtikal(ByVal Sifra As String, ByVal bKompletIzmjene As Boolean)
        Dim nk_nc As Decimal = 0
        Dim nk_stopaposebnog As Decimal = 0
        Dim sk_mjerajed As String = String.Empty
        Dim art_proizvid As String = String.Empty
        Dim art_garancija As String = String.Empty
        Dim nk_rang As String = String.Empty
        Dim art_nazivstrane As String = String.Empty
        Dim sifra_Marka As String = String.Empty
        Dim sk_tarifa As String = String.Empty
        Dim nk_grupa As Integer = 0
        Dim i_Nazivprvi As String = String.Empty
        Dim i_Nazivdrugi As String = String.Empty
        Dim nk_robnaknj As String = String.Empty
        Dim sk_id As Integer = 0
        Dim nk_komercijalist As Integer = 0
        Dim nk_referent As Integer = 0
        Dim nk_VPC As Decimal = 0
        Dim nk_MPC As Decimal = 0
        Dim sk_MPC As Decimal = 0
        Dim dVpvStopa As Decimal = 0
        Dim sk_PorezPosebni As Decimal = 0
        Dim dRow As DataRow

        dRow = classCjenovnik.ArtikalInfoPoCjenovniku_LINQ(Sifra, _Konto)

        If dRow IsNot Nothing Then 'Ovo je vrati uz LINQ
            nk_nc = NullToNula(dRow("ART_TROSARINA"))
            nk_grupa = Convert.ToInt32(NullToNula(dRow("ART_GRUPA")))
            art_proizvid = NullToPrazno(dRow("ART_PROIZVID"))
            art_garancija = NullToPrazno(dRow("ART_GARANCIJA"))
            art_nazivstrane = NullToPrazno(dRow("ART_NAZIV2"))
            sifra_Marka = NullToPrazno(dRow("ART_MARKA"))
            nk_rang = NullToPrazno(dRow("ART_RANG"))
            sk_tarifa = NullToNesto(dRow("ART_TARIFA"), "E")
            ' These three assignments have no null handling, so a DBNull in SKC_NC, SKC_CIJENABEZ
            ' or SKC_CIJENASA makes the conversion to Decimal throw.
            nk_VPC = dRow("SKC_NC")
            nk_MPC = dRow("SKC_CIJENABEZ")
            sk_MPC = dRow("SKC_CIJENASA")
            sk_PorezPosebni = NullToNula(dRow("TAR_POSTO"))
        End If
        dRow = Nothing

        'Sve nadje a ne spusta na labele
        'omogućen je unos bez zaglavlja pa da bi izračuni bili ispravni treba prosljedjivati v ist. i s. pop.
        If bKompletIzmjene Then
            txtTarifa.EditValue = sk_tarifa
            txtPorezPos.EditValue = sk_PorezPosebni
            ' ceVPC receives SKC_CIJENABEZ, and ceMPC receives SKC_CIJENASA minus ART_TROSARINA.
            ' Example: 10.00 minus 12.00 gives -2.00, which the next line clamps to 0.00.
            ceVPC.EditValue = FMDec(nk_MPC, gZ)
            ceMPC.EditValue = FMDec(sk_MPC - nk_nc, 2) 'Za rezervaciju nema NK
            If CDec(ceMPC.EditValue) < 0 Then ceMPC.EditValue = FMDec(0, 2)
            Dim myPorez As Decimal = 0

            ' For a retail store the tax is taken out of the gross price: MPC 117 at rate 17 gives
            ' 117*17/117 = 17. For other stores it is added on top of the net price: VPC 100 at
            ' rate 17 gives 100*17/100 = 17.
            If _vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
                myPorez = ceMPC.EditValue * CDec(txtPorezPos.Text) / (CDec(txtPorezPos.Text) + 100)
            Else
                myPorez = ceVPC.EditValue * CDec(txtPorezPos.Text) / 100
            End If

            ' The Tag holds the tax at 10 decimals and the Text holds the 2-decimal display, both
            ' from the same myPorez.
            txtPorez.Tag = FMDec(myPorez, 10)
            txtPorez.Text = FMDec(myPorez, 2)
        End If

    End Sub

    ''' <summary>
    ''' Recomputes both item values as quantity times price. Example: quantity 3 at VPC 12.50 gives
    ''' VPV 37.50; at MPC 14.60 it gives MPV 43.80. The sender argument does not change the result.
    ''' </summary>
    Private Sub PreracunStavki(ByVal sender As Object)
        With clSta
            txtVPV.Text = CStr(FMDec(ceIzlaz.EditValue * ceVPC.EditValue, 2))
            ceMPV.EditValue = FMDec(ceIzlaz.EditValue * ceMPC.EditValue, 2)
        End With
    End Sub

    Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus
        ' The old code is saved so that Validating and Validated can tell whether the user
        ' actually changed it.
        myOLDSifra = NullToPrazno(CType(sender, TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    Private Sub txtSifra_EditValueChanged(sender As Object, e As EventArgs) Handles txtSifra.EditValueChanged
        ' The label is updated only at length 0 or 1, so it reflects the first typed character and
        ' then stays as more is typed. Validating maps the same four prefixes to search kinds.
        If txtSifra.Text.Length = 1 Then
            Select Case txtSifra.Text.Substring(0, 1)
                Case "/"
                    lblSifra.Text = LR(340, -1)
                Case "*"
                    lblSifra.Text = LR(339, -1)
                Case "-"
                    lblSifra.Text = LR(1118, -1)
                Case Else
                    lblSifra.Text = LR(181, -1)
            End Select
        ElseIf txtSifra.Text.Length = 0 Then
            lblSifra.Text = LR(181, -1)
        End If

    End Sub

    ''' <summary>
    ''' Skips an empty or unchanged code. Otherwise it resolves the article. If no label name is
    ''' found, it opens the price-list lookup instead. If the article is found, it checks the item
    ''' grid for the same code and asks before allowing a duplicate.
    ''' </summary>
    Private Sub txtSifra_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtSifra.Validating
        Dim _Txt As TextEdit = CType(sender, TextEdit)
        If _Txt.Text = "" Then Exit Sub
        If myOLDSifra = _Txt.EditValue Then Exit Sub

        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(_Txt.Text, _Konto, True)

        ' An empty NazivZaLablu means the entry was not resolved. The dialog is given the store,
        ' the store type, any code or barcode match, and the raw text to search with.
        If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
            Dim cForm As New CjenovnikForm

            cForm.FilterSkladista = _Konto
            cForm.VrstaSkladista = _vrstaSkladista
            cForm.SifraAkoJeIma = myArtikalStruktura.Sifra
            cForm.JeNeaktivnaUCjenovniku = myArtikalStruktura.NadjenPoBarKodu
            cForm.PosiljalacVrijednost = _Txt.Text
            ' The first character selects the search kind: "/" catalogue number, "*" barcode, "-"
            ' name, anything else code.
            Select Case _Txt.Text.Substring(0, 1)
                Case "/"
                    cForm.VrstaPoziva = VrstaPozivaEnum.KatBr
                Case "*"
                    cForm.VrstaPoziva = VrstaPozivaEnum.BarKod
                Case "-"
                    cForm.VrstaPoziva = VrstaPozivaEnum.Naziv
                Case Else
                    cForm.VrstaPoziva = VrstaPozivaEnum.Sifra
            End Select

            ' When the user picks a row, the dialog calls ArtikalPuniCallBack, which writes the
            ' chosen code and description into this form.
            cForm.SetArtikalPuniCallBack = New SetArtikalPuniDelegat(AddressOf ArtikalPuniCallBack)

            ' Cancelling the dialog clears the code and resets the label. Validation is not
            ' cancelled, so focus is still allowed to leave.
            If cForm.ShowDialog() <> DialogResult.OK Then
                txtSifra.Text = String.Empty
                lblSifra.Text = LR(181, -1)
            End If

            cForm.Close()
            cForm.Dispose()

            Exit Sub

        End If

        Dim jeBio As Boolean = False
        Dim veckojeunesen As Integer = 0
        Dim myNjegoviPodaci As Integer = 0

        '***********************************************************
        Dim gView As ColumnView
        gView = CType(GCSta.FocusedView, ColumnView)

        Dim rowHandle As Integer = -1
        With gView
            .BeginUpdate()

            Dim myColumn As GridColumn = gView.Columns("RES_SIFRA")

            Try
                ' The search starts after handle -1, that is from the first row. A miss returns
                ' Integer.MinValue, which is normalised to -1. An exception is swallowed and also
                ' leaves rowHandle at -1, so no duplicate prompt follows.
                rowHandle = gView.LocateByValue(rowHandle, myColumn, myArtikalStruktura.Sifra)

                If rowHandle = Integer.MinValue Then
                    rowHandle = -1
                Else 'basedrow je nadjen
                    'Lako mozeš dohvatiti vrijednosti ćelija u cijelom redu
                    veckojeunesen = CInt(gView.GetRowCellValue(rowHandle, colRES_ID)) 'vidi hoće li upisati u isti red (update) ili u neki drugi red.
                End If
            Catch ex As Exception
            End Try
            .EndUpdate()
        End With
        '***********************************************************
        If rowHandle <> -1 Then

            'provjeriti posebno dal je isti id 
            If isNew Then
                jeBio = True
            Else 'Editiramo stavku
                If staId <> veckojeunesen Then 'dodajemo u drugi red pa updateamo
                    jeBio = True
                End If
            End If
            If jeBio Then
                ShowYesNo(LR(1502, -1), LR(1503, -1), LR(21, -1), False)
                Dim odgovor = gYesNo
                ' Answering No clears the code and cancels validation, which keeps focus in the
                ' field.
                If odgovor = ENUM_YES_NO.NO Then
                    _Txt.EditValue = String.Empty
                    e.Cancel = True
                    Exit Sub
                End If
            End If

        End If
        lblSifra.Text = LR(181, -1)
        _Txt.EditValue = myArtikalStruktura.Sifra
        txtSifraOpis.Text = myArtikalStruktura.Naziv
        ' #12:00:00 AM# is the default Date value, so the expiry is copied only when the article
        ' actually supplies one.
        If myArtikalStruktura.RokTrajanja <> #12:00:00 AM# Then
            deRokTrajanja.EditValue = myArtikalStruktura.RokTrajanja
        End If
    End Sub

    ''' <summary>
    ''' Runs only after Validating was not cancelled. A new item always gets full article data. An
    ''' edited item gets it only when the code differs from the one saved on focus. Recalculation
    ''' happens only on a changed code, using the retail or the wholesale price depending on the
    ''' store type.
    ''' </summary>
    Private Sub txtSifra_Validated(sender As Object, e As EventArgs) Handles txtSifra.Validated
        Dim _Txt As TextEdit = CType(sender, TextEdit)
        If _Txt.EditValue <> String.Empty Then
            'ako se ne unosi prvi puta
            If isNew Then
                PostaviStvariZaArtikal(_Txt.EditValue, True)
            Else
                PostaviStvariZaArtikal(_Txt.EditValue, If(myOLDSifra <> _Txt.EditValue, True, False))
            End If

            If myOLDSifra <> _Txt.EditValue Then
                If _vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
                    PreracunStavki(ceMPC)
                Else
                    PreracunStavki(ceVPC)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Called from CjenovnikForm on selection. Because Validating returns without cancelling,
    ''' Validated then runs with this code and applies the prices.
    ''' </summary>
    Private Sub ArtikalPuniCallBack(ByVal Sifra As String, KatBr As String, Naziv As String, JM As String, Vrsta As Short, NazivZaLablu As String, LokacijaOpis As String)
        txtSifra.Text = Sifra
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, _Konto, True)
        txtSifraOpis.Text = myArtikalStruktura.NazivZaLablu
        If myArtikalStruktura.RokTrajanja <> #12:00:00 AM# Then deRokTrajanja.EditValue = myArtikalStruktura.RokTrajanja
    End Sub

    Private Sub ceStavke_GotFocus(sender As Object, e As EventArgs) Handles ceMPC.GotFocus
        ' The value is saved on focus so that later handlers can compare it with the edited price.
        With CType(sender, CalcEdit)
            myOldVrijednost = .EditValue
            sender.SelectAll()
        End With
    End Sub


    ''' <summary>
    ''' Moves the item grid between SCC.Panel2 and pnlSta.Panel1 and then restores the selection and
    ''' focus. A negative handle, such as no focused row, is clamped to 0.
    ''' </summary>
    Private Sub SwitchControls(ByVal Ulaz As Boolean)

        Dim i As Integer = GVSta.FocusedRowHandle
        If i < 0 Then i = 0

        If Ulaz Then
            SCC.Panel2.Controls.Remove(GCSta)
            pnlSta.Panel1.Controls.Add(GCSta)
            GVSta.SelectRow(i)

            GVSta.FocusedRowHandle = i

        Else
            pnlSta.Panel1.Controls.Remove(GCSta)
            SCC.Panel2.Controls.Add(GCSta)
            GVSta.SelectRow(i)

            GVSta.FocusedRowHandle = i
        End If
    End Sub

    ''' <summary>
    ''' Does nothing when myPRIKAZ is 1. Below right level 4 it only warns. It also does nothing
    ''' when no real header row is focused, and it is blocked offline. After confirmation it deletes
    ''' every selected header by id, removes the rows from dtZag and refreshes the grid.
    ''' </summary>
    Private Sub BrisiZaglavlje()
        If myPRIKAZ = 1 Then
        Else
            If trenutnoPravo < 4 Then
                WarningMessage(LR(2181, -1))

            ElseIf (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
            Else
                If gOnlineOffLine = OnlineOffLine.OffLine Then OpcijaNijeDostupnaUOffLine() : Exit Sub

                Dim i As Integer = 0
                Dim ids As String = ""
                Dim Poruka As String

                Dim selectedRowsGV As Integer()
                Dim brojSelektovanihRedova As Integer = 0
                selectedRowsGV = GVZag.GetSelectedRows()
                ' This loop only counts the selected handles.
                For Each i In selectedRowsGV
                    brojSelektovanihRedova = brojSelektovanihRedova + 1
                Next

                ' A single selection shows the document number and its accompanying document in
                ' the prompt; a multiple selection shows a generic question; no selection exits.
                If brojSelektovanihRedova = 1 Then
                    Poruka = CStr(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colREZ_DOK) & " - " & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colREZ_DOKPRATECI))
                    ShowYesNo(LR(2362, -1), Poruka, LR(21, -1), False)
                ElseIf brojSelektovanihRedova > 1 Then
                    Poruka = LR(1469, -1)
                    ShowYesNo(Poruka, "", LR(21, -1), False)
                Else
                    Exit Sub
                End If

                If gYesNo = ENUM_YES_NO.NO Then Exit Sub

                Dim selectedRows As Integer()
                selectedRows = GVZag.GetSelectedRows()
                For Each i In selectedRows

                    ' The ids are joined with commas and split again for deletion. Example:
                    ' "5,8,13" produces three Delete calls.
                    If ids = "" Then
                        ids = GVZag.GetRowCellValue(i, colREZ_ID).ToString()
                    Else
                        ids = ids + "," + GVZag.GetRowCellValue(i, colREZ_ID).ToString()
                    End If
                Next

                zagId = CInt(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colREZ_ID))
                myFazRowIndex = GVZag.FocusedRowHandle

                For Each id As String In ids.Split(","c)
                    classRMRevZag.Delete(CInt(id))
                Next

                Dim selectedRowsGV_A As Integer()
                selectedRowsGV_A = GVZag.GetSelectedRows()
                ' ConvertAll turns every handle into its DataRow before any row is removed, so
                ' removing one row cannot shift the handles of the rest.
                For Each drZag As DataRow In Array.ConvertAll(selectedRowsGV_A, Function(h As Integer) GVZag.GetDataRow(h))
                    dtZag.Rows.Remove(drZag)

                Next

                GCZag.RefreshDataSource()

                ' If the old focused index now equals the row count, focus moves up one. Example:
                ' 5 rows with index 4 focused leave 4 rows, so focus goes to 3.
                If myFazRowIndex > 0 Then
                    If myFazRowIndex = dtZag.Rows.Count Then GVZag.FocusedRowHandle = myFazRowIndex - 1
                End If
                ButtonsEnabled() 'za zaglavlje

            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow as header deletion, but also requires a real focused header row and
    ''' works on the item grid, dtSta and classRMRevSta.
    ''' </summary>
    Private Sub BrisiStavku()
        If myPRIKAZ = 1 Then
        Else
            If trenutnoPravo < 4 Then
                WarningMessage(LR(2181, -1))
            ElseIf (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
            ElseIf (GVSta.FocusedRowHandle = Integer.MinValue Or GVSta.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
            Else
                If gOnlineOffLine = OnlineOffLine.OffLine Then OpcijaNijeDostupnaUOffLine() : Exit Sub

                Dim i As Integer = 0
                Dim ids As String = ""
                Dim Poruka As String

                Dim selectedRowsGV As Integer()
                Dim brojSelektovanihRedova As Integer = 0
                selectedRowsGV = GVSta.GetSelectedRows()
                For Each i In selectedRowsGV
                    brojSelektovanihRedova = brojSelektovanihRedova + 1
                Next

                If brojSelektovanihRedova = 1 Then
                    Poruka = CStr(GVSta.GetFocusedRowCellValue(colRES_SIFRA) & " - " & GVSta.GetFocusedRowCellValue(colRES_SIFRAOPIS))
                    ShowYesNo(LR(2362, -1), Poruka, LR(21, -1), False)
                ElseIf brojSelektovanihRedova > 1 Then
                    Poruka = LR(1469, -1)
                    ShowYesNo(Poruka, "", LR(21, -1), False)
                Else
                    Exit Sub
                End If

                If gYesNo = ENUM_YES_NO.NO Then Exit Sub

                Dim selectedRows As Integer()
                selectedRows = GVSta.GetSelectedRows()
                For Each i In selectedRows

                    If ids = "" Then
                        ids = GVSta.GetRowCellValue(i, colRES_ID).ToString()
                    Else
                        ids = ids + "," + GVSta.GetRowCellValue(i, colRES_ID).ToString()
                    End If
                Next

                staId = CInt(GVSta.GetFocusedRowCellValue(colRES_ID))
                myFasRowIndex = GVSta.FocusedRowHandle

                For Each id As String In ids.Split(","c)
                    classRMRevSta.Delete(id)
                Next

                Dim selectedRowsGV_A As Integer()
                selectedRowsGV_A = GVSta.GetSelectedRows()
                For Each drSta As DataRow In Array.ConvertAll(selectedRowsGV_A, Function(h As Integer) GVSta.GetDataRow(h))
                    dtSta.Rows.Remove(drSta)

                Next

                GCSta.RefreshDataSource()

                If myFasRowIndex > 0 Then
                    If myFasRowIndex = dtSta.Rows.Count Then GVSta.FocusedRowHandle = myFasRowIndex - 1
                End If
                ButtonsEnabled() 'za stavke
            End If
        End If
    End Sub

    ''' <summary>
    ''' An empty code clears the name label. Otherwise the code is looked up, and when the name
    ''' comes back empty an ObrJedForm search opens instead. A leading "-" searches by name;
    ''' anything else searches by code.
    ''' </summary>
    Private Sub txtObrJed_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtObrJed.Validating
        Dim _txt As DevExpress.XtraEditors.TextEdit = CType(sender, DevExpress.XtraEditors.TextEdit)

        If _txt.Text <> "" Then
            Dim dRow As DataRow
            dRow = classObrJed.GetObrJed(_txt.Text)

            If dRow("OJ_NAZIV") <> "" Then
                lbnObrJed.Text = dRow("OJ_NAZIV")
            Else

                Dim frmObrJed As New ObrJedForm()
                frmObrJed.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)
                If _txt.Text.StartsWith("-") Then
                    frmObrJed.VrstaPoziva = VrstaPozivaEnum.Naziv
                Else
                    frmObrJed.VrstaPoziva = VrstaPozivaEnum.Sifra
                End If

                frmObrJed.PosiljalacVrijednost = _txt.Text

                ' Cancelling the dialog clears both the code and the name. Validation is not
                ' cancelled here.
                If frmObrJed.ShowDialog(Me) <> [DialogResult].OK Then
                    _txt.Text = ""
                    lbnObrJed.Text = ""

                End If

                frmObrJed.Close()
            End If

        Else
            lbnObrJed.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Called by ObrJedForm with the chosen unit, and sets the code and the name together.
    ''' </summary>
    Private Sub ObrJedCallBack(ByVal id As String, ByVal naziv As String)
        txtObrJed.Text = id
        lbnObrJed.Text = naziv
    End Sub

    Private Sub txtKupac_GotFocus(sender As Object, e As EventArgs) Handles txtKupac.GotFocus
        ' The customer code is saved on focus so that later handlers can tell whether it changed.
        oldKupac = NullToPrazno(CType(sender, TextEdit).EditValue)
        sender.SelectAll()
    End Sub


End Class
