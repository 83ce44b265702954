Imports System.IO
Imports System.Xml

''' <summary>
''' Tring fiscal printers are driven through the Tring server on Server:Port. Each command method
''' builds the XML request (a TringZahtjev element whose Komanda names the command) and returns it
''' as a stream; PosaljiServeru posts it to the server and reads its answer into VrstaOdgovora,
''' Odgovor and NoviBF. The answer to osnovneinformacije also sets gTRINGSign, the firmware
''' signature by which the callers choose between the ...20 and ...30 duplicate commands.
''' </summary>
Public Class classTringXML
    Implements IDisposable

    Private _Server As String = ""
    Private _Port As Integer

    Private _VrstaOdgovora As String = ""
    Private _Odgovor As String = ""
    Private _NoviBF As Integer

    Sub New(ByVal Server As String, ByVal Port As Integer)
        _Server = Server
        _Port = Port
    End Sub

    ''' <summary>
    ''' The kind of the last answer: "OK" when the printer did what it was asked, otherwise the
    ''' server's error kind. Empty until an answer arrives.
    ''' </summary>
    ReadOnly Property VrstaOdgovora() As String
        Get
            Return _VrstaOdgovora
        End Get
    End Property

    ''' <summary>
    ''' The text of the last answer, for an error its description.
    ''' </summary>
    ReadOnly Property Odgovor() As String
        Get
            Return _Odgovor
        End Get
    End Property

    ''' <summary>
    ''' The number of the fiscal receipt the last answer reports, 0 when it reports none.
    ''' </summary>
    ReadOnly Property NoviBF() As Integer
        Get
            Return _NoviBF
        End Get
    End Property

#Region "Komande"
    Friend Function Inicijalizacija() As Stream
        Return Zahtjev("Inicijalizacija")
    End Function

    ''' <summary>
    ''' The initialisation of older servers, tried when Inicijalizacija fails.
    ''' </summary>
    Friend Function Inicijalizacija2() As Stream
        Return Zahtjev("Inicijalizacija2")
    End Function

    Friend Function osnovneinformacije() As Stream
        Return Zahtjev("OsnovneInformacije")
    End Function

    Friend Function stampatipresjekstanja() As Stream
        Return Zahtjev("StampatiPresjekStanja")
    End Function

    Friend Function stampatidnevniizvjestaj() As Stream
        Return Zahtjev("StampatiDnevniIzvjestaj")
    End Function

    ''' <summary>
    ''' Periodic report between two days; the dates go as dd.MM.yyyy.
    ''' </summary>
    Friend Function stampatiperiodicniizvjestaj(ByVal OdDatuma As Date, ByVal DoDatuma As Date) As Stream
        Return Zahtjev("StampatiPeriodicniIzvjestaj", "OdDatuma", OdDatuma.ToString("dd.MM.yyyy"), "DoDatuma", DoDatuma.ToString("dd.MM.yyyy"))
    End Function

    ''' <summary>
    ''' A non-fiscal document, one Linija per line of the text.
    ''' </summary>
    Friend Function stampatinefiskalnidokument(ByVal Tekst As String) As Stream
        Dim ms As New MemoryStream
        Dim xwriter As XmlTextWriter = OtvoriZahtjev(ms, "StampatiNefiskalniDokument")
        For Each red As String In NullToPrazno(Tekst).Replace(vbCrLf, vbLf).Split(CChar(vbLf))
            xwriter.WriteElementString("Linija", XYFisk(red, False))
        Next
        Return ZatvoriZahtjev(xwriter, ms)
    End Function

    Friend Function unosnovca(ByVal Iznos As Decimal) As Stream
        Return Zahtjev("UnosNovca", "Iznos", Broj(Iznos, 2))
    End Function

    Friend Function povratnovca(ByVal Iznos As Decimal) As Stream
        Return Zahtjev("PovratNovca", "Iznos", Broj(Iznos, 2))
    End Function

    ''' <summary>
    ''' Duplicate of the last fiscal receipt, for firmware that takes no number.
    ''' </summary>
    Friend Function stampatiduplikatfiskalnogracuna20() As Stream
        Return Zahtjev("StampatiDuplikatFiskalnogRacuna")
    End Function

    Friend Function StampatiDuplikatFiskalnogRacuna30(ByVal BrojRacuna As String) As Stream
        Return Zahtjev("StampatiDuplikatFiskalnogRacuna", "BrojRacuna", BrojRacuna)
    End Function

    Friend Function StampatiDuplikatReklamiranogRacuna30(ByVal BrojRacuna As String) As Stream
        Return Zahtjev("StampatiDuplikatReklamiranogRacuna", "BrojRacuna", BrojRacuna)
    End Function

    Friend Function StampatiDuplikatDnevnogIzvjestaja30(ByVal BrojIzvjestaja As String) As Stream
        Return Zahtjev("StampatiDuplikatDnevnogIzvjestaja", "BrojIzvjestaja", BrojIzvjestaja)
    End Function

    ''' <summary>
    ''' Breaks off the receipt the printer holds open.
    ''' </summary>
    Friend Function prekiniracun() As Stream
        Return Zahtjev("PrekiniRacun")
    End Function

    ''' <summary>
    ''' Drops the request the server still holds, so the next one is taken.
    ''' </summary>
    Friend Function resetzahtjevanaserveru() As Stream
        Return Zahtjev("ResetZahtjevaNaServeru")
    End Function

    ''' <summary>
    ''' The receipt of an invoice, wholesale (VS other than 2) or retail (VS = 2). A non-empty RF
    ''' makes it a refund of that receipt. The wholesale buyer must have a name, or strErr says so
    ''' and Nothing is returned.
    ''' </summary>
    Friend Function PrintRacun(ByVal FazID As Integer, ByVal BF As String, ByVal RF As String, ByVal Partner As String, ByVal DTStavke As DataTable, ByVal dtNP As DataTable, ByVal VS As Short, ByVal BrojRacuna As String, ByRef strErr As String) As Stream
        Dim kupac As classPartneri = Nothing
        If VS <> 2 Then
            kupac = New classPartneri(Partner)
            If kupac.Naziv = "" Then
                kupac.Dispose()
                strErr = "Ne postoji kupac u veleprodaji !"
                Return Nothing
            End If
        End If

        Dim ms As New MemoryStream
        Dim xwriter As XmlTextWriter
        If String.IsNullOrEmpty(RF) Then
            xwriter = OtvoriZahtjev(ms, "StampatiFiskalniRacun")
        Else
            xwriter = OtvoriZahtjev(ms, "StampatiReklamiraniRacun")
            xwriter.WriteElementString("BrojReklamiranogRacuna", RF)
        End If
        xwriter.WriteElementString("BrojRacuna", OcistiNazivZaFiskalne2(BrojRacuna))

        If kupac IsNot Nothing Then
            xwriter.WriteStartElement("Kupac")
            xwriter.WriteElementString("IDBroj", kupac.JIB)
            xwriter.WriteElementString("Naziv", XYFisk(YXFisk(kupac.Naziv, 32), False))
            xwriter.WriteElementString("Adresa", XYFisk(YXFisk(kupac.Ulica, 32), False))
            xwriter.WriteElementString("Grad", NullToPrazno(kupac.Zip) & " " & XYFisk(NullToPrazno(kupac.GradIme), False))
            xwriter.WriteEndElement()
            kupac.Dispose()
        End If

        xwriter.WriteStartElement("Stavke")
        For Each drS As DataRow In DTStavke.Rows
            xwriter.WriteStartElement("Stavka")
            xwriter.WriteElementString("Sifra", NullToPrazno(drS("RMS_SIFRA")))
            xwriter.WriteElementString("Naziv", YXFisk(XYFisk(drS("ART_NAZIV"), False), 32))
            If VS <> 2 Then
                xwriter.WriteElementString("Cijena", Broj(drS("RMS_VPC"), 2))
            Else
                ' Retail derives the unit price from the line total over the quantity.
                xwriter.WriteElementString("Cijena", Broj(drS("RMS_IZLAZMPV") / drS("RMS_IZLAZ"), 2))
            End If
            xwriter.WriteElementString("Kolicina", Broj(drS("RMS_IZLAZ"), 3))
            xwriter.WriteElementString("Stopa", NamjestiTarifuNSC_Peldetix(drS("RMS_TARIFA")))
            If VS <> 2 Then
                xwriter.WriteElementString("Rabat", Broj(NullToNula(drS("RMS_POPUSTPOS")), 2))
            End If
            xwriter.WriteEndElement()
        Next
        xwriter.WriteEndElement() 'Stavke

        ' A refund is paid back in cash in full, as is a receipt without payments. A transfer of
        ' zero is paid with the receipt total.
        Dim ukupno As Decimal = PreracunUplateVirman(DTStavke)
        xwriter.WriteStartElement("VrstePlacanja")
        If Not String.IsNullOrEmpty(RF) OrElse dtNP Is Nothing OrElse dtNP.Rows.Count = 0 Then
            Placanje(xwriter, 0, ukupno)
        Else
            For Each drNP As DataRow In dtNP.Rows
                Dim uplata As Decimal = NullToNula(drNP("UPLATA"))
                If drNP("TIP") = 3 AndAlso uplata = 0 Then uplata = ukupno
                Placanje(xwriter, CShort(drNP("TIP")), uplata)
            Next
        End If
        xwriter.WriteEndElement() 'VrstePlacanja

        Return ZatvoriZahtjev(xwriter, ms)
    End Function
#End Region

    ''' <summary>
    ''' Posts the request to the Tring server and reads its answer. strErr is set when the server
    ''' cannot be reached or its answer cannot be read; what the printer answered is in
    ''' VrstaOdgovora and Odgovor. A request of Nothing sends nothing.
    ''' </summary>
    Friend Sub PosaljiServeru(ByVal Zahtjev As Stream, ByRef strErr As String)
        _VrstaOdgovora = ""
        _Odgovor = ""
        _NoviBF = 0
        If Zahtjev Is Nothing Then Exit Sub
        Try
            Zahtjev.Position = 0
            Dim request As Net.HttpWebRequest = CType(Net.WebRequest.Create("http://" & _Server & ":" & _Port & "/"), Net.HttpWebRequest)
            request.Method = "POST"
            request.ContentType = "text/xml; charset=utf-8"
            request.ContentLength = Zahtjev.Length
            Using rs As Stream = request.GetRequestStream()
                Zahtjev.CopyTo(rs)
            End Using
            Dim odgovorXML As New XmlDocument
            Using response As Net.WebResponse = request.GetResponse()
                Using rs As Stream = response.GetResponseStream()
                    odgovorXML.Load(rs)
                End Using
            End Using
            _VrstaOdgovora = Element(odgovorXML, "VrstaOdgovora")
            _Odgovor = Element(odgovorXML, "Odgovor")
            Integer.TryParse(Element(odgovorXML, "BrojFiskalnogRacuna"), _NoviBF)
            Dim potpis As String = Element(odgovorXML, "Potpis")
            If potpis <> "" Then gTRINGSign = potpis
        Catch ex As Exception
            strErr = ex.Message
        End Try
    End Sub

    Private Function Element(ByVal Dokument As XmlDocument, ByVal Ime As String) As String
        Dim cvor As XmlNode = Dokument.SelectSingleNode("//" & Ime)
        If cvor Is Nothing Then Return ""
        Return cvor.InnerText.Trim
    End Function

    Private Sub Placanje(ByVal xwriter As XmlTextWriter, ByVal Tip As Short, ByVal Iznos As Decimal)
        xwriter.WriteStartElement("VrstaPlacanja")
        xwriter.WriteElementString("Tip", Tip.ToString)
        xwriter.WriteElementString("Iznos", Broj(Iznos, 2))
        xwriter.WriteEndElement()
    End Sub

    ''' <summary>
    ''' A request with only its command and the given element pairs (name, value, name, value ...).
    ''' </summary>
    Private Function Zahtjev(ByVal Komanda As String, ByVal ParamArray Elementi As String()) As Stream
        Dim ms As New MemoryStream
        Dim xwriter As XmlTextWriter = OtvoriZahtjev(ms, Komanda)
        For i As Integer = 0 To Elementi.Length - 2 Step 2
            xwriter.WriteElementString(Elementi(i), Elementi(i + 1))
        Next
        Return ZatvoriZahtjev(xwriter, ms)
    End Function

    Private Function OtvoriZahtjev(ByVal ms As MemoryStream, ByVal Komanda As String) As XmlTextWriter
        Dim xwriter As New XmlTextWriter(ms, New System.Text.UTF8Encoding(False))
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()
        xwriter.WriteStartElement("TringZahtjev")
        xwriter.WriteAttributeString("Komanda", Komanda)
        Return xwriter
    End Function

    ''' <summary>
    ''' Ends the request and gives the stream back at its start; the writer is flushed but not
    ''' closed, so the stream stays open for PosaljiServeru.
    ''' </summary>
    Private Function ZatvoriZahtjev(ByVal xwriter As XmlTextWriter, ByVal ms As MemoryStream) As Stream
        xwriter.WriteEndElement() 'TringZahtjev
        xwriter.WriteEndDocument()
        xwriter.Flush()
        ms.Position = 0
        Return ms
    End Function

    ''' <summary>
    ''' An unsigned amount in invariant form (a dot, the given number of decimals).
    ''' </summary>
    Private Function Broj(ByVal Iznos As Object, ByVal Decimala As Integer) As String
        Return Math.Abs(FMDec(CDec(NullToNula(Iznos)), Decimala)).ToString("F" & Decimala, Globalization.CultureInfo.InvariantCulture)
    End Function

#Region "IDisposable Support"
    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
