' Lets the user pick a source warehouse, loads its quantities to be distributed into the upper
' grid, and lets the user split each article's quantity across the other warehouses before sending
' the split to a service that creates transfer documents. PopulateGrid fills dtKalk from the
' service. InicijalizacijaGridStanja then builds dtStanja with one zeroed row per other warehouse
' and article, keyed on warehouse and article code. Focusing an article refreshes its stock
' figures and shows its rows in the lower grid, where typed PRENOS values are written back to
' dtStanja and checked against the article's RMS_ULAZ quantity. The isLoading flag is shared by
' the handlers to suppress reactions while grids and the lookup are being rebound.
Imports LineWin
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls

Public Class PomocniDokumentiRasporedPRI

    Private dtStanja As DataTable
    ''' <summary>
    ''' True while the form or grids are being rebound; the focus, cell-edit and lookup handlers do
    ''' nothing while it is set. It starts True so nothing reacts before Load finishes.
    ''' </summary>
    Private isLoading As Boolean = True
    Private dtKalk As DataTable
    Private dtRaspodjela As New DataTable("Raspodjela")
    ''' <summary>
    ''' PRENOS value a cell held when its editor opened; set in gvArtikalInfo_ShownEditor and
    ''' restored by gvArtikalInfo_CellValueChanged when a new value would over-allot the article.
    ''' </summary>
    Private decStaraVrijednost As Decimal = 0

    ''' <summary>
    ''' The lookup is filled while isLoading is True, so filling it does not trigger
    ''' LookUpSkladista_EditValueChanged; the grids stay empty until the user picks a warehouse.
    ''' </summary>
    Private Sub PomocniDokumentiRasporedPRI_Load(sender As Object, e As EventArgs) Handles Me.Load
        isLoading = True
        dtRaspodjela.Columns.Add("SKLADISTE", GetType(Int16))
        dtRaspodjela.Columns.Add("PRENOS", GetType(Decimal))
        dtRaspodjela.Columns.Add("SIFRA", GetType(String))
        Resursi()
        PopulateLookupSkladistaNa()
        lbnPreostalo.Text = FormatNumber(0, gK)
        isLoading = False
    End Sub

    ''' <summary>
    ''' Formats are set after InitializeComponent, so they replace designer settings; each numeric
    ''' column gets the standard "n" format with its precision taken from gK, gNC or gZ.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        colRMS_ULAZ.DisplayFormat.FormatString = "n" & gK
        colRASPOLOZIVO.DisplayFormat.FormatString = "n" & gK
        colSTANJE.DisplayFormat.FormatString = "n" & gK
        colPRENOS.DisplayFormat.FormatString = "n" & gK
        colRMS_ULAZ.DisplayFormat.FormatString = "n" & gK
        colRMS_NC.DisplayFormat.FormatString = "n" & gNC
        colRMS_VPC.DisplayFormat.FormatString = "n" & gZ
    End Sub

    Private Sub PomocniDokumentiRasporedPRI_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If dtRaspodjela IsNot Nothing Then
            dtRaspodjela.Dispose()
        End If
        If dtStanja IsNot Nothing Then
            dtStanja.Dispose()
        End If
        If dtKalk IsNot Nothing Then
            dtKalk.Dispose()
        End If
    End Sub

    Private Sub Resursi()

        Me.Text = LR(3161, -1)
        btnIzlaz.Text = LR(244, 0)
        btnSnimi.Text = "&Snimi i kreiraj prijenosnice"
        lblPreostalo.Text = LR(1884, -1)
        lblSkladiste.Text = LR(1040, -1)

        colRMS_SIFRA.Caption = LR(181, -1)
        colART_KATBR.Caption = LR(340, -1)
        colART_NAZIV.Caption = LR(1118, -1)
        colART_JM.Caption = LR(338, -1)
        colRMS_ULAZ.Caption = LR(929, -1)
        colRMS_NC.Caption = LR(1081, -1)
        colRMS_VPC.Caption = LR(1995, -1)
        colRMS_MPC.Caption = LR(1998, -1)
        colAGP_NAZIV.Caption = LR(341, -1)

        colSKLADISTE.Caption = LR(1040, -1)
        colSKLADISTENAZIV2.Caption = LR(1040, -1) & "/" & LR(1041, -1)
        colART_SIFRA.Caption = LR(181, -1)
        colSTANJE.Caption = LR(921, -1)
        colRASPOLOZIVO.Caption = LR(1500, -1)
        colPRENOS.Caption = LR(780, -1)

    End Sub

    ''' <summary>
    ''' Asks the service for the selected warehouse's quantities and binds the first returned table
    ''' to the upper grid. When offline, or when the call throws, ds has no tables and dtKalk keeps
    ''' whatever table it held before, so the grid shows that table again.
    ''' </summary>
    Private Sub PopulateGrid()
        Dim ds As New DataSet("Kalkulacija")
        Dim wsR As New CloudRMServisi4.CloudRMServisi4Client
        Dim BLPozvan As Boolean = False
        wsR.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wsR.ClientCredentials.UserName.Password = gAutoLoginPassword
        wsR.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Try
            If gOnlineOffLine = OnlineOffLine.OnLine Then
                ds = wsR.PomDok_RasporedKolicinaSaLagera(gFirmaGUID, CInt(LookUpSkladista.EditValue))
                wsR.Close()
            End If
            ' Set even when offline, so the Finally block aborts the client only when the call or
            ' Close threw.
            BLPozvan = True
            If ds.Tables.Count > 0 Then
                dtKalk = ds.Tables(0)
            End If
        Catch ex As Exception
            GlobalServiceMessage("PomocniDokumentiRasporedPRI_" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
        Finally
            If Not BLPozvan Then wsR.Abort()
        End Try
        If dtKalk IsNot Nothing Then
            GCSta.DataSource = dtKalk
        Else
            GCSta.DataSource = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Reacts only to user focus changes onto a data row, since negative handles are not data rows;
    ''' stock figures are refreshed before the comparison panel is redrawn so it shows current
    ''' values.
    ''' </summary>
    Private Sub GVSta_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVSta.FocusedRowChanged

        If Not isLoading AndAlso GVSta.FocusedRowHandle >= 0 Then
            PopulateGridStanja(GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
            PoredjenjeGridKolicina()
        End If

    End Sub

    ''' <summary>
    ''' Shows the dtStanja rows for the focused article in the lower grid and sets the remaining
    ''' label to RMS_ULAZ minus the PRENOS footer summary. isLoading is held so rebinding does not
    ''' fire the cell-edit handler. Example: RMS_ULAZ 100 and summary 30 gives 70 in the normal
    ''' colour; a summary of 120 gives -20 in red.
    ''' </summary>
    Private Sub PoredjenjeGridKolicina()
        isLoading = True
        If dtStanja IsNot Nothing Then
            If dtStanja.Rows.Count > 0 Then
                Dim dv As New DataView(dtStanja)
                dv.RowFilter = "ART_SIFRA='" & GVSta.GetFocusedRowCellValue(colRMS_SIFRA) & "'"
                GCArtikalInfo.DataSource = dv
                Dim VrijednostZadnjeg As Decimal = CDec(colPRENOS.SummaryItem.SummaryValue.ToString)
                lbnPreostalo.Text = FormatNumber((CDec(GVSta.GetFocusedRowCellValue(colRMS_ULAZ)) - VrijednostZadnjeg), gK)
                If CDec(GVSta.GetFocusedRowCellValue(colRMS_ULAZ)) < VrijednostZadnjeg Then
                    lbnPreostalo.ForeColor = Color.Red
                Else
                    lbnPreostalo.ForeColor = SystemColors.WindowText
                End If
            Else
                GCArtikalInfo.DataSource = Nothing
            End If
        Else
            GCArtikalInfo.DataSource = Nothing
        End If
        isLoading = False
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds dtStanja as every cached warehouse crossed with every upper-grid article, with all
    ''' figures zeroed, so PRENOS entries made for an earlier source warehouse are discarded.
    ''' Example: 4 warehouses and 10 articles give 40 rows; the 10 for the selected warehouse are
    ''' then deleted, leaving 30, so the source never appears as a target.
    ''' </summary>
    Private Sub InicijalizacijaGridStanja()

        If dtStanja IsNot Nothing Then
            dtStanja.Clear()
            dtStanja.Dispose()
        End If
        dtStanja = New DataTable("ArtikalInfo")

        dtStanja.Columns.Add("SKLADISTE", GetType(String))
        dtStanja.Columns.Add("SKLADISTENAZIV", GetType(String))
        dtStanja.Columns.Add("ART_SIFRA", GetType(String))
        dtStanja.Columns.Add("ART_NAZIV", GetType(String))
        dtStanja.Columns.Add("STANJE", GetType(Decimal))
        dtStanja.Columns.Add("REZERVACIJA", GetType(Decimal))
        dtStanja.Columns.Add("RASPOLOZIVO", GetType(Decimal))
        dtStanja.Columns.Add("PRENOS", GetType(Decimal))

        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim dRow As DataRow

        For i = 0 To classSklad.cacheSklad.Rows.Count - 1
            For j = 0 To GVSta.RowCount - 1
                dRow = dtStanja.NewRow
                dRow("SKLADISTE") = classSklad.cacheSklad.Rows(i)("SKL_ID")
                dRow("SKLADISTENAZIV") = classSklad.cacheSklad.Rows(i)("SKL_NAZIV")
                dRow("ART_SIFRA") = GVSta.GetRowCellValue(j, colRMS_SIFRA)
                dRow("ART_NAZIV") = GVSta.GetRowCellValue(j, colART_NAZIV)
                dRow("STANJE") = FMDec(0, gK)
                dRow("REZERVACIJA") = FMDec(0, gK)
                dRow("RASPOLOZIVO") = FMDec(0, gK)
                dRow("PRENOS") = FMDec(0, gK)
                dtStanja.Rows.Add(dRow)
            Next
        Next

        Dim dRows() As DataRow = dtStanja.Select("SKLADISTE=" & LookUpSkladista.EditValue)
        For j = 0 To dRows.Length - 1
            dRows(j).Delete()
        Next
        ' Deleted rows are removed for good before the key is set. Setting the key throws if a
        ' warehouse and article pair occurs twice, for instance when an article is listed twice in
        ' the upper grid.
        dtStanja.AcceptChanges()

        dtStanja.PrimaryKey = {dtStanja.Columns("SKLADISTE"), dtStanja.Columns("ART_SIFRA")}
        dtStanja.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Fetches stock information for one article and copies STANJE and RASPOLOZIVO into the
    ''' dtStanja rows matched by warehouse and article. PRENOS is left untouched, so splits the user
    ''' already entered survive refocusing. Service rows with no matching key, including those for
    ''' the deleted source warehouse, are skipped. Offline, or when dtKalk is Nothing, dtStanja is
    ''' not changed.
    ''' </summary>
    Private Sub PopulateGridStanja(zaSifru As String)

        If dtKalk IsNot Nothing Then
            Dim i As Integer
            Dim dRowM As DataRow
            Dim dt As New DataTable("ArtikalInfo")
            Dim ws As New CloudRMServisi.CloudRMServisiClient
            Dim ErrorMsg As String = ""
            Dim BLPozvan As Boolean = False

            ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            ws.ClientCredentials.UserName.Password = gAutoLoginPassword
            ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
            Try
                If gOnlineOffLine = OnlineOffLine.OnLine Then

                    ' The date window runs from one day before now up to now.
                    dt = ws.ArtikalInfo_Datumi(gFirmaGUID, zaSifru, "", "", "0", False, New Guid(GetUser().UserID), 0, True, "", 0, "", "", "", DateAdd(DateInterval.Day, -1, Now), Now, ErrorMsg)
                    ws.Close()
                    BLPozvan = True

                    ' A non-empty ErrorMsg leaves dtStanja unchanged; it is shown only when it
                    ' starts with "ERROR".
                    If Not String.IsNullOrEmpty(ErrorMsg) Then
                        If ErrorMsg.StartsWith("ERROR") Then
                            WarningMessage(ErrorMsg)
                        End If
                    Else
                        ' Rows.Find below needs this primary key.
                        dtStanja.PrimaryKey = {dtStanja.Columns("SKLADISTE"), dtStanja.Columns("ART_SIFRA")}
                        dtStanja.AcceptChanges()

                        For i = 0 To dt.Rows.Count - 1
                            dRowM = dtStanja.Rows.Find(New Object() {dt.Rows(i).Item("SKLADISTE"), dt.Rows(i).Item("ART_SIFRA")})
                            If dRowM IsNot Nothing Then
                                dRowM("RASPOLOZIVO") = dt.Rows(i).Item("RASPOLOZIVO")
                                dRowM("STANJE") = dt.Rows(i).Item("STANJE")
                                dRowM.AcceptChanges()
                            End If
                        Next
                        dtStanja.AcceptChanges()

                    End If
                End If

            Catch ex As Exception
                GlobalServiceMessage("PomocniDokumentiRasporedPRI_" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
            Finally
                ' BLPozvan is set only inside the online branch, so when offline the unused client
                ' is aborted here.
                If Not BLPozvan Then ws.Abort()
            End Try

            If dtStanja Is Nothing Then
                GCArtikalInfo.DataSource = Nothing
            End If
        Else
            GCArtikalInfo.DataSource = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Writes the typed PRENOS into the dtStanja row found by the focused row's warehouse and
    ''' article, then recomputes the remaining amount. If the summary now exceeds RMS_ULAZ, the cell
    ''' and row go back to decStaraVrijednost and the label shows the amount after the revert.
    ''' Example with a sum summary: RMS_ULAZ 50, other rows 30, cell was 10 and the user types 25;
    ''' 55 &gt; 50, so the cell returns to 10 and the label shows 10 in red.
    ''' </summary>
    Private Sub gvArtikalInfo_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gvArtikalInfo.CellValueChanged
        If Not isLoading Then

            Dim kljuc() As Object = New Object() {gvArtikalInfo.GetFocusedRowCellValue(colSKLADISTE), gvArtikalInfo.GetFocusedRowCellValue(colART_SIFRA)}
            Dim dRowM As DataRow = dtStanja.Rows.Find(kljuc)
            If dRowM IsNot Nothing Then
                dRowM("PRENOS") = e.Value
                dRowM.AcceptChanges()
            End If
            dtStanja.AcceptChanges()

            Dim VrijednostZadnjeg As Decimal = CDec(colPRENOS.SummaryItem.SummaryValue.ToString)
            lbnPreostalo.Text = FormatNumber((CDec(GVSta.GetFocusedRowCellValue(colRMS_ULAZ)) - VrijednostZadnjeg), gK)
            If CDec(GVSta.GetFocusedRowCellValue(colRMS_ULAZ)) < VrijednostZadnjeg Then
                gvArtikalInfo.SetFocusedRowCellValue(colPRENOS, decStaraVrijednost)
                Dim dRowStara As DataRow = dtStanja.Rows.Find(kljuc)
                If dRowStara IsNot Nothing Then
                    dRowStara("PRENOS") = decStaraVrijednost
                    dRowStara.AcceptChanges()
                End If
                dtStanja.AcceptChanges()

                Dim VrijednostNakonVracanja As Decimal = CDec(colPRENOS.SummaryItem.SummaryValue.ToString)
                lbnPreostalo.Text = FormatNumber((CDec(GVSta.GetFocusedRowCellValue(colRMS_ULAZ)) - VrijednostNakonVracanja), gK)
                lbnPreostalo.ForeColor = SystemColors.WindowText
                lbnPreostalo.ForeColor = Color.Red
            Else
                lbnPreostalo.ForeColor = SystemColors.WindowText
            End If
        End If
    End Sub

    Private Sub gvArtikalInfo_ShownEditor(sender As Object, e As EventArgs) Handles gvArtikalInfo.ShownEditor

        ' An empty cell or unparsable text leaves decStaraVrijednost at zero, because TryParse
        ' outputs zero on failure; the Double result is converted back into the Decimal field.
        Dim sss As String = gvArtikalInfo.ActiveEditor.OldEditValue
        Double.TryParse(sss, decStaraVrijednost)

    End Sub

    ''' <summary>
    ''' Sends every dtStanja row with a nonzero PRENOS, negative values included, ordered by target
    ''' warehouse, as SKLADISTE/KOLICINA/SIFRA rows together with the source warehouse. An empty
    ''' returned message means success: all PRENOS values are reset to zero and the focused
    ''' article's panel is redrawn. Any other message is shown in MyNotePad and the entries are
    ''' kept.
    ''' </summary>
    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click

        Dim dtPrenosnice As New DataTable("ZaPrenosnice")
        Dim dv As New DataView(dtStanja)
        dv.RowFilter = "PRENOS<>0"
        dv.Sort = "SKLADISTE"
        dtPrenosnice.Columns.Add("SKLADISTE", GetType(Int16))
        dtPrenosnice.Columns.Add("KOLICINA", GetType(Decimal))
        dtPrenosnice.Columns.Add("SIFRA", GetType(String))
        Dim dvCount As Integer = dv.Count
        Dim i As Integer
        Dim dRowV As DataRow

        For i = 0 To dv.Count - 1
            dRowV = dtPrenosnice.NewRow
            dRowV("SKLADISTE") = dv(i)("SKLADISTE")
            dRowV("KOLICINA") = dv(i)("PRENOS")
            dRowV("SIFRA") = dv(i)("ART_SIFRA")
            dtPrenosnice.Rows.Add(dRowV)
        Next

        Dim ws As New CloudRMServisi4.CloudRMServisi4Client
        Dim ErrorMsg As String = ""
        Dim BLPozvan As Boolean = False

        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Try
            Dim ds As New DataSet("Prijenosnica")
            ds.Tables.Add(dtPrenosnice)
            ErrorMsg = ws.Kalkulacija_RasporedNenarucenihKolicina(gFirmaGUID, ds, CShort(LookUpSkladista.EditValue), "xx")
            ws.Close()
            BLPozvan = True

            If Not String.IsNullOrEmpty(ErrorMsg) Then
                MyNotePad(ErrorMsg)
            Else
                MsgBox("GOTOVO!")
                For Each dRowS As DataRow In dtStanja.Rows
                    dRowS("PRENOS") = FMDec(0, gK)
                Next
                dtStanja.AcceptChanges()
                If GVSta.FocusedRowHandle >= 0 Then
                    PoredjenjeGridKolicina()
                End If
            End If
            If ds IsNot Nothing Then
                ds.Dispose()
            End If

        Catch ex As Exception
            GlobalServiceMessage("PomocniDokumentiRasporedPRI_" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
        Finally
            ' Aborts only when the call or Close threw before BLPozvan was set.
            If Not BLPozvan Then ws.Abort()
        End Try

        If dtPrenosnice IsNot Nothing Then
            dtPrenosnice.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' The dropdown shows only SKL_NAZIV and yields SKL_ID as EditValue, which PopulateGrid,
    ''' InicijalizacijaGridStanja and btnSnimi_Click use as the source warehouse.
    ''' </summary>
    Private Sub PopulateLookupSkladistaNa()
        Dim dtSkladista As DataTable
        dtSkladista = classSklad.PopulateLookupSklad(0, -1)
        LookUpSkladista.Properties.DataSource = dtSkladista
        LookUpSkladista.Properties.ValueMember = "SKL_ID"
        LookUpSkladista.Properties.DisplayMember = "SKL_NAZIV"
        Dim col As New LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 200)
        LookUpSkladista.Properties.Columns.Add(col)
        dtSkladista.Dispose()
    End Sub

    ''' <summary>
    ''' The order matters. PopulateGrid runs under isLoading, so rebinding the upper grid does not
    ''' fire the focus handler against the old dtStanja. InicijalizacijaGridStanja then needs the
    ''' new upper-grid rows. Finally the first article is focused and its panel filled explicitly.
    ''' </summary>
    Private Sub LookUpSkladista_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpSkladista.EditValueChanged
        If Not isLoading Then
            isLoading = True
            PopulateGrid()
            isLoading = False
            InicijalizacijaGridStanja()
            If GVSta.RowCount > 0 Then
                GVSta.FocusedRowHandle = 0
                PopulateGridStanja(GVSta.GetFocusedRowCellValue(colRMS_SIFRA))
                PoredjenjeGridKolicina()
            End If
        End If
    End Sub

End Class
