' Prepares the form's header and item edit panels, either blank for a new record or filled from
' the focused grid row for an edit. NovoZaglavlje and IzmjeniZaglavlje set zagId and otacZagId,
' fill the header editors (LoadZaglavlje reads them through classServisiRM.LoadZagRN) and open the
' header panel with LockBasicWindow(1). NovaStavka and IzmjeniStavku take the ids from the focused
' GVZag row, reset the item editors with ClearStavke, fill them through LoadStavku and
' PostaviStvariZaArtikal, and open the item panel with LockBasicWindow(2) only when a button
' started them. isNew tells whether the open panel holds a new or an existing record, and the
' level in trenutnoPravo is checked before any panel opens.
Imports System.Data.SqlClient

Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class RadniNalogForm
    Inherits XtraForm

#Region "ClearStuff"

    ''' <summary>
    ''' Resets every item editor, formatting zeros at the precision globals gNC, gK and gZ or at two
    ''' decimals. The quantity coefficient resets to 1 with three decimals instead of 0, and the
    ''' lookup jumps to its first entry.
    ''' </summary>
    Private Sub ClearStavke()

        LookUpZaSifru.ItemIndex = 0
        txtSifra.Text = ""
        lbnSifra.Text = ""
        ceNC.EditValue = FMDec(0, gNC)
        ceKolicina.EditValue = FMDec(0, gK)
        ceKoeficijentKolicine.EditValue = FMDec(1, 3)
        ceMarza.EditValue = FMDec(0, gZ)
        txtPorez.Text = FMDec(0, 2)
        ceVPC.EditValue = FMDec(0, gZ)
        ceMPC.EditValue = FMDec(0, 2)
        ceNV.EditValue = FMDec(0, 2)
        txtTarifa.Text = ""
        txtPorezPos.Text = ""

        lbnKnjigStanje.Text = FormatNumber(0, gK)
        lbnTekuceStanje.Text = FormatNumber(0, gK)

        ceKomOtpadKOM.EditValue = FMDec(0, gK)
        ceKomOtpadPosto.EditValue = FMDec(0, 2)

        deRok.EditValue = Nothing

    End Sub

#End Region

#Region "LockWindow"

    ''' <summary>
    ''' iNacin 0 shows the main view and hides both panels, 1 shows the header panel and 2 the item
    ''' panel. Each panel is moved to the form's origin and brought to the front, and CancelButton
    ''' is pointed at that panel's cancel button so Esc cancels the open panel.
    ''' </summary>
    Private Sub LockBasicWindow(iNacin As Int16)

        Select Case iNacin
            Case 0
                pnlZag.Visible = False
                pnlSta.Visible = False
                Me.CancelButton = btnIzlaz
                Me.Text = NaslovForme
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

        ' Any non-zero iNacin hides the main list, the split container and all command buttons,
        ' and takes GCSta out of the tab order, so focus cannot leave the open panel.
        If iNacin = 0 Then
            TLV.Visible = True
            SCC.Visible = True
            GroupControl2.Visible = True
            btnNovoZaglavlje.Visible = True
            btnIzmjeniZaglavlje.Visible = True
            btnIzmjeniStavku.Visible = True
            btnNovaStavka.Visible = True
            btnKnjizi.Visible = True
            btnServisi.Visible = True
            btnIzlaz.Visible = True
            btnPrint.Visible = True
            GCSta.TabStop = True

        Else
            TLV.Visible = False
            SCC.Visible = False
            GroupControl2.Visible = False
            btnNovoZaglavlje.Visible = False
            btnIzmjeniZaglavlje.Visible = False
            btnIzmjeniStavku.Visible = False
            btnNovaStavka.Visible = False
            btnKnjizi.Visible = False
            btnServisi.Visible = False
            btnIzlaz.Visible = False
            btnPrint.Visible = False
            GCSta.TabStop = False

        End If
    End Sub

#End Region

#Region "NoviZapis"

    Private Sub NovoZaglavlje()

        ' Returns silently while the button is disabled, so every other caller follows the
        ' button's state.
        If btnNovoZaglavlje.Enabled = False Then Exit Sub

        ' Levels below 2 may not create a header and get a warning.
        If trenutnoPravo < 2 Then
            WarningMessage(LR(2179))
            Exit Sub
        End If

        ' No header is prepared while _Konto is 0; no message is shown.
        If _Konto = 0 Then Exit Sub

        ClearZaglavlje()
        KreirajDTArtikalZaglavlje()
        isNew = True

        Dim vzag As New classRMZag

        ' A new header gets fresh values for both its own id and otacZagId.
        zagId = NewInt()
        otacZagId = NewInt()
        ' The number is requested for _Konto, the current year and this document type.
        txtBroj.Text = vzag.DajMiNoviBrojDokumenta(_Konto, Year(Now), VrsteDokumenata.RadniNalog)
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        deDatumZavrsetka.EditValue = FMDT(Now, DateFormat.ShortDate)

        ' A new header starts from row 0; IzmjeniZaglavlje stores the focused row handle here
        ' instead.
        myFazRowIndex = 0

        ' cePoNormativu is offered only for new headers; IzmjeniZaglavlje hides it.
        cePoNormativu.Visible = True

        GVZag.ClearColumnsFilter()
        LockBasicWindow(1)
        txtBroj.Focus()
        txtBroj.Select()
        ' isLoading is cleared only after all header editors are filled.
        isLoading = False
        vzag.Dispose()

    End Sub

    ''' <summary>
    ''' With pritisnutoJeDugme True the item panel is opened; with False the panel is left as is and
    ''' the previous LookUpZaSifru choice is carried into the next item.
    ''' </summary>
    Private Sub NovaStavka(ByVal pritisnutoJeDugme As Boolean)

        If pritisnutoJeDugme Then
            If btnNovaStavka.Enabled = False Then Exit Sub
        End If

        If trenutnoPravo < 2 Then
            WarningMessage(LR(2180))
            Exit Sub
        End If

        ' An invalid handle or the auto-filter row means no header is focused, so nothing happens
        ' and no message is shown.
        If Not (
            GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle
            ) Then

            zagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
            otacZagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_OTAC_ID)

            ' The lookup value is saved before ClearStavke resets ItemIndex to 0, so it can be
            ' restored for a follow-up item.
            Dim zadnjaVrijednostLookUpNalogaSkladiste As Object = Nothing
            If LookUpZaSifru.EditValue <> Nothing Then
                zadnjaVrijednostLookUpNalogaSkladiste = LookUpZaSifru.EditValue
            End If

            ClearStavke()

            If pritisnutoJeDugme Then
                GVSta.ClearColumnsFilter()
                SwitchControls(True)
                LockBasicWindow(2)
                myFasRowIndex = 0
                Me.Text = NaslovForme & " (" & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DOK) & ")"
            Else
                If zadnjaVrijednostLookUpNalogaSkladiste IsNot Nothing Then

                    LookUpZaSifru.EditValue = CStr(zadnjaVrijednostLookUpNalogaSkladiste)
                End If

            End If

            isNew = True

            ' A new empty classRMSta and a fresh staId stand for the item being created.
            clSta = New classRMSta
            staId = NewInt()

            ' When the lookup lists exactly one row, that row is preselected.
            If DirectCast(LookUpZaSifru.Properties.DataSource, DataTable).Rows.Count = 1 Then LookUpZaSifru.ItemIndex = 0

            LookUpZaSifru.Focus()

        End If

    End Sub

#End Region

#Region "IzmjeniZapis"

    ''' <summary>
    ''' Editing needs trenutnoPravo 3 or 5; every other level, 4 included, gets a warning.
    ''' </summary>
    Private Sub IzmjeniZaglavlje()

        If btnIzmjeniZaglavlje.Enabled = False Then Exit Sub

        If trenutnoPravo = 3 Or trenutnoPravo = 5 Then
            If Not (
                GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle
                 ) Then

                isNew = False

                ' The focused handle may belong to a group row; LoadZaglavlje resolves that case
                ' through this field.
                myFazRowIndex = GVZag.FocusedRowHandle

                SetHourGlass(True)
                ClearZaglavlje()
                LoadZaglavlje()

                ' cePoNormativu is hidden while an existing header is edited.
                cePoNormativu.Visible = False

                LockBasicWindow(1)

                txtBroj.Focus()
                txtBroj.Select()
                SetHourGlass(False)
                isLoading = False
            End If
        Else
            WarningMessage(LR(2169))
        End If

    End Sub

    Private Sub IzmjeniStavku(ByVal pritisnutoJeDugme As Boolean)

        If pritisnutoJeDugme Then
            If btnIzmjeniStavku.Enabled = False Then Exit Sub
        End If

        ' Same levels as header editing (3 or 5); other levels get the warning used by NovaStavka.
        If trenutnoPravo = 3 Or trenutnoPravo = 5 Then
            If Not (
                GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle
                 ) Then

                zagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID)
                otacZagId = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_OTAC_ID)

                ' Only a data row in GVSta (handle 0 or above) is loaded; group and filter rows
                ' have negative handles and are ignored.
                If GVSta.FocusedRowHandle >= 0 Then
                    ClearStavke()
                    LoadStavku()
                    If pritisnutoJeDugme Then

                        ' With False, PostaviStvariZaArtikal writes no editor, so the values
                        ' LoadStavku loaded stay as saved.
                        PostaviStvariZaArtikal(txtSifra.EditValue, False)
                        PopulateStanjaArtiklaPoSkladistima(txtSifra.Text)
                        GVSta.ClearColumnsFilter()
                        SwitchControls(True)
                        LockBasicWindow(2)
                        ' Remembers the item row being edited.
                        myFasRowIndex = GVSta.FocusedRowHandle
                        Me.Text = NaslovForme & " (" & GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_DOK) & ")"
                    Else
                        PostaviStvariZaArtikal(txtSifra.EditValue, False)
                        PopulateStanjaArtiklaPoSkladistima(txtSifra.Text)

                    End If
                    isNew = False
                    LookUpZaSifru.Focus()
                End If
            End If
        Else
            WarningMessage(LR(2180))
        End If

    End Sub

    ''' <summary>
    ''' Resolves the header ids from the focused row or, for a group row, from that group's first
    ''' data row, then loads through LoadZagRN(otacZagId): table 0 fills the header editors and
    ''' table 1, when present, becomes the item table shown in GCArtikli.
    ''' </summary>
    Private Sub LoadZaglavlje()

        bBrisanArtikal = False

        If GVZag.IsGroupRow(myFazRowIndex) Then
            otacZagId = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colRMZ_OTAC_ID)
            zagId = GVZag.GetRowCellValue(GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex), colRMZ_ID)
        Else
            otacZagId = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
            zagId = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        End If

        Dim dsRN As New DataSet("RadniNalog")

        ' The DataSet created above is replaced by the one LoadZagRN returns.
        dsRN = classServisiRM.LoadZagRN(otacZagId)
        If dsRN.Tables.Count > 0 Then
            LookUpSkladistaNa.EditValue = dsRN.Tables(0).Rows(0)("RMZ_SKLADISTE")
            txtBroj.Text = dsRN.Tables(0).Rows(0)("RMZ_DOK")
            deDatum.EditValue = dsRN.Tables(0).Rows(0)("RMZ_DATDOK")
            ' The end date is set only when the stored value is not empty; otherwise the editor
            ' keeps what it already held.
            If NullToPrazno(dsRN.Tables(0).Rows(0)("RMZ_DATDOKPRATECI")) <> "" Then deDatumZavrsetka.EditValue = dsRN.Tables(0).Rows(0)("RMZ_DATDOKPRATECI")
            txtObrJed.Text = dsRN.Tables(0).Rows(0)("RMZ_OBRJED")
            txtNapomena.Text = dsRN.Tables(0).Rows(0)("RMZ_NAPOMENA")
            TrackBar.Value = NullToInt32(dsRN.Tables(0).Rows(0)("RMZ_POS_SMJENA"))
            txtZaKupca.Text = NullToPrazno(dsRN.Tables(0).Rows(0)("RMZ_PARTNER"))
            txtTKM.Text = NullToPrazno(dsRN.Tables(0).Rows(0)("RMZ_TKM"))
            txtPrateciDok.Text = NullToPrazno(dsRN.Tables(0).Rows(0)("RMZ_DOKPRATECI"))

            lokalnoUgovorID = NullToInt32(dsRN.Tables(0).Rows(0)("RMZ_REAL_UGOVORID"))

            ' The contract lookup is filled, by document date and partner, only for a linked
            ' header, before EditValue is set so the stored id can match a list entry.
            If lokalnoUgovorID <> 0 Then
                PopulateLookupTenderi(dsRN.Tables(0).Rows(0)("RMZ_DATDOK"), NullToPrazno(dsRN.Tables(0).Rows(0)("RMZ_PARTNER")))
            End If

            LookUpUgovori.EditValue = NullToInt32(dsRN.Tables(0).Rows(0)("RMZ_REAL_UGOVORID"))

            If dsRN.Tables.Count > 1 Then
                ' The previous item table is cleared and disposed before the new one replaces it.
                If dtZagArtikal IsNot Nothing Then
                    dtZagArtikal.Clear()
                    dtZagArtikal.Dispose()
                End If
                dtZagArtikal = dsRN.Tables(1)
                Dim key(0) As DataColumn
                key(0) = dtZagArtikal.Columns("RMS_ID")
                ' A key on RMS_ID lets rows be found by id and makes the table reject duplicate
                ' ids.
                dtZagArtikal.PrimaryKey = key

                GCArtikli.DataSource = dtZagArtikal

            End If

            txtOznaka.Text = NullToPrazno(dsRN.Tables(0).Rows(0)("RMZ_POS_SIFRAOSIGURANJA"))

            ' A stored "0" or a non-numeric value leaves LookUpKomSkladiste unchanged; a numeric
            ' value becomes its EditValue.
            If NullToPrazno(dsRN.Tables(0).Rows(0)("RMZ_VOZAC")) <> "0" Then

                If IsNumeric(dsRN.Tables(0).Rows(0)("RMZ_VOZAC")) Then LookUpKomSkladiste.EditValue = dsRN.Tables(0).Rows(0)("RMZ_VOZAC")

            End If
        End If

        Dim RowObrJed As DataRow

        RowObrJed = classObrJed.GetObrJed(txtObrJed.Text)

        lbnObrJed.Text = RowObrJed.Item("OJ_NAZIV")

        ' The partner name is read only when a partner code is present, and the classPartneri
        ' instance is disposed right after.
        If Not String.IsNullOrEmpty(txtZaKupca.Text) Then
            cPartner = New classPartneri(txtZaKupca.Text)
            lbnZaKupca.Text = cPartner.Naziv
            cPartner.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Loads the focused item by its RMS_ID into clSta, refocuses and selects the row located by
    ''' that id, then copies clSta's values into the editors.
    ''' </summary>
    Private Sub LoadStavku()

        staId = GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colRMS_ID)

        clSta = New classRMSta(staId)

        Dim row = GVSta.LocateByValue(0, colRMS_ID, staId)
        If row <> GridControl.InvalidRowHandle Then
            GVSta.FocusedRowHandle = row
            GVSta.SelectRow(row)
        End If

        With clSta
            LookUpZaSifru.EditValue = .P38_RMS_OTACID
            txtSifra.EditValue = .P03_RMS_SIFRA
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(.P03_RMS_SIFRA, _Konto, False)
            lbnSifra.Text = myArtikalStruktura.NazivZaLablu
            txtTarifa.Text = .P17_RMS_TARIFA
            txtPorezPos.EditValue = FMDec(.P18_RMS_POREZPOS, 2)
            ceNC.EditValue = FMDec(.P09_RMS_NC, gNC)
            ceKolicina.EditValue = FMDec(.P05_RMS_IZLAZ, gK)
            ceKoeficijentKolicine.EditValue = FMDec(.P35_RMS_POS_UDIOZAVODA, 3)
            txtPorez.Text = FMDec(.P19_RMS_POREZ, 2)
            txtPorez.Tag = FMDec(.P19_RMS_POREZ, 10)
            ceMarza.EditValue = FMDec(.P10_RMS_MARZA, gZ)
            ceVPC.EditValue = FMDec(.P11_RMS_VPC, gZ)
            ceMPC.EditValue = FMDec(.P12_RMS_MPC, 2)
            ' NV is NC times the quantity, e.g. NC 2.50 and quantity 4 give 10.00.
            ceNV.EditValue = FMDec(.P09_RMS_NC * .P05_RMS_IZLAZ, 2)

            ceKomOtpadKOM.EditValue = FMDec(.P08_RMS_ZAVISNI_NIV, gK)
            ' Waste percent is waste units over quantity times 100, e.g. 3 of 60 gives 5.00; a
            ' zero quantity gives 0 instead of dividing.
            If ceKolicina.EditValue <> 0 Then
                ceKomOtpadPosto.EditValue = FMDec(CDec((ceKomOtpadKOM.EditValue / ceKolicina.EditValue) * 100), 2)
            Else
                ceKomOtpadPosto.EditValue = FMDec(0, 2)
            End If
            deRok.EditValue = NullToDatumPrazan(.P32_RMS_ROK)
        End With
    End Sub

    ''' <summary>
    ''' Reads the price-list row for Sifra in _Konto; without a row every value stays zero or empty.
    ''' A null tariff in an existing row becomes "E". Editors are written only when bKompletIzmjene
    ''' is True.
    ''' </summary>
    Private Sub PostaviStvariZaArtikal(Sifra As String, bKompletIzmjene As Boolean)

        Dim TroSarina As Decimal = 0
        Dim Grupa As Integer = 0
        Dim ProizvId As String = String.Empty
        Dim Garancija As String = String.Empty

        Dim StrNaz2 As String = String.Empty
        Dim StrMarka As String = String.Empty
        Dim SrtRang As String = String.Empty
        Dim Tarifa As String = String.Empty


        Dim NC As Decimal = 0
        Dim VPC As Decimal = 0
        Dim MPC As Decimal = 0
        Dim PorezPos As Decimal = 0

        Dim row As DataRow = classCjenovnik.ArtikalInfoPoCjenovniku_LINQ(Sifra, _Konto)

        If row IsNot Nothing Then
            TroSarina = NullToNula(row("ART_TROSARINA"))
            Grupa = Convert.ToInt32(NullToNula(row("ART_GRUPA")))
            ProizvId = NullToPrazno(row("ART_PROIZVID"))
            Garancija = NullToPrazno(row("ART_GARANCIJA"))
            StrNaz2 = NullToPrazno(row("ART_NAZIV2"))
            StrMarka = NullToPrazno(row("ART_MARKA"))
            SrtRang = NullToPrazno(row("ART_RANG"))
            Tarifa = NullToNesto(row("ART_TARIFA"), "E")
            NC = CDec(row("SKC_NC"))
            VPC = CDec(row("SKC_CIJENABEZ"))
            MPC = CDec(row("SKC_CIJENASA"))
            PorezPos = NullToNula(row("TAR_POSTO"))
        End If

        row = Nothing

        If bKompletIzmjene Then
            ceNC.EditValue = FMDec(NC, gNC)
            txtTarifa.EditValue = Tarifa
            txtPorezPos.EditValue = PorezPos
            ceVPC.EditValue = FMDec(VPC, gZ)
            ' The excise amount is taken off MPC and a negative result is clamped, e.g. MPC 5.00
            ' with excise 6.00 gives 0.00.
            ceMPC.EditValue = FMDec(MPC - TroSarina, 2)
            If CDec(ceMPC.EditValue) < 0 Then ceMPC.EditValue = FMDec(0, 2)
            ' Margin is VPC minus NC, e.g. VPC 12.00 and NC 10.00 give 2.00.
            ceMarza.Text = FMDec(ceVPC.EditValue - ceNC.EditValue, gZ)

            Dim Porez As Decimal = 0
            ' Tax is VPC times the tariff percent over 100, e.g. VPC 12.00 at 17 gives 2.04; Tag
            ' keeps ten decimals while Text shows two.
            Porez = ceVPC.EditValue * CDec(txtPorezPos.Text) / 100

            txtPorez.Tag = FMDec(Porez, 10)
            txtPorez.Text = FMDec(Porez, 2)
        End If

    End Sub

    Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifra.GotFocus
        ' Stores the code present when the field gains focus and selects the text so typing
        ' replaces it.
        myOLDSifra = NullToPrazno(DirectCast(sender, TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    Private Sub txtSifra_EditValueChanged(sender As Object, e As EventArgs) Handles txtSifra.EditValueChanged
        ' Only a single-character entry changes the caption, by its first character "/", "*", "-"
        ' or any other; an empty field resets the caption and clears the name label, and longer
        ' entries leave both unchanged.
        If txtSifra.Text.Length = 1 Then
            Dim sFirstLetter As String = txtSifra.Text.Substring(0, 1)
            Select Case sFirstLetter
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

#End Region

End Class
