' Members of FaktureSchedule that its other pieces use but none declares.

Partial Public Class FaktureSchedule

    ''' <summary>
    ''' Loads the invoice templates of the warehouse for the chosen code at once, then binds and
    ''' focuses them as the background load does (UpdateGridZagThreadSafe).
    ''' </summary>
    Private Sub PopulateGridZaglavlja()
        SetHourGlass(True)
        dtZag = classSCHZag.PopulateGridZagSch(_Konto, NullToPrazno(cboSifra.EditValue))
        UpdateGridZagThreadSafe()
    End Sub

    ''' <summary>
    ''' The wholesale warehouses that the user has a right on, as FaktureForm binds them (the project's import of
    ''' classDocumentManager had given Load its document folders instead): the first is focused and its templates load.
    ''' </summary>
    Private Sub PopulateTLV()
        dtTLV = classSklad.PopulateSkladistaTLV(VrstaSkladista, True, -1)
        dvTLV = dtTLV.DefaultView
        dvTLV.Sort = "ID"
        TLV.DataSource = dvTLV
        TLV.ExpandAll()
        If TLV.AllNodesCount > 1 Then
            TLV.MoveNext()
            _Konto = CShort(TLV.FocusedNode.GetDisplayText(tlvSKL_ID))
            PostaviPravo(_Konto)
            PopulateGridZagPrekoKlase()
        End If
    End Sub

    ''' <summary>
    ''' The lines of one template, from the service operation PopulateGridSchSta, handed to
    ''' PopulateGridStaPrekoKlaseCallBack as the other loaders do.
    ''' </summary>
    Private Sub PopulateGridStavke(ByVal ZagID As Integer)
        SetHourGlass(True)
        Dim myDT As DataTable = Nothing
        Dim sMessage As String = String.Empty
        Dim c As New CloudRM4.CloudRM4Client
        c.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        c.ClientCredentials.UserName.Password = gAutoLoginPassword
        c.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM4"))
        Try
            myDT = c.PopulateGridSchSta(gFirmaGUID, ZagID, sMessage)
            c.Close()
        Catch ex As Exception
            c.Abort()
            GlobalServiceMessage("FaktureSchedule-PopulateGridStavke", ex.ToString)
        End Try
        If Not String.IsNullOrEmpty(sMessage) Then WarningMessage(sMessage)
        If myDT Is Nothing Then myDT = New DataTable
        PopulateGridStaPrekoKlaseCallBack(myDT, sMessage)
    End Sub

    ''' <summary>A template can always be added; changing one needs a header, changing a line needs a line.</summary>
    Private Sub ButtonsEnabled(ByVal myPozivalac As String)
        btnNovoZaglavlje.Enabled = True
        btnIzmjeniZaglavlje.Enabled = GVZag.RowCount > 0
        btnNovaStavka.Enabled = GVZag.RowCount > 0
        btnIzmjeniStavku.Enabled = GVSta.RowCount > 0
    End Sub

    ''' <summary>The title (kept in NaslovForme for the list print header) as the menu item that opens the screen: LR(75) and "Template".</summary>
    Private Sub Resursi()
        NaslovForme = LR(75, -1) & " Template"
        Me.Text = NaslovForme
    End Sub

#Region "Handlers"
    ''' <summary>The templates of the warehouse chosen in the tree, with that warehouse's rights.</summary>
    Private Sub TLV_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TLV.FocusedNodeChanged
        If isLoading OrElse TLV.FocusedNode Is Nothing Then Exit Sub
        _Konto = CShort(TLV.FocusedNode.GetDisplayText(tlvSKL_ID))
        PostaviPravo(_Konto)
        PopulateGridZagPrekoKlase()
    End Sub

    Private Sub GVZagGVSta_MouseDown(sender As Object, e As MouseEventArgs) Handles GVZag.MouseDown, GVSta.MouseDown
        FaktureForm.PokaziMenuKolona(CType(sender, DevExpress.XtraGrid.Views.Grid.GridView), e)
        ' A left press on the headers is where a drag of the invoice may start (GVZag_MouseMove), as on KalkulacijeForm.
        If sender Is GVZag AndAlso e.Button = MouseButtons.Left Then dragHitInfo = GVZag.CalcHitInfo(New Point(e.X, e.Y))
    End Sub

    ''' <summary>A header row dragged as on FaktureForm (FaktureForm.PrevuciZaglavlje).</summary>
    Private Sub GVZag_MouseMove(sender As Object, e As MouseEventArgs) Handles GVZag.MouseMove
        FaktureForm.PrevuciZaglavlje(GVZag, dragHitInfo, e)
    End Sub
#End Region

#Region "Unos predloska i stavki"
    ''' <summary>0 the template list, 1 the header panel, 2 the line panel; Escape cancels the open panel (FaktureForm's order).</summary>
    Private Sub LockBasicWindow(ByVal iNacin As Short)
        pnlZag.Visible = (iNacin = 1) : pnlSta.Visible = (iNacin = 2) : SCC.Enabled = (iNacin = 0)
        Me.CancelButton = New IButtonControl() {btnIzlaz, btnOtkaziZag, btnOtkaziSta}(iNacin)
        If iNacin = 1 Then pnlZag.BringToFront()
        If iNacin = 2 Then pnlSta.BringToFront()
    End Sub

    ''' <summary>
    ''' Empties the editors of a panel: numbers (CalcEdit, SpinEdit) to 0, other text and date editors
    ''' and the value labels (lbn...) to empty; pick lists, option boxes and check boxes keep their choice.
    ''' </summary>
    Private Shared Sub IsprazniEditore(ByVal kontejner As Control)
        For Each c As Control In kontejner.Controls
            If TypeOf c Is DevExpress.XtraEditors.LookUpEditBase OrElse TypeOf c Is DevExpress.XtraEditors.ComboBoxEdit Then Continue For
            If TypeOf c Is DevExpress.XtraEditors.CalcEdit OrElse TypeOf c Is DevExpress.XtraEditors.SpinEdit Then
                CType(c, DevExpress.XtraEditors.TextEdit).EditValue = 0D
            ElseIf TypeOf c Is DevExpress.XtraEditors.TextEdit Then
                CType(c, DevExpress.XtraEditors.TextEdit).EditValue = Nothing
            ElseIf TypeOf c Is DevExpress.XtraEditors.LabelControl AndAlso c.Name.StartsWith("lbn") Then
                c.Text = String.Empty
            Else
                IsprazniEditore(c)
            End If
        Next
    End Sub

    ''' <summary>
    ''' A new template of the chosen warehouse in the emptied header panel, under a temporary id and a
    ''' job of its own (jobID, which SnimiZaglavlje sends with the schedule); active from today, with the
    ''' firm's currency. SnimiZaglavlje checks the right and saves it.
    ''' </summary>
    Private Sub NovoZaglavlje()
        If Not btnNovoZaglavlje.Enabled OrElse _Konto <= 0 Then Exit Sub
        IsprazniEditore(pnlZag)
        txtDpoDani.Text = "0" : txtBrojIsporuke.Text = "0"
        deDatumOd.EditValue = Today : vrijemeIzvrsavanja.EditValue = Today
        LookUpValuta.EditValue = GetFirma.DomVal
        ceOmogucen.Checked = True
        isNew = True
        clZag = New classSCHZag
        zagid = NewInt()
        jobID = Guid.NewGuid
        myFazRowIndex = 0
        GVZag.ClearColumnsFilter()
        LockBasicWindow(1)
        txtKupac.Focus()
    End Sub

    ''' <summary>
    ''' A line of the focused template (new: emptied editors under a temporary id; else the focused line
    ''' through LoadStavku); from a button the line panel opens, as FaktureForm's line entry does.
    ''' </summary>
    Private Sub UnosStavke(ByVal nova As Boolean, ByVal pritisnutoJeDugme As Boolean)
        Dim dugme As Control = If(nova, btnNovaStavka, btnIzmjeniStavku)
        If (pritisnutoJeDugme AndAlso Not dugme.Enabled) OrElse GVZag.FocusedRowHandle < 0 Then Exit Sub
        If Not nova AndAlso GVSta.FocusedRowHandle < 0 Then Exit Sub
        zagid = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        IsprazniEditore(pnlSta)
        myBarKodMultiplikator = 1 : myBarKodPopust = 0
        txtPopustOpis.Tag = String.Empty : txtPopustRacunica.Tag = String.Empty
        isNew = nova
        If nova Then
            clSta = New classSCHSta
            staid = NewInt()
            myFasRowIndex = -1
        Else
            LoadStavku()
            PostaviStvariZaArtikal(txtSifra.EditValue, False)
            myFasRowIndex = GVSta.FocusedRowHandle
        End If
        If pritisnutoJeDugme Then LockBasicWindow(2)
        txtSifra.Focus()
    End Sub

    ''' <summary>
    ''' Saves the line (SnimiStavku, which sends it) and shows it in both line grids at once: its values
    ''' go to the row by the class's property names (P03_RMS_SIFRA to column RMS_SIFRA, as classSCHZag
    ''' reads them), a new line under its temporary id that SnimiStaEnd replaces. After a new line the
    ''' next one follows.
    ''' </summary>
    Private Sub SnimiStavkuIUpisi()
        If Not SnimiStavku() Then Exit Sub
        Sviraj("STAVKA")
        If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then Exit Sub
        Dim red As DataRow = If(isNew, dtSta.NewRow, GVSta.GetDataRow(myFasRowIndex))
        For Each p As System.Reflection.PropertyInfo In clSta.GetType.GetProperties
            Dim kolona As String = If(p.Name.Length > 4, p.Name.Substring(4), "")
            If Not dtSta.Columns.Contains(kolona) OrElse dtSta.Columns(kolona).ReadOnly Then Continue For
            Try
                red(kolona) = If(p.GetValue(clSta), DBNull.Value)
            Catch ex As ArgumentException
            End Try
        Next
        If isNew Then dtSta.Rows.Add(red)
        GCSta.RefreshDataSource() : GCSta2.RefreshDataSource()
        ButtonsEnabled("SnimiStavkuIUpisi")
        If isNew Then UnosStavke(True, False) Else LockBasicWindow(0)
    End Sub

    ''' <summary>A text of digits in the given layout (the schedule's yyyyMMdd and HHmmss) as a date.</summary>
    Private Shared Function IzRasporeda(ByVal tekst As String, ByVal oblik As String) As Date
        Return Date.ParseExact(tekst.PadLeft(oblik.Length, "0"c), oblik, Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' The template's saved schedule (classSCHZag.COL_JOB_SCHEDULER, the fields SnimiZaglavlje sends) back in
    ''' the recurrence editors: 4 daily, 8 weekly, 16 monthly by day, 32 monthly by weekday (through
    ''' PretvoriUWeekOfMonth and PretvoriUWeekDays); the start, the run time and the end ("99991231" none).
    ''' </summary>
    Private Sub PostaviPonavljanje(ByVal raspored As classSCHZag.subSchedule)
        ceOmogucen.Checked = (raspored.P0_Enabled <> 0)
        Select Case raspored.P1_freq_type
            Case 4
                rgPonavljanje.EditValue = 0
                DnevnoPonavljanje.RecurrenceInfo.Periodicity = raspored.P2_freq_interval
            Case 8
                rgPonavljanje.EditValue = 1
                SedmicnoPonavljanje.RecurrenceInfo.Periodicity = raspored.P6_freq_recurrence_factor
                SedmicnoPonavljanje.RecurrenceInfo.WeekDays = CType(raspored.P2_freq_interval, DevExpress.XtraScheduler.WeekDays)
            Case 16, 32
                rgPonavljanje.EditValue = 2
                With MjesecnoPonavljanje.RecurrenceInfo
                    .Periodicity = raspored.P6_freq_recurrence_factor
                    If raspored.P1_freq_type = 16 Then
                        .DayNumber = raspored.P2_freq_interval
                        .WeekOfMonth = DevExpress.XtraScheduler.WeekOfMonth.None
                    Else
                        .WeekOfMonth = PretvoriUWeekOfMonth(raspored.P5_freq_relative_interval)
                        .WeekDays = PretvoriUWeekDays(raspored.P2_freq_interval)
                    End If
                End With
        End Select
        deDatumOd.EditValue = IzRasporeda(raspored.P7_active_start_date, "yyyyMMdd")
        vrijemeIzvrsavanja.Time = IzRasporeda(raspored.P9_active_start_time, "HHmmss")
        ceBezKrajnjegDatuma.Checked = (raspored.P8_active_end_date = "99991231")
        ceKrajnjiDatum.Checked = Not ceBezKrajnjegDatuma.Checked
        If ceKrajnjiDatum.Checked Then deKrajnjiDatum.EditValue = IzRasporeda(raspored.P8_active_end_date, "yyyyMMdd")
    End Sub

    ''' <summary>
    ''' Reads the focused template into clZag and the header editors, the inverse of SnimiZaglavlje, with the
    ''' names of its partner, account, unit and driver, and its schedule and job (jobID) for the next save.
    ''' </summary>
    Private Sub LoadZaglavlje()
        zagid = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        myFazRowIndex = GVZag.FocusedRowHandle
        clZag = New classSCHZag(zagid)
        With clZag
            txtObrJed.Text = .P08_RMZ_OBRJED
            Dim oj As DataRow = classObrJed.GetObrJed(.P08_RMZ_OBRJED)
            lbnObrJed.Text = If(oj Is Nothing, "", NullToPrazno(oj("OJ_NAZIV")))
            If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
                ComboVrstaFakture.EditValue = .P10_RMZ_PodVD
                GLETenderi.EditValue = .P36_RMZ_REAL_UGOVORID
            Else
                GLETenderi.EditValue = .P10_RMZ_PodVD
            End If
            txtNapomena.Text = .P12_RMZ_NAPOMENA
            txtKupac.Text = .P13_RMZ_PARTNER
            lbnKupac.Text = classPartneri.GetPartnerNaziv(.P13_RMZ_PARTNER)
            txtKontoPar.Text = .P14_RMZ_KONTOPAR
            Using k As New classKonta(.P14_RMZ_KONTOPAR)
                lbnKontoPar.Text = k.NazivKonta
            End Using
            txtPrimalac.Text = .P15_RMZ_PRIMALAC
            txtPrimalacOpis.Text = .P16_RMZ_PRIMALACOPIS
            txtDpoDani.Text = CStr(.P17_RMZ_DPODANI)
            ceStatVrijednostIzvoza.EditValue = .P19_RMZ_STATVRIJEDNOST
            partnerKnjigaKIF = .P23_RMZ_PDVKNJIGA
            txtOtpremnica.Text = .P24_RMZ_DOKPRATECI
            deDatumOtpreme.EditValue = MinDatumToNothing(.P25_RMZ_DATDOKPRATECI)
            txtOznaka.Text = .P33_RMZ_POS_SIFRAOSIGURANJA
            LookUpValuta.EditValue = .P40_RMZ_VALUTA
            cboNacinIsporuke.SelectedIndex = .P42_RMZ_ISPORUKA_NACIN
            cboStatusIsporuke.SelectedIndex = .P43_RMZ_ISPORUKA_STATUS
            ceBesplatnaIsporuka.Checked = .P44_RMZ_ISPORUKA_BESPLATNA
            txtBrojIsporuke.Text = CStr(.P45_RMZ_ISPORUKA_BROJ)
            txtVozac.Text = .P47_RMZ_VOZAC
            lbnVozac.Text = classPartneri.GetPartnerNaziv(.P47_RMZ_VOZAC)
            txtNarudzba.Text = .P48_RMZ_NARUDZBA
            deDatumNarudzbe.EditValue = MinDatumToNothing(.P49_RMZ_DATNARUDZBE)
            ceOmogucen.Checked = (.P50_RMZ_AKTIVNO = 1)
            jobID = If(String.IsNullOrEmpty(.P54_RMZ_SCH_GUID), Guid.NewGuid, New Guid(.P54_RMZ_SCH_GUID))
            If .COL_JOB_SCHEDULER IsNot Nothing Then PostaviPonavljanje(.COL_JOB_SCHEDULER)
        End With
    End Sub

    ''' <summary>Opens the focused template's header for changes.</summary>
    Private Sub IzmjeniZaglavlje()
        If Not btnIzmjeniZaglavlje.Enabled OrElse GVZag.FocusedRowHandle < 0 Then Exit Sub
        SetHourGlass(True)
        IsprazniEditore(pnlZag)
        LoadZaglavlje()
        isNew = False
        LockBasicWindow(1)
        txtKupac.Focus()
        SetHourGlass(False)
    End Sub

    Private Sub btnIzmjeniZaglavlje_Click(sender As Object, e As EventArgs) Handles btnIzmjeniZaglavlje.Click
        IzmjeniZaglavlje()
    End Sub

    Private Sub GCZag_DoubleClick(sender As Object, e As EventArgs) Handles GCZag.DoubleClick
        If FaktureForm.KliknutRed(GVZag, GCZag) Then IzmjeniZaglavlje()
    End Sub

    Private Sub GVZag_KeyDown(sender As Object, e As KeyEventArgs) Handles GVZag.KeyDown
        If e.KeyCode = Keys.Enter Then IzmjeniZaglavlje()
    End Sub

    Private Sub btnNovoZaglavlje_Click(sender As Object, e As EventArgs) Handles btnNovoZaglavlje.Click
        NovoZaglavlje()
    End Sub

    Private Sub btnSnimiZag_Click(sender As Object, e As EventArgs) Handles btnSnimiZag.Click
        If Not SnimiZaglavlje() Then Exit Sub
        Sviraj("STAVKA")
        ButtonsEnabled("btnSnimiZag")
        LockBasicWindow(0)
    End Sub

    ''' <summary>Either panel's Otkazi leaves it unsaved.</summary>
    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkaziZag.Click, btnOtkaziSta.Click
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub

    Private Sub btnNovaIzmjeniStavku_Click(sender As Object, e As EventArgs) Handles btnNovaStavka.Click, btnIzmjeniStavku.Click
        UnosStavke(sender Is btnNovaStavka, True)
    End Sub

    Private Sub btnSnimiSta_Click(sender As Object, e As EventArgs) Handles btnSnimiSta.Click
        SnimiStavkuIUpisi()
    End Sub

    Private Sub GCSta_DoubleClick(sender As Object, e As EventArgs) Handles GCSta.DoubleClick
        If FaktureForm.KliknutRed(GVSta, GCSta) Then UnosStavke(False, True)
    End Sub

    Private Sub GVSta_KeyDown(sender As Object, e As KeyEventArgs) Handles GVSta.KeyDown
        If e.KeyCode = Keys.Enter Then UnosStavke(False, True)
    End Sub
#End Region

End Class
