' Lets the user spread the received quantity of each item on a calculation document across other
' warehouses, then create transfer documents for that spread. On load, the upper grid gets the
' document's items from the calculation service. The lower grid's table comes from the item-info
' service: it is trimmed to those items and padded so each cached warehouse has a row per item,
' except the starting warehouse. Focusing an item filters the lower grid to it and shows how much
' of its RMS_ULAZ is still unassigned, and PRENOS edits that push the total past it are undone.
' Saving sends the non-zero PRENOS rows to the service; the Friend fields must be set before the
' form loads.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.ServiceModel

Public Class KalkulacijaRasporedPRI

    ''' <summary>
    ''' Header identifier passed to the grid service when the form loads.
    ''' </summary>
    Friend myZagID As Integer = 0
    ''' <summary>
    ''' Starting warehouse: its rows are removed from the distribution table, and it is sent with
    ''' the save request.
    ''' </summary>
    Friend myPolaznoSklad As Integer = 0
    Friend myVSPolazno As Short = 0

    ''' <summary>
    ''' Item list passed unchanged to ArtikalInfoPoDokumentu.
    ''' </summary>
    Friend mynizPLU As String = ""
    ''' <summary>
    ''' Document number, shown in the caption and sent on save.
    ''' </summary>
    Friend myDOK As String
    Friend myDatDok As Date
    ''' <summary>
    ''' Supplier code, shown in the caption and passed to the grid service.
    ''' </summary>
    Friend myDobavljac As String

    Friend myDobavljacNaziv As String
    Friend myObrJed As String
    ''' <summary>
    ''' Per-warehouse item rows shown filtered in the lower grid; keyed by SKLADISTE and ART_SIFRA
    ''' once PopulateGridStanja has built them.
    ''' </summary>
    Private dtStanja As DataTable = New DataTable("ArtikalInfo")
    ''' <summary>
    ''' Starts True so FocusedRowChanged and CellValueChanged do nothing until Load has bound both
    ''' grids.
    ''' </summary>
    Private isLoading As Boolean = True
    Private totalPrenosa As Decimal = 0

    ''' <summary>
    ''' Document item rows bound to the upper grid; stays Nothing when offline or when the service
    ''' returns no table.
    ''' </summary>
    Private dtKalk As DataTable
    ''' <summary>
    ''' PRENOS value captured when the cell editor opens, used to undo an edit that exceeds the
    ''' received quantity.
    ''' </summary>
    Private decStaraVrijednost As Decimal = 0

    ''' <summary>
    ''' Order matters: PopulateGridStanja needs the dtKalk filled by PopulateGrid, and the first
    ''' item's detail is shown explicitly because FocusedRowChanged is ignored while isLoading is
    ''' True.
    ''' </summary>
    Private Sub KalkulacijaRasporedPRI_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Resursi()
        Call PopulateGrid()
        Call PopulateGridStanja()
        lbnPreostalo.Text = FormatNumber(0, gK)
        isLoading = False
        totalPrenosa = 0
        If GVSta.RowCount > 0 Then
            GVSta.FocusedRowHandle = 0
            Call PoredjenjeGridKolicina()
        End If
    End Sub

    ''' <summary>
    ''' Display formats are "n" plus a digit count, so a gK of 2 gives "n2": two decimals with group
    ''' separators.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.colRMS_ULAZ.DisplayFormat.FormatString = "n" & CStr(gK)
        Me.colRASPOLOZIVO.DisplayFormat.FormatString = "n" & CStr(gK)
        Me.colSTANJE.DisplayFormat.FormatString = "n" & CStr(gK)
        Me.colPRENOS.DisplayFormat.FormatString = "n" & CStr(gK)

        Me.colRMS_ULAZ.DisplayFormat.FormatString = "n" & CStr(gK)

        Me.colRMS_FC.DisplayFormat.FormatString = "n" & CStr(gNC)
        Me.colRMS_ZAVISNI_NIV.DisplayFormat.FormatString = "n" & CStr(gNC)
        Me.colRMS_NC.DisplayFormat.FormatString = "n" & CStr(gNC)

        Me.colRMS_MARZA.DisplayFormat.FormatString = "n" & CStr(gZ)
        Me.colRMS_VPC.DisplayFormat.FormatString = "n" & CStr(gZ)
        ' The percentage discount always shows four decimals, independent of the other settings.
        Me.colRMS_POPUSTPOS.DisplayFormat.FormatString = "n4"

        Me.colRMS_POPUSTV.DisplayFormat.FormatString = "n" & CStr(gZ)
        ' Tax shows three more decimals than the other price columns, e.g. a gZ of 2 gives "n5".
        Me.colRMS_POREZ.DisplayFormat.FormatString = "n" & CStr(gZ + 3)
    End Sub

    Private Sub KalkulacijaRasporedPRI_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If dtStanja IsNot Nothing Then dtStanja.Dispose()
        If dtKalk IsNot Nothing Then dtKalk.Dispose()
    End Sub


    Private Sub Resursi()
        ' The caption joins three LR texts with the document number, its short date and the
        ' supplier code.
        Me.Text = String.Format("{0} {1}: {2} ({3}), {4} {5}", LR(3132, -1), LR(1213, -1), myDOK, FormatDateTime(myDatDok, DateFormat.ShortDate), LR(497, -1), myDobavljac)

        Me.btnIzlaz.Text = LR(244, 0)
        Me.btnSnimi.Text = "&Snimi i kreiraj prijenosnice"

        Me.lblPreostalo.Text = LR(1884, -1)


        Me.colRMS_SIFRA.Caption = LR(181, -1)
        Me.colART_KATBR.Caption = LR(340, -1)
        Me.colART_NAZIV.Caption = LR(1118, -1)
        Me.colART_JM.Caption = LR(338, -1)
        Me.colART_GRUPA.Caption = LR(341, -1) + " " + "#"
        Me.colRMS_ULAZ.Caption = LR(929, -1)
        Me.colRMS_FC.Caption = LR(1206, -1)
        Me.colRMS_ZAVISNI_NIV.Caption = LR(1221, -1)
        Me.colRMS_NC.Caption = LR(1081, -1)
        Me.colRMS_MARZA.Caption = LR(1035, -1)
        Me.colRMS_VPC.Caption = LR(1995, -1)
        Me.colRMS_MPC.Caption = LR(1998, -1)
        Me.colRMS_POPUSTPOS.Caption = LR(1077, -1) + " " + "%"
        Me.colRMS_POPUSTV.Caption = LR(1077, -1)
        Me.colRMS_POREZ.Caption = LR(823, -1)
        Me.colRMS_ULAZNV.Caption = LR(741, -1)
        Me.colRMS_STATUS.Caption = LR(2637, -1)
        Me.colAGP_NAZIV.Caption = LR(341, -1)
        Me.colRMS_TARIFA.Caption = LR(200, -1)
        Me.colART_ZAMJENSKI.Caption = LR(2636, -1)
        Me.colRMS_GARANCIJA.Caption = LR(1649, -1)
        Me.colRMS_FV.Caption = LR(1204, -1)
        Me.colRMS_UNESENIBARKOD.Caption = LR(3042, -1)
        Me.colRMS_ROK.Caption = LR(1663, -1)
        Me.colSKLADISTE.Caption = LR(1040, -1)
        Me.colSKLADISTENAZIV2.Caption = LR(1040, -1) & "/" & LR(1041, -1)
        Me.colART_SIFRA.Caption = LR(181, -1)
        Me.colSTANJE.Caption = LR(921, -1)
        Me.colRASPOLOZIVO.Caption = LR(1500, -1)
        Me.colPRENOS.Caption = LR(780, -1)
    End Sub

    ''' <summary>
    ''' Fetches the document's items for the header and supplier and binds them to the upper grid.
    ''' Offline no call is made; the new DataSet has no table, so dtKalk stays Nothing and the grid
    ''' is cleared.
    ''' </summary>
    Private Sub PopulateGrid()
        Dim ds As DataSet = New DataSet("Kalkulacija")

        Dim servisRMS As New CloudRMServisi4.CloudRMServisi4Client
        Dim success As Boolean = False

        servisRMS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        servisRMS.ClientCredentials.UserName.Password = gAutoLoginPassword
        servisRMS.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))

        Try
            If gOnlineOffLine = OnlineOffLine.OnLine Then
                ds = servisRMS.Kalkulacija_RasporedNenarucenihGrid(gFirmaGUID, myZagID, myDobavljac)
                servisRMS.Close()
            End If
            success = True

            If ds.Tables.Count > 0 Then dtKalk = ds.Tables(0)
        Catch ex As Exception
            ' Errors are reported, not rethrown, so loading continues with whatever dtKalk holds.
            GlobalServiceMessage("KalkulacijeRasporedPRI_" & Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString())

        Finally
            ' Success is unset only when the service call or Close threw; the channel is then
            ' aborted instead of closed.
            If success = False Then
                servisRMS.Abort()
            End If
        End Try

        If dtKalk IsNot Nothing Then
            Me.GCSta.DataSource = dtKalk
        Else
            Me.GCSta.DataSource = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Skips events during loading and rebinding, and focus on non-data rows such as group rows,
    ''' which have negative handles.
    ''' </summary>
    Private Sub GVSta_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVSta.FocusedRowChanged
        If (Not isLoading) AndAlso (GVSta.FocusedRowHandle >= 0) Then
            Call PoredjenjeGridKolicina()
        End If
    End Sub

    ''' <summary>
    ''' Rebinds the lower grid to the focused item's warehouse rows and sets the remainder to
    ''' RMS_ULAZ minus the PRENOS footer summary. For example, 10 received and 4 assigned gives 6,
    ''' while 12 assigned gives -2 in red.
    ''' </summary>
    Private Sub PoredjenjeGridKolicina()
        ' Keeps the edit handler from treating events raised during rebinding as user edits.
        isLoading = True

        If dtStanja IsNot Nothing Then
            If dtStanja.Rows.Count > 0 Then
                Dim dw As DataView = New DataView(dtStanja)
                ' Apostrophes in the code are doubled so the filter literal stays valid, e.g. A'1
                ' becomes 'A''1'.
                dw.RowFilter = "ART_SIFRA='" & Replace(Convert.ToString(GVSta.GetFocusedRowCellValue(Me.colRMS_SIFRA)), "'", "''") & "'"
                Me.GCArtikalInfo.DataSource = dw

                ' The summary is read after binding, so it reflects the focused item's rows.
                Dim pren As Decimal = CDec(Me.colPRENOS.SummaryItem.SummaryValue.ToString())
                Me.lbnPreostalo.Text = FormatNumber(CDec(GVSta.GetFocusedRowCellValue(Me.colRMS_ULAZ)) - pren, gK)

                If CDec(GVSta.GetFocusedRowCellValue(Me.colRMS_ULAZ)) < pren Then
                    lbnPreostalo.ForeColor = System.Drawing.Color.Red
                Else
                    lbnPreostalo.ForeColor = System.Drawing.SystemColors.WindowText
                End If
            Else
                Me.GCArtikalInfo.DataSource = Nothing
            End If
        Else
            Me.GCArtikalInfo.DataSource = Nothing
        End If
        isLoading = False


    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()

    End Sub


    ''' <summary>
    ''' Builds the lower grid's table: keeps only items on the document, adds a zeroed PRENOS column
    ''' and fills warehouse names from classSklad.cacheSklad. It then pads missing warehouse/item
    ''' pairs with zero rows and drops the starting warehouse. It needs dtKalk, so it exits early
    ''' when PopulateGrid produced nothing.
    ''' </summary>
    Private Sub PopulateGridStanja()
        If dtKalk Is Nothing Then
            Me.GCArtikalInfo.DataSource = Nothing
            Exit Sub
        End If
        Dim servisRMS As New CloudRMServisi.CloudRMServisiClient
        Dim errMsg As String = ""
        Dim success As Boolean = False

        servisRMS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        servisRMS.ClientCredentials.UserName.Password = gAutoLoginPassword
        servisRMS.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Try
            If gOnlineOffLine = OnlineOffLine.OnLine Then
                ' The service fills errMsg as an output alongside the returned table.
                dtStanja = servisRMS.ArtikalInfoPoDokumentu(gFirmaGUID, Me.mynizPLU, False, New Guid(GetUser().UserID), errMsg)
                servisRMS.Close()
                success = True

                ' Only messages starting with ERROR are shown, and only they skip the reshaping
                ' below.
                If Not String.IsNullOrEmpty(errMsg) AndAlso errMsg.StartsWith("ERROR") Then
                    WarningMessage(errMsg)
                Else
                    ' Added only if the service table lacks it; each row is then set to zero
                    ' below.
                    If Not dtStanja.Columns.Contains("PRENOS") Then
                        dtStanja.Columns.Add("PRENOS", GetType(Decimal))
                    End If
                    Dim jj As Integer = 0
                    ' Iterates backwards so RemoveAt does not shift rows not yet checked.
                    For jj = dtStanja.Rows.Count - 1 To 0 Step -1
                        ' A row survives only if its item code appears as RMS_SIFRA in the
                        ' document table.
                        If dtKalk.Select("RMS_SIFRA='" & Replace(Convert.ToString(dtStanja.Rows(jj)("ART_SIFRA")), "'", "''") & "'").Length = 0 Then
                            dtStanja.Rows.RemoveAt(jj)
                        End If
                    Next
                    dtStanja.AcceptChanges()

                    Dim iii As Integer = 0
                    For iii = 0 To dtStanja.Rows.Count - 1
                        Dim drSklad As DataRow = classSklad.cacheSklad.Rows.Find(dtStanja.Rows(iii)("SKLADISTE"))
                        If drSklad IsNot Nothing Then
                            dtStanja.Rows(iii)("SKLADISTENAZIV") = drSklad("SKL_NAZIV")
                        End If
                        dtStanja.Rows(iii)("PRENOS") = FMDec(0, gK)
                    Next
                    ' The key is needed by Rows.Find below and in the edit handler. Setting it
                    ' throws if the service returned the same warehouse/item pair twice, which
                    ' lands in the Catch.
                    dtStanja.PrimaryKey = New DataColumn() {dtStanja.Columns("SKLADISTE"), dtStanja.Columns("ART_SIFRA")}
                    dtStanja.AcceptChanges()

                    Dim jjj As Integer = 0
                    ' Adds a zero-stock row for each cached warehouse missing an item; e.g. 3
                    ' warehouses and 2 items stocked only in warehouse 1 gives 4 new rows, 6 in
                    ' all. The inner bound is fixed at loop start, so rows added in one pass are
                    ' first visited by later outer passes, where Find already matches them.
                    For iii = 0 To classSklad.cacheSklad.Rows.Count - 1
                        For jjj = 0 To dtStanja.Rows.Count - 1
                            Dim objpk(1) As Object
                            Dim artSifra As String = CStr(dtStanja.Rows(jjj)("ART_SIFRA"))
                            Dim sklID As Integer = CInt(classSklad.cacheSklad.Rows(iii)("SKL_ID"))
                            objpk(0) = classSklad.cacheSklad.Rows(iii)("SKL_ID")
                            objpk(1) = dtStanja.Rows(jjj)("ART_SIFRA")
                            Dim dr As DataRow = dtStanja.Rows.Find(objpk)
                            If dr Is Nothing Then
                                Dim newr As DataRow
                                newr = dtStanja.NewRow
                                newr("SKLADISTE") = classSklad.cacheSklad.Rows(iii)("SKL_ID")
                                newr("SKLADISTENAZIV") = classSklad.cacheSklad.Rows(iii)("SKL_NAZIV")
                                newr("ART_SIFRA") = dtStanja.Rows(jjj)("ART_SIFRA")
                                newr("ART_NAZIV") = dtStanja.Rows(jjj)("ART_NAZIV")
                                newr("ART_NAZIV2") = dtStanja.Rows(jjj)("ART_NAZIV2")
                                newr("ART_KATBR") = dtStanja.Rows(jjj)("ART_KATBR")
                                newr("ART_JM") = dtStanja.Rows(jjj)("ART_JM")
                                newr("ART_VRSTA") = dtStanja.Rows(jjj)("ART_VRSTA")

                                newr("STANJE") = FMDec(0, gK)
                                newr("DNEVNIULAZ") = FMDec(0, gK)
                                newr("DNEVNIIZLAZ") = FMDec(0, gK)
                                newr("IZLAZ") = FMDec(0, gK)
                                newr("PRODAJA") = FMDec(0, gK)
                                newr("REZERVACIJA") = FMDec(0, gK)
                                newr("RASPOLOZIVO") = FMDec(0, gK)

                                newr("ART_ZAMJENSKI") = dtStanja.Rows(jjj)("ART_ZAMJENSKI")
                                newr("ART_GRUPA") = dtStanja.Rows(jjj)("ART_GRUPA")
                                newr("ART_PROIZVID") = dtStanja.Rows(jjj)("ART_PROIZVID")
                                ' Prices and item attributes are copied from the existing row so
                                ' padded rows show the same item data.
                                newr("NC") = dtStanja.Rows(jjj)("NC")
                                newr("VPC") = dtStanja.Rows(jjj)("VPC")
                                newr("VPCNeto") = dtStanja.Rows(jjj)("VPCNeto")
                                newr("POPUSTPOS") = dtStanja.Rows(jjj)("POPUSTPOS")
                                newr("MPC") = dtStanja.Rows(jjj)("MPC")
                                newr("MPCNeto") = dtStanja.Rows(jjj)("MPCNeto")

                                newr("PRENOS") = FMDec(0, gK)

                                dtStanja.Rows.Add(newr)
                            End If
                        Next
                    Next
                    dtStanja.AcceptChanges()

                    ' The starting warehouse is excluded as a target; AcceptChanges after Delete
                    ' removes its rows from the table.
                    Dim drsPolaznog As DataRow() = dtStanja.Select("SKLADISTE=" & Me.myPolaznoSklad)
                    For Each ds As DataRow In drsPolaznog
                        ds.Delete()
                    Next
                    dtStanja.AcceptChanges()

                End If

            End If
        Catch ex As Exception
            GlobalServiceMessage("KalkulacijeRasporedPRI_" & Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString())

        Finally
            If success = False Then
                servisRMS.Abort()
            End If
        End Try
        ' After an exception dtStanja may still hold the initial empty table; the grid is cleared
        ' only when it is Nothing.
        If dtStanja Is Nothing Then
            Me.GCArtikalInfo.DataSource = Nothing

        End If

    End Sub

    ''' <summary>
    ''' Writes the edited PRENOS into dtStanja through the focused row's key, then recomputes the
    ''' remainder. If the PRENOS summary exceeds RMS_ULAZ, grid and table go back to the value saved
    ''' in ShownEditor. E.g. 10 received, 6 elsewhere, old 0, typed 5: summary 11 exceeds 10, so the
    ''' cell reverts to 0 and 4 remains.
    ''' </summary>
    Private Sub gvArtikalInfo_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gvArtikalInfo.CellValueChanged
        ' Ignored while Load or PoredjenjeGridKolicina is running.
        If isLoading Then Exit Sub
        Dim objPK(1) As Object

        objPK(0) = Me.gvArtikalInfo.GetFocusedRowCellValue(Me.colSKLADISTE)
        objPK(1) = Me.gvArtikalInfo.GetFocusedRowCellValue(Me.colART_SIFRA)

        ' Find relies on the key set in PopulateGridStanja; no row is updated if the pair is
        ' missing.
        Dim drArtikal As DataRow = Me.dtStanja.Rows.Find(objPK)
        If drArtikal IsNot Nothing Then
            drArtikal("PRENOS") = e.Value
            drArtikal.AcceptChanges()
        End If
        dtStanja.AcceptChanges()

        Dim pren As Decimal = CDec(Me.colPRENOS.SummaryItem.SummaryValue.ToString())
        Me.lbnPreostalo.Text = FormatNumber(CDec(GVSta.GetFocusedRowCellValue(Me.colRMS_ULAZ)) - pren, gK)
        If CDec(GVSta.GetFocusedRowCellValue(Me.colRMS_ULAZ)) < pren Then
            Me.gvArtikalInfo.SetFocusedRowCellValue(Me.colPRENOS, decStaraVrijednost)

            drArtikal = Me.dtStanja.Rows.Find(objPK)
            If drArtikal IsNot Nothing Then
                drArtikal("PRENOS") = decStaraVrijednost
                drArtikal.AcceptChanges()
            End If
            dtStanja.AcceptChanges()

            pren = CDec(Me.colPRENOS.SummaryItem.SummaryValue.ToString())
            Me.lbnPreostalo.Text = FormatNumber(CDec(GVSta.GetFocusedRowCellValue(Me.colRMS_ULAZ)) - pren, gK)
            lbnPreostalo.ForeColor = Drawing.Color.Red
            lbnPreostalo.ForeColor = Drawing.SystemColors.WindowText

            Exit Sub
        Else
            lbnPreostalo.ForeColor = Drawing.SystemColors.WindowText
        End If
    End Sub


    Private Sub gvArtikalInfo_ShownEditor(sender As Object, e As EventArgs) Handles gvArtikalInfo.ShownEditor
        ' Runs when editing starts, before CellValueChanged; a null or non-numeric old value
        ' parses as 0.
        Dim staraVrijednost As String = CStr(gvArtikalInfo.ActiveEditor.OldEditValue)
        Double.TryParse(staraVrijednost, decStaraVrijednost)

    End Sub

    ''' <summary>
    ''' Sends one row per warehouse/item with non-zero PRENOS, sorted by warehouse, plus the
    ''' starting warehouse and document number. Exits early when the table was never built, or when
    ''' an ERROR reply skipped adding PRENOS.
    ''' </summary>
    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If dtStanja Is Nothing OrElse Not dtStanja.Columns.Contains("PRENOS") Then Exit Sub
        Dim i As Integer = dtStanja.Rows.Count
        Dim dtZaPrenosnice As DataTable = New DataTable("ZaPrenosnice")
        Dim dwPren As DataView = New DataView(dtStanja)
        ' Negative values also pass this filter; rows left at 0 are not sent.
        dwPren.RowFilter = "PRENOS<>0"
        dwPren.Sort = "SKLADISTE"

        ' These column names and types form the table shape the service receives.
        dtZaPrenosnice.Columns.Add("SKLADISTE", GetType(Short))
        dtZaPrenosnice.Columns.Add("KOLICINA", GetType(Decimal))
        dtZaPrenosnice.Columns.Add("SIFRA", GetType(String))
        Dim brRows As Integer = dwPren.Count

        Dim j As Integer = 0
        Dim drAdd As DataRow
        For iii As Integer = 0 To dwPren.Count - 1
            drAdd = dtZaPrenosnice.NewRow
            drAdd("SKLADISTE") = dwPren(iii)("SKLADISTE")
            drAdd("KOLICINA") = dwPren(iii)("PRENOS")
            drAdd("SIFRA") = dwPren(iii)("ART_SIFRA")

            Dim SL As String = CStr(dwPren(iii)("SKLADISTE"))
            Dim SIF As String = CStr(dwPren(iii)("ART_SIFRA"))

            dtZaPrenosnice.Rows.Add(drAdd)
        Next


        Dim servisRMS As New CloudRMServisi4.CloudRMServisi4Client
        Dim errMsg As String = ""
        Dim success As Boolean = False

        servisRMS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        servisRMS.ClientCredentials.UserName.Password = gAutoLoginPassword
        servisRMS.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))

        Try
            Dim ds As New DataSet("Prijenosnica")
            ds.Tables.Add(dtZaPrenosnice)
            errMsg = servisRMS.Kalkulacija_RasporedNenarucenihKolicina(gFirmaGUID, ds, Me.myPolaznoSklad, Me.myDOK)
            servisRMS.Close()
            success = True

            ' An empty reply counts as success; any other text is shown in MyNotePad instead of
            ' the confirmation box.
            If Not String.IsNullOrEmpty(errMsg) Then
                MyNotePad(errMsg)
            Else
                MsgBox("GOTOVO!")

            End If

            If ds IsNot Nothing Then ds.Dispose()

        Catch ex As Exception
            GlobalServiceMessage("KalkulacijeRasporedPRI_" & Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString())

        Finally
            If success = False Then
                servisRMS.Abort()
            End If
        End Try

        If dtZaPrenosnice IsNot Nothing Then dtZaPrenosnice.Dispose()

    End Sub
End Class
