Imports System.Data.SqlClient

''' <summary>
''' Members of classRMSta that the goods screens and the till call but no other piece declares:
''' the article's sales and purchase info and its stock with value read on a thread, the products
''' of a work order for a lookup, and the lines of a till bill written to the local SQL Server.
''' </summary>
Partial Public Class classRMSta

    ''' <summary>Gives the arguments to the form's callback on the form's thread.</summary>
    Private Sub JaviArgumente(ByVal Callback As String, ByVal ParamArray Argumenti() As Object)
        If _clientApp Is Nothing OrElse _clientApp.IsDisposed Then Exit Sub
        ' The forms declare their callbacks Friend, which a late-bound call does not reach.
        Dim metoda = _clientApp.GetType().GetMethod(Callback, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
        _clientApp.Invoke(New MethodInvoker(Sub() metoda.Invoke(_clientApp, Argumenti)))
    End Sub

    ''' <summary>
    ''' The service's text of the last sales of article P03_RMS_SIFRA from the warehouse (to the
    ''' partner, when one is given); on a fault the fault's text.
    ''' </summary>
    Private Function ZadnjaProdaja(ByVal Skladiste As Short, ByVal Partner As String) As String
        Dim tekst As String = String.Empty
        Dim client As New CloudRM5.CloudRM5Client
        PripremiKlijenta(client, "CloudRM5")
        Try
            tekst = client.Artikal_ZadnjaProdaja(gFirmaGUID, Skladiste, NullToPrazno(Partner), P03_RMS_SIFRA, New Guid(GetUser.UserID), gK, gZ, P01_RMS_ID)
            client.Close()
        Catch ex As Exception
            tekst = ex.Message
            ' Mono's Abort of a client whose channel factory failed while opening throws again (on a worker thread).
            Try : client.Abort() : Catch : End Try
        End Try
        Return NullToPrazno(tekst)
    End Function

    ''' <summary>
    ''' The last sales of the article to the invoice's partner (run on a thread), as text to the
    ''' form's PrikaziInfoProdajaArtiklaCallBack(table, text).
    ''' </summary>
    Friend Sub Artikal_FaktProdajaInfoAsync(ByVal Partner As String, ByVal Skladiste As Short)
        Javi("PrikaziInfoProdajaArtiklaCallBack", Nothing, ZadnjaProdaja(Skladiste, Partner))
    End Sub

    ''' <summary>
    ''' The last sales of the article from the warehouse (0 all warehouses), run on a thread, as
    ''' text to the form's PrikaziInfoProdajaArtiklaCallBack(text).
    ''' </summary>
    Friend Sub classInfoProdajeArtikla4(ByVal Skladiste As Short)
        JaviArgumente("PrikaziInfoProdajaArtiklaCallBack", ZadnjaProdaja(Skladiste, String.Empty))
    End Sub

    ''' <summary>
    ''' The last purchase of the article (run on a thread): the service's text with the minimum
    ''' margin and the stock, to the form's PrikaziInfoZadnjaNabavaArtiklaCallBack2. The caller
    ''' gives the warehouse (negated for the other warehouses) and the partner for the view it chose.
    ''' </summary>
    Friend Sub PrikaziInfoZadnjaNabavaArtiklaBezReportera(ByVal iTip As Integer, ByVal Sifra As String, ByVal Skladiste As Short, ByVal Partner As String)
        Dim tekst As String = String.Empty
        Dim MinMarza As Decimal = 0
        Dim Stanje As Decimal = 0
        Dim client As New CloudRM5.CloudRM5Client
        PripremiKlijenta(client, "CloudRM5")
        Try
            tekst = client.Artikal_ZadnjaNabavka(gFirmaGUID, Skladiste, NullToPrazno(Partner), Sifra, Now, New Guid(GetUser.UserID), gNC, gK, gZ, P01_RMS_ID, MinMarza, Stanje)
            client.Close()
        Catch ex As Exception
            client.Abort()
            tekst = ex.Message
        End Try
        JaviArgumente("PrikaziInfoZadnjaNabavaArtiklaCallBack2", NullToPrazno(tekst), MinMarza, Stanje)
    End Sub

    ''' <summary>
    ''' Stock, value and price of article P03_RMS_SIFRA on P40_RMS_DATUM_VRIJEME over all
    ''' warehouses (run on a thread), to the form's PopulateSaldoStanjaArtiklaCallBack.
    ''' </summary>
    Friend Sub PopulateStanjaSaldoArtiklaPoSkladistima()
        Dim dt As DataTable = Nothing
        Dim sOdgovor As String = String.Empty
        Dim client As New CloudRMServisi.CloudRMServisiClient
        PripremiKlijenta(client, "CloudRMServisi")
        Try
            dt = client.StanjeSaldoArtiklaNaSkladistu(P40_RMS_DATUM_VRIJEME, gFirmaGUID, P03_RMS_SIFRA, 0, 0, sOdgovor)
            client.Close()
        Catch ex As Exception
            client.Abort()
            sOdgovor = ex.Message
        End Try
        Javi("PopulateSaldoStanjaArtiklaCallBack", dt, sOdgovor)
    End Sub

    ''' <summary>The products on the lines of work order OtacID, for the lookup of the lines (RMS_ID, NAZIV).</summary>
    Friend Shared Function PopulateLookupStavkiRN(ByVal OtacID As Integer) As DataTable
        Return CitajTablicu(New CloudRM.CloudRMClient, "CloudRM", Function(c, m)
                                                                      Dim dt As DataTable = CType(c, CloudRM.CloudRMClient).PopulateLookupNaStavkamaRN(gFirmaGUID, OtacID, 0, m)
                                                                      PrikaziPoruku(m)
                                                                      Return dt
                                                                  End Function, "PopulateLookupStavkiRN")
    End Function

    ''' <summary>
    ''' Writes the lines of a till bill (columns of tblRMSta, RMZ_ID already set by the caller) into
    ''' dbo.tblRMSta of the local SQL Server, on the caller's connection and transaction; the
    ''' caller commits or rolls back. sOdgovor gets the error text when the write fails.
    ''' </summary>
    Friend Sub SnimiStavkePrekoDT_LokalniSQL(ByVal xConn As SqlConnection, ByVal xTrans As SqlTransaction, ByVal DTStavke As DataTable, ByRef sOdgovor As String)
        Try
            ' Columns are matched by name; without KeepIdentity an identity column gets the
            ' server's values.
            Using bulk As New SqlBulkCopy(xConn, SqlBulkCopyOptions.Default, xTrans)
                bulk.DestinationTableName = "dbo.tblRMSta"
                For Each kolona As DataColumn In DTStavke.Columns
                    bulk.ColumnMappings.Add(kolona.ColumnName, kolona.ColumnName)
                Next
                bulk.WriteToServer(DTStavke)
            End Using
        Catch ex As Exception
            sOdgovor = ex.Message
        End Try
    End Sub

End Class
