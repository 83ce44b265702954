' This form part shows details for the article focused in the order wizard's grid, lets the user
' change its quantity, and builds and saves the order lines. A focus change sets myRowIndex, and
' PostaviStvariZaArtikal reads that row to fill labels, the stock and substitute grids, and a
' monthly in/out summary for last year and this year, all taken from tables in globDS. The same
' method also sets trenutnaFC, which ceKolicina_Validating uses for the price it writes back into
' the grid row. ceKolicina_KeyDown sets isLoading while it moves rows, so FocusedRowChanged is
' skipped and the refresh is done directly. SnimiNarudzbu gathers rows with a nonzero quantity
' plus rows of doneseniDT into DTStavke and passes them to classRMSnimiStaAsync.
Imports DevExpress.XtraGrid.Views.Base
Partial Public Class NarudzbeDobavWizardStaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Skipped while isLoading is True, which ceKolicina_KeyDown sets during its own row moves so
    ''' the refresh is not done twice; the labels set here are set again inside
    ''' PostaviStvariZaArtikal.
    ''' </summary>
    Private Sub GVArtikli_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVArtikli.FocusedRowChanged
        'stvari koje se odnose na aktivni red u artikl gridu
        If isLoading = False Then
            ' myRowIndex must be assigned before PostaviStvariZaArtikal runs, because that method
            ' reads every grid value through myRowIndex and uses its argument only for filtering.
            myRowIndex = e.FocusedRowHandle
            ceKolicina.EditValue = GVArtikli.GetRowCellValue(e.FocusedRowHandle, colRMS_IZLAZ)
            lbnSifra.Text = CStr(GVArtikli.GetRowCellValue(myRowIndex, colART_SIFRA))
            lbnKatBr.Text = CStr(GVArtikli.GetRowCellValue(myRowIndex, colART_KATBR))
            lbnNaziv.Text = GVArtikli.GetRowCellValue(myRowIndex, colART_NAZIV) & " (" & GVArtikli.GetRowCellValue(myRowIndex, colART_JM) & ")"
            PostaviStvariZaArtikal(CStr(GVArtikli.GetRowCellValue(e.FocusedRowHandle, colART_SIFRA)))
        End If
    End Sub
    ''' <summary>
    ''' The zaSifru argument and the row at myRowIndex must refer to the same article, since labels
    ''' come from the row and the filtered tables come from zaSifru.
    ''' </summary>
    Private Sub PostaviStvariZaArtikal(ByVal zaSifru As String)
        Dim sb As New Text.StringBuilder
        lbnSifra.Text = CStr(GVArtikli.GetRowCellValue(myRowIndex, colART_SIFRA))
        lbnKatBr.Text = CStr(GVArtikli.GetRowCellValue(myRowIndex, colART_KATBR))
        lbnNaziv.Text = GVArtikli.GetRowCellValue(myRowIndex, colART_NAZIV) & " (" & GVArtikli.GetRowCellValue(myRowIndex, colART_JM) & ")"
        ' Overwrites the raw quantity set by the focus handler with the value passed through FMDec
        ' with gK.
        ceKolicina.EditValue = FMDec(GVArtikli.GetRowCellValue(myRowIndex, colRMS_IZLAZ), gK)
        ' Reset before any lookup so that data from the previously shown article stays hidden when
        ' no matching rows exist; trenutnaFC stays 0 if no last-purchase row is found, and
        ' Validating then writes an FC of 0.
        lbnDatumZadnje.Text = "N/A"
        lbnKolNeisporuceno.Text = "0"
        trenutnaFC = 0
        If globDS.Tables.Contains("Stanja") = True Then
            Dim dv1 As New DataView(globDS.Tables("Stanja"))
            ' Single quotes are doubled to keep the RowFilter string literal valid, e.g. code A'1
            ' becomes A''1.
            dv1.RowFilter = "RMS_SIFRA='" & Replace(zaSifru, "'", "''") & "'"
            GCSkladista.DataSource = dv1.ToTable
        End If
        If globDS.Tables.Contains("StanjaZamjenskih") = True Then
            Dim dv2 As New DataView(globDS.Tables("StanjaZamjenskih"))
            ' Substitutes are rows in the same ZAMJENSKAGRUPA as the focused article, excluding
            ' the article itself.
            dv2.RowFilter = "SIFRA<>'" & Replace(zaSifru, "'", "''") & "' AND ZAMJENSKAGRUPA='" & GVArtikli.GetRowCellValue(myRowIndex, colART_ZAMJENSKI) & "'"
            GCZamjenski.DataSource = dv2.ToTable
        End If
        Dim pdv, ndv As Data.DataView
        Dim PDT, NDT, ULDT, IsDT As DataTable
        ' The monthly summary, the last purchase, the undelivered quantity and the memo text are
        ' produced only inside this branch.
        If globDS.Tables.Contains("Prodaja") = True Then

            ' Sales and purchase rows for the article are copied into tables keyed on KLJUC, so
            ' Rows.Find can fetch a month directly.
            pdv = New DataView(globDS.Tables("Prodaja"), "RMS_SIFRA='" & Replace(zaSifru, "'", "''") & "'", "KLJUC", DataViewRowState.CurrentRows)
            PDT = New DataTable("Prodaja")
            PDT = pdv.ToTable
            PDT.PrimaryKey = {PDT.Columns("KLJUC")}
            ndv = New DataView(globDS.Tables("Nabava"), "RMS_SIFRA='" & Replace(zaSifru, "'", "''") & "'", "KLJUC", DataViewRowState.CurrentRows)
            NDT = New DataTable("Nabava")
            NDT = ndv.ToTable
            NDT.PrimaryKey = {NDT.Columns("KLJUC")}
            ULDT = New DataTable : IsDT = New DataTable
            ULDT.Columns.Add("PERIOD", GetType(String))
            ULDT.Columns.Add("ULAZ", GetType(String))
            ULDT.Columns.Add("IZLAZ", GetType(String))
            ULDT.Columns.Add("KLJUC", GetType(Integer))
            IsDT = ULDT.Clone
            ' KLJUC is year*100+month; for a current year Y, last year's rows get keys (Y−1)*100+1
            ' through (Y−1)*100+12, and this year's rows get Y*100+1 through Y*100+12.
            Dim protGod As Int16 = Year(Now) - 1, i As Int32, j As Int32, rr As DataRow
            For i = 1 To 12
                rr = ULDT.NewRow
                ' PERIOD is the two-digit month text, e.g. 3 becomes "03"; the side-by-side loop
                ' below pairs the two years by this value.
                rr.Item("PERIOD") = i.ToString.PadLeft(2, "0")
                ' Defaults of formatted zero mean a month with no matching KLJUC row still shows
                ' 0.
                rr.Item("ULAZ") = FormatNumber(0, 2)
                rr.Item("IZLAZ") = FormatNumber(0, 2)
                rr.Item("KLJUC") = (protGod * 100) + i
                ULDT.Rows.Add(rr)
            Next
            protGod = Year(Now)
            For i = 1 To 12
                rr = IsDT.NewRow
                rr.Item("PERIOD") = i.ToString.PadLeft(2, "0")
                rr.Item("ULAZ") = FormatNumber(0, 2)
                rr.Item("IZLAZ") = FormatNumber(0, 2)
                rr.Item("KLJUC") = (protGod * 100) + i
                IsDT.Rows.Add(rr)
            Next
            ' Fills IZLAZ from sales and ULAZ from purchases where a row for that month key
            ' exists; months without a row keep their zero default.
            For i = 0 To ULDT.Rows.Count - 1
                rr = PDT.Rows.Find(ULDT.Rows(i).Item("KLJUC"))
                If rr IsNot Nothing Then
                    ULDT.Rows(i).Item("IZLAZ") = rr.Item("IZLAZ")
                End If
                rr = NDT.Rows.Find(ULDT.Rows(i).Item("KLJUC"))
                If rr IsNot Nothing Then
                    ULDT.Rows(i).Item("ULAZ") = rr.Item("ULAZ")
                End If
            Next i
            ULDT.AcceptChanges()
            For i = 0 To IsDT.Rows.Count - 1
                rr = PDT.Rows.Find(IsDT.Rows(i).Item("KLJUC"))
                If rr IsNot Nothing Then
                    IsDT.Rows(i).Item("IZLAZ") = rr.Item("IZLAZ")
                End If
                rr = NDT.Rows.Find(IsDT.Rows(i).Item("KLJUC"))
                If rr IsNot Nothing Then
                    IsDT.Rows(i).Item("ULAZ") = rr.Item("ULAZ")
                End If
            Next i
            IsDT.AcceptChanges()
            sb.AppendLine("-------------------------------------------------------------")
            sb.AppendLine("                " & Year(Now) - 1 & "                            " & Year(Now))
            ' ULAZ and IZLAZ are held as text in ULDT and IsDT and are converted implicitly back
            ' to Decimal when read below.
            Dim prod, nab, iprod, inab As Decimal
            Dim sumNab As Decimal = 0, sumProd As Decimal = 0, sumInab As Decimal = 0, sumIprod As Decimal = 0
            For i = 0 To ULDT.Rows.Count - 1
                nab = ULDT.Rows(i).Item("ULAZ")
                prod = ULDT.Rows(i).Item("IZLAZ")
                ' Finds this year's row for the same month; both tables hold the same twelve
                ' PERIOD values, so a match is found for every month.
                For j = 0 To IsDT.Rows.Count - 1
                    If IsDT.Rows(j).Item("PERIOD") = ULDT.Rows(i).Item("PERIOD") Then
                        inab = IsDT.Rows(j).Item("ULAZ")
                        iprod = IsDT.Rows(j).Item("IZLAZ")
                        Exit For
                    End If
                Next j
                ' Each line holds the month, last year's in and out values each padded to 11
                ' characters, then the same three fields for this year, with amounts formatted to
                ' whole numbers.
                sb.Append(ULDT.Rows(i).Item("PERIOD") & ":")
                sb.Append(FormatNumber(nab, 0).ToString.PadLeft(11, " "))
                sb.Append("  ")
                sb.Append(FormatNumber(prod, 0).ToString.PadLeft(11, " "))
                sb.Append("      ")
                sb.Append(ULDT.Rows(i).Item("PERIOD") & ":")
                sb.Append(FormatNumber(inab, 0).ToString.PadLeft(11, " "))
                sb.Append("  ")
                sb.AppendLine(FormatNumber(iprod, 0).ToString.PadLeft(11, " "))
                sumNab = sumNab + nab
                sumProd = sumProd + prod
                sumInab = sumInab + inab
                sumIprod = sumIprod + iprod

            Next i
            sb.AppendLine("-------------------------------------------------------------")
            ' Totals line sums the values read in the loop, e.g. monthly inputs of 5, 0 and 3 give
            ' 8 in the first column.
            sb.Append("SUM")
            sb.Append(FormatNumber(sumNab, 0).ToString.PadLeft(11, " "))
            sb.Append("  ")
            sb.Append(FormatNumber(sumProd, 0).ToString.PadLeft(11, " "))
            sb.Append("         ")
            sb.Append(FormatNumber(sumInab, 0).ToString.PadLeft(11, " "))
            sb.Append("  ")
            sb.AppendLine(FormatNumber(sumIprod, 0).ToString.PadLeft(11, " "))
            ' Only the first row of the filtered view is used, and it follows table order because
            ' no sort is set; it also supplies lbnDatumZadnje and trenutnaFC.
            If globDS.Tables.Contains("ZadnjaNabavka") = True Then
                Dim dv5 As New DataView(globDS.Tables("ZadnjaNabavka"))
                dv5.RowFilter = "RMS_SIFRA='" & Replace(zaSifru, "'", "''") & "'"
                If dv5.Count > 0 Then
                    sb.AppendLine("            Zadnja Nabavka")
                    sb.Append("Datum:" & FormatDateTime(dv5(0).Item("RMZ_DATDOK"), DateFormat.ShortDate).ToString.PadLeft(13, " "))
                    sb.AppendLine("   Ulaz:" & FormatNumber(dv5(0).Item("RMS_ULAZ"), gK).ToString.PadLeft(14, " "))
                    sb.Append("FC:" & FormatNumber(dv5(0).Item("RMS_FC"), gNC).ToString.PadLeft(16, " "))
                    sb.AppendLine("   NC:" & FormatNumber(dv5(0).Item("RMS_NC"), gNC).ToString.PadLeft(16, " "))
                    lbnDatumZadnje.Text = FormatDateTime(dv5(0).Item("RMZ_DATDOK"), DateFormat.ShortDate)
                    trenutnaFC = FMDec(dv5(0).Item("RMS_FC"), gNC)
                End If
                dv5.Dispose()
                dv5 = Nothing
            End If
            ' Undelivered quantity falls back to 0 when the article has no row; if the table is
            ' absent, the label keeps the "0" set at the start.
            If globDS.Tables.Contains("Neisporuceno") = True Then
                Dim dv4 As New DataView(globDS.Tables("Neisporuceno"))
                dv4.RowFilter = "RMS_SIFRA='" & Replace(zaSifru, "'", "''") & "'"
                If dv4.Count > 0 Then
                    lbnKolNeisporuceno.Text = FormatNumber(dv4(0).Item("NEISPORUCENO"), 0)
                Else
                    lbnKolNeisporuceno.Text = FormatNumber(0, 0)
                End If
                dv4.Dispose()
                dv4 = Nothing
            End If
            memoInfoArtikla.Text = sb.ToString
            pdv.Dispose() : pdv = Nothing
            ndv.Dispose() : ndv = Nothing
            ULDT.Clear() : ULDT.Dispose() : ULDT = Nothing
            IsDT.Clear() : IsDT.Dispose() : IsDT = Nothing
            PDT.Clear() : PDT.Dispose() : PDT = Nothing
            NDT.Clear() : NDT.Dispose() : NDT = Nothing
        End If
    End Sub
    ''' <summary>
    ''' myOldKol records the value on entry so Validating writes to the grid only when the quantity
    ''' actually changed.
    ''' </summary>
    Private Sub ceKolicina_GotFocus(sender As Object, e As EventArgs) Handles ceKolicina.GotFocus
        myOldKol = ceKolicina.EditValue
        sender.SelectAll()
    End Sub
    ''' <summary>
    ''' A zero or unchanged quantity writes nothing, so clearing a quantity to 0 leaves the grid
    ''' value as it was; otherwise quantity, FC equal to trenutnaFC, and FV are written, e.g. FC
    ''' 2.50 and quantity 4 give 2.50*4 = 10 passed through FMDec with 2.
    ''' </summary>
    Private Sub ceKolicina_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ceKolicina.Validating
        Dim ce As DevExpress.XtraEditors.CalcEdit
        ce = CType(sender, DevExpress.XtraEditors.CalcEdit)
        If ce.EditValue <> 0D Then
            If ce.EditValue <> myOldKol Then
                GVArtikli.SetRowCellValue(myRowIndex, colRMS_IZLAZ, ceKolicina.EditValue)
                'Ovo ispod znači samo da je došlo do promjene, a u najavi je prikazana FC koja je iz zadnje realne nabavke
                GVArtikli.SetRowCellValue(myRowIndex, colSKC_FC, FMDec(trenutnaFC, gNC))
                GVArtikli.SetRowCellValue(myRowIndex, colSKC_FV, FMDec(trenutnaFC * ceKolicina.EditValue, 2))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Page Up or P moves to the previous row and Page Down or S to the next; isLoading blocks
    ''' FocusedRowChanged, so myRowIndex still points to the row being left when Validating runs.
    ''' </summary>
    Private Sub ceKolicina_KeyDown(sender As Object, e As KeyEventArgs) Handles ceKolicina.KeyDown
        isLoading = True
        Dim oldR As Integer = GVArtikli.FocusedRowHandle
        Select Case e.KeyCode
            Case Keys.Prior, Keys.P
                GVArtikli.MovePrev()
                ' Validating is called after the move but still writes into the old row through
                ' the unchanged myRowIndex, so the edited quantity stays with the article it was
                ' typed for.
                ceKolicina_Validating(sender, New System.ComponentModel.CancelEventArgs)
            Case Keys.Next, Keys.S
                GVArtikli.MoveNext()
                ceKolicina_Validating(sender, New System.ComponentModel.CancelEventArgs)
        End Select
        ' True only if the grid actually moved, not at the first or last row; the new row is then
        ' loaded, and myOldKol is reset to its quantity so a later change is detected.
        If oldR <> GVArtikli.FocusedRowHandle Then
            myRowIndex = GVArtikli.FocusedRowHandle
            PostaviStvariZaArtikal(CStr(GVArtikli.GetFocusedRowCellValue(colART_SIFRA)))
            myOldKol = ceKolicina.EditValue
            sender.SelectionStart = 0
            sender.SelectionLength = ceKolicina.EditValue.ToString.Length
            sender.SelectAll()
        End If
        ' Cleared so mouse or grid focus changes again refresh through FocusedRowChanged.
        isLoading = False
    End Sub
    ''' <summary>
    ''' Column filters are cleared first so RowCount and the row loop include articles hidden by a
    ''' filter. uspjes is never set to False, so the function returns True.
    ''' </summary>
    Private Function SnimiNarudzbu() As Boolean
        GVArtikli.ClearColumnsFilter()
        Dim uspjes As Boolean = True
        DTStavke = New DataTable("Stavke")
        ' Clone copies only the schema of tblRMSta, so DTStavke starts empty with matching
        ' columns.
        DTStavke = classRMOffLine.cachoRM.Tables("tblRMSta").Clone
        Dim r As DataRow, i As Integer
        Dim nfc, fc As Decimal
        Dim dv As DataView
        For i = 0 To GVArtikli.RowCount - 1
            ' Only articles with a nonzero ordered quantity become order lines.
            If GVArtikli.GetRowCellValue(i, colRMS_IZLAZ) <> 0D Then
                nfc = 0 : fc = 0
                ' A grid FC of 0 means no price was set through the quantity editor, so fc and nfc
                ' are passed to GetFC_I_NC with the article code; otherwise both take the grid FC.
                If GVArtikli.GetRowCellValue(i, colSKC_FC) = 0 Then
                    GetFC_I_NC(GVArtikli.GetRowCellValue(i, colART_SIFRA), fc, nfc)
                Else
                    nfc = GVArtikli.GetRowCellValue(i, colSKC_FC)
                    fc = nfc
                End If
                r = DTStavke.NewRow
                r.Item("RMS_ID") = NewInt()
                r.Item("RMZ_ID") = myZagID
                r.Item("RMS_SIFRA") = GVArtikli.GetRowCellValue(i, colART_SIFRA)
                ' The ordered quantity goes into RMS_POS_UDIOZAVODA, while RMS_ULAZ and RMS_IZLAZ
                ' stay zero for these new lines.
                r.Item("RMS_POS_UDIOZAVODA") = GVArtikli.GetRowCellValue(i, colRMS_IZLAZ)
                r.Item("RMS_ULAZ") = 0D
                r.Item("RMS_IZLAZ") = 0D
                r.Item("RMS_UNESENIBARKOD") = ""
                ' RMS_FC receives nfc and RMS_NC receives fc.
                r.Item("RMS_FC") = nfc
                r.Item("RMS_ZAVISNI_NIV") = 0D
                r.Item("RMS_NC") = fc
                r.Item("RMS_MARZA") = 0D
                r.Item("RMS_VPC") = 0D
                r.Item("RMS_MPC") = 0D
                r.Item("RMS_POPUSTPOS") = 0D
                r.Item("RMS_POPUSTV") = 0D
                r.Item("RMS_POPUSTRACUNICA") = ""
                r.Item("RMS_POPUSTOPIS") = ""
                r.Item("RMS_TARIFA") = "E"
                r.Item("RMS_POREZPOS") = 17D
                r.Item("RMS_POREZ") = 0D
                r.Item("RMS_ULAZNV") = 0D
                r.Item("RMS_ULAZMARZAV") = 0D
                r.Item("RMS_ULAZVPV") = 0D
                r.Item("RMS_ULAZPOREZV") = 0D
                r.Item("RMS_ULAZMPV") = 0D
                r.Item("RMS_IZLAZNV") = 0D
                r.Item("RMS_IZLAZMARZAV") = 0D
                r.Item("RMS_IZLAZVPV") = 0D
                r.Item("RMS_IZLAZPOREZV") = 0D
                r.Item("RMS_IZLAZMPV") = 0D
                r.Item("RMS_SERBR") = ""
                r.Item("RMS_GARANCIJA") = ""
                r.Item("RMS_ROK") = ""
                r.Item("RMS_DODATNIOPIS") = ""
                r.Item("RMS_POS_PRINTORDER") = 0
                r.Item("RMS_POS_DOKTOR") = ""
                r.Item("RMS_STATUS") = 0
                r.Item("RMS_OTACID") = 0
                ' New Guid throws a FormatException if the user ID string is not a valid GUID.
                r.Item("RMS_USERID") = New Guid(GetUser.UserID)
                r.Item("RMS_DATUM_VRIJEME") = Now
                DTStavke.Rows.Add(r)
            End If
        Next i
        ' Lines already present in doneseniDT are carried over in RMS_SIFRA order, except rows
        ' whose RMS_POREZ equals -423180; they keep their own RMS_ID, quantities, FC, NC and
        ' IZLAZNV.
        dv = New DataView(Me.doneseniDT, "RMS_POREZ<>-423180", "RMS_SIFRA", DataViewRowState.CurrentRows)
        If dv.Count > 0 Then
            For i = 0 To dv.Count - 1
                r = DTStavke.NewRow
                r.Item("RMS_ID") = dv(i).Item("RMS_ID")
                r.Item("RMZ_ID") = myZagID
                r.Item("RMS_SIFRA") = dv(i).Item("RMS_SIFRA")
                r.Item("RMS_POS_UDIOZAVODA") = dv(i).Item("RMS_POS_UDIOZAVODA")
                r.Item("RMS_ULAZ") = 0D
                r.Item("RMS_IZLAZ") = dv(i).Item("RMS_IZLAZ")
                r.Item("RMS_UNESENIBARKOD") = ""
                r.Item("RMS_FC") = dv(i).Item("RMS_FC")
                r.Item("RMS_ZAVISNI_NIV") = 0D
                r.Item("RMS_NC") = dv(i).Item("RMS_NC")
                r.Item("RMS_MARZA") = 0D
                r.Item("RMS_VPC") = 0D
                r.Item("RMS_MPC") = 0D
                r.Item("RMS_POPUSTPOS") = 0D
                r.Item("RMS_POPUSTV") = 0D
                r.Item("RMS_POPUSTRACUNICA") = ""
                r.Item("RMS_POPUSTOPIS") = ""
                r.Item("RMS_TARIFA") = "E"
                r.Item("RMS_POREZPOS") = 17D
                r.Item("RMS_POREZ") = 0D
                r.Item("RMS_ULAZNV") = 0D
                r.Item("RMS_ULAZMARZAV") = 0D
                r.Item("RMS_ULAZVPV") = 0D
                r.Item("RMS_ULAZPOREZV") = 0D
                r.Item("RMS_ULAZMPV") = 0D
                r.Item("RMS_IZLAZNV") = dv(i).Item("RMS_IZLAZNV")
                r.Item("RMS_IZLAZMARZAV") = 0D
                r.Item("RMS_IZLAZVPV") = 0D
                r.Item("RMS_IZLAZPOREZV") = 0D
                r.Item("RMS_IZLAZMPV") = 0D
                r.Item("RMS_SERBR") = ""
                r.Item("RMS_GARANCIJA") = ""
                r.Item("RMS_ROK") = ""
                r.Item("RMS_DODATNIOPIS") = ""
                r.Item("RMS_POS_PRINTORDER") = 0
                r.Item("RMS_POS_DOKTOR") = ""
                r.Item("RMS_STATUS") = 0
                r.Item("RMS_OTACID") = 0
                r.Item("RMS_USERID") = New Guid(GetUser.UserID)
                r.Item("RMS_DATUM_VRIJEME") = Now
                DTStavke.Rows.Add(r)
            Next i
        End If
        ' p starts empty, and any non-empty text it holds after the save call is shown through
        ' WarningMessage.
        Dim s As New classRMSnimiStaAsync, p As String = ""
        s.SnimiSveStavkePrekoDT_SaBrisanjemPostojecih(DTStavke, myZagID, p)
        If p <> "" Then WarningMessage(p)
        Return uspjes
    End Function

End Class
