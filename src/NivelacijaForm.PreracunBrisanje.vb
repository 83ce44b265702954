' Loads a selected document item into the edit fields, fills defaults for an article from the
' price list, recalculates tax, margin and adjustment amounts from the new price, and deletes
' selected headers or items. _vrstaDokumenta picks the branch throughout: retail adjustments treat
' the price as including tax, other kinds add tax on top. LoadStavku sets clSta, staId and
' myArtikalStruktura, and PostaviStvariZaArtikal reads myArtikalStruktura. PreracunStavki works
' only from the text boxes that those two methods fill. Both delete routines remove rows from the
' database first, then from dtZag or dtSta, and then move the grid focus.
Imports LineWin.modPomocneFunkcije
Imports System.Data
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils

Partial Public Class NivelacijaForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Funkcije za Stavku"

    ''' <summary>
    ''' Takes the item id from the focused grid row, loads the item through classRMSta, and copies
    ''' its fields into the editors; every field is overwritten, so any unsaved edits on screen are
    ''' lost.
    ''' </summary>
    Private Sub LoadStavku()

        staId = GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colRMS_ID)
        clSta = New classRMSta(staId)

        ' LocateByValue returns Integer.MinValue when no row holds the id, so focus and selection
        ' change only when the row is found.
        Dim red As Integer = GVSta.LocateByValue(0, colRMS_ID, staId)
        If Not red = Integer.MinValue Then
            GVSta.FocusedRowHandle = red
            GVSta.SelectRow(red)
        End If

        With clSta

            txtSifra.EditValue = .P03_RMS_SIFRA
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(.P03_RMS_SIFRA, _Konto, False)
            lbnSifra.Text = myArtikalStruktura.NazivZaLablu

            txtTarifa.Text = .P17_RMS_TARIFA
            txtPorezPos.EditValue = FMDec(.P18_RMS_POREZPOS, 2)
            txtPorez.Text = FormatNumber(.P19_RMS_POREZ, 2)
            ' The Tag keeps the tax with 10 decimals, while the Text shows it with 2.
            txtPorez.Tag = FormatNumber(.P19_RMS_POREZ, 10)
            txtPorez.Properties.AccessibleDescription = FormatNumber(.P28_RMS_IZLAZPOREZV, 2)

            ' Retail adjustments show the item's MPC as the new price; all other document kinds
            ' show its VPC.
            If _vrstaDokumenta = VrsteDokumenata.MaloprodajneNivelacije Then
                ceNovaCijena.EditValue = FMDec(.P12_RMS_MPC, 2)
            Else
                ceNovaCijena.EditValue = FMDec(.P11_RMS_VPC, 2)
            End If

            ' An empty value is written back to clSta as 0 before StrToDec converts it for the
            ' old-price editor.
            If NullToPrazno(.P36_RMS_POS_DOKTOR) = "" Then .P36_RMS_POS_DOKTOR = 0
            ceStaraCijena.EditValue = FMDec(StrToDec(.P36_RMS_POS_DOKTOR), 2)

            txtNC.Text = FormatNumber(.P09_RMS_NC, gNC)
            txtMarza.Text = FormatNumber(.P10_RMS_MARZA, gZ)
            txtVPC.Text = FormatNumber(.P11_RMS_VPC, gZ)

            txtKnjigCijena.Text = FormatNumber(.P07_RMS_FC, 2)
            txtKnjigStanje.Text = FormatNumber(.P08_RMS_ZAVISNI_NIV, 2)
            txtKnjigSaldo.Text = FormatNumber(.P35_RMS_POS_UDIOZAVODA, 2)

            If _vrstaDokumenta = VrsteDokumenata.MaloprodajneNivelacije Then
                txtNivelacija.Text = FormatNumber(.P24_RMS_ULAZMPV, 2)
            Else
                txtNivelacija.Text = FormatNumber(.P22_RMS_ULAZVPV, 2)
            End If

            txtNivelacijaMarza.Text = FormatNumber(.P21_RMS_ULAZMARZAV, 2)
            txtNivelacijaPorez.Text = FormatNumber(.P23_RMS_ULAZPOREZV, 2)

            txtMinMarza.Text = FormatNumber(myArtikalStruktura.MinimalnaMarza, gZ + 1)

            ' MARZA %
            If CDec(txtNC.Text) <> 0 Then
                txtMarzaPos.Text = FormatNumber(((CDec(txtMarza.Text) / (CDec(txtNC.Text))) * 100), gZ + 1)
            Else
                txtMarzaPos.Text = FormatNumber(100, gZ + 1)
            End If

        End With
    End Sub

    ''' <summary>
    ''' Looks up the article's price-list row for _Konto; the editors change only when
    ''' bKompletIzmjene is True, otherwise nothing visible changes.
    ''' </summary>
    Private Sub PostaviStvariZaArtikal(ByVal Sifra As String, ByVal bKompletIzmjene As Boolean)

        Dim TarifaArtPDV As String = String.Empty
        Dim Mtros As String = String.Empty
        Dim MGrupa As String = String.Empty
        Dim Marka As String = String.Empty
        Dim Proizvodjac As String = String.Empty
        Dim Tarifa As String = String.Empty
        Dim Rang As String = String.Empty

        Dim NC As Decimal = 0
        Dim VPC As Decimal = 0
        Dim MPC As Decimal = 0
        Dim Porez As Decimal = 0

        Dim drArtikal As DataRow = classCjenovnik.ArtikalInfoPoCjenovniku_LINQ(Sifra, _Konto)

        ' With no price-list row, the prices, tax rate and strings keep their zero and empty
        ' starting values, and with bKompletIzmjene these zeros reach the editors.
        If Not drArtikal Is Nothing Then

            Mtros = NullToNula(drArtikal("ART_TROSARINA"))
            MGrupa = Convert.ToInt32(NullToNula(drArtikal("ART_GRUPA")))
            Proizvodjac = NullToPrazno(drArtikal("ART_PROIZVID"))
            Marka = NullToPrazno(drArtikal("ART_GARANCIJA"))
            Tarifa = NullToPrazno(drArtikal("ART_NAZIV2"))
            Marka = NullToPrazno(drArtikal("ART_MARKA"))
            Rang = NullToPrazno(drArtikal("ART_RANG"))
            TarifaArtPDV = NullToNesto(drArtikal("ART_TARIFA"), "E")

            NC = drArtikal("SKC_NC")
            MPC = drArtikal("SKC_CIJENABEZ")
            VPC = drArtikal("SKC_CIJENASA")

            Porez = NullToNula(drArtikal("TAR_POSTO"))

        End If

        drArtikal = Nothing
        If bKompletIzmjene = True Then
            ' Depends on myArtikalStruktura, which LoadStavku set earlier.
            txtMinMarza.Text = FMDec(NullToNula(myArtikalStruktura.MinimalnaMarza), gZ + 1)

            If _vrstaDokumenta = VrsteDokumenata.MaloprodajneNivelacije Then
                ceNovaCijena.EditValue = FMDec(VPC, 2)
            Else
                ceNovaCijena.EditValue = FMDec(MPC, 2)
            End If

            txtNC.Text = FormatNumber(NC, gNC)
            txtTarifa.Text = TarifaArtPDV
            txtPorezPos.Text = FormatNumber(Porez, 2)

            txtVPC.Text = FormatNumber(MPC, gZ)
            ' Margin is SKC_CIJENABEZ minus SKC_NC, for example 12 - 10 = 2, which then shows 20
            ' percent.
            txtMarza.Text = FormatNumber((MPC - NC), gZ)

            ' MARZA %
            If NC <> 0 Then
                txtMarzaPos.Text = FormatNumber(((CDec(txtMarza.Text) / NC) * 100), gZ + 1)
            Else
                txtMarzaPos.Text = FormatNumber(100, gZ + 1)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Recalculates tax, price without tax, margin and the adjustment split from the new price; it
    ''' does nothing while the tariff box is empty.
    ''' </summary>
    Private Sub PreracunStavki(ByVal sender As Object)

        If Not String.IsNullOrEmpty(txtTarifa.Text) Then
            If _vrstaDokumenta = VrsteDokumenata.MaloprodajneNivelacije Then
                ' Retail prices include tax, so tax is taken out of the gross price: price * rate
                ' / (rate + 100); 117 at 17 percent gives 17 tax and 100 net.
                ceNovaCijena.EditValue = classServisiRM.Zaokruzi(ceNovaCijena.EditValue, 2, txtSifra.EditValue)
                txtPorez.Tag = (ceNovaCijena.EditValue * CDec(txtPorezPos.Text)) / (CDec(txtPorezPos.Text) + 100)
                txtPorez.Text = FormatNumber(txtPorez.Tag, 2)
                txtVPC.Text = FormatNumber(ceNovaCijena.EditValue - CDec(txtPorez.Tag), gZ)
                txtMarza.Text = FormatNumber(CDec(txtVPC.Text) - CDec(txtNC.Text), gZ)
            Else
                ' Outside retail, the price is already net, so tax is added on top as price * rate
                ' / 100, and the net price equals the new price.
                ceNovaCijena.EditValue = FMDec(ceNovaCijena.EditValue, gZ)
                txtPorez.Tag = (ceNovaCijena.EditValue * CDec(txtPorezPos.Text)) / 100D
                txtPorez.Text = FormatNumber(txtPorez.Tag, 2)
                txtVPC.Text = FormatNumber(ceNovaCijena.EditValue, gZ)
                txtMarza.Text = FormatNumber(CDec(txtVPC.Text) - CDec(txtNC.Text), gZ)
            End If

            ' Adjustment amount: zero when both stock and saldo are zero; minus the saldo when
            ' stock is zero but saldo is not; otherwise new price * stock - saldo. For example,
            ' stock 10 at price 12 with saldo 100 gives 20.
            If CDec(txtKnjigSaldo.Text) = 0 AndAlso CDec(txtKnjigStanje.Text) = 0 Then
                txtNivelacija.Text = FMDec(0, 2)
            ElseIf CDec(txtKnjigStanje.Text) = 0 Then
                txtNivelacija.Text = FormatNumber(-CDec(txtKnjigSaldo.Text), 2)
            Else
                txtNivelacija.Text = FormatNumber((ceNovaCijena.EditValue * CDec(txtKnjigStanje.Text)) - CDec(txtKnjigSaldo.Text), 2)
            End If

            ' Retail splits the adjustment as tax included: 117 at 17 percent gives 17 tax and 100
            ' margin. Otherwise tax is computed on top and the margin equals the whole adjustment.
            If _vrstaDokumenta = VrsteDokumenata.MaloprodajneNivelacije Then
                txtNivelacijaPorez.Text = FormatNumber(CDec(txtNivelacija.Text) * CDec(txtPorezPos.Text) / (CDec(txtPorezPos.Text) + 100), 2)
                txtNivelacijaMarza.Text = FormatNumber(CDec(txtNivelacija.Text) - CDec(txtNivelacijaPorez.Text), 2)
            Else
                txtNivelacijaPorez.Text = FormatNumber(CDec(txtNivelacija.Text) * CDec(txtPorezPos.Text) / 100, 2)
                txtNivelacijaMarza.Text = FormatNumber(CDec(txtNivelacija.Text), 2)
            End If

        End If

    End Sub

#End Region

#Region "Funkcije za Zaglavlje"

    ''' <summary>
    ''' Deletes every selected header after the checks pass: not in view mode, delete rights held, a
    ''' valid focused row, and online mode.
    ''' </summary>
    Private Sub BrisiZaglavlje()
        If myPRIKAZ = 1 Then Exit Sub
        If trenutnoPravo < PravaKorisnika.Novi_Brisanje Then
            WarningMessage(LR(2181, -1))
            Exit Sub
        End If
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        If modConstants.gOnlineOffLine = OnlineOffLine.OffLine Then
            ' Opcija nije dostupna u Offline modu rada!
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If

        Dim myRowIndex As Integer = 0
        Dim broj_dokumenta As String = ""
        Dim naziv_dokumenta As String

        ' One selected row asks for confirmation naming its document and date; several rows use a
        ' generic question; no selection exits.
        Dim BrojSelektiranih As Integer = 0
        For Each myRowIndex In GVZag.GetSelectedRows
            BrojSelektiranih += 1
        Next myRowIndex
        If BrojSelektiranih = 1 Then
            naziv_dokumenta = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DOK) & " - " & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DATDOK)
            ShowYesNo(LR(2362, -1), naziv_dokumenta, LR(21, -1), False)
        ElseIf BrojSelektiranih > 1 Then
            naziv_dokumenta = LR(1469, -1)
            ShowYesNo(naziv_dokumenta, "", LR(21, -1), False)
        Else
            Exit Sub
        End If

        ' ShowYesNo leaves its answer in modConstants.gYesNo, so the answer is read here and not
        ' from a return value.
        If modConstants.gYesNo = ENUM_YES_NO.NO Then Exit Sub

        Dim dokumentImaUVozilu As Boolean = False
        ' Builds a comma-separated list of the selected ids for one Delete call. The flag becomes
        ' True if any selected row has a non-empty RMZ_DDC value.
        For Each myRowIndex In GVZag.GetSelectedRows
            If broj_dokumenta = "" Then
                broj_dokumenta = GVZag.GetRowCellValue(myRowIndex, colRMZ_ID).ToString
            Else
                broj_dokumenta = broj_dokumenta & "," & GVZag.GetRowCellValue(myRowIndex, colRMZ_ID).ToString
            End If
            If NullToPrazno(GVZag.GetRowCellValue(myRowIndex, colRMZ_DDC)) <> String.Empty Then dokumentImaUVozilu = True
        Next myRowIndex

        ' The focused handle is saved before rows are removed so that focus can be corrected
        ' afterwards.
        zagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
        myFazRowIndex = GVZag.FocusedRowHandle

        classRMZag.Delete(broj_dokumenta, dokumentImaUVozilu, _vrstaDokumenta)

        ' All DataRows are collected from the handles first, because removing rows one by one
        ' would shift the handles still to be read.
        For Each drZag As DataRow In Array.ConvertAll(GVZag.GetSelectedRows, Function(h As Integer) GVZag.GetDataRow(h))
            dtZag.Rows.Remove(drZag)
        Next drZag

        GCZag.RefreshDataSource()

        ' If the focused row was the last one, focus moves up one; for example, with 5 rows and
        ' focus on 4, deleting one leaves 4 rows and moves focus to 3.
        If myFazRowIndex > 0 AndAlso myFazRowIndex = dtZag.Rows.Count Then
            GVZag.FocusedRowHandle = myFazRowIndex - 1
        End If

        ' OsvjeziToDo runs asynchronously through BeginInvoke and is not waited for, so
        ' ButtonsEnabled runs right away.
        Call New ToDoDelegat(AddressOf OsvjeziToDo).BeginInvoke(Nothing, Nothing)
        ButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Deletes the selected items of the focused header with the same guards, confirmation and
    ''' refocus steps as header deletion, and also requires a valid focused item row.
    ''' </summary>
    Private Sub BrisiStavku()

        If myPRIKAZ = 1 Then Exit Sub
        If trenutnoPravo < PravaKorisnika.Novi_Brisanje Then
            WarningMessage(LR(2181, -1))
            Exit Sub
        End If
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub
        If GVSta.FocusedRowHandle = Integer.MinValue Or GVSta.FocusedRowHandle = -2147483646 Then Exit Sub

        If modConstants.gOnlineOffLine = OnlineOffLine.OffLine Then
            ' Opcija nije dostupna u Offline modu rada!
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If

        Dim myRowIndex As Integer = 0
        Dim broj_stavke As String = ""
        Dim naziv_stavke As String

        Dim BrojSelektiranih As Integer = 0
        For Each myRowIndex In GVSta.GetSelectedRows
            BrojSelektiranih += 1
        Next myRowIndex

        If BrojSelektiranih = 1 Then
            naziv_stavke = GVSta.GetFocusedRowCellValue(colRMS_SIFRA) & " - " & GVSta.GetFocusedRowCellValue(colART_NAZIV)
            ShowYesNo(LR(2362, -1), naziv_stavke, LR(21, -1), False)
        ElseIf BrojSelektiranih > 1 Then
            naziv_stavke = LR(1469, -1)
            ShowYesNo(naziv_stavke, "", LR(21, -1), False)
        Else
            Exit Sub
        End If

        If modConstants.gYesNo = ENUM_YES_NO.NO Then Exit Sub

        ' Joins the selected item ids with commas so that classRMSta.Delete removes them in one
        ' call.
        For Each myRowIndex In GVSta.GetSelectedRows
            If broj_stavke = "" Then
                broj_stavke = GVSta.GetRowCellValue(myRowIndex, colRMS_ID).ToString
            Else
                broj_stavke = broj_stavke & "," & GVSta.GetRowCellValue(myRowIndex, colRMS_ID).ToString
            End If
        Next myRowIndex

        staId = GVSta.GetFocusedRowCellValue(colRMS_ID)
        myFasRowIndex = GVSta.FocusedRowHandle

        classRMSta.Delete(broj_stavke, 0)

        ' DataRows are collected before removal, for the same reason as in BrisiZaglavlje.
        For Each drSta As DataRow In Array.ConvertAll(GVSta.GetSelectedRows, Function(h As Integer) GVSta.GetDataRow(h))
            dtSta.Rows.Remove(drSta)
        Next drSta

        GCSta.RefreshDataSource()

        ' Moves focus up one when the deleted focused item was the last row.
        If myFasRowIndex > 0 AndAlso myFasRowIndex = dtSta.Rows.Count Then
            GVSta.FocusedRowHandle = myFasRowIndex - 1
        End If

        ButtonsEnabled()
    End Sub

#End Region

End Class
