' Moves POS receipts from the local POS database toward the cloud, and asks cloud services for a
' partner's remaining debt and an item's availability. PripremiRazmjenu collects every receipt
' header of a store whose FAZ_SYNC is NULL into one DataSet, together with its lines, tblFaktNP
' rows and pending loyalty rows. OznaciUpravoRazmjenjeneRacune then stamps the IDs it is given, so
' a later collection leaves those headers out. Service calls run only while gOnlineOffLine is
' OnLine, and their failures go to GlobalServiceMessage. The two asynchronous queries pass their
' WCF client as the async state, close it in the callback and hand the decimal result to the form
' through CallClient, which they share.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.Windows.Forms

Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraEditors


Partial Public Class classPOSKasa
    Implements IDisposable


    ''' <summary>
    ''' Form callback signature taking a document string, a header ID and the user.
    ''' </summary>
    Private Delegate Sub CallClientFinal(ByVal noviDok As String, ByVal noviZagID As Integer, ByVal ovajKonobar As classUser)

    ''' <summary>
    ''' Signature of the form callback that CallClient invokes with a single decimal, used both for
    ''' remaining debt and for availability.
    ''' </summary>
    Private Delegate Sub CallClientMaksimalniDug(ByVal preostalo As Decimal)



    ''' <summary>
    ''' Returns the first table of the receipt DataSet that the cloud service returns for RMZID, or
    ''' Nothing when offline or when the call throws, because xDS then keeps its empty new DataSet
    ''' with zero tables.
    ''' </summary>
    Friend Shared Function UcitajRacun_ZING(ByVal RMZID As Integer) As DataTable
        Dim xDS As New DataSet("Racun")

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim client As New CloudRMPOSRazmjena.CloudRMPOSRazmjenaClient

            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMPOSRazmjena"))

            Try
                xDS = client.UcitajPOSRacun(gFirmaGUID, RMZID)
                client.Close()
            Catch ex As Exception
                ' Abort rather than Close: a faulted WCF channel can throw again on Close.
                client.Abort()
                GlobalServiceMessage("classPOSKasa_" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString())
            End Try
        End If

        If xDS.Tables.Count > 0 Then
            Return xDS.Tables(0)
        Else
            Return Nothing
        End If
    End Function


    Private Function DajMiNoviBrojPOSFaktureSQL(ByVal Skladiste As Int16, ByVal godinaDokumenta As Int16) As String
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns the invoice formula of warehouse Skladiste, falling back to the company formula from
    ''' tblMojaFirma when the warehouse's SKH_INUSE flag is off or no warehouse row exists. It must
    ''' run on the caller's connection and transaction.
    ''' </summary>
    Private Function FormulaFakture(ByVal xConn As SqlClient.SqlConnection, ByVal xTrans As SqlClient.SqlTransaction, ByVal Skladiste As Int16) As String
        Dim ParSklad As SqlClient.SqlParameter
        Dim xReader As SqlClient.SqlDataReader
        Dim uUpotrebi As Boolean = False
        Dim Formula As String = String.Empty

        Dim SqlCom As New SqlClient.SqlCommand("SELECT SKH_INUSE, SKH_FAKTURAFORMULA FROM dbo.tblSklad WHERE SKL_ID=@SKLADISTE", xConn, xTrans) With {.CommandType = CommandType.Text}
        ParSklad = New SqlClient.SqlParameter("@SKLADISTE", SqlDbType.SmallInt)
        ParSklad.Value = Skladiste
        SqlCom.Parameters.Add(ParSklad)

        xReader = SqlCom.ExecuteReader()
        SqlCom.Dispose()
        ' With several rows, the last one read wins, since each pass overwrites both values.
        While xReader.Read()
            uUpotrebi = BitUBoolean(CByte(xReader("SKH_INUSE")))
            Formula = NullToPrazno(xReader("SKH_FAKTURAFORMULA"))
        End While
        ' The reader is closed before the company query, because the next command runs on the same
        ' connection.
        xReader.Close()

        ' Example: SKH_INUSE = 0 with a warehouse formula present still falls back, so the
        ' warehouse value counts only when the flag is set.
        If Not uUpotrebi Then
            Dim SqlComFirma As New SqlClient.SqlCommand("SELECT F_FAKTURAFORMULA FROM dbo.tblMojaFirma", xConn, xTrans) With {.CommandType = CommandType.Text}
            xReader = SqlComFirma.ExecuteReader()
            SqlComFirma.Dispose()
            While xReader.Read()
                Formula = NullToPrazno(xReader("F_FAKTURAFORMULA"))
            End While
            xReader.Close()
        End If

        Return Formula
    End Function


    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub


    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
        End If

        Me.disposedValue = True
    End Sub



    ''' <summary>
    ''' Builds the exchange DataSet "Racuni" with five named tables: tblRMZag, tblRMSta, tblFaktNP,
    ''' tblLyoness and tblEvsazaCard. A failure while opening the connection reaches the caller. A
    ''' failure in any query only shows a warning and returns the tables filled so far.
    ''' </summary>
    Friend Function PripremiRazmjenu(ByVal Prodavnica As Int16) As DataSet
        Dim xDS As New DataSet("Racuni")

        Dim Conn_r As New SqlClient.SqlConnection(GetDBLokalniPOS)

        Dim SqlText As String = ""

        SqlText = "SET NOCOUNT ON " & _
        "SELECT * FROM dbo.tblRMZag WHERE RMZ_SKLADISTE=@PRODAVNICA AND FAZ_SYNC IS NULL"


        ' Open sits outside the Try, so a connection error is not turned into a warning here.
        Conn_r.Open()

        Try

            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = New SqlClient.SqlCommand(SqlText, Conn_r)
            da.SelectCommand.CommandType = CommandType.Text
            da.SelectCommand.CommandTimeout = 300
            da.SelectCommand.Parameters.Add("@PRODAVNICA", SqlDbType.SmallInt).Value = Prodavnica
            da.Fill(xDS, "tblRMZag")
            da.Dispose()




            ' The name is made unique from a new GUID so that concurrent calls do not clash. The #
            ' prefix makes it a session-local temp table, created and dropped within the same
            ' batch.
            Dim TmpTable As String = "#tmp_" & OcistiGuid(Guid.NewGuid.ToString).ToString

            SqlText = ""
            SqlText = " CREATE TABLE " & TmpTable & "(IID int) " & vbCrLf
            SqlText = SqlText & " SET NOCOUNT ON  INSERT INTO " & TmpTable & " (IID) " & vbCrLf
            SqlText = SqlText & " SELECT zFakt.RMZ_ID FROM dbo.tblRMZag zFakt WHERE RMZ_SKLADISTE=@PRODAVNICA AND FAZ_SYNC IS NULL " & vbCrLf
            ' Only the SELECT result reaches the adapter, because SET NOCOUNT ON keeps the INSERT
            ' from reporting a row count. The lines match the same FAZ_SYNC IS NULL headers as the
            ' first query.
            SqlText = SqlText & " SELECT * FROM dbo.tblRMSta INNER JOIN " & TmpTable & " T1 ON dbo.tblRMSta.RMZ_ID=T1.IID " & vbCrLf
            SqlText = SqlText & " DROP TABLE " & TmpTable & vbCrLf

            Dim da1 As New SqlClient.SqlDataAdapter
            da1.SelectCommand = New SqlClient.SqlCommand(SqlText, Conn_r)
            da1.SelectCommand.CommandType = CommandType.Text
            da1.SelectCommand.CommandTimeout = 300
            da1.SelectCommand.Parameters.Add("@PRODAVNICA", SqlDbType.SmallInt).Value = Prodavnica
            da1.Fill(xDS, "tblRMSta")
            da1.Dispose()


            ' A fresh name for the second batch, built the same way as for the lines query.
            TmpTable = "#tmp_" & OcistiGuid(Guid.NewGuid.ToString).ToString

            SqlText = ""
            SqlText = " CREATE TABLE " & TmpTable & "(IID int) " & vbCrLf
            SqlText = SqlText & " SET NOCOUNT ON  INSERT INTO " & TmpTable & " (IID) " & vbCrLf
            SqlText = SqlText & " SELECT zFakt.RMZ_ID FROM dbo.tblRMZag zFakt WHERE RMZ_SKLADISTE=@PRODAVNICA AND FAZ_SYNC IS NULL " & vbCrLf
            SqlText = SqlText & " SELECT * FROM dbo.tblFaktNP INNER JOIN " & TmpTable & " T1 ON dbo.tblFaktNP.RMZ_ID=T1.IID " & vbCrLf
            SqlText = SqlText & " DROP TABLE " & TmpTable & vbCrLf

            Dim da5 As New SqlClient.SqlDataAdapter
            da5.SelectCommand = New SqlClient.SqlCommand(SqlText, Conn_r)
            da5.SelectCommand.CommandType = CommandType.Text
            da5.SelectCommand.CommandTimeout = 300
            da5.SelectCommand.Parameters.Add("@PRODAVNICA", SqlDbType.SmallInt).Value = Prodavnica
            da5.Fill(xDS, "tblFaktNP")
            da5.Dispose()


            SqlText = "SET NOCOUNT ON " & vbCrLf
            ' Unlike the receipt queries, this one has no store filter: every unsynced loyalty row
            ' is included.
            SqlText = SqlText & " SELECT LYN_RMZ_ID,LYN_KARTICA,LYN_DATUM_VRIJEME,LYN_SYNC,LYN_SYNC_DATE,LYN_IMEFAJLA,LYN_SEGMENT,LYN_STORNO FROM dbo.tblLyoness WHERE FAZ_LYN_SYNC IS NULL " & vbCrLf

            Dim da2 As New SqlClient.SqlDataAdapter
            da2.SelectCommand = New SqlClient.SqlCommand(SqlText, Conn_r)
            da2.SelectCommand.CommandType = CommandType.Text
            da2.SelectCommand.CommandTimeout = 300
            da2.Fill(xDS, "tblLyoness")
            da2.Dispose()


            SqlText = "SET NOCOUNT ON " & vbCrLf
            ' Card rows are also selected across all stores, by MAL_SYNC IS NULL alone.
            SqlText = SqlText & " SELECT MAL_ID,MAL_RMZ_ID,MAL_KARTICA,MAL_POTROSACID,MAL_DATUM_VRIJEME,MAL_BROJBODOVA,MAL_PRODAVNICA,MAL_NAPOMENA,MAL_VRSTATRANSAKCIJE,USERID FROM dbo.tblEvsazaCard WHERE MAL_SYNC IS NULL " & vbCrLf


            Dim da3 As New SqlClient.SqlDataAdapter
            da3.SelectCommand = New SqlClient.SqlCommand(SqlText, Conn_r)
            da3.SelectCommand.CommandType = CommandType.Text
            da3.SelectCommand.CommandTimeout = 300
            da3.Fill(xDS, "tblEvsazaCard")
            da3.Dispose()


        Catch ex As Exception
            WarningMessage(ex.Message)
        Finally
            If Conn_r.State = ConnectionState.Open Then Conn_r.Close()
            Conn_r.Dispose()
        End Try

        Return xDS
    End Function


    ''' <summary>
    ''' Stamps the current server time on the given receipt IDs and on their loyalty and card rows,
    ''' so PripremiRazmjenu no longer returns them. nizFazova is a comma-separated ID list.
    ''' </summary>
    Friend Sub OznaciUpravoRazmjenjeneRacune(ByVal Prodavnica As Int16, ByVal nizFazova As String)
        Dim cistiNiz As New List(Of String)
        If nizFazova IsNot Nothing Then
            ' Only entries that parse as integers are kept, and they are rebuilt in invariant
            ' form. The string placed into the IN lists therefore holds nothing else. Example: "
            ' 12, x,7" becomes "12,7".
            For Each dio As String In nizFazova.Split(","c)
                Dim broj As Integer
                If Integer.TryParse(dio.Trim(), broj) Then cistiNiz.Add(broj.ToString(Globalization.CultureInfo.InvariantCulture))
            Next
        End If
        nizFazova = String.Join(",", cistiNiz)
        ' An empty or Nothing list returns before any connection opens, which avoids an empty IN
        ' () clause.
        If cistiNiz.Count = 0 Then Return

        Dim Conn_r As New SqlClient.SqlConnection(GetDBLokalniPOS)

        ' The FAZ_SYNC IS NULL condition keeps an earlier stamp in place when an ID is sent twice.
        Dim SqlText As String = "SET NOCOUNT ON UPDATE dbo.tblRMZag SET FAZ_SYNC=GetDate() WHERE RMZ_SKLADISTE=@PRODAVNICA AND FAZ_SYNC IS NULL and RMZ_ID IN (" & nizFazova & ") "
        Dim SqlCom As SqlClient.SqlCommand

        SqlCom = New SqlClient.SqlCommand(SqlText, Conn_r)
        SqlCom.CommandType = CommandType.Text
        Dim ParBroj As New SqlClient.SqlParameter("@PRODAVNICA", SqlDbType.SmallInt)
        ParBroj.Value = Prodavnica
        SqlCom.Parameters.Add(ParBroj)

        ' The three updates run without a transaction. If a later update fails, the earlier ones
        ' stay committed and the error is only shown as a warning.
        Try
            Conn_r.Open()
            SqlCom.ExecuteNonQuery()
            SqlCom.Dispose()

            ' The loyalty and card updates filter by receipt ID only, with no store condition.
            SqlText = "SET NOCOUNT ON  UPDATE dbo.tblLyoness SET FAZ_LYN_SYNC=GetDate() WHERE FAZ_LYN_SYNC IS NULL AND LYN_RMZ_ID IN (" & nizFazova & ") "
            SqlCom = New SqlClient.SqlCommand(SqlText, Conn_r)
            SqlCom.CommandType = CommandType.Text
            SqlCom.ExecuteNonQuery()
            SqlCom.Dispose()

            SqlText = "SET NOCOUNT ON  UPDATE dbo.tblEvsazaCard SET MAL_SYNC=GetDate() WHERE MAL_SYNC IS NULL AND MAL_RMZ_ID IN (" & nizFazova & ") "
            SqlCom = New SqlClient.SqlCommand(SqlText, Conn_r)
            SqlCom.CommandType = CommandType.Text
            SqlCom.ExecuteNonQuery()
            SqlCom.Dispose()

        Catch ex As Exception
            WarningMessage(ex.Message)
        Finally
            If Conn_r.State = ConnectionState.Open Then Conn_r.Close()
            Conn_r.Dispose()
        End Try

    End Sub


    ''' <summary>
    ''' Starts the remaining-debt query on the cloud service and returns at once. The answer arrives
    ''' in MaksimalniDugPartneraCallBack on a WCF thread. When offline, no call is made and the form
    ''' gets no answer.
    ''' </summary>
    Friend Sub MaksimalniDugPartneraAsync(ByVal ZaPartnera As String, ByVal MaksDug As Decimal, ByVal tipDuga As Int16, ByVal NaDan As Date, ByVal maxDugVrijediOd As Date)
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim client As New CloudRMServisi3.CloudRMServisi3Client

            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

            Dim rCallBack As New AsyncCallback(AddressOf MaksimalniDugPartneraCallBack)

            Try
                ' The client itself is the async state, so the callback can end the call and close
                ' that same channel.
                client.BeginMaksimalniDugPartnera_Preostalo(gFirmaGUID, ZaPartnera, MaksDug, tipDuga, NaDan, maxDugVrijediOd, rCallBack, client)
            Catch ex As Exception
                client.Abort()
                GlobalServiceMessage("classPOSKasa-MaksimalniDugPartneraAsync", ex.ToString())
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Ends the remaining-debt call and passes the result to the form. On failure it logs the error
    ''' and returns without calling the form.
    ''' </summary>
    Private Sub MaksimalniDugPartneraCallBack(ByVal rezultat As IAsyncResult)
        Dim xClient As New CloudRMServisi3.CloudRMServisi3Client
        xClient = DirectCast(rezultat.AsyncState, CloudRMServisi3.CloudRMServisi3Client)
        Dim err As String = String.Empty
        Dim preostalo As Decimal
        Try
            preostalo = xClient.EndMaksimalniDugPartnera_Preostalo(rezultat)
            xClient.Close()
        Catch ex As Exception
            xClient.Abort()
            GlobalServiceMessage("classPOSKasa-MaksimalniDugPartneraCallBack", ex.ToString())
            Return
        End Try


        CallClient(preostalo)
    End Sub


    ''' <summary>
    ''' Blocking availability query. It returns 0 when offline or when the call fails, so a 0 result
    ''' also covers those cases.
    ''' </summary>
    Friend Shared Function RaspolozivostArtiklaSYNC(ByVal Artikal As String, ByVal uProdavnici As Int16) As Decimal
        Dim Raspolozivo As Decimal
        Raspolozivo = 0

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim client As New CloudRMServisi3.CloudRMServisi3Client

            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

            Try
                Raspolozivo = client.RaspolozivostArtiklaZaPOS(gFirmaGUID, Artikal, uProdavnici)
                client.Close()
            Catch ex As Exception
                client.Abort()
                GlobalServiceMessage("classRM-RaspolozivostArtiklaAsync", ex.ToString())
            End Try
        End If

        Return Raspolozivo
    End Function


    ''' <summary>
    ''' Asynchronous form of RaspolozivostArtiklaSYNC. Its result reaches the form through the same
    ''' CallClient delegate that the debt query uses.
    ''' </summary>
    Friend Sub RaspolozivostArtiklaAsync(ByVal Artikal As String, ByVal uProdavnici As Int16)
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim client As New CloudRMServisi3.CloudRMServisi3Client

            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

            Dim rCallBack As New AsyncCallback(AddressOf RaspolozivostArtiklaCallBack)

            Try
                client.BeginRaspolozivostArtiklaZaPOS(gFirmaGUID, Artikal, uProdavnici, rCallBack, client)
            Catch ex As Exception
                client.Abort()
                GlobalServiceMessage("classRM-RaspolozivostArtiklaAsync", ex.ToString())
            End Try
        End If
    End Sub

    Private Sub RaspolozivostArtiklaCallBack(ByVal rezultat As IAsyncResult)
        Dim xClient As New CloudRMServisi3.CloudRMServisi3Client
        xClient = DirectCast(rezultat.AsyncState, CloudRMServisi3.CloudRMServisi3Client)
        Dim err As String = String.Empty
        Dim raspolozivo As Decimal
        Try
            raspolozivo = xClient.EndRaspolozivostArtiklaZaPOS(rezultat)
            xClient.Close()
        Catch ex As Exception
            ' A failed read still answers the form (0, as RaspolozivostArtiklaSYNC gives), whose
            ' line entry waits for this answer.
            xClient.Abort()
            GlobalServiceMessage("classRM-RaspolozivostArtiklaCallBack", ex.ToString())
        End Try


        CallClient(raspolozivo)
    End Sub


    ''' <summary>
    ''' Runs the form's delegate through the form's Invoke, so the handler executes on the form's
    ''' thread rather than the callback thread.
    ''' </summary>
    Private Sub CallClient(ByVal preostalo As Decimal)
        _ClientForm.Invoke(_callClientMaksimalniDug, preostalo)
        System.Threading.Thread.Sleep(1)
    End Sub


End Class
