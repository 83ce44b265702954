' Adds the import routes of the journal form. A semicolon-separated CSV file is read line by line
' into a DataTable and imported through classGKDnevni after a header check. An Excel mapping form
' and a Diners form are opened without blocking, and each calls back into this form to reload the
' tree list and grid. The XLSX route opens a modal Excel dialog whose callback checks the returned
' table in stages against cached account, order-type and unit tables before sending it to the
' CloudGK service. The global company GUID, online state and auto-login credentials decide which
' routes run and how they authenticate.
Partial Public Class GKDnevniForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Import XLS"
    ''' <summary>
    ''' Chooses a file, builds a fixed 14-column table, and adds one row per non-blank line. The
    ''' values VN, VNNALOG and sDatNal are taken only once, from the first line that parses, and are
    ''' then used both for the header check and for the refresh key. A failure outside the guarded
    ''' header parse or the DPO parse reaches the outer handler, and the import stops before
    ''' anything is sent.
    ''' </summary>
    Private Sub Import_CSV()
        OpenFD.Title = LR(58) & " - Import CSV"
        OpenFD.FileName = ""
        OpenFD.DefaultExt = "csv"
        OpenFD.Filter = "CSV Files (*.csv)|*.csv"
        If OpenFD.ShowDialog() = DialogResult.OK Then
            ' fajl is used again after a successful import, when it is passed to
            ' ObradiProcesiraniFajl.
            Dim fajl = OpenFD.FileName
            '-'
            Dim dsNaloga As New DataSet("GKImport")
            Dim dtNalog As New DataTable("DT")
            Dim MREC, VNNALOG As String
            Dim GODINA As Short = 0
            Dim VN As String
            Dim slog As DataRow
            '-'
            Dim slogovi() As String
            ' These start empty, so if no line ever yields a header, ImportNaloga_Provjera
            ' receives empty strings and an unset date.
            MREC = "" : VNNALOG = "" : VN = ""
            Dim sDatNal As Date
            Dim sDatumPocetka As Date
            With dtNalog
                .Columns.Add("GKM_ID", GetType(Integer))
                .Columns.Add("GKM_KONTO", GetType(String))
                .Columns.Add("GKM_PARTNER", GetType(String))
                .Columns.Add("GKM_VN", GetType(String))
                .Columns.Add("GKM_NALOG", GetType(String))
                .Columns.Add("GKM_DATNALOG", GetType(Date))
                .Columns.Add("GKM_DOK", GetType(String))
                .Columns.Add("GKM_DATDOK", GetType(Date))
                .Columns.Add("GKM_DUGUJE", GetType(Decimal))
                .Columns.Add("GKM_POTRAZUJE", GetType(Decimal))
                .Columns.Add("GKM_OPIS", GetType(String))
                .Columns.Add("GKM_DPO", GetType(Date))
                .Columns.Add("GKM_OBRJED", GetType(String))
                .Columns.Add("GKM_PROTUKONTO", GetType(String))
            End With
            '-'
            Try
                Using SR As New IO.StreamReader(fajl)
                ' Stays False until one line gives a usable VN, order number and order date. Every
                ' line before that one is dropped, so a heading row whose fifth field is not a
                ' date is skipped.
                Dim blnVNUzmiU_Zaglavlje_IzReda As Boolean = False
                While SR.EndOfStream = False
                    MREC = SR.ReadLine
                    If NullToPrazno(MREC).Trim = "" Then Continue While
                    ' A line of only eleven semicolons is a row of twelve empty fields, for
                    ' example a spreadsheet row exported with no data, and is ignored like a blank
                    ' line.
                    If NullToPrazno(MREC).Trim = ";;;;;;;;;;;" Then Continue While
                    slogovi = MREC.Split(";"c)
                    '-'
                    If blnVNUzmiU_Zaglavlje_IzReda = False Then
                        Try
                            VN = slogovi(2).ToString
                            VNNALOG = slogovi(3).ToString
                            ' The string is converted to Date implicitly. A non-date value, or a
                            ' line with fewer than five fields, throws here and the whole line is
                            ' skipped through Continue While.
                            sDatNal = slogovi(4).ToString
                            GODINA = Year(sDatNal)
                            blnVNUzmiU_Zaglavlje_IzReda = True
                        Catch ex As Exception
                            Continue While
                        End Try
                    End If
                    ' The document date becomes the fallback for DPO. This read has no guard, so a
                    ' line with fewer than seven fields, or one whose seventh field is not a date,
                    ' aborts the whole import through the outer handler.
                    sDatumPocetka = slogovi(6).ToString
                    '-'
                    slog = dtNalog.NewRow
                    slog("GKM_ID") = NewInt()
                    slog("GKM_KONTO") = slogovi(0).ToString
                    slog("GKM_PARTNER") = slogovi(1).ToString
                    slog("GKM_VN") = slogovi(2).ToString
                    slog("GKM_NALOG") = slogovi(3).ToString
                    slog("GKM_DATNALOG") = slogovi(4).ToString
                    slog("GKM_DOK") = slogovi(5).ToString
                    slog("GKM_DATDOK") = slogovi(6).ToString
                    ' Both amount fields go through PraznoToNula before they are stored in the
                    ' Decimal columns.
                    slog("GKM_DUGUJE") = PraznoToNula(slogovi(7).ToString)
                    slog("GKM_POTRAZUJE") = PraznoToNula(slogovi(8).ToString)
                    slog("GKM_OPIS") = slogovi(9).ToString
                    ' A line with only ten fields, or an eleventh field that is not a date, gets
                    ' the document date as its DPO. For example, a DPO of "x" with a document date
                    ' field of "15.03." stores the document date instead.
                    Try
                        slog("GKM_DPO") = slogovi(10).ToString
                    Catch
                        slog("GKM_DPO") = sDatumPocetka
                    End Try
                    ' Index 11 is read without a guard, so each data line needs at least twelve
                    ' fields. A shorter line ends the import in the outer handler.
                    slog("GKM_OBRJED") = slogovi(11).ToString
                    slog("GKM_PROTUKONTO") = ""
                    '-'
                    dtNalog.Rows.Add(slog)
                End While
                End Using
                dsNaloga.Tables.Add(dtNalog)
                ' Only the first accepted line's VN, order number and date are checked. A result
                ' of 0 imports directly, a positive result asks the user first, and a negative
                ' result imports nothing and falls through to Return.
                Dim BrojGreskaZaglavlje As Short = classGKDnevni.ImportNaloga_Provjera(VN, VNNALOG, sDatNal)
                If BrojGreskaZaglavlje = 0 Then
                    If classGKDnevni.ImportNaloga(dsNaloga, False, False) Then
                        ObradiProcesiraniFajl(fajl)
                        '-'
                        Dim noviID As String = VN & "-" & VNNALOG & "-" & CStr(GODINA)
                        PopulateTLV_GRID_Callback(100, noviID, VN, VNNALOG, sDatNal, GODINA)
                    End If
                ElseIf BrojGreskaZaglavlje > 0 Then
                    ' The answer arrives through the global gYesNo, and a No ends the method
                    ' before anything is imported.
                    ShowYesNo(LR(624), LR(625), LR(21))
                    If gYesNo = ENUM_YES_NO.NO Then Exit Sub
                    If classGKDnevni.ImportNaloga(dsNaloga, False, False) Then
                        ObradiProcesiraniFajl(fajl)
                        '-'
                        Dim noviID As String = VN & "-" & VNNALOG & "-" & CStr(GODINA)
                        PopulateTLV_GRID_Callback(100, noviID, VN, VNNALOG, sDatNal, GODINA)
                    End If
                End If
                Return
            Catch ex As Exception
                ' The full exception text is shown, including the stack trace, and no import or
                ' refresh follows.
                MsgBox(ex.ToString)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' The mapping form is shown non-modally with this form as owner, so this method returns at
    ''' once. The reload happens only when that form invokes ImportXMLCallBack.
    ''' </summary>
    Private Sub Import_XLS()
        Dim FRM As New GKNalogMapiranjeForm With {
            .myCallBack = New GenericSaveDelegat(AddressOf ImportXMLCallBack),
            .Owner = Me
        }
        FRM.Show()
    End Sub

    ''' <summary>
    ''' Both arguments are ignored here, and the whole tree list and grid are reloaded.
    ''' </summary>
    Private Sub ImportXMLCallBack(ID As String, isNew As Boolean)
        PopulateTLV()
        PopulateGrid()
    End Sub
#End Region

    Private Sub ImportExportDiners()
        ' The Diners form opens only when gFirmaGUID equals one of three fixed values. Any other
        ' company gets a warning and nothing else happens.
        If gFirmaGUID = "12251c64884b47d68776374ac52427bd" Or gFirmaGUID = "25657ea4e3eb47c986d30eb2dc1b383b" Or gFirmaGUID = "4b21cb55e8c3488c8fe8cce76fc15e93" Then

            Dim FRM As New GKImportDinersForm
            FRM.myCallBack = New GenericSaveDelegat(AddressOf ImportDinersCallBack)
            ' With an empty grid the form receives Nothing. Otherwise it receives the grid's
            ' current data source cast to a DataTable, and that cast throws if the source is any
            ' other type.
            If GView.RowCount = 0 Then
                FRM.myDT = Nothing
            Else
                FRM.myDT = DirectCast(GCC.DataSource, Data.DataTable)
            End If
            FRM.Owner = Me
            FRM.Show()
        Else
            WarningMessage("Private Module")
            Exit Sub
        End If
    End Sub

    Private Sub ImportDinersCallBack(ID As String, isNew As Boolean)
        PopulateTLV()
        PopulateGrid()
    End Sub


    ''' <summary>
    ''' Runs only online and shows the Excel dialog modally inside Using, so the dialog is disposed
    ''' when it closes. The imported table comes back through ExcellCallBack_ExcelNovi.
    ''' </summary>
    Private Sub Import_XLSX()
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Using FRM As New RMUpitnaImportExcel
                FRM.mySkladiste = 0
                FRM.myVS = 0    'Mora biti nula, inace radi prenos u drugo skladiste
                FRM.myZagID = 0
                FRM.CallBackExcel = New ExcelDelegat(AddressOf ExcellCallBack_ExcelNovi)
                FRM.myKonvencija = "Za definiciju kolona kliknite na ?"
                FRM.myPosiljalac = "GKExcelNovi"
                FRM.ShowDialog(Me)
            End Using
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Checks the returned table in stages and runs each check over all rows. Every stage collects
    ''' its messages in sCHSPOJ and stops with one warning if any were collected, so the service is
    ''' called only when all stages pass. Row numbers in messages are i + 2, so the first data row
    ''' (i = 0) is reported as #2. Vrsta "1" adds the partner and VAT columns to the checks.
    ''' </summary>
    Private Sub ExcellCallBack_ExcelNovi(DT As DataTable, Vrsta As String)
        Dim i As Integer = 0
        Dim foundRows(1) As Object
        Dim sFlex1 As String = ""
        Dim sFlex2 As String = ""
        ' Every early exit below turns the hourglass off before warning, and the normal path turns
        ' it off at the end.
        Call SetHourGlass(True)

        If DT IsNot Nothing Then
            If DT.Rows.Count > 0 Then
                ' A missing or empty table, or one with ten or fewer columns, is ignored without
                ' any message.
                If DT.Columns.Count > 10 Then
                    Dim sCHSPOJ As String = ""
                    Try
                        If Not DT.Columns.Contains("GKM_KONTO") Then sCHSPOJ &= "Ne postoji kolona GKM_KONTO" & vbCrLf
                        If Not DT.Columns.Contains("GKM_VN") Then sCHSPOJ &= "Ne postoji kolona GKM_VN" & vbCrLf
                        If Not DT.Columns.Contains("GKM_NALOG") Then sCHSPOJ &= "Ne postoji kolona GKM_NALOG" & vbCrLf
                        If Not DT.Columns.Contains("GKM_DATNALOG") Then sCHSPOJ &= "Ne postoji kolona GKM_DATNALOG" & vbCrLf
                        If Not DT.Columns.Contains("GKM_DOK") Then sCHSPOJ &= "Ne postoji kolona GKM_DOK" & vbCrLf
                        If Not DT.Columns.Contains("GKM_DATDOK") Then sCHSPOJ &= "Ne postoji kolona GKM_DATDOK" & vbCrLf
                        If Not DT.Columns.Contains("GKM_DUGUJE") Then sCHSPOJ &= "Ne postoji kolona GKM_DUGUJE" & vbCrLf
                        If Not DT.Columns.Contains("GKM_POTRAZUJE") Then sCHSPOJ &= "Ne postoji kolona GKM_POTRAZUJE" & vbCrLf
                        If Not DT.Columns.Contains("GKM_OPIS") Then sCHSPOJ &= "Ne postoji kolona GKM_OPIS" & vbCrLf
                        If Not DT.Columns.Contains("GKM_DPO") Then sCHSPOJ &= "Ne postoji kolona GKM_DPO" & vbCrLf
                        If Not DT.Columns.Contains("GKM_OBRJED") Then sCHSPOJ &= "Ne postoji kolona GKM_OBRJED" & vbCrLf
                        ' Vrsta "1" requires the partner and five VAT columns to be present. For
                        ' any other Vrsta, a missing partner column is created and filled with
                        ' empty strings, so later code can always read GKM_PARTNER.
                        If Vrsta = "1" Then
                            If Not DT.Columns.Contains("GKM_PARTNER") Then sCHSPOJ &= "Ne postoji kolona GKM_PARTNER" & vbCrLf
                            If Not DT.Columns.Contains("GKM_PDVOSNOVICAIZLAZ") Then sCHSPOJ &= "Ne postoji kolona GKM_PDVOSNOVICAIZLAZ" & vbCrLf
                            If Not DT.Columns.Contains("GKM_PDVOSNOVICAULAZ") Then sCHSPOJ &= "Ne postoji kolona GKM_PDVOSNOVICAULAZ" & vbCrLf
                            If Not DT.Columns.Contains("GKM_PDVIZNOS") Then sCHSPOJ &= "Ne postoji kolona GKM_PDVIZNOS" & vbCrLf
                            If Not DT.Columns.Contains("GKM_PDVKNJIGA") Then sCHSPOJ &= "Ne postoji kolona GKM_PDVKNJIGA" & vbCrLf
                            If Not DT.Columns.Contains("GKM_GRADID") Then sCHSPOJ &= "Ne postoji kolona GKM_GRADID" & vbCrLf
                        Else
                            If Not DT.Columns.Contains("GKM_PARTNER") Then
                                DT.Columns.Add("GKM_PARTNER", GetType(String))
                                For i = 0 To DT.Rows.Count - 1
                                    DT.Rows(i)("GKM_PARTNER") = ""
                                Next
                                DT.AcceptChanges()
                            End If
                        End If
                        If sCHSPOJ <> "" Then
                            SetHourGlass(False)
                            WarningMessage(sCHSPOJ)
                            Exit Sub
                        Else
                            sCHSPOJ = ""
                        End If
                        ' Each row's account, order type and unit must exist as keys in the cached
                        ' tables. Rows.Find needs a primary key on each cache, and its exceptions
                        ' reach the outer handler as a warning.
                        For i = 0 To DT.Rows.Count - 1
                            If classKonta.cacheKonta.Rows.Find(DT.Rows(i)("GKM_KONTO")) Is Nothing Then
                                sCHSPOJ &= "GKM_KONTO " & DT.Rows(i)("GKM_KONTO") & " ne postoji. #" & i + 2 & vbCrLf
                            End If
                            If classVrsteNaloga.cacheVrsteNaloga.Rows.Find(DT.Rows(i)("GKM_VN")) Is Nothing Then
                                sCHSPOJ &= "GKM_VN " & DT.Rows(i)("GKM_VN") & " ne postoji. #" & i + 2 & vbCrLf
                            End If
                            If classObrJed.cacheObrJed.Rows.Find(DT.Rows(i)("GKM_OBRJED")) Is Nothing Then
                                sCHSPOJ &= "GKM_OBRJED " & DT.Rows(i)("GKM_OBRJED") & " ne postoji. #" & i + 2 & vbCrLf
                            End If
                        Next
                        If sCHSPOJ <> "" Then
                            SetHourGlass(False)
                            WarningMessage(sCHSPOJ)
                            Exit Sub
                        Else
                            sCHSPOJ = ""
                        End If

                        ' A partner is checked only when the account's K_TIPKONTA is "152" or
                        ' "153". Rows for other account types pass with any partner value.
                        If Vrsta = "1" Then
                            For i = 0 To DT.Rows.Count - 1
                                Dim foundRowsKonta As DataRow = classKonta.cacheKonta.Rows.Find(DT.Rows(i)("GKM_KONTO"))
                                If foundRowsKonta IsNot Nothing Then
                                    If NullToPrazno(foundRowsKonta("K_TIPKONTA")) = "152" Or NullToPrazno(foundRowsKonta("K_TIPKONTA")) = "153" Then
                                        If classPartneri.cachePartneri.Rows.Find(DT.Rows(i)("GKM_PARTNER")) Is Nothing Then
                                            sCHSPOJ &= "GKM_PARTNER " & DT.Rows(i)("GKM_PARTNER") & " ne postoji. #" & i + 2 & vbCrLf
                                        End If
                                    End If
                                Else
                                    sCHSPOJ &= "Nepostojeće konto #" & i + 2 & vbCrLf
                                End If
                            Next
                        End If
                        If sCHSPOJ <> "" Then
                            SetHourGlass(False)
                            WarningMessage(sCHSPOJ)
                            Exit Sub
                        Else
                            sCHSPOJ = ""
                        End If
                        ' A blank amount becomes 0 and anything non-numeric is reported. After
                        ' this stage every amount column holds a numeric value, which the CDec
                        ' calls below depend on.
                        For i = 0 To DT.Rows.Count - 1
                            If NullToPrazno(DT.Rows(i)("GKM_DUGUJE")) = "" Then
                                DT.Rows(i)("GKM_DUGUJE") = 0
                            ElseIf Not IsNumeric(DT.Rows(i)("GKM_DUGUJE")) Then
                                sCHSPOJ &= "GKM_DUGUJE nije broj #" & i + 2 & vbCrLf
                            End If
                            If NullToPrazno(DT.Rows(i)("GKM_POTRAZUJE")) = "" Then
                                DT.Rows(i)("GKM_POTRAZUJE") = 0
                            ElseIf Not IsNumeric(DT.Rows(i)("GKM_POTRAZUJE")) Then
                                sCHSPOJ &= "GKM_POTRAZUJE nije broj #" & i + 2 & vbCrLf
                            End If
                            If Vrsta = "1" Then
                                If NullToPrazno(DT.Rows(i)("GKM_PDVOSNOVICAIZLAZ")) = "" Then
                                    DT.Rows(i)("GKM_PDVOSNOVICAIZLAZ") = 0
                                ElseIf Not IsNumeric(DT.Rows(i)("GKM_PDVOSNOVICAIZLAZ")) Then
                                    sCHSPOJ &= "GKM_PDVOSNOVICAIZLAZ nije broj #" & i + 2 & vbCrLf
                                End If
                                If NullToPrazno(DT.Rows(i)("GKM_PDVOSNOVICAULAZ")) = "" Then
                                    DT.Rows(i)("GKM_PDVOSNOVICAULAZ") = 0
                                ElseIf Not IsNumeric(DT.Rows(i)("GKM_PDVOSNOVICAULAZ")) Then
                                    sCHSPOJ &= "GKM_PDVOSNOVICAULAZ nije broj #" & i + 2 & vbCrLf
                                End If
                                If NullToPrazno(DT.Rows(i)("GKM_PDVIZNOS")) = "" Then
                                    DT.Rows(i)("GKM_PDVIZNOS") = 0
                                ElseIf Not IsNumeric(DT.Rows(i)("GKM_PDVIZNOS")) Then
                                    sCHSPOJ &= "GKM_PDVIZNOS nije broj #" & i + 2 & vbCrLf
                                End If
                                If NullToPrazno(DT.Rows(i)("GKM_PDVKNJIGA")) = "" Then
                                    DT.Rows(i)("GKM_PDVKNJIGA") = 0
                                ElseIf Not IsNumeric(DT.Rows(i)("GKM_PDVKNJIGA")) Then
                                    sCHSPOJ &= "GKM_PDVKNJIGA nije broj #" & i + 2 & vbCrLf
                                End If
                                If NullToPrazno(DT.Rows(i)("GKM_GRADID")) = "" Then
                                    DT.Rows(i)("GKM_GRADID") = 0
                                ElseIf Not IsNumeric(DT.Rows(i)("GKM_GRADID")) Then
                                    sCHSPOJ &= "GKM_GRADID nije broj #" & i + 2 & vbCrLf
                                End If
                            End If
                            sFlex1 = ""
                            sFlex2 = ""

                            ' FLEX1 and FLEX2 are normalised to non-null strings here, then
                            ' renamed to GKM_GALRANIA and GKM_GALRANIA2 before sending.
                            If DT.Columns.Contains("FLEX1") Then
                                sFlex1 = NullToPrazno(DT.Rows(i)("FLEX1"))
                                DT.Rows(i)("FLEX1") = sFlex1
                            End If
                            If DT.Columns.Contains("FLEX2") Then
                                sFlex2 = NullToPrazno(DT.Rows(i)("FLEX2"))
                                DT.Rows(i)("FLEX2") = sFlex2
                            End If
                        Next
                        If sCHSPOJ <> "" Then
                            SetHourGlass(False)
                            WarningMessage(sCHSPOJ)
                            Exit Sub
                        Else
                            sCHSPOJ = ""
                        End If
                        ' A row may carry a debit or a credit, not both. For example, 100 and 0
                        ' passes, while 100 and 5 is reported.
                        For i = 0 To DT.Rows.Count - 1
                            If CDec(DT.Rows(i)("GKM_DUGUJE")) <> 0 AndAlso CDec(DT.Rows(i)("GKM_POTRAZUJE")) <> 0 Then
                                sCHSPOJ &= "GKM_DUGUJE i GKM_POTRAZUJE ne mogu i sto vrijeme imati vrijednost (suportni mora biti nula) #" & i + 2 & vbCrLf
                            End If
                        Next
                        If sCHSPOJ <> "" Then
                            SetHourGlass(False)
                            WarningMessage(sCHSPOJ)
                            Exit Sub
                        Else
                            sCHSPOJ = ""
                        End If
                        ' All three date columns must be non-blank and accepted by IsDate. Each
                        ' date field has its own message, so one row can produce up to three.
                        For i = 0 To DT.Rows.Count - 1
                            If NullToPrazno(DT.Rows(i)("GKM_DATNALOG")) = "" Then
                                sCHSPOJ &= "GKM_DATNALOG ne može biti prazan #" & i + 2 & vbCrLf
                            ElseIf IsDate(DT.Rows(i)("GKM_DATNALOG")) = False Then
                                sCHSPOJ &= "GKM_DATNALOG nije datum #" & i + 2 & vbCrLf
                            End If
                            If NullToPrazno(DT.Rows(i)("GKM_DATDOK")) = "" Then
                                sCHSPOJ &= "GKM_DATDOK ne može biti prazan #" & i + 2 & vbCrLf
                            ElseIf IsDate(DT.Rows(i)("GKM_DATDOK")) = False Then
                                sCHSPOJ &= "GKM_DATDOK nije datum #" & i + 2 & vbCrLf
                            End If
                            If NullToPrazno(DT.Rows(i)("GKM_DPO")) = "" Then
                                sCHSPOJ &= "GKM_DPO ne može biti prazan #" & i + 2 & vbCrLf
                            ElseIf IsDate(DT.Rows(i)("GKM_DPO")) = False Then
                                sCHSPOJ &= "GKM_DPO nije datum #" & i + 2 & vbCrLf
                            End If
                        Next

                        If sCHSPOJ <> "" Then
                            SetHourGlass(False)
                            WarningMessage(sCHSPOJ)
                            Exit Sub
                        Else
                            sCHSPOJ = ""
                        End If

                        ' The FLEX columns are renamed only after every check has passed, so a
                        ' failed import leaves their names unchanged.
                        If DT.Columns.Contains("FLEX1") Then
                            DT.Columns("FLEX1").ColumnName = "GKM_GALRANIA"
                        End If
                        If DT.Columns.Contains("FLEX2") Then
                            DT.Columns("FLEX2").ColumnName = "GKM_GALRANIA2"
                        End If
                        DT.AcceptChanges()

                        Dim ds As New DataSet("DS")
                        Dim OK As String = ""
                        ' The service client logs in with the global auto-login credentials, and
                        ' its endpoint comes from Get_BL_Service_URI for "CloudGK".
                        Dim BLWS As New CloudGK.CloudGKClient
                        BLWS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                        BLWS.ClientCredentials.UserName.Password = gAutoLoginPassword
                        BLWS.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
                        Try

                            ' DT is added to the new DataSet under the name "DT".
                            DT.TableName = "DT"
                            ds.Tables.Add(DT)

                            ' The service returns an empty string on success. Any other text is
                            ' shown as a warning, and the method stops without reloading.
                            OK = BLWS.GKNalozi_ImportXLSX(gFirmaGUID, ds)
                            If OK <> "" Then
                                SetHourGlass(False)
                                WarningMessage(OK)
                                Exit Sub
                            End If
                        Catch ex As Exception
                            SetHourGlass(False)
                            GlobalServiceMessage("GKNalogMapiranjeForm-Snimi", ex.ToString)
                            Exit Sub
                        Finally
                            ' A faulted channel is aborted because Close would throw on it. If
                            ' Close itself fails, the client is aborted so the channel is still
                            ' released.
                            Try
                                If BLWS.State = ServiceModel.CommunicationState.Faulted Then BLWS.Abort() Else BLWS.Close()
                            Catch
                                BLWS.Abort()
                            End Try
                        End Try
                        ds.Dispose()
                        ' The tree list and grid are reloaded only after a successful service
                        ' call.
                        PopulateTLV()
                        PopulateGrid()

                    Catch ex As Exception
                        ' Any unexpected error in the checks or the send shows only the exception
                        ' message.
                        SetHourGlass(False)
                        WarningMessage(ex.Message)
                        Exit Sub
                    End Try
                End If
            End If
        End If
        SetHourGlass(False)
    End Sub

    Private Sub Import_XLS_Blagajna()
        MsgBox("under construction")
        Exit Sub

    End Sub
    Private Sub Import_XLS_Blagajna_CallBack(DT As DataTable, Nacin As String)
        PopulateTLV()
        PopulateGrid()
    End Sub


End Class
