''' <summary>
''' Keeps four process-wide DataTables of card data and answers lookups from them. QueueKarticeZaRad
''' fills the caches. Online, it fetches a DataSet from the CloudKlubPotrosaca service for the given
''' Skladiste, takes its GrupeKartica, VrsteKartica, GrupePopusti and Extra tables, keys two of them
''' and writes all four to XML. Offline, it reloads them from those XML files. The two _LINQ
''' functions only read the caches, so they return Nothing until QueueKarticeZaRad has filled them.
''' </summary>
Public Class classEvsazaCard
    ''' <summary>
    ''' A refresh clears the old table's rows before dropping the reference, so any code still
    ''' holding the old table sees it empty.
    ''' </summary>
    Public Shared cacheGrupe As DataTable
    Public Shared cacheVrste As DataTable
    Public Shared cachePopusti As DataTable
    Public Shared cacheExtra As DataTable


    Public Shared Sub QueueKarticeZaRad(Skladiste As Int16)
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim CloudKlubPotrosacaWS As New CloudKlubPotrosaca.CloudKlubPotrosacaClient
            CloudKlubPotrosacaWS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            CloudKlubPotrosacaWS.ClientCredentials.UserName.Password = gAutoLoginPassword
            CloudKlubPotrosacaWS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
            Dim sMessage As String

            Try
                ' The service call comes before any cache is cleared, so a failing call leaves the
                ' previous caches in place.
                Dim ds As DataSet = CloudKlubPotrosacaWS.DajKarticeZaRad(gFirmaGUID, Skladiste)
                CloudKlubPotrosacaWS.Close()

                If Not cacheGrupe Is Nothing Then
                    cacheGrupe.Rows.Clear()
                    cacheGrupe = Nothing
                End If

                If Not cacheVrste Is Nothing Then
                    cacheVrste.Rows.Clear()
                    cacheVrste = Nothing
                End If

                If Not cachePopusti Is Nothing Then
                    cachePopusti.Rows.Clear()
                    cachePopusti = Nothing
                End If


                If Not cacheExtra Is Nothing Then
                    cacheExtra.Rows.Clear()
                    cacheExtra = Nothing
                End If

                ' All four caches were just cleared, so a table missing from the DataSet leaves
                ' its cache Nothing.
                If ds.Tables.Contains("GrupeKartica") Then
                    cacheGrupe = ds.Tables("GrupeKartica")
                End If

                If ds.Tables.Contains("VrsteKartica") Then
                    cacheVrste = ds.Tables("VrsteKartica")
                    If Not cacheVrste Is Nothing Then
                        ' With this key there is at most one row per MKV_PRODAVNICA and MKG_ID
                        ' pair. If the delivered rows repeat a pair, the assignment throws and the
                        ' Catch skips the remaining tables and the XML writes.
                        cacheVrste.PrimaryKey = {cacheVrste.Columns("MKV_PRODAVNICA"), cacheVrste.Columns("MKG_ID")}
                    End If
                End If

                If ds.Tables.Contains("GrupePopusti") Then
                    cachePopusti = ds.Tables("GrupePopusti")
                    If Not cachePopusti Is Nothing Then
                        cachePopusti.PrimaryKey = {cachePopusti.Columns("MKG_ID"), cachePopusti.Columns("MKA_GRUPAARTIKALA")}
                    End If
                End If

                If ds.Tables.Contains("Extra") Then
                    cacheExtra = ds.Tables("Extra")
                End If

                ' The offline branch looks for these same names as .xml files under gMyDocFolder
                ' and gFirmaGUID, so the names on both paths must stay in step.
                WriteCacheXML_Async(cacheGrupe, "tblEvsazaCardGrupe", Now)
                WriteCacheXML_Async(cacheVrste, "tblEvsazaCardVrsta", Now)
                WriteCacheXML_Async(cachePopusti, "tblEvsazaCardGrupePopusti", Now)
                WriteCacheXML_Async(cacheExtra, "tblEvsazaCardExtra", Now)

            Catch ex As Exception
                sMessage = ex.Message

            End Try
        Else
            ' Offline, each cache is replaced only when its file exists; otherwise it keeps its
            ' current value, which may be Nothing.
            If System.IO.File.Exists(String.Format("{0}{1}\{2}.xml", gMyDocFolder, gFirmaGUID, "tblEvsazaCardGrupe")) Then
                If Not cacheGrupe Is Nothing Then
                    cacheGrupe.Rows.Clear()
                    cacheGrupe = Nothing
                End If
                cacheGrupe = ReadCacheXML("tblEvsazaCardGrupe")
            End If

            If System.IO.File.Exists(String.Format("{0}{1}\{2}.xml", gMyDocFolder, gFirmaGUID, "tblEvsazaCardVrsta")) Then
                If Not cacheVrste Is Nothing Then
                    cacheVrste.Rows.Clear()
                    cacheVrste = Nothing
                End If

                cacheVrste = ReadCacheXML("tblEvsazaCardVrsta")
            End If

            If System.IO.File.Exists(String.Format("{0}{1}\{2}.xml", gMyDocFolder, gFirmaGUID, "tblEvsazaCardGrupePopusti")) Then
                If Not cachePopusti Is Nothing Then
                    cachePopusti.Rows.Clear()
                    cachePopusti = Nothing
                End If

                cachePopusti = ReadCacheXML("tblEvsazaCardGrupePopusti")
            End If


            If System.IO.File.Exists(String.Format("{0}{1}\{2}.xml", gMyDocFolder, gFirmaGUID, "tblEvsazaCardExtra")) Then
                If Not cacheExtra Is Nothing Then
                    cacheExtra.Rows.Clear()
                    cacheExtra = Nothing
                End If

                cacheExtra = ReadCacheXML("tblEvsazaCardExtra")
            End If

        End If
    End Sub



    ''' <summary>
    ''' Joins cachePopusti to cacheVrste on MKG_ID and keeps the pairs with vrste MKV_PRODAVNICA =
    ''' prodavnica and MKG_ID = grupaKartice. Example: popust rows for MKG_ID 3 with
    ''' MKA_GRUPAARTIKALA 10 and 11, and vrste rows (1,3) and (2,3). Calling with grupaKartice 3 and
    ''' prodavnica 1 gives two rows, each carrying MKV_VRSTA from the (1,3) row.
    ''' </summary>
    Friend Shared Function DajPopustZaKarticu_LINQ(grupaKartice As Int16, grupaArtikla As Int32, prodavnica As Int16) As DataTable
        Dim myDT As New System.Data.DataTable("popusti")

        ' A missing or empty cache yields Nothing rather than an empty table.
        If cachePopusti IsNot Nothing AndAlso cachePopusti.Rows.Count > 0 AndAlso cacheVrste IsNot Nothing AndAlso cacheVrste.Rows.Count > 0 Then
            Dim popusti = cachePopusti.AsEnumerable
            Dim vrste = cacheVrste.AsEnumerable

            Dim mQuery = From pop In popusti
                         Join vr In vrste
                         On pop.Item("MKG_ID") Equals vr.Item("MKG_ID")
                         Where (vr!MKV_PRODAVNICA = prodavnica) And (pop!MKG_ID = grupaKartice)
                         Select New With {.MKA_CASH = pop!MKA_CASH, .MKA_KARTICA = pop!MKA_KARTICA, .MKA_GORNJILIMIT = pop!MKA_GORNJILIMIT, .MKA_GRUPAARTIKALA = pop!MKA_GRUPAARTIKALA, .MKV_VRSTA = vr!MKV_VRSTA}


            If mQuery IsNot Nothing Then
                myDT = query_to_DataTable(mQuery)
            End If

            Return myDT
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Returns the MKD_VRIJEMEOD, MKD_VRIJEMEDO, MKD_GRUPAARTIKALA and MKD_KOEFICIJENT columns of
    ''' the cacheExtra rows matching prodavnica and grupaKartice, or Nothing when the cache is
    ''' missing or empty. Unlike DajPopustZaKarticu_LINQ, prodavnica comes first here.
    ''' </summary>
    Friend Shared Function DajExtraPopustBodove_LINQ(prodavnica As Int16, grupaKartice As Short, grupaArtikla As Integer) As DataTable
        Dim myDT As New System.Data.DataTable("extra")
        If cacheExtra IsNot Nothing AndAlso cacheExtra.Rows.Count > 0 Then

            Dim mQuery = From ext In cacheExtra.AsEnumerable
                         Where (ext!MKD_PRODAVNICA = prodavnica) And (ext!MKD_GRUPAKARTICA = grupaKartice)
                         Select New With {.MKD_VRIJEMEOD = ext!MKD_VRIJEMEOD, .MKD_VRIJEMEDO = ext!MKD_VRIJEMEDO, .MKD_GRUPAARTIKALA = ext!MKD_GRUPAARTIKALA, .MKD_KOEFICIJENT = ext!MKD_KOEFICIJENT}


            If mQuery IsNot Nothing Then
                myDT = query_to_DataTable(mQuery)
            End If

            Return myDT
        Else
            Return Nothing
        End If
    End Function
End Class
