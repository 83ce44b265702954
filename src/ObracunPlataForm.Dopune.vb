' Members of ObracunPlataForm that its other pieces use but none declares.

Partial Public Class ObracunPlataForm

    Public Delegate Sub ToDoDelegat()

    Private Sub OsvjeziToDo()
        If fToDo IsNot Nothing Then fToDo.PopulateList()
    End Sub

    ''' <summary>
    ''' 0 closes whichever service panel is open (payment date, allowances, posting, adding
    ''' employees, bases, XML import) and shows the main split view again; Esc follows it. 1 to 6 show one of them.
    ''' </summary>
    Private Sub LockSERVISWindow(iNacin As Short)
        Select Case iNacin
            Case 0
                GroupControlDatumIsplate.Visible = False
                GroupControlNaknade.Visible = False
                GroupControlFinNalog.Visible = False
                GCDodavanjeRadnika.Visible = False
                GroupControlOsnovice.Visible = False
                GroupControlImportXML.Visible = False
                scGlavni.Dock = DockStyle.Fill
                scGlavni.Visible = True
                Me.CancelButton = btnIzlaz
            Case Else
                ' 1 to 6 (comboOpcije's options) show that panel in place of the split view: the allowances' panel with the
                ' allowances to choose from, the employees' panel with the employees (partners of type 256) to check.
                Dim panel As DevExpress.XtraEditors.GroupControl = {GroupControlDatumIsplate, GroupControlNaknade, GroupControlFinNalog, GCDodavanjeRadnika, GroupControlOsnovice, GroupControlImportXML}(iNacin - 1)
                If panel Is GroupControlNaknade Then
                    LookUpNaknade.Properties.DataSource = classPlateSTA.PopulateLookup.Tables(1)
                    LookUpNaknade.Properties.ValueMember = "VM"
                    LookUpNaknade.Properties.DisplayMember = "DM"
                ElseIf panel Is GCDodavanjeRadnika Then
                    gcDodajRadnike.DataSource = New DataView(classPartneri.cachePartneri, "P_TIP = '256'", "P_NAZIV", DataViewRowState.CurrentRows)
                    If Not bPodesioSelektiranO Then selektiranO = New GridCheckMarkSelection(gvDodajRadnike, False)
                    bPodesioSelektiranO = True
                    selektiranO.ClearSelection()
                End If
                scGlavni.Visible = False
                panel.Visible = True
                panel.BringToFront()
        End Select
    End Sub

    ''' <summary>
    ''' The screen's options (comboOpcije, empty in the designer): payment date, allowances, ledger order, adding employees,
    ''' bases, XML import; choosing one shows its panel (LockSERVISWindow(index + 1)), and the choice is cleared again.
    ''' </summary>
    Private Sub PopulateComboOpcije()
        For Each opcija In {"Datum isplate", "Naknade svim radnicima", "Finansijski nalog", "Dodavanje radnika", "Osnovice svim radnicima", "Import XML"}
            comboOpcije.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(opcija, comboOpcije.Properties.Items.Count, -1))
        Next
    End Sub

    Private Sub comboOpcije_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboOpcije.SelectedIndexChanged
        If isLoading OrElse comboOpcije.SelectedIndex < 0 Then Exit Sub
        LockSERVISWindow(CShort(comboOpcije.SelectedIndex + 1))
        isLoading = True
        comboOpcije.SelectedIndex = -1
        isLoading = False
    End Sub

    ''' <summary>The payroll list, the lookups of the header panel (months, kinds of payment, bases) and the main view.</summary>
    Private Sub ObracunPlataForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        lookupPLZ_MJESEC.Properties.DataSource = classPlateZAG.GetMjeseci
        lookupPLZ_MJESEC.Properties.ValueMember = "ID"
        lookupPLZ_MJESEC.Properties.DisplayMember = "Tip"
        lookupPLZ_MJESEC.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Tip", "Tip", 100))
        For Each VrstaIsplate As String In nizVrstaIsplata
            cboVrstaIsplate.Properties.Items.Add(VrstaIsplate)
        Next VrstaIsplate
        PopulateLookUpOsnovica()
        PopulateComboOpcije()
        gcObracuni.DataSource = classPlateZAG.PopulateGridZag(myPRIKAZ)
        LockSERVISWindow(0)
        LockBasicWindow(0)
        isLoading = False
    End Sub

    ''' <summary>The employees' lines of one payroll (header PLZ_ID).</summary>
    Private Sub PopulateGridStavke(ByVal zaZagID As Integer)
        GCSta.DataSource = classPlateSTA.PopulateGrid(zaZagID)
    End Sub

    ''' <summary>Runs one payroll operation on SolreRel (Poziv returns the service's message); False when it fails or answers with a message.</summary>
    Private Shared Function Servis(ByVal Poziv As Func(Of SolreRel.SolreRelClient, String), ByVal Opis As String) As Boolean
        Return Pozovi(Prijavi(New SolreRel.SolreRelClient, "SolreRel"), Poziv, Opis)
    End Function

    ''' <summary>The id of the focused payroll header.</summary>
    Private Function FokusiraniZagID() As Integer
        Return CInt(GVObracuni.GetFocusedRowCellValue(colPLZ_IDzag))
    End Function

    ''' <summary>Stores the payment date of the focused payroll (SolreRel AzurirajDatumIsplate) and shows it in the header row.</summary>
    Private Function SnimiDatumIsplate() As Boolean
        If GVObracuni.FocusedRowHandle < 0 OrElse deDatumIsplate.EditValue Is Nothing Then Return False
        Dim zag As String = CStr(FokusiraniZagID())
        Dim datum As Date = CDate(deDatumIsplate.EditValue)
        Dim ok As Boolean = Servis(Function(ws)
                                       Dim poruka As String = String.Empty
                                       ws.AzurirajDatumIsplate(gFirmaGUID, zag, datum, poruka)
                                       Return poruka
                                   End Function, "ObracunPlataForm-SnimiDatumIsplate")
        If ok Then GVObracuni.SetFocusedRowCellValue(colPLZ_DATUMISPLATE, datum)
        Return ok
    End Function

    ''' <summary>Gives every employee of the focused payroll the chosen allowance, its amount and kind (rgNaknadeVrste).</summary>
    Private Function DodajNaknadeSvimRadnicima() As Boolean
        If GVObracuni.FocusedRowHandle < 0 OrElse LookUpNaknade.EditValue Is Nothing Then Return False
        Return classPlateDodaci.DodajNaknaduSvimRadnicima(FokusiraniZagID(), CShort(LookUpNaknade.EditValue), LookUpNaknade.Text, NullToNula(ceIznosNaknade.EditValue), CShort(rgNaknadeVrste.EditValue))
    End Function

    ''' <summary>
    ''' The textile-industry recalculation of the focused payroll (SolreRel TekstilniPreracun) on the
    ''' base entered in the allowance panel, for the chosen cost unit.
    ''' </summary>
    Private Function PreracunUTekstilnojIndustriji() As Boolean
        If GVObracuni.FocusedRowHandle < 0 Then Return False
        Dim zag As Integer = FokusiraniZagID()
        Dim osnovica As Decimal = NullToNula(ceIznosNaknade.EditValue)
        Dim obrJed As String = NullToPrazno(LookUpObrJed.EditValue)
        Return Servis(Function(ws) ws.TekstilniPreracun(gFirmaGUID, zag, osnovica, obrJed), "ObracunPlataForm-TekstilniPreracun")
    End Function

    ''' <summary>Adds the employees checked in the list (their P_SIFRA, joined by commas) to the focused payroll for its year.</summary>
    Private Function DodajRadnike() As Boolean
        If GVObracuni.FocusedRowHandle < 0 OrElse selektiranO Is Nothing Then Return False
        Dim radnici As New List(Of String)
        For i As Integer = 0 To selektiranO.SelectedCount - 1
            radnici.Add(NullToPrazno(CType(selektiranO.GetSelectedRow(i), DataRowView)("P_SIFRA")))
        Next
        If radnici.Count = 0 Then Return False
        Return classPlateSTA.DodajRadnikeServis(FokusiraniZagID(), String.Join(",", radnici), CShort(GVObracuni.GetFocusedRowCellValue(colPLZ_GODINA)))
    End Function

    ''' <summary>Gives every employee of the focused payroll the chosen base (its kind, amount and the base's own settings from the lookup).</summary>
    Private Function DodajOsnoviceSvimRadnicima() As Boolean
        If GVObracuni.FocusedRowHandle < 0 OrElse LookUpOsnovice.EditValue Is Nothing Then Return False
        Return classPlateDodaci.DodajOsnovicuSvimRadnicima(FokusiraniZagID(), CShort(LookUpOsnovice.EditValue), LookUpOsnovice.Text, NullToNula(ceIznosOsnovice.EditValue), CShort(rgOsnoviceVrste.EditValue),
                                                          CShort(NullToNula(LookUpOsnovice.GetColumnValue("PLOS_MINULI"))), CShort(NullToNula(LookUpOsnovice.GetColumnValue("PLOS_STIM"))),
                                                          CShort(NullToNula(LookUpOsnovice.GetColumnValue("PLOS_VRSTA"))), CShort(NullToNula(LookUpOsnovice.GetColumnValue("PLOS_TIP"))),
                                                          NullToNula(LookUpOsnovice.GetColumnValue("PLOS_STOPA")), CShort(GVObracuni.GetFocusedRowCellValue(colPLZ_GODINA)))
    End Function

    ''' <summary>
    ''' Posts the focused payroll to the general ledger on the order date (SolreRel KnjiziPlatu, per
    ''' employee when chkPoRadiku is checked; with the cost split of myDTPosto when one is set).
    ''' </summary>
    Private Function KreirajFinNalog() As Boolean
        If GVObracuni.FocusedRowHandle < 0 OrElse deDatumNaloga.EditValue Is Nothing Then Return False
        Dim zag As String = CStr(FokusiraniZagID())
        Dim datum As Date = CDate(deDatumNaloga.EditValue)
        Dim poRadniku As Short = If(chkPoRadiku.Checked, 1S, 0S)
        Dim dsPosto As DataSet = Nothing
        If myDTPosto IsNot Nothing Then
            dsPosto = New DataSet
            dsPosto.Tables.Add(myDTPosto.Copy)
        End If
        Return Servis(Function(ws)
                          Dim poruka As String = String.Empty
                          If dsPosto Is Nothing Then
                              ws.KnjiziPlatu(gFirmaGUID, zag, datum, poRadniku, poruka)
                          Else
                              ws.KnjiziPlatu_Sa_Rasporedom(gFirmaGUID, zag, datum, poRadniku, dsPosto, poruka)
                          End If
                          Return poruka
                      End Function, "ObracunPlataForm-KreirajFinNalog")
    End Function

    ''' <summary>
    ''' Saves the header in the editor (SolreRel SnimiObracun, one row of the PLZ_ columns as
    ''' classPlateZAG reads them): a full recalculation when the header is new or one of the rates
    ''' kept in the editors' Tag changed; only the header when chkSnimiSamoZaglavlje is checked. The
    ''' list of payrolls is then reloaded with the new header focused.
    ''' </summary>
    Private Function SnimiZaglavlje() As Boolean
        If lookupPLZ_MJESEC.EditValue Is Nothing OrElse Not IsNumeric(txtPLZ_GODINA.Text) Then
            WarningMessage(LR(176, -1))
            Return False
        End If
        Dim dt As New DataTable("tblPlaZag")
        Dim red As DataRow = dt.NewRow
        Dim polja As New Dictionary(Of String, Object) From {
            {"PLZ_ID", zagID}, {"PLZ_MJESEC", lookupPLZ_MJESEC.EditValue}, {"PLZ_GODINA", CShort(txtPLZ_GODINA.Text)}, {"PLZ_DIO", cePLZ_DIO.EditValue},
            {"PLZ_FOND", cePLZ_FOND.EditValue}, {"PLZ_OSNOV", cePLZ_OSNOV.EditValue}, {"PLZ_ZDRR_POSTO", cePLZ_ZDRR_POSTO.EditValue}, {"PLZ_ZDRF_POSTO", cePLZ_ZDRF_POSTO.EditValue},
            {"PLZ_PIOR_POSTO", cePLZ_PIOR_POSTO.EditValue}, {"PLZ_PIOF_POSTO", cePLZ_PIOF_POSTO.EditValue}, {"PLZ_NEZR_POSTO", cePLZ_NEZR_POSTO.EditValue}, {"PLZ_NEZF_POSTO", cePLZ_NEZF_POSTO.EditValue},
            {"PLZ_POREZ_POSTO", cePLZ_POREZ_POSTO.EditValue}, {"PLZ_POREZN_POSTO", cePLZ_POREZN_POSTO.EditValue}, {"PLZ_POREZV_POSTO", cePLZ_POREZV_POSTO.EditValue},
            {"PLZ_LICNI_ODBITAK", cePLZ_LICNI_ODBITAK.EditValue}, {"PLZ_ENTITET", rgEntiteti.EditValue}, {"PLZ_DJER_POSTO", cePLZ_DJER_POSTO.EditValue},
            {"PLZ_DATUMISPLATE", If(IsDate(txtPLZ_DATUMISPLATE.Text), CObj(CDate(txtPLZ_DATUMISPLATE.Text)), DBNull.Value)}, {"PLZ_VrstaIsplate", cboVrstaIsplate.SelectedIndex + 1},
            {"PLZ_INVAL_IZNOS", cePLZ_INVAL_IZNOS.EditValue}, {"PLZ_KOM_IZNOS", cePLZ_KOM_IZNOS.EditValue}, {"PLZ_KOM_IZNOS2", cePLZ_KOM_IZNOS2.EditValue},
            {"PLZ_DOBIT", cePLZ_DOBIT.EditValue}, {"PLZ_TURISTICKE", cePLZ_TURISTICKE.EditValue}, {"PLZ_SUME", cePLZ_SUME.EditValue}}
        For Each p As KeyValuePair(Of String, Object) In polja
            dt.Columns.Add(p.Key, If(p.Value Is Nothing OrElse IsDBNull(p.Value), GetType(Date), p.Value.GetType))
            red(p.Key) = If(p.Value, DBNull.Value)
        Next
        dt.Rows.Add(red)
        Dim ds As New DataSet("tblPlaZag")
        ds.Tables.Add(dt)

        Dim puniPreracun As Boolean = isNew
        For Each ce As Object In New Object() {cePLZ_FOND, cePLZ_OSNOV, cePLZ_ZDRR_POSTO, cePLZ_PIOR_POSTO, cePLZ_NEZR_POSTO, cePLZ_POREZ_POSTO, cePLZ_DJER_POSTO, cePLZ_LICNI_ODBITAK}
            If NullToNula(ce.Properties.Tag) <> NullToNula(ce.EditValue) Then puniPreracun = True
        Next
        Dim samoZaglavlje As Boolean = chkSnimiSamoZaglavlje.Checked
        Dim godina As Short = CShort(txtPLZ_GODINA.Text)
        Dim noviID As Integer = zagID
        If Not Servis(Function(ws)
                          Dim poruka As String = String.Empty
                          noviID = ws.SnimiObracun(gFirmaGUID, ds, isNew, puniPreracun, samoZaglavlje, godina, poruka)
                          Return poruka
                      End Function, "ObracunPlataForm-SnimiZaglavlje") Then Return False

        zagID = noviID
        gcObracuni.DataSource = classPlateZAG.PopulateGridZag(myPRIKAZ)
        GVObracuni.FocusedRowHandle = GVObracuni.LocateByValue(0, colPLZ_IDzag, zagID)
        Return True
    End Function

    ''' <summary>The employees' lines of the payroll, as the list shows them (PrintableComponentLink1 on GCSta).</summary>
    Private Sub PRINTAJ()
        PrintajLink(PrintableComponentLink1, LookAndFeel)
    End Sub

    ''' <summary>
    ''' The line editor saved a line: its row in the list takes the saved values (the columns both
    ''' share); a line the list does not hold reloads the list.
    ''' </summary>
    Private Sub UpdateStavkeCallBack(ByVal idStavke As Integer, ByVal rowStavke As DataRow)
        Dim dt As DataTable = TryCast(GCSta.DataSource, DataTable)
        Dim red As DataRow = Nothing
        If dt IsNot Nothing AndAlso dt.Columns.Contains("PLS_ID") Then red = dt.Select("PLS_ID = " & idStavke).FirstOrDefault
        If red Is Nothing OrElse rowStavke Is Nothing Then
            PopulateGridStavke(FokusiraniZagID())
            Exit Sub
        End If
        For Each c As DataColumn In rowStavke.Table.Columns
            If dt.Columns.Contains(c.ColumnName) AndAlso Not dt.Columns(c.ColumnName).ReadOnly Then red(c.ColumnName) = rowStavke(c)
        Next
        dt.AcceptChanges()
    End Sub

    ''' <summary>"neObradjeno" (0) or "sVi" (1): which payrolls the list shows (classPlateZAG.PopulateGridZag's filter).</summary>
    Private Sub rgChecks_EditValueChanged(sender As Object, e As EventArgs) Handles rgChecks.EditValueChanged
        myPRIKAZ = CShort(rgChecks.EditValue)
        gcObracuni.DataSource = classPlateZAG.PopulateGridZag(myPRIKAZ)
    End Sub

    ''' <summary>Choosing the entity resets the header editor for it (NovoZaglavlje relies on this when it switches back to FBiH).</summary>
    Private Sub rgEntiteti_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgEntiteti.SelectedIndexChanged
        ClearZaglavlje(rgEntiteti.SelectedIndex = 0)
    End Sub

    ''' <summary>The levy calculator for the header's period; its amount goes into cePLZ_INVAL_IZNOS.</summary>
    Private Sub lblPLZ_INVAL_IZNOS_Click(sender As Object, e As EventArgs) Handles lblPLZ_INVAL_IZNOS.Click
        Dim f As New ObracunPlataInvalidi With {.Owner = Me, .myGodina = CInt(NullToNula(txtPLZ_GODINA.EditValue)), .myMjesec = CInt(NullToNula(lookupPLZ_MJESEC.EditValue)),
                                               .myCallBack = Sub(iznos As Decimal) cePLZ_INVAL_IZNOS.EditValue = iznos}
        f.ShowDialog()
    End Sub

    ''' <summary>The XML file to import, picked like the screen's other import panels.</summary>
    Private Sub btnBrowseXML_Click(sender As Object, e As EventArgs) Handles btnBrowseXML.Click
        OpenFD.FileName = ""
        If OpenFD.ShowDialog() = Windows.Forms.DialogResult.OK Then txtImportXML.Text = OpenFD.FileName
    End Sub

    ''' <summary>A right-click on a column header of the lines opens the layout menu, as on the sibling screens.</summary>
    Private Sub GVSta_MouseDown(sender As Object, e As MouseEventArgs) Handles GVSta.MouseDown
        If e.Button <> MouseButtons.Right Then Return
        Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = GVSta.CalcHitInfo(New Point(e.X, e.Y))
        If hi.HitTest <> DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest.Column Then Return
        Dim meni As New GridViewGoreLijevoMenu(GVSta)
        meni.Init(hi)
        meni.Show(hi.HitPoint)
    End Sub

    ''' <summary>
    ''' Imports the chosen XML file into the lines of the focused payroll (SolreRel ImportXML; "sa
    ''' brisanjem" deletes its lines first) and shows the lines again.
    ''' </summary>
    Private Sub btnSnimiImportXML_Click(sender As Object, e As EventArgs) Handles btnSnimiImportXML.Click
        If GVObracuni.FocusedRowHandle < 0 OrElse Not IO.File.Exists(txtImportXML.Text) Then Return
        Dim ds As New DataSet
        ds.ReadXml(txtImportXML.Text)
        Dim zag As Integer = FokusiraniZagID()
        _saBrisanjem = CBool(rgIzborImportXML.EditValue)
        If Not Servis(Function(ws) ws.ImportXML(gFirmaGUID, zag, ds, _saBrisanjem), "ObracunPlataForm-ImportXML") Then Return
        Sviraj("STAVKA")
        PopulateGridStavke(zag)
        LockSERVISWindow(0)
    End Sub

End Class
