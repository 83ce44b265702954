''' <summary>
''' Builds and resets a shared, in-memory DataSet of document headers (tblRMZag) and their item
''' lines (tblRMSta), joined by the ZaglavljeStavke relation on RMZ_ID. CreateStructure defines both
''' schemas, including defaults and primary keys, and runs its body only once per process, guarded
''' by cachoRM_Created. OcistiPrethodnoStanje removes the rows and keeps the schema. It finds the
''' tables by name, so CreateStructure must run first; before that, Tables("tblRMZag") returns
''' Nothing and the Clear call fails with a NullReferenceException.
''' </summary>
Public Class classPOSOffline
    ''' <summary>
    ''' One DataSet shared by all callers in the process, created empty when the class initialises
    ''' and filled with tables and the relation only by CreateStructure.
    ''' </summary>
    Friend Shared cachoRM As DataSet = New DataSet("RMPOS")
    ''' <summary>
    ''' Set only at the end of CreateStructure, so that a second call does not add tables named
    ''' tblRMZag and tblRMSta again, which the DataSet would reject as duplicate names.
    ''' </summary>
    Friend Shared cachoRM_Created As Boolean = False

    Friend Shared Sub CreateStructure()
        ' Later calls skip the whole body, so the defaults taken from Now, GetUser and GetFirma
        ' stay as they were on the first call.
        If cachoRM_Created = False Then
            'zaglavlje----------------------------------------------------------
            Dim cachoRMZag As DataTable = New DataTable("tblRMZag")
            With cachoRMZag
                .Columns.Add("RMZ_ID", GetType(Integer))
                .Columns.Add("RMZ_SKLADISTE", GetType(Short))
                .Columns.Add("RMZ_DOK", GetType(String))
                .Columns.Add("RMZ_DATDOK", GetType(Date))
                .Columns.Add("RMZ_VN", GetType(String))
                .Columns.Add("RMZ_NALOG", GetType(String))
                .Columns.Add("RMZ_DATNALOG", GetType(Date))
                .Columns.Add("RMZ_OBRJED", GetType(String))
                .Columns.Add("RMZ_VD", GetType(Short))
                .Columns.Add("RMZ_PodVD", GetType(String))
                .Columns.Add("RMZ_OTAC_ID", GetType(Integer))
                .Columns.Add("RMZ_NAPOMENA", GetType(String))
                .Columns.Add("RMZ_PARTNER", GetType(String))
                .Columns.Add("RMZ_KONTOPAR", GetType(String))
                .Columns.Add("RMZ_PRIMALAC", GetType(String))
                .Columns.Add("RMZ_PRIMALACOPIS", GetType(String))
                .Columns.Add("RMZ_DPO", GetType(Date))
                .Columns.Add("RMZ_PDVOSNOVICA", GetType(Decimal))
                .Columns.Add("RMZ_STATVRIJEDNOST", GetType(Decimal))
                .Columns.Add("RMZ_PDVDA", GetType(Decimal))
                .Columns.Add("RMZ_PDVNE", GetType(Decimal))
                .Columns.Add("RMZ_ZAVPOSTO", GetType(Decimal))
                .Columns.Add("RMZ_PDVKNJIGA", GetType(Short))
                .Columns.Add("RMZ_DOKPRATECI", GetType(String))
                .Columns.Add("RMZ_DATDOKPRATECI", GetType(Date))
                .Columns.Add("RMZ_BF", GetType(String))
                .Columns.Add("RMZ_RF", GetType(String))
                .Columns.Add("RMZ_POS_KASA", GetType(Short))
                .Columns.Add("RMZ_POS_SMJENA", GetType(Integer))
                .Columns.Add("RMZ_POS_STATUS", GetType(Byte))
                .Columns.Add("RMZ_POS_STOL", GetType(Short))
                .Columns.Add("RMZ_POS_IZNOSSABODOVA", GetType(Decimal))
                .Columns.Add("RMZ_POS_SIFRAOSIGURANJA", GetType(String))
                .Columns.Add("RMZ_MJESEC_PUMPA", GetType(Short))
                .Columns.Add("RMZ_GODINA_PISTOLJ", GetType(Short))
                .Columns.Add("RMZ_REAL_UGOVORID", GetType(Integer))
                .Columns.Add("RMZ_KNJIZENO", GetType(Boolean))
                .Columns.Add("RMZ_FAKIZNOS", GetType(Decimal))
                .Columns.Add("RMZ_VALUTA", GetType(String))
                .Columns.Add("RMZ_DDC", GetType(String))
                .Columns.Add("RMZ_USERID", GetType(Guid))
                .Columns.Add("RMZ_DATUM_VRIJEME", GetType(DateTime))
                .Columns.Add("RMZ_ISPORUKA_NACIN", GetType(Short))
                .Columns.Add("RMZ_ISPORUKA_STATUS", GetType(Short))
                .Columns.Add("RMZ_ISPORUKA_BESPLATNA", GetType(Boolean))
                .Columns.Add("RMZ_ISPORUKA_BROJ", GetType(Integer))
                .Columns.Add("RMZ_TKM", GetType(String))
                .Columns.Add("RMZ_VOZAC", GetType(String))
                .Columns.Add("RMZ_NARUDZBA", GetType(String))
                .Columns.Add("RMZ_DATNARUDZBE", GetType(Date))

                .Columns.Add("PARTNERNAZIV", GetType(String))
                .Columns.Add("TipPartnera", GetType(String))
                .Columns.Add("ObrJedNaziv", GetType(String))
                .Columns.Add("SkladisteNaziv", GetType(String))
                .Columns.Add("KontoParNaziv", GetType(String))

                Dim clmMapiranjeKeycolone() As DataColumn = {
                    .Columns("RMZ_ID")}
                ' The key makes RMZ_ID unique and non-null, so adding a header with an ID already
                ' in the table throws a ConstraintException, and Rows.Find can look headers up by
                ' ID.
                .PrimaryKey = clmMapiranjeKeycolone

                .Columns("RMZ_SKLADISTE").DefaultValue = 0
                ' FormatDateTime gives a short-date string, which the Date column converts back,
                ' so the default has no time part. It is read once, so a row added after midnight
                ' still gets the date on which the structure was built.
                .Columns("RMZ_DATDOK").DefaultValue = FormatDateTime(Now, DateFormat.ShortDate)
                .Columns("RMZ_OBRJED").DefaultValue = "0000"
                .Columns("RMZ_VD").DefaultValue = 21
                .Columns("RMZ_OTAC_ID").DefaultValue = 0
                .Columns("RMZ_STATVRIJEDNOST").DefaultValue = 0D
                .Columns("RMZ_ZAVPOSTO").DefaultValue = 0D
                .Columns("RMZ_KNJIZENO").DefaultValue = False
                ' The user is read once, so rows added later take the user who was current when
                ' the structure was built, not the user who adds the row.
                .Columns("RMZ_USERID").DefaultValue = New Guid(GetUser.UserID)
                ' Now is read once here, so this default holds the build time, not the time each
                ' row is inserted.
                .Columns("RMZ_DATUM_VRIJEME").DefaultValue = Now
                .Columns("RMZ_ISPORUKA_NACIN").DefaultValue = 0
                .Columns("RMZ_ISPORUKA_STATUS").DefaultValue = 0
                .Columns("RMZ_ISPORUKA_BESPLATNA").DefaultValue = True
                .Columns("RMZ_ISPORUKA_BROJ").DefaultValue = 0
                .Columns("RMZ_TKM").DefaultValue = ""
                .Columns("RMZ_VOZAC").DefaultValue = ""
                .Columns("RMZ_NARUDZBA").DefaultValue = ""

            End With

            'stavke-------------------------------------------------------------
            Dim cachoRMSta As DataTable = New DataTable("tblRMSta")
            With cachoRMSta
                .Columns.Add("RMS_ID", GetType(Integer))
                ' Links each item to its header's RMZ_ID. It defaults to 0, so an item whose link
                ' is not set belongs to no header unless one has ID 0.
                .Columns.Add("RMZ_ID", GetType(Integer))
                .Columns.Add("RMS_SIFRA", GetType(String))
                .Columns.Add("RMS_ULAZ", GetType(Decimal))
                .Columns.Add("RMS_IZLAZ", GetType(Decimal))
                .Columns.Add("RMS_UNESENIBARKOD", GetType(String))
                .Columns.Add("RMS_FC", GetType(Decimal))
                .Columns.Add("RMS_ZAVISNI_NIV", GetType(Decimal))        'zavisni niv prodaje
                .Columns.Add("RMS_NC", GetType(Decimal))
                .Columns.Add("RMS_MARZA", GetType(Decimal))
                .Columns.Add("RMS_VPC", GetType(Decimal))
                .Columns.Add("RMS_MPC", GetType(Decimal))
                .Columns.Add("RMS_POPUSTPOS", GetType(Decimal))
                .Columns.Add("RMS_POPUSTV", GetType(Decimal))        'iznos popusta ako se on razlikuje od iznosa VPV-kalk.rabata
                .Columns.Add("RMS_POPUSTRACUNICA", GetType(String))
                .Columns.Add("RMS_POPUSTOPIS", GetType(String))
                .Columns.Add("RMS_TARIFA", GetType(String))
                .Columns.Add("RMS_POREZPOS", GetType(Decimal))
                .Columns.Add("RMS_POREZ", GetType(Decimal))
                .Columns.Add("RMS_ULAZNV", GetType(Decimal))
                .Columns.Add("RMS_ULAZMARZAV", GetType(Decimal))
                .Columns.Add("RMS_ULAZVPV", GetType(Decimal))
                .Columns.Add("RMS_ULAZPOREZV", GetType(Decimal))
                .Columns.Add("RMS_ULAZMPV", GetType(Decimal))
                .Columns.Add("RMS_IZLAZNV", GetType(Decimal))
                .Columns.Add("RMS_IZLAZMARZAV", GetType(Decimal))
                .Columns.Add("RMS_IZLAZVPV", GetType(Decimal))
                .Columns.Add("RMS_IZLAZPOREZV", GetType(Decimal))
                .Columns.Add("RMS_IZLAZMPV", GetType(Decimal))
                .Columns.Add("RMS_SERBR", GetType(String))
                .Columns.Add("RMS_GARANCIJA", GetType(String))
                .Columns.Add("RMS_ROK", GetType(String))
                .Columns.Add("RMS_DODATNIOPIS", GetType(String))
                .Columns.Add("RMS_POS_PRINTORDER", GetType(Short))
                .Columns.Add("RMS_POS_UDIOZAVODA", GetType(Decimal))
                .Columns.Add("RMS_POS_DOKTOR", GetType(String))
                .Columns.Add("RMS_STATUS", GetType(Short))
                .Columns.Add("RMS_OTACID", GetType(Integer))
                .Columns.Add("RMS_USERID", GetType(Guid))
                .Columns.Add("RMS_DATUM_VRIJEME", GetType(DateTime))

                .Columns.Add("ART_NAZIV", GetType(String))
                .Columns.Add("ART_KATBR", GetType(String))
                .Columns.Add("ART_JM", GetType(String))
                .Columns.Add("ART_POS_PLUKASE", GetType(Integer))
                .Columns.Add("ART_GRUPA", GetType(Integer))
                .Columns.Add("AGP_NAZIV", GetType(String))
                .Columns.Add("DoktorIme", GetType(String))
                .Columns.Add("RMS_MARZAPOS", GetType(Decimal))
                .Columns.Add("ART_PROIZVID", GetType(String))
                .Columns.Add("CUSTOMSUMMPV", GetType(Decimal))

                Dim clmMapiranjeKeycolone() As DataColumn = {
                    .Columns("RMS_ID")}
                ' RMS_ID must be unique and non-null per item, just as RMZ_ID is for headers, and
                ' nothing generates it automatically, so callers must supply it on each row.
                .PrimaryKey = clmMapiranjeKeycolone

                ' These zero defaults let totals and calculations over new item rows read 0
                ' instead of DBNull in any numeric field the caller leaves unset.
                .Columns("RMZ_ID").DefaultValue = 0
                .Columns("RMS_ULAZ").DefaultValue = 0D
                .Columns("RMS_IZLAZ").DefaultValue = 0D
                .Columns("RMS_FC").DefaultValue = 0D
                .Columns("RMS_ZAVISNI_NIV").DefaultValue = 0D            'zavisni niv prodaje
                .Columns("RMS_NC").DefaultValue = 0D
                .Columns("RMS_MARZA").DefaultValue = 0D
                .Columns("RMS_VPC").DefaultValue = 0D
                .Columns("RMS_MPC").DefaultValue = 0D
                .Columns("RMS_POPUSTPOS").DefaultValue = 0D
                .Columns("RMS_POPUSTV").DefaultValue = 0D            'iznos popusta ako se on razlikuje od iznosa VPV-kalk.rabata
                ' The tax rate default depends on the company's setting when the structure is
                ' built; changing that setting later does not change the default of this existing
                ' column.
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
                .Columns("RMS_USERID").DefaultValue = New Guid(GetUser.UserID)
                ' Like the header's user and time defaults, these values are fixed when the
                ' structure is built.
                .Columns("RMS_DATUM_VRIJEME").DefaultValue = Now

                .Columns("ART_POS_PLUKASE").DefaultValue = 0
                .Columns("CUSTOMSUMMPV").DefaultValue = 0D

            End With

            ' Both tables must belong to the same DataSet before a DataRelation between their
            ' columns can be added to it.
            cachoRM.Tables.Add(cachoRMZag)
            cachoRM.Tables.Add(cachoRMSta)

            Dim clmZaglavlje As DataColumn = cachoRMZag.Columns("RMZ_ID")
            Dim clmStavke As DataColumn = cachoRMSta.Columns("RMZ_ID")
            Dim cachoRelZagSta As DataRelation
            ' Passing False means no UniqueConstraint or ForeignKeyConstraint is created. An item
            ' may then point to an RMZ_ID that has no header, deleting a header does not delete or
            ' block its items, and GetChildRows and GetParentRow still work through the relation.
            cachoRelZagSta = New DataRelation("ZaglavljeStavke", clmZaglavlje, clmStavke, False)
            cachoRM.Relations.Add(cachoRelZagSta)

            ' At this point the tables hold no rows, so this only leaves the DataSet with no
            ' pending changes before callers start adding rows.
            cachoRM.AcceptChanges()
            ' Set only after the tables and relation are in place, so a call that stops early with
            ' an exception leaves the flag False.
            cachoRM_Created = True
        End If
    End Sub

    ''' <summary>
    ''' Removes every header and item row and keeps the columns, defaults, keys and relation, so the
    ''' same structure can be filled again without calling CreateStructure.
    ''' </summary>
    Friend Shared Sub OcistiPrethodnoStanje()
        cachoRM.Tables("tblRMZag").Clear()
        ' The relation has no constraints, so clearing headers before items does not fail, even
        ' though items still point to the removed headers for a moment.
        cachoRM.Tables("tblRMSta").Clear()
    End Sub

End Class
