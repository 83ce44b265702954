' Drives a work-order form's two grids: headers (GVZag) and the items of the focused header
' (GVSta). It also runs the dialogs and service calls that act on the focused order and restores
' the user's layout and settings. Focusing a node in the TLV tree sets _Konto and starts a header
' load on a background thread. The loaded table comes back through
' PopulateGridZagPrekoKlaseCallBack, which hands it to the UI thread via BeginInvoke. Loading the
' header grid is what makes item loading possible, since PopulateGridStavke reads the header
' focus. The isLoading flag is shared between the tree handler, the async loader and the callback.
Imports System.IO
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTreeList


Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraTreeList.ViewInfo

Partial Public Class RadniNalogForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Acts only when a real header row is focused, so neither the invalid handle nor the
    ''' auto-filter row is used. It passes that header's ID and parent ID to the dialog, and the
    ''' callback reloads the whole header list in the background.
    ''' </summary>
    Private Sub CijepanjeNaloga()
        If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
            ' The same dialog class serves RasporedMaterijalaNaRadnomNalogu with argument 1. Here
            ' argument 0 is passed.
            Dim frm As New RadniNalogRascjepForm(0)
            Using frm
                frm.myZag1 = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                frm.myZag2 = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
                frm.SetCallBack = AddressOf CijepanjeCallback
                frm.ShowDialog(Me)
            End Using
        End If
    End Sub

    Private Sub CijepanjeCallback(ByVal str1 As String)
        PopulateGridZagPrekoKlaseAsync()
    End Sub

    ''' <summary>
    ''' Uses the same guard and dialog as CijepanjeNaloga but with argument 1, and its callback
    ''' refreshes only the item grid.
    ''' </summary>
    Private Sub RasporedMaterijalaNaRadnomNalogu()
        If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
            Dim frm As New RadniNalogRascjepForm(1)
            Using frm
                frm.myZag1 = GVZag.GetFocusedRowCellValue(colRMZ_ID)
                frm.myZag2 = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
                frm.SetCallBack = AddressOf RasporedMaterijalaCallback
                frm.ShowDialog(Me)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Reads the header focus at callback time. The dialog is opened modally, so the focus is still
    ''' the row that was passed in.
    ''' </summary>
    Private Sub RasporedMaterijalaCallback(ByVal str1 As String)
        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID))
    End Sub

    ''' <summary>
    ''' Needs a focused header and at least one loaded item row in dtSta before it asks for
    ''' confirmation. A non-empty service response is shown through MyNotePad, while an empty one
    ''' counts as success and shows "Gotovo!".
    ''' </summary>
    Private Sub DodavanjeNaimenovanjaNaNalog()
        If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
            If dtSta.Rows.Count = 0 Then Exit Sub

            ShowYesNo(LR(2855, -1), LR(1811, -1), "lorneTra EDI", False)
            ' gYesNo is the shared result of ShowYesNo, and any answer other than NO is treated as
            ' confirmation.
            If gYesNo <> ENUM_YES_NO.NO Then
                Dim sMsgResponse As String = ""
                sMsgResponse = classServisiRM.RadniNalozi_DodavanjeUCDova(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID))
                If Not String.IsNullOrEmpty(sMsgResponse) Then
                    MyNotePad(ParsirajCloudOdgovor(sMsgResponse))
                Else
                    OKMessage("Gotovo!")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors DodavanjeNaimenovanjaNaNalog with a different prompt and service call. The guards,
    ''' the confirmation rule and the handling of the response are the same.
    ''' </summary>
    Private Sub RazduzivanjeNaimenovanjaNaloga()
        If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
            If dtSta.Rows.Count = 0 Then Exit Sub

            ShowYesNo(LR(3129, -1), LR(1811, -1), "lorneTra EDI", False)
            If gYesNo <> ENUM_YES_NO.NO Then
                Dim sMsgResponse As String = ""
                sMsgResponse = classServisiRM.RadniNalozi_RazduzivanjeUCDova(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID))
                If Not String.IsNullOrEmpty(sMsgResponse) Then
                    MyNotePad(ParsirajCloudOdgovor(sMsgResponse))
                Else
                    OKMessage("Gotovo!")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only available online. The services dialog receives the current warehouse _Konto, and its
    ''' callback reloads the header list asynchronously.
    ''' </summary>
    Private Sub KreiranjeRadnihNalogaIzDnevnihFaktura()
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Using frm As New LineWin.RadniNaloziServisi
                frm.mySkladiste = _Konto
                frm.SetCallback = AddressOf KreiranjeIzServisaCallback
                frm.ShowDialog()
            End Using
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub KreiranjeIzServisaCallback(ByVal Obavijest As String)
        PopulateGridZagPrekoKlaseAsync()
    End Sub

    ''' <summary>
    ''' Builds a table of item keys, code, output quantity and header warehouse, and sends it to the
    ''' service. With jeLiSve True it holds one row per row of dtSta, the underlying table, so grid
    ''' filtering does not reduce it. With False it holds only the focused item. A focused item row
    ''' is required in both cases.
    ''' </summary>
    Private Sub UpdateNCMaterijala(jeLiSve As Boolean)
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If Not (GVSta.FocusedRowHandle = GridControl.InvalidRowHandle Or GVSta.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then
                SetHourGlass(True)
                ' The column names and types shown here are the shape handed to the service calls.
                ' Cell values are converted to these types when assigned to the row.
                Dim dtData As New DataTable("Stavke")
                dtData.Columns.Add("RMS_ID", GetType(System.Decimal))
                dtData.Columns.Add("RMS_OTACID", GetType(System.Decimal))
                dtData.Columns.Add("RMS_SIFRA", GetType(System.String))
                dtData.Columns.Add("RMS_IZLAZ", GetType(System.Decimal))
                dtData.Columns.Add("RMZ_SKLADISTE", GetType(System.Int16))
                Dim row As DataRow
                If jeLiSve = True Then
                    For i As Int32 = 0 To dtSta.Rows.Count - 1
                        row = dtData.NewRow
                        row("RMS_ID") = dtSta.Rows(i)("RMS_ID")
                        row("RMS_OTACID") = dtSta.Rows(i)("RMS_OTACID")
                        row("RMS_SIFRA") = dtSta.Rows(i)("RMS_SIFRA")
                        row("RMS_IZLAZ") = dtSta.Rows(i)("RMS_IZLAZ")
                        ' Every row takes the warehouse of the focused header, because all items
                        ' in dtSta belong to that header.
                        row("RMZ_SKLADISTE") = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                        dtData.Rows.Add(row)
                    Next
                    classServisiRM.RadniNalozi_OsvjeziNC_SveStavke(dtData)
                Else
                    row = dtData.NewRow
                    row("RMS_ID") = GVSta.GetFocusedRowCellValue(colRMS_ID)
                    row("RMS_OTACID") = GVSta.GetFocusedRowCellValue(colRMS_OTACID)
                    row("RMS_SIFRA") = GVSta.GetFocusedRowCellValue(colRMS_SIFRA)
                    row("RMS_IZLAZ") = GVSta.GetFocusedRowCellValue(colRMS_IZLAZ)
                    row("RMZ_SKLADISTE") = GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE)
                    dtData.Rows.Add(row)
                    ' The single-item call receives the item keys separately as well as inside the
                    ' one-row table.
                    classServisiRM.RadniNalozi_OsvjeziNC_Stavka(GVSta.GetFocusedRowCellValue(colRMS_ID), GVSta.GetFocusedRowCellValue(colRMS_OTACID), dtData)
                End If
                ' The item grid is reloaded so the refreshed values become visible.
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID), GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID))
                SetHourGlass(False)
            End If
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Decodes cboGodina into a mode, year and prefix. "Dnevnik" gives mode 0 with zeros, a plain
    ''' number gives mode 2 with that year, and any other text gives mode 1. For example, "5-2024"
    ''' splits into "5" and "2024", giving lokalENova 5 and lokalGod 2024. The hourglass started
    ''' here is cleared only in UpdateGridZagThreadSafe.
    ''' </summary>
    Private Sub PopulateGridZagPrekoKlaseAsync()
        Dim lokalGod As Int16
        Dim lokalOstalo, lokalENova As Int16
        SetHourGlass(True)
        If cboGodina.EditValue = "Dnevnik" Then
            lokalOstalo = 0
            lokalENova = 0
            lokalGod = 0
        ElseIf Not IsNumeric(cboGodina.EditValue) Then
            lokalOstalo = 1
            Dim arr As String()
            arr = cboGodina.EditValue.ToString.Split("-")
            lokalENova = CShort(arr(0).ToString)
            lokalGod = CShort(arr(1).ToString)
        Else
            lokalOstalo = 2
            lokalENova = 0
            lokalGod = cboGodina.EditValue
        End If

        ' Setting isLoading makes TLV_FocusedNodeChanged ignore node changes until the callback
        ' clears the flag.
        isLoading = True
        ' A new loader replaces the field on each call, and UpdateGridZagThreadSafe disposes it
        ' once the grid is bound.
        clAsync = New classRMAsync(Me, Me.Name, "Zag")
        ' The lambda captures local values computed on the UI thread, so the worker never reads
        ' cboGodina itself. Marking the thread as background lets the process exit without waiting
        ' for it.
        populateThread = New System.Threading.Thread(New System.Threading.ThreadStart(Sub() clAsync.PopulateGridZagRNKlasa(_Konto, VrsteDokumenata.RadniNalog, lokalOstalo, lokalGod, lokalENova)))
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridZag"
        populateThread.Start()
    End Sub

    ''' <summary>
    ''' Is expected to run off the UI thread. It only stores the table and clears isLoading, then
    ''' queues the grid update with BeginInvoke without waiting for it.
    ''' </summary>
    Friend Sub PopulateGridZagPrekoKlaseCallBack(myDT As DataTable, msg As String)
        isLoading = False
        dtZag = myDT
        Me.GCZag.BeginInvoke(New MethodInvoker(AddressOf UpdateGridZagThreadSafe))
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. It binds dtZag, focuses and selects the first row, applies the rights
    ''' for that row's warehouse, disposes the loader and re-enables buttons.
    ''' </summary>
    Private Sub UpdateGridZagThreadSafe()
        GCZag.DataSource = dtZag
        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If
        ' With an empty table no data row is focused, so PostaviPravo is not called and the
        ' earlier rights stay in effect.
        If GVZag.FocusedRowHandle >= 0 Then
            PostaviPravo(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_SKLADISTE))
        End If
        If Not clAsync Is Nothing Then
            clAsync.Dispose()
        End If
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Uses the same cboGodina decoding as PopulateGridZagPrekoKlaseAsync but loads on the calling
    ''' thread. It does not touch isLoading or clAsync and does not call PostaviPravo.
    ''' </summary>
    Private Sub PopulateGridZaglavljaSinhrono()
        Dim lokalGod As Int16
        Dim lokalOstalo, lokalENova As Int16
        SetHourGlass(True)
        If cboGodina.EditValue = "Dnevnik" Then
            lokalOstalo = 0
            lokalENova = 0
            lokalGod = 0
        ElseIf Not IsNumeric(cboGodina.EditValue) Then
            lokalOstalo = 1
            Dim arr As String()
            arr = cboGodina.EditValue.ToString.Split("-")
            lokalENova = CShort(arr(0).ToString)
            lokalGod = CShort(arr(1).ToString)
        Else
            lokalOstalo = 2
            lokalENova = 0
            lokalGod = cboGodina.EditValue
        End If
        dtZag = classRMZag.PopulateGridZagRN(_Konto, VrsteDokumenata.RadniNalog, lokalOstalo, lokalGod, lokalENova)
        GCZag.DataSource = dtZag
        GVZag.ClearSelection()
        If dtZag.Rows.Count > 0 Then
            GVZag.FocusedRowHandle = 0
            GVZag.SelectRow(0)
        End If
        ButtonsEnabled()
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' The parameters are Int32, so the Object values passed from GetFocusedRowCellValue are
    ''' converted implicitly. The first table of the returned set feeds the item grid, and the
    ''' second feeds the product lookup. If the set has no tables, dtSta and dtProizvodi keep their
    ''' previous contents. Without a focused header the item grid is unbound.
    ''' </summary>
    Private Sub PopulateGridStavke(zaZag As Int32, ZaOtacID As Int32)
        If GVZag.RowCount > 0 AndAlso GVZag.FocusedRowHandle <> GridControl.InvalidRowHandle Then
            Dim ds As New DataSet("Stavke")
            ds = classRMSta.PopulateGridStaRN(zaZag, ZaOtacID)
            If ds.Tables.Count > 0 Then
                dtSta = ds.Tables(0)
                dtProizvodi = ds.Tables(1)
            End If
            GCSta.DataSource = dtSta
            GVSta.ClearSelection()
            If dtSta.Rows.Count > 0 Then
                GVSta.SelectRow(0)
                GVSta.FocusedRowHandle = 0
            End If
            PopulateLookupProizvodi(dtProizvodi)
            ds.Dispose()
        Else
            GCSta.DataSource = Nothing
        End If
        ButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Loads lookup rows for a parent ID and applies them through Me.Invoke. That call blocks until
    ''' PopulateLookupProizvodi has run on the UI thread, so this method can be called from a
    ''' worker.
    ''' </summary>
    Private Sub PopuniProizvodeZaStavke(ByVal otacID As Integer)
        Dim dtStavke As New DataTable("StavkeZaglavlja")
        dtStavke = classRMSta.PopulateLookupStavkiRN(otacID)
        Dim myDataDelegat As New DataDelegat(AddressOf PopulateLookupProizvodi)
        Me.Invoke(myDataDelegat, New Object() {dtStavke})
    End Sub

    ''' <summary>
    ''' The columns are cleared first so that repeated loads do not stack duplicate NAZIV columns.
    ''' The editor stores RMS_ID and shows NAZIV.
    ''' </summary>
    Private Sub PopulateLookupProizvodi(myDT As DataTable)
        LookUpZaSifru.Properties.Columns.Clear()
        LookUpZaSifru.Properties.DataSource = myDT
        LookUpZaSifru.Properties.ValueMember = "RMS_ID"
        LookUpZaSifru.Properties.DisplayMember = "NAZIV"
        Dim monedaColumn As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("NAZIV", "NAZIV", 200)
        LookUpZaSifru.Properties.Columns.Add(monedaColumn)
    End Sub

    ''' <summary>
    ''' Loads the warehouse list with arguments 0 and -1, then binds it synchronously on the UI
    ''' thread through Invoke.
    ''' </summary>
    Private Sub PopulateLookupSkladistaNa()
        Dim dt As DataTable = classSklad.PopulateLookupSklad(0, -1)
        Dim myDataDelegat As New DataDelegat(AddressOf DisplayDataDelegatComboSkladista)
        Me.Invoke(myDataDelegat, New Object() {dt})
    End Sub

    ''' <summary>
    ''' The delegate's BeginInvoke runs PopulateInicijalnoSviCombo on a thread-pool thread.
    ''' HandleCallBackComboi then receives its completion.
    ''' </summary>
    Private Sub PopulateComboBoxova()
        Dim myComboDelegat As New ComboDelegat(AddressOf PopulateInicijalnoSviCombo)
        myComboDelegat.BeginInvoke(New AsyncCallback(AddressOf HandleCallBackComboi), myComboDelegat)
    End Sub

    Private Sub PopulateInicijalnoSviCombo()
        PopulateLookupSkladistaNa()
    End Sub

    ''' <summary>
    ''' EndInvoke rethrows any exception raised on the worker. The error is reported on the UI
    ''' thread only while the form still exists and has a handle.
    ''' </summary>
    Private Sub HandleCallBackComboi(ByVal rezult As IAsyncResult)
        Try
            DirectCast(rezult.AsyncState, ComboDelegat).EndInvoke(rezult)
        Catch ex As Exception
            If Not IsDisposed AndAlso IsHandleCreated Then Me.BeginInvoke(New Action(Sub() GlobalServiceMessage("RadniNalogForm-PopulateInicijalnoSviCombo", ex.ToString)))
        End Try
    End Sub

    ''' <summary>
    ''' One warehouse table feeds two lookups. The second gets a Copy, so the two editors never
    ''' share one DataTable instance.
    ''' </summary>
    Private Sub DisplayDataDelegatComboSkladista(myDT As DataTable)
        LookUpSkladistaNa.Properties.DataSource = myDT
        LookUpSkladistaNa.Properties.ValueMember = "SKL_ID"
        LookUpSkladistaNa.Properties.DisplayMember = "SKL_NAZIV"
        Dim monedaColumn As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 200)
        LookUpSkladistaNa.Properties.Columns.Add(monedaColumn)

        LookUpKomSkladiste.Properties.DataSource = myDT.Copy
        LookUpKomSkladiste.Properties.ValueMember = "SKL_ID"
        LookUpKomSkladiste.Properties.DisplayMember = "SKL_NAZIV"
        Dim monedaColumn2 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 200)
        LookUpKomSkladiste.Properties.Columns.Add(monedaColumn2)
        myDT.Dispose()
    End Sub

    ''' <summary>
    ''' Does nothing unless the header layout file exists. ForceInitialize creates the grid's
    ''' columns before the saved layout is applied to them. Settings are keyed as
    ''' "UserID|FormName|Name". A missing or unconvertible setting ends the Try silently, and any
    ''' settings after it are left at their defaults. The item layout is restored only when both
    ''' files exist.
    ''' </summary>
    Private Sub LoadUserSettings()
        If File.Exists(putDoXMLFaz) = True Then
            GCZag.ForceInitialize()
            GVZag.RestoreLayoutFromXml(putDoXMLFaz)
            Try
                Me.StartPosition = CType( _
                GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp").Value1, FormStartPosition)
                Me.ClientSize = New System.Drawing.Size(CInt( _
                GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value1), CInt( _
                GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size").Value2))
                Me.Location = New System.Drawing.Point(CInt( _
                GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value1), CInt( _
                GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location").Value2))
                SCC.SplitterPosition = CInt( _
                GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|" & "SplitterPosition").Value1)
            Catch ex As Exception

            End Try
            If File.Exists(putDoXMLFas) = True Then
                GCSta.ForceInitialize()
                GVSta.RestoreLayoutFromXml(putDoXMLFas)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Column filters are cleared before saving so that a reopened form does not start filtered.
    ''' </summary>
    Private Sub SaveUserSettings()
        GVZag.ClearColumnsFilter()
        GVSta.ClearColumnsFilter()
        GVZag.SaveLayoutToXml(putDoXMLFaz)
        GVSta.SaveLayoutToXml(putDoXMLFas)

        Dim mySettings As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        mySettings.SettingName = "Size"
        mySettings.Value1 = CStr(Me.ClientSize.Width)
        mySettings.Value2 = CStr(Me.ClientSize.Height)
        GetUser.UserSettings.Save(mySettings, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Size")
        mySettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        mySettings.SettingName = "Location"
        mySettings.Value1 = CStr(Me.Location.X)
        mySettings.Value2 = CStr(Me.Location.Y)
        GetUser.UserSettings.Save(mySettings, GetUser.UserID & "|" & Me.Name.ToString & "|" & "Location")
        mySettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        mySettings.SettingName = "StartUp"
        ' StartUp is stored as 0, which is FormStartPosition.Manual. This is what lets the saved
        ' Location take effect when LoadUserSettings restores it.
        mySettings.Value1 = CStr(0)
        mySettings.Value2 = CStr(0)
        GetUser.UserSettings.Save(mySettings, GetUser.UserID & "|" & Me.Name.ToString & "|" & "StartUp")
        mySettings = New classUserSettings(GetUser.UserID, Me.Name.ToString)
        mySettings.SettingName = "SplitterPosition"
        mySettings.Value1 = CStr(SCC.SplitterPosition)
        mySettings.Value2 = CStr(0)
        GetUser.UserSettings.Save(mySettings, GetUser.UserID & "|" & Me.Name.ToString & "|" & "SplitterPosition")
    End Sub

    ''' <summary>
    ''' Once the header layout file is gone, LoadUserSettings skips all restoring until that file is
    ''' written again.
    ''' </summary>
    Private Sub DeleteUserSettings()
        If File.Exists(putDoXMLFaz) = True Then File.Delete(putDoXMLFaz)
        If File.Exists(putDoXMLFas) = True Then File.Delete(putDoXMLFas)
        Me.Close()
    End Sub

    ''' <summary>
    ''' While a load is running, node changes are ignored. Otherwise _Konto becomes the display text
    ''' of the node's SKL_ID, rights are applied for that value and a background header load starts.
    ''' </summary>
    Private Sub TLV_FocusedNodeChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TLV.FocusedNodeChanged
        If isLoading = False Then
            isLoading = True
            _Konto = TLV.FocusedNode.GetDisplayText(tlvSKL_ID)
            PostaviPravo(TLV.FocusedNode.GetValue(tlvSKL_ID))
            PopulateGridZagPrekoKlaseAsync()
        End If
    End Sub

    ''' <summary>
    ''' Cells of the focused node are painted in the system highlight colours. Setting Handled
    ''' suppresses the default drawing.
    ''' </summary>
    Private Sub TLV_CustomDrawNodeCell(ByVal sender As Object, ByVal e As DevExpress.XtraTreeList.CustomDrawNodeCellEventArgs) Handles TLV.CustomDrawNodeCell
        If e.Node Is TLV.FocusedNode Then
            e.Cache.FillRectangle(SystemBrushes.Highlight, e.Bounds)
            e.Cache.DrawString(e.CellText, e.Appearance.Font, SystemBrushes.HighlightText, e.Bounds, e.Appearance.GetStringFormat)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Root nodes use image 0, the focused child node uses 2 and other child nodes use 1.
    ''' </summary>
    Private Sub TLV_GetSelectImage(ByVal sender As System.Object, ByVal e As DevExpress.XtraTreeList.GetSelectImageEventArgs) Handles TLV.GetSelectImage
        If e.Node.ParentNode Is Nothing Then
            e.NodeImageIndex = 0
        ElseIf e.FocusedNode Then
            e.NodeImageIndex = 2
        Else
            e.NodeImageIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Negative handles, such as group rows, are skipped. A data row whose RMZ_FAKPOPUST exceeds
    ''' 0.08 gets a WhiteSmoke to OrangeRed background.
    ''' </summary>
    Private Sub GVZag_RowStyle(ByVal sender As Object, ByVal e As RowStyleEventArgs) Handles GVZag.RowStyle
        Dim View As GridView = CType(sender, GridView)
        If (e.RowHandle >= 0) Then
            Dim popust As Decimal = NullToNula(View.GetRowCellValue(e.RowHandle, colRMZ_FAKPOPUST))
            If popust > 0.08D Then
                e.Appearance.BackColor = Color.WhiteSmoke
                e.Appearance.BackColor2 = Color.OrangeRed
            End If
        End If
    End Sub

    ''' <summary>
    ''' The RMZ_DOK cell turns red when the row's RMZ_ID display text converts to a negative number.
    ''' </summary>
    Private Sub GVZag_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GVZag.CustomDrawCell
        If e.Column.FieldName = "RMZ_DOK" Then
            If e.RowHandle >= 0 Then
                If CInt(GVZag.GetRowCellDisplayText(e.RowHandle, colRMZ_ID)) < 0 Then e.Appearance.ForeColor = Color.Red
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the indicator cell with the invalid handle is restyled. The default look is drawn
    ''' first, then a red overlay at alpha 100 and a red border. The rectangle shrinks by one pixel
    ''' so the border's right and bottom edges stay inside the bounds.
    ''' </summary>
    Private Sub GVZag_CustomDrawRowIndicator(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GVZag.CustomDrawRowIndicator
        If (e.RowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle) Then
            e.Handled = True
            e.Painter.DrawObject(e.Info)
            Dim rect As Rectangle = e.Bounds
            Using br As New SolidBrush(Color.FromArgb(100, 255, 0, 0))
                e.Cache.FillRectangle(br, rect)
            End Using
            rect.Height = rect.Height - 1
            rect.Width = rect.Width - 1
            e.Cache.DrawRectangle(Pens.Red, rect)
        End If
    End Sub
End Class
