' Fills the form's edit fields from the focused item row of an inventory document, and prints or
' previews that document's report. LoadStavku reads the row ID from the item grid, loads a
' classRMSta record for it and copies its values into the text boxes. The book price and value
' columns it shows depend on the document type and SkladVPC. Printaj turns the item grid's sort
' columns into an SQL ordering string through KreirajSort. When a filter is active it also
' collects the IDs of the filtered rows, then passes these with the focused header row's values to
' RMInventuraLReport.
Imports DevExpress.XtraEditors
Imports DevExpress.Data
Imports LineWin.modPomocneFunkcije
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraReports.UI
Partial Public Class InventuraForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub LoadStavku()
        ' The ID of the focused item row is stored in staId, and the full record is loaded from
        ' it.
        staId = GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colRMS_ID)
        clSta = New classRMSta(staId)
        ' Finds the row holding this ID again, then focuses and selects it so the grid selection
        ' matches the loaded record.
        Dim rowHandle As Integer = GVSta.LocateByValue(0, colRMS_ID, staId)
        If rowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            GVSta.FocusedRowHandle = rowHandle
            GVSta.SelectRow(rowHandle)
        End If
        With clSta
            txtSifra.EditValue = .P03_RMS_SIFRA
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(.P03_RMS_SIFRA, _Konto, False)
            lbnSifra.Text = myArtikalStruktura.NazivZaLablu

            ' Several quantities and values are kept in text fields of the record (P31, P32, P30,
            ' P35, P36, P33), so they are parsed with StrToDec before formatting.
            ceInvStanje.EditValue = FMDec(StrToDec(.P31_RMS_GARANCIJA), gK)
            txtNC.Text = FormatNumber(.P09_RMS_NC, gNC)
            txtMarza.Text = FormatNumber(.P10_RMS_MARZA, gZ)
            txtVPC.Text = FormatNumber(.P11_RMS_VPC, gZ)
            ' The Tag keeps the tax rate to 10 decimals while the visible text shows only 2.
            txtPorez.Tag = FormatNumber(.P19_RMS_POREZ, 10)
            txtPorez.Text = FormatNumber(txtPorez.Tag, 2)
            txtTarifa.Text = .P17_RMS_TARIFA
            txtPorezPos.Text = FormatNumber(.P18_RMS_POREZPOS, 2)
            ceMPC.EditValue = FormatNumber(.P12_RMS_MPC, 2)
            txtInvSaldo.Text = FormatNumber(StrToDec(.P32_RMS_ROK), 2)

            ' There are three cases. A retail inventory with SkladVPC 0 shows FC to 2 decimals
            ' with the retail value ULAZMPV. SkladVPC 1 shows FC to gZ decimals with ULAZVPV. Any
            ' other case shows FC to gNC decimals with ULAZNV.
            If _vrstaDokumenta = VrsteDokumenata.MaloprodajnaInventura And SkladVPC = 0 Then
                txtKnjigCijena.Text = FormatNumber(.P07_RMS_FC, 2)
                txtRazlikaV.Text = FormatNumber(.P24_RMS_ULAZMPV, 2)
            Else
                If SkladVPC = 1 Then
                    txtKnjigCijena.Text = FormatNumber(.P07_RMS_FC, gZ)
                    txtRazlikaV.Text = FormatNumber(.P22_RMS_ULAZVPV, 2)
                Else
                    txtKnjigCijena.Text = FormatNumber(.P07_RMS_FC, gNC)
                    txtRazlikaV.Text = FormatNumber(.P20_RMS_ULAZNV, 2)
                End If
            End If
            txtKnjigStanje.Text = FormatNumber(StrToDec(.P30_RMS_SERBR), gK)
            txtKnjigSaldo.Text = FormatNumber(StrToDec(.P35_RMS_POS_UDIOZAVODA), 2)

            ' The sign of the quantity difference decides which box it goes into. A value of -3
            ' shows as shortage -3 and surplus 0, keeping its minus sign. A value of 5 shows as
            ' shortage 0 and surplus 5.
            If .P04_RMS_ULAZ < 0 Then
                txtManjakKol.Text = FormatNumber(.P04_RMS_ULAZ, gK)
                txtVisakKol.Text = FormatNumber(0, gK)
            Else
                txtManjakKol.Text = FormatNumber(0, gK)
                txtVisakKol.Text = FormatNumber(.P04_RMS_ULAZ, gK)
            End If
            txtManjakV.Text = FormatNumber(StrToDec(.P36_RMS_POS_DOKTOR), 2)
            txtVisakV.Text = FormatNumber(StrToDec(.P33_RMS_DODATNIOPIS), 2)

            ' The leveling amount is shown only when the company's MetodaNC is 0; otherwise it
            ' shows as zero.
            If GetFirma.MetodaNC = 0 Then
                txtNivelacija.Text = FormatNumber(.P08_RMS_ZAVISNI_NIV, 2)
            Else
                txtNivelacija.Text = FormatNumber(0, 2)
            End If

            ' Margin percent is calculated from the already formatted text, so it uses rounded
            ' values. With NC 80 and margin 20 it gives 20/80*100 = 25. When NC is zero it shows
            ' 100 and skips the division.
            If CDec(txtNC.Text) <> 0 Then
                txtMarzaPos.Text = FormatNumber((CDec(txtMarza.Text) / CDec(txtNC.Text)) * 100, gZ + 1)
            Else
                txtMarzaPos.Text = FormatNumber(100, gZ + 1)
            End If
        End With
    End Sub
    Private Sub Printaj(isDirect As Boolean)
        ' Printing does nothing while the print button is disabled or the item grid has no rows.
        If btnPrint.Enabled = False Then Exit Sub
        If GVSta.RowCount = 0 Then Exit Sub
        Dim Dok As String = ""
        ' Dok is the ID of the focused header row; the report is built for that document.
        Dok = (CType(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID), String))


        ''sort
        Dim xSort As String = ""
        Dim ColSortName As String = ""
        Dim ColSortOrder As String = ""

        ' Each sorted grid column, in sort order, adds one term to the ordering string. A
        ' descending ART_NAZIV sort followed by an ascending RMS_MPC sort gives
        ' "dbo.tblArtikli.ART_NAZIV DESC,dbo.tblRMSta.RMS_MPC ASC". Any sort order other than
        ' Ascending becomes DESC.
        If GVSta.SortedColumns.Count > 0 Then
            For i = 0 To GVSta.SortedColumns.Count - 1
                ColSortName = GVSta.SortedColumns(i).FieldName
                Dim sort As ColumnSortOrder = GVSta.SortedColumns(i).SortOrder
                ColSortOrder = sort.ToString()
                If ColSortOrder = "Ascending" Then
                    ColSortOrder = "ASC"
                Else
                    ColSortOrder = "DESC"
                End If
                Select Case ColSortName
                    Case ""
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", xSort)
                    Case "RMS_SIFRA"
                        KreirajSort("dbo.tblArtikli.ART_SIFRA " & ColSortOrder, xSort)
                    Case "ART_KATBR"
                        KreirajSort("dbo.tblArtikli.ART_KATBR " & ColSortOrder, xSort)
                    Case "ART_NAZIV"
                        KreirajSort("dbo.tblArtikli.ART_NAZIV " & ColSortOrder, xSort)
                    Case "ART_JM"
                        KreirajSort("dbo.tblArtikli.ART_JM " & ColSortOrder, xSort)
                    Case "ART_GRUPA"
                        KreirajSort("dbo.tblArtikli.ART_GRUPA " & ColSortOrder, xSort)
                    Case "AGP_NAZIV"
                        KreirajSort("dbo.tblArtGrupe.AGP_NAZIV " & ColSortOrder, xSort)
                    Case "RMS_ULAZ"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZ " & ColSortOrder, xSort)
                    Case "RMS_IZLAZ"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZ " & ColSortOrder, xSort)
                    Case "RMS_FC"
                        KreirajSort("dbo.tblRMSta.RMS_FC " & ColSortOrder, xSort)
                    Case "RMS_NC"
                        KreirajSort("dbo.tblRMSta.RMS_NC " & ColSortOrder, xSort)
                    Case "RMS_MARZA"
                        KreirajSort("dbo.tblRMSta.RMS_MARZA " & ColSortOrder, xSort)
                    Case "RMS_VPC"
                        KreirajSort("dbo.tblRMSta.RMS_VPC " & ColSortOrder, xSort)
                    Case "RMS_MPC"
                        KreirajSort("dbo.tblRMSta.RMS_MPC " & ColSortOrder, xSort)
                    Case "RMS_POPUSTPOS"
                        KreirajSort("dbo.tblRMSta.RMS_POPUSTPOS " & ColSortOrder, xSort)
                    Case "RMS_POPUSTV"
                        KreirajSort("dbo.tblRMSta.RMS_POPUSTV " & ColSortOrder, xSort)
                    Case "RMS_ULAZNV"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZNV " & ColSortOrder, xSort)
                    Case "RMS_ULAZVPV"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZVPV " & ColSortOrder, xSort)
                    Case "RMS_ULAZMPV"
                        KreirajSort("dbo.tblRMSta.RMS_ULAZMPV " & ColSortOrder, xSort)
                    Case "Visak"
                        ' These three columns store numbers as text, so they are cast to decimal
                        ' to sort by numeric value and not alphabetically.
                        KreirajSort("CAST(dbo.tblRMSta.RMS_DODATNIOPIS AS Decimal(18,6)) " & ColSortOrder, xSort)
                    Case "Manjak"
                        KreirajSort("CAST(dbo.tblRMSta.RMS_POS_DOKTOR AS Decimal(18,6)) " & ColSortOrder, xSort)
                    Case "Nivelacija"
                        KreirajSort("CAST(dbo.tblRMSta.RMS_ZAVISNI_NIV AS Decimal(18,6)) " & ColSortOrder, xSort)
                    ' A column with no mapping adds the RMS_ID ASC term.
                    Case Else
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", xSort)
                End Select
            Next
        Else
            ' With no grid sorting, items are ordered by their ID.
            xSort = "dbo.tblRMSta.RMS_ID ASC"
        End If

        Dim grupe As Boolean = False
        ' The report only receives a flag saying whether the grid is grouped, not which columns it
        ' is grouped by.
        If GVSta.GroupCount > 0 Then
            grupe = True
        End If

        Dim m_ds As DataSet = Nothing
        ' The ID list is built only when a filter is active; without a filter m_ds stays Nothing.
        ' The loop walks data row handles 0 to DataRowCount-1, which cover the rows left after
        ' filtering, and copies each row's RMS_ID into the "Stavke" table.
        If GVSta.ActiveFilter.IsEmpty = False Then
            Dim prmTable As New DataTable("Stavke")
            prmTable.Columns.Add("ID", GetType(System.Int32))

            Dim i As Integer

            For i = 0 To GVSta.DataRowCount - 1
                ' Create new row in the data table.
                If GVSta.IsGroupRow(i) = False Then
                    Dim row As DataRow
                    row = prmTable.NewRow()
                    row("ID") = GVSta.GetRowCellValue(i, colRMS_ID)

                    prmTable.Rows.Add(row)
                End If

            Next i

            m_ds = New DataSet("StavkeDS")
            m_ds.Tables.Add(prmTable)
        End If

        ' The report gets the document ID, type, ordering string, the header's number, date and
        ' note, the konto, the optional ID set and the grouping flag.
        Dim LReport As New RMInventuraLReport(Dok, _vrstaDokumenta, xSort, GVZag.GetFocusedRowCellValue(colRMZ_DOK), GVZag.GetFocusedRowCellValue(colRMZ_DATDOK), _Konto, 0, m_ds, grupe, 0, 0, GVZag.GetFocusedRowCellValue(colRMZ_NAPOMENA))

        ' Show the report's preview. 
        Dim printTool As ReportPrintTool = New ReportPrintTool(LReport, False)
        ' Direct mode sends the report straight to the printer. Otherwise a ribbon preview opens
        ' and is brought to the front.
        If isDirect Then
            printTool.Print()
        Else
            printTool.ShowRibbonPreview()
            printTool.PreviewRibbonForm.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' The first term replaces an empty or whitespace string, and later terms are appended after a
    ''' comma. Because of this, repeated calls build an ordering list in the order they are made.
    ''' </summary>
    Private Sub KreirajSort(xOvajSort As String, ByRef xSort As String)
        If String.IsNullOrWhiteSpace(xSort) Then
            xSort = xOvajSort
        Else
            xSort = xSort & "," & xOvajSort
        End If
    End Sub
End Class
