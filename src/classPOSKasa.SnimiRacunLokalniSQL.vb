Imports System.Data.SqlClient

Partial Public Class classPOSKasa
    Implements IDisposable

    ''' <summary>
    ''' Saves one receipt: header, optional loyalty card, then items, all in one local transaction.
    ''' Returns the header ID on success, -32 when DTStavke has no rows, and 0 on any failure,
    ''' including an invalid SkladID. NoviDok is set before anything is saved, so the caller holds a
    ''' number even when the result is 0 or -32. DTStavke is changed in place: header ID stamped,
    ''' columns dropped, changes accepted.
    ''' </summary>
    Friend Function SnimiRacunSyncLokalniSQL(KupacPrimalac As KupacPrimalacStrukturaPOS, DTStavke As DataTable, DTNP As DataTable, SkladID As Short, Kasa As Short _
                                         , BF As String, RF As String, Stol As Short, VD As VrsteDokumenata, Pumpa_Mjesec As Short, Pistolj_Godina As Short, ByRef NoviDok As String _
                                         , Smjena As Integer, ObrJed_Komercijalist As String, UserID As Guid, POSS_ID As Integer, iskoristeniVaucer As String, LyonessCardID As String _
                                         , potrosacKartica As KontaktStruktura, utroseniBodovi As Decimal, IDZing_ZaReklamirane As Long) As Integer

        Dim _RMZ As classRMZag = New classRMZag
        Dim i As Integer 'koristim za brojače
        Dim _GeneriraniID As Integer = 0

        ' Returns 0 before any number or header is created, and NoviDok is left untouched.
        If SkladID < 1 Then
            'trebao bi si dohvatit info od gospodina sysadmina za ovu grešku - #3715
            LR(3715, -1)
            Exit Function
        End If

        ' The number is requested for the current calendar year. This happens before the
        ' connection below is opened, so it is not part of that transaction.
        NoviDok = _RMZ.DajMiNoviBrojFakture_LokalniSQL_POS(SkladID, CShort(Year(Now)), VD, False, "")

        Dim obrJed As String = ""

        With _RMZ

            ' This ID is only the one placed on the header object. The value actually returned and
            ' stamped on the items is whatever SaveZag_LokalniSQL returns.
            _GeneriraniID = NewInt()

            .P01_RMZ_ID = _GeneriraniID
            .P02_RMZ_SKLADISTE = SkladID
            .P03_RMZ_DOK = NoviDok
            .P04_RMZ_DATDOK = FormatDateTime(Now, DateFormat.ShortDate)
            If String.IsNullOrEmpty(ObrJed_Komercijalist) Then
                If String.IsNullOrWhiteSpace(KupacPrimalac.ObrJedPartner) Then ' u ovoj varijabli klase je prazno i funkcija char je onda obrada=primalac, a ovdje u primpartner je do sad pohranjen obrjed partnera.uzet ćmo zato ovo, a ne primalac
                    Dim konto As String
                    ' Order of precedence for the processing unit: a known ObrJed_Komercijalist,
                    ' then the partner's own unit, then the unit of the till's warehouse
                    ' (GetKasa.Skladiste, not SkladID), then GetObrJedPrvuNasilno.
                    obrJed = classSklad.cacheSklad.Rows.Find(GetKasa.Skladiste)("SKH_OBRJED")
                    If String.IsNullOrEmpty(obrJed) Then
                        konto = ""
                        obrJed = classObrJed.GetObrJedPrvuNasilno(konto)
                    End If
                Else
                    obrJed = KupacPrimalac.ObrJedPartner
                End If
                .P08_RMZ_OBRJED = obrJed
            Else
                ' When a Komercijalist value is given but not found, the partner's unit is
                ' skipped. The code goes straight to the warehouse and first-unit fallbacks.
                If classObrJed.GetObrJed(ObrJed_Komercijalist) Is Nothing Then
                    Dim konto As String
                    obrJed = classSklad.cacheSklad.Rows.Find(GetKasa.Skladiste)("SKH_OBRJED")
                    If String.IsNullOrEmpty(obrJed) Then
                        konto = ""
                        obrJed = classObrJed.GetObrJedPrvuNasilno(konto)
                    End If
                Else
                    obrJed = ObrJed_Komercijalist
                End If
                .P08_RMZ_OBRJED = obrJed
            End If
            .P09_RMZ_VD = CShort(VD)
            ' Only the three invoice types get a sub-type text. An empty RF means a normal
            ' invoice, and any RF value means a reklamirana invoice.
            If VD = VrsteDokumenata.MaloprodajneFakture Or VD = VrsteDokumenata.ProizvodneFakture Or VD = VrsteDokumenata.VeleprodajneFakture Then
                If RF = "" Then
                    .P10_RMZ_PodVD = "Normalna faktura"
                Else
                    .P10_RMZ_PodVD = "Reklamirana faktura"
                End If
            Else
                .P10_RMZ_PodVD = 0
            End If

            .P11_RMZ_OTAC_ID = 0 'hardkod koji možda sada ne funkcionira i ne zna se čemu služi, ali vjerojatno nekakova universal funkcija, baš tu ću ga ugurati, jednog dana kada mi možda zatreba kao konstanta/parametar u budućem razvoju aplikacije
            .P12_RMZ_NAPOMENA = ""
            .P13_RMZ_PARTNER = KupacPrimalac.Kupac
            .P14_RMZ_KONTOPAR = KupacPrimalac.KontoPar
            .P15_RMZ_PRIMALAC = KupacPrimalac.Primalac
            .P16_RMZ_PRIMALACOPIS = KupacPrimalac.PrimalacOpis
            .P17_RMZ_DPO = FormatDateTime(Now, DateFormat.ShortDate)
            ' This variant carries IDZing_ZaReklamirane in P18, while the touch variant writes 0
            ' here.
            .P18_RMZ_PDVOSNOVICA = IDZing_ZaReklamirane
            .P19_RMZ_STATVRIJEDNOST = 0 'nula jer se naknadno puni
            .P20_RMZ_PDVDA = 0 'nula jer se naknadno puni
            .P21_RMZ_PDVNE = 0 'nula jer se naknadno puni
            If Not String.IsNullOrWhiteSpace(potrosacKartica.brojKartice) Then
                ' Holds the loyalty contact's ID only when a card number is present, and 0
                ' otherwise.
                .P22_RMZ_ZAVPOSTO = potrosacKartica.kontaktID
            Else
                .P22_RMZ_ZAVPOSTO = 0
            End If
            .P23_RMZ_PDVKNJIGA = CShort(KupacPrimalac.KnjigaKIFKupac)
            .P24_RMZ_DOKPRATECI = NoviDok
            .P25_RMZ_DATDOKPRATECI = FormatDateTime(Now, DateFormat.ShortDate)
            .P26_RMZ_BF = BF
            .P27_RMZ_RF = RF
            .P28_RMZ_POS_KASA = Kasa
            .P29_RMZ_POS_SMJENA = Smjena
            'ovo moram zapravo gledati kod izlaza jesu li iz predignutog stola ili nisu
            If VD = VrsteDokumenata.MaloprodajniPredracuni Or VD = VrsteDokumenata.ProizvodniPredracuni Or VD = VrsteDokumenata.VeleprodajniPredracuni Then
                ' Stol = -42 is never stored as a table. For pro-forma documents it gives status
                ' 1, and any real table gives 0. Every other document type is always status 1.
                If Stol = -42 Then
                    .P30_RMZ_POS_STATUS = CShort(1)
                Else
                    .P30_RMZ_POS_STATUS = CShort(0)
                End If
            Else
                .P30_RMZ_POS_STATUS = CShort(1)
            End If
            ' The -42 value becomes table 0 in the header.
            If Stol = -42 Then
                .P31_RMZ_POS_STOL = CShort(0)
            Else
                .P31_RMZ_POS_STOL = Stol
            End If
            .P32_RMZ_POS_IZNOSSABODOVA = utroseniBodovi ' isto kao i kod IN
            .P33_RMZ_POS_SIFRAOSIGURANJA = 0 'ovo vjerojatno tek budem stavljao kada se bude povezivalo sa banama i drugim vanjskim institucijama, stoga pustio je 0
            .P34_RMZ_MJESEC_PUMPA = Pumpa_Mjesec
            .P35_RMZ_GODINA_PISTOLJ = Pistolj_Godina
            .P36_RMZ_REAL_UGOVORID = 0
            .P37_RMZ_KNJIZENO = False 'stavljam na početku false, kasnije ga mogu isključiti ili ukljuciti naknadno
            .P38_RMZ_FAKIZNOS = 0 'naknadno se puni
            ' Stores the POSS_ID value in the discount field rather than a discount amount.
            .P39_RMZ_FAKPOPUST = POSS_ID ' Ovih pola syncanih recorda, koja nemaju popusta nego samo ID.
            .P40_RMZ_VALUTA = GetFirma.DomVal 'main valutica uvijek
            .P41_RMZ_USERID = UserID
            .P42_RMZ_ISPORUKA_NACIN = 0
            .P43_RMZ_ISPORUKA_STATUS = 0
            .P44_RMZ_ISPORUKA_BESPLATNA = True
            .P45_RMZ_ISPORUKA_BROJ = 0
            .P46_RMZ_TKM = ""
            .P47_RMZ_VOZAC = ""
            .P48_RMZ_NARUDZBA = ""
            .P49_RMZ_DATNARUDZBE = DateTime.MinValue

        End With

        Dim dbc As New SqlClient.SqlConnection(GetDBLokalniPOS)

        Dim MsgErr As String = ""

        ' Open and BeginTransaction sit outside the Try. A failure there reaches the caller
        ' instead of the warning below, and the connection is not disposed.
        dbc.Open()
        Dim sqlTrans As SqlTransaction = dbc.BeginTransaction()

        Try

            If DTStavke.Rows.Count = 0 Then ' nema nikakvih stavaka, ili ih je skupljao sve na null
                ' Nothing has been written at this point. Exit Try still runs Finally, and
                ' disposing the transaction there discards it unused. The caller gets -32, which
                ' is distinct from the 0 used for failures.
                _GeneriraniID = -32
                Exit Try
            End If

            'Provjeru serijskog broja radimo ovdje svakako, prije negoli sva pisanja krenu u bazu, jer trebalo bi Rollbackati kad ih ima 
            _GeneriraniID = _RMZ.SaveZag_LokalniSQL(dbc, sqlTrans, True, 1, DTNP, iskoristeniVaucer, 0, MsgErr)
            ' The card is written only when the header saved cleanly, a card ID was passed, and
            ' the document is one of the three invoice types. It runs in the same transaction, so
            ' a later item failure rolls it back too.
            If String.IsNullOrWhiteSpace(MsgErr) AndAlso
                    Not String.IsNullOrWhiteSpace(LyonessCardID) AndAlso
                        (VD = VrsteDokumenata.MaloprodajneFakture Or VD = VrsteDokumenata.ProizvodneFakture Or VD = VrsteDokumenata.VeleprodajneFakture) Then

                ' An empty RF marks the invoice as normal (see P10 above), which passes False. Any
                ' RF value passes True.
                Dim _isporuka As Boolean = True
                If _RMZ.P10_RMZ_PodVD = "Normalna faktura" Then
                    _isporuka = False
                Else
                    _isporuka = True
                End If

                _RMZ.SaveLyonessCard(dbc, sqlTrans, _GeneriraniID, LyonessCardID, _isporuka)

            End If

            If String.IsNullOrWhiteSpace(MsgErr) Then 'ako je sve u redu, zapiši i stavke i napravi commit
                'vrteći DT stavki osiguravamo se na promašaj slučajno kod buga ili primopredaje programa zadnjih zadnjih stvari, 
                'i/ili postoji debug kada već netko uspije doći do tog con stringa, a imao jako jako malo mjesta za ušetati
                'inače su sve stavke nula prije dok nisam uvrstio provjereda ne rade to

                For i = 0 To DTStavke.Rows.Count - 1
                    ' Each item gets the header ID from the save, replacing any ID it already had.
                    ' All items in a call therefore share one header.
                    DTStavke.Rows(i)("RMZ_ID") = _GeneriraniID
                    DTStavke.Rows(i)("RMS_OTACID") = 0
                    DTStavke.Rows(i)("RMS_USERID") = UserID
                    DTStavke.Rows(i)("RMS_DATUM_VRIJEME") = Now()
                    If IsDBNull(DTStavke.Rows(i)("RMS_POS_DOKTOR")) Then DTStavke.Rows(i)("RMS_POS_DOKTOR") = ""
                    If IsDBNull(DTStavke.Rows(i)("RMS_SERBR")) Then DTStavke.Rows(i)("RMS_SERBR") = ""
                    If IsDBNull(DTStavke.Rows(i)("RMS_GARANCIJA")) Then DTStavke.Rows(i)("RMS_GARANCIJA") = ""
                    ' RMS_ROK is always blanked, even when it held a value. The other text fields
                    ' are blanked only when they are DBNull.
                    DTStavke.Rows(i)("RMS_ROK") = ""
                    If IsDBNull(DTStavke.Rows(i)("RMS_DODATNIOPIS")) Then DTStavke.Rows(i)("RMS_DODATNIOPIS") = ""

                Next i

                ' Removing a column that belongs to a primary key throws, so the key is cleared
                ' before any of the columns below can be dropped.
                DTStavke.PrimaryKey = Nothing

                ' These columns are dropped from the caller's table itself. Each Contains check
                ' makes the removal a no-op when the column is absent, so the same table can
                ' safely pass through here more than once.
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

                ' After this call, every row is in the Unchanged state when it reaches the item
                ' save.
                DTStavke.AcceptChanges()

                MsgErr = ""
                Dim _RMS As New classRMSta
                _RMS.SnimiStavkePrekoDT_LokalniSQL(dbc, sqlTrans, DTStavke, MsgErr)
                _RMS.Dispose()

                ' Commit happens only when both the header and the items reported no message.
                ' Otherwise everything written in this call, card included, is undone.
                If String.IsNullOrWhiteSpace(MsgErr) Then
                    sqlTrans.Commit()
                Else
                    sqlTrans.Rollback()
                    _GeneriraniID = 0
                End If

            Else 'ovo na stavke, a to je da je našao prigodom upisivanja zaglavlja serjiski koji se ponavljaju 
                'sada ovim i vraćanjem 0 na _IDStavke pada sve u rollback
                'pazi nemoguće da će ikad doći u ovaj Else dio, osim nekog srećkem, ili unitentional errora, obzirom da su te provjere 
                'prije slanja ovoga, no ipak ostaje kao fallback
                sqlTrans.Rollback()
                _GeneriraniID = 0


            End If

        Catch pperr As Exception
            ' Any exception from the header, card or item saves lands here. The whole transaction
            ' is rolled back and the caller gets 0.
            Try
                sqlTrans.Rollback()
            Catch
            End Try
            _GeneriraniID = 0
            ' Show any error message.
            WarningMessage(pperr.Message)
        Finally

            ' This cleanup runs on every path, including the -32 exit. The connection is closed
            ' only if it is still open.
            _RMZ.Dispose()
            sqlTrans.Dispose()

            If dbc.State = ConnectionState.Open Then dbc.Close()
            dbc.Dispose()

        End Try


        Return _GeneriraniID


    End Function

    ''' <summary>
    ''' Same steps and return codes as SnimiRacunSyncLokalniSQL. The one difference is that
    ''' P18_RMZ_PDVOSNOVICA is written as 0, and IDZing_ZaReklamirane is not stored.
    ''' </summary>
    Friend Function SnimiRacunSyncTouch_LokalniSQL(KupacPrimalac As KupacPrimalacStrukturaPOS, DTStavke As DataTable, DTNP As DataTable, SkladID As Short, Kasa As Short _
                                         , BF As String, RF As String, Stol As Short, VD As VrsteDokumenata, Pumpa_Mjesec As Short, Pistolj_Godina As Short,
                                         ByRef NoviDok As String, Smjena As Integer, ObrJed_Komercijalist As String, UserID As Guid, POSS_ID As Integer,
                                         iskoristeniVaucer As String, LyonessCardID As String, potrosacKartica As KontaktStruktura, utroseniBodovi As Decimal, IDZing_ZaReklamirane As Long) As Integer

        Dim _RMZ As classRMZag = New classRMZag
        Dim i As Integer 'koristim za brojače
        Dim _GeneriraniID As Integer = 0

        If SkladID < 1 Then
            'trebao bi si dohvatit info od gospodina sysadmina za ovu grešku - #3715
            LR(3715, -1)
            Exit Function
        End If

        NoviDok = _RMZ.DajMiNoviBrojFakture_LokalniSQL_POS(SkladID, CShort(Year(Now)), VD, False, "")

        Dim obrJed As String = ""

        With _RMZ

            _GeneriraniID = NewInt()

            .P01_RMZ_ID = _GeneriraniID
            .P02_RMZ_SKLADISTE = SkladID
            .P03_RMZ_DOK = NoviDok
            .P04_RMZ_DATDOK = FormatDateTime(Now, DateFormat.ShortDate)
            If String.IsNullOrEmpty(ObrJed_Komercijalist) Then
                If String.IsNullOrWhiteSpace(KupacPrimalac.ObrJedPartner) Then ' u ovoj varijabli klase je prazno i funkcija char je onda obrada=primalac, a ovdje u primpartner je do sad pohranjen obrjed partnera.uzet ćmo zato ovo, a ne primalac
                    Dim konto As String
                    obrJed = classSklad.cacheSklad.Rows.Find(GetKasa.Skladiste)("SKH_OBRJED")
                    If String.IsNullOrEmpty(obrJed) Then
                        konto = ""
                        obrJed = classObrJed.GetObrJedPrvuNasilno(konto)
                    End If
                Else
                    obrJed = KupacPrimalac.ObrJedPartner
                End If
                .P08_RMZ_OBRJED = obrJed
            Else
                If classObrJed.GetObrJed(ObrJed_Komercijalist) Is Nothing Then
                    Dim konto As String
                    obrJed = classSklad.cacheSklad.Rows.Find(GetKasa.Skladiste)("SKH_OBRJED")
                    If String.IsNullOrEmpty(obrJed) Then
                        konto = ""
                        obrJed = classObrJed.GetObrJedPrvuNasilno(konto)
                    End If
                Else
                    obrJed = ObrJed_Komercijalist
                End If
                .P08_RMZ_OBRJED = obrJed
            End If
            .P09_RMZ_VD = CShort(VD)
            If VD = VrsteDokumenata.MaloprodajneFakture Or VD = VrsteDokumenata.ProizvodneFakture Or VD = VrsteDokumenata.VeleprodajneFakture Then
                If RF = "" Then
                    .P10_RMZ_PodVD = "Normalna faktura"
                Else
                    .P10_RMZ_PodVD = "Reklamirana faktura"
                End If
            Else
                .P10_RMZ_PodVD = 0
            End If

            .P11_RMZ_OTAC_ID = 0 'hardkod koji možda sada ne funkcionira i ne zna se čemu služi, ali vjerojatno nekakova universal funkcija, baš tu ću ga ugurati, jednog dana kada mi možda zatreba kao konstanta/parametar u budućem razvoju aplikacije
            .P12_RMZ_NAPOMENA = ""
            .P13_RMZ_PARTNER = KupacPrimalac.Kupac
            .P14_RMZ_KONTOPAR = KupacPrimalac.KontoPar
            .P15_RMZ_PRIMALAC = KupacPrimalac.Primalac
            .P16_RMZ_PRIMALACOPIS = KupacPrimalac.PrimalacOpis
            .P17_RMZ_DPO = FormatDateTime(Now, DateFormat.ShortDate)
            .P18_RMZ_PDVOSNOVICA = 0 'nula jer se naknadno puni
            .P19_RMZ_STATVRIJEDNOST = 0 'nula jer se naknadno puni
            .P20_RMZ_PDVDA = 0 'nula jer se naknadno puni
            .P21_RMZ_PDVNE = 0 'nula jer se naknadno puni
            If Not String.IsNullOrWhiteSpace(potrosacKartica.brojKartice) Then
                .P22_RMZ_ZAVPOSTO = potrosacKartica.kontaktID
            Else
                .P22_RMZ_ZAVPOSTO = 0
            End If
            .P23_RMZ_PDVKNJIGA = CShort(KupacPrimalac.KnjigaKIFKupac)
            .P24_RMZ_DOKPRATECI = NoviDok
            .P25_RMZ_DATDOKPRATECI = FormatDateTime(Now, DateFormat.ShortDate)
            .P26_RMZ_BF = BF
            .P27_RMZ_RF = RF
            .P28_RMZ_POS_KASA = Kasa
            .P29_RMZ_POS_SMJENA = Smjena
            'ovo moram zapravo gledati kod izlaza jesu li iz predignutog stola ili nisu
            If VD = VrsteDokumenata.MaloprodajniPredracuni Or VD = VrsteDokumenata.ProizvodniPredracuni Or VD = VrsteDokumenata.VeleprodajniPredracuni Then
                If Stol = -42 Then
                    .P30_RMZ_POS_STATUS = CShort(1)
                Else
                    .P30_RMZ_POS_STATUS = CShort(0)
                End If
            Else
                .P30_RMZ_POS_STATUS = CShort(1)
            End If
            If Stol = -42 Then
                .P31_RMZ_POS_STOL = CShort(0)
            Else
                .P31_RMZ_POS_STOL = Stol
            End If
            .P32_RMZ_POS_IZNOSSABODOVA = utroseniBodovi
            .P33_RMZ_POS_SIFRAOSIGURANJA = 0 'ovo vjerojatno tek budem stavljao kada se bude povezivalo sa banama i drugim vanjskim institucijama, stoga pustio je 0
            .P34_RMZ_MJESEC_PUMPA = Pumpa_Mjesec
            .P35_RMZ_GODINA_PISTOLJ = Pistolj_Godina
            .P36_RMZ_REAL_UGOVORID = 0
            .P37_RMZ_KNJIZENO = False 'stavljam na početku false, kasnije ga mogu isključiti ili ukljuciti naknadno
            .P38_RMZ_FAKIZNOS = 0 'naknadno se puni
            .P39_RMZ_FAKPOPUST = POSS_ID ' Ovih pola syncanih recorda, koja nemaju popusta nego samo ID.
            .P40_RMZ_VALUTA = GetFirma.DomVal 'main valutica uvijek
            .P41_RMZ_USERID = UserID
            .P42_RMZ_ISPORUKA_NACIN = 0
            .P43_RMZ_ISPORUKA_STATUS = 0
            .P44_RMZ_ISPORUKA_BESPLATNA = True
            .P45_RMZ_ISPORUKA_BROJ = 0
            .P46_RMZ_TKM = ""
            .P47_RMZ_VOZAC = ""
            .P48_RMZ_NARUDZBA = ""
            .P49_RMZ_DATNARUDZBE = DateTime.MinValue

        End With

        Dim dbc As New SqlClient.SqlConnection(GetDBLokalniPOS)

        Dim MsgErr As String = ""

        dbc.Open()
        Dim sqlTrans As SqlTransaction = dbc.BeginTransaction()

        Try

            If DTStavke.Rows.Count = 0 Then ' nema nikakvih stavaka, ili ih je skupljao sve na null
                ' Same empty-items exit. The unused transaction is discarded in Finally.
                _GeneriraniID = -32
                Exit Try
            End If

            'Provjeru serijskog broja radimo ovdje svakako, prije negoli sva pisanja krenu u bazu, jer trebalo bi Rollbackati kad ih ima 
            _GeneriraniID = _RMZ.SaveZag_LokalniSQL(dbc, sqlTrans, True, 1, DTNP, iskoristeniVaucer, 0, MsgErr)
            ' Same card rule as the first variant: clean header, a card ID, and an invoice type.
            If String.IsNullOrWhiteSpace(MsgErr) AndAlso
                    Not String.IsNullOrWhiteSpace(LyonessCardID) AndAlso
                        (VD = VrsteDokumenata.MaloprodajneFakture Or VD = VrsteDokumenata.ProizvodneFakture Or VD = VrsteDokumenata.VeleprodajneFakture) Then

                Dim _isporuka As Boolean = True
                If _RMZ.P10_RMZ_PodVD = "Normalna faktura" Then
                    _isporuka = False
                Else
                    _isporuka = True
                End If

                _RMZ.SaveLyonessCard(dbc, sqlTrans, _GeneriraniID, LyonessCardID, _isporuka)

            End If

            If String.IsNullOrWhiteSpace(MsgErr) Then 'ako je sve u redu, zapiši i stavke i napravi commit
                'vrteći DT stavki osiguravamo se na promašaj slučajno kod buga ili primopredaje programa zadnjih zadnjih stvari, 
                'i/ili postoji debug kada već netko uspije doći do tog con stringa, a imao jako jako malo mjesta za ušetati
                'inače su sve stavke nula prije dok nisam uvrstio provjereda ne rade to

                For i = 0 To DTStavke.Rows.Count - 1
                    ' Every item gets the header ID returned by SaveZag_LokalniSQL.
                    DTStavke.Rows(i)("RMZ_ID") = _GeneriraniID
                    DTStavke.Rows(i)("RMS_OTACID") = 0
                    DTStavke.Rows(i)("RMS_USERID") = UserID
                    DTStavke.Rows(i)("RMS_DATUM_VRIJEME") = Now()
                    If IsDBNull(DTStavke.Rows(i)("RMS_POS_DOKTOR")) Then DTStavke.Rows(i)("RMS_POS_DOKTOR") = ""
                    If IsDBNull(DTStavke.Rows(i)("RMS_SERBR")) Then DTStavke.Rows(i)("RMS_SERBR") = ""
                    If IsDBNull(DTStavke.Rows(i)("RMS_GARANCIJA")) Then DTStavke.Rows(i)("RMS_GARANCIJA") = ""
                    DTStavke.Rows(i)("RMS_ROK") = ""
                    If IsDBNull(DTStavke.Rows(i)("RMS_DODATNIOPIS")) Then DTStavke.Rows(i)("RMS_DODATNIOPIS") = ""

                Next i

                ' Cleared first for the same reason as above, since dropping a key column would
                ' throw.
                DTStavke.PrimaryKey = Nothing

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

                MsgErr = ""
                Dim _RMS As New classRMSta
                _RMS.SnimiStavkePrekoDT_LokalniSQL(dbc, sqlTrans, DTStavke, MsgErr)
                _RMS.Dispose()

                ' Commits only when the item save reported no message.
                If String.IsNullOrWhiteSpace(MsgErr) Then
                    sqlTrans.Commit()
                Else
                    sqlTrans.Rollback()
                    _GeneriraniID = 0
                End If
            Else 'ovo na stavke, a to je da je našao prigodom upisivanja zaglavlja serjiski koji se ponavljaju 
                'sada ovim i vraćanjem 0 na _IDStavke pada sve u rollback
                'pazi nemoguće da će ikad doći u ovaj Else dio, osim nekog srećkem, ili unitentional errora, obzirom da su te provjere 
                'prije slanja ovoga, no ipak ostaje kao fallback
                sqlTrans.Rollback()
                _GeneriraniID = 0

            End If

        Catch pperr As Exception
            Try
                sqlTrans.Rollback()
            Catch
            End Try
            _GeneriraniID = 0
            ' Show any error message.
            WarningMessage(pperr.Message)
        Finally


            _RMZ.Dispose()
            sqlTrans.Dispose()

            If dbc.State = ConnectionState.Open Then dbc.Close()
            dbc.Dispose()

        End Try


        Return _GeneriraniID


    End Function

End Class
