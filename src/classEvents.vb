' Wraps the CloudHotel service calls for event records: reading the event grid for the current
' firm and hotel, saving one event, and deleting one by ID. Each method builds its own
' CloudHotelClient and sets its credentials and endpoint from gAutoLoginKorisnik,
' gAutoLoginPassword and Get_BL_Service_URI("CloudHotel"). It then makes one service call and
' closes the client. On an exception it aborts the client, reports the error and returns Nothing
' or 0. No state is kept between calls, so those globals must be set before any method runs.
Imports System.Data
Imports LineWin.modConstants
Imports LineWin.modPomocneFunkcije

Public Class classEvents
    Implements IDisposable

    ''' <summary>
    ''' Returns the full DataSet from Events_PopulateGrid for gFirmaGUID and gHotel_ObjekatID, with
    ''' sFilter passed through unchanged (empty by default). If sMsg is non-empty after the call, it
    ''' is shown as a warning and the DataSet is still returned.
    ''' </summary>
    Friend Function PopulateGrid(Optional sFilter As String = "") As DataSet

        Dim ds As New DataSet
        Dim oProxyWS As New LineWin.CloudHotel.CloudHotelClient

        oProxyWS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oProxyWS.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint address is replaced at run time, so whatever Get_BL_Service_URI returns for
        ' "CloudHotel" takes the place of the configured address.
        oProxyWS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Dim sMsg As String = String.Empty

        Try
            ds = oProxyWS.Events_PopulateGrid(gFirmaGUID, gHotel_ObjekatID, sFilter, sMsg)
            oProxyWS.Close()
            If sMsg <> String.Empty Then Call modPomocneFunkcije.WarningMessage(sMsg)
        Catch Ex As Net.WebException
            ' Abort is used rather than Close because a faulted WCF channel would throw again on
            ' Close.
            oProxyWS.Abort()
            Call GlobalServiceMessage("classEvent-PopulateGrid", Ex.ToString)
            ds = Nothing
            Exit Function
        Catch ex As Exception
            oProxyWS.Abort()
            ds = Nothing
            Call modPomocneFunkcije.WarningMessage(sMsg & " " & ex.ToString)
            Exit Function
        End Try
        Return ds

    End Function
    ''' <summary>
    ''' Shared variant of PopulateGrid that needs no instance. It makes the same service call but
    ''' keeps only the first table of the result, and it returns Nothing if the call throws.
    ''' </summary>
    Friend Shared Function Grupe(Optional sFilter As String = "") As DataTable

        Dim dsData As New DataTable

        Dim oProxyWS As New LineWin.CloudHotel.CloudHotelClient

        oProxyWS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oProxyWS.ClientCredentials.UserName.Password = gAutoLoginPassword
        oProxyWS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Dim sMsg As String = String.Empty

        Try
            dsData = oProxyWS.Events_PopulateGrid(gFirmaGUID, gHotel_ObjekatID, sFilter, sMsg).Tables(0)
            oProxyWS.Close()
            If sMsg <> String.Empty Then Call modPomocneFunkcije.WarningMessage(sMsg)

        Catch Ex As Net.WebException
            oProxyWS.Abort()

            Call GlobalServiceMessage("classEvent-PopulateGrid", Ex.ToString)
            dsData = Nothing
            Exit Function
        Catch ex As Exception
            oProxyWS.Abort()
            dsData = Nothing
            Call modPomocneFunkcije.WarningMessage(sMsg & " " & ex.ToString)
            Exit Function
        End Try
        Return dsData

    End Function

    Friend Function Snimi(ByVal isNew As Boolean, ByVal ID As Integer, ByVal ObjekatID As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date,
                          ByVal Napomena As String, ByVal Aktivno As Short, ByVal Boja As String) As Integer

        Dim res As Integer = 0
        Dim oProxyWS As New LineWin.CloudHotel.CloudHotelClient

        oProxyWS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oProxyWS.ClientCredentials.UserName.Password = gAutoLoginPassword
        oProxyWS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            ' Returns the integer reported by Events_Snimi. isNew and ID are forwarded as given,
            ' and any exception makes the result 0.
            res = oProxyWS.Events_Snimi(gFirmaGUID, isNew, ID, ObjekatID, Naziv, OdDat, DoDat, Napomena, Aktivno, Boja)
            oProxyWS.Close()
        Catch Ex As Net.WebException
            oProxyWS.Abort()
            Call GlobalServiceMessage("classEvent-Snimi", Ex.ToString)
            res = 0
            Exit Function
        Catch ex As Exception
            oProxyWS.Abort()
            res = 0
            Call modPomocneFunkcije.WarningMessage(ex.ToString)
            Exit Function
        End Try
        Return res
    End Function

    ''' <summary>
    ''' Sends the delete request for this ID and returns the service's string reply, or Nothing if
    ''' the call throws.
    ''' </summary>
    Friend Function Brisi(ByVal ID As Integer) As String

        Dim lOK As String = ""
        Dim oProxyWS As New LineWin.CloudHotel.CloudHotelClient

        oProxyWS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        oProxyWS.ClientCredentials.UserName.Password = gAutoLoginPassword
        oProxyWS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Dim sMsg As String = String.Empty

        Try
            lOK = oProxyWS.Events_Brisi(gFirmaGUID, ID)
            oProxyWS.Close()
            If sMsg <> String.Empty Then Call modPomocneFunkcije.WarningMessage(sMsg)

        Catch Ex As Net.WebException
            oProxyWS.Abort()

            Call GlobalServiceMessage("classEvent-Brisi", Ex.ToString)
            lOK = Nothing
            Exit Function
        Catch ex As Exception
            oProxyWS.Abort()
            lOK = Nothing
            Call modPomocneFunkcije.WarningMessage(sMsg & " " & ex.ToString)
            Exit Function
        End Try
        Return lOK

    End Function

#Region "IDisposable Support"
    ''' <summary>
    ''' Set on the first Dispose call. Nothing is held to release, so Dispose only lets callers wrap
    ''' the object in a Using block.
    ''' </summary>
    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

#End Region


End Class
