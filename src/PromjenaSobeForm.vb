' Shows the current property's rooms in a grid and sends the focused room's id, with the sender id
' set from outside, to the CloudHotel room-change call. Load fills the grid first, then sets the
' captions. A successful call closes the form with DialogResult OK. A service error or exception
' shows a warning and leaves the form open.
Imports System.ServiceModel
Imports DevExpress.XtraEditors
Public Class PromjenaSobeForm
    Inherits XtraForm

    Friend myPosiljalac As String = ""
    ''' <summary>
    ''' This is never assigned in this class, so the caller must set it before Promjeni runs, or 0
    ''' is sent as the third argument.
    ''' </summary>
    Friend myPosiljalacID As Integer
    Private IsLoading As Boolean = True

    Private dsSobe As DataSet = New DataSet
    Private dvManagerSobe As DataViewManager
    Private dvSobe As DataView

    Private Sub PromjenaSobeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        IsLoading = True

        PopulateGridSobe()

        Resursi()

        IsLoading = False

    End Sub

    Private Sub Resursi()

        Me.Text = LR(1667, -1)
        btnPromjeni.Text = LR(158, 0)
        btnIzlaz.Text = LR(56, 1)

        col_SOB_ID.Caption = ""
        col_SOB_BROJ.Caption = LR(2694, -1)
        col_SOB_TIP.Caption = LR(2695, -1)
        col_SOB_KATEGORIJA.Caption = LR(1125, -1)

    End Sub

    Private Sub PopulateGridSobe()

        Dim cSobe As classSobe = New classSobe()

        dsSobe = cSobe.PopulateGridExt(gHotel_ObjekatID)
        dvManagerSobe = New DataViewManager(dsSobe)
        dvSobe = dvManagerSobe.CreateDataView(dsSobe.Tables(0))

        GCSobe.DataSource = dvSobe

        cSobe.Dispose()

    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("Izlaz")
        Me.Close()
    End Sub

    Private Sub btnPromjeni_Click(sender As Object, e As EventArgs) Handles btnPromjeni.Click
        Promjeni()
    End Sub

    Private Sub Promjeni()

        Dim iSOB_ID As Integer = Convert.ToInt32(NullToNula(GView.GetRowCellValue(GView.FocusedRowHandle, col_SOB_ID)))

        Dim strErrorMessage As String = ""
        Dim CLOUD As New CloudHotel.CloudHotelClient

        CLOUD.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CLOUD.ClientCredentials.UserName.Password = gAutoLoginPassword
        CLOUD.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try

            ' The service can report a failure by filling strErrorMessage instead of throwing. Any
            ' non-empty text ends the method before the success sound and the close.
            CLOUD.FrontDesk_PromjenaSobe(gFirmaGUID, iSOB_ID, myPosiljalacID, strErrorMessage)

            CLOUD.Close()

            If strErrorMessage <> "" Then WarningMessage("PromjenaSobeForm-Promjeni: " & strErrorMessage) : Exit Sub

        Catch Exc As System.Net.WebException
            ' Abort is used instead of Close because a faulted WCF channel cannot be closed
            ' normally.
            CLOUD.Abort()
            GlobalServiceMessage("PromjenaSobeForm-Promjeni", Exc.ToString) : Exit Sub
        Catch ex As Exception
            CLOUD.Abort()
            WarningMessage("PromjenaSobeForm-Promjeni: " & ex.ToString) : Exit Sub
        End Try

        Sviraj("STAVKA")

        ' This is reached only when no exception occurred and the error message stayed empty, so
        ' OK tells the opener that the change succeeded.
        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()

    End Sub

End Class
