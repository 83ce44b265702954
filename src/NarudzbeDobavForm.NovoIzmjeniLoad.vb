' Handles the supplier-order form's print, edit-panel switching and loading of header and item
' editors. PrintajStandard turns the item grid's sort into an encoded ORDER BY text and opens a
' report preview for the focused header row. NovoZaglavlje and IzmjeniZaglavlje fill the header
' editors, and NovaStavka and IzmjeniStavku fill the item editors, using ClearZaglavlje,
' ClearStavke, LoadZaglavlje and LoadStavku. Each path then calls LockBasicWindow to show the
' matching panel. They share isNew, zagid, staid, clZag, clSta and the remembered row indexes,
' which the save and cancel code relies on.
Imports LineWin
#Region "Imports"
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Diagnostics.Process
Imports System.Reflection.Assembly
Imports DevExpress.Printing.Core.PrintingSystem
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Repository
Imports DevExpress.XtraExport
Imports DevExpress.XtraPrinting

#End Region

''' <summary>
''' Defines the <see cref="NarudzbeDobavForm" />
''' </summary>
Partial Public Class NarudzbeDobavForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Procedures"
    '08062016-what the holly fuck ovo je copy paste iz prodajnih varijanti?!Hm...
    '-----------------------------------
    '24.09.2020-upotreba klase reporta u real vremenu bez pisanja imena reporta, refaktoring

    Private Sub PrintajStandard(Optional Vrsta As Short = 0)


        ' The report gets its title, the focused header's id, date and currency, the encoded sort
        ' and Vrsta, so a header row must be focused before printing.
        Dim SaljemNaslov As String = LR(1172).ToUpper
        Dim SaljemBroj As Integer = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        Dim SaljemSort As String = ""
        Dim sortM As String = ""
        Dim sortZ As String = ""
        Dim sortb As String = ""

        ' Without a grid sort the report is ordered by item id; otherwise every sorted column is
        ' mapped in grid order.
        If GVSta.SortedColumns.Count > 0 Then
            For i As Integer = 0 To GVSta.SortedColumns.Count - 1
                sortZ = GVSta.SortedColumns(i).FieldName
                Dim sortB1 = GVSta.SortedColumns(i).SortOrder
                sortb = sortB1.ToString
                ' Any SortOrder other than Ascending, including None, becomes DESC. For example, a
                ' descending sort on ART_NAZIV produces "dbo.tblArtikli.ART_NAZIV DESC".
                If sortb = "Ascending" Then
                    sortb = "ASC"
                Else
                    sortb = "DESC"
                End If

                ' Grid field names are translated to qualified database columns, and each clause
                ' is handed to KreirajSort with sortM. An empty or unknown field name falls back
                ' to "dbo.tblRMSta.RMS_ID ASC".
                Select Case sortZ
                    Case "" : KreirajSort("dbo.tblRMSta.RMS_ID ASC", sortM)
                    Case "RMS_SIFRA" : KreirajSort("dbo.tblArtikli.ART_SIFRA " & sortb, sortM)
                    Case "ART_KATBR" : KreirajSort("dbo.tblArtikli.ART_KATBR " & sortb, sortM)
                    Case "ART_NAZIV" : KreirajSort("dbo.tblArtikli.ART_NAZIV " & sortb, sortM)
                    Case "ART_JM" : KreirajSort("dbo.tblArtikli.ART_JM " & sortb, sortM)
                    Case "ART_GRUPA" : KreirajSort("dbo.tblArtikli.ART_GRUPA " & sortb, sortM)
                    Case "AGP_NAZIV" : KreirajSort("dbo.tblArtGrupe.AGP_NAZIV " & sortb, sortM)
                    Case "RMS_IZLAZ" : KreirajSort("dbo.tblRMSta.RMS_IZLAZ " & sortb, sortM)
                    Case "RMS_POS_UDIOZAVODA" : KreirajSort("dbo.tblRMSta.RMS_POS_UDIOZAVODA " & sortb, sortM)
                    Case "RMS_FC" : KreirajSort("dbo.tblRMSta.RMS_FC " & sortb, sortM)
                    Case "RMS_NC" : KreirajSort("dbo.tblRMSta.RMS_NC " & sortb, sortM)
                    Case "RMS_MARZA" : KreirajSort("dbo.tblRMSta.RMS_MARZA " & sortb, sortM)
                    Case "RMS_VPC" : KreirajSort("dbo.tblRMSta.RMS_VPC " & sortb, sortM)
                    Case "RMS_MPC" : KreirajSort("dbo.tblRMSta.RMS_MPC " & sortb, sortM)
                    Case "RMS_IZLAZVPV" : KreirajSort("dbo.tblRMSta.RMS_IZLAZVPV " & sortb, sortM)
                    Case "RMS_IZLAZMPV" : KreirajSort("dbo.tblRMSta.RMS_IZLAZMPV " & sortb, sortM)
                    Case "RMS_ZAVISNI_NIV" : KreirajSort("dbo.tblRMSta.RMS_ZAVISNI_NIV " & sortb, sortM)
                    Case "RMS_UNESENIBARKOD" : KreirajSort("dbo.tblRMSta.RMS_UNESENIBARKOD " & sortb, sortM)
                    Case Else : KreirajSort("dbo.tblRMSta.RMS_ID ASC", sortM)

                End Select
            Next

        Else
            sortM = "dbo.tblRMSta.RMS_ID ASC"
        End If

        Dim potpis As String = String.Empty
        potpis = String.Empty
        ' The clause text is passed through EncryptString with potpis, and potpis is prepended to
        ' the result. The report receives only this combined string, not plain SQL.
        SaljemSort = EncryptString(sortM, potpis)
        SaljemSort = (potpis & SaljemSort)

        Dim r As New RMNarudzbeDOB_STD(SaljemNaslov, SaljemBroj, SaljemSort, GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), Vrsta, GVZag.GetFocusedRowCellValue(colRMZ_VALUTA))
        ' Opens the report in a ribbon print preview rather than printing it directly.
        Dim pt As New DevExpress.XtraReports.UI.ReportPrintTool(r)
        pt.ShowRibbonPreview()
    End Sub

    ''' <summary>
    ''' Reloads the item grid for the focused header row. It is meant to be called after an items
    ''' wizard finishes.
    ''' </summary>
    Private Sub RepopulateNakonWizardaStavki(dummyStr As String)
        PopulateGridStavke(Me.GVZag.GetFocusedRowCellValue(colRMZ_ID))
    End Sub


    ''' <summary>
    ''' Resets every header editor. The tender lookup loses its data source until
    ''' PopulateLookupTenderi refills it, and the delivery status goes back to its first entry.
    ''' </summary>
    Private Sub ClearZaglavlje()
        txtBroj.Text = ""
        deDatum.EditValue = Nothing
        txtNapomena.Text = String.Empty
        txtDobavljac.Text = String.Empty
        lbnDobavljac.Text = String.Empty
        txtNapomena.Text = String.Empty
        txtOrderNo.Text = String.Empty
        deOrderDate.EditValue = Nothing
        LookUpSkladista.EditValue = Nothing
        LookUpValuta.EditValue = Nothing
        GLETenderi.Properties.DataSource = Nothing
        txtVezaNarKupca.Text = String.Empty
        cboStatusIsporuke.SelectedIndex = 0
        lblUpozorenje.Text = String.Empty
        txtObrJed.Text = ""
        lbnObrJed.Text = ""
    End Sub

    ''' <summary>
    ''' Resets the item editors. Quantities are formatted with gK decimals, prices with gNC decimals
    ''' and amounts with two decimals, and the barcode grid is emptied.
    ''' </summary>
    Private Sub ClearStavke()
        txtSifra.Text = String.Empty
        lbnSifra.Text = String.Empty
        txtDodatniOpis.Text = String.Empty
        ceKolicina.EditValue = FMDec(0, gK)
        chkKolicina.Checked = False
        cePotvrdjeno.EditValue = FMDec(0, gK)
        ceReklamirano.EditValue = FMDec(0, gK)
        ceCijenaValuta.EditValue = FMDec(0, gNC)
        ceCijenaKM.EditValue = FMDec(0, gNC)
        ceIznosKM.EditValue = FMDec(0, 2)
        ceIznosValuta.EditValue = FMDec(0, 2)
        GCBar.DataSource = Nothing
        lblUpozorenjeArtikla.Text = String.Empty
        lblNacinNC.Text = String.Empty
    End Sub

    ''' <summary>
    ''' 0 shows the main view, 1 the header panel and 2 the item panel. CancelButton is pointed at
    ''' the matching cancel button so Esc closes the active view.
    ''' </summary>
    Private Sub LockBasicWindow(iNacin As Short)

        Select Case iNacin
            Case 0
                pnlZag.Visible = False
                pnlSta.Visible = False
                Me.CancelButton = btnIzlaz

            Case 1
                pnlZag.Location = New Point(0, 0)
                pnlZag.Visible = True
                pnlZag.BringToFront()
                Me.CancelButton = btnOtkaziZag


            Case 2
                pnlSta.Location = New Point(0, 0)
                pnlSta.Visible = True
                pnlSta.BringToFront()
                Me.CancelButton = btnOtkaziSta

        End Select

        ' Any value other than 0 hides the grids and main buttons. A value outside 0 to 2 would
        ' hide them without showing a panel.
        If iNacin = 0 Then
            SCC.Visible = True
            Me.GroupControl2.Visible = True

            btnNovoZaglavlje.Visible = True
            btnIzmjeniZaglavlje.Visible = True
            btnIzmjeniStavku.Visible = True
            btnNovaStavka.Visible = True
            btnServisi.Visible = True

            btnIzlaz.Visible = True
            btnPrint.Visible = True
            GCSta.TabStop = True
        Else
            SCC.Visible = False
            Me.GroupControl2.Visible = False
            btnNovoZaglavlje.Visible = False
            btnIzmjeniZaglavlje.Visible = False
            btnIzmjeniStavku.Visible = False
            btnNovaStavka.Visible = False
            btnServisi.Visible = False
            btnIzlaz.Visible = False
            btnPrint.Visible = False
            GCSta.TabStop = False
        End If
    End Sub


    Private Sub NovoZaglavlje()

        ' Does nothing while the New header button is disabled.
        If btnNovoZaglavlje.Enabled = False Then Exit Sub
        ClearZaglavlje()
        isNew = True
        clZag = New classRMZag()
        ' Proposes the next document number for the current year and this form's document type.
        ' zagid is set to NewInt so saving treats the header as new.
        txtBroj.Text = clZag.DajMiNoviBrojDokumentaBezSkladista(Year(Now), _vrstaDokumenta)
        zagid = NewInt
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        ' The currency defaults to the firm's domestic currency, and the remembered header row
        ' index is reset to 0.
        LookUpValuta.EditValue = GetFirma.DomVal
        myFazRowIndex = 0
        GVZag.ClearColumnsFilter()

        LockBasicWindow(1)
        txtBroj.Focus()
        txtBroj.Select()
    End Sub

    Private Sub NovaStavka(pritisnutoJeDugme As Boolean)
        ' The enabled check applies only when started from the button. Calls with False reset the
        ' editors without switching panels.
        If pritisnutoJeDugme = True Then If btnNovaStavka.Enabled = False Then Exit Sub
        Dim kurs As Decimal = 1
        Dim valUI As String = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_VALUTA)
        Dim datumUI As DateTime = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DATDOK)
        Dim datumPromjeneKursa As DateTime
        datumPromjeneKursa = Nothing
        ' The exchange rate is read for the focused header's currency and document date before the
        ' row check runs. It is shown with six decimals.
        kurs = classKursnaLista.GetKursNaDatumLINQ(valUI, datumUI, datumPromjeneKursa)
        ceKursValuta.EditValue = FormatNumber(kurs, 6)

        ' Integer.MinValue is the grid's invalid row handle. No header row, or the auto-filter
        ' row, stops the call.
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub

        zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
        ClearStavke()
        If pritisnutoJeDugme Then
            ' The captions get the header's currency code in parentheses, for example "(EUR)".
            lblCijenaValuta.Text = LR(922) & " (" & GVZag.GetFocusedRowCellValue(colRMZ_VALUTA) & ")"
            lblIznosValuta.Text = LR(709) & " (" & GVZag.GetFocusedRowCellValue(colRMZ_VALUTA) & ")"
            GVSta.ClearColumnsFilter()
            SwitchControls(True)
            LockBasicWindow(2)
            myFasRowIndex = 0
        End If
        ' A new classRMSta and staid = NewInt mark the item as unsaved for the save code.
        isNew = True
        clSta = New classRMSta()
        staid = NewInt
        txtSifra.Focus()
        txtSifra.Select()

    End Sub

    Private Sub IzmjeniZaglavlje()
        If btnIzmjeniZaglavlje.Enabled = False Then Exit Sub
        ' Users whose right is below PravaKorisnika.Novi get a warning and cannot open the header
        ' for editing.
        If trenutnoPravo < PravaKorisnika.Novi Then
            WarningMessage(LR(2169))
            Exit Sub
        End If

        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub
        ' Remembers the edited header row so it can be refocused later. The hourglass is shown
        ' while the header loads.
        myFazRowIndex = GVZag.FocusedRowHandle
        SetHourGlass()
        ClearZaglavlje()
        LoadZaglavlje()
        LockBasicWindow(1)
        isNew = False
        txtBroj.Focus()
        txtBroj.Select()

        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Unlike NovaStavka, there is no check on the button's enabled state. The exchange rate is
    ''' refreshed in the same way.
    ''' </summary>
    Private Sub IzmjeniStavku(pritisnutoJeDugme As Boolean)
        Dim kurs As Decimal = 1
        Dim valUI As String = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_VALUTA)
        Dim datumUI As DateTime = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DATDOK)
        Dim datumPromjeneKursa As DateTime
        datumPromjeneKursa = Nothing
        kurs = classKursnaLista.GetKursNaDatumLINQ(valUI, datumUI, datumPromjeneKursa)
        ceKursValuta.EditValue = FormatNumber(kurs, 6)

        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle Then Exit Sub
        zagid = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
        ' A negative handle means no data row is focused, which includes group rows, so there is
        ' nothing to edit.
        If GVSta.FocusedRowHandle < 0 Then Exit Sub
        ClearStavke()
        ' LoadStavku must run before PostaviStvariZaArtikal, because the latter reads the item
        ' code that LoadStavku puts into txtSifra.
        LoadStavku()
        If pritisnutoJeDugme Then
            PostaviStvariZaArtikal(txtSifra.EditValue, False)
            lblCijenaValuta.Text = LR(922) & " (" & GVZag.GetFocusedRowCellValue(colRMZ_VALUTA) & ")"
            lblIznosValuta.Text = LR(709) & " (" & GVZag.GetFocusedRowCellValue(colRMZ_VALUTA) & ")"
            SwitchControls(True)
            LockBasicWindow(2)
            ' Only the button path switches to the item panel and remembers the focused item row.
            myFasRowIndex = GVSta.FocusedRowHandle
        Else
            PostaviStvariZaArtikal(txtSifra.EditValue, False)
        End If

        ' Fills the barcode grid for the loaded item code.
        PrikaziBarkodoveArtikla(txtSifra.Text)
        isNew = False
        txtSifra.Focus()
        txtSifra.Select()

    End Sub


    Private Sub LoadZaglavlje()
        zagid = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        ' Loads the header record by the focused row's id. The editors are filled from its
        ' properties, and nullable text fields go through NullToPrazno.
        clZag = New classRMZag(zagid)
        With clZag
            txtBroj.Text = .P03_RMZ_DOK
            deDatum.EditValue = .P04_RMZ_DATDOK
            txtDobavljac.Text = .P13_RMZ_PARTNER
            txtNapomena.Text = .P12_RMZ_NAPOMENA
            txtOrderNo.Text = .P24_RMZ_DOKPRATECI
            ' MinDatumToNothing leaves the date editor empty when the stored date is the minimum
            ' value.
            deOrderDate.EditValue = MinDatumToNothing(.P25_RMZ_DATDOKPRATECI)
            LookUpValuta.EditValue = .P40_RMZ_VALUTA
            LookUpSkladista.EditValue = .P02_RMZ_SKLADISTE
            cboStatusIsporuke.SelectedIndex = .P43_RMZ_ISPORUKA_STATUS
            txtNapomena.Text = .P12_RMZ_NAPOMENA
            txtVezaNarKupca.Text = NullToPrazno(.P48_RMZ_NARUDZBA)
            txtObrJed.Text = NullToPrazno(.P08_RMZ_OBRJED)
            ' The unit name is looked up only when a code is present, so an empty code means no
            ' lookup call.
            If txtObrJed.Text <> "" Then
                lbnObrJed.Text = classObrJed.GetObrJedNaziv(txtObrJed.Text)
            Else
                lbnObrJed.Text = ""
            End If

        End With
        ' punimo tendere za odabrani dan
        PopulateLookupTenderi(clZag.P04_RMZ_DATDOK, clZag.P13_RMZ_PARTNER)
        ' ni jedan ne odabiramo(field tenderid u header-u je vec aktivan).
        GLETenderi.EditValue = clZag.P36_RMZ_REAL_UGOVORID

        ' The partner is loaded by the code in txtDobavljac. Its name fills the label and
        ' clZag.F13_PARTNERNAZIV, and its warning text is kept in partnerPorukaUpozorenja. The
        ' object is disposed afterwards.
        cPartner = New classPartneri(txtDobavljac.Text)

        lbnDobavljac.Text = cPartner.Naziv
        clZag.F13_PARTNERNAZIV = cPartner.Naziv

        partnerPorukaUpozorenja = cPartner.Upozorenje

        cPartner.Dispose()
    End Sub
    Private Sub LoadStavku()

        ' Reads the item id from the focused row and loads that record. LocateByValue searches
        ' from row 0, and when the id is found that row is refocused and selected.
        staid = GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colRMS_ID)
        clSta = New classRMSta(staid)
        Dim locateIndex As Integer = GVSta.LocateByValue(0, colRMS_ID, staid)
        If Not locateIndex = Integer.MinValue Then
            GVSta.FocusedRowHandle = locateIndex
            GVSta.SelectRow(locateIndex)
        End If
        With clSta
            txtSifra.EditValue = .P03_RMS_SIFRA
            myUneseniBarkod = .P06_RMS_UNESENIBARKOD
            ' Item structure data for the code and _Konto gives the caption shown next to the
            ' code.
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(.P03_RMS_SIFRA, _Konto, False)
            lbnSifra.Text = myArtikalStruktura.NazivZaLablu
            ' The ordered quantity comes from RMS_POS_UDIOZAVODA, the confirmed quantity from
            ' RMS_IZLAZ and the claimed quantity from RMS_ZAVISNI_NIV.
            ceKolicina.EditValue = FMDec(.P35_RMS_POS_UDIOZAVODA, gK)
            cePotvrdjeno.EditValue = FMDec(.P05_RMS_IZLAZ, gK)
            ceReklamirano.EditValue = FMDec(.P08_RMS_ZAVISNI_NIV, gK)
            ceCijenaValuta.EditValue = FMDec(.P07_RMS_FC, gNC)
            ceCijenaKM.EditValue = FMDec(.P09_RMS_NC, gNC)
            txtDodatniOpis.Text = .P33_RMS_DODATNIOPIS
            ' Amounts are confirmed quantity times price, rounded to two decimals. For example, 10
            ' × 2.5 gives 25.00.
            ceIznosKM.EditValue = FMDec(.P05_RMS_IZLAZ * .P09_RMS_NC, 2)
            ceIznosValuta.EditValue = FMDec(.P05_RMS_IZLAZ * .P07_RMS_FC, 2)
            _NC = .P09_RMS_NC
            _Marza = .P10_RMS_MARZA
            ' The margin is (VPC − NC) / NC × 100 with gZ+1 decimals, so NC 80 and VPC 100 give
            ' 25. A zero NC sets 100 instead, which avoids dividing by zero.
            If .P09_RMS_NC <> 0 Then
                _MarzaPos = FMDec((((.P11_RMS_VPC - .P09_RMS_NC) / .P09_RMS_NC) * 100), gZ + 1)
            Else
                _MarzaPos = FMDec(100, gZ + 1)
            End If
        End With

    End Sub

#End Region


End Class

