' Lets the user open a spreadsheet, turns its selected range into a DataTable and sends it to the
' CloudAlati web service as one of two import kinds. Browse loads the file and selects the filled
' range, and Procesiraj and Procesiraj_ZENDELOR both import ws.Selection, so a file must be
' browsed before saving. If the user changes the selection afterwards, that new range is what gets
' imported. Both paths share the exporter error handler, which drops rows whose cells cannot be
' converted. The ZENDELOR path checks columns and row values before any service call, while the
' QUAREMEX path sends the sheet unchecked with the chosen warehouse and the default payment
' methods. After a successful call both close the form and show the returned log file.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Data
Imports DevExpress.Spreadsheet
Imports DevExpress.Spreadsheet.Export

''' <summary>
''' Import form for two sheet layouts: QUAREMEX sends the sheet with the warehouse chosen in
''' cboSkladiste, ZENDELOR checks required columns and row values first and takes the warehouse from
''' each row's SKL column.
''' </summary>
Public Class ALQuaremexImportForm
    ''' <summary>
    ''' Set this before the form loads, because Resursi reads it in Load. Only 1 changes the title
    ''' and hides the warehouse picker, while any value other than 0 sends saving to
    ''' Procesiraj_ZENDELOR.
    ''' </summary>
    Friend isZENDELOR As Short = 0
    ''' <summary>
    ''' Resursi runs first so the title and visibility follow isZENDELOR; the warehouse list is
    ''' filled on both paths, even when the picker is hidden.
    ''' </summary>
    Private Sub ALQuaremexImportForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Call Resursi()

        Call PopulateCBOSkladiste()
    End Sub
    Private Sub Resursi()
        ' ZENDELOR rows carry their own SKL, so the warehouse picker is hidden and never read on
        ' that path.
        If isZENDELOR = 1 Then
            Me.Text = "ZENDELOR Import"

            PictureEdit1.Visible = False
            lblSkladiste.Visible = False
            cboSkladiste.Visible = False

            ' PictureEdit1 ends up visible only when isZENDELOR is 1, because this line overrides
            ' the hide just above.
            PictureEdit1.Visible = True
        Else
            PictureEdit1.Visible = False
        End If

        btnSnimi.Text = LR(16, 0)
        btnIzlaz.Text = LR(15, 0)
    End Sub
    Private Sub PopulateCBOSkladiste()
        Dim i As Integer
        Dim skladiste As DataTable

        skladiste = classSklad.PopulateLookupSklad(0, -1)
        ' Each display name is rewritten as ID, dash, name, so SKL_ID 3 with SKL_NAZIV "Main"
        ' shows as "3-Main" and users can pick by number.
        For i = 0 To skladiste.Rows.Count - 1
            skladiste.Rows(i).Item("SKL_NAZIV") = skladiste.Rows(i).Item("SKL_ID") & "-" & skladiste.Rows(i).Item("SKL_NAZIV")
        Next
        ' AcceptChanges clears the Modified state the renaming left on every row, so the table is
        ' bound as if freshly loaded.
        skladiste.AcceptChanges()

        ' Existing lookup columns are cleared and one 200-wide column on the combined name is
        ' added, so the dropdown shows only the "ID-name" text while EditValue holds SKL_ID.
        cboSkladiste.Properties.Columns.Clear()

        cboSkladiste.Properties.DataSource = skladiste
        cboSkladiste.Properties.ValueMember = "SKL_ID"
        cboSkladiste.Properties.DisplayMember = "SKL_NAZIV"

        Dim lookUpColumnInfoSkl As LookUpColumnInfo

        lookUpColumnInfoSkl = New LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 200)
        cboSkladiste.Properties.Columns.Add(lookUpColumnInfoSkl)

        ' Warehouse 1 is preselected as a Short when any warehouse exists; if setting it throws,
        ' the error is swallowed and the picker may stay without a value, which Procesiraj then
        ' reports.
        If skladiste.Rows.Count > 0 Then
            Try
                cboSkladiste.EditValue = CShort(1)
            Catch
            End Try
        End If

        skladiste.Dispose()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If isZENDELOR = 0 Then
            Call Procesiraj()
        Else
            Call Procesiraj_ZENDELOR()
        End If

    End Sub

    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        Call Browse()
    End Sub
    Private Sub Browse()
        ' LoadDocument with no arguments lets the spreadsheet control ask the user for a file; the
        ' active sheet's filled range is then selected because both processing methods import
        ' exactly that selection.
        RennovelExcel.LoadDocument()

        Dim xlDataRange As DevExpress.Spreadsheet.CellRange
        xlDataRange = RennovelExcel.Document.Worksheets.ActiveWorksheet.GetDataRange
        RennovelExcel.Document.Worksheets.ActiveWorksheet.Selection = xlDataRange

        ' DialogResult None keeps a modally shown form open, so the user can go on to save.
        Me.DialogResult = Windows.Forms.DialogResult.None
    End Sub
    Private Sub Procesiraj()
        ' Every exit path below resets the cursor to Default before returning.
        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' The start value of 1 is never used, because an empty picker exits and otherwise the
        ' picker's value replaces it.
        Dim iSkladisteId As Integer = 1

        '1. PROVJERA ZAGLAVLJA

        If cboSkladiste.EditValue = Nothing Then
            Windows.Forms.Cursor.Current = Cursors.Default
            WarningMessage("Niste selektirali skladište za koje će se kreirati dokumenti.")
            Exit Sub
        Else
            iSkladisteId = cboSkladiste.EditValue
        End If
        '-------------------------------------------------------
        '1. PROVJERA ZAGLAVLJA - KRAJ

        '2. UCITAVANJE EXCEL DATOTEKE

        '2.2. UCITAVANJE EXCEL DATOTEKE U DATATABLE

        Dim ws = RennovelExcel.Document.Worksheets.ActiveWorksheet
        ' Whatever range is selected is imported, and its first row supplies the column names.
        Dim cr = ws.Selection


        Dim xlDT As DataTable
        xlDT = New DataTable("DT")

        ' CreateDataTable builds the columns from the range, with True taking the first row as
        ' headers; the table created just above is replaced by it.
        xlDT = ws.CreateDataTable(cr, True)


        ' Index 0 in cr is the header row, so each column's data cells are compared with the
        ' header cell's type; if header "KOL" is text and the row below holds 5, the first
        ' mismatch makes the whole KOL column String.
        For c As Integer = 0 To cr.ColumnCount - 1
            Dim type As CellValueType = cr.Item(0, c).Value.Type
            For r As Integer = 1 To cr.RowCount - 1
                If type <> cr.Item(r, c).Value.Type Then
                    xlDT.Columns(c).DataType = GetType(String)
                    Exit For
                End If
            Next
        Next

        ' This appication now exports data to the xlDT data table and does not create columns for bounded cells with no values and no headers to export to. 
        Dim exporter As DataTableExporter = ws.CreateDataTableExporter(cr, xlDT, True)
        AddHandler exporter.CellValueConversionError, AddressOf exporter_CellValueConversionError
        ' Export fills xlDT, and any row with a cell that still cannot be converted is skipped by
        ' exporter_CellValueConversionError, so it never reaches the service and no message names
        ' it.
        exporter.Export()
        xlDT.TableName = "DT"

        '2.3. PROVJERA DOBIJENIH PODATAKA (da je ucitan excel fajl, da ima sve podatke u redu i kolonama...)
        If xlDT Is Nothing OrElse xlDT.Rows.Count = 0 Then
            Windows.Forms.Cursor.Current = Cursors.Default
            WarningMessage("Niste učitali Excel datoteku.")
            Exit Sub
        End If
        '----------------------------------------------------------------------------------ucitavanje-excel-datoteke----------------------kraj---------------------END---------2

        '3. VRAĆANJE DEFAULT nacina placanja:

        Dim tNAP As DataTable
        tNAP = New DataTable
        ' The default payment methods for the wholesale warehouse type go to the service in their
        ' own DataSet, next to the sheet data.
        tNAP = classNaciniPlacanja.VratiDefaultNacinPlacanja(VrsteSkladista.VeleprodajnoSkladiste)
        tNAP.TableName = "DTNP"

        Dim dsNPAcao As New DataSet("DSNP")
        dsNPAcao.Tables.Add(tNAP)
        '----------------------------------------------------------------------------------ucitavanje-excel-datoteke----------------------kraj----------------------------------3
        '4.STAVLJANJE DATATABLE u DATASET
        Dim dsAcao As DataSet
        dsAcao = New DataSet("DS")
        ' The sheet travels as table "DT" inside DataSet "DS"; the ZENDELOR path uses the same
        ' names.
        dsAcao.Tables.Add(xlDT)
        '----------------------------------------------------------------------------------ucitavanje-excel-datoteke----------------------kraj----------------------------------4
        '5. UPDATE Baze

        Dim sResult As String = ""
        Dim sLogFile As String = ""
        ' Only the file name without its folder is sent, taken from the spreadsheet control's
        ' current file.
        Dim sNazivDatoteke As String = System.IO.Path.GetFileName(RennovelExcel.Options.Save.CurrentFileName)

        ' A new client is built for each import, with the stored auto-login user name and password
        ' and the endpoint address looked up under "CloudAlati".
        Dim svc As New CloudAlati.CloudAlatiClient()
        svc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        svc.ClientCredentials.UserName.Password = gAutoLoginPassword
        svc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try
            ' sLogFile is passed into the call and read afterwards; a non-empty sResult is shown
            ' as a warning while the form stays open and no Queue calls run.
            sResult = svc.QUAREMEX_Procesiraj(gFirmaGUID, iSkladisteId, dsAcao, sNazivDatoteke, dsNPAcao, sLogFile)

            svc.Close()

            If sResult <> "" Then
                Windows.Forms.Cursor.Current = Cursors.Default
                WarningMessage(sResult)
                Exit Sub
            End If
        Catch ex As Exception
            Windows.Forms.Cursor.Current = Cursors.Default
            ' Abort is used instead of Close because closing a faulted WCF channel can throw
            ' again; the exception text goes to GlobalServiceMessage and the form stays open.
            svc.Abort()
            GlobalServiceMessage("ALQuaremexImportForm-Procesiraj", ex.ToString)
            Exit Sub
        End Try

        '----------------------------------------------------------------------------------ucitavanje-excel-datoteke----------------------kraj------------------------------------5

        classArtikal.QueueArtikli(1)
        classArtikal.QueueArtikalBarkodovi(1)
        classCjenovnik.QueueSkladCijene_Stream_AktivniRefresh(1)

        classPartneri.QueuePartneri(1)

        classDrzaveKantoniOpcine.QueueDrzave(1)
        classDrzaveKantoniOpcine.QueueKantoni(1)
        classDrzaveKantoniOpcine.QueueGradovi(1)

        Windows.Forms.Cursor.Current = Cursors.Default

        ' The form closes before the log is shown; an empty sLogFile is taken to mean every row
        ' was already imported by earlier uploads.
        Me.Close()

        If sLogFile <> "" Then
            MyNotePad(sLogFile)
        Else
            MsgBox("Ništa nije Importovano. Sve stavke su već importovane prethodnim Upload-ima")
        End If

    End Sub

    ''' <summary>
    ''' Both export paths use this handler: the failing value is cleared and the whole row is
    ''' skipped, so the export carries on instead of stopping.
    ''' </summary>
    Private Sub exporter_CellValueConversionError(ByVal sender As Object, ByVal e As CellValueConversionErrorEventArgs)
        e.DataTableValue = Nothing
        e.Action = DataTableExporterAction.SkipRow
    End Sub
    Private Sub Procesiraj_ZENDELOR()

        Dim userMsgAll As String = ""
        Dim i As Integer = 0
        Dim iCol As Integer = 0
        Dim sTemp As String = ""

        '1. ZAGLAVLJE

        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        '----------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------ZAGLAVLJE--------kraj-----------------------------------------------------------------------------------------------------------------------------------------------1

        '2. UCITAVANJE EXCEL DATOTEKE

        '2.2. UCITAVANJE EXCEL DATOTEKE U DATATABLE

        Dim drPom() As DataRow

        ' Loading repeats Procesiraj step by step: selection to DataTable, header-based String
        ' typing, then export with row skipping.
        Dim ws = RennovelExcel.Document.Worksheets.ActiveWorksheet
        Dim cr = ws.Selection


        Dim xlDT As DataTable
        xlDT = New DataTable("DT")

        xlDT = ws.CreateDataTable(cr, True)


        For c As Integer = 0 To cr.ColumnCount - 1
            Dim type As CellValueType = cr.Item(0, c).Value.Type
            For r As Integer = 1 To cr.RowCount - 1
                If type <> cr.Item(r, c).Value.Type Then
                    xlDT.Columns(c).DataType = GetType(String)
                    Exit For
                End If
            Next
        Next

        ' This appication now exports data to the xlDT data table and does not create columns for bounded cells with no values and no headers to export to. 
        Dim exporter As DataTableExporter = ws.CreateDataTableExporter(cr, xlDT, True)
        AddHandler exporter.CellValueConversionError, AddressOf exporter_CellValueConversionError
        exporter.Export()
        xlDT.TableName = "DT"

        '2.3. PROVJERA DOBIJENIH PODATAKA (da je ucitan excel fajl, da ima sve podatke u redu i kolonama...)
        If xlDT Is Nothing OrElse xlDT.Rows.Count = 0 Then
            Windows.Forms.Cursor.Current = Cursors.Default
            WarningMessage("Niste učitali Excel datoteku.")
            Exit Sub
        End If
        '----------------------------------------------------------------------------------ucitavanje-excel-datoteke----------------------kraj---------------------END---------2
        '3. PROVJERA SVIH TRAZENIH KOLONA ----------------------------------------------------------------------------------ucitavanje-excel-datoteke----------------------START------------------3

        userMsgAll = ""
        ' Every required column is checked and all missing names are gathered into one message, so
        ' the user sees the full list at once before anything else runs.
        If Not xlDT.Columns.Contains("VD") Then userMsgAll = userMsgAll & "Ne postoji kolona VD (vrsta dokumenta)" & vbCrLf
        If Not xlDT.Columns.Contains("BROJ") Then userMsgAll = userMsgAll & "Ne postoji kolona BROJ (broj dokumenta)" & vbCrLf
        If Not xlDT.Columns.Contains("DATUM") Then userMsgAll = userMsgAll & "Ne postoji kolona DATUM (datum dokumenta)" & vbCrLf
        If Not xlDT.Columns.Contains("DPO") Then userMsgAll = userMsgAll & "Ne postoji kolona DPO (datum dospjeća/trajanja)" & vbCrLf

        If Not xlDT.Columns.Contains("SIFRA") Then userMsgAll = userMsgAll & "Ne postoji kolona SIFRA (šifra artikla)" & vbCrLf
        If Not xlDT.Columns.Contains("KOL") Then userMsgAll = userMsgAll & "Ne postoji kolona KOL (količina)" & vbCrLf
        If Not xlDT.Columns.Contains("NC") Then userMsgAll = userMsgAll & "Ne postoji kolona NC (cijena)" & vbCrLf
        If Not xlDT.Columns.Contains("POPUST") Then userMsgAll = userMsgAll & "Ne postoji kolona POPUST (postotak popusta)" & vbCrLf

        If Not xlDT.Columns.Contains("PARTNER") Then userMsgAll = userMsgAll & "Ne postoji kolona PARTNER (JIB Partnera)" & vbCrLf
        If Not xlDT.Columns.Contains("REFERENCA1") Then userMsgAll = userMsgAll & "Ne postoji kolona REFERENCA1" & vbCrLf
        If Not xlDT.Columns.Contains("REFERENCA2") Then userMsgAll = userMsgAll & "Ne postoji kolona REFERENCA2" & vbCrLf

        If Not xlDT.Columns.Contains("SKL") Then userMsgAll = userMsgAll & "Ne postoji kolona SKL (skladište)" & vbCrLf

        If userMsgAll <> "" Then
            Windows.Forms.Cursor.Current = Cursors.Default
            WarningMessage(userMsgAll)
            Exit Sub
        End If
        '----------------------------------------------------------------------------------ucitavanje-excel-datoteke----------------------kraj---------------------------------3

        '4. USKLADJIVANJE PODATAKA (NULL to prazno, TRIM, itd...)  -------------------------------------------------------------------------------------------------------------------------------START-------4

        For i = 0 To xlDT.Rows.Count - 1
            For iCol = 0 To xlDT.Columns.Count - 1
                ' Every cell is replaced by its NullToPrazno result, trimmed, so the checks below
                ' compare trimmed text.
                xlDT.Rows(i).Item(iCol) = NullToPrazno(xlDT.Rows(i).Item(iCol)).Trim
            Next
        Next
        xlDT.AcceptChanges()


        For i = 0 To xlDT.Rows.Count - 1
            ' A blank discount becomes "0", which makes POPUST the one checked value that may be
            ' left empty in the sheet.
            If NullToPrazno(xlDT.Rows(i).Item("POPUST")) = "" Then xlDT.Rows(i).Item("POPUST") = "0"
        Next
        xlDT.AcceptChanges()


        '-----------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------KRAJ-4

        ' 5. PROVJERE PODATAKA U REDOVIMA--------------------------------------------------------------------------------------------------------------------------------------------------------------------------START--5
        userMsgAll = ""
        ' All rows are checked before anything is reported; each message names the sheet row as i
        ' + 2, because index 0 is the first row under the header, so index 0 is row 2 when the
        ' range starts at row 1. BROJ, SIFRA, PARTNER and the REFERENCA columns get no format
        ' check here.
        For i = 0 To xlDT.Rows.Count - 1

            'VD--------------------------------------------------------------------------------------------------------------
            If xlDT.Rows(i).Item("VD") = "" OrElse
               Not IsNumeric(NullToPrazno(xlDT.Rows(i).Item("VD"))) Then
                userMsgAll = userMsgAll & "Neispravan podatak VD " & sTemp & " u redu:" & CStr(i + 2) & vbCrLf
            End If

            'DATUM--------------------------------------------------------------------------------------------------------------
            If xlDT.Rows(i).Item("DATUM") = "" OrElse
               Not IsDate(NullToPrazno(xlDT.Rows(i).Item("DATUM"))) Then
                userMsgAll = userMsgAll & "Neispravan podatak DATUM " & sTemp & " u redu:" & CStr(i + 2) & vbCrLf
            End If

            'DPO--------------------------------------------------------------------------------------------------------------
            If xlDT.Rows(i).Item("DPO") = "" OrElse
               Not IsDate(NullToPrazno(xlDT.Rows(i).Item("DPO"))) Then
                userMsgAll = userMsgAll & "Neispravan podatak DPO " & sTemp & " u redu:" & CStr(i + 2) & vbCrLf
            End If

            'KOL--------------------------------------------------------------------------------------------------------------
            If xlDT.Rows(i).Item("KOL") = "" OrElse
               Not IsNumeric(NullToPrazno(xlDT.Rows(i).Item("KOL"))) Then
                userMsgAll = userMsgAll & "Neispravan podatak KOL " & sTemp & " u redu:" & CStr(i + 2) & vbCrLf
            End If

            'NC--------------------------------------------------------------------------------------------------------------
            If xlDT.Rows(i).Item("NC") = "" OrElse
               Not IsNumeric(NullToPrazno(xlDT.Rows(i).Item("NC"))) Then
                userMsgAll = userMsgAll & "Neispravan podatak NC " & sTemp & " u redu:" & CStr(i + 2) & vbCrLf
            End If

            'POPUST--------------------------------------------------------------------------------------------------------------
            If xlDT.Rows(i).Item("POPUST") = "" OrElse
               Not IsNumeric(NullToPrazno(xlDT.Rows(i).Item("POPUST"))) Then
                userMsgAll = userMsgAll & "Neispravan podatak POPUST " & sTemp & " u redu:" & CStr(i + 2) & vbCrLf
            End If

            'SKL--------------------------------------------------------------------------------------------------------------
            If xlDT.Rows(i).Item("SKL") = "" OrElse
               Not IsNumeric(NullToPrazno(xlDT.Rows(i).Item("SKL"))) Then
                userMsgAll = userMsgAll & "Neispravan podatak SKL " & sTemp & " u redu:" & CStr(i + 2) & vbCrLf
            End If

        Next

        ' Any format error stops the import here, before the article, partner and warehouse
        ' lookups below.
        If userMsgAll <> "" Then
            Windows.Forms.Cursor.Current = Cursors.Default
            WarningMessage(userMsgAll)
            Exit Sub
        End If
        '-------------------------------------------------------------------------------------------------------------------------------------------------------------------------KRAJ-5


        '6. PROVJERE I TRANSFORMACIJE PODATAKA   ----------------------------------------------------------------START-------6

        userMsgAll = ""

        For i = 0 To xlDT.Rows.Count - 1
            ' Only VD values 1 to 4 are accepted; sTemp holds the trimmed VD, and the other three
            ' comparisons can use the raw cell because step 4 already trimmed it.
            sTemp = NullToPrazno(xlDT.Rows(i).Item("VD")).Trim

            'VD (na nivou dokumenta)
            If sTemp = "1" Or
               xlDT.Rows(i).Item("VD") = "2" Or
               xlDT.Rows(i).Item("VD") = "3" Or
               xlDT.Rows(i).Item("VD") = "4" Then
            Else
                userMsgAll = userMsgAll & "Nepostojeća VD " & sTemp & " u redu:" & CStr(i + 2) & vbCrLf
            End If


            ' The article is looked up by SIFRA, and a KatBr of Nothing is taken to mean it was
            ' not found.
            Dim artPom As New classArtikal(xlDT.Rows(i).Item("SIFRA"))
            If artPom.KatBr Is Nothing = True Then
                userMsgAll = userMsgAll & "Nepostojeća SIFRA " & xlDT.Rows(i).Item("SIFRA") & " u redu:" & CStr(i + 2) & vbCrLf
            End If
            artPom.Dispose()

            'PARTNER
            Dim partPom As New classPartneri(xlDT.Rows(i).Item("PARTNER"))
            If partPom.Naziv Is Nothing = True Then
                ' When classPartneri built from the value leaves Naziv as Nothing, the value is
                ' tried as a JIB in cachePartneri, with single quotes doubled for the Select
                ' filter; on a match the cell is rewritten to that partner's P_SIFRA, so JIB
                ' "12345" of a partner coded "77" becomes "77" before sending.
                drPom = classPartneri.cachePartneri.Select("P_JIB='" & Replace(NullToPrazno(xlDT.Rows(i).Item("PARTNER")), "'", "''") & "'")

                If drPom.Count = 0 Then
                    userMsgAll = userMsgAll & "Nepostojeći PARTNER " & xlDT.Rows(i).Item("PARTNER") & " u redu:" & CStr(i + 2) & vbCrLf
                Else
                    xlDT.Rows(i).Item("PARTNER") = drPom(0)("P_SIFRA")
                End If
            End If
            partPom.Dispose()


            'SKLADIŠTE------------------------------------Test inventure------------------------------------- 
            If sTemp <> "1" Then


                'SKLADIŠTE----------------------------------------------------------------------------------------------------------------------------------------------- ustvari u ZENDELOR fajlu prenosnica nije
                Dim skladiste As New classSklad(xlDT.Rows(i).Item("SKL"))
                If skladiste.SKH_Naziv Is Nothing = True Then
                    userMsgAll = userMsgAll & "Nepostojeće SKL " & xlDT.Rows(i).Item("SKL") & " u redu:" & CStr(i + 2) & vbCrLf
                End If
                skladiste.Dispose()
            End If
        Next

        ' Lookup errors from all rows are reported together, and nothing is sent to the service.
        If userMsgAll <> "" Then
            Windows.Forms.Cursor.Current = Cursors.Default
            WarningMessage(userMsgAll)
            Exit Sub
        End If
        '----------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------KRAJ-------6

        '7. STAVLJANJE DATATABLE U DATASET
        Dim dsZENDELOR As New DataSet("DS")
        ' Unlike the QUAREMEX path, no warehouse ID or payment-method DataSet is sent; each row's
        ' SKL and the rewritten PARTNER codes travel inside the table.
        dsZENDELOR.Tables.Add(xlDT)
        '----------------------------------------------------------------------------------ucitavanje-excel-datoteke----------------------KRAJ--------------------------------------7
        '8. UPDATE Baze-------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------8
        Dim sResult As String = ""
        Dim sLogFile As String = ""
        Dim sNazivDatoteke As String = System.IO.Path.GetFileName(RennovelExcel.Options.Save.CurrentFileName)

        Dim svc As New CloudAlati.CloudAlatiClient()
        svc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        svc.ClientCredentials.UserName.Password = gAutoLoginPassword
        svc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try
            ' The client setup, result check and Abort on failure follow the same pattern as
            ' Procesiraj.
            sResult = svc.ZENDELOR_Procesiraj(gFirmaGUID, dsZENDELOR, sNazivDatoteke, sLogFile)
            svc.Close()

            If sResult <> "" Then
                Windows.Forms.Cursor.Current = Cursors.Default
                WarningMessage(sResult)
                Exit Sub
            End If
        Catch ex As Exception
            Windows.Forms.Cursor.Current = Cursors.Default
            svc.Abort()
            GlobalServiceMessage("ALZZOIRImportForm-Procesiraj", ex.ToString)
            Exit Sub
        End Try

        '----------------------------------------------------------------------------------ucitavanje-excel-datoteke----------------------kraj--------------------------8
        Windows.Forms.Cursor.Current = Cursors.Default

        ' As on the QUAREMEX path, the form closes first and then the log file or the
        ' nothing-imported message is shown.
        Me.Close()

        If sLogFile <> "" Then
            MyNotePad(sLogFile)
        Else
            MsgBox("Ništa nije Importovano. Sve stavke su već importovane prethodnim Upload-ima")
        End If

    End Sub
End Class
