' Handles the toolbar and menu buttons of the calculation form: saving, cancelling and opening
' header and item edits, printing, exports, layout and imports. The save handlers first call
' SnimiStavku and, only when it succeeds, push the edited item into dtSta. Both item grids, GVSta
' and GVSta2, show that same table. The handlers then either move on to another item or leave edit
' mode through LockBasicWindow(0). Import handlers run only online with a real header row focused;
' they send data to services, then reload the items and the header and queue background cache
' refreshes. One handler splits an XML transport file into files of at most 50 distinct keys, each
' key built from tariff, unit and origin.
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraSpreadsheet
Imports System.ServiceModel
Imports System.Threading

Partial Public Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Saves the item being edited and keeps the form in edit mode, so the user can go straight on
    ''' to the next item. Nothing changes in the grids unless SnimiStavku returns True.
    ''' </summary>
    Private Sub SNIMI_STAVKU_MASTER()

        If SnimiStavku() Then

            Sviraj("STAVKA")
            serBrDT?.Dispose()

            ' A new item is added as a row; an existing one has its grid row overwritten in place.
            If isNew Then
                ' On the first item of a header the grids may have no data source yet, so they are
                ' bound here before the row is added.
                If GCSta.DataSource Is Nothing Then

                    ' Clone copies only the column layout of the cached item table, so the grids
                    ' start empty but with the right columns.
                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then
                        dtSta = classRMOffLine.cachoRM.Tables("tblRMSta").Clone
                        dtSta.Rows.Clear()
                    End If

                    ' Both grids are bound to the same dtSta, so one Rows.Add shows the item in
                    ' both.
                    GCSta.DataSource = dtSta
                    GCSta2.DataSource = dtSta

                End If

                ' The row is filled from clSta, and then the grids are refreshed so the new row
                ' gets a row handle before it is located.
                dtSta.Rows.Add(clSta.DodajDataRow(clSta, dtSta.NewRow))
                GCSta.RefreshDataSource()
                GCSta2.RefreshDataSource()
                ' The new row is found by its ID (staid) rather than by position, because sorting
                ' or grouping in the view can place it anywhere; the handle found is then focused
                ' in both views.
                myFasRowIndex = GVSta.LocateByValue(0, colRMS_ID, staid)
                GVSta.ClearSelection()
                GVSta.FocusedRowHandle = myFasRowIndex
                GVSta2.ClearSelection()
                GVSta2.FocusedRowHandle = myFasRowIndex
                GVSta2.SelectRow(myFasRowIndex)
                ' clSta is disposed before NovaStavka(False) opens a blank item for the next
                ' entry.
                clSta.Dispose()
                NovaStavka(False)
            Else
                ' myFasRowIndex is the row handle of the item being edited, and the saved values
                ' are written back into that grid row.
                clSta.IzmjeniDataRow(clSta, GVSta.GetDataRow(myFasRowIndex))
                clSta.IzmjeniDataRow(clSta, GVSta2.GetDataRow(myFasRowIndex))

                ' After an edit, focus moves to the next row; if the focused handle does not
                ' change, the edited row was the last one.
                Dim oldRow As Integer = GVSta.FocusedRowHandle
                GVSta.MoveNext()

                ' On the last row there is nothing further to edit, so edit mode is closed. The
                ' summary update bracket keeps the footer totals from being recalculated while the
                ' window state changes.
                If oldRow = GVSta.FocusedRowHandle Then
                    clSta.Dispose()

                    GVSta.BeginSummaryUpdate()

                    LockBasicWindow(0)

                    GVSta.EndSummaryUpdate()
                Else
                    ' Otherwise editing carries on with the row that now has focus, and its handle
                    ' becomes the new myFasRowIndex.
                    myFasRowIndex = GVSta.FocusedRowHandle
                    clSta.Dispose()
                    IzmjeniStavku(False)
                End If
            End If

            ' Button states are reset with the name of the button that started the save.
            ButtonsEnabled(NameOf(btnSnimiSta))

        End If

    End Sub

    Private Sub btnSnimiSta_Click(sender As Object, e As EventArgs) Handles btnSnimiSta.Click
        SNIMI_STAVKU_MASTER()
    End Sub

    ''' <summary>
    ''' Same save as SNIMI_STAVKU_MASTER, but afterwards it always leaves edit mode instead of
    ''' opening another item.
    ''' </summary>
    Private Sub btnSnimiStaZatvori_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSnimiStaZatvori.ItemClick

        If SnimiStavku() Then

            Sviraj("STAVKA")

            If isNew Then
                If GCSta.DataSource Is Nothing Then

                    If dtSta Is Nothing OrElse dtSta.Columns.Count = 0 Then
                        dtSta = classRMOffLine.cachoRM.Tables("tblRMSta").Clone
                        dtSta.Rows.Clear()
                    End If

                    GCSta.DataSource = dtSta
                    GCSta2.DataSource = dtSta

                End If

                dtSta.Rows.Add(clSta.DodajDataRow(clSta, dtSta.NewRow))
                GCSta.RefreshDataSource()
                GCSta2.RefreshDataSource()
                ' Here the new row is found through the second view and its ID column colRMS_ID2,
                ' and that handle is selected in both views.
                myFasRowIndex = GVSta2.LocateByValue(0, colRMS_ID2, staid)
                GVSta.SelectRow(myFasRowIndex)
                GVSta2.SelectRow(myFasRowIndex)
            Else
                clSta.IzmjeniDataRow(clSta, GVSta.GetDataRow(myFasRowIndex))
                clSta.IzmjeniDataRow(clSta, GVSta2.GetDataRow(myFasRowIndex))
            End If

            ' clSta is disposed and the window unlocked whether the item was new or edited.
            ButtonsEnabled(NameOf(btnSnimiStaZatvori))
            clSta.Dispose()

            LockBasicWindow(0)

        End If

    End Sub

    ''' <summary>
    ''' Cancels the item edit: the fields are cleared and clSta released before the window leaves
    ''' edit mode, and nothing is written to dtSta.
    ''' </summary>
    Private Sub btnOtkaziSta_Click(sender As Object, e As EventArgs) Handles btnOtkaziSta.Click
        ClearStavke()
        clSta.Dispose()
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub

    Private Sub btnNovoZaglavlje_Click(sender As Object, e As EventArgs) Handles btnNovoZaglavlje.Click
        NovoZaglavlje()
    End Sub

    Private Sub btnIzmjeniZaglavlje_Click(sender As Object, e As EventArgs) Handles btnIzmjeniZaglavlje.Click
        IzmjeniZaglavlje()
    End Sub

    Private Sub btnNovaStavka_Click(sender As Object, e As EventArgs) Handles btnNovaStavka.Click
        NovaStavka(True)
    End Sub

    Private Sub btnIzmjeniStavku_Click(sender As Object, e As EventArgs) Handles btnIzmjeniStavku.Click
        IzmjeniStavku(True)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    ''' <summary>
    ''' The print buttons differ only in the arguments they pass to Printaj or
    ''' PrintajPopratneDokumente, which pick the report that is produced.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Printaj(False, 0, False, False, False)
    End Sub

    Private Sub btnKomisija_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnKomisija.ItemClick
        Printaj(False, 0, False, True, False)
    End Sub

    Private Sub btnPrintPrijemniList_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintPrijemniList.ItemClick
        PrintajPopratneDokumente(0)
    End Sub

    Private Sub btnPrintPrijemniListDodani_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintPrijemniListDodani.ItemClick
        PrintajPopratneDokumente(101)
    End Sub

    Private Sub btnPrintPrijemniLokacija_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintPrijemniLokacija.ItemClick
        PrintajPopratneDokumente(102)
    End Sub

    Private Sub btnPrintPrijemniBarKod_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintPrijemniBarKod.ItemClick
        PrintajPopratneDokumente(10)
    End Sub

    Private Sub btnPrijemiListFEFO_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrijemiListFEFO.ItemClick
        PrintajPopratneDokumente(11)
    End Sub

    Private Sub btnPrintLabele_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintLabele.ItemClick
        PrintajPopratneDokumente(1)
    End Sub

    Private Sub btnPrintZbirnoPrintanje_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintZbirnoPrintanje.ItemClick
        ' The batch print dialog gets the account, the caller name and a posting table built by
        ' PripremiDTKnjizenja. The dialog is modal and is disposed when it closes.
        Using frm As New FaktureZbirnoPrintForm
            frm.myKonto = _Konto
            frm.myPOSPoziv = False
            frm.myPosiljalac = "Kalkulacije"
            frm.DTKnjizenja = PripremiDTKnjizenja()
            ' The dialog calls back into ZbrirnoPrintanjeCallback, which takes no action.
            frm.SetPrintCallback = AddressOf ZbrirnoPrintanjeCallback
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ZbrirnoPrintanjeCallback(str1 As String)
    End Sub

    Private Sub btnPrintUlazSpedicija_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintUlazSpedicija.ItemClick
        PrintajPopratneDokumente(2)
    End Sub

    Private Sub btnPrintRazduzniList_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintRazduzniList.ItemClick
        PrintajPopratneDokumente(3)
    End Sub

    Private Sub btnPrintPovratDobavljacu_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintPovratDobavljacu.ItemClick
        PrintajPopratneDokumente(4)
    End Sub

    Private Sub btnPrintPovratDobavljacuBarKod_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintPovratDobavljacuBarKod.ItemClick
        PrintajPopratneDokumente(41)
    End Sub

    Private Sub btnPrintPovratDobavljacu2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintPovratDobavljacu2.ItemClick
        PrintajPopratneDokumente(42)
    End Sub

    Private Sub btnPrintEvidencijaMaterijala_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintEvidencijaMaterijala.ItemClick
        PrintajPopratneDokumente(5)
    End Sub

    Private Sub btnPrintKalkulacijeBarKod_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintKalkulacijeBarKod.ItemClick
        Printaj(False, 1, False, False, False)
    End Sub

    Private Sub btnPrintKalkulacijaDodatni_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintKalkulacijaDodatni.ItemClick
        Printaj(False, 1, False, False, True)
    End Sub

    Private Sub btnPrintObrazacKCV_KCM_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintObrazacKCV_KCM.ItemClick
        Printaj(False, 0, True, False, False)
    End Sub

    Private Sub btnPrintCarinskihTarifaStanje_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintCarinskihTarifaStanje.ItemClick
        KontrolaCarinskihTarifa()
    End Sub

    Private Sub btnPrintRazduzniListDodatak_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnPrintRazduzniListDodatak.ItemClick
        PrintajPopratneDokumente(6)
    End Sub

    Private Sub btnServisi_Click(sender As Object, e As EventArgs) Handles btnServisi.Click
        KreiranjeKalkulacijeIzNarudzbi()
    End Sub

    Private Sub btnSnimiIzgled_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnSnimiIzgled.ItemClick
        SaveUserSettings()
    End Sub

    Private Sub btnDefaultIzgled_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDefaultIzgled.ItemClick
        DeleteUserSettings()
    End Sub

    ''' <summary>
    ''' Sizes the form to the primary screen's working area with a 20-pixel left margin and 10
    ''' pixels from the top. Example: a 1920×1040 working area gives 1880×840 when the ribbon is
    ''' expanded and 1880×940 when it is minimized.
    ''' </summary>
    Private Sub btnAutoSizeForme_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnAutoSizeForme.ItemClick
        ' An expanded ribbon takes extra height, so 200 pixels are subtracted instead of 100.
        If fmain.RibonAplikacije.Minimized = False Then
            Me.Width = Screen.PrimaryScreen.WorkingArea.Width - 40
            Me.Height = Screen.PrimaryScreen.WorkingArea.Height - 100 - 100
            Me.Location = New Point(20, 10)
        Else
            Me.Width = Screen.PrimaryScreen.WorkingArea.Width - 40
            Me.Height = Screen.PrimaryScreen.WorkingArea.Height - 100
            Me.Location = New Point(20, 10)
        End If
    End Sub

    Private Sub btnMobilniCitaci_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnMobilniCitaci.ItemClick

        ' The invalid handle means no header row is focused, and the auto-filter handle is the
        ' filter row; neither has a header to act on. Or evaluates both comparisons, which is
        ' harmless here.
        If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then

            ' The reader form is opened for the focused header's partner and reports back through
            ' MobilniCitaciCallBack.
            Using frmRMCitaci As New RMCitaciForm(CStr(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)), "Kalkulacija")
                frmRMCitaci.SetCitaciCallBack = AddressOf MobilniCitaciCallBack
                frmRMCitaci.myNoviDok = False
                frmRMCitaci.ShowDialog(Me)
            End Using

        End If

    End Sub

    ''' <summary>
    ''' Receives rows read by mobile readers and sends them to the service for the focused header,
    ''' using the current account and warehouse type. The items are then reloaded from the service's
    ''' result.
    ''' </summary>
    Private Sub MobilniCitaciCallBack(Model As Int16, DTStavke As DataTable, noviDok As Boolean)

        Dim mRet As String = ""

        SetHourGlass(True)

        mRet = classServisiRM.MobilniCitaci_Kalkulacija(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)),
                                                       _Konto,
                                                       CByte(VrstaSkladista),
                                                       DTStavke,
                                                       noviDok)

        ' Only a non-empty service reply is shown, after ParsirajCloudOdgovor has parsed it.
        If Not String.IsNullOrEmpty(mRet) Then
            MyNotePad(ParsirajCloudOdgovor(mRet))
        End If

        ' The item grid is reloaded even when the reply is empty, so it always reflects what the
        ' service stored.
        PopulateGridStavke(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)))

        SetHourGlass(False)

    End Sub

    ''' <summary>
    ''' The export buttons differ only in the code they pass to Servisi.
    ''' </summary>
    Private Sub btnExportJedinicneDeklaracije_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportJedinicneDeklaracije.ItemClick
        Servisi(8)
    End Sub

    Private Sub btnExportKolicinskeDeklaracije_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportKolicinskeDeklaracije.ItemClick
        Servisi(9)
    End Sub

    Private Sub btnExportJedinicneDeklaracijeCSV_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportJedinicneDeklaracijeCSV.ItemClick
        Servisi(101)
    End Sub

    Private Sub btnExportKolicinskeDeklaracijeCSV_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportKolicinskeDeklaracijeCSV.ItemClick
        Servisi(102)
    End Sub

    Private Sub btnExportJedinicneDeklaracijeCSVNC_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportJedinicneDeklaracijeCSVNC.ItemClick
        Servisi(103)
    End Sub

    Private Sub btnImportGS_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImportGS.ItemClick

        ' Offline mode cannot run this import; OpcijaNijeDostupnaUOffLine is called instead.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then

                OpenFD.DefaultExt = "xml"
                OpenFD.Filter = "XML Files (*.xml)|*.xml"
                OpenFD.Title = "Import Transport File"
                OpenFD.AddExtension = True
                OpenFD.FileName = ""
                Dim myFName As String = ""

                ' Cancelling the dialog leaves myFName empty, and the empty-name check below then
                ' skips the import.
                If OpenFD.ShowDialog() = DialogResult.OK Then
                    myFName = OpenFD.FileName
                End If

                If Not String.IsNullOrEmpty(myFName) Then

                    Dim ds As New System.Data.DataSet("Transport")
                    Dim mRet As String = ""

                    ' XmlReadMode.Auto builds the tables from the schema or data found in the
                    ' file, so the dataset's layout follows the file.
                    ds.ReadXml(myFName, XmlReadMode.Auto)

                    ' The whole dataset goes to the service together with the focused header ID,
                    ' the account and the warehouse type as a byte.
                    mRet = classServisiRM.Kalkulacije_ImportGS(ds, CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), _Konto, CByte(VrstaSkladista))

                    If Not String.IsNullOrEmpty(mRet) Then
                        MyNotePad(mRet)
                    End If

                    PopulateGridStavke(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)))

                    'update sumarno zaglaje nakon importa
                    LoadZaglavlje()
                    ' The header is reloaded and its values copied into the focused header row at
                    ' myFazRowIndex, so the summary columns show the totals after the import.
                    clZag.IzmjeniDataRow(clZag, GVZag.GetDataRow(myFazRowIndex))
                    clZag.Dispose()

                    'optimizacija atributi, barkod, cijene  nakon zatvaranja glavne forme
                    ThreadPool.QueueUserWorkItem(Sub(num) classArtikal.QueueArtikli(num), 2)
                    ThreadPool.QueueUserWorkItem(Sub(num) classCarinskeTarife.QueueCarinskeTarife(num), 2)
                    ThreadPool.QueueUserWorkItem(Sub(num) classCjenovnik.QueueSkladCijene_Stream(num), 2)

                End If

            End If

        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ''' <summary>
    ''' Checks an XML transport file before import. Its second table gets a key column CT, is sorted
    ''' by that key, and is split into numbered files that each hold at most 50 distinct keys. The
    ''' source file itself is left unchanged.
    ''' </summary>
    Private Sub btnProvjeraPrijeImportaGS_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnProvjeraPrijeImportaGS.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then

                OpenFD.DefaultExt = "xml"
                OpenFD.Filter = "XML Files (*.xml)|*.xml"
                OpenFD.Title = "Import Transport File"
                OpenFD.AddExtension = True
                OpenFD.FileName = ""
                Dim myFName As String = ""

                If OpenFD.ShowDialog() = DialogResult.OK Then
                    myFName = OpenFD.FileName
                End If

                If Not String.IsNullOrEmpty(myFName) Then


                    Dim myProvjeraDS As System.Data.DataSet

                    Dim mDirectory As String = IO.Path.GetDirectoryName(myFName)
                    ' The folder gets a trailing separator so that the folder, the base name and
                    ' the "_n.xml" suffix can be joined into a path next to the source file.
                    If mDirectory.EndsWith("\") = False Then
                        mDirectory += IO.Path.DirectorySeparatorChar
                    End If
                    Dim mFileName As String = IO.Path.GetFileNameWithoutExtension(myFName)

                    Dim ds As New System.Data.DataSet("Transport")
                    ds.ReadXml(myFName, XmlReadMode.Auto)

                    ' The second table holds the item rows, and CT is added to hold the key the
                    ' rows are grouped and counted by.
                    ds.Tables(1).Columns.Add("CT", GetType(String))

                    For i As Integer = 0 To ds.Tables(1).Rows.Count - 1
                        Dim mURSPRUNSLAND As String
                        ' The origin is taken from Ursprungsregion when that is not blank;
                        ' otherwise UrsprungAWR is used.
                        If NullToPrazno(ds.Tables(1).Rows(i)("Ursprungsregion").ToString.Trim) = "" Then
                            mURSPRUNSLAND = ds.Tables(1).Rows(i)("UrsprungAWR")

                        Else
                            mURSPRUNSLAND = ds.Tables(1).Rows(i)("Ursprungsregion")
                        End If

                        Dim mCT As String = ds.Tables(1).Rows(i)("ZolltarifNr")

                        ' For the unit MTR, the key gets "M" when FaktorBMA is 1 and "M2" for any
                        ' other factor. Example: tariff 1234 with unit MTR and factor 2 gives
                        ' 1234M2, then a dot and the converted origin.
                        If ds.Tables(1).Rows(i)("Mengeneinheit") = "MTR" Then
                            If StrToDec(ds.Tables(1).Rows(i)("FaktorBMA")) = 1 Then
                                mCT &= "M"
                            Else
                                mCT &= "M2"
                            End If

                        End If

                        mCT &= "." & KonverzijaZemljePorijekla(mURSPRUNSLAND)


                        ds.Tables(1).Rows(i)("CT") = mCT

                    Next

                    ' Commits the CT values so the rows are no longer marked as modified before
                    ' the view copies them.
                    ds.Tables(1).AcceptChanges()

                    Dim dv As New DataView(ds.Tables(1))
                    ' Sorting by CT puts rows with the same key next to each other. The batching
                    ' loop needs this, because it counts a new key only when the key changes from
                    ' the previous row.
                    dv.Sort = "CT"

                    'očisti prvu satzart3 tabelu
                    ds.Tables.RemoveAt(1)

                    'I dodaj novu sortiranu
                    ds.Tables.Add(dv.ToTable)

                    dv.Dispose()
                    ' "-1" is only a starting value that differs from the first key, so the first
                    ' row is counted as key 1.
                    Dim myOldBreaking As String = "-1"
                    Dim myBrojac As Double = 0
                    Dim FileNumber As Integer = 0
                    Dim myStart As Integer
                    Dim myEnd As Integer
                    Dim myTemp As Integer
                    Dim StartArticle As Integer
                    Dim isSplited As Boolean = False

                    ' Each time the 51st, 101st, 151st, 201st and so on distinct key first appears, rows
                    ' myStart to i-1 (the previous 50 keys) are written as one file, and the next
                    ' batch starts at row i. Example: 120 keys give _1 with keys 1–50 and _2 with
                    ' keys 51–100, and the tail block below writes _3 with keys 101–120.
                    For i As Integer = 0 To ds.Tables(1).Rows.Count - 1
                        ' myBrojac counts distinct keys in sorted order, and isSplited is reset on
                        ' each new key so that a split can happen once for it.
                        If myOldBreaking <> ds.Tables(1).Rows(i)("CT") Then
                            myOldBreaking = ds.Tables(1).Rows(i)("CT")
                            myBrojac += 1
                            isSplited = False

                        End If

                        '50 naimenovanja
                        If (myBrojac > 1 AndAlso myBrojac Mod 50 = 1) Then
                            ' After the split, isSplited stays True for the rest of that key's
                            ' rows, so each further row of the key does not write the batch again.
                            If isSplited = False Then
                                myProvjeraDS = New DataSet("PVVIst")
                                FileNumber += 1

                                Dim myprovjeraTableP1 As DataTable = New DataTable("Satzart1")
                                ' Each output file gets a full copy of the first table, and the
                                ' copies keep the names of the source tables.
                                myprovjeraTableP1 = ds.Tables(0).Copy
                                myProvjeraDS.Tables.Add(myprovjeraTableP1.Copy)
                                myprovjeraTableP1.Clear()
                                myprovjeraTableP1.Dispose()

                                Dim myprovjeraTableP2 As DataTable = New DataTable("Satzart3")
                                ' Clone gives an empty table with the item columns, and the
                                ' current batch of rows is then imported into it.
                                myprovjeraTableP2 = ds.Tables(1).Clone

                                myEnd = i - 1
                                For myTemp = myStart To myEnd


                                    myprovjeraTableP2.ImportRow(ds.Tables(1).Rows(myTemp))


                                Next

                                myStart = i
                                StartArticle = i

                                ' CT is only used for splitting, so it is removed before writing,
                                ' and the output has the columns of the source file.
                                myprovjeraTableP2.Columns.Remove("CT")
                                myProvjeraDS.Tables.Add(myprovjeraTableP2.Copy)
                                myprovjeraTableP2.Clear()
                                myprovjeraTableP2.Dispose()

                                ' The files are named after the source plus "_1", "_2" and so on,
                                ' and are written without a schema.
                                myProvjeraDS.WriteXml(mDirectory & mFileName & "_" & FileNumber & ".xml", XmlWriteMode.IgnoreSchema)
                                myProvjeraDS.Tables.Clear()
                                myProvjeraDS.Dispose()

                                isSplited = True

                            End If

                        End If


                    Next

                    ' StartArticle stays 0 when no split happened, that is with 50 keys or fewer,
                    ' and then no file is written. Example: 51 keys give _1 with keys 1 to 50 here
                    ' in the loop, and this block writes _2 with key 51.
                    If StartArticle <> 0 Then
                        If StartArticle < ds.Tables(1).Rows.Count Then
                            myProvjeraDS = New DataSet("PVVIst")
                            FileNumber += 1

                            Dim myprovjeraTableP1 As DataTable = New DataTable("Satzart1")
                            myprovjeraTableP1 = ds.Tables(0).Copy
                            myProvjeraDS.Tables.Add(myprovjeraTableP1.Copy)
                            myprovjeraTableP1.Clear()
                            myprovjeraTableP1.Dispose()

                            Dim myprovjeraTableP2 As DataTable = New DataTable("Satzart3")
                            myprovjeraTableP2 = ds.Tables(1).Clone

                            For myTemp = StartArticle To ds.Tables(1).Rows.Count - 1

                                myprovjeraTableP2.ImportRow(ds.Tables(1).Rows(myTemp))

                            Next

                            myprovjeraTableP2.Columns.Remove("CT")
                            myProvjeraDS.Tables.Add(myprovjeraTableP2.Copy)
                            myprovjeraTableP2.Clear()
                            myprovjeraTableP2.Dispose()

                            myProvjeraDS.WriteXml(mDirectory & mFileName & "_" & FileNumber & ".xml", XmlWriteMode.IgnoreSchema)
                            myProvjeraDS.Tables.Clear()
                            myProvjeraDS.Dispose()

                        End If
                    End If

                    ' FileNumber counts the files written, and zero means the file was small
                    ' enough to import as it is.
                    If FileNumber > 0 Then

                        OKMessage("Selektovana datoteka ima " & myBrojac & " naimenovanja i zato je raspoređena u " & FileNumber & " nova fajla koje trebate importovati." & vbNewLine & "Nemojte raditi import upravo obrađene datoteke " & mFileName & ".xml")
                    Else
                        OKMessage("Provjera gotova. Ništa nije urađeno jer datoteka nema više od 50 naimenovanja.")
                    End If

                End If

            End If

        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    Private Sub btnImportRENNOVEL_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImportRENNOVEL.ItemClick

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then

                ' The Excel import form is given the account, the warehouse type and the focused
                ' header ID, and it hands the loaded table back to ExcellCallBack_Rennovel.
                Using frmRMRennovele As New RMUpitnaImportExcel
                    frmRMRennovele.mySkladiste = _Konto
                    frmRMRennovele.myVS = CByte(VrstaSkladista)
                    frmRMRennovele.myZagID = CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID))
                    frmRMRennovele.CallBackExcel = AddressOf ExcellCallBack_Rennovel
                    frmRMRennovele.ShowDialog(Me)
                End Using


            End If
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub

    ''' <summary>
    ''' Sends the table read from Excel to the cloud service for the focused header. On success it
    ''' refreshes the header, the items and the background caches.
    ''' </summary>
    Private Sub ExcellCallBack_Rennovel(DT As DataTable, DummyNacin As String)

        Dim NumRows As Integer = DT.Rows.Count
        Dim NumColumn As Integer = DT.Columns.Count

        Dim mDS As New DataSet("ExportRennovel")
        ' The table is wrapped in a named DataSet before it is passed to the service.
        mDS.Tables.Add(DT)

        SetHourGlass(True)
        Dim mRet As String = ""

        ' A service client is created for this call only, with the auto-login credentials, and its
        ' endpoint comes from Get_BL_Service_URI for the service name.
        Dim clServiceLW As New CloudRMServisi2.CloudRMServisi2Client

        'podesi kredencijale
        clServiceLW.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        clServiceLW.ClientCredentials.UserName.Password = gAutoLoginPassword

        Dim EndpointAddress As New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))
        clServiceLW.Endpoint.Address = EndpointAddress

        Try
            mRet = clServiceLW.Kalkulacije_ImportDS_RENNOVEL(gFirmaGUID,
                                                            CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)),
                                                            mDS,
                                                            _Konto,
                                                            CByte(VrstaSkladista),
                                                            gNC,
                                                            gZ)

            ' A reply starting with "ERR" is shown as a warning and ends the method, so nothing is
            ' reloaded. Any other non-empty reply is shown in the notepad window.
            If mRet <> "" Then
                If mRet.StartsWith("ERR") Then
                    WarningMessage(mRet)
                    SetHourGlass(False)
                    Exit Sub
                Else
                    MyNotePad(mRet)
                End If
            End If


        Catch ex As Exception
            GlobalServiceMessage(NameOf(RMUpitnaImportExcel) & "-Snimi", ex.ToString)
            SetHourGlass(False)
            Exit Sub
        Finally
            ' Finally also runs on the Exit Sub paths. A faulted WCF channel must be aborted,
            ' because calling Close on it throws.
            If clServiceLW.State = CommunicationState.Faulted Then clServiceLW.Abort() Else clServiceLW.Close()
        End Try

        ' The header is reloaded first so its totals are up to date, and then the items of the
        ' focused header are shown again.
        LoadZaglavlje()
        clZag.IzmjeniDataRow(clZag, GVZag.GetDataRow(myFazRowIndex))
        clZag.Dispose()

        PopulateGridStavke(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)))

        'optimizacija atributi, barkod, cijene  nakon zatvaranja glavne forme
        ThreadPool.QueueUserWorkItem(Sub(num) classArtikal.QueueArtikli(num), 2)
        ThreadPool.QueueUserWorkItem(Sub(num) classArtikal.QueueArtikalBarkodovi(num), 2)
        ThreadPool.QueueUserWorkItem(Sub(num) classCjenovnik.QueueSkladCijene_Stream(num), 2)

    End Sub

    ''' <summary>
    ''' Online mode and a focused header are both required. The chosen CSV path is passed with the
    ''' value 1 to Import_Zalrario, and cancelling the dialog does nothing.
    ''' </summary>
    Private Sub btnImportZalrario_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImportZalrario.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then

                OpenFD.DefaultExt = "csv"
                OpenFD.Filter = "CSV Files (*.csv)|*.csv"
                OpenFD.Title = "Import Pack List csv..."
                OpenFD.AddExtension = True
                OpenFD.FileName = ""
                Dim myFName As String = ""

                If OpenFD.ShowDialog() = DialogResult.OK Then
                    myFName = OpenFD.FileName
                    Import_Zalrario(myFName, 1)
                End If

            End If

        Else
            OpcijaNijeDostupnaUOffLine()
        End If

    End Sub


    ''' <summary>
    ''' Works like the CSV import above, but hands the chosen file to Import_Yamamay.
    ''' </summary>
    Private Sub btnImportYamamay_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnImportYamamay.ItemClick
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If Not (GVZag.FocusedRowHandle = GridControl.InvalidRowHandle Or GVZag.FocusedRowHandle = GridControl.AutoFilterRowHandle) Then

                OpenFD.DefaultExt = "csv"
                OpenFD.Filter = "CSV Files (*.csv)|*.csv"
                OpenFD.Title = "Import Pack List csv..."
                OpenFD.AddExtension = True
                OpenFD.FileName = ""
                Dim myFName As String = ""

                If OpenFD.ShowDialog() = DialogResult.OK Then
                    myFName = OpenFD.FileName
                    Import_Yamamay(myFName)
                End If

            End If

        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

End Class
