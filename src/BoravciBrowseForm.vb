''' <summary>
''' On load, the form sets localized captions, then fetches a dataset from the CloudHotel service
''' for the current firm and binds a copy of its first table to the grid. The save button, the Enter
''' key in the grid and a left double-click on a data row all lead to Prenesi. Prenesi passes the
''' focused row's POSS_ID and Napomena values, with nulls turned to empty text, to the callback the
''' caller assigned, then closes with DialogResult OK. With no callback assigned or no row focused,
''' the form stays open. A service failure shows a message and leaves the grid unbound.
''' </summary>
Public Class BoravciBrowseForm

    Friend myBoravciBrowseCallBack As SetDvaStringaDelegat = Nothing

    Private Sub BoravciBrowseForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Resursi()
        Call PopulateGridView()
    End Sub
    Private Sub Resursi()
        Me.Text = LR(1695, -1)
        btnOtkazi.Text = LR(15, 0)
        btnSnimi.Text = LR(2224, 0)
    End Sub
    Private Sub PopulateGridView()

        Dim ds As New DataSet
        Dim CHS As New CloudHotel.CloudHotelClient
        CHS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CHS.ClientCredentials.UserName.Password = gAutoLoginPassword
        CHS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Try
            ds = CHS.Boravci_Browse(gFirmaGUID)
            CHS.Close()
        Catch exWeb As System.Net.WebException
            ' Abort is used instead of Close because closing a faulted channel can throw again.
            CHS.Abort()
            GlobalServiceMessage("BoravciBrowseForm-PopulateGrid", exWeb.ToString)
            Exit Sub
        Catch ex As Exception
            CHS.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        GControl.DataSource = Nothing
        GControl.DataSource = ds.Tables(0).Copy

        ds.Dispose()


    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Call Prenesi()
    End Sub

    Private Sub GView_KeyDown(sender As Object, e As KeyEventArgs) Handles GView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Call Prenesi()
        End Select
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If (e.Button = MouseButtons.Left And e.Clicks >= 2) Then
            ' Only non-negative handles are data rows, so double-clicks on group or special rows
            ' are ignored.
            If e.RowHandle >= 0 Then
                Call Prenesi()
            End If
        End If
    End Sub
    Private Sub Prenesi()

        With GView
            If .FocusedRowHandle >= 0 Then
                If myBoravciBrowseCallBack IsNot Nothing Then
                    ' DialogResult is set before the callback runs, so the result is already OK
                    ' when the callback is invoked.
                    Me.DialogResult = DialogResult.OK
                    myBoravciBrowseCallBack.Invoke(NullToPrazno(.GetFocusedRowCellValue(colPOSS_ID)), NullToPrazno(.GetFocusedRowCellValue(colNapomena)))
                    Me.Close()
                End If
            End If
        End With

    End Sub

End Class
