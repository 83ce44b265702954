' Writes XML command files into a folder: report requests, duplicate prints, cash in and out, free
' text, database sync requests and full receipts. Every method takes the same path: it joins
' XMLPath with a fixed file name and opens an XmlTextWriter there, replacing any earlier file of
' that name. It then writes one root element whose Command and Type attributes select the action,
' and closes the writer. The two receipt builders read item and payment DataTables, check their
' input, report problems through strErr and delete the partly written file when a check or a write
' fails. All writing methods share the xwriter and XMLFileName fields, so one call must finish
' before another starts on the same instance.
Imports System.Text
Imports System.Xml

Public Class classPeldetixXML
    Implements IDisposable

    ''' <summary>
    ''' Set by the first Dispose call; it is the only state the disposal code touches.
    ''' </summary>
    Private disposedValue As Boolean

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' A second call changes nothing beyond setting the flag again. No field is released here,
        ' because every method closes its writer before returning normally.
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
        ' The class declares no finalizer, so this call only completes the standard pattern.
        GC.SuppressFinalize(Me)
    End Sub
    ''' <summary>
    ''' This folder prefix is joined to every file name by plain concatenation, so it needs a
    ''' trailing separator. A value of out\ gives out\Dnevni.xml, while out without the backslash
    ''' gives outDnevni.xml beside the folder. The sync commands also embed it in their File
    ''' attribute.
    ''' </summary>
    Dim _XMLPath As String = "" 'putanja

    ''' <summary>
    ''' Every writing method assigns a new writer to this field and closes it, so it only points at
    ''' a live writer during a call.
    ''' </summary>
    Dim xwriter As XmlTextWriter
    ''' <summary>
    ''' Holds the full path of the file being written. The receipt methods read it again after
    ''' closing the writer, so they can delete the file on failure.
    ''' </summary>
    Dim XMLFileName As String = ""

    Dim XMLDef_xsi As String = "http://www.w3.org/2001/XMLSchema-instance"
    Dim XMLDef_xsd As String = "http://www.w3.org/2001/XMLSchema"

    ''' <summary>
    ''' The path can be changed later through XMLPath. Each method reads it at the start of the
    ''' call, so a change applies to the next file written.
    ''' </summary>
    Sub New(ByVal _putPisanja As String)
        _XMLPath = _putPisanja
    End Sub

    Property XMLPath() As String
        Get
            Return _XMLPath
        End Get
        Set(ByVal value As String)
            _XMLPath = value
        End Set
    End Property
    Friend Sub clients()

    End Sub

    Friend Sub items(ByVal Konto As String)

    End Sub

    Friend Sub Dnevni()
        ' This is the same pattern as every report method below: a fixed file name, the Report
        ' command, and a Type that alone tells the requests apart. The Type is DailyX here, and
        ' DailyZ, ItemX, ItemZ and the department and operator forms elsewhere.
        XMLFileName = "Dnevni.xml"

        XMLFileName = XMLPath & XMLFileName
        ' The simple commands are written as UTF-8, while the receipt methods use code page 852
        ' instead.
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        ' The XML declaration written here names the writer's encoding, so a reader sees UTF-8 in
        ' the file header.
        xwriter.WriteStartDocument()


        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "Report")
        xwriter.WriteAttributeString("Type", "DailyX")
        xwriter.WriteEndElement()

        xwriter.Close()
    End Sub
    Friend Sub DuplicatReklamiranog(ByVal Document As String)
        ' The three duplicate writers share the PrintDuplicate command and differ only in file
        ' name and Type: 0 for DuplikatRacun, 1 here and 2 for DuplikatIzvjesca.
        XMLFileName = "DuplicatReklamiranog.xml"

        XMLFileName = XMLPath & XMLFileName
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()


        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "PrintDuplicate")
        xwriter.WriteAttributeString("Type", "1")
        ' Document is written as given, with no check on its format. An empty string still
        ' produces the attribute, with an empty value.
        xwriter.WriteAttributeString("Document", Document)
        xwriter.WriteEndElement()

        xwriter.Close()
    End Sub
    Friend Sub DuplikatIzvjesca(ByVal Document As String)
        ' The file name contains non-ASCII letters, so whatever reads the folder must look for
        ' this exact name.
        XMLFileName = "DuplikatIzvješća.xml"

        XMLFileName = XMLPath & XMLFileName
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()


        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "PrintDuplicate")
        xwriter.WriteAttributeString("Type", "2")
        xwriter.WriteAttributeString("Document", Document)
        xwriter.WriteEndElement()

        xwriter.Close()
    End Sub
    Friend Sub DuplikatRacun(ByVal Document As String)
        ' This name also holds a non-ASCII letter and is written with the Type value 0.
        XMLFileName = "DuplikatRačun.xml"

        XMLFileName = XMLPath & XMLFileName
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()


        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "PrintDuplicate")
        xwriter.WriteAttributeString("Type", "0")
        xwriter.WriteAttributeString("Document", Document)
        xwriter.WriteEndElement()

        xwriter.Close()
    End Sub
    Friend Sub NulArtikli()
        XMLFileName = "NulArtikli.xml"

        XMLFileName = XMLPath & XMLFileName
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()


        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "Report")
        xwriter.WriteAttributeString("Type", "ItemZ")
        xwriter.WriteEndElement()

        xwriter.Close()
    End Sub
    Friend Sub NulDnevni()
        XMLFileName = "NulDnevni.xml"

        XMLFileName = XMLPath & XMLFileName
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()


        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "Report")
        xwriter.WriteAttributeString("Type", "DailyZ")
        xwriter.WriteEndElement()

        xwriter.Close()
    End Sub
    Friend Sub NulOdjeli()
        XMLFileName = "NulOdjeli.xml"

        XMLFileName = XMLPath & XMLFileName
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()


        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "Report")
        xwriter.WriteAttributeString("Type", "DepartmentZ")
        xwriter.WriteEndElement()

        xwriter.Close()
    End Sub
    Friend Sub NulOperateri()
        ' The ;0 suffix is a fixed part of the Type string here and in PoOperaterima. No parameter
        ' feeds it.
        XMLFileName = "NulOperateri.xml"

        XMLFileName = XMLPath & XMLFileName
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()


        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "Report")
        xwriter.WriteAttributeString("Type", "OperatorZ;0")
        xwriter.WriteEndElement()

        xwriter.Close()
    End Sub
    ''' <summary>
    ''' OdDat and DoDat go into Start and End unchanged. This method neither parses them nor checks
    ''' that Start comes before End.
    ''' </summary>
    Friend Sub Periodicni(ByVal OdDat As String, ByVal DoDat As String)
        XMLFileName = "Periodični.xml"

        XMLFileName = XMLPath & XMLFileName
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()


        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "Report")
        xwriter.WriteAttributeString("Type", "Date")
        xwriter.WriteAttributeString("Start", OdDat)
        xwriter.WriteAttributeString("End", DoDat)
        xwriter.WriteEndElement()

        xwriter.Close()
    End Sub
    Friend Sub PoArtiklima()
        XMLFileName = "PoArtiklima.xml"

        XMLFileName = XMLPath & XMLFileName
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()


        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "Report")
        xwriter.WriteAttributeString("Type", "ItemX")
        xwriter.WriteEndElement()

        xwriter.Close()
    End Sub
    ''' <summary>
    ''' Like Periodicni but with Type Block. The two bounds are passed through as text without any
    ''' checks.
    ''' </summary>
    Friend Sub PoBlokovima(ByVal OdBlok As String, ByVal DoBlok As String)
        XMLFileName = "PoBlokovima.xml"

        XMLFileName = XMLPath & XMLFileName
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()


        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "Report")
        xwriter.WriteAttributeString("Type", "Block")
        xwriter.WriteAttributeString("Start", OdBlok)
        xwriter.WriteAttributeString("End", DoBlok)
        xwriter.WriteEndElement()

        xwriter.Close()
    End Sub
    Friend Sub PoOdjelima()
        XMLFileName = "PoOdjelima.xml"

        XMLFileName = XMLPath & XMLFileName
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()


        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "Report")
        xwriter.WriteAttributeString("Type", "DepartmentX")
        xwriter.WriteEndElement()

        xwriter.Close()
    End Sub
    Friend Sub PoOperaterima()
        XMLFileName = "PoOperaterima.xml"

        XMLFileName = XMLPath & XMLFileName
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()


        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "Report")
        xwriter.WriteAttributeString("Type", "OperatorX;0")
        xwriter.WriteEndElement()

        xwriter.Close()
    End Sub

    ''' <summary>
    ''' Amount is the absolute value of FMDec(decIznos, 2), so -50 and 50 produce the same file.
    ''' Only the Command attribute, CashIn here and CashOut below, sets the direction.
    ''' XmlConvert.ToString writes the invariant form, with a dot as the decimal separator whatever
    ''' the machine culture.
    ''' </summary>
    Friend Sub CashIn(ByVal decIznos As Decimal)
        XMLFileName = "cash_in.xml"

        XMLFileName = XMLPath & XMLFileName
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()


        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "CashIn")

        xwriter.WriteStartElement("Cash")
        xwriter.WriteAttributeString("Amount", XmlConvert.ToString(Math.Abs(FMDec(decIznos, 2))))
        ' This end call closes Cash. The root element is still open and is completed when Close
        ' runs.
        xwriter.WriteEndElement()
        xwriter.Close()
    End Sub

    ''' <summary>
    ''' Mirror of CashIn, writing the CashOut command into cash_out.xml.
    ''' </summary>
    Friend Sub CashOut(ByVal decIznos As Decimal)
        XMLFileName = "cash_out.xml"

        XMLFileName = XMLPath & XMLFileName
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()


        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "CashOut")

        xwriter.WriteStartElement("Cash")
        xwriter.WriteAttributeString("Amount", XmlConvert.ToString(Math.Abs(FMDec(decIznos, 2))))
        xwriter.WriteEndElement()
        xwriter.Close()
    End Sub

    ''' <summary>
    ''' The whole message goes into one Data attribute. The writer escapes characters such as &amp;,
    ''' &lt; and quotes, so callers pass plain text.
    ''' </summary>
    Friend Sub NefiskalniTekst(ByVal poruka As String)
        XMLFileName = "Nefiskal.xml"

        XMLFileName = XMLPath & XMLFileName
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()


        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "NonFiscal")

        xwriter.WriteStartElement("Print")
        xwriter.WriteAttributeString("Data", poruka)
        xwriter.WriteEndElement()
        xwriter.Close()
    End Sub

    ''' <summary>
    ''' The File attribute names clients.txt in the same XMLPath folder. This method writes only the
    ''' command, not that text file.
    ''' </summary>
    Friend Sub sync_clients() 'novi Komun 500+ 
        XMLFileName = "sync_clients.xml"
        XMLFileName = XMLPath & XMLFileName
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()
        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "SyncClients")
        xwriter.WriteAttributeString("Type", "2")
        xwriter.WriteAttributeString("File", XMLPath & "clients.txt")
        xwriter.WriteAttributeString("Description", "Synchronize Client DB")
        xwriter.WriteEndElement()
        xwriter.Close()
    End Sub

    ''' <summary>
    ''' Same as sync_clients, but with SyncItems, Type 3 and items.txt.
    ''' </summary>
    Friend Sub sync_items() 'novi Komun 500+ 
        XMLFileName = "sync_items.xml"
        XMLFileName = XMLPath & XMLFileName
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.UTF8)
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()
        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "SyncItems")
        xwriter.WriteAttributeString("Type", "3")
        xwriter.WriteAttributeString("File", XMLPath & "items.txt")
        xwriter.WriteAttributeString("Description", "Synchronize Item DB")
        xwriter.WriteEndElement()
        xwriter.Close()
    End Sub

    ''' <summary>
    ''' Writes Prodaja.xml as one Receipt: an optional refund number and customer block, one Item
    ''' per DTStavke row, payments (or a single zero cash line for a refund), then footer lines with
    ''' the document number. Returns True when the file is complete. Returns False with strErr set
    ''' and the file deleted when a quantity is too long. On any exception the file is closed and
    ''' deleted and the exception is rethrown. PrintRacun writes the same Prodaja.xml, so each call
    ''' replaces the last one.
    ''' </summary>
    Friend Function PrintRacunPOS(ByVal Kupac As KupacPrimalacStrukturaPOS, ByVal BFzaStorno As String,
                                  ByVal DTStavke As DataTable, ByVal DTNP As DataTable, ByVal BrojRacuna As String, ByVal LyonessKartica As String, ByRef strErr As String) As Boolean



        Dim iStavke As Integer = 0

        Dim dblIznosUplate As Double = 0
        Dim dblUplataVirman As Double

        Dim strKol As String = ""
        ' Computed before the file is opened. It is used only when a bank-transfer payment row has
        ' UPLATA 0, as the amount to print in its place.
        dblUplataVirman = PreracunUplateVirman(DTStavke)

        XMLFileName = "Prodaja.xml"

        XMLFileName = XMLPath & XMLFileName

        ' Code page 852 covers the declaration and all text in the file. The writer is created
        ' outside the Try, so if the file cannot be opened the exception leaves without the delete
        ' below.
        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.GetEncoding(852))
        Try
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()

        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "Receipt")

        If Not String.IsNullOrEmpty(BFzaStorno) Then
            ' CInt turns the refund number into an integer before writing, so 000123 is written as
            ' 123. A non-numeric value throws and lands in the Catch.
            xwriter.WriteAttributeString("RefundReceipt", XmlConvert.ToString(CInt(BFzaStorno)))
        End If

        ' Customer details are printed only for a named, non-generic customer whose JIB is not
        ' thirteen ones; otherwise the receipt carries no company attributes. CompanyHQ is always
        ' empty, and the city is written without the length handling used for name and address.
        If Not Kupac.Kupac = "" AndAlso
        Not Kupac.Kupac = GetFirma.GenerickiPartnerMaloprodaje AndAlso
        Not Kupac.JIB = "1111111111111" Then
            xwriter.WriteAttributeString("CompanyID", Kupac.JIB)
            xwriter.WriteAttributeString("CompanyName", XYFisk(YXFisk(Kupac.NazivKupca, 31), False))
            xwriter.WriteAttributeString("CompanyHQ", "")
            xwriter.WriteAttributeString("CompanyAddress", XYFisk(YXFisk(Kupac.Adresa, 31), False))
            xwriter.WriteAttributeString("CompanyCity", Kupac.Grad)

        End If

        ' Items are written in DTStavke row order, one element each. An empty table yields a
        ' receipt with no Item elements, and the function still returns True.
        For iStavke = 0 To DTStavke.Rows.Count - 1 Step 1
            xwriter.WriteStartElement("Item") 'Item
            ' The model is read from the first row of gDTFikalni for every item. Model "f" takes
            ' 32-character names and a quantity with up to 3 decimals. Every other model takes
            ' 20-character names and PeldetixKol's 5-character quantity.
            If gDTFikalni.Rows(0)("model").ToString.ToLower = "f" Then
                xwriter.WriteAttributeString("Description", XYFisk(YXFisk(DTStavke.Rows(iStavke)("ART_NAZIV"), 32), False))
                strKol = XmlConvert.ToString(FMDec(Math.Abs(DTStavke.Rows(iStavke).Item("RMS_IZLAZ")), 3))
            Else
                xwriter.WriteAttributeString("Description", XYFisk(YXFisk(DTStavke.Rows(iStavke)("ART_NAZIV"), 20), False))
                strKol = PeldetixKol(Math.Abs(DTStavke.Rows(iStavke).Item("RMS_IZLAZ")))
            End If
            ' Only PeldetixKol returns "error", so this check matters only for models other than
            ' "f". The jump skips the remaining items, the payments and the footer lines. The
            ' end-element and close calls after the label still run, and Prodaja.xml is then
            ' deleted.
            If strKol = "error" Then
                strErr = "Dužina količine je veća od 5 karaktera"
                GoTo NemaTuOpreme
            End If

            xwriter.WriteAttributeString("Quantity", strKol)
            ' Quantity and price are both made non-negative, so a row with a negative quantity or
            ' price prints as positive. The refund nature of the receipt comes only from
            ' RefundReceipt.
            xwriter.WriteAttributeString("Price", XmlConvert.ToString(Math.Abs(FMDec(CDec(DTStavke.Rows(iStavke)("RMS_MPC")), 2))))

            ' The row's tariff code is mapped by NamjestiTarifuNSC_Peldetix, and every item goes
            ' to department 1.
            xwriter.WriteAttributeString("VatInfo", NamjestiTarifuNSC_Peldetix(CStr(DTStavke.Rows(iStavke)("RMS_TARIFA"))))
            xwriter.WriteAttributeString("Department", "1")

            ' NullToNula lets a null discount count as zero, and then no Discount attribute is
            ' written. For model mz the dot from XmlConvert becomes a comma, so a value written
            ' 10.5 prints as 10,5% there and as 10.5% on other models.
            If NullToNula(DTStavke.Rows(iStavke)("RMS_POPUSTPOS")) <> 0 Then
                Dim strRabat As String = XmlConvert.ToString(FMDec(CDec(DTStavke.Rows(iStavke)("RMS_POPUSTPOS")), 2))
                If gDTFikalni.Rows(0)("model").ToString.ToLower = "mz" Then
                    strRabat = strRabat.Replace("."c, ","c)
                End If
                strRabat &= "%"
                xwriter.WriteAttributeString("Discount", strRabat)
            End If

            xwriter.WriteEndElement() 'Item
        Next

        ' A sale lists its payments from DTNP, and an empty DTNP writes no Payment at all. A
        ' refund (BFzaStorno set) ignores DTNP and writes one cash payment of zero.
        If String.IsNullOrEmpty(BFzaStorno) Then
            Dim strNP As String

            'Uplate odvojena povrata i uplata
            strNP = "Gotovina" 'Cash Payments

            ' Each DTNP row becomes one Payment, with TIP 0 to 3 choosing cash, card, cheque and
            ' bank transfer. A TIP outside that range leaves the amount at 0 and reuses the
            ' previous row's type, or cash for the first row.
            For Each drNP As DataRow In DTNP.Rows
                'Virman Actions
                dblIznosUplate = 0
                Select Case drNP.Item("TIP")
                    Case 0
                        dblIznosUplate = drNP.Item("UPLATA")
                        strNP = "Gotovina" 'Cash Payments
                    Case 1
                        dblIznosUplate = drNP.Item("UPLATA")
                        strNP = "Kartica" 'Card Payment
                    Case 2
                        dblIznosUplate = drNP.Item("UPLATA")
                        strNP = "Ček" 'CHECK Payment
                    Case 3
                        dblIznosUplate = drNP.Item("UPLATA")
                        strNP = "Virman" 'Bank Transfer
                        ' A bank-transfer row with no amount takes the total computed earlier by
                        ' PreracunUplateVirman.
                        If dblIznosUplate = 0 Then

                            dblIznosUplate = dblUplataVirman

                        End If
                End Select

                xwriter.WriteStartElement("Payment")
                xwriter.WriteAttributeString("Type", strNP)
                ' Math.Abs drops the sign, so a negative UPLATA prints as a positive amount.
                xwriter.WriteAttributeString("Amount", XmlConvert.ToString(Math.Abs(FMDec(dblIznosUplate, 2))))
                xwriter.WriteEndElement()
            Next drNP


        Else
            xwriter.WriteStartElement("Payment")
            xwriter.WriteAttributeString("Type", "Gotovina")
            xwriter.WriteAttributeString("Amount", XmlConvert.ToString(Math.Abs(FMDec(0, 2))))
            xwriter.WriteEndElement() 'Payment

        End If

        ' The Reg line and the rule line appear only for the PUMPE licence, when partner entry is
        ' on (UnosPartnera = 1) and a non-generic Primalac is set.
        If POSKasaVrsta = POSKasaLicenca.PUMPE AndAlso GetKasa.UnosPartnera = 1 AndAlso
        Not Kupac.Primalac = "" AndAlso
        Not Kupac.Primalac = GetFirma.GenerickiPartnerMaloprodaje Then
            xwriter.WriteStartElement("AdditionalLine")
            xwriter.WriteAttributeString("Message", "Reg: " & Kupac.Primalac)
            xwriter.WriteEndElement()

            xwriter.WriteStartElement("AdditionalLine")
            xwriter.WriteAttributeString("Message", "___________________")
            xwriter.WriteEndElement()
        End If

        ' A card value made only of whitespace is treated as absent, and no line is written for
        ' it.
        If Not String.IsNullOrWhiteSpace(LyonessKartica) Then
            xwriter.WriteStartElement("AdditionalLine")
            xwriter.WriteAttributeString("Message", "Card ID: " & LyonessKartica)
            xwriter.WriteEndElement() 'AdditionalLine
        End If

        ' The last two lines label the document as a sale or a refund, then print BrojRacuna as
        ' returned by OcistiNazivZaFiskalne.
        xwriter.WriteStartElement("AdditionalLine")
        If String.IsNullOrEmpty(BFzaStorno) Then
            xwriter.WriteAttributeString("Message", "Broj fakture-racuna:")
        Else
            xwriter.WriteAttributeString("Message", "Broj reklamiranog racuna:")
        End If
        xwriter.WriteEndElement()

        xwriter.WriteStartElement("AdditionalLine")
        xwriter.WriteAttributeString("Message", OcistiNazivZaFiskalne(BrojRacuna))
        xwriter.WriteEndElement() 'AdditionalLine
NemaTuOpreme:
        xwriter.WriteEndElement() 'Receipt

        xwriter.Flush()
        xwriter.Close()
        Catch
            xwriter.Close()
            System.IO.File.Delete(XMLFileName)
            Throw
        End Try
        ' strKol equals error here only after the jump out of the loop. A normal run leaves the
        ' last item's quantity text in it, and an empty item table leaves it empty.
        If strKol = "error" Then
            System.IO.File.Delete(XMLFileName)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Writes Prodaja.xml as a Receipt after checking the partner. VS = 2 prints every item row,
    ''' and any other VS prints up to three summed lines by tariff group. Payments and footer follow
    ''' as in PrintRacunPOS, keyed on RF instead of BFzaStorno. The return value is IspravnoRac:
    ''' False, with strErr set and the file deleted, when the partner check or a quantity fails.
    ''' Exceptions close the writer, delete the file and rethrow.
    ''' </summary>
    Friend Function PrintRacun(ByVal FazID As Integer, ByVal BF As String, ByVal RF As String, ByVal Partner As String, ByVal DTStavke As DataTable, ByVal dtNP As DataTable, ByVal VS As Short, ByVal BrojRacuna As String, ByVal Duplikat As Boolean, ByRef strErr As String) As Boolean
        Dim IspravnoRac As Boolean = True

        Dim iStavke As Integer = 0

        Dim dblIznosUplate As Double = 0
        Dim dblUplataVirman As Double

        Dim strKol As String = ""

        ' Computed on both branches but used only under VS = 2. The summed branch uses its own
        ' totals for a zero bank-transfer row.
        dblUplataVirman = PreracunUplateVirman(DTStavke)

        XMLFileName = "Prodaja.xml"

        XMLFileName = XMLPath & XMLFileName

        xwriter = New XmlTextWriter(XMLFileName, System.Text.Encoding.GetEncoding(852))
        Try
        xwriter.Formatting = Formatting.Indented
        xwriter.WriteStartDocument()

        xwriter.WriteStartElement("TremolFpServer")
        xwriter.WriteAttributeString("Command", "Receipt")

        ' Refunds are handled as in PrintRacunPOS: RF is parsed with CInt, and a non-numeric RF
        ' ends in the Catch.
        If Not String.IsNullOrEmpty(RF) Then
            xwriter.WriteAttributeString("RefundReceipt", XmlConvert.ToString(CInt(RF)))
        End If
        ' Any partner other than the generic retail one must have a 13-character JIB, a street, a
        ' postal code and a city. All failures are collected before the jump to GrGr. The first
        ' check assigns strErr and later ones append to it. On failure the file is deleted once
        ' it is closed.
        If Partner <> GetFirma.GenerickiPartnerMaloprodaje Then
            Dim ObjPartner As New classPartneri(Partner)
            If Not ObjPartner.JIB.Length = 13 Then
                IspravnoRac = False
                strErr = "Neispravan JIB kupca." & vbNewLine
            End If
            If String.IsNullOrEmpty(ObjPartner.Ulica) Then
                IspravnoRac = False
                strErr = strErr & "Nije upisana adresa kupca." & vbNewLine
            End If
            If String.IsNullOrEmpty(ObjPartner.Zip) Then
                IspravnoRac = False
                strErr = strErr & "Nije upisan Poštanski broj kupca." & vbNewLine
            End If

            If String.IsNullOrEmpty(ObjPartner.GradIme) Then
                IspravnoRac = False
                strErr = strErr & "Nije upisan grad kupca." & vbNewLine
            End If
            If Not IspravnoRac Then
                strErr = strErr & vbNewLine & "Štampanje nije moguće."
                GoTo GrGr
            End If
            ' Only a partner that passed the checks reaches this line. One whose JIB is thirteen
            ' ones passes the length check but gets no company attributes.
            If Not ObjPartner.JIB = "1111111111111" Then
                xwriter.WriteAttributeString("CompanyID", ObjPartner.JIB)
                xwriter.WriteAttributeString("CompanyName", XYFisk(YXFisk(ObjPartner.Naziv, 31), False))
                xwriter.WriteAttributeString("CompanyHQ", "")
                xwriter.WriteAttributeString("CompanyAddress", XYFisk(YXFisk(ObjPartner.Ulica, 31), False))
                xwriter.WriteAttributeString("CompanyCity", ObjPartner.GradIme)
            End If
            ObjPartner.Dispose()
        End If
        Dim dcOslRoba As Decimal = 0
        Dim dcM As Decimal = 0
        Dim dcMplus1 As Decimal = 0

        ' Under VS = 2 the items are written exactly as in PrintRacunPOS. A quantity error here
        ' also clears IspravnoRac, and it overwrites strErr rather than appending to it.
        If VS = 2 Then
                For iStavke = 0 To DTStavke.Rows.Count - 1 Step 1
                    xwriter.WriteStartElement("Item") 'Item
                    If gDTFikalni.Rows(0)("model").ToString.ToLower = "f" Then
                        xwriter.WriteAttributeString("Description", XYFisk(YXFisk(DTStavke.Rows(iStavke)("ART_NAZIV"), 32), False))
                        strKol = XmlConvert.ToString(FMDec(Math.Abs(DTStavke.Rows(iStavke).Item("RMS_IZLAZ")), 3))
                    Else
                        xwriter.WriteAttributeString("Description", XYFisk(YXFisk(DTStavke.Rows(iStavke)("ART_NAZIV"), 20), False))
                        strKol = PeldetixKol(Math.Abs(DTStavke.Rows(iStavke).Item("RMS_IZLAZ")))
                    End If

                    If strKol = "error" Then
                        strErr = "Dužina količine je veća od 5 karaktera"
                        IspravnoRac = False
                        GoTo GrGr
                    End If


                    xwriter.WriteAttributeString("Quantity", strKol)

                    xwriter.WriteAttributeString("Price", XmlConvert.ToString(Math.Abs(FMDec(CDec(DTStavke.Rows(iStavke)("RMS_MPC")), 2))))

                    'calculate proper tarifa code for new firmware
                    xwriter.WriteAttributeString("VatInfo", NamjestiTarifuNSC_Peldetix(CStr(DTStavke.Rows(iStavke)("RMS_TARIFA"))))

                    xwriter.WriteAttributeString("Department", "1")

                    If NullToNula(DTStavke.Rows(iStavke)("RMS_POPUSTPOS")) <> 0 Then
                        Dim strRabat As String = XmlConvert.ToString(FMDec(CDec(DTStavke.Rows(iStavke)("RMS_POPUSTPOS")), 2))
                        If gDTFikalni.Rows(0)("model").ToString.ToLower = "mz" Then
                            strRabat = strRabat.Replace("."c, ","c)
                        End If
                        strRabat &= "%"
                        xwriter.WriteAttributeString("Discount", strRabat)
                    End If

                    xwriter.WriteEndElement() 'Item
                Next
            Else
                ' Any other VS collapses the rows into three totals, each row adding RMS_IZLAZVPV
                ' plus RMS_IZLAZ times RMS_POREZ. Tariffs K and A feed dcM, M feeds dcMplus1, and
                ' all others feed dcOslRoba. For example, a K row with 100, 2 and 8.5 adds 117 to
                ' dcM.
                For Each drS As DataRow In DTStavke.Rows
                    If drS("RMS_TARIFA") = "K" Or drS("RMS_TARIFA") = "A" Then
                        dcM += drS("RMS_IZLAZVPV") + (drS("RMS_IZLAZ") * drS("RMS_POREZ"))
                    ElseIf drS("RMS_TARIFA") = "M" Then
                        dcMplus1 += drS("RMS_IZLAZVPV") + (drS("RMS_IZLAZ") * drS("RMS_POREZ"))
                    Else
                        dcOslRoba += drS("RMS_IZLAZVPV") + (drS("RMS_IZLAZ") * drS("RMS_POREZ"))
                    End If
                Next
                Dim strStavka As String = String.Empty 'artikl pri stampanju

                ' A group is printed only when its total is not zero, as one Item with quantity 1
                ' and the absolute total as its price. Rows that cancel out, say +50 and -50 in
                ' one group, drop that line. Model f gets the longer descriptions, and RF switches
                ' them to the refund wording.
                If dcOslRoba <> 0 Then
                    xwriter.WriteStartElement("Item") 'Item


                    If String.IsNullOrEmpty(RF) Then
                        If gDTFikalni.Rows(0)("model").ToString.ToLower = "f" Then
                            strStavka = "Stavke po fakturi-racunu"
                        Else
                            strStavka = "Stavke po fakturi"
                        End If
                    Else
                        If gDTFikalni.Rows(0)("model").ToString.ToLower = "f" Then
                            strStavka = "Stavke po reklamiranom racunu"
                        Else
                            strStavka = "Stavke po rekl.racun"
                        End If

                    End If

                    xwriter.WriteAttributeString("Description", strStavka)
                    xwriter.WriteAttributeString("Quantity", 1)
                    xwriter.WriteAttributeString("Price", XmlConvert.ToString(Math.Abs(FMDec(dcOslRoba, 2))))
                    ' This group gets VatInfo 2 as written. The K and M lines map their code
                    ' through NamjestiTarifuNSC_Peldetix, and A rows are priced under K's code.
                    xwriter.WriteAttributeString("VatInfo", 2)
                    xwriter.WriteAttributeString("Department", "1")
                    xwriter.WriteAttributeString("Discount", XmlConvert.ToString(FMDec(0, 2)) & "%")
                    xwriter.WriteEndElement() 'Item
                End If
                If dcM <> 0 Then
                    xwriter.WriteStartElement("Item") 'Item

                    If String.IsNullOrEmpty(RF) Then
                        If gDTFikalni.Rows(0)("model").ToString.ToLower = "f" Then
                            strStavka = "Stavke po fakturi-RN_bez PDV"
                        Else
                            strStavka = "Stavke po RN_bez PDV"
                        End If
                    Else
                        If gDTFikalni.Rows(0)("model").ToString.ToLower = "f" Then
                            strStavka = "Stavke po reklamiranom RN"
                        Else
                            strStavka = "Stavke po rek.racun"
                        End If

                    End If

                    xwriter.WriteAttributeString("Description", strStavka)
                    xwriter.WriteAttributeString("Quantity", 1)
                    xwriter.WriteAttributeString("Price", XmlConvert.ToString(Math.Abs(FMDec(dcM, 2))))
                    xwriter.WriteAttributeString("VatInfo", NamjestiTarifuNSC_Peldetix("K"))
                    xwriter.WriteAttributeString("Department", "1")
                    xwriter.WriteAttributeString("Discount", XmlConvert.ToString(FMDec(0, 2)) & "%")
                    xwriter.WriteEndElement() 'Item
                End If
                If dcMplus1 <> 0 Then
                    xwriter.WriteStartElement("Item") 'Item

                    If String.IsNullOrEmpty(RF) Then
                        If gDTFikalni.Rows(0)("model").ToString.ToLower = "f" Then
                            strStavka = "Stavke po fakturi-M Stopa"
                        Else
                            strStavka = "Stavke po RN_M stopa"
                        End If
                    Else
                        If gDTFikalni.Rows(0)("model").ToString.ToLower = "f" Then
                            strStavka = "Stavke po rekl.RN-M Stopa"
                        Else
                            strStavka = "Stavke rek.RN-M stop"
                        End If

                    End If

                    xwriter.WriteAttributeString("Description", strStavka)
                    xwriter.WriteAttributeString("Quantity", 1)
                    xwriter.WriteAttributeString("Price", XmlConvert.ToString(Math.Abs(FMDec(dcMplus1, 2))))
                    xwriter.WriteAttributeString("VatInfo", NamjestiTarifuNSC_Peldetix("M"))
                    xwriter.WriteAttributeString("Department", "1")
                    xwriter.WriteAttributeString("Discount", XmlConvert.ToString(FMDec(0, 2)) & "%")
                    xwriter.WriteEndElement() 'Item
                End If
            End If


            ' Payments use the same TIP mapping as PrintRacunPOS. An empty dtNP on a sale still
            ' writes one zero cash payment, and a refund always writes exactly that.
            If String.IsNullOrEmpty(RF) Then
                'Uplate payments

                Dim strNP As String = "Gotovina"
                If dtNP.Rows.Count > 0 Then
                    'Virman Actions
                    For Each drNP As DataRow In dtNP.Rows
                        dblIznosUplate = 0
                        Select Case drNP.Item("TIP")
                            Case 0
                                dblIznosUplate = drNP.Item("UPLATA")
                                strNP = "Gotovina" 'Cash Payments
                            Case 1
                                dblIznosUplate = drNP.Item("UPLATA")
                                strNP = "Kartica" 'Card Payment
                            Case 2
                                dblIznosUplate = drNP.Item("UPLATA")
                                strNP = "Ček" 'CHECK Payment
                            Case 3
                                dblIznosUplate = drNP.Item("UPLATA")
                                strNP = "Virman" 'Bank Transfer
                                ' A bank-transfer row with UPLATA 0 prints the signed sum of the
                                ' three group totals when VS is not 2, so 117 + 0 + 20 gives 137.
                                ' When VS is 2 it prints the PreracunUplateVirman result.
                                If dblIznosUplate = 0 Then
                                    If Not VS = 2 Then

                                        dblIznosUplate = Convert.ToDouble(dcM + dcOslRoba + dcMplus1)
                                    Else
                                        dblIznosUplate = dblUplataVirman
                                    End If

                                End If
                        End Select

                        xwriter.WriteStartElement("Payment")
                        xwriter.WriteAttributeString("Type", strNP)
                        xwriter.WriteAttributeString("Amount", XmlConvert.ToString(Math.Abs(FMDec(dblIznosUplate, 2))))
                        xwriter.WriteEndElement() 'Payment
                    Next drNP
                Else
                    xwriter.WriteStartElement("Payment")
                    xwriter.WriteAttributeString("Type", "Gotovina")
                    xwriter.WriteAttributeString("Amount", XmlConvert.ToString(Math.Abs(FMDec(0, 2))))
                    xwriter.WriteEndElement() 'Payment
                End If
            Else
                'Uplate payments kod reklamiranog
                xwriter.WriteStartElement("Payment")
                xwriter.WriteAttributeString("Type", "Gotovina")
                xwriter.WriteAttributeString("Amount", XmlConvert.ToString(Math.Abs(FMDec(0, 2))))
                xwriter.WriteEndElement() 'Payment
            End If


            xwriter.WriteStartElement("AdditionalLine")
            If String.IsNullOrEmpty(RF) Then
                xwriter.WriteAttributeString("Message", "Broj fakture-racuna:")
            Else
                xwriter.WriteAttributeString("Message", "Broj reklamiranog racuna:")
            End If

            xwriter.WriteEndElement() 'AdditionalLine

            xwriter.WriteStartElement("AdditionalLine")
            xwriter.WriteAttributeString("Message", OcistiNazivZaFiskalne(BrojRacuna))
            xwriter.WriteEndElement() 'AdditionalLine

' Both failure jumps land here with IspravnoRac False. The closing steps still run, so the writer
' is released before the file is deleted below.
GrGr:

        xwriter.WriteEndElement() 'Receipt

        xwriter.Flush()
        xwriter.Close()
        Catch
            xwriter.Close()
            System.IO.File.Delete(XMLFileName)
            Throw
        End Try
        ' On failure the file is removed even though it was closed normally, so only a receipt
        ' that passed every check stays in the folder.
        If Not IspravnoRac Then
            System.IO.File.Delete(XMLFileName)
        End If
        Return IspravnoRac
    End Function

    ''' <summary>
    ''' Turns a quantity into text of at most five characters with a dot separator, or returns error
    ''' when it does not fit. The value from FMDec(ulaz, 3) is converted with the current culture,
    ''' so a comma separator is replaced by a dot. For example, 1.5 gives 1.5 and 100 gives 100,
    ''' while if FMDec yields 12.345 the six-character text becomes error.
    ''' </summary>
    Private Function PeldetixKol(ByVal ulaz As Double) As String
        Dim strRetVal As String = ""
        Dim strTemp As Double

        Dim arrKol() As String
        Dim iTacka As Integer

        Math.Abs(ulaz)
        strTemp = FMDec(ulaz, 3)
        strRetVal = strTemp
        strRetVal = strRetVal.Replace(",", ".")
        iTacka = strRetVal.IndexOf(".")

        If iTacka <> -1 Then
            'znači da se sastoji i od decimala

            arrKol = strRetVal.Split(".")

            If arrKol.GetLength(0) > 1 Then
                strRetVal = arrKol(1).ToString
            Else
                strRetVal = "0"
            End If

            ' Trailing zeros of the fraction are removed one step at a time, so a fraction of 500
            ' becomes 50 and then 5, giving the whole part followed by .5.
            If strRetVal.Length = 3 Then
                If Right(strRetVal, 1) = "0" Then
                    strRetVal = strRetVal.Substring(0, strRetVal.Length - 1)
                End If
            End If
            If strRetVal.Length = 2 Then
                If Right(strRetVal, 1) = "0" Then
                    strRetVal = strRetVal.Substring(0, strRetVal.Length - 1)
                End If
            End If
            If strRetVal.Length = 1 Then
                If Right(strRetVal, 1) = "0" Then
                    strRetVal = strRetVal.Substring(0, strRetVal.Length - 2)
                End If
            End If
            strRetVal = arrKol(0).ToString & "." & strRetVal
        End If

        ' The five-character limit counts the dot, so 99.99 passes while 100.25 and a whole 123456
        ' both fail.
        If strRetVal.Length > 5 Then
            strRetVal = "error"
        End If

        Return strRetVal
    End Function


    ''' <summary>
    ''' Pads Ulaz with spaces on the right to exactly Duzina characters, or cuts it to that length.
    ''' For example, ABC with 5 gives ABC plus two spaces, and ABCDEF with 4 gives ABCD. A Duzina of
    ''' 0 gives an empty string.
    ''' </summary>
    Private Function mySpace(ByVal Ulaz As String, ByVal Duzina As Integer) As String


        Dim i As Integer = 0
        Dim strIzlaz As String = ""
        Dim Razlika As String = ""
        If Ulaz.Length >= Duzina Then
            strIzlaz = Ulaz.Substring(0, Duzina)
        Else
            For i = 1 To Duzina - Ulaz.Length Step 1
                Razlika = Razlika & " "
            Next
            strIzlaz = Ulaz & Razlika
        End If


        Return strIzlaz
    End Function

End Class
