' Handles the context-menu and toolbar commands of the invoice form, each acting on the header
' focused in GVZag and, for most commands, on the item rows in GVSta. Most handlers first return
' when the focused header handle is Integer.MinValue or -2147483646. They then either pass the
' header's RMZ_ID to a routine on classServisiRM and reload the item grid through
' PopulateGridStavke, or open another form filled from the focused row. The editing commands
' require trenutnoPravo to be 3 or 5 and warn otherwise. The KO command builds a new document from
' the focused one, reusing the form's own header and item editors and their save routines.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraLayout
Imports LineWin.modRMFunkcije
Imports LineWin.modConstants
Imports LineWin.modMain
Imports LineWin.modPomocneFunkcije
Imports LineWin.modDataConnection
Imports System.Xml.XPath

Partial Public Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cm_FEFOUnion_Click(sender As Object, e As EventArgs) Handles cm_FEFOUnion.Click
        ' The two values are compared with Or, so both comparisons always run; any other negative
        ' handle passes this guard.
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub

        ' FEFO merging runs only when the company setting equals 2. The item grid is reloaded only
        ' when Union_FEFO returns a non-empty string, and that same string is shown prefixed with
        ' "FEFO_Fakture:". An empty result leaves the grid untouched and shows nothing.
        If GetFirma.PracenjeFEFO = 2 Then
            Dim retval As String = ""
            retval = Union_FEFO()
            If retval <> "" Then
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
                WarningMessage("FEFO_Fakture:" + retval)
            End If
        End If
    End Sub

    Private Sub cm_OtplatniPlan_Click(sender As Object, e As EventArgs) Handles cm_OtplatniPlan.Click
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub

        Try
            ' All values come from the focused header row. The partner text is built as code, " -
            ' ", name, and both totals go through CDec. Setting Owner keeps the payment-plan
            ' window above this form.
            Dim UP = New FaktureOtplatniForm With {.myRMZID = GVZag.GetFocusedRowCellValue(colRMZ_ID), .myDOK = GVZag.GetFocusedRowCellValue(colRMZ_DOK), .myDatumDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), .myIznosBezPDV = CDec(GVZag.GetFocusedRowCellValue(colVPV)), .myIznosSaPDV = CDec(GVZag.GetFocusedRowCellValue(colMPV)), .myPartnerID = GVZag.GetFocusedRowCellValue(colRMZ_PARTNER), .myPartnerNaziv = GVZag.GetFocusedRowCellValue(colRMZ_PARTNER) & " - " & GVZag.GetFocusedRowCellValue(colPARTNERNAZIV), .myPrimalacOpis = GVZag.GetFocusedRowCellValue(colRMZ_PRIMALACOPIS), .Owner = Me}
            UP.Show()
        Catch
            ' Any exception while building or showing the form, including a CDec failure on an
            ' empty total, lands here with the same message.
            MsgBox("Program ne vidi iznos MPV. Molimo vas da zatvorite i otvorite prozor Faktura i da ponovo pokušate")
        End Try

    End Sub

    Private Sub cm_oznaka_Click(sender As Object, e As EventArgs) Handles cm_oznaka.Click
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub


        If trenutnoPravo = 3 Or trenutnoPravo = 5 Then 'mora modifikacijsko pravo

            Dim retval As String = ""
            Dim oznaka As String = ""
            ' The current mark lives in the RMZ_POS_SIFRAOSIGURANJA column, and NullToPrazno lets
            ' a missing value take the first-entry prompt.
            oznaka = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_POS_SIFRAOSIGURANJA))

            If String.IsNullOrEmpty(oznaka) Then
                retval = InputBox("Unesite oznaku", "lorneTra-EDI")
            Else
                retval = InputBox("Izmjenite postojeću oznaku", "lorneTra-EDI", oznaka)
            End If

            ' InputBox returns an empty string on Cancel, so an empty result leaves the mark as it is.
            If String.IsNullOrEmpty(retval) Then Exit Sub
            ' Trimming comes after the empty check, so input made only of spaces passes that check
            ' and is saved as an empty mark.
            retval = NullToPrazno(retval).Trim
            ' The value is written to the stored document first. The grid cell is then set
            ' directly, without reloading the header grid.
            classServisiRM.Oznaka_UpisNaPostojeciDokument(GVZag.GetFocusedRowCellValue(colRMZ_ID), retval)
            GVZag.SetFocusedRowCellValue(colRMZ_POS_SIFRAOSIGURANJA, retval)
        Else
            WarningMessage(LR(2169))
        End If

    End Sub


    Private Sub cm_AzurirajDodatniTest_Click(sender As Object, e As EventArgs) Handles cm_AzurirajDodatniTest.Click
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub

        If trenutnoPravo = 3 Or trenutnoPravo = 5 Then ' mora modifikacijsko pravo
            ' ShowYesNo reports its answer through the shared gYesNo value read on the next line.
            ShowYesNo("Ova opcija će ažurirati dodatni tekst na stavkama tekuće fakture uzimajući opis iz šifrarnika artikala.", LR(2154), LR(20).ToUpper, False)
            ' Only an explicit NO cancels; any other value of gYesNo lets the update run.
            If gYesNo <> ENUM_YES_NO.NO Then
                classServisiRM.AzurirajDodatniTekst(GVZag.GetFocusedRowCellValue(colRMZ_ID))
                ' The items are reloaded so the grid shows the text replaced from the article
                ' catalogue.
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
            End If
        Else
            WarningMessage(LR(2169))
        End If

    End Sub


    Private Sub cm_KreirajPomDok_Click(sender As Object, e As EventArgs) Handles cm_KreirajPomDok.Click
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub

        Dim retvals As String = ""
        ' An empty return string means success and shows "OK"; any other text is treated as the
        ' error to display.
        retvals = classServisiRM.KreirajPomDok(GVZag.GetFocusedRowCellValue(colRMZ_ID), vrstaDokumenta)

        If retvals <> "" Then
            WarningMessage(retvals)
        Else
            MsgBox("OK")
        End If

    End Sub

    Private Sub cm_LabelaDOC_Click(sender As Object, e As EventArgs) Handles cm_LabelaDOC.Click

        ' Only an empty header grid is rejected here; no focused row is needed because every
        ' header row is handed over.
        If GVZag.RowCount <= 0 Then Exit Sub

        Dim zaglavlje As PrintLabeleDokument
        zaglavlje = New PrintLabeleDokument With {
                    .Owner = Me,
                    .DTZags = CType(GCZag.DataSource, DataTable).Copy
        }
        zaglavlje.Show()
        zaglavlje.BringToFront()

    End Sub

    Private Sub cm_KontrolaIzlaza_Click(sender As Object, e As EventArgs) Handles cm_KontrolaIzlaza.Click
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub

        If GVZag.RowCount <= 0 Then Exit Sub

        Dim zaglavlje As FaktureKontrolaIzlaza
        zaglavlje = New FaktureKontrolaIzlaza With {
                    .MdiParent = Me.MdiParent,
                    .myFazId = GVZag.GetFocusedRowCellValue(colRMZ_ID),
                    .DTStavke = CType(GCSta.DataSource, DataTable).Copy
        }
        zaglavlje.Show()
        zaglavlje.BringToFront()
    End Sub

    Private Sub btnFEFOUnion2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFEFOUnion2.ItemClick
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub

        ' This behaves the same as cm_FEFOUnion_Click, reached from the toolbar instead of the
        ' context menu.
        If GetFirma.PracenjeFEFO = 2 Then
            Dim retval As String = ""
            retval = Union_FEFO()
            If retval <> "" Then
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
                WarningMessage("FEFO_Fakture:" + retval)
            End If
        End If
    End Sub

    Private Sub btnBrisiSVETekuceFakture_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBrisiSVETekuceFakture.ItemClick
        ' No focused-row guard runs first. After the service call, both grids are reloaded, the
        ' items for whichever header is focused once the header grid has been rebuilt.
        Servisi(29)
        PopulateGridZaglavlja()
        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
    End Sub

    Private Sub btnPromjenaDatuma_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPromjenaDatuma.ItemClick
        PromjenaDatuma()
    End Sub

    Private Sub btnDodavanjeViseStavki_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDodavanjeViseStavki.ItemClick
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub

        ' The string "FaktPredRN" is passed as the caller identifier. The callback reloads this
        ' form's items after the other form adds rows.
        Dim poziv = New FaktureDodavanjeViseStavki With {.myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID), .myPosiljalac = "FaktPredRN", .myCallBack = AddressOf DodavanjeViseStavkiCallBack, .myVS = VrstaSkladista, .mySklad = _Konto, .myPartner = GVZag.GetFocusedRowCellValue(colRMZ_PARTNER), .myTipPartnera = GVZag.GetFocusedRowCellValue(colP_TIPPARTNERA), .Owner = Me}
        poziv.Show()
    End Sub

    Private Sub DodavanjeViseStavkiCallBack()
        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
    End Sub

    Private Sub cm_SpojiStavke_Click(sender As Object, e As EventArgs) Handles cm_SpojiStavke.Click
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub

        classServisiRM.Fakture_SpojiSrodneStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
    End Sub

    Private Sub cm_SpojiUFokusiranu_Click(sender As Object, e As EventArgs) Handles cm_SpojiUFokusiranu.Click
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub

        ' The focused item's RMS_ID becomes the target, and every other visible item row is
        ' collected as a source.
        Dim fokasRMS_ID As Integer = GVSta.GetFocusedRowCellValue(colRMS_ID)
        Dim i As Integer = 0
        Dim listID As String = ""

        ' This builds a comma-separated list without a trailing comma. For visible IDs 11, 12 and
        ' 13 with 12 focused, listID ends as "11,13".
        For i = 0 To GVSta.RowCount - 1
            If GVSta.GetRowCellValue(i, colRMS_ID) <> fokasRMS_ID Then
                If listID = "" Then
                    listID = GVSta.GetRowCellValue(i, colRMS_ID)
                Else
                    listID = listID + "," & GVSta.GetRowCellValue(i, colRMS_ID)
                End If
            End If
        Next

        ' With one row or none there is nothing to merge, so no service call is made and the grid
        ' is not reloaded.
        If listID <> "" Then
            classServisiRM.Fakture_SpojiUFokusiranuStavku(fokasRMS_ID, listID, GVZag.GetFocusedRowCellValue(colRMZ_ID), vrstaDokumenta)
            PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        End If
    End Sub

    Private Sub cm_SpojiSelektirane_Click(sender As Object, e As EventArgs) Handles cm_SpojiSelektirane.Click
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub

        Dim fokasRMS_ID As Integer = GVSta.GetFocusedRowCellValue(colRMS_ID)
        Dim listID As String = ""
        Dim row As DataRow

        ' Only the selected rows are collected here. The focused row is excluded even if it is
        ' selected; for selected 11, 12 and 14 with 12 focused, the list is "11,14".
        For Each red As Integer In GVSta.GetSelectedRows
            row = GVSta.GetDataRow(red)
            If row("RMS_ID") <> fokasRMS_ID Then
                If listID = "" Then
                    listID = row.Item("RMS_ID")
                Else
                    listID = listID + "," & row.Item("RMS_ID")
                End If
            End If

        Next

        If listID <> "" Then
            classServisiRM.Fakture_SpojiSelektirane(fokasRMS_ID, listID, GVZag.GetFocusedRowCellValue(colRMZ_ID), vrstaDokumenta)
            PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        End If

    End Sub

    Private Sub cm_SpojiIstaSifra_Click(sender As Object, e As EventArgs) Handles cm_SpojiIstaSifra.Click
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub

        classServisiRM.Fakture_SpojiIsteSifre(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        ' The log line records the document type and header ID after the merge has run.
        LogEvent("Servis Spajanje istih Šifri VD:" & GVZag.GetFocusedRowCellValue(colRMZ_VD) & " ID:" & GVZag.GetFocusedRowCellValue(colRMZ_ID))
        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
    End Sub

    Private Sub cm_KnjigaRokova_Click(sender As Object, e As EventArgs) Handles cm_KnjigaRokova.Click
        KretanjeRokova()
    End Sub

    Private Sub cm_eMail_CC_EL_Click(sender As Object, e As EventArgs) Handles cm_eMail_CC_EL.Click
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub

        Dim email As String = ""
        ' The customer's e-mail is found by primary key in the cached partner table and defaults
        ' to empty when the column is null.
        email = NullToPrazno(classPartneri.cachePartneri.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)).Item("P_EMAIL"))

        ' The dialog is modal, and Using disposes it once it closes.
        Using obrazac = New SlanjeEmailaCCForm
            obrazac.PartnerToEmail = email
            obrazac.SetEmailCallBack2 = AddressOf SlanjeEmailaCCCallbackElektornska
            obrazac.ShowDialog(Me)
        End Using
    End Sub

    Private Sub cm_KreirajKO_Click(sender As Object, e As EventArgs) Handles cm_KreirajKO.Click
        ' The document needs at least one item, a real focused header and online mode before the
        ' KO document can be created.
        If GVSta.RowCount = 0 Then Exit Sub
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        If gOnlineOffLine = OnlineOffLine.OffLine Then Exit Sub

        Dim vRet As String = String.Empty
        ' The focused header and its running totals are loaded into the form controls first. The
        ' later steps read these controls, including the total labels, after the date and number
        ' fields have been overwritten.
        LoadZaglavlje()
        RuningTotalFakture(False)

        Dim razmakDana As Long
        ' The gap between the document date and the DPO date is kept. With a 30-day gap, the new
        ' document gets today's date and a DPO 30 days after today.
        razmakDana = DateDiff(DateInterval.Day, CDate(deDatum.EditValue), CDate(deDPO.EditValue))

        deDatum.EditValue = FMDT(Now)
        ' The new document type is the current one minus 10; for example, 25 gives 15. The next
        ' number is asked for with that type, the warehouse and the current year.
        Dim VD As Int16 = CType(vrstaDokumenta - 10, Int16)
        txtBroj.Text = clZag.DajMiNoviBrojFakture(_Konto, Year(Now), VD)

        deDPO.EditValue = DateAdd(DateInterval.Day, razmakDana, CDate(deDatum.EditValue))
        deDatumOtpreme.EditValue = FMDT(Now)

        txtOtpremnica.Text = txtBroj.Text


        isNew = True

        With clZag
            .P02_RMZ_SKLADISTE = _Konto
            .P17_RMZ_DPO = FMDT(CDate(deDPO.EditValue))
            .P04_RMZ_DATDOK = FMDT(Now)
            .P03_RMZ_DOK = txtBroj.Text
            .P09_RMZ_VD = VD
            ' A zero parent ID plus the cleared VN, order number and order date fields mean the
            ' new header is not linked to the source document.
            .P11_RMZ_OTAC_ID = 0
            .F13_PARTNERNAZIV = lbnKupac.Text
            .F08_OBRJEDNAZIV = lbnObrJed.Text
            .F14_KONTOPARNAZIV = lbnKontoPar.Text
            .P05_RMZ_VN = String.Empty
            .P06_RMZ_NALOG = String.Empty
            .P07_RMZ_DATNALOG = Nothing
            .P08_RMZ_OBRJED = txtObrJed.Text
            .P13_RMZ_PARTNER = txtKupac.Text
            .P14_RMZ_KONTOPAR = txtKontoPar.Text
            .P15_RMZ_PRIMALAC = txtPrimalac.Text
            .P16_RMZ_PRIMALACOPIS = txtPrimalacOpis.Text
            .P24_RMZ_DOKPRATECI = txtOtpremnica.Text
            .P25_RMZ_DATDOKPRATECI = deDatumOtpreme.EditValue
            .P41_RMZ_USERID = New Guid(modMain.GetUser.UserID)
            .P37_RMZ_KNJIZENO = False
            .P40_RMZ_VALUTA = LookUpValuta.EditValue
            ' The contract ID is copied only when a tender is chosen and its value is non-zero.
            If (GLETenderi.EditValue IsNot Nothing) AndAlso (GLETenderi.EditValue <> 0) Then
                .P36_RMZ_REAL_UGOVORID = GLETenderi.EditValue
            End If
        End With

        ' A fresh temporary ID is passed as oldID; the synchronous save returns the stored header
        ' ID, which replaces it in zagid and clZag.
        zagid = modPomocneFunkcije.NewInt()

        '================================
        ' snimanje zaglavlja resetiranje varijabli
        '===============================
        Dim zg As New classRMSnimiZagAsync(True, clZag, "", "")
        With zg
            .oldID = zagid

            .iTip = 1
            ' The payment-method grid's view is turned into a table and saved together with the
            ' header.
            .pomocniDT = CType(GVNacinPlacanja.DataSource, DataView).ToTable
        End With

        zagid = zg.SnimiZagSync(vRet)

        clZag.P01_RMZ_ID = zagid


        ' A non-empty message means the header save failed, so no item is created.
        If Not String.IsNullOrWhiteSpace(vRet) Then
            WarningMessage(vRet)
            Exit Sub
        End If

        isNew = True

        clSta = New classRMSta
        staid = modPomocneFunkcije.NewInt()

        ' A single item with article code "KO" is prepared through the normal item editors.
        txtSifra.Text = "KO"
        lblRMS_ID.Text = "0"
        lbnNaziv.Text = "KO"

        myArtikalStruktura = classCjenovnik.GetArtikalNameEx("KO", _Konto)

        PostaviStvariZaArtikal("KO", True)

        ' A quantity of -1 with a unit price equal to the absolute invoice total gives one line
        ' equal to the negated total.
        ceKolicina.EditValue = -1

        ' Retail warehouses take the total from the retail price field MPC and recalculate from
        ' it; all others take the total without tax into VPC.
        If VrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
            ceMPC.EditValue = Math.Abs(Convert.ToDecimal(lblUkupnoFaktura.Text))
            PreracunStavki(ceMPC)
        Else
            ceVPC.EditValue = Math.Abs(Convert.ToDecimal(lblUkupnoFakturaBez.Text))
            PreracunStavki(ceVPC)
        End If

        ' The item is saved under the header just stored, and the temporary item object is
        ' released afterwards.
        SnimiStavku()
        clSta.Dispose()


    End Sub

    Private Sub cm_CopySifra_Click(sender As Object, e As EventArgs) Handles cm_CopySifra.Click
        Dim sifra As String = ""
        sifra = NullToPrazno(GVSta.GetFocusedRowCellValue(colRMS_SIFRA))

        ' Clipboard.SetText throws on an empty string, so an item without a code copies nothing.
        If sifra <> "" Then
            Clipboard.SetText(sifra)
        End If
    End Sub

    Private Sub cm_AzurirajStatusIsporuke_Click(sender As Object, e As EventArgs) Handles cm_AzurirajStatusIsporuke.Click
        Using obrazac = New RMPromjenaStatusaPredracuna
            ' The header grid's data source is passed without calling Copy, unlike the label and
            ' output-control forms.
            obrazac.DTPred = GCZag.DataSource
            obrazac.ShowDialog(Me)
        End Using
    End Sub

    Private Sub cm_raspolozivostartikla_Click(sender As Object, e As EventArgs) Handles cm_raspolozivostartikla.Click
        If GVSta.RowCount = 0 Then Exit Sub
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub

        ' The busy cursor is set before the info form is built. The focused item's code tells the
        ' form which article to show.
        SetHourGlass(True)
        Dim obrazac = New RMArtikalInfoForm With {
                .VrstaPoziva = VrstaPozivaEnum.BezOznake,
                .prosljedjenaSifra = GVSta.GetFocusedRowCellValue(colRMS_SIFRA),
                .MdiParent = Me.MdiParent
            }
        obrazac.Show()
    End Sub

    Private Sub cm_pregledprodaje_Click(sender As Object, e As EventArgs) Handles cm_pregledprodaje.Click
        If GVSta.RowCount = 0 Then Exit Sub
        If (GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646) Then Exit Sub

        SetHourGlass(True)

        ' This opens the sales overview for the focused item's code as a non-modal MDI child.
        Dim obrazac = New RMProdajaArtiklaForm With {
                 .prosljedjenaSifra = GVSta.GetFocusedRowCellValue(colRMS_SIFRA),
                 .MdiParent = Me.MdiParent
             }
        obrazac.Show()
    End Sub
End Class
