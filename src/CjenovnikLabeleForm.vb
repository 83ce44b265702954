' A form for picking articles from a warehouse price list into a separate print list for labels.
' On load it reads the warehouse type and fills the source grid from classCjenovnik data, adding
' barcodes to each row. It also creates an empty print table. Moving an article to the print list
' sets its source row's FLAG to 0 so the filtered view hides it, and removing it sets FLAG back to
' 1. The print list goes, as a copy, to a label dialog with the grid's sort, or its PLU values are
' joined for XML or CSV export.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Public Class CjenovnikLabeleForm
    Inherits XtraForm
    ''' <summary>
    ''' Warehouse key, expected to be set by the caller before Load; it must exist in
    ''' classSklad.cacheSklad, and every data call here uses it.
    ''' </summary>
    Friend MySklad As Short = 0
    ''' <summary>
    ''' Warehouse type read from SKL_VRSTA_SKLADISTA; the value 2 swaps which price goes into the
    ''' print list's SKC_CIJENA and keeps the designer format on the print price column.
    ''' </summary>
    Friend MyVS As Short = 0
    ''' <summary>
    ''' Print list table; its columns are defined in PopulateGridPrint and it is bound to GCPrint.
    ''' </summary>
    Dim DTP As DataTable
    ''' <summary>
    ''' Source table from PopulateGrid; DVM shows only its FLAG=1 rows in GControl.
    ''' </summary>
    Dim DTM As DataTable
    Dim DVM As DataView
    ''' <summary>
    ''' Keeps the checkbox handler from rebuilding the grid while Load is still running.
    ''' </summary>
    Dim isLoading As Boolean = True

    Private Sub CjenovnikLabeleForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        isLoading = True
        Resursi()
        Dim drSKL As DataRow = classSklad.cacheSklad.Rows.Find(MySklad)

        MyVS = drSKL.Item("SKL_VRSTA_SKLADISTA")

        If MyVS <> 2 Then
            copCijena.DisplayFormat.FormatString = "n" & gZ
        End If


        Call PopulateGrid()
        Call PopulateGridPrint()

        isLoading = False
    End Sub
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        colSKC_CIJENABEZ.DisplayFormat.FormatString = "n" & gZ
    End Sub
    Private Sub Resursi()
        ' Captions come from LR by numeric id; the print grid reuses ids 181 and 336 so its code
        ' and name headings match the source grid.
        Text = LR(1459, -1)

        btnOtkazi.Text = LR(15, -1)
        btnPrintaj.Text = LR(160, -1)

        colSKC_SIFRA.Caption = LR(181, -1)
        colART_KATBR.Caption = LR(340, -1)
        colART_NAZIV.Caption = LR(336, -1)
        colART_JM.Caption = LR(1073, -1)
        colSKC_CIJENABEZ.Caption = LR(1995, -1)
        colSKC_CIJENASA.Caption = LR(1998, -1)
        colGRUPA.Caption = LR(341, -1)
        colProizvodjac.Caption = LR(344, -1)
        colART_MARKA.Caption = LR(436, -1)
        colART_RANG.Caption = LR(437, -1)
        colART_ZAMJENSKI.Caption = LR(2636, -1)
        colBARKODOVI.Caption = LR(2207, -1)
        colSKC_OPIS.Caption = LR(2237, -1)

        copSifra.Caption = LR(181, -1)
        copNaziv.Caption = LR(336, -1)
        copCijena.Caption = LR(922, -1)
        copKol.Caption = LR(929, -1)

        chkSamoSaStanjem.Text = LR(1601, -1)
    End Sub
    Private Sub PopulateGrid()
        SetHourGlass(True)

        Dim Index As Integer = 0


        DTM = New DataTable
        DTM = classCjenovnik.PopulateArtikalaZaLabeleLINQ(MySklad)
        ' Added empty here and filled from the barcode cache after the stock filter has run.
        DTM.Columns.Add("BARKODOVI", GetType(String))
        Dim drBB As DataRow

        ' When checked, only articles whose SKC_SIFRA appears as RMS_SIFRA in the cloud service's
        ' Oboji_BezStanja result are kept.
        If chkSamoSaStanjem.Checked Then

            Dim BL_Cloud As New CloudRMServisi3.CloudRMServisi3Client()
            BL_Cloud.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            BL_Cloud.ClientCredentials.UserName.Password = gAutoLoginPassword
            BL_Cloud.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
            Dim ListaA As New DataTable
            Try
                ListaA = BL_Cloud.Oboji_BezStanja(gFirmaGUID, MySklad).Tables(0)
                BL_Cloud.Close()
            Catch ex As Exception
                BL_Cloud.Abort()
                ' DTM was already replaced above, so on failure it is pointed back at the table
                ' behind the previous view and the grid keeps its old contents. The method exits
                ' before FLAG and barcodes are added.
                If DVM IsNot Nothing Then DTM = DVM.Table
                GlobalServiceMessage("CjenovnikLabeleForm-MySklad", ex.ToString)
                SetHourGlass(False)
                Exit Sub
            End Try

            ' The key lets Rows.Find look up each article code below.
            ListaA.PrimaryKey = {ListaA.Columns("RMS_SIFRA")}
            Dim drX As DataRow
            ' Runs backwards so RemoveAt does not shift rows not yet visited. Removing index 5 of
            ' 10 leaves indexes 0 to 4 unchanged.
            For Index = DTM.Rows.Count - 1 To 0 Step -1
                drX = ListaA.Rows.Find(DTM.Rows.Item(Index).Item("SKC_SIFRA"))
                If drX Is Nothing Then
                    DTM.Rows.RemoveAt(Index)
                End If
            Next Index
            DTM.AcceptChanges()
            ListaA.Dispose()
        End If


        ' FLAG 1 means the article is still offered in the source grid, and 0 means it has been
        ' moved to the print list.
        DTM.Columns.Add("FLAG", GetType(Short))
        For Index = 0 To DTM.Rows.Count - 1
            DTM.Rows(Index).Item("FLAG") = 1
        Next Index
        DTM.AcceptChanges()

        Dim BC As String = ""
        For Index = 0 To DTM.Rows.Count - 1
            ' An article with no entry in cacheBarkodoviSlozeni gets an empty string.
            drBB = classArtikal.cacheBarkodoviSlozeni.Rows.Find(DTM.Rows(Index).Item("SKC_SIFRA"))
            If drBB Is Nothing Then
                BC = ""
            Else
                BC = drBB.Item("BARKODOVI")
            End If
            DTM.Rows(Index).Item("BARKODOVI") = BC

        Next Index
        DTM.AcceptChanges()

        DVM = New DataView(DTM)
        DVM.RowFilter = "FLAG=1"
        GControl.DataSource = DVM

        SetHourGlass(False)
    End Sub
    Private Sub PopulateGridPrint()

        ' A new empty table is created on each call, which happens only during Load.
        DTP = New DataTable

        DTP.Columns.Add("SKC_SIFRA", GetType(String))
        DTP.Columns.Add("ART_NAZIV", GetType(String))
        DTP.Columns.Add("SKC_CIJENA", GetType(Decimal))
        DTP.Columns.Add("KOL", GetType(Short))
        DTP.Columns.Add("PLU", GetType(Integer))
        DTP.Columns.Add("SKC_CIJENADRUGA", GetType(Decimal))

        GCPrint.DataSource = DTP

    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Close()
    End Sub
    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Call Printaj()
    End Sub
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' A negative handle means no data row is focused.
        If GView.FocusedRowHandle < 0 Then Exit Sub
        Dim DR As DataRow = DTP.NewRow
        DR("SKC_SIFRA") = GView.GetFocusedRowCellValue(colSKC_SIFRA)
        DR("ART_NAZIV") = GView.GetFocusedRowCellValue(colART_NAZIV)
        ' For warehouse type 2, SKC_CIJENA takes the with-tax price and SKC_CIJENADRUGA the
        ' without-tax price; other types get the reverse.
        If MyVS = 2 Then
            DR("SKC_CIJENA") = GView.GetFocusedRowCellValue(colSKC_CIJENASA)
            DR("SKC_CIJENADRUGA") = GView.GetFocusedRowCellValue(colSKC_CIJENABEZ)
        Else
            DR("SKC_CIJENA") = GView.GetFocusedRowCellValue(colSKC_CIJENABEZ)
            DR("SKC_CIJENADRUGA") = GView.GetFocusedRowCellValue(colSKC_CIJENASA)
        End If
        DR("KOL") = 1
        DR("PLU") = GView.GetFocusedRowCellValue(colPLU)

        DTP.Rows.Add(DR)

        GCPrint.RefreshDataSource()

        ' Only the first source row with this code is hidden.
        Dim SifUI As String = GView.GetFocusedRowCellValue(colSKC_SIFRA)
        Dim I As Integer = 0
        For I = 0 To DTM.Rows.Count - 1
            If DTM.Rows(I).Item("SKC_SIFRA") = SifUI Then
                DTM.Rows(I).Item("FLAG") = 0
                Exit For
            End If
        Next I
        GControl.RefreshDataSource()
    End Sub
    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        Dim SifUI As String = GVPrint.GetFocusedRowCellValue(copSifra)
        ' Uses the data-source index because the print grid can be sorted, so the focused view row
        ' need not match its DTP position.
        Dim RowIndex As Integer = GVPrint.GetFocusedDataSourceRowIndex
        If RowIndex < 0 OrElse RowIndex >= DTP.Rows.Count Then Exit Sub
        DTP.Rows.RemoveAt(RowIndex)
        GCPrint.RefreshDataSource()

        Dim I As Integer = 0
        For I = 0 To DTM.Rows.Count - 1
            If DTM.Rows(I).Item("SKC_SIFRA") = SifUI Then
                DTM.Rows(I).Item("FLAG") = 1
                Exit For
            End If
        Next I
        GControl.RefreshDataSource()
    End Sub
    Private Sub btnAll_Click(sender As Object, e As EventArgs) Handles btnAll.Click
        Dim I As Integer
        Dim DR As DataRow
        ' Walks GView's visible rows, so only rows passing the FLAG=1 filter and any grid filter
        ' are copied.
        For I = 0 To GView.RowCount - 1

            DR = DTP.NewRow
            DR("SKC_SIFRA") = GView.GetRowCellValue(I, colSKC_SIFRA)
            DR("ART_NAZIV") = GView.GetRowCellValue(I, colART_NAZIV)
            If MyVS = 2 Then
                DR("SKC_CIJENA") = GView.GetRowCellValue(I, colSKC_CIJENASA)
                DR("SKC_CIJENADRUGA") = GView.GetRowCellValue(I, colSKC_CIJENABEZ)
            Else
                DR("SKC_CIJENA") = GView.GetRowCellValue(I, colSKC_CIJENABEZ)
                DR("SKC_CIJENADRUGA") = GView.GetRowCellValue(I, colSKC_CIJENASA)
            End If
            DR("KOL") = 1
            DR("PLU") = GView.GetRowCellValue(I, colPLU)
            DTP.Rows.Add(DR)
        Next I
        GCPrint.RefreshDataSource()

        ' Clears every source row. After this, btnRemove finds no matching row, so removed items
        ' do not reappear until the grid is repopulated.
        DTM.Rows.Clear()
        GControl.RefreshDataSource()
    End Sub
    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Dim SIF As String = ""

        ' PLU values are joined in grid order; PLUs 12 and 40 give "12,40". An empty print list
        ' exits without exporting.
        For I As Integer = 0 To GVPrint.RowCount - 1
            If SIF = "" Then
                SIF = GVPrint.GetRowCellValue(I, copPLU)
            Else
                SIF = SIF & "," & GVPrint.GetRowCellValue(I, copPLU)
            End If
        Next

        If SIF = "" Then Exit Sub


        ' The whole print table is passed along with the PLU list.
        Call classServisiRM.Servis_ExportDeklaracija_Cjenovnik_XML(SIF, False, DirectCast(GCPrint.DataSource, DataTable))


    End Sub
    Private Sub btnCSV_Click(sender As Object, e As EventArgs) Handles btnCSV.Click


        Dim SIF As String = ""

        ' Builds the same comma-joined PLU list as the XML export.
        For I As Integer = 0 To GVPrint.RowCount - 1
            If SIF = "" Then
                SIF = GVPrint.GetRowCellValue(I, copPLU)
            Else
                SIF = SIF & "," & GVPrint.GetRowCellValue(I, copPLU)
            End If
        Next

        If SIF = "" Then
            Exit Sub
        End If


        Call classServisiRM.Servis_ExportDeklaracija_Cjenovnik_CSV(SIF, False, DirectCast(GCPrint.DataSource, DataTable))


    End Sub

    Private Sub chkSamoSaStanjem_CheckedChanged(sender As Object, e As EventArgs) Handles chkSamoSaStanjem.CheckedChanged
        ' Rebuilding gives every source row FLAG 1 again, while DTP is unchanged, so articles
        ' already in the print list show in both grids.
        If Not isLoading Then
            PopulateGrid()
        End If
    End Sub
    Private Sub Printaj()
        Using RMUpitniDijalogZaSortiranjePrint As New RMLabeleUpitnaForm
            Dim xSort As String = ""
            Dim xOrder As String = "ASC"

            RMUpitniDijalogZaSortiranjePrint.myTKM = 0
            RMUpitniDijalogZaSortiranjePrint.myFAZ = 0
            RMUpitniDijalogZaSortiranjePrint.myVS = MyVS

            ' Sort fields are joined in sort order, but only the last sorted column's direction is
            ' kept and applies to the whole sort.
            If GVPrint.SortedColumns.Count > 0 Then
                For iCol As Int32 = 0 To GVPrint.SortedColumns.Count - 1
                    Call KreirajSort(GVPrint.SortedColumns(iCol).FieldName, xSort)
                    xOrder = GVPrint.SortedColumns(iCol).SortOrder.ToString()
                Next
            End If
            ' Maps the grid's direction name to the ASC or DESC form the dialog takes.
            If xOrder = "Ascending" Or xOrder = "" Or xOrder = "ASC" Then
                xOrder = "ASC"
            Else
                xOrder = "DESC"
            End If

            RMUpitniDijalogZaSortiranjePrint.mySort = xSort
            RMUpitniDijalogZaSortiranjePrint.myOrder = xOrder

            ' The dialog gets a copy, so its changes do not affect the print list.
            RMUpitniDijalogZaSortiranjePrint.myDT = DTP.Copy

            RMUpitniDijalogZaSortiranjePrint.mySklad = MySklad

            RMUpitniDijalogZaSortiranjePrint.ShowDialog(Me)
        End Using

    End Sub
    ''' <summary>
    ''' Appends a field to a comma-separated sort list; "SKC_SIFRA" followed by "ART_NAZIV" gives
    ''' "SKC_SIFRA,ART_NAZIV".
    ''' </summary>
    Private Sub KreirajSort(ByVal xOvajSort As String,
                                 ByRef xSort As String)
        If String.IsNullOrWhiteSpace(xSort) Then
            xSort = xOvajSort
        Else
            xSort = xSort & "," & xOvajSort
        End If
    End Sub



End Class
