' Lists arrivals, departures or the daily log of the current hotel property for a date range,
' fetched from the CloudHotel service. The caller sets MyPosiljalac before the form loads, and
' that value picks both the title and the list the service returns. On load both dates default to
' now, unless they were already set, and the grid fills at once. The show button refreshes the
' grid. Closing clears the global fHotArivals reference, but only when it points to this form.
Imports System.ServiceModel

''' <summary>
''' Lista dolazaka (MyPosiljalac "Arrival"), odlazaka ("Departure") ili dnevnik ("Dnevnik") hotelskog
''' objekta gHotel_ObjekatID za period cboODDatum - cboDODatum, kroz
''' Arrival_Departure_Dnevnik_PopulateGrid. Posjete osvjezavaju listu kroz PopulateGC.
''' </summary>
Public Class ArrivalForm
    Friend MyPosiljalac As String = "Arrival"
    Private dsMain As New DataSet

    Private Sub ArrivalForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Any value other than "Departure" or "Dnevnik" is titled "Arrival", but it is still sent
        ' to the service unchanged.
        Select Case MyPosiljalac
            Case "Departure" : Me.Text = "Departure"
            Case "Dnevnik" : Me.Text = "Dnevnik"
            Case Else : Me.Text = "Arrival"
        End Select
        Me.Text = Me.Text & " (Front Desk:" & gHotel_ObjekatID & ")"
        btnPrintaj.Text = LR(160, 0)
        btnIzlaz.Text = LR(56, 1)
        If cboODDatum.EditValue Is Nothing Then cboODDatum.EditValue = Now
        If cboDODatum.EditValue Is Nothing Then cboDODatum.EditValue = Now
        PopulateGC()
        SetHourGlass(False)
    End Sub

    Private Sub ArrivalForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If fHotArivals Is Me Then fHotArivals = Nothing
    End Sub

    ''' <summary>Puni listu za izabrani period; poruka servisa se prikazuje, lista ostaje.</summary>
    Friend Sub PopulateGC()
        Dim sMessage As String = ""
        Dim xws As New CloudHotel.CloudHotelClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Try
            ' Only the date part of both editors is sent, so any time of day is dropped.
            dsMain = xws.Arrival_Departure_Dnevnik_PopulateGrid(gFirmaGUID, MyPosiljalac, gHotel_ObjekatID, CDate(cboODDatum.EditValue).Date, CDate(cboDODatum.EditValue).Date, gLanguage, sMessage)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("ArrivalForm-PopulateGC", ex.ToString)
            ' On failure the method exits early, and the grid keeps whatever it showed before.
            Exit Sub
        End Try
        If sMessage <> "" Then WarningMessage(sMessage)
        ' Only the first table is shown. If none comes back, the grid keeps its previous source.
        If dsMain IsNot Nothing AndAlso dsMain.Tables.Count > 0 Then GControl.DataSource = dsMain.Tables(0)
    End Sub

    Private Sub btnPrikazi_Click(sender As Object, e As EventArgs) Handles btnPrikazi.Click
        PopulateGC()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        PrintajGrid(GControl, Me.LookAndFeel)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub
End Class
