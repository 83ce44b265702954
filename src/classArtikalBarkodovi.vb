' Represents one barcode of an article, with its article code, multiplier, discount and
' description, and calls the CloudArtikli service to save or delete barcodes. Every service call
' builds a fresh client with the global login and firm GUID. The asynchronous Begin calls pass
' that client as the state, so the matching callback can End the call and then Close or Abort the
' client. Callbacks report exceptions through GlobalServiceMessage and show non-empty service
' replies through ErrorMessage. The shared query methods read only
' classArtikal.cacheArtikalBarkodovi and filter its rows by article code, so they return empty
' results until that cache holds rows.
Imports System.Data.SqlClient
Imports System.Threading

Public Class classArtikalBarkodovi
    Implements IDisposable

    ''' <summary>
    ''' Only Dispose(Boolean) reads or sets this flag; no other member checks it, so every member
    ''' runs the same after disposal.
    ''' </summary>
    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable

    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub
#Region " IDisposable Support "
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

    Private _ArtSifra As String ' ART_SIFRA
    Public Property ArtSifra() As String
        Get
            Return _ArtSifra
        End Get
        Set(ByVal Value As String)
            _ArtSifra = Value
        End Set
    End Property

    Private _BarKod As String ' ART_BARKOD
    Public Property BarKod() As String
        Get
            Return _BarKod

        End Get
        Set(ByVal Value As String)
            _BarKod = Value
        End Set
    End Property

    Private _Multiplikator As Short ' ART_MULTIPLIKATOR
    Public Property Multiplikator() As Short
        Get
            Return _Multiplikator
        End Get
        Set(ByVal Value As Short)
            _Multiplikator = Value
        End Set
    End Property

    Private _PopustPos As Decimal ' ART_POPUST
    Public Property PopustPos() As Decimal
        Get
            Return _PopustPos
        End Get
        Set(ByVal Value As Decimal)
            _PopustPos = Value
        End Set
    End Property

    Private _BarKodOpis As String ' ART_BARKODOPIS
    Public Property BarKodOpis() As String
        Get
            Return _BarKodOpis
        End Get
        Set(ByVal Value As String)
            _BarKodOpis = Value
        End Set
    End Property

    ''' <summary>
    ''' Builds an empty, unattached table whose column names match those this file reads from the
    ''' cache; ART_MULTIPLIKATOR is typed Int16 to match the Short property.
    ''' </summary>
    Friend Shared Function InicijalizacijaPraznogDS() As DataSet
        Dim ds As New DataSet
        Dim Dt As New DataTable("ArtikalBarKodovi")

        Dt.Columns.Add("ART_BARKOD", Type.GetType("System.String"))
        Dt.Columns.Add("ART_SIFRA", Type.GetType("System.String"))
        Dt.Columns.Add("ART_MULTIPLIKATOR", Type.GetType("System.Int16"))
        Dt.Columns.Add("ART_POPUST", Type.GetType("System.Decimal"))
        Dt.Columns.Add("ART_BARKODOPIS", Type.GetType("System.String"))
        ds.Tables.Add(Dt)

        Return ds

    End Function

    ''' <summary>
    ''' Starts an asynchronous delete of every barcode of the given article code and returns at
    ''' once; the reply is handled in BrisiSveBarkodoveCallback, not in the caller.
    ''' </summary>
    Friend Shared Sub BrisiSveBarkodoveArtikla(ZaSifru As String)
        Dim myService As New CloudArtikli.CloudArtikliClient

        myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myService.ClientCredentials.UserName.Password = gAutoLoginPassword
        myService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Dim Reply As New AsyncCallback(AddressOf BrisiSveBarkodoveCallback)
        ' The client itself is the async state, so the callback can end the call and close or
        ' abort that same client.
        myService.BeginBrisi_Barkod_SviZaArtikal(gFirmaGUID, ZaSifru, Reply, myService)
    End Sub

    ''' <summary>
    ''' An exception aborts the client, logs the error and ends here. An empty or whitespace reply
    ''' means nothing more is done. Any other reply is shown; a numeric reply is converted to
    ''' Integer and passed to LR with -1. Only in that case is QueueArtikalBarkodovi queued on the
    ''' thread pool.
    ''' </summary>
    Private Shared Sub BrisiSveBarkodoveCallback(ByVal rezult As IAsyncResult)
        Dim myService As CloudArtikli.CloudArtikliClient = CType(rezult.AsyncState, CloudArtikli.CloudArtikliClient)
        Dim MyRetVal As String
        Try
            MyRetVal = myService.EndBrisi_Barkod_SviZaArtikal(rezult)
            myService.Close()
        Catch ex As Exception
            myService.Abort()
            modPomocneFunkcije.GlobalServiceMessage("classArtikalBarkodovi-BrisiSveBarkodoveCallback", ex.ToString)
            Return
        End Try

        If Not String.IsNullOrWhiteSpace(MyRetVal) Then
            If IsNumeric(MyRetVal) Then
                ErrorMessage(LR(CInt(MyRetVal), -1))
            Else
                ErrorMessage(MyRetVal)
            End If

            Dim bw As New WaitCallback(AddressOf classArtikal.QueueArtikalBarkodovi)
            ThreadPool.QueueUserWorkItem(bw, 2) 'Updejt loadera
        End If
    End Sub

    ''' <summary>
    ''' Deletes by this instance's BarKod field alone; ArtSifra plays no part in the request.
    ''' </summary>
    Friend Sub Brisi()
        Dim myService As New CloudArtikli.CloudArtikliClient

        myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myService.ClientCredentials.UserName.Password = gAutoLoginPassword
        myService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Dim Reply As New AsyncCallback(AddressOf BrisiCallBack)
        myService.BeginBrisi_BarKod(gFirmaGUID, Me._BarKod, Reply, myService)
    End Sub

    ''' <summary>
    ''' Uses the same reply handling as BrisiSveBarkodoveCallback: a non-empty reply is shown and
    ''' also queues QueueArtikalBarkodovi, while an empty reply does nothing further.
    ''' </summary>
    Private Sub BrisiCallBack(ByVal resault As IAsyncResult)
        Dim myService As CloudArtikli.CloudArtikliClient = CType(resault.AsyncState, CloudArtikli.CloudArtikliClient)

        Dim MyRetVal As String
        Try
            MyRetVal = myService.EndBrisi_BarKod(resault)
            myService.Close()
        Catch ex As Exception
            myService.Abort()
            modPomocneFunkcije.GlobalServiceMessage("classArtikalBarkodovi-BrisiCallBack", ex.ToString)
            Return
        End Try

        If Not String.IsNullOrWhiteSpace(MyRetVal) Then
            If IsNumeric(MyRetVal) Then
                ErrorMessage(LR(CInt(MyRetVal), -1))
            Else
                ErrorMessage(MyRetVal)
            End If
            Dim bw As New WaitCallback(AddressOf classArtikal.QueueArtikalBarkodovi)
            ThreadPool.QueueUserWorkItem(bw, 2) 'Updejt loadera


        End If
    End Sub

    ''' <summary>
    ''' Saves the row synchronously and returns the service reply, which is empty on success. On an
    ''' exception it returns the exception text, so a caller sees a non-empty result for both a
    ''' service error and a failed call.
    ''' </summary>
    Friend Function SnimiSync(isNew As Boolean, drow As DataRow)
        Dim myService As New CloudArtikli.CloudArtikliClient

        myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myService.ClientCredentials.UserName.Password = gAutoLoginPassword
        myService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudArtikli"))


        Dim MyRetVal As String = String.Empty

        Try
            MyRetVal = myService.Snimi_BarKod(modConstants.gFirmaGUID, isNew, Drow_DS(drow, False))
            myService.Close()

            If Not String.IsNullOrWhiteSpace(MyRetVal) Then
                ' Replies starting with ERROR are shown unchanged; any other text is read as
                ' pipe-separated parts.
                If MyRetVal.StartsWith("ERROR") Then
                    ErrorMessage(MyRetVal)
                Else
                    'baci prikaz greške
                    Dim Odgovor() As String = MyRetVal.Split("|")

                    ' Example: a reply of "7|name in use" shows the LR(173, -1) text followed by "
                    ' (name in use)"; a reply without a pipe is shown whole inside the brackets.
                    If Odgovor.GetLength(0) > 1 Then
                        ErrorMessage(LR(173, -1) & " (" & Odgovor(1).ToString & ")")
                    Else
                        ErrorMessage(LR(173, -1) & " (" & MyRetVal & ")")
                    End If
                End If
            End If



        Catch ex As Exception
            modPomocneFunkcije.GlobalServiceMessage("classArtikalBarkodovi-SnimiSync", ex.ToString)
            ' The exception text becomes the return value, so the caller gets a non-empty result
            ' here as well.
            MyRetVal = ex.ToString
        End Try

        Return MyRetVal

    End Function

    ''' <summary>
    ''' Asynchronous form of SnimiSync that sends the same request, but handles the reply in
    ''' SnimiCallBack and returns nothing to the caller.
    ''' </summary>
    Friend Sub Snimi(isNew As Boolean, drow As DataRow)
        Dim myService As New CloudArtikli.CloudArtikliClient

        myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myService.ClientCredentials.UserName.Password = gAutoLoginPassword
        myService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Dim Reply As New AsyncCallback(AddressOf SnimiCallBack)
        myService.BeginSnimi_BarKod(gFirmaGUID, isNew, Drow_DS(drow, False), Reply, myService)
    End Sub

    ''' <summary>
    ''' Mirrors the reply handling of SnimiSync; unlike the delete callbacks, it queues no
    ''' QueueArtikalBarkodovi work after a non-empty reply.
    ''' </summary>
    Private Sub SnimiCallBack(ByVal resault As IAsyncResult)
        Dim myService As CloudArtikli.CloudArtikliClient = CType(resault.AsyncState, CloudArtikli.CloudArtikliClient)
        Dim MyRetVal As String
        Try
            MyRetVal = myService.EndSnimi_BarKod(resault)
            myService.Close()
        Catch ex As Exception
            myService.Abort()
            modPomocneFunkcije.GlobalServiceMessage("classArtikalBarkodovi-SnimiCallBack", ex.ToString)
            Return
        End Try
        If Not String.IsNullOrWhiteSpace(MyRetVal) Then

            If MyRetVal.StartsWith("ERROR") Then
                ErrorMessage(MyRetVal)
            Else
                'baci prikaz greške
                Dim Odgovor() As String = MyRetVal.Split("|")

                If Odgovor.GetLength(0) > 1 Then
                    ErrorMessage(LR(173, -1) & " (" & Odgovor(1).ToString & ")")
                Else
                    ErrorMessage(LR(173, -1) & " (" & MyRetVal & ")")
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Returns the article's barcodes as a two-column table built from the cache. When the cache is
    ''' missing or empty, it returns an empty table named Barkodovi that has no columns.
    ''' </summary>
    Friend Shared Function DajSveBarkodove_Linq(ZaArtikal As String) As DataTable

        Dim BarKodovi As New DataTable("Barkodovi")

        If classArtikal.cacheArtikalBarkodovi IsNot Nothing AndAlso classArtikal.cacheArtikalBarkodovi.Rows.Count > 0 Then
                Dim query = From bar In classArtikal.cacheArtikalBarkodovi
                            Where bar("ART_SIFRA") = ZaArtikal
                            Select ART_SIFRA = CStr(bar("ART_SIFRA")), ART_BARKOD = CStr(bar("ART_BARKOD"))


                If query IsNot Nothing Then
                BarKodovi = modPomocneFunkcije.query_to_DataTable(query)
                End If
        End If

        Return BarKodovi
    End Function

    ''' <summary>
    ''' Joins the article's barcodes with ", " in cache row order; for example, barcodes 111 and 222
    ''' give "111, 222". No cache or no match gives an empty string.
    ''' </summary>
    Friend Shared Function DajSveBarkodove_Linq_String(ZaArtikal As String) As String

        Dim BarKodovi As New DataTable("Barkodovi")
        Dim j As Integer = 0

        If classArtikal.cacheArtikalBarkodovi IsNot Nothing AndAlso classArtikal.cacheArtikalBarkodovi.Rows.Count > 0 Then
            Dim query = From bar In classArtikal.cacheArtikalBarkodovi
                        Where bar("ART_SIFRA") = ZaArtikal
                        Select ART_SIFRA = CStr(bar("ART_SIFRA")), ART_BARKOD = CStr(bar("ART_BARKOD"))


            If query IsNot Nothing Then
                BarKodovi = modPomocneFunkcije.query_to_DataTable(query)
            End If
        End If

        Dim vrati As String = ""

        For j = 0 To BarKodovi.Rows.Count - 1

            If j = 0 Then
                vrati = BarKodovi.Rows(j)("ART_BARKOD")
            Else
                vrati = vrati & ", " & BarKodovi.Rows(j)("ART_BARKOD")
            End If

        Next

        Return vrati
    End Function

    ''' <summary>
    ''' Picks one barcode for the article: the lowest multiplier wins, and ties go to the barcode
    ''' that sorts first as a string. For example, rows (6, "111"), (1, "999") and (1, "555") give
    ''' "555". An empty cache or an article with no barcode gives an empty string.
    ''' </summary>
    Friend Shared Function DajPrviBarKod_LINQ(odSifre As String) As String
        Dim vrati As String

        Dim obj As Object = Nothing

        If classArtikal.cacheArtikalBarkodovi IsNot Nothing AndAlso classArtikal.cacheArtikalBarkodovi.Rows.Count > 0 Then
            Dim myQuery = From artBar In classArtikal.cacheArtikalBarkodovi
                          Let mySif = CStr(artBar("ART_BARKOD"))
                          Where artBar("ART_SIFRA") = odSifre
                          Order By CInt(artBar("ART_MULTIPLIKATOR")), mySif
                          Select New With {.ART_BARKOD = artBar("ART_BARKOD")}
                          Take 1

            ' Take 1 leaves at most one item, so this loop sets obj once or not at all.
            For Each a In myQuery
                obj = a.ART_BARKOD
            Next

            If obj IsNot Nothing Then
                ' A value that cannot convert to String falls back to an empty string.
                Try
                    vrati = obj
                Catch
                    vrati = String.Empty
                End Try
            Else
                vrati = String.Empty
            End If
        Else
            vrati = String.Empty

        End If

        Return vrati

    End Function

    ''' <summary>
    ''' Makes the same selection as the shared overload, using this instance's ArtSifra as the
    ''' article code.
    ''' </summary>
    Friend Function DajPrviBarKod_LINQ() As String
        Dim vrati As String

        Dim obj As Object = Nothing

        If classArtikal.cacheArtikalBarkodovi IsNot Nothing AndAlso classArtikal.cacheArtikalBarkodovi.Rows.Count > 0 Then
            Dim myQuery = From artBar In classArtikal.cacheArtikalBarkodovi
                          Let mySif = CStr(artBar("ART_BARKOD"))
                          Where artBar("ART_SIFRA") = Me._ArtSifra
                          Order By CInt(artBar("ART_MULTIPLIKATOR")), mySif
                          Select New With {.ART_BARKOD = artBar("ART_BARKOD")}
                          Take 1

            For Each a In myQuery
                obj = a.ART_BARKOD
            Next

            If obj IsNot Nothing Then
                Try
                    vrati = obj
                Catch
                    vrati = String.Empty
                End Try
            Else
                vrati = String.Empty
            End If
        Else
            vrati = String.Empty

        End If

        Return vrati

    End Function

    Public Sub New()
        MyBase.New()

    End Sub

    ''' <summary>
    ''' Sets only the article code; the other properties keep their defaults until assigned.
    ''' </summary>
    Public Sub New(artikaLSifra As String)
        MyBase.New()
        _ArtSifra = artikaLSifra
    End Sub

End Class
