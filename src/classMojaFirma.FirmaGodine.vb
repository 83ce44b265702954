Imports System.ServiceModel

''' <summary>
''' The firm's years and whether each is locked for posting: read from CloudGK
''' (GKGodineZbogZakljucavanja) the first time they are asked for, keyed by the year.
''' </summary>
Partial Public Class classMojaFirma

    Private _firmaGodine As colFirmaGodine

    Public ReadOnly Property FirmaGodine As colFirmaGodine
        Get
            If _firmaGodine Is Nothing Then _firmaGodine = UcitajGodine()
            Return _firmaGodine
        End Get
    End Property

    ''' <summary>
    ''' A row's columns are matched to the year's fields by the end of their name (…GODINA,
    ''' …ZAKLJUCANA, …USERID, …DATUM_VRIJEME); offline, or when the service fails, no year is locked.
    ''' </summary>
    Private Shared Function UcitajGodine() As colFirmaGodine
        Dim godine As New colFirmaGodine
        If gOnlineOffLine <> OnlineOffLine.OnLine Then Return godine
        Dim ds As DataSet = Nothing
        Dim client As New CloudGK.CloudGKClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Try
            ds = client.GKGodineZbogZakljucavanja(gFirmaGUID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return godine
        End Try
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return godine
        For Each r As DataRow In ds.Tables(0).Rows
            Dim g As New FirmaGodine
            For Each c As DataColumn In ds.Tables(0).Columns
                If IsDBNull(r(c)) Then Continue For
                Dim ime As String = c.ColumnName.ToUpper
                If ime.EndsWith("DATUM_VRIJEME") Then
                    g.Datum_Vrijeme = CDate(r(c))
                ElseIf ime.EndsWith("ZAKLJUCANA") Then
                    g.Zakljucana = CBool(r(c))
                ElseIf ime.EndsWith("USERID") Then
                    g.UserID = New Guid(r(c).ToString)
                ElseIf ime.EndsWith("GODINA") Then
                    g.Godina = CShort(r(c))
                End If
            Next
            If g.Godina <> 0 AndAlso Not godine.Contains(CStr(g.Godina)) Then godine.Add(g, CStr(g.Godina))
        Next
        Return godine
    End Function

End Class
