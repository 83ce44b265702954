' Builds semicolon-separated UTF-8 text exports of article data for one warehouse and returns them
' as byte arrays. Both functions join the cached warehouse prices to the cached articles,
' left-join barcodes, flatten the result into a DataTable, then write one line per row that has a
' barcode. The three-field export writes the barcode, the cleaned name and a fixed 100. The
' four-field export also calls a remote stock service and adds the stock quantity and retail
' price. Query errors become warnings and give an empty file instead of an exception.
Imports System.ServiceModel

Partial Public Class classCjenovnik
    Implements IDisposable

    Friend Shared Function ExportInfoKod_3Polja(ZaSkladiste As Short) As Byte()
        Dim ds3 As New DataTable("InfoKod3")
        Dim z As Integer

        Dim ms As New IO.MemoryStream
        Dim sw As New IO.StreamWriter(ms, System.Text.Encoding.UTF8)

        Dim line As String = ""

        Try

            ' Group Join with DefaultIfEmpty acts as a left join, so an article with several
            ' barcodes yields one row per barcode, and an article without one yields a single row
            ' with an empty barcode.
            Dim q = From skc In cacheSkladCijene
                    Join art In classArtikal.cacheArtikli
                    On skc("SKC_SIFRA") Equals art("ART_SIFRA")
                    Select skc, art
                    Group Join bar In classArtikal.cacheArtikalBarkodovi
                              On art("ART_SIFRA") Equals bar("ART_SIFRA") Into artbar = Group
                    From bar In artbar.DefaultIfEmpty()
                    Where skc("SKC_SKLADISTE") = ZaSkladiste
                    Select NAZIV = art("ART_NAZIV"), VPC = skc("SKC_CIJENABEZ"), BARKOD = If(bar Is Nothing, String.Empty, bar("ART_BARKOD"))

            If q IsNot Nothing Then
                ds3 = modPomocneFunkcije.query_to_DataTable(q)
            End If

        Catch ex As Exception
            WarningMessage(ex.Message)
        End Try

        If ds3 IsNot Nothing AndAlso ds3.Rows.Count > 0 Then

            For z = 0 To ds3.Rows.Count - 1

                ' Rows with an empty barcode are skipped, so articles without a barcode never
                ' reach the file.
                If NullToPrazno(ds3.Rows(z).Item("BARKOD")) <> "" Then

                    line = ""

                    ' The name is cleaned before being cut, so the 40-character limit applies to
                    ' the cleaned text.
                    line =
                        ds3.Rows(z)("BARKOD") & ";" &
                        Left(OcistiNazivZaBarKodCitace(ds3.Rows(z)("NAZIV")), 40) & ";100"

                    sw.WriteLine(line)
                    sw.Flush()
                End If
            Next
        End If

        ' The writer is flushed after every line, so the array taken here holds every line
        ' written. ToArray copies the whole buffer whatever the Position is.
        ms.Position = 0
        Dim data As Byte() = ms.ToArray
        If sw IsNot Nothing Then
            sw.Close()
        End If
        Return data
    End Function

    Friend Shared Function ExportInfoKod_4Polja(ZaSkladiste As Short) As Byte()
        Dim ds3 As New DataTable("InfoKod4")
        Dim z As Integer

        Dim ms As New IO.MemoryStream
        Dim sw As New IO.StreamWriter(ms, System.Text.Encoding.UTF8)

        Dim line As String = ""

        Try

            Dim q = From skc In cacheSkladCijene
                    Join art In classArtikal.cacheArtikli
                    On skc("SKC_SIFRA") Equals art("ART_SIFRA")
                    Select skc, art
                    Group Join bar In classArtikal.cacheArtikalBarkodovi
                              On art("ART_SIFRA") Equals bar("ART_SIFRA") Into artbar = Group
                    From bar In artbar.DefaultIfEmpty()
                    Where skc("SKC_SKLADISTE") = ZaSkladiste
                    Select SIFRA = art("ART_SIFRA"), NAZIV = art("ART_NAZIV"), MPC = skc("SKC_CIJENASA"), BARKOD = If(bar Is Nothing, String.Empty, bar("ART_BARKOD"))

            If q IsNot Nothing Then
                ds3 = modPomocneFunkcije.query_to_DataTable(q)
            End If

        Catch ex As Exception
            WarningMessage(ex.Message)
        End Try

        If ds3 IsNot Nothing AndAlso ds3.Rows.Count > 0 Then
            ' The stock service is contacted only when the query returned rows. Its credentials
            ' and endpoint come from shared login and configuration values.
            Dim clientS As New CloudRMServisi4.CloudRMServisi4Client
            Dim ServisOK As Boolean = False
            clientS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            clientS.ClientCredentials.UserName.Password = gAutoLoginPassword
            clientS.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
            Dim ds As New DataSet("Stanja")
            Try
                ' Stock for every article in the warehouse is requested as of the current time.
                ' The client is closed right away, so ServisOK records a call that completed.
                ds = clientS.StanjeArtikalaSvihNaSkladistu(gFirmaGUID, ZaSkladiste, Now, "%")
                clientS.Close()
                ServisOK = True
                If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
                    ' Keying the first table on SIFRA lets Rows.Find look up each article's stock
                    ' by its code.
                    ds.Tables(0).PrimaryKey = {ds.Tables(0).Columns("SIFRA")}
                    Dim dr As DataRow
                    For z = 0 To ds3.Rows.Count - 1

                        If NullToPrazno(ds3.Rows(z).Item("BARKOD")) <> "" Then
                            dr = ds.Tables(0).Rows.Find(ds3.Rows(z).Item("SIFRA"))
                            line = ""
                            ' Stock is formatted with 0 decimals and the price with 2. An article
                            ' the service does not return is written with stock 0.
                            If Not dr Is Nothing Then
                                line =
                                    ds3.Rows(z)("BARKOD") & ";" &
                                    Left(OcistiNazivZaBarKodCitace(ds3.Rows(z)("NAZIV")), 40) & ";" &
                                    FMDec(dr("STANJE"), 0) & ";" &
                                    FMDec(ds3.Rows(z)("MPC"), 2)
                            Else
                                line =
                                    ds3.Rows(z)("BARKOD") & ";" &
                                    Left(OcistiNazivZaBarKodCitace(ds3.Rows(z)("NAZIV")), 40) & ";0;" &
                                    FMDec(ds3.Rows(z)("MPC"), 2)
                            End If

                            sw.WriteLine(line)
                            sw.Flush()
                        End If
                    Next
                End If
            Catch ex As Exception
                ' A failure inside the loop shows a message box, and the lines already written
                ' stay in the output.
                MsgBox(ex.Message)
            Finally
                ' Abort rather than Close is used when the call did not finish, because closing a
                ' faulted WCF channel throws.
                If Not ServisOK Then clientS.Abort()
            End Try
            If ds IsNot Nothing Then
                ds.Dispose()
            End If
        End If

        ms.Position = 0
        Dim data As Byte() = ms.ToArray
        If sw IsNot Nothing Then
            sw.Close()
        End If
        Return data
    End Function

End Class
