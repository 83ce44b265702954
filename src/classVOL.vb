' Every shared method follows the same steps: it builds a new SolreRel client, fills in the global
' auto-login credentials, points the endpoint at the address from Get_BL_Service_URI("SolreRel"),
' makes one service call, then calls Close on success or Abort on any exception. No client or
' state is kept between calls; the only shared inputs are the globals gFirmaGUID, gLanguage and
' the login pair. Failures come back as Nothing for tables and 0 for save results. The instance
' side is only IDisposable plumbing and holds no resources.
Imports System.ServiceModel
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports LineWin.modConstants

''' <summary>
''' Static wrappers around the SolreRel web service for contribution records: headers (Zag) and
''' their per-employee lines (Sta). Every call is scoped to the current company through gFirmaGUID.
''' Failures are reported through GlobalServiceMessage and never rethrown.
''' </summary>
Public Class classVOL
    Implements IDisposable

    ''' <summary>
    ''' Set on the first Dispose call; because the class owns nothing, flipping this flag is all
    ''' that disposal does.
    ''' </summary>
    Private disposedValue As Boolean ' To detect redundant calls

#Region "Konstruktor"
    ''' <summary>
    ''' All working members are Shared, so an instance is only useful for Using blocks or code that
    ''' expects an IDisposable.
    ''' </summary>
    Public Sub New()
        MyBase.New()

    End Sub
#End Region

#Region "Dispose"

    ''' <summary>
    ''' Both branches are empty because the class holds no managed or unmanaged resources; repeated
    ''' calls just set the flag again.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        ' No finalizer is declared here, so this only matters if a derived class adds one.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

#End Region
    ''' <summary>
    ''' Returns the first table of the service's DataSet for the current company and language, keyed
    ''' on VZ_ID so callers can use Rows.Find by header ID. Returns Nothing on failure, which
    ''' callers must tell apart from an empty table with zero rows.
    ''' </summary>
    Friend Shared Function PopulateGridZag() As DataTable
        Dim oTable As New DataTable
        ' A new proxy per call means each method opens and closes its own channel, so no channel
        ' state leaks between calls.
        Dim oSolreRelServiceClient As New SolreRel.SolreRelClient()

        oSolreRelServiceClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oSolreRelServiceClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' Replaces whatever endpoint address came from configuration, so the target service is
        ' chosen at runtime.
        oSolreRelServiceClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Try
            ' Only Tables(0) is used; any further tables in the returned DataSet are dropped.
            oTable = oSolreRelServiceClient.VOL_PopulateGridZag(gFirmaGUID, gLanguage).Tables(0)

            ' The channel is closed before the key is set because the primary key is purely local
            ' DataTable metadata and needs no connection.
            oSolreRelServiceClient.Close()
            ' A key on VZ_ID also makes the table reject duplicate VZ_ID rows added later on the
            ' client.
            oTable.PrimaryKey = New DataColumn() {oTable.Columns("VZ_ID")}
        Catch ex As Exception
            ' Abort is used instead of Close because a faulted WCF channel throws if closed
            ' gracefully.
            oSolreRelServiceClient.Abort()
            oTable = Nothing
            GlobalServiceMessage("classVOL-PopulateGridZag", ex.ToString)
        End Try
        Return oTable
    End Function

    ''' <summary>
    ''' Same pattern as PopulateGridZag, but it returns the lines of one header (ZagID), keyed on
    ''' VS_ID.
    ''' </summary>
    Friend Shared Function PopulateGridSta(ZagID As Integer) As DataTable
        Dim oTable As New DataTable
        Dim oSolreRelServiceClient As New SolreRel.SolreRelClient()

        oSolreRelServiceClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oSolreRelServiceClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        oSolreRelServiceClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Try
            oTable = oSolreRelServiceClient.VOL_PopulateGridSta(gFirmaGUID, ZagID).Tables(0)
            oSolreRelServiceClient.Close()
            oTable.PrimaryKey = New DataColumn() {oTable.Columns("VS_ID")}
        Catch ex As Exception
            oSolreRelServiceClient.Abort()
            oTable = Nothing
            GlobalServiceMessage("classVOL-PopulateGridSta", ex.ToString)
        End Try
        Return oTable
    End Function

    ''' <summary>
    ''' Sends every header field in one call and returns the integer the service gives back. If the
    ''' service also fills Msg, the message is shown, but the result is still returned unchanged.
    ''' For example, a reply of 15 with a warning shows the warning and returns 15.
    ''' </summary>
    Friend Shared Function SnimiZag(ZagID As Integer _
           , Godina As Integer _
           , Mjesec As Integer _
           , Osnovica As Decimal _
           , NezPosto As Decimal _
           , PIOIznos As Decimal _
           , KontoObPio As String _
           , KontoTrPio As String _
           , KontoObNez As String _
           , KontoTrNez As String _
           , TOIznos As Decimal _
           , PRIznos As Decimal _
           , KontoObTO As String _
           , KontoTrTO As String _
           , KontoObPR As String _
           , KontoTrPR As String) As Integer

        ' Starts empty, so any text after the call means the service reported something.
        Dim Msg As String = ""
        Dim result As Integer
        Dim oSolreRelServiceClient As New SolreRel.SolreRelClient()

        oSolreRelServiceClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oSolreRelServiceClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        oSolreRelServiceClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            result = oSolreRelServiceClient.VOL_SnimiZag(gFirmaGUID _
                , ZagID _
                , Godina _
                , Mjesec _
                , Osnovica _
                , NezPosto _
                , PIOIznos _
                , KontoObPio _
                , KontoTrPio _
                , KontoObNez _
                , KontoTrNez _
                , TOIznos _
                , PRIznos _
                , KontoObTO _
                , KontoTrTO _
                , KontoObPR _
                , KontoTrPR _
                , Msg)
            oSolreRelServiceClient.Close()
            ' A service message does not count as a failure here; only an exception forces the
            ' result to 0.
            If Msg <> "" Then
                GlobalServiceMessage("classVOL-SnimiZag", Msg)
            End If
        Catch ex As Exception
            oSolreRelServiceClient.Abort()
            ' Callers cannot tell a transport or service exception from a service that itself
            ' returned 0.
            result = 0
            GlobalServiceMessage("classVOL-SnimiZag", ex.ToString)
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Saves one line under header ZagID, identified by StaID and the string RadnikID. Results and
    ''' messages are handled exactly as in SnimiZag.
    ''' </summary>
    Friend Shared Function SnimiSta(StaID As Integer _
            , ZagID As Integer _
            , RadnikID As String _
            , Osnovica As Decimal _
            , NezPosto As Decimal _
            , NezIznos As Decimal _
            , PIOIznos As Decimal _
            , TOIznos As Decimal _
            , PRIznos As Decimal) As Integer

        Dim Msg As String = ""
        Dim result As Integer
        Dim oSolreRelServiceClient As New SolreRel.SolreRelClient()

        oSolreRelServiceClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oSolreRelServiceClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        oSolreRelServiceClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            result = oSolreRelServiceClient.VOL_SnimiSta(gFirmaGUID _
                , StaID _
                , ZagID _
                , RadnikID _
                , Osnovica _
                , NezPosto _
                , NezIznos _
                , PIOIznos _
                , TOIznos _
                , PRIznos _
                , Msg)
            oSolreRelServiceClient.Close()
            If Msg <> "" Then
                GlobalServiceMessage("classVOL-SnimiSta", Msg)
            End If
        Catch ex As Exception
            oSolreRelServiceClient.Abort()
            result = 0
            GlobalServiceMessage("classVOL-SnimiSta", ex.ToString)
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Unlike PopulateGridZag, no primary key is set on the returned table, so Rows.Find cannot be
    ''' used unless the caller adds a key.
    ''' </summary>
    Friend Shared Function LoadZAG(ZagID As Integer) As DataTable
        Dim oTable As New DataTable
        Dim oSolreRelServiceClient As New SolreRel.SolreRelClient()

        oSolreRelServiceClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oSolreRelServiceClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        oSolreRelServiceClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            oTable = oSolreRelServiceClient.VOL_LoadZAG(gFirmaGUID, ZagID).Tables(0)
            oSolreRelServiceClient.Close()
        Catch ex As Exception
            oSolreRelServiceClient.Abort()
            oTable = Nothing
            GlobalServiceMessage("classVOL-LoadZAG", ex.ToString)
        End Try
        Return oTable
    End Function

    ''' <summary>
    ''' Calls the service operation VOL_LoadSTA and returns its first table without a primary key;
    ''' returns Nothing on failure.
    ''' </summary>
    Friend Shared Function LoadSta(StaID As Integer) As DataTable
        Dim oTable As New DataTable
        Dim oSolreRelServiceClient As New SolreRel.SolreRelClient()

        oSolreRelServiceClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oSolreRelServiceClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        oSolreRelServiceClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            oTable = oSolreRelServiceClient.VOL_LoadSTA(gFirmaGUID, StaID).Tables(0)
            oSolreRelServiceClient.Close()
        Catch ex As Exception
            oSolreRelServiceClient.Abort()
            oTable = Nothing
            GlobalServiceMessage("classVOL-LoadSta", ex.ToString)
        End Try
        Return oTable
    End Function

    ''' <summary>
    ''' Has no return value, so the caller only learns of a failure through the message shown by
    ''' GlobalServiceMessage.
    ''' </summary>
    Friend Shared Sub BrisiZAG(ZagID As Integer)
        Dim oSolreRelServiceClient As New SolreRel.SolreRelClient()

        oSolreRelServiceClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oSolreRelServiceClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        oSolreRelServiceClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            oSolreRelServiceClient.VOL_BrisiZAG(gFirmaGUID, ZagID)
            oSolreRelServiceClient.Close()
        Catch ex As Exception
            oSolreRelServiceClient.Abort()
            GlobalServiceMessage("classVOL-BrisiZAG", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Works like BrisiZAG, but for a single line identified by StaID.
    ''' </summary>
    Friend Shared Sub BrisiSTA(StaID As Integer)
        Dim oSolreRelServiceClient As New SolreRel.SolreRelClient()

        oSolreRelServiceClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oSolreRelServiceClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        oSolreRelServiceClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            oSolreRelServiceClient.VOL_BrisiSTA(gFirmaGUID, StaID)
            oSolreRelServiceClient.Close()
        Catch ex As Exception
            oSolreRelServiceClient.Abort()
            GlobalServiceMessage("classVOL-BrisiSTA", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The eight account strings are ByRef, so the suggestions the service returns through the
    ''' proxy's reference parameters land directly in the caller's variables. On an exception only a
    ''' message is shown, and the caller gets no separate signal to trust or discard the values.
    ''' </summary>
    Friend Shared Sub PrijedlogKonta(ByRef KontoObPIO As String _
             , ByRef KontoTrPIO As String _
             , ByRef KontoObNEZ As String _
             , ByRef KontoTrNEZ As String _
             , ByRef KontoObTO As String _
             , ByRef KontoTrTO As String _
             , ByRef KontoObPR As String _
             , ByRef KontoTrPR As String)

        Dim oSolreRelServiceClient As New SolreRel.SolreRelClient()

        oSolreRelServiceClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oSolreRelServiceClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        oSolreRelServiceClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            ' The argument order here must match the proxy's parameter order. Swapping two ByRef
            ' strings would silently put suggestions into the wrong account fields.
            oSolreRelServiceClient.VOL_GetPrijedlogKonta(gFirmaGUID _
                                                           , KontoObPIO _
                                                           , KontoTrPIO _
                                                           , KontoObNEZ _
                                                           , KontoTrNEZ _
                                                           , KontoObTO _
                                                           , KontoTrTO _
                                                           , KontoObPR _
                                                           , KontoTrPR)
            oSolreRelServiceClient.Close()
        Catch ex As Exception
            oSolreRelServiceClient.Abort()
            GlobalServiceMessage("classVOL-PrijedlogKonta", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Asks the service to build the financial order for header ZagID, using VN and DatNalog, with
    ''' text in gLanguage. Service-side problems arrive through Msg, while transport errors arrive
    ''' as exceptions, and both are shown the same way.
    ''' </summary>
    Friend Shared Sub FinNalog(ZagID As Integer, VN As String, DatNalog As Date)
        Dim oSolreRelServiceClient As New SolreRel.SolreRelClient()

        oSolreRelServiceClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oSolreRelServiceClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        oSolreRelServiceClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        ' Declared outside the Try so the check after the call can read what the service wrote
        ' into it.
        Dim Msg As String = ""

        Try
            oSolreRelServiceClient.VOL_FinNalog(gFirmaGUID, ZagID, VN, DatNalog, gLanguage, Msg)
            oSolreRelServiceClient.Close()
            ' An empty Msg is the only success signal the caller gets, because the method returns
            ' nothing.
            If Msg <> "" Then
                GlobalServiceMessage("classVOL-FinNalog", Msg)
            End If
        Catch ex As Exception
            oSolreRelServiceClient.Abort()
            GlobalServiceMessage("classVOL-FinNalog", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same inputs and message handling as FinNalog, but calls the service's PelriTec variant.
    ''' </summary>
    Friend Shared Sub FinNalog_PelriTec(ZagID As Integer, VN As String, DatNalog As Date)
        ' Identical to FinNalog apart from the service operation name and the message tag.
        Dim oSolreRelServiceClient As New SolreRel.SolreRelClient()

        oSolreRelServiceClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oSolreRelServiceClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        oSolreRelServiceClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Dim Msg As String = ""

        Try
            ' Message handling matches FinNalog; only the operation name and the message tag
            ' differ.
            oSolreRelServiceClient.VOL_FinNalog_PelriTec(gFirmaGUID, ZagID, VN, DatNalog, gLanguage, Msg)
            oSolreRelServiceClient.Close()
            If Msg <> "" Then
                GlobalServiceMessage("classVOL-FinNalog_PelriTec", Msg)
            End If
        Catch ex As Exception
            oSolreRelServiceClient.Abort()
            GlobalServiceMessage("classVOL-FinNalog_PelriTec", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Like FinNalog_PelriTec, with PrelazniKonto passed as the transit account.
    ''' </summary>
    Friend Shared Sub FinNalog_PelriTec_Prijenos(ZagID As Integer, VN As String, DatNalog As Date, PrelazniKonto As String)
        ' Same flow as FinNalog_PelriTec; PrelazniKonto is inserted between gLanguage and Msg in
        ' the service call.
        Dim oSolreRelServiceClient As New SolreRel.SolreRelClient()

        oSolreRelServiceClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oSolreRelServiceClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        oSolreRelServiceClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Dim Msg As String = ""

        Try
            ' Parameter positions must follow the proxy signature, where PrelazniKonto comes after
            ' the language and before the message.
            oSolreRelServiceClient.VOL_FinNalog_PelriTec_Prijenos(gFirmaGUID, ZagID, VN, DatNalog, gLanguage, PrelazniKonto, Msg)
            oSolreRelServiceClient.Close()
            If Msg <> "" Then
                GlobalServiceMessage("classVOL-FinNalog_PelriTec_Prijenos", Msg)
            End If
        Catch ex As Exception
            ' Aborting here also releases the channel when Close itself throws, because Close sits
            ' inside the same Try.
            oSolreRelServiceClient.Abort()
            GlobalServiceMessage("classVOL-FinNalog_PelriTec_Prijenos", ex.ToString)
        End Try
    End Sub

End Class
