' Lets the user pick rows from a service-supplied list and sends their RMZ_ID values to a service
' call that creates records from them. On load the captions are localized and the grid is filled
' for mySkladiste. Next collects the selected rows and calls the service with myZagID and
' myOtacID. On success it runs SetCallback and closes the form. The caller must set these fields
' before the form loads.
Imports System.ServiceModel
Imports System.Text
Public Class RadninaloziOdDokumenata

    ''' <summary>
    ''' Called with an empty string only after the service reports success; Nothing means no one is
    ''' notified.
    ''' </summary>
    Friend SetCallback As SetNapomeneDelegat = Nothing
    Friend mySkladiste As Short
    Friend myPosiljalac As Short = 0
    Friend myZagID As Integer = 0
    Friend myOtacID As Integer = 0

    Private Sub RadninaloziOdDokumenata_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        PopulateDG()
    End Sub

    Private Sub Resursi()
        Me.Text = LR(3153)

        btnCancel.Text = LR(56)
        btnNext.Text = LR(162)

        colRMZ_DOK.Caption = LR(451)
        colRMZ_DATDOK.Caption = LR(261)
        colRMZ_OBRJED.Caption = LR(1003)
        colRMZ_SKLADISTE.Caption = LR(1040)
    End Sub

    ''' <summary>
    ''' The client is closed after a successful call and aborted after a failure. The grid binds to
    ''' the first returned table.
    ''' </summary>
    Private Sub PopulateDG()
        Dim engine As New CloudRMServisi.CloudRMServisiClient
        engine.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        engine.ClientCredentials.UserName.Password = gAutoLoginPassword
        engine.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        Dim myDS As New DataSet("Grid")
        Try
            myDS = engine.RN_OdStavkiPrijenosnice_PopulateDG(gFirmaGUID, mySkladiste)
            engine.Close()
            GControl.DataSource = myDS.Tables.Item(0)
        Catch ex As Exception
            engine.Abort()
            WarningMessage(ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        Snimi()
    End Sub

    Private Sub Snimi()
        Dim red As DataRow
        Dim sList As New StringBuilder
        Dim rmzs As String = ""
        Dim j As Integer = 0
        Dim i As Integer = 0
        Dim gRows() As Integer = GView.GetSelectedRows
        For i = 0 To gRows.Length - 1
            j = gRows(i)
            ' Group header rows have no data row behind them, so they are skipped.
            If Not GView.IsGroupRow(j) Then
                red = GView.GetDataRow(GView.GetSelectedRows(i))

                ' A comma goes only between IDs, so selecting IDs 5 and 9 gives "5,9".
                If sList.Length = 0 Then
                    sList.Append(red("RMZ_ID"))
                Else
                    sList.Append("," & red("RMZ_ID"))
                End If
            End If
        Next
        rmzs = sList.ToString
        sList.Clear()

        ' With no data rows selected, the service is never called.
        If rmzs = "" Then
            WarningMessage(LR(175))
            Exit Sub
        End If

        Dim engine As New CloudRMServisi.CloudRMServisiClient
        engine.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        engine.ClientCredentials.UserName.Password = gAutoLoginPassword
        engine.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        Dim gRBR As String = ""
        Try
            gRBR = engine.RN_OdStavkiPrijenosnice_Kreiraj(
                        gFirmaGUID,
                        myZagID,
                        myOtacID,
                        rmzs
                        )
            engine.Close()
            ' A non-empty reply is treated as an error message, and the form stays open without
            ' the callback.
            If gRBR <> "" Then
                WarningMessage(gRBR)
                Exit Sub
            End If
        Catch ex As Exception
            engine.Abort()
            WarningMessage(ex.Message)
            Exit Sub
        End Try

        If Not SetCallback Is Nothing Then
            SetCallback("")
        End If

        Me.Close()
    End Sub

End Class
