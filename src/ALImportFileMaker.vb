' Imports invoice lines from a spreadsheet loaded into ExcelKontrola and sends them to the
' CloudAlati service. Browse loads a file and selects its data range. Snimi then reads the active
' sheet's data range again, turns it into a DataTable that takes its column names from the first
' row, and checks that table in stages. Each stage collects every problem before it shows one
' warning and stops, so nothing is sent until the required columns, customers and service codes
' all pass. Missing optional columns get default values, and the form closes only when
' Servis_Import_FileMaker returns an empty string.
Imports LineWin.CloudAlati
Imports DevExpress.Spreadsheet
Public Class ALImportFileMaker
    Private Sub ALImportFileMaker_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Resursi()
    End Sub
    ''' <summary>
    ''' Sets the button and label captions through LR and runs once, from the Load handler.
    ''' </summary>
    Private Sub Resursi()
        btnSnimi.Text = LR(162, 0)
        btnIzlaz.Text = LR(15, 0)
        lbldatoteka.Text = LR(2078, -1)
    End Sub

    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As System.Object, e As System.EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    Private Sub btnBrowse_Click(sender As System.Object, e As System.EventArgs) Handles btnBrowse.Click
        Browse()
    End Sub

    Private Sub btnHelp_Click(sender As System.Object, e As System.EventArgs) Handles btnHelp.Click
        ' Lists the column headings Snimi looks for. The Customercode entry names a code, JIB or
        ' birth date, which matches the order in which Snimi searches the partner cache.
        MyNotePad("" & vbCrLf _
              & "Docnumber - Broj dokumenta " & vbCrLf _
              & "Docdate - Datum dokumenta " & vbCrLf _
              & "Doctype -   0:Izlazne Fakture   1:Ulazne fakture" & vbCrLf _
              & "Customercode - Šifra, JIB ili Datum Rodjenja (DD.MM.YYYY/Fizička) " & vbCrLf _
              & "Docduedate - Datum dospjeća " & vbCrLf _
              & "Relationdoc - Poveznica ulaznih i izlaznih faktura " & vbCrLf _
              & "Cash - Uplata u gotovini " & vbCrLf _
              & "Creditcard - Uplata karticom" & vbCrLf _
              & "Servicecode - šifra usluge " & vbCrLf _
              & "Quantity - količina " & vbCrLf _
              & "Pricewovat - cijena bez PDV " & vbCrLf _
              & "Pricewithvat - cijena sa PDV " & vbCrLf _
              & "Tax - PDV " & vbCrLf _
              & "Discount - popust posto " & vbCrLf _
              & "Remarks - napomena " & vbCrLf _
              & "")


    End Sub
    Private Sub Browse()
        ' Selecting the whole data range after loading shows the user exactly the block of cells
        ' that Snimi will later turn into a table.
        ExcelKontrola.LoadDocument()
        Dim oWorkSheet As Worksheet
        Dim updateDataRange As CellRange
        oWorkSheet = ExcelKontrola.Document.Worksheets.ActiveWorksheet
        updateDataRange = oWorkSheet.GetDataRange()
        ExcelKontrola.Document.Worksheets.ActiveWorksheet.Selection = updateDataRange
    End Sub

    ''' <summary>
    ''' Hooked to the exporter in Snimi. A cell that cannot be converted to its column type gets no
    ''' value, and the export carries on instead of stopping at that cell.
    ''' </summary>
    Private Sub exporter_CellValueConversionError(ByVal sender As Object, ByVal e As Export.CellValueConversionErrorEventArgs)
        e.DataTableValue = Nothing
        e.Action = Export.DataTableExporterAction.Continue
    End Sub
    Private Sub Snimi()
        Dim oWorkSheet As Worksheet
        Dim updateDataRange As CellRange
        Dim ds As Export.DataTableExporter

        ' Snimi does not depend on Browse having run. It takes the data range again from whichever
        ' sheet is active when the button is pressed.
        oWorkSheet = ExcelKontrola.Document.Worksheets.ActiveWorksheet
        updateDataRange = oWorkSheet.GetDataRange()
        ExcelKontrola.Document.Worksheets.ActiveWorksheet.Selection = updateDataRange
        Dim d As New DataTable("ExportPodataka")
        ' Passing True makes the first row of the range the column names, so data starts at range
        ' row 1.
        d = oWorkSheet.CreateDataTable(updateDataRange, True)

        '//DataTablu smijemo podesiti kolumne
        For i As Integer = 0 To updateDataRange.ColumnCount - 1
            ' Compares each cell in the column with the type of the range's first-row cell. At the
            ' first mismatch the column becomes String and the inner loop stops. For example, a
            ' text first row over numbers mismatches at j = 1.
            Dim t As CellValueType = updateDataRange(0, i).Value.Type
            For j As Integer = 1 To updateDataRange.RowCount - 1
                If t <> updateDataRange(j, i).Value.Type Then
                    d.Columns(i).DataType = GetType(String)
                    Exit For
                End If
            Next j
        Next i

        '//DataTablu smijemo poda tipove 
        ds = oWorkSheet.CreateDataTableExporter(updateDataRange, d, True)
        ' The handler must be attached before Export runs, or a single bad cell would end the
        ' export.
        AddHandler ds.CellValueConversionError, AddressOf exporter_CellValueConversionError
        DataTableExporterExtensions.Export(ds)

        d.TableName = "ExportPodataka"
        Dim br As Integer = 0
        Dim bc As Integer = 0

        ' Every cell is passed through NullToPrazno and trimmed, so the checks below compare
        ' trimmed text against the caches.
        For br = 0 To d.Rows.Count - 1
            For bc = 0 To d.Columns.Count - 1
                d.Rows(br).Item(bc) = NullToPrazno(d.Rows(br).Item(bc)).Trim
            Next
        Next
        d.AcceptChanges()

        Dim gMessageDodatno As String = ""
        Dim redniBroj As Integer = 0


        ' DataColumnCollection.Contains ignores case, so "DOCNUMBER" also passes. All missing
        ' names are listed in one warning.
        If d.Columns.Contains("Docnumber") = False Then gMessageDodatno &= " - Docnumber " & vbCrLf
        If d.Columns.Contains("Docdate") = False Then gMessageDodatno &= " - Docdate " & vbCrLf
        If d.Columns.Contains("Doctype") = False Then gMessageDodatno &= " - Doctype " & vbCrLf
        If d.Columns.Contains("Customercode") = False Then gMessageDodatno &= " - Customercode " & vbCrLf
        If d.Columns.Contains("Docduedate") = False Then gMessageDodatno &= " - Docduedate " & vbCrLf
        If d.Columns.Contains("Relationdoc") = False Then gMessageDodatno &= " - Relationdoc " & vbCrLf
        If d.Columns.Contains("Servicecode") = False Then gMessageDodatno &= " - Servicecode " & vbCrLf
        If d.Columns.Contains("Pricewovat") = False Then gMessageDodatno &= " - Pricewovat " & vbCrLf
        If d.Columns.Contains("Pricewithvat") = False Then gMessageDodatno &= " - Pricewithvat " & vbCrLf
        If d.Columns.Contains("Tax") = False Then gMessageDodatno &= " - Tax " & vbCrLf
        If gMessageDodatno <> "" Then
            WarningMessage("Nedostaje polje: " & vbCrLf & gMessageDodatno)
            Exit Sub
        End If

        gMessageDodatno = ""
        Dim cSIFraArtikla As String = ""
        Dim rowCustomer As DataRow()
        Dim cCustomer As String
        Dim cSIFraPartnera As String = ""
        redniBroj = 0

        ' Customers are looked up in order: by the cache's primary key, then P_JIB, P_DATROD and
        ' P_NAZIV. A match by key leaves the cell as it is. A match on any other column replaces
        ' the cell with that row's P_SIFRA.
        For Z As Integer = 0 To d.Rows.Count - 1
            redniBroj = z
            cSIFraPartnera = NullToPrazno((d.Rows(z).Item("Customercode"))).Trim
            If cSIFraPartnera = "" Then
                gMessageDodatno &= " - ne postoji Customercode u liniji " & redniBroj + 2 & vbCrLf
            Else
                If classPartneri.cachePartneri.Rows.Find(cSIFraPartnera) Is Nothing Then
                    ' Single quotes are doubled for the filter syntax, so O'Neil becomes
                    ' 'O''Neil'. If several rows match, only the first one is used.
                    rowCustomer = classPartneri.cachePartneri.Select("P_JIB='" & cSIFraPartnera.Replace("'", "''") & "'")
                    If rowCustomer.Length = 0 Then
                        Try
                            ' If Select throws, for example because the cache cannot compare
                            ' P_DATROD with the text, the code is reported as unknown for that
                            ' line.
                            rowCustomer = classPartneri.cachePartneri.Select("P_DATROD='" & cSIFraPartnera.Replace("'", "''") & "'")
                            If rowCustomer.Length = 0 Then
                                Try
                                    rowCustomer = classPartneri.cachePartneri.Select("P_NAZIV='" & cSIFraPartnera.Replace("'", "''") & "'")
                                    If rowCustomer.Length = 0 Then
                                        gMessageDodatno &= " - nepoznat Customercode " & cSIFraPartnera & " u liniji " & redniBroj + 2 & vbCrLf
                                    Else
                                        ' Replacing the cell with P_SIFRA means the service always
                                        ' receives a partner code, whichever column actually
                                        ' matched.
                                        d.Rows(z).Item("Customercode") = rowCustomer(0)("P_SIFRA")
                                    End If
                                Catch
                                    gMessageDodatno &= " - nepoznat Customercode " & cSIFraPartnera & " u liniji " & redniBroj + 2 & vbCrLf
                                End Try
                            Else
                                d.Rows(z).Item("Customercode") = rowCustomer(0)("P_SIFRA")
                            End If
                        Catch
                            gMessageDodatno &= " - nepoznat Customercode " & cSIFraPartnera & " u liniji " & redniBroj + 2 & vbCrLf
                        End Try
                    Else
                        d.Rows(z).Item("Customercode") = rowCustomer(0)("P_SIFRA")
                    End If
                End If
            End If
        Next

        If gMessageDodatno <> "" Then
            WarningMessage("Nedostaju partneri: " & vbCrLf & gMessageDodatno)
            Exit Sub
        End If
        d.AcceptChanges()

        gMessageDodatno = ""
        For Z As Integer = 0 To d.Rows.Count - 1
            redniBroj = z
            cSIFraArtikla = NullToPrazno((d.Rows(z).Item("Servicecode"))).Trim
            If cSIFraArtikla = "" Then
                gMessageDodatno &= " - ne postoji Servicecode u liniji " & redniBroj + 2 & vbCrLf
            Else
                ' Service codes are checked against the article cache's primary key only and are
                ' never rewritten.
                If classArtikal.cacheArtikli.Rows.Find(cSIFraArtikla) Is Nothing Then
                    gMessageDodatno &= " - nepoznat Servicecode " & cSIFraArtikla & " u liniji " & redniBroj + 2 & vbCrLf
                End If
            End If
        Next

        If gMessageDodatno <> "" Then
            WarningMessage("Nedostaju usluge: " & vbCrLf & gMessageDodatno)
            Exit Sub
        End If
        d.AcceptChanges()

        ' Each absent optional column is added as Decimal with a neutral default: Cash, Creditcard
        ' and Discount get 0, Quantity gets 1, and Remarks gets an empty string.
        If d.Columns.Contains("Cash") = False Then
            d.Columns.Add("Cash", GetType(Decimal))
            For Z As Integer = 0 To d.Rows.Count - 1
                d.Rows(z).Item("Cash") = 0D
            Next
            d.AcceptChanges()
        End If
        If d.Columns.Contains("Creditcard") = False Then
            d.Columns.Add("Creditcard", GetType(Decimal))
            For Z As Integer = 0 To d.Rows.Count - 1
                d.Rows(z).Item("Creditcard") = 0D
            Next
            d.AcceptChanges()
        End If
        If d.Columns.Contains("Quantity") = False Then
            d.Columns.Add("Quantity", GetType(Decimal))
            For Z As Integer = 0 To d.Rows.Count - 1
                d.Rows(z).Item("Quantity") = 1D
            Next
            d.AcceptChanges()
        End If
        If d.Columns.Contains("Discount") = False Then
            d.Columns.Add("Discount", GetType(Decimal))
            For Z As Integer = 0 To d.Rows.Count - 1
                d.Rows(z).Item("Discount") = 0D
            Next
            d.AcceptChanges()
        End If
        If d.Columns.Contains("Remarks") = False Then
            d.Columns.Add("Remarks", GetType(String))
            For Z As Integer = 0 To d.Rows.Count - 1
                d.Rows(z).Item("Remarks") = ""
            Next
            d.AcceptChanges()
        End If

        Dim cRet As String = ""
        ' The credentials come from the auto-login globals, and the endpoint address is built from
        ' the URI that Get_BL_Service_URI returns for "CloudAlati".
        Dim wsALati As New LineWin.CloudAlati.CloudAlatiClient
        wsALati.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wsALati.ClientCredentials.UserName.Password = gAutoLoginPassword
        wsALati.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim dsAL As New DataSet("DSS")
        ' A copy of the checked table is sent inside a DataSet named "DSS", under the table name
        ' "ExportPodataka".
        dsAL.Tables.Add(d.Copy())
        Try
            cRet = wsALati.Servis_Import_FileMaker(gFirmaGUID, dsAL)
            wsALati.Close()

            ' The service reports problems as a non-empty string. Both that case and an exception
            ' keep the form open, so the sheet can be corrected and saved again.
            If cRet <> "" Then
                WarningMessage(cRet)
                Exit Sub
            End If
        Catch ex As Exception
            WarningMessage(ex.Message)
            Exit Sub
        End Try

        d.Dispose()
        dsAL.Dispose()
        ' The form closes before the completion message box appears.
        Me.Close()
        MsgBox("Završen Import File Maker Excel. Kreirane Ulazne Fakture i Izlazne Fakture (Fakture Usluga).")

    End Sub
End Class
