' Members of classPOSKasa that POSForm uses but no piece declares: a reclaimed receipt by its
' fiscal number and a receipt made from a pro-forma, each through its service operation.
Imports System.ServiceModel

Partial Public Class classPOSKasa

    ''' <summary>
    ''' The lines of the fiscal receipt BF of this warehouse and till, to be reclaimed. A service
    ''' answer comes back in sPoruka; the caller reads OPAID_ZaReklamirani from the rows itself.
    ''' </summary>
    Friend Shared Function ReklamiraniRacunPoBFu(ByVal BF As String, ByVal Skladiste As Short, ByVal Kasa As Short, ByRef sPoruka As String, ByRef OPAID As Long) As DataTable
        Dim dt As DataTable = Nothing
        Dim ws As New CloudRMServisi.CloudRMServisiClient()
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        Try
            dt = ws.POS_ReklamiraniPrekoBF(gFirmaGUID, Skladiste, Kasa, CInt(BF), sPoruka)
            ws.Close()
        Catch ex1 As System.Net.WebException
            ws.Abort()
            GlobalWebServiceMessage()
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("classPOSKasa_" & System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString())
        End Try
        If dt Is Nothing Then dt = New DataTable("POSKasa")
        Return dt
    End Function

    ''' <summary>
    ''' The receipt lines made from pro-forma Dok of this warehouse (this year's receipt); a second
    ''' table, when there is one, holds the unreceived material. A service answer comes back in sMsg.
    ''' </summary>
    Friend Shared Function RacunIzPredracunaPOS2(ByVal Dok As String, ByVal Skladiste As Short, ByRef sMsg As String) As DataSet
        Dim ds As New DataSet
        Dim isZip As Boolean = False
        Dim ws As New CloudRMServisi3.CloudRMServisi3Client()
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
        Try
            Dim bajtovi() As Byte = ws.POS_RacuniIzPredracuna2(gFirmaGUID, Skladiste, Dok, Date.Now.Year, sMsg, isZip)
            ws.Close()
            If bajtovi IsNot Nothing AndAlso bajtovi.Length > 0 Then
                If isZip Then
                    ds = UnZip_MS_HDD(New IO.MemoryStream(bajtovi))
                Else
                    ds.ReadXml(New IO.MemoryStream(bajtovi), XmlReadMode.ReadSchema)
                End If
            End If
        Catch ex1 As System.Net.WebException
            ws.Abort()
            GlobalWebServiceMessage()
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("classPOSKasa_" & System.Reflection.MethodInfo.GetCurrentMethod().Name, ex.ToString())
        End Try
        If ds Is Nothing Then ds = New DataSet
        Return ds
    End Function

End Class
