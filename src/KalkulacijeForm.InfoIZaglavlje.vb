' Loads and shows the header grid of calculations, shows information about the current article,
' and drives the header fields that depend on the entry type. Slow work runs on background
' threads. Each result comes back through a Friend callback or a BeginInvoke, so controls are only
' touched on the UI thread. The isLoading flag is shared by the handlers so that changes made by
' code are not treated as user input. The worker fields populateThread, clAsync and
' artikalInfoThread and the tables dtZag and serBrDT are shared between the starting methods and
' their callbacks.
Imports System.Data.SqlClient
Imports System.Threading
Imports DevExpress.XtraBars
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports System.ServiceModel
Imports System.ComponentModel

Partial Public Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' "Dnevnik" selects view 0 with the default background; any other year value selects view 1
    ''' and shades the tree list LemonChiffon. isLoading stays set while the header and item grids
    ''' reload, so that change events raised by the reload are ignored.
    ''' </summary>
    Private Sub cboGodina_EditValueChanged(sender As Object, e As EventArgs) Handles cboGodina.EditValueChanged
        If Not isLoading Then
            isLoading = True
            If cboGodina.EditValue = "Dnevnik" Then
                TLV.Appearance.Empty.BackColor = _DefBGColor
                TLV.Appearance.Row.BackColor = _DefBGColor
                myPRIKAZ = 0
            Else
                TLV.Appearance.Empty.BackColor = Color.LemonChiffon
                TLV.Appearance.Row.BackColor = Color.LemonChiffon
                myPRIKAZ = 1
            End If
            ' The header grid is refreshed before its focused row is read, so the item grids
            ' follow the row that is focused after the new filter.
            PopulateGridZaglavlja()
            If GVZag.RowCount > 0 Then
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
            Else
                ' With no header rows left, both item grids are unbound so they do not keep
                ' showing items from the previous filter.
                GCSta.DataSource = Nothing
                GCSta2.DataSource = Nothing
                ButtonsEnabled("CboGodineMaksuzija")
            End If
            isLoading = False
        End If
    End Sub

    ''' <summary>
    ''' This runs on the UI thread through the BeginInvoke in PopulateInicijalnoSviCombo. Index 1 is
    ''' the default, which asks for the warehouse's own data filtered by the focused header's
    ''' partner (see PrikaziInfoZadnjaNabavaArtiklaAsync).
    ''' </summary>
    Private Sub PopulateComboInfoArtikla()
        For Each c As String In nizComboInfoFakt
            comboInfoArtikla.Properties.Items.Add(c)
        Next
        comboInfoArtikla.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' The selected index is used directly as the info type, together with the article code
    ''' currently typed in.
    ''' </summary>
    Private Sub comboInfoArtikla_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboInfoArtikla.SelectedIndexChanged
        If Not isLoading Then
            PrikaziInfoZadnjaNabavaArtiklaAsync(comboInfoArtikla.SelectedIndex, txtSifraA.Text)
        End If
    End Sub

    ''' <summary>
    ''' The info type picks the warehouse sign and the partner filter. Type 0 gives -_Konto with a
    ''' partner, 1 gives _Konto with a partner, 2 gives _Konto with no partner, and any other type
    ''' gives -_Konto with no partner. For example, with _Konto 5 and type 1, cSifrant is 5 and
    ''' cPrimalac is the focused header's partner.
    ''' </summary>
    Private Sub PrikaziInfoZadnjaNabavaArtiklaAsync(iTip As Short, zaSifru As String)
        ' The check uses the article code box, not zaSifru, so an empty box stops the request even
        ' if a code was passed.
        If String.IsNullOrEmpty(txtSifraA.Text) Then Return
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ProgressStanja.Visible = True
            ' DoEvents lets the progress indicator paint before the worker thread starts.
            ' ProgressStanja is hidden again in PrikaziInfoZadnjaNabavaArtiklaCallBack2.
            Application.DoEvents()
            Dim clRMSta As New classRMSta(Me, "ZadnjaNabava", Name)
            Dim cSifrant As Short = 0
            Dim cPrimalac As String = String.Empty
            If iTip = 1 Or iTip = 2 Then
                cSifrant = _Konto
            Else
                cSifrant = -_Konto
            End If
            If iTip = 0 Or iTip = 1 Then
                cPrimalac = GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)
            End If
            ' The lambda captures the values computed above, so the thread works with the type,
            ' code, warehouse and partner as they were when the request was made.
            artikalInfoThread = New Threading.Thread(Sub() clRMSta.PrikaziInfoZadnjaNabavaArtiklaBezReportera(iTip, zaSifru, cSifrant, cPrimalac))
            ' A background thread does not keep the process alive after the form closes.
            artikalInfoThread.IsBackground = True
            artikalInfoThread.Name = "ZadnjaNabava"
            artikalInfoThread.Start()
        Else
            memoInfoArtikla.Text = "..:: OFFLINE ::.."
        End If
    End Sub

    'for callback from thread read Stanje 
    Friend Sub PrikaziInfoZadnjaNabavaArtiklaCallBack2(msg As String, MinMarza As Decimal, Stanje As Decimal)
        ' This method writes to controls directly, so it must be called on the UI thread.
        memoInfoArtikla.Text = msg
        ProgressStanja.Visible = False
        ' Every displayed price and margin is first reset to zero. If parsing msg stops early, the
        ' fields it did not reach show zero instead of the previous article's values.
        lbbVPC.Text = FormatNumber(0D, 2)
        lbbMPC.Text = FormatNumber(0D, 2)
        ceMinMarzaLBB.EditValue = FMDec(0, 2)
        ceMarzaPosLBB.EditValue = FMDec(0, 2)
        ceTrenutnoStanjeLBB.EditValue = FMDec(0, 2)
        ceTrenutnoStanjeLBB.EditValue = FMDec(Stanje, gK)
        ceMinMarzaLBB.EditValue = FMDec(MinMarza, 2)
        ' The group margin and the price list's minimum margin both take the same MinMarza value
        ' passed in, not a value parsed from msg.
        _TrenutnaGrupnaMarza = FMDec(MinMarza, 2)
        _TrenutnaMinMarzaCjenovnika = FMDec(MinMarza, 2)
        Dim p1 As Integer
        Dim p2 As Integer
        Dim sub1 As String
        ' msg is read label by label, and each search starts where the previous value ended, so
        ' the labels must appear in this order. A missing label, a missing terminator or a
        ' non-numeric value ends parsing there. Example: in "VPC Cjen.: 12.50 | MPC Cjen.: 14.63"
        ' + CRLF, the label is 10 characters long, so the value runs from p1 + 10 up to the "|",
        ' and " 12.50 " trims to "12.50".
        p1 = msg.IndexOf("VPC Cjen.:")
        If p1 = -1 Then Return
        p2 = msg.IndexOf("|"c, p1 + 10)
        If p2 = -1 Then Return
        sub1 = msg.Substring(p1 + 10, p2 - p1 - 10)
        sub1 = sub1.Trim
        If IsNumeric(sub1) = False Then Return
        lbbVPC.Text = FormatNumber(sub1, gZ)
        ' The MPC value ends at a line break rather than at "|", so VPC and MPC are expected on
        ' the same line, separated by "|".
        p1 = msg.IndexOf("MPC Cjen.:", p2)
        If p1 = -1 Then Return
        p2 = msg.IndexOf(vbCrLf, p1 + 10)
        If p2 = -1 Then Return
        sub1 = msg.Substring(p1 + 10, p2 - p1 - 10)
        sub1 = sub1.Trim
        If IsNumeric(sub1) = False Then Return
        lbbMPC.Text = FormatNumber(sub1, 2)
        ' The position margin ends at the next "|" and is shown in ceMarzaPosLBB.
        p1 = msg.IndexOf("Marža % :", p2)
        If p1 = -1 Then Return
        p2 = msg.IndexOf("|"c, p1 + 10)
        If p2 = -1 Then Return
        sub1 = msg.Substring(p1 + 10, p2 - p1 - 10)
        sub1 = sub1.Trim
        If IsNumeric(sub1) = False Then Return
        ceMarzaPosLBB.EditValue = FMDec(sub1, gZ + 1)
        p1 = msg.IndexOf("Min.Marža:", p2)
        If p1 = -1 Then Return
        p2 = msg.IndexOf(vbCrLf, p1 + 10)
        If p2 = -1 Then Return
        sub1 = msg.Substring(p1 + 10, p2 - p1 - 10)
        sub1 = sub1.Trim
        If IsNumeric(sub1) = False Then Return
        p1 = msg.IndexOf("Stanje:", p2)
        If p1 = -1 Then Return
        p2 = msg.IndexOf(vbCrLf, p1 + 10)
        If p2 = -1 Then Return
        sub1 = msg.Substring(p1 + 10, p2 - p1 - 10)
        sub1 = sub1.Trim
    End Sub

    ''' <summary>
    ''' Splits the text into lines on CR, takes line pos, and returns what follows its first colon,
    ''' trimmed. Example: "Naziv: X" + CR + "Stanje: 5" with pos 1 gives "Stanje: 5", then " 5",
    ''' then "5". A pos outside the lines, or a line without a colon, returns "". A value that
    ''' itself contains a colon is cut at its first colon.
    ''' </summary>
    Private Function ParseInfo(Tekst As String, pos As Integer) As String
        Dim dijeloviStringa() As String
        ParseInfo = ""
        If Tekst = "" Then Return ""
        dijeloviStringa = Tekst.Split(vbCr)
        If dijeloviStringa.Length <= 0 Then Return ""
        Try
            ParseInfo = dijeloviStringa(pos).ToString
        Catch ex As Exception
            ParseInfo = ""
        End Try
        If ParseInfo = "" Then Return ""
        dijeloviStringa = ParseInfo.Split(":")
        If dijeloviStringa.Length <= 0 Then Return ""
        Try
            ParseInfo = dijeloviStringa(1).ToString
            ' Trim also removes the LF left at the start of each line when the text uses CRLF
            ' breaks.
            ParseInfo = ParseInfo.Trim
        Catch ex As Exception
            ParseInfo = ""
        End Try
    End Function

    ''' <summary>
    ''' serBrDT is created with its schema on the first call only. Each call then appends one new
    ''' row built from the article entry fields and the focused header row. Repeated calls add
    ''' repeated rows; nothing is checked for duplicates.
    ''' </summary>
    Private Sub KreirajDTSerBr(imeTablice As String, Tip As Short)
        If serBrDT Is Nothing Then
            serBrDT = New DataTable("SERBR")
            serBrDT.Columns.Add("SB_ID", GetType(Integer))
            serBrDT.Columns.Add("SB_STAID", GetType(Integer))
            serBrDT.Columns.Add("SB_SIFRA", GetType(String))
            serBrDT.Columns.Add("SB_SERBR", GetType(String))
            serBrDT.Columns.Add("SB_SKLAD", GetType(Int16))
            serBrDT.Columns.Add("SB_DOK", GetType(String))
            serBrDT.Columns.Add("SB_DATDOK", GetType(Date))
            serBrDT.Columns.Add("SB_ULAZ", GetType(Decimal))
            serBrDT.Columns.Add("SB_IZLAZ", GetType(Decimal))
            serBrDT.Columns.Add("SB_GARANCIJAMJESECI", GetType(Int16))
            serBrDT.Columns.Add("SB_VD", GetType(Int16))
            serBrDT.Columns.Add("SB_ZAGID", GetType(Integer))
            serBrDT.Columns.Add("SB_TIP", GetType(Byte))
            serBrDT.Columns.Add("SB_CT", GetType(String))
            serBrDT.Columns.Add("SB_ROK", GetType(Date))
        End If
        'umetnuti red u serBr
        Dim RowSerBr As DataRow = serBrDT.NewRow
        ' Each row added here gets SB_ID -1, no outgoing quantity, no warranty months, SB_TIP 2
        ' and no SB_ROK, and the entered quantity counts as incoming.
        RowSerBr.Item("SB_ID") = -1
        RowSerBr.Item("SB_STAID") = staid
        RowSerBr.Item("SB_SIFRA") = txtSifraA.Text
        ' The name box is normalized in place, so the user sees the change. It is trimmed, all
        ' spaces are removed, and one leading "/" is dropped unless it is the only character.
        ' Example: " /AB 12 " becomes "/AB12" and then "AB12".
        txtNaimenovanjeA.Text = txtNaimenovanjeA.Text.Trim
        txtNaimenovanjeA.Text = txtNaimenovanjeA.Text.Replace(" ", "")
        If txtNaimenovanjeA.Text.StartsWith("/") Then
            If txtNaimenovanjeA.Text.Length > 1 Then
                txtNaimenovanjeA.Text = txtNaimenovanjeA.Text.Substring(1)
            End If
        End If
        ' The serial number is the focused header's recipient, a "/", and the normalized name. For
        ' example, recipient "R1" and name "AB12" give "R1/AB12".
        RowSerBr.Item("SB_SERBR") = GVZag.GetFocusedRowCellValue(colRMZ_PRIMALAC) & "/" & txtNaimenovanjeA.Text
        RowSerBr.Item("SB_SKLAD") = _Konto
        RowSerBr.Item("SB_DOK") = GVZag.GetFocusedRowCellValue(colRMZ_DOK)
        RowSerBr.Item("SB_DATDOK") = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
        RowSerBr.Item("SB_ULAZ") = ceKolicinaA.EditValue
        RowSerBr.Item("SB_IZLAZ") = 0
        RowSerBr.Item("SB_GARANCIJAMJESECI") = 0
        RowSerBr.Item("SB_VD") = vrstaDokumenta
        RowSerBr.Item("SB_ZAGID") = zagid
        RowSerBr.Item("SB_TIP") = 2
        RowSerBr.Item("SB_CT") = txtCarinskaTarifaA.Text
        RowSerBr.Item("SB_ROK") = DBNull.Value
        serBrDT.Rows.Add(RowSerBr)
    End Sub

    '''MAIN PROC read grid Zag GRID
    Private Sub PopulateGridZagPrekoKlaseAsync()
        ' The hourglass turned on here is turned off in UpdateGridZagThreadSafe once the data has
        ' been bound.
        SetHourGlass(True)
        Dim tipOznake As Integer                               'tip oznaka
        Dim prvaGodina As Short                   'prva godina
        Dim drugaGodina As Short                   'druga godina
        ' The year combo maps to a mark type and two years. "Dnevnik" gives 0/0/0. A range such as
        ' "2022-2024" gives type 1 with first year 2022 and second year 2024. A single year such
        ' as "2024" gives type 2 with first year 0 and second year 2024.
        If cboGodina.EditValue = "Dnevnik" Then
            tipOznake = 0                               'tip oznaka
            prvaGodina = 0                   'prva godina
            drugaGodina = 0                  'druga godina
        Else
            If Not IsNumeric(cboGodina.EditValue) Then 'min max godina
                tipOznake = 1                               'tip oznaka
                Dim arrayGodine() As String = cboGodina.EditValue.ToString.Split("-")
                prvaGodina = arrayGodine(0).ToString
                drugaGodina = arrayGodine(1).ToString
            Else
                tipOznake = 2                               'tip oznaka
                prvaGodina = 0                   'prva godina
                drugaGodina = cboGodina.EditValue       'druga godina
            End If
        End If
        ' The previous loader is disposed and a running load thread is aborted before a new one
        ' starts, so an earlier, slower load does not run alongside the new one.
        If clAsync IsNot Nothing Then clAsync.Dispose()
        If populateThread IsNot Nothing Then
            If populateThread.IsAlive Then populateThread.Abort()
        End If
        clAsync = New classRMAsync(Me, Name, "Zag")
        ' drugaGodina is passed before prvaGodina. Changing this order changes which year the
        ' loader receives in each position.
        populateThread = New Threading.Thread(Sub() clAsync.PopulateGridZaglavlja(1, _Konto, vrstaDokumenta, tipOznake, drugaGodina, prvaGodina))
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridZag"
        populateThread.Start()
    End Sub

    ''' <summary>
    ''' Receives the loaded table. It only stores the table and clears isLoading; binding is handed
    ''' to the UI thread with BeginInvoke, because this call can arrive off the UI thread.
    ''' </summary>
    Friend Sub PopulateGridZagPrekoKlaseCallBack(myDT As DataTable, msg As String)
        isLoading = False
        dtZag = myDT
        GCZag.BeginInvoke(New MethodInvoker(AddressOf UpdateGridZagThreadSafe))
    End Sub

    ''' <summary>
    ''' When the table has rows, focus moves to row 0, and the rights are set from that row's
    ''' warehouse. With an empty table the focused handle stays negative, so PostaviPravo is
    ''' skipped.
    ''' </summary>
    Private Sub UpdateGridZagThreadSafe()
        GCZag.DataSource = dtZag
        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If
        If GVZag.FocusedRowHandle >= 0 Then
            PostaviPravo(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_SKLADISTE))
        End If
        If clAsync IsNot Nothing Then clAsync.Dispose()
        ButtonsEnabled("PopulateGridZagPrekoKlaseCallBack")
        SetHourGlass(False)
    End Sub

    Private Delegate Sub ComboDelegat()
    ''' <summary>
    ''' Delegate BeginInvoke runs PopulateInicijalnoSviCombo on a thread-pool thread and passes the
    ''' delegate itself as the state. HandleCallBackComboi needs that state to call EndInvoke.
    ''' </summary>
    Private Sub PopulateSvega()
#Disable Warning BC42016 ' Konverzija iz „ComboDelegat“ u tip „AsyncCallback“ nije definisana.
        Dim comboDlgt As ComboDelegat = New ComboDelegat(AddressOf PopulateInicijalnoSviCombo)
#Enable Warning BC42016 ' Konverzija iz „ComboDelegat“ u tip „AsyncCallback“ nije definisana.
        ' Begin an async. call of the lengthy processing method in a new thread
#Disable Warning BC42016 ' Konverzija iz „ComboDelegat“ u tip „AsyncCallback“ nije definisana.
        ' BeginInvoke runs PopulateInicijalnoSviCombo on a thread-pool thread.
        comboDlgt.BeginInvoke(AddressOf HandleCallBackComboi, comboDlgt)
#Enable Warning BC42016 ' Konverzija iz „ComboDelegat“ u tip „AsyncCallback“ nije definisana.
    End Sub

    ''' <summary>
    ''' PopulateLookUpValuta is called directly on the pool thread. Filling the info combo is sent
    ''' to the UI thread through the combo's BeginInvoke.
    ''' </summary>
    Private Sub PopulateInicijalnoSviCombo()
        PopulateLookUpValuta()
        comboInfoArtikla.BeginInvoke(New MethodInvoker(AddressOf PopulateComboInfoArtikla))
    End Sub

    ''' <summary>
    ''' EndInvoke rethrows any exception thrown by PopulateInicijalnoSviCombo. It is reported
    ''' through the form's BeginInvoke only while the form exists and has a handle, because
    ''' BeginInvoke needs a window handle.
    ''' </summary>
    Private Sub HandleCallBackComboi(ByVal rezult As IAsyncResult)
        Try
            DirectCast(rezult.AsyncState, ComboDelegat).EndInvoke(rezult)
        Catch ex As Exception
            If Not IsDisposed AndAlso IsHandleCreated Then Me.BeginInvoke(New Action(Sub() GlobalServiceMessage("KalkulacijeForm-PopulateInicijalnoSviCombo", ex.ToString)))
        End Try
    End Sub

    ''' zaglavlje MAIN PROC preracunaj zaglavlje neto vpc
    Private Sub ceNetoFaktVrijednostEUR_Validating(sender As Object, e As CancelEventArgs) Handles ceNetoFaktVrijednostEUR.Validating
        ' Leaving the foreign-value box recalculates the domestic value right away.
        PreracunZaglavlja()
    End Sub

    ''' <summary>
    ''' preracunaj zaglavlje
    ''' </summary>
    Private Sub PreracunZaglavlja()
        ' The rate is looked up for the chosen currency on the invoice date, and datumKursa is
        ' shown next to it. The label changes only for a nonzero rate, but the domestic value is
        ' always rate times foreign value. Example: rate 1.95583 and 1000 give 1955.83; a rate of
        ' 0 gives 0 and leaves the old label text.
        Dim Kurs As Decimal = 1
        Dim datumKursa As DateTime
        Kurs = classKursnaLista.GetKursNaDatumLINQ(LookUpValuta.EditValue, deDatumFaktura.EditValue, datumKursa)
        If Kurs <> 0 Then
            lblKursInfo.Text = LR(855, -1) & ": " & FormatNumber(Kurs, 6) & " (" & datumKursa & ")"
        End If
        ceNetoFaktVrijednost.EditValue = Kurs * ceNetoFaktVrijednostEUR.EditValue
    End Sub

    ''' <summary>
    ''' Changes are ignored while isLoading is set. Modes 0 and 1 both hide the currency fields,
    ''' show the VAT account lookup, and force the domestic currency; they differ only in whether
    ''' the dependent-cost grid, its button and the mass and volume totals are shown. Mode 2 shows
    ''' the currency, the domestic value and the rate info. Any other index, such as -1, changes
    ''' nothing.
    ''' </summary>
    Private Sub rgVrstaUnosa_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgVrstaUnosa.SelectedIndexChanged
        If Not isLoading Then
            Select Case rgVrstaUnosa.SelectedIndex
                Case 0
                    lblValuta.Visible = False
                    LookUpValuta.Visible = False
                    lblNetoFaktVrijednost.Visible = False
                    ceNetoFaktVrijednost.Visible = False
                    GCZavTroskovi.Visible = False
                    lblKontoUlazniPDV.Text = LR(145, -1) & " " & LR(1983, -1)
                    lbnKontoUlazniPDV.Visible = True
                    txtKontoUlazniPDV.TabStop = False
                    ' The VAT yes/no fields are shown only for invoiced goods.
                    If chkNefakturisanaRoba.Checked Then
                        lblPDVDA.Visible = False
                        cePDVDA.Visible = False
                        lblPDVNE.Visible = False
                        cePDVNE.Visible = False
                    Else
                        lblPDVDA.Visible = True
                        cePDVDA.Visible = True
                        lblPDVNE.Visible = True
                        cePDVNE.Visible = True
                    End If
                    btnNoviZavisni.Visible = False
                    lblMasaUkupno.Visible = False
                    ceMasaUkupno.Visible = False
                    lblZapreminaUkupno.Visible = False
                    ceZapreminaUkupno.Visible = False
                    lblKursInfo.Visible = False
                    ' Forcing the domestic currency matters because PreracunZaglavlja converts
                    ' with the currency in LookUpValuta.
                    LookUpValuta.EditValue = GetFirma.DomVal
                    If chkNefakturisanaRoba.Checked Then
                        lblNetoFaktVrijednostEUR.Text = LR(2031, -1)
                        lblNetoFaktVrijednost.Text = String.Format("{0} ({1})", LR(2031, -1), GetFirma.DomVal)
                    Else
                        lblNetoFaktVrijednostEUR.Text = LR(2828, -1)
                        lblNetoFaktVrijednost.Text = String.Format("{0} ({1})", LR(2828, -1), GetFirma.DomVal)
                    End If
                Case 1 'ima zav tr
                    lblValuta.Visible = False
                    LookUpValuta.Visible = False
                    lblNetoFaktVrijednost.Visible = False
                    ceNetoFaktVrijednost.Visible = False
                    GCZavTroskovi.Visible = True
                    lblKontoUlazniPDV.Text = LR(145, -1) & " " & LR(1983, -1)
                    lbnKontoUlazniPDV.Visible = True
                    txtKontoUlazniPDV.TabStop = False
                    If chkNefakturisanaRoba.Checked Then
                        lblPDVDA.Visible = False
                        cePDVDA.Visible = False
                        lblPDVNE.Visible = False
                        cePDVNE.Visible = False
                    Else
                        lblPDVDA.Visible = True
                        cePDVDA.Visible = True
                        lblPDVNE.Visible = True
                        cePDVNE.Visible = True
                    End If
                    btnNoviZavisni.Visible = True
                    lblMasaUkupno.Visible = True
                    ceMasaUkupno.Visible = True
                    lblZapreminaUkupno.Visible = True
                    ceZapreminaUkupno.Visible = True
                    lblKursInfo.Visible = False
                    LookUpValuta.EditValue = GetFirma.DomVal
                    If chkNefakturisanaRoba.Checked Then
                        lblNetoFaktVrijednostEUR.Text = LR(2031, -1)
                        lblNetoFaktVrijednost.Text = String.Format("{0} ({1})", LR(2031, -1), GetFirma.DomVal)
                    Else
                        lblNetoFaktVrijednostEUR.Text = LR(2828, -1)
                        lblNetoFaktVrijednost.Text = String.Format("{0} ({1})", LR(2828, -1), GetFirma.DomVal)
                    End If
                Case 2 'uvoz
                    lblValuta.Visible = True
                    LookUpValuta.Visible = True
                    lblNetoFaktVrijednost.Visible = True
                    ceNetoFaktVrijednost.Visible = True
                    GCZavTroskovi.Visible = True
                    ' In import mode this field holds the customs declaration number. It is
                    ' relabelled, cleared and made reachable by Tab, and its lookup button is
                    ' hidden.
                    lblKontoUlazniPDV.Text = "UCD/JCI"
                    lbnKontoUlazniPDV.Visible = False
                    txtKontoUlazniPDV.TabStop = True
                    txtKontoUlazniPDV.Text = ""
                    ' Import mode hides the VAT yes/no fields whether or not chkNefakturisanaRoba
                    ' is checked.
                    lblPDVDA.Visible = False
                    cePDVDA.Visible = False
                    lblPDVNE.Visible = False
                    cePDVNE.Visible = False
                    btnNoviZavisni.Visible = True
                    lblMasaUkupno.Visible = True
                    ceMasaUkupno.Visible = True
                    lblZapreminaUkupno.Visible = True
                    ceZapreminaUkupno.Visible = True
                    lblKursInfo.Visible = True
                    ' This recalculation uses whatever currency is currently selected, because
                    ' this branch does not reset it to the domestic one.
                    PreracunZaglavlja()
                    If chkNefakturisanaRoba.Checked Then
                        lblNetoFaktVrijednostEUR.Text = LR(2031, -1)
                        lblNetoFaktVrijednost.Text = String.Format("{0} ({1})", LR(2031, -1), GetFirma.DomVal)
                    Else
                        lblNetoFaktVrijednostEUR.Text = LR(1205, -1)
                        lblNetoFaktVrijednost.Text = String.Format("{0} ({1})", LR(1205, -1), GetFirma.DomVal)
                    End If
                Case Else
                    Return
            End Select
        End If
    End Sub

    ''' <summary>
    ''' A new dependent cost gets a fresh KZ_ID from NewInt and is tied to this warehouse and
    ''' header. Its result comes back through ZavisniCallBack, and the Using block disposes the
    ''' dialog after ShowDialog returns.
    ''' </summary>
    Private Sub btnNoviZavisni_Click(sender As Object, e As EventArgs) Handles btnNoviZavisni.Click
        Using frm As New ZavisniTroskoviForm
            frm.SKLADISTE = _Konto
            frm.KZ_ZAGID = zagid
            frm.KZ_ID = NewInt()
            frm.isNew = True
            frm.isNefakturisanaRoba = chkNefakturisanaRoba.Checked
            frm.SetZavisniTrosakCallBack = New SetZavisniTrosakDelegat(AddressOf ZavisniCallBack)
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' IzmjeniZavisni otvaranje zavisnog troska iz grida
    ''' </summary>
    Private Sub IzmjeniZavisni()
        ' Nothing opens for an empty grid, the new-item row or an invalid focus handle.
        If GVZavTroskovi.RowCount = 0 Then Return
        Dim RowIndex As Integer = GVZavTroskovi.FocusedRowHandle
        If RowIndex = DevExpress.XtraGrid.GridControl.NewItemRowHandle OrElse RowIndex = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then Return
        Using frm As New ZavisniTroskoviForm
            frm.SKLADISTE = _Konto
            frm.KZ_ZAGID = zagid
            ' Nullable cells go through the NullTo helpers before being assigned; DATDOK and
            ' SpediterPlaca are passed as stored.
            frm.KZ_ID = NullToInt32(GVZavTroskovi.GetFocusedRowCellValue(colKZ_ID))
            frm.TROSAK = NullToInt32(GVZavTroskovi.GetFocusedRowCellValue(colKZ_TRO_ID))
            frm.DOBAVLJAC = NullToPrazno(GVZavTroskovi.GetFocusedRowCellValue(colKZ_DOBAVLJAC))
            frm.DobavljacNaziv = NullToPrazno(GVZavTroskovi.GetFocusedRowCellValue(colP_NAZIV))
            frm.KontoDobavljaca = NullToPrazno(GVZavTroskovi.GetFocusedRowCellValue(colKZ_KONTODOBAVLJACA))
            frm.DOK = NullToPrazno(GVZavTroskovi.GetFocusedRowCellValue(colKZ_DOK))
            frm.DATDOK = GVZavTroskovi.GetFocusedRowCellValue(colKZ_DATDOK)
            frm.PDVKNJIGA = NullToInt16(GVZavTroskovi.GetFocusedRowCellValue(colKZ_PDVKNJIGA))
            frm.IZNOS = NullToNula(GVZavTroskovi.GetFocusedRowCellValue(colKZ_IZNOS))
            frm.OSNOVICA = NullToNula(GVZavTroskovi.GetFocusedRowCellValue(colKZ_OSNOVICA))
            frm.KontoOsnovica = NullToPrazno(GVZavTroskovi.GetFocusedRowCellValue(colKZ_KONTOOSNOVICA))
            frm.PDV = NullToNula(GVZavTroskovi.GetFocusedRowCellValue(colKZ_PDV))
            frm.KontoPDV = NullToPrazno(GVZavTroskovi.GetFocusedRowCellValue(colKZ_KONTOPDV))
            frm.OSNOVICACARINA = NullToNula(GVZavTroskovi.GetFocusedRowCellValue(colKZ_OSNOVICA_CARINA))
            frm.PDVKUF = NullToPrazno(GVZavTroskovi.GetFocusedRowCellValue(colKZ_KONTOPDVKUF))
            frm.CarinaKUF = NullToPrazno(GVZavTroskovi.GetFocusedRowCellValue(colKZ_KONTOCARINAKUF))
            frm.SpediterPlaca = GVZavTroskovi.GetFocusedRowCellValue(colKZ_SPEDITERPLACA)
            ' Editing uses the same callback as adding; isNew False is what tells the dialog that
            ' the record already exists.
            frm.isNew = False
            frm.SetZavisniTrosakCallBack = New SetZavisniTrosakDelegat(AddressOf ZavisniCallBack)
            frm.ShowDialog()
        End Using
    End Sub

End Class
