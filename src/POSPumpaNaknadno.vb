' Lists fuel-dispense files from the pump input folder so one can be passed on for printing, or
' sends a request file and shows the replies to it. On load, the folder is the kasa's PumpeIN with
' OLD\ or OPT\ appended, depending on myPozivalac. In OLD mode, the IGST files are parsed into a
' DataTable that is bound to GCC. Snimi then hands the focused row's hour, minute, path, fuel code
' and litres to the printing callback and closes the form. In the other mode, a timestamped
' request is written and a FileSystemWatcher shows each changed OPTI file in LabelControl1 until
' the form closes.
Imports DevExpress.XtraEditors
Imports System.ServiceModel
Imports System.Threading
Imports DevExpress.Data
Imports System.Globalization
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid

Public Class POSPumpaNaknadno
    ''' <summary>
    ''' "OLD" selects the file-list mode; any other value, including Nothing, selects the OPT
    ''' request mode.
    ''' </summary>
    Friend myPozivalac As String
    ''' <summary>
    ''' Read once when the form is created; when it is a comma, a dot in the litre field is
    ''' rewritten before parsing.
    ''' </summary>
    Dim decimalniSeparator As String = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
    Dim myArtikalStruktura As ArtikalStruktura
    ''' <summary>
    ''' Only created in OPT mode; WithEvents lets Fsw_Changed attach as soon as it is assigned.
    ''' </summary>
    Dim WithEvents Fsw As FileSystemWatcher
    ''' <summary>
    ''' btnSnimi invokes this delegate; if it was never set, Snimi does nothing.
    ''' </summary>
    Public WriteOnly Property SetPumpeCallback() As SetPumpeNaknadnoPrintanje
        Set(ByVal value As SetPumpeNaknadnoPrintanje)
            _SetNaknadnoPrintanjeCallback = value
        End Set
    End Property
    Public WriteOnly Property SetKarticnoCallback() As ExcelDelegat
        Set(ByVal value As ExcelDelegat)
            _SetKarticnoCallback = value
        End Set
    End Property
    Dim _SetNaknadnoPrintanjeCallback As SetPumpeNaknadnoPrintanje
    Dim _SetKarticnoCallback As ExcelDelegat
    Private Sub POSPumpaNaknadno_Load(sender As Object, e As EventArgs) Handles Me.Load
        Resursi()
        Dim PumpeIN As String
        PumpeIN = GetKasa().PumpeIN
        ' Checks for a trailing separator so exactly one backslash is added: both "C:\Pumpe" and
        ' "C:\Pumpe\" become "C:\Pumpe\OLD\".
        If PumpeIN.EndsWith("\") Then
            If myPozivalac = "OLD" Then
                PumpeIN = PumpeIN & "OLD\"
            Else
                PumpeIN = PumpeIN & "OPT\"
            End If
        Else
            If myPozivalac = "OLD" Then
                PumpeIN = PumpeIN & "\OLD\"
            Else
                PumpeIN = PumpeIN & "\OPT\"
            End If
        End If
        If String.IsNullOrWhiteSpace(PumpeIN) Then
            WarningMessage("Nije definiran direktorij za prijem datoteka točenja goriva!")
            Exit Sub
        End If
        ' If the folder is missing, a warning is shown and the form stays open but empty.
        Dim di As New DirectoryInfo(PumpeIN)
        If Not di.Exists Then
            WarningMessage("Nije definiran direktorij za prijem datoteka točenja goriva!")
            Exit Sub
        End If
        If myPozivalac = "OLD" Then
            ProcesirajFajlove(PumpeIN)
        Else
            PokreniProcesZaKartice(PumpeIN)
        End If

    End Sub
    Private Sub Resursi()
        btnIzlaz.Text = LR(15, 0)
        btnSnimi.Text = LR(2224, 0)
    End Sub
    ''' <summary>
    ''' Writes a request file named OPT_ddMMyy.txt that contains the ddMMyyHHmm timestamp, a
    ''' semicolon and the transaction from dajZadnjuTransakcijuOPT, then starts watching the same
    ''' folder for OPTI_*.txt replies.
    ''' </summary>
    Private Sub PokreniProcesZaKartice(put As String)
        Dim BrojVozila As String
        BrojVozila = 4

        Dim tren As String
        ' The time is stored as a culture-formatted string and parsed back by Convert.ToDateTime,
        ' so both steps use the current culture.
        tren = Date.Now
        Dim mask As String = "ddMMyyHHmm"
        Dim mask2 As String = "ddMMyy"

        Dim cc As String
        cc = Convert.ToDateTime(tren).ToString(mask)

        Dim cc2 As String
        cc2 = Convert.ToDateTime(tren).ToString(mask2)

        Dim tran As String
        tran = dajZadnjuTransakcijuOPT()
        Dim ss As String
        ss = cc & ";" & tran

        ' The file name carries only the day, so a second run on the same day overwrites the
        ' earlier request.
        File.WriteAllText(put & "OPT_" & cc2 & ".txt", ss)
        Fsw = New System.IO.FileSystemWatcher
        Try
            Fsw.Path = put
            Fsw.Filter = "OPTI_*.txt"
            Fsw.IncludeSubdirectories = False
            ' With no SynchronizingObject, Changed events arrive on a thread-pool thread, not on
            ' the UI thread.
            Fsw.EnableRaisingEvents = True
        Catch ex As Exception
            ErrorMessage(ex.Message)
        End Try

    End Sub
    Private Function dajZadnjuTransakcijuOPT() As String

        Return "656456"
    End Function
    Private Sub ZapisiZadnjuTransakcijuOPT(tran As String)


    End Sub
    ''' <summary>
    ''' Each IGST_*.TXT must hold exactly four semicolon-separated fields: field 0 is the fuel code
    ''' and field 1 is the litres. A file is skipped when it is blank, has another field count, or
    ''' its code gives an article with an empty NazivZaLablu.
    ''' </summary>
    Private Sub ProcesirajFajlove(put As String)
        Dim di As New DirectoryInfo(put)
        Dim breojFajlova As String
        breojFajlova = "IGST_*.TXT"
        Dim fiPic() As FileInfo = di.GetFiles(breojFajlova)
        Dim fi As FileInfo = Nothing
        Dim fajlSadrzaj As String = ""
        Dim arrSadrzaj() As String
        Dim litara As Decimal
        litara = 0
        Dim sifraGoriva As String = ""
        Dim l As String
        Dim lokacijaTocke As Integer

        Dim DT As New DataTable("Fajlovi")
        DT.Columns.Add("Datoteka", GetType(String))
        DT.Columns.Add("Gorivo", GetType(String))
        DT.Columns.Add("Litara", GetType(Decimal))
        DT.Columns.Add("SifraGoriva", GetType(String))
        Dim DR As DataRow

        For Each fi In fiPic
            Dim filename As String = fi.FullName
            fajlSadrzaj = File.ReadAllText(fi.FullName)
            If Not String.IsNullOrWhiteSpace(fajlSadrzaj) Then
                arrSadrzaj = fajlSadrzaj.Split(CType(";", Char))
                If arrSadrzaj.GetLength(0) = 4 Then
                    sifraGoriva = arrSadrzaj(0).ToString()
                    ' Example with a comma culture: "12.34" splits at its last dot into "12" and
                    ' "34", which rejoin as "12,34" and parse as 12.34. An unparseable value makes
                    ' TryParse return 0.
                    If decimalniSeparator = "," Then
                        lokacijaTocke = arrSadrzaj(1).ToString().LastIndexOf(".")
                        If lokacijaTocke <> -1 Then
                            Dim cjelobroj As String
                            cjelobroj = arrSadrzaj(1).ToString().Substring(0, lokacijaTocke)
                            Dim decimaliPart As String
                            decimaliPart = arrSadrzaj(1).ToString().Substring(lokacijaTocke + 1)
                            l = cjelobroj & decimalniSeparator & decimaliPart
                            Double.TryParse(l, litara)
                        Else
                            l = arrSadrzaj(1).ToString
                            Double.TryParse(l, litara)
                        End If
                    Else
                        l = arrSadrzaj(1).ToString
                        Double.TryParse(l, litara)
                    End If
                    filename = System.IO.Path.GetFileName(fi.FullName)
                    ' The fuel code is looked up in the kasa's Skladiste; the row shows the
                    ' article's Naziv and Sifra rather than the raw file code.
                    myArtikalStruktura = GetArtikalNameEx(sifraGoriva, GetKasa().Skladiste, True)
                    If Not String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
                        DR = DT.NewRow()
                        DR("Datoteka") = filename
                        DR("Gorivo") = myArtikalStruktura.Naziv
                        DR("Litara") = FMDec(litara, 2)
                        DR("SifraGoriva") = myArtikalStruktura.Sifra
                        DT.Rows.Add(DR)
                    End If
                End If
            End If

        Next
        GCC.DataSource = DT
    End Sub
    ''' <summary>
    ''' Stops and disposes the watcher so no events try to touch the label after the form is gone.
    ''' </summary>
    Private Sub POSPumpaNaknadno_FormClosed(sender As Object, e As EventArgs) Handles Me.FormClosed
        If Fsw IsNot Nothing Then
            Fsw.EnableRaisingEvents = False
            Fsw.Dispose()
        End If
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub
    ''' <summary>
    ''' Acts only when the grid has rows, a row is focused and the callback is set. The path is
    ''' always rebuilt under the OLD folder from the stored file name.
    ''' </summary>
    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If GView.RowCount > 0 Then
            With GView
                If .FocusedRowHandle <> Integer.MinValue Then
                    If Not _SetNaknadnoPrintanjeCallback Is Nothing Then
                        Dim ImeDatoteke As String
                        Dim PumpeIN As String
                        PumpeIN = GetKasa().PumpeIN
                        If PumpeIN.EndsWith("\") Then
                            PumpeIN = PumpeIN & "OLD\"
                        Else
                            PumpeIN = PumpeIN & "\OLD\"
                        End If
                        Dim sat As String = ""
                        Dim minuta As String = ""
                        Dim sifraGoriva As String = ""
                        Dim litara As Decimal
                        litara = 0
                        ImeDatoteke = .GetFocusedRowCellValue(colDatoteka).ToString()
                        sifraGoriva = .GetFocusedRowCellValue(colSifraGoriva).ToString()
                        ' The grid value goes through text and CDec under the current culture,
                        ' then is rounded to 2 decimals.
                        litara = FMDec(CDec(.GetFocusedRowCellValue(colLitara).ToString), 2)

                        Dim fajl As String = PumpeIN & ImeDatoteke
                        ' Takes the text after the first underscore: for "IGST_1432....TXT" the
                        ' remainder starts "1432", giving sat "14" and minuta "32".
                        ImeDatoteke = ImeDatoteke.Substring(ImeDatoteke.IndexOf("_") + 1)
                        sat = ImeDatoteke.Substring(0, 2)
                        minuta = ImeDatoteke.Substring(2, 2)
                        _SetNaknadnoPrintanjeCallback.Invoke(sat, minuta, fajl, sifraGoriva, litara)
                        Me.Close()
                    End If
                End If
            End With
        End If


    End Sub

    ''' <summary>
    ''' Busy-waits about 300 ms so the writer can finish, then reads the whole file; an IOException,
    ''' such as a still-locked file, drops this event silently.
    ''' </summary>
    Private Sub Fsw_Changed(sender As Object, e As FileSystemEventArgs) Handles Fsw.Changed
        Dim t As DateTime
        t = DateTime.Now
        t = t.AddMilliseconds(300)
        Do
            Thread.Sleep(1)
        Loop While DateTime.Now <= t
        Dim fajlSader As String = ""

        Try
            Using sr As New StreamReader(e.FullPath, True)
                Do
                Loop While fajlSader = sr.ReadLine() AndAlso Not sr.EndOfStream
            End Using
            fajlSader = File.ReadAllText(e.FullPath)
        Catch ex As IOException
            Exit Sub
        End Try

        ' Watcher events come off the UI thread, so the label text is marshalled through Invoke
        ' using UpisiLablu.
        If LabelControl1.InvokeRequired Then
            Dim d As New UpdateLabeleDelegat(AddressOf UpisiLablu)
            LabelControl1.Invoke(d, New Object() {"Changed  " & vbNewLine & fajlSader})
        End If

    End Sub
    Private Sub UpisiLablu(text As String)
        LabelControl1.Text = text
    End Sub
    Private Delegate Sub UpdateLabeleDelegat(ByVal tekst As String)

    Private Sub dajDataSource(xDT As DataTable)
    End Sub
End Class
