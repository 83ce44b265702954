' Builds a summary DataSet for one shift of a POS register from the local SQL database. Four
' parameterized queries, all filtered by store, shift and optionally register, fill raw tables:
' sold lines, tax totals per tariff, and payment rows (the payment query runs twice). Sold lines
' are joined in memory with cached articles and article groups, get waiter names from mColUsers,
' and are summed by category. Payments are joined with cached payment methods and summed by name.
' Payments of method type 3 are also summed under one extra name and merged into the payment
' summary.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.XtraNavBar
Partial Public Class classPOSKasa
    Implements IDisposable
    ''' <summary>
    ''' Kasa = 0 means every register, because no register filter is appended. saNarudzbama = True
    ''' also takes documents of type 31–33 whose RMZ_OTAC_ID is 0. The result holds tables Smjena,
    ''' Kategorije, Porezi and NP, added in that order. Lines whose article or article group is
    ''' missing from the caches drop out of Smjena and Kategorije through the inner joins. Porezi is
    ''' not joined, so it still counts those lines.
    ''' </summary>
    Friend Shared Function POS_PregledSmjeneTouch_LokalniSQL_LINQ(ByVal Prodavnica As Int16, ByVal Kasa As Int16, ByVal Smjena As Int16, ByVal saNarudzbama As Boolean) As DataSet
        ' One connection is shared by all four adapters and is disposed only after the last Fill.
        Dim oLocalSQLConn As New SqlConnection(GetDBLokalniPOS)
        Dim daRMZ As SqlDataAdapter
        Dim StrSQL As String
        Dim dsSmjena As New DataSet("CitavaSmjena")
        Dim tblRMZ As New DataTable("PrometSmjene")
        Dim tblPorezi As New DataTable("Porezi")
        Dim tblNP As New DataTable("NP")
        Dim tblNPVirman As New DataTable("NPVirman")


        'UČITAVA IZDATNICU STAVKE, NARUDŽBE I OSTALO ZA TEKUĆU SMJENU
        StrSQL = "SET NOCOUNT ON " & vbNewLine
        StrSQL &= " SELECT dbo.tblRMZag.RMZ_POS_KASA, dbo.tblRMZag.RMZ_DOK, dbo.tblRMSta.RMS_SIFRA, dbo.tblRMSta.RMS_IZLAZ,  " & vbNewLine
        ' KONOBAR starts as an empty string column so the loop further down has a place to write
        ' the waiter name. Rows whose user is unknown keep the empty value.
        StrSQL &= " dbo.tblRMSta.RMS_MPC, dbo.tblRMSta.RMS_IZLAZMPV, dbo.tblRMZag.RMZ_POS_STOL, N'' AS KONOBAR,  " & vbNewLine
        StrSQL &= " dbo.tblRMZag.RMZ_USERID, dbo.tblRMSta.RMS_POPUSTPOS, dbo.tblRMZag.RMZ_POS_SMJENA, dbo.tblRMZag.RMZ_DATDOK, dbo.tblRMSta.RMS_POPUSTV as Popust, " & vbNewLine
        ' NASOBU is 'DA' when the document's RMZ_FAKPOPUST is non-zero and 'NE' otherwise. A NULL
        ' is treated as 0, so it gives 'NE'.
        StrSQL &= " CASE WHEN ISNULL(dbo.tblRMZag.RMZ_FAKPOPUST,0)<>0 THEN 'DA' ELSE 'NE' END AS NASOBU " & vbNewLine
        StrSQL &= " FROM dbo.tblRMZag INNER JOIN " & vbNewLine
        StrSQL &= " dbo.tblRMSta ON dbo.tblRMZag.RMZ_ID = dbo.tblRMSta.RMZ_ID " & vbNewLine
        StrSQL &= "   " & vbNewLine

        If saNarudzbama = False Then
            ' Without orders, only document types 21, 22 and 23 of this store and shift are read.
            StrSQL &= " WHERE (dbo.tblRMZag.RMZ_SKLADISTE = @SKLADISTE) AND (dbo.tblRMZag.RMZ_POS_SMJENA = @SMJENA) AND (dbo.tblRMZag.RMZ_VD IN (21, 22, 23)) " & vbNewLine
            If Kasa <> 0 Then StrSQL &= " AND dbo.tblRMZag.RMZ_POS_KASA = @KASA " & vbNewLine
        Else
            ' AND binds tighter than OR, so the WHERE reads as (sales branch) OR (orders branch).
            ' Each branch repeats the store and shift filter and needs its own register filter,
            ' which is why it is appended twice. Example: Kasa = 2 gives "… VD IN (21,22,23) AND
            ' KASA = @KASA OR … VD IN (31,32,33) AND OTAC_ID = 0 AND KASA = @KASA".
            StrSQL &= " WHERE (dbo.tblRMZag.RMZ_SKLADISTE = @SKLADISTE)  AND (dbo.tblRMZag.RMZ_POS_SMJENA = @SMJENA) AND (dbo.tblRMZag.RMZ_VD IN (21, 22, 23)) " & vbNewLine
            If Kasa <> 0 Then StrSQL &= " AND  (dbo.tblRMZag.RMZ_POS_KASA = @KASA) " & vbNewLine
            'NARUDŽBE
            StrSQL &= " OR " & vbNewLine
            StrSQL &= " (dbo.tblRMZag.RMZ_SKLADISTE = @SKLADISTE) AND (dbo.tblRMZag.RMZ_POS_SMJENA = @SMJENA) AND (dbo.tblRMZag.RMZ_VD IN (31, 32, 33)) AND (dbo.tblRMZag.RMZ_OTAC_ID = 0) " & vbNewLine
            If Kasa <> 0 Then StrSQL &= " AND  (dbo.tblRMZag.RMZ_POS_KASA = @KASA) " & vbNewLine
        End If

        daRMZ = New SqlDataAdapter()
        daRMZ.SelectCommand = New SqlCommand(StrSQL, oLocalSQLConn)
        daRMZ.SelectCommand.CommandType = CommandType.Text
        ' This first query allows 360 seconds. The three later queries allow 900.
        daRMZ.SelectCommand.CommandTimeout = 360

        daRMZ.SelectCommand.Parameters.Add("@SKLADISTE", SqlDbType.SmallInt).Value = Prodavnica
        ' Smjena arrives as Int16 but is sent as an Int parameter.
        daRMZ.SelectCommand.Parameters.Add("@SMJENA", SqlDbType.Int).Value = Smjena

        ' @KASA is added under the same Kasa <> 0 test that put it into the SQL text. The two
        ' tests must stay in step, or the command would reference an undeclared parameter.
        If Kasa <> 0 Then daRMZ.SelectCommand.Parameters.Add("@KASA", SqlDbType.SmallInt).Value = Kasa

        ' Fill opens the closed connection for this query and closes it again afterwards.
        daRMZ.Fill(tblRMZ)
        daRMZ.Dispose()

        'UČITAVA ENTITET POREZI
        StrSQL = "SET NOCOUNT ON " & vbNewLine
        ' Sums net value (Osnovica) and tax (Porez) for each combination of tariff and POS tax
        ' rate, using the same document filter as the sold lines.
        StrSQL &= "SELECT dbo.tblRMSta.RMS_TARIFA, dbo.tblRMSta.RMS_POREZPOS, SUM(dbo.tblRMSta.RMS_IZLAZVPV) AS Osnovica,  " & vbNewLine
        StrSQL &= " SUM(dbo.tblRMSta.RMS_IZLAZPOREZV) AS Porez " & vbNewLine
        StrSQL &= "FROM dbo.tblRMZag INNER JOIN " & vbNewLine
        StrSQL &= " dbo.tblRMSta ON dbo.tblRMZag.RMZ_ID = dbo.tblRMSta.RMZ_ID " & vbNewLine

        If saNarudzbama = False Then
            StrSQL &= " WHERE (dbo.tblRMZag.RMZ_SKLADISTE = @SKLADISTE) AND (dbo.tblRMZag.RMZ_POS_SMJENA = @SMJENA) AND (dbo.tblRMZag.RMZ_VD IN (21, 22, 23)) " & vbNewLine
            If Kasa <> 0 Then StrSQL &= " AND  dbo.tblRMZag.RMZ_POS_KASA = @KASA " & vbNewLine
        Else
            StrSQL &= " WHERE (dbo.tblRMZag.RMZ_SKLADISTE = @SKLADISTE)  AND (dbo.tblRMZag.RMZ_POS_SMJENA = @SMJENA) AND (dbo.tblRMZag.RMZ_VD IN (21, 22, 23)) " & vbNewLine
            If Kasa <> 0 Then StrSQL &= " AND  (dbo.tblRMZag.RMZ_POS_KASA = @KASA) " & vbNewLine
            'NARUDŽBE
            StrSQL &= " OR " & vbNewLine
            StrSQL &= " (dbo.tblRMZag.RMZ_SKLADISTE = @SKLADISTE) AND (dbo.tblRMZag.RMZ_POS_SMJENA = @SMJENA) AND (dbo.tblRMZag.RMZ_VD IN (31, 32, 33)) AND (dbo.tblRMZag.RMZ_OTAC_ID = 0) " & vbNewLine
            If Kasa <> 0 Then StrSQL &= " AND  (dbo.tblRMZag.RMZ_POS_KASA = @KASA) " & vbNewLine
        End If

        ' GROUP BY is appended after the conditional WHERE text, so it must stay the last piece
        ' added.
        StrSQL &= "GROUP BY dbo.tblRMSta.RMS_TARIFA, dbo.tblRMSta.RMS_POREZPOS " & vbNewLine

        daRMZ = New SqlDataAdapter()
        daRMZ.SelectCommand = New SqlCommand(StrSQL, oLocalSQLConn)
        daRMZ.SelectCommand.CommandType = CommandType.Text
        daRMZ.SelectCommand.CommandTimeout = 900

        daRMZ.SelectCommand.Parameters.Add("@SKLADISTE", SqlDbType.SmallInt).Value = Prodavnica
        daRMZ.SelectCommand.Parameters.Add("@SMJENA", SqlDbType.Int).Value = Smjena

        If Kasa <> 0 Then daRMZ.SelectCommand.Parameters.Add("@KASA", SqlDbType.SmallInt).Value = Kasa

        daRMZ.Fill(tblPorezi)
        daRMZ.Dispose()

        'UČITAVA ENTITET NAČINI PLAĆANJA - UPLATA
        StrSQL = "SET NOCOUNT ON " & vbNewLine
        ' NP_ID is aliased to NPID. The in-memory join with the payment methods cache matches on
        ' that name.
        StrSQL &= "SELECT dbo.tblFaktNP.RMZ_UPLATA, dbo.tblFaktNP.NP_ID AS NPID " & vbNewLine
        StrSQL &= "FROM dbo.tblRMZag INNER JOIN " & vbNewLine
        StrSQL &= " dbo.tblFaktNP ON dbo.tblRMZag.RMZ_ID = dbo.tblFaktNP.RMZ_ID  " & vbNewLine

        If saNarudzbama = False Then
            StrSQL &= " WHERE (dbo.tblRMZag.RMZ_SKLADISTE = @SKLADISTE) AND (dbo.tblRMZag.RMZ_POS_SMJENA = @SMJENA) AND (dbo.tblRMZag.RMZ_VD IN (21, 22, 23)) " & vbNewLine
            If Kasa <> 0 Then StrSQL &= " AND  dbo.tblRMZag.RMZ_POS_KASA = @KASA " & vbNewLine
        Else
            StrSQL &= " WHERE (dbo.tblRMZag.RMZ_SKLADISTE = @SKLADISTE)  AND (dbo.tblRMZag.RMZ_POS_SMJENA = @SMJENA) AND (dbo.tblRMZag.RMZ_VD IN (21, 22, 23)) " & vbNewLine
            If Kasa <> 0 Then StrSQL &= " AND  (dbo.tblRMZag.RMZ_POS_KASA = @KASA) " & vbNewLine
            'NARUDŽBE
            StrSQL &= " OR " & vbNewLine
            StrSQL &= " (dbo.tblRMZag.RMZ_SKLADISTE = @SKLADISTE) AND (dbo.tblRMZag.RMZ_POS_SMJENA = @SMJENA) AND (dbo.tblRMZag.RMZ_VD IN (31, 32, 33)) AND (dbo.tblRMZag.RMZ_OTAC_ID = 0) " & vbNewLine
            If Kasa <> 0 Then StrSQL &= " AND  (dbo.tblRMZag.RMZ_POS_KASA = @KASA) " & vbNewLine
        End If

        daRMZ = New SqlDataAdapter()
        daRMZ.SelectCommand = New SqlCommand(StrSQL, oLocalSQLConn)
        daRMZ.SelectCommand.CommandType = CommandType.Text
        daRMZ.SelectCommand.CommandTimeout = 900

        daRMZ.SelectCommand.Parameters.Add("@SKLADISTE", SqlDbType.SmallInt).Value = Prodavnica
        daRMZ.SelectCommand.Parameters.Add("@SMJENA", SqlDbType.Int).Value = Smjena

        If Kasa <> 0 Then daRMZ.SelectCommand.Parameters.Add("@KASA", SqlDbType.SmallInt).Value = Kasa

        ' tblNP keeps one row per payment record. These rows are grouped by payment method name
        ' further down.
        daRMZ.Fill(tblNP)
        daRMZ.Dispose()

        'UČITAVA ENTITET NAČINI PLAĆANJA - UPLATA ZA VIRMAN (NPVirman)
        StrSQL = "SET NOCOUNT ON " & vbNewLine
        ' This reads payment amounts. It returns one row per payment record of the document,
        ' and only payment type 3 is kept further down.
        StrSQL &= "SELECT dbo.tblFaktNP.RMZ_UPLATA AS RMZ_UPLATA, dbo.tblFaktNP.NP_ID AS NPID " & vbNewLine
        StrSQL &= "FROM dbo.tblRMZag INNER JOIN " & vbNewLine
        StrSQL &= " dbo.tblFaktNP ON dbo.tblRMZag.RMZ_ID = dbo.tblFaktNP.RMZ_ID " & vbNewLine

        If saNarudzbama = False Then
            StrSQL &= " WHERE (dbo.tblRMZag.RMZ_SKLADISTE = @SKLADISTE)   AND (dbo.tblRMZag.RMZ_POS_SMJENA = @SMJENA) AND (dbo.tblRMZag.RMZ_VD IN (21, 22, 23)) " & vbNewLine
            If Kasa <> 0 Then StrSQL &= " AND  dbo.tblRMZag.RMZ_POS_KASA = @KASA " & vbNewLine
        Else
            StrSQL &= " WHERE (dbo.tblRMZag.RMZ_SKLADISTE = @SKLADISTE)   AND (dbo.tblRMZag.RMZ_POS_SMJENA = @SMJENA) AND (dbo.tblRMZag.RMZ_VD IN (21, 22, 23)) " & vbNewLine
            If Kasa <> 0 Then StrSQL &= " AND  (dbo.tblRMZag.RMZ_POS_KASA = @KASA) " & vbNewLine
            'NARUDŽBE
            StrSQL &= " OR " & vbNewLine
            StrSQL &= " (dbo.tblRMZag.RMZ_SKLADISTE = @SKLADISTE) AND (dbo.tblRMZag.RMZ_POS_SMJENA = @SMJENA) AND (dbo.tblRMZag.RMZ_VD IN (31, 32, 33)) AND (dbo.tblRMZag.RMZ_OTAC_ID = 0) " & vbNewLine
            If Kasa <> 0 Then StrSQL &= " AND  (dbo.tblRMZag.RMZ_POS_KASA = @KASA) " & vbNewLine
        End If

        daRMZ = New SqlDataAdapter()
        daRMZ.SelectCommand = New SqlCommand(StrSQL, oLocalSQLConn)
        daRMZ.SelectCommand.CommandType = CommandType.Text
        daRMZ.SelectCommand.CommandTimeout = 900

        daRMZ.SelectCommand.Parameters.Add("@SKLADISTE", SqlDbType.SmallInt).Value = Prodavnica
        daRMZ.SelectCommand.Parameters.Add("@SMJENA", SqlDbType.Int).Value = Smjena

        If Kasa <> 0 Then daRMZ.SelectCommand.Parameters.Add("@KASA", SqlDbType.SmallInt).Value = Kasa

        daRMZ.Fill(tblNPVirman)
        daRMZ.Dispose()

        ' Because each Fill hands the connection back closed, the state is normally Closed here.
        ' The check only closes it if it was left open.
        If oLocalSQLConn.State = ConnectionState.Open Then oLocalSQLConn.Close()
        oLocalSQLConn.Dispose()

        'iz SIFARNIKA ARTIKLI DODAJE TEKST NAZIV ARTIKLA

        Dim query_dt_smjena = ( _
         From tbl In tblRMZ _
         Join art In classArtikal.cacheArtikli On tbl("RMS_SIFRA") Equals art("ART_SIFRA") _
         Join grupe In classArtikliKategorije.cacheGrupeArtikala On art("ART_GRUPA") Equals grupe("AGP_ID") _
         Select RMZ_POS_KASA = tbl("RMZ_POS_KASA"), RMZ_DOK = tbl("RMZ_DOK"), RMS_SIFRA = tbl("RMS_SIFRA"), ART_NAZIV = art("ART_NAZIV"), _
         RMS_IZLAZ = tbl("RMS_IZLAZ"), RMS_MPC = tbl("RMS_MPC"), RMS_IZLAZMPV = tbl("RMS_IZLAZMPV"), AGP_NAZIV = grupe("AGP_NAZIV"), _
         RMZ_POS_STOL = tbl("RMZ_POS_STOL"), KONOBAR = tbl("KONOBAR"), RMZ_USERID = tbl("RMZ_USERID"), RMS_POPUSTPOS = tbl("RMS_POPUSTPOS"), _
         RMZ_POS_SMJENA = tbl("RMZ_POS_SMJENA"), RMZ_DATDOK = tbl("RMZ_DATDOK"), Popust = tbl("Popust"), KATEGORIJA = NullToPrazno(grupe("AGP_KATEGORIJA")), NASOBU = tbl("NASOBU"))



        ' dtSmjena is replaced by the table built from the joined projection, so its columns
        ' follow the names in the Select above.
        Dim dtSmjena As New DataTable("Smjena")
        If Not query_dt_smjena Is Nothing Then dtSmjena = modPomocneFunkcije.query_to_DataTable(query_dt_smjena)

        ' For each sold line, KONOBAR becomes "Ime Prezime" of the user whose key is the
        ' RMZ_USERID text, if mColUsers contains that key. Example: a user with Ime "A" and
        ' Prezime "B" gives "A B".
        If dtSmjena.Rows.Count > 0 Then
            For intRowIndex As Int32 = 0 To dtSmjena.Rows.Count - 1
                If mColUsers.Contains(dtSmjena.Rows(intRowIndex)("RMZ_USERID").ToString) Then
                    dtSmjena.Rows(intRowIndex)("KONOBAR") = String.Format("{0} {1}", mColUsers.Item(dtSmjena.Rows(intRowIndex)("RMZ_USERID").ToString).Ime, mColUsers.Item(dtSmjena.Rows(intRowIndex)("RMZ_USERID").ToString).Prezime)
                End If

            Next
            ' Accepting changes marks the name edits as unchanged rows, so the table carries no
            ' pending modifications into the DataSet.
            dtSmjena.AcceptChanges()
        End If

        ' The replacing table gets the name Smjena here. That name identifies it inside dsSmjena.
        dtSmjena.TableName = "Smjena"


        ' Smjena is the first table added to the set.
        dsSmjena.Tables.Add(dtSmjena)


        'ovo je za kategorije
        Dim query_dt_kategorije = ( _
          From tbl In tblRMZ _
          Join art In classArtikal.cacheArtikli On tbl("RMS_SIFRA") Equals art("ART_SIFRA") _
          Join grupe In classArtikliKategorije.cacheGrupeArtikala On art("ART_GRUPA") Equals grupe("AGP_ID") _
          Select RMS_IZLAZMPV = tbl("RMS_IZLAZMPV"), Popust = tbl("Popust"), KATEGORIJA = NullToPrazno(grupe("AGP_KATEGORIJA")))

        Dim dtKategorije As New DataTable("Kategorije")
        ' This second projection keeps only the value, discount and category of each joined line,
        ' as input for the per-category totals.
        If Not query_dt_kategorije Is Nothing Then dtKategorije = modPomocneFunkcije.query_to_DataTable(query_dt_kategorije)

        ' Groups the lines by category and sums value and discount. Field(Of Decimal) requires
        ' each RMS_IZLAZMPV and Popust to be a non-null decimal. Example: two lines of category X
        ' with MPV 10.00 and 5.50 and discounts 1.00 and 0 give one row: X, 15.50, 1.00.
        Dim KategorijePodTabele = _
        From tablica In dtKategorije _
        Group By Kategorija = tablica.Field(Of String)("KATEGORIJA") Into PoKategoriji = Group _
        Select Kategorija, _
        MPV = PoKategoriji.Sum(Function(r) r.Field(Of Decimal)("RMS_IZLAZMPV")), _
        Popust = PoKategoriji.Sum(Function(r) r.Field(Of Decimal)("Popust"))


        Dim dtKategorije_POP As New DataTable("Kategorije")
        If Not KategorijePodTabele Is Nothing Then dtKategorije_POP = modPomocneFunkcije.query_to_DataTable(KategorijePodTabele)

        ' Renamed because the table from the conversion replaces the one created with this name.
        dtKategorije_POP.TableName = "Kategorije"


        dsSmjena.Tables.Add(dtKategorije_POP)

        'ovdje se trebaju ubaciti porezi
        dsSmjena.Tables.Add(tblPorezi)

        ' Payments whose NPID is not in the cached payment methods drop out of the summary through
        ' this inner join.
        Dim query_dt_np = ( _
         From nacini In tblNP _
         Join np In classNaciniPlacanja.cacheNaciniPlacanja On nacini("NPID") Equals np("NP_ID") _
         Select RMZ_UPLATA = nacini("RMZ_UPLATA"), NP_NAZIV = np("NP_NAZIV"))

        Dim dtNP As New DataTable("NP")
        If Not query_dt_np Is Nothing Then dtNP = modPomocneFunkcije.query_to_DataTable(query_dt_np)

        ' Grouping is by the method name, not its id, so two methods sharing a name are summed
        ' into one row.
        Dim NPPodTabele = _
        From tablica In dtNP _
        Group By NP_NAZIV = tablica.Field(Of String)("NP_NAZIV") Into PoNacinuPlacanja = Group _
        Select NP_NAZIV, _
        Uplata = PoNacinuPlacanja.Sum(Function(r) r.Field(Of Decimal)("RMZ_UPLATA"))

        Dim dtNP_POP As New DataTable("NP")
        If Not NPPodTabele Is Nothing Then dtNP_POP = modPomocneFunkcije.query_to_DataTable(NPPodTabele)

        ' Renamed for the same reason as Kategorije.
        dtNP_POP.TableName = "NP"

        'OVDJE JE POTREBNO UBACITI/SUMIRATI MEĐUSOBNE VIRMANE KOJI SU U DANU U NP PO NASIM NP KAO PROMET
        'VIRMANA PREMA NPu "VIRMAN PROMET"


        Dim dq_dt_npvirman = ( _
         From nacini In tblNPVirman _
         Join np In classNaciniPlacanja.cacheNaciniPlacanja On nacini("NPID") Equals np("NP_ID") _
         Where np("NP_TIP") = 3 _
         Select RMZ_UPLATA = nacini("RMZ_UPLATA"), NP_NAZIV = "VIRMAN PROMET")

        Dim dtViNP As New DataTable("NPVirman")
        ' dtViNP holds only payments whose method has NP_TIP 3, each already labelled "VIRMAN
        ' PROMET".
        If Not dq_dt_npvirman Is Nothing Then dtViNP = modPomocneFunkcije.query_to_DataTable(dq_dt_npvirman)

        ' Every row carries the same constant name, so the result has at most one row. Example:
        ' type-3 payments of 100 and 50 give "VIRMAN PROMET", 150. With no type-3 payments the
        ' table is empty.
        Dim ViNPPodTabele = _
          From tablica In dtViNP _
          Group By NP_NAZIV = tablica.Field(Of String)("NP_NAZIV") Into PoNacinuPlacanja = Group _
          Select NP_NAZIV, Uplata = PoNacinuPlacanja.Sum(Function(r) r.Field(Of Decimal)("RMZ_UPLATA"))

        Dim dtVirmanNP As New DataTable("NPVirman")
        If Not ViNPPodTabele Is Nothing Then dtVirmanNP = modPomocneFunkcije.query_to_DataTable(ViNPPodTabele)

        ' Columns are matched by name, NP_NAZIV and Uplata. The table has no primary key, so Merge
        ' appends the VIRMAN PROMET row. Type-3 payments therefore appear twice: under their own
        ' method name and in this extra row.
        dtNP_POP.Merge(dtVirmanNP)



        ' NP is added last, after Smjena, Kategorije and Porezi.
        dsSmjena.Tables.Add(dtNP_POP)


        ' The returned set holds four tables. Porezi comes straight from SQL, and the others are
        ' built in memory.
        Return dsSmjena
    End Function


End Class
