' Saves a document header from the class's P-prefixed properties into tblRMZag, using the
' connection and transaction the caller supplies. A new header is inserted and an existing one is
' updated. For fiscal receipts (iTip = 1) the same transaction then rewrites the header's rows in
' tblFaktNP from the passed DataTable and marks a voucher as used. A second function inserts a
' card row tied to a saved header ID. Every command joins the caller's transaction, so commit or
' rollback stays with the caller, and the header ID returned by the save is what the later card
' call needs.
Imports System.Data.SqlClient

Partial Public Class classRMZag
    Implements IDisposable

    Private Delegate Sub CallClientFinal(dataTablePrenosa As DataTable, msg As String)

#Region "Lokalni SQL"

    ''' <summary>
    ''' Snima podatke zaglavlje
    ''' </summary>
    ''' <param name="iTip">0 = mali rn, 1 = fiskalni rn, 2 = racun kupcu,3 = ulazne fakture, 4=rezervacije, 5=Kalkulacija</param>
    ''' <param name="sOdgovor">Izlazni parametar; tekst greske ako snimanje zaglavlja ne uspije</param>
    Friend Function SaveZag_LokalniSQL(ByVal xConn As SqlClient.SqlConnection, ByVal xTrans As SqlClient.SqlTransaction, ByVal isNew As Boolean, ByVal iTip As Byte, ByVal xDT As DataTable, ByVal Vaucer As String, ByRef oldID As Integer, ByRef sOdgovor As String) As Integer

        Dim SQL As String = String.Empty
        ' X is the header ID that is returned. It is set only after ExecuteNonQuery succeeds, so a
        ' failed insert or update returns 0 and sOdgovor carries the error.
        Dim X As Integer = 0

        'napravi kontrolu skladista, ne dozvoli mu da snimi 1 rn !!!?????

        If P02_RMZ_SKLADISTE < 1 Then
            ' This check throws instead of using the sOdgovor path, so callers must handle both an
            ' exception and a 0 return with sOdgovor set.
            Throw New Exception("Neispravno skladiste! Snimanje nije moguce.")
        End If

        ' All statements are joined into one batch. NOCOUNT keeps row-count messages out of the
        ' results.
        SQL = "SET NOCOUNT ON " & vbCrLf

        If isNew Then
            SQL += "INSERT INTO dbo.tblRMZag ( " & vbCrLf
            SQL += " RMZ_SKLADISTE,RMZ_DOK,RMZ_DATDOK, " & vbCrLf
            SQL += " RMZ_OBRJED,RMZ_VD,RMZ_PodVD, " & vbCrLf
            SQL += " RMZ_OTAC_ID,RMZ_NAPOMENA,RMZ_PARTNER,RMZ_KONTOPAR,RMZ_PRIMALAC, " & vbCrLf
            SQL += " RMZ_PRIMALACOPIS,RMZ_DPO,RMZ_PDVOSNOVICA,RMZ_STATVRIJEDNOST,RMZ_PDVDA, " & vbCrLf
            SQL += " RMZ_PDVNE,RMZ_ZAVPOSTO,RMZ_PDVKNJIGA,RMZ_DOKPRATECI,RMZ_DATDOKPRATECI, " & vbCrLf
            SQL += " RMZ_BF,RMZ_RF,RMZ_POS_KASA,RMZ_POS_SMJENA,RMZ_POS_STATUS, " & vbCrLf
            SQL += " RMZ_POS_STOL,RMZ_POS_IZNOSSABODOVA,RMZ_POS_SIFRAOSIGURANJA,RMZ_MJESEC_PUMPA,RMZ_GODINA_PISTOLJ, " & vbCrLf
            SQL += " RMZ_REAL_UGOVORID,RMZ_KNJIZENO,RMZ_FAKIZNOS,RMZ_FAKPOPUST,RMZ_VALUTA, " & vbCrLf
            SQL += " RMZ_USERID,RMZ_DATUM_VRIJEME,RMZ_ISPORUKA_NACIN,RMZ_ISPORUKA_STATUS, RMZ_ISPORUKA_BESPLATNA,RMZ_ISPORUKA_BROJ, RMZ_TKM, " & vbCrLf
            SQL += " RMZ_VOZAC, RMZ_NARUDZBA, RMZ_DATNARUDZBE " & vbCrLf
            SQL += ") VALUES ( " & vbCrLf
            SQL += " @RMZ_SKLADISTE,@RMZ_DOK,@RMZ_DATDOK, " & vbCrLf
            SQL += " @RMZ_OBRJED,@RMZ_VD,@RMZ_PodVD, " & vbCrLf
            SQL += " @RMZ_OTAC_ID,@RMZ_NAPOMENA,@RMZ_PARTNER,@RMZ_KONTOPAR,@RMZ_PRIMALAC, " & vbCrLf
            SQL += " @RMZ_PRIMALACOPIS,@RMZ_DPO,@RMZ_PDVOSNOVICA,@RMZ_STATVRIJEDNOST,@RMZ_PDVDA, " & vbCrLf
            SQL += " @RMZ_PDVNE,@RMZ_ZAVPOSTO,@RMZ_PDVKNJIGA,@RMZ_DOKPRATECI,@RMZ_DATDOKPRATECI, " & vbCrLf
            SQL += " @RMZ_BF,@RMZ_RF,@RMZ_POS_KASA,@RMZ_POS_SMJENA,@RMZ_POS_STATUS, " & vbCrLf
            SQL += " @RMZ_POS_STOL,@RMZ_POS_IZNOSSABODOVA,@RMZ_POS_SIFRAOSIGURANJA,@RMZ_MJESEC_PUMPA,@RMZ_GODINA_PISTOLJ, " & vbCrLf
            SQL += " @RMZ_REAL_UGOVORID,@RMZ_KNJIZENO,@RMZ_FAKIZNOS,@RMZ_FAKPOPUST,@RMZ_VALUTA, " & vbCrLf
            ' The time column is stamped by the server with GetDate() on both insert and update,
            ' not taken from a property.
            SQL += " @RMZ_USERID,GetDate(),@RMZ_ISPORUKA_NACIN,@RMZ_ISPORUKA_STATUS, @RMZ_ISPORUKA_BESPLATNA,@RMZ_ISPORUKA_BROJ, @RMZ_TKM, " & vbCrLf
            SQL += " @RMZ_VOZAC, @RMZ_NARUDZBA, @RMZ_DATNARUDZBE " & vbCrLf
            SQL += " ) " & vbCrLf
            ' The new identity is read in the same batch and returned through the output parameter
            ' @RMZ_ID.
            SQL += " SELECT @RMZ_ID=@@IDENTITY "
        Else
            SQL += "UPDATE dbo.tblRMZag SET  " & vbCrLf
            SQL += " RMZ_SKLADISTE=@RMZ_SKLADISTE,RMZ_DOK=@RMZ_DOK, " & vbCrLf
            SQL += " RMZ_DATDOK=@RMZ_DATDOK, " & vbCrLf
            SQL += " RMZ_OBRJED=@RMZ_OBRJED,RMZ_VD=@RMZ_VD, " & vbCrLf
            SQL += " RMZ_PodVD=@RMZ_PodVD,RMZ_OTAC_ID=@RMZ_OTAC_ID,RMZ_NAPOMENA=@RMZ_NAPOMENA, " & vbCrLf
            SQL += " RMZ_PARTNER=@RMZ_PARTNER,RMZ_KONTOPAR=@RMZ_KONTOPAR,RMZ_PRIMALAC=@RMZ_PRIMALAC, " & vbCrLf
            SQL += " RMZ_PRIMALACOPIS=@RMZ_PRIMALACOPIS,RMZ_DPO=@RMZ_DPO,RMZ_PDVOSNOVICA=@RMZ_PDVOSNOVICA, " & vbCrLf
            SQL += " RMZ_STATVRIJEDNOST=@RMZ_STATVRIJEDNOST,RMZ_PDVDA=@RMZ_PDVDA,RMZ_PDVNE=@RMZ_PDVNE, " & vbCrLf
            SQL += " RMZ_ZAVPOSTO=@RMZ_ZAVPOSTO,RMZ_PDVKNJIGA=@RMZ_PDVKNJIGA,RMZ_DOKPRATECI=@RMZ_DOKPRATECI, " & vbCrLf
            SQL += " RMZ_DATDOKPRATECI=@RMZ_DATDOKPRATECI,RMZ_BF=@RMZ_BF,RMZ_RF=@RMZ_RF, " & vbCrLf
            SQL += " RMZ_POS_KASA=@RMZ_POS_KASA,RMZ_POS_SMJENA=@RMZ_POS_SMJENA,RMZ_POS_STATUS=@RMZ_POS_STATUS, " & vbCrLf
            SQL += " RMZ_POS_STOL=@RMZ_POS_STOL,RMZ_POS_IZNOSSABODOVA=@RMZ_POS_IZNOSSABODOVA,RMZ_POS_SIFRAOSIGURANJA=@RMZ_POS_SIFRAOSIGURANJA, " & vbCrLf
            SQL += " RMZ_MJESEC_PUMPA=@RMZ_MJESEC_PUMPA,RMZ_GODINA_PISTOLJ=@RMZ_GODINA_PISTOLJ,RMZ_REAL_UGOVORID=@RMZ_REAL_UGOVORID, " & vbCrLf
            SQL += " RMZ_KNJIZENO=@RMZ_KNJIZENO,RMZ_FAKIZNOS=@RMZ_FAKIZNOS,RMZ_FAKPOPUST=@RMZ_FAKPOPUST, " & vbCrLf
            SQL += " RMZ_VALUTA=@RMZ_VALUTA, " & vbCrLf
            SQL += " RMZ_DATUM_VRIJEME=GetDate(),RMZ_ISPORUKA_NACIN=@RMZ_ISPORUKA_NACIN,RMZ_ISPORUKA_STATUS=@RMZ_ISPORUKA_STATUS, " & vbCrLf
            SQL += " RMZ_ISPORUKA_BESPLATNA=@RMZ_ISPORUKA_BESPLATNA,RMZ_ISPORUKA_BROJ=@RMZ_ISPORUKA_BROJ, RMZ_TKM=@RMZ_TKM, " & vbCrLf
            SQL += " RMZ_VOZAC=@RMZ_VOZAC, RMZ_NARUDZBA=@RMZ_NARUDZBA, RMZ_DATNARUDZBE=@RMZ_DATNARUDZBE " & vbCrLf

            ' On update the user column is rewritten except for a fiscal receipt that has both a
            ' till and a table set. For example, iTip = 1, till 3 and table 5 leaves RMZ_USERID
            ' unchanged, while iTip = 1 with table 0 overwrites it.
            If iTip <> 1 OrElse P28_RMZ_POS_KASA = 0 OrElse P31_RMZ_POS_STOL = 0 Then
                SQL += " ,RMZ_USERID=@RMZ_USERID " & vbCrLf
            End If

            SQL += " WHERE (RMZ_ID = @RMZ_ID) "
        End If
        'ako sam direktno s prijasnjeg okruzenja - zadrzi useridRN gdje je otvoren RN

        Dim oCmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(SQL, xConn, xTrans)
        With oCmd
            .CommandType = CommandType.Text
            ' @RMZ_ID is an output parameter for an insert. For an update it is the WHERE key, so
            ' P01_RMZ_ID must already hold the stored row's ID.
            Dim oPar As SqlClient.SqlParameter = .Parameters.Add("@RMZ_ID", SqlDbType.Int)
            If isNew Then
                oPar.Direction = ParameterDirection.Output
            Else
                oPar.Value = P01_RMZ_ID
            End If
            oPar = .Parameters.Add("@RMZ_SKLADISTE", SqlDbType.SmallInt)
            oPar.Value = P02_RMZ_SKLADISTE
            oPar = .Parameters.Add("@RMZ_DOK", SqlDbType.NVarChar, 20)
            oPar.Value = P03_RMZ_DOK
            oPar = .Parameters.Add("@RMZ_DATDOK", SqlDbType.Date)
            oPar.Value = P04_RMZ_DATDOK
            oPar = .Parameters.Add("@RMZ_OBRJED", SqlDbType.NVarChar, 6)
            oPar.Value = P08_RMZ_OBRJED
            oPar = .Parameters.Add("@RMZ_VD", SqlDbType.SmallInt)
            oPar.Value = P09_RMZ_VD
            oPar = .Parameters.Add("@RMZ_PodVD", SqlDbType.NVarChar, 24)
            oPar.Value = P10_RMZ_PodVD
            oPar = .Parameters.Add("@RMZ_OTAC_ID", SqlDbType.Int)
            oPar.Value = P11_RMZ_OTAC_ID
            oPar = .Parameters.Add("@RMZ_NAPOMENA", SqlDbType.NVarChar, 1000)
            oPar.Value = P12_RMZ_NAPOMENA
            oPar = .Parameters.Add("@RMZ_PARTNER", SqlDbType.NVarChar, 13)
            oPar.Value = P13_RMZ_PARTNER
            oPar = .Parameters.Add("@RMZ_KONTOPAR", SqlDbType.NVarChar, 10)
            oPar.Value = P14_RMZ_KONTOPAR
            oPar = .Parameters.Add("@RMZ_PRIMALAC", SqlDbType.NVarChar, 13)

            ' Documents of type 5 always store an empty recipient, whatever P15 holds.
            If iTip = 5 Then
                oPar.Value = String.Empty
            Else
                oPar.Value = P15_RMZ_PRIMALAC
            End If

            oPar = .Parameters.Add("@RMZ_PRIMALACOPIS", SqlDbType.NVarChar, 500)
            oPar.Value = P16_RMZ_PRIMALACOPIS
            oPar = .Parameters.Add("@RMZ_DPO", SqlDbType.Date)
            oPar.Value = P17_RMZ_DPO
            oPar = .Parameters.Add("@RMZ_PDVOSNOVICA", SqlDbType.Decimal)
            oPar.Value = P18_RMZ_PDVOSNOVICA
            oPar = .Parameters.Add("@RMZ_STATVRIJEDNOST", SqlDbType.Decimal)
            oPar.Value = P19_RMZ_STATVRIJEDNOST
            oPar = .Parameters.Add("@RMZ_PDVDA", SqlDbType.Decimal)
            oPar.Value = P20_RMZ_PDVDA
            oPar = .Parameters.Add("@RMZ_PDVNE", SqlDbType.Decimal)
            oPar.Value = P21_RMZ_PDVNE
            oPar = .Parameters.Add("@RMZ_ZAVPOSTO", SqlDbType.Decimal)
            oPar.Value = P22_RMZ_ZAVPOSTO
            oPar = .Parameters.Add("@RMZ_PDVKNJIGA", SqlDbType.SmallInt)
            oPar.Value = P23_RMZ_PDVKNJIGA
            oPar = .Parameters.Add("@RMZ_DOKPRATECI", SqlDbType.NVarChar, 200)
            oPar.Value = P24_RMZ_DOKPRATECI
            oPar = .Parameters.Add("@RMZ_DATDOKPRATECI", SqlDbType.Date)
            ' An unset date, equal to Nothing and therefore the type's default value, is written
            ' as NULL instead of a real date.
            If P25_RMZ_DATDOKPRATECI = Nothing Then
                oPar.Value = DBNull.Value
            Else
                oPar.Value = P25_RMZ_DATDOKPRATECI
            End If
            oPar = .Parameters.Add("@RMZ_BF", SqlDbType.NVarChar, 7)
            oPar.Value = P26_RMZ_BF
            oPar = .Parameters.Add("@RMZ_RF", SqlDbType.NVarChar, 7)
            oPar.Value = P27_RMZ_RF
            oPar = .Parameters.Add("@RMZ_POS_KASA", SqlDbType.SmallInt)
            oPar.Value = P28_RMZ_POS_KASA
            oPar = .Parameters.Add("@RMZ_POS_SMJENA", SqlDbType.Int)
            oPar.Value = P29_RMZ_POS_SMJENA
            oPar = .Parameters.Add("@RMZ_POS_STATUS", SqlDbType.TinyInt)
            oPar.Value = P30_RMZ_POS_STATUS
            oPar = .Parameters.Add("@RMZ_POS_STOL", SqlDbType.SmallInt)
            oPar.Value = P31_RMZ_POS_STOL
            oPar = .Parameters.Add("@RMZ_POS_IZNOSSABODOVA", SqlDbType.Decimal)
            oPar.Value = P32_RMZ_POS_IZNOSSABODOVA
            oPar = .Parameters.Add("@RMZ_POS_SIFRAOSIGURANJA", SqlDbType.NVarChar, 30)
            oPar.Value = P33_RMZ_POS_SIFRAOSIGURANJA
            oPar = .Parameters.Add("@RMZ_MJESEC_PUMPA", SqlDbType.SmallInt)
            oPar.Value = P34_RMZ_MJESEC_PUMPA
            oPar = .Parameters.Add("@RMZ_GODINA_PISTOLJ", SqlDbType.SmallInt)
            oPar.Value = P35_RMZ_GODINA_PISTOLJ
            oPar = .Parameters.Add("@RMZ_REAL_UGOVORID", SqlDbType.Int)
            oPar.Value = P36_RMZ_REAL_UGOVORID
            oPar = .Parameters.Add("@RMZ_KNJIZENO", SqlDbType.Bit)
            oPar.Value = P37_RMZ_KNJIZENO
            oPar = .Parameters.Add("@RMZ_FAKIZNOS", SqlDbType.Decimal)
            oPar.Value = P38_RMZ_FAKIZNOS
            oPar = .Parameters.Add("@RMZ_FAKPOPUST", SqlDbType.Decimal)
            oPar.Value = P39_RMZ_FAKPOPUST
            oPar = .Parameters.Add("@RMZ_VALUTA", SqlDbType.NVarChar, 4)
            oPar.Value = P40_RMZ_VALUTA

            ' This condition must match the one that adds the SET clause, plus isNew because the
            ' INSERT always references @RMZ_USERID. If the SQL references a parameter that was
            ' never added, the batch fails on the server.
            If isNew OrElse iTip <> 1 OrElse P28_RMZ_POS_KASA = 0 OrElse P31_RMZ_POS_STOL = 0 Then
                oPar = .Parameters.Add("@RMZ_USERID", SqlDbType.UniqueIdentifier)
                oPar.Value = P41_RMZ_USERID
            End If

            oPar = .Parameters.Add("@RMZ_ISPORUKA_NACIN", SqlDbType.SmallInt)
            oPar.Value = P42_RMZ_ISPORUKA_NACIN
            oPar = .Parameters.Add("@RMZ_ISPORUKA_STATUS", SqlDbType.SmallInt)
            oPar.Value = P43_RMZ_ISPORUKA_STATUS
            oPar = .Parameters.Add("@RMZ_ISPORUKA_BESPLATNA", SqlDbType.Bit)
            oPar.Value = P44_RMZ_ISPORUKA_BESPLATNA
            oPar = .Parameters.Add("@RMZ_ISPORUKA_BROJ", SqlDbType.Int)
            ' Types 3 and 5 always store 0 as the delivery number. The Short value is bound to an
            ' Int parameter.
            If iTip = 3 Or iTip = 5 Then
                oPar.Value = CShort(0)
            Else
                oPar.Value = P45_RMZ_ISPORUKA_BROJ
            End If
            oPar = .Parameters.Add("@RMZ_TKM", SqlDbType.NVarChar, 10)
            oPar.Value = P46_RMZ_TKM
            oPar = .Parameters.Add("@RMZ_VOZAC", SqlDbType.NVarChar, 20)
            oPar.Value = P47_RMZ_VOZAC
            oPar = .Parameters.Add("@RMZ_NARUDZBA", SqlDbType.NVarChar, 20)
            oPar.Value = P48_RMZ_NARUDZBA
            oPar = .Parameters.Add("@RMZ_DATNARUDZBE", SqlDbType.Date)
            If P49_RMZ_DATNARUDZBE = Nothing Then
                oPar.Value = DBNull.Value
            Else
                oPar.Value = P49_RMZ_DATNARUDZBE
            End If

            ' ExecuteNonQuery runs the whole batch. On an insert the output parameter becomes
            ' readable only after it finishes.
            Try
                .ExecuteNonQuery()

                ' oldID gets the in-memory ID from before the save, so the caller can tell the old
                ' ID from the new one. P01_RMZ_ID itself is not updated here.
                oldID = Me.P01_RMZ_ID
                If isNew Then
                    X = CInt(.Parameters("@RMZ_ID").Value)
                Else
                    X = P01_RMZ_ID
                End If
            Catch ex As Exception
                ' The full exception text goes back to the caller and X, still 0, is returned. The
                ' fiscal steps below are skipped, and the transaction is left for the caller to
                ' roll back.
                sOdgovor = ex.ToString
                Return X
            Finally
                ' Finally disposes the header command on both success and failure. Later steps
                ' assign new command objects to oCmd.
                oCmd.Dispose()
            End Try
        End With

        ' For fiscal receipts the stored rows for this header are deleted before the rows from xDT
        ' are inserted. Saving the same receipt twice therefore replaces its set instead of
        ' duplicating it. Errors in these commands are not caught here and propagate to the
        ' caller.
        If iTip = 1 Then
            'fiskalizirani
            SQL = "SET NOCOUNT ON "
            SQL += "DELETE FROM dbo.tblFaktNP WHERE (RMZ_ID = @RMZ_ID) "
            oCmd = New SqlClient.SqlCommand(SQL, xConn, xTrans)
            With oCmd
                .CommandType = CommandType.Text
                Dim oPar As SqlClient.SqlParameter = .Parameters.Add("@RMZ_ID", SqlDbType.Int)
                ' X is the ID from the header save, either the new identity or the existing
                ' P01_RMZ_ID.
                oPar.Value = X
                .ExecuteNonQuery()
                .Dispose()
            End With

            SQL = "SET NOCOUNT ON "
            SQL += "INSERT INTO dbo.tblFaktNP "
            SQL += " (NP_ID, RMZ_ID, RMZ_UPLATA) "
            SQL += " VALUES (@NP_ID, @RMZ_ID, @RMZ_UPLATA) "

            ' A null or empty table leaves the header with no rows in tblFaktNP after the delete
            ' above. Each row must have NP_ID and RMZ_UPLATA columns, or the indexer throws.
            If xDT IsNot Nothing AndAlso xDT.Rows.Count > 0 Then
                For intIzn As Integer = 0 To xDT.Rows.Count - 1
                    ' One command is built and executed per row. Two rows, for example NP_ID 1
                    ' with 10.00 and NP_ID 2 with 15.00, give two inserts that share RMZ_ID X.
                    oCmd = New SqlClient.SqlCommand(SQL, xConn, xTrans)
                    With oCmd
                        .CommandType = CommandType.Text
                        Dim oPar As SqlClient.SqlParameter = .Parameters.Add("@NP_ID", SqlDbType.Int)
                        oPar.Value = xDT.Rows(intIzn)("NP_ID")
                        oPar = .Parameters.Add("@RMZ_ID", SqlDbType.Int)
                        oPar.Value = X
                        oPar = .Parameters.Add("@RMZ_UPLATA", SqlDbType.Decimal)
                        ' The amount is bound without an explicit precision or scale, so the
                        ' provider infers them from the value.
                        oPar.Value = xDT.Rows(intIzn)("RMZ_UPLATA")
                        .ExecuteNonQuery()
                        .Dispose()
                    End With
                Next

            End If

            ' Empty or whitespace-only serials skip this step. A serial that matches no row
            ' updates zero rows without any error.
            If Not String.IsNullOrWhiteSpace(Vaucer) Then
                SQL = "SET NOCOUNT ON  " &
                    " UPDATE dbo.tblVauceriSta SET VS_RMZ_ID=@RMZ_ID, VS_ISKORISTEN=1 WHERE VS_SERBR=@VAUCER "
                oCmd = New SqlClient.SqlCommand(SQL, xConn, xTrans)
                With oCmd
                    .CommandType = CommandType.Text
                    Dim oPar As SqlClient.SqlParameter = .Parameters.Add("@RMZ_ID", SqlDbType.Int)
                    oPar.Value = X
                    oPar = .Parameters.Add("@VAUCER", SqlDbType.NVarChar, 30)
                    ' VS_SERBR is matched against the serial exactly as passed. Values longer than
                    ' the parameter size of 30 may be truncated or rejected by the provider.
                    oPar.Value = Vaucer
                    .ExecuteNonQuery()
                    .Dispose()
                End With
            End If
        End If

        Return X
    End Function

    ''' <summary>
    ''' Inserts one card row for header zagID inside the caller's transaction and reports success as
    ''' a Boolean instead of throwing. Any exception during execution is swallowed and the function
    ''' returns False, so the caller must check the result to know whether the row was written.
    ''' </summary>
    Friend Function SaveLyonessCard(oConn As SqlClient.SqlConnection, oTrans As SqlClient.SqlTransaction, zagID As Integer, LyonessCardID As String, isStorno As Boolean) As Boolean
        Dim bRet As Boolean = True
        ' The timestamp comes from the server's GetDate(). LYN_SYNC always starts at 0 for a new
        ' row, and the storno flag marks whether the entry reverses an earlier one.
        Dim SQL As String = "SET NOCOUNT ON " &
            "INSERT INTO dbo.tblLyoness (LYN_RMZ_ID, LYN_KARTICA, LYN_DATUM_VRIJEME, LYN_SYNC, LYN_STORNO) " &
            "VALUES (@LYN_RMZ_ID, @LYN_KARTICA, GetDate(), 0, @LYN_STORNO) "

        Dim oCmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(SQL, oConn, oTrans)
        With oCmd
            .CommandType = CommandType.Text
            ' zagID should be the value returned by SaveZag_LokalniSQL, because a 0 from a failed
            ' header save would be stored as is.
            Dim oPar As SqlClient.SqlParameter = .Parameters.Add("@LYN_RMZ_ID", SqlDbType.Int)
            oPar.Value = zagID
            oPar = .Parameters.Add("@LYN_KARTICA", SqlDbType.NVarChar, 50)
            oPar.Value = LyonessCardID
            oPar = .Parameters.Add("@LYN_STORNO", SqlDbType.Bit)
            ' The Boolean flag is passed through BooleanUBit before it is bound to the bit column.
            oPar.Value = BooleanUBit(isStorno)

            Try
                .ExecuteNonQuery()
            Catch ex As Exception
                bRet = False
            Finally
                ' The command is disposed on both success and failure, and the connection and
                ' transaction stay open for the caller.
                .Dispose()
            End Try
        End With

        ' True only when ExecuteNonQuery completed without an exception.
        Return bRet
    End Function

#End Region

End Class
