' Members of RMNarudzbeKupacaForm that its other pieces use but none declares.

Partial Public Class RMNarudzbeKupacaForm

    Public Delegate Sub ToDoDelegat()

    ''' <summary>The combo loading run through BeginInvoke (PopulateComboBoxova).</summary>
    Private Delegate Sub ComboDelegat()

    ''' <summary>
    ''' Fills the line editors for an item from its card (myArtikalStruktura), the discount policy and
    ''' the partner's tender lines (dtTenderi), as FaktureForm does; only with bKompletIzmjene.
    ''' </summary>
    Private Sub PostaviStvariZaArtikal(ByVal Sifra As String, ByVal bKompletIzmjene As Boolean)
        Dim popust As classPolitike.classPopust
        Dim bUgovorneCijene As Boolean = False
        Dim iTender As Integer = -1

        If dtTenderi.Rows.Count > 0 Then
            For iTender = 0 To (dtTenderi.Rows.Count - 1)
                If CStr(dtTenderi.Rows(iTender)("UGS_SIFRA")).ToLower = Sifra.ToLower Then
                    bUgovorneCijene = True
                    Exit For
                End If
            Next
        End If

        If bKompletIzmjene = True Then
            Me.txtDodatniOpis.EditValue = myArtikalStruktura.DodatniOpisStavke
            _NC = FMDec(myArtikalStruktura.NC, gNC)
            Me.txtTarifa.Text = myArtikalStruktura.Tarifa
            Me.txtPorezPos.EditValue = myArtikalStruktura.PorezPos
            Dim datum As Date
            datum = CStr(FMDT(CDate(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_DATDOK)), DateFormat.ShortDate)) & " " & Hour(Now) & ":" & Minute(Now) & ":" & Second(Now)
            popust = New classPolitike.classPopust(Me.GVZag.GetFocusedRowCellValue(Me.colRMZ_PARTNER), Sifra, datum, NullToPrazno(Me.GVZag.GetFocusedRowCellValue(Me.colP_TIPPARTNERA)), myArtikalStruktura.Proizvodjac, myArtikalStruktura.Marka, myArtikalStruktura.GrupaID.ToString, myArtikalStruktura.Rang, 0, _vrstaSkladista, _Konto, myArtikalStruktura.NC, myArtikalStruktura.VPC, myArtikalStruktura.MPC)

            Me.txtPopustOpis.EditValue = popust.NazivDisplay
            Me.txtPopustOpis.Tag = popust.NazivBaza
            Me.txtPopustracunica.Text = popust.PopustDisplay
            Me.txtPopustracunica.Tag = popust.PopustBaza
            Me.cePopustPos.EditValue = FMDec(popust.PopustUkupno, 2)
            popust.Dispose()

            If bUgovorneCijene Then
                Me.ceVPC.EditValue = FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_UGOVORENAVPC")), gZ)
                Me.ceMPC.EditValue = FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_UGOVORENAMPC")), 2)
                If dtTenderi.Rows(iTender).Item("UGS_TIPPOPUSTA") = 0 Then
                    Me.cePopustPos.EditValue = FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_POPUSTPOS_IZNOS")), 2)
                    Me.cePopust.EditValue = FMDec((FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_UGOVORENAVPC")), gZ) * FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_POPUSTPOS_IZNOS")), gZ)) / 100, gZ)
                ElseIf dtTenderi.Rows(iTender).Item("UGS_TIPPOPUSTA") = 1 Then
                    If FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_UGOVORENAMPC")), gZ) = 0 Then
                        Me.cePopustPos.EditValue = FMDec(0, gZ)
                        Me.cePopust.EditValue = FMDec(0, gZ)
                    Else
                        Me.cePopustPos.EditValue = FMDec((FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_POPUSTPOS_IZNOS")), gZ) / FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_UGOVORENAMPC")), gZ) * 100), 2)
                        Me.cePopust.EditValue = FMDec(CDec(dtTenderi.Rows(iTender).Item("UGS_POPUSTPOS_IZNOS")), gZ)
                    End If
                End If
                Me.txtPopustOpis.Text = "Tender"
                Me.txtPopustracunica.Text = CStr(Me.cePopustPos.EditValue)
            Else
                Me.ceVPC.EditValue = myArtikalStruktura.VPC
                Me.ceMPC.EditValue = FMDec(myArtikalStruktura.MPC, 2)
                If CDec(Me.ceMPC.EditValue) < 0 Then
                    Me.ceMPC.EditValue = FMDec(0, 2)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recalculates the line from the edited control (sender) through classRMSta.PreracunFaktSta,
    ''' as FaktureForm does; the order keeps NC and margin in _NC, _Marza and _MarzaPos.
    ''' </summary>
    Private Sub PreracunStavki(ByVal sender As Object)
        With clSta
            .P03_RMS_SIFRA = CStr(Me.txtSifra.EditValue)
            .P05_RMS_IZLAZ = CDec(Me.ceKolicina.EditValue)
            .P09_RMS_NC = _NC
            .F10_RMS_MARZAPOS = _MarzaPos
            .P10_RMS_MARZA = _Marza
            .P11_RMS_VPC = CDec(Me.ceVPC.EditValue)
            .P12_RMS_MPC = CDec(Me.ceMPC.EditValue)
            .P13_RMS_POPUSTPOS = CDec(Me.cePopustPos.EditValue)
            .P14_RMS_POPUSTV = CDec(Me.cePopust.EditValue)
            .P18_RMS_POREZPOS = CDec(NullToNesto(Me.txtPorezPos.EditValue, "17"))

            Dim tmpIzlaznaCijenaVPC As Decimal = 0
            Dim tmpIzlaznaCijenaMPC As Decimal = 0
            If sender.name = "ceVPCPopust" Then
                tmpIzlaznaCijenaVPC = Me.ceVPCPopust.EditValue
            End If

            .PreracunFaktSta(sender.Name, _vrstaSkladista, tmpIzlaznaCijenaVPC, tmpIzlaznaCijenaMPC)

            _MarzaPos = .F10_RMS_MARZAPOS
            _Marza = .P10_RMS_MARZA
            Me.ceVPC.EditValue = .P11_RMS_VPC
            Me.ceVPCPopust.EditValue = tmpIzlaznaCijenaVPC
            Me.ceMPC.EditValue = .P12_RMS_MPC
            Me.ceMPCPopust.EditValue = tmpIzlaznaCijenaMPC
            Me.cePopustPos.EditValue = .P13_RMS_POPUSTPOS
            Me.cePopust.EditValue = .P14_RMS_POPUSTV
            Me.txtPorez.EditValue = FMDec(.P19_RMS_POREZ, 2)
            Me.txtPorez.Tag = FormatNumber(.P19_RMS_POREZ, 10)
            Me.txtPorez.Properties.AccessibleDescription = FormatNumber(.P28_RMS_IZLAZPOREZV, 2)
            Me.ceIznosBez.EditValue = .P27_RMS_IZLAZVPV
            Me.ceIznosSa.EditValue = .P29_RMS_IZLAZMPV
        End With
    End Sub

    ''' <summary>Stock of the item per warehouse into GCSkladista, read on a thread as PrijenosniceForm does.</summary>
    Private Sub PopulateStanjaArtiklaPoSkladistima(ByVal ZaSifru As String)
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If myArtikalStruktura.Vrsta = "347" Then
                GCSkladista.DataSource = Nothing
                Exit Sub
            End If
            Dim sta As New classRMSta(Me, "StanjaPoSkladistima", Name)
            stanjeArtiklaThread = New System.Threading.Thread(Sub() sta.GetStanjaPoSkladistima(ZaSifru))
            stanjeArtiklaThread.IsBackground = True
            stanjeArtiklaThread.Name = "StanjeArtikla"
            stanjeArtiklaThread.Start()
        End If
    End Sub

    ''' <summary>Sets the grid's source, so it has to run on the UI thread.</summary>
    Friend Sub PopulateStanjaArtiklaCallBack(ByVal xDT As DataTable, ByVal msg As String)
        If Not String.IsNullOrEmpty(msg) Then
            WarningMessage(msg)
            Exit Sub
        End If
        GCSkladista.DataSource = xDT
    End Sub

    ''' <summary>
    ''' Loads the suppliers' price lists once ("%" = all) on a thread, as NarudzbeDobavForm and
    ''' EvidencijaSerBrForm do; the table comes back through PopulateGridCjenovnikaDobavljacaCallback.
    ''' </summary>
    Private Sub PopulateGridCjenovnikaDobavljaca(ByVal SamoZaDobavljaca As String)
        If puniCjenovnikDobavljacaDT Is Nothing Then
            ProgresStanjaCjen.Visible = True
            SetHourGlass(True)
            Dim tmp As New classCjenovnik(Me, "CjenovnikDobavljaca", Me.Name, 0)
            dobavGridThred = New Threading.Thread(Sub() tmp.PopulateGridCjenDobav(SamoZaDobavljaca))
            dobavGridThred.IsBackground = True
            dobavGridThred.Name = "CjenovnikDobavljaca"
            dobavGridThred.Start()
        End If
    End Sub

    Friend Sub PopulateGridCjenovnikaDobavljacaCallback(ByVal myDT As DataTable, ByVal sMsg As String)
        If puniCjenovnikDobavljacaDT Is Nothing AndAlso sMsg = "%" Then
            puniCjenovnikDobavljacaDT = myDT
            puniCjenovnikDobavljacaDT.PrimaryKey = New DataColumn() {puniCjenovnikDobavljacaDT.Columns("CD_ID")}
        End If
        ProgresStanjaCjen.Visible = False
        SetHourGlass(False)
    End Sub

    ''' <summary>The order statuses (nizStatusa) into cboStatus.</summary>
    Private Sub PopulateCboStatusi()
        For Each st As String In nizStatusa
            cboStatus.Properties.Items.Add(st)
        Next
    End Sub

    ''' <summary>
    ''' The payment methods as "ID.Name" items; SnimiZaglavlje and LoadZaglavlje read the number
    ''' before the dot as RMZ_POS_STOL.
    ''' </summary>
    Private Sub PopulateCboNacinPlacanja()
        Dim dt As DataTable = classNaciniPlacanja.PopulateRepositoryLookUpNacinPlacanja()
        If dt Is Nothing Then Exit Sub
        For Each dr As DataRow In dt.Rows
            cboNacinPlacanja.Properties.Items.Add(CStr(dr("VM")) & "." & CStr(dr("DM")))
        Next
    End Sub

    ''' <summary>
    ''' The focused order in the order report RMNarudzbe; Slovo is its barcode mode ("3" adds each
    ''' item's first barcode). isDirect prints at once, otherwise a preview opens.
    ''' </summary>
    Private Sub Printaj(ByVal isDirect As Boolean, ByVal Slovo As String)
        If GVZag.FocusedRowHandle < 0 OrElse GVSta.RowCount = 0 Then Exit Sub
        Dim rpt As New RMNarudzbe("", LR(78), CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), ParBarKod:=Slovo)
        Dim tool As New DevExpress.XtraReports.UI.ReportPrintTool(rpt, False)
        If isDirect Then
            tool.Print()
        Else
            tool.ShowRibbonPreview()
        End If
    End Sub

    ''' <summary>
    ''' The warehouse order (RMNalogSkladistu, from the order) of the focused order, previewed;
    ''' Vrsta 2 adds the lines' additional description (the second button's caption, LR(634)).
    ''' </summary>
    Private Sub PrintajPrateceDokumente(ByVal Vrsta As Short)
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        Dim dodatni As String = If(Vrsta = 2, "1", "0")
        Dim rpt As New RMNalogSkladistu(LR(2030), CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), dodatni, "0", "0", "0", "dbo.tblRMSta.RMS_ID ASC", False, True, _Konto)
        Dim tool As New DevExpress.XtraReports.UI.ReportPrintTool(rpt, False)
        tool.ShowRibbonPreview()
    End Sub

    ''' <summary>
    ''' Progress of NarudzbeKupacaImportExcel, on the UI thread: INIT shows the bar sized to the
    ''' rows, PROGRES moves it, END and ENDSAGRESKOM hide it and reload the lines; the missing codes
    ''' or the error come in dodatnaPoruka.
    ''' </summary>
    Friend Sub ExcelProgesCallback(ByVal trenutno As Integer, ByVal Ukupno As Integer, ByVal msg As String, ByVal dodatnaPoruka As String)
        Select Case msg
            Case "INIT"
                ProgreSS.Properties.Maximum = Ukupno
                ProgreSS.EditValue = 0
                ProgreSS.Visible = True
            Case "PROGRES"
                ProgreSS.EditValue = trenutno
            Case Else
                ProgreSS.Visible = False
                If msg = "ENDSAGRESKOM" Then MyNotePad(dodatnaPoruka)
                PopulateGridStavke(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)))
        End Select
    End Sub

    ''' <summary>
    ''' Quick line entry (bckBrziUnos): as NarudzbeDobavForm's receipt-style entry does, Tab then
    ''' skips the quantity, the prices and the additional description, so lines go in code after
    ''' code; off, they are visited again. The check item follows the state.
    ''' </summary>
    Private Sub PodesiBrziUnosStavki()
        bckBrziUnos.Checked = brziUnosStavki
        ceKolicina.TabStop = Not brziUnosStavki
        ceVPC.TabStop = Not brziUnosStavki
        ceMPC.TabStop = Not brziUnosStavki
        txtDodatniOpis.TabStop = Not brziUnosStavki
    End Sub

    ''' <summary>A pro-forma (VD 3x) from the focused order, through KreirajIzNarudzbe.</summary>
    Private Sub KreirajPredracun()
        KreirajIzNarudzbe(30)
    End Sub

    ''' <summary>An invoice (VD 2x) from the focused order, through KreirajIzNarudzbe.</summary>
    Private Sub KreirajFakturu()
        KreirajIzNarudzbe(20)
    End Sub

    ''' <summary>A transfer (VD 5x) from the focused order, through KreirajIzNarudzbe.</summary>
    Private Sub KreirajPrijenosnicu()
        KreirajIzNarudzbe(50)
    End Sub

    ''' <summary>
    ''' Makes a new document from the focused order (reads its header row and the line grid; writes
    ''' nothing on the screen): FaktServis_SnimanjeNoveFakture gets the header as tblRMZag with
    ''' RMZ_VD set to the new kind (the tens of Desetica plus the warehouse kind, as VrsteDokumenata
    ''' numbers them: 21/31/51 wholesale, 22/32/52 retail, 23/33/53 production) and the lines as
    ''' tblRMSta, with izNarudzbeJe; the service's message is shown.
    ''' </summary>
    Private Sub KreirajIzNarudzbe(ByVal Desetica As Short)
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        If trenutnoPravo < 2 Then
            WarningMessage(LR(2179, -1))
            Exit Sub
        End If
        Dim zag As DataRow = GVZag.GetFocusedDataRow()
        Dim sta As DataTable = TryCast(GCSta.DataSource, DataTable)
        If zag Is Nothing OrElse sta Is Nothing OrElse sta.Rows.Count = 0 Then Exit Sub

        Dim xDS As New DataSet
        Dim tZag As DataTable = zag.Table.Clone
        tZag.TableName = "tblRMZag"
        tZag.ImportRow(zag)
        tZag.Rows(0)("RMZ_VD") = CShort(Desetica + CShort(_vrstaSkladista))
        xDS.Tables.Add(tZag)
        Dim tSta As DataTable = sta.Copy
        tSta.TableName = "tblRMSta"
        xDS.Tables.Add(tSta)

        Dim sMsg As String = String.Empty
        SetHourGlass(True)
        Try
            Dim ws As New CloudRM.CloudRMClient
            ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            ws.ClientCredentials.UserName.Password = gAutoLoginPassword
            ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
            ws.FaktServis_SnimanjeNoveFakture(gFirmaGUID, xDS, isNew:=True, PostojeciID:=0, VrstaSkldista:=CShort(_vrstaSkladista),
                                              bSpojiKolicine:=False, izNarudzbeJe:=True, sMsg:=sMsg)
            ws.Close()
        Catch ex As System.Net.WebException
            SetHourGlass(False)
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            SetHourGlass(False)
            GlobalServiceMessage("FaktServis_SnimanjeNoveFakture", ex.ToString)
            Exit Sub
        End Try
        SetHourGlass(False)
        If Not String.IsNullOrEmpty(sMsg) Then MyNotePad(sMsg)
    End Sub

#Region "Handlers"
    ''' <summary>
    ''' Lines of the focused order from an Excel sheet (columns Sifra and Kol, optionally Cijena and
    ''' DODOPIS), read by RMUpitnaImportExcel and added by NarudzbeKupacaImportExcel on a background
    ''' thread that reports through ExcelProgesCallback.
    ''' </summary>
    Private Sub btnImportExcel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImportExcel.ItemClick
        If gOnlineOffLine <> OnlineOffLine.OnLine Then
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        Using frmImport As New RMUpitnaImportExcel With {.mySkladiste = _Konto, .myVS = _vrstaSkladista, .myZagID = GVZag.GetFocusedRowCellValue(colRMZ_ID),
                                                         .myKonvencija = "Kolone: Sifra, Kol    (Opcija: Cijena, DODOPIS)"}
            frmImport.CallBackExcel = AddressOf ImportExcelCallBack
            frmImport.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ImportExcelCallBack(ByVal DT As DataTable, ByVal Nacin As String)
        If DT Is Nothing OrElse DT.Rows.Count = 0 Then Exit Sub
        Dim uZagID As Integer = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        Dim datum As Date = CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK))
        Dim partner As String = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))
        Dim uvoz As New NarudzbeKupacaImportExcel(Me)
        Dim t As New Threading.Thread(Sub() uvoz.ImportExcelPodataka(uZagID, DT, _Konto, DT.Columns.Contains("Cijena"), DT.Columns.Contains("DODOPIS"), _vrstaSkladista, datum, partner)) With {.IsBackground = True, .Name = "ImportExcelNarudzbe"}
        t.Start()
    End Sub
#End Region

    ''' <summary>
    ''' The discount breakdown of the line (FakturePopustiForm, as FaktureSchedule opens it): the chosen
    ''' names and percentages go back into the line's discount fields and the line is recalculated.
    ''' </summary>
    Private Sub btnPopustOpis_Click(sender As Object, e As EventArgs) Handles btnPopustOpis.Click
        Using f As New FakturePopustiForm With {.myPopusti = txtPopustracunica.Tag, .myPopustiOpis = txtPopustOpis.Tag}
            f.SetPopustiCallBack = Sub(nazivi As String, popusti As String, ukupno As Decimal)
                                       txtPopustOpis.EditValue = classPolitike.BazaToDisplay_Naziv(nazivi) : txtPopustOpis.Tag = nazivi
                                       txtPopustracunica.EditValue = classPolitike.BazaToDisplay_Broj(popusti) : txtPopustracunica.Tag = popusti
                                       cePopustPos.EditValue = FMDec(ukupno, 2)
                                       PreracunStavki(cePopustPos)
                                   End Sub
            f.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Lines of the focused order from the items of its contract (NarudzbeOdUgovoraForm, as the supplier
    ''' orders open it, for a customer: myIsKupac 1); the lines are shown again when it is done.
    ''' </summary>
    Private Sub btnOdUgovora_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnOdUgovora.ItemClick
        If GVZag.FocusedRowHandle < 0 Then Exit Sub
        Dim ugovor As String = NullToPrazno(GVZag.GetFocusedRowCellValue(colRMZ_REAL_UGOVORID))
        If ugovor = "" OrElse ugovor = "0" Then Exit Sub
        Dim zag As Integer = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))
        Dim f As New NarudzbeOdUgovoraForm With {.myUgovorID = CInt(ugovor), .myZagID = zag, .myVD = CShort(_vrstaDokumenta), .myVS = CShort(_vrstaSkladista),
                                                 .mySkladID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)), .myIsKupac = 1, .MdiParent = MdiParent,
                                                 .myRepopulateCallback = Sub() PopulateGridStavke(zag)}
        f.Show()
    End Sub

    ''' <summary>
    ''' The stock grid's warehouse cell shows the warehouse's name as its hint, as RMArtikalInfoForm's
    ''' warehouse grid does; other cells keep no hint.
    ''' </summary>
    Private Sub ToolTipController1_GetActiveObjectInfo(sender As Object, e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController1.GetActiveObjectInfo
        If e.SelectedControl IsNot GCSkladista Then Exit Sub
        Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = GVSkladista.CalcHitInfo(e.ControlMousePosition)
        If Not hi.InRowCell OrElse hi.Column IsNot colSKLADISTE OrElse Not IsNumeric(CStr(GVSkladista.GetRowCellValue(hi.RowHandle, colSKLADISTE))) Then Exit Sub
        Using skl As New classSklad(CShort(GVSkladista.GetRowCellValue(hi.RowHandle, colSKLADISTE)))
            e.Info = New DevExpress.Utils.ToolTipControlInfo(New DevExpress.XtraGrid.Views.Base.CellToolTipInfo(hi.RowHandle, hi.Column, "cell"), skl.NazivSkladista)
        End Using
    End Sub

End Class
