' A two-step picker dialog whose behaviour is chosen by the MyPosiljalac string the caller sets
' before showing it. Load first sets captions through Resursi, then fills the header grid GControl
' from a service call or from dolazniDT_ZaRN; in the per-document availability mode it skips that
' grid and loads item results at once. myStep records the stage: at 0 the accept button acts on
' the header grid, and once item rows are in dtSta and NamjestiPanele has swapped the visible grid
' it becomes 1, so the same button then transfers or exports those items. Results leave through
' PrijenosnicaCallback (a DataTable of items) or MyGenericCallBack (four header values), after
' which DialogResult is set to OK. MyPosiljalac, MyPosiljalac2 and, for the two work-order modes,
' dolazniDT_ZaRN must be set before Load runs.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ServiceModel

Public Class ResponseForm

    ''' <summary>
    ''' Item rows for the second step, filled by PopulateGridStavki, the two PopulateStavke methods
    ''' or the availability checks, and read by the callback and export branches of
    ''' btnPrihvati_Click.
    ''' </summary>
    Private dtSta As DataTable
    ''' <summary>
    ''' Receives the item table in the Cjenovnik modes and in PrebaciPoStavkama; when it is Nothing
    ''' those paths leave DialogResult unchanged.
    ''' </summary>
    Private _PrijenosnicaCallback As KnjizenjeDelegat
    Friend WriteOnly Property PrijenosnicaCallback As KnjizenjeDelegat
        Set(ByVal value As KnjizenjeDelegat)
            _PrijenosnicaCallback = value
        End Set
    End Property

    ''' <summary>
    ''' Work-order rows supplied by the caller and read only in the two RadniNalozi modes, which
    ''' need its RMZ_ID column, plus RMZ_DOK, RMZ_DATDOK and Proizvodi for DostupnostMaterijala.
    ''' </summary>
    Friend dolazniDT_ZaRN As DataTable
    ''' <summary>
    ''' Mode key compared against literal strings in Resursi, PopulateGV, btnPrihvati_Click and
    ''' NamjestiPanele; an unmatched value leaves the mode captions unset, and PopulateGV binds an
    ''' empty table.
    ''' </summary>
    Friend MyPosiljalac As String = ""
    ''' <summary>
    ''' Numeric argument held as text and converted with CInt or CShort inside each service Try
    ''' block, so a non-numeric value ends in the service error message instead of a result.
    ''' </summary>
    Friend MyPosiljalac2 As String = ""
    ''' <summary>
    ''' Called by Prebaci with the focused row's ID, document, date and name, in that order.
    ''' </summary>
    Friend MyGenericCallBack As SetCetiriStringaDelegat

    ''' <summary>
    ''' 0 while the header grid is active and 1 once an item grid is shown; btnPrihvati_Click
    ''' branches on it.
    ''' </summary>
    Private myStep As Int16 = 0


    ''' <summary>
    ''' Resursi runs first so captions exist before any grid is filled; on success, the per-document
    ''' mode's direct load also moves myStep to 1.
    ''' </summary>
    Private Sub ResponseForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        If MyPosiljalac = "RadniNalozi_DostupnostPoDokumentu" Then
            ProvjeriDostupnostPoDokumentu()
        Else
            PopulateGV()
        End If
    End Sub

    ''' <summary>
    ''' Captions shared by both item grids are set first; the Select then overrides the window
    ''' title, the header captions and the button text for each mode.
    ''' </summary>
    Private Sub Resursi()
        colRMS_SIFRA.Caption = LR(181)
        colART_NAZIV.Caption = LR(1118)
        colART_KATBR.Caption = LR(340)
        colART_JM.Caption = LR(338)
        colRMS_ULAZ.Caption = LR(929)
        colRMS_NC.Caption = LR(1081)
        colRMS_MARZA.Caption = LR(1035)
        colRMS_VPC.Caption = LR(1995)
        colRMS_MPC.Caption = LR(1216)
        colRMS_ULAZNV.Caption = LR(1204)
        colAGP_NAZIV.Caption = LR(341)
        colRMS_FC.Caption = LR(1206)
        colRMS_DODATNIOPIS.Caption = LR(634)

        col2RMS_SIFRA.Caption = LR(181)
        col2ART_NAZIV.Caption = LR(1118)
        col2RMZ_DOK.Caption = LR(1423)
        col2RMZ_DATDOK.Caption = LR(445)
        col2RMZ_DATDOKPRATECI.Caption = LR(528)
        col2DOSTUPNO.Caption = LR(921)
        col2POSTOTAK.Caption = "D %"
        col2RMS_IZLAZ.Caption = LR(3127)

        Select Case MyPosiljalac
            Case "Prijenosnice_Kalkulacije"
                Text = LR(1911)
                colRMZ_DOK.Caption = LR(444)
                colRMZ_DATDOK.Caption = LR(445)
                colP_NAZIV.Caption = LR(497)
                btnPrihvati.Text = LR(357)
                lblTip.Text = LR(3169)
            Case "Fakture_Kalkulacije"
                Text = LR(1911)
                colRMZ_DOK.Caption = LR(444)
                colRMZ_DATDOK.Caption = LR(445)
                colP_NAZIV.Caption = LR(497)
                btnPrihvati.Text = LR(357)
                lblTip.Text = LR(3168)
            Case "Prijenosnice_Inventure"
                Text = LR(79)
                colRMZ_DOK.Caption = LR(444)
                colRMZ_DATDOK.Caption = LR(445)
                colP_NAZIV.Caption = LR(1040)
                btnPrihvati.Text = LR(16)
            Case "Cjenovnik_Kalkulacije"
                Text = LR(1911)
                colRMZ_DOK.Caption = LR(444)
                colRMZ_DATDOK.Caption = LR(445)
                colP_NAZIV.Caption = LR(497)
                btnPrihvati.Text = LR(16)
                lblTip.Text = LR(3231)
            Case "Cjenovnik_PomocniDokumenti"
                Text = LR(1911)
                colRMZ_DOK.Caption = LR(444)
                colRMZ_DATDOK.Caption = LR(445)
                colP_NAZIV.Caption = LR(336)
                btnPrihvati.Text = LR(16)
                lblTip.Text = LR(3343)
            Case "RadniNalozi_DostupnostMaterijala"
                Text = LR(381)
                colRMZ_DOK.Caption = LR(444)
                colRMZ_DATDOK.Caption = LR(445)
                colP_NAZIV.Caption = LR(2050)
                btnPrihvati.Text = LR(357)
                lblTip.Text = LR(3362)
                ' Checkbox multi-select lets several work orders be checked for one availability
                ' query; the item grid stays single-row because in this mode it is only exported.
                GView.OptionsSelection.MultiSelect = True : GView.OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
                GVSta.OptionsSelection.MultiSelect = False : GVSta.OptionsSelection.MultiSelectMode = GridMultiSelectMode.RowSelect
                ' In this mode the item columns RMS_ULAZ and RMS_NC carry the requested quantity
                ' and the stock, and the export step computes shortages from these same columns.
                colRMS_ULAZ.Caption = LR(3127) : colRMS_NC.Caption = LR(921)
                colAGP_NAZIV.Visible = False : colAGP_NAZIV.VisibleIndex = -1
            Case "RadniNalozi_DostupnostPoDokumentu"
                Text = LR(381)
                lblTip.Text = LR(3365)
                ' Results appear as soon as the form loads, so export is the only action left for
                ' the button.
                btnPrihvati.Text = "&Export"
        End Select


        btnIzlaz.Text = LR(56) 'Izlaz

    End Sub


    ''' <summary>
    ''' Binds the header grid from one of two sources: a copy of the caller's work orders, or a
    ''' service query chosen by mode.
    ''' </summary>
    Private Sub PopulateGV()
        Dim dt As New DataTable("Dokumenti")
        ' Work-order rows are copied into the column layout the header grid binds to, with
        ' Proizvodi landing in P_NAZIV.
        If MyPosiljalac = "RadniNalozi_DostupnostMaterijala" Then
            'Prosljeđivanje dt dolaznih parametara
            dt.Columns.Add("RMZ_ID", GetType(Integer))
            dt.Columns.Add("RMZ_DOK", GetType(String))
            dt.Columns.Add("RMZ_DATDOK", GetType(Date))
            dt.Columns.Add("P_NAZIV", GetType(String))

            Dim newRow As DataRow
            For i As Integer = 0 To dolazniDT_ZaRN.Rows.Count - 1
                newRow = dt.NewRow()
                newRow("RMZ_ID") = dolazniDT_ZaRN.Rows(i)("RMZ_ID")
                newRow("RMZ_DOK") = dolazniDT_ZaRN.Rows(i)("RMZ_DOK")
                newRow("RMZ_DATDOK") = dolazniDT_ZaRN.Rows(i)("RMZ_DATDOK")
                newRow("P_NAZIV") = dolazniDT_ZaRN.Rows(i)("Proizvodi")
                dt.Rows.Add(newRow)
            Next
        Else
            Dim myServis As New CloudRMServisi.CloudRMServisiClient
            Dim uspjesno As Boolean = False
            ' Credentials and endpoint are set before the first call; the availability checks
            ' repeat the same setup for their own client.
            myServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            myServis.ClientCredentials.UserName.Password = gAutoLoginPassword
            myServis.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
            Select Case MyPosiljalac
                ' The three calculation modes share one service query, with MyPosiljalac2 as its
                ' numeric argument.
                Case "Prijenosnice_Kalkulacije", "Fakture_Kalkulacije", "Cjenovnik_Kalkulacije"
                    Try
                        Dim poruka As String = ""
                        dt = myServis.Prijenosnice_PopulateKalkulacijeZaSerivs(gFirmaGUID, CInt(MyPosiljalac2), poruka)
                        myServis.Close()
                        ' uspjesno becomes True only after Close succeeds, so the Finally aborts
                        ' the channel whenever either the call or Close threw.
                        uspjesno = True
                    Catch ex As Exception
                        ' On failure dt is still the empty Dokumenti table created above, so the
                        ' grid shows no rows.
                        GlobalServiceMessage("", "")
                    Finally
                        If Not uspjesno Then myServis.Abort()
                    End Try
                Case "Prijenosnice_Inventure"
                    Try
                        Dim poruka As String = ""
                        dt = myServis.Prijenosnice_PopulateInventureZaServis(gFirmaGUID, CInt(MyPosiljalac2), poruka)
                        myServis.Close()
                        uspjesno = True
                    Catch ex As Exception
                        GlobalServiceMessage("", "")
                    Finally
                        If Not uspjesno Then myServis.Abort()
                    End Try
                Case "Cjenovnik_PomocniDokumenti"
                    Try
                        Dim poruka As String = ""
                        dt = myServis.PomocniDokumenti_PopulateZaCjenovnikServis(gFirmaGUID, CInt(MyPosiljalac2), poruka)
                        myServis.Close()
                        uspjesno = True
                    Catch ex As Exception
                        GlobalServiceMessage("", "")
                    Finally
                        If Not uspjesno Then myServis.Abort()
                    End Try
            End Select
        End If

        GControl.DataSource = dt

    End Sub

#Region "Buttons"

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

    ''' <summary>
    ''' At step 0 the action depends on the mode; at step 1 the button either exports the item grid
    ''' or hands the checked items back.
    ''' </summary>
    Private Sub btnPrihvati_Click(sender As Object, e As EventArgs) Handles btnPrihvati.Click
        If myStep = 0 Then
            Select Case MyPosiljalac
                Case "Prijenosnice_Inventure"
                    Prebaci()
                Case "Cjenovnik_PomocniDokumenti"
                    ' Either of these two handle values counts as no usable focused row, and the
                    ' warning is shown instead.
                    If GView.FocusedRowHandle = Integer.MinValue Or GView.FocusedRowHandle = -2147483646 Then
                        WarningMessage(LR(175)) 'Čekiraj stavku po kojoj želiš prenijeti/dohvatiti podatke!
                        Exit Sub
                    End If
                    SetHourGlass(True)
                    ' The focused header ID loads its items into dtSta without showing them; they
                    ' go straight to the callback, and setting DialogResult closes the dialog when
                    ' it is shown modally.
                    PopulateStavkePomDok_u_DT(CInt(GView.GetFocusedRowCellValue(colRMZ_ID)))
                    SetHourGlass(False)
                    If _PrijenosnicaCallback IsNot Nothing Then
                        _PrijenosnicaCallback.Invoke(dtSta)
                        DialogResult = DialogResult.OK
                    End If
                Case "Cjenovnik_Kalkulacije"
                    If GView.FocusedRowHandle = Integer.MinValue Or GView.FocusedRowHandle = -2147483646 Then
                        WarningMessage(LR(175)) 'Čekiraj stavku po kojoj želiš prenijeti/dohvatiti podatke!
                        Exit Sub
                    End If
                    SetHourGlass(True)
                    PopulateStavkeKalk_u_DT(CInt(GView.GetFocusedRowCellValue(colRMZ_ID)))
                    SetHourGlass(False)
                    If _PrijenosnicaCallback IsNot Nothing Then
                        _PrijenosnicaCallback.Invoke(dtSta)
                        DialogResult = DialogResult.OK
                    End If
                Case "RadniNalozi_DostupnostMaterijala"
                    ' Queries availability for the checked work orders; on success the form
                    ' switches to the item grid and myStep becomes 1.
                    ProvjeriDostupnostMaterijala()
                Case Else
                    If GView.FocusedRowHandle = Integer.MinValue Or GView.FocusedRowHandle = -2147483646 Then
                        WarningMessage(LR(175)) 'Čekiraj stavku po kojoj želiš prenijeti/dohvatiti podatke!
                        Exit Sub
                    End If
                    SetHourGlass(True)
                    ' Other modes show the items of the focused document in GCSta for picking;
                    ' myStep is set after NamjestiPanele because that method only acts while
                    ' myStep is 0.
                    PopulateGridStavki(GView.GetFocusedRowCellValue(colRMZ_ID))
                    NamjestiPanele()
                    myStep = 1
                    SetHourGlass(False)
            End Select
        Else 'myStep=1
            If MyPosiljalac = "RadniNalozi_DostupnostMaterijala" Then
                Dim dt As New DataTable("Materijali")
                ' dtSta is copied so the renames and the added column do not alter the table bound
                ' to GCSta.
                dt = dtSta.Copy
                dt.Columns.Add("Nedostaje", GetType(Decimal))
                Dim nedostajuce As Decimal = 0
                For i = 0 To dt.Rows.Count - 1
                    ' Shortage is requested minus stock, floored at zero: requested 10 with stock
                    ' 4 gives 6, while requested 3 with stock 5 gives 0.
                    nedostajuce = dt.Rows(i)("RMS_ULAZ") - dt.Rows(i)("RMS_NC")
                    If nedostajuce < 0 Then nedostajuce = 0
                    dt.Rows(i)("Nedostaje") = nedostajuce
                Next
                dt.AcceptChanges()
                dt.Columns("RMS_ULAZ").ColumnName = "Tražena količina"
                dt.Columns("RMS_SIFRA").ColumnName = "Šifra"
                dt.Columns("RMS_NC").ColumnName = "Stanje"
                dt.Columns("ART_KATBR").ColumnName = "Kataloški broj"
                dt.Columns("ART_NAZIV").ColumnName = "Naziv"

                ' Sorting through a DataView and ToTable puts the largest shortages first in the
                ' exported sheet.
                Dim dv As New DataView(dt)
                dv.Sort = "Nedostaje DESC"
                dt.Dispose()
                dt = dv.ToTable
                dv.Dispose()

                Using forma As New ExportToExcelForm
                    forma.myFileName = "Export_RN_Materijali"
                    forma.inDT = dt
                    forma.myFormat = "xlsx"
                    forma.ShowDialog()
                End Using
            ElseIf MyPosiljalac = "RadniNalozi_DostupnostPoDokumentu" Then
                Dim dt As New DataTable("Materijali")
                ' The per-document result is exported as loaded, including the Broj text already
                ' written into RMZ_DOK; only its column names are replaced by readable headers.
                dt = dtSta.Copy
                dt.Columns("RMZ_ID").ColumnName = "ID"
                dt.Columns("RMZ_DOK").ColumnName = "Radni Nalog"
                dt.Columns("RMZ_DATDOK").ColumnName = "Datum"
                dt.Columns("RMZ_DATDOKPRATECI").ColumnName = "Datum završetka"
                dt.Columns("RMS_IZLAZ").ColumnName = "Tražena količina"
                dt.Columns("RMS_SIFRA").ColumnName = "Šifra"
                dt.Columns("DOSTUPNO").ColumnName = "Stanje"
                dt.Columns("ART_NAZIV").ColumnName = "Naziv"
                Using forma As New ExportToExcelForm
                    forma.myFileName = "RN_Materijali_po_Dokumentu"
                    forma.inDT = dt
                    forma.myFormat = "xlsx"
                    forma.ShowDialog()
                End Using
            Else
                ' Any other mode at step 1 hands the checked item rows back.
                PrebaciPoStavkama()
            End If
        End If
    End Sub

#End Region
#Region "Procedures & Functions"
    ''' <summary>
    ''' Reads from the grid's focused view; with a negative row handle nothing happens and the form
    ''' stays open.
    ''' </summary>
    Private Sub Prebaci()
        Dim view As ColumnView = GControl.FocusedView
        If view.FocusedRowHandle >= 0 Then
            Dim id As Integer = view.GetFocusedRowCellValue(colRMZ_ID)
            If MyGenericCallBack IsNot Nothing Then
                MyGenericCallBack.Invoke(id, GView.GetFocusedRowCellValue(colRMZ_DOK), GView.GetFocusedRowCellValue(colRMZ_DATDOK), GView.GetFocusedRowCellValue(colP_NAZIV))
            End If
            ' DialogResult is set even when no callback is attached, so the dialog still closes as
            ' accepted.
            DialogResult = DialogResult.OK
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Joins the caller's RMZ_ID values into a comma-separated list (IDs 5, 9 and 12 give "5,9,12")
    ''' and sends it with MyPosiljalac2 to the per-document availability query.
    ''' </summary>
    Private Sub ProvjeriDostupnostPoDokumentu()
        'Prosljeđivanje dt dolaznih parametara
        Dim strSQL As New System.Text.StringBuilder

        For i = 0 To dolazniDT_ZaRN.Rows.Count - 1
            If strSQL.Length = 0 Then
                strSQL.Append(dolazniDT_ZaRN.Rows(i)("RMZ_ID"))
            Else
                strSQL.Append("," & dolazniDT_ZaRN.Rows(i)("RMZ_ID"))
            End If
        Next

        dtSta = New DataTable("Stavke")

        Dim myServis As New CloudRMServisi5.CloudRMServisi5Client
        myServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        myServis.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))
        Try
            ' Only the first table of the returned DataSet is used; each RMZ_DOK is rewritten to
            ' join the document number, a localized label and the RMZ_DATDOKPRATECI value, and
            ' AcceptChanges then clears the edit state.
            dtSta = myServis.RN_ProvjeraMaterijalaPoDokumentu(gFirmaGUID, CShort(MyPosiljalac2), strSQL.ToString).Tables(0)
            For i = 0 To dtSta.Rows.Count - 1
                dtSta.Rows(i)("RMZ_DOK") = "Broj:" & dtSta.Rows(i)("RMZ_DOK") & " " & LR(528) & " " & dtSta.Rows(i)("RMZ_DATDOKPRATECI")
            Next
            dtSta.AcceptChanges()
            myServis.Close()
            GCDostupnost.DataSource = dtSta
            gvDostupnost.ClearSelection()
            NamjestiPanele()
            myStep = 1
        Catch ex As Exception
            GlobalServiceMessage("ResponseForm-DostupnostPoDokumentu", ex.ToString)
        Finally
            ' The channel state decides the abort: if the call or Close failed, the channel is not
            ' Closed and is aborted.
            If myServis.State <> CommunicationState.Closed Then myServis.Abort()
        End Try

    End Sub

    ''' <summary>
    ''' Builds the same ID list as ProvjeriDostupnostPoDokumentu, but from the rows checked in the
    ''' header grid; with none checked it warns and returns at step 0.
    ''' </summary>
    Private Sub ProvjeriDostupnostMaterijala()
        Dim brojac As Integer = GView.SelectedRowsCount
        If brojac = 0 Then WarningMessage(LR(175)) : Exit Sub 'Čekiraj stavku po kojoj želiš prenijeti/dohvatiti podatke!

        Dim GridRow As DataRow

        Dim strSQL As New System.Text.StringBuilder

        For i As Integer = 0 To GView.SelectedRowsCount - 1
            ' Each handle from GetSelectedRows is mapped to its DataRow so RMZ_ID can be read.
            GridRow = GView.GetDataRow(GView.GetSelectedRows()(i))

            If strSQL.Length = 0 Then
                strSQL.Append(GridRow("RMZ_ID"))
            Else
                strSQL.Append("," & GridRow("RMZ_ID"))
            End If
        Next

        dtSta = New DataTable("Stavke")

        Dim myServis As New CloudRMServisi5.CloudRMServisi5Client
        myServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        myServis.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi5"))
        Try
            dtSta = myServis.RN_ProvjeraDostupnostiMaterijala(gFirmaGUID, CShort(MyPosiljalac2), strSQL.ToString).Tables(0)
            myServis.Close()
            GCSta.DataSource = dtSta
            GVSta.ClearSelection()
            NamjestiPanele()
            myStep = 1
        Catch ex As Exception
            GlobalServiceMessage("ResponseForm-DostupnostMaterijala", ex.ToString)
        Finally
            If myServis.State <> CommunicationState.Closed Then myServis.Abort()
        End Try

    End Sub


    ''' <summary>
    ''' Builds the outgoing table from the checked rows of GVSta, mapping the RMS_ columns onto
    ''' SIFRA, KOLICINA, NC, VPC, MPC and ROK; DialogResult None keeps the dialog open when nothing
    ''' is checked.
    ''' </summary>
    Private Sub PrebaciPoStavkama()
        Dim brojac As Integer = GVSta.SelectedRowsCount
        If brojac = 0 Then
            DialogResult = DialogResult.None
            WarningMessage(LR(175)) 'Čekiraj stavku po kojoj želiš prenijeti/dohvatiti podatke!
            Exit Sub
        End If

        Dim GridRow As DataRow

        Dim dt As New DataTable("Stavke")
        dt.Columns.Add("SIFRA", GetType(String))
        dt.Columns.Add("KOLICINA", GetType(Decimal))
        dt.Columns.Add("NC", GetType(Decimal))
        dt.Columns.Add("VPC", GetType(Decimal))
        dt.Columns.Add("MPC", GetType(Decimal))
        dt.Columns.Add("ROK", GetType(String))

        Dim newRow As DataRow
        For i As Integer = 0 To GVSta.SelectedRowsCount - 1
            GridRow = GVSta.GetDataRow(GVSta.GetSelectedRows()(i))
            newRow = dt.NewRow()
            newRow("SIFRA") = GridRow("RMS_SIFRA")
            newRow("KOLICINA") = GridRow("RMS_ULAZ")
            newRow("NC") = GridRow("RMS_NC")
            newRow("VPC") = GridRow("RMS_VPC")
            newRow("MPC") = GridRow("RMS_MPC")
            newRow("ROK") = GridRow("RMS_ROK")
            dt.Rows.Add(newRow)
        Next

        If dt.Rows.Count = 0 Then
            DialogResult = DialogResult.None
            WarningMessage(LR(175)) 'Čekiraj stavku po kojoj želiš prenijeti/dohvatiti podatke!
            Exit Sub
        End If

        ' The caller receives this new table, not dtSta, so only the checked rows and these six
        ' columns are passed.
        If _PrijenosnicaCallback IsNot Nothing Then
            _PrijenosnicaCallback.Invoke(dt)
            DialogResult = DialogResult.OK
        End If
    End Sub


    ''' <summary>
    ''' Loads the items for header ID zaZag into dtSta and binds them to GCSta, clearing the
    ''' selection so nothing starts out checked.
    ''' </summary>
    Private Sub PopulateGridStavki(ByVal zaZag As Integer)
        dtSta = New DataTable("Stavke")
        dtSta = classRMSta.PopulateGridStaKalk(zaZag)

        GCSta.DataSource = dtSta
        GVSta.ClearSelection()
    End Sub


    ''' <summary>
    ''' Acts only on the first call, while myStep is 0, swapping the header grid for the matching
    ''' result grid at the same position; the per-document mode returns early because Resursi
    ''' already set its button text.
    ''' </summary>
    Private Sub NamjestiPanele()
        If myStep = 0 Then 'Prvi put
            If MyPosiljalac = "RadniNalozi_DostupnostMaterijala" Then
                btnPrihvati.Text = "&Export"
            ElseIf MyPosiljalac = "RadniNalozi_DostupnostPoDokumentu" Then
                GControl.Visible = False
                GCDostupnost.Location = New Point(GControl.Location.X, GControl.Location.Y)
                GCDostupnost.Visible = True
                Exit Sub
            Else
                btnPrihvati.Text = LR(16, 0)
            End If
            GControl.Visible = False
            GCSta.Location = New Point(GControl.Location.X, GControl.Location.Y)
            GCSta.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Fills dtSta without binding it to a grid; the Cjenovnik_Kalkulacije branch sends these items
    ''' straight to the callback.
    ''' </summary>
    Private Sub PopulateStavkeKalk_u_DT(ByVal zaZagID As Integer)
        dtSta = New DataTable("Stavke")
        dtSta = classRMSta.PopulateGridStaKalk(zaZagID)
    End Sub

    ''' <summary>
    ''' Same as PopulateStavkeKalk_u_DT, but for the Cjenovnik_PomocniDokumenti items, loaded
    ''' through classServisiRM.
    ''' </summary>
    Private Sub PopulateStavkePomDok_u_DT(ByVal zaZagID As Integer)
        dtSta = New DataTable("Stavke")
        dtSta = classServisiRM.PopulateStaPomocniDokumenti(zaZagID)
    End Sub



#End Region

End Class
