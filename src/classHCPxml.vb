Imports System.Xml

''' <summary>
''' Peldetix Tremol HCP fiscal printers take XML files in their out folder. A receipt goes to
''' rcp_300001.xml; the printer answers with rcp_300001.ok in the in folder, after which the
''' program asks for the bill state (Bill_State) and confirms the reply (CMD_OK), and the printer
''' writes bill_state.xml with RECEIPT_NUMBER or REFOUND_RECEIPT_NUMBER (read by TouchPOSForm and
''' FakturePrintForm). Every other command is one file cmd_NAME.xml with a COMMAND element.
''' The constructor with a command runs that command at once (X, Z, TEST, CASH_IN, CASH_OUT,
''' DuplikatRacuna, DuplikatReklamiranogRacuna). Files have fixed names, so calls must not overlap.
''' </summary>
Public Class classHCPxml
    Implements IDisposable

    Private _XMLPath As String = ""

    Private Const FAJL_RACUN As String = "rcp_300001.xml"

    ''' <summary>
    ''' XMLPath is the printer's out folder and must end with a separator.
    ''' </summary>
    Sub New(ByVal XMLPath As String)
        _XMLPath = XMLPath
    End Sub

    ''' <summary>
    ''' Runs Komanda at once: X or Z prints that report, TEST the printer's test print, CASH_IN and
    ''' CASH_OUT put the amount Vrijednost into or out of the drawer, DuplikatRacuna and
    ''' DuplikatReklamiranogRacuna print a duplicate of receipt number Vrijednost. Any other command
    ''' is sent as it is, with Vrijednost when there is one.
    ''' </summary>
    Sub New(ByVal Komanda As String, ByVal Vrijednost As Object, ByVal XMLPath As String)
        _XMLPath = XMLPath
        Select Case Komanda
            Case "X"
                PosaljiKomandu("REPORT", "TYPE", "X")
            Case "Z"
                PosaljiKomandu("REPORT", "TYPE", "Z")
            Case "TEST"
                PosaljiKomandu("TEST")
            Case "CASH_IN", "CASH_OUT"
                PosaljiKomandu(Komanda, "AMOUNT", Iznos(Vrijednost, 2))
            Case "DuplikatRacuna"
                PosaljiKomandu("DUPLICATE", "TYPE", "RECEIPT", "NUMBER", NullToPrazno(Vrijednost))
            Case "DuplikatReklamiranogRacuna"
                PosaljiKomandu("DUPLICATE", "TYPE", "REFUND", "NUMBER", NullToPrazno(Vrijednost))
            Case Else
                If Vrijednost Is Nothing Then
                    PosaljiKomandu(Komanda)
                Else
                    PosaljiKomandu(Komanda, "VALUE", NullToPrazno(Vrijednost))
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Asks the printer to write bill_state.xml for the receipt it has just printed.
    ''' </summary>
    Friend Sub Bill_State()
        PosaljiKomandu("BILL_STATE")
    End Sub

    ''' <summary>
    ''' Confirms that the printer's reply to the receipt has been received.
    ''' </summary>
    Friend Sub CMD_OK()
        PosaljiKomandu("OK")
    End Sub

    ''' <summary>
    ''' Prints Tekst as a non-fiscal document, one LINE per line of the text.
    ''' </summary>
    Friend Sub NefiskalniTekst(ByVal Tekst As String)
        Dim xwriter As XmlTextWriter = OtvoriKomandu("NONFISCAL")
        For Each red As String In NullToPrazno(Tekst).Replace(vbCrLf, vbLf).Split(CChar(vbLf))
            xwriter.WriteStartElement("LINE")
            xwriter.WriteAttributeString("TEXT", XYFisk(red, False))
            xwriter.WriteEndElement()
        Next
        ZatvoriKomandu(xwriter)
    End Sub

    ''' <summary>
    ''' Periodic report between two dates, both given as ddMMyy.
    ''' </summary>
    Friend Sub PeriodicniIzvjestaj(ByVal OdDatuma As String, ByVal DoDatuma As String)
        PosaljiKomandu("REPORT", "TYPE", "PERIOD", "FROM", OdDatuma, "TO", DoDatuma)
    End Sub

    ''' <summary>
    ''' Writes the receipt of an invoice, wholesale (VS other than 2) or retail (VS = 2), to
    ''' rcp_300001.xml. A non-empty RF makes it a refund of that receipt. The wholesale buyer must
    ''' have a name, or sMessage says so and nothing is written.
    ''' </summary>
    Friend Sub PrintRacun(ByVal FazID As Integer, ByVal BF As String, ByVal RF As String, ByVal Partner As String, ByVal DTStavke As DataTable, ByVal dtNP As DataTable, ByVal VS As Short, ByVal BrojRacuna As String, ByRef sMessage As String)
        Dim kupac As classPartneri = Nothing
        If VS <> 2 Then
            kupac = New classPartneri(Partner)
            If kupac.Naziv = "" Then
                kupac.Dispose()
                sMessage = "Ne postoji kupac u veleprodaji !"
                Exit Sub
            End If
        End If

        Dim xwriter As New XmlTextWriter(_XMLPath & FAJL_RACUN, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()
        xwriter.WriteStartElement("RECEIPT")
        xwriter.WriteAttributeString("NUMBER", OcistiNazivZaFiskalne2(BrojRacuna))
        If Not String.IsNullOrEmpty(RF) Then xwriter.WriteAttributeString("REFUND_RECEIPT", RF)

        If kupac IsNot Nothing Then
            xwriter.WriteStartElement("CUSTOMER")
            xwriter.WriteAttributeString("ID", kupac.JIB)
            xwriter.WriteAttributeString("NAME", XYFisk(YXFisk(kupac.Naziv, 32), False))
            xwriter.WriteAttributeString("ADDRESS", XYFisk(YXFisk(kupac.Ulica, 32), False))
            xwriter.WriteAttributeString("CITY", NullToPrazno(kupac.Zip) & " " & XYFisk(NullToPrazno(kupac.GradIme), False))
            xwriter.WriteEndElement()
            kupac.Dispose()
        End If

        For Each drS As DataRow In DTStavke.Rows
            xwriter.WriteStartElement("ITEM")
            xwriter.WriteAttributeString("NAME", YXFisk(XYFisk(drS("RMS_SIFRA") & " " & drS("ART_NAZIV"), False), 32))
            If VS <> 2 Then
                xwriter.WriteAttributeString("PRICE", Iznos(drS("RMS_VPC"), 2))
            Else
                ' Retail derives the unit price from the line total over the quantity.
                xwriter.WriteAttributeString("PRICE", Iznos(drS("RMS_IZLAZMPV") / drS("RMS_IZLAZ"), 2))
            End If
            xwriter.WriteAttributeString("QUANTITY", Iznos(drS("RMS_IZLAZ"), 3))
            xwriter.WriteAttributeString("VAT", NamjestiTarifuNSC_Peldetix(drS("RMS_TARIFA")))
            If VS <> 2 AndAlso NullToNula(drS("RMS_POPUSTPOS")) <> 0 Then
                xwriter.WriteAttributeString("DISCOUNT", Iznos(drS("RMS_POPUSTPOS"), 2))
            End If
            xwriter.WriteEndElement()
        Next

        ' A refund is paid back in cash in full, as is a receipt without payments. A transfer of
        ' zero is paid with the receipt total.
        Dim ukupno As Decimal = PreracunUplateVirman(DTStavke)
        If Not String.IsNullOrEmpty(RF) OrElse dtNP Is Nothing OrElse dtNP.Rows.Count = 0 Then
            xwriter.WriteStartElement("PAYMENT")
            xwriter.WriteAttributeString("TYPE", "0")
            xwriter.WriteAttributeString("AMOUNT", Iznos(ukupno, 2))
            xwriter.WriteEndElement()
        Else
            For Each drNP As DataRow In dtNP.Rows
                Dim uplata As Decimal = NullToNula(drNP("UPLATA"))
                If drNP("TIP") = 3 AndAlso uplata = 0 Then uplata = ukupno
                xwriter.WriteStartElement("PAYMENT")
                xwriter.WriteAttributeString("TYPE", CShort(drNP("TIP")).ToString)
                xwriter.WriteAttributeString("AMOUNT", Iznos(uplata, 2))
                xwriter.WriteEndElement()
            Next
        End If

        xwriter.WriteEndElement() 'RECEIPT
        xwriter.Flush()
        xwriter.Close()
    End Sub

    ''' <summary>
    ''' Writes cmd_NAME.xml with a COMMAND element named Komanda and the attribute pairs given
    ''' (name, value, name, value ...).
    ''' </summary>
    Private Sub PosaljiKomandu(ByVal Komanda As String, ByVal ParamArray Atributi As String())
        Dim xwriter As XmlTextWriter = OtvoriKomandu(Komanda)
        For i As Integer = 0 To Atributi.Length - 2 Step 2
            xwriter.WriteAttributeString(Atributi(i), Atributi(i + 1))
        Next
        ZatvoriKomandu(xwriter)
    End Sub

    Private Function OtvoriKomandu(ByVal Komanda As String) As XmlTextWriter
        Dim xwriter As New XmlTextWriter(_XMLPath & "cmd_" & Komanda.ToLower & ".xml", System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()
        xwriter.WriteStartElement("COMMAND")
        xwriter.WriteAttributeString("NAME", Komanda)
        Return xwriter
    End Function

    Private Sub ZatvoriKomandu(ByVal xwriter As XmlTextWriter)
        xwriter.WriteEndElement() 'COMMAND
        xwriter.Flush()
        xwriter.Close()
    End Sub

    ''' <summary>
    ''' An unsigned amount in invariant form (a dot, the given number of decimals).
    ''' </summary>
    Private Function Iznos(ByVal Vrijednost As Object, ByVal Decimala As Integer) As String
        Return Math.Abs(FMDec(CDec(NullToNula(Vrijednost)), Decimala)).ToString("F" & Decimala, Globalization.CultureInfo.InvariantCulture)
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
