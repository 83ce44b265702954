' Builds and saves a point-of-sale receipt: a header object is filled from customer,
' document-type, table, shift and card data, then saved together with its item rows.
' SnimiRacunSync looks up the current user and hands off to SnimiRacunSyncTouch. That method sends
' header and items to an async save object when online. When offline, it appends them to the
' in-memory offline dataset and calls XML_Sync("RM"). SnimiRacunAsync_Touch_LokalniSQL writes to a
' local SQL Server database in one transaction, in this order: header, then an optional card
' record, then items. It reports the outcome through _callClientFinal rather than returning it.
' Across the methods, 0 means failure and -32 means there were no item rows.
Imports System.Data.SqlClient

Partial Public Class classPOSKasa
    Implements IDisposable




#Region "Methodes"

    ''' <summary>
    ''' Returns the save result. It returns 0 when SkladID is below 1, because Exit Function yields
    ''' the Integer default. NoviDok receives the new document number before the item rows are
    ''' checked, so a number is also assigned when the result is -32.
    ''' </summary>
    Friend Function SnimiRacunSyncTouch(KupacPrimalac As modConstants.KupacPrimalacStrukturaPOS, DTStavke As DataTable, DTNP As DataTable, SkladID As Short, Kasa As Short, BF As String, RF As String, Stol As Short, VD As VrsteDokumenata, Pumpa_Mjesec As Short, Pistolj_Godina As Short, ByRef NoviDok As String, Smjena As Integer, ObrJed_Komercijalist As String, UserID As Guid, POSS_ID As Integer, iskoristeniVaucer As String, LyonessCardID As String, potrosacKartica As modConstants.KontaktStruktura, utroseniBodovi As Decimal, IDZing_ZaReklamirane As Long) As Integer

        Dim oRMZag As New classRMZag
        Dim sMsg As String = ""
        Dim intRMZ_ID As Integer = 0
        Dim i As Integer

        ' A store id below 1 means no sales point is open, so nothing is built or saved.
        If SkladID < 1 Then
            sMsg = LR(3715) 'Prodajno mjesto nije otvoreno. Premještanje blagajne inicira otvaranje.
            Exit Function
        End If

        'zaglavlje
        NoviDok = oRMZag.DajMiNoviBrojFakture(SkladID, CShort(Year(Now)), VD, False)
        Dim obrjedpartnera As String = ""

        With oRMZag
            ' This id becomes the header key. On the offline path it is also stamped onto every NP
            ' and item row so they link to the header.
            intRMZ_ID = NewInt()
            .P01_RMZ_ID = intRMZ_ID
            .P02_RMZ_SKLADISTE = SkladID
            .P03_RMZ_DOK = NoviDok
            .P04_RMZ_DATDOK = FormatDateTime(Now, DateFormat.ShortDate)

            ' Processing unit precedence with no salesman unit: the customer's unit, else
            ' SKH_OBRJED of the current register's store, else a forced first unit. A salesman
            ' unit is used only if GetObrJed finds it, otherwise the same store and forced
            ' fallback applies. Example: blank salesman unit and blank customer unit uses the
            ' store's unit.
            If String.IsNullOrEmpty(ObrJed_Komercijalist) Then
                If String.IsNullOrWhiteSpace(KupacPrimalac.ObrJedPartner) Then 'ako nema aktivnog kupca  OBRADA
                    ' Rows.Find looks up the register's store by primary key in the cached store
                    ' table.
                    obrjedpartnera = CStr(classSklad.cacheSklad.Rows.Find(GetKasa.Skladiste)("SKH_OBRJED"))
                    If String.IsNullOrEmpty(obrjedpartnera) Then
                        Dim opisObrJed As String = ""
                        obrjedpartnera = classObrJed.GetObrJedPrvuNasilno(opisObrJed)
                    End If
                Else
                    obrjedpartnera = KupacPrimalac.ObrJedPartner
                End If

                .P08_RMZ_OBRJED = obrjedpartnera
            Else


                ' A salesman unit that GetObrJed cannot resolve is ignored rather than saved.
                If classObrJed.GetObrJed(ObrJed_Komercijalist) Is Nothing Then
                    obrjedpartnera = CStr(classSklad.cacheSklad.Rows.Find(GetKasa.Skladiste)("SKH_OBRJED"))
                    If String.IsNullOrEmpty(obrjedpartnera) Then
                        Dim opisObrJed As String = ""
                        obrjedpartnera = classObrJed.GetObrJedPrvuNasilno(opisObrJed)
                    End If
                Else
                    obrjedpartnera = ObrJed_Komercijalist
                End If
                .P08_RMZ_OBRJED = obrjedpartnera

            End If

            .P09_RMZ_VD = VD

            ' Only the three invoice types get a text subtype. An empty RF gives "Normalna
            ' faktura", and any reference number gives "Reklamirana faktura". Every other type
            ' gets 0.
            If VD = VrsteDokumenata.MaloprodajneFakture Or VD = VrsteDokumenata.ProizvodneFakture Or VD = VrsteDokumenata.VeleprodajneFakture Then
                If RF = "" Then .P10_RMZ_PodVD = "Normalna faktura" Else .P10_RMZ_PodVD = "Reklamirana faktura"
            Else
                .P10_RMZ_PodVD = 0 'normlana faktura
            End If

            .P11_RMZ_OTAC_ID = 0

            .P12_RMZ_NAPOMENA = ""

            .P13_RMZ_PARTNER = KupacPrimalac.Kupac
            .P14_RMZ_KONTOPAR = KupacPrimalac.KontoPar 'dodano 02.03.2018
            .P15_RMZ_PRIMALAC = KupacPrimalac.Primalac
            .P16_RMZ_PRIMALACOPIS = KupacPrimalac.PrimalacOpis

            .P17_RMZ_DPO = FormatDateTime(Now, DateFormat.ShortDate)
            ' This field carries the IDZing value passed in, not a computed VAT base.
            .P18_RMZ_PDVOSNOVICA = IDZing_ZaReklamirane
            .P19_RMZ_STATVRIJEDNOST = 0
            .P20_RMZ_PDVDA = 0
            .P21_RMZ_PDVNE = 0
            ' The consumer card's contact id is stored only when a card number is present;
            ' otherwise 0.
            If Not String.IsNullOrWhiteSpace(potrosacKartica.brojKartice) Then
                .P22_RMZ_ZAVPOSTO = potrosacKartica.kontaktID
            Else
                .P22_RMZ_ZAVPOSTO = 0
            End If

            .P23_RMZ_PDVKNJIGA = KupacPrimalac.KnjigaKIFKupac '1-kif; 2-zbirna;3-oba

            .P24_RMZ_DOKPRATECI = NoviDok
            .P25_RMZ_DATDOKPRATECI = FormatDateTime(Now, DateFormat.ShortDate)
            .P26_RMZ_BF = BF
            .P27_RMZ_RF = RF

            .P28_RMZ_POS_KASA = Kasa
            .P29_RMZ_POS_SMJENA = Smjena

            ' Proforma types stay open (status 0) unless Stol is -42, which closes them (status
            ' 1). All other types are always status 1. Example: a proforma for table 5 gives
            ' status 0 and table 5, while a proforma with Stol -42 gives status 1 and table 0.
            If VD = VrsteDokumenata.MaloprodajniPredracuni Or VD = VrsteDokumenata.ProizvodniPredracuni Or VD = VrsteDokumenata.VeleprodajniPredracuni Then
                If Stol = -42 Then
                    .P30_RMZ_POS_STATUS = 1
                Else
                    .P30_RMZ_POS_STATUS = 0
                End If
            Else
                .P30_RMZ_POS_STATUS = 1
            End If
            ' The -42 marker is never stored as a table number; it becomes 0.
            If Stol = -42 Then .P31_RMZ_POS_STOL = 0 Else .P31_RMZ_POS_STOL = Stol

            .P32_RMZ_POS_IZNOSSABODOVA = utroseniBodovi 'izračun bodova -popust
            .P33_RMZ_POS_SIFRAOSIGURANJA = CStr(0)

            .P34_RMZ_MJESEC_PUMPA = Pumpa_Mjesec
            .P35_RMZ_GODINA_PISTOLJ = Pistolj_Godina

            .P36_RMZ_REAL_UGOVORID = 0
            .P37_RMZ_KNJIZENO = False
            .P38_RMZ_FAKIZNOS = 0
            ' The discount field carries POSS_ID, which is 0 when called through SnimiRacunSync.
            .P39_RMZ_FAKPOPUST = POSS_ID
            .P40_RMZ_VALUTA = GetFirma().DomVal

            .P41_RMZ_USERID = UserID

            .P42_RMZ_ISPORUKA_NACIN = 0
            .P43_RMZ_ISPORUKA_STATUS = 0
            .P44_RMZ_ISPORUKA_BESPLATNA = True
            .P45_RMZ_ISPORUKA_BROJ = 0

            .P46_RMZ_TKM = ""
            .P47_RMZ_VOZAC = ""
            .P48_RMZ_NARUDZBA = ""
            .P49_RMZ_DATNARUDZBE = Nothing

        End With

        ' Only the save is guarded; exceptions while building the header reach the caller. The
        ' Finally block disposes the header on every exit, including the -32 return.
        Try

            'stavke

            If DTStavke.Rows.Count = 0 Then
                ' -32 tells the caller the receipt had no items; nothing is written.
                intRMZ_ID = -32
                Return intRMZ_ID
            End If

            ' The global online/offline mode decides whether the receipt goes to the server save
            ' object or to the local offline dataset.
            If gOnlineOffLine = OnlineOffLine.OnLine Then
                Dim oRMSnimi As New classRMSnimiZagAsync(True, oRMZag, iskoristeniVaucer, LyonessCardID)


                oRMSnimi.iTip = 1

                oRMSnimi.pomocniDT = DTNP

                'obrada i snimanje datatable-a zajedno sa primjenom PP i Akcija
                For i = 0 To DTStavke.Rows.Count - 1 'AM
                    ' Each item row is normalised before saving: it gets no parent, gets the user
                    ' and current time, and has its null text fields replaced by "". RMS_ROK is
                    ' always cleared.
                    DTStavke.Rows(i)("RMS_OTACID") = 0
                    DTStavke.Rows(i)("RMS_USERID") = UserID
                    DTStavke.Rows(i)("RMS_DATUM_VRIJEME") = Now
                    If IsDBNull(DTStavke.Rows(i)("RMS_POS_DOKTOR")) Then DTStavke.Rows(i)("RMS_POS_DOKTOR") = ""
                    If IsDBNull(DTStavke.Rows(i)("RMS_SERBR")) Then DTStavke.Rows(i)("RMS_SERBR") = ""
                    If IsDBNull(DTStavke.Rows(i)("RMS_GARANCIJA")) Then DTStavke.Rows(i)("RMS_GARANCIJA") = ""
                    DTStavke.Rows(i)("RMS_ROK") = ""
                    If IsDBNull(DTStavke.Rows(i)("RMS_DODATNIOPIS")) Then DTStavke.Rows(i)("RMS_DODATNIOPIS") = ""
                Next i

                ' Rows are accepted so they reach the save object as unchanged rows holding the
                ' new values.
                DTStavke.AcceptChanges()
                intRMZ_ID = oRMSnimi.SnimiZagStaSyncPOS(DTStavke, sMsg)
                ' Any message from the save is shown and forces the result to 0, even if an id was
                ' returned.
                If Not String.IsNullOrEmpty(sMsg) Then WarningMessage(sMsg) : intRMZ_ID = 0

            Else

                'offline prodaja
                oRMZag.P38_RMZ_FAKIZNOS = intRMZ_ID
                ' The header, with FAKIZNOS just set to the same id, is converted to a row of
                ' tblRMZag in the offline dataset.
                classRMOffLine.cachoRM.Tables("tblRMZag").Rows.Add(oRMZag.DodajDataRow(oRMZag, classRMOffLine.cachoRM.Tables("tblRMZag").NewRow))


                'snimanje NP u offline dataset
                For i = 0 To DTNP.Rows.Count - 1
                    ' NP rows are linked to the header id before being handed to the offline NP
                    ' store.
                    DTNP.Rows(i)("RMZ_ID") = intRMZ_ID
                Next i
                DTNP.AcceptChanges()
                classRMOffLine.DodajNPOffLine(oRMZag.P01_RMZ_ID, True, DTNP)


                'snimanje stavki u offline dataset
                For Each dr As DataRow In DTStavke.Rows
                    ' Accepting each row before ImportRow means it arrives in tblRMSta as
                    ' Unchanged, because ImportRow keeps the row state.
                    dr("RMZ_ID") = intRMZ_ID
                    dr.AcceptChanges()
                    classRMOffLine.cachoRM.Tables("tblRMSta").ImportRow(dr)  'Prenosi red iz jedne DataTable u neku drugu
                Next dr
                classRMOffLine.cachoRM.AcceptChanges()
                ' The offline dataset is accepted first, then persisted through XML_Sync under the
                ' "RM" key.
                XML_Sync("RM")


            End If
        Catch ex As Exception
            ' Any failure in either path yields 0 after the message is shown.
            intRMZ_ID = 0
            WarningMessage(ex.Message)
        Finally
            oRMZag.Dispose()
        End Try

        Return intRMZ_ID

    End Function

    ''' <summary>
    ''' Converts the user id string from GetUser with New Guid, which throws if it is not in GUID
    ''' format. It passes 0 as POSS_ID and returns the result of SnimiRacunSyncTouch unchanged.
    ''' </summary>
    Friend Function SnimiRacunSync(KupacPrimalac As modConstants.KupacPrimalacStrukturaPOS, DTStavke As DataTable, DTNP As DataTable, SkladID As Short, Kasa As Short, BF As String, RF As String, Stol As Short, VD As VrsteDokumenata, Pumpa_Mjesec As Short, Pistolj_Godina As Short, ByRef NoviDok As String, Smjena As Integer, ObrJed_Komercijalist As String, iskoristeniVaucer As String, LyonessCardID As String, potrosacKartica As modConstants.KontaktStruktura, UtroseniBodovi As Decimal, IDZing_ZaReklamirane As Long) As Integer

        Dim UserID As String
        UserID = GetUser().UserID

        Return SnimiRacunSyncTouch(KupacPrimalac, DTStavke, DTNP, SkladID, Kasa, BF, RF, Stol, VD, Pumpa_Mjesec, Pistolj_Godina, NoviDok, Smjena, ObrJed_Komercijalist, New Guid(UserID), 0, iskoristeniVaucer, LyonessCardID, potrosacKartica, UtroseniBodovi, IDZing_ZaReklamirane)
    End Function

    ''' <summary>
    ''' The local-database variant. It returns nothing and always ends by calling _callClientFinal
    ''' with the document number, the id (0 on failure, -32 without items) and the waiter. The
    ''' processing unit is taken straight from the customer. The card, points, pump and IDZing
    ''' header fields are set to 0.
    ''' </summary>
    Friend Sub SnimiRacunAsync_Touch_LokalniSQL(KupacPrimalac As modConstants.KupacPrimalacStrukturaPOS, DTStavke As DataTable, DTNP As DataTable, SkladID As Short, Kasa As Short, BF As String, RF As String, Stol As Short, VD As VrsteDokumenata, Smjena As Integer, JuzerID As Guid, iskoristeniVaucer As String, LyonessCardID As String, potrosacKartica As modConstants.KontaktStruktura, UtroseniBodovi As Decimal, IDZing_ZaReklamirane As Long, ovajKonobar As classUser)


        Dim oRMZag As New classRMZag
        Dim sMsg As String = ""
        Dim i As Integer
        Dim rmzID As Integer
        rmzID = 0

        Dim newRMDok As String
        ' The number comes from the local-SQL numbering routine, not the one used by
        ' SnimiRacunSyncTouch.
        newRMDok = oRMZag.DajMiNoviBrojFakture_LokalniSQL_POS(SkladID, CShort(Year(Now)), VD, False)

        'zaglavlje

        With oRMZag

            ' This generated id only fills the header object; the id reported to the caller is
            ' whatever SaveZag_LokalniSQL returns.
            Dim intRMZ_ID As Integer = 0

            intRMZ_ID = NewInt()

            .P01_RMZ_ID = intRMZ_ID
            .P02_RMZ_SKLADISTE = SkladID
            .P03_RMZ_DOK = newRMDok
            .P04_RMZ_DATDOK = FormatDateTime(Now, DateFormat.ShortDate)
            .P08_RMZ_OBRJED = KupacPrimalac.ObrJedPartner
            .P09_RMZ_VD = VD

            If VD = VrsteDokumenata.MaloprodajneFakture Or VD = VrsteDokumenata.ProizvodneFakture Or VD = VrsteDokumenata.VeleprodajneFakture Then
                If RF = "" Then .P10_RMZ_PodVD = "Normalna faktura" Else .P10_RMZ_PodVD = "Reklamirana faktura"
            Else
                .P10_RMZ_PodVD = 0 'normlana faktura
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
            .P23_RMZ_PDVKNJIGA = KupacPrimalac.KnjigaKIFKupac '1-kif; 2-zbirna;3-oba
            .P24_RMZ_DOKPRATECI = newRMDok
            .P25_RMZ_DATDOKPRATECI = FormatDateTime(Now, DateFormat.ShortDate)
            .P26_RMZ_BF = BF
            .P27_RMZ_RF = RF
            .P28_RMZ_POS_KASA = Kasa
            .P29_RMZ_POS_SMJENA = Smjena

            If VD = VrsteDokumenata.MaloprodajniPredracuni Or VD = VrsteDokumenata.ProizvodniPredracuni Or VD = VrsteDokumenata.VeleprodajniPredracuni Then
                If Stol = -42 Then
                    .P30_RMZ_POS_STATUS = 1
                Else
                    .P30_RMZ_POS_STATUS = 0
                End If
            Else
                .P30_RMZ_POS_STATUS = 1
            End If

            If Stol = -42 Then .P31_RMZ_POS_STOL = 0 Else .P31_RMZ_POS_STOL = Stol

            .P32_RMZ_POS_IZNOSSABODOVA = 0
            .P33_RMZ_POS_SIFRAOSIGURANJA = CStr(0)

            .P34_RMZ_MJESEC_PUMPA = 0
            .P35_RMZ_GODINA_PISTOLJ = 0

            .P36_RMZ_REAL_UGOVORID = 0
            .P37_RMZ_KNJIZENO = False
            .P38_RMZ_FAKIZNOS = 0
            .P39_RMZ_FAKPOPUST = 0
            .P40_RMZ_VALUTA = GetFirma().DomVal

            .P41_RMZ_USERID = JuzerID
            .P42_RMZ_ISPORUKA_NACIN = 0
            .P43_RMZ_ISPORUKA_STATUS = 0
            .P44_RMZ_ISPORUKA_BESPLATNA = True
            .P45_RMZ_ISPORUKA_BROJ = 0

        End With


        ' The connection and transaction start outside the Try, so a failure to open skips the
        ' final callback.
        Dim conLok As New Data.SqlClient.SqlConnection(GetDBLokalniPOS)
        Dim sMsgSqlLite As String = ""
        conLok.Open()
        Dim tran As SqlClient.SqlTransaction = conLok.BeginTransaction()

        Try

            'stavke
            If DTStavke.Rows.Count = 0 Then
                ' With no items nothing is written; -32 is still reported through the callback.
                rmzID = -32

            Else

                ' The header is written inside the transaction. An error is reported through
                ' sMsgSqlLite, and the returned id links all later rows.
                rmzID = oRMZag.SaveZag_LokalniSQL(conLok, tran, True, 1, DTNP, iskoristeniVaucer, 0, sMsgSqlLite)
                ' The card record is written only when the header saved cleanly, a card id is
                ' present and the type is an invoice. A receipt with an RF reference is treated as
                ' storno.
                If String.IsNullOrWhiteSpace(sMsgSqlLite) AndAlso Not String.IsNullOrWhiteSpace(LyonessCardID) AndAlso (VD = VrsteDokumenata.MaloprodajneFakture Or VD = VrsteDokumenata.ProizvodneFakture Or VD = VrsteDokumenata.VeleprodajneFakture) Then
                    'AM podaci o kartici i potroši bodova ncr
                    Dim isStorno As Boolean = True
                    If oRMZag.P10_RMZ_PodVD = "Normalna faktura" Then
                        isStorno = False
                    Else
                        isStorno = True
                    End If
                    oRMZag.SaveLyonessCard(conLok, tran, rmzID, LyonessCardID, isStorno)
                End If

                If String.IsNullOrWhiteSpace(sMsgSqlLite) Then

                    'obrada i snimanje datatable-a zajedno sa primjenom PP i Akcija
                    For i = 0 To DTStavke.Rows.Count - 1 'AM
                        ' Unlike the online path, doctor, serial, warranty and expiry are always
                        ' cleared, and RMZ_ID is set to the saved header id.
                        DTStavke.Rows(i)("RMZ_ID") = rmzID
                        DTStavke.Rows(i)("RMS_OTACID") = 0
                        DTStavke.Rows(i)("RMS_USERID") = JuzerID
                        DTStavke.Rows(i)("RMS_DATUM_VRIJEME") = Now
                        DTStavke.Rows(i)("RMS_POS_DOKTOR") = ""
                        DTStavke.Rows(i)("RMS_SERBR") = ""
                        DTStavke.Rows(i)("RMS_GARANCIJA") = ""
                        DTStavke.Rows(i)("RMS_ROK") = ""
                        If IsDBNull(DTStavke.Rows(i)("RMS_DODATNIOPIS")) Then DTStavke.Rows(i)("RMS_DODATNIOPIS") = ""
                    Next i

                    'obradjivanje srtavki
                    DTStavke.PrimaryKey = Nothing

                    ' Display and header columns are dropped so the table matches the item table
                    ' layout. The primary key was cleared first because a column in a primary key
                    ' cannot be removed.
                    If DTStavke.Columns.Contains("ART_NAZIV") Then DTStavke.Columns.Remove("ART_NAZIV")
                    If DTStavke.Columns.Contains("ART_KATBR") Then DTStavke.Columns.Remove("ART_KATBR")
                    If DTStavke.Columns.Contains("ART_JM") Then DTStavke.Columns.Remove("ART_JM")
                    If DTStavke.Columns.Contains("ART_GRUPA") Then DTStavke.Columns.Remove("ART_GRUPA")
                    If DTStavke.Columns.Contains("ART_POS_PLUKASE") Then DTStavke.Columns.Remove("ART_POS_PLUKASE")
                    If DTStavke.Columns.Contains("AGP_NAZIV") Then DTStavke.Columns.Remove("AGP_NAZIV")
                    If DTStavke.Columns.Contains("DoktorIme") Then DTStavke.Columns.Remove("DoktorIme")
                    If DTStavke.Columns.Contains("ART_PROIZVID") Then DTStavke.Columns.Remove("ART_PROIZVID")
                    If DTStavke.Columns.Contains("RMS_MARZAPOS") Then DTStavke.Columns.Remove("RMS_MARZAPOS")
                    If DTStavke.Columns.Contains("CUSTOMSUMMPV") Then DTStavke.Columns.Remove("CUSTOMSUMMPV")

                    If DTStavke.Columns.Contains("RMZ_DOK") Then DTStavke.Columns.Remove("RMZ_DOK")
                    If DTStavke.Columns.Contains("RMZ_POS_KASA") Then DTStavke.Columns.Remove("RMZ_POS_KASA")
                    If DTStavke.Columns.Contains("RMZ_POS_STOL") Then DTStavke.Columns.Remove("RMZ_POS_STOL")
                    If DTStavke.Columns.Contains("RMZ_USERID") Then DTStavke.Columns.Remove("RMZ_USERID")
                    If DTStavke.Columns.Contains("KONOBAR") Then DTStavke.Columns.Remove("KONOBAR")
                    If DTStavke.Columns.Contains("AGP_LYONESS") Then DTStavke.Columns.Remove("AGP_LYONESS")

                    DTStavke.AcceptChanges()

                    sMsgSqlLite = ""

                    Dim oRMs As New classRMSta

                    ' Items use the same connection and transaction, so a message here rolls back
                    ' the header and card rows as well.
                    oRMs.SnimiStavkePrekoDT_LokalniSQL(conLok, tran, DTStavke, sMsgSqlLite) 'lokalni sql

                    oRMs.Dispose()

                    If String.IsNullOrWhiteSpace(sMsgSqlLite) Then
                        ' Commit happens only when both the header and the items saved without a
                        ' message.
                        tran.Commit()
                    Else
                        tran.Rollback()
                        rmzID = 0
                    End If
                Else
                    tran.Rollback()
                    rmzID = 0
                End If

            End If

        Catch ex As Exception

            ' Rollback is guarded so that a failure to roll back cannot replace the original error
            ' message.
            Try
                tran.Rollback()
            Catch
            End Try

            rmzID = 0

            WarningMessage(ex.Message)


        Finally
            ' The transaction and connection are released on every path after opening.
            tran.Dispose()
            If conLok.State = ConnectionState.Open Then
                conLok.Close()
            End If
            conLok.Dispose()
        End Try

        ' The callback that follows runs after success, failure and an empty receipt alike, and
        ' always receives newRMDok.
        oRMZag.Dispose()

        'finalizacija
        _callClientFinal.Invoke(newRMDok, rmzID, ovajKonobar)


    End Sub

#End Region


End Class
