' Handles keyboard and validation behaviour of the item-entry numeric editors and fills this
' form's grids, combos and lookups, much of it on background threads. Header grid loads start on a
' worker thread in PopulateGridZagPrekoKlase and come back through
' PopulateGridZagPrekoKlaseCallBack, which hands the binding to the UI thread with BeginInvoke.
' The shared isLoading flag is raised before a load and cleared by the callbacks, and change
' handlers return early while it is set. Price, discount, margin and quantity edits all end in
' PreracunStavki, usually only after the new value is compared with a remembered old one.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraPrinting
Imports System.ComponentModel
Imports System.Threading
Imports System.Text

Partial Public Class FaktureSchedule
    Inherits DevExpress.XtraEditors.XtraForm



#Region "CalcEdit spin_edita"

    ''' <summary>
    ''' Spinning these editors moves focus instead of changing the number: spin up sends Shift+Tab
    ''' to the previous control, spin down sends Tab, and Handled = True suppresses the default
    ''' increment.
    ''' </summary>
    Private Sub ceKontrole_Spin(sender As Object, e As DevExpress.XtraEditors.Controls.SpinEventArgs) Handles cePopust.Spin, cePopustPos.Spin, ceMPC.Spin, ceVPC.Spin, ceMarza.Spin, ceMarzaPos.Spin, ceKolicina.Spin
        If e.IsSpinUp Then
            SendKeys.Send("+{tab}")
        Else
            SendKeys.Send("{tab}")
        End If
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Recalculation runs only when the editor's value differs from oldVrijednostKontroleStavke, so
    ''' tabbing through an unchanged field does not recompute the item.
    ''' </summary>
    Private Sub ceStavkeKontrole_Validating(sender As Object, e As CancelEventArgs) Handles cePopust.Validating, ceMPC.Validating, ceVPC.Validating, ceMarza.Validating, ceMarzaPos.Validating, ceVPCPopust.Validating
        Dim wCurEdit As DevExpress.XtraEditors.CalcEdit
        wCurEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)
        If oldVrijednostKontroleStavke <> wCurEdit.EditValue Then PreracunStavki(sender)
    End Sub

    ''' <summary>
    ''' The value is remembered on entry so LostFocus can tell whether the user changed the
    ''' discount; SelectAll lets typing replace the whole value.
    ''' </summary>
    Private Sub cePopustPos_GotFocus(sender As Object, e As EventArgs) Handles cePopustPos.GotFocus
        sender.SelectAll()
        oldValuePopustPos = CType(sender, DevExpress.XtraEditors.CalcEdit).EditValue
    End Sub


    ''' <summary>
    ''' A changed value resets the discount breakdown to one manual entry through RucniResetPopusta;
    ''' the item is recalculated whether or not the value changed.
    ''' </summary>
    Private Sub cePopustPos_LostFocus(sender As Object, e As EventArgs) Handles cePopustPos.LostFocus
        If oldValuePopustPos <> CType(sender, DevExpress.XtraEditors.CalcEdit).EditValue Then
            RucniResetPopusta(CType(sender, DevExpress.XtraEditors.CalcEdit).EditValue)
        End If
        PreracunStavki(sender)
    End Sub

    ''' <summary>
    ''' A leading "+" marks the entry as a package count; the flag stays set until
    ''' ceKolicina_Validating reads and clears it.
    ''' </summary>
    Private Sub ceKolicina_TextChanged(sender As Object, e As EventArgs) Handles ceKolicina.TextChanged
        Dim wCurEdit As DevExpress.XtraEditors.CalcEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)
        If wCurEdit.Text.StartsWith("+") Then
            jesamPlus = True
        End If
    End Sub

    ''' <summary>
    ''' A zero quantity skips conversion and recalculation, but the checkbox, label and plus flag
    ''' are reset in every case.
    ''' </summary>
    Private Sub ceKolicina_Validating(sender As Object, e As CancelEventArgs) Handles ceKolicina.Validating
        Dim wCU As DevExpress.XtraEditors.CalcEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)
        If wCU.EditValue <> 0 Then
            ' The barcode multiplier takes precedence: 3 with a multiplier of 12 becomes 36, and
            ' package conversion is then skipped even if "+" was typed or chkKolicina is checked.
            If myBarKodMultiplikator > 1 Then
                wCU.EditValue = wCU.EditValue * myBarKodMultiplikator
            Else
                Dim testString As String = wCU.Text
                If jesamPlus OrElse chkKolicina.Checked Then
                    ' Converts the entered number of packages into a quantity for the article code
                    ' in txtSifra.
                    wCU.EditValue = classArtikal.VratiKolicinuPoPaketima(txtSifra.Text, wCU.EditValue)
                End If
            End If
            PreracunStavki(wCU)
        End If

        ' Resetting here makes the next entry start in plain quantity mode.
        chkKolicina.Checked = False
        lblKolicina.Text = LR(929)
        jesamPlus = False
    End Sub

    ''' <summary>
    ''' The label shows which mode ceKolicina_Validating will use: LR(2038) when package conversion
    ''' is on, LR(929) otherwise.
    ''' </summary>
    Private Sub chkKolicina_CheckedChanged(sender As Object, e As EventArgs) Handles chkKolicina.CheckedChanged
        If chkKolicina.Checked() Then
            lblKolicina.Text = LR(2038)
        Else
            lblKolicina.Text = LR(929)
        End If
    End Sub


#End Region

    ''' <summary>
    ''' The argument is ignored; the whole header grid is reloaded, with isLoading raised until the
    ''' load callback clears it.
    ''' </summary>
    Private Sub PopulateCallbackPuni(ByVal dummy As Integer)
        isLoading = True
        PopulateGridZagPrekoKlase()
    End Sub

    ''' <summary>
    ''' Reloads the items grid for the RMZ_ID of the focused header row.
    ''' </summary>
    Private Sub PopulateCallBackPuniSTA(dummy As Integer)
        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
    End Sub

    ''' <summary>
    ''' Does nothing for the three pre-invoice document types. A header id already in the grid is
    ''' only focused, -1 means a full reload, and any other id is loaded, given display names for
    ''' partner, account, unit and delivery fields, appended to dtZag and focused.
    ''' </summary>
    Private Sub PopulateCallBack(lokalniid As Integer)
        If vrstaDokumenta = VrsteDokumenata.VeleprodajniPredracuni Or vrstaDokumenta = VrsteDokumenata.ProizvodniPredracuni Or vrstaDokumenta = VrsteDokumenata.MaloprodajniPredracuni Then Exit Sub
        ' The code treats Integer.MinValue from LocateByValue as "no row with this RMZ_ID".
        myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, lokalniid)
        If myFazRowIndex <> Integer.MinValue Then
            GVZag.FocusedRowHandle = myFazRowIndex
            Exit Sub
        End If
        If lokalniid = -1 Then
            isLoading = True
            PopulateGridZagPrekoKlase()
            Exit Sub
        End If
        clZag = New classSCHZag(lokalniid)
        ' Partner and account objects are disposed as soon as their names are copied into clZag.
        cPartner = New classPartneri(clZag.P13_RMZ_PARTNER)
        clZag.F13_PARTNERNAZIV = cPartner.Naziv
        cPartner.Dispose()
        cKonto = New classKonta(clZag.P14_RMZ_KONTOPAR)
        clZag.F14_KONTOPARNAZIV = cKonto.NazivKonta
        cKonto.Dispose()
        Dim myDRObjedinic As DataRow = classObrJed.GetObrJed(clZag.P08_RMZ_OBRJED)
        clZag.F08_OBRJEDNAZIV = myDRObjedinic("OJ_NAZIV")
        '-------------------------
        With clZag
            ' Delivery method codes 0 and 1 take text from LR, 2 to 17 use fixed literal names;
            ' any other code leaves F42_ISPORUKANACIN as it was.
            Select Case .P42_RMZ_ISPORUKA_NACIN
                Case 0
                    .F42_ISPORUKANACIN = LR(1150)
                Case 1
                    .F42_ISPORUKANACIN = LR(1151)
                Case 2
                    .F42_ISPORUKANACIN = "Lagermax"
                Case 3
                    .F42_ISPORUKANACIN = "ExpressOne"
                Case 4
                    .F42_ISPORUKANACIN = "CITY Express"
                Case 5
                    .F42_ISPORUKANACIN = "EuroExpress"
                Case 6
                    .F42_ISPORUKANACIN = "FEDEX"
                Case 7
                    .F42_ISPORUKANACIN = "DHL International"
                Case 8
                    .F42_ISPORUKANACIN = "In Time"
                Case 9
                    .F42_ISPORUKANACIN = "EMS (BHP)"
                Case 10
                    .F42_ISPORUKANACIN = "Pekar"
                Case 11
                    .F42_ISPORUKANACIN = "A2B"
                Case 12
                    .F42_ISPORUKANACIN = "TST"
                Case 13
                    .F42_ISPORUKANACIN = "Intereuropa"
                Case 14
                    .F42_ISPORUKANACIN = "X Express"
                Case 15
                    .F42_ISPORUKANACIN = "BH Pošta"
                Case 16
                    .F42_ISPORUKANACIN = "AKS"
                Case 17
                    .F42_ISPORUKANACIN = "Orbico"
            End Select
            ' Status text is the code, a dot and LR text, so status 2 gives "2." followed by
            ' LR(1154); codes outside 0 to 4 leave F43_ISPORUKASTATUS unchanged.
            Select Case .P43_RMZ_ISPORUKA_STATUS
                Case 0
                    .F43_ISPORUKASTATUS = .P43_RMZ_ISPORUKA_STATUS & "." & LR(1152)
                Case 1
                    .F43_ISPORUKASTATUS = .P43_RMZ_ISPORUKA_STATUS & "." & LR(1153)
                Case 2
                    .F43_ISPORUKASTATUS = .P43_RMZ_ISPORUKA_STATUS & "." & LR(1154)
                Case 3
                    .F43_ISPORUKASTATUS = .P43_RMZ_ISPORUKA_STATUS & "." & LR(2343)
                Case 4
                    .F43_ISPORUKASTATUS = .P43_RMZ_ISPORUKA_STATUS & "." & LR(1155)
            End Select
        End With
        ' RefreshDataSource makes the grid show the new row before its handle is located again for
        ' focusing.
        dtZag.Rows.Add(clZag.DodajDataRow(clZag, dtZag.NewRow))
        GCZag.RefreshDataSource()
        myFazRowIndex = GVZag.LocateByValue(0, colRMZ_ID, lokalniid)
        GVZag.FocusedRowHandle = myFazRowIndex
    End Sub

    ''' <summary>
    ''' Rebuilds xDTGodine with a fixed first "Dnevnik" row; when online, a background thread runs
    ''' PopulateCBOGodina for the current document type and DisplayDataGodine merges the results,
    ''' while offline that first row is all the table holds.
    ''' </summary>
    Private Sub PopulateCboGodina()
        xDTGodine.Columns.Clear()
        xDTGodine.Rows.Clear()
        xDTGodine.Columns.Add("DD", GetType(String))
        xDTGodine.Columns.Add("Naziv", GetType(String))
        Dim red As DataRow = xDTGodine.NewRow
        red("DD") = "Dnevnik"
        red("Naziv") = LR(2098)
        xDTGodine.Rows.Add(red)
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim clCboGodine As New classRMZag
            clCboGodine.ClientForm = Me
            clCboGodine.P09_RMZ_VD = vrstaDokumenta
            clCboGodine.CallClientCallback = AddressOf DisplayDataGodine
            ' IsBackground lets the application exit without waiting for this thread.
            GodineThread = New Thread(AddressOf clCboGodine.PopulateCBOGodina)
            GodineThread.Name = "Godine"
            GodineThread.IsBackground = True
            GodineThread.Start()
        End If
    End Sub

    ''' <summary>
    ''' The lookup stores VALUTA as its value but shows only the DISPLAY column, 200 wide.
    ''' </summary>
    Private Sub PopulateLookUpValuta()
        LookUpValuta.Properties.DataSource = classKursnaLista.PopulateLookUpValuta
        LookUpValuta.Properties.ValueMember = "VALUTA"
        LookUpValuta.Properties.DisplayMember = "DISPLAY"
        Dim colDisplay As New LookUpColumnInfo("DISPLAY", LR(710))
        colDisplay.Width = 200
        LookUpValuta.Properties.Columns.Add(colDisplay)
    End Sub

    ''' <summary>
    ''' Merge adds the delivered rows to the existing table, so the "Dnevnik" row built in
    ''' PopulateCboGodina stays first.
    ''' </summary>
    Friend Sub DisplayDataGodine(ByVal myDT As DataTable)
        xDTGodine.Merge(myDT)
    End Sub

    ''' <summary>
    ''' isLoading guards against re-entry while the header grid is reloaded; with rows, items and
    ''' tax treatment follow the focused header, and with none both items grids are unbound and
    ''' buttons updated.
    ''' </summary>
    Private Sub cboGodina_EditValueChanged(sender As Object, e As EventArgs)
        If isLoading Then Exit Sub
        isLoading = True
        '-----------
        PopulateGridZaglavlja()
        If GVZag.RowCount > 0 Then
            PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
            PoreskiTretmanNaFakturi(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))
        Else
            GCSta.DataSource = Nothing
            GCSta2.DataSource = Nothing
            ButtonsEnabled("CboGodineMaksuzija")
        End If
        '-------------
        isLoading = False
    End Sub


    ''' <summary>
    ''' The selected tariff's TAR_POSTO is shown with two decimals, or 0 when the lookup has no
    ''' value, before the item is recalculated.
    ''' </summary>
    Private Sub LookUpTarifa_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpTarifa.EditValueChanged
        If isLoading Then Exit Sub
        Dim wPotrosnja As Decimal
        wPotrosnja = 0D
        Dim myO = LookUpTarifa.GetColumnValue("TAR_POSTO")
        If myO IsNot Nothing Then wPotrosnja = myO.ToString
        txtPorezPos.Text = FormatNumber(wPotrosnja, 2)
        PreracunStavki(sender)
    End Sub


    ''' <summary>
    ''' Does nothing when the code field is empty or offline; iTip 0 passes 0 to the query and any
    ''' other value passes _Konto, and the query runs on a background thread.
    ''' </summary>
    Private Sub PrikaziInfoProdajeArtikla(ByVal iTip As Short, ByVal zaSifru As String)
        If String.IsNullOrEmpty(txtSifra.Text) Then Exit Sub
        If gOnlineOffLine <> OnlineOffLine.OnLine Then Exit Sub
        Dim wRMS As New classRMSta(Me, "InfoArtikla", Name)
        wRMS.P01_RMS_ID = staid
        wRMS.P03_RMS_SIFRA = zaSifru
        Dim wMyParam As Short = 0
        If iTip <> 0 Then
            wMyParam = _Konto
        End If
        artikalInfoThread = New Thread(Sub() wRMS.classInfoProdajeArtikla4(wMyParam))
        artikalInfoThread.IsBackground = True
        artikalInfoThread.Name = "InfoArtikla"
        artikalInfoThread.Start()
    End Sub


    ''' <summary>
    ''' Builds a fixed-width text table: a header row of column titles, then a "Trenutna" row of the
    ''' current editor values, then the message received from the info thread. Text columns are
    ''' left-aligned with PadRight, numeric ones right-aligned with PadLeft; quantity and both VPC
    ''' values use gZ decimals, the rest two.
    ''' </summary>
    Friend Sub PrikaziInfoProdajaArtiklaCallBack(ByVal msg As String)
        Dim pom As String = ""
        Dim SB As New StringBuilder
        pom = "Faktura" : SB.Append(pom.PadRight(20))
        pom = "Datum" : SB.Append(pom.PadRight(11))
        pom = "Količina" : SB.Append(pom.PadLeft(11))
        pom = "VPC" : SB.Append(pom.PadLeft(11))
        pom = "Popust %" : SB.Append(pom.PadLeft(10))
        pom = "VPC Neto" : SB.Append(pom.PadLeft(11))
        pom = "MPC" : SB.Append(pom.PadLeft(10))
        pom = "MPC Neto" : SB.Append(pom.PadLeft(10))
        pom = "Min.Marža" : SB.Append(pom.PadLeft(11) & vbNewLine)
        pom = "Trenutna" : SB.Append(pom.PadRight(20))
        SB.Append(pom.PadRight(11))
        pom = FormatNumber(ceKolicina.EditValue, gZ) : SB.Append(pom.PadLeft(11))
        pom = FormatNumber(ceVPC.EditValue, gZ) : SB.Append(pom.PadLeft(11))
        pom = FormatNumber(cePopustPos.EditValue, 2) : SB.Append(pom.PadLeft(10))
        pom = FormatNumber(ceVPCPopust.EditValue, gZ) : SB.Append(pom.PadLeft(11))
        pom = FormatNumber(ceMPC.EditValue, 2) : SB.Append(pom.PadLeft(10))
        pom = FormatNumber(ceMPCPopust.EditValue, 2) : SB.Append(pom.PadLeft(10))
        pom = FormatNumber(myArtikalStruktura.MinimalnaMarza, 2) : SB.Append(pom.PadLeft(11) & vbNewLine)
        SB.Append(msg)

    End Sub


    ''' <summary>
    ''' The dialog starts from the stored breakdown strings kept in the Tag fields and applies its
    ''' result through PopustiDetaljiCallBack; Using disposes it after it closes.
    ''' </summary>
    Private Sub btnPopustOpis_Click(sender As Object, e As EventArgs) Handles btnPopustOpis.Click
        Using wForma As New FakturePopustiForm
            wForma.myPopusti = txtPopustRacunica.Tag
            wForma.myPopustiOpis = txtPopustOpis.Tag
            wForma.SetPopustiCallBack = AddressOf PopustiDetaljiCallBack
            wForma.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Tag keeps the stored form of names and percentages while EditValue shows the display form
    ''' from the classPolitike converters; the total is rounded to two decimals before
    ''' recalculation.
    ''' </summary>
    Private Sub PopustiDetaljiCallBack(ByVal nazivi As String, ByVal popusti As String, ByVal TotalPopust As Decimal)
        cePopustPos.EditValue = FMDec(TotalPopust, 2)
        txtPopustOpis.EditValue = classPolitike.BazaToDisplay_Naziv(nazivi)
        txtPopustOpis.Tag = nazivi
        txtPopustRacunica.EditValue = classPolitike.BazaToDisplay_Broj(popusti)
        txtPopustRacunica.Tag = popusti
        PreracunStavki(cePopustPos)
    End Sub


    ''' <summary>
    ''' Zero clears the breakdown completely; any other value becomes a single "Osnovni" entry with
    ''' three zero parts, so 5 gives a Tag of 5.00+0.00+0.00+0.00 in the current number format.
    ''' </summary>
    Private Sub RucniResetPopusta(ByVal novaVrijednost As Decimal)
        If novaVrijednost = 0 Then
            txtPopustOpis.Tag = String.Empty
            txtPopustRacunica.Tag = String.Empty
            txtPopustOpis.Text = String.Empty
            txtPopustRacunica.Text = String.Empty
        Else
            txtPopustOpis.Text = "Osnovni"
            txtPopustOpis.Tag = "Osnovni+Ne+Ne+Ne"
            txtPopustRacunica.Text = FormatNumber(novaVrijednost, 2)
            txtPopustRacunica.Tag = FormatNumber(novaVrijednost, 2) & "+" & FormatNumber(0, 2) & "+" & FormatNumber(0, 2) & "+" & FormatNumber(0, 2)
        End If
    End Sub

#Region "populate controlas"



    ''' <summary>
    ''' Items are appended to the combo's existing list and the first one is selected.
    ''' </summary>
    Private Sub PopulateCboNacinIsporuke()
        Dim myIsporukaNacin() As String = Get_nizIsporukeNacin()
        For Each s In myIsporukaNacin
            cboNacinIsporuke.Properties.Items.Add(s)
        Next
        cboNacinIsporuke.SelectedIndex = 0
    End Sub


    Private Sub PopulateCboStatusIsporuke()
        For Each s In nizIsporukeStatus
            cboStatusIsporuke.Properties.Items.Add(s)
        Next
        cboStatusIsporuke.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The document code is read from cboSifra before the worker thread starts; the hourglass stays
    ''' on until UpdateGridZagThreadSafe turns it off.
    ''' </summary>
    Private Sub PopulateGridZagPrekoKlase()
        SetHourGlass(True)
        Dim wVD As String = ""
        wVD = cboSifra.EditValue
        clAsync = New classTemplAsync(Me, "Zag")
        populateThread = New Thread(Sub() clAsync.PopulateGridZaglavlja(_Konto, wVD))
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridZag"
        populateThread.Start()

    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so only fields are set here and grid binding is posted to the UI
    ''' thread with BeginInvoke.
    ''' </summary>
    Friend Sub PopulateGridZagPrekoKlaseCallBack(ByVal myDT As DataTable, ByVal msg As String)
        isLoading = False
        dtZag = myDT
        GCZag.BeginInvoke(New MethodInvoker(AddressOf UpdateGridZagThreadSafe))
    End Sub

    ''' <summary>
    ''' Binds the header table, focuses and selects the first row if any, applies rights for that
    ''' row's warehouse, disposes the async helpers and updates buttons.
    ''' </summary>
    Private Sub UpdateGridZagThreadSafe()
        GCZag.DataSource = dtZag
        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If
        ' With an empty table the focused handle is not a data row, so no rights are applied.
        If GVZag.FocusedRowHandle >= 0 Then
            PostaviPravo(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_SKLADISTE))
        End If
        If clAsync IsNot Nothing Then clAsync.Dispose()
        If clZagPop IsNot Nothing Then clZagPop.Dispose()

        ButtonsEnabled("ZagCallBack")
        SetHourGlass(False)

    End Sub

    ''' <summary>
    ''' The same table backs both items grids. Controls are set directly without BeginInvoke, so
    ''' this must be called on the UI thread.
    ''' </summary>
    Friend Sub PopulateGridStaPrekoKlaseCallBack(ByVal myDT As DataTable, ByVal msg As String)
        dtSta = myDT
        GCSta.DataSource = dtSta
        GCSta2.DataSource = dtSta
        GVSta.ClearSelection()
        If dtSta.Rows.Count > 0 Then
            GVSta.SelectRow(0)
            GVSta.FocusedRowHandle = 0
        End If
        SetHourGlass(False)
        isLoading = False
    End Sub

    Private Sub PopulateSvihComboBoxova()
        PopulateComboOpcije()
        PopulateLookUpTarife()
        PopulateLookUpValuta()
        PopulateCboNacinIsporuke()
        PopulateCboStatusIsporuke()
    End Sub

#End Region

    ''' <summary>
    ''' When online and the code is not blank, opens the article info form for the current code as a
    ''' child of this form's MDI parent; offline shows the not-available message.
    ''' </summary>
    Private Sub lblSifra_Click(sender As Object, e As EventArgs) Handles lblSifra.Click
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If String.IsNullOrWhiteSpace(txtSifra.Text) Then Exit Sub
            SetHourGlass(True)
            Dim wForm = New RMArtikalInfoForm
            wForm.VrstaPoziva = VrstaPozivaEnum.BezOznake
            wForm.prosljedjenaSifra = txtSifra.Text
            wForm.MdiParent = Me.MdiParent
            wForm.Show()
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub


    ''' <summary>
    ''' Records that the user opened customization of the items layout.
    ''' </summary>
    Private Sub LayoutStavki_ShowCustomization(sender As Object, e As EventArgs) Handles LayoutStavki.ShowCustomization
        bMijenjaoLayoutStavki = True
    End Sub

End Class
