''' <summary>
''' Watches configured folders for fuel-dispenser and tank-probe text files, reads totaliser files
''' on request, parses their semicolon-separated fields into numbers and hands each record to the
''' owning form through delegates run with Form.Invoke. The constructor binds those delegates to a
''' POSFormUpitna or POSForm instance and captures the culture's decimal separator, which every
''' parser uses to turn dot-decimal text into a locally parseable number. SlusajInputPumpe and
''' OsvjeziSonde arm FileSystemWatchers whose Created and Renamed handlers do the parsing, while
''' OsvjeziTotale reads its file directly on the calling thread. Every result goes through
''' CallClient, which picks the delegate from a thread-name string. Message prefixes INITP, WORKP,
''' WRKCK, FREEP, END and ERROR: let the form tell set-up, records, batch end and failures apart.
''' </summary>
Public Class classPumpePOS
    Implements IDisposable

    'Other class variables
    Private disposedValue As Boolean   'To detect redundant calls

    ''' <summary>
    ''' The disposedValue flag makes repeated Dispose calls do nothing; disposing is True only when
    ''' reached through the public Dispose, where managed objects may still be touched.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                ' insert code to free managed resources.
            End If

            ' insert code to free shared resources.
        End If
        ' Set after the cleanup block so that a second call skips it entirely.
        Me.disposedValue = True
    End Sub


#Region " IDisposable Support "
    ' Do not change or add Overridable to these methods.
    ' Put cleanup code in Dispose(ByVal disposing As Boolean) above.
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        ' Cleanup has already run, so the garbage collector is told not to queue this object for
        ' finalization.
        GC.SuppressFinalize(Me)
    End Sub
#End Region
    ''' <summary>
    ''' Invoke passes arguments by position, so each signature must match the bound form method
    ''' exactly; the parameter order here fixes the order CallClient uses below.
    ''' </summary>
    Private Delegate Sub ClientInput(ByVal Pumpa As Short, ByVal Pistolj As Short, ByVal SifraGoriva As String, ByVal Kolicina As Decimal, ByVal Cijena As Decimal, ByVal Iznos As Decimal, ByVal msg As String)
    Private Delegate Sub ClientSONDE(ByVal Sonda As Short, ByVal SifraGoriva As String, ByVal Zapremina As Decimal, ByVal TCZapremina As Decimal, ByVal Prazno As Decimal, ByVal Visina As Decimal, ByVal Voda As Decimal, ByVal Temperatura As Decimal, ByVal msg As String)
    Private Delegate Sub ClientTOTALI(ByVal Pumpa As Short, ByVal Pistolj As Short, ByVal SifraGoriva As String, ByVal Total As Decimal, ByVal msg As String)

    ''' <summary>
    ''' Target of every Invoke call, so the bound delegates run on the thread that owns this form
    ''' rather than on the worker or watcher thread.
    ''' </summary>
    Private _ClientForm As System.Windows.Forms.Form
    Private _clientInput As ClientInput
    Private _clientTotali As ClientTOTALI
    Private _clientSonde As ClientSONDE

    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach automatically whenever a new watcher is
    ''' assigned to these fields.
    ''' </summary>
    Private WithEvents fswIn As System.IO.FileSystemWatcher
    Private WithEvents fswTotali As System.IO.FileSystemWatcher
    Private WithEvents fswSonde As System.IO.FileSystemWatcher

    Private _dirInput As String
    Private _dirOut As String
    Private _dirTotali As String
    Private _dirSonde As String
    ''' <summary>
    ''' Shared by all three set-up paths; each one overwrites it with the folder it is about to
    ''' check.
    ''' </summary>
    Private dir_Provjere As System.IO.DirectoryInfo
    ''' <summary>
    ''' Compared against "," in every parser to decide whether the dot in incoming text must be
    ''' replaced before parsing.
    ''' </summary>
    Private decimalniSeparator As String = "" 'DECIMAL SEPARATOR

    Public Property SifraGoriva() As String

    ''' <summary>
    ''' The form name is matched case-insensitively: "posformupitna" binds both the totals and probe
    ''' callbacks, "posform" binds only totals, and any other name leaves the form and delegates
    ''' unbound.
    ''' </summary>
    Sub New(ByVal Forma As DevExpress.XtraEditors.XtraForm, ByVal imeForme As String)
        Select Case imeForme.ToLower
            Case "posformupitna"
                _ClientForm = CType(Forma, POSFormUpitna)
                Me._clientTotali = New ClientTOTALI(AddressOf CType(Forma, POSFormUpitna).PumpeTotaliMsg)
                Me._clientSonde = New ClientSONDE(AddressOf CType(Forma, POSFormUpitna).PumpeSondeMsg)
            Case "posform"
                _ClientForm = CType(Forma, POSForm)
                Me._clientTotali = New ClientTOTALI(AddressOf CType(Forma, POSForm).PumpeTotaliMsg)
        End Select
        ' Read once here, so later culture changes do not affect how numbers are parsed.
        decimalniSeparator = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
    End Sub

    ''' <summary>
    ''' ThreadName decides which delegate runs and how many of the generic arguments it receives:
    ''' Input takes two shorts and dec1 to dec3, Sonde takes short1 and dec1 to dec6 (short2 is
    ''' dropped), Totali takes two shorts and dec1. An unknown name does nothing. Invoke blocks
    ''' until the form method returns, and any exception it raises is swallowed, so errors on the
    ''' form side never stop the reading loops.
    ''' </summary>
    Private Sub CallClient(ByVal ThreadName As String, ByVal short1 As Short, ByVal short2 As Short, ByVal SifraGoriva As String, ByVal dec1 As Decimal, ByVal dec2 As Decimal, ByVal dec3 As Decimal, ByVal dec4 As Decimal, ByVal dec5 As Decimal, ByVal dec6 As Decimal, ByVal Msg As String)
        Try
            Select Case ThreadName
                Case "Input"
                    _ClientForm.Invoke(_clientInput, short1, short2, SifraGoriva, dec1, dec2, dec3, Msg)
                Case "Sonde"
                    _ClientForm.Invoke(_clientSonde, short1, SifraGoriva, dec1, dec2, dec3, dec4, dec5, dec6, Msg)
                Case "Totali"
                    _ClientForm.Invoke(_clientTotali, short1, short2, SifraGoriva, dec1, Msg)
            End Select
        Catch ex As Exception
        End Try
        ' The one-millisecond pause after each record yields the worker thread between messages.
        Threading.Thread.Sleep(1)
    End Sub

    ''' <summary>
    ''' An unnamed thread is named "Input" so that CallClient routes its messages to the input
    ''' delegate; a thread that already has another name routes by that name instead. A missing
    ''' setting or folder is reported as ERROR: and no watcher is created.
    ''' </summary>
    Friend Sub SlusajInputPumpe()
        If Threading.Thread.CurrentThread.Name = Nothing Then Threading.Thread.CurrentThread.Name = "Input"
        If String.IsNullOrEmpty(GetKasa.PumpeIN) Then
            CallClient(Threading.Thread.CurrentThread.Name, 0, 0, "", 0, 0, 0, 0, 0, 0, "ERROR:Nije definiran direktorij za prijem datoteka točenja goriva!")
            Exit Sub
        End If
        Try
            'provjeri da li postoji foldera sa ulaznim povratnim podacima
            dir_Provjere = New System.IO.DirectoryInfo(GetKasa.PumpeIN)
            If dir_Provjere.Exists = False Then
                CallClient(Threading.Thread.CurrentThread.Name, 0, 0, "", 0, 0, 0, 0, 0, 0, "ERROR:Ne posoji definirani direktorij za prijem podataka o točenju goriva!")
                'ne nastavljaj radi pogrešne konfiguracije sistema!
                Exit Sub
            Else
                ' A fresh watcher on each call; WithEvents moves the Created and Renamed handlers
                ' onto it.
                Me.fswIn = New System.IO.FileSystemWatcher
                Try
                    Me.fswIn.Path = GetKasa.PumpeIN
                    Me.fswIn.Filter = "*.TXT"
                    Me.fswIn.IncludeSubdirectories = False
                    ' Events begin only once this is set after Path and Filter, so INITP is sent
                    ' only after watching has actually started.
                    Me.fswIn.EnableRaisingEvents = True
                    CallClient(Threading.Thread.CurrentThread.Name, 0, 0, "", 0, 0, 0, 0, 0, 0, "INITP")
                Catch ex As Exception
                    CallClient(Threading.Thread.CurrentThread.Name, 0, 0, "", 0, 0, 0, 0, 0, 0, "ERROR:" & ex.Message)
                End Try
            End If
        Catch ex As Exception
            CallClient(Threading.Thread.CurrentThread.Name, 0, 0, "", 0, 0, 0, 0, 0, 0, "ERROR:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A vrstaTotala of 1 reads TOTALI.txt with one record per line; any other value reads
    ''' totalizatori.ini. Both file names are appended directly to PumpeTotali, so that setting must
    ''' end with a path separator. A successful read ends with END.
    ''' </summary>
    Friend Sub OsvjeziTotale(ByVal vrstaTotala As Short)
        Dim reader As IO.StreamReader = Nothing
        Dim line As String = ""

        If Threading.Thread.CurrentThread.Name = Nothing Then Threading.Thread.CurrentThread.Name = "Totali"
        If vrstaTotala = 1 Then
            If String.IsNullOrEmpty(GetKasa.PumpeTotali) Then
                CallClient(Threading.Thread.CurrentThread.Name, 0, 0, "", 0, 0, 0, 0, 0, 0, "ERROR:Nije definiran direktorij za prijem datoteka totala goriva!")
                Exit Sub
            End If
            Try
                'provjeri da li postoji foldera sa ulaznim povratnim podacima
                dir_Provjere = New System.IO.DirectoryInfo(GetKasa.PumpeTotali)
                If dir_Provjere.Exists = False Then
                    CallClient(Threading.Thread.CurrentThread.Name, 0, 0, "", 0, 0, 0, 0, 0, 0, "ERROR:Ne posoji definirani direktorij za prijem podataka o totalima goriva!")
                    'ne nastavljaj radi pogrešne konfiguracije sistema!
                Else
                    '##### PROČITAJ UPRAVLJAČKU DATOTEKU TOTALIZATORA  #####
                    Dim readerToday As New System.Text.StringBuilder
                    ' The loop runs only once: if the open fails it waits 250 ms and returns
                    ' without sending END; if it succeeds it sends INITP and carries on reading.
                    Do
                        Try
                            reader = New IO.StreamReader(GetKasa.PumpeTotali & "TOTALI.txt")
                        Catch ex As Exception
                            Threading.Thread.Sleep(250)
                        End Try
                        If IsNothing(reader) Then
                            Exit Sub
                        Else
                            CallClient(Threading.Thread.CurrentThread.Name, 0, 0, "", 0, 0, 0, 0, 0, 0, "INITP")
                            Exit Do
                        End If
                    Loop

                    '##### PROČITAJ PODATKE O SVAKOJ PUMPI SA POJEDINAČNIM TOTALIMA NA PISTOLJU #####
                    Do While reader.Peek <> -1
                        line = reader.ReadLine
                        'UČITAJ TRENUTNE PODATKE OČITAJ PUMPU
                        Dim tokeni() As String = line.Split(";")
                        ' Nothing for a Decimal is 0, so an amount that fails to parse is sent as
                        ' 0.
                        Dim kolicina As Decimal = Nothing
                        Dim sifraGoriva As String = ""
                        Dim Separator As Integer
                        Dim after As String
                        ' Expected form is pump;nozzle;fuel code;total. The first line with a
                        ' different field count, such as a blank trailing line, ends reading of
                        ' the whole file.
                        If tokeni.GetLength(0) = 4 Then
                            ' The implicit String-to-Short conversion throws on non-numeric text;
                            ' the outer Catch then sends ERROR: in place of END.
                            Dim Pumpa As Short = tokeni(0).ToString
                            Dim Litara As Short = tokeni(1).ToString
                            sifraGoriva = tokeni(2).ToString
                            If decimalniSeparator = "," Then
                                ' Example with a "," culture: "1234.56" gives LastIndexOf 4,
                                ' before "1234", after "56", so "1234,56" parses to 1234.56. Text
                                ' that contains no dot leaves the amount at 0.
                                Separator = tokeni(3).ToString.LastIndexOf(".")
                                If Separator <> -1 Then
                                    Dim before As String = tokeni(3).ToString.Substring(0, Separator)
                                    after = tokeni(3).ToString.Substring(Separator + 1)
                                    Double.TryParse(before & decimalniSeparator & after, kolicina)
                                End If

                            Else

                                ' Any separator other than "," means the raw text is parsed
                                ' directly with the current culture.
                                Double.TryParse(tokeni(3).ToString, kolicina)
                            End If

                            Threading.Thread.Sleep(1)
                            ' The raw line follows WORKP so that the form can show the source text
                            ' next to the parsed values.
                            CallClient("Totali", Pumpa, Litara, sifraGoriva, kolicina, 0, 0, 0, 0, 0, "WORKP" & line)
                        Else
                            Exit Do
                        End If
                    Loop

                    If Not reader Is Nothing Then
                        reader.Close()
                        reader.Dispose()
                    End If
                    Threading.Thread.Sleep(1)
                    ' END tells the form that the batch is complete.
                    CallClient("Totali", 0, 0, "", 0, 0, 0, 0, 0, 0, "END")
                End If
            Catch ex As Exception
                CallClient(Threading.Thread.CurrentThread.Name, 0, 0, "", 0, 0, 0, 0, 0, 0, "ERROR:" & ex.Message)
            End Try
        Else
            If String.IsNullOrEmpty(GetKasa.PumpeTotali) Then
                CallClient(Threading.Thread.CurrentThread.Name, 0, 0, "", 0, 0, 0, 0, 0, 0, "ERROR:Nije definiran direktorij za prijem datoteka totala goriva!")
                Exit Sub
            End If
            Try
                ' If the open fails, the method waits 250 ms and then sends nothing at all, not
                ' even END.
                reader = New IO.StreamReader(GetKasa.PumpeTotali & "totalizatori.ini")
            Catch ex As Exception
                Threading.Thread.Sleep(250)
            End Try
            If Not IsNothing(reader) Then
                Threading.Thread.Sleep(1)
                CallClient(Threading.Thread.CurrentThread.Name, 0, 0, "", 0, 0, 0, 0, 0, 0, "INITP")
                Try
                    Dim dtinfo As New IO.FileInfo(GetKasa.PumpeTotali & "totalizatori.ini")
                    ' The file's last write time is sent first as a header record with pump and
                    ' nozzle -1; a failure here is ignored and reading continues.
                    Dim vrijeme As DateTime = dtinfo.LastWriteTime
                    'vidi kada je posljednji put taj fajl spasavan
                    CallClient("Totali", -1, -1, "", 0, 0, 0, 0, 0, 0, "WRKCK Totali od:" & vrijeme & System.Environment.NewLine)
                    Threading.Thread.Sleep(1)
                Catch
                End Try

                ' These values carry across lines: the pump number set by a PUMPA line stays in
                ' effect for the nozzle lines that follow it.
                Dim tempLine As String = ""
                Dim textAreaLine As String = ""
                Dim EndIndex As Integer = -1
                Dim StartIndex As Integer = -1
                Dim PumpaBroj As Integer = -1
                Dim pistolj As Integer = -1
                Dim ExtraSpace As Integer = 0
                Dim total As Decimal = 0
                Try
                    Do While reader.Peek <> -1
                        line = reader.ReadLine

                        'ako nije redak za totale(resetiranje), preskoci
                        If Not line.StartsWith("tot-") Then Continue Do

                        ' Pump header. Example: "tot-p1= PUMPA:3" gives EndIndex 6; Substring(8)
                        ' is "PUMPA:3" (skipping "=" and the next character); its last ":" is at
                        ' 5, so "3" gives PumpaBroj 3.
                        If line.Contains("PUMPA") Then
                            EndIndex = line.IndexOf("=")
                            If EndIndex <> -1 Then
                                tempLine = line.Substring(EndIndex + 2)
                                textAreaLine = tempLine.Trim & System.Environment.NewLine
                                StartIndex = tempLine.LastIndexOf(":")
                                If StartIndex <> -1 Then
                                    tempLine = tempLine.Substring(StartIndex + 1)
                                    Short.TryParse(tempLine, PumpaBroj)
                                Else
                                    PumpaBroj = -1
                                End If
                            End If
                            ' Both are reset to -1 so that the header record sent to the form
                            ' names no nozzle or total.
                            pistolj = -1
                            total = -1
                        Else
                            'ovdje smo ako se ne radi o pumpi vec o pistolju, tako da moramo provjeriti da li je broj visecifren ili jednocifren
                            tempLine = ""
                            ExtraSpace = 0
                            ' Nozzle line. Example: "tot-x= 12 123456.4 L" gives EndIndex 5; the
                            ' four characters "= 12" yield nozzle "12" from Substring(2). The
                            ' rest, " 123456.4 L", has "L" at 10, so Substring(0, 9) is trimmed to
                            ' "123456.4" and padded to 12 characters.
                            EndIndex = line.IndexOf("=")
                            If EndIndex <> -1 Then
                                'citaj 4 karaktera nakon tog indexa
                                tempLine = line.Substring(EndIndex, 4)
                                tempLine = tempLine.Trim
                                ' A fragment shorter than three characters, such as "=" followed
                                ' only by spaces, carries no nozzle number; ExtraSpace 2 then
                                ' widens the padding and stops the total from being parsed.
                                If tempLine.Length < 3 Then
                                    ExtraSpace = 2
                                    'ovo je razmak prije totala, mora biti od 12 +2 iliu nakon 2 cifre (npr. " PISTOLj:1= 123456.4 L")
                                    pistolj = -1
                                    total = -1
                                Else
                                    Short.TryParse(tempLine.Substring(2), pistolj)
                                    'uzmi samo zadnje dvije cifre
                                End If
                                'dodaj na textarea line
                                textAreaLine = tempLine.Trim
                                'procitaj sada total litara/
                                tempLine = line.Substring(EndIndex + 4)
                                StartIndex = tempLine.IndexOf("L")
                                ' Cutting at StartIndex - 1 also drops the character just before
                                ' "L", normally the space separating the number from the unit.
                                tempLine = tempLine.Substring(0, StartIndex - 1)
                                tempLine = tempLine.Trim

                                ' Padding right-aligns the totals in the text block the form
                                ' displays; the two extra spaces line up lines that have no nozzle
                                ' number.
                                tempLine = tempLine.PadLeft(12 + ExtraSpace)

                                ' Parsed with the current culture directly; no dot swap is done on
                                ' this path.
                                If ExtraSpace = 0 Then Double.TryParse(tempLine, total)


                                textAreaLine = textAreaLine & tempLine & System.Environment.NewLine
                            End If
                        End If

                        Threading.Thread.Sleep(1)


                        ' Each "tot-" line produces one WRKCK record: either a pump header with
                        ' nozzle and total -1, or a nozzle line with its total under the last pump
                        ' number seen.
                        CallClient("Totali", PumpaBroj, pistolj, "", total, 0, 0, 0, 0, 0, "WRKCK" & textAreaLine)

                    Loop
                Catch
                Finally
                    ' Finally closes the file even when a malformed line throws; the empty Catch
                    ' ends reading quietly, and END at 285 is still sent.
                    If Not reader Is Nothing Then
                        reader.Close()
                        reader.Dispose()
                    End If
                End Try
                Threading.Thread.Sleep(1)
                CallClient("Totali", 0, 0, "", 0, 0, 0, 0, 0, 0, "END")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same set-up pattern as the dispenser watcher: an unnamed thread is named "Sonde", the
    ''' setting and the folder are checked, and INITP is sent only once fswSonde is raising events.
    ''' </summary>
    Friend Sub OsvjeziSonde()
        If Threading.Thread.CurrentThread.Name = Nothing Then Threading.Thread.CurrentThread.Name = "Sonde"
        If String.IsNullOrEmpty(GetKasa.PumpeSonde) Then
            CallClient(Threading.Thread.CurrentThread.Name, 0, 0, "", 0, 0, 0, 0, 0, 0, "ERROR:Nije definiran direktorij za prijem datoteka provjere sondi!")
            Exit Sub
        End If
        Try
            'provjeri da li postoji foldera sa ulaznim povratnim podacima
            dir_Provjere = New System.IO.DirectoryInfo(GetKasa.PumpeSonde)
            If dir_Provjere.Exists = False Then
                CallClient(Threading.Thread.CurrentThread.Name, 0, 0, "", 0, 0, 0, 0, 0, 0, "ERROR:Ne posoji definirani direktorij za prijem podataka o sondama!")
            Else
                Me.fswSonde = New System.IO.FileSystemWatcher
                Try
                    Me.fswSonde.Path = GetKasa.PumpeSonde
                    Me.fswSonde.Filter = "*.TXT"
                    Me.fswSonde.IncludeSubdirectories = False
                    Me.fswSonde.EnableRaisingEvents = True
                    CallClient(Threading.Thread.CurrentThread.Name, 0, 0, "", 0, 0, 0, 0, 0, 0, "INITP")
                Catch ex As Exception
                    CallClient(Threading.Thread.CurrentThread.Name, 0, 0, "", 0, 0, 0, 0, 0, 0, "ERROR:" & ex.Message)
                End Try
            End If
        Catch ex As Exception
            CallClient(Threading.Thread.CurrentThread.Name, 0, 0, "", 0, 0, 0, 0, 0, 0, "ERROR:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a watcher thread that has no name set, so the literal "Input" is passed to
    ''' CallClient. The first wait is a busy loop that keeps the CPU spinning for 500 ms instead of
    ''' sleeping.
    ''' </summary>
    Private Sub fswIn_Created(ByVal sender As Object, ByVal e As System.IO.FileSystemEventArgs) Handles fswIn.Created
        Dim EndTime As Date = Date.Now
        'PAZI: windows fileWatcher okida PRIJE nego je kompletno upisan red u fajlu razlog ovog rješenja!
        EndTime = EndTime.AddMilliseconds(500) 'ocekuj da bi red u fajlu vec trebao biti upisan u citav
        Do While Date.Now < EndTime 'vremenska pauza od 500 mSec da se zavrsi upis u fajl 
        Loop
        Dim retval As String = ""
        Dim tokeni() As String
        Dim sifraGoriva As String = ""
        Dim cntr As Integer = 0
        ' Every read, whether it throws or not, counts toward the 15 attempts and is followed by
        ' another 500 ms wait. After 15 reads that give nothing retval stays empty and the Else
        ' branch runs.
        Do While retval = ""
            'ako nije uspio pokusaj u nekoliko navrata pa nastavi
            Try
                ' A successful non-empty read still adds to the count and waits another 500 ms
                ' before the loop test ends the loop, so even a good file takes about one second
                ' to process.
                retval = System.IO.File.ReadAllText(e.FullPath)
                cntr = cntr + 1
                If cntr >= 15 Then Exit Do
                EndTime = Date.Now
                EndTime = EndTime.AddMilliseconds(500) 'ocekuj da bi red u fajlu vec trebao biti upisan u citav
                'PAZI: windows fileWatcher okida PRIJE nego je kompletno upisan red u fajlu razlog ovog rješenja!
                Do While Date.Now < EndTime 'vremenska pauza od 500 mSec da se zavrsi upis u fajl 
                Loop
            Catch ex As Exception
                ' The logged count is the number of reads made before this failure.
                ErrorLog("classPumpePOS", "fswIn_Created", cntr & "---" & ex.Message)
                cntr = cntr + 1
                If cntr >= 15 Then Exit Do
                Threading.Thread.Sleep(500)
            End Try
        Loop

        '##### PROČITAJ RAW PODATKE O TOČENOM GORIVU  #####
        If retval <> "" Then
            ' The whole file is split at once and is expected to read fuel
            ' code;litres;price;amount. A trailing line break stays in the last field, where the
            ' default parse settings accept trailing white space.
            tokeni = retval.Split(";")

            ' Content with any other field count produces no message at all, neither a record nor
            ' an error.
            If tokeni.GetLength(0) = 4 Then

                Dim litri As Decimal = 0
                Dim iznos As Decimal = 0
                Dim cijena As Decimal = 0
                ' CallClient passes these as dec1, dec2 and dec3, which land in the delegate's
                ' Kolicina, Cijena and Iznos.
                sifraGoriva = tokeni(0).ToString
                '##### FIX DECIMALNOG ZAREZA ############################################
                Dim poz As Integer
                Dim after As String
                Dim before As String
                If decimalniSeparator = "," Then

                    poz = tokeni(1).ToString.LastIndexOf(".")
                    If poz <> -1 Then
                        before = tokeni(1).ToString.Substring(0, poz)
                        after = tokeni(1).ToString.Substring(poz + 1)
                        Double.TryParse(before & decimalniSeparator & after, litri)
                    End If

                    poz = tokeni(2).ToString.LastIndexOf(".")
                    If poz <> -1 Then
                        before = tokeni(2).ToString.Substring(0, poz)
                        after = tokeni(2).ToString.Substring(poz + 1)
                        Double.TryParse(before & decimalniSeparator & after, cijena)
                    End If

                    poz = tokeni(3).ToString.LastIndexOf(".")
                    If poz <> -1 Then
                        before = tokeni(3).ToString.Substring(0, poz)
                        after = tokeni(3).ToString.Substring(poz + 1)
                        Double.TryParse(before & decimalniSeparator & after, iznos)
                    End If
                Else
                    Double.TryParse(tokeni(1).ToString, litri)
                    Double.TryParse(tokeni(2).ToString, cijena)
                    Double.TryParse(tokeni(3).ToString, iznos)
                End If
                Dim fn As String = e.Name

                fn = System.IO.Path.GetFileNameWithoutExtension(fn)
                'Format imena fajla "point_xx_y.txt
                'izbaci sve prije "_"
                fn = fn.Substring(fn.IndexOf("_") + 1)
                Dim Pumpa As Short
                Dim Pistolj As Short
                'uzmi brojeve pumpe i pistolja
                Short.TryParse(fn.Substring(0, 2), Pumpa)
                Short.TryParse(fn.Substring(3), Pistolj)

                ' The full path follows WORKP so that the form knows which file this sale came
                ' from.
                CallClient("Input", Pumpa, Pistolj, sifraGoriva, litri, cijena, iznos, 0, 0, 0, "WORKP" & e.FullPath)
            End If
        Else
            ' The file gave nothing in 15 reads: the form gets an error, not a sale.
            CallClient("Input", 0, 0, "", 0, 0, 0, 0, 0, 0, "ERROR:Nije pročitana datoteka točenja goriva " & e.FullPath)

        End If
    End Sub

    ''' <summary>
    ''' Takes the pump and nozzle numbers from the new name in the same way, for example
    ''' "point_12_3.dat" gives 12 and 3, and sends FREEP without reading any file content.
    ''' </summary>
    Private Sub fswIn_Renamed(ByVal sender As Object, ByVal e As System.IO.RenamedEventArgs) Handles fswIn.Renamed
        Dim fileName As String
        fileName = System.IO.Path.GetFileNameWithoutExtension(e.Name)
        'Format imena fajla "point_xx_y.dat
        'izbaci sve prije "_"
        fileName = fileName.Substring(fileName.IndexOf("_") + 1)
        'ostaje xx_y (xx je broj pumpe, y je broj pistolja
        Dim Pumpa As Short
        Dim Pistolj As Short
        'uzmi brojeve pumpe i pistolja
        Short.TryParse(fileName.Substring(0, 2), Pumpa)
        Short.TryParse(fileName.Substring(3), Pistolj)
        'dodaj u listu zauzetih pistolja
        CallClient("Input", Pumpa, Pistolj, "", 0, 0, 0, 0, 0, 0, "FREEP")
    End Sub

    ''' <summary>
    ''' Waits by busy loop, then reads the probe file line by line; each line is expected as
    ''' probe;fuel code;volume;TC volume;empty space;height;water;temperature.
    ''' </summary>
    Private Sub fswSonde_Created(ByVal sender As Object, ByVal e As System.IO.FileSystemEventArgs) Handles fswSonde.Created
        Dim EndTime As Date = Date.Now
        'PAZI: windows fileWatcher okida PRIJE nego je kompletno upisan red u fajlu razlog ovog rješenja!
        EndTime = EndTime.AddMilliseconds(500) 'ocekuj da bi red u fajlu vec trebao biti upisan u citav
        Do While Date.Now < EndTime 'vremenska pauza od 500 mSec da se zavrsi upis u fajl 
        Loop
        Dim line As String = ""
        Dim readerToday As New System.Text.StringBuilder
        Dim tokeni() As String
        Dim reader As System.IO.StreamReader = Nothing
        ' Only one attempt is made: if the open fails, the handler waits 250 ms and returns
        ' without sending END and without disposing the watcher.
        Do
            Try
                reader = New IO.StreamReader(e.FullPath)
            Catch ex As Exception
                Threading.Thread.Sleep(250)
            End Try
            If IsNothing(reader) Then
                Exit Sub
            Else
                Exit Do
            End If
        Loop
        While reader.Peek <> -1
            line = reader.ReadLine
            'UČITAJ TRENUTNE PODATKE Z PUMPU
            tokeni = line.Split(";")
            Dim Sonda As Short
            Dim Zapremina As Decimal = 0
            Dim TCZapremina As Decimal = 0
            Dim Prazno As Decimal = 0
            Dim Visina As Decimal = 0
            Dim Voda As Decimal = 0
            Dim Temperatura As Decimal = 0
            Dim separator As Integer
            Dim after As String
            Dim before As String
            Dim sifraGoriva As String = ""


            ' The first line with a field count other than eight ends reading for the rest of the
            ' file.
            If tokeni.GetLength(0) = 8 Then
                Sonda = tokeni(0).ToString
                sifraGoriva = tokeni(1).ToString
                If decimalniSeparator = "," Then
                    separator = tokeni(2).ToString.LastIndexOf(".")
                    If separator <> -1 Then
                        before = tokeni(2).ToString.Substring(0, separator)
                        after = tokeni(2).ToString.Substring(separator + 1)
                        Double.TryParse(before & decimalniSeparator & after, Zapremina)
                    End If

                    separator = tokeni(3).ToString.LastIndexOf(".")
                    If separator <> -1 Then
                        before = tokeni(3).ToString.Substring(0, separator)
                        after = tokeni(3).ToString.Substring(separator + 1)
                        Double.TryParse(before & decimalniSeparator & after, TCZapremina)
                    End If

                    separator = tokeni(4).ToString.LastIndexOf(".")
                    If separator <> -1 Then
                        before = tokeni(4).ToString.Substring(0, separator)
                        after = tokeni(4).ToString.Substring(separator + 1)
                        Double.TryParse(before & decimalniSeparator & after, Prazno)
                    End If

                    separator = tokeni(5).ToString.LastIndexOf(".")
                    If separator <> -1 Then
                        before = tokeni(5).ToString.Substring(0, separator)
                        after = tokeni(5).ToString.Substring(separator + 1)
                        Double.TryParse(before & decimalniSeparator & after, Visina)
                    End If
                    separator = tokeni(6).ToString.LastIndexOf(".")
                    If separator <> -1 Then
                        before = tokeni(6).ToString.Substring(0, separator)
                        after = tokeni(6).ToString.Substring(separator + 1)
                        Double.TryParse(before & decimalniSeparator & after, Voda)
                    End If
                    separator = tokeni(7).ToString.LastIndexOf(".")
                    If separator <> -1 Then
                        before = tokeni(7).ToString.Substring(0, separator)
                        after = tokeni(7).ToString.Substring(separator + 1)
                        Double.TryParse(before & decimalniSeparator & after, Temperatura)
                    End If
                Else
                    Double.TryParse(tokeni(2).ToString, Zapremina)
                    Double.TryParse(tokeni(3).ToString, TCZapremina)
                    Double.TryParse(tokeni(4).ToString, Prazno)
                    Double.TryParse(tokeni(5).ToString, Visina)
                    Double.TryParse(tokeni(6).ToString, Voda)
                    Double.TryParse(tokeni(7).ToString, Temperatura)
                End If

                ' The Sonde delegate receives short1 and dec1 to dec6; the 0 passed as short2 is
                ' dropped.
                CallClient("Sonde", Sonda, 0, sifraGoriva, Zapremina, TCZapremina, Prazno, Visina, Voda, Temperatura, "WORKP" & line)
            Else
                Exit While
            End If
        End While
        If Not reader Is Nothing Then
            reader.Close()
            reader.Dispose()
        End If
        ' Disposing the watcher here means later probe files go unseen until OsvjeziSonde is
        ' called again and arms a new one.
        fswSonde.Dispose()
        CallClient("Sonde", 0, 0, "", 0, 0, 0, 0, 0, 0, "END")
    End Sub

End Class
