' Loads and saves the cleaning, maintenance and message status and text of one room. MySobaID must
' be set before the form loads, because Load reads it. After a save, the owning CleaningList or
' FrontDeskForm is told to reload.
Imports System.ServiceModel

''' <summary>
''' Pospremanje, odrzavanje i poruke jedne sobe (MySobaID): ucitava kroz
''' Cleaning_Maintenance_Poruke_Nepotvrdjeno_LoadFields, snima kroz
''' Cleaning_Maintenance_Poruke_Nepotvrdjeno_Snimi i osvjezava prozor koji ga je otvorio.
''' </summary>
Public Class CleaningMaintenenceForm
    ''' <summary>
    ''' This stays 0 unless the opener sets it; CleaningList sets it to the focused room before
    ''' Show.
    ''' </summary>
    Friend MySobaID As Integer = 0
    Friend MyPosiljalac As String = ""

    Private Function Klijent() As CloudHotel.CloudHotelClient
        Dim xws As New CloudHotel.CloudHotelClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Return xws
    End Function

    Private Sub CleaningMaintenenceForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnSnimi.Text = LR(162, 0)
        btnIzlaz.Text = LR(56, 1)
        LoadFields()
    End Sub

    ''' <summary>
    ''' Returns the value of the first listed column that exists in the row, or Nothing if none
    ''' does. For a row with only a Soba column, Polje(Red, "SOB_BROJ", "Soba") returns Red("Soba").
    ''' </summary>
    Private Shared Function Polje(ByVal Red As DataRow, ByVal ParamArray Imena() As String) As Object
        For Each Ime As String In Imena
            If Red.Table.Columns.Contains(Ime) Then Return Red(Ime)
        Next
        Return Nothing
    End Function

    Friend Sub LoadFields()
        Dim ds As DataSet
        Try
            Dim xws = Klijent()
            ds = xws.Cleaning_Maintenance_Poruke_Nepotvrdjeno_LoadFields(gFirmaGUID, MySobaID)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("CleaningMaintenenceForm-LoadFields", ex.ToString)
            Exit Sub
        End Try
        ' With no reply, no table or no rows, the controls keep their designer values; otherwise
        ' only the first row is read.
        If ds Is Nothing OrElse ds.Tables.Count = 0 OrElse ds.Tables(0).Rows.Count = 0 Then Exit Sub
        Dim Red As DataRow = ds.Tables(0).Rows(0)
        lblSoba.Text = NullToPrazno(Polje(Red, "SOB_BROJ", "Soba"))
        seHCStatus.EditValue = NullToNula(Polje(Red, "HCStatus", "MyHCStatus"))
        seMTStatus.EditValue = NullToNula(Polje(Red, "MTStatus", "MyMTStatus"))
        sePOStatus.EditValue = NullToNula(Polje(Red, "POStatus", "MyPOStatus"))
        txtHCOpis.Text = NullToPrazno(Polje(Red, "HCOpis"))
        txtMTOpis.Text = NullToPrazno(Polje(Red, "MTOpis"))
        txtPOOpis.Text = NullToPrazno(Polje(Red, "POOpis"))
    End Sub

    Friend Function Snimi() As Boolean
        Dim Korisnik As Guid = Guid.Empty
        ' If the user ID is not a GUID, Korisnik stays Guid.Empty and that value is sent. The same
        ' Korisnik fills all three user arguments.
        Guid.TryParse(NullToPrazno(GetUser.UserID), Korisnik)
        Dim vrati As String
        Try
            Dim xws = Klijent()
            vrati = xws.Cleaning_Maintenance_Poruke_Nepotvrdjeno_Snimi(gFirmaGUID, MySobaID, CInt(NullToNula(seHCStatus.EditValue)), CInt(NullToNula(seMTStatus.EditValue)), CInt(NullToNula(sePOStatus.EditValue)),
                                                                       txtHCOpis.Text, txtMTOpis.Text, txtPOOpis.Text, Korisnik, Korisnik, Korisnik)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("CleaningMaintenenceForm-Snimi", ex.ToString)
            Return False
        End Try
        ' A non-empty reply is the service's message. Snimi then returns False, so the form stays
        ' open with the user's edits.
        If NullToPrazno(vrati) <> "" Then
            WarningMessage(vrati)
            Return False
        End If
        Sviraj("SNIMI")
        ' The window that opened this one shows the new state.
        Try
            ' Any exception from this refresh is caught and ignored, so a completed save still
            ' returns True.
            If TypeOf Me.Owner Is CleaningList Then CType(Me.Owner, CleaningList).PopulateGrid()
            If TypeOf Me.Owner Is FrontDeskForm Then CType(Me.Owner, FrontDeskForm).PopulateSC(Nothing)
        Catch
        End Try
        Return True
    End Function

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        ' The form closes only after a successful save.
        If Snimi() Then Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
End Class
