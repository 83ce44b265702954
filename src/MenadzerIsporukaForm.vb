' Loads delivery or reversal documents into the grid and sends that grid back to a service for
' refresh. Prikazi asks CloudRM4 for the bytes, decodes them and binds the first table to
' GControl. It enables the refresh button only when rows came back. OsvjeziIsporuke posts that
' bound table, and its click handler shows any answer and reloads through btnPrikazi, so the grid
' always reflects the service after a refresh.
Imports System.ServiceModel

''' <summary>
''' Menadzer isporuka: dokumenti za isporuku (ili reversi) za godinu/mjesec, skladiste i artikal
''' (CloudRM4.PopulateGridManagerIsporukaByte, zipovan ili XML DataSet). Osvjezi isporuke salje
''' tabelu iz grida servisu (CloudRMServisi.MenadzerIsporuka_OsvjeziIsporuke, za reverse
''' MenadzerIsporuka_OsvjeziIsporukeReversa) i ponovo ucitava listu.
''' </summary>
Public Class MenadzerIsporukaForm

    Private Sub MenadzerIsporukaForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(56, 1)
        seGodina.EditValue = Year(Today)
        seMjesec.EditValue = Month(Today)
        ' Refresh stays off until a load returns at least one row.
        btnOsvjeziIsporuke.Enabled = False
        SetHourGlass(False)
    End Sub

    ''' <summary>Loads the list for the given filter (Vrsta 0 deliveries, 1 reversals).</summary>
    Friend Function Prikazi(ByVal Godina As Short, ByVal Mjesec As Short, ByVal Konto As String, ByVal Sifra As String, ByVal Vrsta As Short) As DataTable
        Dim ws As New CloudRM4.CloudRM4Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM4"))
        Dim dt As DataTable = Nothing
        ' IsZip and Odgovor are read after the call, to pick the decoding and to catch a service
        ' message.
        Dim IsZip As Boolean = False
        Dim Odgovor As String = ""
        Try
            ' Konto comes before Mjesec in this call's argument order.
            Dim bajtovi() As Byte = ws.PopulateGridManagerIsporukaByte(gFirmaGUID, Godina, Konto, Mjesec, 0, Vrsta, GetUser.UserID, Sifra, IsZip, Odgovor)
            ws.Close()
            ' A non-empty answer wins over any bytes: it is shown and dt stays Nothing, so the
            ' grid is cleared.
            If Not String.IsNullOrWhiteSpace(Odgovor) Then
                WarningMessage(Odgovor)
            ElseIf bajtovi IsNot Nothing AndAlso bajtovi.Length > 0 Then
                Dim ds As DataSet
                ' Zipped data goes through UnZip_MS_HDD; otherwise the bytes are XML whose
                ' embedded schema gives the column types.
                If IsZip Then
                    ds = UnZip_MS_HDD(New IO.MemoryStream(bajtovi))
                Else
                    ds = New DataSet
                    ds.ReadXml(New IO.MemoryStream(bajtovi), XmlReadMode.ReadSchema)
                End If
                If ds.Tables.Count > 0 Then dt = ds.Tables(0)
            End If
        Catch ex As Exception
            ' Abort rather than Close after an exception, so the channel is torn down without
            ' another call on it.
            ws.Abort()
            GlobalServiceMessage("MenadzerIsporukaForm-Prikazi", ex.ToString)
        End Try
        ' This runs after success, a message or an exception alike, so any failed load empties the
        ' grid and disables refresh.
        GControl.DataSource = dt
        btnOsvjeziIsporuke.Enabled = (dt IsNot Nothing AndAlso dt.Rows.Count > 0)
        Return dt
    End Function

    Private Sub btnPrikazi_Click(sender As Object, e As EventArgs) Handles btnPrikazi.Click
        SetHourGlass(True)
        Prikazi(CShort(seGodina.EditValue), CShort(seMjesec.EditValue), txtKonto.Text, txtSifra.Text, CShort(rgVrsta.EditValue))
        SetHourGlass(False)
    End Sub

    ''' <summary>Sends the grid's table to the service's delivery refresh; returns its message ("" when none).</summary>
    Friend Function OsvjeziIsporuke() As String
        Dim dt As DataTable = TryCast(GControl.DataSource, DataTable)
        ' With nothing loaded yet there is nothing to send, and the caller sees no message.
        If dt Is Nothing Then Return ""
        Dim ws As New CloudRMServisi.CloudRMServisiClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        Dim poruka As String = ""
        Dim odgovor As Integer = 0
        Try
            ' The current rgVrsta selection picks the method: 1 goes to the reversal refresh,
            ' anything else to the delivery refresh.
            If CShort(rgVrsta.EditValue) = 1 Then
                poruka = ws.MenadzerIsporuka_OsvjeziIsporukeReversa(gFirmaGUID, dt, odgovor)
            Else
                poruka = ws.MenadzerIsporuka_OsvjeziIsporuke(gFirmaGUID, dt, odgovor)
            End If
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("MenadzerIsporukaForm-OsvjeziIsporuke", ex.ToString)
        End Try
        ' A null answer becomes "", which the click handler treats as no message.
        Return NullToPrazno(poruka)
    End Function

    Private Sub btnOsvjeziIsporuke_Click(sender As Object, e As EventArgs) Handles btnOsvjeziIsporuke.Click
        SetHourGlass(True)
        Dim poruka As String = OsvjeziIsporuke()
        SetHourGlass(False)
        If poruka <> "" Then MyNotePad(ParsirajCloudOdgovor(poruka))
        ' The list is reloaded with the current filter whether or not a message was shown.
        btnPrikazi.PerformClick()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

End Class
