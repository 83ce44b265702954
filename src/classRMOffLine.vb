' Builds and fills an in-memory DataSet that caches documents offline, so reports that read it
' always find the tables and columns they expect. CreateStructure builds the structure once into
' the shared cachoRM: a header table, an item table, and transfer, payment and dependent-cost
' tables, each joined to its parent by a named relation. DodajZavisneOffline and DodajNPOffLine
' then replace or add the dependent-cost and payment rows of one header. CreateStructure must run
' before either of them, because the table names they look up exist only after it has run.
Imports System.Data.SqlClient

Public Class classRMOffLine

    ''' <summary>
    ''' Shared by every caller in the process. Its tables exist only after CreateStructure has run,
    ''' and until then looking up a table by name returns Nothing.
    ''' </summary>
    Friend Shared cachoRM As New DataSet("RM")
    ''' <summary>
    ''' Set to True only by CreateStructure, after the whole structure is built. It makes later
    ''' calls to CreateStructure do nothing.
    ''' </summary>
    Friend Shared cachoRM_Created As Boolean = False

    ''' <summary>
    ''' Builds five tables with columns, single-column primary keys and defaults. It adds them to
    ''' cachoRM, links them with five relations, and marks the empty DataSet as having no pending
    ''' changes.
    ''' </summary>
    Friend Shared Sub CreateStructure()

        ' Guards against a second build. Adding tables with the same names to cachoRM again would
        ' throw, so only the first call builds anything. Every default below is therefore fixed at
        ' the time of that first call.
        If cachoRM_Created = False Then
            'ovaj dio koda napisan je kako bi se pripremio DataSet ukoliko sam korisnik otvori par reporta
            'koji koriste ovaj dataset, kako bi dohvatio samo taj dio koji je potreban (kako reporti ne bi puknuli)
            Dim tabRMZag As New DataTable("tblRMZag")
            Dim tabRMSta As New DataTable("tblRMSta")
            Dim tabFaktPri As New DataTable("tblFaktPri")
            Dim tabFaktNP As New DataTable("tblFaktNP")
            Dim tabFaktZavisni As New DataTable("tblRMZavisni")

            'kreiramo structure RM zaglavlja kako bismo kasnije dodali podatke
            With tabRMZag
                ' Column names and types must match what the reports bind to. Types are taken from
                ' Type.GetType, so a typo in a type name yields Nothing rather than a compile
                ' error.
                .Columns.Add("RMZ_ID", Type.GetType("System.Int32"))
                .Columns.Add("RMZ_SKLADISTE", Type.GetType("System.Int16"))
                .Columns.Add("RMZ_DOK", Type.GetType("System.String"))
                .Columns.Add("RMZ_DATDOK", Type.GetType("System.DateTime"))
                .Columns.Add("RMZ_VN", Type.GetType("System.String"))
                .Columns.Add("RMZ_NALOG", Type.GetType("System.String"))
                .Columns.Add("RMZ_DATNALOG", Type.GetType("System.DateTime"))
                .Columns.Add("RMZ_OBRJED", Type.GetType("System.String"))
                .Columns.Add("RMZ_VD", Type.GetType("System.Int16"))
                .Columns.Add("RMZ_PodVD", Type.GetType("System.String"))
                .Columns.Add("RMZ_OTAC_ID", Type.GetType("System.Int32"))
                .Columns.Add("RMZ_NAPOMENA", Type.GetType("System.String"))
                .Columns.Add("RMZ_PARTNER", Type.GetType("System.String"))
                .Columns.Add("RMZ_KONTOPAR", Type.GetType("System.String"))
                .Columns.Add("RMZ_PRIMALAC", Type.GetType("System.String"))
                .Columns.Add("RMZ_PRIMALACOPIS", Type.GetType("System.String"))
                .Columns.Add("RMZ_DPO", Type.GetType("System.DateTime"))
                .Columns.Add("RMZ_PDVOSNOVICA", Type.GetType("System.Decimal"))
                .Columns.Add("RMZ_STATVRIJEDNOST", Type.GetType("System.Decimal"))
                .Columns.Add("RMZ_PDVDA", Type.GetType("System.Decimal"))
                .Columns.Add("RMZ_PDVNE", Type.GetType("System.Decimal"))
                .Columns.Add("RMZ_ZAVPOSTO", Type.GetType("System.Decimal"))
                .Columns.Add("RMZ_PDVKNJIGA", Type.GetType("System.Int16"))
                .Columns.Add("RMZ_DOKPRATECI", Type.GetType("System.String"))
                .Columns.Add("RMZ_DATDOKPRATECI", Type.GetType("System.DateTime"))
                .Columns.Add("RMZ_BF", Type.GetType("System.String"))
                .Columns.Add("RMZ_RF", Type.GetType("System.String"))
                .Columns.Add("RMZ_POS_KASA", Type.GetType("System.Int16"))
                .Columns.Add("RMZ_POS_SMJENA", Type.GetType("System.Int32"))
                .Columns.Add("RMZ_POS_STATUS", Type.GetType("System.Byte"))
                .Columns.Add("RMZ_POS_STOL", Type.GetType("System.Int16"))
                .Columns.Add("RMZ_POS_IZNOSSABODOVA", Type.GetType("System.Decimal"))
                .Columns.Add("RMZ_POS_SIFRAOSIGURANJA", Type.GetType("System.String"))
                .Columns.Add("RMZ_MJESEC_PUMPA", Type.GetType("System.Int16"))
                .Columns.Add("RMZ_GODINA_PISTOLJ", Type.GetType("System.Int16"))
                .Columns.Add("RMZ_REAL_UGOVORID", Type.GetType("System.Int32"))
                .Columns.Add("RMZ_KNJIZENO", Type.GetType("System.Boolean"))
                .Columns.Add("RMZ_FAKIZNOS", Type.GetType("System.Decimal"))
                .Columns.Add("RMZ_VALUTA", Type.GetType("System.String"))
                .Columns.Add("RMZ_DDC", Type.GetType("System.String"))
                .Columns.Add("RMZ_USERID", Type.GetType("System.Guid"))
                .Columns.Add("RMZ_DATUM_VRIJEME", Type.GetType("System.DateTime"))
                .Columns.Add("RMZ_ISPORUKA_NACIN", Type.GetType("System.Int16"))
                .Columns.Add("RMZ_ISPORUKA_STATUS", Type.GetType("System.Int16"))
                .Columns.Add("RMZ_ISPORUKA_BESPLATNA", Type.GetType("System.Boolean"))
                .Columns.Add("RMZ_ISPORUKA_BROJ", Type.GetType("System.Int32"))
                .Columns.Add("RMZ_TKM", Type.GetType("System.String"))
                .Columns.Add("RMZ_VOZAC", Type.GetType("System.String"))
                .Columns.Add("RMZ_NARUDZBA", Type.GetType("System.String"))
                .Columns.Add("RMZ_DATNARUDZBE", Type.GetType("System.DateTime"))
                .Columns.Add("PARTNERNAZIV", Type.GetType("System.String"))
                .Columns.Add("TipPartnera", Type.GetType("System.String"))
                .Columns.Add("ObrJedNaziv", Type.GetType("System.String"))
                .Columns.Add("SkladisteNaziv", Type.GetType("System.String"))
                .Columns.Add("KontoParNaziv", Type.GetType("System.String"))

                'dodajemo primary key
                .PrimaryKey = New DataColumn() {.Columns("RMZ_ID")}

                'dodajemo default vrijednosti
                .Columns("RMZ_SKLADISTE").DefaultValue = 0
                ' The primary key set just above makes RMZ_ID unique and non-null, so adding a
                ' header without an RMZ_ID throws. The date default is the short-date text of the
                ' first call, which the column converts to a DateTime with no time of day.
                .Columns("RMZ_DATDOK").DefaultValue = FormatDateTime(Now, DateFormat.ShortDate)
                .Columns("RMZ_OBRJED").DefaultValue = "0000"
                .Columns("RMZ_VD").DefaultValue = 21
                .Columns("RMZ_OTAC_ID").DefaultValue = 0
                .Columns("RMZ_STATVRIJEDNOST").DefaultValue = 0D
                .Columns("RMZ_ZAVPOSTO").DefaultValue = 0D
                .Columns("RMZ_KNJIZENO").DefaultValue = False
                ' Evaluated once, so every header row added later gets the user ID read from
                ' GetUser.UserID at the first call, not that of the current user.
                .Columns("RMZ_USERID").DefaultValue = New Guid(GetUser.UserID)
                ' Also fixed at the first call: new rows get that moment rather than the time they
                ' are added.
                .Columns("RMZ_DATUM_VRIJEME").DefaultValue = Now
                .Columns("RMZ_ISPORUKA_NACIN").DefaultValue = 0
                .Columns("RMZ_ISPORUKA_STATUS").DefaultValue = 0
                .Columns("RMZ_ISPORUKA_BESPLATNA").DefaultValue = True
                .Columns("RMZ_ISPORUKA_BROJ").DefaultValue = 0
                .Columns("RMZ_TKM").DefaultValue = ""
                .Columns("RMZ_VOZAC").DefaultValue = ""
                .Columns("RMZ_NARUDZBA").DefaultValue = ""

            End With

            'kreiramo structure RM stavki kako bismo kasnije dodali podatke
            With tabRMSta
                .Columns.Add("RMS_ID", Type.GetType("System.Int32"))
                .Columns.Add("RMZ_ID", Type.GetType("System.Int32"))
                .Columns.Add("RMS_SIFRA", Type.GetType("System.String"))
                .Columns.Add("RMS_ULAZ", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_IZLAZ", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_UNESENIBARKOD", Type.GetType("System.String"))
                .Columns.Add("RMS_FC", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_ZAVISNI_NIV", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_NC", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_MARZA", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_VPC", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_MPC", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_POPUSTPOS", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_POPUSTV", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_POPUSTRACUNICA", Type.GetType("System.String"))
                .Columns.Add("RMS_POPUSTOPIS", Type.GetType("System.String"))
                .Columns.Add("RMS_TARIFA", Type.GetType("System.String"))
                .Columns.Add("RMS_POREZPOS", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_POREZ", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_ULAZNV", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_ULAZMARZAV", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_ULAZVPV", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_ULAZPOREZV", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_ULAZMPV", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_IZLAZNV", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_IZLAZMARZAV", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_IZLAZVPV", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_IZLAZPOREZV", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_IZLAZMPV", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_SERBR", Type.GetType("System.String"))
                .Columns.Add("RMS_GARANCIJA", Type.GetType("System.String"))
                .Columns.Add("RMS_ROK", Type.GetType("System.String"))
                .Columns.Add("RMS_DODATNIOPIS", Type.GetType("System.String"))
                .Columns.Add("RMS_POS_PRINTORDER", Type.GetType("System.Int16"))
                .Columns.Add("RMS_POS_UDIOZAVODA", Type.GetType("System.Decimal"))
                .Columns.Add("RMS_POS_DOKTOR", Type.GetType("System.String"))
                .Columns.Add("RMS_STATUS", Type.GetType("System.Int16"))
                .Columns.Add("RMS_OTACID", Type.GetType("System.Int32"))
                .Columns.Add("RMS_USERID", Type.GetType("System.Guid"))
                .Columns.Add("RMS_DATUM_VRIJEME", Type.GetType("System.DateTime"))
                .Columns.Add("ART_NAZIV", Type.GetType("System.String"))
                .Columns.Add("ART_KATBR", Type.GetType("System.String"))
                .Columns.Add("ART_JM", Type.GetType("System.String"))
                .Columns.Add("ART_POS_PLUKASE", Type.GetType("System.Int32"))
                .Columns.Add("ART_GRUPA", Type.GetType("System.Int32"))
                .Columns.Add("AGP_NAZIV", Type.GetType("System.String"))
                .Columns.Add("DoktorIme", Type.GetType("System.String"))
                .Columns.Add("RMS_MARZAPOS", Type.GetType("System.Decimal"))
                .Columns.Add("ART_PROIZVID", Type.GetType("System.String"))
                .Columns.Add("CUSTOMSUMMPV", Type.GetType("System.Decimal"))


                'dodajemo primary key
                .PrimaryKey = New DataColumn() {.Columns("RMS_ID")}

                'dodajemo default vrijednosti
                .Columns("RMZ_ID").DefaultValue = 0
                ' The primary key set above requires every item row to carry its own unique
                ' RMS_ID. RMZ_ID defaults to 0, and with no constraint on the relation, such a row
                ' sits in the table with no matching header.
                .Columns("RMS_ULAZ").DefaultValue = 0D
                .Columns("RMS_IZLAZ").DefaultValue = 0D
                .Columns("RMS_FC").DefaultValue = 0D
                .Columns("RMS_ZAVISNI_NIV").DefaultValue = 0D
                .Columns("RMS_NC").DefaultValue = 0D
                .Columns("RMS_MARZA").DefaultValue = 0D
                .Columns("RMS_VPC").DefaultValue = 0D
                .Columns("RMS_MPC").DefaultValue = 0D
                .Columns("RMS_POPUSTPOS").DefaultValue = 0D
                .Columns("RMS_POPUSTV").DefaultValue = 0D
                ' The tariff default is chosen from GetFirma.USistemuPDV as it stands at the first
                ' call: "E" when it is True, otherwise "A". A later change of that flag does not
                ' alter the default.
                If GetFirma.USistemuPDV = True Then
                    .Columns("RMS_TARIFA").DefaultValue = "E"
                Else
                    .Columns("RMS_TARIFA").DefaultValue = "A"
                End If
                .Columns("RMS_POREZPOS").DefaultValue = 0D
                .Columns("RMS_POREZ").DefaultValue = 0D
                .Columns("RMS_ULAZNV").DefaultValue = 0D
                .Columns("RMS_ULAZMARZAV").DefaultValue = 0D
                .Columns("RMS_ULAZVPV").DefaultValue = 0D
                .Columns("RMS_ULAZPOREZV").DefaultValue = 0D
                .Columns("RMS_ULAZMPV").DefaultValue = 0D
                .Columns("RMS_IZLAZNV").DefaultValue = 0D
                .Columns("RMS_IZLAZMARZAV").DefaultValue = 0D
                .Columns("RMS_IZLAZVPV").DefaultValue = 0D
                .Columns("RMS_IZLAZPOREZV").DefaultValue = 0D
                .Columns("RMS_IZLAZMPV").DefaultValue = 0D
                .Columns("RMS_POS_PRINTORDER").DefaultValue = 0
                .Columns("RMS_POS_UDIOZAVODA").DefaultValue = 0D
                .Columns("RMS_STATUS").DefaultValue = 0
                .Columns("RMS_OTACID").DefaultValue = 0
                ' Like the header defaults, this user ID and the timestamp below are frozen at the
                ' first call.
                .Columns("RMS_USERID").DefaultValue = New Guid(GetUser.UserID)
                .Columns("RMS_DATUM_VRIJEME").DefaultValue = Now
                .Columns("ART_POS_PLUKASE").DefaultValue = 0
                .Columns("CUSTOMSUMMPV").DefaultValue = 0D

            End With

            'kreiramo structure-u prijenosnica
            With tabFaktPri

                ' FAP_FAZ_ID points at a header and FAP_FAS_ID at an item. Through the two
                ' relations below, each transfer row can have a parent in both tables.
                .Columns.Add("FAP_ID", Type.GetType("System.Int32"))
                .Columns.Add("FAP_FAZ_ID", Type.GetType("System.Int32"))
                .Columns.Add("FAP_FAS_ID", Type.GetType("System.Int32"))
                .Columns.Add("FAP_SKLADISTE", Type.GetType("System.Int16"))
                .Columns.Add("FAP_KOLICINA", Type.GetType("System.Decimal"))

                'dodajemo primary key
                .PrimaryKey = New DataColumn() {.Columns("FAP_ID")}

                'dodajemo default vrijednosti
                .Columns("FAP_FAZ_ID").DefaultValue = 0
                ' FAP_ID is the primary key set above, so each transfer row needs its own unique
                ' value. The link columns default to 0, which matches no header or item.
                .Columns("FAP_FAS_ID").DefaultValue = 0
                .Columns("FAP_SKLADISTE").DefaultValue = 0
                .Columns("FAP_KOLICINA").DefaultValue = 0D

            End With

            'kreiramo structure-u naplata
            With tabFaktNP
                ' NP_RMZ_ID is only the row key. The link to the header is the separate RMZ_ID
                ' column, which is how DodajNPOffLine finds the payments of one header.
                .Columns.Add("NP_RMZ_ID", Type.GetType("System.Int32"))
                .Columns.Add("NP_ID", Type.GetType("System.Int32"))
                .Columns.Add("RMZ_ID", Type.GetType("System.Int32"))
                .Columns.Add("RMZ_UPLATA", Type.GetType("System.Decimal"))
                .Columns.Add("NP_NAZIV", Type.GetType("System.String"))

                'dodajemo primary key
                .PrimaryKey = New DataColumn() {.Columns("NP_RMZ_ID")}

                'dodajemo default vrijednosti
                .Columns("NP_ID").DefaultValue = 0
                ' NP_NAZIV has no default and is not filled by DodajNPOffLine, so it stays DBNull
                ' unless other code sets it.
                .Columns("RMZ_ID").DefaultValue = 0
                .Columns("RMZ_UPLATA").DefaultValue = 0D

            End With

            'kreiramo structure-u zavisnih troskova
            With tabFaktZavisni
                ' KZ_ID is the primary key, and ZAG_ID is the header link that DodajZavisneOffline
                ' filters on when replacing rows.
                .Columns.Add("KZ_ID", Type.GetType("System.Int32"))
                .Columns.Add("ZAG_ID", Type.GetType("System.Int32"))
                .Columns.Add("KZ_TRO_ID", Type.GetType("System.Int32"))
                .Columns.Add("KZ_DOBAVLJAC", Type.GetType("System.String"))
                .Columns.Add("KZ_KONTODOBAVLJACA", Type.GetType("System.String"))
                .Columns.Add("KZ_DOK", Type.GetType("System.String"))
                .Columns.Add("KZ_DATDOK", Type.GetType("System.DateTime"))
                .Columns.Add("KZ_PDVKNJIGA", Type.GetType("System.Int16"))
                .Columns.Add("KZ_KONTOOSNOVICA", Type.GetType("System.String"))
                .Columns.Add("KZ_IZNOS", Type.GetType("System.Decimal"))
                .Columns.Add("KZ_OSNOVICA", Type.GetType("System.Decimal"))
                .Columns.Add("KZ_KONTOPDV", Type.GetType("System.String"))
                .Columns.Add("KZ_PDV", Type.GetType("System.Decimal"))
                .Columns.Add("KZ_VD", Type.GetType("System.Byte"))
                .Columns.Add("KZ_OSNOVICA_CARINA", Type.GetType("System.Decimal"))
                .Columns.Add("KZ_KONTOPDVKUF", Type.GetType("System.String"))
                .Columns.Add("KZ_KONTOCARINAKUF", Type.GetType("System.String"))
                .Columns.Add("KZ_SPEDITERPLACA", Type.GetType("System.Byte"))
                .Columns.Add("P_NAZIV", Type.GetType("System.String"))
                .Columns.Add("KontoDobavljaca", Type.GetType("System.String"))
                .Columns.Add("KontoOsnovica", Type.GetType("System.String"))
                .Columns.Add("KontoPdv", Type.GetType("System.String"))
                .Columns.Add("TRO_NAZIV", Type.GetType("System.String"))
                .Columns.Add("TRO_CARINA", Type.GetType("System.Int16"))

                'dodajemo primary key
                .PrimaryKey = New DataColumn() {.Columns("KZ_ID")}

                'dodajemo default vrijednosti
                .Columns("ZAG_ID").DefaultValue = 0
                ' Amounts default to 0D, so the amount and base columns that DodajZavisneOffline
                ' does not copy read as zero, not DBNull.
                .Columns("KZ_TRO_ID").DefaultValue = 0
                .Columns("KZ_PDVKNJIGA").DefaultValue = 0
                .Columns("KZ_IZNOS").DefaultValue = 0D
                .Columns("KZ_OSNOVICA").DefaultValue = 0D
                .Columns("KZ_OSNOVICA_CARINA").DefaultValue = 0D
                .Columns("KZ_PDV").DefaultValue = 0D
                .Columns("KZ_VD").DefaultValue = 61
                .Columns("KZ_SPEDITERPLACA").DefaultValue = 0S

            End With

            'dodajemo tablice u dataset
            cachoRM.Tables.Add(tabRMZag)
            cachoRM.Tables.Add(tabRMSta)
            cachoRM.Tables.Add(tabFaktPri)
            cachoRM.Tables.Add(tabFaktNP)
            cachoRM.Tables.Add(tabFaktZavisni)

            ' Reused for each of the five relations below. Each pair is assigned just before its
            ' relation is created.
            Dim parentColumn As DataColumn
            Dim childColumn As DataColumn

            'relacija stavka-zaglavlje
            parentColumn = tabRMZag.Columns("RMZ_ID")
            childColumn = tabRMSta.Columns("RMZ_ID")
            ' The final False creates the relation without constraints. Child rows may then
            ' reference header IDs that are not cached, and deleting a header does not cascade to
            ' its children. GetChildRows still navigates by matching values.
            cachoRM.Relations.Add(New DataRelation("ZaglavljeStavke", parentColumn, childColumn, False))

            'relacija prijenosnica-zaglavlje
            parentColumn = tabRMZag.Columns("RMZ_ID")
            childColumn = tabFaktPri.Columns("FAP_FAZ_ID")
            ' A second relation from the same header column. A header can therefore be reached
            ' from its items, transfers, payments and dependent costs independently.
            cachoRM.Relations.Add(New DataRelation("ZaglavljePrijenosnice", parentColumn, childColumn, False))

            'relacija stavka prijenosnica-stavka zaglavlje
            parentColumn = tabRMSta.Columns("RMS_ID")
            childColumn = tabFaktPri.Columns("FAP_FAS_ID")
            ' Links items to transfer rows, so an item's transfer rows can be read with
            ' GetChildRows on this relation name.
            cachoRM.Relations.Add(New DataRelation("StavkaPrijenosnice", parentColumn, childColumn, False))

            'relacija naplate-zaglavlje
            parentColumn = tabRMZag.Columns("RMZ_ID")
            childColumn = tabFaktNP.Columns("RMZ_ID")
            ' Payments are matched to headers by RMZ_ID, the same value DodajNPOffLine writes from
            ' FazID.
            cachoRM.Relations.Add(New DataRelation("ZaglavljeNP", parentColumn, childColumn, False))

            'relacija faktZavisni-zaglavlje
            parentColumn = tabRMZag.Columns("RMZ_ID")
            childColumn = tabFaktZavisni.Columns("ZAG_ID")
            ' Dependent costs are matched by ZAG_ID, which DodajZavisneOffline copies from the
            ' incoming rows.
            cachoRM.Relations.Add(New DataRelation("ZaglavljeZavisni", parentColumn, childColumn, False))

            ' All tables are still empty here, so this only leaves the DataSet with no pending
            ' changes before any data arrives.
            cachoRM.AcceptChanges()

            ' Set last, so the flag reports True only once the tables and relations above have
            ' been added without error.
            cachoRM_Created = True

        End If

    End Sub


    ''' <summary>
    ''' Copies dependent-cost rows from zavDT into the cache. With isNew False, it first removes the
    ''' cached rows whose ZAG_ID equals KazID. zavDT must contain every column read below, or the
    ''' Item lookup throws.
    ''' </summary>
    Friend Shared Sub DodajZavisneOffline(ByVal KazID As Integer, ByVal isNew As Boolean, ByVal zavDT As DataTable)

        ' With isNew True, nothing is removed, so a KZ_ID already in the cache makes the add below
        ' throw a constraint error.
        If isNew = False Then
            'prvo uklonimo kazaos iz cache-a
            Dim rows() As DataRow = cachoRM.Tables("tblRMZavisni").Select("ZAG_ID=" & KazID)
            ' Every cached row has been accepted, so Delete only marks it as Deleted. The
            ' AcceptChanges that follows is what removes the marked rows from the table.
            For i As Integer = 0 To rows.Length - 1
                rows(i).Delete()
            Next
            ' Physically removes the deleted rows before the new ones are added. A new row with
            ' the same KZ_ID as a removed one can then be added without a key conflict.
            cachoRM.Tables("tblRMZavisni").AcceptChanges()
        End If

        Dim rowFT As DataRow

        ' If zavDT is empty, the loop adds nothing, and a call with isNew False just clears the
        ' cached rows for KazID.
        For i As Integer = 0 To zavDT.Rows.Count - 1

            rowFT = cachoRM.Tables("tblRMZavisni").NewRow
            ' Copied as is, so the value must be non-null and not already cached, otherwise
            ' Rows.Add throws.
            rowFT("KZ_ID") = zavDT.Rows(i).Item("KZ_ID")
            ' Taken from the source row, not from KazID. Old and new rows replace each other only
            ' when these match. For example, with KazID 7 and incoming rows carrying ZAG_ID 8, the
            ' rows of 7 are removed, the new rows are filed under 8, and the old rows of 8 stay.
            rowFT("ZAG_ID") = zavDT.Rows(i).Item("ZAG_ID")
            rowFT("KZ_TRO_ID") = zavDT.Rows(i).Item("KZ_TRO_ID")
            rowFT("KZ_DOBAVLJAC") = zavDT.Rows(i).Item("KZ_DOBAVLJAC")
            rowFT("KZ_KONTODOBAVLJACA") = zavDT.Rows(i).Item("KZ_KONTODOBAVLJACA")
            rowFT("KZ_DOK") = zavDT.Rows(i).Item("KZ_DOK")
            rowFT("KZ_DATDOK") = zavDT.Rows(i).Item("KZ_DATDOK")
            rowFT("KZ_PDVKNJIGA") = zavDT.Rows(i).Item("KZ_PDVKNJIGA")
            rowFT("KZ_PDV") = zavDT.Rows(i).Item("KZ_PDV")
            rowFT("KZ_VD") = zavDT.Rows(i).Item("KZ_VD")
            rowFT("P_NAZIV") = zavDT.Rows(i).Item("P_NAZIV")
            ' Only these twelve columns are copied. KZ_IZNOS, KZ_OSNOVICA and KZ_OSNOVICA_CARINA
            ' keep their 0D defaults, and the account and name columns not listed stay DBNull.
            rowFT("TRO_NAZIV") = zavDT.Rows(i).Item("TRO_NAZIV")

            ' The primary key check runs here, at the add, not when the values are assigned above.
            cachoRM.Tables("tblRMZavisni").Rows.Add(rowFT)

        Next

        ' Leaves the new rows Unchanged. A later replace for the same header can then remove them
        ' through Delete plus AcceptChanges.
        cachoRM.Tables("tblRMZavisni").AcceptChanges()


    End Sub

    ''' <summary>
    ''' Replaces or adds the cached payments of header FazID. Only NP_ID and RMZ_UPLATA are read
    ''' from npDT, and both columns must exist there.
    ''' </summary>
    Friend Shared Sub DodajNPOffLine(ByVal FazID As Integer, ByVal isNew As Boolean, ByVal npDT As DataTable)

        ' With isNew False, the existing payments of FazID are removed first. For example, 3
        ' cached rows with RMZ_ID 15 and an npDT of 2 rows leave exactly 2 payments for header 15.
        If isNew = False Then
            'prvo uklonimo RM iz cache-a
            Dim rows() As DataRow = cachoRM.Tables("tblFaktNP").Select("RMZ_ID=" & FazID)
            ' Marks each matched row as Deleted. The AcceptChanges that follows removes them from
            ' the table.
            For i As Integer = 0 To rows.Length - 1
                rows(i).Delete()
            Next
            cachoRM.Tables("tblFaktNP").AcceptChanges()
        End If

        ' Reused for each new row added in the loop below.
        Dim rowFT As DataRow

        For i As Integer = 0 To npDT.Rows.Count - 1

            rowFT = cachoRM.Tables("tblFaktNP").NewRow
            ' The key comes from NewInt() rather than from npDT. The incoming rows need no key of
            ' their own, but the value must not collide with a cached NP_RMZ_ID, or Rows.Add
            ' throws.
            rowFT("NP_RMZ_ID") = NewInt()
            rowFT("NP_ID") = npDT.Rows(i).Item("NP_ID")
            ' Written from FazID, so the next call with isNew False for the same header finds and
            ' removes exactly these rows.
            rowFT("RMZ_ID") = FazID
            ' The amount is copied as is. NP_NAZIV is not copied and stays DBNull on every row
            ' added here.
            rowFT("RMZ_UPLATA") = npDT.Rows(i).Item("RMZ_UPLATA")

            cachoRM.Tables("tblFaktNP").Rows.Add(rowFT)

        Next

        ' Leaves the payment table with no pending changes, as DodajZavisneOffline does for its
        ' table.
        cachoRM.Tables("tblFaktNP").AcceptChanges()


    End Sub

End Class
