' Prints the document whose header row is focused in GVZag, and also prints its labels or
' receiving sheet. Printaj first checks the button, both grids and the focused row. When on-line,
' it then checks that the items on screen match the database and, under FEFO mode 4, that the
' auxiliary records pass a server check. It then turns GVSta's first sorted column into an SQL
' ORDER BY fragment and prints or previews one of two report classes. PrintajPopratneDokumente
' repeats the guards and the sort translation, then opens either a label dialog or the receiving
' sheet report.
Imports Common_ClassTabele
Imports ICSharpCode.SharpZipLib.Zip
Imports Common_ModulKnjig
Imports DevExpress.XtraPivotGrid.Selection

Partial Public Class OstaliForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' bDirekt sends the report straight to the printer instead of a ribbon preview. bkaoIzlaz is
    ''' only forwarded to the report constructor. isVerzija2 chooses between RMOstaliDokReport and
    ''' RMOstaliDokReport2.
    ''' </summary>
    Private Sub Printaj(ByVal bDirekt As Boolean,
                Optional bkaoIzlaz As Boolean = False, Optional isVerzija2 As Boolean = False)
        Dim FEFOValue As Decimal
        Dim vrati As String
        ' Each guard exits silently, so nothing is printed when the button is disabled, a grid is
        ' empty or no usable header row is focused.
        If btnPrint.Enabled = False Then Exit Sub
        If GVSta.RowCount = 0 Then Exit Sub
        If GVZag.RowCount = 0 Then Exit Sub
        ' These two special handle values are rejected before the header ID is read from the
        ' focused row.
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        Dim myFAZ As String = ""
        Dim mySort As String = ""
        myFAZ = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID).ToString

        'NAXT naxt
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' The count comes from the bound DataTable, not from GVSta.RowCount, so rows hidden by
            ' a grid filter still count. A different count from KontrolaPrinta means unsaved or
            ' stale items: the user is warned, the items are reloaded and printing stops.
            Dim recCount As Integer = CType(GCSta.DataSource, DataTable).Rows.Count
            Dim CT = classRMZag.KontrolaPrinta(CInt(GVZag.GetFocusedRowCellValue(colRMZ_ID)), FEFOValue)

            If CT <> recCount Then
                WarningMessage("Stavke na ekranu se razlikuju od stavki koje su zapisane u bazu!" + vbNewLine + "Ponovo prekontrolišite dokument prije printanja.")
                PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID))
                Exit Sub
            End If

            ' Under FEFO mode 4 the server check must return exactly "OK". Any other text is
            ' parsed and shown in a notepad window, and nothing is printed.
            If GetFirma.PracenjeFEFO = 4 Then
                Dim strMasina As String
                strMasina = classServisiRM.FEFO4_ProvjeraUnesenePomocneEvidencije_Kalk_PRI(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID), 0, _vrstaDokumenta)
                If strMasina <> "OK" Then
                    MyNotePad(ParsirajCloudOdgovor(strMasina))
                    Exit Sub
                End If
            End If
        Else
            ' Off-line there is no server check, so FEFO mode 4 blocks printing entirely.
            If GetFirma.PracenjeFEFO = 4 Then
                WarningMessage(LR(3344, -1))
                Exit Sub
            End If
        End If
        'NAXT end

        Dim tipSort As String = ""
        Dim mySortArrow As String = ""
        ' Only the first sorted column is used, and any further sort levels are ignored. With no
        ' sorting, Item(0) throws and the catch supplies a fallback. That fallback name matches no
        ' Case below, so it ends in Case Else as "dbo.tblRMSta.RMS_ID ASC".
        Try
            tipSort = GVSta.SortedColumns().Item(0).FieldName
            mySortArrow = GVSta.SortedColumns().Item(0).SortOrder.ToString
        Catch ex As Exception
            tipSort = "dbo.tblRMSta.RMS_ID"
            mySortArrow = "Ascending"
        End Try

        ' SortOrder.ToString gives the enum name, so every value other than "Ascending", including
        ' None, becomes DESC.
        If mySortArrow = "Ascending" Then
            mySortArrow = "ASC"
        Else
            mySortArrow = "DESC"
        End If

        ' Maps grid field names to table-qualified SQL columns. Article fields use tblArtikli, the
        ' group name uses tblArtGrupe and item values use tblRMSta. For example, ART_NAZIV sorted
        ' descending gives "dbo.tblArtikli.ART_NAZIV DESC". Unlisted fields fall back to RMS_ID
        ' ascending whatever the direction.
        Select Case tipSort
            Case ""
                mySort = "dbo.tblRMSta.RMS_ID ASC"
            Case "RMS_SIFRA"
                mySort = "dbo.tblArtikli.ART_SIFRA " & mySortArrow
            Case "ART_KATBR"
                mySort = "dbo.tblArtikli.ART_KATBR " & mySortArrow
            Case "ART_NAZIV"
                mySort = "dbo.tblArtikli.ART_NAZIV " & mySortArrow
            Case "ART_JM"
                mySort = "dbo.tblArtikli.ART_JM " & mySortArrow
            Case "ART_GRUPA"
                mySort = "dbo.tblArtikli.ART_GRUPA " & mySortArrow
            Case "AGP_NAZIV"
                mySort = "dbo.tblArtGrupe.AGP_NAZIV " & mySortArrow
            Case "RMS_ULAZ"
                mySort = "dbo.tblRMSta.RMS_ULAZ " & mySortArrow
            Case "RMS_IZLAZ"
                mySort = "dbo.tblRMSta.RMS_IZLAZ " & mySortArrow
            Case "RMS_NC"
                mySort = "dbo.tblRMSta.RMS_NC " & mySortArrow
            Case "RMS_MARZA"
                mySort = "dbo.tblRMSta.RMS_MARZA " & mySortArrow
            Case "RMS_VPC"
                mySort = "dbo.tblRMSta.RMS_VPC " & mySortArrow
            Case "RMS_MPC"
                mySort = "dbo.tblRMSta.RMS_MPC " & mySortArrow
            Case "RMS_POPUSTPOS"
                mySort = "dbo.tblRMSta.RMS_POPUSTPOS " & mySortArrow
            Case "RMS_POPUSTV"
                mySort = "dbo.tblRMSta.RMS_POPUSTV " & mySortArrow
            Case "RMS_IZLAZNV"
                mySort = "dbo.tblRMSta.RMS_IZLAZNV " & mySortArrow
            Case "RMS_IZLAZVPV"
                mySort = "dbo.tblRMSta.RMS_IZLAZVPV " & mySortArrow
            Case "RMS_IZLAZMPV"
                mySort = "dbo.tblRMSta.RMS_IZLAZMPV " & mySortArrow
            Case "RMS_ULAZNV"
                mySort = "dbo.tblRMSta.RMS_ULAZNV " & mySortArrow
            Case "RMS_ULAZVPV"
                mySort = "dbo.tblRMSta.RMS_ULAZVPV " & mySortArrow
            Case "RMS_ULAZMPV"
                mySort = "dbo.tblRMSta.RMS_ULAZMPV " & mySortArrow
            Case Else
                mySort = "dbo.tblRMSta.RMS_ID ASC"
        End Select

        ' Both report classes take the same arguments: the header ID as text, the ORDER BY
        ' fragment, the document type, the focused header's accompanying-document value and
        ' bkaoIzlaz.
        If isVerzija2 = False Then
            Dim report1 As RMOstaliDokReport = New RMOstaliDokReport(myFAZ, mySort, _vrstaDokumenta, GVZag.GetFocusedRowCellValue(colRMZ_DOKPRATECI), bkaoIzlaz)
            Dim printtool1 As New DevExpress.XtraReports.UI.ReportPrintTool(report1, False)
            ' Print() goes out without a preview, while ShowRibbonPreview lets the user review the
            ' report before printing.
            If bDirekt = True Then
                printtool1.Print()
            Else
                printtool1.ShowRibbonPreview()
            End If
        Else
            Dim report2 As RMOstaliDokReport2 = New RMOstaliDokReport2(myFAZ, mySort, _vrstaDokumenta, GVZag.GetFocusedRowCellValue(colRMZ_DOKPRATECI), bkaoIzlaz)
            Dim printtool2 As New DevExpress.XtraReports.UI.ReportPrintTool(report2, False)
            If bDirekt = True Then
                printtool2.Print()
            Else
                printtool2.ShowRibbonPreview()
            End If
        End If

    End Sub


    ''' <summary>
    ''' Vrsta 0 opens the label dialog, 1 opens the receiving sheet without prices and 2 opens it
    ''' with prices. Other values pass the guards and then do nothing. Unlike Printaj, there is no
    ''' screen-versus-database count check, and the FEFO check runs only for 1 and 2.
    ''' </summary>
    Private Sub PrintajPopratneDokumente(Vrsta As Short)

        If btnPrint.Enabled = False Then Exit Sub
        If GVSta.RowCount = 0 Then Exit Sub
        If GVZag.RowCount = 0 Then Exit Sub
        If GVZag.FocusedRowHandle = Integer.MinValue Or GVZag.FocusedRowHandle = -2147483646 Then Exit Sub

        Dim myFAZ As String = ""
        Dim mySort As String = ""
        myFAZ = GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID).ToString

        Dim tipSort As String = ""
        Dim mySortArrow As String = ""
        Try
            tipSort = GVSta.SortedColumns().Item(0).FieldName
            mySortArrow = GVSta.SortedColumns().Item(0).SortOrder.ToString
        Catch ex As Exception
            tipSort = "dbo.tblRMSta.RMS_ID"
            mySortArrow = "Ascending"
        End Try

        If mySortArrow = "Ascending" Then
            mySortArrow = "ASC"
        Else
            mySortArrow = "DESC"
        End If

        ' Same field-to-column mapping and fallbacks as in Printaj, so any new sortable column
        ' must be added in both places.
        Select Case tipSort
            Case ""
                mySort = "dbo.tblRMSta.RMS_ID ASC"
            Case "RMS_SIFRA"
                mySort = "dbo.tblArtikli.ART_SIFRA " & mySortArrow
            Case "ART_KATBR"
                mySort = "dbo.tblArtikli.ART_KATBR " & mySortArrow
            Case "ART_NAZIV"
                mySort = "dbo.tblArtikli.ART_NAZIV " & mySortArrow
            Case "ART_JM"
                mySort = "dbo.tblArtikli.ART_JM " & mySortArrow
            Case "ART_GRUPA"
                mySort = "dbo.tblArtikli.ART_GRUPA " & mySortArrow
            Case "AGP_NAZIV"
                mySort = "dbo.tblArtGrupe.AGP_NAZIV " & mySortArrow
            Case "RMS_ULAZ"
                mySort = "dbo.tblRMSta.RMS_ULAZ " & mySortArrow
            Case "RMS_IZLAZ"
                mySort = "dbo.tblRMSta.RMS_IZLAZ " & mySortArrow
            Case "RMS_NC"
                mySort = "dbo.tblRMSta.RMS_NC " & mySortArrow
            Case "RMS_MARZA"
                mySort = "dbo.tblRMSta.RMS_MARZA " & mySortArrow
            Case "RMS_VPC"
                mySort = "dbo.tblRMSta.RMS_VPC " & mySortArrow
            Case "RMS_MPC"
                mySort = "dbo.tblRMSta.RMS_MPC " & mySortArrow
            Case "RMS_POPUSTPOS"
                mySort = "dbo.tblRMSta.RMS_POPUSTPOS " & mySortArrow
            Case "RMS_POPUSTV"
                mySort = "dbo.tblRMSta.RMS_POPUSTV " & mySortArrow
            Case "RMS_IZLAZNV"
                mySort = "dbo.tblRMSta.RMS_IZLAZNV " & mySortArrow
            Case "RMS_IZLAZVPV"
                mySort = "dbo.tblRMSta.RMS_IZLAZVPV " & mySortArrow
            Case "RMS_IZLAZMPV"
                mySort = "dbo.tblRMSta.RMS_IZLAZMPV " & mySortArrow
            Case "RMS_ULAZNV"
                mySort = "dbo.tblRMSta.RMS_ULAZNV " & mySortArrow
            Case "RMS_ULAZVPV"
                mySort = "dbo.tblRMSta.RMS_ULAZVPV " & mySortArrow
            Case "RMS_ULAZMPV"
                mySort = "dbo.tblRMSta.RMS_ULAZMPV " & mySortArrow
            Case Else
                mySort = "dbo.tblRMSta.RMS_ID ASC"
        End Select
        'Ispitivanje grupa uopste (grouping)
        Dim groupNum As Integer = GVSta.GroupCount

        'Ako je filterovan GRID, vrsimo u bazi selection only filtered rows
        Dim newstavke As DataTable
        Dim recstavke As DataRow
        Dim ds As DataSet
        ' Only built when the grid has an active filter. It collects the RMS_ID of each row the
        ' loop visits into a one-column table held in a DataSet.
        If GVSta.ActiveFilter.IsEmpty = False Then

            Dim ib As Integer

            'Create DataTable to collecte selected rows
            newstavke = New DataTable("Stavke")
            newstavke.Columns.Add("ID", GetType(Integer))

            'Iterate to copy each selected rows to the new table
            For ib = 0 To GVSta.RowCount - 1
                ' Group rows hold no item, so they add no ID.
                If GVSta.IsGroupRow(ib) Then

                Else
                    recstavke = newstavke.NewRow()
                    recstavke("ID") = GVSta.GetRowCellValue(ib, colRMS_ID)
                    newstavke.Rows.Add(recstavke)
                End If

            Next

            'Fill the dataset with new data table
            ds = New DataSet("StavkeDS")
            ds.Tables.Add(newstavke)


        End If


        Select Case Vrsta
            Case 0 '1: Labele
                ' The label dialog gets the sort order, the focused header's TKM value, the header
                ' ID, the storage type and the account. It is shown modally and disposed by Using
                ' when closed.
                Using frm As New RMLabeleUpitnaForm
                    frm.mySort = mySort
                    frm.myTKM = GVZag.GetFocusedRowCellValue(colRMZ_TKM)
                    frm.myFAZ = myFAZ
                    frm.myVS = _vrstaSkladista
                    frm.mySklad = _Konto
                    frm.ShowDialog(Me)
                End Using
            Case 1, 2 '2:
                Dim myMasina As String
                Dim nazivObrasca As String

                If gOnlineOffLine = OnlineOffLine.OnLine Then

                    ' Same FEFO mode 4 rule as in Printaj: on-line the server answer must be "OK",
                    ' and off-line the sheet cannot be printed.
                    If GetFirma.PracenjeFEFO = 4 Then
                        myMasina = classServisiRM.FEFO4_ProvjeraUnesenePomocneEvidencije_Kalk_PRI(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colRMZ_ID), 0, _vrstaDokumenta)
                        If myMasina <> "OK" Then
                            MyNotePad(ParsirajCloudOdgovor(myMasina))
                            Exit Sub
                        End If
                    End If

                Else
                    If GetFirma.PracenjeFEFO = 4 Then
                        WarningMessage(LR(3344, -1))
                        Exit Sub
                    End If
                End If
                nazivObrasca = LR(1929, -1) 'PRIJEMNI LIST
                Dim Sa_Cijenom As Short = 0
                ' Only Vrsta 2 sets the price flag to 1, so Vrsta 1 prints the sheet with the flag
                ' at 0.
                If Vrsta = 2 Then Sa_Cijenom = 1

                Dim report1 As RMPrijemniListReport = New RMPrijemniListReport(myFAZ, nazivObrasca, 4, mySort, _vrstaDokumenta, Sa_Cijenom, 0, 0, 0)
                Dim printtool1 As New DevExpress.XtraReports.UI.ReportPrintTool(report1, False)
                ' The receiving sheet always opens in the ribbon preview and has no direct-print
                ' path here.
                printtool1.ShowRibbonPreview()
        End Select

    End Sub

End Class
