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
