' Picker form that loads rows from the CloudHotel web service for the current firm and mySkladID,
' shows them in the grid, and passes the chosen row's ID and room number back to the caller. Load
' sets the captions first and then fills the grid. The button, the Enter key and a left
' double-click all go through Prenesi, which calls the delegate set through CallBackSobe and
' closes the form.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns

Public Class POSSobeForm

    Friend myCallBack As GenericSaveDelegat = Nothing
    ''' <summary>
    ''' Sent to the service as a filter. Load reads it only once, so the caller must set it before
    ''' the form is shown.
    ''' </summary>
    Friend mySkladID As Integer = 0
    Private _callBack As SetDvaStringaDelegat

    Private Sub POSSobeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Resursi()
        Call PopulateGrid()
    End Sub

    Private Sub Resursi()
        Text = LR(1695, -1) + " - " + gHotel_ObjekatNaziv
        btnPrenesi.Text = LR(2224, -1)
        btnIzlaz.Text = LR(56, 1)

        col_POSS_ID.Caption = LR(369, -1)
        col_OdDatum.Caption = LR(568, -1)
        col_DoDatum.Caption = LR(569, -1)
        col_Osoba.Caption = LR(203, -1)
        col_BrojSobe.Caption = LR(2694, -1)
        col_POSS_SOBATIP.Caption = LR(2695, -1)
        col_POSS_SOB_KAT.Caption = LR(1125, -1)
        col_Firma.Caption = LR(330, -1)
        col_Agencija.Caption = LR(602, -1)
        col_Event.Caption = LR(601, -1)
        col_Napomena.Caption = LR(290, -1)
    End Sub

    Private Sub PopulateGrid()
        Dim ds As New DataSet("DS")
        Dim sMessage As String = ""

        ' The credentials come from the auto-login globals, and the endpoint address is looked up
        ' again on each load.
        Dim wbService As New CloudHotel.CloudHotelClient()
        wbService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wbService.ClientCredentials.UserName.Password = gAutoLoginPassword
        wbService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Try
            ds = wbService.POS_PopulateGid(gFirmaGUID, mySkladID, sMessage)
            wbService.Close()

            ' A non-empty sMessage from the service means the call failed, so the grid is left
            ' without data.
            If sMessage <> "" Then
                WarningMessage("sMessage:" + sMessage)
                Exit Sub
            End If
        Catch ex As Net.WebException
            GlobalServiceMessage("POSSobeForm-PopulateGrid", ex.ToString)
            Exit Sub
        Catch ex As Exception
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            ' This aborts the client when Close was never reached, for example after an exception,
            ' so the channel is not left open.
            If wbService.State <> System.ServiceModel.CommunicationState.Closed Then wbService.Abort()
        End Try

        GControl.DataSource = ds.Tables(0)
        ds.Dispose()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Close()
    End Sub

    Private Sub btnPrenesi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrenesi.Click
        Call Prenesi()
    End Sub

    Private Sub GView_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Windows.Forms.Keys.Enter
                Prenesi()
        End Select
    End Sub

    Private Sub GView_RowClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Only a left double-click on a data row counts. Negative row handles, such as group rows,
        ' are skipped.
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then
                Prenesi()
            End If
        End If
    End Sub

    Private Sub Prenesi()
        ' A negative handle means no data row has focus.
        If GView.FocusedRowHandle < 0 Then Exit Sub
        If GView.RowCount = 0 Then Exit Sub

        Dim vPOSS_ID As Integer = 0
        vPOSS_ID = CInt(GView.GetFocusedRowCellValue(col_POSS_ID))

        ' The ID is converted to Integer and back to a string, so a cell value of 42 reaches the
        ' callback as "42". With no callback set, the form just closes.
        If _callBack IsNot Nothing Then _callBack.Invoke(CStr(vPOSS_ID), CStr(GView.GetFocusedRowCellValue(col_BrojSobe)))
        Close()
    End Sub

    Friend WriteOnly Property CallBackSobe() As SetDvaStringaDelegat
        Set(ByVal UlazDelegat As SetDvaStringaDelegat)
            _callBack = UlazDelegat
        End Set
    End Property

End Class
