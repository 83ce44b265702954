' Saves a POS receipt and handles related follow-up work for the register. It writes the receipt
' header and items either through the online saver classes or into the offline cache. It closes
' orders locally or through a web service, sends pump totalizer readings, and computes
' loyalty-card points. The receipt and both order-closing methods end by calling _callClientFinal,
' and the receipt path passes the new document number and header ID to it. Online or offline is
' chosen from gOnlineOffLine, and web-service clients take credentials from gAutoLoginKorisnik and
' gAutoLoginPassword and endpoint addresses from Get_BL_Service_URI.
Imports LineWin.modPomocneFunkcije
Imports LineWin.modConstants
Imports System.ServiceModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports LineWin.CloudRM
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils.Menu
Imports System.Data.SqlClient

Partial Public Class classPOSKasa
    Implements IDisposable

    ''' <summary>
    ''' Builds a classRMZag header from the customer and POS data. It then either saves the header
    ''' via classRMSnimiZagAsync and the items via classRMSnimiStaAsync, or adds header, DTNP and
    ''' item rows to classRMOffLine.cachoRM. DTStavke rows are modified in place. On an online
    ''' header error it warns and returns early without calling _callClientFinal.
    ''' </summary>
    Friend Sub SnimiRacunAsync_Touch(ByVal KupacPrimalac As KupacPrimalacStrukturaPOS, ByVal DTStavke As System.Data.DataTable, ByVal DTNP As System.Data.DataTable, ByVal SkladID As Short,
                               ByVal Kasa As Short,
                               ByVal BF As String, ByVal RF As String, ByVal Stol As Short, ByVal VD As VrsteDokumenata, ByVal Smjena As Integer, ByVal JuzerID As Guid,
                               ByVal iskoristeniVaucer As String, ByVal LyonessCardID As String,
                               ByVal potrosacKartica As KontaktStruktura, ByVal UtroseniBodovi As Decimal, ByVal IDZing_ZaReklamirane As Long, ByVal ovajKonobar As classUser)


        Dim razmjena As New classRMZag()

        Dim greska As String = ""
        ' The invoice number is requested for the store, the current year and the document type
        ' before the header is filled. The same number goes to both P03_RMZ_DOK and
        ' P24_RMZ_DOKPRATECI and is later passed to _callClientFinal.
        Dim noviBrojFak As String = razmjena.DajMiNoviBrojFakture(SkladID, CShort(Year(Now)), VD, False, "")

        Dim zagID As Integer = 0

        With razmjena
            ' NewInt supplies a provisional header ID. The online path replaces it with the ID
            ' returned from SnimiZagSync, while the offline path keeps it and stamps it onto the
            ' cached rows.
            zagID = NewInt() : .P01_RMZ_ID = zagID
            .P02_RMZ_SKLADISTE = SkladID
            .P03_RMZ_DOK = noviBrojFak
            .P04_RMZ_DATDOK = FormatDateTime(Now, DateFormat.ShortDate)
            .P08_RMZ_OBRJED = KupacPrimalac.ObrJedPartner

            .P09_RMZ_VD = VD
            ' Only the three invoice types get a text sub-type: an empty RF gives "Normalna
            ' faktura" and any other RF gives "Reklamirana faktura". Every other document type
            ' stores the string "0".
            If VD = VrsteDokumenata.MaloprodajneFakture Or VD = VrsteDokumenata.ProizvodneFakture Or VD = VrsteDokumenata.VeleprodajneFakture Then
                If RF = "" Then
                    .P10_RMZ_PodVD = "Normalna faktura"
                Else
                    .P10_RMZ_PodVD = "Reklamirana faktura"
                End If
            Else
                .P10_RMZ_PodVD = CStr(0)
            End If

            .P11_RMZ_OTAC_ID = 0
            .P12_RMZ_NAPOMENA = ""
            .P13_RMZ_PARTNER = KupacPrimalac.Kupac
            .P14_RMZ_KONTOPAR = KupacPrimalac.KontoPar
            .P15_RMZ_PRIMALAC = KupacPrimalac.Primalac
            .P16_RMZ_PRIMALACOPIS = KupacPrimalac.PrimalacOpis
            .P17_RMZ_DPO = FormatDateTime(Now, DateFormat.ShortDate)
            .P18_RMZ_PDVOSNOVICA = 0
            .P19_RMZ_STATVRIJEDNOST = 0
            .P20_RMZ_PDVDA = 0
            .P21_RMZ_PDVNE = 0
            .P22_RMZ_ZAVPOSTO = 0
            .P23_RMZ_PDVKNJIGA = CShort(KupacPrimalac.KnjigaKIFKupac)
            .P24_RMZ_DOKPRATECI = noviBrojFak
            .P25_RMZ_DATDOKPRATECI = FormatDateTime(Now, DateFormat.ShortDate)

            .P26_RMZ_BF = BF
            .P27_RMZ_RF = RF
            .P28_RMZ_POS_KASA = Kasa
            .P29_RMZ_POS_SMJENA = Smjena

            ' For the three pro-forma types the POS status depends on the table: Stol -42 gives 1
            ' and any other table gives 0. All other document types get 1.
            If VD = VrsteDokumenata.MaloprodajniPredracuni Or VD = VrsteDokumenata.ProizvodniPredracuni Or VD = VrsteDokumenata.VeleprodajniPredracuni Then
                If Stol = -42 Then
                    .P30_RMZ_POS_STATUS = 1
                Else
                    .P30_RMZ_POS_STATUS = 0
                End If
            Else
                .P30_RMZ_POS_STATUS = 1
            End If

            ' -42 is never stored as a table number; it is written as table 0, and any other Stol
            ' is copied as is.
            If Stol = -42 Then
                .P31_RMZ_POS_STOL = 0
            Else
                .P31_RMZ_POS_STOL = Stol
            End If

            .P32_RMZ_POS_IZNOSSABODOVA = 0
            .P33_RMZ_POS_SIFRAOSIGURANJA = CStr(0)
            .P34_RMZ_MJESEC_PUMPA = 0
            .P35_RMZ_GODINA_PISTOLJ = 0
            .P36_RMZ_REAL_UGOVORID = 0
            .P37_RMZ_KNJIZENO = False
            .P38_RMZ_FAKIZNOS = 0
            .P39_RMZ_FAKPOPUST = 0
            ' Currency is the company's domestic currency. The amount and VAT fields above start
            ' at zero and are not computed in this method.
            .P40_RMZ_VALUTA = GetFirma.DomVal
            .P41_RMZ_USERID = JuzerID
            .P42_RMZ_ISPORUKA_NACIN = 0
            .P43_RMZ_ISPORUKA_STATUS = 0
            .P44_RMZ_ISPORUKA_BESPLATNA = True
            .P45_RMZ_ISPORUKA_BROJ = 0
        End With

        ' The two paths differ in where the header ID comes from and where the rows end up. Both
        ' then dispose the header and call _callClientFinal.
        If gOnlineOffLine = OnlineOffLine.OnLine Then

            ' SnimiZagSync saves the header synchronously, with iTip 1 and DTNP attached as
            ' pomocniDT, and returns the stored header ID. Errors come back as text in greska
            ' rather than as an exception.
            zagID = New classRMSnimiZagAsync(True, razmjena, iskoristeniVaucer, LyonessCardID) With {.iTip = 1, .pomocniDT = DTNP}.SnimiZagSync(greska)
            ' Any error text stops here before items are written, so items are not saved for a
            ' failed header, and _callClientFinal is skipped.
            If Not String.IsNullOrEmpty(greska) Then
                WarningMessage(greska)
                razmjena.Dispose()
                Exit Sub
            End If
            Dim classSTA As classRMSnimiStaAsync
            classSTA = New classRMSnimiStaAsync
            Dim i As Integer
            ' Each item row gets the final header ID, parent 0, the user and the current time, and
            ' four text fields are blanked. RMS_DODATNIOPIS is replaced with an empty string only
            ' when it is DBNull.
            For i = 0 To DTStavke.Rows.Count - 1
                DTStavke.Rows(i).Item("RMZ_ID") = zagID
                DTStavke.Rows(i).Item("RMS_OTACID") = 0
                DTStavke.Rows(i).Item("RMS_USERID") = JuzerID
                DTStavke.Rows(i).Item("RMS_DATUM_VRIJEME") = Now
                DTStavke.Rows(i).Item("RMS_POS_DOKTOR") = ""
                DTStavke.Rows(i).Item("RMS_SERBR") = ""
                DTStavke.Rows(i).Item("RMS_GARANCIJA") = ""
                DTStavke.Rows(i).Item("RMS_ROK") = ""
                If IsDBNull(DTStavke.Rows(i).Item("RMS_DODATNIOPIS")) Then
                    DTStavke.Rows(i).Item("RMS_DODATNIOPIS") = ""
                End If
            Next
            ' Accepting the edits before SnimiSveStavkePrekoDT gets a copy leaves the caller's
            ' stamped DTStavke separate from the table the saver works on.
            DTStavke.AcceptChanges()

            ' greska is reset first so that text left from the header step is not reported twice.
            ' An item error is only shown as a warning, and the method still goes on to
            ' _callClientFinal.
            greska = "" : classSTA.SnimiSveStavkePrekoDT(DTStavke.Copy(), greska)
            If Not String.IsNullOrEmpty(greska) Then WarningMessage(greska)

        Else ' Ako nema interneta

            ' Offline, DodajDataRow fills a new tblRMZag row of the shared cache from the header,
            ' which still carries the provisional zagID.
            classRMOffLine.cachoRM.Tables("tblRMZag").Rows.Add(razmjena.DodajDataRow(razmjena, classRMOffLine.cachoRM.Tables("tblRMZag").NewRow()))
            Dim i As Integer
            ' DTNP rows take the provisional header ID before DodajNPOffLine stores them against
            ' P01_RMZ_ID, which holds the same value.
            For i = 0 To DTNP.Rows.Count - 1
                DTNP.Rows(i).Item("RMZ_ID") = zagID
            Next
            DTNP.AcceptChanges()
            classRMOffLine.DodajNPOffLine(razmjena.P01_RMZ_ID, True, DTNP)
            ' Each item row is accepted before ImportRow because ImportRow keeps the row state, so
            ' the copies arrive in tblRMSta as unchanged rows.
            For Each red As DataRow In DTStavke.Rows
                red("RMZ_ID") = zagID
                red.AcceptChanges()
                classRMOffLine.cachoRM.Tables("tblRMSta").ImportRow(red)
            Next
            ' The whole cache is accepted before XML_Sync runs, so every row added above,
            ' including the header and DTNP rows, is unchanged at that point.
            classRMOffLine.cachoRM.AcceptChanges()
            XML_Sync("RM")
        End If

        razmjena.Dispose()

        ' Reached on both paths except after an online header failure. The header ID passed is the
        ' server-issued one online and the provisional NewInt value offline.
        Me._callClientFinal(noviBrojFak, zagID, ovajKonobar)

    End Sub

    Friend Sub OznaciNarudzbeKaoZatvorene_LokalniSQL(ByVal nizNaruzbi As String, ByVal narudzbeSuZaglavlja As Boolean, ByVal MoguciKupacKodZatvaranjaNarudzbi As String, ByVal sveUOtacID As Integer)

        Dim i As Integer = 0
        Dim tuStr As String = ""
        Dim auxCon As New System.Data.SqlClient.SqlConnection(GetDBLokalniPOS)
        ' Each comma-separated entry is trimmed and converted with CLng before being joined back
        ' into the IN list, so "12, 7 ,30" becomes "12,7,30". An entry such as "x" makes CLng
        ' throw before the connection is opened.
        Dim sigurniNiz As String = String.Join(",", nizNaruzbi.Split(","c).Select(Function(idNar) CLng(idNar.Trim()).ToString()))

        Try
        auxCon.Open()
        If narudzbeSuZaglavlja Then
            tuStr = "SET NOCOUNT ON " & vbNewLine
            tuStr = tuStr & " UPDATE dbo.tblRMZag " & vbNewLine
            ' Closing a header sets RMZ_PodVD to 10 and RMZ_POS_STATUS to 1 and links it to
            ' sveUOtacID.
            tuStr = tuStr & " SET RMZ_PodVD=10, RMZ_POS_STATUS = 1,RMZ_OTAC_ID=" & sveUOtacID & vbNewLine
            ' The partner clause is added only when a customer was given, and the parameter is
            ' added below under the same test, so the SQL text and the parameter list stay in
            ' step.
            If Not String.IsNullOrEmpty(MoguciKupacKodZatvaranjaNarudzbi) Then
                tuStr = tuStr & " , RMZ_PARTNER=@Partner, RMZ_PRIMALAC=@Partner "
            End If
            tuStr = tuStr & " WHERE (RMZ_ID IN (" & sigurniNiz & ")) " & vbNewLine
        Else
            tuStr = "SET NOCOUNT ON " & vbNewLine
            tuStr = tuStr & " UPDATE dbo.tblRMSta " & vbNewLine
            ' In item mode the selected items are only tagged with -3; whether their headers close
            ' is decided by the count check that follows.
            tuStr = tuStr & " SET RMS_OTACID=-3 " & vbNewLine
            tuStr = tuStr & " WHERE (RMS_ID IN (" & sigurniNiz & ")) " & vbNewLine
        End If

        Dim command As System.Data.SqlClient.SqlCommand = New System.Data.SqlClient.SqlCommand(tuStr, auxCon) With {
            .CommandType = CommandType.Text
         }
        If Not String.IsNullOrEmpty(MoguciKupacKodZatvaranjaNarudzbi) Then command.Parameters.AddWithValue("@Partner", MoguciKupacKodZatvaranjaNarudzbi)

        command.ExecuteNonQuery()
        command.Dispose()

        If Not narudzbeSuZaglavlja Then
            Dim zagListaIzStavki As String = ""
            Dim dr1 As SqlDataReader
            Dim DTZagDirekt As New System.Data.DataTable("Zags")
            tuStr = "SET NOCOUNT ON " & vbNewLine
            ' The distinct header IDs of the tagged items are gathered into a comma list. For
            ' example, items 101 and 102 of header 7 plus item 205 of header 9 give "7,9".
            tuStr = "SELECT DISTINCT RMZ_ID FROM dbo.tblRMSta WHERE RMS_ID IN (" & sigurniNiz & ") " & vbNewLine
            Dim commandZag As System.Data.SqlClient.SqlCommand = New System.Data.SqlClient.SqlCommand(tuStr, auxCon) With {
               .CommandType = CommandType.Text
            }

            dr1 = commandZag.ExecuteReader()
            commandZag.Dispose()

            Do While (dr1.Read())
                If zagListaIzStavki = "" Then
                    zagListaIzStavki = CStr(dr1.Item("RMZ_ID"))
                Else
                    zagListaIzStavki = zagListaIzStavki & "," & dr1.Item("RMZ_ID")
                End If
            Loop
            dr1.Close()

            tuStr = "SET NOCOUNT ON " & vbNewLine
            tuStr = tuStr & "SELECT  " & vbNewLine
            ' For each collected header the query returns TotalCount, all its items, and iCount,
            ' its items whose RMS_OTACID is not 0.
            tuStr = tuStr & vbTab & "(SELECT COUNT(*) as Icon FROM dbo.tblRMSta rs WHERE rs.RMZ_ID= dbo.tblRMSta.RMZ_ID ) as TotalCount, " & vbNewLine
            tuStr = tuStr & "    COUNT(RMZ_ID) AS iCount, RMZ_ID " & vbNewLine
            tuStr = tuStr & "FROM          dbo.tblRMSta " & vbNewLine
            tuStr = tuStr & "WHERE      (RMS_OTACID <> 0) " & vbNewLine
            tuStr = tuStr & "GROUP BY RMZ_ID " & vbNewLine
            tuStr = tuStr & "HAVING       (RMZ_ID IN (" & zagListaIzStavki & "))  " & vbNewLine

            Dim CommandZAGStanja As System.Data.SqlClient.SqlCommand = New System.Data.SqlClient.SqlCommand(tuStr, auxCon) With {
               .CommandType = CommandType.Text
            }

            dr1 = CommandZAGStanja.ExecuteReader()
            CommandZAGStanja.Dispose()

            DTZagDirekt.Load(dr1)
            If DTZagDirekt.Rows.Count > 0 Then
                For i = 0 To DTZagDirekt.Rows.Count - 1
                    ' A header closes only when none of its items still has RMS_OTACID 0. With 5
                    ' items and iCount 5 it gets the same update as in header mode; with iCount 3
                    ' it stays open.
                    If DTZagDirekt.Rows(i).Item("TotalCount") = DTZagDirekt.Rows(i).Item("iCount") Then
                        tuStr = "SET NOCOUNT ON " & vbNewLine
                        tuStr = tuStr & " UPDATE dbo.tblRMZag " & vbNewLine
                        tuStr = tuStr & " SET RMZ_PodVD=10, RMZ_POS_STATUS = 1,RMZ_OTAC_ID=" & sveUOtacID & vbNewLine
                        If Not String.IsNullOrEmpty(MoguciKupacKodZatvaranjaNarudzbi) Then
                            tuStr = tuStr & " , RMZ_PARTNER=@Partner, RMZ_PRIMALAC=@Partner "
                        End If
                        tuStr = tuStr & " WHERE RMZ_ID=" & DTZagDirekt.Rows(i).Item("RMZ_ID") & vbNewLine

                        CommandZAG = New System.Data.SqlClient.SqlCommand(tuStr, auxCon) With {
                           .CommandType = CommandType.Text
                        }
                        If Not String.IsNullOrEmpty(MoguciKupacKodZatvaranjaNarudzbi) Then CommandZAG.Parameters.AddWithValue("@Partner", MoguciKupacKodZatvaranjaNarudzbi)

                        CommandZAG.ExecuteNonQuery()
                        CommandZAG.Dispose()
                    End If
                Next
            End If
        End If

        Finally
        ' The connection is closed and disposed on success and on error alike. An exception still
        ' propagates, and in that case _callClientFinal below is not reached.
        If auxCon.State = ConnectionState.Open Then auxCon.Close()
        auxCon.Dispose()
        End Try

        ' Called with a fixed message and header ID 0 once the local updates have finished.
        Me._callClientFinal("Vratia se Marko", 0, Nothing)

    End Sub

    ''' <summary>
    ''' Sends the close request to the CloudRMServisi service instead of the local database. Each
    ''' entry of nizNaruzbi becomes a row holding the header ID, sveUOtacID and the optional
    ''' partner.
    ''' </summary>
    Friend Sub OznaciNaruzbeKaoZatvorene(ByVal nizNaruzbi As String, ByVal narudzbeSuZaglavlja As Boolean, ByVal MoguciKupacKodZatvaranjaNarudzbi As String, ByVal sveUOtacID As Integer)

        Dim DTNarudzbe As New DataTable("Narudzbe")
        Dim drNar As DataRow
        Dim listaNarudzbi() As String = nizNaruzbi.Split(",")
        Dim i As Integer

        ' RMZ_ID is an Int32 column, so each string entry is converted when assigned. A
        ' non-numeric entry throws while the table is built, before any service call.
        DTNarudzbe.Columns.Add("RMZ_ID", GetType(Int32))
        DTNarudzbe.Columns.Add("OTACID", GetType(Int32))
        DTNarudzbe.Columns.Add("PARTNER", GetType(String))

        For i = 0 To listaNarudzbi.GetLength(0) - 1
            drNar = DTNarudzbe.NewRow
            drNar("RMZ_ID") = listaNarudzbi(i).ToString
            drNar("OTACID") = sveUOtacID
            drNar("PARTNER") = MoguciKupacKodZatvaranjaNarudzbi
            DTNarudzbe.Rows.Add(drNar)
        Next


        Dim ws As CloudRMServisi.CloudRMServisiClient = New CloudRMServisi.CloudRMServisiClient()
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        Try
            ' The asynchronous call is started but not awaited. The Catch blocks therefore see
            ' only errors raised while starting it, and _callClientFinal runs without waiting for
            ' the service.
            ws.POS_OznaciNaruzbeKaoZatvoreneAsync(gFirmaGUID, DTNarudzbe, narudzbeSuZaglavlja)
        Catch ex1 As System.Net.WebException
            GlobalWebServiceMessage()
        Catch ex As Exception
            GlobalServiceMessage("classPOSKasa_" & System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString())
        End Try

        ' Uses the same arguments as the local variant, so the completion call looks the same from
        ' either path.
        Me._callClientFinal("Vratia se Marko", 0, Nothing)

    End Sub

    ''' <summary>
    ''' Sends pump totalizer data for a store to CloudRMPOS2 in a TotaliReq together with
    ''' ShemaPumpiFajl. The call is started without awaiting its result, and no _callClientFinal
    ''' follows.
    ''' </summary>
    Friend Sub SnimiPumpeTotalizatori(ByVal dtTot As System.Data.DataTable, ByVal ShemaPumpiFajl As String, ByVal Prodavnica As Integer)

        Dim webSnimiVal As CloudRMPOS2.CloudRMPOS2Client = New CloudRMPOS2.CloudRMPOS2Client()
        webSnimiVal.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        webSnimiVal.ClientCredentials.UserName.Password = gAutoLoginPassword

        webSnimiVal.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMPOS2"))

        Dim req As CloudRMPOS2.TotaliReq = New CloudRMPOS2.TotaliReq()

        Try
            req.FirmaID = gFirmaGUID
            req.dtTotal = dtTot
            req.semafajl = ShemaPumpiFajl
            ' CShort narrows the store ID; a value outside the Short range throws
            ' OverflowException, which the general Catch reports through GlobalServiceMessage.
            req.ProdavnicaID = CShort(Prodavnica)

            webSnimiVal.SnimiTotalizatoreAsync(req)

        Catch ex1 As System.Net.WebException
            GlobalWebServiceMessage()
        Catch ex As Exception
            GlobalServiceMessage("classPOSKasa_" & System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString())
        End Try


    End Sub
    ''' <summary>
    ''' Uradice bodovanje potrosacke kartice i vratiti sve bodove u datatabelu koju trebamo prebaciti
    ''' u centralu ili sacuvati na lokalnu bazu za kasniju sync u centralnu
    ''' </summary>
    ''' <param name="ZagID"></param>
    ''' <param name="brojKartice"></param>
    ''' <param name="KontaktID"></param>
    ''' <param name="kontaktGrupaKartica"></param>
    ''' <param name="Prodavnica"></param>
    ''' <param name="DTStavke"></param>
    ''' <param name="nacinPlacanjaRacuna"></param>
    ''' <param name="totalRacuna"></param>
    ''' <param name="utroseniBodoviPoRacunu"></param>
    ''' <param name="jeLiPozivPrekoLokalniSQL">Ako je poziv sa lokalnog sql servea ne radi se initiateWS, a vrati se njih nekoliko i onda se oni uzmu da se snime na master server</param>
    ''' <param name="EventualniDirektniPopust"></param>
    Friend Function SnimiPotrosackeBodove(ByVal ZagID As Integer, ByVal brojKartice As String, ByVal KontaktID As Integer,
                                          ByVal kontaktGrupaKartica As Short, ByVal Prodavnica As Short, ByVal DTStavke As DataTable, ByVal nacinPlacanjaRacuna As Short, ByVal totalRacuna As Decimal,
                                  ByVal utroseniBodoviPoRacunu As Decimal, ByVal jeLiPozivPrekoLokalniSQL As Boolean,
                                  ByRef EventualniDirektniPopust As String) As DataTable

        ' DTMKAPopusti holds rates per article group and DTMKAPopustiExtra holds time-bound extra
        ' coefficients. Both are loaded from classEvsazaCard only in the earning branch.
        Dim DTMKAPopusti As New DataTable("popusti")
        Dim DTMKAPopustiExtra As New DataTable("extra")

        Dim DRMKA As DataRow, stavkaBroj As Integer
        Dim tipKartice As Short = -1
        Dim popustnaStopaCash As Decimal = 0
        Dim popustnaStopaKartica As Decimal = 0
        Dim gornjiLimitPopust As Decimal = 0

        ' debljinaExtraPopusta defaults to 1 so that an item with no active extra entry keeps its
        ' plain rate.
        Dim debljinaExtraPopusta As Decimal = 1
        Dim ostatakZaPopust As Decimal = 0

        Dim napomenaBodova As New Text.StringBuilder

        Dim ukupnoBodovaPoRacunu As Decimal = 0
        Dim iznosPopustaPoStavci As Decimal = 0
        Dim ostaliIznosi As Decimal = 0

        Dim vrijednostKojaJeUtrosenaPoStavci As Decimal = 0
        Dim vrijednostKojaJeDefaultUtrosenaPoStavci As Decimal = 0

        Dim omjer As Decimal = 1

        ' omjer scales earned points down by the share of the bill paid with points: spending 20
        ' on a total of 100 gives 1 - 0.2 = 0.80, passed through FMDec with 2. totalRacuna must be
        ' nonzero whenever points are spent, because the division happens only then.
        If utroseniBodoviPoRacunu > 0 Then
            omjer = 1 - utroseniBodoviPoRacunu / totalRacuna
            omjer = FMDec(omjer, 2)
        End If

        ' MKO is the returned table, with one row per points transaction. MAL_VRSTATRANSAKCIJE is
        ' 0 for an earning or zero entry and 1 for a spend, and USERID holds the current user.
        Dim MKO As New DataTable("Bodovi")
        MKO.Columns.Add("MAL_RMZ_ID", GetType(Int32))
        MKO.Columns.Add("MAL_KARTICA", GetType(String))
        MKO.Columns.Add("MAL_POTROSACID", GetType(Int32))
        MKO.Columns.Add("MAL_BROJBODOVA", GetType(Decimal))
        MKO.Columns.Add("MAL_PRODAVNICA", GetType(Short))
        MKO.Columns.Add("MAL_NAPOMENA", GetType(String))
        MKO.Columns.Add("MAL_VRSTATRANSAKCIJE", GetType(Short))
        MKO.Columns.Add("USERID", GetType(Guid))

        Dim drMKO As DataRow

        ' Payment method 3 earns nothing: a single zero row with a note is returned, and
        ' EventualniDirektniPopust is left as the caller passed it.
        If nacinPlacanjaRacuna = 3 Then
            drMKO = MKO.NewRow()
            drMKO.Item("MAL_RMZ_ID") = ZagID
            drMKO.Item("MAL_KARTICA") = brojKartice
            drMKO.Item("MAL_POTROSACID") = KontaktID
            drMKO.Item("MAL_BROJBODOVA") = 0
            drMKO.Item("MAL_PRODAVNICA") = Prodavnica
            drMKO.Item("MAL_NAPOMENA") = "Nema bodova zbog načina plaćanja"
            drMKO.Item("MAL_VRSTATRANSAKCIJE") = 0
            drMKO.Item("USERID") = New Guid(GetUser.UserID)
            MKO.Rows.Add(drMKO)
        ElseIf nacinPlacanjaRacuna = 4 Then
            drMKO = MKO.NewRow()
            drMKO.Item("MAL_RMZ_ID") = ZagID
            drMKO.Item("MAL_KARTICA") = brojKartice
            drMKO.Item("MAL_POTROSACID") = KontaktID
            drMKO.Item("MAL_BROJBODOVA") = -utroseniBodoviPoRacunu
            drMKO.Item("MAL_PRODAVNICA") = Prodavnica
            drMKO.Item("MAL_NAPOMENA") = "Utrošak bodova po računu"
            drMKO.Item("MAL_VRSTATRANSAKCIJE") = 1
            drMKO.Item("USERID") = New Guid(GetUser.UserID)
            MKO.Rows.Add(drMKO)

            EventualniDirektniPopust = String.Format("UTROŠAK:Broj kartice: {0}{1}Prodavnica: {2}{3}Utrošeni bodovi: {4}{5}Potpis potrošača",
                                brojKartice, Environment.NewLine, Prodavnica, vbNewLine, utroseniBodoviPoRacunu, Environment.NewLine)

        Else
            ' Any other payment method earns points item by item, using rates fetched for the card
            ' group and store.
            DTMKAPopusti = classEvsazaCard.DajPopustZaKarticu_LINQ(kontaktGrupaKartica, 0, Prodavnica)
            DTMKAPopustiExtra = classEvsazaCard.DajExtraPopustBodove_LINQ(Prodavnica, kontaktGrupaKartica, 0)
            If Not DTMKAPopusti Is Nothing Then
                ' Keying by MKA_GRUPAARTIKALA lets Rows.Find pick each item's group row directly.
                DTMKAPopusti.PrimaryKey = New DataColumn() {DTMKAPopusti.Columns("MKA_GRUPAARTIKALA")}
                Dim dt1 As DateTime = Now
                Dim y As Integer = Year(dt1)
                Dim m As Integer = Month(dt1)
                Dim d As Integer = DateAndTime.Day(dt1)
                Dim h As Integer = Hour(dt1)
                Dim min As Integer = Minute(dt1)
                Dim s As Integer = Second(dt1)
                Dim str_dodatak_extra_popust As String = ""
                ' The current time is rebuilt without milliseconds and written with the invariant
                ' culture inside #...#, so that DataTable.Select reads it as a date literal. The
                ' filter keeps extra entries whose validity window contains that moment.
                Dim str_dodatak_extra_popust1 As String = String.Format(System.Globalization.CultureInfo.InvariantCulture.DateTimeFormat, " AND (MKD_VRIJEMEOD <=#{0}#)", New DateTime(y, m, d, h, min, s))
                str_dodatak_extra_popust1 = str_dodatak_extra_popust1 &
                    String.Format(System.Globalization.CultureInfo.InvariantCulture.DateTimeFormat, " AND (MKD_VRIJEMEDO >=#{0}#)", New DateTime(y, m, d, h, min, s))

                For stavkaBroj = 0 To DTStavke.Rows.Count - 1

                    ' Rates, limit and coefficient are reset for each item so they do not carry
                    ' over from the previous item. RMS_POPUSTPOS is the discount the item already
                    ' has.
                    ostaliIznosi = CDec(DTStavke.Rows(stavkaBroj).Item("RMS_POPUSTPOS"))
                    str_dodatak_extra_popust = ""
                    popustnaStopaCash = 0
                    popustnaStopaKartica = 0
                    gornjiLimitPopust = 0
                    debljinaExtraPopusta = 1
                    vrijednostKojaJeUtrosenaPoStavci = 0
                    vrijednostKojaJeDefaultUtrosenaPoStavci = 0

                    ' An item whose ART_GRUPA has no rate row keeps rates and limit at 0 and earns
                    ' 0 points. In that case tipKartice keeps whatever an earlier item set.
                    DRMKA = DTMKAPopusti.Rows.Find(DTStavke.Rows(stavkaBroj).Item("ART_GRUPA"))
                    If Not DRMKA Is Nothing Then
                        tipKartice = DRMKA.Item("MKV_VRSTA")
                        popustnaStopaCash = DRMKA.Item("MKA_CASH")
                        popustnaStopaKartica = DRMKA.Item("MKA_KARTICA")
                        gornjiLimitPopust = DRMKA.Item("MKA_GORNJILIMIT")
                    End If

                    ' The group filter is combined with the time window. When several extra rows
                    ' match, the loop leaves the last one's MKD_KOEFICIJENT in effect.
                    str_dodatak_extra_popust = String.Format("MKD_GRUPAARTIKALA = {0}{1}", DTStavke.Rows(stavkaBroj).Item("ART_GRUPA"), str_dodatak_extra_popust1)

                    If Not DTMKAPopustiExtra Is Nothing Then
                        Dim drsEXT() As DataRow = DTMKAPopustiExtra.Select(str_dodatak_extra_popust)
                        For k = 0 To drsEXT.Length - 1
                            debljinaExtraPopusta = drsEXT(k).Item("MKD_KOEFICIJENT")
                        Next
                    End If

                    vrijednostKojaJeUtrosenaPoStavci = popustnaStopaCash
                    vrijednostKojaJeDefaultUtrosenaPoStavci = popustnaStopaKartica

                    ' The rate is capped by what remains of the upper limit after the existing
                    ' item discount, floored at 0: a limit of 10 with RMS_POPUSTPOS 4 leaves 6.
                    ostatakZaPopust = gornjiLimitPopust - ostaliIznosi
                    If ostatakZaPopust < 0 Then
                        ostatakZaPopust = 0
                    End If

                    ' Method 1 uses the MKA_CASH rate and every other method uses the MKA_KARTICA
                    ' rate. Worked case with rate 8, remainder 6, coefficient 1.5 and RMS_IZLAZMPV
                    ' 200: min(8, 6) = 6, times 1.5 = 9, so 200 * 9 / 100 = 18 points.
                    If nacinPlacanjaRacuna = 1 Then
                        popustnaStopaCash = vrijednostKojaJeUtrosenaPoStavci
                        If ostatakZaPopust < popustnaStopaCash Then popustnaStopaCash = ostatakZaPopust
                        popustnaStopaCash = popustnaStopaCash * debljinaExtraPopusta
                        iznosPopustaPoStavci = (DTStavke.Rows(stavkaBroj).Item("RMS_IZLAZMPV") * popustnaStopaCash) / 100
                    Else
                        popustnaStopaKartica = vrijednostKojaJeDefaultUtrosenaPoStavci
                        If ostatakZaPopust < popustnaStopaKartica Then popustnaStopaKartica = ostatakZaPopust
                        popustnaStopaKartica = popustnaStopaKartica * debljinaExtraPopusta
                        iznosPopustaPoStavci = (DTStavke.Rows(stavkaBroj).Item("RMS_IZLAZMPV") * popustnaStopaKartica) / 100
                        vrijednostKojaJeUtrosenaPoStavci = vrijednostKojaJeDefaultUtrosenaPoStavci
                    End If

                    ' The spend ratio is applied per item before summing, so in the example 18 *
                    ' 0.80 = 14.40 is added to the bill total.
                    iznosPopustaPoStavci = FMDec(iznosPopustaPoStavci * omjer, 2)
                    ukupnoBodovaPoRacunu = ukupnoBodovaPoRacunu + iznosPopustaPoStavci

                    ' Each item is recorded as code|points|limit|coefficient|uncapped
                    ' rate|existing discount, with items separated by semicolons, for example
                    ' "A1|14.40|10|1.5|8|4;B2|0|0|1|0|0".
                    If napomenaBodova.Length = 0 Then
                        napomenaBodova.AppendFormat("{0}|{1}|{2}|{3}|{4}|{5}", DTStavke.Rows(stavkaBroj).Item("RMS_SIFRA"), iznosPopustaPoStavci, gornjiLimitPopust, debljinaExtraPopusta, vrijednostKojaJeUtrosenaPoStavci, ostaliIznosi)
                    Else
                        napomenaBodova.AppendFormat(";{0}|{1}|{2}|{3}|{4}|{5}", DTStavke.Rows(stavkaBroj).Item("RMS_SIFRA"), iznosPopustaPoStavci, gornjiLimitPopust, debljinaExtraPopusta, vrijednostKojaJeUtrosenaPoStavci, ostaliIznosi)
                    End If

                Next

                ' tipKartice comes from the last item whose group was found. Value 1 writes an
                ' earning row, plus a negative row and the spend slip if points were spent. Value
                ' 0 writes no row and returns the summed amount as direct-discount text. Any other
                ' value, including -1 when no item matched, adds nothing.
                If tipKartice = 1 Then
                    'upis bodova
                    drMKO = MKO.NewRow()
                    drMKO.Item("MAL_RMZ_ID") = ZagID
                    drMKO.Item("MAL_KARTICA") = brojKartice
                    drMKO.Item("MAL_POTROSACID") = KontaktID
                    drMKO.Item("MAL_BROJBODOVA") = ukupnoBodovaPoRacunu
                    drMKO.Item("MAL_PRODAVNICA") = Prodavnica
                    drMKO.Item("MAL_NAPOMENA") = napomenaBodova.ToString
                    drMKO.Item("MAL_VRSTATRANSAKCIJE") = 0
                    drMKO.Item("USERID") = New Guid(GetUser.UserID)
                    MKO.Rows.Add(drMKO)

                    If utroseniBodoviPoRacunu > 0 Then
                        drMKO = MKO.NewRow()
                        drMKO.Item("MAL_RMZ_ID") = ZagID
                        drMKO.Item("MAL_KARTICA") = brojKartice
                        drMKO.Item("MAL_POTROSACID") = KontaktID
                        drMKO.Item("MAL_BROJBODOVA") = -utroseniBodoviPoRacunu
                        drMKO.Item("MAL_PRODAVNICA") = Prodavnica
                        drMKO.Item("MAL_NAPOMENA") = "Utrošak bodova po računu"
                        drMKO.Item("MAL_VRSTATRANSAKCIJE") = 1
                        drMKO.Item("USERID") = New Guid(GetUser.UserID)
                        MKO.Rows.Add(drMKO)

                        EventualniDirektniPopust = String.Format("UTROŠAK:Broj kartice: {0}{1}Prodavnica: {2}{3}Utrošeni bodovi: {4}{5}Potpis potrošača",
                                            brojKartice, Environment.NewLine, Prodavnica, vbNewLine, utroseniBodoviPoRacunu, Environment.NewLine)
                    End If

                ElseIf tipKartice = 0 Then
                    ' set direktni popust
                    EventualniDirektniPopust = "DIREKTNI POPUST:" & ukupnoBodovaPoRacunu

                End If
            Else
                ' When no rate table comes back, a zero row with a no-points note is recorded
                ' instead.
                drMKO = MKO.NewRow()
                drMKO.Item("MAL_RMZ_ID") = ZagID
                drMKO.Item("MAL_KARTICA") = brojKartice
                drMKO.Item("MAL_POTROSACID") = KontaktID
                drMKO.Item("MAL_BROJBODOVA") = 0
                drMKO.Item("MAL_PRODAVNICA") = Prodavnica
                drMKO.Item("MAL_NAPOMENA") = "Nema bodova po kupovini!"
                drMKO.Item("MAL_VRSTATRANSAKCIJE") = 0
                drMKO.Item("USERID") = New Guid(GetUser.UserID)
                MKO.Rows.Add(drMKO)
            End If
        End If

        ' Only direct callers upload here; a call from the local SQL path gets the rows back to
        ' store itself, and an empty MKO is never sent.
        If Not jeLiPozivPrekoLokalniSQL Then
            If MKO.Rows.Count > 0 Then
                Dim initiateClient As New CloudKlubPotrosaca.CloudKlubPotrosacaClient
                initiateClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                initiateClient.ClientCredentials.UserName.Password = gAutoLoginPassword
                initiateClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))

                Dim greska As String = ""
                Try
                    ' SnimiBodove runs synchronously. Its error text is shown as a warning and
                    ' exceptions go to GlobalServiceMessage, so a failed upload still returns MKO.
                    initiateClient.SnimiBodove(gFirmaGUID, MKO, True, greska)
                    If Not String.IsNullOrWhiteSpace(greska) Then WarningMessage(greska)
                Catch ex As Exception
                    GlobalServiceMessage("classPOSKasa_" & System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString())
                Finally
                    ' Close is tried first, and Abort is used only if Close throws, so the client
                    ' is shut down even when the channel is faulted.
                    Try
                        initiateClient.Close()
                    Catch
                        initiateClient.Abort()
                    End Try
                End Try

            End If
        End If

        ' The same rows are returned whether or not they were uploaded.
        Return MKO
    End Function

End Class
