' Loads records from the CloudRM service for a date range into a grid, lets the user select
' several rows, and asks the service to copy them to a new date. On load, captions are set through
' LR, empty date editors get defaults, and the grid is fetched; refresh repeats the last two
' steps. Creation joins the selected RMZ_ID values into one comma-separated string and sends it
' with the new date. The service reports failure either as a non-empty error string or as an
' exception, and either one ends the step with a message.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Public Class FUKopiranjePredracuna

    ''' <summary>
    ''' Sent to the service as the second filter argument on every load; a caller must set it before
    ''' Load to use a value other than 1.
    ''' </summary>
    Friend mySkladID As Integer = 1

    ''' <summary>
    ''' Invoked with 0 only after a successful create; when Nothing, no one is notified.
    ''' </summary>
    Friend myCallBack As PopulateRMDelegat = Nothing

    Private Sub FUKopiranjePredracuna_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        Default_Dates()
        PopulateGRID()
    End Sub

    Private Sub Resursi()
        Me.Text = LR(3349, -1)

        lblOdDatuma.Text = LR(568, -1)
        lblDoDatuma.Text = LR(569, -1)
        lblNoviDatum.Text = LR(3350, -1)
        colRMZ_DOK.Caption = LR(369, -1)
        colRMZ_DATDOK.Caption = LR(261, -1)
        colRMZ_PARTNER.Caption = LR(495, -1) & "#"
        colPARTNERNAZIV.Caption = LR(495, -1)
        colRMZ_OBRJED.Caption = LR(1003, -1)
        colRMS_IZLAZVPV.Caption = LR(2031, -1)
        colRMS_IZLAZMPV.Caption = LR(2032, -1)
        colRMZ_POS_SIFRAOSIGURANJA.Caption = LR(526, -1)
        colSTATUS.Caption = LR(462, -1)
        colKNJIZENO.Caption = LR(1004, -1)

        btnIzlaz.Text = LR(56, -1)
        btnKreiraj.Text = LR(508, -1)
    End Sub

    Private Sub Default_Dates()

        ' Only empty editors are filled, so dates the user picked survive refresh and create; the
        ' start date defaults to January 1 of the current year.
        If deOdDatuma.Text = "" Then deOdDatuma.EditValue = FMDT(CDate(Year(Now).ToString & "-01-01"), DateFormat.ShortDate)
        If deDodatuma.Text = "" Then deDodatuma.EditValue = FMDT(Now, DateFormat.ShortDate)
        If deNoviDatum.Text = "" Then deNoviDatum.EditValue = FMDT(Now, DateFormat.ShortDate)

    End Sub

    Private Sub PopulateGRID()

        Dim ds As New DataSet("DS")

        Dim ws As New CloudRM.CloudRMClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim sGreska As String = String.Empty
        Try

            ds = ws.PopulateGridKopiranjePredracuna(gFirmaGUID, mySkladID, CDate(deOdDatuma.EditValue), CDate(deDodatuma.EditValue), sGreska)
            ws.Close()
            If sGreska <> "" Then
                WarningMessage(sGreska)
                Exit Sub
            End If
        Catch ex As Exception
            ' Abort is used instead of Close because a WCF channel that has faulted cannot be
            ' closed cleanly.
            ws.Abort()
            GlobalServiceMessage("FUKopiranjePredracuna-PopulateGRID", ex.ToString)
            Exit Sub
        End Try

        ' The grid is bound to a copy of the first table, so it no longer depends on ds, which is
        ' disposed next.
        GControl.DataSource = ds.Tables(0).Copy
        ds.Dispose()

    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnKreiraj_Click(sender As Object, e As EventArgs) Handles btnKreiraj.Click
        Kreiraj()
    End Sub

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        Default_Dates()
        PopulateGRID()
    End Sub

    Private Sub Kreiraj()

        Dim sSIFRA As String = ""

        Dim i As Integer = 0
        Dim iIndex As Integer = 0

        ' Makes sure deNoviDatum has a value before the CDate below converts it.
        Default_Dates()

        Dim iList() As Integer = GView.GetSelectedRows
        For i = 0 To iList.Length - 1
            iIndex = iList(i)
            ' Group rows have no DataRow behind them, so they are skipped.
            If Not GView.IsGroupRow(iIndex) Then

                Dim drRed As DataRow
                drRed = GView.GetDataRow(GView.GetSelectedRows(i))

                ' For selected rows with IDs 5 and 9, the string becomes "5,9".
                If sSIFRA = "" Then
                    sSIFRA = CStr(drRed.Item("RMZ_ID"))
                Else
                    sSIFRA = CStr(sSIFRA & "," & drRed.Item("RMZ_ID"))
                End If
            End If
        Next

        ' An empty string means no data rows were selected, so the service is not called.
        If sSIFRA = "" Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If

        Dim ws As New CloudRM.CloudRMClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim sGreska As String = String.Empty
        Try

            sGreska = ws.KopiranjePredracuna_Kreiraj(gFirmaGUID, sSIFRA, CDate(deNoviDatum.EditValue))
            ws.Close()
            If sGreska <> "" Then
                WarningMessage(sGreska)
                Exit Sub
            End If
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("FUKopiranjePredracuna-Kreiraj", ex.ToString)
            Exit Sub
        End Try

        ' The caller is notified only after the copy succeeds, and then the form closes.
        If Not myCallBack Is Nothing Then myCallBack.Invoke(0)
        Me.Close()
    End Sub

End Class
