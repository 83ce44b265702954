' Prints or previews the work-order report for the header row selected in the header grid. The
' code first checks that printing is allowed and that the item grid has rows. When online, it
' checks that the item count in the database matches the grid. It then turns the item grid's
' column sorting into an SQL ordering string through KreirajSort, and passes it with the header
' fields to LineWin.RMRadniNalogReport. ReportPrintTool then prints the report directly or opens a
' ribbon preview.
Partial Public Class RadniNalogForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' isDirect picks direct printing over preview. isKalkulacija and isBezProfit are passed
    ''' unchanged to the report.
    ''' </summary>
    Private Sub Printaj(ByVal isDirect As Boolean, Optional ByVal isKalkulacija As Short = 0, Optional ByVal isBezProfit As Boolean = False)
        If Not btnPrint.Enabled Then Exit Sub
        If GVSta.RowCount = 0 Then Exit Sub
        ' Stops when the focused handle is either of these two special values, so the header cells
        ' read later come from a real row.
        If GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub
        Dim myRowHandle As Integer = GVZag.FocusedRowHandle
        ' The check uses myFazRowIndex, not the focused handle. When it is a group row, the ids
        ' and the later report fields come from that group's first data row. Otherwise they come
        ' from the focused row.
        If GVZag.IsGroupRow(myFazRowIndex) Then
            myRowHandle = GVZag.GetDataRowHandleByGroupRowHandle(myFazRowIndex)
            otacZagId = GVZag.GetRowCellValue(myRowHandle, colRMZ_OTAC_ID)
            zagId = GVZag.GetRowCellValue(myRowHandle, colRMZ_ID)
        Else
            otacZagId = GVZag.GetFocusedRowCellValue(colRMZ_OTAC_ID)
            zagId = GVZag.GetFocusedRowCellValue(colRMZ_ID)
        End If

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim sifra As Decimal
            Dim broj = CType(GCSta.DataSource, DataTable).Rows.Count
            ' The count returned for zagId is compared with the rows bound to the item grid. A
            ' mismatch means the screen differs from what is stored. The code then warns, reloads
            ' the items and quits without printing. This check is skipped offline.
            Dim ix = classRMZag.KontrolaPrinta(zagId, sifra)

            If ix <> broj Then
                modPomocneFunkcije.WarningMessage("Stavke na ekranu se razlikuju od stavki koje su zapisane u bazu!" & vbCrLf & "Ponovo prekontrolišite dokument prije printanja.")
                PopulateGridStavke(zagId, otacZagId)

                Exit Sub
            End If
        End If

        Dim mySort As String = ""
        Dim mySortCol As String = ""
        Dim mySortOrder As String = ""

        If GVSta.SortedColumns.Count > 0 Then

            ' Sorted columns are appended in the grid's priority order. For example, ART_NAZIV
            ' descending then RMS_MPC ascending gives "dbo.tblArtikli.ART_NAZIV
            ' DESC,dbo.tblRMSta.RMS_MPC ASC".
            For i As Integer = 0 To GVSta.SortedColumns.Count - 1

                mySortCol = GVSta.SortedColumns(i).FieldName

                Dim dx As DevExpress.Data.ColumnSortOrder = GVSta.SortedColumns(i).SortOrder

                mySortOrder = dx.ToString()

                ' Any order other than Ascending becomes DESC.
                If mySortOrder = "Ascending" Then
                    mySortOrder = "ASC"
                Else
                    mySortOrder = "DESC"
                End If

                ' Grid field names are mapped to qualified database columns, so only listed names
                ' reach the ordering string as column names.
                Select Case mySortCol

                    Case ""
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", mySort)
                    Case "RMS_SIFRA"
                        KreirajSort("dbo.tblArtikli.ART_SIFRA " & mySortOrder, mySort)
                    Case "ART_KATBR"
                        KreirajSort("dbo.tblArtikli.ART_KATBR " & mySortOrder, mySort)
                    Case "ART_NAZIV"
                        KreirajSort("dbo.tblArtikli.ART_NAZIV " & mySortOrder, mySort)
                    Case "ART_JM"
                        KreirajSort("dbo.tblArtikli.ART_JM " & mySortOrder, mySort)
                    Case "ART_GRUPA"
                        KreirajSort("dbo.tblArtikli.ART_GRUPA " & mySortOrder, mySort)
                    Case "AGP_NAZIV"
                        KreirajSort("dbo.tblArtGrupe.AGP_NAZIV " & mySortOrder, mySort)
                    Case "RMS_IZLAZ"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZ " & mySortOrder, mySort)
                    Case "RMS_NC"
                        KreirajSort("dbo.tblRMSta.RMS_NC " & mySortOrder, mySort)
                    Case "RMS_MARZA"
                        KreirajSort("dbo.tblRMSta.RMS_MARZA " & mySortOrder, mySort)
                    Case "RMS_VPC"
                        KreirajSort("dbo.tblRMSta.RMS_VPC " & mySortOrder, mySort)
                    Case "RMS_MPC"
                        KreirajSort("dbo.tblRMSta.RMS_MPC " & mySortOrder, mySort)
                    Case "RMS_POPUSTPOS"
                        KreirajSort("dbo.tblRMSta.RMS_POPUSTPOS " & mySortOrder, mySort)
                    Case "RMS_POPUSTV"
                        KreirajSort("dbo.tblRMSta.RMS_POPUSTV " & mySortOrder, mySort)
                    Case "RMS_IZLAZNV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZNV " & mySortOrder, mySort)
                    Case "RMS_IZLAZVPV"
                        KreirajSort("dbo.tblRMSta.RMS_IZLAZVPV " & mySortOrder, mySort)
                    Case "ART_ZAMJENSKI"
                        KreirajSort("dbo.tblArtikli.ART_ZAMJENSKI " & mySortOrder, mySort)
                    Case "ART_CARINSKATARIFA"
                        KreirajSort("dbo.tblArtikli.ART_CARINSKATARIFA " & mySortOrder, mySort)
                    ' An unlisted field adds RMS_ID ASC. With several unlisted fields, this term
                    ' can appear more than once.
                    Case Else
                        KreirajSort("dbo.tblRMSta.RMS_ID ASC", mySort)
                End Select
            Next
        Else
            ' Without grid sorting, items keep their stored id order.
            mySort = "dbo.tblRMSta.RMS_ID ASC"

        End If

        Dim myPartner As String = ""

        ' The partner text is "code - name", built only when the partner code is non-empty.
        ' Otherwise the report gets an empty string.
        If Not String.IsNullOrEmpty(Convert.ToString(GVZag.GetRowCellValue(myRowHandle, colRMZ_PARTNER))) Then
            myPartner = GVZag.GetRowCellValue(myRowHandle, colRMZ_PARTNER) & " - " & GVZag.GetRowCellValue(myRowHandle, colPARTNERNAZIV)
        End If

        Dim rep As New LineWin.RMRadniNalogReport(zagId, otacZagId,
                                                  GVZag.GetRowCellValue(myRowHandle, colRMZ_DOK),
                                                  GVZag.GetRowCellValue(myRowHandle, colRMZ_DATDOK),
                                                  GVZag.GetRowCellValue(myRowHandle, colRMZ_SKLADISTE),
                                                  GVZag.GetRowCellValue(myRowHandle, colRMZ_SKLADISTE2),
                                                  0,
                                                  GVZag.GetRowCellValue(myRowHandle, colRMZ_DOKPRATECI),
                                                  myPartner, isKalkulacija, mySort, isBezProfit)

        ' The tool wraps the report built above. Printing and preview both go through it.
        Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(rep)

        If isDirect = True Then
            printTool.Print()
        Else
            printTool.ShowRibbonPreview()
        End If
    End Sub

    ''' <summary>
    ''' Adds one ordering term to xSort in place. The first term replaces an empty or
    ''' whitespace-only string, and later terms are joined with a comma.
    ''' </summary>
    Private Sub KreirajSort(ByVal xOvajSort As String, ByRef xSort As String)
        If String.IsNullOrWhiteSpace(xSort) Then
            xSort = xOvajSort
        Else
            xSort = xSort & "," & xOvajSort
        End If
    End Sub

End Class
