' Sends fiscal receipts and cash-in/cash-out commands to the configured fiscal printer type, then
' watches the device's response folder for the fiscal receipt number (BF) and stores it on the
' saved invoice. Each print method first arms a FileSystemWatcher through a matching listener, and
' only then writes the receipt. The listener records the invoice id, the refund flag and a
' device-type code in form fields. The watcher's event handlers read those fields on a worker
' thread, parse the response file and marshal the result back to the form with Invoke. The rest of
' the code handles the post-save cleanup: order and coupon printing, grid reset and periodic
' local-SQL exchange.
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraScheduler
Imports System.Threading
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraSpreadsheet

Partial Public Class TouchPOSForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shared by every listener and both handlers below. Because it is declared WithEvents and the
    ''' handlers use Handles, assigning a new watcher to it wires fswIn_Changed and fswIn_Renamed to
    ''' that new instance. Disposing it ends listening for the current receipt.
    ''' </summary>
    Private WithEvents fswIn As FileSystemWatcher

#Region "Printanja"

    ''' <summary>
    ''' Builds a one-row payment table with columns TIP and UPLATA from the payment type and amount.
    ''' It starts the NSC listener, then prints through classNSCtxt using the model from the first
    ''' fiscal configuration row. Any text the printer class returns in sMessage is also handed back
    ''' to the caller.
    ''' </summary>
    Private Sub PrintRacuna_NSC(ByVal uZagID As Integer, ByVal BrojRacuna As String, ByVal DTStavke As DataTable, ByVal TipUplate As Short, ByVal IznosUplate As Decimal, ByVal RFZaReklamirani As String, ByRef sMessage As String)

        cNSC = New classNSCtxt

        'NAPRAVI UPLATNICU
        Dim DTNP As New DataTable("NP")
        DTNP.Columns.Add("TIP", GetType(Short))
        DTNP.Columns.Add("UPLATA", GetType(Decimal))
        Dim DRNP As DataRow = DTNP.NewRow
        DRNP("TIP") = TipUplate
        DRNP("UPLATA") = IznosUplate
        DTNP.Rows.Add(DRNP)


        ' The watcher must exist before the receipt is printed, so a response file written quickly
        ' by the device still raises an event. False means a normal sale, so the handler looks for
        ' the sale number and not a refund number.
        SlusajOdgovorNSCFiskalnihPrintera(False, uZagID)

        Dim ModelS As String = ""
        ' A DBNull model is passed on as an empty string.
        If Not IsDBNull(gDTFikalni.Rows(0)("model")) Then ModelS = gDTFikalni.Rows(0)("model")
        cNSC.PrintRacunaPOS(myKupac, RFZaReklamirani, DTStavke, DTNP, ModelS, BrojRacuna, "", sMessage)
        cNSC.Dispose()
        ' A non-empty message means the print failed, so no response file is expected and the
        ' watcher is shut down.
        If Not String.IsNullOrEmpty(sMessage) Then
            If fswIn IsNot Nothing Then fswIn.Dispose()
        End If


    End Sub
    ''' <summary>
    ''' Same flow as PrintRacuna_NSC, but uses classConfig and the Config listener. That listener
    ''' sets the device code to 8, so the handler also releases the Config wait through
    ''' OslobodiConfigOdCekanja.
    ''' </summary>
    Private Sub PrintRacuna_CONFIG(ByVal uZagID As Integer, ByVal BrojRacuna As String, ByVal DTStavke As DataTable, ByVal TipUplate As Short, ByVal IznosUplate As Decimal, ByVal RFZaReklamirani As String, ByRef sMessage As String)

        cCONFIG = New classConfig

        'NAPRAVI UPLATNICU
        Dim DTNP As New DataTable("NP")
        DTNP.Columns.Add("TIP", GetType(Short))
        DTNP.Columns.Add("UPLATA", GetType(Decimal))
        Dim DRNP As DataRow = DTNP.NewRow
        DRNP("TIP") = TipUplate
        DRNP("UPLATA") = IznosUplate
        DTNP.Rows.Add(DRNP)


        SlusajOdgovorConfigFiskalnihPrintera(False, uZagID)

        Dim ModelS As String = ""
        If Not IsDBNull(gDTFikalni.Rows(0)("model")) Then ModelS = gDTFikalni.Rows(0)("model")
        cCONFIG.PrintRacunaPOS(myKupac, RFZaReklamirani, DTStavke, DTNP, ModelS, BrojRacuna, "", sMessage)
        cCONFIG.Dispose()
        If Not String.IsNullOrEmpty(sMessage) Then
            If fswIn IsNot Nothing Then fswIn.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Same flow as PrintRacuna_NSC for the ERP device, using classERPTXT. It passes no model, and
    ''' its listener waits for any *.eln file.
    ''' </summary>
    Private Sub PrintRacuna_ERP(ByVal uZagID As Integer, ByVal BrojRacuna As String, ByVal DTStavke As DataTable, ByVal TipUplate As Short, ByVal IznosUplate As Decimal, ByVal RFZaReklamirani As String, ByRef sMessage As String)

        cERP = New classERPTXT

        'NAPRAVI UPLATNICU
        Dim DTNP As New DataTable("NP")
        DTNP.Columns.Add("TIP", GetType(Short))
        DTNP.Columns.Add("UPLATA", GetType(Decimal))
        Dim DRNP As DataRow = DTNP.NewRow
        DRNP("TIP") = TipUplate
        DRNP("UPLATA") = IznosUplate
        DTNP.Rows.Add(DRNP)

        SlusajOdgovorERPFiskalnihPrintera(False, uZagID)
        cERP.PrintRacunaPOS(myKupac, RFZaReklamirani, DTStavke, DTNP, BrojRacuna, "", sMessage)
        cERP.Dispose()
        If Not String.IsNullOrEmpty(sMessage) Then
            If fswIn IsNot Nothing Then fswIn.Dispose()
        End If

    End Sub


#End Region


#Region "Slušanje odgovora FiskalnihPrintera"

    ''' <summary>
    ''' Records the invoice id and refund flag for the handlers. It then watches the configured
    ''' "infolder" for Prodaja.out. Unlike the other listeners, it does not set
    ''' _SlusamKojiTipUredjaja, so fswIn_Changed branches on whatever value that field already
    ''' holds.
    ''' </summary>
    Private Sub SlusajOdgovorTREMOLFiskalnihPrintera(ByVal jeLiReklamni As Boolean, ByVal odgovorUFazID As Integer)

        _uFAZID = odgovorUFazID
        _JeLiReklamirani = jeLiReklamni

        ' Both an empty folder setting and a folder that does not exist only show a warning and
        ' leave no new watcher.
        If String.IsNullOrEmpty(gDTFikalni.Rows(0)("infolder")) Then
            WarningMessage("GREŠKA:Nije definiran direktorij gdje fiskalni uređaj ostavlja fajlove odgovora!")
        Else
            Try
                dir_Provjere = New DirectoryInfo(gDTFikalni.Rows(0)("infolder"))
                If Not dir_Provjere.Exists Then
                    WarningMessage("GREŠKA:Ne postoji definirani direktorij za odgovore fiskalnog uređaja!")
                Else
                    fswIn = New FileSystemWatcher
                    Try
                        fswIn.Path = gDTFikalni.Rows(0)("infolder")
                        fswIn.Filter = "Prodaja.out"
                        fswIn.IncludeSubdirectories = False
                        fswIn.EnableRaisingEvents = True
                    Catch ex As Exception
                        ErrorMessage(ex.Message)
                    End Try
                End If
            Catch ex As Exception
                ErrorMessage(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Watches "infolder" for Odgovor.txt and sets device code 0. In fswIn_Changed, code 0 selects
    ''' the "56,1," response parser.
    ''' </summary>
    Private Sub SlusajOdgovorNSCFiskalnihPrintera(ByVal jeLiReklamni As Boolean, ByVal odgovorUFazID As Integer)

        _uFAZID = odgovorUFazID
        _JeLiReklamirani = jeLiReklamni

        If String.IsNullOrEmpty(gDTFikalni.Rows(0)("infolder")) Then
            WarningMessage("GREŠKA:Nije definiran direktorij gdje fiskalni uređaj ostavlja fajlove odgovora!")
        Else
            Try
                dir_Provjere = New DirectoryInfo(gDTFikalni.Rows(0)("infolder"))
                If Not dir_Provjere.Exists Then
                    WarningMessage("GREŠKA:Ne postoji definirani direktorij za odgovore fiskalnog uređaja!")
                Else
                    fswIn = New FileSystemWatcher
                    Try
                        fswIn.Path = gDTFikalni.Rows(0)("infolder")
                        fswIn.Filter = "Odgovor.txt"
                        fswIn.IncludeSubdirectories = False
                        fswIn.EnableRaisingEvents = True
                        _SlusamKojiTipUredjaja = 0
                    Catch ex As Exception
                        ErrorMessage(ex.Message)
                    End Try
                End If
            Catch ex As Exception
                ErrorMessage(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Same as the NSC listener, but sets device code 8. That code makes fswIn_Changed set
    ''' configZavrsioRacun and call OslobodiConfigOdCekanja, on success as well as on failure.
    ''' </summary>
    Private Sub SlusajOdgovorConfigFiskalnihPrintera(ByVal jeLiReklamni As Boolean, ByVal odgovorUFazID As Integer)

        _uFAZID = odgovorUFazID
        _JeLiReklamirani = jeLiReklamni

        If String.IsNullOrEmpty(gDTFikalni.Rows(0)("infolder")) Then
            WarningMessage("GREŠKA:Nije definiran direktorij gdje fiskalni uređaj ostavlja fajlove odgovora!")
        Else
            Try
                dir_Provjere = New DirectoryInfo(gDTFikalni.Rows(0)("infolder"))
                If Not dir_Provjere.Exists Then
                    WarningMessage("GREŠKA:Ne postoji definirani direktorij za odgovore fiskalnog uređaja!")
                Else
                    fswIn = New FileSystemWatcher
                    Try
                        fswIn.Path = gDTFikalni.Rows(0)("infolder")
                        fswIn.Filter = "Odgovor.txt"
                        fswIn.IncludeSubdirectories = False
                        fswIn.EnableRaisingEvents = True
                        _SlusamKojiTipUredjaja = 8
                    Catch ex As Exception
                        ErrorMessage(ex.Message)
                    End Try
                End If
            Catch ex As Exception
                ErrorMessage(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Watches for any *.eln file and sets device code 1. In fswIn_Changed, code 1 selects the
    ''' "BF:"/"RF:" text parser.
    ''' </summary>
    Private Sub SlusajOdgovorERPFiskalnihPrintera(ByVal jeLiReklamni As Boolean, ByVal odgovorUFazID As Integer)

        _uFAZID = odgovorUFazID
        _JeLiReklamirani = jeLiReklamni

        If String.IsNullOrEmpty(gDTFikalni.Rows(0)("infolder")) Then
            WarningMessage("GREŠKA:Nije definiran direktorij gdje fiskalni uređaj ostavlja fajlove odgovora!")
        Else
            Try
                dir_Provjere = New DirectoryInfo(gDTFikalni.Rows(0)("infolder"))
                If Not dir_Provjere.Exists Then
                    WarningMessage("GREŠKA:Ne postoji definirani direktorij za odgovore fiskalnog uređaja!")
                Else
                    fswIn = New FileSystemWatcher
                    Try
                        fswIn.Path = gDTFikalni.Rows(0)("infolder")
                        fswIn.Filter = "*.eln"
                        fswIn.IncludeSubdirectories = False
                        fswIn.EnableRaisingEvents = True
                        _SlusamKojiTipUredjaja = 1
                    Catch ex As Exception
                        ErrorMessage(ex.Message)
                    End Try
                End If
            Catch ex As Exception
                ErrorMessage(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs on a FileSystemWatcher worker thread, because the watcher is given no
    ''' SynchronizingObject. Every form update therefore goes through Me.Invoke. Code 2 handles the
    ''' bill_state.xml protocol. Every other code first reads the file with retries and then parses
    ''' it according to the device code set by the listener.
    ''' </summary>
    Private Sub fswIn_Changed(ByVal sender As Object, ByVal e As System.IO.FileSystemEventArgs) Handles fswIn.Changed
        Dim errorGreska As Boolean = False
        Dim uspjesnoSnimljenBF As Boolean = False
        Dim vrijemePrint As DateTime = Now
        ' Spins without sleeping for 300 ms before the first read, giving the writer of the
        ' response file time to finish.
        vrijemePrint = vrijemePrint.AddMilliseconds(300)
        Do Until Now >= vrijemePrint
        Loop


        Dim BF As String = ""
        Dim sadrzajFajla As String = ""
        ' In code 2, bill_state.xml carries the final receipt number, while rcp_300001.ok only
        ' triggers a bill-state request. After that request the watcher stays alive so it can
        ' catch the bill_state.xml that follows.
        If _SlusamKojiTipUredjaja = 2 Then
            'KRAJ - ZATVARA RACUN
            If e.Name = "bill_state.xml" Then
                Dim ds As New DataSet("fajla")
                ds.ReadXml(e.FullPath)

                ' Scans every cell of every table. Exit For leaves only the column loop, so each
                ' row that has the wanted column produces its own callback with that row's value.
                For i As Integer = 0 To ds.Tables.Count - 1
                    For j As Integer = 0 To ds.Tables(i).Rows.Count - 1
                        For k As Integer = 0 To ds.Tables(i).Columns.Count - 1
                            Dim sDW As String = CStr(ds.Tables(i).Columns(k).ColumnName)
                            ' For a sale the number comes from RECEIPT_NUMBER, and for a refund
                            ' from REFOUND_RECEIPT_NUMBER. Integer.Parse throws if the cell is not
                            ' a plain integer.
                            If _JeLiReklamirani = False Then
                                If sDW = "RECEIPT_NUMBER" Then
                                    BF = CStr(ds.Tables(i).Rows(j)(k))
                                    _SetBFCallback = AddressOf UbaciBFuFakturu
                                    Me.Invoke(_SetBFCallback, New Object() {_uFAZID, Integer.Parse(BF)})
                                    Exit For
                                End If
                            Else
                                If sDW = "REFOUND_RECEIPT_NUMBER" Then
                                    BF = CStr(ds.Tables(i).Rows(j)(k))
                                    _SetBFCallback = AddressOf UbaciBFuFakturu
                                    Me.Invoke(_SetBFCallback, New Object() {_uFAZID, Integer.Parse(BF)})
                                    Exit For
                                End If
                            End If

                        Next

                    Next
                Next
                fswIn.Dispose()
            ElseIf e.Name.ToLower = "rcp_300001.ok" Then
                ' Builds the HCP helper on the configured "outfolder" and asks it for the bill
                ' state, then disposes it.
                Dim hcp As New classHCPxml(gDTFikalni.Rows(0)("outfolder"))
                hcp.Bill_State()
                hcp.Dispose()
            End If

        Else
            Dim brojacProvjera As Integer = 0
            ' Retries until the file has content. Every read counts towards the limit of 10
            ' reads about 200 ms apart (roughly 2 seconds). A read that throws is also logged
            ' and sets errorGreska.
            While sadrzajFajla = ""
                Try
                    sadrzajFajla = File.ReadAllText(e.FullPath)
                    brojacProvjera += 1
                    If brojacProvjera >= 10 Then
                        ErrorMessage("GREŠKA:Ne može se pročitati datoteka odgovora!")
                        fswIn.Dispose()
                        If _SlusamKojiTipUredjaja = 8 Then
                            configZavrsioRacun = True
                            _SetOslobodiConfig = AddressOf OslobodiConfigOdCekanja
                            Me.Invoke(_SetOslobodiConfig, New Object() {1})
                        End If
                        Exit Sub
                    End If
                    vrijemePrint = Now
                    vrijemePrint = vrijemePrint.AddMilliseconds(200)
                    Do Until Now >= vrijemePrint
                        Thread.Sleep(1)
                    Loop
                Catch ex As Exception
                    ErrorLog("clasaFiskalnihSlusanja", "fswIn_Created", String.Format("{0}---{1}", brojacProvjera, ex.Message))
                    errorGreska = True
                    brojacProvjera += 1
                    If brojacProvjera >= 10 Then Exit While
                    Thread.Sleep(200)
                End Try
            End While

            ' The only ways out of the loop are content, Exit Sub after ten empty reads, or Exit
            ' While after ten attempts when the last read threw. Reaching the Else branch
            ' therefore means the read threw, so errorGreska is already True there.
            If Not sadrzajFajla = "" Then

                If _SlusamKojiTipUredjaja = 0 Then

                    ' Code 0 parser. From "56,1," it skips to the first ";", then takes the text
                    ' between the first and last comma of the rest. Example: "56,1,0;7,1234,9;"
                    ' gives prviGrubi "7,1234,9;", commas at 1 and 6, so BF = Substring(2, 4) =
                    ' "1234".
                    Dim IndexOtvaranjeRacunaTremol = sadrzajFajla.IndexOf("56,1,")

                    If Not IndexOtvaranjeRacunaTremol = -1 Then
                        Dim podstring = sadrzajFajla.Substring(IndexOtvaranjeRacunaTremol)
                        IndexOtvaranjeRacunaTremol = -1
                        IndexOtvaranjeRacunaTremol = podstring.IndexOf(";")

                        If Not IndexOtvaranjeRacunaTremol = -1 Then
                            Dim prviGrubi = podstring.Substring(IndexOtvaranjeRacunaTremol + 1)
                            Dim IndexPrvogZareza As Integer = prviGrubi.IndexOf(",")
                            Dim IndexZadnjegZareza As Integer = prviGrubi.LastIndexOf(",")
                            If _JeLiReklamirani = False Then
                                BF = prviGrubi.Substring(IndexPrvogZareza + 1, IndexZadnjegZareza - IndexPrvogZareza - 1)
                                _SetBFCallback = AddressOf UbaciBFuFakturu
                                Me.Invoke(_SetBFCallback, New Object() {_uFAZID, Integer.Parse(BF)})
                                uspjesnoSnimljenBF = True
                            Else
                                podstring = prviGrubi.Substring(IndexZadnjegZareza)
                                IndexOtvaranjeRacunaTremol = podstring.IndexOf(";")
                                BF = podstring.Substring(1, IndexOtvaranjeRacunaTremol - 1)
                                _SetBFCallback = AddressOf UbaciBFuFakturu
                                Me.Invoke(_SetBFCallback, New Object() {_uFAZID, Integer.Parse(BF)})
                                uspjesnoSnimljenBF = True
                            End If
                        End If
                    End If
                ElseIf _SlusamKojiTipUredjaja = 1 Then
                    ' Code 1 parser. An "ERROR:" marker shows the rest of the file as a warning
                    ' and stores no BF. Otherwise everything after "BF:" (or "RF:" for a refund)
                    ' is trimmed and parsed. For example, "BF: 42" plus a line break yields 42.
                    ' Any further text after the number makes Integer.Parse throw.
                    Dim indexError = sadrzajFajla.IndexOf("ERROR:")
                    If Not indexError = -1 Then
                        WarningMessage(sadrzajFajla.Substring(indexError + 6))
                    Else
                        Dim indexBf As Integer
                        If _JeLiReklamirani = False Then
                            indexBf = sadrzajFajla.IndexOf("BF:")
                        Else
                            indexBf = sadrzajFajla.IndexOf("RF:")
                        End If
                        If Not indexBf = -1 Then

                            Dim podstring = sadrzajFajla.Substring(indexBf + 3)
                            BF = podstring.Trim
                            _SetBFCallback = AddressOf UbaciBFuFakturu
                            Me.Invoke(_SetBFCallback, New Object() {_uFAZID, Integer.Parse(BF)})
                            uspjesnoSnimljenBF = True
                        End If
                    End If
                ElseIf _SlusamKojiTipUredjaja = 2 Then
                ElseIf _SlusamKojiTipUredjaja = 3 Then
                    ' Code 3 parser. It finds "J,1,", then "Ok", skips three characters and keeps
                    ' the text after the last ";". Example: "J,1,...Ok;12;345" gives "12;345" and
                    ' then BF "345".
                    Dim IndexOtvaranjeRacunaTremol = sadrzajFajla.IndexOf("J,1,")

                    If Not IndexOtvaranjeRacunaTremol = -1 Then
                        Dim podstring = sadrzajFajla.Substring(IndexOtvaranjeRacunaTremol)
                        IndexOtvaranjeRacunaTremol = -1
                        IndexOtvaranjeRacunaTremol = podstring.IndexOf("Ok")

                        If Not IndexOtvaranjeRacunaTremol = -1 Then
                            Dim prviGrubi = podstring.Substring(IndexOtvaranjeRacunaTremol + 3)
                            Dim IndexPrvogZareza As Integer = prviGrubi.LastIndexOf(";")
                            podstring = prviGrubi.Substring(IndexPrvogZareza + 1)
                            BF = podstring.Trim
                            _SetBFCallback = AddressOf UbaciBFuFakturu
                            Me.Invoke(_SetBFCallback, New Object() {_uFAZID, Integer.Parse(BF)})
                            uspjesnoSnimljenBF = True
                        End If

                    End If
                ElseIf _SlusamKojiTipUredjaja = 8 Then
                    ' The Config wait is released before parsing, so the waiting code continues
                    ' even if no number is found. The parsing that follows matches code 0.
                    configZavrsioRacun = True
                    _SetOslobodiConfig = AddressOf OslobodiConfigOdCekanja
                    Me.Invoke(_SetOslobodiConfig, New Object() {1})
                    Dim IndexOtvaranjeRacunaTremol = sadrzajFajla.IndexOf("56,1,")

                    If Not IndexOtvaranjeRacunaTremol = -1 Then
                        Dim podstring = sadrzajFajla.Substring(IndexOtvaranjeRacunaTremol)
                        IndexOtvaranjeRacunaTremol = -1
                        IndexOtvaranjeRacunaTremol = podstring.IndexOf(";")

                        If Not IndexOtvaranjeRacunaTremol = -1 Then
                            Dim prviGrubi = podstring.Substring(IndexOtvaranjeRacunaTremol + 1)
                            Dim IndexPrvogZareza As Integer = prviGrubi.IndexOf(",")
                            Dim IndexZadnjegZareza As Integer = prviGrubi.LastIndexOf(",")
                            If _JeLiReklamirani = False Then
                                BF = prviGrubi.Substring(IndexPrvogZareza + 1, IndexZadnjegZareza - IndexPrvogZareza - 1)
                                _SetBFCallback = AddressOf UbaciBFuFakturu
                                Me.Invoke(_SetBFCallback, New Object() {_uFAZID, Integer.Parse(BF)})
                                uspjesnoSnimljenBF = True
                            Else
                                podstring = prviGrubi.Substring(IndexZadnjegZareza)
                                IndexOtvaranjeRacunaTremol = podstring.IndexOf(";")
                                BF = podstring.Substring(1, IndexOtvaranjeRacunaTremol - 1)
                                _SetBFCallback = AddressOf UbaciBFuFakturu
                                Me.Invoke(_SetBFCallback, New Object() {_uFAZID, Integer.Parse(BF)})
                                uspjesnoSnimljenBF = True
                            End If
                        End If

                    End If
                End If
                ' The watcher is disposed after any parsed response, so one watcher serves exactly
                ' one receipt.
                fswIn.Dispose()
                ' When no number was stored, the sale stays saved without a BF. configZavrsioRacun
                ' is set for every device code here, not only for 8.
                If Not uspjesnoSnimljenBF Then
                    WarningMessage("Nema odgovora za odštampani BF! Račun se snimio bez BF-a.")
                    configZavrsioRacun = True
                End If
            Else
                fswIn.Dispose()
                If errorGreska Then
                    ' Only codes 0 and 8 warn here. Code 8 also marks the Config receipt as
                    ' finished, but unlike the ten-empty-reads path it does not call
                    ' OslobodiConfigOdCekanja.
                    If _SlusamKojiTipUredjaja = 0 Then
                        WarningMessage("Nema odgovora za odštampani BF! Račun se snimio bez BF-a.")
                    ElseIf _SlusamKojiTipUredjaja = 8 Then
                        configZavrsioRacun = True
                        WarningMessage("Nema odgovora za odštampani BF! Račun se snimio bez BF-a.")
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles the rename of the response file, with the same 300 ms spin and the same retry loop
    ''' as fswIn_Changed. It then looks for "ReceiptNumber=" regardless of device code.
    ''' </summary>
    Private Sub fswIn_Renamed(ByVal sender As Object, ByVal e As System.IO.RenamedEventArgs) Handles fswIn.Renamed
        Dim vrijemePrint As DateTime = Now
        vrijemePrint = vrijemePrint.AddMilliseconds(300)
        Do Until Now >= vrijemePrint
        Loop

        Dim BF As String = ""
        Dim sadrzajFajla As String = ""
        Dim uspjesnoSnimljenBF As Boolean = False
        Dim errorGreska As Boolean = False
        Dim brojacAnova As Integer = 0
        ' Every read counts toward the limit of ten, and each read is followed by a wait of about
        ' 200 ms. Ten empty reads show an error and dispose the watcher. Ten attempts ending in an
        ' exception leave the loop with no content and errorGreska set.
        While sadrzajFajla = ""
            Try
                sadrzajFajla = File.ReadAllText(e.FullPath)
                brojacAnova += 1
                If brojacAnova >= 10 Then
                    ErrorMessage("GREŠKA:Ne može se pročitati datoteka odgovora!")
                    fswIn.Dispose()
                    Exit Sub
                End If
                vrijemePrint = Now
                vrijemePrint = vrijemePrint.AddMilliseconds(200)
                Do Until Now >= vrijemePrint
                    Thread.Sleep(1)
                Loop
            Catch ex As Exception
                ErrorLog("clasaFiskalnihSlusanja", "fswIn_Renamed", String.Format("{0}---{1}", brojacAnova, ex.Message))
                errorGreska = True
                brojacAnova += 1
                If brojacAnova >= 10 Then Exit While
                Thread.Sleep(200)
            End Try
        End While

        If Not sadrzajFajla = "" Then

            Dim IndexOtvaranjeRacunaHCP = sadrzajFajla.IndexOf("ReceiptNumber=")

            If Not IndexOtvaranjeRacunaHCP = -1 Then
                ' Adding 14 skips the "ReceiptNumber=" marker. Substring(1, 6) then drops one
                ' character and takes the next six. Example: ReceiptNumber="000123" yields
                ' "000123", which parses to 123. Fewer than seven remaining characters make
                ' Substring throw.
                Dim podstring = sadrzajFajla.Substring(IndexOtvaranjeRacunaHCP + 14)
                Dim brojCijeli = podstring.Substring(1, 6)

                Dim rezulBroj As Integer = -1
                ' Text that does not parse stores nothing and leads to the missing-BF warning
                ' below.
                If Integer.TryParse(brojCijeli, rezulBroj) Then
                    _SetBFCallback = AddressOf UbaciBFuFakturu
                    Me.Invoke(_SetBFCallback, New Object() {_uFAZID, Integer.Parse(CStr(rezulBroj))})
                    uspjesnoSnimljenBF = True
                End If

            End If
            fswIn.Dispose()
            If Not uspjesnoSnimljenBF Then
                WarningMessage("Nema odgovora za odštampani BF! Račun se snimio bez BF-a.")
            End If
        Else
            ' The watcher is not disposed on this path.
            If errorGreska Then
                WarningMessage("Nema odgovora za odštampani BF! Račun se snimio bez BF-a.")
            End If

        End If

    End Sub
#End Region


    ''' <summary>
    ''' Cash deposit or withdrawal entry point. The sign of iznosUnos selects direction in the
    ''' per-device routines. It refuses to run when ProvjeraFiskalizacije has marked fiscalisation
    ''' as off.
    ''' </summary>
    Private Sub UbaciNovac_u_Fiskalni(ByVal iznosUnos As Decimal)

        If bFiskalizacijaOK = False Then
            WarningMessage(LR(2269, -1))
            Return
        End If


        Select Case FiskVrstaG

            Case FiskalniPrinter.TRING

                UnosNovca_TRING(iznosUnos)

            Case FiskalniPrinter.NSC
                UnosNovca_NSC(iznosUnos)

            Case FiskalniPrinter.PELDETIXTremol
                UnosNovca_PELDETIX(iznosUnos)
            Case FiskalniPrinter.ERP

                UnosNovca_ERP(iznosUnos)
            Case FiskalniPrinter.CONFIG

                UnosNovca_Config(iznosUnos)
            ' FISLINK, FLINK and HCP match a case but perform no action, so they also skip the
            ' message in Case Else.
            Case FiskalniPrinter.FISLINK
            Case FiskalniPrinter.FLINK
            Case FiskalniPrinter.HCP
            Case Else
                OKMessage("Ova opcija je samo za unos novca u fiskalne uređaje!")
        End Select
    End Sub

    ''' <summary>
    ''' A positive amount builds a deposit request. Zero or negative builds a withdrawal with the
    ''' absolute value, so -50 is sent as "50". The stream is sent to the server, and any error text
    ''' is shown afterwards.
    ''' </summary>
    Private Sub UnosNovca_TRING(ByVal iznos As Decimal)
        Dim myStreamXML As Stream = Nothing
        Dim greska As String = ""

        cTRING = New classTringXML(FiskOutG, CInt(FiskInG))
        If iznos > 0 Then
            myStreamXML = cTRING.unosnovca(CStr(iznos))
        Else
            myStreamXML = cTRING.povratnovca(CStr(System.Math.Abs(iznos)))
        End If
        cTRING.PosaljiServeru(myStreamXML, greska)

        If Not String.IsNullOrEmpty(greska) Then
            ErrorMessage("Došlo je do greške prilikom procedure unosa/povrata novca." + vbNewLine + greska)
        End If

        ' The stream and the helper are disposed whether or not sending reported an error.
        If Not myStreamXML Is Nothing Then myStreamXML.Dispose()
        cTRING.Dispose()
    End Sub

    Private Sub UnosNovca_PELDETIX(ByVal iznos As Decimal)
        cPELDETIX = New classPeldetixXML(FiskOutG)
        ' Zero goes to CashOut. Unlike the TRING path, the signed amount is passed unchanged, so a
        ' withdrawal of 50 arrives as -50.
        If iznos > 0 Then cPELDETIX.CashIn(iznos) Else cPELDETIX.CashOut(iznos)
        cPELDETIX.Dispose()

    End Sub

    ''' <summary>
    ''' Passes the signed amount to a single CashIn call and shows any message it returns as an
    ''' error. The Config routine below works the same way.
    ''' </summary>
    Private Sub UnosNovca_NSC(ByVal iznos As Decimal)
        cNSC = New classNSCtxt

        Dim poruka As String = ""
        cNSC.CashIn(FiskOutG, iznos, poruka)
        cNSC.Dispose()

        If Not String.IsNullOrEmpty(poruka) Then
            ErrorMessage(poruka)
        End If
    End Sub
    Private Sub UnosNovca_ERP(ByVal iznos As Decimal)
        cERP = New classERPTXT

        Dim poruka As String = ""
        ' The ERP helper takes the amount as Double, and one call handles both directions.
        cERP.CashIn_Out(FiskOutG, Convert.ToDouble(iznos), poruka)
        cERP.Dispose()

        If Not String.IsNullOrEmpty(poruka) Then
            ErrorMessage(poruka)
        End If
    End Sub
    Private Sub UnosNovca_Config(ByVal iznos As Decimal)
        cCONFIG = New classConfig

        Dim poruka As String = ""
        cCONFIG.CashIn(FiskOutG, iznos, poruka)
        cCONFIG.Dispose()

        If Not String.IsNullOrEmpty(poruka) Then
            ErrorMessage(poruka)
        End If
    End Sub

    ''' <summary>
    ''' Any printer type other than NEPOSTOJECI enables fiscal operations. UbaciNovac_u_Fiskalni
    ''' reads the resulting flag.
    ''' </summary>
    Private Sub ProvjeraFiskalizacije()
        If FiskVrstaG = FiskalniPrinter.NEPOSTOJECI Then
            bFiskalizacijaOK = False
        Else
            bFiskalizacijaOK = True
        End If
    End Sub

    ''' <summary>
    ''' Saves the receipt through classPOSKasa, choosing the local-SQL or the regular async save
    ''' path from POSKasaLokalniSQL. The document-type code is cast to VrsteDokumenata. The
    ''' remaining arguments are fixed defaults: empty strings, Nothing, 0 and -1.
    ''' </summary>
    Private Sub PokreniSnimanje(ByVal Kupac As KupacPrimalacStrukturaPOS, _
                                ByVal BF As String, _
                                ByVal RF As String, _
                                ByVal Skladiste As Short, _
                                ByVal Kasa As Short, _
                                ByVal DTStavke As DataTable, _
                                ByVal DTNP As DataTable, _
                                ByVal VD As Short, _
                                ByVal StoBroj As Short, _
                                ByVal JuzerID As Guid, _
                                ByVal ovajKonobar As classUser)
        Dim classPOS As New classPOSKasa(Me, Name, "Snimanje")
        If POSKasaLokalniSQL = True Then
            classPOS.SnimiRacunAsync_Touch_LokalniSQL(Kupac, DTStavke, DTNP, Skladiste, Kasa, BF, RF, StoBroj, CType(VD, VrsteDokumenata), gPOSSmjena, JuzerID, "", "", Nothing, 0D, -1L, ovajKonobar)
        Else
            classPOS.SnimiRacunAsync_Touch(Kupac, DTStavke, DTNP, Skladiste, Kasa, BF, RF, StoBroj, CType(VD, VrsteDokumenata), gPOSSmjena, JuzerID, "", "", Nothing, 0D, -1L, ovajKonobar)
        End If

        classPOS.Dispose()
    End Sub

    ''' <summary>
    ''' Follow-up after a save. It prints the order in the configured way, then resets the form,
    ''' then prints coupons from a copy of the bill. Every 25th receipt it starts a background
    ''' exchange.
    ''' </summary>
    Friend Sub PokreniSnimanjeEnd(ByVal NoviDokVracen As String, ByVal noviZagID As Integer, ByVal ovajKonobar As classUser)
        Select Case narudzbeNa
            Case KomeNarudzba.DOS
                PrintNarudzbe_DOS("", NoviDokVracen)
            Case KomeNarudzba.OPOS
                PrintNarudzbe_OPOS("", NoviDokVracen)
            Case KomeNarudzba.Fiskalni
                PrintNarudzbe_SviFiskalni("", NoviDokVracen)
        End Select


        ' The grid data and table number are captured before PospremiNakonSnimanjaSafe rebinds the
        ' grid and before brojStola is cleared. Without this, the coupons would be built from an
        ' empty bill.
        Dim DTKOPIJA As New DataTable("PrintOrder")
        DTKOPIJA = CType(GCRacun.DataSource, DataTable).Copy
        Dim brojStolaPrint As Short = brojStola
        brojStola = Nothing

        dtSnimanja.Clear()
        dtSnimanja.Dispose()

        PospremiNakonSnimanjaSafe()

        ' Coupons are printed only when a cached print-group table exists and has rows, and when
        ' the computed print order is not empty.
        If Not classSklad.cacheSkladKasaGrupaPrint Is Nothing Then
            If classSklad.cacheSkladKasaGrupaPrint.Rows.Count > 0 Then

                Dim RedosljedPrinta As DataTable = classPOSKasa.POS_VratiRedosljedPrintanjaKupona(DTKOPIJA, GetKasa.Skladiste, GetKasa.Kasa)
                If RedosljedPrinta.Rows.Count > 0 Then
                    PrintKupone(RedosljedPrinta, brojStolaPrint, NoviDokVracen, noviZagID, ovajKonobar)
                End If

            End If
        End If


        ' The counter resets to 0 at 25 even when local SQL is off. With local SQL on, the
        ' exchange runs on its own background STA thread, so it neither blocks the form nor keeps
        ' the process alive.
        brojOdstampanihRacuna_LokalniSQL += 1
        If brojOdstampanihRacuna_LokalniSQL >= 25 Then
            brojOdstampanihRacuna_LokalniSQL = 0
            If POSKasaLokalniSQL Then
                razmjenaLokalniSQLThread = New Thread(Sub() RazmjenaProc(False, False))
                razmjenaLokalniSQLThread.IsBackground = True
                razmjenaLokalniSQLThread.Name = "RazmjenaDrugiThread"
                razmjenaLokalniSQLThread.TrySetApartmentState(ApartmentState.STA)
                razmjenaLokalniSQLThread.Start()

            End If
        End If


    End Sub

    ''' <summary>
    ''' May be called from a worker thread, for example after an async save. In that case it
    ''' re-invokes itself on the UI thread through btnStolovi. It then clears the table button text,
    ''' the instruction check, the customer and the bill total, and rebinds the bill grid.
    ''' </summary>
    Private Sub PospremiNakonSnimanjaSafe()
        If btnStolovi.InvokeRequired Then
            Dim cb As New PrazniUIDelegat(AddressOf PospremiNakonSnimanjaSafe)
            btnStolovi.Invoke(cb)
        Else
            btnStolovi.Text = StoTable
            btnInstrukcijeChk.Checked = False
            BindGridRacuna()
            myKupac = Nothing
            PostaviIznosRacuna()

        End If
    End Sub


End Class
