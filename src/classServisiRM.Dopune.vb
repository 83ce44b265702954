''' <summary>
''' More service jobs of the goods documents: marks and customs numbers written onto existing
''' documents, invoices from calculations and from XML, calculation lines from orders and from a
''' GS transport file, work orders (by sales, sister sub-orders, splits, names, statuses, origin)
''' and transfers from work orders, and the sales and stock of an article over a period, handed
''' to the form's callback. Each member calls its CloudRM5 or CloudRMServisi operation and hands
''' back what the operation answers; the journal types come from their cache.
''' </summary>
Partial Public Class classServisiRM

#Region " Oznake i TKM "

    ''' <summary>Writes the mark (RMZ_POS_SIFRAOSIGURANJA) onto an existing document.</summary>
    Friend Shared Sub Oznaka_UpisNaPostojeciDokument(ByVal ZagID As Integer, ByVal Oznaka As String)
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            JednosmjerniPoziv(Sub() client.RobniDokumenti_UbacivanjeOznaka(gFirmaGUID, ZagID, Oznaka))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Oznaka_UpisNaPostojeciDokument", ex.ToString)
        End Try
    End Sub

    ''' <summary>The same for a transfer, whose receiving document is OtacID.</summary>
    Friend Shared Sub Oznaka_UpisNaPostojeciDokumentPrijenosnice(ByVal ZagID As Integer, ByVal Oznaka As String, ByVal OtacID As Integer)
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            client.RobniDokumenti_UbacivanjeOznakaPrijenosnice(gFirmaGUID, ZagID, Oznaka, OtacID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Oznaka_UpisNaPostojeciDokumentPrijenosnice", ex.ToString)
        End Try
    End Sub

    ''' <summary>Writes the TKM/TKV number (RMZ_TKM) onto an existing document.</summary>
    Friend Shared Sub TKM_UpisNaPostojeciDokument(ByVal ZagID As Integer, ByVal TKM As String)
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            JednosmjerniPoziv(Sub() client.RobniDokumenti_UbacivanjeTKM(gFirmaGUID, ZagID, TKM))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-TKM_UpisNaPostojeciDokument", ex.ToString)
        End Try
    End Sub

#End Region

#Region " Fakture i kalkulacije "

    ''' <summary>Invoices read from an XML file (the data set) made by the service; its answer, empty when done.</summary>
    Friend Shared Function Fakture_ImportXML(ByVal DS As DataSet) As String
        Dim client As CloudRMServisi4.CloudRMServisi4Client = Servisi4()
        Try
            Fakture_ImportXML = client.Fakture_ImportServis(gFirmaGUID, DS)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' The invoice ZagID of the customer gets the lines of a calculation (Stavke); Poruka gets the
    ''' service's notes, "GREŠKA: ..." when it failed.
    ''' </summary>
    Friend Shared Sub Fakture_IzKalkulacija(ByVal Stavke As DataTable, ByVal Kupac As String, ByVal ZagID As Integer, ByVal Datum As Date,
                                            ByVal VS As VrsteSkladista, ByVal Skladiste As Integer, ByRef Poruka As String)
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim odgovor As Integer = 0
            Poruka = NullToPrazno(client.Faktura_iz_Kalkulacije(gFirmaGUID, ZagID, Kupac, Datum, CShort(Skladiste), CShort(VS), Stavke, odgovor))
            client.Close()
        Catch ex As Exception
            client.Abort()
            Poruka = "GREŠKA: " & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Lines of the calculation UZagID from the orders in NizNarudzbi (their ids, comma separated),
    ''' per line or summed; the answer, empty when done.
    ''' </summary>
    Friend Shared Function Kalkulacije_StavkeIzNarudzbi(ByVal NizNarudzbi As String, ByVal UZagID As Integer, ByVal Skladiste As Short, ByVal VS As VrsteSkladista,
                                                        ByVal PoStavkama As Boolean, ByVal JednaNarudzba As Integer) As String
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            Kalkulacije_StavkeIzNarudzbi = client.Kalkulacija_ServisIzNarudzbe(gFirmaGUID, NizNarudzbi, UZagID, Skladiste, CByte(VS), PoStavkama, JednaNarudzba)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    ''' <summary>The lines of a GS transport file (read into the data set) onto the calculation ZagID; the answer.</summary>
    Friend Shared Function Kalkulacije_ImportGS(ByVal DS As DataSet, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Byte) As String
        Dim client As CloudRMServisi2.CloudRMServisi2Client = Servisi2()
        Try
            Kalkulacije_ImportGS = client.Kalkulacije_ImportDS_GS(gFirmaGUID, ZagID, DS, Skladiste, VS, gNC, gZ)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Merges the calculations of the warehouse and document kind into one: the service's merge of
    ''' the documents of a warehouse and kind, calculations counted as goods in. Its answer, shown
    ''' when not empty; empty when done.
    ''' </summary>
    Friend Shared Function Kalkulacije_SpajanjeKalkulacija(ByVal Skladiste As Short, ByVal VD As VrsteDokumenata) As String
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Kalkulacije_SpajanjeKalkulacija = Poruka(client.Zaduge_SpojiDokumente(gFirmaGUID, Skladiste, CShort(VD), True))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-Kalkulacije_SpajanjeKalkulacija", ex.ToString)
            Return ex.Message
        End Try
    End Function

#End Region

#Region " Inventure "

    ''' <summary>
    ''' Joins the lines of the same code of an inventory and brings the book stock of the day onto
    ''' them: the service's job of that name, which reads the lines itself, so the copy of the
    ''' lines the form passes is not sent. The answer, empty when done.
    ''' </summary>
    Friend Shared Function Inventure_SpajanjeSifriAzuriranjeStanja_LocalProcessing(ByVal ZagID As Integer, ByVal NaDan As Date, ByVal Skladiste As Short, ByVal VS As Short,
                                                                                   ByVal Stavke As DataTable) As String
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Inventure_SpajanjeSifriAzuriranjeStanja_LocalProcessing = client.Inventure_SpajanjeSifriAzuriranjeStanja(gFirmaGUID, ZagID, Skladiste, VS, NaDan)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

#End Region

#Region " Radni nalozi "

    ''' <summary>
    ''' The lines of the work order ZagID for the split dialog (quantities to split, or material
    ''' shares); the service's table. The dialog passes the order's parent and its mode too; the
    ''' operation takes only the order.
    ''' </summary>
    Friend Shared Function RadniNalog_GridCjepanje(ByVal OtacID As Integer, ByVal ZagID As Integer, ByVal Posiljalac As Short) As DataTable
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim sOdgovor As String = String.Empty
            RadniNalog_GridCjepanje = client.RadniNalog_GridCijepanjeNaloga(gFirmaGUID, ZagID, sOdgovor)
            client.Close()
            Poruka(sOdgovor)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-RadniNalog_GridCjepanje", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>
    ''' The invoices (VD 2, or 3 with the pro-formas) of the warehouse on the day from which work
    ''' orders can be made; the service's table, empty when it sends none.
    ''' </summary>
    Friend Shared Function RadniNalozi_ServisiPopulateGrid(ByVal Skladiste As Integer, ByVal NaDan As Date, ByVal VD As Short) As DataTable
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            Dim sMessage As String = String.Empty
            Dim isZip As Boolean = False
            Dim bajtovi As Byte() = client.RadniNalozi_ServisPoProdajiGrid(gFirmaGUID, VD, Skladiste, NaDan, sMessage, isZip)
            client.Close()
            Poruka(sMessage)
            Return TablicaIzBajtova(bajtovi, isZip)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-RadniNalozi_ServisiPopulateGrid", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>
    ''' Work orders made from the sales in NizZag (invoice ids, comma separated) of the day: the
    ''' material from MaterijalnoSkladiste, the products into SkladisteProizvoda; Nacin 0, 1 or 2 is
    ''' one order in all, per customer or per invoice. The answer; "ERROR: ..." when the call fails.
    ''' </summary>
    Friend Shared Function RadniNalozi_KreirajPoProdaji(ByVal NizZag As String, ByVal MaterijalnoSkladiste As Short, ByVal SkladisteProizvoda As Short, ByVal NaDan As Date,
                                                        ByVal VD As Byte, ByVal Nacin As Byte) As String
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            RadniNalozi_KreirajPoProdaji = client.RadniNalozi_NaOsnovuProdaje(gFirmaGUID, NizZag, NaDan, MaterijalnoSkladiste, SkladisteProizvoda, VD, Nacin)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return "ERROR: " & ex.Message
        End Try
    End Function

    ''' <summary>The sister sub-orders of the work order ZagID; the answer, empty when done.</summary>
    Friend Shared Function RadniNalozi_KreirajPodNalogeSestrinske(ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Partner As String, ByVal UgovorID As Integer,
                                                                  ByVal PrateciDok As String, ByVal Vezni As String, ByVal KrajnjiDatumOsnovnog As Date) As String
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            RadniNalozi_KreirajPodNalogeSestrinske = client.RadniNalozi_KreiranjePodNaloga(gFirmaGUID, Skladiste, ZagID, Partner, PrateciDok, UgovorID, Vezni, KrajnjiDatumOsnovnog)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Work orders from a GS file (its bytes): material from Skladiste1, products into Skladiste2
    ''' of kind VS2, for the customer on the day, under the tender (0 for none); the answer.
    ''' </summary>
    Friend Shared Function RadniNalozi_ImportGS(ByVal Podaci As Byte(), ByVal Skladiste1 As Short, ByVal Skladiste2 As Short, ByVal VS2 As Byte, ByVal Kupac As String,
                                                ByVal Datum As Date, ByVal ObrJed As String, ByVal Tender As Object) As String
        Dim client As CloudRMServisi2.CloudRMServisi2Client = Servisi2()
        Try
            RadniNalozi_ImportGS = client.RadniNalog_ImportByte_GS(gFirmaGUID, Podaci, Skladiste1, Skladiste2, VS2, Kupac, Datum, ObrJed, CInt(NullToNula(Tender)))
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    ''' <summary>Adds the names (UCD) to the lines of the work order; the service's report.</summary>
    Friend Shared Function RadniNalozi_DodavanjeUCDova(ByVal ZagID As Integer, ByVal OtacID As Integer) As String
        Return NaimenovanjaNaloga(True, ZagID, OtacID)
    End Function

    ''' <summary>Writes off the names (UCD) of the work order; the service's report.</summary>
    Friend Shared Function RadniNalozi_RazduzivanjeUCDova(ByVal ZagID As Integer, ByVal OtacID As Integer) As String
        Return NaimenovanjaNaloga(False, ZagID, OtacID)
    End Function

    ''' <summary>The CloudRM5 job that adds (Dodavanje) or writes off the names of a work order.</summary>
    Private Shared Function NaimenovanjaNaloga(ByVal Dodavanje As Boolean, ByVal ZagID As Integer, ByVal OtacID As Integer) As String
        Dim client As CloudRM5.CloudRM5Client = RM5()
        Try
            If Dodavanje Then
                NaimenovanjaNaloga = client.RadniNalozi_DodavanjeNaimenovanja(gFirmaGUID, ZagID, OtacID)
            Else
                NaimenovanjaNaloga = client.RadniNalozi_RazduzivanjeNaimenovanja(gFirmaGUID, ZagID, OtacID)
            End If
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return ex.Message
        End Try
    End Function

    ''' <summary>The statuses (RMZ_ID, STATUS) of the work orders in NizID (ids, comma separated).</summary>
    Friend Shared Function RadniNalozi_ProvjeriStatuse(ByVal NizID As String) As DataTable
        Return ProvjeraNaloga(False, NizID)
    End Function

    ''' <summary>
    ''' The origin check of the material built into the work orders in NizID: per order (RMZ_ID)
    ''' its share (POSTO) of material of non-EU origin.
    ''' </summary>
    Friend Shared Function RadniNalozi_ProvjeraPorijekla_8_Posto(ByVal NizID As String) As DataTable
        Return ProvjeraNaloga(True, NizID)
    End Function

    ''' <summary>The CloudRM5 check of the work orders in NizID: their origin (Porijeklo) or their statuses.</summary>
    Private Shared Function ProvjeraNaloga(ByVal Porijeklo As Boolean, ByVal NizID As String) As DataTable
        Dim client As CloudRM5.CloudRM5Client = RM5()
        Try
            Dim sMessage As String = String.Empty
            If Porijeklo Then
                ProvjeraNaloga = client.RadniNalozi_ProvjeraEUProrijekla(gFirmaGUID, NizID, sMessage)
            Else
                ProvjeraNaloga = client.RadniNalozi_ProvjeraStatusa(gFirmaGUID, NizID, sMessage)
            End If
            client.Close()
            Poruka(sMessage)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classServisiRM-ProvjeraNaloga", ex.ToString)
            Return Nothing
        End Try
    End Function

#End Region

#Region " Prijenosnice iz radnih naloga "

    ''' <summary>
    ''' The lines of a transfer (ZagID, its receiving document OtacID) from the work orders in
    ''' NizRadnihNaloga (their ids, comma separated), which go to the service as a table of RMZ_ID;
    ''' the delivery kind goes as the price method. The service's notes, "GREŠKA: ..." when it failed.
    ''' </summary>
    Friend Shared Function PrijenosniceizRadnihNaloga(ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal Sklad1 As Integer, ByVal Sklad2 As Integer,
                                                      ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal VrstaIsporuke As Short,
                                                      ByVal NizRadnihNaloga As String) As String
        Dim nalozi As New DataTable("RadniNalozi")
        nalozi.Columns.Add("RMZ_ID", GetType(Integer))
        For Each id As String In NizRadnihNaloga.Split(","c)
            If id <> "" Then nalozi.Rows.Add(CInt(id))
        Next
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Dim odgovor As Integer = 0
            PrijenosniceizRadnihNaloga = NullToPrazno(client.Prijenosnice_PravljenjeOdRadnihNaloga(gFirmaGUID, ZagID, OtacID, CShort(Sklad1), CShort(Sklad2), VS1, VS2, Datum,
                                                                                                  gNC, gK, gZ, VrstaIsporuke, gLanguage, nalozi, 0, odgovor))
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return "GREŠKA: " & ex.Message
        End Try
    End Function

#End Region

#Region " Mobilni citaci "

    ''' <summary>UNITECH (barkod, kol): "barcode,quantity" lines; every line gets the caller's partner.</summary>
    Friend Shared Function Servis_Unitech2(ByVal Putanja As String, ByVal Partner As String) As DataTable
        Return CitacUStavke(Putanja, ",", 0, 1, 2, Partner)
    End Function

    ''' <summary>UNITECH (partner,barkod,kol): "partner,barcode,quantity" lines.</summary>
    Friend Shared Function Servis_Unitech(ByVal Putanja As String) As DataTable
        Return CitacUStavke(Putanja, ",", 1, 2, 3, String.Empty)
    End Function

    ''' <summary>
    ''' SYMBOL: "barcode;quantity" lines. The calling document (Posiljalac) is taken, but the file
    ''' carries no field that depends on it.
    ''' </summary>
    Friend Shared Function Servis_Symbol(ByVal Putanja As String, ByVal Posiljalac As String) As DataTable
        Return CitacUStavke(Putanja, ";", 0, 1, 2, String.Empty)
    End Function

    ''' <summary>METROLOGIC: "barcode,quantity" lines.</summary>
    Friend Shared Function Servis_Metrologic(ByVal Putanja As String) As DataTable
        Return CitacUStavke(Putanja, ",", 0, 1, 2, String.Empty)
    End Function

    ''' <summary>
    ''' Reads the export file of a mobile reader into the table "stavke" (PARTNER, BARKOD, KOL) that
    ''' the MobilniCitaci operations take: fields are numbered from 1, PoljePartner 0 means the
    ''' partner comes from Partner; lines without a barcode are skipped. On a fault the message is
    ''' shown and the table comes back empty.
    ''' </summary>
    Private Shared Function CitacUStavke(ByVal Putanja As String, ByVal Separator As String, ByVal PoljePartner As Integer, ByVal PoljeBarkod As Integer,
                                         ByVal PoljeKol As Integer, ByVal Partner As String) As DataTable
        Dim stavke As New DataTable("stavke")
        stavke.Columns.Add("PARTNER", GetType(String))
        stavke.Columns.Add("BARKOD", GetType(String))
        stavke.Columns.Add("KOL", GetType(Decimal))
        Dim citac As New clsCSVParse()
        citac.FieldSeperator = Separator
        citac.EncodingToUse = System.Text.Encoding.Default
        citac.Filename = Putanja
        If Not citac.Status Then
            WarningMessage(citac.GetErrorMessage)
            Return stavke
        End If
        Try
            While citac.LoadNextLine
                If citac.GetField(PoljeBarkod) <> "" Then
                    stavke.Rows.Add(If(PoljePartner = 0, Partner, citac.GetField(PoljePartner)), citac.GetField(PoljeBarkod), CDec(citac.GetField(PoljeKol)))
                End If
            End While
        Catch ex As Exception
            WarningMessage(ex.Message)
            stavke.Rows.Clear()
        End Try
        Return stavke
    End Function

#End Region

#Region " Deklaracije cjenovnika "

    ''' <summary>
    ''' The declarations of the chosen price-list articles (their PLUs in SIF, the print table DT)
    ''' as XML, saved where the user chooses.
    ''' </summary>
    Friend Shared Sub Servis_ExportDeklaracija_Cjenovnik_XML(ByVal SIF As String, ByVal Kolicinski As Boolean, ByVal DT As DataTable)
        Dim ds As New DataSet("Deklaracije")
        ds.Tables.Add(DeklaracijeCjenovnika(SIF, Kolicinski, DT))
        Using ms As New IO.MemoryStream
            ds.WriteXml(ms)
            SnimiFajl(ms.ToArray, "DeklaracijaCjenovnik", "xml")
        End Using
    End Sub

    ''' <summary>The same declarations as CSV: one line per article, every field ended by ";", UTF-16.</summary>
    Friend Shared Sub Servis_ExportDeklaracija_Cjenovnik_CSV(ByVal SIF As String, ByVal Kolicinski As Boolean, ByVal DT As DataTable)
        Dim sb As New System.Text.StringBuilder
        For Each r As DataRow In DeklaracijeCjenovnika(SIF, Kolicinski, DT).Rows
            sb.Append(String.Join(";", r.ItemArray) & ";" & vbCrLf)
        Next
        SnimiFajl(System.Text.Encoding.Unicode.GetBytes(sb.ToString), "DeklaracijaCjenovnik", "csv")
    End Sub

    ''' <summary>
    ''' One declaration row per PLU of SIF, in SIF's order, with the fields of the program's own
    ''' declaration CSV (auxiliary documents): the article, its producer, importer and country,
    ''' no document number, the quantity twice (the row's KOL when Kolicinski, else 1), the print
    ''' table's two prices in its order (SKC_CIJENA, SKC_CIJENADRUGA), tariff and its percent, the
    ''' article's other data, the producer's address and contacts, this year, and an empty customs field.
    ''' </summary>
    Private Shared Function DeklaracijeCjenovnika(ByVal SIF As String, ByVal Kolicinski As Boolean, ByVal DT As DataTable) As DataTable
        Dim dek As New DataTable("Deklaracija")
        For Each polje As String In {"SIFRA", "NAZIV", "NAPOMENA", "JM", "KATBR", "PAKOVANJE", "PROIZVODJAC", "UVOZNIK", "ZEMLJA_PORIJEKLA", "DOKUMENT", "KOLICINA",
                                     "KOLICINA_KARTICE", "CIJENA", "CIJENA_DRUGA", "TARIFA", "TARIFA_POSTO", "GRUPA", "GRUPA_NAZIV", "MASA_NETO", "MASA_BRUTO", "ZAPREMINA",
                                     "MARKA", "RANG", "BREND", "ORG_BROJ", "CARINSKA_TARIFA", "ZAMJENSKI", "PROIZVODJAC_ADRESA", "PROIZVODJAC_POSTA", "PROIZVODJAC_TEL",
                                     "PROIZVODJAC_FAX", "PROIZVODJAC_MAIL", "PROIZVODJAC_GRAD", "GODINA", "CARINA"}
            dek.Columns.Add(polje, GetType(String))
        Next
        For Each plu As String In SIF.Split(","c)
            Dim redovi As DataRow() = DT.Select("PLU = " & CInt(plu))
            If redovi.Length = 0 Then Continue For
            Dim kol As Object = If(Kolicinski, redovi(0)("KOL"), 1)
            Dim sifra As String = NullToPrazno(redovi(0)("SKC_SIFRA"))
            Using art As New classArtikal(sifra)
                Dim drzava As DataRow = If(art.ZemljaPorijekla > 0, classDrzaveKantoniOpcine.cacheDrzave.Rows.Find(art.ZemljaPorijekla), Nothing)
                Dim tarifa As DataRow = If(NullToPrazno(art.Tarifa) <> "", classTarife.cacheTarife.Rows.Find(art.Tarifa), Nothing)
                Dim proizvodjac As String() = PartnerZaDeklaraciju(art.ProizvId)
                dek.Rows.Add(sifra, art.Naziv, art.Naziv2.Replace(vbCrLf, " "), art.JM, art.KatBr, art.Pakovanje, proizvodjac(0), PartnerZaDeklaraciju(art.Uvoznik)(0),
                             If(drzava Is Nothing, "", drzava("DR_IME")), "", kol, kol, redovi(0)("SKC_CIJENA"), redovi(0)("SKC_CIJENADRUGA"), art.Tarifa,
                             If(tarifa Is Nothing, "", tarifa("TAR_POSTO")), art.Grupa, art.GrupaNaziv, art.MasaNeto, art.MasaBruto, art.Zapremina, art.Marka, art.Rang,
                             art.Brend, art.OrgBroj, art.CarinskaTarifa, art.Zamjenski, proizvodjac(1), proizvodjac(2), proizvodjac(3), proizvodjac(4), proizvodjac(5),
                             proizvodjac(6), Today.Year, "")
            End Using
        Next
        Return dek
    End Function

    ''' <summary>A partner's name, street, post code, phone, fax, e-mail and town; empty fields for no partner.</summary>
    Private Shared Function PartnerZaDeklaraciju(ByVal Sifra As String) As String()
        If NullToPrazno(Sifra) = "" Then Return {"", "", "", "", "", "", ""}
        Using p As New classPartneri(Sifra)
            Return {p.Naziv, p.Ulica, p.Zip, p.Tel, p.Fax, p.Email, p.GradIme}
        End Using
    End Function

#End Region

#Region " Prodaja i stanje artikla "

    ''' <summary>
    ''' The sales and stock of an article by warehouse between two dates, with the lowest purchase
    ''' price as the message ("price#date"): to the form's PopulateGridProdaje_i_StanjaCallback(table,
    ''' message); a failed call gives "ERROR: " and its text.
    ''' </summary>
    Friend Sub PopulateGridProdaje_i_Stanja(ByVal Sifra As String, ByVal OdDat As Date, ByVal DoDat As Date)
        Dim dt As New DataTable
        Dim sOdgovor As String = String.Empty
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            dt = client.ArtikalInfo_Datumi_ZaPripremniCjen(gFirmaGUID, Sifra, New Guid(GetUser.UserID), OdDat, DoDat, sOdgovor)
            client.Close()
        Catch ex As Exception
            client.Abort()
            sOdgovor = "ERROR: " & ex.Message
        End Try
        Javi("PopulateGridProdaje_i_StanjaCallback", dt, sOdgovor)
    End Sub

#End Region

#Region " Glavna knjiga "

    ''' <summary>
    ''' The journal types (VN, VN_NAZIV) for the journal turnover query, from the cache of journal
    ''' types; Nothing when the cache is empty.
    ''' </summary>
    Friend Shared Function PopulateGridVN() As DataTable
        If classVrsteNaloga.cacheVrsteNaloga Is Nothing OrElse classVrsteNaloga.cacheVrsteNaloga.Rows.Count = 0 Then Return Nothing
        Using dv As New DataView(classVrsteNaloga.cacheVrsteNaloga)
            dv.Sort = "VN"
            Return dv.ToTable(False, "VN", "VN_NAZIV")
        End Using
    End Function

#End Region

#Region " Mobilni citaci (fakture) "
    ''' <summary>Scanner lines into an invoice, as MobilniCitaci_Kalkulacija sends them into a calculation; the callers give no date, so today is sent.</summary>
    Friend Shared Function MobilniCitaci_Faktura(ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal VS As Short,
                                                 ByVal DTStavke As DataTable, ByVal NoviDok As Boolean) As String
        Dim odgovor As Integer = 0
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            MobilniCitaci_Faktura = client.Fakture_MobilniCitaci(gFirmaGUID, ZagID, Skladiste, Today, VS, DTStavke, NoviDok, 0, 0, 0, odgovor)
            client.Close()
        Catch ex As Exception
            client.Abort()
            MobilniCitaci_Faktura = ex.Message
        End Try
    End Function
#End Region

End Class
