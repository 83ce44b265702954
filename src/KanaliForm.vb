' Lists sales channels for myTip, adds new channels, and saves the assignment grid, all through
' the CloudSifrarnici2 service. PopulateGrids fills both grids. Snimi is the single save path for
' both kinds of change: adding a channel sends isDodaj True with only the name, and saving
' assignments sends isDodaj False with only the changed rows. A successful add reloads both grids.
' A successful save accepts the changes locally, so the next save sends only newer edits.
Imports System.ServiceModel

''' <summary>
''' Kanali prodaje za artikle (myTip 0, iz ArtikliForm) ili partnere (myTip 1, iz PartneriForm):
''' lista kanala (CloudSifrarnici2.Kanali_PopulateGridKanali), novi kanal (Kanali_Snimi s isDodaj)
''' i raspored po kanalima (Kanali_PopulateGrid) koji se mijenja u gridu i snima (Kanali_Snimi).
''' </summary>
Public Class KanaliForm

    Friend myTip As Short = 0

    ''' <summary>
    ''' Each call builds a new client with the auto-login credentials and the service address; the
    ''' caller must Close it on success or Abort it on failure.
    ''' </summary>
    Private Function Klijent() As CloudSifrarnici2.CloudSifrarnici2Client
        Dim ws As New CloudSifrarnici2.CloudSifrarnici2Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))
        Return ws
    End Function

    Private Sub KanaliForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(56, 1)
        If myTip = 1 Then Me.Text = Me.Text & " - " & LR(110, -1) Else Me.Text = Me.Text & " - " & LR(113, -1)
        PopulateGrids()
        SetHourGlass(False)
    End Sub

    ''' <summary>Loads the channels and the assignment grid for myTip.</summary>
    Friend Sub PopulateGrids()
        Dim ws = Klijent()
        Dim sMessage As String = ""
        Try
            ' If the channel query returns a message, the assignment query is skipped and GControl
            ' keeps whatever source it already had.
            Dim dsKanali As DataSet = ws.Kanali_PopulateGridKanali(gFirmaGUID, myTip, sMessage)
            If sMessage = "" Then
                Dim ds As DataSet = ws.Kanali_PopulateGrid(gFirmaGUID, myTip, sMessage)
                If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GControl.DataSource = ds.Tables(0)
            End If
            ws.Close()
            ' The channel grid is still filled when a message came back, as long as a table was
            ' returned.
            If dsKanali IsNot Nothing AndAlso dsKanali.Tables.Count > 0 Then GCKanali.DataSource = dsKanali.Tables(0)
            If sMessage <> "" Then WarningMessage(sMessage)
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("KanaliForm-PopulateGrids", ex.ToString)
        End Try
    End Sub

    ''' <summary>Kanali_Snimi; returns the service's message ("" when it took the change).</summary>
    Friend Function Snimi(ByVal isDodaj As Boolean, ByVal Novi As String, ByVal DS As DataSet) As String
        Dim ws = Klijent()
        Dim rez As String = ""
        Try
            ' NullToPrazno turns a Nothing reply into "", which every caller reads as success.
            rez = NullToPrazno(ws.Kanali_Snimi(gFirmaGUID, isDodaj, Novi, myTip, DS))
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("KanaliForm-Snimi", ex.ToString)
            ' Returning the exception text makes the result non-empty, so callers treat it as a
            ' failure; the warning below is skipped because GlobalServiceMessage has already
            ' reported the error.
            Return ex.Message
        End Try
        If rez <> "" Then WarningMessage(rez)
        Return rez
    End Function

    Private Sub btnDodaj_Click(sender As Object, e As EventArgs) Handles btnDodaj.Click
        ' A blank or whitespace-only name is ignored without a message.
        If txtNoviKanal.Text.Trim = "" Then Exit Sub
        If Snimi(True, txtNoviKanal.Text.Trim, Nothing) = "" Then
            txtNoviKanal.Text = ""
            PopulateGrids()
        End If
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Dim dt As DataTable = TryCast(GControl.DataSource, DataTable)
        If dt Is Nothing Then Exit Sub
        ' Validate first commits the cell being edited into the DataTable; otherwise GetChanges
        ' would leave out the last edit.
        Me.Validate()
        Dim promjene As DataTable = dt.GetChanges
        ' GetChanges returns Nothing when no row was changed, so nothing is sent.
        If promjene Is Nothing Then Exit Sub
        Dim ds As New DataSet("DS")
        ds.Tables.Add(promjene)
        If Snimi(False, "", ds) = "" Then
            ' Changes are accepted only after success, so rows the service refused stay marked as
            ' changed and are sent again on the next save.
            dt.AcceptChanges()
            Sviraj("SNIMI")
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
