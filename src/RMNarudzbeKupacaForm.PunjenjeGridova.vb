' Code-behind for a customer orders form. It localises the form's captions and builds the
' warehouse tree. It loads order headers, on a background thread or synchronously, and the items
' of the focused header. It also enables buttons according to the user's right on the focused
' warehouse. The main path runs from PopulateTLV to UpdateTLVThreadSafee and then to
' PopulateGridZagPrekoKlaseAsync, whose table arrives in PopulateGridZagPrekoKlaseCallBack.
' Focusing a header row then calls GVZag_FocusedRowChanged and PopulateGridStavke. The handlers
' share the isLoading flag, the current warehouse in _Konto, the status filter in myFilterStatusa
' and the right in trenutnoPravo, so the order of these calls matters.
Imports LineWin.modPomocneFunkcije
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports LineWin.modConstants
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports System.Threading
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class RMNarudzbeKupacaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sets the form title from the warehouse kind and fills every grid column, label, button and
    ''' menu caption from the LR lookup, so it must run after the designer has created the controls.
    ''' </summary>
    Private Sub Resursi()

        ' Blocks the calling thread for 350 ms before any caption is set.
        Threading.Thread.Sleep(350)

        ' Only the three listed warehouse kinds get a title; any other value leaves Me.Text as it
        ' was.
        Select Case _vrstaSkladista
            Case VrsteSkladista.VeleprodajnoSkladiste

                Me.Text = LR(78) & "-" & LR(73)

            Case VrsteSkladista.MaloprodajnoSkladiste

                Me.Text = LR(78) & "-" & LR(86)

            Case VrsteSkladista.ProizvodnoSkladiste

                Me.Text = LR(78) & "-" & LR(88)
        End Select

        Me.colRMZ_SKLADISTE.Caption = LR(2107)
        Me.colRMZ_DOK.Caption = LR(369)
        Me.colRMZ_DATDOK.Caption = LR(261)
        Me.colOBRJEDNAZIV.Caption = LR(934)
        Me.colRMZ_OBRJED.Caption = LR(934) & "#"
        Me.colPARTNERNAZIV.Caption = LR(495)
        Me.colRMZ_PARTNER.Caption = LR(495) & "#"
        Me.colRMZ_PRIMALAC.Caption = LR(686) & "#"
        Me.colOBRJEDNAZIV.Caption = LR(934)
        Me.colRMZ_OBRJED.Caption = LR(934) & "#"
        Me.colPOS_STATUS.Caption = LR(462)
        Me.colRMZ_DATUM_VRIJEME.Caption = LR(543)
        Me.colP_TIPPARTNERA.Caption = LR(257)
        Me.colRMZ_NARUDZBA.Caption = LR(526)
        Me.colRMZ_NAPOMENA.Caption = LR(290)
        Me.colRMZ_PRIMALACOPIS.Caption = LR(686)
        Me.colRMZ_DATDOKPRATECI.Caption = LR(1747)
        Me.colRMS_SIFRA.Caption = LR(181)
        Me.colART_NAZIV.Caption = LR(1118)
        Me.colART_KATBR.Caption = LR(340)
        Me.colART_JM.Caption = LR(338)
        Me.colRMS_ULAZ.Caption = LR(929)
        Me.colRMS_NC.Caption = LR(1081)
        Me.colRMS_MARZA.Caption = LR(1035)
        Me.colRMS_VPC.Caption = LR(1995)
        Me.colRMS_MPC.Caption = LR(1216)
        Me.colRMS_ULAZNV.Caption = LR(741)
        Me.colRMS_ULAZVPV.Caption = LR(2031)
        Me.colRMS_ULAZMPV.Caption = LR(2039)
        Me.colRMS_TARIFA.Caption = LR(200)
        Me.colART_GRUPA.Caption = LR(341) & " #"
        Me.colAGP_NAZIV.Caption = LR(341)
        Me.colRMS_POPUSTPOS.Caption = LR(1077) & " %"
        Me.colRMS_POREZ.Caption = LR(823)
        Me.colRMS_DODATNIOPIS.Caption = LR(634)
        Me.colSKC_OPIS.Caption = LR(2237)

        Me.lblBroj.Text = LR(444)
        Me.lblDatum.Text = LR(445)
        Me.lblNapomena.Text = LR(290)
        Me.btnSnimiZag.Text = LR(162, 0)
        Me.btnOtkaziZag.Text = LR(15, 0)
        Me.lblPrimalac.Text = LR(686)
        Me.lblKupac.Text = LR(495)
        Me.lblNapomena2.Text = LR(290) & " 2"
        Me.lblStatus.Text = LR(462)
        Me.lblNacinPlacanja.Text = LR(1271)
        Me.lblDatumIsporuke.Text = LR(1747)
        Me.lblTender.Text = LR(2401)

        Me.lblObrJed.Text = LR(932)
        Me.lblSifra.Text = LR(346)
        Me.lblKolicina.Text = LR(929)
        Me.lblVPC.Text = LR(1995)
        Me.lblMPC.Text = LR(1998)
        Me.lblPopust.Text = LR(1077)
        Me.lblPopustRacunica.Text = LR(1537)
        Me.lblPopustOpis.Text = LR(1182)
        Me.lblTarifa.Text = LR(200)
        Me.lblIznos.Text = LR(709)
        Me.lblDodatniOpis.Text = LR(634)

        Me.chkKolicina.Text = ""
        Me.btnSnimiSta.Text = LR(162, 0)
        Me.btnOtkaziSta.Text = LR(15, 0)
        Me.btnSnimiStaZatvori.Caption = LR(162, 0) & " & " & LR(244)

        Me.btnImportExcel.Caption = "Import Excel..."

        ' The code label and the F9 hint follow the current input mode: in catalogue-number mode
        ' the hint offers to switch to input by code, and the other way round.
        If bUnosPoKataloskom = True Then
            Me.lblSifra.Text = LR(340)
            Me.lblPrebaciUnos.Text = "Prebaci unos po šifri (F9)"
        Else
            Me.lblSifra.Text = LR(181)
            Me.lblPrebaciUnos.Text = "Prebaci unos po kataloškom broj (F9)"
        End If

        Me.cm_new.Text = LR(2333)
        Me.cm_newTemp.Text = LR(409)
        Me.cm_view.Text = LR(1189)
        Me.cm_brisi.Text = LR(159)

        Me.btnNovoZaglavlje.Text = LR(2335, 5)
        Me.btnNovoZagWizard.Caption = LR(2335, 5) & " (Wizard)"
        Me.btnIzmjeniZaglavlje.Text = LR(2353, 9)
        Me.btnNovaStavka.Text = LR(430, 5)
        Me.btnIzmjeniStavku.Text = LR(2377, 9)

        Me.btnPrint.Text = LR(160, 0)
        Me.btnServisi.Text = LR(214, 0)
        Me.btnIzlaz.Text = LR(56, 0)

        Me.btnSnimiIzgled.Caption = LR(61)
        Me.btnVratiDefaultIzgled.Caption = LR(62)

        Me.btnServisPredracun.Caption = LR(1736)
        Me.btnServisFaktura.Caption = LR(1519)
        Me.btnServisPrijenosnica.Caption = LR(2908)
        Me.bckBrziUnos.Caption = LR(3021)
        Me.btnOdUgovora.Caption = LR(3300) & "..."
        Me.btn_Ugovori_Template.Caption = LR(523) & " Template"
        Me.btnNalogSkladistu.Caption = LR(2030)
        Me.btnNalogSkladistu2.Caption = LR(2030) & " (" & LR(634) & ")"
        Me.btnDodavanjeViseStavki.Caption = LR(3304)

        Me.GroupControl2.Text = LR(462)

        Me.colSKLADISTE.Caption = LR(1040)
        Me.colStanje.Caption = LR(921)
        Me.colUlazi.Caption = LR(209)
        Me.colPREDRACUNI.Caption = LR(1499)
        Me.colIZLAZI.Caption = LR(56)
        Me.colRASPOLOZIVO.Caption = LR(1500)

        Me.lblOznaka.Text = LR(526)

        Me.btnPopupPrint_Barkod.Caption = LR(160) & " (" & LR(339) & ")"
    End Sub

    ''' <summary>
    ''' Loads the warehouse tree table for orders, passing True when the year lookup is on
    ''' "Dnevnik". A missing or empty table shows a warning and disables the editing, print and
    ''' service buttons, because there is no warehouse to work in.
    ''' </summary>
    Private Sub PopulateTLV()

        If Me.cboGodina.EditValue = "Dnevnik" Then
            dtTLV = classSklad.PopulateSkladistaTLVNarudzbe(_vrstaSkladista, True)
        Else
            dtTLV = classSklad.PopulateSkladistaTLVNarudzbe(_vrstaSkladista, False)
        End If

        If dtTLV Is Nothing Then
            modPomocneFunkcije.WarningMessage(LR(1395))
            btnNovaStavka.Enabled = False
            btnNovoZaglavlje.Enabled = False
            btnPrint.Enabled = False
            btnServisi.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            Exit Sub
        End If

        If dtTLV.Rows.Count = 0 Then
            modPomocneFunkcije.WarningMessage(LR(1395))
            btnNovaStavka.Enabled = False
            btnNovoZaglavlje.Enabled = False
            btnPrint.Enabled = False
            btnServisi.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            Exit Sub
        End If

        ' The tree is bound to the default view sorted by ID rather than to the raw table.
        dvTLV = dtTLV.DefaultView
        dvTLV.Sort = "ID"

        ' Binding is posted through BeginInvoke so that UpdateTLVThreadSafee runs on the tree's UI
        ' thread whichever thread called this method.
        TLV.BeginInvoke(New MethodInvoker(AddressOf UpdateTLVThreadSafee))

    End Sub

    ''' <summary>
    ''' Binds the tree and, when it has more than one node, focuses the node after the first and
    ''' loads headers and combo boxes for that warehouse.
    ''' </summary>
    Private Sub UpdateTLVThreadSafee()

        TLV.DataSource = dvTLV

        ButtonsEnabled()

        TLV.ExpandAll()

        If TLV.AllNodesCount > 1 Then

            ' MoveNext moves focus off the first node to the next expanded one, which ExpandAll
            ' just made visible.
            TLV.MoveNext()

            PostaviPravo(TLV.FocusedNode.GetValue(tlvSKL_ID))

            _Konto = TLV.FocusedNode.GetDisplayText(tlvSKL_ID)

            PopulateGridZagPrekoKlaseAsync()

            PopulateComboBoxova()

        Else

            ' With a single node or none, no warehouse is selected: _Konto becomes -1 and the
            ' right becomes 0, so no header load is started.
            _Konto = -1

            trenutnoPravo = 0

            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Reacts to a new tree node. A node with children shows all orders with status above 0. A leaf
    ''' shows only the status given by the last character of its ID. Headers are reloaded only when
    ''' needed.
    ''' </summary>
    Private Sub TLV_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TLV.FocusedNodeChanged

        ' isLoading blocks re-entry while a reload is running. On the reload paths it stays True
        ' until PopulateGridZagPrekoKlaseCallBack resets it.
        If isLoading = False Then

            isLoading = True

            Dim bNova As Boolean = False

            ' Compares the stored warehouse with the node's warehouse before _Konto is
            ' overwritten, so bNova records whether the user moved to another warehouse.
            If _Konto <> TLV.FocusedNode.GetDisplayText(tlvSKL_ID) Then
                bNova = True
            End If

            _Konto = CShort(TLV.FocusedNode.GetDisplayText(tlvSKL_ID))

            PostaviPravo(TLV.FocusedNode.GetValue(tlvSKL_ID))

            ' A parent node always triggers a fresh load, with the filter set to any positive
            ' status.
            If TLV.FocusedNode.HasChildren = True Then

                myFilterStatusa = "RMZ_POS_STATUS>0"

                PopulateGridZagPrekoKlaseAsync()

                Exit Sub

            Else

                Dim polje As String = TLV.FocusedNode.GetDisplayText(tlvID)

                ' Only the final character is kept. For example, an ID ending in "3" gives the
                ' filter "RMZ_POS_STATUS=3", so the filter carries a single digit.
                polje = polje.Last

                myFilterStatusa = "RMZ_POS_STATUS=" & polje

                ' When the warehouse changed, the headers are fetched again, and the new filter is
                ' applied in the callback.
                If bNova = True Then

                    PopulateGridZagPrekoKlaseAsync()

                    Exit Sub

                End If

                ' Within the same warehouse no fetch is needed. The flag is cleared first, so
                ' focusing row 0 below runs GVZag_FocusedRowChanged and loads its items. The new
                ' filter is then applied to the view already bound to GCZag.
                isLoading = False

                GVZag.ClearSelection()

                Dim rview As DataView = CType(GCZag.DataSource, DataView)

                rview.RowFilter = myFilterStatusa

                If GVZag.RowCount > 0 Then

                    Me.GVZag.FocusedRowHandle = 0
                    Me.GVZag.SelectRow(0)

                Else

                    ' When the filter hides every header, the items grid is emptied so it does not
                    ' show items of a row that is no longer visible.
                    Me.GCSta.DataSource = Nothing

                End If

            End If

            ButtonsEnabled()

        End If

    End Sub

    ''' <summary>
    ''' Picks the tree icon: 0 for a root. Other nodes get 1 with children and 3 without when
    ''' unfocused, or 2 with children and 4 without when focused.
    ''' </summary>
    Private Sub TLV_GetSelectImage(sender As Object, e As DevExpress.XtraTreeList.GetSelectImageEventArgs) Handles TLV.GetSelectImage

        If e.Node.ParentNode Is Nothing Then
            e.NodeImageIndex = 0
        Else
            If e.FocusedNode = True Then
                If e.Node.HasChildren = True Then
                    e.NodeImageIndex = 2
                Else
                    e.NodeImageIndex = 4
                End If
            Else
                If e.Node.HasChildren = True Then
                    e.NodeImageIndex = 1
                Else
                    e.NodeImageIndex = 3
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the year lookup table from scratch, adds the fixed "Dnevnik" row and, when online,
    ''' starts a background thread that adds the remaining entries through DisplayDataGodine.
    ''' </summary>
    Private Sub PopulateCboGodina()

        xDTGodine.Columns.Clear()
        xDTGodine.Rows.Clear()

        xDTGodine.Columns.Add("DD", GetType(System.String))
        xDTGodine.Columns.Add("Naziv", GetType(System.String))

        Dim dtRow As DataRow = xDTGodine.NewRow()

        dtRow("DD") = "Dnevnik"
        dtRow("Naziv") = LR(2098)

        xDTGodine.Rows.Add(dtRow)

        ' Offline, the lookup holds only the "Dnevnik" row.
        If gOnlineOffLine = OnlineOffLine.OnLine Then

            Dim clRMZ As New classRMZag()

            clRMZ.ClientForm = Me
            clRMZ.P09_RMZ_VD = _vrstaDokumenta
            ' The delegate lets classRMZag hand its table back to DisplayDataGodine when the
            ' thread finishes.
            clRMZ.CallClientCallback = New PravilaIzvodaDelegat(AddressOf DisplayDataGodine)

            GodineThread = New System.Threading.Thread(New ThreadStart(AddressOf clRMZ.PopulateCBOGodinaSamoGodine))
            GodineThread.Name = "Godine"

            GodineThread.IsBackground = True
            GodineThread.Start()

        End If

        Me.cboGodina.Properties.DataSource = xDTGodine
        Me.cboGodina.Properties.ValueMember = "DD"
        Me.cboGodina.Properties.DisplayMember = "Naziv"

        ' The display column is added only once per form, so calling this method again does not
        ' duplicate lookup columns.
        If bDodaoGodineKol = False Then
            Dim gdLUCI As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 70)
            Me.cboGodina.Properties.Columns.Add(gdLUCI)

            bDodaoGodineKol = True
        End If

        ' The lookup always starts on "Dnevnik", whatever the background thread later adds.
        Me.cboGodina.EditValue = "Dnevnik"

    End Sub

    ''' <summary>
    ''' Merges the years fetched by the background thread into the table already bound to cboGodina,
    ''' so the new entries appear without rebinding.
    ''' </summary>
    Friend Sub DisplayDataGodine(myDT As DataTable)

        xDTGodine.Merge(myDT)

    End Sub

    ''' <summary>
    ''' Finds the tree node whose SKL_ID equals the given warehouse and stores its right in
    ''' trenutnoPravo. A warehouse that is not in the tree gives right 0.
    ''' </summary>
    Private Sub PostaviPravo(ByVal Skladiste As Short)

        Dim gdPOsId As DevExpress.XtraTreeList.Nodes.TreeListNode
        gdPOsId = TLV.FindNodeByFieldValue("SKL_ID", Skladiste)

        Dim vrstaPrava As Short = 0

        If gdPOsId Is Nothing Then
            vrstaPrava = 0
        Else
            vrstaPrava = gdPOsId.GetValue(tlvVrstaPrava)
        End If

        trenutnoPravo = vrstaPrava

    End Sub

    ''' <summary>
    ''' Enables buttons from myPRIKAZ and row counts. When myPRIKAZ is 0, header editing needs
    ''' header rows and item editing or printing needs item rows. Any other value disables all
    ''' editing and leaves only printing, when items exist.
    ''' </summary>
    Private Sub ButtonsEnabled()

        If myPRIKAZ = 0 Then

            ' A new header can always be created in editing mode, even when the grid is empty.
            Me.btnNovoZaglavlje.Enabled = True

            If GVZag.RowCount > 0 Then

                btnIzmjeniZaglavlje.Enabled = True
                btnNovaStavka.Enabled = True
                btnImportExcel.Enabled = True
                btnDodavanjeViseStavki.Enabled = True

            Else

                btnIzmjeniZaglavlje.Enabled = False
                btnNovaStavka.Enabled = False
                btnImportExcel.Enabled = False
                btnDodavanjeViseStavki.Enabled = False

            End If

            If GVSta.RowCount > 0 Then

                btnIzmjeniStavku.Enabled = True
                btnPrint.Enabled = True

            Else

                btnIzmjeniStavku.Enabled = False
                btnPrint.Enabled = False

            End If

        Else

            btnNovoZaglavlje.Enabled = False
            btnIzmjeniZaglavlje.Enabled = False
            btnNovaStavka.Enabled = False
            btnIzmjeniStavku.Enabled = False
            btnImportExcel.Enabled = False
            btnDodavanjeViseStavki.Enabled = False

            If GVSta.RowCount > 0 Then
                btnPrint.Enabled = True
            Else
                btnPrint.Enabled = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' Refreshes the to-do list only when its form has been created.
    ''' </summary>
    Private Sub OsvjeziToDo()

        If fToDo Is Nothing = False Then
            fToDo.PopulateList()
        End If

    End Sub

    ''' <summary>
    ''' Converts the year lookup value into a mode and two numbers, then loads the headers of
    ''' warehouse _Konto on a background thread.
    ''' </summary>
    Private Sub PopulateGridZagPrekoKlaseAsync()

        SetHourGlass(True)

        Dim polje As Short

        Dim drugoPolje As Short
        Dim trecePolje As Short

        ' "Dnevnik" gives mode 0. A non-numeric value gives mode 1 and is split on "-": for
        ' example "2-15" gives drugoPolje 2 and trecePolje 15. A numeric value gives mode 2 with
        ' the number in trecePolje.
        If Me.cboGodina.EditValue = "Dnevnik" Then
            polje = 0
            drugoPolje = 0
            trecePolje = 0

        ElseIf IsNumeric(Me.cboGodina.EditValue) = False Then
            polje = 1
            Dim gdArray() As String = Me.cboGodina.EditValue.ToString.Split("-")
            drugoPolje = CShort(gdArray(0).ToString)
            trecePolje = CShort(gdArray(1).ToString)
        Else
            polje = 2
            drugoPolje = 0
            trecePolje = CShort(Me.cboGodina.EditValue)
        End If

        ' A new classRMAsync is created per load. The previous instance is disposed in
        ' PopulateGridZagPrekoKlaseCallBack or UpdateGridZagThreadSafe.
        clAsync = New classRMAsync(Me, Me.Name, "Zag")

        ' The arguments are passed as polje, trecePolje, drugoPolje, so the third value comes
        ' before the second. The hourglass stays on until the callback turns it off.
        populateThread = New System.Threading.Thread(New ThreadStart(Sub() clAsync.PopulateGridZagRMAsync(_Konto, _vrstaDokumenta, polje, trecePolje, drugoPolje)))
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridZag"
        populateThread.Start()

    End Sub

    ''' <summary>
    ''' Receives the loaded header table. It binds a new filtered view, focuses the first row, sets
    ''' the right from that row's warehouse, disposes the loader, loads the supplier price list for
    ''' "%" and clears the hourglass.
    ''' </summary>
    Friend Sub PopulateGridZagPrekoKlaseCallBack(myDT As DataTable, msg As String)

        ' isLoading is cleared before focus is set, so the focus change below runs
        ' GVZag_FocusedRowChanged and fills the items grid.
        isLoading = False

        dtZag = myDT

        Dim mview As DataView = New DataView(dtZag)

        mview.RowFilter = myFilterStatusa

        GCZag.DataSource = mview
        GVZag.ClearSelection()

        If dtZag.Rows.Count > 0 Then

            Me.GVZag.FocusedRowHandle = 0
            Me.GVZag.SelectRow(0)

        End If

        ' Focus is checked again because the status filter can hide every row even when the table
        ' has rows.
        If GVZag.FocusedRowHandle >= 0 Then
            PostaviPravo(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_SKLADISTE))
        End If

        If clAsync Is Nothing = False Then
            clAsync.Dispose()
        End If

        PopulateGridCjenovnikaDobavljaca("%")

        SetHourGlass(False)

    End Sub

    ''' <summary>
    ''' Same binding as the callback, but it neither resets isLoading nor loads the price list, so
    ''' GVZag_FocusedRowChanged stays blocked if the flag is still set.
    ''' </summary>
    Private Sub UpdateGridZagThreadSafe()

        Dim mview As DataView = New DataView(dtZag)

        mview.RowFilter = myFilterStatusa

        GCZag.DataSource = mview
        GVZag.ClearSelection()

        If dtZag.Rows.Count > 0 Then

            Me.GVZag.FocusedRowHandle = 0
            Me.GVZag.SelectRow(0)

        End If

        If GVZag.FocusedRowHandle >= 0 Then
            PostaviPravo(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_SKLADISTE))
        End If

        If clAsync Is Nothing = False Then
            clAsync.Dispose()
        End If

        SetHourGlass(False)

    End Sub

    ''' <summary>
    ''' Blocking version of the header load, with the same year decoding and the same argument
    ''' order. It rebinds the grid and refreshes the buttons, but leaves isLoading and trenutnoPravo
    ''' unchanged.
    ''' </summary>
    Private Sub PopulateGridZaglavljaSinhrono()

        SetHourGlass(True)

        Dim polje As Short

        Dim drugoPolje As Short
        Dim trecePolje As Short

        If Me.cboGodina.EditValue = "Dnevnik" Then
            polje = 0
            drugoPolje = 0
            trecePolje = 0

        ElseIf IsNumeric(Me.cboGodina.EditValue) = False Then
            polje = 1
            Dim gdArray() As String = Me.cboGodina.EditValue.ToString.Split("-")
            drugoPolje = CShort(gdArray(0).ToString)
            trecePolje = CShort(gdArray(1).ToString)
        Else
            polje = 2
            drugoPolje = 0
            trecePolje = CShort(Me.cboGodina.EditValue)
        End If

        dtZag = classRMZag.PopulateGridZagNarKupaca(_Konto, _vrstaDokumenta, polje, trecePolje, drugoPolje)

        Dim mview As DataView = New DataView(dtZag)

        mview.RowFilter = myFilterStatusa

        GCZag.DataSource = mview
        GVZag.ClearSelection()

        If dtZag.Rows.Count > 0 Then

            Me.GVZag.FocusedRowHandle = 0
            Me.GVZag.SelectRow(0)

        End If

        ButtonsEnabled()

        SetHourGlass(False)

    End Sub

    ''' <summary>
    ''' Loads the items of header ZagID only when headers exist and a row is focused. Otherwise it
    ''' empties the items grid. Either way it refreshes the buttons, because editing and printing
    ''' depend on item rows.
    ''' </summary>
    Private Sub PopulateGridStavke(ZagID As Integer)

        If GVZag.RowCount > 0 AndAlso GVZag.FocusedRowHandle <> System.Int32.MinValue Then

            dtSta = classRMSta.PopulateGridStaNarKupaca(ZagID)

            GCSta.DataSource = dtSta

            GVSta.ClearSelection()

            If dtSta.Rows.Count > 0 Then

                ' Selects the first item and focuses it, so the item-dependent buttons see a
                ' current row.
                Me.GVSta.SelectRow(0)
                Me.GVSta.FocusedRowHandle = 0

            End If

        Else

            GCSta.DataSource = Nothing

        End If

        ButtonsEnabled()

    End Sub

    ''' <summary>
    ''' Fills the tender lookup for the given date and partner and clears its value. With no table
    ''' or no rows, TabStop is turned off so tabbing skips the empty lookup.
    ''' </summary>
    Private Sub PopulateLookupTenderi(naDan As DateTime, zaPartnera As String)

        Me.GLETenderi.Properties.DataSource = Nothing

        Dim myDT As New DataTable
        myDT.TableName = "Tenderi"

        myDT = clZag.PopulateTenderiZaFakturuKalkulaciju(naDan, zaPartnera, 0)

        Me.GLETenderi.Properties.DataSource = myDT
        Me.GLETenderi.Properties.ValueMember = "VM"
        Me.GLETenderi.Properties.DisplayMember = "DM"
        Me.GLETenderi.EditValue = Nothing

        If myDT Is Nothing Then
            Me.GLETenderi.TabStop = False
            Exit Sub
        End If

        If myDT.Rows.Count = 0 Then
            Me.GLETenderi.TabStop = False
        Else
            Me.GLETenderi.TabStop = True
        End If

    End Sub

    ''' <summary>
    ''' Paints the indicator cell whose RowHandle is InvalidRowHandle, which is not tied to a data
    ''' row. It draws the default look first, then a translucent red fill with alpha 100 and a red
    ''' border.
    ''' </summary>
    Private Sub GVZag_CustomDrawRowIndicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        If e.RowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            e.Handled = True

            e.Painter.DrawObject(e.Info)

            Dim brushRect As Rectangle = e.Bounds
            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(br, brushRect)
            End Using
            ' The border rectangle is shrunk by one pixel so its right and bottom edges fall
            ' inside e.Bounds.
            brushRect.Height -= 1
            brushRect.Width -= 1
            e.Cache.DrawRectangle(Pens.Red, brushRect)

        End If
    End Sub

    ''' <summary>
    ''' While isLoading is set, focus changes are ignored so that rebinding the grid does not
    ''' trigger item loads. Otherwise the right is taken from the row's warehouse and its items are
    ''' loaded by RMZ_ID.
    ''' </summary>
    Private Sub GVZag_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVZag.FocusedRowChanged

        If isLoading = True Then Exit Sub

        If GVZag.FocusedRowHandle >= 0 Then

            PostaviPravo(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_SKLADISTE))

            Dim ST_Id As Integer

            ST_Id = GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_ID)

            PopulateGridStavke(ST_Id)

            ' Online only, a header with a non-zero contract ID also builds the partner object and
            ' loads the contract's items; a null contract ID counts as 0.
            If gOnlineOffLine = OnlineOffLine.OnLine Then
                Dim ugovorID As Decimal = NullToNula(GVZag.GetRowCellValue(e.FocusedRowHandle, Me.colRMZ_REAL_UGOVORID))

                If ugovorID <> 0 Then

                    cPartner = New classPartneri(NullToPrazno(GVZag.GetRowCellValue(e.FocusedRowHandle, colRMZ_PARTNER)))
                    NapuniUgovorneStavke(GVZag.GetRowCellValue(e.FocusedRowHandle, Me.colRMZ_REAL_UGOVORID))

                End If

            End If

        Else

            GCSta.DataSource = Nothing

        End If

    End Sub

    ''' <summary>
    ''' Enter opens the focused header for editing and Delete removes it; other keys keep the grid's
    ''' default handling.
    ''' </summary>
    Private Sub GVZag_KeyDown(sender As Object, e As KeyEventArgs) Handles GVZag.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                IzmjeniZaglavlje()
            Case Keys.Delete
                BrisiZaglavlje()
        End Select
    End Sub

    ''' <summary>
    ''' Same corner painting as the header grid, plus 1-based row numbers in the indicator: row
    ''' handle 0 shows "1". Negative handles, such as group rows, keep their default text.
    ''' </summary>
    Private Sub GVSta_CustomDrawRowIndicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GVSta.CustomDrawRowIndicator
        If e.RowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            e.Handled = True

            e.Painter.DrawObject(e.Info)

            Dim brushRect As Rectangle = e.Bounds
            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(br, brushRect)
            End Using
            brushRect.Height -= 1
            brushRect.Width -= 1
            e.Cache.DrawRectangle(Pens.Red, brushRect)

        End If

        If e.RowHandle >= 0 Then
            e.Info.DisplayText = (e.RowHandle + 1).ToString
        End If

    End Sub

End Class
