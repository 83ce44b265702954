Imports System.IO
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Xml
Imports System.Xml.Serialization
Imports LineWin

' The screens of part B, each through its own code. The services answer from a small host on
' 127.0.0.1:8733/bl/ (the address the program's settings give to Get_BL_Service_URI) that replies to every
' operation with the body a test sets, and keeps the request it got; a test whose answer the stand-in cloud
' server (stubs/CloudServer) works out from what the program saved runs that server in the host's place (StandIn).
<Collection("CloudBaseAddress 127.0.0.1:8733")>
Public Class ScreensBTests
    Implements IDisposable

    Private Const Tempuri As String = "http://tempuri.org/"

    <ServiceContract>
    Public Interface IAnyOperation
        <OperationContract(Action:="*", ReplyAction:="*")>
        Function Process(ByVal request As Message) As Message
    End Interface

    <ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, ConcurrencyMode:=ConcurrencyMode.Multiple)>
    Public Class AnyOperationHost
        Implements IAnyOperation

        Public LastAction As String
        Public LastBody As String
        Public Replies As New Dictionary(Of String, String)

        Public Function Process(ByVal request As Message) As Message Implements IAnyOperation.Process
            LastAction = request.Headers.Action
            Dim op As String = LastAction.Substring(LastAction.LastIndexOf("/"c) + 1)
            LastBody = request.GetReaderAtBodyContents().ReadOuterXml()
            Return Message.CreateMessage(request.Version, LastAction & "Response", XmlReader.Create(New StringReader(Replies(op))))
        End Function
    End Class

    Private Shared ReadOnly Servisi As String() = {"CloudRM", "CloudRM5", "CloudRM6", "CloudRMServisi", "CloudRMServisi2", "CloudRMServisi3",
                                                   "CloudRMServisi4", "CloudRMServisi7", "CloudAlati", "CloudArtikli", "CloudRefreshByte"}

    Private ReadOnly service As New AnyOperationHost
    Private ReadOnly host As ServiceHost
    Private server As CloudServer.Server

    Public Sub New()
        host = New ServiceHost(service, New Uri(modPomocneFunkcije.CloudBaseAddress() & "bl/"))
        For Each s As String In Servisi
            host.AddServiceEndpoint(GetType(IAnyOperation), New BasicHttpBinding With {.MaxReceivedMessageSize = Integer.MaxValue}, s & ".svc")
        Next
        host.Open()
        modConstants.gFirmaGUID = "F-1"
        modConstants.gLanguage = "BS"
        modConstants.gMyDocFolder = Path.Combine(Path.GetTempPath(), "ScreensBTests" & Path.DirectorySeparatorChar)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If server IsNot Nothing Then server.Stop() Else host.Close()
    End Sub

    ''' <summary>The stand-in cloud server in the host's place, the program signed in to it.</summary>
    Private Sub StandIn()
        host.Close()
        Prijavi()
        server = StandInServer()
    End Sub

    ''' <summary>
    ''' A goods document saved as the goods screens save one: its header through the program's own save (classRMSnimiZagAsync),
    ''' then its lines as a table (classRMSnimiStaAsync): the columns named comma-joined, typed by the first line's values, a
    ''' row a line. Its id.
    ''' </summary>
    Friend Shared Function Dokument(ByVal zaglavlje As classRMZag, ByVal kolone As String, ParamArray linije As Object()()) As Integer
        Dim poruka As String = ""
        Dim id = New classRMSnimiZagAsync(True, zaglavlje, "", "").SnimiZagSync(poruka)
        Assert.Equal("", poruka)
        Assert.True(id > 0)
        If linije.Length = 0 Then Return id
        Dim dt As New DataTable("tblRMSta")
        ' The lines grid's columns of the article, which that save takes off first.
        For Each k In {"ART_NAZIV", "ART_KATBR", "ART_JM", "ART_GRUPA", "ART_POS_PLUKASE", "AGP_NAZIV", "DoktorIme", "RMS_MARZAPOS", "ART_PROIZVID", "CUSTOMSUMMPV"}
            dt.Columns.Add(k)
        Next
        Dim imena = kolone.Split(","c)
        For i = 0 To imena.Length - 1
            dt.Columns.Add(imena(i), linije(0)(i).GetType())
        Next
        For Each l In linije
            dt.Rows.Add(Enumerable.Repeat(Of Object)(Nothing, 10).Concat(l).ToArray())
        Next
        Call New classRMSnimiStaAsync().SnimiSveStavkePrekoDT_SaBrisanjemPostojecih(dt, id, poruka)
        Assert.Equal("", poruka)
        Return id
    End Function

    ' Two rows of the given columns (values "<column>1", "<column>2", or 1 and 2 for an Integer column).
    Private Shared Function Tabela(ByVal ime As String, ParamArray kolone As String()) As DataSet
        Dim ds As New DataSet("NewDataSet")
        Dim dt As DataTable = ds.Tables.Add(ime)
        For Each k As String In kolone
            dt.Columns.Add(k, If(k.EndsWith("_ID"), GetType(Integer), GetType(String)))
        Next
        For i As Integer = 1 To 2
            dt.Rows.Add(kolone.Select(Function(k) If(k.EndsWith("_ID"), CObj(i), CObj(k & i))).ToArray())
        Next
        Return ds
    End Function

    ' A value as XmlSerializer writes it (a DataSet as schema plus diffgram) inside an element of the given name.
    Private Shared Function Element(ByVal name As String, ByVal value As Object) As XmlElement
        Dim doc As New XmlDocument
        Using w As XmlWriter = doc.CreateNavigator().AppendChild()
            Dim xs As New XmlSerializer(value.GetType(), New XmlRootAttribute(name) With {.Namespace = Tempuri})
            xs.Serialize(w, value)
        End Using
        Return doc.DocumentElement
    End Function

    ' The reply of operation op: its result (a DataSet, or a plain value) and the ByRef values given.
    Private Sub Odgovor(ByVal op As String, ByVal rezultat As Object, ParamArray vraceno As String())
        Dim sb As New Text.StringBuilder("<" & op & "Response xmlns=""" & Tempuri & """>")
        If TypeOf rezultat Is DataSet Then
            sb.Append(Element(op & "Result", rezultat).OuterXml)
        ElseIf rezultat IsNot Nothing Then
            sb.Append("<" & op & "Result>" & CStr(rezultat) & "</" & op & "Result>")
        End If
        For Each b As String In vraceno
            sb.Append(b)
        Next
        sb.Append("</" & op & "Response>")
        service.Replies(op) = sb.ToString()
    End Sub

    Private Shared Function Redova(ByVal izvor As Object) As Integer
        If TypeOf izvor Is DataView Then Return CType(izvor, DataView).Count
        Return CType(izvor, DataTable).Rows.Count
    End Function

    Private Shared Function Skladista() As DataTable
        Dim dt As New DataTable("Skladista")
        dt.Columns.Add("SKL_ID", GetType(Integer))
        dt.Columns.Add("SKL_NAZIV", GetType(String))
        dt.Rows.Add(3, "Magacin")
        dt.Rows.Add(5, "Prodavnica")
        Return dt
    End Function

    ' A pro-forma of A1 (5 at 1.00) saved as the goods screens save one: the pro-formas' statistics list its line.
    <Fact>
    Public Sub StatistikaRMFormShowsTheLinesOfTheSavedProFormas()
        StandIn()
        Dokument(New classRMZag With {.P02_RMZ_SKLADISTE = 3, .P09_RMZ_VD = 31, .P03_RMZ_DOK = "P-1", .P04_RMZ_DATDOK = Today}, "RMS_SIFRA,RMS_IZLAZ,RMS_VPC,RMS_IZLAZVPV", {"A1", 5D, 1D, 5D})
        Using f As New StatistikaRMForm
            f.chkPredracuni.Checked = True
            f.PopulateGrid()
            Dim red = CType(f.gcStatistika.DataSource, DataTable).Rows.Cast(Of DataRow)().Single()
            Assert.Equal("A1|P-1|5", red("ART_SIFRA") & "|" & red("RMZ_DOK") & "|" & CDec(red("KOLICINA")).ToString("0.##"))
        End Using
    End Sub

    <Fact>
    Public Sub KnjizenjeRobnoFormPostsOnlyTheDocumentsItWasGiven()
        Dim dt As New DataTable
        dt.Columns.Add("ID", GetType(Integer))
        dt.Columns.Add("DOK", GetType(String))
        dt.Rows.Add(1, "F-1")
        dt.Rows.Add(2, "F-2")
        dt.Rows.Add(3, "F-3")
        Using f As New KnjizenjeRobnoForm With {.DTKnjizenja = dt, .nizKnjizi = {"1", "3"}}
            f.PripremiDokumente()
            Assert.Equal({"F-1", "F-3"}, f.ZaKnjizenje.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("DOK"))).ToArray())
        End Using
    End Sub

    ' A supplier order of warehouse 3 (4 of A1 at NC 2.50) and an empty calculation saved: the order listed and chosen, its
    ' line becomes the calculation's line in.
    <Fact>
    Public Sub KalkulacijeServisiFormMakesCostingItemsFromTheChosenOrders()
        StandIn()
        Dokument(New classRMZag With {.P02_RMZ_SKLADISTE = 3, .P09_RMZ_VD = 11, .P03_RMZ_DOK = "N-1", .P04_RMZ_DATDOK = Today}, "RMS_SIFRA,RMS_IZLAZ,RMS_NC", {"A1", 4D, 2.5D})
        Dim kalkulacija = Dokument(New classRMZag With {.P02_RMZ_SKLADISTE = 3, .P09_RMZ_VD = 61, .P03_RMZ_DOK = "K-1", .P04_RMZ_DATDOK = Today}, "")
        Using f As New KalkulacijeServisiForm With {.myUZagID = kalkulacija, .mySkladiste = 3, .myVrstaSkladista = VrsteSkladista.VeleprodajnoSkladiste}
            f.dtNaDan.DateTime = Today
            f.PopulateGrid()
            Assert.Equal(1, f.gvNarudzbe.RowCount)
            f.gvNarudzbe.SelectAll()
            Assert.Equal("", f.Kreiraj())
        End Using
        Dim linija = classRMSta.PopulateGridStaKalk(kalkulacija).Rows.Cast(Of DataRow)().Single()
        Assert.Equal("A1", linija("RMS_SIFRA"))
        Assert.Equal(4D, CDec(linija("RMS_ULAZ")))
        Assert.Equal(2.5D, CDec(linija("RMS_NC")))
    End Sub

    ' A levelling of A1 and A2 in warehouse 5, saved as the goods screens save one, copied to the warehouse chosen (3):
    ' warehouse 3 lists the copy of the day with both lines.
    <Fact>
    Public Sub NivelacijaCopyFormCopiesToTheChosenWarehouses()
        StandIn()
        Dim nivelacija = Dokument(New classRMZag With {.P02_RMZ_SKLADISTE = 5, .P09_RMZ_VD = 72, .P03_RMZ_DOK = "1", .P04_RMZ_DATDOK = New Date(2026, 1, 5)}, "RMS_SIFRA", {"A1"}, {"A2"})
        Using f As New NivelacijaCopyForm With {.MyZagID = nivelacija, .MySkladID = 5, .myVS = VrsteSkladista.MaloprodajnoSkladiste}
            f.dtDatum.DateTime = Today
            f.gcSkladista.DataSource = Skladista()
            f.gvSkladista.SelectRow(0)
            Assert.Equal("", f.Kopiraj(f.SkladistaDS()))
        End Using
        Dim kopija = classRMZag.PopulateGridZagNivInv("3", 0, 0, CShort(Today.Year), CShort(Today.Month)).Rows.Cast(Of DataRow)().Single()
        Assert.Equal(Today, CDate(kopija("RMZ_DATDOK")))
        Assert.Equal({"A1", "A2"}, classRMSta.PopulateGridStaNivelacije(CInt(kopija("RMZ_ID"))).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("RMS_SIFRA"))).OrderBy(Function(x) x).ToArray())
    End Sub

    ' Two rows of supplier D-9's sheet imported: the suppliers' price lists hold them under D-9.
    <Fact>
    Public Sub CjenDobavImportFormImportsThePriceListOfTheSupplier()
        StandIn()
        Dim pozvan As Integer = -1
        Using f As New CjenDobavImportForm With {.DobavljacSifra = "D-9", .dtImport = Tabela("CjenovnikDobav", "CD_KATBR", "CD_NAZIV").Tables(0)}
            f.SetCallBackDelegat = Sub(id As Integer) pozvan = id
            Assert.True(f.Importuj())
            Assert.Equal(0, pozvan)
        End Using
        Assert.Equal({"CD_KATBR1|CD_NAZIV1|D-9", "CD_KATBR2|CD_NAZIV2|D-9"}, classCjenovnik.PopulateGridCjenDobav().Rows.Cast(Of DataRow)().
                     Select(Function(r) r("CD_KATBR") & "|" & r("CD_NAZIV") & "|" & r("CD_DOBAVLJAC")).OrderBy(Function(x) x).ToArray())
    End Sub

    <Fact>
    Public Sub ArtikliBarKodoviFormHandsTheEditedBarcodesBack()
        Using f As New ArtikliBarKodoviForm With {.SifraArtikla = "A1"}
            f.PopulateGrid()
            f.dtBarKodovi.Rows.Add("3870001", "A1", 1S, 0D, "")
            f.dtBarKodovi.Rows.Add("3870002", "A1", 6S, 0D, "paket")
            Dim col = f.NovaKolekcija()
            Assert.Equal(2, col.Count)
            Assert.Equal(6S, col("3870002").Multiplikator)
        End Using
    End Sub

    ' Two barcodes imported from a file's rows: the barcodes' list, refreshed, shows them with their articles.
    <Fact>
    Public Sub BarCodeManagerShowsTheImportedBarcodes()
        StandIn()
        Using f As New BarCodeManager
            ' A table of its own, as Import_CSV_DT reads it from the file.
            Assert.Equal("", f.Importuj(Tabela("CSV", "ART_SIFRA", "ART_BARKOD").Tables(0).Copy()))
            classArtikal.QueueArtikalBarkodovi(2)
            f.PopulateGrid()
            Assert.Equal({"ART_BARKOD1|ART_SIFRA1", "ART_BARKOD2|ART_SIFRA2"}, CType(f.gcBarKodovi.DataSource, DataTable).Rows.Cast(Of DataRow)().
                         Select(Function(r) r("ART_BARKOD") & "|" & r("ART_SIFRA")).OrderBy(Function(x) x).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub BarKod128PrintsOneRowPerCopy()
        Using f As New BarKod128
            f.txtTekst.Text = "LOT-77"
            f.spnKopija.EditValue = 3
            Dim dt As DataTable = f.Redovi()
            Assert.Equal(3, dt.Rows.Count)
            Assert.Equal("LOT-77", dt.Rows(2)("BARKOD"))
        End Using
    End Sub

    <Fact>
    Public Sub KnjigaBarkodovaReportBindsTheBarcodeBook()
        Dim dt As New DataTable
        For Each k As String In {"SIFRA", "NAZIV", "JM", "BARKOD"}
            dt.Columns.Add(k, GetType(String))
        Next
        dt.Rows.Add("A1", "Mlijeko", "kom", "3870001")
        Using r As New KnjigaBarkodovaReport(dt, True, False)
            Assert.Equal("KnjigaBarkodova", r.DataMember)
            Assert.Equal("3870001", CType(r.DataSource, DataSet).Tables("KnjigaBarkodova").Rows(0)("BARKOD"))
        End Using
    End Sub

    <Fact>
    Public Sub RMFZOReportShowsTheFZORows()
        Odgovor("FZO_Report", Tabela("FZO", "SIFRA", "IZNOS"), "<sMessage></sMessage>")
        Using r As New RMFZOReport(New Date(2025, 1, 1), New Date(2025, 1, 31), "3,5")
            Assert.Contains("<NizSkladista>3,5</NizSkladista>", service.LastBody)
            Assert.Equal(2, CType(r.DataSource, DataSet).Tables("FZO").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub RMZZOReportShowsTheZZORows()
        Odgovor("ZZO_Report", Tabela("ZZO", "SIFRA", "IZNOS"), "<sMessage></sMessage>")
        Using r As New RMZZOReport(New Date(2025, 1, 1), New Date(2025, 1, 31), "3")
            Assert.Equal(Tempuri & "ICloudRM5/ZZO_Report", service.LastAction)
            Assert.Equal("ZZO", r.DataMember)
        End Using
    End Sub

    <Fact>
    Public Sub RMKaloReportShowsTheShrinkageRows()
        Odgovor("Kalo_Report", Tabela("Kalo", "SIFRA", "KALO"), "<sMessage></sMessage>")
        Using r As New RMKaloReport(New Date(2025, 1, 1), New Date(2025, 1, 31), "3", "G1", "61", VrsteSkladista.VeleprodajnoSkladiste, True)
            Assert.Contains("<xNizVD>61</xNizVD>", service.LastBody)
            Assert.Equal(2, CType(r.DataSource, DataSet).Tables("Kalo").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub RMIKULObrazacReportShowsTheFormOfTheArticle()
        Odgovor("IKULObrazac_Report", Tabela("IKUL", "DATUM", "ULAZ"))
        Using r As New RMIKULObrazacReport("A1", New Date(2025, 1, 1), New Date(2025, 1, 31), "3")
            Assert.Contains("<ZaSifru>A1</ZaSifru>", service.LastBody)
            Assert.Equal("IKUL", r.DataMember)
        End Using
    End Sub

    <Fact>
    Public Sub RMZadrugeReportShowsTheCooperativeDocument()
        Odgovor("Report_Zadruge", Tabela("Zadruge", "SIFRA", "KOLICINA"), "<sMessage></sMessage>")
        Using r As New RMZadrugeReport(19, True)
            Assert.Contains("<ZagID>19</ZagID>", service.LastBody)
            Assert.Equal(2, CType(r.DataSource, DataSet).Tables("Zadruge").Rows.Count)
        End Using
    End Sub

    ' A reversal R-3 to Servis d.o.o. with its line A1 (Busilica), saved through the service client that ReversiForm's classes
    ' save with: its dispatch note names it and binds the line.
    <Fact>
    Public Sub ReversiOtpremaRptShowsTheItemsOfTheRevers()
        StandIn()
        Dim c As New CloudRMSCH.CloudRMSCHClient
        c.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMSCH"))
        Dim id = c.SaveRevZag(New CloudRMSCH.RMRevZagReq(gFirmaGUID, True, New CloudRMSCH.classRMRevZag With {.P02_REZ_SKLADISTE = 1, .P03_REZ_DOK = "R-3", .P04_REZ_DATDOK = New Date(2025, 2, 3), .P16_REZ_PRIMALACOPIS = "Servis d.o.o."})).newID
        c.SaveRevSta(New CloudRMSCH.RMRevStaReq(gFirmaGUID, True, 0, New CloudRMSCH.classRMRevSta With {.P02_REZ_ID = id, .P03_RES_SIFRA = "A1", .P04_RES_SIFRAOPIS = "Busilica", .P05_RES_KOLICINA = 2D}))
        c.Close()
        Using r As New ReversiOtpremaRpt(id, 0)
            Assert.Contains("R-3", r.txtSubTitle.Text)
            Assert.Equal("DTRevers", r.DataMember)
            Assert.Equal("Busilica", CType(r.DataSource, DataSet).Tables("DTRevers").Rows.Cast(Of DataRow)().Single()("RES_SIFRAOPIS"))
        End Using
    End Sub

    ' A service work order RN-8 with two parts and their warranties, saved as the goods screens save one: its table print
    ' lists both parts, the warranty left out when not asked for.
    <Fact>
    Public Sub RMRadniNalogServisiranjaTABShowsTheServiceOrderTable()
        StandIn()
        Dim nalog = Dokument(New classRMZag With {.P02_RMZ_SKLADISTE = 1, .P03_RMZ_DOK = "RN-8", .P04_RMZ_DATDOK = Today}, "RMS_SIFRA,RMS_GARANCIJA", {"D1", "12"}, {"D2", "24"})
        Using r As New RMRadniNalogServisiranjaTAB(nalog, False, False)
            Dim rn As DataTable = CType(r.DataSource, DataSet).Tables("RNServisa")
            Assert.Equal({"D1", "D2"}, rn.Rows.Cast(Of DataRow)().Select(Function(x) CStr(x("RMS_SIFRA"))).ToArray())
            Assert.Equal("", rn.Rows(0)("GARANCIJA"))
            Assert.Equal("RN-8", r.txtSubTitle.Text)
        End Using
    End Sub

    ' A pro-forma of warehouse 3 saved: the status dialog over the month's pro-formas sets it to 4, as the list reads it back.
    <Fact>
    Public Sub RMPromjenaStatusaPredracunaSetsTheStatusOfTheChosenProFormas()
        StandIn()
        Dokument(New classRMZag With {.P02_RMZ_SKLADISTE = 3, .P09_RMZ_VD = 31, .P03_RMZ_DOK = "P-1", .P04_RMZ_DATDOK = Today}, "")
        Dim predracuni = Function() classRMZag.PopulateGridZagFakt("3", 31, 1, CShort(Today.Year), CShort(Today.Month))
        Using f As New RMPromjenaStatusaPredracuna With {.DTPred = predracuni()}
            f.gcPredracuni.DataSource = f.DTPred
            f.gvPredracuni.SelectAll()
            Assert.Equal(1, f.Promijeni(4))
        End Using
        Assert.Equal(4, CInt(predracuni().Rows.Cast(Of DataRow)().Single()("RMZ_ISPORUKA_STATUS")))
    End Sub

    ' Two invoices of buyer K-5 in warehouse 3 in January (net 100 and 50, tax 17 and 8.50) saved: posted as one collective
    ' invoice on order 10-0001 through a transit account, the order debits the buyer's account and credits the transit
    ' account with their gross.
    <Fact>
    Public Sub RMZbirneFaktureKnjiziFormPostsTheCollectiveInvoice()
        StandIn()
        For Each faktura In {({"F-1", 100D, 17D}), ({"F-2", 50D, 8.5D})}
            Dokument(New classRMZag With {.P02_RMZ_SKLADISTE = 3, .P09_RMZ_VD = 21, .P03_RMZ_DOK = CStr(faktura(0)), .P04_RMZ_DATDOK = New Date(2025, 1, 10), .P13_RMZ_PARTNER = "K-5"},
                     "RMS_SIFRA,RMS_IZLAZVPV,RMS_IZLAZPOREZV", {"A1", faktura(1), faktura(2)})
        Next
        Using f As New RMZbirneFaktureKnjiziForm With {.myKupac = "K-5", .myNizSkladista = "3", .myodDat = New Date(2025, 1, 1), .mydoDat = New Date(2025, 1, 31)}
            f.lueVN.EditValue = "10" : f.txtNalog.Text = "0001" : f.dtDatNalog.DateTime = New Date(2025, 1, 31)
            f.txtKontoKupca.Text = "2110" : f.txtKontoPrelazni.Text = "2190"
            Assert.Equal("", f.Knjizi())
        End Using
        Dim iznos = Function(r As DataRow, k As String) CDec(r(k)).ToString("0.00", Globalization.CultureInfo.InvariantCulture)
        Assert.Equal({"2110|175.50|0.00", "2190|0.00|175.50"}, classGKDnevni.PopulateGrid("10", "0001", 2025S, 0).Rows.Cast(Of DataRow)().
                     Select(Function(r) r("GKM_KONTO") & "|" & iznos(r, "GKM_DUGUJE") & "|" & iznos(r, "GKM_POTRAZUJE")).OrderBy(Function(x) x).ToArray())
    End Sub

    ' An action saved in warehouse 3 and one in 5: warehouse 5's list shows its own.
    <Fact>
    Public Sub SkladAkcijeFormShowsTheActionsOfItsWarehouse()
        StandIn()
        Dim ids As New List(Of Integer)
        For Each skladiste In {3, 5}
            Using f As New SkladAkcijeForm With {.mySkladiste = skladiste}
                f.PopulateGrid()
                Klik(f.btnNovi)
                Assert.Equal(1, f.Snimi())
                ids.Add(CInt(f.dtAkcije.Rows(0)("SKA_ID")))
            End Using
        Next
        Using f As New SkladAkcijeForm With {.mySkladiste = 5}
            f.PopulateGrid()
            Assert.Equal(ids(1), CInt(f.dtAkcije.Rows.Cast(Of DataRow)().Single()("SKA_ID")))
        End Using
    End Sub

    <Fact>
    Public Sub KnjigaRokovaKretanjeShowsTheExpiryMovesOfTheArticle()
        Odgovor("ROK_PopulateROKKRetanje", Tabela("Kretanje", "DOK", "ROK"))
        Using f As New KnjigaRokovaKretanje
            f.txtSifra.Text = "A1"
            f.cboGodina.Properties.Items.Add("2025")
            f.cboGodina.SelectedIndex = 0
            f.PopulateGrid()
            Assert.Contains("<Godina>2025</Godina>", service.LastBody)
            Assert.Equal(2, Redova(f.gcKretanje.DataSource))
        End Using
    End Sub

    <Fact>
    Public Sub KontrolaKolicinaZaNarudzbeShowsTheControlAndRefreshesTheOrder()
        Odgovor("Narudzbe_KontrolniSaCentralnimSkladistem", Tabela("Kontrola", "SIFRA", "KOLICINA"), "<sMsg></sMsg>")
        Dim osvjezeno As Boolean = False
        Using f As New KontrolaKolicinaZaNarudzbe With {.myDobavljac = "D-2", .mySkladPreneseno = 5}
            f.RepopulateCallback = Sub(s As String) osvjezeno = True
            f.lueCentralno.EditValue = 3S
            f.PopulateGrid()
            Assert.Contains("<zaDobavljaca>D-2</zaDobavljaca>", service.LastBody)
            Assert.Equal(2, Redova(f.gcKontrola.DataSource))
            Assert.True(osvjezeno)
        End Using
    End Sub

    <Fact>
    Public Sub NarudzbeDobavZbirnaDetaljiShowsTheItemPerShop()
        Odgovor("ZbirneNar_DetaljiStavke", Tabela("Detalji", "SKLADISTE", "KOLICINA"))
        Using f As New NarudzbeDobavZbirnaDetalji(False) With {.myNAZID = 6, .myNASID = 60, .mySifra = "A1"}
            f.PopulateGrid()
            Assert.Contains("<NasID>60</NasID>", service.LastBody)
            Assert.Equal(2, Redova(f.gcDetalji.DataSource))
        End Using
    End Sub

    <Fact>
    Public Sub RMServisnaFormShowsTheResultOfTheRun()
        Dim dt As DataTable = Tabela("Prenos", "RMZ_ID", "RMZ_DOK").Tables(0)
        Using f As New RMServisnaForm
            f.PorukaKraja(dt, "gotovo")
            Assert.Same(dt, f.gcPrenos.DataSource)
            Assert.Equal("gotovo", f.lblPoruka.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CjenovnikServisiFormGivesTheServiceTheChosenPrices()
        Dim dt As New DataTable("SkladCijene")
        dt.Columns.Add("SKC_SIFRA", GetType(String))
        dt.Columns.Add("SKC_SKLADISTE", GetType(Short))
        dt.Rows.Add("A1", 3S)
        dt.Rows.Add("A2", 3S)
        Using f As New CjenovnikServisiForm With {.mySkladiste = 3}
            f.gcCijene.DataSource = dt
            f.gvCijene.SelectAll()
            f.lueSkladisteNa.EditValue = 5S
            f.spnVrijednost.EditValue = 12.5D
            Dim p As DataTable = f.ParametriDT()
            Assert.Equal(2, p.Rows.Count)
            Assert.Equal(5S, p.Rows(1)("SKLADISTE_NA"))
            Assert.Equal(12.5D, p.Rows(1)("VRIJEDNOST"))
        End Using
    End Sub

    ' The OLAP settings of a firm that has kept the user but not the server: the dialog shows the stored user, so that
    ' accepting it does not write the designer's text over it.
    <Fact>
    Public Sub StatistikaRMPostavkeShowsTheStoredUserWhenNoServerIsSet()
        Dim srv = FirmaSettingsEnum.OLAP_SQLServer.ToString, uid = FirmaSettingsEnum.OLAP_UID.ToString
        Dim stari = {srv, uid}.Where(Function(k) FirmaSettings.Contains(k)).Select(Function(k) CType(FirmaSettings(k), classFirmaSettings)).ToList()
        For Each s In stari
            FirmaSettings.Remove(s.Naziv)
        Next
        FirmaSettings.Add(New classFirmaSettings With {.Naziv = uid, .Value1 = "olap", .Value2 = "", .uBazi = 1}, uid)
        Try
            Using f As New StatistikaRMPostavke
                f.Show()
                Assert.Equal("olap", f.txtUserID.Text)
            End Using
        Finally
            FirmaSettings.Remove(uid)
            For Each s In stari
                FirmaSettings.Add(s, s.Naziv)
            Next
        End Try
    End Sub

End Class
