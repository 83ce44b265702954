' Shows the rooms of hotel object gHotel_ObjekatID for the chosen date in the mode held in
' MyPosiljalac, and sets a status number on one room or on all of them. Each action opens its own
' service client for a single call. A non-empty reply to a change is shown as a warning, and
' success reloads the grid. Editing opens CleaningMaintenenceForm owned by this form, so that form
' can reload this grid after it saves.
Imports System.ServiceModel

''' <summary>
''' Stanje soba hotelskog objekta gHotel_ObjekatID za datum: pospremanje (MyPosiljalac "Cleaning"),
''' odrzavanje ("Maintenance"), poruke ("Poruke") ili nepotvrdjeno ("Nepotvrdjeno"), kroz
''' Cleaning_Maintenance_Poruke_Nepotvrdjeno_PopulateGrid. Status izabrane sobe mijenja
''' Cleaning_Maintenance_Poruke_Nepotvdjeno_BrzaPromjenaStatusa, status svih soba
''' Cleaning_Maintenance_Poruke_Nepotvdjeno_PromjeniSve; Izmjeni otvara CleaningMaintenenceForm.
''' </summary>
Public Class CleaningList
    ''' <summary>
    ''' This is sent with every service call, and Load puts it in the window title.
    ''' </summary>
    Friend MyPosiljalac As String = "Cleaning"
    Private dsMain As New DataSet

    ''' <summary>
    ''' Builds a new client with the auto-login user and the endpoint from Get_BL_Service_URI; each
    ''' caller closes it right after its one call.
    ''' </summary>
    Private Function Klijent() As CloudHotel.CloudHotelClient
        Dim xws As New CloudHotel.CloudHotelClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Return xws
    End Function

    Private Sub CleaningList_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = MyPosiljalac & " (Front Desk:" & gHotel_ObjekatID & ")"
        btnIzlaz.Text = LR(56, 1)
        btnIzmjeni.Text = LR(158, 0)
        deDatum.EditValue = Now.Date
        seStatus.EditValue = 0
        PopulateGrid()
        SetHourGlass(False)
    End Sub

    Private Sub CleaningList_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The shared reference is cleared only while it still points at this instance, so a newer
        ' list stored there is kept.
        If fHotCleaning Is Me Then fHotCleaning = Nothing
    End Sub

    Friend Sub PopulateGrid()
        Try
            Dim xws = Klijent()
            ' Only the date part is sent, so the service always receives midnight of the chosen
            ' day.
            dsMain = xws.Cleaning_Maintenance_Poruke_Nepotvrdjeno_PopulateGrid(gFirmaGUID, MyPosiljalac, gHotel_ObjekatID, CDate(deDatum.EditValue).Date, gLanguage)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("CleaningList-PopulateGrid", ex.ToString)
            Exit Sub
        End Try
        ' If the service returns nothing or no tables, the grid keeps showing its previous rows.
        If dsMain IsNot Nothing AndAlso dsMain.Tables.Count > 0 Then GControl.DataSource = dsMain.Tables(0)
    End Sub

    ''' <summary>
    ''' Returns 0 when no row is focused, and callers treat 0 as no room. It prefers SOB_ID and
    ''' otherwise takes the first column, so a row without SOB_ID whose first cell is 17 gives 17.
    ''' </summary>
    Private Function SobaID() As Integer
        Dim Red As DataRow = GView.GetFocusedDataRow
        If Red Is Nothing Then Return 0
        If Red.Table.Columns.Contains("SOB_ID") Then Return CInt(NullToNula(Red("SOB_ID")))
        Return CInt(NullToNula(Red(0)))
    End Function

    ''' <summary>Novi status izabrane sobe; prazan odgovor servisa znaci uspjeh.</summary>
    Friend Function PromijeniStatus() As Boolean
        Dim ID As Integer = SobaID()
        If ID = 0 Then Return False
        Dim vrati As String
        Try
            Dim xws = Klijent()
            ' The status number in seStatus is sent for the single room ID, and the grid reloads
            ' only when the reply is empty.
            vrati = xws.Cleaning_Maintenance_Poruke_Nepotvdjeno_BrzaPromjenaStatusa(gFirmaGUID, MyPosiljalac, CInt(NullToNula(seStatus.EditValue)), ID)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("CleaningList-PromijeniStatus", ex.ToString)
            Return False
        End Try
        If NullToPrazno(vrati) <> "" Then
            WarningMessage(vrati)
            Return False
        End If
        PopulateGrid()
        Return True
    End Function

    Friend Function PromijeniSve() As Boolean
        ShowYesNo(btnPromijeniSve.Text & ": " & NullToPrazno(seStatus.EditValue) & "?", "", Me.Text, True)
        ' Only a NO value in gYesNo stops here; any other value goes on to change the whole object
        ' gHotel_ObjekatID.
        If gYesNo = ENUM_YES_NO.NO Then Return False
        Dim vrati As String
        Try
            Dim xws = Klijent()
            vrati = xws.Cleaning_Maintenance_Poruke_Nepotvdjeno_PromjeniSve(gFirmaGUID, CInt(gHotel_ObjekatID), MyPosiljalac, CInt(NullToNula(seStatus.EditValue)))
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("CleaningList-PromijeniSve", ex.ToString)
            Return False
        End Try
        If NullToPrazno(vrati) <> "" Then
            WarningMessage(vrati)
            Return False
        End If
        PopulateGrid()
        Return True
    End Function

    Private Sub Izmjeni()
        Dim ID As Integer = SobaID()
        If ID = 0 Then Exit Sub
        Dim f As New CleaningMaintenenceForm
        f.MySobaID = ID
        f.MyPosiljalac = MyPosiljalac
        ' Owner lets CleaningMaintenenceForm call PopulateGrid on this list after a successful
        ' save. Show is non-modal, so the list stays usable meanwhile.
        f.Owner = Me
        f.Show()
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Only a left double-click on a data row opens the editor; negative row handles are
        ' skipped.
        If e.Button = MouseButtons.Left And e.Clicks >= 2 And e.RowHandle >= 0 Then Izmjeni()
    End Sub

    Private Sub btnPrikazi_Click(sender As Object, e As EventArgs) Handles btnPrikazi.Click
        PopulateGrid()
    End Sub

    Private Sub btnPromijeni_Click(sender As Object, e As EventArgs) Handles btnPromijeni.Click
        PromijeniStatus()
    End Sub

    Private Sub btnPromijeniSve_Click(sender As Object, e As EventArgs) Handles btnPromijeniSve.Click
        PromijeniSve()
    End Sub

    Private Sub btnIzmjeni_Click(sender As Object, e As EventArgs) Handles btnIzmjeni.Click
        Izmjeni()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub
End Class
